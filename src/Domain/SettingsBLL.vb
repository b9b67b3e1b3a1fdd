Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' The hospital-wide paths of the patient file store.
    ''' </summary>
    Public Class HospitalSettingsDto
        ''' <summary>
        ''' The four paths and credentials start as "", so when hospital_settings has no row
        ''' GetHospitalSettings returns a DTO of empty strings rather than Nothing.
        ''' </summary>
        Public Property WebImagePath As String = ""
        Public Property FtpImagePath As String = ""
        Public Property FtpUserName As String = ""
        Public Property FtpPassword As String = ""
    End Class

    Public Class DoctorSettingsDto
        Public Property DefaultDocLabel As String = ""
    End Class

    Public Class SettingsBLL

        ''' <summary>
        ''' The query has no WHERE and no ORDER BY, and only the first returned row is copied, so
        ''' with several settings rows the database decides which one is used.
        ''' </summary>
        Public Function GetHospitalSettings() As HospitalSettingsDto
            Dim dto As New HospitalSettingsDto
            Dim dt As DataTable = ClassDbFunctions.Fill("SELECT web_image_path, ftp_image_path, ftp_user_name, ftp_password FROM hospital_settings")
            If dt.Rows.Count > 0 Then
                dto.WebImagePath = dt.Rows(0)("web_image_path")
                dto.FtpImagePath = dt.Rows(0)("ftp_image_path")
                dto.FtpUserName = dt.Rows(0)("ftp_user_name")
                dto.FtpPassword = dt.Rows(0)("ftp_password")
            End If
            Return dto
        End Function

        ''' <summary>
        ''' The doctor's caption, such as "Consultant:"; "" when the doctor has none.
        ''' </summary>
        Public Function GetDoctorSettings(ByVal doCode As String) As DoctorSettingsDto
            ' Lookup is by do_code alone, and only the first matching row is read; an unknown code
            ' leaves DefaultDocLabel as "", and what a caller shows then is its own choice.
            Dim dto As New DoctorSettingsDto
            Dim dt As DataTable = ClassDbFunctions.Fill("SELECT do_doclabel FROM doctor WHERE do_code = @p0", doCode)
            If dt.Rows.Count > 0 Then
                dto.DefaultDocLabel = dt.Rows(0)("do_doclabel")
            End If
            Return dto
        End Function

    End Class

End Namespace
