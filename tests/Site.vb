Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports Npgsql

''' <summary>
''' The page as the tests reach it: over HTTP on the site that tests/run.sh starts on the tests'
''' own database (DENTAL_URL, DENTAL_DB and DENTAL_LOG name them).
''' </summary>
Public Module Site

    Private ReadOnly PageUrl As String = Environment.GetEnvironmentVariable("DENTAL_URL")

    ''' <summary>
    ''' The page as the EMR shell opens it with the given query string.
    ''' </summary>
    Public Function Open(ByVal query As String) As String
        Using client As New WebClient()
            Return client.DownloadString(PageUrl & "?" & query)
        End Using
    End Function

    ''' <summary>
    ''' Opens the page, then chooses a visit as the page's script does: the visit's keys go into
    ''' the hidden fields and btShow raises an async post back. Returns the update panel's delta.
    ''' </summary>
    Public Function Show(ByVal query As String, ByVal opnKey As String, ByVal visitSlNo As String, ByVal doCode As String) As String
        Dim form As New Dictionary(Of String, String)
        For Each field As Match In Regex.Matches(Open(query), "<input type=""hidden"" name=""(__\w+)"" id=""\w+"" value=""([^""]*)""")
            form(field.Groups(1).Value) = WebUtility.HtmlDecode(field.Groups(2).Value)
        Next
        form("ScriptManager1") = "UpdatePanel1|btShow"
        form("__EVENTTARGET") = "btShow"
        form("__ASYNCPOST") = "true"
        form("hidOpnKey") = opnKey
        form("hidVisitSlNo") = visitSlNo
        form("hidDoCode") = doCode
        Using client As New WebClient()
            client.Headers("X-MicrosoftAjax") = "Delta=true"
            client.Headers("Content-Type") = "application/x-www-form-urlencoded"
            Return client.UploadString(PageUrl & "?" & query, String.Join("&", form.Select(Function(f) f.Key & "=" & Uri.EscapeDataString(f.Value))))
        End Using
    End Function

    ''' <summary>
    ''' The inner HTML of the element with the given id; Nothing when it is not rendered.
    ''' </summary>
    Public Function Inner(ByVal html As String, ByVal id As String) As String
        Dim open As Match = Regex.Match(html, "<(\w+)[^>]* id=""" & id & """[^>]*>")
        If Not open.Success Then
            Return Nothing
        End If
        Dim depth As Integer = 1
        For Each tag As Match In Regex.Matches(html.Substring(open.Index + open.Length), "<(/?)" & open.Groups(1).Value & "\b")
            depth += If(tag.Groups(1).Value = "", 1, -1)
            If depth = 0 Then
                Return html.Substring(open.Index + open.Length, tag.Index)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The values of the hidden inputs of the visit list that have the given id, in page order.
    ''' </summary>
    Public Function VisitKeys(ByVal html As String, ByVal id As String) As String()
        Return Regex.Matches(html, "id='" & id & "' value='([^']*)'").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ''' <summary>
    ''' Runs SQL on the tests' database.
    ''' </summary>
    Public Sub Sql(ByVal command As String)
        Using con As New NpgsqlConnection(Environment.GetEnvironmentVariable("DENTAL_DB"))
            con.Open()
            Using cmd As New NpgsqlCommand(command, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The length of the page's error log; 0 while there is none.
    ''' </summary>
    Public Function LogLength() As Long
        Dim log As New IO.FileInfo(Environment.GetEnvironmentVariable("DENTAL_LOG"))
        Return If(log.Exists, log.Length, 0)
    End Function

End Module
