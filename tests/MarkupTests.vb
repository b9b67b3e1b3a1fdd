Imports System.Text.RegularExpressions

''' <summary>
''' The page's string resource: its slices land where the generated page class expects them.
''' </summary>
<Collection("Site")>
Public Class MarkupTests

    ''' <summary>
    ''' Every chart row, of the examination and of the order, holds its sixteen labels R8 to R1
    ''' and L1 to L8 in sixteen cells of their own, under a header row of tooth numbers 8 to 1
    ''' and 1 to 8.
    ''' </summary>
    <Fact>
    Public Sub ChartRowsHoldSixteenLabelsInSixteenCellsUnderTheTeeth()
        Dim delta As String = Site.Show("pt_no=T100&DoCode=D1&OPIP=OP&VisitDate=", "501", "K1", "D1")
        Dim teeth As String = String.Concat({8, 7, 6, 5, 4, 3, 2, 1, 1, 2, 3, 4, 5, 6, 7, 8}.Select(Function(n) "<th>" & n & "</th>"))
        Dim rows As String() = {"UBRPoc", "UBRRec", "LBRPoc", "LBRRec", "UPRPoc", "UPRRec", "UPRMob", "LLRPoc", "LLRRec", "LLRMob"}
        For Each suffix As String In {"Exam", ""}
            For Each row As String In rows
                Dim table As Match = Regex.Match(delta, "<table class=""Chart"">((?:(?!</table>).)*id=""" & row & "R8" & suffix & """.*?)</table>", RegexOptions.Singleline)
                Assert.True(table.Success, row & suffix)
                Assert.Contains("<tr><th></th>" & teeth & "</tr>", table.Groups(1).Value)
                Dim cells As String() = Regex.Match(table.Groups(1).Value, "<tr>\s*<th>\w+</th>((?:(?!</tr>).)*id=""" & row & "R8" & suffix & """.*?)</tr>", RegexOptions.Singleline) _
                    .Groups(1).Value.Split({"</td>"}, StringSplitOptions.RemoveEmptyEntries).Where(Function(c) c.Contains("<td")).ToArray()
                Dim expected As String() = {"R8", "R7", "R6", "R5", "R4", "R3", "R2", "R1", "L1", "L2", "L3", "L4", "L5", "L6", "L7", "L8"}
                Assert.Equal(expected.Select(Function(t) row & t & suffix), cells.Select(Function(c) Regex.Match(c, "<label id=""(\w+)"">").Groups(1).Value))
            Next
        Next
    End Sub

End Class
