Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' Builds the cell that holds the fixed caption Total. Its only child is a whitespace-padded
    ''' literal and it has no DataBinding handler, so it renders the same on every call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The cell's TemplateControl is pointed at this page before any attribute or child is
        ' added.
        __ctrl.TemplateControl = Me

        __ctrl.ID = "tdAmount"

        ' Going through IAttributeAccessor writes the style text unchanged into the cell's
        ' attribute collection. The Align value set next renders as a separate align attribute
        ' beside it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%; padding-left: 32px;")

        __ctrl.Align = "left"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' Children render in the order they are added. The CRLF and indentation in this literal
        ' are reproduced in the output, and the caption sits between them.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        Total" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds lblnetItem for the tdBalance cell of control199. It has no DataBinding handler, so
    ''' its Text stays empty unless page code sets it after the footer exists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        ' The style sheet theme skin is applied before ID, CssClass and Style are set. Those
        ' explicit values are therefore laid over whatever the skin supplied, not replaced by it.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lblnetItem"

        __ctrl.CssClass = "lblDecimal"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the tdBalance cell as whitespace literal, label, whitespace literal. Adding the three
    ''' in this order places the label between the two line breaks in the rendered cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me

        __ctrl.ID = "tdBalance"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 8%;")

        __ctrl.Align = "right"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        ' A new label is built on every call. Each footer instance therefore owns its own control,
        ' since one control can sit in only one parent's Controls collection.
        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control200()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds lblTottax for the td2 cell. Like lblnetItem it is not data-bound, so any value must
    ''' be assigned from page code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lblTottax"

        __ctrl.CssClass = "lblDecimal"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds td2 with the same child layout as control199. Its style is set only by the
    ''' DataBinding handler wired below; until the footer is data-bound, the cell renders with
    ''' align=right alone.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me

        __ctrl.ID = "td2"

        __ctrl.Align = "right"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control202()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        ' The handler runs only when DataBind reaches this cell. If the repeater is never bound,
        ' the tax-dependent style is never written.
        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control201)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Picks the cell's style from the page's hidTaxEnabled hidden field. A value equal to "N"
    ''' gives Display:none and hides the tax total cell; any other value, empty included, gives
    ''' width: 8%. For example, "Y" renders style="width: 8%;".
    ''' </summary>
    Public Sub __DataBinding__control201(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlTableCell

        target = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)

        ' CType requires the binding container to be a RepeaterItem and throws otherwise. This
        ' holds here because the cell is created inside a repeater template.
        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' IIf evaluates both branches before choosing one. That is harmless here because both
        ' branches are constant strings.
        CType(target, System.Web.UI.IAttributeAccessor).SetAttribute("style", Global.System.Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 8%;"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Footer template of rptPastry. CompiledTemplateBuilder calls it with the footer RepeaterItem
    ''' as __ctrl, and each child is appended to that item in sequence: resource text, the Total
    ''' cell, a spacer cell, tdBalance, two spacer cells, td2, then more resource text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control197(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' CreateResourceBasedLiteralControl takes its text from the page's string resource by
        ' offset and length, not from an inline string. The spans lie end to end: 72045 + 761 =
        ' 72806, the next call's offset, and 72806 + 319 = 73125, the offset used in control203.
        ' All of them must stay in step with that resource.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72045, 761, True))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control198()

        __parser.AddParsedSubObject(__ctrl1)

        ' Inline spacer cell that keeps tdBalance under the matching header column; it has no ID
        ' and no binding.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    "))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control199()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control201()

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72806, 319, True))

    End Sub

    ''' <summary>
    ''' Creates rptPastry and stores it in the page field first, so page code can reach it. The
    ''' repeater instantiates the header template once, the item template once per data row, and the
    ''' footer template once, each time passing a fresh RepeaterItem.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrptPastry() As System.Web.UI.WebControls.Repeater

        Dim __ctrl As System.Web.UI.WebControls.Repeater

        __ctrl = New System.Web.UI.WebControls.Repeater()

        Me.rptPastry = __ctrl

        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control178)

        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control180)

        __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control197)

        __ctrl.ID = "rptPastry"

        ' The repeater starts hidden. With Visible False it renders nothing, so page code has to
        ' set Visible to True before this table appears.
        __ctrl.Visible = False

        Return __ctrl

    End Function

    ''' <summary>
    ''' A template body made of one resource-based literal that continues directly after the span
    ''' used in control197. It adds no controls and binds nothing, so each instance renders
    ''' identical markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control203(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(73125, 1567, True))

    End Sub

    ''' <summary>
    ''' DataBoundLiteralControl(2, 1) holds two static strings and one bound slot, rendered as
    ''' static 0, bound 0, static 1. Here that is the row and first-cell opening, the formatted
    ''' date, then the close of that cell and the opening of the next one, where control204 places
    ''' Label6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & vbCrLf & "                                <body>" & vbCrLf & "                                    " & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")

        __ctrl.SetStaticString(1, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control205)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Formats ARD_DATE as day/month/four-digit year and 12-hour time with an AM/PM designator. The
    ''' current culture supplies the date separator and designator text. A DBNull value formats as
    ''' an empty string, and a non-date value is written without the date pattern.
    ''' </summary>
    Public Sub __DataBind__control205(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        ' DataItem is indexed by column name through late binding. The row object must therefore
        ' expose a default member taking a string, as a DataRowView does.
        target.SetDataBoundString(0, Global.System.Convert.ToString(String.Format("{0:dd/MM/yyyy hh:mm:ss tt}", container.DataItem("ARD_DATE")), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Builds Label6, the visible cash amount. It is filled per row by the handler below, unlike
    ''' the footer labels, which are not data-bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()
        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label6"

        __ctrl.CssClass = "lblDecimal"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control206)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Convert.ToString writes ARN_CASH with no fixed decimal count and a DBNull becomes an empty
    ''' string. For example, 1500.5 renders as 1500.5 under a culture whose decimal separator is a
    ''' point.
    ''' </summary>
    Public Sub __DataBinding__control206(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label

        target = CType(sender, System.Web.UI.WebControls.Label)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Text = Global.System.Convert.ToString(container.DataItem("ARN_CASH"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Hidden input carrying the same ARN_CASH value as Label6, sent as a form field on postback.
    ''' Each RepeaterItem is a naming container, so each row's copy gets its own UniqueID and posted
    ''' values from different rows do not collide.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        __ctrl.ID = "hdfnetcash"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control207)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Must read the same column as __DataBinding__control206. If only one of them changes, a row's
    ''' shown value and its posted value no longer match.
    ''' </summary>
    Public Sub __DataBinding__control207(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = Global.System.Convert.ToString(container.DataItem("ARN_CASH"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds Label8, the visible cheque amount for the row, filled from ARN_CHEQUE by its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()
        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label8"

        __ctrl.CssClass = "lblDecimal"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control208)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Same conversion rules as the cash label: culture-formatted text, empty for DBNull, no
    ''' rounding.
    ''' </summary>
    Public Sub __DataBinding__control208(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label

        target = CType(sender, System.Web.UI.WebControls.Label)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Text = Global.System.Convert.ToString(container.DataItem("ARN_CHEQUE"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds hdfnetcheque, the posted copy of ARN_CHEQUE that pairs with Label8 in the same cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        __ctrl.ID = "hdfnetcheque"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control209)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control209(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = Global.System.Convert.ToString(container.DataItem("ARN_CHEQUE"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds Label9, the visible card amount, bound to ARN_CARD.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()
        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label9"

        __ctrl.CssClass = "lblDecimal"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control210)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control210(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label

        target = CType(sender, System.Web.UI.WebControls.Label)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Text = Global.System.Convert.ToString(container.DataItem("ARN_CARD"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds hdfnetcard, the posted copy of ARN_CARD that pairs with Label9.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        __ctrl.ID = "hdfnetcard"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control211)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control211(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = Global.System.Convert.ToString(container.DataItem("ARN_CARD"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds lblAdvance. Its handler shows the Balance column, which is the same value that
    ''' hdfadvamt carries.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()
        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lblAdvance"

        __ctrl.CssClass = "lblDecimal"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                                text-align: right;")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control212)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Reads Balance, not an advance column, so renaming either column in the data source means
    ''' editing this handler and __DataBinding__control213 together.
    ''' </summary>
    Public Sub __DataBinding__control212(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label

        target = CType(sender, System.Web.UI.WebControls.Label)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Text = Global.System.Convert.ToString(container.DataItem("Balance"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Builds hdfadvamt, the posted copy of the Balance value shown in lblAdvance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden()
        __ctrl.TemplateControl = Me

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")

        __ctrl.ID = "hdfadvamt"

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBinding__control213)

        Return __ctrl

    End Function

    Public Sub __DataBinding__control213(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden

        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = Global.System.Convert.ToString(container.DataItem("Balance"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    ''' <summary>
    ''' Closing bound literal of the row. Static 0 closes the lblAdvance cell and opens a padded
    ''' one, bound 0 is the description, and static 1 closes the cell, the row and the block opened
    ''' in control205, so those two literals must be edited as a pair.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; padding-left: 10px;"">" & vbCrLf & "                                            ")

        __ctrl.SetStaticString(1, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            ")

        AddHandler __ctrl.DataBinding, New System.EventHandler(AddressOf Me.__DataBind__control214)

        Return __ctrl

    End Function

    ''' <summary>
    ''' ARC_DESCRIPTION is converted with the current culture; a DBNull leaves the padded cell
    ''' empty.
    ''' </summary>
    Public Sub __DataBind__control214(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl

        target = CType(sender, System.Web.UI.DataBoundLiteralControl)

        container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, Global.System.Convert.ToString(container.DataItem("ARC_DESCRIPTION"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    ''' <summary>
    ''' Item template body. Four cells each get a label and a hidden input bound to the same column
    ''' (cash, cheque, card, Balance), and the literals between them close one cell and open the
    ''' next. The order of these calls is therefore the on-screen column order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control204(ByVal __ctrl As System.Web.UI.Control)

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control205()

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label = Me.__BuildControl__control206()

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control207()

        __parser.AddParsedSubObject(__ctrl3)

        ' Closes the cash cell and opens the right-aligned cheque cell. The card and balance cells
        ' below are opened the same way.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))

        Dim __ctrl4 As System.Web.UI.WebControls.Label = Me.__BuildControl__control208()

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control209()

        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))

        Dim __ctrl6 As System.Web.UI.WebControls.Label = Me.__BuildControl__control210()

        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control211()

        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))

        Dim __ctrl8 As System.Web.UI.WebControls.Label = Me.__BuildControl__control212()

        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControl__control213()

        __parser.AddParsedSubObject(__ctrl9)

        ' Added last because its final static string closes the row opened by control205.
        Dim __ctrl10 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control214()

        __parser.AddParsedSubObject(__ctrl10)

    End Sub

    ''' <summary>
    ''' Builds lblnetcash with a skin and inline style but no CssClass or binding; its text has to
    ''' come from page code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lblnetcash"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the tdcash cell: whitespace literal, lblnetcash, whitespace literal, right-aligned at
    ''' 7% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me

        __ctrl.ID = "tdcash"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%;")

        __ctrl.Align = "right"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control217()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds lblnetcheque, unbound like lblnetcash.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lblnetcheque"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the tdcheque cell with the same layout as tdcash.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me

        __ctrl.ID = "tdcheque"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%;")

        __ctrl.Align = "right"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control219()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds lblnetcard, unbound like the other net labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lblnetcard"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the tdcard cell with the same layout as tdcash.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me

        __ctrl.ID = "tdcard"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 7%;")

        __ctrl.Align = "right"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control221()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds a second lblnetItem without CssClass. It repeats the ID used in control200, which
    ''' only works while the two copies end up in different naming containers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As System.Web.UI.WebControls.Label

        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label()

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "lblnetItem"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds a second tdBalance cell around control223. Like its label, it shares an ID with
    ''' control199 and relies on being in a different naming container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.TemplateControl = Me

        __ctrl.ID = "tdBalance"

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 8%;")

        __ctrl.Align = "right"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.WebControls.Label = Me.__BuildControl__control223()

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

End Class
End Namespace
