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
        If Not IsPostBack Then
            hiddecimalcount.Value = ConfigurationManager.AppSettings("DecimalCount")
            hidTaxEnabled.Value = ConfigurationManager.AppSettings("TaxEnabled")
            ShowApproximate(False)
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click, btSearch.ServerClick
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
        For Each box As HtmlInputControl In {txtDateFrom, txtFrom, txtPatientID, txtPatientName, txtNursing, hdnNursing, txtdoctor, hdnDocode}
            box.Value = ""
        Next
        chkFrom.Checked = False
        rptPatientDetails.DataSource = Nothing
        rptPatientDetails.DataBind()
        ShowApproximate(False)
    End Sub

    Private Sub btnProcess_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnProcess.Click
        Dim ipNumbers As New List(Of String)
        For Each row As RepeaterItem In rptPatientDetails.Items
            If CType(row.FindControl("chkSelect"), HtmlInputCheckBox).Checked Then
                ipNumbers.Add(CType(row.FindControl("hdIpNumber"), HtmlInputHidden).Value)
            End If
        Next
        If ipNumbers.Count = 0 Then
            ShowMessage("Select a patient to process.")
            Return
        End If
        ViewState("IpNumbers") = ipNumbers.ToArray()
        BindApproximate()
        ShowApproximate(True)
    End Sub

    Private Sub chkAdvance_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAdvance.CheckedChanged
        If rptApproximate.Visible Then BindApproximate()
    End Sub

    Private Sub btnAppClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAppClose.Click
        ShowApproximate(False)
    End Sub

    ''' <summary>
    ''' The approximate bill of each processed admission; with chkAdvance ticked a credit
    ''' patient's balance leaves the advance out.
    ''' </summary>
    Private Sub BindApproximate()
        Dim bills As DataTable = GetTable(ApproximateSql,
            New NpgsqlParameter("exclude", chkAdvance.Checked),
            New NpgsqlParameter("ips", CType(ViewState("IpNumbers"), String())))
        rptApproximate.DataSource = bills
        rptApproximate.DataBind()
        grddummyapproximate.DataSource = bills
        grddummyapproximate.DataBind()
    End Sub

    Private Shared Function ParseDate(ByVal text As String) As Date
        Return Date.ParseExact(text.Trim(), "dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Switches between the patient list (with divFooterTools) and the approximate list (with
    ''' divFooterTools1); either way the bill details and the payment are closed.
    ''' </summary>
    Private Sub ShowApproximate(ByVal approximate As Boolean)
        rptPatientDetails.Visible = Not approximate
        rptApproximate.Visible = approximate
        divFooterTools.Style("display") = If(approximate, "none", "block")
        divFooterTools1.Style("display") = If(approximate, "block", "none")
        divPatientBillSerach.Style("display") = "none"
        ptpayment.Style("display") = "none"
        trSum.Visible = False
        trBillDetail.Visible = False
    End Sub

    Private Sub ShowMessage(ByVal message As String)
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "message", "alert('" & message & "');", True)
    End Sub

    Private Shared Function GetTable(ByVal sql As String, ByVal ParamArray parameters() As NpgsqlParameter) As DataTable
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
