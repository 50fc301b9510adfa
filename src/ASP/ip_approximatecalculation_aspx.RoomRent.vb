Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    '''<summary>
    '''__DataBind__control141 method.
    '''</summary>
    Public Sub __DataBind__control141(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Fills the seven data-bound slots of the literal that opens each room-rent row. The
        ' literal alternates its own static markup with these strings, so slot numbers must stay
        ' in step with the cell order of the row: serial number, then the six columns read from
        ' the item below.
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' The template is only ever instantiated inside a Repeater, so the binding container is
        ' the RepeaterItem for the current row. Placing this control in any other container would
        ' make the cast throw InvalidCastException at bind time.
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The serial number is the zero-based item index plus one, so the first row shows "1" and
        ' the fifth shows "5". The value is formatted with the current culture like every other
        ' slot.
        target.SetDataBoundString(0, System.Convert.ToString((Container.ItemIndex + 1), System.Globalization.CultureInfo.CurrentCulture))
        ' DataItem is late-bound and looked up by column name, so a renamed or missing column only
        ' fails at run time during binding. A DBNull value converts to an empty string, which
        ' leaves the cell blank instead of failing.
        target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("BDC_NO"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("rtc_desc"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(3, System.Convert.ToString(Container.DataItem("RMD_OCCUPDATE"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(4, System.Convert.ToString(Container.DataItem("RMD_RELESEDATE"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(5, System.Convert.ToString(Container.DataItem("PATIENTTYPE"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 6 is the last data-bound slot; the static markup that follows it in the literal is
        ' what the rent label below is rendered into.
        target.SetDataBoundString(6, System.Convert.ToString(Container.DataItem("DiscAmt"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control142 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As System.Web.UI.WebControls.Label
        ' Builds the label that shows one row's rent. A fresh instance is made each time the item
        ' template runs, so every repeater row gets its own label with the same ID inside that
        ' row's naming container.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ' Applies any stylesheet-theme skin first, so the CssClass and style attribute set after
        ' it take precedence over skin values.
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblRent"
        ctrl2.CssClass = "lblDecimal"
        ' The style goes through IAttributeAccessor as a raw attribute string, so it is written to
        ' the span exactly as given rather than merged into the Style collection.
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        ' Text is not set here; it is filled only when the row is data-bound. A label built but
        ' never bound keeps empty text.
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control142
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control142 method.
    '''</summary>
    Public Sub __DataBinding__control142(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shows the row's Rent column as text formatted with the current culture; a DBNull rent
        ' gives an empty label.
        target.Text = System.Convert.ToString(Container.DataItem("Rent"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control143 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds a hidden input carrying the same rent value as the visible label. Being an input,
        ' its value is posted back with the form, which the display-only label is not.
        Dim ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl2 = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl2.TemplateControl = Me
        ' Forces type="hidden" explicitly on the rendered input element.
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl2.ID = "hdfrentamt"
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control143
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control143 method.
    '''</summary>
    Public Sub __DataBinding__control143(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Copies the Rent column into the hidden field's value, so label and hidden field always
        ' hold the same culture-formatted text for the row.
        target.Value = System.Convert.ToString(Container.DataItem("Rent"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control144 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As System.Web.UI.WebControls.Label
        ' Builds the days label. Unlike the rent and tax labels it gets no CssClass, so it carries
        ' only the inline style and any skin.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblDays"
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control144
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control144 method.
    '''</summary>
    Public Sub __DataBinding__control144(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shows the Days column for the row, formatted with the current culture.
        target.Text = System.Convert.ToString(Container.DataItem("Days"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control145 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As System.Web.UI.WebControls.Label
        ' Builds the tax label, styled like the rent label with the lblDecimal class and right
        ' alignment.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblTax"
        ctrl2.CssClass = "lblDecimal"
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control145
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control145 method.
    '''</summary>
    Public Sub __DataBinding__control145(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shows the Tax column for the row as culture-formatted text.
        target.Text = System.Convert.ToString(Container.DataItem("Tax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control146 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control146() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' Builds the per-row checkbox, rendered as a plain HTML input with type="checkbox".
        Dim ctrl2 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ctrl2 = New System.Web.UI.HtmlControls.HtmlInputCheckBox()
        ctrl2.TemplateControl = Me
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl2.ID = "chkPk"
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control146
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control146 method.
    '''</summary>
    Public Sub __DataBinding__control146(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputCheckBox
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The box is left unchecked only when Pk_Code equals "N"; any other value, including "Y"
        ' or an empty string, checks it. IIf evaluates both branches before choosing, which is
        ' harmless here because both are constants.
        target.Checked = CType(IIf((Container.DataItem("Pk_Code") = "N"), False, True), Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control140 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control140(ByVal __ctrl As System.Web.UI.Control)

        ' Runs once per repeater row to fill that row's container. The leading data-bound literal
        ' is created first because it must be the first child added, ahead of the labels.
        Dim dataBoundLiteralControl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control141
        Dim lblRent As System.Web.UI.WebControls.Label
        Dim hdfrentamt As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim lblDays As System.Web.UI.WebControls.Label
        Dim lblTax As System.Web.UI.WebControls.Label
        Dim chkPk As System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Children are added through IParserAccessor so they are appended in markup order. Render
        ' order equals add order, so the literals between controls must stay exactly where they
        ' are.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        ' Add __control141 to the parser

        __parser.AddParsedSubObject(dataBoundLiteralControl1)

        ' Rent label and hidden rent field are added back to back, so both sit in the same table
        ' cell that the leading literal opened.
        lblRent = Me.__BuildControl__control142
        __parser.AddParsedSubObject(lblRent)
        ' A whitespace-only literal between the label and the hidden field keeps the rendered
        ' markup layout and has no effect on values.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))

        hdfrentamt = Me.__BuildControl__control143
        __parser.AddParsedSubObject(hdfrentamt)
        ' Closes the rent cell and opens the right-aligned days cell. Moving lblDays before this
        ' literal would put it inside the rent cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-al" & _
                    "ign: right;"">" & vbCrLf & "                                            "))

        lblDays = Me.__BuildControl__control144
        __parser.AddParsedSubObject(lblDays)
        ' Closes the days cell and opens the right-aligned tax cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-al" & _
                    "ign: right;"">" & vbCrLf & "                                            "))

        lblTax = Me.__BuildControl__control145
        __parser.AddParsedSubObject(lblTax)
        ' Closes the tax cell and opens a centered cell for the checkbox.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-al" & _
                    "ign: " & "center" & """>" & vbCrLf & "                                            "))

        chkPk = Me.__BuildControl__control146
        __parser.AddParsedSubObject(chkPk)
        ' Closes the checkbox cell and the row, so each item renders as one complete table row.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & _
                    "" & vbCrLf & "                            "))
    End Sub

    '''<summary>
    '''__BuildControl__control148 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the footer cell holding the "Total" caption.
        Dim ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        ' Passing "td" makes the server-side cell render as a td element.
        ctrl2 = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl2.TemplateControl = Me
        ctrl2.ID = "tdAmount"
        ' The style attribute is set as a raw string, so it appears unchanged on the rendered td.
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%; text-align: left;")

        Dim parser As System.Web.UI.IParserAccessor = ctrl2
        ' The caption is static text added as the cell's only child.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        Total" & vbCrLf & "                                    "))

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control149 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As System.Web.UI.WebControls.Label
        ' Builds the footer discount label. It has no DataBinding handler, so binding the repeater
        ' leaves its text unchanged.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblDiscAmt"
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control151 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As System.Web.UI.WebControls.Label
        ' Builds the label placed inside the tdBalance footer cell. Like the other footer labels
        ' it has no DataBinding handler.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblnetItem"
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control150 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the footer balance cell as a server td so its content can be reached through its
        ' ID.
        Dim ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        ctrl2 = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl2.TemplateControl = Me
        ctrl2.ID = "tdBalance"
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 8%; text-align: right;")

        ' The cell's children are added in order: leading whitespace, the lblnetItem label, then
        ' trailing whitespace.
        Dim parser As System.Web.UI.IParserAccessor = ctrl2
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim lblnetItem As System.Web.UI.WebControls.Label
        ' The label is built and added here, not by the footer builder directly, so it becomes a
        ' child of tdBalance rather than of the footer item.
        lblnetItem = Me.__BuildControl__control151
        parser.AddParsedSubObject(lblnetItem)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control152 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As System.Web.UI.WebControls.Label
        ' Builds the footer total-tax label with the lblDecimal class. No binding handler is
        ' attached, so its text is left as it was when the repeater binds.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblTotTax"
        ctrl2.CssClass = "lblDecimal"
        ' The style string contains a line break between its two declarations; CSS treats that as
        ' whitespace, so right alignment still applies.
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")
        Return ctrl2
    End Function

    '''<summary>
    '''__BuildControl__control147 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control147(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the repeater footer with a totals row, built in order: static markup, the "Total"
        ' cell, a discount cell, the balance cell, an empty spacer cell, a tax cell, then closing
        ' markup.
        Dim lblDiscAmt As System.Web.UI.WebControls.Label
        Dim tdBalance As System.Web.UI.HtmlControls.HtmlTableCell
        Dim lblTotTax As System.Web.UI.WebControls.Label

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        ' Adds a block of static markup held in the page's resource data instead of an inline
        ' string; the arguments choose which block is used.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69935, 668, True))

        Dim tdAmount As System.Web.UI.HtmlControls.HtmlTableCell
        tdAmount = Me.__BuildControl__control148
        __parser.AddParsedSubObject(tdAmount)
        ' Opens the right-aligned cell that the discount label is added into next.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    <td style=""width: 8%; text-align: ri" & _
                    "ght;"">" & vbCrLf & "                                        "))

        lblDiscAmt = Me.__BuildControl__control149
        __parser.AddParsedSubObject(lblDiscAmt)
        ' Closes the discount cell before the server-side balance cell is added.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    </td>" & vbCrLf & "                                    "))

        tdBalance = Me.__BuildControl__control150
        __parser.AddParsedSubObject(tdBalance)
        ' Adds an empty spacer cell, then opens the right-aligned cell that receives lblTotTax.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""wid" & _
                    "th: 1%; text-align: right;"">" & vbCrLf & "                                        "))

        lblTotTax = Me.__BuildControl__control152
        __parser.AddParsedSubObject(lblTotTax)
        ' The closing resource-based markup ends the cell opened above and the rest of the footer.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70603, 362, True))
    End Sub

    '''<summary>
    '''__BuildControlrptPtBillSearch method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrptPtBillSearch() As System.Web.UI.WebControls.Repeater
        ' Creates the room-rent repeater and gives it the header, item and footer template
        ' builders.
        Dim r As System.Web.UI.WebControls.Repeater
        r = New System.Web.UI.WebControls.Repeater()
        ' The field is assigned as soon as the repeater exists, so page code can reach it through
        ' rptPtBillSearch.
        Me.rptPtBillSearch = r
        ' Each CompiledTemplateBuilder calls its build method once for every header, item or
        ' footer instance, passing the new container to fill.
        r.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control138))
        r.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control140))
        r.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control147))
        r.ID = "rptPtBillSearch"
        ' The repeater starts hidden, so none of its templates render until page code sets Visible
        ' to True.
        r.Visible = False
        Return r
    End Function

    '''<summary>
    '''__BuildControl__control154 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As System.Web.UI.DataBoundLiteralControl
        ' Builds the header literal for the service table: two static strings around one
        ' data-bound slot.
        Dim ctrl2 As System.Web.UI.DataBoundLiteralControl
        ' The arguments are two static strings and one data-bound string; rendering alternates
        ' them as static 0, bound 0, static 1.
        ctrl2 = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl2.TemplateControl = Me
        ' Static 0 holds the opening table tag and the header cells up to the Tax Amount column.
        ' It ends inside an opening style attribute, so bound slot 0 becomes that header cell's
        ' style value.
        ctrl2.SetStaticString(0, "" & vbCrLf & "                                <table id=""tblService"" style=""margin-top: 1p" & _
                    "x;"" width=""100%"" border=""0"" class=""CommonTable""" & vbCrLf & "                                    cellspacing=""0"" cellpadding=""5"">" & vbCrLf & "                 " & _
                    "                   <thead>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <th width=""1%"">" & vbCrLf & "                                                Sl#" & vbCrLf & "                              " & _
                    "              </th>" & vbCrLf & "                                            <th style=""width: 1%; padding-left: 5px;"">" & vbCrLf & "                                                Date" & vbCrLf & "                                            </th>" & vbCrLf & "     " & _
                    "                                       <th style=""width: 10%; padding-left: 5px;"">" & vbCrLf & "                                                Procedure" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; padding-left: 5px;"">" & vbCrLf & "                                     " & _
                    "           Doctor" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 1%; text-align: right;"">" & vbCrLf & "                                                Units" & vbCrLf & "                                            </th>" & vbCrLf & "                               " & _
                    "             <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Rate" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Disc%" & vbCrLf & "                         " & _
                    "                   </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Discount" & vbCrLf & "                                            </th>" & vbCrLf & "                                          " & _
                    "  <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Net Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                     " & _
                    "           Co-Pay%" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Co-Payment" & vbCrLf & "                                            </th>" & vbCrLf & "                            " & _
                    "                <th style='")
        ' Static 1 closes that style attribute and finishes the Tax Amount, Covered and Pk.
        ' headers and the thead.
        ctrl2.SetStaticString(1, "'>" & vbCrLf & "                                                Tax Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                       " & _
                    "                     <th width=""12%"" style=""text-align: center;"">" & vbCrLf & "                                                Covered" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""10%"" style=""text-align: center"">" & vbCrLf & "                  " & _
                    "                              Pk." & vbCrLf & "                                            </th>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </thead>" & vbCrLf & "                            ")
        ' The tax header's style is computed only when the header is data-bound.
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBind__control154
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBind__control154 method.
    '''</summary>
    Public Sub __DataBind__control154(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Chooses the style of the Tax Amount header from the page's hidTaxEnabled hidden field
        ' rather than from row data.
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' When hidTaxEnabled holds "N", the header gets "Display:none" and is hidden. Any other
        ' value, such as "Y", gives it a 10% right-aligned style, so the header appears only when
        ' tax is enabled.
        target.SetDataBoundString(0, System.Convert.ToString(IIf((hidTaxEnabled.Value = "N"), "Display:none", "width: 10%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control153 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control153(ByVal __ctrl As System.Web.UI.Control)

        ' The header template adds a single child: the data-bound literal holding the whole thead.
        Dim dataBoundLiteralControl2 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control154
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)


        __parser.AddParsedSubObject(dataBoundLiteralControl2)

    End Sub

    '''<summary>
    '''__BuildControl__control156 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As System.Web.UI.DataBoundLiteralControl
        ' Builds the literal that opens each service row and fills its first six cells.
        Dim ctrl2 As System.Web.UI.DataBoundLiteralControl
        ' Eight static strings and seven data-bound strings render alternately, static 0 first and
        ' static 7 last, so the row ends on an open right-aligned cell.
        ctrl2 = New System.Web.UI.DataBoundLiteralControl(8, 7)
        ctrl2.TemplateControl = Me
        ctrl2.SetStaticString(0, "" & vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""wid" & _
                    "th: 1%;"">" & vbCrLf & "                                            ")
        ctrl2.SetStaticString(1, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; padding-left: 5px;"">" & vbCrLf & "                                            ")
        ' Static 2 ends inside a title attribute, so bound slot 2 becomes the procedure cell's
        ' tooltip.
        ctrl2.SetStaticString(2, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td title=""  ")
        ' Static 3 closes that title and sets max-width with ellipsis overflow, so the visible
        ' text may be cut off while the tooltip keeps it whole.
        ctrl2.SetStaticString(3, """ style=""width: 1%; padding-left: 5px;" & vbCrLf & "                                            max-width: 100px; text-overflow: ellipsis; overflow: hidden;"">" & vbCrLf & "                                            ")
        ' Static 4 opens the doctor cell's title attribute the same way, filled by bound slot 4.
        ctrl2.SetStaticString(4, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td title="" ")
        ' The doctor cell gets a wider max-width of 150px with the same ellipsis handling.
        ctrl2.SetStaticString(5, """ style=""width: 1%; padding-left: 5px;" & vbCrLf & "                                            max-width: 150px; text-overflow: ellipsis; overflow: hidden;"">" & vbCrLf & "                                            ")
        ctrl2.SetStaticString(6, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-al" & _
                    "ign: right;"">" & vbCrLf & "                                            ")
        ' Static 7 opens the right-aligned cell that controls added after this literal render
        ' into.
        ctrl2.SetStaticString(7, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-al" & _
                    "ign: right;"">" & vbCrLf & "                                            ")
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBind__control156
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBind__control156 method.
    '''</summary>
    Public Sub __DataBind__control156(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Fills the seven slots of the service-row literal from the current repeater item.
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Slot 0 is the serial number: zero-based item index plus one, so the third row shows "3".
        target.SetDataBoundString(0, System.Convert.ToString((Container.ItemIndex + 1), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 is the service date, converted with the current culture, so its format follows
        ' the server's culture.
        target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("SVD_DATE"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 2 lands in the title attribute, so the full procedure text appears as a tooltip.
        target.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("PDC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 3 repeats the same procedure text as the visible cell content that the ellipsis
        ' style may truncate.
        target.SetDataBoundString(3, System.Convert.ToString(Container.DataItem("PDC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slots 4 and 5 follow the same tooltip-plus-visible-text pattern for the doctor column.
        target.SetDataBoundString(4, System.Convert.ToString(Container.DataItem("DOCTOR"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(5, System.Convert.ToString(Container.DataItem("DOCTOR"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 6 fills the units cell; static 7 then closes it and opens the rate cell.
        target.SetDataBoundString(6, System.Convert.ToString(Container.DataItem("SVN_QTY"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control157 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As System.Web.UI.WebControls.Label
        ' Builds the service rate label with the lblDecimal class and full-width right alignment.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblSvrRate"
        ctrl2.CssClass = "lblDecimal"
        ' The style contains a line break between declarations, which CSS ignores.
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 100%;" & vbCrLf & "                                                text-align: right;")
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control157
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control157 method.
    '''</summary>
    Public Sub __DataBinding__control157(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shows the SVN_RATE column for the row, culture-formatted; DBNull gives empty text.
        target.Text = System.Convert.ToString(Container.DataItem("SVN_RATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control158 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As System.Web.UI.WebControls.Label
        ' Builds a label with the lblDecimalPer class. Its ID is shared with the footer tax label
        ' but bound to a different column.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "lblTotTax"
        ctrl2.CssClass = "lblDecimalPer"
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                                text-align: right;")
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control158
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control158 method.
    '''</summary>
    Public Sub __DataBinding__control158(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shows the ConPerc column for the row, culture-formatted.
        target.Text = System.Convert.ToString(Container.DataItem("ConPerc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control159 method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As System.Web.UI.WebControls.Label
        ' Builds the discount amount label for a service row with the lblDecimal class.
        Dim ctrl2 As System.Web.UI.WebControls.Label
        ctrl2 = New System.Web.UI.WebControls.Label()
        ctrl2.TemplateControl = Me
        ctrl2.ApplyStyleSheetSkin(Me)
        ctrl2.ID = "Label1"
        ctrl2.CssClass = "lblDecimal"
        CType(ctrl2, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        AddHandler ctrl2.DataBinding, AddressOf Me.__DataBinding__control159
        Return ctrl2
    End Function

    '''<summary>
    '''__DataBinding__control159 method.
    '''</summary>
    Public Sub __DataBinding__control159(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shows the SVN_DISAMT column for the row; a missing column name only fails when the row
        ' is bound.
        target.Text = System.Convert.ToString(Container.DataItem("SVN_DISAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

End Class
End Namespace
