' Builds one page's buttons and hidden form fields, with one private factory function per control.
' Each factory creates a new control, stores it in the page field of the same name, sets its ID
' and attributes, and returns it to its caller. Storing the field first means page code reading
' that field works with the instance that was returned. The Button factories also apply the page's
' style sheet theme skin before their own settings. The hidden inputs start with no value, so
' anything they carry must be filled in by page code or client script before a postback returns
' it.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP

    Partial Public Class ip_approximatecalculation_aspx
        Inherits Global.IP_ApproximateCalculation

        ''' <summary>
        ''' The DebuggerNonUserCode attribute on this and every factory below makes a debugger
        ''' running Just My Code step over it. This factory builds btnAdvance, a server Button
        ''' hidden with CSS, so it renders in the markup but is not displayed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnAdvance() As Button
            ' Each call creates a fresh Button, so calling the factory a second time would point
            ' btnAdvance at a new control that has the same ID.
            Dim ctrl As Button = New Button()
            ' The field is assigned before any property is set, so the field and the return value
            ' are the same instance with the same settings.
            Me.btnAdvance = ctrl
            ' The skin is applied before the explicit settings below, so CssClass, AccessKey, Text
            ' and ToolTip set here win over any skin value for those properties.
            ctrl.ApplyStyleSheetSkin(Me)
            ' The server ID is the key that postback data and client script use to find the
            ' control; the rendered id can gain a prefix from the naming containers above it.
            ctrl.ID = "btnAdvance"
            ' Two CSS classes are applied, NewButton and nd, separated by a space.
            ctrl.CssClass = "NewButton nd"
            ' btnPharmacy and btnLab are also given access key R, so all three buttons render the
            ' same accesskey attribute, and the tooltip names the same Alt+R shortcut.
            ctrl.AccessKey = "R"
            ctrl.Text = " Search "
            ctrl.ToolTip = "Process [Alt+R]"
            ' The style is written as a raw attribute through IAttributeAccessor. The line break
            ' and indentation inside the string are only whitespace to the CSS parser, so display:
            ' none still applies. Hiding with CSS instead of Visible = False keeps the button's
            ' markup and id in the page.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;" & vbCrLf & "                                display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds btnPharmacy with the same class, text, tooltip, access key and hidden style as
        ''' btnAdvance; only the field and ID differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnPharmacy() As Button
            Dim ctrl As Button = New Button()
            Me.btnPharmacy = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ' The ID is the only thing separating this button from btnAdvance and btnLab when the
            ' page is posted back or searched by script.
            ctrl.ID = "btnPharmacy"
            ctrl.CssClass = "NewButton nd"
            ctrl.AccessKey = "R"
            ctrl.Text = " Search "
            ctrl.ToolTip = "Process [Alt+R]"
            ' The style string matches btnAdvance, including the embedded line break, and it hides
            ' the button the same way.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;" & vbCrLf & "                                display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds btnLab, the third hidden Search button with the shared R access key. A change to
        ''' any shared setting has to be made in all three of these factories to keep them alike.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnLab() As Button
            Dim ctrl As Button = New Button()
            Me.btnLab = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnLab"
            ctrl.CssClass = "NewButton nd"
            ctrl.AccessKey = "R"
            ctrl.Text = " Search "
            ctrl.ToolTip = "Process [Alt+R]"
            ' This style string is on one line with no line break. CSS reads it the same way as
            ' the multi-line strings above, so the button is hidden just like the other two.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px; display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds btload as a plain HTML input button, not a WebControls Button. No skin is
        ''' applied, and it has no UseSubmitBehavior setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtload() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            Me.btload = ctrl
            ctrl.ID = "btload"
            ' A type of button means a click does not submit the form by itself.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ' Value becomes the input's value attribute, which is the caption a browser shows on
            ' an input button. It is not seen here because the style below hides the input.
            ctrl.Value = "button"
            ' The attribute name is lower-case style, while the Button factories use Style. HTML
            ' attribute names are case-insensitive, so both hide the element the same way.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds btpay with the same settings as btload, so it is another hidden non-submitting
        ''' input that differs only in its field and ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtpay() As HtmlInputButton
            Dim ctrl As HtmlInputButton = New HtmlInputButton()
            Me.btpay = ctrl
            ctrl.ID = "btpay"
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "button")
            ctrl.Value = "button"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds btnAppClose, a skinned server Button captioned Back. It is the only button in
        ''' this class whose style has no display: none, so it is the one button shown.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlbtnAppClose() As Button
            Dim ctrl As Button = New Button()
            Me.btnAppClose = ctrl
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "btnAppClose"
            ctrl.CssClass = "NewButton"
            ctrl.Text = "Back"
            ' Setting UseSubmitBehavior to True renders the button as input type="submit", so the
            ' browser's own form submission causes the postback. With False, it would render as
            ' type="button" and post back through a generated script call.
            ctrl.UseSubmitBehavior = True
            ctrl.ToolTip = "Back"
            ' The size matches the hidden buttons, but with no display rule the button stays
            ' visible.
            CType(ctrl, IAttributeAccessor).SetAttribute("Style", "height: 30px; width: 100px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds hidPtNo as a WebControls HiddenField. It renders an input of type hidden whose
        ''' value is sent with each postback and loaded back into Value on the server. No Value is
        ''' set here, so the field starts with none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidPtNo() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hidPtNo = ctrl
            ctrl.ID = "hidPtNo"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfIpNo and the HiddenField factories that follow it, up to hidSelPtctype, use the same
        ''' pattern as hidPtNo: create the control, store it in the field, set the ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfIpNo() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hfIpNo = ctrl
            ctrl.ID = "hfIpNo"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfbilldate holds its value as a string, like any hidden input, so page code that wants a
        ''' date must convert it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfbilldate() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hfbilldate = ctrl
            ctrl.ID = "hfbilldate"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfOpNo is another plain HiddenField with no initial value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfOpNo() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hfOpNo = ctrl
            ctrl.ID = "hfOpNo"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfInsured starts with no value, so page code reading it before anything is written gets
        ''' nothing back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfInsured() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hfInsured = ctrl
            ctrl.ID = "hfInsured"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidTaxReqd follows the same create, store and set-ID steps.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidTaxReqd() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hidTaxReqd = ctrl
            ctrl.ID = "hidTaxReqd"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidCopayBasedon is a HiddenField like the ones above, not an HtmlInputHidden like the
        ''' fields below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidCopayBasedon() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hidCopayBasedon = ctrl
            ctrl.ID = "hidCopayBasedon"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidSelPtctype is the last HiddenField; from here on the factories build HtmlInputHidden
        ''' controls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidSelPtctype() As HiddenField
            Dim ctrl As HiddenField = New HiddenField()
            Me.hidSelPtctype = ctrl
            ctrl.ID = "hidSelPtctype"
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds hfflag as an HtmlInputHidden from HtmlControls. Like HiddenField, it renders a
        ''' hidden input whose value posts back, but it exposes a ServerChange event where
        ''' HiddenField has ValueChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfflag() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfflag = ctrl
            ' The type attribute is set to hidden before the ID, which matches the control's own
            ' default type. Every HtmlInputHidden factory below repeats this step in the same
            ' order.
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfflag"
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts a run of hidden inputs named in sets of three: a base field, a Disc field and a
        ''' Gross field. Here the sets are for RoomRent, Advanceamt, General, Pharmacy, Surgery,
        ''' vsitAmt and service. Every one of them starts with no value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhftotRoomRent() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hftotRoomRent = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hftotRoomRent"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfDiscRoomRent is the Disc member of the RoomRent set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfDiscRoomRent() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfDiscRoomRent = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfDiscRoomRent"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfGrossRoomRent is the Gross member of the RoomRent set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfGrossRoomRent() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfGrossRoomRent = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfGrossRoomRent"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfTaxRoomRent is a fourth field that only the RoomRent set has; no other set here has a
        ''' Tax field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfTaxRoomRent() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfTaxRoomRent = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfTaxRoomRent"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfAdvanceamt starts the Advanceamt set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfAdvanceamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfAdvanceamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfAdvanceamt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfDiscAdvanceamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfDiscAdvanceamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfDiscAdvanceamt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfGrossAdvanceamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfGrossAdvanceamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfGrossAdvanceamt"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfgeneralbill is the base field of the General set; its Disc and Gross fields are named
        ''' GeneralAmt rather than generalbill.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfgeneralbill() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfgeneralbill = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfgeneralbill"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfDiscGeneralamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfDiscGeneralamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfDiscGeneralamt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfGrossGeneralamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfGrossGeneralamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfGrossGeneralamt"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfpharmacybill starts the Pharmacy set and uses the same bill and amt naming split as
        ''' the General set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfpharmacybill() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfpharmacybill = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfpharmacybill"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfDiscPharmacyamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfDiscPharmacyamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfDiscPharmacyamt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfGrossPharmacyamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfGrossPharmacyamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfGrossPharmacyamt"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfsurgerybill starts the Surgery set, with the same naming split.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfsurgerybill() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfsurgerybill = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfsurgerybill"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfDiscSurgeryamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfDiscSurgeryamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfDiscSurgeryamt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfGrossSurgeryamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfGrossSurgeryamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfGrossSurgeryamt"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfvsitAmt starts the vsitAmt set; the Disc and Gross fields keep this exact spelling in
        ''' their IDs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfvsitAmt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfvsitAmt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfvsitAmt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfDiscvsitAmt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfDiscvsitAmt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfDiscvsitAmt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfGrossvsitAmt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfGrossvsitAmt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfGrossvsitAmt"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfserviceamt starts the service set, whose Disc and Gross fields drop the amt suffix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfserviceamt() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfserviceamt = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfserviceamt"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfDiscservice() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfDiscservice = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfDiscservice"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfGrossservice() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfGrossservice = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfGrossservice"
            Return ctrl
        End Function

        ''' <summary>
        ''' hflabbilretun is a single hidden input outside the triple sets. Its ID spelling must
        ''' match exactly whatever looks it up.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhflabbilretun() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hflabbilretun = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hflabbilretun"
            Return ctrl
        End Function

        ''' <summary>
        ''' hfpharmacyBillretun is the matching single field for the pharmacy name, built the same
        ''' way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfpharmacyBillretun() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfpharmacyBillretun = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfpharmacyBillretun"
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts five hfCopay hidden inputs, one each for Visit, General, Pharmacy, Surgery and
        ''' Service. Each starts with no value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfCopayVisit() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfCopayVisit = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfCopayVisit"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfCopayGeneral() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfCopayGeneral = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfCopayGeneral"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfCopayPharmacy() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfCopayPharmacy = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfCopayPharmacy"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfCopaySurgery() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfCopaySurgery = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfCopaySurgery"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfCopayService() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfCopayService = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfCopayService"
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts three hidden inputs, hfnetcash, hfnetcheque and hfnetcard, each built the same
        ''' way as the fields above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfnetcash() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfnetcash = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfnetcash"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfnetcheque() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfnetcheque = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfnetcheque"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhfnetcard() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hfnetcard = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hfnetcard"
            Return ctrl
        End Function

        ''' <summary>
        ''' Starts the last three hidden inputs, hidPastry, hidPackageStatus and hidPackage. They
        ''' use the hid prefix but are HtmlInputHidden controls, not HiddenField.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidPastry() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidPastry = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidPastry"
            Return ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidPackageStatus() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidPackageStatus = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidPackageStatus"
            Return ctrl
        End Function

        ''' <summary>
        ''' hidPackage is the final factory. Like the others, it returns the control that is already
        ''' stored in its field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlhidPackage() As HtmlInputHidden
            Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
            Me.hidPackage = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            ctrl.ID = "hidPackage"
            Return ctrl
        End Function

    End Class

End Namespace
