Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Text
Imports Cylaza.Sysatro.CAS.Core
Imports Cylaza.Sysatro.CAS.Domain

Partial Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page
#Region "page Level Declaration"

#End Region
    ''' <summary>
    ''' Looks up a referral hospital description by code through DentalOrderingBLL.GetRefHosp.
    ''' Returns RHC_DESC from the first row, an empty string when no row matches, and "----" when
    ''' the lookup throws. Callers can therefore tell "not found" from "failed" by the result.
    ''' </summary>
    Private Function LoadRefHospital(rhcode As String) As String
        Dim gen As New GenFunction
        Dim DentalOrdersBLL As New DentalOrderingBLL
        Dim retVal As String
        Dim dt As New DataTable
        Try
            dt = DentalOrdersBLL.GetRefHosp(rhcode)
            If dt.Rows.Count > 0 Then
                ' Only the first row is read; any further rows for the same code are ignored.
                retVal = dt.Rows(0)("RHC_DESC").ToString()
            Else
                retVal = ""
            End If

            Return retVal
        Catch ex As Exception
            gen.AddToLogFile("Method : " & System.Reflection.MethodInfo.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            ' The failure is logged with the method name and raw URL and then reported only
            ' through this placeholder text, so no exception reaches the caller.
            Return "----"
        End Try
    End Function
    ''' <summary>
    ''' Sets ImgProcedure to the stored exam image when sNewFileNameExam is non-empty and
    ''' CheckIfFtpFileExists reports it for this visit, patient and doctor. Otherwise it points at
    ''' the temporary "&lt;pt_no&gt;-Teeth.png" under ../Documents/Temp. Exceptions are logged and
    ''' leave the image source as it was.
    ''' </summary>
    Private Sub LoadProcedureOrderImg(ByVal sNewFileName As String, ByVal Type As String, Optional ByVal sNewFileNameExam As String = "")
        Dim sFullFilePath As String
        Dim Sdetails As HospitalSettingsDto = New HospitalSettingsDto
        Dim Sbll As New SettingsBLL
        Dim strHostPath As String = ""
        Dim pbll As New PatientFileBLL
        Dim OpConsultDto As New OpConsultDto
        Dim OpConsultBLL As New OpConsultBLL
        Dim FolderFileDt As DataTable
        Dim Sfolder As String
        Dim res As Boolean
        Try
            Sdetails = Sbll.GetHospitalSettings()
            If sNewFileNameExam <> "" Then
                ' The stored image is used only when this check returns True; False falls back to
                ' the temporary image.
                res = CheckIfFtpFileExists(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, sNewFileNameExam)
                If (res = True) Then
                    OpConsultDto = OpConsultBLL.GetOpConsultation(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, "N")
                    Sfolder = OpConsultDto.OpnKey

                    ' The folder prefix comes from the PatientFileFolder setting. A missing
                    ' setting gives "PatientDocs/", an empty one gives no prefix, and any other
                    ' value gets a slash appended. For example, setting "Files", pt_no "P1" and
                    ' OpnKey 42 build "Files/P1/Dental/42".
                    Dim spath As String = System.Configuration.ConfigurationManager.AppSettings("PatientFileFolder")
                    If (IsNothing(spath)) Then
                        spath = "PatientDocs/"
                    ElseIf String.IsNullOrEmpty(spath) Then
                        spath = ""
                    Else
                        spath = spath & "/"
                    End If
                    Sfolder = spath & Request("pt_no") & "/Dental/" & Sfolder

                    FolderFileDt = pbll.GetScannedFilePath(Request("pt_no"))
                    If (FolderFileDt.Rows.Count > 0) Then
                        ' SFC_HTTPPATH from the patient's first scanned-file row wins. No row, or
                        ' DBNull, leaves it empty, and the hospital settings' WebImagePath is used
                        ' instead. For example, host "H" with the folder above and file "x.png"
                        ' gives "H/Files/P1/Dental/42/x.png".
                        strHostPath = IIf(IsDBNull(FolderFileDt.Rows(0)("SFC_HTTPPATH")), "", FolderFileDt.Rows(0)("SFC_HTTPPATH"))
                    End If
                    If strHostPath <> "" Then
                        sFullFilePath = strHostPath & "/" & Sfolder & "/" & sNewFileNameExam
                    Else
                        sFullFilePath = Sdetails.WebImagePath & "/" & Sfolder & "/" & sNewFileNameExam
                    End If

                    ImgProcedure.Src = sFullFilePath

                Else
                    ImgProcedure.Src = "../Documents/Temp/" & Request("pt_no") & "-Teeth.png"
                End If
            Else
                ImgProcedure.Src = "../Documents/Temp/" & Request("pt_no") & "-Teeth.png"
            End If

        Catch ex As Exception
            Dim gen As New GenFunction
            gen.AddToLogFile("Method : " & System.Reflection.MethodInfo.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    ''' <summary>
    ''' Binds the diagnoses for the current consultation to rptDiagnosis and shows divDiagnosis only
    ''' when at least one row comes back. Returns True whether or not rows exist, and False only
    ''' when an exception has been logged.
    ''' </summary>
    Private Function LoadDiagnosis() As Boolean
        Dim dboBLL As New DentalOrderingBLL
        Dim OpConsultDto As New OpConsultDto
        Dim OpConsultBLL As New OpConsultBLL
        Dim dt As New DataTable
        Try

            ' The consultation key from GetOpConsultation scopes the diagnosis query;
            ' LoadDiagnosisImg repeats this lookup on its own.
            OpConsultDto = OpConsultBLL.GetOpConsultation(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, "N")
            dt = dboBLL.LoadDiagnosis(Request("pt_no"), hidDoCode.Value, OpConsultDto.OpnKey)
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                ' Passes "<pt_no>Diagnosis-Teeth.png" as the exam file name, so LoadDiagnosisImg
                ' always runs its stored-file check. Unlike the procedure image name, there is no
                ' hyphen between the patient number and "Diagnosis".
                LoadDiagnosisImg(Request("pt_No") & "Diagnosis-Teeth.png", "Order", Request("pt_No") & "Diagnosis-Teeth.png")
                rptDiagnosis.DataSource = dt
                rptDiagnosis.DataBind()
                divDiagnosis.Visible = True
            Else
                divDiagnosis.Visible = False
            End If
            Return True
        Catch ex As Exception
            Dim glog As New GenFunction
            glog.AddToLogFile("Method : " & System.Reflection.MethodInfo.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Uses the same path logic as LoadProcedureOrderImg, but targets imgDiagnosis. Its fallback is
    ''' "&lt;pt_no&gt;Diagnosis-Teeth.png" in the temporary folder.
    ''' </summary>
    Private Sub LoadDiagnosisImg(ByVal sNewFileName As String, ByVal Type As String, Optional ByVal sNewFileNameExam As String = "")
        Dim sFullFilePath As String
        Dim Sdetails As HospitalSettingsDto = New HospitalSettingsDto
        Dim Sbll As New SettingsBLL
        Dim strHostPath As String = ""
        Dim pbll As New PatientFileBLL
        Dim OpConsultDto As New OpConsultDto
        Dim OpConsultBLL As New OpConsultBLL
        Dim FolderFileDt As DataTable
        Dim Sfolder As String
        Dim res As Boolean
        Try
            Sdetails = Sbll.GetHospitalSettings()
            If sNewFileNameExam <> "" Then
                res = CheckIfFtpFileExists(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, sNewFileNameExam)
                If (res = True) Then
                    OpConsultDto = OpConsultBLL.GetOpConsultation(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, "N")
                    Sfolder = OpConsultDto.OpnKey

                    Dim spath As String = System.Configuration.ConfigurationManager.AppSettings("PatientFileFolder")
                    If (IsNothing(spath)) Then
                        spath = "PatientDocs/"
                    ElseIf String.IsNullOrEmpty(spath) Then
                        spath = ""
                    Else
                        spath = spath & "/"
                    End If
                    Sfolder = spath & Request("pt_no") & "/Dental/" & Sfolder

                    FolderFileDt = pbll.GetScannedFilePath(Request("pt_no"))
                    If (FolderFileDt.Rows.Count > 0) Then
                        strHostPath = IIf(IsDBNull(FolderFileDt.Rows(0)("SFC_HTTPPATH")), "", FolderFileDt.Rows(0)("SFC_HTTPPATH"))
                    End If
                    If strHostPath <> "" Then
                        sFullFilePath = strHostPath & "/" & Sfolder & "/" & sNewFileNameExam
                    Else
                        sFullFilePath = Sdetails.WebImagePath & "/" & Sfolder & "/" & sNewFileNameExam
                    End If

                    imgDiagnosis.Src = sFullFilePath

                Else
                    imgDiagnosis.Src = "../Documents/Temp/" & Request("pt_no") & "Diagnosis-Teeth.png"
                End If
            Else
                imgDiagnosis.Src = "../Documents/Temp/" & Request("pt_no") & "Diagnosis-Teeth.png"
            End If


        Catch ex As Exception
            Dim gen As New GenFunction
            gen.AddToLogFile("Method : " & System.Reflection.MethodInfo.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub
    ''' <summary>
    ''' Maps the codes M, F and T to words; "O", any other code and Nothing all return "Other".
    ''' </summary>
    Private Function GetGender(GenderCode As String) As String
        Select Case GenderCode
            Case "M"
                Return "Male"
            Case "F"
                Return "Female"
            Case "T"
                Return "Transgender"
            Case "O"
                Return "Other"
            Case Else
                Return "Other"
        End Select
    End Function

End Class
