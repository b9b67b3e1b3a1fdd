''' <summary>
''' The page opens for a patient with the header of the newest visit and the list of the
''' patient's dental visits.
''' </summary>
<Collection("Site")>
Public Class VisitListTests

    ''' <summary>
    ''' With VisitDate given, the header spans show the newest visit, and the list holds the
    ''' patient's two visits with doctor D1, newest first.
    ''' </summary>
    <Fact>
    Public Sub OpensWithTheNewestVisitAndTheVisitList()
        Dim logBefore As Long = Site.LogLength()
        Dim html As String = Site.Open("pt_no=T100&DoCode=D1&OPIP=OP&VisitDate=10/06/2026")

        Assert.Equal("10/06/2026", Site.Inner(html, "spnDate"))
        Assert.Equal("Consultant:", Site.Inner(html, "spnDocCaption"))
        Assert.Equal("Dr. Alan Reed", Site.Inner(html, "spnDoctor"))
        Assert.Equal("North Clinic", Site.Inner(html, "SpnHospital"))
        ' VisitKeys returns values in page order, so these arrays also assert the order of the
        ' list: 501 (10/06/2026) before 502 (01/05/2026).
        Assert.Equal({"501", "502"}, Site.VisitKeys(html, "hdnVisitKey"))
        Assert.Equal({"K1", "K2"}, Site.VisitKeys(html, "hdnVisitSlNo"))
        Assert.Equal({"H1", "H2"}, Site.VisitKeys(html, "hdnHoCode"))
        ' Each list entry shows its date immediately followed by its hidden key input.
        Assert.Contains("10/06/2026 <input type='hidden' id='hdnVisitKey'", html)
        Assert.Contains("01/05/2026 <input type='hidden' id='hdnVisitKey'", html)
        Assert.Equal(logBefore, Site.LogLength())
    End Sub

    ''' <summary>
    ''' The DoCode filter limits the list to that doctor's visits: D2 sees only 503, while an empty
    ''' DoCode lists all three visits of T100.
    ''' </summary>
    <Fact>
    Public Sub ListsOnlyTheGivenDoctorsVisitsAndFallsBackToDrCaption()
        Dim html As String = Site.Open("pt_no=T100&DoCode=D2&OPIP=OP&VisitDate=")
        Assert.Equal({"503"}, Site.VisitKeys(html, "hdnVisitKey"))
        ' D2's header caption is "Dr:", where D1's is "Consultant:".
        Assert.Equal("Dr:", Site.Inner(html, "spnDocCaption"))
        Assert.Equal("Dr. Beth Cole", Site.Inner(html, "spnDoctor"))

        html = Site.Open("pt_no=T100&DoCode=&OPIP=OP&VisitDate=")
        Assert.Equal({"501", "502", "503"}, Site.VisitKeys(html, "hdnVisitKey"))
    End Sub

    ''' <summary>
    ''' T200 has no visits, so the top bar and tools are not rendered at all, the empty message
    ''' appears, and the startup script still hides #topbar on the client.
    ''' </summary>
    <Fact>
    Public Sub PatientWithoutVisitsHasNoTopBar()
        Dim html As String = Site.Open("pt_no=T200&DoCode=D1&OPIP=OP&VisitDate=")
        Assert.DoesNotContain("id=""topbar""", html)
        Assert.DoesNotContain("id=""divTools""", html)
        Assert.Contains("There is no Dental summary available.", html)
        Assert.Contains("CheckData();$('#topbar').hide();", html)
    End Sub

    ''' <summary>
    ''' With the seeded two hospitals, both OP and IP show the hospital heading and one hospital
    ''' code per visit; T300's only visit 509 has no hospital, so the heading and every hdnHoCode
    ''' input are omitted.
    ''' </summary>
    <Fact>
    Public Sub HospitalShownWithSeveralHospitalsUnlessTheVisitHasNone()
        For Each opip As String In {"OP", "IP"}
            Dim html As String = Site.Open("pt_no=T100&DoCode=D1&OPIP=" & opip & "&VisitDate=")
            Assert.Equal("Hospital/Clinic:", Site.Inner(html, "SpnHospitalHead"))
            Assert.Equal("North Clinic", Site.Inner(html, "SpnHospital"))
            Assert.Equal(2, Site.VisitKeys(html, "hdnHoCode").Length)

            html = Site.Open("pt_no=T300&DoCode=D1&OPIP=" & opip & "&VisitDate=")
            Assert.Null(Site.Inner(html, "SpnHospitalHead"))
            Assert.Equal({"509"}, Site.VisitKeys(html, "hdnVisitKey"))
            Assert.Empty(Site.VisitKeys(html, "hdnHoCode"))
        Next
    End Sub

    <Fact>
    Public Sub WithOneHospitalIPHidesTheHospitalAndOPShowsIt()
        ' Removing H2 leaves one hospital. The Site collection keeps these test classes from
        ' running in parallel, so no other test sees the table while the row is gone.
        Site.Sql("DELETE FROM hospital WHERE mhc_code = 'H2'")
        Try
            Dim html As String = Site.Open("pt_no=T100&DoCode=D1&OPIP=IP&VisitDate=")
            Assert.Null(Site.Inner(html, "SpnHospitalHead"))
            Assert.Null(Site.Inner(html, "SpnHospital"))
            Assert.Empty(Site.VisitKeys(html, "hdnHoCode"))

            html = Site.Open("pt_no=T100&DoCode=D1&OPIP=OP&VisitDate=")
            Assert.Equal("Hospital/Clinic:", Site.Inner(html, "SpnHospitalHead"))
            ' With one hospital, OP still renders the heading but leaves the hospital span empty,
            ' while the visit keeps its code H1.
            Assert.Equal("", Site.Inner(html, "SpnHospital"))
            Assert.Equal({"H1"}, Site.VisitKeys(html, "hdnHoCode"))
        Finally
            ' The Finally restores H2 even when an assertion fails; the positional VALUES must
            ' follow the hospital table's column order: code, name, address, phone, main flag.
            Site.Sql("INSERT INTO hospital VALUES ('H2', 'South Clinic', '9 South Road', '555 0002', 'N')")
        End Try
    End Sub

End Class
