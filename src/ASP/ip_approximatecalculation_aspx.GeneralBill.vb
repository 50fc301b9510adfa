Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' Builds the markup and server controls for a billing page's repeater templates: a
    ''' general-bill table header, a per-row item with bound bill fields, and the footer of the
    ''' rptAdvance repeater. Each item value is written twice, once into a visible label or literal
    ''' cell and once into a hidden input, so it also travels back with a postback. The tax column
    ''' is shown or hidden in both header and rows by the same test on the page-level hidTaxEnabled
    ''' field. That field must hold its value before the repeater binds, because the test runs
    ''' during each control's DataBinding event. This method fills the rptAdvance footer: controls
    ''' are appended in the order they render. It starts with markup from the page's resource
    ''' string, then adds four child controls with whitespace literals between them. It ends by
    ''' closing the row and the table with a trailing 1% cell.
    ''' </summary>
    Private Sub __BuildControl__control215(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The first piece of static markup comes from the page's resource string rather than an
        ' inline literal; the two numbers locate it there and must not be edited by hand.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74692, 307, True))
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control216()
        __parser.AddParsedSubObject(__ctrl2)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Dim __ctrl3 As System.Web.UI.Control = Me.__BuildControl__control218()
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Dim __ctrl4 As System.Web.UI.Control = Me.__BuildControl__control220()
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        Dim __ctrl5 As System.Web.UI.Control = Me.__BuildControl__control222()
        __parser.AddParsedSubObject(__ctrl5)
        ' This literal closes the table, so the markup that opens it and its first row must come
        ' from the header and item templates assigned in __BuildControlrptAdvance.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Creates the rptAdvance repeater and wires its three templates to builder methods; the
    ''' templates are instantiated only when the repeater binds data.
    ''' </summary>
    Private Function __BuildControlrptAdvance() As System.Web.UI.WebControls.Repeater
        Dim __ctrl As New System.Web.UI.WebControls.Repeater
        ' The field is assigned before the templates are attached, so page code holding rptAdvance
        ' always refers to this same instance.
        Me.rptAdvance = __ctrl
        ' CompiledTemplateBuilder calls the delegate once for each instantiated template. The
        ' header and item builders are therefore re-run per bind, and the item builder is re-run
        ' per data row.
        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control203))
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control204))
        __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control215))
        __ctrl.ID = "rptAdvance"
        ' The repeater starts hidden and renders nothing until page code sets Visible to True.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the opening markup of the general-bill table: the table tag, thead, and one header
    ''' cell per column from Sl# through Tax Amount.
    ''' </summary>
    Private Function __BuildControl__control225() As System.Web.UI.DataBoundLiteralControl
        ' Two static strings and one bound slot render interleaved as static 0, bound 0, static 1.
        ' The single bound value therefore lands inside the style attribute of the Tax Amount
        ' header cell.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' The markup leaves the table open after the header, so later rows and the closing tag
        ' have to be supplied by other templates in the same repeater.
        __ctrl.SetStaticString(0, vbCrLf & "                                <table id=""tblGeneralBill"" style=""margin-top: 1px; width: 100%;"" border=""0"" class=""CommonTable""" & vbCrLf & "                                    cellspacing=""0"" cellpadding=""5"">" & vbCrLf & "                                    <thead>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <th width=""1%"">" & vbCrLf & "                                                Sl#" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""1%"">" & vbCrLf & "                                                Bill#" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""10%"">" & vbCrLf & "                                                Date" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""15%"">" & vbCrLf & "                                                Description" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Qty" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Rate" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Discount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Refund Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 1%; text-align: right;"">" & vbCrLf & "                                                Net Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style='")
        ' The header cells must stay in the same order as the cells emitted per row in
        ' __BuildControl__control227 and the label controls after it, or columns will misalign.
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                                Tax Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </thead>" & vbCrLf & "                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control225
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the Tax Amount header style when the header template binds; Container is cast but not
    ''' used here.
    ''' </summary>
    Public Sub __DataBind__control225(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        ' CType throws InvalidCastException if this control is placed anywhere other than inside a
        ' RepeaterItem.
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' hidTaxEnabled.Value equal to "N" gives the style Display:none and hides the column. Any
        ' other value, including empty, gives the visible right-aligned 1% width.
        ' __DataBind__control239 repeats this exact expression so row cells hide together with the
        ' header.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(((Microsoft.VisualBasic.Interaction.IIf((hidTaxEnabled.Value = "N"), "Display:none", "width: 1%; text-align: right;"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Header template builder that adds only the table-header literal; it runs each time the
    ''' header is instantiated on bind.
    ''' </summary>
    Private Sub __BuildControl__control224(ByVal __ctrl As System.Web.UI.Control)
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        Dim __ctrl2 As System.Web.UI.Control = Me.__BuildControl__control225
        __parser.AddParsedSubObject(__ctrl2)
    End Sub

    ''' <summary>
    ''' Builds the start of one bill row: five cells holding row number, bill number, date,
    ''' description and quantity.
    ''' </summary>
    Private Function __BuildControl__control227() As System.Web.UI.DataBoundLiteralControl
        ' Six static strings and five bound slots alternate as static 0, bound 0, and so on
        ' through static 5. Each bound value is placed between a cell's opening and closing tags.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(6, 5)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                        ")
        __ctrl.SetStaticString(1, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                        ")
        __ctrl.SetStaticString(2, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                        ")
        __ctrl.SetStaticString(3, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                        ")
        __ctrl.SetStaticString(4, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                        ")
        ' The final static string ends inside the Qty cell without closing it, so controls the
        ' template adds after this one render inside that same cell.
        __ctrl.SetStaticString(5, vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control227
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the five row cells when the item binds, converting each value with the current
    ''' culture. Dates and numbers therefore follow the request thread's regional format.
    ''' </summary>
    Public Sub __DataBind__control227(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ItemIndex is zero-based, so the first row shows 1, the second 2. Numbering restarts with
        ' each bind.
        __ctrl.SetDataBoundString(0, System.Convert.ToString((Container.ItemIndex + 1), System.Globalization.CultureInfo.CurrentCulture))
        ' Convert.ToString turns a DBNull field into an empty string, so a missing bill number
        ' renders as an empty cell rather than failing.
        __ctrl.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("BM_NO"), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("BMD_DATE"), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(3, System.Convert.ToString(Container.DataItem("PDC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
        ' PDN_QTY is shown here as text and stored again in the hdfQty hidden input; both read the
        ' same field, so they agree for a given row.
        __ctrl.SetDataBoundString(4, System.Convert.ToString(Container.DataItem("PDN_QTY"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Hidden input hdfQty carries the row quantity in the rendered form so its value is posted
    ''' back with the page.
    ''' </summary>
    Private Function __BuildControl__control228() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfQty"
        ' The value is set only during DataBinding. Without a bind, the input keeps whatever value
        ' it had from view state or postback.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control228
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies PDN_QTY into the hidden input for the current row.
    ''' </summary>
    Public Sub __DataBinding__control228(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString(Container.DataItem("PDN_QTY"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Label lblBilRate displays the row rate, right-aligned in the Rate column.
    ''' </summary>
    Private Function __BuildControl__control229() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        ' The theme skin is applied before the ID, CSS class and style are set, so those explicit
        ' settings take effect over the skin.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblBilRate"
        __ctrl.CssClass = "lblDecimal"
        ' Style is written as a raw attribute through IAttributeAccessor, so it is emitted
        ' verbatim including the embedded line break, not merged with the Style collection.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control229
        Return __ctrl
    End Function

    ''' <summary>
    ''' Shows PDN_RATE formatted with the current culture, e.g. a decimal separator of comma under
    ''' some cultures.
    ''' </summary>
    Public Sub __DataBinding__control229(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = CType(sender, System.Web.UI.WebControls.Label)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Text = System.Convert.ToString(Container.DataItem("PDN_RATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input hdfRate holds the same PDN_RATE value as lblBilRate so it is posted back with
    ''' the form.
    ''' </summary>
    Private Function __BuildControl__control230() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfRate"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control230
        Return __ctrl
    End Function

    Public Sub __DataBinding__control230(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString(Container.DataItem("PDN_RATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input hidPkcode carries the row's Pk_Code, which has no visible cell in the row.
    ''' </summary>
    Private Function __BuildControl__control231() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidPkcode"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control231
        Return __ctrl
    End Function

    Public Sub __DataBinding__control231(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' A DBNull Pk_Code yields an empty string value rather than an exception.
        __ctrl.Value = System.Convert.ToString(Container.DataItem("Pk_Code"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Label lblBilDiscount shows the row discount in the Discount column, styled like the other
    ''' amount labels.
    ''' </summary>
    Private Function __BuildControl__control232() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblBilDiscount"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control232
        Return __ctrl
    End Function

    Public Sub __DataBinding__control232(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = CType(sender, System.Web.UI.WebControls.Label)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Displays BMN_DISAMT; hdfdiscAmt is bound to the same field so the visible and posted
        ' values match.
        __ctrl.Text = System.Convert.ToString(Container.DataItem("BMN_DISAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input hdfdiscAmt posts the discount amount back with the form.
    ''' </summary>
    Private Function __BuildControl__control233() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfdiscAmt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control233
        Return __ctrl
    End Function

    Public Sub __DataBinding__control233(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString(Container.DataItem("BMN_DISAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input hdfCopay carries RPN_COPAYMENT. The table has no Copayment column, so this
    ''' value travels only in the form.
    ''' </summary>
    Private Function __BuildControl__control234() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfCopay"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control234
        Return __ctrl
    End Function

    Public Sub __DataBinding__control234(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Reads RPN_COPAYMENT from the row; the data source must expose that column for every
        ' bound row.
        __ctrl.Value = System.Convert.ToString(Container.DataItem("RPN_COPAYMENT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input hdfRefund posts back the refund amount shown by lblRefundAmt.
    ''' </summary>
    Private Function __BuildControl__control235() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfRefund"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control235
        Return __ctrl
    End Function

    Public Sub __DataBinding__control235(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Same field as __DataBinding__control236, so the hidden and displayed refund stay equal
        ' for each row.
        __ctrl.Value = System.Convert.ToString(Container.DataItem("BMN_REFUND"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Label lblRefundAmt shows BMN_REFUND in the Refund Amount column.
    ''' </summary>
    Private Function __BuildControl__control236() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblRefundAmt"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control236
        Return __ctrl
    End Function

    Public Sub __DataBinding__control236(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = CType(sender, System.Web.UI.WebControls.Label)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Text = System.Convert.ToString(Container.DataItem("BMN_REFUND"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Label lblBilNet shows the AMOUNT field in the Net Amount column.
    ''' </summary>
    Private Function __BuildControl__control237() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblBilNet"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control237
        Return __ctrl
    End Function

    Public Sub __DataBinding__control237(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = CType(sender, System.Web.UI.WebControls.Label)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The net amount is taken as stored in AMOUNT, not computed here from rate, quantity,
        ' discount or refund.
        __ctrl.Text = System.Convert.ToString(Container.DataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input hdflabbillamt posts back the same AMOUNT value shown in lblBilNet.
    ''' </summary>
    Private Function __BuildControl__control238() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdflabbillamt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control238
        Return __ctrl
    End Function

    Public Sub __DataBinding__control238(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString(Container.DataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Closes the previous cell and opens the Tax Amount cell, whose style is filled at bind time.
    ''' </summary>
    Private Function __BuildControl__control239() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Static 0 closes the preceding td and begins the style attribute. The bound style then
        ' goes between the quotes and static 1 finishes the tag.
        __ctrl.SetStaticString(0, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style='")
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control239
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the tax cell style for each row with the same test used for the header cell.
    ''' </summary>
    Public Sub __DataBind__control239(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' hidTaxEnabled.Value of "N" hides this row's tax cell with Display:none. Because the
        ' header uses the identical expression, header and body columns hide or show together.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(((Microsoft.VisualBasic.Interaction.IIf((hidTaxEnabled.Value = "N"), "Display:none", "width: 1%; text-align: right;"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Label lblBilTax shows the row's net tax inside the tax cell opened by
    ''' __BuildControl__control239.
    ''' </summary>
    Private Function __BuildControl__control240() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblBilTax"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                            text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control240
        Return __ctrl
    End Function

    ''' <summary>
    ''' Computes the displayed tax as total tax minus returned tax for the row.
    ''' </summary>
    Public Sub __DataBinding__control240(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = CType(sender, System.Web.UI.WebControls.Label)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The subtraction is late-bound on the two field values. For example, Tottax 18.50 and
        ' Rettax 3.50 as Decimal give 15.00. A DBNull in either field is not converted to an empty
        ' string here, unlike the single-field conversions above.
        __ctrl.Text = System.Convert.ToString(Container.DataItem("Tottax") - Container.DataItem("Rettax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Hidden input hidTottax posts back the same net tax shown in lblBilTax.
    ''' </summary>
    Private Function __BuildControl__control241() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidTottax"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control241
        Return __ctrl
    End Function

    Public Sub __DataBinding__control241(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Repeats the expression from __DataBinding__control240, so a change to how tax is derived
        ' must be made in both places to keep the shown and posted values equal.
        __ctrl.Value = System.Convert.ToString(Container.DataItem("Tottax") - Container.DataItem("Rettax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

End Class
End Namespace
