' Builds the control trees for the pharmacy-bill repeater and for the rows of a surgery table on
' the approximate-calculation page. It turns each data row into HTML table cells, labels and
' hidden inputs. Builder functions create each control, set its ID, style and skin, and attach a
' DataBinding handler. Template builders then add those controls, and the static markup between
' them, to the container they are given, in render order. When the repeater is bound, each handler
' casts its binding container to a RepeaterItem and reads named columns from that item's DataItem.
' Every tax column piece reads the shared hidTaxEnabled field, so header, row and footer tax cells
' are hidden or shown together.
Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP

    Partial Public Class ip_approximatecalculation_aspx
        Inherits Global.IP_ApproximateCalculation

        ''' <summary>
        ''' Creates the literal that closes the previous cell of a bill row and opens its tax cell.
        ''' Its two static strings surround one data-bound slot, so it renders static string 0, then
        ''' bound value 0, then static string 1. That order puts the computed style between style='
        ''' and '&gt;.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control262() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl2 As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl2.TemplateControl = Me
            __ctrl2.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
            __ctrl2.SetStaticString(1, "'>" & vbCrLf & "                                            ")

            ' The style slot stays empty until DataBinding fires, so a row rendered without
            ' binding writes an empty style attribute on the tax cell.
            AddHandler __ctrl2.DataBinding, AddressOf __DataBind__control262


            Return __ctrl2

        End Function

        ''' <summary>
        ''' Fills the tax cell's style when the row binds. Only the exact value N in hidTaxEnabled
        ''' hides the cell with Display:none; an empty value or any other value gives a narrow
        ''' right-aligned cell. The same test is used by the header and footer tax cells, which
        ''' keeps the columns lined up.
        ''' </summary>
        Public Sub __DataBind__control262(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            ' BindingContainer must be a RepeaterItem, so this literal only works inside a
            ' Repeater template; the cast throws in any other container.
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' hidTaxEnabled is read at bind time, so a later change to its value reaches the rows
            ' only when the repeater is bound again.
            __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 1%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))

        End Sub


        ''' <summary>
        ''' Creates the per-row tax label. Each row gets its own instance, and the ID lblPblTax
        ''' stays unique on the page because each RepeaterItem is a naming container.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control263() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label

            Dim __ctrl2 As New System.Web.UI.WebControls.Label()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2

            ' The stylesheet skin is applied before ID, CssClass and style are set, so these
            ' explicit values take precedence over any theme skin for Label.
            __ctrl2.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))


            __ctrl2.ID = "lblPblTax"

            __ctrl2.CssClass = "lblDecimal"

            ' The style string keeps a line break and indentation inside it; browsers treat that
            ' whitespace as an ordinary separator between the CSS declarations.
            __ctrl2.Attributes("Style") = "width: 93%;" & vbCrLf & "                                                text-align: right;"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control263

            Return __ctrl

        End Function

        ''' <summary>
        ''' Shows the row's net tax as BMN_SALETAXCH minus TAXRET, using late-bound arithmetic on
        ''' the two column values from the row's DataItem.
        ''' </summary>
        Public Sub __DataBinding__control263(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)


            ' Example: BMN_SALETAXCH 12.5 and TAXRET 5 give 7.5. The number is formatted with the
            ' current culture, so a culture that uses a decimal comma shows 7,5.
            __ctrl.Text = Global.System.Convert.ToString(Container.DataItem("BMN_SALETAXCH") - Container.DataItem("TAXRET"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Fills one rptPharmacyBill row. It is called once per data item with that item's
        ''' container and appends the child controls in exact render order, so the sequence of
        ''' AddParsedSubObject calls is the column order of the row. Moving a call also moves the
        ''' markup around it and can separate a cell's opening tag from its closing tag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control250(ByVal __ctrl As System.Web.UI.Control)

            Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
            __ctrl2 = __BuildControl__control251()

            Dim __parser As System.Web.UI.IParserAccessor

            ' Adding children through IParserAccessor lets the container accept both server
            ' controls and plain literals, in the same way declared markup would add them.
            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(__ctrl2)

            Dim __ctrl4 As System.Web.UI.WebControls.Label
            __ctrl4 = __BuildControl__control252()


            __parser.AddParsedSubObject(__ctrl4)


            ' Closes the previous value cell and opens a fixed-width, right-aligned cell that
            ' holds the next label and all of the hidden inputs.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            "))


            Dim __ctrl18 As System.Web.UI.WebControls.Label
            __ctrl18 = __BuildControl__control253()


            __parser.AddParsedSubObject(__ctrl18)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            ' Eight hidden inputs follow. Each is built by its own function and separated from the
            ' next by a whitespace literal. They render inside the same cell and carry per-row
            ' values as form fields.
            Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl21 = __BuildControl__control254()


            __parser.AddParsedSubObject(__ctrl21)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl22 = __BuildControl__control255()


            __parser.AddParsedSubObject(__ctrl22)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl23 = __BuildControl__control256()


            __parser.AddParsedSubObject(__ctrl23)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl24 = __BuildControl__control257()


            __parser.AddParsedSubObject(__ctrl24)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl25 = __BuildControl__control258()


            __parser.AddParsedSubObject(__ctrl25)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl26 = __BuildControl__control259()


            __parser.AddParsedSubObject(__ctrl26)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            Dim __ctrl27 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl27 = __BuildControl__control260()


            __parser.AddParsedSubObject(__ctrl27)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                            "))


            Dim __ctrl28 As System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl28 = __BuildControl__control261()


            __parser.AddParsedSubObject(__ctrl28)


            ' The tax cell is split across this literal and the label after it. The literal opens
            ' the cell with a bound style, and the closing literal after the label ends the cell.
            Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
            __ctrl3 = __BuildControl__control262()


            __parser.AddParsedSubObject(__ctrl3)

            Dim __ctrl29 As System.Web.UI.WebControls.Label
            __ctrl29 = __BuildControl__control263()


            __parser.AddParsedSubObject(__ctrl29)


            ' Closes the tax cell and the row, ending the markup for one item.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        </td>" & vbCrLf & "                                    </tr>" & vbCrLf & "                                </body>" & vbCrLf & "                            "))


        End Sub

        ''' <summary>
        ''' Creates the footer's Total label cell as a server-side td, so code can reach it by its
        ''' ID tdAmount. It has no binding, and its text is fixed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control265() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.ID = "tdAmount"
            __ctrl2.Attributes("style") = "width: 7%;"
            __ctrl2.Align = "left"


            Dim __parser As System.Web.UI.IParserAccessor

            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        Total" & vbCrLf & "                                    "))


            Return __ctrl

        End Function

        ''' <summary>
        ''' Creates lblnetItem for the footer's balance cell. Unlike the row labels, it gets no
        ''' data-binding handler, so binding the footer leaves its text unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control267() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label

            Dim __ctrl2 As New System.Web.UI.WebControls.Label()
            __ctrl = __ctrl2

            __ctrl2.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))


            __ctrl2.ID = "lblnetItem"

            __ctrl2.Attributes("Style") = "width: 93%; text-align: right;"


            Return __ctrl

        End Function

        ''' <summary>
        ''' Creates the footer's right-aligned balance cell, tdBalance, and places lblnetItem inside
        ''' it between two whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control266() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.ID = "tdBalance"
            __ctrl2.Attributes("style") = "width: 8%;"
            __ctrl2.Align = "right"


            Dim __parser As System.Web.UI.IParserAccessor

            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))


            Dim __ctrl5 As System.Web.UI.WebControls.Label
            __ctrl5 = __BuildControl__control267()


            __parser.AddParsedSubObject(__ctrl5)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))


            Return __ctrl

        End Function

        ''' <summary>
        ''' Creates lblTottax, the label in the footer's tax total cell. Like lblnetItem, it has no
        ''' binding of its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control269() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label

            Dim __ctrl2 As New System.Web.UI.WebControls.Label()
            __ctrl = __ctrl2

            __ctrl2.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))


            __ctrl2.ID = "lblTottax"

            __ctrl2.Attributes("Style") = "width: 93%; text-align: right;"


            Return __ctrl

        End Function

        ''' <summary>
        ''' Creates the footer's tax total cell, td1, and hooks its DataBinding so that the cell's
        ''' visibility follows the same tax flag as the row tax cells.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control268() As System.Web.UI.HtmlControls.HtmlTableCell
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlTableCell("td")
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.ID = "td1"
            __ctrl2.Align = "right"


            Dim __parser As System.Web.UI.IParserAccessor

            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                        "))


            Dim __ctrl5 As System.Web.UI.WebControls.Label
            __ctrl5 = __BuildControl__control269()


            __parser.AddParsedSubObject(__ctrl5)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))

            ' No style is set on the cell when it is built; it gets its width or Display:none only
            ' when the footer binds.
            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control268


            Return __ctrl

        End Function

        ''' <summary>
        ''' Replaces the whole style attribute of td1: Display:none when hidTaxEnabled is exactly N,
        ''' otherwise width 8%. The footer item binds together with the repeater, so this runs on
        ''' each DataBind of rptPharmacyBill.
        ''' </summary>
        Public Sub __DataBinding__control268(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell = CType(sender, System.Web.UI.HtmlControls.HtmlTableCell)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            __ctrl.Attributes("style") = CType(Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 8%;"), System.Globalization.CultureInfo.CurrentCulture), String)

        End Sub


        ''' <summary>
        ''' Builds the footer of rptPharmacyBill. It adds a stored block of static markup, then the
        ''' Total cell, an empty spacer cell, the balance cell and the tax total cell, and finally
        ''' the tags that close the row and the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control264(ByVal __ctrl As System.Web.UI.Control)

            Dim __parser As System.Web.UI.IParserAccessor

            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)


            ' This static markup is read from the page's resource block by offset and length
            ' rather than held as a string literal. The last argument marks the text as ASCII
            ' only.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75656, 449, True))


            Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell
            __ctrl3 = __BuildControl__control265()


            __parser.AddParsedSubObject(__ctrl3)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    <td style=""width: 10%;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    "))


            Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlTableCell
            __ctrl7 = __BuildControl__control266()


            __parser.AddParsedSubObject(__ctrl7)


            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                    "))


            Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlTableCell
            __ctrl10 = __BuildControl__control268()


            __parser.AddParsedSubObject(__ctrl10)


            ' Ends the footer row and the whole table, so nothing rendered after the footer falls
            ' inside the table.
            __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                            "))


        End Sub

        ''' <summary>
        ''' Creates rptPharmacyBill and wires its three templates. Each template builder is called
        ''' again for every header, row and footer the repeater creates during binding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlrptPharmacyBill() As System.Web.UI.WebControls.Repeater

            Dim __ctrl As New System.Web.UI.WebControls.Repeater()

            ' The page field is assigned before the templates and properties are set, so page code
            ' refers to this same instance.
            rptPharmacyBill = __ctrl

            __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control248)

            __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control250)

            __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control264)


            __ctrl.ID = "rptPharmacyBill"

            ' The repeater starts hidden and renders nothing, including its templates and data,
            ' until Visible is set to True.
            __ctrl.Visible = False

            Return __ctrl

        End Function


        ''' <summary>
        ''' Creates the header of the surgery table. The static markup opens tblSurgery with serial,
        ''' surgery, date, amount and tax columns, and the single bound slot supplies the style of
        ''' the Tax Amount header cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control271() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl2 As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl2.TemplateControl = Me
            __ctrl2.SetStaticString(0, vbCrLf & "                                <table id=""tblSurgery"" style=""margin-top: 1px;"" width=""100%"" border=""0"" class=""CommonTable""" & vbCrLf & "                                    cellspacing=""0"" cellpadding=""5"">" & vbCrLf & "                                    <thead>" & vbCrLf & "                                        <tr>" & vbCrLf & "                                            <th width=""1%"">" & vbCrLf & "                                                Sl#" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""10%"">" & vbCrLf & "                                                Surgery" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""10%"">" & vbCrLf & "                                                Date" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style=""width: 10%; text-align: right;"">" & vbCrLf & "                                                Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th style='")
            __ctrl2.SetStaticString(1, "'>" & vbCrLf & "                                                Tax Amount" & vbCrLf & "                                            </th>" & vbCrLf & "                                            <th width=""3%"">" & vbCrLf & "                                            </th>" & vbCrLf & "                                        </tr>" & vbCrLf & "                                    </thead>" & vbCrLf & "                            ")

            AddHandler __ctrl2.DataBinding, AddressOf __DataBind__control271


            Return __ctrl2

        End Function

        ''' <summary>
        ''' Hides the Tax Amount header using the same test on hidTaxEnabled as the row tax cells,
        ''' so the header and row tax columns stay aligned.
        ''' </summary>
        Public Sub __DataBind__control271(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 1%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))

        End Sub


        ''' <summary>
        ''' Template builder for the surgery header. It adds only one literal, which renders the
        ''' table opening and the header row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control270(ByVal __ctrl As System.Web.UI.Control)

            Dim __ctrl2 As System.Web.UI.DataBoundLiteralControl
            __ctrl2 = __BuildControl__control271()

            Dim __parser As System.Web.UI.IParserAccessor

            __parser = CType(__ctrl, System.Web.UI.IParserAccessor)

            __parser.AddParsedSubObject(__ctrl2)

        End Sub


        ''' <summary>
        ''' Opens a surgery row. Three static strings interleave with two bound slots, giving the
        ''' row start, the serial number, a cell break, the surgery description, and then the
        ''' spacing before the hidden input.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control273() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl2 As New System.Web.UI.DataBoundLiteralControl(3, 2)
            __ctrl2.TemplateControl = Me
            __ctrl2.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
            __ctrl2.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
            __ctrl2.SetStaticString(2, vbCrLf & "                                            ")

            AddHandler __ctrl2.DataBinding, AddressOf __DataBind__control273


            Return __ctrl2

        End Function

        Public Sub __DataBind__control273(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' ItemIndex counts from zero, so the first row shows 1 and the fifth shows 5.
            ' Alternating items share the same sequence, so the numbering has no gaps.
            __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Container.ItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture))

            ' SRC_DESC fills the surgery cell; a DBNull value becomes an empty string under
            ' Convert.ToString.
            __ctrl.SetDataBoundString(1, Global.System.Convert.ToString(Container.DataItem("SRC_DESC"), System.Globalization.CultureInfo.CurrentCulture))

        End Sub


        ''' <summary>
        ''' Creates the hidden input hidSrSlNo, which carries the row's SR_SLNO value as a form
        ''' field beside the visible cells.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control274() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.Attributes("type") = "hidden"


            __ctrl2.ID = "hidSrSlNo"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control274

            Return __ctrl

        End Function

        Public Sub __DataBinding__control274(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            __ctrl.Value = Global.System.Convert.ToString(Container.DataItem("SR_SLNO"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Closes the description cell, writes the date cell and opens the amount cell; its single
        ''' bound slot holds the date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control275() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl2 As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl2.TemplateControl = Me
            __ctrl2.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%;"">" & vbCrLf & "                                            ")
            __ctrl2.SetStaticString(1, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 1%; text-align: right;"">" & vbCrLf & "                                            ")

            AddHandler __ctrl2.DataBinding, AddressOf __DataBind__control275


            Return __ctrl2

        End Function

        Public Sub __DataBind__control275(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' When Srd_Date holds a date value, Convert.ToString with the current culture writes
            ' it in that culture's general date and time format, with the time part included.
            __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Container.DataItem("Srd_Date"), System.Globalization.CultureInfo.CurrentCulture))

        End Sub


        ''' <summary>
        ''' Creates lblSurAmount, the per-row amount label in the surgery table, with the same class
        ''' and style as the bill row's tax label.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control276() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label

            Dim __ctrl2 As New System.Web.UI.WebControls.Label()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2

            __ctrl2.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))


            __ctrl2.ID = "lblSurAmount"

            __ctrl2.CssClass = "lblDecimal"

            __ctrl2.Attributes("Style") = "width: 93%;" & vbCrLf & "                                                text-align: right;"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control276

            Return __ctrl

        End Function

        Public Sub __DataBinding__control276(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)


            ' The amount is formatted with the current culture, so the label's decimal separator
            ' follows the server's culture setting.
            __ctrl.Text = Global.System.Convert.ToString(Container.DataItem("Amount"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Creates hdfsurgerybillamt, a hidden input that holds the row amount next to the visible
        ''' label.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control277() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.Attributes("type") = "hidden"


            __ctrl2.ID = "hdfsurgerybillamt"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control277

            Return __ctrl

        End Function

        Public Sub __DataBinding__control277(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Hidden values are written with the current culture, so any script that reads them
            ' back as numbers has to expect that culture's decimal separator.
            __ctrl.Value = Global.System.Convert.ToString(Container.DataItem("AMOUNT"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Creates hdfDiscamt1; its handler fills it from the row's SRN_THEARDIS column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control278() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.Attributes("type") = "hidden"


            __ctrl2.ID = "hdfDiscamt1"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control278

            Return __ctrl

        End Function

        Public Sub __DataBinding__control278(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            __ctrl.Value = Global.System.Convert.ToString(Container.DataItem("SRN_THEARDIS"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Creates hdfDiscamt2; its handler fills it from the row's SRN_OPERDIS column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control279() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.Attributes("type") = "hidden"


            __ctrl2.ID = "hdfDiscamt2"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control279

            Return __ctrl

        End Function

        Public Sub __DataBinding__control279(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            __ctrl.Value = Global.System.Convert.ToString(Container.DataItem("SRN_OPERDIS"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Creates hdfCoapymentamt1; its handler fills it from the row's SRN_OPERCOPAYAMT column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control280() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.Attributes("type") = "hidden"


            __ctrl2.ID = "hdfCoapymentamt1"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control280

            Return __ctrl

        End Function

        Public Sub __DataBinding__control280(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            __ctrl.Value = Global.System.Convert.ToString(Container.DataItem("SRN_OPERCOPAYAMT"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Creates hdfCoapymentamt2; its handler fills it from the row's SRN_THERCOPAYAMT column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control281() As System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

            Dim __ctrl2 As New System.Web.UI.HtmlControls.HtmlInputHidden()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2


            __ctrl2.Attributes("type") = "hidden"


            __ctrl2.ID = "hdfCoapymentamt2"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control281

            Return __ctrl

        End Function

        Public Sub __DataBinding__control281(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            __ctrl.Value = Global.System.Convert.ToString(Container.DataItem("SRN_THERCOPAYAMT"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub


        ''' <summary>
        ''' Opens the surgery row's tax cell with a bound style. It is built the same way as the
        ''' bill row's tax cell literal, with two static strings around one slot.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control282() As System.Web.UI.DataBoundLiteralControl

            Dim __ctrl2 As New System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl2.TemplateControl = Me
            __ctrl2.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
            __ctrl2.SetStaticString(1, "'>" & vbCrLf & "                                            ")

            AddHandler __ctrl2.DataBinding, AddressOf __DataBind__control282


            Return __ctrl2

        End Function

        Public Sub __DataBind__control282(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
            ' Uses the same test as the other tax cells: only the exact value N in hidTaxEnabled
            ' hides this cell.
            __ctrl.SetDataBoundString(0, Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 1%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))

        End Sub


        ''' <summary>
        ''' Creates lblSurTax, the surgery row's tax label, with the same class and style as the
        ''' amount label.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control283() As System.Web.UI.WebControls.Label
            Dim __ctrl As System.Web.UI.WebControls.Label

            Dim __ctrl2 As New System.Web.UI.WebControls.Label()
            __ctrl2.TemplateControl = Me
            __ctrl = __ctrl2

            __ctrl2.ApplyStyleSheetSkin(CType(Me, System.Web.UI.Page))


            __ctrl2.ID = "lblSurTax"

            __ctrl2.CssClass = "lblDecimal"

            __ctrl2.Attributes("Style") = "width: 93%;" & vbCrLf & "                                                text-align: right;"

            AddHandler __ctrl2.DataBinding, AddressOf __DataBinding__control283

            Return __ctrl

        End Function

        Public Sub __DataBinding__control283(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim __ctrl As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)

            Dim Container As System.Web.UI.WebControls.RepeaterItem
            Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)


            ' The surgery tax is shown as stored in TaxAmount, whereas the bill row's tax label is
            ' computed from two columns.
            __ctrl.Text = Global.System.Convert.ToString(Container.DataItem("TaxAmount"), System.Globalization.CultureInfo.CurrentCulture)

        End Sub



    End Class

End Namespace
