Imports EMR_BL
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.Script.Serialization
Imports System.Drawing
Imports System.IO
Imports System.Web.UI.HtmlControls
Imports System.Web
Imports Cylaza.Sysatro.CAS.Domain
Imports System.util
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Data
Partial Public Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page
#Region "Sub Procedures"

    ''' <summary>
    ''' Fills the periodontal exam chart for the current patient, visit, doctor code and key, all
    ''' read from the request and hidden fields. The chart is shown only when the first returned row
    ''' has at least one non-zero value. With no row or a zero total, the chart is hidden, and the
    ''' outer exam section is hidden as well when its other content is hidden.
    ''' </summary>
    Private Sub GetDentalExamEntryCanvasValues()
        ' Created before the Try so the catch block can use it for logging, which is its only use
        ' in this method. Because the construction sits outside the Try, a failure here is not
        ' caught by this method's handler. It propagates to btShow_ServerClick, which has no
        ' handler of its own, so the loaders and scripts after this call would not run.
        Dim objGenFunction As New GenFunction
        ' The key is passed as the raw hidden-field string. GetDentalExamEntry converts the same
        ' field with CLng before its own call, so a non-numeric key throws there but reaches this
        ' call unconverted. How it is treated from here is decided inside GetExamEntryDentalExam.
        Dim objDentalOrderingBLL As New DentalOrderingBLL
        ' Holds an empty table until the call below replaces it with the returned one. It is
        ' declared outside the Try so its scope is the whole method, although the catch block does
        ' not read it.
        Dim DentalExamDT As New DataTable

        ' One Try covers the fetch, the total and all 160 cell writes, so the first failure ends
        ' the method with no per-cell recovery. Item with a column name the table lacks throws
        ' ArgumentException, so a missing column stops the method inside the total, before any
        ' cell is written. Nothing here returns early. After a normal run, exactly one of three
        ' outcomes has been applied: chart shown, chart hidden for a zero total, or chart hidden
        ' for no row.
        Try

            ' Request("Pt_no") searches the query string, form, cookies and server variables, in
            ' that order, and returns the first match. The three hidden fields must already hold
            ' the visit, doctor code and key for this call to find the right exam. If the call
            ' returns Nothing, reading Rows throws and the handler below leaves visibility
            ' unchanged.
            DentalExamDT = objDentalOrderingBLL.GetExamEntryDentalExam(Request("Pt_no"), hidVisitSlNo.Value, hidDoCode.Value, hidOpnKey.Value)

            ' Only the first row is read. Any further rows are ignored by both the zero check and
            ' the chart.
            If DentalExamDT.Rows.Count > 0 Then
                ' Item returns Object, so every `+` here is late-bound: numeric columns are added,
                ' while two text values are joined. With numbers, 0+0+3 gives 3 and the chart is
                ' shown. With text, "0"+"0" gives "00", which still compares equal to 0 below. A
                ' DBNull in any of these columns makes the result depend on late-bound rules
                ' rather than on the recorded values.
                Dim ExamTotal = _
                DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC1") + DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC2") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC3") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC4") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC5") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC6") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC7") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC8") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC1") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC2") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC3") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC4") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC5") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC6") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC7") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC8") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC1") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC2") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC3") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC4") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC5") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC6") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC7") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC8") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC1") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC2") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC3") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC4") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC5") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC6") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC7") + _
                      DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC8") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC1") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC2") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC3") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC4") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC5") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC6") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC7") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC8") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC1") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC2") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC3") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC4") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC5") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC6") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC7") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC8") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC1") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC2") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC3") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC4") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC5") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC6") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC7") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC8") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC1") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC2") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC3") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC4") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC5") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC6") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC7") + _
                      DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC8") + _
                      DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC1") + _
                      DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC2") + _
                      DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC3") + _
                     DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC4") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC5") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC6") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC7") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC8") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC1") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC2") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC3") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC4") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC5") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC6") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC7") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC8") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC1") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC2") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC3") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC4") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC5") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC6") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC7") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC8") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC1") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC2") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC3") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC4") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC5") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC6") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC7") + _
                    DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC8") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB1") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB2") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB3") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB4") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB5") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB6") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB7") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB8") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB1") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB2") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB3") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB4") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB5") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB6") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB7") + _
                    DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB8") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC1") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC2") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC3") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC4") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC5") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC6") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC7") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC8") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC1") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC2") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC3") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC4") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC5") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC6") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC7") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC8") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC1") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC2") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC3") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC4") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC5") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC6") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC7") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC8") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC1") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC2") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC3") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC4") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC5") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC6") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC7") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC8") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB1") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB2") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB3") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB4") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB5") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB6") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB7") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB8") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB1") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB2") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB3") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB4") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB5") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB6") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB7") + _
                    DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB8")

                ' A zero total hides only the chart. The outer section is hidden only when the
                ' other exam content is hidden too, so that content's visibility must be settled
                ' before this method runs. Control.Visible also reads False once any parent is
                ' hidden, so an already hidden divExmEntry stays hidden here.
                If ExamTotal = 0 Then
                    ' The total is a plain sum, so it can reach 0 even when not every cell is
                    ' zero. For example, if one column holds 2 and another -2, with all others 0,
                    ' then 2 + (-2) gives 0 and the chart is hidden although two cells have
                    ' values. A hidden server control renders none of its children, so the cell
                    ' controls are left out of the HTML entirely rather than shown blank.
                    divExmEntryCanvasContent.Visible = False
                    ' Checking the sibling here keeps other exam entries visible when only the
                    ' periodontal values are empty.
                    If divExmEntryContent.Visible = False Then
                        ' Trace with text but no chart values: GetDentalExamEntry finds
                        ' examination text and sets divExmEntryContent.Visible to True. Here the
                        ' total is 0, so the chart div is hidden and this test fails. The outer
                        ' section stays visible with only the text sections. If the text method
                        ' built an empty string instead, it set the content div to False, and the
                        ' whole section is hidden at this line.
                        divExmEntry.Visible = False
                    End If
                Else
                    'UBUC Upper Buccal
                    UBRPocR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC1")
                    ' Each cell takes the column with the same surface, the same side letter and
                    ' the same tooth digit, so UBRPocR2Exam reads PCN_UBUCEXAM_RPOC2. Item returns
                    ' Object and InnerText is a String, so each line relies on an implicit late
                    ' conversion; a numeric 4 shows as "4". InnerText HTML-encodes what it is
                    ' given, so unlike the InnerHtml text built in GetDentalExamEntry, these
                    ' values need no HttpUtility.HtmlEncode call.
                    UBRPocR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC2")
                    UBRPocR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC3")
                    UBRPocR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC4")
                    ' A DBNull cannot be converted to String, so a null in any displayed column
                    ' throws InvalidCastException at its own line, and control jumps to the catch.
                    ' Any null would first have passed through the total above, so whether a null
                    ' gets this far depends on how the late-bound addition treated it.
                    UBRPocR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC5")
                    UBRPocR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC6")
                    UBRPocR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC7")
                    ' Numbers are turned into text using the current culture. A decimal such as
                    ' 2.5 therefore appears with that culture's decimal separator. No range check,
                    ' rounding or formatting is applied, so the cell shows whatever the column
                    ' holds.
                    UBRPocR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RPOC8")
                    UBRPocL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC1")
                    UBRPocL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC2")
                    UBRPocL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC3")
                    UBRPocL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC4")
                    UBRPocL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC5")
                    UBRPocL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC6")
                    UBRPocL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC7")
                    ' This completes the upper buccal pocket row. It has eight right cells and
                    ' then eight left cells, and every row below keeps that R1 to R8, L1 to L8
                    ' order.
                    UBRPocL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LPOC8")


                    ' Recession cells follow the same side and tooth numbering as the pocket cells
                    ' above, using the REC columns.
                    UBRRecR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC1")
                    ' A pocket cell and its recession partner share a suffix. For example,
                    ' UBRPocL5Exam and UBRRecL5Exam show LPOC5 and LREC5 for the same side letter
                    ' and tooth digit, so a change to one row's numbering must be made in both.
                    UBRRecR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC2")
                    UBRRecR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC3")
                    UBRRecR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC4")
                    UBRRecR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC5")
                    UBRRecR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC6")
                    UBRRecR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC7")
                    UBRRecR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_RREC8")
                    UBRRecL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC1")
                    UBRRecL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC2")
                    UBRRecL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC3")
                    UBRRecL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC4")
                    UBRRecL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC5")
                    UBRRecL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC6")
                    UBRRecL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC7")
                    UBRRecL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCEXAM_LREC8")

                    'LBUC Lower Buccal
                    LBRPocR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC1")
                    ' Lower buccal uses the LBR cell prefix with the LBUCEXAM columns. Its values
                    ' count toward the zero test like every other surface. So a single non-zero
                    ' lower buccal value, such as RPOC3 = 4 with all others 0, gives a total of 4
                    ' and shows the whole chart, including the all-zero upper rows.
                    LBRPocR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC2")
                    LBRPocR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC3")
                    LBRPocR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC4")
                    LBRPocR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC5")
                    LBRPocR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC6")
                    LBRPocR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC7")
                    LBRPocR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RPOC8")
                    ' Every column named here also appears in the total. Reaching these lines
                    ' therefore means each one exists in the returned table, and only a conversion
                    ' failure can stop the fill.
                    LBRPocL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC1")
                    LBRPocL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC2")
                    LBRPocL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC3")
                    LBRPocL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC4")
                    LBRPocL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC5")
                    LBRPocL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC6")
                    LBRPocL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC7")
                    LBRPocL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LPOC8")


                    ' Setting InnerText replaces the cell's whole content, including any
                    ' placeholder text in the markup. A cell that this method reaches never shows
                    ' markup text and data together.
                    LBRRecR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC1")
                    LBRRecR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC2")
                    LBRRecR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC3")
                    LBRRecR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC4")
                    LBRRecR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC5")
                    LBRRecR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC6")
                    LBRRecR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC7")
                    LBRRecR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_RREC8")
                    LBRRecL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC1")
                    LBRRecL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC2")
                    LBRRecL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC3")
                    LBRRecL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC4")
                    LBRRecL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC5")
                    LBRRecL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC6")
                    LBRRecL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC7")
                    LBRRecL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LBUCEXAM_LREC8")


                    'UPAL Upper Palatal
                    UPRPocR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC1")
                    ' The UPAL columns go to the cells with the UPR prefix. The order of these
                    ' lines does not affect the final result. It matters only for how far the fill
                    ' got when a line throws.
                    UPRPocR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC2")
                    UPRPocR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC3")
                    UPRPocR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC4")
                    UPRPocR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC5")
                    UPRPocR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC6")
                    UPRPocR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC7")
                    UPRPocR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RPOC8")
                    ' A text column is shown exactly as stored, so "03" stays "03" in its cell,
                    ' while a numeric 3 shows as "3". Whatever form the data layer returns decides
                    ' what appears here.
                    UPRPocL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC1")
                    UPRPocL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC2")
                    UPRPocL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC3")
                    UPRPocL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC4")
                    UPRPocL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC5")
                    UPRPocL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC6")
                    UPRPocL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC7")
                    UPRPocL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LPOC8")


                    ' Upper palatal recession follows the same mapping. For example,
                    ' PCN_UPALEXAM_RREC7 = 1 puts "1" in UPRRecR7Exam.
                    UPRRecR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC1")
                    UPRRecR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC2")
                    UPRRecR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC3")
                    UPRRecR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC4")
                    UPRRecR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC5")
                    UPRRecR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC6")
                    UPRRecR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC7")
                    UPRRecR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_RREC8")
                    UPRRecL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC1")
                    UPRRecL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC2")
                    UPRRecL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC3")
                    UPRRecL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC4")
                    UPRRecL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC5")
                    UPRRecL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC6")
                    UPRRecL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC7")
                    UPRRecL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UPALEXAM_LREC8")


                    ' Upper mobility is stored once per tooth in the UBUCPALEXAM columns, not per
                    ' surface, and is shown in the UP mobility row. The upper buccal rows have no
                    ' mobility cells of their own.
                    UPRMobR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB1")
                    ' The mobility columns are part of the same total as the pocket and recession
                    ' values. A chart whose only entry is a mobility of 1 still has a total of 1,
                    ' so it is shown.
                    UPRMobR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB2")
                    UPRMobR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB3")
                    UPRMobR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB4")
                    UPRMobR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB5")
                    UPRMobR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB6")
                    UPRMobR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB7")
                    UPRMobR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_RMOB8")
                    ' The left mobility values follow the right ones in the same UP mobility row,
                    ' so each of the 16 upper mobility columns has exactly one cell.
                    UPRMobL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB1")
                    UPRMobL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB2")
                    UPRMobL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB3")
                    UPRMobL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB4")
                    UPRMobL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB5")
                    UPRMobL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB6")
                    UPRMobL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB7")
                    UPRMobL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_UBUCPALEXAM_LMOB8")

                    ' The LL pocket and recession rows take the LLINGEXAM columns, in the same
                    ' side and tooth order as the other surfaces.
                    LLRPocR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC1")
                    ' Four surfaces with 32 pocket and recession cells each, plus two mobility
                    ' rows of 16, give 160 cells. These are the same 160 columns that make up the
                    ' total, so every value that can make the total non-zero is also displayed,
                    ' and no displayed value is left out of the zero test.
                    LLRPocR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC2")
                    LLRPocR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC3")
                    LLRPocR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC4")
                    LLRPocR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC5")
                    LLRPocR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC6")
                    LLRPocR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC7")
                    LLRPocR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RPOC8")
                    LLRPocL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC1")
                    LLRPocL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC2")
                    LLRPocL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC3")
                    LLRPocL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC4")
                    LLRPocL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC5")
                    LLRPocL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC6")
                    LLRPocL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC7")
                    LLRPocL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LPOC8")


                    ' This is the last pocket or recession row; only the lower mobility row
                    ' follows it.
                    LLRRecR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC1")
                    LLRRecR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC2")
                    LLRRecR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC3")
                    LLRRecR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC4")
                    LLRRecR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC5")
                    LLRRecR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC6")
                    LLRRecR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC7")
                    LLRRecR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_RREC8")
                    LLRRecL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC1")
                    LLRRecL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC2")
                    LLRRecL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC3")
                    LLRRecL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC4")
                    LLRRecL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC5")
                    LLRRecL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC6")
                    LLRRecL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC7")
                    LLRRecL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGEXAM_LREC8")


                    ' Lower mobility likewise comes from the LLINGBUCEXAM columns, one value per
                    ' tooth, and is shown only in the LL row. The lower buccal rows have no
                    ' mobility cells.
                    LLRMobR1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB1")
                    ' This is the last group of writes. The visibility flags come only after it,
                    ' so this method sets them only when all 160 conversions succeeded. A throw
                    ' anywhere above leaves a partly filled chart with the visibility it already
                    ' had.
                    LLRMobR2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB2")
                    LLRMobR3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB3")
                    LLRMobR4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB4")
                    LLRMobR5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB5")
                    LLRMobR6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB6")
                    LLRMobR7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB7")
                    LLRMobR8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_RMOB8")
                    LLRMobL1Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB1")
                    LLRMobL2Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB2")
                    LLRMobL3Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB3")
                    LLRMobL4Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB4")
                    LLRMobL5Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB5")
                    LLRMobL6Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB6")
                    LLRMobL7Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB7")
                    LLRMobL8Exam.InnerText = DentalExamDT.Rows(0).Item("PCN_LLINGBUCEXAM_LMOB8")


                    ' Both flags are set explicitly because either may have been left False by
                    ' markup or by earlier code. The outer section is shown whenever the chart has
                    ' values, even if the other exam content is hidden.
                    divExmEntryCanvasContent.Visible = True
                    ' The outer div is set True after a successful fill, so the section appears
                    ' even when GetDentalExamEntry built an empty string and hid its content div.
                    ' In that case the section shows the chart alone.
                    divExmEntry.Visible = True
                End If
            Else
                ' An empty result is treated the same as an all-zero exam: only the chart is
                ' hidden, and the outer section is hidden only if nothing else in it is visible.
                divExmEntryCanvasContent.Visible = False
                ' With no row here, the outcome depends only on the text section. If
                ' GetDentalExamEntry also found no row, its string stayed empty and it set
                ' divExmEntryContent.Visible to False, so this test passes and the whole section
                ' is hidden.
                If divExmEntryContent.Visible = False Then
                    ' If GetDentalExamEntry threw before reaching its visibility code, for example
                    ' on a non-numeric key in CLng, divExmEntryContent keeps the value it had from
                    ' the markup. That value alone then decides whether this line runs.
                    divExmEntry.Visible = False
                End If
            End If

        Catch ex As Exception
            ' The exception is logged and swallowed, and the page still renders. Visibility keeps
            ' whatever state it had when the throw happened. If the throw came partway through the
            ' cell assignments, some cells are filled and the rest keep their markup text. A value
            ' that cannot be converted to a string in the assignments lands here.
            objGenFunction.AddToLogFile("Method : " & System.Reflection.MethodInfo.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl.ToString, ex, "", "")
        End Try

    End Sub

#End Region


End Class
