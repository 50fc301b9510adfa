<%@ Page Title="" Language="VB" MasterPageFile="~/EMR/iPetientMaster.master" AutoEventWireup="false" CodeFile="IP_ApproximateCalculation.aspx.vb" Inherits="IP_ApproximateCalculation" %>

<asp:Content ID="Content1" ContentPlaceHolderID="ContentPlaceHolder1" runat="Server">
    <div class="form_box">
        <div class="divgrid" style="overflow-y: auto;">
            <asp:UpdatePanel ID="UpdatePanel2" runat="server">
                <ContentTemplate>
                    <input type="hidden" class="inno" />
                    <input id="hidHavingAdv" class="hidHavingAdv" type="hidden" runat="server" />

                    <input id="hidCategoryID" type="hidden" value="" runat="server" />

                    <asp:Repeater ID="RptDetails" runat="server">
                        <HeaderTemplate>
                            <table id="tblFilter" class="dataGrid" rules="rows" cellspacing="0" cellpadding="3" border="1" style="width: 97%; border-left: none; border-right: none;">
                                <thead>
                                    <tr>
                                        <th scope="col" class="tdhalf" style="display: none; border-left: none; border-right: none;">CASE NO
                                        </th>
                                        <th scope="col" style="width: 10%; border-left: none; border-right: none;">BILL NO
                                        </th>
                                        <th scope="col" style="display: none">BDC NO
                                        </th>
                                        <th scope="col" style="width: 8%; display: none; border-left: none; border-right: none;">APPROX ADV
                                        </th>
                                        <th scope="col" style="width: 7%; border-left: none; border-right: none;">ADV REQ
                                        </th>
                                        <th scope="col" style="width: 8%; display: none; border-left: none; border-right: none;">NET AMT
                                        </th>
                                        <th scope="col" style="width: 7%; border-left: none; border-right: none;">BILL AMT
                                        </th>
                                        <th scope="col" style="border-left: none; width: 7%; border-right: none;">ADV AS PER IP REGISTR
                                        </th>
                                        <th scope="col" style="border-left: none; width: 7%; border-right: none;">ADV RECD DAILY CASH
                                        </th>
                                        <th scope="col" style="border-left: none; width: 8%; border-right: none;">TOTAL CREDIT
                                        </th>
                                        <th scope="col" style="border-left: none; width: 8%; border-right: none;">TOTAL CREDIT WITHOUT ADV
                                        </th>
                                    </tr>
                                </thead>
                        </HeaderTemplate>
                        <ItemTemplate>
                            <tbody>
                                <tr style="background-color: #F8F8F8">
                                    <td class="tdhalf" style="display: none;">
                                        <label>
                                            <%# Eval("CSE_NO")%>
                                        </label>
                                    </td>
                                    <td>
                                    <asp:Button runat="server" ID="btnBillnoOrgBlank" Text='<%# Eval("BILLNO")%>' OnClick="LoadDetails" BackColor="#F3EA6B" Visible="true"
                                        CssClass="btnclass" Style="width: 10%; padding: 2px; height: auto;" />

                                    <input id="hdbedno" type="hidden" runat="server" class="hdbedno" value='<%#Eval("BDC_NO")%>' />
                                    </td>
                                    <td style="text-align: right; display: none; width: 5%;" class="highlightTR">
                                        <%# iif(hiddecimalcount.value = 3, string.format("{0:f3}",Eval("AdvReq")),string.format("{0:f2}",Eval("AdvReq")))%>
                                        <input id="hidAdReq" type="hidden" runat="server" class="hidAdReq" value='<%#Eval("AdvReq")%>' />
                                    </td>
                                    <td style="text-align: right; width: 5%;" class="highlightTR">
                                        <%# iif(hiddecimalcount.value = 3, string.format("{0:f3}",Eval("Amount")),string.format("{0:f2}",Eval("Amount")))%>
                                        <input id="hidAmt" type="hidden" runat="server" class="hidAmt" value='<%#Eval("Amount")%>' />
                                    </td>
                                    <td style="text-align: right; width: 6%;" class="highlightTR WithAdv">
                                        <%# iif(hiddecimalcount.value = 3, string.format("{0:f3}",Eval("AdvanceAmount")),string.format("{0:f2}",Eval("AdvanceAmount")))%>
                                        <input id="hidAdv" type="hidden" runat="server" class="hidAdv" value='<%#Eval("AdvanceAmount")%>' />
                                    </td>
                                    <td style="text-align: right; width: 6%;" class="highlightTR WithoutAdv">
                                        <%# iif(hiddecimalcount.value = 3, string.format("{0:f3}",Eval("ExAdvanceAmount")),string.format("{0:f2}",Eval("ExAdvanceAmount")))%>
                                        <input id="hidExAdv" type="hidden" runat="server" class="hidExAdv" value='<%#Eval("ExAdvanceAmount")%>' />
                                    </td>
                                    <td style="text-align: right; width: 8%;" class="highlightTR WithAdv">
                                        <%# iif(hiddecimalcount.value = 3, string.format("{0:f3}",Eval("Balance")),string.format("{0:f2}",Eval("Balance")))%>
                                        <input id="hidBal" type="hidden" runat="server" class="hidBal" value='<%#Eval("Balance")%>' />
                                    </td>
                                    <td style="text-align: right; width: 8%;" class="highlightTR WithoutAdv">
                                        <%# iif(hiddecimalcount.value = 3, string.format("{0:f3}",Eval("BalanceWithoutAdv")),string.format("{0:f2}",Eval("BalanceWithoutAdv")))%>
                                        <input id="hidBalAdv" type="hidden" runat="server" class="hidBalAdv" value='<%#Eval("BalanceWithoutAdv")%>' />
                                    </td>
                                    <td style="margin-left: 3px; display: block; text-align: center; width: 5%;">
                                        <img class="btnclass NewButton" runat="server" style="padding: 2px;" visible='<%#iif(Eval("Balance")>0,true,false)%>' alt="Block" id="btnBlockIP" src="../img/block.png" title="IP Credit Blocking" />
                                        <input class="hdIpNumber" type="hidden" runat="server" id="hdIpNumber" value='<%#Eval("IP_NO")%>' />
                                        <input class="hdnInsured" type="hidden" runat="server" id="hdnInsured" value='<%#Eval("INSURED")%>' />
                                        <img class="btnclass NewButton" runat="server" style="padding: 2px;" alt="" id="btnPrint" src="../img/print.png" title="Print Details" />
                                        <img class="btnclass NewButton" runat="server" style="padding: 2px;
                                        width: 16px;" alt="" id="imgPayRequest" src="../img/Payment24.png" title="Payment Request" />
                                        <img class="btnclass NewButton Sendsms" runat="server" style="padding: 2px;
                                        width: 16px;" alt="" id="imgSendSms" src="../img/sms.png" title="Click To Send SMS" />
                                    </td>
                                </tr>
                            </tbody>

                        </ItemTemplate>
                        <FooterTemplate>
                            </table>
                        </FooterTemplate>
                    </asp:Repeater>
                </ContentTemplate>
              
            </asp:UpdatePanel>
        </div>
    </div>
</asp:Content>
