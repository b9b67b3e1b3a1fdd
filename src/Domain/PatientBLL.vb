Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' The patient's registration details.
    ''' </summary>
    Public Class PatientBLL

        ''' <summary>
        ''' The patient's row, with the age in years as PtAge. The other four keys of the search are
        ''' not used when the patient number is given.
        ''' </summary>
        Public Function GetPatientById(ByVal ptNo As String, ByVal opNo As String, ByVal ipNo As String, ByVal mobile As String, ByVal name As String) As DataTable
            Return ClassDbFunctions.Fill("SELECT p.*, date_part('year', age(p.ptd_dob)) AS PtAge FROM patient p WHERE p.pt_no = @p0", ptNo)
        End Function

    End Class

    ''' <summary>
    ''' The file store that holds a patient's documents.
    ''' </summary>
    Public Class PatientFileDto
        Public Property ftpFilePathID As Integer
    End Class

    Public Class PatientFileBLL

        ''' <summary>
        ''' The HTTP and FTP paths, with the FTP credentials, of the patient's file store; no row
        ''' when the patient has none.
        ''' </summary>
        Public Function GetScannedFilePath(ByVal ptNo As String) As DataTable
            Return ClassDbFunctions.Fill("SELECT s.* FROM scanned_file_path s JOIN patient p ON p.sfn_pathid = s.sfn_pathid WHERE p.pt_no = @p0", ptNo)
        End Function

    End Class

End Namespace
