Imports Npgsql

Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' Database helpers shared by the business classes. The connection string is the "CAS" entry
    ''' of web.config.
    ''' </summary>
    Public Class ClassDbFunctions

        ''' <summary>
        ''' Formats a date column in the given format; a null value gives "".
        ''' </summary>
        Public Function GetDateString(ByVal value As Object, ByVal format As String) As String
            If IsDBNull(value) OrElse value Is Nothing Then
                Return ""
            End If
            Return CDate(value).ToString(format, Globalization.CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Runs a query whose values are the parameters @p0, @p1, ... in order, and returns its
        ''' rows. Nothing is sent as a null.
        ''' </summary>
        Friend Shared Function Fill(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim dt As New DataTable
            Using con As New NpgsqlConnection(Configuration.ConfigurationManager.ConnectionStrings("CAS").ConnectionString)
                Using cmd As New NpgsqlCommand(sql, con)
                    For i As Integer = 0 To values.Length - 1
                        cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
                    Next
                    Using adapter As New NpgsqlDataAdapter(cmd)
                        adapter.Fill(dt)
                    End Using
                End Using
            End Using
            Return dt
        End Function

    End Class

End Namespace
