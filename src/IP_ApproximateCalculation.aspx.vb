Partial Class IP_ApproximateCalculation
    Inherits System.Web.UI.Page

    Private Const PatientSql As String =
        "SELECT a.pt_no, a.ip_no, p.ptc_ptname, a.ipd_date, p.ptc_mobile, a.ipc_bystanderphone, a.bdc_no, a.cuc_name, a.insured" &
        " FROM admission a JOIN patient p ON p.pt_no = a.pt_no" &
        " WHERE a.discharged = 'N' AND (@ptno = '' OR a.pt_no = @ptno) AND p.ptc_ptname ILIKE '%' || @name || '%'" &
        " AND a.nurstation ILIKE '%' || @nursing || '%' AND a.doc_name ILIKE '%' || @doctor || '%'" &
        " AND (@from::timestamp IS NULL OR a.ipd_date >= @from) AND (@upto::timestamp IS NULL OR a.ipd_date < @upto)" &
        " ORDER BY a.ip_no"

    Private Const ApproximateSql As String =
        "SELECT *, CASE WHEN @exclude AND ptc_type = 'CREDIT' THEN amount ELSE amount - advanceamount END AS balance" &
        " FROM v_approximate WHERE ip_no = ANY(@ips) ORDER BY ip_no"

    Private Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' These run only on the first request; on later postbacks the hidden fields return their
        ' values with the form. Amount reads hiddecimalcount, so it must be filled before any
        ' total is formatted.
        If Not IsPostBack Then
            hiddecimalcount.Value = ConfigurationManager.AppSettings("DecimalCount")
            hidTaxEnabled.Value = ConfigurationManager.AppSettings("TaxEnabled")
            ShowApproximate(False)
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click, btSearch.ServerClick
        ' The start bound applies only when chkFrom is ticked. The end bound comes from txtFrom
        ' whenever it is non-blank, moved one day later so the whole end day is kept under the
        ' exclusive bound. An end day of the 5th becomes midnight starting the 6th. ParseDate
        ' throws on text not in dd/MM/yyyy.
        Dim patients As DataTable = GetTable(PatientSql,
            New NpgsqlParameter("ptno", txtPatientID.Value.Trim()),
            New NpgsqlParameter("name", txtPatientName.Value.Trim()),
            New NpgsqlParameter("nursing", txtNursing.Value.Trim()),
            New NpgsqlParameter("doctor", txtdoctor.Value.Trim()),
            New NpgsqlParameter("from", If(chkFrom.Checked, CObj(ParseDate(txtDateFrom.Value)), DBNull.Value)),
            New NpgsqlParameter("upto", If(txtFrom.Value.Trim() = "", DBNull.Value, CObj(ParseDate(txtFrom.Value).AddDays(1)))))
        rptPatientDetails.DataSource = patients
        rptPatientDetails.DataBind()
        If patients.Rows.Count = 0 Then ShowMessage("No patient found.")
    End Sub

    Private Sub btnClear_ServerClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.ServerClick, btnClose.Click
        ' This also clears the hidden nursing and doctor codes alongside their visible boxes.
        For Each box As HtmlInputControl In {txtDateFrom, txtFrom, txtPatientID, txtPatientName, txtNursing, hdnNursing, txtdoctor, hdnDocode}
            box.Value = ""
        Next
        chkFrom.Checked = False
        ' Binding Nothing empties the repeater so no earlier results stay on the page.
        rptPatientDetails.DataSource = Nothing
        rptPatientDetails.DataBind()
        ShowApproximate(False)
    End Sub

    Private Sub btnProcess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnProcess.Click
        Dim ipNumbers As New List(Of String)
        ' Each patient row carries its admission number in a hidden hdIpNumber field; only rows
        ' with chkSelect ticked are taken.
        For Each row As RepeaterItem In rptPatientDetails.Items
            If CType(row.FindControl("chkSelect"), HtmlInputCheckBox).Checked Then
                ipNumbers.Add(CType(row.FindControl("hdIpNumber"), HtmlInputHidden).Value)
            End If
        Next
        If ipNumbers.Count = 0 Then
            ShowMessage("Select a patient to process.")
            Return
        End If
        ' The selection is kept in ViewState so that later postbacks, such as toggling chkAdvance,
        ' query the same admissions without reading the patient list again.
        ViewState("IpNumbers") = ipNumbers.ToArray()
        BindApproximate()
        ShowApproximate(True)
    End Sub

    Private Sub chkAdvance_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAdvance.CheckedChanged
        ' rptApproximate is visible only after btnProcess has stored ViewState("IpNumbers"), so
        ' this guard keeps BindApproximate from running without a selection.
        If rptApproximate.Visible Then BindApproximate()
    End Sub

    Private Sub btnAppClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAppClose.Click
        ShowApproximate(False)
    End Sub

    ''' <summary>
    ''' The approximate bill of each processed admission; with chkAdvance ticked a credit
    ''' patient's balance leaves the advance out.
    ''' </summary>
    Private Function Approximate(ByVal ipNumbers As String()) As DataTable
        ' The string array goes to Npgsql as a single array parameter for ANY(@ips).
        Return GetTable(ApproximateSql, New NpgsqlParameter("exclude", chkAdvance.Checked), New NpgsqlParameter("ips", ipNumbers))
    End Function

    Private Sub BindApproximate()
        ' The same table feeds both the repeater and the grid, so both show identical rows.
        Dim bills As DataTable = Approximate(CType(ViewState("IpNumbers"), String()))
        rptApproximate.DataSource = bills
        rptApproximate.DataBind()
        grddummyapproximate.DataSource = bills
        grddummyapproximate.DataBind()
    End Sub

    ''' <summary>
    ''' A head's hidden button, or btload for every head: binds that head's bill lines for the
    ''' admission in hfIpNo, fills its hidden totals and shows Patient Bill Details.
    ''' </summary>
    Private Sub Head_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRoomRent.Click, btnService.Click, btnVisit.Click, btnSurgery.Click, btnAdvance.Click, btnPharmacy.Click, btnLab.Click, btload.ServerClick
        ' hfIpNo must name an existing admission, because row 0 is read directly.
        Dim admission As DataRow = GetTable("SELECT insured, pkc_status FROM admission WHERE ip_no = @ip", New NpgsqlParameter("ip", hfIpNo.Value)).Rows(0)
        hfInsured.Value = admission("insured").ToString()
        hidPackage.Value = admission("pkc_status").ToString()
        ' btload shows every head. Any other button shows only its own head, and ShowHead hides
        ' the rest.
        Dim all As Boolean = sender Is btload
        If ShowHead(rptPtBillSearch, all OrElse sender Is btnRoomRent) Then
            SetTotals(BindLines(rptPtBillSearch, "v_roomrent WHERE ip_no = @ip ORDER BY rmd_occupdate"), hftotRoomRent, hfDiscRoomRent, hfGrossRoomRent, hfTaxRoomRent, "nettax")
        End If
        ' Pastry lines have no button of their own; they appear and hide together with the service
        ' head.
        rptPastry.Visible = ShowHead(rptService, all OrElse sender Is btnService)
        If rptPastry.Visible Then
            Dim pastry As DataTable = BindLines(rptPastry, "v_service WHERE ip_no = @ip AND kind = 'P' ORDER BY svd_date")
            Dim services As DataTable = BindLines(rptService, "v_service WHERE ip_no = @ip AND kind = 'S' ORDER BY svd_date")
            ' The pastry total is kept separately before Merge appends the pastry rows to
            ' services. The service totals therefore cover both kinds. For example, services of
            ' 300 and pastry of 50 give hfserviceamt 350 and hidPastry 50. rptService's footer was
            ' computed during DataBind, before the merge, so it shows 300.
            hidPastry.Value = Amount(Total(pastry, "amount"))
            services.Merge(pastry)
            SetTotals(services, hfserviceamt, hfDiscservice, hfGrossservice, hfCopayService, "ip_copayment")
        End If
        If ShowHead(rptVisit, all OrElse sender Is btnVisit) Then
            SetTotals(BindLines(rptVisit, "v_visit WHERE ip_no = @ip ORDER BY vsd_date"), hfvsitAmt, hfDiscvsitAmt, hfGrossvsitAmt, hfCopayVisit, "vsn_copayment")
        End If
        If ShowHead(rptSurgery, all OrElse sender Is btnSurgery) Then
            SetTotals(BindLines(rptSurgery, "v_surgery WHERE ip_no = @ip ORDER BY srd_date"), hfsurgerybill, hfDiscSurgeryamt, hfGrossSurgeryamt, hfCopaySurgery, "copay")
        End If
        If ShowHead(rptAdvance, all OrElse sender Is btnAdvance) Then
            ' Advance lines have no fourth total, so Nothing skips it in SetTotals.
            SetTotals(BindLines(rptAdvance, "v_advance WHERE ip_no = @ip ORDER BY ard_date"), hfAdvanceamt, hfDiscAdvanceamt, hfGrossAdvanceamt, Nothing, Nothing)
        End If
        If ShowHead(rptPharmacyBill, all OrElse sender Is btnPharmacy) Then
            Dim bills As DataTable = BindLines(rptPharmacyBill, "v_pharmacybill WHERE ip_no = @ip ORDER BY bmd_date")
            SetTotals(bills, hfpharmacybill, hfDiscPharmacyamt, hfGrossPharmacyamt, hfCopayPharmacy, "rpn_totcopayment")
            ' Returns are summed from their own ret column, apart from the net amount.
            hfpharmacyBillretun.Value = Amount(Total(bills, "ret"))
        End If
        If ShowHead(rptGeneralBill, all OrElse sender Is btnLab) Then
            Dim bills As DataTable = BindLines(rptGeneralBill, "v_labbill WHERE ip_no = @ip ORDER BY bmd_date")
            SetTotals(bills, hfgeneralbill, hfDiscGeneralamt, hfGrossGeneralamt, hfCopayGeneral, "rpn_copayment")
            hflabbilretun.Value = Amount(Total(bills, "ret"))
        End If
        divPatientBillSerach.Style("display") = "block"
        ' The summary and detail rows appear only when every head was loaded.
        trSum.Visible = all
        trBillDetail.Visible = all
    End Sub

    Private Shared Function ShowHead(ByVal lines As Repeater, ByVal shown As Boolean) As Boolean
        ' This sets the visibility and returns the same flag, so a caller can test and show a head
        ' in one expression.
        lines.Visible = shown
        Return shown
    End Function

    ''' <summary>Binds the bill lines that "SELECT * FROM source" gives for the admission in hfIpNo.</summary>
    Private Function BindLines(ByVal lines As Repeater, ByVal source As String) As DataTable
        ' source is joined into the SQL text, and only @ip is a parameter. Every caller here
        ' passes a fixed view name with its filter and order.
        Dim table As DataTable = GetTable("SELECT * FROM " & source, New NpgsqlParameter("ip", hfIpNo.Value))
        lines.DataSource = table
        lines.DataBind()
        Return table
    End Function

    Private Sub SetTotals(ByVal lines As DataTable, ByVal net As HtmlInputHidden, ByVal discount As HtmlInputHidden, ByVal gross As HtmlInputHidden, ByVal other As HtmlInputHidden, ByVal otherColumn As String)
        ' Every head uses the same amount, disc and gross column names. Only the fourth total
        ' differs, and the caller names its column.
        net.Value = Amount(Total(lines, "amount"))
        discount.Value = Amount(Total(lines, "disc"))
        gross.Value = Amount(Total(lines, "gross"))
        If other IsNot Nothing Then other.Value = Amount(Total(lines, otherColumn))
    End Sub

    ''' <summary>The column totals that each bill repeater's footer labels show.</summary>
    Private Shared ReadOnly FooterTotals As New Dictionary(Of String, String()) From {
        {"rptPtBillSearch", {"lblDiscAmt", "disc", "lblnetItem", "amount", "lblTotTax", "nettax"}},
        {"rptAdvance", {"lblnetcash", "arn_cash", "lblnetcheque", "arn_cheque", "lblnetcard", "arn_card", "lblnetItem", "balance"}}}

    Private Sub Lines_ItemDataBound(ByVal sender As Object, ByVal e As RepeaterItemEventArgs) Handles rptPtBillSearch.ItemDataBound, rptService.ItemDataBound, rptPastry.ItemDataBound, rptVisit.ItemDataBound, rptSurgery.ItemDataBound, rptAdvance.ItemDataBound, rptPharmacyBill.ItemDataBound, rptGeneralBill.ItemDataBound
        ' Totals are written only into the footer, which is created during DataBind, while
        ' DataSource still holds the bound DataTable.
        If e.Item.ItemType <> ListItemType.Footer Then Return
        Dim lines As Repeater = CType(sender, Repeater)
        Dim totals As String() = Nothing
        ' Entries are pairs of a footer label ID followed by its column. Repeaters not listed in
        ' FooterTotals use the amount and nettax pair.
        If Not FooterTotals.TryGetValue(lines.ID, totals) Then totals = {"lblnetItem", "amount", "lblTottax", "nettax"}
        ' Step 2 moves from one pair to the next. A label missing from a footer makes CType yield
        ' Nothing, and setting Text then fails.
        For i As Integer = 0 To totals.Length - 1 Step 2
            CType(e.Item.FindControl(totals(i)), Label).Text = Amount(Total(CType(lines.DataSource, DataTable), totals(i + 1)))
        Next
    End Sub

    ''' <summary>The advance received by mode, shown with the balance in ptpayment.</summary>
    Private Sub btpay_ServerClick(ByVal sender As Object, ByVal e As EventArgs) Handles btpay.ServerClick
        ' The advance is totalled by payment mode: cash, cheque and card.
        Dim advance As DataTable = GetTable("SELECT * FROM v_advance WHERE ip_no = @ip", New NpgsqlParameter("ip", hfIpNo.Value))
        hfnetcash.Value = Amount(Total(advance, "arn_cash"))
        hfnetcheque.Value = Amount(Total(advance, "arn_cheque"))
        hfnetcard.Value = Amount(Total(advance, "arn_card"))
        ' The balance comes from the same query as the approximate list, so it follows chkAdvance
        ' too.
        Dim bill As DataRow = Approximate({hfIpNo.Value}).Rows(0)
        ptpayment.InnerHtml = "<table class=""CommonTable""><tr><th>Cash</th><th>Cheque</th><th>Card</th><th>Balance</th></tr><tr><td>" &
            hfnetcash.Value & "</td><td>" & hfnetcheque.Value & "</td><td>" & hfnetcard.Value & "</td><td>" & Amount(CDec(bill("balance"))) & "</td></tr></table>"
        ptpayment.Style("display") = "block"
    End Sub

    Private Shared Function Total(ByVal lines As DataTable, ByVal column As String) As Decimal
        ' Compute sums every row. An empty table, or a column that is all null, yields DBNull,
        ' which is returned as 0.
        Dim sum As Object = lines.Compute("SUM(" & column & ")", "")
        Return If(IsDBNull(sum), 0D, CDec(sum))
    End Function

    ''' <summary>An amount with hiddecimalcount decimals and no digit grouping.</summary>
    Private Function Amount(ByVal value As Decimal) As String
        ' The decimal count comes from configuration. A leading zero is kept, and negatives get no
        ' parentheses or grouping. For example, 1234.5 with a count of 2 gives "1234.50".
        Return FormatNumber(value, CInt(hiddecimalcount.Value), TriState.True, TriState.False, TriState.False)
    End Function

    Private Shared Function ParseDate(ByVal text As String) As Date
        ' The match is exact, so a value such as "5/3" with single digits throws instead of
        ' parsing.
        Return Date.ParseExact(text.Trim(), "dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Switches between the patient list (with divFooterTools) and the approximate list (with
    ''' divFooterTools1); either way the bill details and the payment are closed.
    ''' </summary>
    Private Sub ShowApproximate(ByVal approximate As Boolean)
        rptPatientDetails.Visible = Not approximate
        rptApproximate.Visible = approximate
        ' Each footer toolbar is shown only with its own list.
        divFooterTools.Style("display") = If(approximate, "none", "block")
        divFooterTools1.Style("display") = If(approximate, "block", "none")
        divPatientBillSerach.Style("display") = "none"
        ptpayment.Style("display") = "none"
        trSum.Visible = False
        trBillDetail.Visible = False
    End Sub

    Private Sub ShowMessage(ByVal message As String)
        ' The startup script is registered under the fixed key "message", so a second call with
        ' that key in the same request does not add another alert.
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "message", "alert('" & message & "');", True)
    End Sub

    Private Shared Function GetTable(ByVal sql As String, ByVal ParamArray parameters() As NpgsqlParameter) As DataTable
        ' Each call opens its own connection, and Using closes it. Fill opens the connection and
        ' closes it itself.
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("HIS").ConnectionString)
            Using adapter As New NpgsqlDataAdapter(sql, connection)
                adapter.SelectCommand.Parameters.AddRange(parameters)
                Dim table As New DataTable()
                adapter.Fill(table)
                Return table
            End Using
        End Using
    End Function
End Class
