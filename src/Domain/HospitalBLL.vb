Namespace Cylaza.Sysatro.CAS.Domain

    ''' <summary>
    ''' The hospitals and clinics of the group.
    ''' </summary>
    Public Class HospitalBLL

        Public Function RetrieveAsDt() As DataTable
            Return ClassDbFunctions.Fill("SELECT * FROM hospital ORDER BY mhc_code")
        End Function

    End Class

End Namespace
