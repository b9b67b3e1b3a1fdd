#Region "Imports"

Imports Cylaza.Sysatro.CAS.Domain
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Drawing
Imports System.globalization
Imports Cylaza.Sysatro.CAS.Core
Imports System.Web.HttpContext
Imports System.Web.HttpServerUtility
Imports System.IO
Imports System.Data
Imports System.Web
Imports System.Math
Imports System.Configuration
Imports System.Web.UI.HtmlControls
Imports System.Text

#End Region

Partial Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

#Region "Protected Variable declarations"

#End Region

    ''' <summary>
    ''' Load Dental Exam Images and new Images
    ''' </summary>
    Public Sub LoadExamImages(ByVal sNewFileName As String, ByVal Type As String, Optional ByVal sNewFileNameExam As String = "")
        Dim objHospSetupDto As New HospitalSettingsDto()
        Dim objMasSettings As New SettingsBLL()
        Dim opnKey As String = ""
        Dim objPatientFileBLL As New PatientFileBLL()
        Dim dtscannedFile As DataTable
        Dim strHostPath As String = ""
        Dim strPath As String

        Dim objOpConsultDto As New OpConsultDto()
        Dim objOpConsultBLL As New OpConsultBLL

        Try

            ' Hospital settings are read once, before either image is resolved, because both
            ' passes may fall back to their WebImagePath when the patient has no HTTP root.
            objHospSetupDto = objMasSettings.GetHospitalSettings()

            ' The FTP size probe decides whether the stored file is shown or a placeholder is
            ' shown instead. It returns False when the server reports the file as unavailable, and
            ' also after logging any non-web error.
            If CheckIfFtpFileExists(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, sNewFileName) = True Then
                ' The consultation is fetched with the same visit, patient, doctor and "N"
                ' arguments as the probe uses, so the key below names the same folder the probe
                ' checked.
                objOpConsultDto = objOpConsultBLL.GetOpConsultation(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, "N")
                opnKey = objOpConsultDto.OpnKey
                Dim PatientFileFolder As String = ConfigurationManager.AppSettings("PatientFileFolder")
                ' The folder rule matches the probe's rule: a missing setting gives
                ' "PatientDocs/", an empty one drops the segment, and any other value gets a
                ' trailing slash. Keep both rules in step, or the displayed URL and the checked
                ' FTP path will diverge.
                If IsNothing(PatientFileFolder) Then
                    PatientFileFolder = "PatientDocs/"
                ElseIf String.IsNullOrEmpty(PatientFileFolder) Then
                    PatientFileFolder = ""
                Else
                    PatientFileFolder = PatientFileFolder & "/"
                End If
                ' With folder "PatientDocs/", pt_no "P1" and OpnKey 42, this gives
                ' "PatientDocs/P1/Dental/42".
                opnKey = (PatientFileFolder & Request("pt_no")) & "/Dental/" & opnKey

                dtscannedFile = objPatientFileBLL.GetScannedFilePath(Request("pt_no"))

                ' Only the first row is read, and a null HTTP path counts as empty. With no rows,
                ' strHostPath keeps its earlier value.
                If dtscannedFile.Rows.Count > 0 Then
                    strHostPath = IIf(IsDBNull(dtscannedFile.Rows(0)("SFC_HTTPPATH")), "", dtscannedFile.Rows(0)("SFC_HTTPPATH"))
                End If

                ' The patient's own HTTP root is used before the hospital-wide WebImagePath. The
                ' URL is root + "/" + folder + "/" + file name.
                If strHostPath <> "" Then
                    strPath = strHostPath & "/" & opnKey & "/" & sNewFileName
                Else
                    strPath = objHospSetupDto.WebImagePath & "/" & opnKey & "/" & sNewFileName
                End If

                ' The Type code picks the target control. "Order" and any unrecognised code leave
                ' every image unchanged. "LLR" fills imgUpperLingualRgt.
                If Type = "UBR" Then
                    imgUpperBuccalRgt.Src = strPath
                ElseIf Type = "LBR" Then
                    imgLowerBuccalRgt.Src = strPath
                ElseIf Type = "UPR" Then
                    imgUpperpalatalRgt.Src = strPath
                ElseIf Type = "LLR" Then
                    imgUpperLingualRgt.Src = strPath
                ElseIf Type = "Order" Then
                End If

            Else
                ' The placeholder paths are relative to the page's folder, and each Type has its
                ' own default picture.
                If Type = "UBR" Then
                    imgUpperBuccalRgt.Src = "../Documents/Temp/UpperBuccal.png"
                ElseIf Type = "LBR" Then
                    imgLowerBuccalRgt.Src = "../Documents/Temp/LowerBuccalRight.png"
                ElseIf Type = "UPR" Then
                    imgUpperpalatalRgt.Src = "../Documents/Temp/UpperPalatalRight.png"
                ElseIf Type = "LLR" Then
                    imgUpperLingualRgt.Src = "../Documents/Temp/LowerLingual.png"
                ElseIf Type = "Order" Then
                End If
            End If

            ' An empty exam file name skips this second pass, so the Exam controls keep whatever
            ' they already hold.
            If sNewFileNameExam <> "" Then
                If CheckIfFtpFileExists(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, sNewFileNameExam) = True Then
                    objOpConsultDto = objOpConsultBLL.GetOpConsultation(hidVisitSlNo.Value, Request("pt_no"), hidDoCode.Value, "N")
                    opnKey = objOpConsultDto.OpnKey
                    Dim PatientFileFolder As String = ConfigurationManager.AppSettings("PatientFileFolder")
                    If IsNothing(PatientFileFolder) Then
                        PatientFileFolder = "PatientDocs/"
                    ElseIf String.IsNullOrEmpty(PatientFileFolder) Then
                        PatientFileFolder = ""
                    Else
                        PatientFileFolder = PatientFileFolder & "/"
                    End If
                    opnKey = (PatientFileFolder & Request("pt_no")) & "/Dental/" & opnKey

                    ' This lookup is for the same pt_no as the first pass, so it gives the same
                    ' root unless the data changed between the two calls.
                    dtscannedFile = objPatientFileBLL.GetScannedFilePath(Request("pt_no"))

                    If dtscannedFile.Rows.Count > 0 Then
                        strHostPath = IIf(IsDBNull(dtscannedFile.Rows(0)("SFC_HTTPPATH")), "", dtscannedFile.Rows(0)("SFC_HTTPPATH"))
                    End If

                    If strHostPath <> "" Then
                        strPath = strHostPath & "/" & opnKey & "/" & sNewFileNameExam
                    Else
                        strPath = objHospSetupDto.WebImagePath & "/" & opnKey & "/" & sNewFileNameExam
                    End If

                    ' This pass targets the Exam controls with the same Type mapping, and it has
                    ' no "Order" branch.
                    If Type = "UBR" Then
                        imgUpperBuccalRgtExam.Src = strPath
                    ElseIf Type = "LBR" Then
                        imgLowerBuccalRgtExam.Src = strPath
                    ElseIf Type = "UPR" Then
                        imgUpperpalatalRgtExam.Src = strPath
                    ElseIf Type = "LLR" Then
                        imgUpperLingualRgtExam.Src = strPath
                    End If

                Else
                    If Type = "UBR" Then
                        imgUpperBuccalRgtExam.Src = "../Documents/Temp/UpperBuccal.png"
                    ElseIf Type = "LBR" Then
                        imgLowerBuccalRgtExam.Src = "../Documents/Temp/LowerBuccalRight.png"
                    ElseIf Type = "UPR" Then
                        imgUpperpalatalRgtExam.Src = "../Documents/Temp/UpperPalatalRight.png"
                    ElseIf Type = "LLR" Then
                        imgUpperLingualRgtExam.Src = "../Documents/Temp/LowerLingual.png"
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any failure, for example a missing pt_no or null consultation data, is only logged
            ' with the method name and raw URL. Controls set before the failure keep their new
            ' values.
            Dim objCommon As New GenFunction
            objCommon.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

End Class
