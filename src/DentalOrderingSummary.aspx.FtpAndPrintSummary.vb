' Builds a printable dental order summary for the page and checks whether a file already exists on
' the FTP store for a dental consultation. CheckIfFtpFileExists picks an FTP root and credentials,
' either from the patient's scanned-file path row or from hospital settings. It then builds a
' folder path from the patient number and the consultation key, and probes the server by asking
' for the file's size. LoadTreatmentSummary fills an HTML template and the footer markup with
' patient, doctor and request data, writes both into the print controls, then uses RunScript to
' hide the print area on the client.
Imports Cylaza.Sysatro.CAS.Core
Imports Cylaza.Sysatro.CAS.Domain
Imports System.Reflection
Imports System.IO
Imports System.Configuration
Imports System.Net
Imports System.Web.UI

Partial Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns True only when the FTP server answers a size request for the file under the
    ''' consultation's dental folder. A missing file, other FTP errors and any other exception all
    ''' end in False.
    ''' </summary>
    Private Function CheckIfFtpFileExists(ByVal VisitNo As String, ByVal ptNo As String, ByVal DoCode As String, ByVal sNewFileName As String) As Boolean
        Dim dtScannedFiles As New DataTable()
        Dim strFtpfileName As String = ""
        Dim patient As New PatientFileBLL
        Dim objPatientFile As New PatientFileDto
        Dim objHospitalSettings As New HospitalSettingsDto
        Dim objSettingsBll As New SettingsBLL()
        Dim objOpConsultDto As New OpConsultDto
        Dim objOpConsultBLL As New OpConsultBLL
        Dim FTPPassword As String = ""
        Dim FTPUserName As String = ""
        Dim strOpnKey As String
        Dim strPatientDocFolderName As String
        Dim strFtpFilePath As String

        Try
            dtScannedFiles = patient.GetScannedFilePath(ptNo)
            objHospitalSettings = objSettingsBll.GetHospitalSettings()
            ' A patient row supplies the FTP root and credentials. With no row, or a row whose
            ' path is null or empty, the hospital-wide settings replace all three values together,
            ' so a row's user name is never paired with the hospital path.
            If dtScannedFiles.Rows.Count > 0 Then
                strFtpfileName = IIf(IsDBNull(dtScannedFiles.Rows(0)("SFC_FTPPATH")), "", dtScannedFiles.Rows(0)("SFC_FTPPATH"))
                FTPUserName = IIf(IsDBNull(dtScannedFiles.Rows(0)("SFC_FTPPATHUSNAME")), "", dtScannedFiles.Rows(0)("SFC_FTPPATHUSNAME"))
                FTPPassword = IIf(IsDBNull(dtScannedFiles.Rows(0)("SFC_FTPPATHPWD")), "", dtScannedFiles.Rows(0)("SFC_FTPPATHPWD"))
                objPatientFile.ftpFilePathID = IIf(IsDBNull(dtScannedFiles.Rows(0)("SFN_PATHID")), 0, dtScannedFiles.Rows(0)("SFN_PATHID"))
            Else
                strFtpfileName = objHospitalSettings.FtpImagePath
                FTPUserName = objHospitalSettings.FtpUserName
                FTPPassword = objHospitalSettings.FtpPassword
            End If
            If strFtpfileName = "" Then
                strFtpfileName = objHospitalSettings.FtpImagePath
                FTPUserName = objHospitalSettings.FtpUserName
                FTPPassword = objHospitalSettings.FtpPassword
            End If
            ' The consultation is looked up by visit, patient and doctor, and its OpnKey names the
            ' last folder level.
            objOpConsultDto = objOpConsultBLL.GetOpConsultation(VisitNo, ptNo, DoCode, "N")
            strOpnKey = CStr(objOpConsultDto.OpnKey)
            strPatientDocFolderName = ConfigurationManager.AppSettings("PatientFileFolder")
            ' A missing app setting gives Nothing and falls back to "PatientDocs/". A setting that
            ' is present but empty means no folder prefix. Any other value gets a trailing slash.
            If IsNothing(strPatientDocFolderName) Then
                strPatientDocFolderName = "PatientDocs/"
            Else
                If String.IsNullOrEmpty(strPatientDocFolderName) Then
                    strPatientDocFolderName = ""
                Else
                    strPatientDocFolderName = strPatientDocFolderName + "/"
                End If
            End If
            ' Example: with the setting absent, ptNo "P1", OpnKey 42, root R and file "a.jpg", the
            ' URL becomes R/PatientDocs/P1/Dental/42/a.jpg. With an empty setting it becomes
            ' R/P1/Dental/42/a.jpg.
            strOpnKey = strPatientDocFolderName + ptNo + "/Dental/" + strOpnKey
            strFtpFilePath = strFtpfileName + "/" + strOpnKey + "/" + sNewFileName
            Dim ftpRequest As System.Net.FtpWebRequest = CType(WebRequest.Create(strFtpFilePath), System.Net.FtpWebRequest)
            ftpRequest.Credentials = New System.Net.NetworkCredential(FTPUserName, FTPPassword)
            ' GetFileSize serves as an existence probe. A successful response is enough, so the
            ' response is closed at once without being read.
            ftpRequest.Method = System.Net.WebRequestMethods.Ftp.GetFileSize
            Dim ftpResponses As System.Net.FtpWebResponse = CType(ftpRequest.GetResponse(), System.Net.FtpWebResponse)
            ftpResponses.Close()
            Return True

        Catch WebExcp As WebException

            ' FTP reply 550 (file unavailable) is the one case treated as "not there". Any other
            ' WebException leaves the Catch without a Return, so the function yields its default
            ' value, False, and nothing is logged.
            Dim ftpResponse As FtpWebResponse = CType(WebExcp.Response, FtpWebResponse)
            If ftpResponse IsNot Nothing AndAlso FtpStatusCode.ActionNotTakenFileUnavailable = ftpResponse.StatusCode Then
                Return False
            End If

        Catch ex As Exception

            ' Non-FTP failures, such as a failed settings or consultation lookup, are logged with
            ' the request URL and reported as False.
            Dim objGenFunction As New GenFunction
            objGenFunction.AddToLogFile("Method : " + System.Reflection.MethodBase.GetCurrentMethod().Name + " , Exception: " + ex.Message + " Exception Path : " + System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False

        End Try
    End Function

    ''' <summary>
    ''' With addScriptTag set, the script is wrapped in a jQuery document-ready handler so it runs
    ''' after the DOM loads. The script tags themselves are always added by the final True argument.
    ''' </summary>
    Private Sub RunScript(Script As String, Optional addScriptTag As Boolean = False)
        If addScriptTag Then
            Script = "$(document).ready(function() {" + _
                    "   " + Script + "});"
        End If

        ' The key combines the current time to the second with a random number. Several scripts
        ' registered in the same second still get distinct keys, so none of them replaces another.
        ScriptManager.RegisterClientScriptBlock(Me, Me.GetType(), System.DateTime.Now.ToString("yyyyMMddHHmmss") & Rnd(1500), Script, True)
    End Sub

    ''' <summary>
    ''' Mode is accepted but does not affect the output.
    ''' </summary>
    Private Sub LoadTreatmentSummary(Optional ByVal Mode As String = "")
        Dim docBll As New DoctorBLL
        Dim setBll As New SettingsBLL()
        Dim Patient As New PatientBLL
        Dim Bodystr As String = ""
        Dim Footerstr As String = ""
        Dim dtPatient As New DataTable
        Dim DocCriteria As New Criteria
        Dim lstDoctor As New List(Of DoctorDto)
        Dim Gen As New GenFunction
        Dim sr As StreamReader
        Dim objOpConsultationBll As OpConsultBLL
        Dim objOpConsultationDto As OpConsultDto

        Try

            ' The template is read from html\DentalOrderPrint.html under the site root and
            ' HTML-decoded before its bracketed placeholders are replaced.
            Dim strPath As String = Server.MapPath("~") & "\html\"
            Dim finfo As New FileInfo(strPath & "DentalOrderPrint.html")
            sr = finfo.OpenText
            Bodystr = Server.HtmlDecode(sr.ReadToEnd)
            sr.Close()
            dtPatient = Patient.GetPatientById(Request("PT_NO"), "", "", "", "")
            DocCriteria.Clear()
            objOpConsultationBll = New OpConsultBLL
            ' hidOpnKey must hold a numeric consultation key, or CLng throws and the whole summary
            ' is skipped through the logging Catch. The consultation's trimmed doctor code selects
            ' the doctor.
            objOpConsultationDto = objOpConsultationBll.GetOpConsultation(CLng(hidOpnKey.Value))
            DocCriteria.Add("DoCode", "=", objOpConsultationDto.DoctorCode.Trim, "")
            lstDoctor = docBll.Retrieve(DocCriteria)
            ' With no patient row, the body keeps its raw placeholders and the footer becomes an
            ' empty string, which clears PrintAreaBottom. The later lstDoctor(0) uses require at
            ' least one matching doctor.
            If dtPatient.Rows.Count > 0 Then
                Gen.HospitalInformation(Bodystr, "")
                Bodystr = Bodystr.Replace("[PatientID]", Server.HtmlEncode(dtPatient.Rows(0)("PT_NO").ToString))
                ' The title has its dots removed and one is re-added before a space. The whole
                ' string is then proper-cased, so title "Dr." and name "SAMPLE NAME" give "Dr.
                ' Sample Name".
                Bodystr = Bodystr.Replace("[PatientName]", Server.HtmlEncode(StrConv(dtPatient.Rows(0)("PTC_TITLE").ToString.Replace(".", "") & ". " & dtPatient.Rows(0)("PTC_PTNAME"), VbStrConv.ProperCase)))
                ' Both null checks are always evaluated. A comma joins the two lines only when
                ' both are present. Otherwise they are concatenated as-is, so "12 Road" with a
                ' null second line gives "12 Road".
                If Not IsDBNull(dtPatient.Rows(0)("PTC_LOADD1")) And Not IsDBNull(dtPatient.Rows(0)("PTC_LOADD2")) Then
                    Bodystr = Bodystr.Replace("[Address1]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_LOADD1").ToString & "," & dtPatient.Rows(0)("PTC_LOADD2").ToString))
                Else
                    Bodystr = Bodystr.Replace("[Address1]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_LOADD1").ToString & dtPatient.Rows(0)("PTC_LOADD2").ToString))
                End If

                If Not IsDBNull(dtPatient.Rows(0)("PTC_LOADD3")) And Not IsDBNull(dtPatient.Rows(0)("PTC_LOADD4")) Then
                    Bodystr = Bodystr.Replace("[Address2]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_LOADD3").ToString & "," & dtPatient.Rows(0)("PTC_LOADD4").ToString))
                Else
                    Bodystr = Bodystr.Replace("[Address2]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_LOADD3").ToString & dtPatient.Rows(0)("PTC_LOADD4").ToString))
                End If
                Bodystr = Bodystr.Replace("[Sex]", Server.HtmlEncode(GetGender(dtPatient.Rows(0)("PTC_SEX"))))
                If Not IsDBNull(dtPatient.Rows(0)("PtAge")) Then
                    Bodystr = Bodystr.Replace("[Age]", Server.HtmlEncode(dtPatient.Rows(0)("PtAge").ToString))
                Else
                    Bodystr = Bodystr.Replace("[Age]", "")
                End If
                If IsDBNull(dtPatient.Rows(0)("PTD_DOB")) Then
                    Bodystr = Bodystr.Replace("[DOB]", "")
                Else
                    ' Dates use a fixed dd/MM/yyyy pattern with the invariant culture, so output
                    ' does not depend on the server's regional settings.
                    Bodystr = Bodystr.Replace("[DOB]", CDate(dtPatient.Rows(0)("PTD_DOB")).ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture))
                End If
                ' The VisitDate query value must be present, because Trim is called on it
                ' directly. A blank value leaves the visit date empty.
                If Request("VisitDate").Trim.Length > 0 Then
                    Bodystr = Bodystr.Replace("[DoVisit]", Server.HtmlEncode(Request("VisitDate")))
                Else
                    Bodystr = Bodystr.Replace("[DoVisit]", "")
                End If
                Bodystr = Bodystr.Replace("[Home]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_LOPHONE").ToString))
                Bodystr = Bodystr.Replace("[Work]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_WORKPHONE").ToString))
                Bodystr = Bodystr.Replace("[Email]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_EMAIL").ToString))
                Bodystr = Bodystr.Replace("[Mobile]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_MOBILE").ToString))
                Bodystr = Bodystr.Replace("[DoctorName]", Server.HtmlEncode(lstDoctor(0).Salutation & " " & lstDoctor(0).DocName.ToString))

                Dim strDoctorLabel As String = ""
                strDoctorLabel = setBll.GetDoctorSettings(lstDoctor(0).DoCode).DefaultDocLabel
                ' An empty default label from the doctor's settings falls back to the word
                ' "Doctor".
                If strDoctorLabel.Length <= 0 Then
                    strDoctorLabel = "Doctor"
                End If
                Bodystr = Bodystr.Replace("[Doctor Label]", Server.HtmlEncode(strDoctorLabel))

                Bodystr = Bodystr.Replace("[DocQualification]", Server.HtmlEncode(lstDoctor(0).DocQualification.ToString))
                Bodystr = Bodystr.Replace("[Speciality]", Server.HtmlEncode(lstDoctor(0).DepartmentName.ToString))

                Bodystr = Bodystr.Replace("[SourceOfInromation]", Server.HtmlEncode(dtPatient.Rows(0)("SOURCEOFINFORMATION").ToString))
                Bodystr = Bodystr.Replace("[Nationality]", Server.HtmlEncode(dtPatient.Rows(0)("PTC_NATIONALITY").ToString))
                Bodystr = Bodystr.Replace("[Religion]", Server.HtmlEncode(dtPatient.Rows(0)("RELIGION").ToString))
                Bodystr = Bodystr.Replace("[Region]", Server.HtmlEncode(dtPatient.Rows(0)("REGION").ToString))
                Bodystr = Bodystr.Replace("[Occupation]", Server.HtmlEncode(dtPatient.Rows(0)("OCCUPATION").ToString))
                Bodystr = Bodystr.Replace("[MStatus]", Server.HtmlEncode(dtPatient.Rows(0)("MARRITALSTATUS").ToString))
                Bodystr = Bodystr.Replace("[NextKin]", Server.HtmlEncode(dtPatient.Rows(0)("NEXTOFKIN").ToString))
                Bodystr = Bodystr.Replace("[Relation]", Server.HtmlEncode(dtPatient.Rows(0)("KINRELATION").ToString))
                ' The print time uses a 12-hour clock with an AM/PM marker, for example
                ' "05/03/2024 02:07:09 PM".
                Bodystr = Bodystr.Replace("[PrintDate]", DateTime.Now.ToString("dd/MM/yyyy hh:mm:ss tt", System.Globalization.CultureInfo.InvariantCulture))
                Dim sdate As String
                If IsDBNull(dtPatient.Rows(0)("PTD_DATE")) Then
                    sdate = ""
                Else
                    sdate = CDate(dtPatient.Rows(0)("PTD_DATE")).ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                End If
                Bodystr = Bodystr.Replace("[RegDate]", sdate)
                Bodystr = Bodystr.Replace("[UserName]", Server.HtmlEncode(StrConv(Session("UserName"), VbStrConv.ProperCase)))

                ' The footer template is the control's current markup. Its placeholders are
                ' replaced in place, so a later call in the same page lifecycle finds no
                ' placeholders left to fill.
                Footerstr = PrintAreaBottom.InnerHtml
                Footerstr = Footerstr.Replace("[PrintDate]", DateTime.Now.ToString("dd/MM/yyyy hh:mm:ss tt", System.Globalization.CultureInfo.InvariantCulture))
                Dim sdate1 As String
                If IsDBNull(dtPatient.Rows(0)("PTD_DATE")) Then
                    sdate1 = ""
                Else
                    sdate1 = CDate(dtPatient.Rows(0)("PTD_DATE")).ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture)
                End If
                Footerstr = Footerstr.Replace("[RegDate]", sdate1)
                Footerstr = Footerstr.Replace("[UserName]", Server.HtmlEncode(StrConv(Session("UserName"), VbStrConv.ProperCase)))
                Footerstr = Footerstr.Replace("[DocQualification]", Server.HtmlEncode(lstDoctor(0).DocQualification.ToString))
                Footerstr = Footerstr.Replace("[Speciality]", Server.HtmlEncode(lstDoctor(0).DepartmentName.ToString))
                Footerstr = Footerstr.Replace("[DoctorName]", Server.HtmlEncode(lstDoctor(0).Salutation & " " & lstDoctor(0).DocName.ToString))
                ' The "er" query value must convert to a number. Exactly 1 fills the nurse
                ' placeholder with "Nurse", and any other number blanks it.
                If CDbl(Request("er")) = 1 Then
                    Footerstr = Footerstr.Replace("[Nurse]", "Nurse")
                Else
                    Footerstr = Footerstr.Replace("[Nurse]", "")
                End If
            End If

            PrintAreaDiv.InnerHtml = Bodystr
            PrintAreaBottom.InnerHtml = Footerstr

            ' The filled area is hidden on the client right after loading, so it stays available
            ' for printing without showing on the page.
            RunScript("$('#PrintAreaDiv').css('display','none');")

        Catch ex As Exception
            ' Any failure is logged, and the print controls keep whatever they held before the
            ' call.
            Gen.AddToLogFile("Method : " + System.Reflection.MethodBase.GetCurrentMethod().Name + " , Exception: " + ex.Message + " Exception Path : " + System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")

        End Try

    End Sub

End Class
