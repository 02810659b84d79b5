<%@ Page Language="VB" AutoEventWireup="false" CodeFile="PharmacyParameter.aspx.vb" Inherits="Pharmacy_PharmacyParameter" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <meta http-equiv="Content-Type" content="text/html; charset=utf-8" />
    <meta content="width=device-width, initial-scale=1.0, maximum-scale=1.0, user-scalable=0" name="viewport" />
    <title>Ellíder :: Billing - Easy Billing Hosptial Management System</title>
    <link rel="shortcut icon" href="../Img/favicon.ico" />
    <link href="../css/EMRStyle.css" rel="stylesheet" type="text/css" />
    <link href="../CSS/EMRPatientRecord.css" rel="stylesheet" type="text/css" />
    <link href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet" />
    <script src="../jquery/jquery-1.8.2.min.js" type="text/javascript"></script>
    <script src="../jquery/jquery-1.5.1.min.js" type="text/javascript"></script>
    <script src="../jqueryui/js/jquery-ui-1.10.0.custom.js" type="text/javascript"></script>
    <link href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet"
        type="text/css" />
    <script type="text/javascript" src="js/BillingCommonJS.js"></script>
    <script type="text/javascript" src="js/PharmacyParameter.js"></script>
    <script type="text/javascript">
        if (window.history && window.history.pushState) {

            $(window).on('popstate', function () {
                var hashLocation = location.hash;
                var hashSplit = hashLocation.split("#!/");
                var hashName = hashSplit[1];

                if (hashName !== '') {
                    var hash = window.location.hash;
                    if (hash === '') {
                        window.history.pushState('forward', null, './#forward');

                        window.location.href = '../login.aspx';
                        return false;
                    }
                }
            });
        }
    </script>
    <style>
        input[type=checkbox] {
            margin-top: 8px;
            margin-bottom: 8px;
        }

        .bor {
            padding-bottom: 6px;
            color: #3d1919;
            border: 1px solid lightgray;
            border-radius: 2px;
        }
    </style>
</head>
<body>
    <div id="divPatientTitle" runat="server" class="TitleDisplay">
        Billing Parameter
    </div>
    <form id="form1" runat="server">
    <asp:ScriptManager runat="server" ID="ScriptManager1"></asp:ScriptManager>
    <asp:UpdatePanel runat="server" ID="UpdatePanel1">
           <ContentTemplate >
            <div>
                <div style=" overflow-y: auto;  font-size:smaller;" >
                    <table class="bor">
                        <tr>
                            <td style="width: 20%">
                                <input type="checkbox" id="chkPhc_Ptno_Req" runat="server" />
                                PTNo Required
                            </td>
                            <td style="width: 20%">
                                <input type="checkbox" id="chkPhc_Passreq" runat="server" />
                                Password Required
                            </td>
                            <td style="width: 20%">
                                <input type="checkbox" id="chkPhc_Cashtype" runat="server" class="chk" />
                                Cash Type
                            </td>
                            <td style="width: 20%">
                                <input type="checkbox" id="chkPhc_Samepttypebill" runat="server" />
                                same Pt Type Bill
                            </td>
                            <td style="width: 30%">
                                <input type="checkbox" id="chkPhc_Credittype" runat="server" class="chk" />
                                Credit Type
                            </td>
                        </tr>
                        <tr>
                            <td>
                                <input type="checkbox" id="chkPhc_Barcode" runat="server" />
                                Barcode
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Complitype" runat="server" class="chk" />
                                ComplimenType
                            </td>

                            <td>
                                <input type="checkbox" id="chkPhc_Nameedit" runat="server" />
                                NameEdit
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Ippatenttype" runat="server" class="chk" />
                                IP Patient Type
                            </td>
                            <td>
                                <input type="checkbox" id="chkHoc_Genericvalidation" runat="server" />
                                Generic Validation
                            </td>

                        </tr>
                        <tr>
                            <td>
                                <input type="checkbox" id="chkPhc_Opcredittype" runat="server" class="chk" />
                                OP Credit Type
                            </td>
                            <td>
                                <input type="checkbox" id="chkHoc_Pattype_Wise_Bill" runat="server" />
                                Patient Type wise Bill

                            </td>
                            <td colspan="3">
                                <input type="text" id="txtPhc_Creditbill_Rgcode" style="width: 45%"
                                    runat="server" />
                                                    <input type="hidden" id="hidRgCode" runat="server" />
                                                    <input type="hidden" id="hidValue1" runat="server" />
                                                    <input type="hidden" id="hidValue2" runat="server" />
                                                    <input type="hidden" id="hidValue3" runat="server" />
                                CRBILL DEFAULT COPY

                            </td>
                        </tr>
                        <tr>
                            <td colspan="2">
                                <input type="text" id="txtPhn_Salesexpirygraceday" style="width: 45%"
                                    runat="server" maxlength="3" />
                                Sales Expiry Grace Days
                            </td>
                            <td>
                                <input type="checkbox" id="chkMhc_Creditbillvalidation" runat="server" />
                                Cr Bill Validation
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Validinsurance_Check" runat="server" />
                                Valid Insurance Check
                            </td>
                            <td>
                                <input type="checkbox" id="chkGSTNet" runat="server" />
                                <label>GST Net</label>
                            </td>
                        </tr>
                        <tr>
                            <td>
                                <input type="text" id="txtTinNum" style="width: 75%;
                                                        text-align: left"
                                    runat="server" maxlength="50" onkeypress="return ValidAlphabet(event);" />
                                <label>Tin Num</label>
                            </td>
                            <td>
                                <input type="checkbox" id="chkGSTIP" runat="server" />
                                <label>GSTIP</label>
                            </td>
                        </tr>
                        <tr>

                            <td>
                                <asp:DropDownList runat="server" Width="280px" ID="Ddlipmrpcalcbased" ToolTip="InPatient MRP Calc. Based On" autocomplete="off" title="InPatient MRP Calc. Based On">
                                    <asp:ListItem Value="N">Org. MRP Itself</asp:ListItem>
                                    <asp:ListItem Value="P">Profit% Based</asp:ListItem>
                                    <asp:ListItem Value="S">Purchase Tax Based</asp:ListItem>
                                </asp:DropDownList>
                                <label>
                                    IP MRP Calc. Based On</label>
                            </td>

                            <td>
                                <input type="checkbox" id="ChkAllowlmrp" runat="server" />
                                <label>Allow LMRP</label>
                            </td>

                            <td>
                                <input type="checkbox" id="ChkBlockcrbillnonregpat" runat="server" />
                                <label>Block CR bill Non Regpat</label>
                            </td>
                            <td>
                                <input type="text" id="txtphRoom" runat="server" />
                                <label>Ph Room</label>
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Phwiseadvsettlement" runat="server" />
                                <label>Pharmacy Wise Advance Settlement</label>
                            </td>


                        </tr>
                        <tr>
                            <td>
                                <input type="checkbox" id="chkPhc_Stockinbill" runat="server" />
                                <label>Stock in Bill</label>
                            </td>
                            <td colspan="2">
                                <input type="checkbox" id="chkPhc_Bill_Pataddress" runat="server" />
                                <label>Patient Address Print in Bill</label>
                            </td>
                            <td>
                                <input type="checkbox" id="chkMhc_Nonptaddreq_Bill" runat="server" />
                                <label>Patient Address Required in Non Referrer Bill</label>
                            </td>


                            <td colspan="2">
                                <input type="checkbox" id="chkPhc_Batchselect" runat="server" />
                                <label>Batch Number Selection</label>
                            </td>
                        </tr>
                        <tr>
                            <td colspan="5"></td>

                            <td>
                                <input type="checkbox" id="chkAuto_Prescription" runat="server" />
                                <label>Auto Prescription</label>

                            </td>
                            <td colspan="2">
                                <asp:DropDownList ID="ddlPrescription_Port" runat="server">
                                    <asp:ListItem Text="LPT1" Value="lpt1"></asp:ListItem>
                                    <asp:ListItem Text="LPT2" Value="lpt2"></asp:ListItem>
                                    <asp:ListItem Text="LPT3" Value="lpt3"></asp:ListItem>
                                    <asp:ListItem Text="COM1" Value="com1"></asp:ListItem>
                                    <asp:ListItem Text="COM2" Value="com2"></asp:ListItem>
                                    <asp:ListItem Text="COM3" Value="com3"></asp:ListItem>
                                    <asp:ListItem Text="USB1" Value="usb001"></asp:ListItem>
                                    <asp:ListItem Text="USB2" Value="usb002"></asp:ListItem>
                                    <asp:ListItem Text="USB3" Value="usb003"></asp:ListItem>
                                </asp:DropDownList>
                            </td>
                            <td>
                                <input type="checkbox" id="chkPsc_Prescreqfrmbill" runat="server" />
                                <label>Prescription Required From BILL</label>

                            </td>
                        </tr>
                        <tr>
                            <td colspan="4"></td>
                            <td colspan="2">
                                <asp:DropDownList ID="ddlPsn_Prescriptionform" runat="server">
                                    <asp:ListItem Text="Common Half Laser" Value="97"></asp:ListItem>
                                    <asp:ListItem Text="Fernhill" Value="17"></asp:ListItem>
                                    <asp:ListItem Text="Meadowbank" Value="18"></asp:ListItem>
                                    <asp:ListItem Text="Custom" Value="100"></asp:ListItem>
                                </asp:DropDownList>
                                <input type="text" id="txtPrescription_Bw" style="width: 75%; text-align: right"
                                    runat="server" />
                                BW
                              <input type="text" id="txtPrescription_Fw" style="width: 75%; text-align: right"
                                  runat="server" />
                                FW
                        
                            </td>
                            <td colspan="3">
                                <asp:DropDownList AutoPostBack="true" runat="server" ID="ddlPhn_Billform" OnSelectedIndexChanged="ddlPhn_Billform_SelectedIndexChanged" Style="width: 90%">
                                    <asp:ListItem Text="1" Value="1"></asp:ListItem>
                                    <asp:ListItem Text="2" Value="2"></asp:ListItem>
                                    <asp:ListItem Text="3" Value="3"></asp:ListItem>
                                    <asp:ListItem Text="4" Value="4"></asp:ListItem>
                                    <asp:ListItem Text="5" Value="5"></asp:ListItem>
                                    <asp:ListItem Text="6" Value="6"></asp:ListItem>
                                    <asp:ListItem Text="Alderton" Value="7"></asp:ListItem>
                                    <asp:ListItem Text="Birchwood" Value="8"></asp:ListItem>
                                    <asp:ListItem Text="Cedarvale" Value="9"></asp:ListItem>
                                    <asp:ListItem Text="10" Value="10"></asp:ListItem>
                                    <asp:ListItem Text="11" Value="11"></asp:ListItem>
                                    <asp:ListItem Text="12" Value="12"></asp:ListItem>
                                    <asp:ListItem Text="13" Value="13"></asp:ListItem>
                                    <asp:ListItem Text="14" Value="14"></asp:ListItem>
                                    <asp:ListItem Text="Dunmore" Value="15"></asp:ListItem>
                                    <asp:ListItem Text="Elmstead" Value="16"></asp:ListItem>
                                    <asp:ListItem Text="Fernhill" Value="17"></asp:ListItem>
                                    <asp:ListItem Text="Glenbrook" Value="18"></asp:ListItem>
                                    <asp:ListItem Text="Hollins" Value="19"></asp:ListItem>
                                    <asp:ListItem Text="Ivybridge Ayurveda" Value="20"></asp:ListItem>
                                    <asp:ListItem Text="Juniper" Value="21"></asp:ListItem>
                                    <asp:ListItem Text="Kestrel" Value="22"></asp:ListItem>
                                    <asp:ListItem Text="Larkspur" Value="23"></asp:ListItem>
                                    <asp:ListItem Text="Maplewood" Value="24"></asp:ListItem>
                                    <asp:ListItem Text="Northgate" Value="25"></asp:ListItem>
                                    <asp:ListItem Text="Oakridge" Value="28"></asp:ListItem>
                                    <asp:ListItem Text="Pinecrest" Value="29"></asp:ListItem>
                                    <asp:ListItem Text="Quarrybank" Value="33"></asp:ListItem>
                                    <asp:ListItem Text="Redcliff" Value="31"></asp:ListItem>
                                    <asp:ListItem Text="Stonebridge" Value="32"></asp:ListItem>

                                    <asp:ListItem Text="Thornbury" Value="34"></asp:ListItem>
                                    <asp:ListItem Text="Upton" Value="35"></asp:ListItem>
                                    <asp:ListItem Text="Thornbury(2)" Value="36"></asp:ListItem>
                                    <asp:ListItem Text="Valebrook" Value="38"></asp:ListItem>
                                    <asp:ListItem Text="Ivybridge Hitech" Value="37"></asp:ListItem>
                                    <asp:ListItem Text="Yarrowfield" Value="43"></asp:ListItem>
                                    <asp:ListItem Text="Dunmore(Dosage)" Value="42"></asp:ListItem>
                                    <asp:ListItem Text="Ashgrove" Value="45"></asp:ListItem>
                                    <asp:ListItem Text="Bramley" Value="44"></asp:ListItem>
                                    <asp:ListItem Text="Ivybridge Laser" Value="46"></asp:ListItem>
                                    <asp:ListItem Text="Clearwater" Value="48"></asp:ListItem>
                                    <asp:ListItem Text="Dovecote" Value="49"></asp:ListItem>
                                    <asp:ListItem Text="Eastwick" Value="52"></asp:ListItem>
                                    <asp:ListItem Text="Common Laser" Value="99"></asp:ListItem>
                                    <asp:ListItem Text="Redcliffcsd" Value="98"></asp:ListItem>
                                    <asp:ListItem Text="Common Half Laser" Value="97"></asp:ListItem>
                                    <asp:ListItem Text="Optical Shop" Value="96"></asp:ListItem>
                                    <asp:ListItem Text="Foxley" Value="53"></asp:ListItem>
                                    <asp:ListItem Text="Kestrel SALES TAX" Value="26"></asp:ListItem>
                                    <asp:ListItem Text="Greystone" Value="54"></asp:ListItem>
                                    <asp:ListItem Text="Hawthorn" Value="55"></asp:ListItem>
                                    <asp:ListItem Text="Custom" Value="100"></asp:ListItem>
                                    <asp:ListItem Text="Alderton FWC" Value="60"></asp:ListItem>
                                     <asp:ListItem Text="Kingsley" Value="95"></asp:ListItem>
                                    <asp:ListItem Text="Lindenfield" Value="94"></asp:ListItem>


                                </asp:DropDownList>
                                                            </td>
                                                            <td style="width: 25%; display: none;">
                                <input type="text" id="txtPsn_Back" style="width: 25%; text-align: right"
                                    runat="server" />
                                                            </td>
                                                            <td style="width: 25%; display: none;">
                                <input type="text" id="txtPsn_Forw" style="width: 25%; text-align: right"
                                    runat="server" />
                                forw

                            </td>
                        </tr>
                        <tr>
                            <td colspan="5"></td>

                            <td>
                                <input type="checkbox" id="chkPhc_Preprint" runat="server" />
                                                            </td>
                                                            <td id="tdColor1" runat="server">
                                                                Color Print
                                                            </td>
                                                            <td id="tdColor2" runat="server">
                                                                <input type="checkbox" id="chkPhc_Colorprint" runat="server" />
                                                            </td>
                            <td>
                                <input type="checkbox" id="chkInsPrint" runat="server" />
                                <label>Prescription Preprint </label>

                            </td>
                            <td colspan="2">
                                <input type="checkbox" id="chkQmanagtoken" runat="server" />
                                <label>Queue Management</label>


                            </td>
                            <td>
                                <input id="txtPsn_Totbilltocken" runat="server"
                                    type="text" maxlength="4" style="text-align: right;" />

                                <label>Total Bill Token</label>

                            </td>
                            <td>
                                <input id="txtPsn_Currentblltken" runat="server"
                                    type="text" maxlength="4" style="text-align: right;" />
                                <label>Current Bill Token</label>

                            </td>

                        </tr>
                    </table>
                </div>
                <!-- Tab 2 Contents -->
                <div id="tab_2_contents" runat="server" class="tab_contents">
                    <table class="bor">
                        <tr>
                            <td>
                                <input type="checkbox" id="chkPhc_Mretmark" runat="server" />
                                Medicine Return Mark
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Received" runat="server" />
                                Pharmacist Receive
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Ret_Tobilloutletonly" runat="server" />
                                Med Return to bill outlet only
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Default_Balanceprint" runat="server" />
                                Default Balance Entry Print
                            </td>
                            <td>
                                <input type="text" id="txtPhn_Mretnlimitdays" runat="server"
                                    style="width: 15%; text-align: right" />

                                Medicine Return Limit Days
                            </td>
                            <td>
                                <asp:DropDownList ID="ddlPhc_Mretorder" Style="width: 65%" runat="server">
                                    <asp:ListItem Text="Medicine Name" Value="N"></asp:ListItem>
                                    <asp:ListItem Text="Bill# Wise" Value="B"></asp:ListItem>
                                    <asp:ListItem Text="Entry Wise" Value="E"></asp:ListItem>
                                </asp:DropDownList><label>Mreturn Order </label>
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Nonstockableret" runat="server" />
                                Non Stockable Return

                            </td>

                        </tr>
                    </table>

                </div>
                                <!-- Tab 3 Contents -->
                                <div id="tab_3_contents" runat="server" class="tab_contents">
                    <table class="bor">
                        <tr>
                            <td>
                                <input type="checkbox" id="chkPhc_Catgreq_Storreq" runat="server" />
                                Category Required Store Requisition
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Multireq" runat="server" />
                                Ph. Multi Req.
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Outlet" runat="server" />
                                Outlet
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Listinindent" runat="server" />
                                List in Indent
                            </td>
                            <td>
                                <input type="text" id="txtOun_Strereqdays" runat="server" style="width: 15%; text-align: right" />
                                Store Requistion Days
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Directdeptissuemark" runat="server" />
                                Directdiss. Mark Main Stock
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Purrate_Deptret" runat="server" />
                                PurRate in Dept. Ret

                            </td>
                            <td>
                                <input type="checkbox" id="chkPsc_Reqselection" runat="server" />
                                StoreReq Selectionn Req

                            </td>
                            <td>
                                <input type="checkbox" id="chkAutorefresh_Penreq" runat="server" />
                                Auto Refresh Pending Request

                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Storereqaliasentry" runat="server" />
                                Store Requisition Alias Entry
                            </td>
                        </tr>
                    </table>
                </div>
                                <!-- Tab 4 Contents -->
                                <div id="tab_4_contents" runat="server" class="tab_contents">
                  <div>
                    <table class="bor">
                        <tr>
                            <td>
                                <asp:DropDownList ID="ddlPhc_Billno" Width="85%" runat="server">
                                    <asp:ListItem Text="Pharmacy Wise" Value="P"></asp:ListItem>
                                    <asp:ListItem Text="Counter Wise" Value="C"></asp:ListItem>
                                </asp:DropDownList>
                                <label>Billno </label>
                            </td>
                            <td>
                                <asp:DropDownList ID="ddlPsc_Bltype" Width="85%" runat="server">
                                    <asp:ListItem Text="Individual" Value="I"></asp:ListItem>
                                    <asp:ListItem Text="Cash & Credit" Value="C"></asp:ListItem>
                                    <asp:ListItem Text="All" Value="A"></asp:ListItem>
                                </asp:DropDownList>
                                <label>BL Type</label>

                            </td>
                            <td>
                                <input id="txtPsn_Lcshno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />

                                <label>L-Cash No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Mcshno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label >M-Cash No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Lcrdno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>L-Credit No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Mcrdno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>M-Credit No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Lcmpno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>L-Complimentry No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Mcmpno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>M-Complimentry No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Linpno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>L-Inpatient No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Minpno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>M-Inpatient No</label>

                            </td>

                        </tr>
                        <tr>
                            <td>
                                <input id="txtPhn_Streqno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>Store Request No</label>


                            </td>
                            <td>
                                <input id="txtPhn_Deptret" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>Dept Return No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Issno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>Issue No</label>

                            </td>
                            <td>
                                <input id="txtPhn_Medprod" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>Med.Production No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Stretno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>Store Return No</label>

                            </td>
                            <td>
                                <input id="txtPhn_Coll" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>Collection</label>

                            </td>
                            <td>
                                <input id="txtPsn_Damagno" class="advamnt" runat="server" maxlength="6" type="text" style="width: 65%;
                                                        text-align: left" onkeypress="return NumbersOnly(event);" />
                                <label>Damg/Exp No</label>

                            </td>
                            <td>
                                <input id="txtPsn_Pettyno" runat="server" maxlength="6" type="text" style="width: 65%; text-align: left" onkeypress="return NumbersOnly(event);" />
                                                </td>
                                            </tr>
                                        </table>
                                    </div>
                                </div>
                                <!-- Tab 5 Contents -->
                                <div id="tab_5_contents" runat="server" class="tab_contents" style="width: 100%;
                                    box-sizing: border-box;">
                    <table class="bor" >
                        <tr>
                             <td>
                                <input type="checkbox" id="chkUsc_Rights_Phwise" runat="server" />
                                User Rights Pharmacy Wise
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Single_Storeret" runat="server" />
                                Single Store Return
                            </td>
                          <td>
                                <input type="text" id="txtPhn_Expirylimitdays" runat="server"
                                    style="width: 15%" />


                                Expiry Limit Days
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Hideexpsupp" runat="server" />
                                Hide Expired Support

                            </td>
                            <td>
                                <input type="text" id="txtPsn_Cess" runat="server"
                                    style="width: 15%" />


                                Cess
                            </td>
                            <td>
                                <input type="checkbox" id="chkHoc_Webemr" runat="server" />
                                Web EMR Billing
                            </td>
                            <td>
                                <input type="checkbox" id="chkHoc_Phrateupdate_All" runat="server" />
                                Ph Rate Update in all Bills
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_List_Reordlvlitem" runat="server" />
                                List Reorder level Item
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Acceptdiscountcategory" runat="server" />
                                Accept Discount Category
                            </td>
                            <td>
                                <input type="checkbox" id="chkPhc_Acceptauthority" runat="server" />
                                Accept Authority
                            </td>
                            <td>
                                <input type="text" id="txtPhn_Crbilldefcopy" runat="server"
                                    style="width: 15%" />
                                Crbill Default Copy
                            </td>
                            <td>
                                <input type="checkbox" id="chkPsc_Print" runat="server" />
                                Print
                            </td>
                             <td>
                                <input type="checkbox" id="chkPhc_Sep_Cashcollection" runat="server" />
                                Separate CashCollection
                            </td>
                            <td>
                                <input type="checkbox" id="chkMhc_Stockadj_Physicalqty" runat="server" />
                                Purchase Mark Physical Quantity
                            </td>
                            <td>
                                <input type="checkbox" id="chkHoc_Listallphlabbills" runat="server" />
                                List All PhLab Bills
                            </td>
                            <td>
                                <input type="checkbox" id="chkStickerPrint" runat="server" />
                                StickerPrint
                            </td>
                            <td>
                                <input type="checkbox" id="chkHoc_Printlonglogo" runat="server" />
                                Print Long Logo
                            </td>
                            <td>
                                <input type="text" id="txtHoc_Cinnumber" runat="server"
                                    style="width: 85%" />
                                <label>(CIN) </label>
                            </td>
                            
                        </tr>
                         <tr>
                            <td>
                                <asp:DropDownList ID="ddlHoc_Nonptdefault_Ptcode" Width="89%" runat="server">
                                </asp:DropDownList><label>Non Patient Default Ptcode </label>
                            </td>
                            <td>
                                <input id="txtHoc_Erxurl" runat="server"
                                    maxlength="100" type="text" style="width: 85%" />
                                Erx URL
                            </td>
                            <td >
                                <input type="text" id="txtPhd_Cutoffdt" runat="server"
                                    style="width: 30%" />
                                CutOffDate
                            </td>
                            <td>
                                <asp:DropDownList ID="ddlPhn_Advform" Width="90%" runat="server">
                                    <asp:ListItem Text="Redcliff" Value="31"></asp:ListItem>
                                    <asp:ListItem Text="Ivybridge Laser" Value="46"></asp:ListItem>
                                    <asp:ListItem Text="Common Half Laser" Value="98"></asp:ListItem>
                                    <asp:ListItem Text="Custom" Value="100"></asp:ListItem>
                                </asp:DropDownList>
                                <label>ADV FORM</label>
                            </td>
                            <td>
                                <input type="checkbox" id="chkPcc_Roundall" runat="server" />
                                Round All
                            </td>
                            <td>
                                <asp:DropDownList ID="ddlPhc_Rndtype" Width="62%" runat="server">
                                    <asp:ListItem Text="Normal" Value="N"></asp:ListItem>
                                    <asp:ListItem Text="Backward" Value="B"></asp:ListItem>
                                    <asp:ListItem Text="Forward" Value="F"></asp:ListItem>
                                </asp:DropDownList>
                                <label>Round Type</label>

                            </td>
                            <td>
                                <input type="text" id="txtPhn_Round" runat="server"
                                    style="text-align: right; width: 20%" />
                                Round
                            </td>
                            <td>
                                <input type="text" maxlength="1" id="txtCrround" class="textbox"
                                    style="width:10%" runat="server" tabindex="3" />
                                CR Round
                            </td>
                            <td>
                                <textarea id="txtPhc_Footer" runat="server" cols="40" rows="7"></textarea>
                                <label>Bill Footer Format</label>
                            </td>
                        </tr>
                     
                    </table>
                </div>
                                <!-- Tab 6 Contents -->
                                <div id="tab_6_contents" runat="server" class="tab_contents">
                                    <div class="leftdiv " style="width: 100%; background-color: white;">
                                        <input type="hidden" id="hidDecimal" runat="server" />
                                        <input type="hidden" id="Hidden1" runat="server" />
                        <table class="bor">
                            <tr>
                                <td style="width: 25%">
                                    <input id="txtPcn_Cash" class="advamnt" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                                </td>
                                                <td>
                                                    <input id="txtPcn_Cash_Mret" class="advamnt" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                    CASH RET
                                </td>
                                <td style="width: 25%">
                                    <input id="txtPcn_Crdt" class="advamnt" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                                </td>
                                                <td>
                                                    <input id="txtPcn_Crdt_Mret" class="advamnt" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                    Cr Return
                                </td>
                            </tr>
                            <tr>
                                <td>
                                    <input id="txtPcn_Comp" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                                </td>
                                                <td>
                                                    <input id="txtPcn_Comp_Mret" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                    Comp Ret                 
                                </td>
                                <td>
                                    <input id="txtPcn_Ip" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                                </td>
                                                <td>
                                                    <input id="txtPcn_Ip_Mret" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                    Ip Return
                                </td>
                            </tr>
                            <tr>
                                <td>
                                    <input id="txtPsn_Lopno" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                                </td>
                                                <td>
                                                    <input id="txtPsn_Mopno" runat="server" maxlength="6" type="text"
                                        onkeypress="return NumbersOnly(event);" style="text-align: left" />
                                    M-outpatient No
                                </td>

                                <td>
                                    <asp:DropDownList ID="ddlPcc_Seperate" Width="30%" runat="server">
                                        <asp:ListItem Text="Individual" Value="I"></asp:ListItem>
                                        <asp:ListItem Text="Cash & Credit" Value="C"></asp:ListItem>
                                        <asp:ListItem Text="All" Value="A"></asp:ListItem>
                                    </asp:DropDownList>
                                    <label>Separate</label>
                                </td>
                                <td>
                                    <input type="text" id="txtPcn_Forward" runat="server"
                                        style="text-align: left; width: 45%" />
                                    <label>Forward</label>
                                    <input type="text" id="txtPcn_Backward" runat="server"
                                        style="text-align: left; width: 45%" />
                                                </td>
                                            </tr>
                                        </table>
                                    </div>
                                </div>
               <asp:Button runat="server" ID="btnSave" AccessKey="S" Text="Save [Alt+S]" Style="padding: 5px; height: 30px; width: 100px;"
                     CssClass="NewButton" />
            </div>
        </ContentTemplate>
    </asp:UpdatePanel>
    </form>
</body>
</html>
