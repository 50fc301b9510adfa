Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class ip_approximatecalculation_aspx
    Inherits Global.IP_ApproximateCalculation

    ''' <summary>
    ''' Builds the fixed footer bar as a server div and fills it with its children in render order.
    ''' The order of the AddParsedSubObject calls below is the order of the HTML output, so a
    ''' control moved in this list also moves on the page. The literal pieces between the controls
    ''' open and close table markup that only balances when taken together. The method is called
    ''' from __BuildControl__control11, which adds the returned div to the update panel's template
    ''' content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivFooterTools1() As HtmlGenericControl
        Dim footerDiv As HtmlGenericControl = New HtmlGenericControl("div")
        ' The page field is set before any child is built, so code that holds divFooterTools1
        ' reaches this same instance. Until the panel's template runs, the field is still Nothing.
        divFooterTools1 = footerDiv
        ' Setting TemplateControl ties the div to this page, so template-relative work such as
        ' resolving URLs uses the page as its context.
        footerDiv.TemplateControl = Me
        footerDiv.ID = "divFooterTools1"
        ' IAttributeAccessor.SetAttribute writes a raw attribute that renders exactly as given.
        ' The class and style attributes are set this way and not through typed properties.
        DirectCast(footerDiv, IAttributeAccessor).SetAttribute("class", "LGBorder")
        ' The style text has an embedded line break and indentation, which CSS treats as ordinary
        ' whitespace. The fixed position with bottom 0 keeps the bar at the bottom of the
        ' viewport. box-sizing border-box keeps width 100% plus 10px padding inside the viewport
        ' width, so the bar does not overflow it.
        DirectCast(footerDiv, IAttributeAccessor).SetAttribute("style", "background-color: rgb(240,240,240);" & vbCrLf & "                position: fixed; color: black; width: 100%; padding: 10px; bottom: 0px; box-sizing: border-box;")
        Dim chkAdvanceCtl As CheckBox
        Dim btpayCtl As HtmlInputButton
        Dim btnAppCloseCtl As Button
        ' These eight fields are HiddenField web controls, while the groups declared below are
        ' HtmlInputHidden. Both render as hidden inputs, but the two types expose different
        ' server-side APIs, so code-behind must use the type that matches each field.
        Dim hidPtNoCtl, hfIpNoCtl, hfbilldateCtl, hfOpNoCtl, hfInsuredCtl, hidTaxReqdCtl, hidCopayBasedonCtl, hidSelPtctypeCtl As HiddenField
        Dim btnRoomRentCtl As Button
        Dim hfflagCtl, hftotRoomRentCtl, hfDiscRoomRentCtl, hfGrossRoomRentCtl, hfTaxRoomRentCtl, hfAdvanceamtCtl, hfDiscAdvanceamtCtl, hfGrossAdvanceamtCtl, hfgeneralbillCtl, hfDiscGeneralamtCtl As HtmlInputHidden
        Dim btnServiceCtl As Button
        Dim hfGrossGeneralamtCtl, hfpharmacybillCtl, hfDiscPharmacyamtCtl, hfGrossPharmacyamtCtl, hfsurgerybillCtl, hfDiscSurgeryamtCtl, hfGrossSurgeryamtCtl, hfvsitAmtCtl, hfDiscvsitAmtCtl, hfGrossvsitAmtCtl As HtmlInputHidden
        Dim btnVisitCtl As Button
        Dim hfserviceamtCtl, hfDiscserviceCtl, hfGrossserviceCtl, hflabbilretunCtl, hfpharmacyBillretunCtl, hfCopayVisitCtl, hfCopayGeneralCtl, hfCopayPharmacyCtl, hfCopaySurgeryCtl, hfCopayServiceCtl As HtmlInputHidden
        Dim btnSurgeryCtl As Button
        Dim hfnetcashCtl, hfnetchequeCtl, hfnetcardCtl, hidPastryCtl, hidPackageStatusCtl, hidPackageCtl As HtmlInputHidden
        Dim btnAdvanceCtl, btnPharmacyCtl, btnLabCtl As Button
        Dim btloadCtl As HtmlInputButton
        ' Children are attached through the parser interface, which appends each one to the div's
        ' child collection in the order of the calls.
        Dim parser As IParserAccessor = footerDiv
        ' The opening markup in front of the first control comes from the page's string resource,
        ' not from an inline literal. The cells and rows it opens are closed by the inline
        ' literals that follow, so an edit on either side must keep the tags balanced.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(77426, 2669, True))
        chkAdvanceCtl = __BuildControlchkAdvance()
        parser.AddParsedSubObject(chkAdvanceCtl)
        ' The label's for attribute holds the fixed text chkAdvance. It links to the checkbox only
        ' while the checkbox renders with exactly that client id, so renaming the control means
        ' editing this literal as well.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <label for=""chkAdvance"" id=""lblForAdvance"">" & vbCrLf & "                                Exclude advance for Credit Patient</label>" & vbCrLf & "                        </td>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
        ' The action buttons from here down to btpay are added one after another. Each pair is
        ' separated by a whitespace literal, and that whitespace renders as a small gap between
        ' the inline buttons.
        btnRoomRentCtl = __BuildControlbtnRoomRent()
        parser.AddParsedSubObject(btnRoomRentCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        btnServiceCtl = __BuildControlbtnService()
        parser.AddParsedSubObject(btnServiceCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        btnVisitCtl = __BuildControlbtnVisit()
        parser.AddParsedSubObject(btnVisitCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        btnSurgeryCtl = __BuildControlbtnSurgery()
        parser.AddParsedSubObject(btnSurgeryCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        btnAdvanceCtl = __BuildControlbtnAdvance()
        parser.AddParsedSubObject(btnAdvanceCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        btnPharmacyCtl = __BuildControlbtnPharmacy()
        parser.AddParsedSubObject(btnPharmacyCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        btnLabCtl = __BuildControlbtnLab()
        parser.AddParsedSubObject(btnLabCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        ' btload and btpay are HtmlInputButton controls, so their server event is ServerClick.
        ' That name is the one the update panel triggers below use for them.
        btloadCtl = __BuildControlbtload()
        parser.AddParsedSubObject(btloadCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        btpayCtl = __BuildControlbtpay()
        parser.AddParsedSubObject(btpayCtl)
        ' This literal ends the button cell, row and left table, then opens a separate
        ' right-floated table. Only the close button goes into that table, which keeps it apart
        ' from the action buttons.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "                <table style=""float: right;"">" & vbCrLf & "                    <tr>" & vbCrLf & "                        <td>" & vbCrLf & "                            "))
        ' btnAppClose is a web Button, and its Click event is one of the update panel's registered
        ' async triggers.
        btnAppCloseCtl = __BuildControlbtnAppClose()
        parser.AddParsedSubObject(btnAppCloseCtl)
        ' After this literal closes the right-hand table, every remaining child is a hidden field.
        ' Hidden fields render no visible content, so their place in the div has no effect on
        ' layout, only on the order of inputs in the form.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                </table>" & vbCrLf & "                "))
        hidPtNoCtl = __BuildControlhidPtNo()
        parser.AddParsedSubObject(hidPtNoCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfIpNoCtl = __BuildControlhfIpNo()
        parser.AddParsedSubObject(hfIpNoCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfbilldateCtl = __BuildControlhfbilldate()
        parser.AddParsedSubObject(hfbilldateCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfOpNoCtl = __BuildControlhfOpNo()
        parser.AddParsedSubObject(hfOpNoCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfInsuredCtl = __BuildControlhfInsured()
        parser.AddParsedSubObject(hfInsuredCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hidTaxReqdCtl = __BuildControlhidTaxReqd()
        parser.AddParsedSubObject(hidTaxReqdCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hidCopayBasedonCtl = __BuildControlhidCopayBasedon()
        parser.AddParsedSubObject(hidCopayBasedonCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hidSelPtctypeCtl = __BuildControlhidSelPtctype()
        parser.AddParsedSubObject(hidSelPtctypeCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        ' From here on the hidden fields are HtmlInputHidden controls. They come in groups of
        ' amount, discount, gross and copay per billing category, followed by the net cash, cheque
        ' and card fields and the package fields.
        hfflagCtl = __BuildControlhfflag()
        parser.AddParsedSubObject(hfflagCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hftotRoomRentCtl = __BuildControlhftotRoomRent()
        parser.AddParsedSubObject(hftotRoomRentCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfDiscRoomRentCtl = __BuildControlhfDiscRoomRent()
        parser.AddParsedSubObject(hfDiscRoomRentCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfGrossRoomRentCtl = __BuildControlhfGrossRoomRent()
        parser.AddParsedSubObject(hfGrossRoomRentCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfTaxRoomRentCtl = __BuildControlhfTaxRoomRent()
        parser.AddParsedSubObject(hfTaxRoomRentCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfAdvanceamtCtl = __BuildControlhfAdvanceamt()
        parser.AddParsedSubObject(hfAdvanceamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfDiscAdvanceamtCtl = __BuildControlhfDiscAdvanceamt()
        parser.AddParsedSubObject(hfDiscAdvanceamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfGrossAdvanceamtCtl = __BuildControlhfGrossAdvanceamt()
        parser.AddParsedSubObject(hfGrossAdvanceamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfgeneralbillCtl = __BuildControlhfgeneralbill()
        parser.AddParsedSubObject(hfgeneralbillCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfDiscGeneralamtCtl = __BuildControlhfDiscGeneralamt()
        parser.AddParsedSubObject(hfDiscGeneralamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfGrossGeneralamtCtl = __BuildControlhfGrossGeneralamt()
        parser.AddParsedSubObject(hfGrossGeneralamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfpharmacybillCtl = __BuildControlhfpharmacybill()
        parser.AddParsedSubObject(hfpharmacybillCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfDiscPharmacyamtCtl = __BuildControlhfDiscPharmacyamt()
        parser.AddParsedSubObject(hfDiscPharmacyamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfGrossPharmacyamtCtl = __BuildControlhfGrossPharmacyamt()
        parser.AddParsedSubObject(hfGrossPharmacyamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfsurgerybillCtl = __BuildControlhfsurgerybill()
        parser.AddParsedSubObject(hfsurgerybillCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfDiscSurgeryamtCtl = __BuildControlhfDiscSurgeryamt()
        parser.AddParsedSubObject(hfDiscSurgeryamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfGrossSurgeryamtCtl = __BuildControlhfGrossSurgeryamt()
        parser.AddParsedSubObject(hfGrossSurgeryamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfvsitAmtCtl = __BuildControlhfvsitAmt()
        parser.AddParsedSubObject(hfvsitAmtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfDiscvsitAmtCtl = __BuildControlhfDiscvsitAmt()
        parser.AddParsedSubObject(hfDiscvsitAmtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfGrossvsitAmtCtl = __BuildControlhfGrossvsitAmt()
        parser.AddParsedSubObject(hfGrossvsitAmtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfserviceamtCtl = __BuildControlhfserviceamt()
        parser.AddParsedSubObject(hfserviceamtCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfDiscserviceCtl = __BuildControlhfDiscservice()
        parser.AddParsedSubObject(hfDiscserviceCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfGrossserviceCtl = __BuildControlhfGrossservice()
        parser.AddParsedSubObject(hfGrossserviceCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hflabbilretunCtl = __BuildControlhflabbilretun()
        parser.AddParsedSubObject(hflabbilretunCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfpharmacyBillretunCtl = __BuildControlhfpharmacyBillretun()
        parser.AddParsedSubObject(hfpharmacyBillretunCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfCopayVisitCtl = __BuildControlhfCopayVisit()
        parser.AddParsedSubObject(hfCopayVisitCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfCopayGeneralCtl = __BuildControlhfCopayGeneral()
        parser.AddParsedSubObject(hfCopayGeneralCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfCopayPharmacyCtl = __BuildControlhfCopayPharmacy()
        parser.AddParsedSubObject(hfCopayPharmacyCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfCopaySurgeryCtl = __BuildControlhfCopaySurgery()
        parser.AddParsedSubObject(hfCopaySurgeryCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfCopayServiceCtl = __BuildControlhfCopayService()
        parser.AddParsedSubObject(hfCopayServiceCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfnetcashCtl = __BuildControlhfnetcash()
        parser.AddParsedSubObject(hfnetcashCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfnetchequeCtl = __BuildControlhfnetcheque()
        parser.AddParsedSubObject(hfnetchequeCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hfnetcardCtl = __BuildControlhfnetcard()
        parser.AddParsedSubObject(hfnetcardCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hidPastryCtl = __BuildControlhidPastry()
        parser.AddParsedSubObject(hidPastryCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hidPackageStatusCtl = __BuildControlhidPackageStatus()
        parser.AddParsedSubObject(hidPackageStatusCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hidPackageCtl = __BuildControlhidPackage()
        parser.AddParsedSubObject(hidPackageCtl)
        ' The trailing whitespace literal only indents the closing tag of the div in the page
        ' source.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ' The div is returned fully populated, so the caller can add it as one child without any
        ' more setup.
        Return footerDiv
    End Function

    ''' <summary>
    ''' Fills the update panel's content template. CompiledTemplateBuilder calls this with the
    ''' template container as __ctrl. The method builds, in render order, four leading hidden
    ''' fields, then a summary div holding the filter row, result repeaters, grid and the payment
    ''' and bill-search areas, and then the two footer divs. Every build call stores its control in
    ''' the matching page field, so those fields are only populated once the template has been
    ''' instantiated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As Control)
        Dim hiddecimalcountCtl As HtmlInputHidden
        Dim txtFromCtl, txtPatientIDCtl, txtPatientNameCtl As HtmlInputText
        Dim lblnursingCtl As HtmlTableCell
        Dim txtNursingCtl As HtmlInputText
        Dim hdnNursingCtl, hidTaxEnabledCtl As HtmlInputHidden
        Dim btSearchCtl As HtmlInputButton
        Dim tdDrCtl As HtmlTableCell
        Dim txtdoctorCtl As HtmlInputText
        Dim hidDialogCtl, hdnDocodeCtl As HtmlInputHidden
        Dim btnSearchCtl As Button
        Dim btnClearCtl As HtmlButton
        Dim rptPatientDetailsCtl, rptApproximateCtl As Repeater
        Dim grddummyapproximateCtl As GridView
        Dim ptpaymentCtl, divPatientBillSerachCtl, divFooterToolsCtl, divFooterTools1Ctl As HtmlGenericControl
        Dim hdnIPBillRightsCtl, hdnDigitalBillCtl As HtmlInputHidden
        Dim titileCtl, divRightCloseButton11Ctl As HtmlGenericControl
        Dim ddlTypeCtl As DropDownList
        Dim chkFromCtl As HtmlInputCheckBox
        Dim txtDateFromCtl As HtmlInputText
        ' The parser wraps the container passed in, not a new control. Each instantiation of the
        ' template therefore fills whichever container the update panel supplies.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        hiddecimalcountCtl = __BuildControlhiddecimalcount()
        parser.AddParsedSubObject(hiddecimalcountCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        hidDialogCtl = __BuildControlhidDialog()
        parser.AddParsedSubObject(hidDialogCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        hdnIPBillRightsCtl = __BuildControlhdnIPBillRights()
        parser.AddParsedSubObject(hdnIPBillRightsCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        hdnDigitalBillCtl = __BuildControlhdnDigitalBill()
        parser.AddParsedSubObject(hdnDigitalBillCtl)
        ' SummaryDiv is opened as raw markup, so it has no server control or page field, and
        ' server code cannot reach it by ID. The div stays open until the literal just before
        ' divFooterTools.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""SummaryDiv"" style=""width: 100%; margin-top: 40px; box-sizing: border-box;" & vbCrLf & "                padding: 2px;"">" & vbCrLf & "                "))
        titileCtl = __BuildControltitile()
        parser.AddParsedSubObject(titileCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        divRightCloseButton11Ctl = __BuildControlDivRightCloseButton11()
        parser.AddParsedSubObject(divRightCloseButton11Ctl)
        ' A block of static markup taken from the page's string resource sits between the close
        ' button and the type dropdown. It opens the filter table that later inline literals
        ' continue.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80095, 472, True))
        ddlTypeCtl = __BuildControlddlType()
        parser.AddParsedSubObject(ddlTypeCtl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80567, 394, True))
        chkFromCtl = __BuildControlchkFrom()
        parser.AddParsedSubObject(chkFromCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        txtDateFromCtl = __BuildControltxtDateFrom()
        parser.AddParsedSubObject(txtDateFromCtl)
        ' The Upto label is placed between txtDateFrom and txtFrom. On the page, txtFrom therefore
        ' shows as the upper end of the date range, whatever its ID suggests.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                <label id=""lblTo"">" & vbCrLf & "                                    Upto</label>" & vbCrLf & "                                "))
        txtFromCtl = __BuildControltxtFrom()
        parser.AddParsedSubObject(txtFromCtl)
        ' The Patient ID and Patient Name captions are plain literal cells. Only the inputs placed
        ' inside them are server controls.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 5%;"">" & vbCrLf & "                                Patient ID" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        txtPatientIDCtl = __BuildControltxtPatientID()
        parser.AddParsedSubObject(txtPatientIDCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td style=""width: 7%;"">" & vbCrLf & "                                Patient Name" & vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        txtPatientNameCtl = __BuildControltxtPatientName()
        parser.AddParsedSubObject(txtPatientNameCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            "))
        ' lblnursing is built as a server HtmlTableCell and not as literal text. Code holding the
        ' page field can change this caption cell, while the cell that holds the nursing input is
        ' opened by the literal right after it.
        lblnursingCtl = __BuildControllblnursing()
        parser.AddParsedSubObject(lblnursingCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <td>" & vbCrLf & "                                "))
        txtNursingCtl = __BuildControltxtNursing()
        parser.AddParsedSubObject(txtNursingCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        hdnNursingCtl = __BuildControlhdnNursing()
        parser.AddParsedSubObject(hdnNursingCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        ' hidTaxEnabled sits in the same cell as the nursing input and its hidden field. Being
        ' hidden, it has no effect on the cell's layout.
        hidTaxEnabledCtl = __BuildControlhidTaxEnabled()
        parser.AddParsedSubObject(hidTaxEnabledCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        ' btSearch is an HtmlInputButton whose ServerClick is registered as an async trigger.
        ' btnSearch, added a few lines below, is a web Button registered through its Click event.
        btSearchCtl = __BuildControlbtSearch()
        parser.AddParsedSubObject(btSearchCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            "))
        ' tdDr is a server cell in the same way as lblnursing, so server code can reach the doctor
        ' caption cell through its field.
        tdDrCtl = __BuildControltdDr()
        parser.AddParsedSubObject(tdDrCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <td>" & vbCrLf & "                                "))
        txtdoctorCtl = __BuildControltxtdoctor()
        parser.AddParsedSubObject(txtdoctorCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
        hdnDocodeCtl = __BuildControlhdnDocode()
        parser.AddParsedSubObject(hdnDocodeCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        btnSearchCtl = __BuildControlbtnSearch()
        parser.AddParsedSubObject(btnSearchCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            </td>" & vbCrLf & "                            <td>" & vbCrLf & "                                "))
        btnClearCtl = __BuildControlbtnClear()
        parser.AddParsedSubObject(btnClearCtl)
        ' The resource-based literal ends the filter table and opens the markup that wraps the
        ' results area, which holds the two repeaters and the grid.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80961, 321, True))
        rptPatientDetailsCtl = __BuildControlrptPatientDetails()
        parser.AddParsedSubObject(rptPatientDetailsCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        rptApproximateCtl = __BuildControlrptApproximate()
        parser.AddParsedSubObject(rptApproximateCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    "))
        ' The grid is added after both repeaters, so it renders below them inside the same results
        ' wrapper.
        grddummyapproximateCtl = __BuildControlgrddummyapproximate()
        parser.AddParsedSubObject(grddummyapproximateCtl)
        ' This second resource block closes the results wrapper. ptpayment and
        ' divPatientBillSerach follow it as later children of SummaryDiv.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81282, 280, True))
        ptpaymentCtl = __BuildControlptpayment()
        parser.AddParsedSubObject(ptpaymentCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        divPatientBillSerachCtl = __BuildControldivPatientBillSerach()
        parser.AddParsedSubObject(divPatientBillSerachCtl)
        ' This literal closes SummaryDiv. The two footer divs are therefore its siblings and not
        ' its children, so the summary area's styling does not apply to them.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "            "))
        divFooterToolsCtl = __BuildControldivFooterTools()
        parser.AddParsedSubObject(divFooterToolsCtl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        ' divFooterTools1 is added last. Because its style is position fixed, where it sits in the
        ' markup does not change where it appears on screen.
        divFooterTools1Ctl = __BuildControldivFooterTools1()
        parser.AddParsedSubObject(divFooterTools1Ctl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
    End Sub

    ''' <summary>
    ''' Registers btnAppClose's Click as an asynchronous postback trigger for the panel. The update
    ''' panel looks up the control by this ID and the event by this name, so both strings must match
    ''' a real control and one of its events, or the trigger fails at run time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        trigger.ControlID = "btnAppClose"
        trigger.EventName = "Click"
        Return trigger
    End Function

    ''' <summary>
    ''' Trigger on the Click event of btnProcess. No control with that ID is built in this code, so
    ''' the lookup depends on a control of that ID existing elsewhere on the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        trigger.ControlID = "btnProcess"
        trigger.EventName = "Click"
        Return trigger
    End Function

    ''' <summary>
    ''' btload is an HtmlInputButton, so its trigger uses ServerClick. A Button control's Click
    ''' would not exist on that type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control321() As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        trigger.ControlID = "btload"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' Trigger for btpay's ServerClick, which matches btpay's type, HtmlInputButton.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        trigger.ControlID = "btpay"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' btSearch uses ServerClick because it is an HtmlInputButton. Its trigger sits next to the one
    ''' for btnSearch, a web Button, whose event is Click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        trigger.ControlID = "btSearch"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' btnSearch is a web Button, so its trigger's EventName is Click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        trigger.ControlID = "btnSearch"
        trigger.EventName = "Click"
        Return trigger
    End Function

    ''' <summary>
    ''' Adds the six async triggers to the panel's trigger collection, each built by its own method.
    ''' With conditional update mode, a listed event refreshes this panel's content through a
    ''' partial postback instead of a full page reload.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control318(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim appCloseTrigger As AsyncPostBackTrigger = __BuildControl__control319()
        __ctrl.Add(appCloseTrigger)
        Dim processTrigger As AsyncPostBackTrigger = __BuildControl__control320()
        __ctrl.Add(processTrigger)
        Dim loadTrigger As AsyncPostBackTrigger = __BuildControl__control321()
        __ctrl.Add(loadTrigger)
        Dim payTrigger As AsyncPostBackTrigger = __BuildControl__control322()
        __ctrl.Add(payTrigger)
        Dim btSearchTrigger As AsyncPostBackTrigger = __BuildControl__control323()
        __ctrl.Add(btSearchTrigger)
        Dim btnSearchTrigger As AsyncPostBackTrigger = __BuildControl__control324()
        __ctrl.Add(btnSearchTrigger)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        ' Creates the update panel and stores it in the page field UpdatePanel1 before it is
        ' configured.
        Dim panel As UpdatePanel = New UpdatePanel()
        UpdatePanel1 = panel
        ' The content is not built here. The template builder holds a delegate to
        ' __BuildControl__control11, and that method runs only when the panel instantiates its
        ' template. Until then, the fields for the controls inside the panel, including the footer
        ' controls, stay Nothing.
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control11))
        panel.ID = "UpdatePanel1"
        ' In Conditional mode the panel refreshes only on its triggers, on a postback from a child
        ' control while child triggers are on, or on an explicit Update call.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        ' Mono's UpdatePanel does not implement IAttributeAccessor; CObj makes the cast a run-time test.
        TryCast(CObj(panel), IAttributeAccessor)?.SetAttribute("style", "height: 100%;")
        ' The triggers go into the panel's own Triggers collection, so they apply only to this
        ' panel.
        __BuildControl__control318(panel.Triggers)
        Return panel
    End Function

    ''' <summary>
    ''' Builds btnPartbill as a plain input of type button, which does not submit the form on click.
    ''' Its inline style starts it with display none, and none of the panel triggers above refer to
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnPartbill() As HtmlInputButton
        Dim button As HtmlInputButton = New HtmlInputButton()
        btnPartbill = button
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnPartbill"
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        button.Value = "Part Bill"
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Part Bill")
        ' The style text has a line break and indentation, which CSS ignores. Float right with a
        ' 9% right margin places the button away from the right edge.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none; margin-right: 9%; float: right; height: 30px;" & vbCrLf & "            margin-top: 10px; width: 100px")
        Return button
    End Function

    ''' <summary>
    ''' btnExportExcel follows the same pattern as btnPartbill: a non-submitting input that starts
    ''' hidden and floats right, with a smaller right margin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnExportExcel() As HtmlInputButton
        Dim button As HtmlInputButton = New HtmlInputButton()
        btnExportExcel = button
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnExportExcel"
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        button.Value = "Export to Excel"
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "Click to Download as Excel")
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "display: none; margin-right: .5%; float: right;" & vbCrLf & "            height: 30px; margin-top: 10px;")
        Return button
    End Function

    ''' <summary>
    ''' Caption cell for the summary print row. The text is a literal child, so the cell has no ID
    ''' and no page field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            Summary Print" & vbCrLf & "                        "))
        Return cell
    End Function

    ''' <summary>
    ''' The print cell holds a raw div with id btnSummary, not a server button. A plain div raises
    ''' no server event, so any click behavior has to come from client script. The image path is
    ''' relative to the page's URL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        cell.VAlign = "middle"
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "cursor: pointer")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div id=""btnSummary"" class=""mouse-visible divprint "">" & vbCrLf & "                                <img src=""../img/print.png"" class=""ButtonImg"" />Print" & vbCrLf & "                            </div>" & vbCrLf & "                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the caption cell and then the print cell. The order of the calls sets the column order,
    ''' with the caption on the left.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control326(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControl__control327()
        __ctrl.Add(captionCell)
        Dim printCell As HtmlTableCell = __BuildControl__control328()
        __ctrl.Add(printCell)
    End Sub

    ''' <summary>
    ''' Builds the summary print row as a server HtmlTableRow stored in trSum. Only the row has an
    ''' ID, so server code that works with the row, rather than its unnamed cells, goes through
    ''' trSum.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltrSum() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        trSum = row
        row.TemplateControl = Me
        row.ID = "trSum"
        __BuildControl__control326(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Caption cell for the bill-wise detailed print row. It is built the same way as the summary
    ''' caption and likewise has no ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            Detailed Print(Bill Wise)" & vbCrLf & "                        "))
        Return cell
    End Function

    ''' <summary>
    ''' The print cell holds a raw div with id btnDetail, so clicks on it also need client script.
    ''' The summary print cell shares the same divprint class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Align = "center"
        cell.VAlign = "middle"
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "cursor: pointer")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <div id=""btnDetail"" class=""mouse-visible divprint"">" & vbCrLf & "                                <img src=""../img/print.png"" class=""ButtonImg"" />Print" & vbCrLf & "                            </div>" & vbCrLf & "                        "))
        Return cell
    End Function

    ''' <summary>
    ''' Caption cell first and print cell second, matching the column order of the summary row so
    ''' the two rows line up.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control329(ByVal __ctrl As HtmlTableCellCollection)
        Dim captionCell As HtmlTableCell = __BuildControl__control330()
        __ctrl.Add(captionCell)
        Dim printCell As HtmlTableCell = __BuildControl__control331()
        __ctrl.Add(printCell)
    End Sub

    ''' <summary>
    ''' Builds the detailed print row as trBillDetail in the same way as trSum. It is also bound to
    ''' this page and filled through its cells collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltrBillDetail() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        trBillDetail = row
        row.TemplateControl = Me
        row.ID = "trBillDetail"
        __BuildControl__control329(row.Cells)
        Return row
    End Function
End Class
End Namespace
