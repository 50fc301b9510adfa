Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class ip_approximatecalculation_aspx
        Inherits Global.IP_ApproximateCalculation

        ''' <summary>
        ''' Creates the label that shows the VSN_COPAYMENTPER column in one visit row. The
        ''' item-template builder __BuildControl__control295 calls it each time the repeater
        ''' instantiates its item template, so each data row gets its own label with the same ID
        ''' inside its own RepeaterItem naming container.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control305() As Label
            Dim ctrl As Label = New Label()
            ctrl.TemplateControl = Me
            ' The stylesheet skin is applied before the explicit properties below are set, so the
            ' ID, inline style and CssClass set here override anything the theme supplies for a
            ' Label.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblVstCopayPer"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ctrl.CssClass = "lblDecimalPer"
            ' The label stays empty until the repeater is data-bound. At that point this handler
            ' fills the Text, so the row value exists only after DataBind runs, not when the
            ' control is first built.
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control305
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs during the repeater's DataBind. It reaches the current row through
        ''' BindingContainer, which is the RepeaterItem holding the label, and reads the percentage
        ''' column from that item's DataItem.
        ''' </summary>
        Public Sub __DataBinding__control305(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As Label = CType(sender, Label)
            ' The cast assumes the label sits directly inside a RepeaterItem. That holds here
            ' because the label is only added by the item-template builder; moving it into another
            ' container would make this CType fail at bind time.
            container = CType(target.BindingContainer, RepeaterItem)
            ' DataItem is indexed by column name through late binding. Convert.ToString with
            ' CurrentCulture formats a numeric value with the server culture's decimal separator,
            ' and a DBNull value becomes an empty string rather than an error.
            target.Text = System.Convert.ToString(container.DataItem("VSN_COPAYMENTPER"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Same pattern as control305, but for the VSN_COPAYMENT amount. It uses the lblDecimal
        ''' class instead of lblDecimalPer, so amounts and percentages can be styled differently.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control306() As Label
            Dim ctrl As Label = New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblVstCopay"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ctrl.CssClass = "lblDecimal"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control306
            Return ctrl
        End Function

        Public Sub __DataBinding__control306(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As Label = CType(sender, Label)
            container = CType(target.BindingContainer, RepeaterItem)
            ' The amount is written exactly as the data source supplies it under the current
            ' culture. No rounding or currency formatting happens here.
            target.Text = System.Convert.ToString(container.DataItem("VSN_COPAYMENT"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds a literal that emits the markup between the copay cell and the tax cell, with a
        ''' value computed at bind time spliced into the tax cell's style attribute. Its rendered
        ''' output is static string 0, then bound string 0, then static string 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control307() As DataBoundLiteralControl
            ' The arguments 2 and 1 declare two static fragments and one bound slot. The three
            ' SetStaticString and SetDataBoundString calls must use indexes within those counts.
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ' Static fragment 0 closes the copay cell and opens the tax cell up to the start of
            ' its single-quoted style attribute. The bound string is inserted right after it.
            ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
            ' Static fragment 1 closes the style attribute and the opening tag, so the tax label
            ' built next lands inside this cell.
            ctrl.SetStaticString(1, "'>" & vbCrLf & "                                            ")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control307
            Return ctrl
        End Function

        ''' <summary>
        ''' Chooses the tax cell's inline style for each row from the page-level hidTaxEnabled
        ''' field, not from the row data. The container is fetched but not used in the expression.
        ''' </summary>
        Public Sub __DataBind__control307(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            ' Example: when hidTaxEnabled.Value is "N", the cell renders as <td
            ' style='Display:none'> and the tax column vanishes. Any other value, including an
            ' empty one, gives a visible cell five percent wide and right-aligned. The hidden
            ' field must already hold its value when DataBind runs.
            target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 5%; text-align: right;"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Label for the row's TOTTAX column, placed inside the tax cell whose visibility
        ''' control307 decides.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control308() As Label
            Dim ctrl As Label = New Label()
            ctrl.TemplateControl = Me
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblVstTax"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ctrl.CssClass = "lblDecimal"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control308
            Return ctrl
        End Function

        Public Sub __DataBinding__control308(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As Label = CType(sender, Label)
            container = CType(target.BindingContainer, RepeaterItem)
            ' Reads the same TOTTAX column as the hidden field built by control309, so the visible
            ' text and the posted value come from one source per row.
            target.Text = System.Convert.ToString(container.DataItem("TOTTAX"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden input that carries the row's TOTTAX value inside the form, so it is posted back
        ''' and readable in the browser even though it is not displayed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control309() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            ctrl.TemplateControl = Me
            ' The type attribute is set explicitly to hidden on the HtmlInputHidden.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidTottax"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control309
            Return ctrl
        End Function

        Public Sub __DataBinding__control309(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            container = CType(target.BindingContainer, RepeaterItem)
            ' Writes the value attribute rather than display text. As with the label, DBNull
            ' becomes an empty string under Convert.ToString.
            target.Value = System.Convert.ToString(container.DataItem("TOTTAX"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Literal that closes the tax cell and opens two narrow centred cells. A per-row image
        ''' goes into the first cell and the chkPk checkbox into the second.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control310() As DataBoundLiteralControl
            Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
            ctrl.TemplateControl = Me
            ' Static fragment 0 ends the tax cell and opens the first centred cell. The bound
            ' image markup follows immediately.
            ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: center;"">" & vbCrLf & "                                            ")
            ' Static fragment 1 closes the image cell and opens the checkbox cell, which
            ' __BuildControl__control311 fills next in the item template.
            ctrl.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: center"">" & vbCrLf & "                                            ")
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control310
            Return ctrl
        End Function

        ''' <summary>
        ''' Decides per row whether to show the umbrella icon, based on the RPC_SCHEME column.
        ''' </summary>
        Public Sub __DataBind__control310(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(target.BindingContainer, RepeaterItem)
            ' The comparison with "N" is late-bound against DataItem. Example: RPC_SCHEME "N"
            ' gives an empty cell, and any other value inserts the clickable-looking img tag as
            ' raw HTML.
            target.SetDataBoundString(0, System.Convert.ToString(IIf(container.DataItem("RPC_SCHEME") = "N", "", "<img src='../Img/Umbrella.png' alt='' class='' style='padding: 0px;cursor: pointer;'>"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Plain HTML checkbox with ID chkPk, one per row. Its checked state comes from the row's
        ''' Pk_Code column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control311() As HtmlInputCheckBox
            Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
            ctrl.ID = "chkPk"
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control311
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets the checked state only during DataBind. After a postback without a rebind, the
        ''' state comes from the posted form values.
        ''' </summary>
        Public Sub __DataBinding__control311(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlInputCheckBox = CType(sender, HtmlInputCheckBox)
            container = CType(target.BindingContainer, RepeaterItem)
            ' Example: Pk_Code "N" leaves the box unchecked, and any other value, such as "Y" or a
            ' code, checks it.
            target.Checked = CBool(IIf(container.DataItem("Pk_Code") = "N", False, True))
        End Sub

        ''' <summary>
        ''' Item template for rptVisit. It fills the given RepeaterItem with the row's controls and
        ''' literal markup, in the exact order they must render. The sibling builders control296
        ''' through control311 each return one control, and the LiteralControls between them supply
        ''' the td boundaries.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control295(ByVal __ctrl As Control)
            ' The leading control296 is built before the parser is obtained. It is still added
            ' first, so it renders ahead of every cell below.
            Dim ctl296 As DataBoundLiteralControl = Me.__BuildControl__control296()
            Dim ctl305, ctl306 As Label
            Dim ctl307 As DataBoundLiteralControl
            Dim ctl308 As Label
            Dim ctl309 As HtmlInputHidden
            Dim ctl310 As DataBoundLiteralControl
            Dim ctl311 As HtmlInputCheckBox
            Dim ctl297, ctl298, ctl299 As Label
            Dim ctl300, ctl301, ctl302 As HtmlInputHidden
            Dim ctl303 As Label
            Dim ctl304 As HtmlInputHidden
            ' AddParsedSubObject appends to the item's Controls collection, so the call order here
            ' is the order of the rendered HTML. Reordering these lines would misalign the cells
            ' with the header columns.
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(ctl296)
            ctl297 = Me.__BuildControl__control297()
            parser.AddParsedSubObject(ctl297)
            ' Each of these literals closes the previous cell and opens the next right-aligned
            ' cell, five percent wide.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%; text-align: right;"">" & vbCrLf & "                                            "))
            ctl298 = Me.__BuildControl__control298()
            parser.AddParsedSubObject(ctl298)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%; text-align: right;"">" & vbCrLf & "                                            "))
            ctl299 = Me.__BuildControl__control299()
            parser.AddParsedSubObject(ctl299)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            ctl300 = Me.__BuildControl__control300()
            parser.AddParsedSubObject(ctl300)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            ctl301 = Me.__BuildControl__control301()
            parser.AddParsedSubObject(ctl301)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            ctl302 = Me.__BuildControl__control302()
            parser.AddParsedSubObject(ctl302)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%; text-align: right;"">" & vbCrLf & "                                            "))
            ctl303 = Me.__BuildControl__control303()
            parser.AddParsedSubObject(ctl303)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            ctl304 = Me.__BuildControl__control304()
            parser.AddParsedSubObject(ctl304)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%; text-align: right;"">" & vbCrLf & "                                            "))
            ctl305 = Me.__BuildControl__control305()
            parser.AddParsedSubObject(ctl305)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%; text-align: right;"">" & vbCrLf & "                                            "))
            ctl306 = Me.__BuildControl__control306()
            parser.AddParsedSubObject(ctl306)
            ' control307 supplies its own closing and opening td markup with a bound style. For
            ' that reason no plain literal sits between the copay label and the tax label.
            ctl307 = Me.__BuildControl__control307()
            parser.AddParsedSubObject(ctl307)
            ctl308 = Me.__BuildControl__control308()
            parser.AddParsedSubObject(ctl308)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
            ctl309 = Me.__BuildControl__control309()
            parser.AddParsedSubObject(ctl309)
            ' control310 closes the tax cell and opens the image cell and then the checkbox cell.
            ' That lets the checkbox from control311 follow without another literal.
            ctl310 = Me.__BuildControl__control310()
            parser.AddParsedSubObject(ctl310)
            ctl311 = Me.__BuildControl__control311()
            parser.AddParsedSubObject(ctl311)
            ' The final literal closes the checkbox cell, the table row and the tbody element for
            ' this item.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </tbody>" & vbCrLf & "                            "))
        End Sub

        ''' <summary>
        ''' Footer cell with ID tdAmount that holds only the static word Total. It has no data
        ''' binding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control313() As HtmlTableCell
            Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
            ctrl.TemplateControl = Me
            ctrl.ID = "tdAmount"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 7%;")
            ctrl.Align = "right"
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Total" & vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Label inside the balance footer cell. Its Text is fixed to Total here, and unlike the
        ''' item labels it has no DataBinding handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control315() As Label
            Dim ctrl As Label = New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblnetItem"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            ctrl.Text = "Total"
            Return ctrl
        End Function

        ''' <summary>
        ''' Footer cell with ID tdBalance, eight percent wide, wrapping the lblnetItem label between
        ''' whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control314() As HtmlTableCell
            Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
            ctrl.TemplateControl = Me
            ctrl.ID = "tdBalance"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 8%;")
            ctrl.Align = "right"
            Dim childLabel As Label
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            childLabel = Me.__BuildControl__control315()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Footer label lblTottax. It starts with no text, because no handler in this builder
        ''' assigns one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control317() As Label
            Dim ctrl As Label = New Label()
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "lblTottax"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Footer cell with ID td3 that holds lblTottax. Its style is set only at bind time, so it
        ''' mirrors the tax-column visibility used in the item rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControl__control316() As HtmlTableCell
            Dim ctrl As HtmlTableCell = New HtmlTableCell("td")
            ctrl.TemplateControl = Me
            ctrl.ID = "td3"
            ctrl.Align = "right"
            Dim childLabel As Label
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
            childLabel = Me.__BuildControl__control317()
            parser.AddParsedSubObject(childLabel)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            ' The cell's inline style comes solely from this handler. Before DataBind the cell has
            ' no style attribute at all.
            AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control316
            Return ctrl
        End Function

        ''' <summary>
        ''' Runs when the footer item is data-bound. The binding container is the footer
        ''' RepeaterItem, which carries no DataItem, so only the page-level hidTaxEnabled is
        ''' consulted.
        ''' </summary>
        Public Sub __DataBinding__control316(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim container As RepeaterItem
            Dim target As HtmlTableCell = CType(sender, HtmlTableCell)
            container = CType(target.BindingContainer, RepeaterItem)
            ' Same rule as control307. With hidTaxEnabled "N", the footer tax cell gets
            ' Display:none so it lines up with the hidden tax cells in each row; otherwise it is
            ' eight percent wide.
            CType(target, IAttributeAccessor).SetAttribute("style", System.Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 8%;"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Footer template for rptVisit. It emits resource-held markup, the Total cell, a spacer,
        ''' the balance cell, two spacers and the tax cell, and closes with more resource-held
        ''' markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub __BuildControl__control312(ByVal __ctrl As Control)
            Dim amountCell, balanceCell, taxCell As HtmlTableCell
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            ' CreateResourceBasedLiteralControl returns a literal whose text is read from the
            ' page's compiled string resource, so this opening markup does not appear inline.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76450, 657, True))
            amountCell = Me.__BuildControl__control313()
            parser.AddParsedSubObject(amountCell)
            ' Empty one-percent cells act as spacers so the footer columns align with the narrow
            ' icon and checkbox columns in the item rows.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    "))
            balanceCell = Me.__BuildControl__control314()
            parser.AddParsedSubObject(balanceCell)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    "))
            taxCell = Me.__BuildControl__control316()
            parser.AddParsedSubObject(taxCell)
            ' Closing markup for the footer also comes from the page resource, paired with the
            ' opening one above.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(77107, 319, True))
        End Sub

        ''' <summary>
        ''' Builds the visit repeater and stores it in the page field rptVisit, so page code can
        ''' bind it and change its visibility. Its header, item and footer templates are wired to
        ''' the builders in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlrptVisit() As Repeater
            Dim ctrl As Repeater = New Repeater()
            Me.rptVisit = ctrl
            ' CompiledTemplateBuilder defers each builder until the repeater instantiates a
            ' template. The item builder runs once per data row, and the header and footer
            ' builders run once per bind.
            ctrl.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control293))
            ctrl.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control295))
            ctrl.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control312))
            ctrl.ID = "rptVisit"
            ' Hidden by default, so the repeater renders nothing until page code sets Visible to
            ' True.
            ctrl.Visible = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the LGBorder div dvdBillSearch. It holds eight result repeaters, patient bill,
        ''' service, pastry, advance, general bill, pharmacy bill, surgery and visit, rendered in
        ''' that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldvdBillSearch() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.dvdBillSearch = ctrl
            ctrl.ID = "dvdBillSearch"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder")
            Dim ptBillRepeater, serviceRepeater, pastryRepeater, advanceRepeater, generalBillRepeater, pharmacyBillRepeater, surgeryRepeater, visitRepeater As Repeater
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            ' Each repeater is created by its own builder, which also assigns the matching page
            ' field. The order of these AddParsedSubObject calls fixes their stacking order in the
            ' div.
            ptBillRepeater = Me.__BuildControlrptPtBillSearch()
            parser.AddParsedSubObject(ptBillRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            serviceRepeater = Me.__BuildControlrptService()
            parser.AddParsedSubObject(serviceRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            pastryRepeater = Me.__BuildControlrptPastry()
            parser.AddParsedSubObject(pastryRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            advanceRepeater = Me.__BuildControlrptAdvance()
            parser.AddParsedSubObject(advanceRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            generalBillRepeater = Me.__BuildControlrptGeneralBill()
            parser.AddParsedSubObject(generalBillRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            pharmacyBillRepeater = Me.__BuildControlrptPharmacyBill()
            parser.AddParsedSubObject(pharmacyBillRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            surgeryRepeater = Me.__BuildControlrptSurgery()
            parser.AddParsedSubObject(surgeryRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        "))
            ' rptVisit goes last and starts invisible, as set in __BuildControlrptVisit.
            visitRepeater = Me.__BuildControlrptVisit()
            parser.AddParsedSubObject(visitRepeater)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Outer div that wraps dvdBillSearch. It carries a title attribute and is hidden with
        ''' inline display:none, so its contents are in the page but not shown until the style is
        ''' changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivPatientBillSerach() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divPatientBillSerach = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "divPatientBillSerach"
            CType(ctrl, IAttributeAccessor).SetAttribute("title", "Patient Bill Details")
            ' The hiding is done with CSS rather than Visible=False, so the repeaters and their
            ' markup are still rendered into the HTML.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Dim billSearchDiv As HtmlGenericControl
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
            billSearchDiv = Me.__BuildControldvdBillSearch()
            parser.AddParsedSubObject(billSearchDiv)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Hidden input hdnpage inside the footer toolbar. It has no initial value and is exposed
        ''' through the page field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlhdnpage() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hdnpage = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hdnpage"
            Return ctrl
        End Function

        ''' <summary>
        ''' Process button in the footer toolbar. The nd class is added to NewButton, and the button
        ''' has a fixed size of 30 by 100 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnProcess() As Button
            Dim ctrl As Button = New Button()
            Me.btnProcess = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnProcess"
            ctrl.CssClass = "NewButton nd"
            ctrl.Text = " Process "
            ctrl.ToolTip = "Process"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Close button. Its label and tooltip both advertise the Alt+O shortcut defined by
        ''' AccessKey.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnClose() As Button
            Dim ctrl As Button = New Button()
            Me.btnClose = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnClose"
            ctrl.CssClass = "NewButton"
            ctrl.Text = "Close [Alt+O]"
            ' UseSubmitBehavior True renders a normal submit input, so pressing it posts the form
            ' through the browser's submit.
            ctrl.UseSubmitBehavior = True
            ctrl.AccessKey = "O"
            ctrl.ToolTip = "Close [Alt+O]"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px;" & vbCrLf & "                                width: 100px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the footer toolbar div. Inline CSS pins it to the bottom of the viewport at full
        ''' width, and it holds hdnpage, btnProcess and btnClose in a right-floated table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControldivFooterTools() As HtmlGenericControl
            Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
            Me.divFooterTools = ctrl
            ctrl.TemplateControl = Me
            ctrl.ID = "divFooterTools"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "LGBorder")
            ' position fixed with bottom 0 keeps the bar visible while scrolling. box-sizing
            ' border-box keeps the 10px padding inside the 100 percent width.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "background-color: rgb(240,240,240);" & vbCrLf & "                position: fixed; width: 100%; box-sizing: border-box; padding: 10px; bottom: 0px;")
            Dim pageHidden As HtmlInputHidden
            Dim processButton, closeButton As Button
            Dim parser As IParserAccessor = CType(ctrl, IParserAccessor)
            ' The table markup is plain literal text. Only the hidden field and the two buttons
            ' are server controls.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <table style=""float: right;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            pageHidden = Me.__BuildControlhdnpage()
            parser.AddParsedSubObject(pageHidden)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
            processButton = Me.__BuildControlbtnProcess()
            parser.AddParsedSubObject(processButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
            closeButton = Me.__BuildControlbtnClose()
            parser.AddParsedSubObject(closeButton)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "            "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Server checkbox chkAdvance, created enabled and unchecked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlchkAdvance() As CheckBox
            Dim ctrl As CheckBox = New CheckBox()
            Me.chkAdvance = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "chkAdvance"
            ctrl.Enabled = True
            ctrl.Checked = False
            Return ctrl
        End Function

        ''' <summary>
        ''' Search button btnRoomRent, rendered with inline display:none so it is present but not
        ''' shown.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnRoomRent() As Button
            Dim ctrl As Button = New Button()
            Me.btnRoomRent = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnRoomRent"
            ctrl.CssClass = "NewButton nd"
            ' btnRoomRent, btnService, btnVisit and btnSurgery all use AccessKey R and the same
            ' Process [Alt+R] tooltip, so the shortcut is shared by all four.
            ctrl.AccessKey = "R"
            ctrl.Text = " Search "
            ctrl.ToolTip = "Process [Alt+R]"
            ' The style string spans a line break and indentation. Browsers treat that as
            ' whitespace between CSS declarations, so display:none still applies.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;" & vbCrLf & "                                display: none;")
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnService() As Button
            Dim ctrl As Button = New Button()
            Me.btnService = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnService"
            ctrl.CssClass = "NewButton nd"
            ctrl.AccessKey = "R"
            ctrl.Text = " Search "
            ctrl.ToolTip = "Process [Alt+R]"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;" & vbCrLf & "                                display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Search button btnVisit. It is built the same way as the other search buttons, with
        ''' display:none written on a single line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnVisit() As Button
            Dim ctrl As Button = New Button()
            Me.btnVisit = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnVisit"
            ctrl.CssClass = "NewButton nd"
            ctrl.AccessKey = "R"
            ctrl.Text = " Search "
            ctrl.ToolTip = "Process [Alt+R]"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px; display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Search button btnSurgery. It is hidden with display:none and shares the R access key
        ''' with the other search buttons.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Function __BuildControlbtnSurgery() As Button
            Dim ctrl As Button = New Button()
            Me.btnSurgery = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnSurgery"
            ctrl.CssClass = "NewButton nd"
            ctrl.AccessKey = "R"
            ctrl.Text = " Search "
            ctrl.ToolTip = "Process [Alt+R]"
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;" & vbCrLf & "                                display: none;")
            Return ctrl
        End Function
    End Class
End Namespace
