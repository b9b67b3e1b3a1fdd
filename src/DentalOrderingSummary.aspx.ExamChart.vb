Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Cylaza.Sysatro.CAS.Domain

Partial Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Fills the dental exam chart section from the first row that DentalOrderingBLL.GetDentalExam
    ''' returns for this patient, visit, doctor and consultation key. Those values are read from the
    ''' query string and the hidden fields. It writes the current and previous treatment plans, then
    ''' shows the reading grid only when the readings sum to a nonzero value. The whole section is
    ''' hidden when no row comes back. Any failure is logged and swallowed, so controls not yet
    ''' reached keep their markup defaults.
    ''' </summary>
    Private Sub GetDentalExam()
        ' This logger is used only in the Catch block at the end.
        Dim funcCommon As New GenFunction
        Dim DentalBll As New DentalOrderingBLL
        Dim dtDentalExam As New DataTable

        Try
            ' CLng needs hidOpnKey to hold a whole number. An empty or non-numeric value throws
            ' here, before any control changes, and the Catch logs it. The query-string key is
            ' read as "Pt_no" here; Request lookups ignore case, so it finds the same value as
            ' "pt_no" elsewhere on the page.
            dtDentalExam = DentalBll.GetDentalExam(Request("Pt_no"), hidVisitSlNo.Value, hidDoCode.Value, CLng(hidOpnKey.Value))

            ' From here on only row 0 is read, and any further rows are ignored. With no rows, the
            ' Else at the end hides both chart containers.
            If dtDentalExam.Rows.Count > 0 Then

                ' When the plan is DBNull, divtreatplan keeps whatever its markup holds, and its
                ' heading is hidden in the browser. InnerHtml is used, so tags stored in the plan
                ' text render as markup rather than as literal characters.
                If Not IsDBNull(dtDentalExam.Rows(0).Item("PCC_TREATMENTPLAN")) Then
                    divtreatplan.InnerHtml = dtDentalExam.Rows(0).Item("PCC_TREATMENTPLAN")
                Else
                    ' The heading is hidden by a jQuery snippet handed to RunScript, not through a
                    ' server control property.
                    RunScript("$('#DivTreatmenthead').hide();", False)
                End If
                ' The previous treatment plan follows the same rule: the text goes into
                ' divprevtreatplan, and a DBNull value hides its own heading instead.
                If Not IsDBNull(dtDentalExam.Rows(0).Item("PCC_PREVTREATMENTPLAN")) Then
                    divprevtreatplan.InnerHtml = dtDentalExam.Rows(0).Item("PCC_PREVTREATMENTPLAN")
                Else
                    ' Hiding one heading does not affect the other, so either plan can appear
                    ' alone.
                    RunScript("$('#DivPrevTreatmenthead').hide();", False)
                End If
                ' The section is shown provisionally. The Select below may hide it again when all
                ' readings sum to zero and neither plan div holds text.
                diExmChrt.Visible = True

                ' Adds 160 reading columns: the RPOC, LPOC, RREC and LREC groups of UBUC, LBUC,
                ' UPAL and LLING, plus the RMOB and LMOB groups of UBUCPAL and LLINGBUC, with
                ' eight numbered columns each. The total serves only as a test of whether anything
                ' was recorded. For example, all zero except UPAL_RPOC3 = 4 gives 4 and takes Case
                ' Else, while all zero gives 0 and takes Case 0. UBUC_LREC5 appears away from its
                ' group, but addition order does not change the total.
                Select Case dtDentalExam.Rows(0).Item("UBUC_RPOC1") + dtDentalExam.Rows(0).Item("UBUC_RPOC2") + dtDentalExam.Rows(0).Item("UBUC_RPOC3") + dtDentalExam.Rows(0).Item("UBUC_RPOC4") + dtDentalExam.Rows(0).Item("UBUC_RPOC5") + dtDentalExam.Rows(0).Item("UBUC_RPOC6") + dtDentalExam.Rows(0).Item("UBUC_RPOC7") + dtDentalExam.Rows(0).Item("UBUC_RPOC8") + dtDentalExam.Rows(0).Item("UBUC_LPOC1") + dtDentalExam.Rows(0).Item("UBUC_LPOC2") + dtDentalExam.Rows(0).Item("UBUC_LPOC3") + dtDentalExam.Rows(0).Item("UBUC_LPOC4") + dtDentalExam.Rows(0).Item("UBUC_LPOC5") + dtDentalExam.Rows(0).Item("UBUC_LPOC6") + dtDentalExam.Rows(0).Item("UBUC_LPOC7") + dtDentalExam.Rows(0).Item("UBUC_LPOC8") + dtDentalExam.Rows(0).Item("UBUC_RREC1") + dtDentalExam.Rows(0).Item("UBUC_RREC2") + dtDentalExam.Rows(0).Item("UBUC_RREC3") + dtDentalExam.Rows(0).Item("UBUC_RREC4") + dtDentalExam.Rows(0).Item("UBUC_RREC5") + dtDentalExam.Rows(0).Item("UBUC_RREC6") + dtDentalExam.Rows(0).Item("UBUC_RREC7") + dtDentalExam.Rows(0).Item("UBUC_RREC8") + dtDentalExam.Rows(0).Item("UBUC_LREC1") + dtDentalExam.Rows(0).Item("UBUC_LREC2") + dtDentalExam.Rows(0).Item("UBUC_LREC3") + dtDentalExam.Rows(0).Item("UBUC_LREC4") + dtDentalExam.Rows(0).Item("UBUC_LREC6") + dtDentalExam.Rows(0).Item("UBUC_LREC7") + dtDentalExam.Rows(0).Item("UBUC_LREC8") + dtDentalExam.Rows(0).Item("LBUC_RPOC1") + dtDentalExam.Rows(0).Item("LBUC_RPOC2") + dtDentalExam.Rows(0).Item("LBUC_RPOC3") + dtDentalExam.Rows(0).Item("LBUC_RPOC4") + dtDentalExam.Rows(0).Item("LBUC_RPOC5") + dtDentalExam.Rows(0).Item("LBUC_RPOC6") + dtDentalExam.Rows(0).Item("LBUC_RPOC7") + dtDentalExam.Rows(0).Item("LBUC_RPOC8") + dtDentalExam.Rows(0).Item("LBUC_LPOC1") + dtDentalExam.Rows(0).Item("LBUC_LPOC2") + dtDentalExam.Rows(0).Item("LBUC_LPOC3") + dtDentalExam.Rows(0).Item("LBUC_LPOC4") + dtDentalExam.Rows(0).Item("LBUC_LPOC5") + dtDentalExam.Rows(0).Item("LBUC_LPOC6") + dtDentalExam.Rows(0).Item("LBUC_LPOC7") + dtDentalExam.Rows(0).Item("LBUC_LPOC8") + dtDentalExam.Rows(0).Item("LBUC_RREC1") + dtDentalExam.Rows(0).Item("LBUC_RREC2") + dtDentalExam.Rows(0).Item("LBUC_RREC3") + dtDentalExam.Rows(0).Item("LBUC_RREC4") + dtDentalExam.Rows(0).Item("LBUC_RREC5") + dtDentalExam.Rows(0).Item("LBUC_RREC6") + dtDentalExam.Rows(0).Item("LBUC_RREC7") + dtDentalExam.Rows(0).Item("LBUC_RREC8") + dtDentalExam.Rows(0).Item("LBUC_LREC1") + dtDentalExam.Rows(0).Item("LBUC_LREC2") + dtDentalExam.Rows(0).Item("LBUC_LREC3") + dtDentalExam.Rows(0).Item("LBUC_LREC4") + dtDentalExam.Rows(0).Item("UBUC_LREC5") + dtDentalExam.Rows(0).Item("LBUC_LREC5") + dtDentalExam.Rows(0).Item("LBUC_LREC6") + dtDentalExam.Rows(0).Item("LBUC_LREC7") + dtDentalExam.Rows(0).Item("LBUC_LREC8") + dtDentalExam.Rows(0).Item("UPAL_RPOC1") + dtDentalExam.Rows(0).Item("UPAL_RPOC2") + dtDentalExam.Rows(0).Item("UPAL_RPOC3") + dtDentalExam.Rows(0).Item("UPAL_RPOC4") + dtDentalExam.Rows(0).Item("UPAL_RPOC5") + dtDentalExam.Rows(0).Item("UPAL_RPOC6") + dtDentalExam.Rows(0).Item("UPAL_RPOC7") + dtDentalExam.Rows(0).Item("UPAL_RPOC8") + dtDentalExam.Rows(0).Item("UPAL_LPOC1") + dtDentalExam.Rows(0).Item("UPAL_LPOC2") + dtDentalExam.Rows(0).Item("UPAL_LPOC3") + dtDentalExam.Rows(0).Item("UPAL_LPOC4") + dtDentalExam.Rows(0).Item("UPAL_LPOC5") + dtDentalExam.Rows(0).Item("UPAL_LPOC6") + dtDentalExam.Rows(0).Item("UPAL_LPOC7") + dtDentalExam.Rows(0).Item("UPAL_LPOC8") + dtDentalExam.Rows(0).Item("UPAL_RREC1") + dtDentalExam.Rows(0).Item("UPAL_RREC2") + dtDentalExam.Rows(0).Item("UPAL_RREC3") + dtDentalExam.Rows(0).Item("UPAL_RREC4") + dtDentalExam.Rows(0).Item("UPAL_RREC5") + dtDentalExam.Rows(0).Item("UPAL_RREC6") + dtDentalExam.Rows(0).Item("UPAL_RREC7") + dtDentalExam.Rows(0).Item("UPAL_RREC8") + dtDentalExam.Rows(0).Item("UPAL_LREC1") + dtDentalExam.Rows(0).Item("UPAL_LREC2") + dtDentalExam.Rows(0).Item("UPAL_LREC3") + dtDentalExam.Rows(0).Item("UPAL_LREC4") + dtDentalExam.Rows(0).Item("UPAL_LREC5") + dtDentalExam.Rows(0).Item("UPAL_LREC6") + dtDentalExam.Rows(0).Item("UPAL_LREC7") + dtDentalExam.Rows(0).Item("UPAL_LREC8") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB1") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB2") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB3") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB4") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB5") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB6") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB7") + dtDentalExam.Rows(0).Item("UBUCPAL_RMOB8") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB1") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB2") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB3") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB4") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB5") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB6") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB7") + dtDentalExam.Rows(0).Item("UBUCPAL_LMOB8") + dtDentalExam.Rows(0).Item("LLING_RPOC1") + dtDentalExam.Rows(0).Item("LLING_RPOC2") + dtDentalExam.Rows(0).Item("LLING_RPOC3") + dtDentalExam.Rows(0).Item("LLING_RPOC4") + dtDentalExam.Rows(0).Item("LLING_RPOC5") + dtDentalExam.Rows(0).Item("LLING_RPOC6") + dtDentalExam.Rows(0).Item("LLING_RPOC7") + dtDentalExam.Rows(0).Item("LLING_RPOC8") + dtDentalExam.Rows(0).Item("LLING_LPOC1") + dtDentalExam.Rows(0).Item("LLING_LPOC2") + dtDentalExam.Rows(0).Item("LLING_LPOC3") + dtDentalExam.Rows(0).Item("LLING_LPOC4") + dtDentalExam.Rows(0).Item("LLING_LPOC5") + dtDentalExam.Rows(0).Item("LLING_LPOC6") + dtDentalExam.Rows(0).Item("LLING_LPOC7") + dtDentalExam.Rows(0).Item("LLING_LPOC8") + dtDentalExam.Rows(0).Item("LLING_RREC1") + dtDentalExam.Rows(0).Item("LLING_RREC2") + dtDentalExam.Rows(0).Item("LLING_RREC3") + dtDentalExam.Rows(0).Item("LLING_RREC4") + dtDentalExam.Rows(0).Item("LLING_RREC5") + dtDentalExam.Rows(0).Item("LLING_RREC6") + dtDentalExam.Rows(0).Item("LLING_RREC7") + dtDentalExam.Rows(0).Item("LLING_RREC8") + dtDentalExam.Rows(0).Item("LLING_LREC1") + dtDentalExam.Rows(0).Item("LLING_LREC2") + dtDentalExam.Rows(0).Item("LLING_LREC3") + dtDentalExam.Rows(0).Item("LLING_LREC4") + dtDentalExam.Rows(0).Item("LLING_LREC5") + dtDentalExam.Rows(0).Item("LLING_LREC6") + dtDentalExam.Rows(0).Item("LLING_LREC7") + dtDentalExam.Rows(0).Item("LLING_LREC8") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB1") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB2") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB3") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB4") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB5") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB6") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB7") + dtDentalExam.Rows(0).Item("LLINGBUC_RMOB8") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB1") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB2") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB3") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB4") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB5") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB6") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB7") + dtDentalExam.Rows(0).Item("LLINGBUC_LMOB8")
                    ' An empty chart: the reading grid is hidden, but the outer section can still
                    ' show the plan text.
                    Case 0
                        ' The grid container is hidden before the section decision, so a zero
                        ' total never shows empty cells.
                        ExamChrtContent.Visible = False
                        ' The plan divs hold what the treatment-plan checks above wrote. A filled
                        ' current plan with a zero total shows the section with only the plan
                        ' text. Two DBNull plans, with empty markup in both divs, hide the section
                        ' entirely.
                        If divtreatplan.InnerHtml <> "" Or divprevtreatplan.InnerHtml <> "" Then
                            diExmChrt.Visible = True
                        Else
                            ' Nothing to show: no readings and no plan text in either div.
                            diExmChrt.Visible = False
                        End If
                    ' At least one nonzero reading lands here. Every one of the 160 cells is then
                    ' filled, zeros included, so the grid shows a complete chart rather than only
                    ' the recorded teeth.
                    Case Else
                        ' Each column value is converted implicitly to text for InnerText, which
                        ' HTML-encodes it. The assignments run in order, so an exception partway
                        ' through leaves the earlier cells filled and the later ones at their
                        ' markup defaults.
                        UBRPocR1.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC1")
                        UBRPocR2.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC2")
                        UBRPocR3.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC3")
                        UBRPocR4.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC4")
                        UBRPocR5.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC5")
                        UBRPocR6.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC6")
                        UBRPocR7.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC7")
                        UBRPocR8.InnerText = dtDentalExam.Rows(0).Item("UBUC_RPOC8")
                        ' The UBRPocL controls take the UBUC_LPOC columns. Control names do not
                        ' follow the column prefixes, so match each control by the column it
                        ' reads.
                        UBRPocL1.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC1")
                        UBRPocL2.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC2")
                        UBRPocL3.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC3")
                        UBRPocL4.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC4")
                        UBRPocL5.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC5")
                        UBRPocL6.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC6")
                        UBRPocL7.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC7")
                        UBRPocL8.InnerText = dtDentalExam.Rows(0).Item("UBUC_LPOC8")
                        ' UBUC_RREC1 to 8 go to UBRRecR1 to 8, keeping the same number.
                        UBRRecR1.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC1")
                        UBRRecR2.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC2")
                        UBRRecR3.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC3")
                        UBRRecR4.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC4")
                        UBRRecR5.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC5")
                        UBRRecR6.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC6")
                        UBRRecR7.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC7")
                        UBRRecR8.InnerText = dtDentalExam.Rows(0).Item("UBUC_RREC8")
                        ' The left-side UBUC_LREC columns go to the UBRRecL controls, keeping the
                        ' same number.
                        UBRRecL1.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC1")
                        UBRRecL2.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC2")
                        UBRRecL3.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC3")
                        UBRRecL4.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC4")
                        ' UBRRecL5 reads UBUC_LREC5, the column that sits out of group order in
                        ' the sum above; it is still mapped by number like its neighbours.
                        UBRRecL5.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC5")
                        UBRRecL6.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC6")
                        UBRRecL7.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC7")
                        UBRRecL8.InnerText = dtDentalExam.Rows(0).Item("UBUC_LREC8")
                        ' The LBUC columns feed the LBR controls, keeping the same R or L side and
                        ' number.
                        LBRPocR1.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC1")
                        LBRPocR2.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC2")
                        LBRPocR3.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC3")
                        LBRPocR4.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC4")
                        LBRPocR5.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC5")
                        LBRPocR6.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC6")
                        LBRPocR7.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC7")
                        LBRPocR8.InnerText = dtDentalExam.Rows(0).Item("LBUC_RPOC8")
                        LBRPocL1.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC1")
                        LBRPocL2.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC2")
                        LBRPocL3.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC3")
                        LBRPocL4.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC4")
                        LBRPocL5.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC5")
                        LBRPocL6.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC6")
                        LBRPocL7.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC7")
                        LBRPocL8.InnerText = dtDentalExam.Rows(0).Item("LBUC_LPOC8")
                        ' The LBUC_RREC columns go to the LBRRecR controls.
                        LBRRecR1.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC1")
                        LBRRecR2.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC2")
                        LBRRecR3.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC3")
                        LBRRecR4.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC4")
                        LBRRecR5.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC5")
                        LBRRecR6.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC6")
                        LBRRecR7.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC7")
                        LBRRecR8.InnerText = dtDentalExam.Rows(0).Item("LBUC_RREC8")
                        ' The LBUC_LREC columns go to the LBRRecL controls; this includes
                        ' LBUC_LREC5, which sits next to UBUC_LREC5 in the sum.
                        LBRRecL1.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC1")
                        LBRRecL2.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC2")
                        LBRRecL3.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC3")
                        LBRRecL4.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC4")
                        LBRRecL5.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC5")
                        LBRRecL6.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC6")
                        LBRRecL7.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC7")
                        LBRRecL8.InnerText = dtDentalExam.Rows(0).Item("LBUC_LREC8")
                        ' The UPAL columns feed the UPR Poc and Rec controls, keeping the same
                        ' side and number.
                        UPRPocR1.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC1")
                        UPRPocR2.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC2")
                        UPRPocR3.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC3")
                        UPRPocR4.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC4")
                        UPRPocR5.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC5")
                        UPRPocR6.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC6")
                        UPRPocR7.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC7")
                        UPRPocR8.InnerText = dtDentalExam.Rows(0).Item("UPAL_RPOC8")
                        UPRPocL1.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC1")
                        UPRPocL2.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC2")
                        UPRPocL3.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC3")
                        UPRPocL4.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC4")
                        UPRPocL5.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC5")
                        UPRPocL6.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC6")
                        UPRPocL7.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC7")
                        UPRPocL8.InnerText = dtDentalExam.Rows(0).Item("UPAL_LPOC8")
                        ' The UPAL_RREC columns go to the UPRRecR controls.
                        UPRRecR1.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC1")
                        UPRRecR2.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC2")
                        UPRRecR3.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC3")
                        UPRRecR4.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC4")
                        UPRRecR5.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC5")
                        UPRRecR6.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC6")
                        UPRRecR7.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC7")
                        UPRRecR8.InnerText = dtDentalExam.Rows(0).Item("UPAL_RREC8")
                        ' The UPAL_LREC columns go to the UPRRecL controls; this is the last UPAL
                        ' group.
                        UPRRecL1.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC1")
                        UPRRecL2.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC2")
                        UPRRecL3.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC3")
                        UPRRecL4.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC4")
                        UPRRecL5.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC5")
                        UPRRecL6.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC6")
                        UPRRecL7.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC7")
                        UPRRecL8.InnerText = dtDentalExam.Rows(0).Item("UPAL_LREC8")
                        ' The UPRMob controls read the UBUCPAL columns, not the UPAL ones. A
                        ' single RMOB and LMOB pair of groups fills the whole UPRMob row.
                        UPRMobR1.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB1")
                        UPRMobR2.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB2")
                        UPRMobR3.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB3")
                        UPRMobR4.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB4")
                        UPRMobR5.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB5")
                        UPRMobR6.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB6")
                        UPRMobR7.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB7")
                        UPRMobR8.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_RMOB8")
                        ' The UBUCPAL_LMOB columns go to the UPRMobL controls.
                        UPRMobL1.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB1")
                        UPRMobL2.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB2")
                        UPRMobL3.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB3")
                        UPRMobL4.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB4")
                        UPRMobL5.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB5")
                        UPRMobL6.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB6")
                        UPRMobL7.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB7")
                        UPRMobL8.InnerText = dtDentalExam.Rows(0).Item("UBUCPAL_LMOB8")
                        ' The LLING columns feed the LLR Poc and Rec controls, keeping the same
                        ' side and number.
                        LLRPocR1.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC1")
                        LLRPocR2.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC2")
                        LLRPocR3.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC3")
                        LLRPocR4.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC4")
                        LLRPocR5.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC5")
                        LLRPocR6.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC6")
                        LLRPocR7.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC7")
                        LLRPocR8.InnerText = dtDentalExam.Rows(0).Item("LLING_RPOC8")
                        LLRPocL1.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC1")
                        LLRPocL2.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC2")
                        LLRPocL3.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC3")
                        LLRPocL4.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC4")
                        LLRPocL5.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC5")
                        LLRPocL6.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC6")
                        LLRPocL7.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC7")
                        LLRPocL8.InnerText = dtDentalExam.Rows(0).Item("LLING_LPOC8")
                        ' The LLING_RREC columns go to the LLRRecR controls.
                        LLRRecR1.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC1")
                        LLRRecR2.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC2")
                        LLRRecR3.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC3")
                        LLRRecR4.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC4")
                        LLRRecR5.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC5")
                        LLRRecR6.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC6")
                        LLRRecR7.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC7")
                        LLRRecR8.InnerText = dtDentalExam.Rows(0).Item("LLING_RREC8")
                        ' The LLING_LREC columns go to the LLRRecL controls.
                        LLRRecL1.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC1")
                        LLRRecL2.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC2")
                        LLRRecL3.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC3")
                        LLRRecL4.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC4")
                        LLRRecL5.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC5")
                        LLRRecL6.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC6")
                        LLRRecL7.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC7")
                        LLRRecL8.InnerText = dtDentalExam.Rows(0).Item("LLING_LREC8")
                        ' The LLRMob controls read the LLINGBUC columns rather than the LLING
                        ' ones.
                        LLRMobR1.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB1")
                        LLRMobR2.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB2")
                        LLRMobR3.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB3")
                        LLRMobR4.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB4")
                        LLRMobR5.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB5")
                        LLRMobR6.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB6")
                        LLRMobR7.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB7")
                        LLRMobR8.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_RMOB8")
                        ' The LLINGBUC_LMOB columns go to the LLRMobL controls; these are the last
                        ' of the 160 cells.
                        LLRMobL1.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB1")
                        LLRMobL2.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB2")
                        LLRMobL3.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB3")
                        LLRMobL4.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB4")
                        LLRMobL5.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB5")
                        LLRMobL6.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB6")
                        LLRMobL7.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB7")
                        LLRMobL8.InnerText = dtDentalExam.Rows(0).Item("LLINGBUC_LMOB8")
                        ' This runs only after every cell is filled. An exception above therefore
                        ' leaves the grid container at its markup default instead of showing a
                        ' half-filled chart.
                        ExamChrtContent.Visible = True
                        ' This repeats the provisional setting made before the Select, so the
                        ' section stays shown whenever the grid has readings, with or without plan
                        ' text.
                        diExmChrt.Visible = True
                End Select

            Else
                ' No exam row: both the grid and the outer section are hidden. The plans come from
                ' the same missing row, so there is nothing to display.
                ExamChrtContent.Visible = False
                diExmChrt.Visible = False
            End If

        Catch ex As Exception
            ' The method name comes from MethodBase here, while the sibling methods use
            ' MethodInfo; both return the current method. Nothing is rethrown, so the page still
            ' renders with whatever state the chart controls had reached.
            funcCommon.AddToLogFile("Method : " & Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try

    End Sub

End Class
