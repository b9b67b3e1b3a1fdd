Namespace Cylaza.Sysatro.CAS.Domain

    Public Class DoctorDto
        Public Property DoCode As String
        Public Property Salutation As String
        Public Property DocName As String
        Public Property DocQualification As String
        Public Property DepartmentName As String
    End Class

    ''' <summary>
    ''' The conditions of a search, each a field, an operator, a value and the conjunction ("AND"
    ''' or "OR") that joins it to the one before.
    ''' </summary>
    Public Class Criteria
        Inherits List(Of Object())

        Public Overloads Sub Add(ByVal field As String, ByVal operatorText As String, ByVal value As Object, ByVal conjunction As String)
            MyBase.Add(New Object() {field, operatorText, value, conjunction})
        End Sub

    End Class

    Public Class DoctorBLL

        ''' <summary>
        ''' The doctors that meet the criteria, whose fields are DoctorDto's property names; the
        ''' values go as parameters.
        ''' </summary>
        Public Function Retrieve(ByVal criteria As Criteria) As List(Of DoctorDto)
            Dim sql As String = "SELECT * FROM (SELECT do_code AS DoCode, do_salutation AS Salutation, do_name AS DocName, " &
                                "do_qualification AS DocQualification, do_department AS DepartmentName FROM doctor) d"
            Dim values As New List(Of Object)
            For Each item As Object() In criteria
                sql &= IIf(values.Count = 0, " WHERE ", " " & IIf(item(3) = "", "AND", item(3)) & " ") & item(0) & " " & item(1) & " @p" & values.Count
                values.Add(item(2))
            Next
            Dim doctors As New List(Of DoctorDto)
            For Each row As DataRow In ClassDbFunctions.Fill(sql & " ORDER BY DocName", values.ToArray()).Rows
                doctors.Add(New DoctorDto With {.DoCode = row("DoCode"), .Salutation = row("Salutation"), .DocName = row("DocName"),
                                                .DocQualification = row("DocQualification"), .DepartmentName = row("DepartmentName")})
            Next
            Return doctors
        End Function

    End Class

End Namespace
