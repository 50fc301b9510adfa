Option Explicit On


Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds the per-row hidden input "hidSurTax". The item template calls this once for every
        ' repeater row, so each row gets its own instance. Because each RepeaterItem is a naming
        ' container, the same ID repeats safely across rows and FindControl on a row's item
        ' returns that row's input.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidSurTax"

        ' The input's value is not known when the row is built. It is filled in by
        ' __DataBinding__control284 when the row is data-bound, so a row that is built but never
        ' bound carries no tax value.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control284

        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control284 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control284(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        ' BindingContainer is the RepeaterItem that owns this control. The cast assumes the
        ' control sits inside a repeater item template, and that item's DataItem is the record for
        ' this row.
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Convert.ToString turns a null or DBNull TaxAmount into an empty string instead of
        ' failing. It formats numbers with the request thread's culture, so a value of 12.5
        ' renders as "12,5" under a culture whose decimal separator is a comma, and client script
        ' reading the input gets that text.
        ctrl.Value = Global.System.Convert.ToString(container.DataItem("TaxAmount"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The control has two static strings and one data-bound slot. Rendering emits static 0,
        ' then bound value 0, then static 1, so the bound value lands exactly between the quotes
        ' that open and close the data-srslno attribute.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        ' Static part 0 closes the previous cell and opens a 3%-wide cell. It then stops inside
        ' the image tag right after data-srslno=' so that the row's serial number becomes the
        ' attribute value.
        __ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 3%;"">" & vbCrLf & "                                            <img src='../img/TreatmentSum.png' id=""btnTrSummary"" alt=""Treatment Summary"" class='NewButton PToolClick '" & vbCrLf & "                                                title='Surgery Details' data-srslno='")

        ' Static part 1 supplies the closing quote and finishes the image tag with visibility
        ' hidden, so the button takes up space in the row but is not seen until its style changes.
        ' It then closes the cell and the row.
        __ctrl.SetStaticString(1, "' style=""margin-top: 2px;" & vbCrLf & "                                                margin-left: 5px; margin-right: 5px; display: inline; visibility: hidden;"" />" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            ")
        ' The slot stays empty until __DataBind__control285 runs while the row is being bound.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control285
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control285 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control285(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' This is the same container lookup the other row handlers use, and DataItem is the
        ' current row's record.
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Slot 0 gets SR_SLNO, so for a row whose SR_SLNO is 7 the image renders with
        ' data-srslno='7' and the row's key travels with the button in the markup. A null SR_SLNO
        ' gives data-srslno=''.
        target.SetDataBoundString(0, Global.System.Convert.ToString(container.DataItem("SR_SLNO"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control272(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills one repeater row. Every control is added to the RepeaterItem passed in as __ctrl,
        ' and the order of the AddParsedSubObject calls is the order in which the pieces render,
        ' so the literal fragments, inputs and labels must stay in this sequence for the row's
        ' HTML cells to open and close around the right controls.
        Dim __ctrl4 As Global.System.Web.UI.DataBoundLiteralControl
        ' This literal is built before the parser cast but is still the first child added, so it
        ' renders at the start of the row.
        __ctrl4 = Me.__BuildControl__control273()

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control274()
        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl6 = Me.__BuildControl__control275()
        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.WebControls.Label
        __ctrl7 = Me.__BuildControl__control276()
        __parser.AddParsedSubObject(__ctrl7)

        ' The plain LiteralControl whitespace between the controls only keeps the emitted markup
        ' indented. It has no data binding and does not affect layout in the browser.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control277()
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControl__control278()
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl10 = Me.__BuildControl__control279()
        __parser.AddParsedSubObject(__ctrl10)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl11 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl11 = Me.__BuildControl__control280()
        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl12 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl12 = Me.__BuildControl__control281()
        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl13 = Me.__BuildControl__control282()
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.Label
        __ctrl14 = Me.__BuildControl__control283()
        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Dim __ctrl15 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' The tax hidden input is added just before the closing literal from
        ' __BuildControl__control285, so it renders inside the cell that this literal then closes.
        __ctrl15 = Me.__BuildControl__control284()
        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl16 = Me.__BuildControl__control285()
        __parser.AddParsedSubObject(__ctrl16)
    End Sub

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        ' The stylesheet skin is applied before any property is set, so the ID, style and text
        ' assigned below override whatever the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblTotal"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: left;")
        ' The caption is fixed text and no data-binding handler is attached, so it never changes
        ' with the bound rows.
        __ctrl.Text = "Total"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control287() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' This is a server-side table cell, so page code can reach it by the ID "tdAmount". Its
        ' only children are the lblTotal label and the indentation literals around it.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "tdAmount"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%;")
        __ctrl.Align = "center"

        ' The cell acts as its own parser, so the literals and the label added below become its
        ' children in the order they are added.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl17 As Global.System.Web.UI.WebControls.Label
        __ctrl17 = Me.__BuildControl__control288()
        __parser.AddParsedSubObject(__ctrl17)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control290 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control290() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        ' As with lblTotal, the skin goes first so that the explicit style and text below take
        ' precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblnetItem"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        ' This label shows the same fixed "Total" caption as lblTotal, but right-aligned, and
        ' neither label is bound to data.
        __ctrl.Text = "Total"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control289() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The right-aligned 8%-wide cell "tdBalance" holds only lblnetItem, wrapped in indentation
        ' literals.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "tdBalance"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 8%;")
        __ctrl.Align = "right"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl18 As Global.System.Web.UI.WebControls.Label
        __ctrl18 = Me.__BuildControl__control290()
        __parser.AddParsedSubObject(__ctrl18)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control292 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control292() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        ' The skin is applied before the ID and style so that those explicit values win.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblTottax"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        ' This builder gives the label no text and attaches no binding handler, so it renders
        ' empty unless its Text is set elsewhere on the page.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control291 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control291() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "td1"
        __ctrl.Align = "right"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl19 As Global.System.Web.UI.WebControls.Label
        __ctrl19 = Me.__BuildControl__control292()
        __parser.AddParsedSubObject(__ctrl19)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        ' __DataBinding__control291 overwrites the cell's style attribute when the footer is
        ' bound. If the footer is never bound, the cell renders with no width and is never hidden.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control291
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control291 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control291(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlTableCell)
        ' The footer RepeaterItem has no data record, so the container is fetched but not used,
        ' and the decision rests only on page state.
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' When hidTaxEnabled.Value is "N" the cell gets style "Display:none" and the tax-total
        ' cell disappears. Any other value, including an empty one, gives a visible 8%-wide cell.
        ' The same flag and test drive the Tax Amount header style in __DataBind__control294.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", Global.System.Convert.ToString(IIf((hidTaxEnabled.Value = "N"), "Display:none", "width: 8%;"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control286(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Footer template. It appends to the footer item, in this order: a leading literal, the
        ' three total cells, and a closing literal that adds a 1% spacer cell and ends the row and
        ' the table.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' The opening footer markup is loaded from the page's resources instead of being held as
        ' an inline string like the other literals.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(76105, 345, True))

        Dim __ctrl20 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl20 = Me.__BuildControl__control287()
        __parser.AddParsedSubObject(__ctrl20)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Dim __ctrl21 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl21 = Me.__BuildControl__control289()
        __parser.AddParsedSubObject(__ctrl21)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Dim __ctrl22 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl22 = Me.__BuildControl__control291()
        __parser.AddParsedSubObject(__ctrl22)

        ' This literal closes the footer row and the table element, so the footer relies on the
        ' table having been opened earlier in the repeater's output.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    '''<summary>
    '''__BuildControlrptSurgery control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrptSurgery() As Global.System.Web.UI.WebControls.Repeater

        Dim __ctrl As Global.System.Web.UI.WebControls.Repeater

        __ctrl = New Global.System.Web.UI.WebControls.Repeater

        ' The page field is pointed at the new repeater before its templates and ID are set, so
        ' page code reaching rptSurgery through the field gets this exact instance.
        Me.rptSurgery = __ctrl

        ' Each template is a CompiledTemplateBuilder around a build method. The repeater calls
        ' __BuildControl__control270 once for the header, __BuildControl__control272 once per data
        ' row, and __BuildControl__control286 once for the footer, passing in the new RepeaterItem
        ' to fill each time.
        __ctrl.HeaderTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control270))
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control272))
        __ctrl.FooterTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control286))
        __ctrl.ID = "rptSurgery"
        ' The repeater starts hidden and renders nothing, header and footer included, until
        ' Visible is set to True. Binding data to it still builds and binds the items but does not
        ' make them appear.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control294 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control294() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' This header literal has two static strings around one bound slot, and that slot sits
        ' inside the style attribute of the Tax Amount header cell.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me

        ' Static part 0 opens the tblVisit table and its header row with the visit columns. It
        ' ends at an open style=' on the Tax Amount header cell, waiting for the bound value.
        __ctrl.SetStaticString(0, vbCrLf & "                                <table id=""tblVisit"" style=""margin-top: 1px;"" width=""100%"" border=""0"" class=""CommonTable""" & vbCrLf & "                                    cellspacing=""0"" cellpadding=""5"">" & vbCrLf & "                                    <thead>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <th width=""2%"">" & vbCrLf & "                                                Sl#" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""2%"">" & vbCrLf & "                                                Date" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""10%"">" & vbCrLf & "                                                Visit Type" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""6%"">" & vbCrLf & "                                                Doctor" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 5%; text-align: right;"">" & vbCrLf & "                                                Rate" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 5%; text-align: right;"">" & vbCrLf & "                                                Disc. %" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 5%; text-align: right;"">" & vbCrLf & "                                                Discount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 5%; text-align: right;"">" & vbCrLf & "                                                Net Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 5%; text-align: right;"">" & vbCrLf & "                                                Co-Pay%" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 5%; text-align: right;"">" & vbCrLf & "                                                Co-Payment" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style='")

        ' Static part 1 closes that style attribute, adds the Tax Amount, Ins. and Pk. headers,
        ' and closes the header section while leaving the table open for the rows.
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                                Tax Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 1%; text-align: center;"">" & vbCrLf & "                                                Ins." & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 1%; text-align: center;"">" & vbCrLf & "                                                Pk." & vbCrLf & "                                            </th>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </thead>" & vbCrLf & "                            ")
        ' Without this handler the slot would stay empty and the Tax Amount header would render
        ' with an empty style.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control294
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control294 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control294(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        ' A header RepeaterItem carries no DataItem, so the container is not used, and only the
        ' page's hidTaxEnabled value feeds the slot.
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' With hidTaxEnabled.Value equal to "N" the header renders style='Display:none', and
        ' otherwise style='width: 5%; text-align: right;'. IIf evaluates both branches, which does
        ' no harm here because both are constants, and it returns Object, which is why
        ' Convert.ToString wraps it.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf((hidTaxEnabled.Value = "N"), "Display:none", "width: 5%; text-align: right;"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control293 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control293(ByVal __ctrl As Global.System.Web.UI.Control)

        ' This template builder produces a header that holds only the tblVisit header literal. The
        ' literal is added to the item passed in, and its DataBinding handler fills the style slot
        ' when that header item is bound.
        Dim __ctrl2 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl2 = Me.__BuildControl__control294()

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control296 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control296() As Global.System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Five static strings and four bound slots alternate as static 0, bound 0, static 1, and
        ' so on through bound 3 and static 4. This gives four cells whose contents are filled per
        ' row.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(5, 4)

        __ctrl.TemplateControl = Me

        ' Static part 0 opens the row body and the first 2%-wide cell, which holds the serial
        ' number.
        __ctrl.SetStaticString(0, vbCrLf & "                                <tbody>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 2%;"">" & vbCrLf & "                                            ")

        __ctrl.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 2%;"">" & vbCrLf & "                                            ")

        __ctrl.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%;"">" & vbCrLf & "                                            ")

        __ctrl.SetStaticString(3, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 6%;"">" & vbCrLf & "                                            ")

        ' The last static part opens the right-aligned 5% rate cell without closing it, so
        ' whatever follows this literal in the row renders inside that cell.
        __ctrl.SetStaticString(4, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%; text-align: right;"">" & vbCrLf & "                                            ")
        ' All four slots stay empty until __DataBind__control296 runs for the row.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control296
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control296 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control296(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)

        ' Slot 0 is a running serial number rather than a database column. ItemIndex is zero-based
        ' and counts only data items, not the header, so the first row shows 1 and the tenth shows
        ' 10.
        target.SetDataBoundString(0, Global.System.Convert.ToString((container.ItemIndex + 1), Global.System.Globalization.CultureInfo.CurrentCulture))

        ' Slot 1 is VSD_DATE converted with the current culture and no format string. A date value
        ' therefore renders in that culture's general date-and-time form, with the time part
        ' included.
        target.SetDataBoundString(1, Global.System.Convert.ToString(container.DataItem("VSD_DATE"), Global.System.Globalization.CultureInfo.CurrentCulture))

        ' Slots 2 and 3 carry VISITTYPE and DOC_NAME as plain strings, and a null or DBNull value
        ' leaves the cell empty.
        target.SetDataBoundString(2, Global.System.Convert.ToString(container.DataItem("VISITTYPE"), Global.System.Globalization.CultureInfo.CurrentCulture))

        target.SetDataBoundString(3, Global.System.Convert.ToString(container.DataItem("DOC_NAME"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control297 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control297() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.TemplateControl = Me
        ' The skin is applied first so that the explicit style and CssClass below override it.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblVstRate"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        ' lblDecimal is shared by the rate, discount and amount labels, while the percentage label
        ' uses lblDecimalPer, which separates amounts from percentages for styling or script.
        __ctrl.CssClass = "lblDecimal"
        ' The label's text is set only by __DataBinding__control297 when the row binds.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control297
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control297 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control297(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.WebControls.Label)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' The rate text comes straight from VSN_RATE with no format string, so the label shows the
        ' value's own default string form under the current culture. No rounding or fixed decimal
        ' places are applied here.
        ctrl.Text = Global.System.Convert.ToString(container.DataItem("VSN_RATE"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control298 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control298() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.TemplateControl = Me
        ' The skin is applied before the explicit style and CssClass so that those values win.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblVstDiscPer"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.CssClass = "lblDecimalPer"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control298
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control298 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control298(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.WebControls.Label)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' The percentage label reads ConPerc, which does not follow the VSN_ column pattern used
        ' by the other visit fields, and a null value shows as empty text.
        ctrl.Text = Global.System.Convert.ToString(container.DataItem("ConPerc"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control299 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control299() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.TemplateControl = Me
        ' The skin is applied before the explicit style and CssClass so that those values win.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblVstDiscount"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.CssClass = "lblDecimal"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control299
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control299 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control299(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.WebControls.Label)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' VSN_DISAMT feeds both this visible discount label and the hidden hdfdisamt input, so the
        ' two always show the same discount for a row.
        ctrl.Text = Global.System.Convert.ToString(container.DataItem("VSN_DISAMT"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control300 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control300() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This is the hidden twin of lblVstDiscount, built from the same VSN_DISAMT column. As an
        ' input value it is posted back with the form and readable by client script, which a
        ' label's text is not.
        __ctrl.ID = "hdfdisamt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control300
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control300 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control300(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' The value is converted with the same culture as the label's text, so the posted value
        ' and the shown text use the same separators.
        ctrl.Value = Global.System.Convert.ToString(container.DataItem("VSN_DISAMT"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control301 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control301() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This hidden input carries VSN_RATE, the same column that lblVstRate displays, so the
        ' row's gross rate is available as a form value.
        __ctrl.ID = "hdfgross"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control301
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control301 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control301(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' A null or DBNull VSN_RATE leaves this input and the rate label both empty.
        ctrl.Value = Global.System.Convert.ToString(container.DataItem("VSN_RATE"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control302 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control302() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This hidden input holds the row's VSN_COPAYMENT as a form value, filled at bind time by
        ' __DataBinding__control302.
        __ctrl.ID = "hdfCopay"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control302
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control302 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control302(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' The co-payment is converted with the current culture like the other row values, and a
        ' null or DBNull value gives an empty input.
        ctrl.Value = Global.System.Convert.ToString(container.DataItem("VSN_COPAYMENT"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control303 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control303() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

        __ctrl = New Global.System.Web.UI.WebControls.Label

        __ctrl.TemplateControl = Me
        ' The skin is applied before the explicit style and CssClass so that those values win.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "lblVstAmount"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        __ctrl.CssClass = "lblDecimal"
        ' The label's text is set only when the row binds, from the AMOUNT column.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control303
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control303 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control303(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.WebControls.Label
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.WebControls.Label)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' AMOUNT feeds both this label and hdfvisitamt, so the shown net amount and the posted one
        ' come from the same value.
        ctrl.Text = Global.System.Convert.ToString(container.DataItem("AMOUNT"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control304 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control304() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' This is the hidden twin of lblVstAmount, bound to the same AMOUNT column, so the row's
        ' net amount is posted with the form.
        __ctrl.ID = "hdfvisitamt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control304
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control304 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control304(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim container As Global.System.Web.UI.WebControls.RepeaterItem
        ctrl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(ctrl.BindingContainer, Global.System.Web.UI.WebControls.RepeaterItem)
        ' A null or DBNull AMOUNT gives an empty value here, the same as the label shows.
        ctrl.Value = Global.System.Convert.ToString(container.DataItem("AMOUNT"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

End Class
End Namespace
