' Builds the visit list and the dental order grid for the dental ordering summary page.
' LoadPreviousVisits gets the patient's dental OP visits for the doctor from the pt_no and DoCode
' query values. It fills the header from the first row and renders every visit as an HTML table
' whose hidden inputs carry the visit key, serial number, doctor code and hospital code. It also
' sets the treatment date range fields. GetDentalOrder reads hidVisitSlNo and hidDoCode, so they
' must hold a visit before it runs. Both methods log exceptions instead of rethrowing.
Imports System.Web
Imports Cylaza.Sysatro.CAS.Domain
Imports Cylaza.Sysatro.CAS.Core

Partial Public Class EMR_DentalOrderingSummary
    Inherits System.Web.UI.Page

#Region "Methods"
    ''' <summary>
    ''' Convert.ToString turns Nothing or DBNull into an empty string, and HtmlEncode escapes markup
    ''' characters. This lets database values go into element text and single-quoted attribute
    ''' values below.
    ''' </summary>
    Private Shared Function HtmlText(ByVal value As Object) As String
        Return HttpUtility.HtmlEncode(Convert.ToString(value))
    End Function

    Private Sub LoadPreviousVisits()
        Try
            Dim orderingBll As New DentalOrderingBLL
            Dim Dbutil As New ClassDbFunctions
            Dim dtDocVisits As New DataTable
            Dim s As String = ""
            Dim hospitalbll As New HospitalBLL
            Dim dtHospital As New DataTable
            Dim docSettings As New DoctorSettingsDto
            Dim objSettingsBLL As New SettingsBLL

            dtDocVisits = orderingBll.GetDentalOpVisits(Request("pt_no"), Request("DoCode"))
            dtHospital = hospitalbll.RetrieveAsDt

            ' With no visits, the toolbar is hidden on the client by script and on the server, and
            ' the method stops. The header code below reads Rows(0), which does not exist on an
            ' empty table.
            If dtDocVisits.Rows.Count = 0 Then
                RunScript("CheckData();$('#topbar').hide();", False)
                topbar.Visible = False
                divTools.Visible = False
                Exit Sub
            End If

            ' The header date and doctor come from row 0 only.
            spnDate.InnerText = Dbutil.GetDateString(dtDocVisits.Rows(0)("VISITDATE"), "dd/MM/yyyy")
            docSettings = objSettingsBLL.GetDoctorSettings(Request("DoCode"))

            If docSettings.DefaultDocLabel.Length > 0 Then
                spnDocCaption.InnerText = docSettings.DefaultDocLabel
            Else
                spnDocCaption.InnerText = "Dr:"
            End If

            spnDoctor.InnerText = dtDocVisits.Rows(0)("SalutAlieas") & " " & dtDocVisits.Rows(0)("DOCTOR")

            ' When more than one hospital row exists, both modes show MHC_DESC, or hide the
            ' heading if it is null. With at most one hospital, IP hides both spans, while OP
            ' shows both and leaves SpnHospital's text unset.
            If Request("OPIP") = "IP" Then
                If dtHospital.Rows.Count > 1 Then
                    If Not IsDBNull(dtDocVisits.Rows(0)("MHC_DESC")) Then
                        SpnHospital.InnerText = dtDocVisits.Rows(0)("MHC_DESC")
                    Else
                        SpnHospitalHead.Visible = False
                    End If
                Else
                    SpnHospitalHead.Visible = False
                    SpnHospital.Visible = False
                End If
            Else
                If dtHospital.Rows.Count > 1 Then
                    If Not IsDBNull(dtDocVisits.Rows(0)("MHC_DESC")) Then
                        SpnHospital.InnerText = dtDocVisits.Rows(0)("MHC_DESC")
                    Else
                        SpnHospitalHead.Visible = False
                    End If
                Else
                    SpnHospitalHead.Visible = True
                    SpnHospital.Visible = True
                End If
            End If
            ' Each visit becomes a row with a date cell and a doctor cell, plus an optional
            ' hospital cell. Every value passes through HtmlText before it is concatenated.
            s = "<table style='width:100%; border:none;' cellpadding='5'>"
            For index = 0 To dtDocVisits.Rows.Count - 1
                s += "<tr>"

                s += "<td>" & HtmlText(Dbutil.GetDateString(dtDocVisits.Rows(index)("VISITDATE"), "dd/MM/yyyy")) & _
                       " <input type='hidden' id='hdnVisitKey' value='" & HtmlText(dtDocVisits.Rows(index)("OPN_KEY")) & "'/>" & _
                       "<input type='hidden' id='hdnVisitSlNo' value='" & HtmlText(dtDocVisits.Rows(index)("VisitSlNo")) & "'/> </td>"

                s += "<td>" & HtmlText(dtDocVisits.Rows(index)("SalutAlieas")) & " " & HtmlText(dtDocVisits.Rows(index)("DOCTOR")) & "<input type='hidden' id='hdnDocCode' " & _
                    "value='" & HtmlText(dtDocVisits.Rows(index)("DoCode")) & "' > </td>"

                ' IP adds the hospital cell only when more than one hospital exists, while OP adds
                ' it whenever MHC_DESC is present. A null MHC_DESC leaves that row one cell
                ' shorter.
                If Request("OPIP") = "IP" Then
                    If dtHospital.Rows.Count > 1 Then
                        If Not IsDBNull(dtDocVisits.Rows(index)("MHC_DESC")) Then
                            s += "<td title='Hospital/Clinic'>" & HtmlText(dtDocVisits.Rows(index)("MHC_DESC")) & " <input type='hidden' id='hdnHoCode' value='" & HtmlText(dtDocVisits.Rows(index)("opc_mhcode")) & "'/> </td>"
                        End If
                    End If
                Else
                    If Not IsDBNull(dtDocVisits.Rows(index)("MHC_DESC")) Then
                        s += "<td title='Hospital/Clinic'>" & HtmlText(dtDocVisits.Rows(index)("MHC_DESC")) & " <input type='hidden' id='hdnHoCode' value='" & HtmlText(dtDocVisits.Rows(index)("opc_mhcode")) & "'/> </td>"
                    End If

                End If

                s += "</tr>"
            Next
            ' The To date is taken from row 0 and the From date from row 1. For example, rows A
            ' and B give From=B and To=A. A single row gives both dates from row 0.
            If dtDocVisits.Rows.Count > 0 Then
                hidTreatmentTDate.Value = Dbutil.GetDateString(dtDocVisits.Rows(0)("VISITDATE"), "dd/MM/yyyy")
                If dtDocVisits.Rows.Count > 1 Then
                    hidTreatmentFDate.Value = Dbutil.GetDateString(dtDocVisits.Rows(1)("VISITDATE"), "dd/MM/yyyy")
                Else
                    hidTreatmentFDate.Value = Dbutil.GetDateString(dtDocVisits.Rows(0)("VISITDATE"), "dd/MM/yyyy")
                End If
            End If

            s += "</table>"

            divViewVisitDates.InnerHtml = s
        Catch ex As Exception
            ' The method name, message and raw URL are logged, and any controls set before the
            ' failure keep their values.
            Dim Gn As New GenFunction
            Gn.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    Private Function GetDentalOrder() As Boolean
        Try
            Dim orderingBll As New DentalOrderingBLL
            Dim dtDentalOrder As New DataTable
            Dim visitDto As New VisitDto
            Dim vnBll As New VisitBLL
            Dim objInsuranceBll As New InsuranceBLL
            Dim InsuranceDto As New InsuranceDto
            Dim isInsured As Boolean = False
            Dim SchemeCode As String = ""

            ' The visit is looked up by the hidden visit serial and doctor code, plus the patient
            ' number from the query string.
            visitDto = vnBll.GetVisit(hidVisitSlNo.Value, Request("Pt_no"), hidDoCode.Value, "")

            ' A non-empty InsuranceNo marks the visit as insured. That flag and the visit's scheme
            ' code are passed to the order query.
            If visitDto.InsuranceNo.Length > 0 Then
                isInsured = True
                InsuranceDto = objInsuranceBll.GetInsurancesByInsSlNo(visitDto.InsuranceNo)
            Else
                isInsured = False
            End If

            SchemeCode = visitDto.SchemeCode

            dtDentalOrder = orderingBll.GetDentalOrder(Request("Pt_no"), hidVisitSlNo.Value, hidDoCode.Value, SchemeCode, isInsured)

            ' Only when order rows exist does the page load the teeth image named from pt_No plus
            ' "-Teeth.png" and bind the repeater. Otherwise the order section is hidden.
            If dtDentalOrder.Rows.Count > 0 Then
                LoadProcedureOrderImg(Request("pt_No") + "-Teeth.png", "Order", Request("pt_No") + "-Teeth.png")
                rptDentOrder.DataSource = dtDentalOrder
                rptDentOrder.DataBind()
                divOrder.Visible = True
            Else
                divOrder.Visible = False
            End If
            ' True means the lookup ran, even if it found no orders. False is returned only after
            ' an exception has been logged.
            Return True
        Catch ex As Exception
            Dim Gn As New GenFunction
            Gn.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            Return False
        End Try
    End Function

#End Region

End Class
