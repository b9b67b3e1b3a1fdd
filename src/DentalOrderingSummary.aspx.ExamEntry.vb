' Builds the dental exam-entry part of the ordering summary page as HTML and wires the Show button
' that refreshes the whole summary. GetDentalExamEntry reads one row of exam data for the patient,
' visit and order held in the request and hidden fields. It appends a titled section for each exam
' area that has data, HTML-encoding the free-text values, and shows or hides the output panels
' based on whether anything was written. btShow_ServerClick calls the page's loaders in a fixed
' sequence, this one included, then runs client scripts.
Imports Cylaza.Sysatro.CAS.Domain
Imports System.Web
Partial Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Only row 0 is read. Each section heading is added only when its guard finds data, so the
    ''' result is empty when nothing was recorded. Any exception, including a failed CLng on an
    ''' empty or non-numeric hidOpnKey, is logged and swallowed, and the panel visibility is left
    ''' unchanged.
    ''' </summary>
    Private Sub GetDentalExamEntry()
        Dim objGenFunction As New GenFunction
        Dim objDoBLL As New DentalOrderingBLL
        Dim dtDoDetails As New DataTable
        Dim strResult As String = ""

        Try
            dtDoDetails = objDoBLL.GetDentalExamEntry(Request("Pt_no"), hidVisitSlNo.Value, hidDoCode.Value, CLng(hidOpnKey.Value))
            If dtDoDetails.Rows.Count > 0 Then
                If Not IsDBNull(dtDoDetails.Rows(0)("PCC_EXAMMINATION")) Then
                    ' This is the first possible section, so plain assignment is used; strResult
                    ' is still empty here.
                    strResult = "<div class='SubText'> Examination </div><br/>"
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("PCC_EXAMMINATION")), "", HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("PCC_EXAMMINATION")))) & "<br/>"
                End If
                If Not IsDBNull(dtDoDetails.Rows(0)("RH_CODE")) Or Not IsDBNull(dtDoDetails.Rows(0)("PCC_PREVEXAMINREMARKS")) Then
                    strResult = strResult + "<div class='SubText'> Previous Examination </div><br/>"
                    ' IIf evaluates both branches, so LoadRefHospital is called even when RH_CODE
                    ' is null; DBNull.ToString() then passes it an empty string. Its result is
                    ' inserted without HTML-encoding.
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("RH_CODE")), "", "<b>Ref. Hospital: </b>" + LoadRefHospital(dtDoDetails.Rows(0)("RH_CODE").ToString()) + "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("PCC_PREVEXAMINREMARKS")), "", "<b>Previous Examination: </b><br/>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("PCC_PREVEXAMINREMARKS")))) & "<br/>"
                End If
                ' This section appears when any of the three lymph flags is exactly "Y" or the
                ' other-details text is present.
                If (dtDoDetails.Rows(0)("LYM_SYMM") = "Y") Or (dtDoDetails.Rows(0)("LYM_SWEL") = "Y") Or (dtDoDetails.Rows(0)("LYM_PAIN") = "Y") Or Not IsDBNull(dtDoDetails.Rows(0)("LYM_OTH")) Then
                    strResult = strResult + "<div class='SubText'> Extra Oral Exam </div><br/>"
                    ' The label is written once, before the first flag that is "Y", and later
                    ' flags get a comma. For example, SYMM=N, SWEL=Y, PAIN=Y gives "<b>Lymph
                    ' Nodes: </b> Swelling, Pain<br/>". If only LYM_OTH is set, the line is just
                    ' "<br/>".
                    strResult = strResult & IIf(dtDoDetails.Rows(0)("LYM_SYMM") = "Y", "<b>Lymph Nodes: </b> A Symmmetries", "") & _
                                                IIf(dtDoDetails.Rows(0)("LYM_SWEL") = "Y", IIf(dtDoDetails.Rows(0)("LYM_SYMM") = "Y", ",", "<b>Lymph Nodes: </b>") & " Swelling", "") & _
                                                IIf(dtDoDetails.Rows(0)("LYM_PAIN") = "Y", IIf((dtDoDetails.Rows(0)("LYM_SYMM") = "Y") Or (dtDoDetails.Rows(0)("LYM_SWEL") = "Y"), ",", "<b>Lymph Nodes:</b> ") & " Pain", "") & _
                                                "<br/>"
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("LYM_OTH")), "", "<b>Other details: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("LYM_OTH"))) & "<br/>")
                End If
                ' A non-null value in any of the six intra-oral columns shows the heading. Inside
                ' the section, each field is listed only if it is non-null.
                If Not IsDBNull(dtDoDetails.Rows(0)("IO_LIPS")) Or Not IsDBNull(dtDoDetails.Rows(0)("IO_CHEEKS")) Or Not IsDBNull(dtDoDetails.Rows(0)("IO_TONQUE")) Or _
                    Not IsDBNull(dtDoDetails.Rows(0)("IO_PHARYNX")) Or Not IsDBNull(dtDoDetails.Rows(0)("IO_FOM")) Or Not IsDBNull(dtDoDetails.Rows(0)("IO_OTHERS")) Then
                    strResult = strResult + "<div class='SubText'> Intra Oral Exam </div><br/>"
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("IO_LIPS")), "", "<b>Lips: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("IO_LIPS"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("IO_CHEEKS")), "", "<b>Cheeks: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("IO_CHEEKS"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("IO_TONQUE")), "", "<b>Tongue: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("IO_TONQUE"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("IO_PHARYNX")), "", "<b>Pharynx: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("IO_PHARYNX"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("IO_FOM")), "", "<b>FOM: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("IO_FOM"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("IO_OTHERS")), "", "<b>Other details: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("IO_OTHERS"))) & "<br/>")
                End If
                ' This section has the same pattern: a non-null value in any gingival or
                ' periodontal column shows the heading, and each field line is added only when its
                ' own column is non-null.
                If Not IsDBNull(dtDoDetails.Rows(0)("GST_ENTRY")) Or Not IsDBNull(dtDoDetails.Rows(0)("PS_COLOR")) Or Not IsDBNull(dtDoDetails.Rows(0)("PS_MARGINS")) Or _
                   Not IsDBNull(dtDoDetails.Rows(0)("PS_PAPILLAE")) Or Not IsDBNull(dtDoDetails.Rows(0)("PS_CONSISTANCY")) Or Not IsDBNull(dtDoDetails.Rows(0)("PS_ARCHI")) Then
                    strResult = strResult + "<div class='SubText'> PerioDontal Screening </div><br/>"
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("GST_ENTRY")), "", "<b>Gingival Soft Tissue: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("GST_ENTRY"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("PS_COLOR")), "", "<b>Color: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("PS_COLOR"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("PS_MARGINS")), "", "<b>Margins: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("PS_MARGINS"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("PS_PAPILLAE")), "", "<b>Papillae: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("PS_PAPILLAE"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("PS_CONSISTANCY")), "", "<b>Consistency: </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("PS_CONSISTANCY"))) & "<br/>")
                    strResult = strResult & IIf(IsDBNull(dtDoDetails.Rows(0)("PS_ARCHI")), "", "<b>Architecture </b>" & HttpUtility.HtmlEncode(Convert.ToString(dtDoDetails.Rows(0)("PS_ARCHI"))) & "<br/>")
                End If
                ' The probing flags are joined in a fixed order, with ", " placed only after an
                ' earlier "Y". For example, BLEEDING=N, SUPRESSION=Y, POCKETING=Y gives
                ' "Supression, Pocketing<br/>".
                If (dtDoDetails.Rows(0)("P_BLEEDING") = "Y") Or (dtDoDetails.Rows(0)("P_SUPRESSION") = "Y") Or (dtDoDetails.Rows(0)("P_POCKETING") = "Y") Then
                    strResult = strResult + "<div class='SubText'> Probing </div><br/>"
                    strResult = strResult & IIf(dtDoDetails.Rows(0)("P_BLEEDING") = "Y", "Bleeding", "") & _
                                                IIf(dtDoDetails.Rows(0)("P_SUPRESSION") = "Y", IIf(dtDoDetails.Rows(0)("P_BLEEDING") = "Y", ", ", "") & "Supression", "") & _
                                                IIf(dtDoDetails.Rows(0)("P_POCKETING") = "Y", IIf((dtDoDetails.Rows(0)("P_BLEEDING") = "Y") Or (dtDoDetails.Rows(0)("P_SUPRESSION") = "Y"), ", ", "") & "Pocketing", "") & _
                                                 "<br/>"
                End If
                ' InnerHtml is assigned only when a row came back, so with no rows the earlier
                ' content stays in the div, but it is hidden below.
                divExmEntryContent.InnerHtml = strResult
            End If

            ' The outer divExmEntry is made visible only when there is output. When the output is
            ' empty, only the inner content div is hidden, and the outer div keeps whatever
            ' visibility it already had.
            If strResult <> "" Then
                divExmEntry.Visible = True
                divExmEntryContent.Visible = True
            Else
                divExmEntryContent.Visible = False
            End If
        Catch ex As Exception
            objGenFunction.AddToLogFile("Method : " + System.Reflection.MethodBase.GetCurrentMethod().Name + " , Exception: " + ex.Message + " Exception Path : " + HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every summary section in order before the two scripts run. The loading overlay in
    ''' the parent window is hidden only after all loaders have finished, and CheckData runs last.
    ''' </summary>
    Protected Sub btShow_ServerClick(sender As Object, e As EventArgs) Handles btShow.ServerClick
        GetDentalOrder()
        LoadDiagnosis()
        ' Each call passes a base image file name, a region code and the matching exam image name,
        ' all prefixed with the patient number from the request.
        LoadExamImages(Request("pt_No") + "-UpperBuccalRgt.png", "UBR", Request("pt_No") + "-UpperBuccalRgtExam.png")
        LoadExamImages(Request("pt_No") + "-LowerBuccalRgt.png", "LBR", Request("pt_No") + "-LowerBuccalRgtExam.png")
        LoadExamImages(Request("pt_No") + "-UpperpalatalRgt.png", "UPR", Request("pt_No") + "-UpperpalatalRgtExam.png")
        LoadExamImages(Request("pt_No") + "-UpperLingualRgt.png", "LLR", Request("pt_No") + "-UpperLingualRgtExam.png")
        ' The teeth image has no exam image, so an empty name is passed.
        LoadExamImages(Request("pt_No") + "-Teeth.png", "Order", "")
        GetDentalExam()
        GetDentalExamEntry()
        GetDentalExamEntryCanvasValues()
        LoadTreatmentSummary("")
        RunScript("window.parent.$('#divPageLoad').hide();", False)
        RunScript("CheckData();", False)
    End Sub

End Class
