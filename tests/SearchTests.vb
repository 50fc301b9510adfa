''' <summary>
''' Drives the page over plain HTTP through PageSession, with no browser. Each test opens a fresh
''' session, sets posted fields, and makes a full or partial postback. It then reads row keys from
''' the repeater's hidden fields in the returned HTML. The expected lists depend on the server's
''' fixed set of four admitted patients.
''' </summary>
Public Class SearchTests
    ''' <summary>
    ''' Every call opens a new session and posts all four boxes, blank when omitted, so earlier
    ''' searches never leak in.
    ''' </summary>
    Private Shared Function Search(Optional patientId As String = "", Optional name As String = "", Optional nursing As String = "", Optional doctor As String = "") As PageSession
        Dim page As New PageSession()
        page.Fields("txtPatientID") = patientId
        page.Fields("txtPatientName") = name
        page.Fields("txtNursing") = nursing
        page.Fields("txtdoctor") = doctor
        ' Click reloads Html and Fields from the response, so the returned session shows the
        ' search result.
        page.Click("btnSearch")
        Return page
    End Function

    <Fact>
    Public Sub SearchWithAnEmptyBarListsTheAdmittedPatientsWithTheirInsurance()
        Dim page As PageSession = Search()

        Assert.Equal({"P1001", "P1002", "P1003", "P1004"}, page.RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.Equal({"IP26001", "IP26002", "IP26003", "IP26004"}, page.RowValues("rptPatientDetails", "hdIpNumber"))
        Assert.Contains("Beena Thomas", page.Html)
        ' Captures the ctl part of each ticked chkInsured name. This needs name to be the tag's
        ' first attribute. The ticked rows ctl02 and ctl04 are the second and fourth rows, P1002
        ' and P1004.
        Dim insured = Regex.Matches(page.Html, "<input name=""rptPatientDetails\$(ctl\d+)\$chkInsured""[^>]*checked=").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
        Assert.Equal({"ctl02", "ctl04"}, insured)
    End Sub

    <Fact>
    Public Sub SearchThroughTheHiddenButtonUpdatesThePanelAsynchronously()
        Dim page As New PageSession()
        page.Fields("txtPatientName") = "chandran"

        ' RaiseAsync leaves Html and Fields untouched, so the checks read the returned delta text.
        Dim delta As String = page.RaiseAsync("btSearch")

        Assert.Matches("\|updatePanel\|UpdatePanel1\|", delta)
        Assert.Contains("value=""P1003""", delta)
        Assert.DoesNotContain("value=""P1001""", delta)
    End Sub

    <Fact>
    Public Sub EachFieldOfTheBarNarrowsTheList()
        Assert.Equal({"P1003"}, Search(patientId:="P1003").RowValues("rptPatientDetails", "hdPatientNo"))
        ' P100 is a prefix of all four IDs yet finds none, so the ID must match whole. By
        ' contrast, tHOMas and ward a show that name and nursing ignore case.
        Assert.Empty(Search(patientId:="P100").RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.Equal({"P1002"}, Search(name:="tHOMas").RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.Equal({"P1001", "P1004"}, Search(nursing:="ward a").RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.Equal({"P1001", "P1003"}, Search(doctor:="Meera").RowValues("rptPatientDetails", "hdPatientNo"))
    End Sub

    <Fact>
    Public Sub AdmissionDateFromCountsOnlyWhileChkFromIsTicked()
        Dim page As New PageSession()
        ' chkFrom is absent from Fields, as an unticked box is never posted, so only the Upto date
        ' applies.
        page.Fields("txtDateFrom") = "04/12/2026"
        page.Fields("txtFrom") = "10/12/2026"
        page.Click("btnSearch")
        Assert.Equal({"P1001", "P1002", "P1003"}, page.RowValues("rptPatientDetails", "hdPatientNo"))

        page.Fields("chkFrom") = "on"
        ' Set again because Fields was reloaded from the response, where Load leaves out a
        ' disabled box.
        page.Fields("txtDateFrom") = "04/12/2026"
        page.Click("btnSearch")
        Assert.Equal({"P1002", "P1003"}, page.RowValues("rptPatientDetails", "hdPatientNo"))
    End Sub

    <Fact>
    Public Sub NoMatchEmptiesTheListAndSaysSo()
        Dim page As PageSession = Search(name:="Nobody")

        Assert.Empty(page.RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.Contains("alert('No patient found.');", page.Html)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBarAndTheList()
        Dim page As PageSession = Search(name:="Anil")

        ' Clear is a button element, not a submit input, so it is reached through __doPostBack.
        page.Raise("btnClear")

        Assert.Empty(page.RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.Equal("", page.Fields("txtPatientName"))
    End Sub

    <Fact>
    Public Sub CloseReturnsToThePageAsItFirstOpened()
        Dim first As New PageSession()
        Dim page As PageSession = Search(name:="Anil")

        page.Click("btnClose")

        Assert.Empty(page.RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.Equal("", page.Fields("txtPatientName"))
        ' Comparing the opening tags compares their style attributes, so the footer tools must
        ' show or hide as on first load.
        Assert.Equal(Regex.Match(first.Html, "<div id=""divFooterTools""[^>]*>").Value, Regex.Match(page.Html, "<div id=""divFooterTools""[^>]*>").Value)
        Assert.Equal(Regex.Match(first.Html, "<div id=""divFooterTools1""[^>]*>").Value, Regex.Match(page.Html, "<div id=""divFooterTools1""[^>]*>").Value)
    End Sub
End Class
