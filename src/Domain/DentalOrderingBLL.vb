Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' The dental records of a patient: visits, orders, diagnoses and examinations.
    ''' </summary>
    Public Class DentalOrderingBLL

        ''' <summary>
        ''' The patient's dental consultations, with the given doctor only when a doctor code is
        ''' given, newest first.
        ''' </summary>
        Public Function GetDentalOpVisits(ByVal ptNo As String, ByVal doCode As String) As DataTable
            Return ClassDbFunctions.Fill("SELECT c.opc_date AS VISITDATE, d.do_salutation AS SalutAlieas, d.do_name AS DOCTOR, h.mhc_desc AS MHC_DESC, " &
                                         "c.opn_key AS OPN_KEY, c.vn_slno AS VisitSlNo, c.do_code AS DoCode, c.opc_mhcode " &
                                         "FROM op_consult c JOIN doctor d ON d.do_code = c.do_code LEFT JOIN hospital h ON h.mhc_code = c.opc_mhcode " &
                                         "WHERE c.pt_no = @p0 AND (COALESCE(@p1, '') = '' OR c.do_code = @p1) AND c.opc_dental = 'Y' AND c.opc_cancel = 'N' " &
                                         "ORDER BY c.opc_date DESC, c.opn_key DESC", ptNo, doCode)
        End Function

        ''' <summary>
        ''' The procedures ordered in a visit. The rate is the scheme's tariff for an insured visit
        ''' whose scheme prices the procedure, else the standard tariff.
        ''' </summary>
        Public Function GetDentalOrder(ByVal ptNo As String, ByVal visitSlNo As String, ByVal doCode As String, ByVal schemeCode As String, ByVal isInsured As Boolean) As DataTable
            Return ClassDbFunctions.Fill("SELECT o.tooth_no AS ToothNo, o.surface AS Surface, p.pr_desc AS Description, o.qty AS Qty, p.pr_cpt AS CPT, " &
                                         "CASE WHEN @p3 THEN COALESCE(t.st_rate, p.pr_rate) ELSE p.pr_rate END AS Rate, o.order_date AS DATE, o.remarks AS Remarks " &
                                         "FROM dental_order o JOIN procedure_master p ON p.pr_code = o.pr_code " &
                                         "LEFT JOIN scheme_tariff t ON t.pr_code = o.pr_code AND t.scheme_code = @p4 " &
                                         "WHERE o.pt_no = @p0 AND o.vn_slno = @p1 AND o.do_code = @p2 ORDER BY o.order_slno", ptNo, visitSlNo, doCode, isInsured, schemeCode)
        End Function

        ''' <summary>
        ''' The diagnoses of a consultation with their ICD descriptions.
        ''' </summary>
        Public Function LoadDiagnosis(ByVal ptNo As String, ByVal doCode As String, ByVal opnKey As Long) As DataTable
            Return ClassDbFunctions.Fill("SELECT g.tooth_no AS ToothNo, g.surface AS Surface, i.icd_desc AS ICD_DESC, g.icd_code AS ICD_CODE, g.icd_level AS ICD_LEVEL, g.icd_type AS ICD_TYPE " &
                                         "FROM dental_diagnosis g LEFT JOIN icd_master i ON i.icd_code = g.icd_code " &
                                         "WHERE g.pt_no = @p0 AND g.do_code = @p1 AND g.opn_key = @p2 ORDER BY g.diag_slno", ptNo, doCode, opnKey)
        End Function

        ''' <summary>
        ''' The periodontal chart recorded with the order, with the treatment plans.
        ''' </summary>
        Public Function GetDentalExam(ByVal ptNo As String, ByVal visitSlNo As String, ByVal doCode As String, ByVal opnKey As Long) As DataTable
            Return ClassDbFunctions.Fill("SELECT * FROM dental_exam WHERE pt_no = @p0 AND vn_slno = @p1 AND do_code = @p2 AND opn_key = @p3", ptNo, visitSlNo, doCode, opnKey)
        End Function

        ''' <summary>
        ''' The examination entry of a consultation: its text and its periodontal chart.
        ''' </summary>
        Public Function GetDentalExamEntry(ByVal ptNo As String, ByVal visitSlNo As String, ByVal doCode As String, ByVal opnKey As Long) As DataTable
            Return ClassDbFunctions.Fill("SELECT * FROM dental_exam_entry WHERE pt_no = @p0 AND vn_slno = @p1 AND do_code = @p2 AND opn_key = @p3", ptNo, visitSlNo, doCode, opnKey)
        End Function

        ''' <summary>
        ''' The periodontal chart of the examination entry.
        ''' </summary>
        Public Function GetExamEntryDentalExam(ByVal ptNo As String, ByVal visitSlNo As String, ByVal doCode As String, ByVal opnKey As Long) As DataTable
            Return GetDentalExamEntry(ptNo, visitSlNo, doCode, opnKey)
        End Function

        ''' <summary>
        ''' The referring hospital of the given code.
        ''' </summary>
        Public Function GetRefHosp(ByVal rhCode As String) As DataTable
            Return ClassDbFunctions.Fill("SELECT rhc_desc FROM ref_hospital WHERE rh_code = @p0", rhCode)
        End Function

    End Class

End Namespace
