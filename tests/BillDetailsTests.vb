''' <summary>
''' Opens the bill details of one processed patient and checks which line tables and hidden totals
''' each head brings up. SelectRow builds on ApproximateTests.Process: it sets the tax flag before
''' the posts and the patient and IP numbers after them, so later clicks and raised events carry all
''' three. Shown counts a line table only when its opening tag is rendered. Field values written
''' back by the page are compared with the approximate row's figures.
''' </summary>
Public Class BillDetailsTests
    Private Shared ReadOnly LineTables As String() = {"tblPtBillSearch", "tblService", "tblVisit", "tblSurgery", "tblAdvance", "tblPharmacyBill", "tblGeneralBill"}

    ''' <summary>Processes the patient and selects its row as a click on a head cell does.</summary>
    Private Shared Function SelectRow(patient As String, ipNo As String, Optional taxEnabled As String = "Y") As PageSession
        Dim page As New PageSession()
        ' This is set before Process so the setting is among the fields of every post, including
        ' the later head click.
        page.Fields("hidTaxEnabled") = taxEnabled
        ApproximateTests.Process(page, patient)
        page.Fields("hidPtNo") = patient
        page.Fields("hfIpNo") = ipNo
        Return page
    End Function

    Private Shared Function Shown(page As PageSession, table As String) As Boolean
        Return page.Html.Contains("<table id=""" & table & """")
    End Function

    <Theory>
    <InlineData("btnRoomRent", "tblPtBillSearch", "hftotRoomRent=3500.00 hfDiscRoomRent=100.00 hfGrossRoomRent=3600.00 hfTaxRoomRent=175.00")>
    <InlineData("btnService", "tblService", "hfserviceamt=1350.00 hidPastry=300.00 hfDiscservice=50.00 hfGrossservice=1400.00 hfCopayService=0.00")>
    <InlineData("btnVisit", "tblVisit", "hfvsitAmt=750.00 hfDiscvsitAmt=50.00 hfGrossvsitAmt=800.00")>
    <InlineData("btnSurgery", "tblSurgery", "hfsurgerybill=25000.00 hfDiscSurgeryamt=1000.00 hfGrossSurgeryamt=26000.00")>
    <InlineData("btnAdvance", "tblAdvance", "hfAdvanceamt=17000.00 hfGrossAdvanceamt=17000.00")>
    <InlineData("btnPharmacy", "tblPharmacyBill", "hfpharmacybill=1800.00 hfDiscPharmacyamt=100.00 hfGrossPharmacyamt=2000.00 hfpharmacyBillretun=100.00")>
    <InlineData("btnLab", "tblGeneralBill", "hfgeneralbill=850.00 hfDiscGeneralamt=50.00 hfGrossGeneralamt=1000.00 hflabbilretun=100.00")>
    Public Sub HeadButtonShowsThatHeadsLinesAndTotals(button As String, table As String, totals As String)
        Dim page As PageSession = SelectRow("P1001", "IP26001")

        page.Click(button)

        ' Exactly one of the seven line tables is rendered per head, and comparing against the
        ' filtered list names any extra table in a failure.
        Assert.Equal({table}, LineTables.Where(Function(t) Shown(page, t)))
        Assert.Contains("id=""divPatientBillSerach"" title=""Patient Bill Details"" style=""display:block;""", page.Html)
        For Each total In totals.Split(" "c)
            ' Each pair is rebuilt from the page's field, so a failing assertion shows the field
            ' name next to its value. The figures agree with the row: for pharmacy, gross 2000
            ' less discount 100 and return 100 leaves 1800.
            Assert.Equal(total, total.Split("="c)(0) & "=" & page.Fields(total.Split("="c)(0)))
        Next
        Assert.Equal("N", page.Fields("hfInsured"))
        Assert.DoesNotContain("id=""trSum""", page.Html)
    End Sub

    <Fact>
    Public Sub LoadShowsEveryHeadWithTotalsThatMatchTheApproximateRow()
        Dim page As PageSession = SelectRow("P1002", "IP26002")
        Dim row As String() = ApproximateTests.Bills(page)(0)

        page.Raise("btload")

        Assert.All(LineTables, Sub(t) Assert.True(Shown(page, t), t))
        Dim heads As String() = {"hftotRoomRent", "hfserviceamt", "hfvsitAmt", "hfsurgerybill", "hfpharmacybill", "hfgeneralbill"}
        ' The six line-head totals must equal the first six cells of the approximate row read
        ' before Load, and the advance must equal the eighth cell.
        Assert.Equal(row.Take(6), heads.Select(Function(f) page.Fields(f)))
        Assert.Equal(row(7), page.Fields("hfAdvanceamt"))
        Assert.Equal("300.00", page.Fields("hidPastry"))
        Assert.Equal("500.00", page.Fields("hfpharmacyBillretun"))
        Assert.Equal("Y", page.Fields("hfInsured"))
        Assert.Contains("id=""trSum""", page.Html)
        Assert.Contains("id=""trBillDetail""", page.Html)
    End Sub

    <Fact>
    Public Sub PayShowsTheAdvanceByModeWithTheBalance()
        Dim page As PageSession = SelectRow("P1001", "IP26001")

        page.Raise("btpay")

        ' The three modes add up to 17000, which is P1001's advance. The payment table's last cell
        ' is the 16250 balance from its approximate row.
        Assert.Equal({"10000.00", "5000.00", "2000.00"}, {page.Fields("hfnetcash"), page.Fields("hfnetcheque"), page.Fields("hfnetcard")})
        Assert.Matches("<div id=""ptpayment"" style=""display:block;""><table[^>]*>.*<td>10000.00</td><td>5000.00</td><td>2000.00</td><td>16250.00</td>", page.Html)
    End Sub

    <Fact>
    Public Sub LabFooterAddsUpItsLines()
        Dim page As PageSession = SelectRow("P1001", "IP26001")

        page.Click("btnLab")

        Dim lines As String = Regex.Match(page.Html, "<table id=""tblGeneralBill"".*?</table>", RegexOptions.Singleline).Value
        ' The [^"]* after each id stem lets the id carry a suffix, and lines are read only inside
        ' the lab table cut out above.
        Assert.Equal({"650.00", "200.00"}, Regex.Matches(lines, "id=""rptGeneralBill_ctl\d+_lblBilNet[^""]*""[^>]*>([^<]*)<").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
        Assert.Equal({"35.00", "10.00"}, Regex.Matches(lines, "id=""rptGeneralBill_ctl\d+_lblBilTax[^""]*""[^>]*>([^<]*)<").Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
        ' The footer totals are the line sums: 650 + 200 = 850, which matches the lab head, and
        ' the tax is 35 + 10 = 45.
        Assert.Matches("_lblnetItem[^>]*>850.00<", lines)
        Assert.Matches("_lblTottax[^>]*>45.00<", lines)
    End Sub

    <Theory>
    <InlineData("N", True)>
    <InlineData("Y", False)>
    Public Sub TaxColumnsFollowTheTaxSetting(taxEnabled As String, hidden As Boolean)
        Dim page As PageSession = SelectRow("P1001", "IP26001", taxEnabled)

        page.Raise("btload")

        Dim headings As MatchCollection = Regex.Matches(page.Html, "<th style='([^']*)'>\s*Tax Amount")
        ' Every bill table has a tax heading but the advance's; the pastry table has one too.
        Assert.Equal(7, headings.Count)
        ' With tax off, every heading's style is exactly "Display:none", compared
        ' case-sensitively; with tax on, no heading's style is.
        Assert.All(headings.Cast(Of Match)(), Sub(m) Assert.Equal(hidden, m.Groups(1).Value = "Display:none"))
        ' The lab lines' own tax cells follow the same setting.
        Assert.Equal(hidden, Regex.IsMatch(page.Html, "id=""rptGeneralBill_ctl\d+_td2[^""]*""[^>]*style=""Display:none"""))
    End Sub
End Class
