Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    '''<summary>
    '''__BuildControl__control178 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl As System.Web.UI.Control)
        ' Fills the given container by adding a single child, the literal returned by
        ' __BuildControl__control179, through the parser interface instead of through Controls
        ' directly.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control179
        ' AddParsedSubObject on a Control appends the object to that control's child collection,
        ' so each call places the next piece of markup after the previous one in render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
    End Sub


    '''<summary>
    '''__BuildControl__control181 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The constructor arguments fix eight static slots and seven data-bound slots, and
        ' rendering interleaves them as static 0, data 0, static 1, data 1 and so on up to data 6,
        ' then static 7, so each data value lands between the two static fragments around it.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(8, 7)
        ' TemplateControl is set to this page before data binding so that binding expressions and
        ' handlers resolve against this page instance.
        __ctrl.TemplateControl = Me
        ' Static 0 opens the row and its first cell; data slot 0, the row number, is written right
        ' after it.
        __ctrl.SetStaticString(0, "" & vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; padding-left: 5px;"">" & vbCrLf & "                                            ")
        ' Static 2 ends with an open title attribute, so data slot 2 becomes the tooltip text of
        ' the third cell.
        __ctrl.SetStaticString(2, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td title=""  ")
        ' Static 3 closes that title attribute and then leaves the cell body open for data slot 3,
        ' so PDC_DESC appears once as the tooltip and once as the visible text, which is clipped
        ' to 100px with an ellipsis.
        __ctrl.SetStaticString(3, """ style=""width: 1%; padding-left: 5px;" & vbCrLf & "                                            max-width: 100px; text-overflow: ellipsis; overflow: hidden;"">" & vbCrLf & "                                            ")
        ' Static 4 repeats the tooltip pattern for DOCTOR, with data slot 4 inside the title
        ' attribute.
        __ctrl.SetStaticString(4, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td title="" ")
        ' Same layout as static 3 but with a 150px clip width, and data slot 5 fills the visible
        ' text of this cell.
        __ctrl.SetStaticString(5, """ style=""width: 1%; padding-left: 5px;" & vbCrLf & "                                            max-width: 150px; text-overflow: ellipsis; overflow: hidden;"">" & vbCrLf & "                                            ")
        ' Data slot 6, the SVN_QTY value, is written into the right-aligned cell that this
        ' fragment opens.
        __ctrl.SetStaticString(6, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            ")
        ' Static 7 is the last piece this control renders and leaves a cell open;
        ' __BuildControl__control180 adds the lblSvrRate label straight after this literal, so
        ' that label fills the cell.
        __ctrl.SetStaticString(7, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            ")
        ' The seven data slots stay empty until this handler runs, which happens when DataBind
        ' reaches this control inside a bound repeater item.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control181
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the seven data slots of the row literal from the current repeater item; slot numbers
    ''' must match the order of the static fragments set in __BuildControl__control181.
    ''' </summary>
    Public Sub __DataBind__control181(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        ' BindingContainer must be a RepeaterItem, so this literal only works inside a Repeater
        ' template; any other container makes the CType throw an InvalidCastException.
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ItemIndex is zero-based, so the number shown starts at 1; for the third row ItemIndex is
        ' 2, 2 + 1 = 3, and the cell shows "3".
        __ctrl.SetDataBoundString(0, System.Convert.ToString((Container.ItemIndex + 1), System.Globalization.CultureInfo.CurrentCulture))
        ' DataItem("SVD_DATE") is a late-bound call on the item's default indexer, resolved at run
        ' time. Convert.ToString with CurrentCulture formats dates and numbers by the culture of
        ' the request thread, and a Nothing value becomes an empty string.
        __ctrl.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("SVD_DATE"), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(2, System.Convert.ToString(Container.DataItem("PDC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 2 (the title) and slot 3 (the cell text) read the same PDC_DESC value, so the
        ' tooltip can show text that the clipped cell hides.
        __ctrl.SetDataBoundString(3, System.Convert.ToString(Container.DataItem("PDC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
        __ctrl.SetDataBoundString(4, System.Convert.ToString(Container.DataItem("DOCTOR"), System.Globalization.CultureInfo.CurrentCulture))
        ' DOCTOR follows the same pattern: slot 4 is the tooltip and slot 5 is the visible,
        ' clipped text.
        __ctrl.SetDataBoundString(5, System.Convert.ToString(Container.DataItem("DOCTOR"), System.Globalization.CultureInfo.CurrentCulture))
        ' There is no data slot after static 7, so this is the last value bound here.
        __ctrl.SetDataBoundString(6, System.Convert.ToString(Container.DataItem("SVN_QTY"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control182 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As System.Web.UI.WebControls.Label
        ' Builds the label that follows static 7 of the row literal; it shows SVN_RATE when bound.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        ' The page theme's skin is applied before ID, CssClass and the style attribute are set, so
        ' these explicit values take precedence over anything the skin sets for the same
        ' properties.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The RepeaterItem is a naming container, so the same ID "lblSvrRate" can repeat on every
        ' row without clashing; rendered client IDs get the item's prefix.
        __ctrl.ID = "lblSvrRate"
        __ctrl.CssClass = "lblDecimal"
        ' The style is added as a raw attribute through IAttributeAccessor, not through the Style
        ' collection, so the literal text, line break included, goes out as written.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 100%;" & vbCrLf & "                                                text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control182
        Return __ctrl
    End Function

    Public Sub __DataBinding__control182(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Only Text is set, so the label's HTML encoding and rendering follow the Label control's
        ' own rules.
        target.Text = System.Convert.ToString(Container.DataItem("SVN_RATE"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control183 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As System.Web.UI.WebControls.Label
        ' Builds lblTotTax, which takes the next right-aligned cell after lblSvrRate and shows
        ' ConPerc.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblTotTax"
        ' Uses lblDecimalPer rather than lblDecimal; how the two classes look is decided by the
        ' page's stylesheet.
        __ctrl.CssClass = "lblDecimalPer"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                                text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control183
        Return __ctrl
    End Function

    Public Sub __DataBinding__control183(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ConPerc is formatted with the current culture, so its decimal separator follows the
        ' request culture.
        target.Text = System.Convert.ToString(Container.DataItem("ConPerc"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control184 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As System.Web.UI.WebControls.Label
        ' Builds Label1, which shows SVN_DISAMT; the hidden field hdfDiscamt carries the same
        ' column.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label1"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control184
        Return __ctrl
    End Function

    Public Sub __DataBinding__control184(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' SVN_DISAMT is bound both here for display and into hdfDiscamt, so both show the same
        ' value after a bind.
        target.Text = System.Convert.ToString(Container.DataItem("SVN_DISAMT"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control185 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As System.Web.UI.WebControls.Label
        ' Builds Label2, which shows AMOUNT; the four hidden fields after it are placed in the
        ' same cell.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label2"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control185
        Return __ctrl
    End Function

    Public Sub __DataBinding__control185(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The same AMOUNT value also goes into the hidden field hdfserviceamt, one copy for
        ' display and one as a form field.
        target.Text = System.Convert.ToString(Container.DataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control186 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds the hidden input hdfserviceamt; unlike the labels it posts its value back with
        ' the form.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        ' Sets the type attribute explicitly on the HtmlInputHidden.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfserviceamt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control186
        Return __ctrl
    End Function

    Public Sub __DataBinding__control186(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Value is rendered as the input's value attribute, so the AMOUNT string, formatted by the
        ' current culture, is what the browser posts back.
        target.Value = System.Convert.ToString(Container.DataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control187 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hdfCopayamt, a hidden field in the same cell as Label2.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfCopayamt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control187
        Return __ctrl
    End Function

    Public Sub __DataBinding__control187(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' IP_COPAYMENT is bound here and also shown by Label4, so the hidden value matches the
        ' visible one after each bind.
        target.Value = System.Convert.ToString(Container.DataItem("IP_COPAYMENT"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control188 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hdfDiscamt, which keeps SVN_DISAMT as a form value alongside Label1's display.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfDiscamt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control188
        Return __ctrl
    End Function

    Public Sub __DataBinding__control188(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Reads the same column as __DataBinding__control184, so changing one binding without the
        ' other makes the label and hidden field disagree.
        target.Value = System.Convert.ToString(Container.DataItem("SVN_DISAMT"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control189 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hdfGross; the row has no visible label for Gross, so this hidden field is the
        ' only place the value appears in the row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdfGross"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control189
        Return __ctrl
    End Function

    Public Sub __DataBinding__control189(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Gross is copied as text with current-culture formatting.
        target.Value = System.Convert.ToString(Container.DataItem("Gross"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control190 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As System.Web.UI.WebControls.Label
        ' Builds Label3 in its own right-aligned cell, showing IP_COPAYMENTPER with the
        ' lblDecimalPer class.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label3"
        __ctrl.CssClass = "lblDecimalPer"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                                text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control190
        Return __ctrl
    End Function

    Public Sub __DataBinding__control190(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' IP_COPAYMENTPER is written as Text with current-culture formatting.
        target.Text = System.Convert.ToString(Container.DataItem("IP_COPAYMENTPER"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control191 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As System.Web.UI.WebControls.Label
        ' Builds Label4, which shows IP_COPAYMENT; __BuildControl__control180 adds no literal
        ' after it, so control192's literal has to close its cell.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label4"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control191
        Return __ctrl
    End Function

    Public Sub __DataBinding__control191(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Shows the same column that hdfCopayamt holds.
        target.Text = System.Convert.ToString(Container.DataItem("IP_COPAYMENT"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control192 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' Two static slots and one data slot render as static 0, data 0, static 1, so the data
        ' value becomes the contents of a single-quoted style attribute.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Static 0 closes the cell holding Label4 and opens a new cell with an open style
        ' attribute.
        __ctrl.SetStaticString(0, "" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
        ' Static 1 closes the style attribute and the tag; Label5 and hidTottax are added next and
        ' render inside this cell.
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                            ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control192
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the style of the cell that holds Label5 and hidTottax from the page-level hidTaxEnabled
    ''' field rather than from the row's data.
    ''' </summary>
    Public Sub __DataBind__control192(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' hidTaxEnabled must already hold its value when each row binds. For example, "N" gives
        ' style 'Display:none' and hides the cell, while "Y", an empty value or any other value
        ' gives the visible right-aligned style.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 1%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control193 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As System.Web.UI.WebControls.Label
        ' Builds Label5, which shows Tottax in the cell whose visibility control192 controls.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Label5"
        __ctrl.CssClass = "lblDecimal"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "width: 93%; text-align: right;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control193
        Return __ctrl
    End Function

    Public Sub __DataBinding__control193(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label
        target = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Tottax is shown here and also stored in hidTottax in the same cell.
        target.Text = System.Convert.ToString(Container.DataItem("Tottax"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control194 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' Builds hidTottax; the cell may be hidden, but the input is still rendered and still
        ' posted back with the form.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidTottax"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control194
        Return __ctrl
    End Function

    Public Sub __DataBinding__control194(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Reads the same Tottax column as Label5.
        target.Value = System.Convert.ToString(Container.DataItem("Tottax"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control195 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' Builds chkInsured, a checkbox that shows RPC_SCHEME.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkInsured"
        ' Browsers do not post disabled inputs, so this box is display-only and its state does not
        ' come back on postback.
        __ctrl.Disabled = True
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control195
        Return __ctrl
    End Function

    Public Sub __DataBinding__control195(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputCheckBox
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Only an exact "Y" checks the box: "Y" gives True, while "N", "y" or any other string
        ' gives False. The comparison is late-bound because DataItem returns Object.
        target.Checked = CType(IIf((Container.DataItem("RPC_SCHEME") = "Y"), True, False), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control196 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' Builds chkPk, which is left enabled so the user can change it and the browser posts its
        ' state.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkPk"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control196
        Return __ctrl
    End Function

    Public Sub __DataBinding__control196(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputCheckBox
        target = CType(sender, System.Web.UI.HtmlControls.HtmlInputCheckBox)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The test is the reverse of chkInsured's: only an exact "N" clears the box, so "N" gives
        ' False, and "Y", "X" or any other string gives True.
        target.Checked = CType(IIf((Container.DataItem("Pk_Code") = "N"), False, True), Boolean)

    End Sub

    '''<summary>
    '''__BuildControl__control180 builds the control tree for control 
    '''</summary>
    '''<remarks>
    '''AUTO-GENERATED FILE. DO NOT MODIFY THIS METHOD.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control180(ByVal __ctrl As System.Web.UI.Control)
        ' Builds one repeater row by adding children in render order: the row literal, then
        ' labels, hidden fields and checkboxes, separated by literals that close and open table
        ' cells. Reordering these calls moves cells between columns.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control181
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The row literal comes first because its last static fragment opens the cell that the
        ' next label fills.
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControl__control182
        __parser.AddParsedSubObject(__ctrl2)
        ' This literal and the ones like it close the current cell and open the next right-aligned
        ' one, so there is one cell per label.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))
        Dim __ctrl3 As System.Web.UI.WebControls.Label
        __ctrl3 = Me.__BuildControl__control183
        __parser.AddParsedSubObject(__ctrl3)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))
        Dim __ctrl4 As System.Web.UI.WebControls.Label
        __ctrl4 = Me.__BuildControl__control184
        __parser.AddParsedSubObject(__ctrl4)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))
        Dim __ctrl5 As System.Web.UI.WebControls.Label
        __ctrl5 = Me.__BuildControl__control185
        __parser.AddParsedSubObject(__ctrl5)
        ' Only whitespace here, so Label2 and the four hidden fields that follow share one cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control186
        __parser.AddParsedSubObject(__ctrl6)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control187
        __parser.AddParsedSubObject(__ctrl7)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control188
        __parser.AddParsedSubObject(__ctrl8)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))
        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControl__control189
        __parser.AddParsedSubObject(__ctrl9)
        ' After the last hidden field, hdfGross, this closes the shared cell and opens Label3's
        ' cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))
        Dim __ctrl10 As System.Web.UI.WebControls.Label
        __ctrl10 = Me.__BuildControl__control190
        __parser.AddParsedSubObject(__ctrl10)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))
        Dim __ctrl11 As System.Web.UI.WebControls.Label
        __ctrl11 = Me.__BuildControl__control191
        ' Label4 is followed directly by control192's literal with no cell-closing literal between
        ' them, because that literal begins by closing Label4's cell.
        __parser.AddParsedSubObject(__ctrl11)
        Dim __ctrl12 As System.Web.UI.DataBoundLiteralControl
        __ctrl12 = Me.__BuildControl__control192
        ' From this point up to the next cell-closing literal, children render inside the cell
        ' whose style depends on hidTaxEnabled.
        __parser.AddParsedSubObject(__ctrl12)
        Dim __ctrl13 As System.Web.UI.WebControls.Label
        __ctrl13 = Me.__BuildControl__control193
        ' Label5 and, after the whitespace literal, hidTottax both sit in that conditional cell.
        __parser.AddParsedSubObject(__ctrl13)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))
        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl14 = Me.__BuildControl__control194
        __parser.AddParsedSubObject(__ctrl14)
        ' Closes the conditional cell and opens a centered cell for chkInsured.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: center;"">" & vbCrLf & "                                            "))
        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl15 = Me.__BuildControl__control195
        __parser.AddParsedSubObject(__ctrl15)
        ' Opens the last centered cell, for chkPk.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: center"">" & vbCrLf & "                                            "))
        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl16 = Me.__BuildControl__control196
        __parser.AddParsedSubObject(__ctrl16)
        ' Closes the last cell, the row and the body element that static 0 of the row literal
        ' opened, so each rendered item is a complete row.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))

    End Sub


End Class
End Namespace
