Option Explicit On

Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' Applied to the grid's PagerSettings by __BuildControlgrddummyapproximate. NumericFirstLast
    ''' renders numbered page links plus first and last links. Those two links take their captions
    ''' from FirstPageText and LastPageText.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control107(ByVal __ctrl As PagerSettings)
        __ctrl.Mode = PagerButtons.NumericFirstLast
        __ctrl.FirstPageText = "First"
        __ctrl.NextPageText = "Next"
        __ctrl.PreviousPageText = "Prev."
        __ctrl.LastPageText = "Last"
    End Sub

    ''' <summary>
    ''' Receives grid.PagerStyle. The pager row gets only the CSS class "pgr", so its look comes
    ''' from whichever stylesheet defines that class rather than from properties set here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control108(ByVal __ctrl As TableItemStyle)
        __ctrl.CssClass = "pgr"
    End Sub

    ''' <summary>
    ''' Creates the serial-number literal for one row. A DataBoundLiteralControl renders its strings
    ''' interleaved as static 0, bound 0, static 1. With two static strings and one bound slot, the
    ''' number sits between two runs of whitespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    ")
        literal.SetStaticString(1, vbCrLf & "                                ")
        ' Slot 0 is filled only by this handler when the owning row data-binds; without it the
        ' literal renders just its whitespace.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control112
        Return literal
    End Function

    ''' <summary>
    ''' Writes a one-based row number. DataItemIndex is the zero-based position of the item in the
    ''' bound data source, so the third item (index 2) shows "3". Convert.ToString with the current
    ''' culture turns the integer into its plain digits.
    ''' </summary>
    Public Sub __DataBind__control112(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' BindingContainer is the row that owns the template cell. The cast throws
        ' InvalidCastException if this literal is ever placed in a container that does not
        ' implement IDataItemContainer.
        Dim Container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.SetDataBoundString(0, Convert.ToString(Container.DataItemIndex + 1, CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template instantiation method. CompiledBindableTemplateBuilder calls it for each row's cell
    ''' and passes that cell as __ctrl, so every row receives its own freshly built literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control111(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control112()
        ' AddParsedSubObject appends the literal to the container's child controls, the same way
        ' markup children are attached during parsing.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control113(ByVal __ctrl As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Builds the "Sl#" column. Its ItemTemplate defers to __BuildControl__control111 so the number
    ''' literal is built per row. Header and item cells are both left-aligned, and the later call
    ''' passes the header style to a method that sets nothing on it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As TemplateField
        Dim field As New TemplateField()
        ' The second argument is the extraction method for two-way binding. Passing Nothing makes
        ' the template one-way, so no values are read back from these cells.
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control111), Nothing)
        field.HeaderText = "Sl#"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Me.__BuildControl__control113(field.HeaderStyle)
        Return field
    End Function

    ''' <summary>
    ''' Plain bound column. BoundField looks up PT_NO on each data item by name and, with its
    ''' default HtmlEncode, encodes the text before rendering. A data source lacking that field
    ''' makes binding throw instead of showing an empty cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control114() As BoundField
        Dim field As New BoundField()
        field.DataField = "PT_NO"
        field.HeaderText = "Patient ID"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    ''' <summary>
    ''' Builds the patient-name literal with three static strings and two bound slots, rendered as
    ''' static 0, SAC_ALIAS, static 1, PTC_PTNAME, static 2. Static 1 begins with a period, so an
    ''' alias "Mr" and a name "PATIENT" render as "Mr." plus whitespace plus "PATIENT". The browser
    ''' collapses that to "Mr. PATIENT".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    ")
        literal.SetStaticString(1, "." & vbCrLf & "                                    ")
        literal.SetStaticString(2, vbCrLf & "                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control117
        Return literal
    End Function

    ''' <summary>
    ''' Fills both slots from the current data item. DataItem is typed Object, so
    ''' DataItem("SAC_ALIAS") is resolved late-bound at run time through the item's default indexer.
    ''' Convert.ToString turns DBNull or Nothing into an empty string, so a missing alias leaves the
    ''' name prefixed by a bare period.
    ''' </summary>
    Public Sub __DataBind__control117(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.SetDataBoundString(0, Convert.ToString(Container.DataItem("SAC_ALIAS"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(Container.DataItem("PTC_PTNAME"), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control117()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control118(ByVal __ctrl As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Builds the "Patient Name" column around the two-part literal. Only the header alignment is
    ''' set here, so item cells keep the alignment given by row style and CSS, unlike the
    ''' left-aligned bound columns around it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control116), Nothing)
        field.HeaderText = "Patient Name"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        Me.__BuildControl__control118(field.HeaderStyle)
        Return field
    End Function

    ''' <summary>
    ''' This and the following BoundField builders differ only in data field and header text, and
    ''' each left-aligns both header and item cells. Header text is independent of the field name,
    ''' so PTC_MOBILE appears under "Mobile No".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As BoundField
        Dim field As New BoundField()
        field.DataField = "PTC_MOBILE"
        field.HeaderText = "Mobile No"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As BoundField
        Dim field As New BoundField()
        ' Values come from the Ipc_BystanderPhone field exactly as spelled; the lookup uses this
        ' name, not the header text.
        field.DataField = "Ipc_BystanderPhone"
        field.HeaderText = "BystanderMob"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As BoundField
        Dim field As New BoundField()
        field.DataField = "Nurstation"
        field.HeaderText = "NurStation"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As BoundField
        Dim field As New BoundField()
        field.DataField = "DOC_NAME"
        field.HeaderText = "Doctor"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As BoundField
        Dim field As New BoundField()
        field.DataField = "CUC_NAME"
        field.HeaderText = "Customer"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As BoundField
        Dim field As New BoundField()
        field.DataField = "IP_NO"
        field.HeaderText = "IP#"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As BoundField
        Dim field As New BoundField()
        field.DataField = "BDC_NO"
        field.HeaderText = "Bed No"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return field
    End Function

    ''' <summary>
    ''' Literal for the Amount cell. Like the serial number, it has one bound slot between two
    ''' whitespace strings, filled by __DataBind__control128.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    ")
        literal.SetStaticString(1, vbCrLf & "                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control128
        Return literal
    End Function

    ''' <summary>
    ''' Picks the number of decimals from the hiddecimalcount field. When CDbl of its value equals
    ''' 3, "f3" is used; any other number selects "f2". So an Amount of 1234.5 shows "1234.500" or
    ''' "1234.50". CDbl throws if the field holds text that is not a number, including an empty
    ''' string.
    ''' </summary>
    Public Sub __DataBind__control128(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' IIf evaluates both Format calls before choosing one. Fixed-point format adds no group
        ' separators. String.Format without a provider uses the current culture's decimal
        ' separator. A DBNull amount is not IFormattable, so either branch yields an empty string
        ' and the cell renders blank.
        target.SetDataBoundString(0, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem("Amount")), String.Format("{0:f2}", Container.DataItem("Amount"))), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control127(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control128()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control129(ByVal __ctrl As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Amount column. The header is right-aligned to sit over the figures, but item-cell alignment
    ''' is not set by this field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control127), Nothing)
        field.HeaderText = "Amount"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
        Me.__BuildControl__control129(field.HeaderStyle)
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    ")
        literal.SetStaticString(1, vbCrLf & "                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control132
        Return literal
    End Function

    ''' <summary>
    ''' Same decimal rule as the Amount cell, applied to AdvanceAmount. Amount, AdvanceAmount and
    ''' Balance each repeat this test, so a change to the rounding choice has to be made in all
    ''' three to keep the columns consistent.
    ''' </summary>
    Public Sub __DataBind__control132(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.SetDataBoundString(0, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem("AdvanceAmount")), String.Format("{0:f2}", Container.DataItem("AdvanceAmount"))), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control131(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control132()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control133(ByVal __ctrl As TableItemStyle)
    End Sub

    ''' <summary>
    ''' Advance column. Its template runs __BuildControl__control131, which supplies the
    ''' AdvanceAmount literal; only the header alignment is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control131), Nothing)
        field.HeaderText = "Advance"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
        Me.__BuildControl__control133(field.HeaderStyle)
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    ")
        literal.SetStaticString(1, vbCrLf & "                                ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control136
        Return literal
    End Function

    ''' <summary>
    ''' Balance uses the same rule: with hiddecimalcount at 3, a balance of 0.1 shows "0.100",
    ''' otherwise "0.10".
    ''' </summary>
    Public Sub __DataBind__control136(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.SetDataBoundString(0, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem("Balance")), String.Format("{0:f2}", Container.DataItem("Balance"))), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control135(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control136()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control137(ByVal __ctrl As TableItemStyle)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control135), Nothing)
        field.HeaderText = "Balance"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
        Me.__BuildControl__control137(field.HeaderStyle)
        Return field
    End Function

    ''' <summary>
    ''' The order of these Add calls fixes the left-to-right column order and the cell indexes.
    ''' There are thirteen columns: Sl#, Patient ID, Patient Name, Mobile No, BystanderMob,
    ''' NurStation, Doctor, Customer, IP#, Bed No, Amount, Advance, Balance. Cells(0) is the serial
    ''' number and Cells(12) the balance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control109(ByVal __ctrl As DataControlFieldCollection)
        __ctrl.Add(Me.__BuildControl__control110())
        __ctrl.Add(Me.__BuildControl__control114())
        __ctrl.Add(Me.__BuildControl__control115())
        __ctrl.Add(Me.__BuildControl__control119())
        __ctrl.Add(Me.__BuildControl__control120())
        __ctrl.Add(Me.__BuildControl__control121())
        __ctrl.Add(Me.__BuildControl__control122())
        __ctrl.Add(Me.__BuildControl__control123())
        __ctrl.Add(Me.__BuildControl__control124())
        __ctrl.Add(Me.__BuildControl__control125())
        __ctrl.Add(Me.__BuildControl__control126())
        __ctrl.Add(Me.__BuildControl__control130())
        __ctrl.Add(Me.__BuildControl__control134())
    End Sub

    ''' <summary>
    ''' Builds the grddummyapproximate GridView and applies, in turn, row style, pager settings,
    ''' pager style and the column set from the builders above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlgrddummyapproximate() As GridView
        Dim grid As New GridView()
        ' The page field is assigned before any configuration, so code reading grddummyapproximate
        ' gets this same instance.
        grddummyapproximate = grid
        grid.TemplateControl = Me
        ' The stylesheet skin is applied first, so the explicit property settings that follow take
        ' precedence over any skin values.
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "grddummyapproximate"
        grid.CssClass = "CommonTable"
        grid.BorderStyle = BorderStyle.None
        grid.CellSpacing = 0
        grid.CellPadding = 4
        ' With auto-generation off, only the thirteen columns added by __BuildControl__control109
        ' appear, whatever extra fields the data source carries.
        grid.AutoGenerateColumns = False
        grid.GridLines = GridLines.None
        grid.Width = New Unit(100, UnitType.Percentage)
        ' Written as a raw attribute, the style renders as given. The grid and its bound rows are
        ' still present in the page's HTML, but the browser does not display them.
        CType(grid, IAttributeAccessor).SetAttribute("Style", "display: none;")
        Me.__BuildControl__control106(grid.RowStyle)
        Me.__BuildControl__control107(grid.PagerSettings)
        Me.__BuildControl__control108(grid.PagerStyle)
        Me.__BuildControl__control109(grid.Columns)
        Return grid
    End Function

    ''' <summary>
    ''' Builds the ptpayment div and assigns the page field before setting its ID. Its only child is
    ''' a whitespace literal, so as built here it renders as an empty, hidden div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlptpayment() As HtmlGenericControl
        Dim panel As New HtmlGenericControl("div")
        ptpayment = panel
        panel.TemplateControl = Me
        panel.ID = "ptpayment"
        CType(panel, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        Return panel
    End Function

    ''' <summary>
    ''' Builds a table header rendered from a Repeater template. The first static string opens the
    ''' table and header row and stops inside the Tax Amount th's single-quoted style attribute. The
    ''' bound slot supplies that style, and the second string closes the attribute, the last headers
    ''' and the thead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf &
            "                                <table id=""tblPtBillSearch"" style=""margin-top: 1px; padding: 0px;"" width=""100%"" border=""0""" & vbCrLf &
            "                                    class=""CommonTable"" cellspacing=""0"" cellpadding=""0"">" & vbCrLf &
            "                                    <thead>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <th width=""4%"">" & vbCrLf &
            "                                                Sl#" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""8%"">" & vbCrLf &
            "                                                Bed" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""15%"">" & vbCrLf &
            "                                                RoomType" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""17%"">" & vbCrLf &
            "                                                From Date" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""17%"">" & vbCrLf &
            "                                                End Date" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""12%"">" & vbCrLf &
            "                                                Occupied By" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
            "                                                Discount Amount" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
            "                                                Room Rent" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
            "                                                Days/Hr." & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style='")
        ' Starts with the closing quote and bracket of the Tax Amount th, so the bound style must
        ' contain no single quote or it would end the attribute early.
        literal.SetStaticString(1, "'>" & vbCrLf &
            "                                                Tax Amount" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""10%"" style=""text-align: center"">" & vbCrLf &
            "                                                Pk." & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                    </thead>" & vbCrLf &
            "                            ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control139
        Return literal
    End Function

    ''' <summary>
    ''' Decides whether the Tax Amount header shows. A hidTaxEnabled value equal to "N" gives
    ''' "Display:none", which hides the header. Any other value, including an empty one, gives the
    ''' same width and right alignment as the neighbouring amount headers.
    ''' </summary>
    Public Sub __DataBind__control139(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The binding container here is a RepeaterItem, so this literal binds only inside a
        ' Repeater template; anywhere else the cast throws.
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Instantiation method for the header template. It adds a new header literal to the container
    ''' the Repeater passes in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control138(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control139()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Builds one item row's markup. Eight static strings interleave with seven bound slots, and
    ''' each slot lands between a td opening and its closing tag, giving seven filled cells. The
    ''' last string then opens an eighth, right-aligned cell, whose content is whatever follows this
    ''' literal in the container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(8, 7)
        literal.TemplateControl = Me
        ' The first string emits a body tag and the row's opening tr before the first cell, so
        ' each bound item starts a new table row.
        literal.SetStaticString(0, vbCrLf &
            "                                <body>" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <td style=""width: 1%;"">" & vbCrLf &
            "                                            ")
        literal.SetStaticString(1, vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 1%;"">" & vbCrLf &
            "                                            ")
        literal.SetStaticString(2, vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 1%;"">" & vbCrLf &
            "                                            ")
        literal.SetStaticString(3, vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 1%;"">" & vbCrLf &
            "                                            ")
        literal.SetStaticString(4, vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 1%;"">" & vbCrLf &
            "                                            ")
        literal.SetStaticString(5, vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 1%;"">" & vbCrLf &
            "                                            ")
        ' The seventh cell has no width, unlike the 1% cells before it, so it absorbs the
        ' remaining table width, and its bound value is right-aligned.
        literal.SetStaticString(6, vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""text-align: right;"">" & vbCrLf &
            "                                            ")
        ' Leaves the eighth cell open; its closing tag and the row's end must come from markup
        ' added after this literal.
        literal.SetStaticString(7, vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf &
            "                                            ")
        ' Slots 0 to 6 stay empty until __DataBind__control141 runs on DataBinding, so the row
        ' renders with blank cells if binding never happens.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control141
        Return literal
    End Function
End Class
End Namespace
