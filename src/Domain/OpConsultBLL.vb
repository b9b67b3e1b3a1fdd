Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' An outpatient consultation: its key and its doctor.
    ''' </summary>
    Public Class OpConsultDto
        Public Property OpnKey As Long
        Public Property DoctorCode As String = ""
    End Class

    ''' <summary>
    ''' Outpatient consultations. A consultation that is not found gives an empty OpConsultDto.
    ''' </summary>
    Public Class OpConsultBLL

        ''' <summary>
        ''' The consultation of a visit with a doctor; cancelled is "Y" or "N".
        ''' </summary>
        Public Function GetOpConsultation(ByVal visitSlNo As String, ByVal ptNo As String, ByVal doCode As String, ByVal cancelled As String) As OpConsultDto
            Return ToDto(ClassDbFunctions.Fill("SELECT opn_key, do_code FROM op_consult WHERE vn_slno = @p0 AND pt_no = @p1 AND do_code = @p2 AND opc_cancel = @p3", visitSlNo, ptNo, doCode, cancelled))
        End Function

        Public Function GetOpConsultation(ByVal opnKey As Long) As OpConsultDto
            Return ToDto(ClassDbFunctions.Fill("SELECT opn_key, do_code FROM op_consult WHERE opn_key = @p0", opnKey))
        End Function

        Private Function ToDto(ByVal dt As DataTable) As OpConsultDto
            Dim dto As New OpConsultDto
            If dt.Rows.Count > 0 Then
                dto.OpnKey = dt.Rows(0)("opn_key")
                dto.DoctorCode = dt.Rows(0)("do_code")
            End If
            Return dto
        End Function

    End Class

End Namespace
