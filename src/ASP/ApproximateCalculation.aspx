<%@ Page Title="Approximate Calculation" Language="VB" AutoEventWireup="false" CodeFile="ApproximateCalculation.aspx.vb" Inherits="IP_ApproximateCalculation" %>

<!DOCTYPE html>

<html>
<head id="Head1" runat="server">
    <meta http-equiv="Content-Type" content="text/html; charset=utf-8" />
    <title>Approximate Calculation</title>
    <link href="../css/EMRStyle.css" rel="stylesheet" type="text/css" />
    <link href="../css/FDStyle.css" rel="stylesheet" type="text/css" />
    <link href="../css/EMRPatientRecord.css" rel="stylesheet" type="text/css" />
    <link href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet"
        type="text/css" />
    <link href="../CSS/jquery-DT-pagination.css" rel="stylesheet" type="text/css" />
    <link href="../CSS/jquery-DT-pagination.css" rel="stylesheet" type="text/css" />
    <script src="../BootStrap/js/jquery.min.js" type="text/javascript"></script>
    <script src="../jqueryui/js/jquery-ui-1.10.0.custom.js" type="text/javascript"></script>
    <link href="../DataTable/Css/jquery.dataTables.css" rel="stylesheet" type="text/css" />
    <script src="../BootStrap/js/bootstrap.min.js" type="text/javascript"></script>
    <link href="../DataTable/ColReorder/css/dataTables.colReorder.css" rel="stylesheet"
        type="text/css" />
    <script src="../DataTable/Js/jquery.dataTables.js" type="text/javascript"></script>
    <script src="../jspdf/jspdf.js" type="text/javascript"></script>
    <script src="../jspdf/basic.js" type="text/javascript"></script>
    <script src="../DataTable/ColReorder/js/dataTables.colReorder.js" type="text/javascript"></script>
    <script src="../Js/dataTables.fixedHeader.js" type="text/javascript"></script>
    <script src="../BootStrap/js/jquery.mCustomScrollbar.concat.min.js" type="text/javascript"></script>
    <link href="../BootStrap/css/jquery.mCustomScrollbar.css" rel="stylesheet" type="text/css" />
    <link href="../Css/OPbalance.css" rel="stylesheet" type="text/css" />
    <script src="../Js/jquery.ui.dialog.js" type="text/javascript"></script>
    <script src="../Js/json3.min.js" type="text/javascript"></script>
    <script src="../Js/highcharts.js" type="text/javascript"></script>
    <script src="../Js/exporting.js" type="text/javascript"></script>
    <script src="../Js/grid.js" type="text/javascript"></script>

    <script type="text/javascript">

        $(document).ready(function () {
            var module = '<%=HttpUtility.JavaScriptStringEncode(Request("module"))%>';

            var ucode = '<%=Session("UserCode")%>';
                    var oucode = '<%=Session("OutletCode")%>';

                    if (('<%=HttpUtility.JavaScriptStringEncode(Request("Cmodule"))%>' == "NS") || ('<%=HttpUtility.JavaScriptStringEncode(Request("module"))%>' == "pharmacy") || ('<%=HttpUtility.JavaScriptStringEncode(Request("DirectEdit"))%>' == "edit")) {
            }
            else {
                if ('<%=HttpUtility.JavaScriptStringEncode(Request("CallFrom"))%>' == "AskDoctor") {
                }
                else if ('<%=HttpUtility.JavaScriptStringEncode(Request("module"))%>' == 'EMR') {
                }
                else if ('<%=HttpUtility.JavaScriptStringEncode(Request("CallFrom"))%>' == "IP") {
                }
                else if ('<%=HttpUtility.JavaScriptStringEncode(Request("CallFrom"))%>' == "hospital") {
                } else if ('<%=HttpUtility.JavaScriptStringEncode(Request("CallFrom"))%>' == "DischargeSummary") {
                }
            }

            var callFrom = '<%=HttpUtility.JavaScriptStringEncode(Request("CallFrom"))%>';

        });

    </script>
</head>
<body>
<form id="form1" runat="server">
    <asp:ScriptManager ID="ScriptManager1" runat="server" AsyncPostBackTimeout="3600">
    </asp:ScriptManager>
    <asp:UpdateProgress ID="divLoadMessage" runat="server">
        <ProgressTemplate>
            <div class="divLoadStatus">
                Processing.. Please Wait...
            </div>
        </ProgressTemplate>
    </asp:UpdateProgress>
    <input type="hidden" id="hiddecimalcount" runat="server" />
    <input type="hidden" id="hidDialog" runat="server" />
    <input type="hidden" id="hdnIPBillRights" runat="server" />
    <input type="hidden" id="hdnDigitalBill" runat="server" />
    <div class="Dialogmainblock1">
                <div id="titile" runat="server" class="TitleDisplay">
                    Approximate Calculation
                </div>
                <div id="DivRightCloseButton11" runat="server" style="position: fixed; top: 0px;
                    right: 4px; width: 15px; height: 20px; border-bottom-color: white; border-bottom-width: 1px;
                    background-color: rgb(211, 71, 27);">
                    <img src="../Img/whiteclose.png" id="btnDialogClose" style="margin-left: -3px;" title="Close">
                </div>
        <div class="Dialogmainblock">
            <table>
                <tr>
                    <td style="height: 10px;">
                    </td>
                </tr>
                <tr>
                    <td>
                        <table>
                            <tr>
                                <td style="width: 10%; ">
                                    <strong>Type</strong>
                                </td>
                                <td style="width: 15%;">
                                    <asp:DropDownList ID="ddlType" runat="server" Enabled="false" Width="150px">
                                        <asp:ListItem Text="Patient Wise" Value=P></asp:ListItem>
                                        <asp:ListItem Text="Nurstation Wise" Value=N></asp:ListItem>
                                        <asp:ListItem Text="Doctor Wise" Value=D></asp:ListItem>
                                        <asp:ListItem Text="Patient/Wise" Value=PW></asp:ListItem>
                                        <asp:ListItem Text="Account Statement" Value=A></asp:ListItem>
                                    </asp:DropDownList>
                                </td>
                                <td style="width: 5%;">
                                    <strong>From</strong>
                                </td>
                                <td style="width: 10%;">
                                    <input type="checkbox" id="chkFrom" runat="server" style="vertical-align: middle;" />
                                    <input id="txtDateFrom" runat="server" type="text" readonly="readonly" placeholder="DD/MM/YYYY"
                                        maxlength="10" style="width: 63px;" disabled="true" />
                                    <input id="txtFrom" runat="server" type="text" readonly="readonly" placeholder="DD/MM/YYYY" maxlength="10"
                                        style="width: 63px;" /></td>

                                <td style="width: 7%;  ">
                                    <strong>Patient ID</strong>
                                </td>
                                <td style="width: 7%; ">
                                    <input name="txtPatientID" type="text" id="txtPatientID" runat="server" style="width: 95%;" autocomplete="off"
                                        maxlength="10" autofocus />
                                </td>
                                  <td style="width: 10%;">
                                  <strong>Patient Name</strong>
                              </td>
                              <td style="width: 10%;">
                                  <input name="txtPatientName" type="text" id="txtPatientName" runat="server" style="width: 95%;" autocomplete="off"
                                      maxlength="35" />
                              </td>
                            <td style="width: 7%;" id="lblnursing" runat="server">
                                Nursing Station
                            </td>
                                      <td style="width: 15%;">
                                      <input type="text" id="txtNursing" style="width: 95%;" runat="server"
                                             />
                                  <input id="hdnNursing" type="hidden" runat="server" />   
                                      
                                  </td>
                                
                              <td style="width: 5%;">
                              <input id="hidTaxEnabled" type="hidden" runat="server" />
                              </td>
                              <td style="width: 3%;">
                                
                                        <input id="btSearch" type="button" runat="server" style="display: none;" />
                                  
                              </td>
                            <td id="tdDr" runat="server">
                                Doctor
                            </td>
                                   <td style="width: 15%;"> <input type="text" id="txtdoctor" runat="server" style="width: 95%;" 
                                             />
                                  <input id="hdnDocode" type="hidden" runat="server" />
                                  </td>
                                <td style="width: 7%;">                                  
                                            <asp:Button ID="btnSearch" runat="server" CssClass="NewButton nd"
                                            AccessKey="R" Text=" Search [Alt+R]" ToolTip="Search" 
                                            Style="height: 30px; width: 100px;"></asp:Button>                             
                                </td>
                                <td style="width: 5%;">
                                    <button id="btnClear" runat="server" title=" Clear" accesskey="C" type="button" class="NewButton"
                                        style="width: 100px; height: 30px;">
                                    Clear [Alt+C]</button>
                                </td>
                                <td style="width: 10%;">
                                </td>
                            </tr>
                        </table>
                    </td>
                </tr>
                <tr>
                    <td style="height: 5px;">
                    </td>
                </tr>
                <tr style="height: 420px;">
                    <td valign="top">
                        <table>
                            <tr>
                                <table style="width: 35%" id="Table1" class="Grid">
                                    <tr style="height: 25px;" class="dataheader">
                                        <td style="width: 7%;" id="ok">
                                            <input id="chkSelectAll" runat="server" type="checkbox" class="checkbox" />
                                        </td>
                                      
                                            <td style="width: 35%">
                                                   <div class="mDiv">
                                                    <div style="padding: 6px 6px 6px 0;">
                                                        Patient No
                                                        <div class="nBtnTxt">
                                                            <input id="Text1" type="text" class="txtFilter" />
                                                            <input id="Button2" type="reset" class="Btn" value="Reset" onclick="FilterReset_onclick2(3)"
                                                                title="Refresh">
                                                        </div>
                                                    </div>

                                                </div>    
                                                        </td>
                                          <td style="width: 30%;">
                                               <div class="mDiv">
                                                    <div style="padding: 6px 6px 6px 0;">
                                                       Patient Name
                                                        <div class="nBtnTxt">
                                                            <input id="patientnamesearch" type="text" class="txtFilter" />
                                                            <input id="Button3" type="reset" class="Btn" value="Reset" onclick="FilterReset_onclick2(3)"
                                                                title="Refresh">
                                                        </div>
                                                    </div>

                                                </div>   
                                            </td>
                                      <td style="width: 35%">
                                                   <div class="mDiv">
                                                    <div style="padding: 6px 6px 6px 0;">
                                                        DR NAME
                                                        <div class="nBtnTxt">
                                                            <input id="DrNameSearch" type="text" class="txtFilter" />
                                                            <input id="Button4" type="reset" class="Btn" value="Reset" onclick="FilterReset_onclick2(3)"
                                                                title="Refresh">
                                                        </div>
                                                    </div>

                                                </div>    
                                                        </td>
                                    </tr>
                                </table>
                                <table id="Table2" class="scroll" style="width: 21%;">
                                </table>
                            </tr>
                            <tr>
                                <table style="width: 35%;" id="Table3" class="Grid">
                                    <tr style="height: 25px;" class="dataheader">
                                        <td style="width: 7%;">
                                            <div id="chkSelectAll1">
                                            </div>
                                        </td>
                                        <td style="width: 35%">
                                        </td>
                                        <td style="width: 30%;">
                                        </td>
                                        <td style="width: 35%">
                                        </td>
                                    </tr>
                                </table>
                                <table id="Table4" class="scroll" style="width: 21%;">
                                </table>
                            </tr>
                            <tr>
                                <table style="width: 35%" id="Table5" class="Grid">
                                
                                    <tr style="height: 35px;" class="Gridheader">
                                        <td style="width: 5%;">
                                        </td>
                                        <td style="width: 64%; text-align: left;">
                                            <strong>Summary</strong>
                                        </td>
                                        <td style="width: 30%; text-align: right;">
                                            <strong>Amount</strong>
                                        </td>
                                        <td style="width: 1%;">
                                        </td>
                                    </tr>
                                </table>
                                <table id="Table6" class="scroll">
                                </table>
                                <table style="width: 100%;" id="Table7" class="Grid">
                                    <tr style="height: 25px;" class="dataheader">
                                    <td colspan="2" style="text-align: end;"></td>
                            <td style="text-align: end;width: 6%">
                            <div>
                                    <b>DayTotal: </b> 
                                   
                                    </div>
                            </td>
                            <td style="width: 5%"> <b><div id="daytotalappamount" style="text-align: center;">
                                </div></b>
                                   
                                    </td>
                            </tr>
                                    
                                </table>
                            </tr>
                             
                            <tr style="display:none">
                                <table style="width: 35%" id="Table8" class="Grid">
                                    <tr style="height: 35px;" class="dataheader">
                                        <td style="width: 10%;">
                                        </td>
                                        <td style="width: 40%; text-align: center;">
                                            <strong>Summary</strong>
                                        </td>
                                        <td style="width: 40%; text-align: right;">
                                            <strong>Total</strong>
                                        </td>
                                        <td>
                                           
                                        </td>
                                    </tr>
                                </table>
                                <table id="Table9" class="scroll">
                                </table>
                               <table style="width: 100%;display:none" id="Table10" class="Grid">
                                    <tr style="height: 25px;" class="dataheader">
                                    <td colspan="2" style="text-align: end;"></td>
                            <td style="text-align: end;width: 6%">
                            <div>
                                    <b>DayTotal: </b> 
                                    <div style="text-align: center;">
                                    <b><div id="daytotalappamount1">
                                </div></b>
                                    </div>
                                    </div>
                            </td>
                            <td style="width: 6%"></td>
                            </tr>
                                    
                                </table>
                            </tr>
                           
                        </table>
                    </td>
                    <td style="vertical-align: top;">
                        <table id="Table11" class="Grid" style="width: 35%; vertical-align: top;">
                           <tr style="height: 20px;" class="dataheader">
                                        <td style="vertical-align: top;">
                                            <input id="chkappSelectAll" type="checkbox" class="checkbox" />                                      
                                        </td>
                                        <td>
                                         
                                            <div class="mDiv">
                                                    <div style="padding: 6px 6px 6px 0;">
                                                        APP NAME
                                                        <div class="nBtnTxt">
                                                            <input id="text2" type="text" class="txtFilter" />
                                                            <input type="reset" class="Btn" value="Reset" onclick="FilterReset_onclick3(3)"
                                                                title="Refresh">
                                                        </div>
                                                    </div>

                                                </div>                                                       
                                                                                   </td>
                                        <td>
                                            
                                            <div class="mDiv">
                                                    <div style="padding: 6px 6px 6px 0;">
                                                        QTY
                                                        <div class="nBtnTxt">
                                                            <input id="Text4" type="text" class="txtFilter" />
                                                            <input type="reset" class="Btn" value="Reset" onclick="FilterReset_onclick3(3)"
                                                                title="Refresh">
                                                        </div>
                                                    </div>

                                                </div>                                            
                                                 </td>
                                        <td>
                                           
                                           
                                        </td>
                                        <td>
                                            
                                            <div class="mDiv">
                                                    <div style="padding: 6px 6px 6px 0;">
                                                        UNIT PRICE
                                                        <div class="nBtnTxt">
                                                            <input id="Text5" type="text" class="txtFilter" />
                                                            <input type="reset" class="Btn" value="Reset" onclick="FilterReset_onclick3(3)"
                                                                title="Refresh">
                                                        </div>
                                                    </div>

                                                </div>                                           
                                                    </td>
                                    </tr>

                        </table>
                        <table id="appTable" class="scroll" style="vertical-align: top;">
                        </table>
                        <table style="width: 90%;" id="Table12" class="Grid">
                        </table>
                    </td>
                </tr>
            </table>
        </div>
    </div>


    <script src="../BootStrap/js/jquery.dataTables.min.js" type="text/javascript"></script>
    <script src="../DataTable/Js/jquery.dataTables.rowGrouping.js" type="text/javascript"></script>
    
    <script src="../Js/ApproximateCalculation.js" type="text/javascript"></script>
</form>
</body>
</html>
