Imports System.Text.RegularExpressions

''' <summary>
''' The printable summary, filled from html/DentalOrderPrint.html and the footer markup.
''' </summary>
<Collection("Site")>
Public Class PrintTests

    <Fact>
    Public Sub FillsTheSummaryWithPatientDoctorAndHospital()
        ' The log length is read before the request so that the final assertion proves the render
        ' wrote nothing to the error log.
        Dim logBefore As Long = Site.LogLength()
        Dim delta As String = Site.Show("pt_no=T100&DoCode=D1&OPIP=OP&VisitDate=10/06/2026&er=0", "501", "K1", "D1")
        Dim summary As String = Site.Inner(delta, "PrintAreaDiv")

        Assert.Contains("<h2 style=""margin: 0;"">North Clinic</h2>", summary)
        Assert.Contains("Phone: 555 0001", summary)
        Assert.Contains("<b>Name:</b> Mr. Tom Test", summary)
        ' The exact separators are asserted: the first two address lines joined by a comma with no
        ' space, the third after a space.
        Assert.Contains("<b>Address:</b> Line 1,Line 2 Line 3", summary)
        Assert.Contains("<b>Date of Birth:</b> 31/01/1970", summary)
        Assert.Contains("<b>Visit Date:</b> 10/06/2026", summary)
        Assert.Contains("<b>Work:</b> 333", summary)
        Assert.Contains("<b>Consultant:</b> Dr. Alan Reed, BDS", summary)
        Assert.Contains("<b>Speciality:</b> Oral Surgery", summary)
        ' No "[" may remain, so every bracketed placeholder of the template, hospital ones
        ' included, must have been replaced.
        Assert.DoesNotContain("[", summary)
        Assert.Equal(logBefore, Site.LogLength())
    End Sub

    ''' <summary>
    ''' The er flag alone switches the footer's signature: er=1 writes "Nurse", er=0 leaves the cell
    ''' empty, with \s* allowing whitespace before the closing tag.
    ''' </summary>
    <Fact>
    Public Sub FooterSaysNurseOnlyForEr1()
        Dim footer As String = Site.Inner(Site.Show("pt_no=T100&DoCode=D1&OPIP=OP&VisitDate=&er=1", "501", "K1", "D1"), "PrintAreaBottom")
        Assert.Contains("Signature: Nurse", footer)
        Assert.Contains("Dr. Alan Reed, BDS, Oral Surgery", footer)
        Assert.Contains("Registered on: 03/02/2019", footer)
        Assert.DoesNotContain("[", footer)

        footer = Site.Inner(Site.Show("pt_no=T100&DoCode=D1&OPIP=OP&VisitDate=&er=0", "501", "K1", "D1"), "PrintAreaBottom")
        Assert.Matches("Signature: \s*</td>", footer)
    End Sub

End Class
