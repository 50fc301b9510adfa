Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class ip_approximatecalculation_aspx
        Inherits Global.IP_ApproximateCalculation

        ''' <summary>
        ''' Each builder and binding-handler pair in this file follows one pattern. The builder
        ''' creates a control, ties it to this page through TemplateControl, applies the skin and
        ''' registers a DataBinding handler. That handler runs once per repeater item when the
        ''' Repeater is data-bound, reads one column from the item's DataItem and writes it to the
        ''' control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control160() As Label
            Dim ctrl As New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label2"
            ctrl.CssClass = "lblDecimal"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ' The handler is attached here rather than called directly because DataItem holds the
            ' current row only during the Repeater's DataBind. On a postback without rebinding,
            ' the handler does not run and the label keeps its view-state text.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control160
            Return ctrl
        End Function

        Public Sub __DataBinding__control160(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            ' The value is converted with the current culture, so numbers follow the server's
            ' culture. For example, 1234.5 renders as "1234.5" under the invariant culture and as
            ' "1234,5" where a comma is the decimal mark. A DBNull value becomes an empty string.
            target.Text = Convert.ToString(dataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control161() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdfserviceamt"
            ' hdfserviceamt carries the same AMOUNT column that Label2 displays. A Label's text is
            ' not posted back, so this hidden input is what carries the value on submit.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control161
            Return ctrl
        End Function

        Public Sub __DataBinding__control161(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            target.Value = Convert.ToString(dataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control162() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdfCopayamt"
            ' hdfCopayamt is the posted copy of IP_COPAYMENT, the same column that Label4
            ' displays.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control162
            Return ctrl
        End Function

        Public Sub __DataBinding__control162(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            target.Value = Convert.ToString(dataItem("IP_COPAYMENT"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control163() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdfDiscamt"
            ' SVN_DISAMT is held only in this hidden input; no label built in this file shows it.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control163
            Return ctrl
        End Function

        Public Sub __DataBinding__control163(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            target.Value = Convert.ToString(dataItem("SVN_DISAMT"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control164() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdfGross"
            ' Gross is likewise held only in this hidden input, inside the amount cell, and adds
            ' no visible column.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control164
            Return ctrl
        End Function

        Public Sub __DataBinding__control164(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            target.Value = Convert.ToString(dataItem("Gross"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control165() As Label
            Dim ctrl As New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label3"
            ' This label uses the class lblDecimalPer, while the other figure labels use
            ' lblDecimal, so percentage values can be styled separately.
            ctrl.CssClass = "lblDecimalPer"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf &
                "                                                text-align: right;")
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control165
            Return ctrl
        End Function

        Public Sub __DataBinding__control165(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            ' Shows the co-payment percentage, IP_COPAYMENT_PER; the co-payment amount itself goes
            ' to Label4 and hdfCopayamt.
            target.Text = Convert.ToString(dataItem("IP_COPAYMENTPER"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control166() As Label
            Dim ctrl As New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label4"
            ctrl.CssClass = "lblDecimal"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control166
            Return ctrl
        End Function

        Public Sub __DataBinding__control166(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            target.Text = Convert.ToString(dataItem("IP_COPAYMENT"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control167() As DataBoundLiteralControl
            ' A DataBoundLiteralControl with two static strings and one bound slot renders static
            ' 0, then bound 0, then static 1. Here that produces "</td><td style='" + style +
            ' "'>", which closes the co-payment cell and opens the tax cell with a style chosen at
            ' binding time.
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style='")
            ctrl.SetStaticString(1, "'>" & vbCrLf &
                "                                            ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control167
            Return ctrl
        End Function

        Public Sub __DataBind__control167(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            ' Only a value of exactly "N" in hidTaxEnabled hides the tax cell; any other value
            ' gives width 1% with right alignment. The style is fixed when the row is bound, so a
            ' later change to hidTaxEnabled does not affect rows that were already bound.
            target.SetDataBoundString(0, Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 1%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control168() As Label
            Dim ctrl As New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "Label5"
            ctrl.CssClass = "lblDecimal"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control168
            Return ctrl
        End Function

        Public Sub __DataBinding__control168(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Label = CType(sender, Label)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            ' Tottax appears twice per row: this label displays it and hidTottax below posts it.
            target.Text = Convert.ToString(dataItem("Tottax"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control169() As HtmlInputHidden
            Dim ctrl As New HtmlInputHidden()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidTottax"
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control169
            Return ctrl
        End Function

        Public Sub __DataBinding__control169(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            target.Value = Convert.ToString(dataItem("Tottax"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control170() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.ID = "chkInsured"
            ' The Insured box is rendered disabled, so it is display-only. The user cannot change
            ' it, and browsers do not post its state.
            ctrl.Disabled = True
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control170
            Return ctrl
        End Function

        Public Sub __DataBinding__control170(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlInputCheckBox = CType(sender, HtmlInputCheckBox)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            ' The box is checked only when RPC_SCHEME equals "Y"; any other value, such as "N",
            ' leaves it clear.
            target.Checked = CBool(IIf(dataItem("RPC_SCHEME") = "Y", True, False))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control171() As HtmlInputCheckBox
            Dim ctrl As New HtmlInputCheckBox()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.ID = "chkPk"
            ' Unlike chkInsured, this box is left enabled, so the user can toggle it after
            ' binding.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control171
            Return ctrl
        End Function

        Public Sub __DataBinding__control171(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlInputCheckBox = CType(sender, HtmlInputCheckBox)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            Dim dataItem As Object = container.DataItem
            ' The default here is the reverse of chkInsured's: a Pk_Code of "N" clears the box,
            ' and any other value, such as "X", checks it.
            target.Checked = CBool(IIf(dataItem("Pk_Code") = "N", False, True))
        End Sub

        ''' <summary>
        ''' Builds one item row. The order of AddParsedSubObject calls is the render order, with
        ''' literals closing and opening cells between controls. After the leading literal, nine
        ''' cells follow in the order of the last nine tblService header columns built in
        ''' __BuildControl__control179: Rate, Disc%, Discount, Net Amount, Co-Pay%, Co-Payment, Tax
        ''' Amount, Covered and Pk. Reordering the cells here without changing the header misaligns
        ''' the columns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control155(ByVal __ctrl As Control)
            Dim rowStart As DataBoundLiteralControl = __BuildControl__control156()
            Dim copayPerLabel, copayLabel As Label
            Dim taxCellStart As DataBoundLiteralControl
            Dim taxLabel As Label
            Dim taxHidden As HtmlInputHidden
            Dim insuredCheck, packageCheck As HtmlInputCheckBox
            Dim rateLabel, discountPerLabel, discountLabel, amountLabel As Label
            Dim serviceAmtHidden, copayAmtHidden, discAmtHidden, grossHidden As HtmlInputHidden
            Dim parser As IParserAccessor = __ctrl
            ' rowStart goes first because the literal after the rate label begins with a closing
            ' </td>, so the row and the rate label's cell must already be open when that literal
            ' renders.
            parser.AddParsedSubObject(rowStart)
            rateLabel = __BuildControl__control157()
            parser.AddParsedSubObject(rateLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf &
                "                                            "))
            discountPerLabel = __BuildControl__control158()
            parser.AddParsedSubObject(discountPerLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf &
                "                                            "))
            discountLabel = __BuildControl__control159()
            parser.AddParsedSubObject(discountLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf &
                "                                            "))
            ' The fourth cell, under Net Amount, holds Label2 together with four hidden inputs:
            ' service amount, co-payment, discount and gross. These values share one cell and add
            ' no extra column.
            amountLabel = __BuildControl__control160()
            parser.AddParsedSubObject(amountLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                            "))
            serviceAmtHidden = __BuildControl__control161()
            parser.AddParsedSubObject(serviceAmtHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                            "))
            copayAmtHidden = __BuildControl__control162()
            parser.AddParsedSubObject(copayAmtHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                            "))
            discAmtHidden = __BuildControl__control163()
            parser.AddParsedSubObject(discAmtHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                            "))
            grossHidden = __BuildControl__control164()
            parser.AddParsedSubObject(grossHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf &
                "                                            "))
            copayPerLabel = __BuildControl__control165()
            parser.AddParsedSubObject(copayPerLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf &
                "                                            "))
            copayLabel = __BuildControl__control166()
            parser.AddParsedSubObject(copayLabel)
            ' taxCellStart closes the co-payment cell and opens the tax cell. Because the tax
            ' label and its hidden input sit inside that cell, both are hidden together when
            ' hidTaxEnabled is "N".
            taxCellStart = __BuildControl__control167()
            parser.AddParsedSubObject(taxCellStart)
            taxLabel = __BuildControl__control168()
            parser.AddParsedSubObject(taxLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                            "))
            taxHidden = __BuildControl__control169()
            parser.AddParsedSubObject(taxHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 1%; text-align: center;"">" & vbCrLf &
                "                                            "))
            insuredCheck = __BuildControl__control170()
            parser.AddParsedSubObject(insuredCheck)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                        <td style=""width: 1%; text-align: center"">" & vbCrLf &
                "                                            "))
            packageCheck = __BuildControl__control171()
            parser.AddParsedSubObject(packageCheck)
            ' This literal closes the last cell and the row.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        </td>" & vbCrLf &
                "                                    </tr>" & vbCrLf &
                "                                </body>" & vbCrLf &
                "                            "))
        End Sub

        ''' <summary>
        ''' The first footer cell holds the "Total" caption, aligned left with 32px of padding.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control173() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ctrl.TemplateControl = Me
            ctrl.ID = "tdAmount"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 7%; padding-left: 32px;")
            ctrl.Align = "left"
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        Total" & vbCrLf &
                "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' lblnetItem has no binding handler and no bound value, so it renders empty unless
        ''' something assigns its Text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control175() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblnetItem"
            ctrl.CssClass = "lblDecimal"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf &
                "                                            text-align: right;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ctrl.TemplateControl = Me
            ctrl.ID = "tdBalance"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 8%;")
            ctrl.Align = "right"
            Dim netLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        "))
            netLabel = __BuildControl__control175()
            parser.AddParsedSubObject(netLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' lblTottax, like lblnetItem, has no binding handler, so the footer's tax total is empty
        ''' unless its Text is set.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control177() As Label
            Dim ctrl As New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblTottax"
            ctrl.CssClass = "lblDecimal"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf &
                "                                            text-align: right;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control176() As HtmlTableCell
            Dim ctrl As New HtmlTableCell("td")
            ctrl.TemplateControl = Me
            ctrl.ID = "td2"
            ctrl.Align = "right"
            Dim taxTotalLabel As Label
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                        "))
            taxTotalLabel = __BuildControl__control177()
            parser.AddParsedSubObject(taxTotalLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                    "))
            ' The footer cell gets a binding handler even though it reads no row data. A
            ' Repeater's footer item has no DataItem, so the handler uses only hidTaxEnabled.
            AddHandler ctrl.DataBinding, AddressOf __DataBinding__control176
            Return ctrl
        End Function

        Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As HtmlTableCell = CType(sender, HtmlTableCell)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            ' This follows the same rule as the header and row tax cells: "N" hides the cell, and
            ' any other value gives width 8%. That keeps the tax total under its column whether
            ' the tax column is shown or hidden.
            CType(target, IAttributeAccessor).SetAttribute("style", Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 8%;"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' The footer row is laid out as a resource literal, the Total cell, a 1% spacer, the
        ''' balance cell, two 1% spacers, the tax total cell and a closing resource literal. The
        ''' spacers keep the totals under their columns.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control172(ByVal __ctrl As Control)
            Dim amountCell, balanceCell, taxCell As HtmlTableCell
            Dim parser As IParserAccessor = __ctrl
            ' CreateResourceBasedLiteralControl takes its markup from the page's string resource,
            ' which the constructor loads once, instead of from an inline string. Its numeric
            ' arguments select the text within that resource and must stay consistent with it.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70965, 761, True))
            amountCell = __BuildControl__control173()
            parser.AddParsedSubObject(amountCell)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                    <td style=""width: 1%;"">" & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                    "))
            balanceCell = __BuildControl__control174()
            parser.AddParsedSubObject(balanceCell)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf &
                "                                    <td style=""width: 1%;"">" & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                    <td style=""width: 1%;"">" & vbCrLf &
                "                                    </td>" & vbCrLf &
                "                                    "))
            taxCell = __BuildControl__control176()
            parser.AddParsedSubObject(taxCell)
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71726, 319, True))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlrptService() As Repeater
            Dim ctrl As New Repeater()
            rptService = ctrl
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control153))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control155))
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control172))
            ctrl.ID = "rptService"
            ' The Repeater starts hidden, so it renders nothing until code sets Visible to True.
            ' Its header, item and footer templates are instantiated for each corresponding item
            ' when it is bound.
            ctrl.Visible = False
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control179() As DataBoundLiteralControl
            ' Builds the opening of tblService and its twelve header columns. The Tax Amount
            ' header's style is the one bound slot, sitting between the two static strings.
            Dim ctrl As New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ctrl.SetStaticString(0, vbCrLf &
                "                                <table id=""tblService"" style=""margin-top: 1px;"" width=""100%"" border=""0"" class=""CommonTable""" & vbCrLf &
                "                                    cellspacing=""0"" cellpadding=""5"">" & vbCrLf &
                "                                    <thead>" & vbCrLf &
                "                                        <tr>" & vbCrLf &
                "                                            <th width=""1%"">" & vbCrLf &
                "                                                Sl#" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 1%; padding-left: 5px;"">" & vbCrLf &
                "                                                Date" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 1%; text-align: right;"">" & vbCrLf &
                "                                                Units" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
                "                                                Rate" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
                "                                                Disc%" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
                "                                                Discount" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
                "                                                Net Amount" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
                "                                                Co-Pay%" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
                "                                                Co-Payment" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th style='")
            ctrl.SetStaticString(1, "'>" & vbCrLf &
                "                                                Tax Amount" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th width=""12%"" style=""text-align: center;"">" & vbCrLf &
                "                                                Covered" & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                            <th width=""10%"" style=""text-align: center"">" & vbCrLf &
                "                                                Pk." & vbCrLf &
                "                                            </th>" & vbCrLf &
                "                                        </tr>" & vbCrLf &
                "                                    </thead>" & vbCrLf &
                "                            ")
            AddHandler ctrl.DataBinding, AddressOf __DataBind__control179
            Return ctrl
        End Function

        Public Sub __DataBind__control179(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
            ' Only "N" hides the Tax Amount header; any other value gives width 10% with right
            ' alignment. The row tax cells and the footer's td2 apply the same test, so all three
            ' stay in step as long as hidTaxEnabled holds one value for the whole binding.
            target.SetDataBoundString(0, Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub
    End Class
End Namespace
