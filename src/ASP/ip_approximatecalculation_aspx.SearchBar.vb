Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' This flag is shared by every instance of the page class. Only the first instance constructed
    ''' loads the string resource and the file dependency list; later instances skip that work and
    ''' reuse the shared fields.
    ''' </summary>
    Private Shared __initialized As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' The path is set on every instance, outside the one-time block, because it is
        ' per-instance state rather than shared state.
        AppRelativeVirtualPath = "~/IP_ApproximateCalculation.aspx"
        ' The flag is set only after both shared fields are assigned. If ReadStringResource or
        ' GetWrappedFileDependencies throws, the flag stays False and the next instance tries
        ' again.
        If Not __initialized Then
            __stringResource = ReadStringResource()
            __fileDependencies = GetWrappedFileDependencies(New String() {"~/IP_ApproximateCalculation.aspx"})
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic wiring of page event handlers by method name. A handler
    ''' such as Page_Load in the base class runs only if it is attached explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Builds the page title element holding the fixed text "Approximate Calculation"; its only
    ''' caller is __BuildControlHead1, which places it inside the head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlTitle
        Dim title As HtmlTitle = New HtmlTitle()
        Dim parser As IParserAccessor = title
        parser.AddParsedSubObject(New LiteralControl("Approximate Calculation"))
        Return title
    End Function

    ''' <summary>
    ''' The head is filled in render order: the meta charset literal, then the title from
    ''' __BuildControl__control2, then the script include. Moving these AddParsedSubObject calls
    ''' reorders the emitted head markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim head As HtmlHead = New HtmlHead("head")
        ' The page field is assigned before the ID and children are set, so code that reads Head1
        ' works with the same instance that is returned here.
        Head1 = head
        head.ID = "Head1"
        Dim title As HtmlTitle
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"" />" & vbCrLf & "    "))
        title = __BuildControl__control2()
        parser.AddParsedSubObject(title)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script src=""Js/ApproximateCalculation.js"" type=""text/javascript""></script>" & vbCrLf))
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim manager As ScriptManager = New ScriptManager()
        ScriptManager1 = manager
        manager.ID = "ScriptManager1"
        ' AsyncPostBackTimeout is measured in seconds, so 3600 lets a partial postback run for up
        ' to one hour before the client stops waiting.
        manager.AsyncPostBackTimeout = 3600
        Return manager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div class=""divLoadStatus"">" & vbCrLf & "                Processing.. Please Wait..." & vbCrLf & "            </div>" & vbCrLf & "        "))
    End Sub

    ''' <summary>
    ''' The progress panel's content is built only when ASP.NET instantiates the template. At that
    ''' point it calls __BuildControl__control4 with the container to fill, and that method adds the
    ''' static "Processing.. Please Wait..." div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivLoadMessage() As UpdateProgress
        Dim progress As UpdateProgress = New UpdateProgress()
        divLoadMessage = progress
        progress.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control4))
        progress.ID = "divLoadMessage"
        Return progress
    End Function

    ''' <summary>
    ''' Each hidden input built in this file follows the same pattern: it is stored in its page
    ''' field, given the hidden type and then its ID. Its value is posted back with the form, which
    ''' a Label's text is not.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhiddecimalcount() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hiddecimalcount = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hiddecimalcount"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidDialog() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidDialog = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidDialog"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnIPBillRights() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnIPBillRights = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnIPBillRights"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnDigitalBill() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnDigitalBill = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnDigitalBill"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltitile() As HtmlGenericControl
        Dim titleDiv As HtmlGenericControl = New HtmlGenericControl("div")
        titile = titleDiv
        titleDiv.ID = "titile"
        ' The title div is a server control with an ID, so code can reach it through the titile
        ' field, while the class attribute only styles it.
        DirectCast(titleDiv, IAttributeAccessor).SetAttribute("class", "TitleDisplay")
        Dim parser As IParserAccessor = titleDiv
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    Approximate Calculation" & vbCrLf & "                "))
        Return titleDiv
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDivRightCloseButton11() As HtmlGenericControl
        Dim closeDiv As HtmlGenericControl = New HtmlGenericControl("div")
        DivRightCloseButton11 = closeDiv
        closeDiv.ID = "DivRightCloseButton11"
        ' The close area is pinned with fixed positioning to the top right corner, 4px from the
        ' edge and 15 by 20 pixels. The image inside has a plain HTML id, btnDialogClose, so it is
        ' not a server control and can be reached only from client markup or script.
        DirectCast(closeDiv, IAttributeAccessor).SetAttribute("style", "position: fixed; top: 0px;" & vbCrLf & "                    right: 4px; width: 15px; height: 20px; border-bottom-color: white; border-bottom-width: 1px;" & vbCrLf & "                    background-color: rgb(211, 71, 27);")
        Dim parser As IParserAccessor = closeDiv
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <img src=""../Img/whiteclose.png"" id=""btnDialogClose"" style=""margin-left: -3px;"" title=""Close"">" & vbCrLf & "                "))
        Return closeDiv
    End Function

    ''' <summary>
    ''' Each option posts back its short value code rather than its text: "P", "N", "D", "PW" or
    ''' "A". The display text can change without affecting code that reads SelectedValue, but
    ''' changing a value code will.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(New ListItem("Patient Wise", "P"))
        __ctrl.Add(New ListItem("Nurstation Wise", "N"))
        __ctrl.Add(New ListItem("Doctor Wise", "D"))
        __ctrl.Add(New ListItem("Patient/Wise", "PW"))
        __ctrl.Add(New ListItem("Account Statement", "A"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlType() As DropDownList
        Dim list As DropDownList = New DropDownList()
        ddlType = list
        ' The skin is applied before the ID and other properties are set, so any property assigned
        ' after this call overrides the skin's value for that property.
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddlType"
        ' The list is rendered disabled, so the user cannot change it from the page. No selection
        ' is set here, so the first item, "P", is the one shown, and browsers do not submit a
        ' disabled select.
        list.Enabled = False
        list.Width = New Unit(150, UnitType.Pixel)
        __BuildControl__control12(list.Items)
        Return list
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkFrom() As HtmlInputCheckBox
        Dim check As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkFrom = check
        DirectCast(check, IAttributeAccessor).SetAttribute("type", "checkbox")
        check.ID = "chkFrom"
        DirectCast(check, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return check
    End Function

    ''' <summary>
    ''' This field and txtFrom below differ in one way: this one is also Disabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtDateFrom() As HtmlInputText
        Dim text As HtmlInputText = New HtmlInputText("text")
        txtDateFrom = text
        text.ID = "txtDateFrom"
        DirectCast(text, IAttributeAccessor).SetAttribute("readonly", "readonly")
        DirectCast(text, IAttributeAccessor).SetAttribute("placeholder", "DD/MM/YYYY")
        ' MaxLength 10 matches the "DD/MM/YYYY" pattern exactly: 2 + 1 + 2 + 1 + 4 = 10
        ' characters.
        text.MaxLength = 10
        DirectCast(text, IAttributeAccessor).SetAttribute("style", "width: 63px;")
        ' readonly already blocks typing. Disabled additionally stops browsers from posting the
        ' field, so txtDateFrom, unlike txtFrom, sends no value back on submit.
        text.Disabled = True
        Return text
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtFrom() As HtmlInputText
        Dim text As HtmlInputText = New HtmlInputText("text")
        txtFrom = text
        text.ID = "txtFrom"
        DirectCast(text, IAttributeAccessor).SetAttribute("readonly", "readonly")
        DirectCast(text, IAttributeAccessor).SetAttribute("placeholder", "DD/MM/YYYY")
        text.MaxLength = 10
        DirectCast(text, IAttributeAccessor).SetAttribute("style", "width: 63px;")
        Return text
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtPatientID() As HtmlInputText
        Dim text As HtmlInputText = New HtmlInputText("text")
        txtPatientID = text
        text.ID = "txtPatientID"
        DirectCast(text, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        DirectCast(text, IAttributeAccessor).SetAttribute("autocomplete", "off")
        text.MaxLength = 10
        ' autofocus is a boolean HTML attribute, so an empty value is enough; the attribute's
        ' presence is what takes effect.
        DirectCast(text, IAttributeAccessor).SetAttribute("autofocus", "")
        Return text
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtPatientName() As HtmlInputText
        Dim text As HtmlInputText = New HtmlInputText("text")
        txtPatientName = text
        text.ID = "txtPatientName"
        DirectCast(text, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        DirectCast(text, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' Names are capped at 35 characters in the browser. Longer input can only arrive if
        ' something bypasses the form field.
        text.MaxLength = 35
        Return text
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblnursing() As HtmlTableCell
        ' The label cell is a server control with an ID, unlike the surrounding plain markup, so
        ' code can reach it through the lblnursing field. tdDr below is built the same way.
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        lblnursing = cell
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width: 7%;")
        cell.ID = "lblnursing"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                Nursing Station" & vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtNursing() As HtmlInputText
        Dim text As HtmlInputText = New HtmlInputText("text")
        txtNursing = text
        text.ID = "txtNursing"
        DirectCast(text, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        Return text
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnNursing() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnNursing = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnNursing"
        Return hidden
    End Function

    ''' <summary>
    ''' hidTaxEnabled drives the service grid's tax columns. When the grid is data-bound, a value of
    ''' exactly "N" hides the tax cells in the header, the rows and the footer, so this value must
    ''' be set before binding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidTaxEnabled() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hidTaxEnabled = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidTaxEnabled"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtSearch() As HtmlInputButton
        Dim button As HtmlInputButton = New HtmlInputButton()
        btSearch = button
        button.ID = "btSearch"
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        ' btSearch is hidden with display none and typed as a plain button. It never submits the
        ' form by itself, and the user cannot click it.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltdDr() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        tdDr = cell
        cell.ID = "tdDr"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                Doctor" & vbCrLf & "                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtdoctor() As HtmlInputText
        Dim text As HtmlInputText = New HtmlInputText("text")
        txtdoctor = text
        text.ID = "txtdoctor"
        DirectCast(text, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        Return text
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnDocode() As HtmlInputHidden
        Dim hidden As HtmlInputHidden = New HtmlInputHidden()
        hdnDocode = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnDocode"
        Return hidden
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnSearch() As Button
        Dim button As Button = New Button()
        btnSearch = button
        ' The skin is applied first, so the CSS class, access key, text and tooltip set afterwards
        ' win over skin values. Because this is a server Button, clicking it submits the form.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "btnSearch"
        button.CssClass = "NewButton nd"
        ' "R" is the key behind the "[Alt+R]" in the button text; changing one without the other
        ' makes the label misleading.
        button.AccessKey = "R"
        button.Text = " Search [Alt+R]"
        button.ToolTip = "Search"
        DirectCast(button, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;")
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnClear() As HtmlButton
        Dim button As HtmlButton = New HtmlButton()
        btnClear = button
        button.ID = "btnClear"
        DirectCast(button, IAttributeAccessor).SetAttribute("title", " Clear")
        DirectCast(button, IAttributeAccessor).SetAttribute("accesskey", "C")
        ' The button is typed as "button", so Clear does not submit the form, unlike btnSearch.
        ' Its accesskey "C" matches the "[Alt+C]" in its text.
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "width: 100px; height: 30px;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    Clear [Alt+C]"))
        Return button
    End Function

    ''' <summary>
    ''' Emits the opening of tblPatientDetails and its ten header columns, whose widths add up to
    ''' 95%. Only the table tag and thead are written here; the markup that follows this header must
    ''' supply the rows and close the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <table id=""tblPatientDetails"" class=""CommonTable"" width=""100%"" border=""0"" cellspacing=""0"" cellpadding=""5"">" & vbCrLf &
            "                                <thead>" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                                        <th width=""5%"">Sl#</th>" & vbCrLf &
            "                                        <th width=""10%"">Patient No</th>" & vbCrLf &
            "                                        <th width=""20%"">Name</th>" & vbCrLf &
            "                                        <th width=""10%"">IP Date</th>" & vbCrLf &
            "                                        <th width=""10%"">Mobile</th>" & vbCrLf &
            "                                        <th width=""10%"">Bystander</th>" & vbCrLf &
            "                                        <th width=""10%"">Bed</th>" & vbCrLf &
            "                                        <th width=""10%"">Customer</th>" & vbCrLf &
            "                                        <th width=""5%"" style=""text-align: center;"">Insured</th>" & vbCrLf &
            "                                        <th width=""5%"">Select</th>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                </thead>" & vbCrLf &
            "                        "))
    End Sub
End Class
End Namespace
