Imports System.Text.RegularExpressions

''' <summary>
''' Choosing a visit shows its orders, diagnoses, examination text, both periodontal charts
''' and their images.
''' </summary>
<Collection("Site")>
Public Class VisitSummaryTests

    ''' <summary>
    ''' Patient T100 with doctor D1, no visit date and er=0; most tests pair it with visit 501/K1 or
    ''' 502/K2.
    ''' </summary>
    Private Const Query As String = "pt_no=T100&DoCode=D1&OPIP=OP&VisitDate=&er=0"

    ''' <summary>
    ''' The text of each row of a table of the given section, its cells joined by "|".
    ''' </summary>
    Private Shared Function Rows(ByVal html As String, ByVal id As String) As String()
        ' Only rows of class TableData are read, so header rows are skipped; each cell's text is
        ' trimmed by the surrounding \s*. Inner gives Nothing for a section that is not rendered,
        ' so Rows is only used where the section must exist.
        Return Regex.Matches(Site.Inner(html, id), "<tr class=""TableData"".*?</tr>", RegexOptions.Singleline).Cast(Of Match)() _
            .Select(Function(row) String.Join("|", Regex.Matches(row.Value, "<td[^>]*>\s*(.*?)\s*</td>", RegexOptions.Singleline).Cast(Of Match)().Select(Function(c) c.Groups(1).Value))) _
            .ToArray()
    End Function

    ''' <summary>
    ''' Asserts every label of a chart: the tests' data give the readings of visit 501 the numbers
    ''' 1 to 160 (plus 200 in the examination) in the order of the schema's columns, which runs
    ''' tooth by tooth through UBUC, LBUC, UPAL and LLING (RPOC, LPOC, RREC, LREC), then the
    ''' mobilities UBUCPAL (R, L) and LLINGBUC (R, L).
    ''' </summary>
    Private Shared Sub AssertEveryReading(ByVal delta As String, ByVal suffix As String, ByVal offset As Integer)
        ' The array index of a label's prefix is its side: UBR 0, LBR 1, UPR 2, LLR 3.
        Dim sides As String() = {"UBR", "LBR", "UPR", "LLR"}
        Dim count As Integer = 0
        ' Only labels holding digits match, so an empty or non-numeric label is not counted and
        ' makes the final count fall short of 160.
        For Each label As Match In Regex.Matches(delta, "<label id=""(UBR|LBR|UPR|LLR)(Poc|Rec|Mob)([RL])(\d)" & suffix & """>(\d+)</label>")
            Dim side As Integer = Array.IndexOf(sides, label.Groups(1).Value)
            Dim tooth As Integer = CInt(label.Groups(4).Value)
            Dim position As Integer
            If label.Groups(2).Value = "Mob" Then
                ' Only UPR and LLR have mobility rows: UPR takes positions 17 and 18, LLR 19 and
                ' 20, R before L. For example LLRMobL5 gives 17+2+1 = 20, so with offset 0 the
                ' expected value is 4*20+20 = 100.
                position = 17 + If(side = 2, 0, 2) + If(label.Groups(3).Value = "R", 0, 1)
            Else
                ' Pocket and recession readings fill positions 1 to 16, four per side in the order
                ' RPoc, LPoc, RRec, LRec. For example LBRRecL3 gives 4*1+2+1+1 = 8, so the
                ' expected value is 0+2*20+8 = 48.
                position = 4 * side + If(label.Groups(2).Value = "Poc", 0, 2) + If(label.Groups(3).Value = "R", 0, 1) + 1
            End If
            ' Each tooth digit spans 20 numbers, and R and L labels with the same digit belong to
            ' that same block. In the examination chart, offset 200 turns UPRMobR1Exam into
            ' 200+0+17 = 217.
            Assert.Equal(CStr(offset + (tooth - 1) * 20 + position), label.Groups(5).Value)
            count += 1
        Next
        ' 10 rows of 16 labels give 160, so every cell of the chart must have matched.
        Assert.Equal(160, count)
    End Sub

    <Fact>
    Public Sub OrdersOfTheVisitAtTheSchemesRateWhenInsured()
        Dim logBefore As Long = Site.LogLength()
        Dim delta As String = Site.Show(Query, "501", "K1", "D1")
        ' Visit 501 is insured, so C100 shows the scheme's 80.00, where uninsured 502 shows
        ' 100.00; descriptions and remarks come out HTML-encoded.
        Assert.Equal({"11|M|Crown &lt;porcelain&gt;|2|C100|80.00|10/06/2026|Check &lt;bite&gt;",
                      "12|D|Filling|1|C200|50.00|11/06/2026|"}, Rows(delta, "divOrder"))
        Assert.Equal(logBefore, Site.LogLength())
    End Sub

    <Fact>
    Public Sub OrdersAtTheStandardRateWhenNotInsuredAndNoOrdersNoSection()
        Assert.Equal({"21|O|Crown &lt;porcelain&gt;|1|C100|100.00|01/05/2026|"}, Rows(Site.Show(Query, "502", "K2", "D1"), "divOrder"))
        ' Visit 503 has no orders, so the whole divOrder section is absent and Inner returns
        ' Nothing.
        Assert.Null(Site.Inner(Site.Show("pt_no=T100&DoCode=D2&OPIP=OP&VisitDate=", "503", "K3", "D2"), "divOrder"))
    End Sub

    <Fact>
    Public Sub DiagnosesWithPrincipalOrSecondaryAndProvisionalOrFinal()
        Assert.Equal({"11|M|Caries of dentine|K02.1|Principal|Provisional",
                      "12|D|Acute periodontitis|K05.2|Secondary|Final"}, Rows(Site.Show(Query, "501", "K1", "D1"), "divDiagnosis"))
        Assert.Null(Site.Inner(Site.Show(Query, "502", "K2", "D1"), "divDiagnosis"))
    End Sub

    <Fact>
    Public Sub ExaminationTextEncodedWithTheReferringHospital()
        ' Free text is HTML-encoded, each subsection gets its own SubText heading, and
        ' multi-choice answers are joined with ", ".
        Assert.Equal("<div class='SubText'> Examination </div><br/>Exam &lt;b&gt;text&lt;/b&gt;<br/>" &
                     "<div class='SubText'> Previous Examination </div><br/><b>Ref. Hospital: </b>County Hospital<br/><b>Previous Examination: </b><br/>Earlier exam<br/>" &
                     "<div class='SubText'> Extra Oral Exam </div><br/><b>Lymph Nodes: </b> Swelling, Pain<br/><b>Other details: </b>Nodes firm<br/>" &
                     "<div class='SubText'> Intra Oral Exam </div><br/><b>Lips: </b>Dry<br/><b>Tongue: </b>Coated<br/>" &
                     "<div class='SubText'> PerioDontal Screening </div><br/><b>Gingival Soft Tissue: </b>Soft<br/><b>Architecture </b>Flat<br/>" &
                     "<div class='SubText'> Probing </div><br/>Supression, Pocketing<br/>",
                     Site.Inner(Site.Show(Query, "501", "K1", "D1"), "divExmEntryContent"))
    End Sub

    <Fact>
    Public Sub ExaminationSectionsOnlyWithValuesAndTheirCommas()
        ' Subsections without values are left out entirely: 502 has only free text, and 509 only
        ' lymph nodes and probing.
        Assert.Equal("<div class='SubText'> Examination </div><br/>Only text<br/>",
                     Site.Inner(Site.Show(Query, "502", "K2", "D1"), "divExmEntryContent"))
        Assert.Equal("<div class='SubText'> Extra Oral Exam </div><br/><b>Lymph Nodes: </b> A Symmmetries, Pain<br/>" &
                     "<div class='SubText'> Probing </div><br/>Bleeding, Pocketing<br/>",
                     Site.Inner(Site.Show("pt_no=T300&DoCode=D1&OPIP=OP&VisitDate=", "509", "K9", "D1"), "divExmEntryContent"))
    End Sub

    ''' <summary>
    ''' Visit 501's chart has readings 1 to 160 from offset 0 and a treatment plan. The plan heading
    ''' stays visible, while the previous-plan heading is hidden by script.
    ''' </summary>
    <Fact>
    Public Sub ChartWithTheOrderHasEachReadingInItsCellAndItsPlans()
        Dim delta As String = Site.Show(Query, "501", "K1", "D1")
        AssertEveryReading(Site.Inner(delta, "ExamChrtContent"), "", 0)
        Assert.Equal("Plan A", Site.Inner(delta, "divtreatplan"))
        Assert.DoesNotContain("$('#DivTreatmenthead').hide();", delta)
        Assert.Contains("$('#DivPrevTreatmenthead').hide();", delta)
    End Sub

    ''' <summary>
    ''' An all-zero chart is not rendered, yet both plans of 502 still show. Visit 503 has no chart
    ''' section at all, and its plan heading is hidden.
    ''' </summary>
    <Fact>
    Public Sub ChartOfZerosHiddenAndItsSectionOnlyWithAPlan()
        Dim delta As String = Site.Show(Query, "502", "K2", "D1")
        Assert.Null(Site.Inner(delta, "ExamChrtContent"))
        Assert.Equal("Plan B", Site.Inner(delta, "divtreatplan"))
        Assert.Equal("Plan before B", Site.Inner(delta, "divprevtreatplan"))

        delta = Site.Show("pt_no=T100&DoCode=D2&OPIP=OP&VisitDate=", "503", "K3", "D2")
        Assert.Null(Site.Inner(delta, "diExmChrt"))
        Assert.Contains("$('#DivTreatmenthead').hide();", delta)
    End Sub

    <Fact>
    Public Sub ExaminationChartHasEachReadingInItsCell()
        ' The examination chart uses the same layout, with labels ending in "Exam" and values
        ' shifted by 200.
        AssertEveryReading(Site.Inner(Site.Show(Query, "501", "K1", "D1"), "divExmEntryCanvasContent"), "Exam", 200)
    End Sub

    <Fact>
    Public Sub ExaminationChartOfZerosHiddenAndWithoutTextNoSection()
        ' For 502 the all-zero examination chart is dropped while the text section remains. For
        ' 503, with neither, the whole divExmEntry section is absent.
        Dim delta As String = Site.Show(Query, "502", "K2", "D1")
        Assert.Null(Site.Inner(delta, "divExmEntryCanvasContent"))
        Assert.NotNull(Site.Inner(delta, "divExmEntryContent"))

        Assert.Null(Site.Inner(Site.Show("pt_no=T100&DoCode=D2&OPIP=OP&VisitDate=", "503", "K3", "D2"), "divExmEntry"))
    End Sub

    <Fact>
    Public Sub ImagesFromTheFileStoreElseTheDefault()
        ' The store URL is derived by swapping the page's path in DENTAL_URL for /files, so this
        ' only works while the page is served at that path.
        Dim store As String = Environment.GetEnvironmentVariable("DENTAL_URL").Replace("/EMR/DentalOrderingSummary.aspx", "/files")
        Dim delta As String = Site.Show(Query, "501", "K1", "D1")
        ' A stored image is addressed as PatientDocs/<patient>/Dental/<visit
        ' key>/<patient>-<image>.png under the store. Images not in the store fall back to the
        ' fixed files under ../Documents/Temp, as the next three assertions show.
        Assert.Contains("<img src=""" & store & "/PatientDocs/T100/Dental/501/T100-UpperBuccalRgt.png"" id=""imgUpperBuccalRgt""", delta)
        Assert.Contains("<img src=""../Documents/Temp/UpperBuccal.png"" id=""imgUpperBuccalRgtExam""", delta)
        Assert.Contains("<img src=""../Documents/Temp/LowerBuccalRight.png"" id=""imgLowerBuccalRgt""", delta)
        Assert.Contains("<img src=""../Documents/Temp/LowerLingual.png"" id=""imgUpperLingualRgtExam""", delta)

        delta = Site.Show("pt_no=T300&DoCode=D1&OPIP=OP&VisitDate=", "509", "K9", "D1")
        ' For patient T300, visit 509, the same file names sit under /settings in the store,
        ' including the procedure image.
        Assert.Contains("<img src=""" & store & "/settings/PatientDocs/T300/Dental/509/T300-UpperBuccalRgt.png"" id=""imgUpperBuccalRgt""", delta)
        Assert.Contains("<img src=""" & store & "/settings/PatientDocs/T300/Dental/509/T300-Teeth.png"" id=""ImgProcedure""", delta)
    End Sub

    ''' <summary>
    ''' A non-numeric visit key must be logged, which makes the log grow, yet the page still renders
    ''' the visit's two orders and omits the examination section.
    ''' </summary>
    <Fact>
    Public Sub VisitKeyThatIsNotANumberIsLoggedAndThePageStillRenders()
        Dim logBefore As Long = Site.LogLength()
        Dim delta As String = Site.Show(Query, "abc", "K1", "D1")
        Assert.True(Site.LogLength() > logBefore)
        Assert.Equal(2, Rows(delta, "divOrder").Length)
        Assert.Null(Site.Inner(delta, "divExmEntry"))
    End Sub

End Class
