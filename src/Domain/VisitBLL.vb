Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' A visit's insurance; both are "" for a visit without insurance.
    ''' </summary>
    Public Class VisitDto
        Public Property InsuranceNo As String = ""
        Public Property SchemeCode As String = ""
    End Class

    Public Class VisitBLL

        ''' <summary>
        ''' The visit of a patient with a doctor. The hospital code is not used when the visit's
        ''' serial number is given.
        ''' </summary>
        Public Function GetVisit(ByVal visitSlNo As String, ByVal ptNo As String, ByVal doCode As String, ByVal hospitalCode As String) As VisitDto
            Dim dto As New VisitDto
            Dim dt As DataTable = ClassDbFunctions.Fill("SELECT vn_insno, vn_scheme FROM visit WHERE vn_slno = @p0 AND pt_no = @p1 AND do_code = @p2", visitSlNo, ptNo, doCode)
            If dt.Rows.Count > 0 Then
                dto.InsuranceNo = dt.Rows(0)("vn_insno")
                dto.SchemeCode = dt.Rows(0)("vn_scheme")
            End If
            Return dto
        End Function

    End Class

    ''' <summary>
    ''' An insurance policy and its company.
    ''' </summary>
    Public Class InsuranceDto
        Public Property InsSlNo As String = ""
        Public Property CompanyName As String = ""
    End Class

    Public Class InsuranceBLL

        Public Function GetInsurancesByInsSlNo(ByVal insSlNo As String) As InsuranceDto
            Dim dto As New InsuranceDto
            Dim dt As DataTable = ClassDbFunctions.Fill("SELECT ins_slno, ins_company FROM insurance WHERE ins_slno = @p0", insSlNo)
            If dt.Rows.Count > 0 Then
                dto.InsSlNo = dt.Rows(0)("ins_slno")
                dto.CompanyName = dt.Rows(0)("ins_company")
            End If
            Return dto
        End Function

    End Class

End Namespace
