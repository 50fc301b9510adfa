Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' Item template of rptApproximate, called once per row with the RepeaterItem as __ctrl. It
    ''' appends control40 through control60 in number order with three whitespace literals between
    ''' some of them. control60 comes last because its final static string closes the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control40())
        parser.AddParsedSubObject(__BuildControl__control41())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControl__control42())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControl__control43())
        parser.AddParsedSubObject(__BuildControl__control44())
        parser.AddParsedSubObject(__BuildControl__control45())
        parser.AddParsedSubObject(__BuildControl__control46())
        parser.AddParsedSubObject(__BuildControl__control47())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControl__control48())
        parser.AddParsedSubObject(__BuildControl__control49())
        parser.AddParsedSubObject(__BuildControl__control50())
        parser.AddParsedSubObject(__BuildControl__control51())
        parser.AddParsedSubObject(__BuildControl__control52())
        parser.AddParsedSubObject(__BuildControl__control53())
        parser.AddParsedSubObject(__BuildControl__control54())
        parser.AddParsedSubObject(__BuildControl__control55())
        parser.AddParsedSubObject(__BuildControl__control56())
        parser.AddParsedSubObject(__BuildControl__control57())
        parser.AddParsedSubObject(__BuildControl__control58())
        parser.AddParsedSubObject(__BuildControl__control59())
        parser.AddParsedSubObject(__BuildControl__control60())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As DataBoundLiteralControl
        ' Ten static strings and nine bound slots render as static 0, bound 0, … bound 8, static
        ' 9. Static i closes the previous cell and opens one tagged data-button=buttons(i), and
        ' bound i fills it. The two arrays must keep length nine and the same order; for example,
        ' i = 4 opens the btnPharmacy cell, which shows the Pharmacy column.
        Dim literal As New DataBoundLiteralControl(10, 9)
        literal.TemplateControl = Me
        Dim buttons() As String = {"btnRoomRent", "btnService", "btnVisit", "btnSurgery", "btnPharmacy", "btnLab", "btload", "btnAdvance", "btpay"}
        For i As Integer = 0 To buttons.Length - 1
            literal.SetStaticString(i, vbCrLf & "                                </td>" & vbCrLf & "                                <td class=""highlightTR HeadCell"" data-button=""" & buttons(i) & """ style=""width: 5%; text-align: right; cursor: pointer;"">" & vbCrLf & "                                    ")
        Next
        ' Index 9 is the trailing string that closes the last amount cell and the row; no bound
        ' slot follows it.
        literal.SetStaticString(9, vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control60
        Return literal
    End Function

    ''' <summary>
    ''' Writes the nine amounts with f3 when hiddecimalcount converts to exactly 3, and with f2
    ''' otherwise. So 1234.5 becomes "1234.500" for "3" but "1234.50" for "2", "4" or "0". CDbl
    ''' needs a numeric field value. IIf formats both variants for every column before choosing, and
    ''' the f format uses the culture's decimal separator with no grouping.
    ''' </summary>
    Public Sub __DataBind__control60(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        Dim columns() As String = {"RoomRent", "Service", "Visit", "Surgery", "Pharmacy", "Lab", "Amount", "AdvanceAmount", "Balance"}
        For i As Integer = 0 To columns.Length - 1
            target.SetDataBoundString(i, Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem(columns(i))), String.Format("{0:f2}", Container.DataItem(columns(i)))), CultureInfo.CurrentCulture))
        Next
    End Sub

    ''' <summary>
    ''' Footer of rptApproximate; it only closes the table and binds nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </table>" & vbCrLf & "                        "))
    End Sub

    ''' <summary>
    ''' Builds rptApproximate and stores it in the page field. Unlike rptGeneralBill and rptPastry
    ''' it stays visible and has its TemplateControl set to the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrptApproximate() As Repeater
        Dim repeater As New Repeater()
        rptApproximate = repeater
        repeater.TemplateControl = Me
        repeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control38))
        repeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control39))
        repeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control61))
        repeater.ID = "rptApproximate"
        Return repeater
    End Function

    ''' <summary>
    ''' Style builder. Wrap = False makes cells that use this TableItemStyle render with text
    ''' wrapping switched off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control106(ByVal __ctrl As TableItemStyle)
        __ctrl.Wrap = False
    End Sub

    ''' <summary>
    ''' Item template of rptGeneralBill. cellBreak closes the current cell and opens a right-aligned
    ''' 1% cell, while space is only indentation. Controls between two cellBreaks share a cell; for
    ''' example, control229, control230 and control231 render together. Each use wraps the text in a
    ''' new LiteralControl because one control instance can have only one parent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control226(ByVal __ctrl As Control)
        Dim cellBreak As String = vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                        "
        Dim space As String = vbCrLf & "                                        "
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control227())
        parser.AddParsedSubObject(__BuildControl__control228())
        parser.AddParsedSubObject(New LiteralControl(cellBreak))
        parser.AddParsedSubObject(__BuildControl__control229())
        parser.AddParsedSubObject(New LiteralControl(space))
        parser.AddParsedSubObject(__BuildControl__control230())
        parser.AddParsedSubObject(New LiteralControl(space))
        parser.AddParsedSubObject(__BuildControl__control231())
        parser.AddParsedSubObject(New LiteralControl(cellBreak))
        parser.AddParsedSubObject(__BuildControl__control232())
        parser.AddParsedSubObject(New LiteralControl(space))
        parser.AddParsedSubObject(__BuildControl__control233())
        parser.AddParsedSubObject(New LiteralControl(space))
        parser.AddParsedSubObject(__BuildControl__control234())
        parser.AddParsedSubObject(New LiteralControl(cellBreak))
        parser.AddParsedSubObject(__BuildControl__control235())
        parser.AddParsedSubObject(New LiteralControl(space))
        parser.AddParsedSubObject(__BuildControl__control236())
        parser.AddParsedSubObject(New LiteralControl(cellBreak))
        parser.AddParsedSubObject(__BuildControl__control237())
        parser.AddParsedSubObject(New LiteralControl(space))
        parser.AddParsedSubObject(__BuildControl__control238())
        parser.AddParsedSubObject(__BuildControl__control239())
        parser.AddParsedSubObject(__BuildControl__control240())
        parser.AddParsedSubObject(New LiteralControl(space))
        parser.AddParsedSubObject(__BuildControl__control241())
        ' Closes the last cell and the row, so control241 ends the item's markup.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Footer of rptGeneralBill: five empty 1% cells, control173, two more empty cells, then
    ''' control174 and control176, and finally the row and table are closed. Changing the number of
    ''' emptyCell copies shifts control173 and what follows against the columns above. Because the
    ''' table closes here, markup rendered before the items must open it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control242(ByVal __ctrl As Control)
        Dim emptyCell As String = vbCrLf & "                                    <td style=""width: 1%;"">" & vbCrLf & "                                    </td>"
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <tr>" & emptyCell & emptyCell & emptyCell & emptyCell & emptyCell & vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControl__control173())
        parser.AddParsedSubObject(New LiteralControl(emptyCell & emptyCell & vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControl__control174())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControl__control176())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))
    End Sub

    ''' <summary>
    ''' Builds rptGeneralBill and stores it in the page field. It starts hidden and renders nothing
    ''' until page code sets Visible to True.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlrptGeneralBill() As Repeater
        Dim repeater As New Repeater()
        rptGeneralBill = repeater
        repeater.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control224))
        repeater.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control226))
        repeater.FooterTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control242))
        repeater.ID = "rptGeneralBill"
        repeater.Visible = False
        Return repeater
    End Function

    ''' <summary>
    ''' Pharmacy bill table header as one bound literal. Static 0 ends inside an open style
    ''' attribute of the Tax Amount heading (style='), bound 0 supplies the attribute value, and
    ''' static 1 begins with the closing quote. The bound text therefore must not contain a single
    ''' quote.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf &
            "                                <table id=""tblPharmacyBill"" style=""margin-top: 1px;"" width=""100%"" border=""0"" class=""CommonTable""" & vbCrLf &
            "                                    cellspacing=""0"" cellpadding=""5"">" & vbCrLf &
            "                                    <thead>" & vbCrLf &
            "                                        <tr>" & vbCrLf &
            "                                            <th width=""1%"">" & vbCrLf &
            "                                                Sl#" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""1%"">" & vbCrLf &
            "                                                Bill#" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""10%"">" & vbCrLf &
            "                                                Date" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th width=""10%"">" & vbCrLf &
            "                                                Doctor" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf &
            "                                                Refund Amount" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style=""width: 1%; text-align: right;"">" & vbCrLf &
            "                                                Amount" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                            <th style='")
        literal.SetStaticString(1, "'>" & vbCrLf &
            "                                                Tax Amount" & vbCrLf &
            "                                            </th>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                    </thead>" & vbCrLf &
            "                            ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control249
        Return literal
    End Function

    ''' <summary>
    ''' With hidTaxEnabled equal to "N", the heading renders as style='Display:none' and the Tax
    ''' Amount column header is hidden. Any other value gives the same width and alignment as the
    ''' Amount heading. Only the page field is consulted, not the header item's data.
    ''' </summary>
    Public Sub __DataBind__control249(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 1%; text-align: right;"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Header template body whose single child is the bound header literal, so the header depends
    ''' on data binding for its tax column style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control248(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control249())
    End Sub

    ''' <summary>
    ''' Five static and four bound strings render the row opening, then serial number, bill number,
    ''' date and doctor name, each in a 1% cell. The last static string opens a right-aligned 10%
    ''' cell and leaves it open for the controls added after this literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(5, 4)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(2, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(3, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
        literal.SetStaticString(4, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control251
        Return literal
    End Function

    ''' <summary>
    ''' ItemIndex is zero-based, so the first row shows 1 and the second 2. BMD_DATE is converted
    ''' with the current culture's general pattern, unlike the fixed pattern used for ARD_DATE in
    ''' __DataBind__control205.
    ''' </summary>
    Public Sub __DataBind__control251(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.SetDataBoundString(0, Convert.ToString(Container.ItemIndex + 1, CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Convert.ToString(Container.DataItem("BM_NO"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Convert.ToString(Container.DataItem("BMD_DATE"), CultureInfo.CurrentCulture))
        target.SetDataBoundString(3, Convert.ToString(Container.DataItem("DOC_NAME"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds lblrefundamt, the visible refund amount, formatted by its handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As Label
        Dim label As New Label()
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblrefundamt"
        label.CssClass = "lblDecimal"
        CType(label, IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                                text-align: right;")
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control252
        Return label
    End Function

    ''' <summary>
    ''' FormatNumber rounds BMN_MRETAMT to CInt(hiddecimalcount.Value) decimals, keeps the default
    ''' leading-digit and negative-number settings and turns digit grouping off. With "2", 1234.567
    ''' shows as "1234.57". Unlike __DataBind__control60, any decimal count is honoured here, not
    ''' just 2 or 3.
    ''' </summary>
    Public Sub __DataBinding__control252(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = Convert.ToString(FormatNumber(Container.DataItem("BMN_MRETAMT"), CInt(hiddecimalcount.Value), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds lblPblNet, the visible bill amount, formatted by the same rules as the refund label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As Label
        Dim label As New Label()
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "lblPblNet"
        label.CssClass = "lblDecimal"
        CType(label, IAttributeAccessor).SetAttribute("Style", "width: 93%;" & vbCrLf & "                                                text-align: right;")
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control253
        Return label
    End Function

    ''' <summary>
    ''' Rounds AMOUNT exactly as the refund handler does. For example, "3" turns 100.4567 into
    ''' "100.457" with no grouping separators.
    ''' </summary>
    Public Sub __DataBinding__control253(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As Label = CType(sender, Label)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Text = Convert.ToString(FormatNumber(Container.DataItem("AMOUNT"), CInt(hiddecimalcount.Value), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdfpharmacybillamt, which carries AMOUNT unformatted. It keeps every stored decimal,
    ''' whereas lblPblNet shows the rounded figure; for example, 100.456 is posted as is but
    ''' displayed as 100.46 with two decimals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdfpharmacybillamt"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control254
        Return hidden
    End Function

    Public Sub __DataBinding__control254(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("AMOUNT"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdfDiscAmt. It has no visible counterpart in this row, so BMN_DISAMT reaches the page
    ''' only as a posted value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdfDiscAmt"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control255
        Return hidden
    End Function

    Public Sub __DataBinding__control255(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("BMN_DISAMT"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdfCopay, the posted copy of RPN_TOTCOPAYMENT with no visible label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdfCopay"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control256
        Return hidden
    End Function

    Public Sub __DataBinding__control256(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("RPN_TOTCOPAYMENT"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds fdfReturnAmt, the unrounded copy of BMN_MRETAMT, the same column lblrefundamt
    ''' displays.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "fdfReturnAmt"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control257
        Return hidden
    End Function

    Public Sub __DataBinding__control257(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("BMN_MRETAMT"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdfgross, the posted copy of BMN_GRAMT.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdfgross"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control258
        Return hidden
    End Function

    Public Sub __DataBinding__control258(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("BMN_GRAMT"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hfcess, the posted copy of BMN_CESSCH.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hfcess"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control259
        Return hidden
    End Function

    Public Sub __DataBinding__control259(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("BMN_CESSCH"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hfFinalPtPayable, the posted copy of RPN_FINALPTPAYABLE.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hfFinalPtPayable"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control260
        Return hidden
    End Function

    Public Sub __DataBinding__control260(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("RPN_FINALPTPAYABLE"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hfsalestax, the one hidden field whose value is computed rather than copied from a
    ''' single column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hfsalestax"
        AddHandler hidden.DataBinding, AddressOf Me.__DataBinding__control261
        Return hidden
    End Function

    ''' <summary>
    ''' BMN_SALETAXCH minus TAXRET is computed on the late-bound Object values before conversion;
    ''' for example, 180 and 30 give "150". The result is not rounded, so it can carry more decimals
    ''' than the labels show.
    ''' </summary>
    Public Sub __DataBinding__control261(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim Container As RepeaterItem = CType(target.BindingContainer, RepeaterItem)
        target.Value = Convert.ToString(Container.DataItem("BMN_SALETAXCH") - Container.DataItem("TAXRET"), CultureInfo.CurrentCulture)
    End Sub
End Class
End Namespace
