Imports System.IO
Imports System.Web.Hosting

Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' Functions common to the pages: the error log and the hospital's details in printouts.
    ''' </summary>
    Public Class GenFunction

        ''' <summary>
        ''' Appends a time stamp, the message, the user and module when given, and the exception to
        ''' the log file that the "LogFile" setting of web.config names.
        ''' </summary>
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal userName As String, ByVal moduleName As String)
            Dim logPath As String = HostingEnvironment.MapPath(Configuration.ConfigurationManager.AppSettings("LogFile"))
            Directory.CreateDirectory(Path.GetDirectoryName(logPath))
            File.AppendAllText(logPath, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & " " & userName & " " & moduleName & vbCrLf & ex.ToString() & vbCrLf)
        End Sub

        ''' <summary>
        ''' Replaces [HospitalName], [HospitalAddress] and [HospitalPhone] in a template with the
        ''' details of the hospital whose code is given, or of the main hospital for "".
        ''' </summary>
        Public Sub HospitalInformation(ByRef body As String, ByVal hospitalCode As String)
            Dim dt As DataTable = ClassDbFunctions.Fill("SELECT mhc_desc, mhc_address, mhc_phone FROM hospital WHERE mhc_code = @p0 OR (@p0 = '' AND mhc_main = 'Y')", hospitalCode)
            If dt.Rows.Count > 0 Then
                body = body.Replace("[HospitalName]", HttpUtility.HtmlEncode(CStr(dt.Rows(0)("mhc_desc")))) _
                           .Replace("[HospitalAddress]", HttpUtility.HtmlEncode(CStr(dt.Rows(0)("mhc_address")))) _
                           .Replace("[HospitalPhone]", HttpUtility.HtmlEncode(CStr(dt.Rows(0)("mhc_phone"))))
            End If
        End Sub

    End Class

End Namespace
