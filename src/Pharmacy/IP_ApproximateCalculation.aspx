<%@ Page Language="VB" AutoEventWireup="false" CodeFile="IP_ApproximateCalculation.aspx.vb"
    Inherits="IP_ApproximateCalculation" EnableEventValidation="false" %>

<html xmlns="http://www.w3.org/1999/xhtml" xmlns:sd="sd.xsd">
<head runat="server">
    <title>Untitled Page</title>
    <link href="../Include/css/styles.css" rel="stylesheet" type="text/css" />
    <link href="../Include/css/jquery.ui.datepicker.css" rel="stylesheet" type="text/css" />
    <link href="../Include/css/ip_approximatecalculation.css" rel="stylesheet" type="text/css" />
    <link href="../Include/css/loi.css" rel="stylesheet" type="text/css" />
    <link href="../Include/css/op_consultationnew.css" rel="stylesheet" type="text/css" />
    <link href="../Include/css/op_bill.css" rel="stylesheet" type="text/css" />
    <link href="../Include/css/modes.css" rel="stylesheet" type="text/css" media="print" />
    <link href="../Include/css/bootstrap.min.css" rel="stylesheet" type="text/css" />
    <link href="../Include/css/popbox.css" rel="stylesheet" type="text/css" />
    <script src="../Include/js/jquery-1.7.1.min.js" type="text/javascript"></script>
    <script src="../Include/js/jquery-ui.min.js" type="text/javascript"></script>
    <script src="../Include/js/modes.js" type="text/javascript" language="javascript"></script>
    <script language="javascript" type="text/javascript" src="../Include/js/Menu.js"></script>
    <script language="javascript" type="text/javascript" src="../Include/js/emr.js"></script>
    <script language="javascript" type="text/javascript">

        $(document).ready(function () {
            AssignCurrentTab('liBilling');
        });
</script>
</head>
<body>
    <form id="form1" runat="server">
    <div id="masterdiv">
        <div style="z-index: 5000;" id="divAlert" runat="server">
        </div>
        <div id="divMessage" enableviewstate="false" runat="server"  visible="false" style="z-index: 1300;" />
        <div id="pageTopHeader">
            <uc1:PageTopHeader runat="server" ID="pageTopHeader1" />
           
        </div>
        <div id="pnlfloat" style="z-index: 130; position: absolute; width: 100%; top: 1px;" >
         <uc1:PageTopHeader runat="server" ID="PageTopHeader12" />
        </div>
          <div id="divScrollContent" runat="server"  style="overflow:auto;overflow-x:hidden;">
        <div id="pnlMainContent" style="margin-top: 4px; height: auto; overflow: auto !important;
            overflow-x: hidden; width: 100%; vertical-align: top;">
            <div class="containerNew">
                <div class="ui-state-default ui-corner-all pharmacypaddingTop">
                    <div style="float: left">
                        <div id="divheader" runat="server" class="paddingcls text-left headerleft">
                        </div>
                          <div id="divheader2" runat="server" class="paddingcls text-left textSearch" visible="false">
                        </div>
                         <div class="lblPatientCustom oneBasestyclsbtn marleft80" id="btnPrintPharmacy" runat="server" onserverclick="btnPrintPharmacy_Click"  visible="false">
                            <ul class="tag">
                                <li class="fa p-r-2 fa-print"></li>
                                <li class="p-l-1">Print</li>
                            </ul>
                        </div> 
                    </div>
                    <div id="divconsultationNew" style="float: right;" runat="server">
                        <div class="text-center consulatationsave" id="btnNo" runat="server">
                            <ul class="tag p-t-1">
                                NO</ul>
                        </div>
                        <div class="text-center consulatationsave" id="btnYes" runat="server">
                            <ul class="tag p-t-1">
                                YES</ul>
                        </div>
                    </div>
                </div>
                <br />
                 <div class="patientPharmacy-applyWrapper  modal-content" id="divBill" runat="server">
                    <div class="containerCommonStyle" id="containerCommonStyle10">
                        <div style="padding: 10px">
                            <div id="pnlCancelBill">
                                <asp:Repeater runat="server" ID="rptGeneralBill" Visible="false">
                                    <HeaderTemplate>
                                        <table class="fullwidth">
                                            <tr>
                                                <th style="width: 8%; text-align: right; vertical-align: central" class="p-r-3">
                                                    Total
                                                </th>
                                                <th style="width: 1%; text-align: right;">
                                                    <%#Convert.ToString(FormatNumber(dblnetItem, CInt(hiddecimalcount.Value), TriState.True, TriState.UseDefault, TriState.False), System.Globalization.CultureInfo.CurrentCulture)%>
                                                </th>
                                                <th style="width: 1%; text-align: right;">
                                                    0.00
                                                </th>
                                            </tr>
                                        </table>
                                    </HeaderTemplate>
                                    <ItemTemplate>
                                <tr>
                                    <td style="width: 1%;">
                                        <%# Container.ItemIndex + 1 %>
                                    </td>
                                    <td style="width: 1%;">
                                        <%# Container.DataItem("BM_NO") %>
                                        <input type="hidden" id="hdnTotalRefundAmount" value='<%# Container.DataItem("BMN_MRETAMT") %>' />
                                        <input type="hidden" runat="server" id="hdnbillnumber" value='<%# Container.DataItem("bmn_no") %>' />
                                    </td>
                                    <td style="width: 1%; text-align: right;">
                                        <asp:Label runat="server" ID="lblbilldate" Text='<%# Eval("BMD_DATE", "{0:dd/MMM/yyyy}") %>'></asp:Label>
                                        <input type="hidden" runat="server" id="hdnamountPaid" value='<%# Container.DataItem("AMOUNT") %>' />
                                        <input type="hidden" runat="server" id="hdnallBalance" value='<%# Container.DataItem("BMN_ALLBALAMT") %>' />
                                    </td>
                                    <td style="width: 1%; text-align: right;">
                                        <asp:Label runat="server" ID="lblDocName" Text='<%# Container.DataItem("DOC_NAME") %>'></asp:Label>
                                        <input type="hidden" runat="server" id="hdnDiscAmt" value='<%# Container.DataItem("BMN_DISAMT") %>' />
                                        <input type="hidden" runat="server" id="hdnCopay" value='<%# Container.DataItem("RPN_TOTCOPAYMENT") %>' />
                                        <input type="hidden" runat="server" id="hdnFinalPtPayable" value='<%# Container.DataItem("RPN_FINALPTPAYABLE") %>' />
                                    </td>
                                    <td style="width: 1%; text-align: right;">
                                        <asp:Label runat="server" ID="lblrefundamt" CssClass="lblDecimal" Style="width: 93%; text-align: right;"
                                            Text='<%# FormatNumber(Container.DataItem("BMN_MRETAMT"), CInt(hiddecimalcount.Value), TriState.UseDefault, TriState.UseDefault, TriState.False) %>'></asp:Label>
                                    </td>
                                    <td style="width: 1%; text-align: right;">
                                        <asp:Label runat="server" ID="lblPblNet" CssClass="lblDecimal" Style="width: 93%; text-align: right;"
                                            Text='<%# FormatNumber(Container.DataItem("AMOUNT"), CInt(hiddecimalcount.Value), TriState.UseDefault, TriState.UseDefault, TriState.False) %>'></asp:Label>
                                        <input type="hidden" runat="server" id="hdnGross" value='<%# Container.DataItem("BMN_GRAMT") %>' /><input type="hidden" id="hfcess" value='<%# Container.DataItem("BMN_CESSCH") %>' /><asp:Label runat="server" ID="lblTax" CssClass="lblDecimal" Style="width: 93%; text-align: right;"
                                            Text='<%# Container.DataItem("BMN_SALETAXCH") %>'></asp:Label>
                                        <input type="hidden" runat="server" id="hdnSalesTax" value='<%# Container.DataItem("BMN_SALETAXCH") - Container.DataItem("TAXRET") %>' />
                                    </td>
                                </tr>
                            </ItemTemplate>
                                    <FooterTemplate>
                                    </tbody>
                                <tr>
                                    <td runat="server" id="tdAmount" style="width: 7%;" align="left">
                                        Total
                                    </td>
                                    <td style="width: 1%;">
                                    </td>
                                    <td style="width: 1%;">
                                    </td>
                                    <td runat="server" id="tdBalance" style="width: 8%;" align="right">
                                        <asp:Label runat="server" ID="lblnetItem" Style="width: 93%; text-align: right;"></asp:Label>
                                    </td>
                                    <td runat="server" id="tdTax" align="right" style='<%# IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 8%;") %>'>
                                        <asp:Label runat="server" ID="lblTottax" Style="width: 93%; text-align: right;"></asp:Label>
                                    </td>
                                </tr>
                                </table>
                            </FooterTemplate>
                                </asp:Repeater>
                                <asp:Repeater runat="server" ID="rptPharmacyBill">
                                    <HeaderTemplate>
                                <table id="tblPharmacyBill" style="margin-top: 1px;" width="100%" border="0" class="CommonTable"
                                    cellspacing="0" cellpadding="5">
                                    <thead>
                                        <tr>
                                            <th width="1%">
                                                Sl#
                                            </th>
                                            <th width="1%">
                                                Bill#
                                            </th>
                                            <th width="10%">
                                                Date
                                            </th>
                                            <th width="10%">
                                                Doctor
                                            </th>
                                            <th style="width: 10%; text-align: right;">
                                                Refund Amount
                                            </th>
                                            <th style="width: 1%; text-align: right;">
                                                Amount
                                            </th>
                                            <th style='<%# IIf(hidTaxEnabled.Value = "N", "Display:none", "width: 1%; text-align: right;") %>'>
                                                Tax Amount
                                            </th>
                                        </tr>
                                    </thead>
                            </HeaderTemplate>
                                    <ItemTemplate>
                                <body>
                                    <tr>
                                        <td style="width: 1%;">
                                            <%# Container.ItemIndex + 1 %>
                                        </td>
                                        <td style="width: 1%;">
                                            <%# Container.DataItem("BM_NO") %>
                                        </td>
                                        <td style="width: 1%;">
                                            <%# Container.DataItem("BMD_DATE") %>
                                        </td>
                                        <td style="width: 1%;">
                                            <%# Container.DataItem("DOC_NAME") %>
                                        </td>
                                        <td style="width: 10%; text-align: right;">
                                            <asp:Label runat="server" ID="lblrefundamt" CssClass="lblDecimal" Style="width: 93%;
                                                text-align: right;" Text='<%# FormatNumber(Container.DataItem("BMN_MRETAMT"), CInt(hiddecimalcount.Value), TriState.UseDefault, TriState.UseDefault, TriState.False) %>'></asp:Label>
                                        </td>
                                        <td style="width: 1%; text-align: right;">
                                            <asp:Label runat="server" ID="lblPblNet" CssClass="lblDecimal" Style="width: 93%;
                                                text-align: right;" Text='<%# FormatNumber(Container.DataItem("AMOUNT"), CInt(hiddecimalcount.Value), TriState.UseDefault, TriState.UseDefault, TriState.False) %>'></asp:Label>
                                            <input type="hidden" runat="server" id="hdfpharmacybillamt" value='<%# Container.DataItem("AMOUNT") %>' />
                                            <input type="hidden" runat="server" id="hdfDiscAmt" value='<%# Container.DataItem("BMN_DISAMT") %>' />
                                            <input type="hidden" runat="server" id="hdfCopay" value='<%# Container.DataItem("RPN_TOTCOPAYMENT") %>' />
                                            <input type="hidden" runat="server" id="fdfReturnAmt" value='<%# Container.DataItem("BMN_MRETAMT") %>' />
                                            <input type="hidden" runat="server" id="hdfgross" value='<%# Container.DataItem("BMN_GRAMT") %>' />
                                            <input type="hidden" runat="server" id="hfcess" value='<%# Container.DataItem("BMN_CESSCH") %>' />
                                            <input type="hidden" runat="server" id="hfFinalPtPayable" value='<%# Container.DataItem("RPN_FINALPTPAYABLE") %>' />
                                            <input type="hidden" runat="server" id="hfsalestax" value='<%# Container.DataItem("BMN_SALETAXCH") - Container.DataItem("TAXRET") %>' />
                                        </td>
                                    </tr>
                                    </ItemTemplate>
                                    <FooterTemplate>
                                        </tbody>
                                        <tr>
                                            <td class="p-r-3" style="text-align: right;">
                                                Net Amount
                                            </td>
                                            <td style="width: 1%; text-align: right;">
                                                <div id="divNetamount" runat="server">
                                                </div>
                                            </td>
                                           
                                        </tr>
                             </table>
                                    </FooterTemplate>
                                </asp:Repeater>
                                <br />
                            </div>
                        </div>
                    </div>
                </div>
                <div class="PharmacyInstructionWrapper" id="divFinalapprovedamt" runat="server">
                    <div class="containerCommonStyle" id="ContainerCommonStyle3">
                        <div style="padding: 10px">
                            <div>
                                <div class="formFloatLeft">
                                    <div class="formFloatLeft" id="divApprovedamttitle">
                                        <b>Approved Refund Amount :</b></div>
                                    <div class="formFloatLeft" style="margin-left:5px;" id="divApprovedamt" runat="server">
                                    </div>
                                    <div class="formFloatReset paddingCls">
                                    </div>
                                </div>
                                <div class="formFloatRightps">
                                    <div class="formFloatLeft">
                                    </div>
                                    <div class="formFloatLeft">
                                    </div>
                                    <div class="formFloatLeft">
                                        <div class="lblPatientCustom oneBasestyclsbtn" id="btnpendingInstruction" runat="server"
                                            onserverclick="btnpendingInstruction_serverclick">
                                            <ul class="tag">
                                                <li class="fa p-r-2 fa-eject"></li>
                                                <li class="p-l-1">Pending</li>
                                            </ul>
                                        </div>
                                    </div>
                                    <div class="formFloatLeft">
                                        <div class="lblPatientCustom oneBasestyclsbtn" id="btnConfirm" runat="server" onserverclick="btnConfirm_serverclick">
                                            <ul class="tag">
                                                <li class="fa p-r-2 fa-sign-in"></li>
                                                <li class="p-l-1">Confirm</li>
                                            </ul>
                                        </div>
                                    </div>
                                    <div class="formFloatLeft">
                                        <div class="lblPatientCustom oneBasestyclsbtn" id="btnCancel" runat="server" onserverclick="btnCancel_serverclick">
                                            <ul class="tag">
                                                <li class="fa p-r-2 fa-times"></li>
                                                <li class="p-l-1">Cancel</li>
                                            </ul>
                                        </div>
                                    </div>
                                    <div class="formFloatReset paddingCls">
                                    </div>
                                </div>
                                <div class="formFloatRightps">
                                    <div class="formFloatLeft" id="showreason" runat="server">
                                        <div class="formFloatLeft">
                                            <b>ReasonType :</b>
                                        </div>
                                        <div class="formFloatLeft">
                                            <asp:DropDownList ID="ddlReasontype" CssClass="DropDown" runat="server" AppendDataBoundItems="True">
                                                <asp:ListItem Value="00" Selected="True">--select--</asp:ListItem>
                                            </asp:DropDownList>
                                        </div>
                                    </div>
                                </div>
                                <div class="formFloatReset paddingCls">
                                </div>

                            </div>
                            <br />
                            <br />
                            <div id="divview" runat="server" class="printArea-table" style="margin-left: 0%;">
                            </div>
                            <div class="formFloatReset paddingCls">
                            </div>
                        </div>
                    </div>
                </div>
            </div>
        </div>
        </div>
         <div id="footer" style="margin-top: 2px; vertical-align: top;">
            <uc1:OPFooter ID="oPFooter1" runat="server" />
        </div>
    </div>
    <input type="hidden" id="hdnOpIpcount" runat="server" value="OP" />
    <input type="hidden" runat="server" id="hidTaxEnabled" value="N" />
    </form>
    <div id="divAaa">
    </div>
    <asp:HiddenField runat="server" ID="hdnSummaryData" />
    <asp:HiddenField ID="hidTariffAllowed" runat="server" Value="" ClientIDMode="Static" />
</body>
</html>
