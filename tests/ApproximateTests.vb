''' <summary>
''' Drives the admitted-patient page through a PageSession and checks the approximate bill that
''' Process produces. Process lists the patients, ticks rows by hidden patient number and posts
''' Process. Bills reads the rendered head cells back as one array per patient, in HeadButtons
''' order, so tests pick a column by its position there. FooterShown reads a footer div's style to
''' tell which of the two toolbars is visible.
''' </summary>
Public Class ApproximateTests
    Private Shared ReadOnly HeadButtons As String() = {"btnRoomRent", "btnService", "btnVisit", "btnSurgery", "btnPharmacy", "btnLab", "btload", "btnAdvance", "btpay"}

    ''' <summary>Lists every admitted patient, ticks the given ones and presses Process.</summary>
    Friend Shared Function Process(page As PageSession, ParamArray patients() As String) As PageSession
        page.Click("btnSearch")
        For Each patient In patients
            page.TickRow("hdPatientNo", patient, "chkSelect")
        Next
        page.Click("btnProcess")
        Return page
    End Function

    ''' <summary>The head cells of each approximate row, from Room Rent to Balance.</summary>
    Friend Shared Function Bills(page As PageSession) As String()()
        ' Only cells that carry a data-button attribute are collected, and the second group keeps
        ' the cell text without its surrounding whitespace.
        Dim cells As String() = Regex.Matches(page.Html, "data-button=""(\w+)""[^>]*>\s*(\S+)\s*</td>").Cast(Of Match)().Select(Function(m) m.Groups(2).Value).ToArray()
        ' Cells are cut into rows of nine, one per HeadButtons entry; integer division drops a
        ' trailing partial row, and no cells gives an empty array.
        Return Enumerable.Range(0, cells.Length \ HeadButtons.Length).Select(Function(row) cells.Skip(row * HeadButtons.Length).Take(HeadButtons.Length).ToArray()).ToArray()
    End Function

    Private Shared Function FooterShown(page As PageSession, footer As String) As Boolean
        Return Not Regex.Match(page.Html, "<div id=""" & footer & """[^>]*>").Value.Contains("display:none")
    End Function

    <Fact>
    Public Sub ProcessShowsTheApproximateBillOfEachTickedPatient()
        Dim page As PageSession = Process(New PageSession(), "P1001", "P1002")

        Assert.Equal({"P1001", "P1002"}, page.RowValues("rptApproximate", "hdPatientNo"))
        ' The first six heads add up to the seventh cell: 3500 + 1350 + 750 + 25000 + 1800 + 850 =
        ' 33250, and the balance is 33250 less the 17000 advance, 16250.
        Assert.Equal({"3500.00", "1350.00", "750.00", "25000.00", "1800.00", "850.00", "33250.00", "17000.00", "16250.00"}, Bills(page)(0))
        ' An advance above the total leaves a negative balance: 18000 − 20000 = −2000.
        Assert.Equal({"8000.00", "700.00", "900.00", "5000.00", "2500.00", "900.00", "18000.00", "20000.00", "-2000.00"}, Bills(page)(1))
        Assert.Matches("<td>\s*33250.00\s*</td><td>\s*17000.00\s*</td><td>\s*16250.00\s*</td>", page.Html)
        Assert.Empty(page.RowValues("rptPatientDetails", "hdPatientNo"))
        Assert.False(FooterShown(page, "divFooterTools"))
        Assert.True(FooterShown(page, "divFooterTools1"))
    End Sub

    <Fact>
    Public Sub ProcessWithNoPatientTickedAsksForOneAndKeepsTheList()
        Dim page As PageSession = Process(New PageSession())

        Assert.Contains("alert('Select a patient to process.');", page.Html)
        Assert.Equal(4, page.RowValues("rptPatientDetails", "hdPatientNo").Length)
        Assert.Empty(Bills(page))
        Assert.True(FooterShown(page, "divFooterTools"))
    End Sub

    <Fact>
    Public Sub ExcludeAdvanceLeavesTheAdvanceOutOfACreditPatientsBalanceOnly()
        Dim page As PageSession = Process(New PageSession(), "P1001", "P1002")

        page.Fields("chkAdvance") = "on"
        page.Raise("chkAdvance")
        ' P1001's balance is already positive, so leaving the advance out changes nothing there;
        ' P1002's balance becomes its 18000 total instead of −2000.
        Assert.Equal({"33250.00", "17000.00", "16250.00"}, Bills(page)(0).Skip(6))
        Assert.Equal({"18000.00", "20000.00", "18000.00"}, Bills(page)(1).Skip(6))

        ' An unticked checkbox is not posted, so removing the field unticks it before the event is
        ' raised again.
        page.Fields.Remove("chkAdvance")
        page.Raise("chkAdvance")
        Assert.Equal("-2000.00", Bills(page)(1)(8))
    End Sub

    <Fact>
    Public Sub AmountsTakeThreeDecimalsWhenTheSettingSaysThree()
        Dim page As New PageSession()
        page.Fields("hiddecimalcount") = "3"

        Process(page, "P1003")

        Assert.Equal({"1200.000", "200.000", "400.000", "1500.000", "300.000", "250.000", "3850.000", "1000.000", "2850.000"}, Bills(page)(0))
    End Sub

    <Fact>
    Public Sub BackReturnsToTheListWithItsTicks()
        Dim page As PageSession = Process(New PageSession(), "P1002", "P1004")

        page.Click("btnAppClose")

        Assert.Equal({"P1001", "P1002", "P1003", "P1004"}, page.RowValues("rptPatientDetails", "hdPatientNo"))
        ' Ticked rows are found by the checked attribute on each row's checkbox and are named by
        ' their control prefix, not by patient number.
        Dim ticked = Regex.Matches(page.Html, "name=""rptPatientDetails\$(ctl\d+)\$chkSelect""[^>]*checked=").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
        Assert.Equal({"ctl02", "ctl04"}, ticked)
        Assert.Empty(Bills(page))
        Assert.True(FooterShown(page, "divFooterTools"))
        Assert.False(FooterShown(page, "divFooterTools1"))
    End Sub
End Class
