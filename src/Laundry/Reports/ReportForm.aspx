<%@ Page Language="VB" AutoEventWireup="false" CodeFile="ReportForm.aspx.vb" Inherits="Laundry_Reports_ReportForm" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>Laundry Reports</title>
    <link href="../../Css/StyleForms.css" type="text/css" rel="stylesheet" />
    <link href="../../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet" />
    <script src="../../AppScripts/common.js" type="text/javascript"></script>
    <script src="../../jqueryui/js/jquery-ui-1.10.0.custom.js" type="text/javascript"></script>
    <script src="../../AutoComplete/ICT.js" type="text/javascript"></script>
    <script src="../Script/ReportScriptNew.js?v=8" type="text/javascript"></script>
    <script language="javascript" type="text/javascript">

        function validate() {
            var Mindate = MinDate.split("/");
            var Maxdate = window.MaxDate.split("/");

            var newdate = new Date();
            var mm = newdate.getMonth() + 1;
            var dd = newdate.getDate();
            var yr = newdate.getFullYear();
            newdate = mm + "/" + dd + "/" + yr;

            var newdate = new Date(newdate);
            var frmdate = new Date(document.getElementById("txtfrm").value);
            var Mindate = new Date(Mindate[1] + "/" + Mindate[0] + "/" + Mindate[2]);
            var MaxDate = new Date(Maxdate[1] + "/" + Maxdate[0] + "/" + Maxdate[2]);
            if (document.getElementById("txtfrm").value == 0) {
                alertMessage('Select From Date');

                return false;
            }

            if (frmdate > newdate) {
                alertMessage('From Date should be less than or equal to today date');
                return false;

            }

            if (Mindate > frmdate) {
                alertMessage('From Date should be greater than or equal to ' + Mindate.getDate() + "-" + (Mindate.getMonth() + 1) + "-" + Mindate.getFullYear() + '');

                return false;
            }
            if (MaxDate < frmdate) {
                alertMessage('From Date should be less than or equal to ' + MaxDate.getDate() + "-" + (MaxDate.getMonth() + 1) + "-" + MaxDate.getFullYear() + '');

                return false;
            }
            var todate = new Date(document.getElementById("txtto").value);
            if ((document.getElementById("txtto").value == 0)) {
                alertMessage('Select To Date');
                return false;
            }
            if ((frmdate > todate)) {
                alertMessage('From Date should be less than or equal To Date');
                return false;
            }
            if (todate > newdate) {
                alertMessage('To Date should be less than or equal to today date');
                return false;
            }
            if (Mindate > todate) {
                alertMessage('To Date should be greater than or equal to ' + Mindate.getDate() + "-" + (Mindate.getMonth() + 1) + "-" + Mindate.getFullYear() + '');
                return false;
            }
            if (MaxDate < todate) {
                alertMessage('To Date should be less than or equal to ' + MaxDate.getDate() + "-" + (MaxDate.getMonth() + 1) + "-" + MaxDate.getFullYear() + '');
                return false;
            }

            return true;
        }
    </script>
</head>
<body>
    <form id="form1" runat="server">
    <div>
        <center>
            <asp:ScriptManager ID="ScriptManager1" runat="server" />
            <asp:UpdatePanel ID="UpdatePanel" UpdateMode="Conditional" runat="server">
                <ContentTemplate>
                    <div id="divSchedule" style="display: none; vertical-align: middle; width: 100%;
                        text-align: center; position: fixed; z-index: 99999;">
                        <div id="Div6" style="background-color: #0c73ba; width: 100%; text-align: center;">
                            <label id="Label3" style="text-align: center; background-color: #0c73ba; color: White;
                                width: 100%; padding-top: 7px; padding-bottom: 7px; font-size: 15px; font-family: Verdana;
                                font-weight: 600;">
                                Schedule Reports</label>
                        </div>
                        <table style="width: 100%; background-color: #F5F2F3; padding-bottom: 0px; margin: 0px 0px 0px 0px;">
                            <tr>
                                <td width="20%" align="right">
                                    <label>
                                        Schedule Time:</label>
                                </td>
                                <td align="left" width="40%">
                                    <input id="txtScheduleTime" runat="server" type="text" tabindex="1" style="width: 45%"
                                        value="HH:MM" onfocus="FocusText(this)" onblur="BlurText(this)" />
                                </td>
                            </tr>
                            <tr>
                                <td width="20%" align="right">
                                    <label>
                                        Request URL:</label>
                                </td>
                                <td align="left" width="40%">
                                    <textarea id="txtRequestUrl" runat="server" readonly="readonly" rows="3" style="width: 90%; word-wrap: break-word;
                                        white-space: pre-wrap;"></textarea>
                                </td>
                            </tr>
                            <tr>
                                <td width="20%" align="right">
                                    <label>
                                        Mail To:</label>
                                </td>
                                <td align="left" width="40%">
                                    <input id="txtMailTo" runat="server" tabindex="2" type="text" style="width: 90%;" />
                                </td>
                            </tr>
                            <tr>
                                <td width="20%" align="right">
                                    <label>
                                        Mail Cc:</label>
                                </td>
                                <td align="left" width="40%">
                                    <input id="txtMailCc" runat="server" tabindex="3" type="text" style="width: 90%" />
                                </td>
                            </tr>
                            <tr>
                                <td width="20%" align="right">
                                    <label>
                                        Mail Bcc:</label>
                                </td>
                                <td align="left" width="40%">
                                    <input id="txtMailBcc" runat="server" tabindex="4" type="text" style="width: 90%" />
                                </td>
                            </tr>
                            <tr>
                                <td colspan="2" style="padding: 5px 0px 5px 0px">
                                    <input runat="server" type="submit" id="btnSave" tabindex="5" class="btnNormal" value="Save"
                                        onclick="return schduleValidation()" />&nbsp;
                                    <input runat="server" type="button" id="btnCancel" tabindex="6" class="btnNormal"
                                        onclick="ShowSchedule(false)" value="Cancel" />
                                </td>
                            </tr>
                        </table>
                    </div>
                </ContentTemplate>
                <Triggers>
                    <asp:AsyncPostBackTrigger ControlID="btnSave" EventName="ServerClick" />
                </Triggers>
            </asp:UpdatePanel>
                <div style="margin-top: 0px; float: left; width: 100%;">
                    <table id="Table1" style="width: 100%; height: 100%;" cellpadding="1" align="left">
                        <tr style="background-color: #BDE8FF;">
                            <td align="left" style="width: 100%; height: 24px;" valign="bottom" colspan="4">
                                <label id="lblbaner" runat="server">
                                    Collection Report
                                </label>
                            </td>
                        </tr>
                        <tr>
                            <td valign="top">
                                            <div id="divCombo1" runat="server" style="display: none; visibility: visible; width: 100%;
                                                float: left; padding-top: 5px;margin-bottom:20px;">
                                                <table id="tblCombo1" style="width: 100%; height: 100%;" cellspacing="2" align="left">
                                                    <tr>
                                                        <td align="right" style="width: 15%; height: 25px;">
                                                            <asp:Label ID="lblTbl1" runat="server" />&nbsp;
                                                        </td>
                                                        <td align="left" style="width: 35%; height: 25px;">
                                                            <asp:DropDownList ID="ddlTbl1" runat="server" Width="250px" TabIndex="1" />
                                                        </td>
                                                        <td align="right" style="width: 15%; height: 25px;">
                                                            <asp:Label ID="lblText" runat="server" />&nbsp;
                                                        </td>
                                                        <td align="left" style="width: 35%; height: 25px;">
                                                            <asp:TextBox ID="txtValue" runat="server" />
                                                        </td>
                                                         <td align="right" style="width: 10%; height: 25px;visibility:hidden;">
                                                            <asp:Label ID="lblTbl2" runat="server" />
                                                        </td>
                                                        <td align="left" style="width: 35%;height:25px;">
                                                            <asp:DropDownList ID="ddlTbl2" runat="server" Width="250px" TabIndex="1" />
                                                        </td>
                                                    </tr>
                                                </table>
                                            </div>
                                           
                                            <div id="divdate" runat="server" style="display: none; visibility: hidden; width: 100%;">
                                                <table id="Table5" style="width: 100%; height: 100%;" cellspacing="2" align="left">
                                                    <tr>
                                                        <td align="right">
                                                            <label style="width: 10%; text-align: right;" id="lblDateFrom">
                                                                From Date:</label>
                                                        </td>
                                                        <td align="left">
                                                            <input class="inputCalendar" runat="server" onkeypress="numSlashOnly();"
                                                                id="txtfrm" tabindex="1" maxlength="10" name="txtfrm" style="width: 96px;" />
                                                        </td>
                                                        <td align="right">
                                                            <label style="width: 10%; text-align: right;" id="lblDateTo">
                                                                To Date:</label>
                                                        </td>
                                                        <td align="left">
                                                            <input class="inputCalendar" runat="server" onkeypress="numSlashOnly();"
                                                                id="txtto" tabindex="1" maxlength="10" name="txtto" style="width: 96px;" />
                                                        </td>
                                                    </tr>
                                                    <tr runat="server" id="RowforPendingUI" visible="false">
                                                        <td style="width: 100%; height: 24px;" valign="bottom" colspan="4" align="center">
                                                            <input runat="server" type="checkbox" style="border: 1px solid gray; margin-left: 20%;"
                                                                id="chkPending" checked="checked" title="" />
                                                            <asp:Label ID="LBLPendingOnly" Text="Pending Only" runat="server" />
                                                        </td>
                                                    </tr>
                                                </table>
                                            </div>
                                            <div id="divTextBox" runat="server" style="display: none; visibility: hidden; width: 100%;
                                                float: left; padding-top: 5px;">
                                                <table id="Table2" style="width: 100%; height: 100%;" cellspacing="2" align="left">
                                                    <tr>
                                                        <td align="right" style="width: 15%; height: 25px;">
                                                            <asp:Label ID="lblTextHide" runat="server" />&nbsp;
                                                        </td>
                                                        <td align="left" style="width: 35%; height: 25px;">
                                                            <asp:TextBox ID="txtValueHide" runat="server" />
                                                        </td>
                                                        <td align="right" style="width: 10%; height: 25px;">
                                                            <asp:Label ID="lblText1" runat="server" />&nbsp;
                                                        </td>
                                                        <td align="left" style="width: 45%; height: 25px;">
                                                            <asp:TextBox ID="txtValue1" runat="server" />
                                                        </td>
                                                    </tr>
                                                </table>
                                            </div>
                                           
                                            <div id="grdcriteria1" runat="server" style="display: none; visibility: hidden; width: 45%; text-align: right;
                                                float: left; padding: 5px; border: 1px solid #ccc; background-color: #EEEEEE;
                                                margin: 20px 7px 7px 7px;">
                                                <div id="criteria1" runat="server" style="overflow: auto; float: right; width: 100%;
                                                    height: 243px; text-align: right;">
                                                    <asp:DataGrid ID="grdList" runat="server" TabIndex="3" CssClass="grdDetails" Width="100%"
                                                        AutoGenerateColumns="false" BorderStyle="None">
                                                        <AlternatingItemStyle CssClass="grdAltItemStyle" />
                                                        <ItemStyle CssClass="grdItemStyle" />
                                                        <HeaderStyle CssClass="grdHeader" />
                                                        <Columns>
                                                            <asp:TemplateColumn>
                                                                <HeaderTemplate>
                                                                    <input type="checkbox" id="ChkSelect" onclick="CheckAll(this.checked)" />
                                                                </HeaderTemplate>
                                                                <ItemTemplate>
                                                                    <asp:CheckBox runat="server" ID="chkloc" />
                                                                </ItemTemplate>
                                                                <HeaderStyle Width="5px" />
                                                            </asp:TemplateColumn>
                                                            <asp:TemplateColumn HeaderStyle-HorizontalAlign="Left">
                                                                <HeaderTemplate>
                                                                    <label id="lblTitle" style="text-align: left">
                                                                        <%#GrdHead()%></label>
                                                                </HeaderTemplate>
                                                                <ItemTemplate>
                                                                    <asp:TextBox runat="server" ID="txtvalue" Width="97%"
                                                                        Text='<%#DataBinder.Eval(Container, "DataItem.displayfield") %>' BorderStyle="None"
                                                                        ReadOnly="true"></asp:TextBox>
                                                                    <input runat="server" id="hidden2" style="visibility: hidden; width: 1px; height: 1px"
                                                                        type="text" value='<%# DataBinder.Eval(Container, "DataItem.valuefield") %>' size="1" />
                                                                </ItemTemplate>
                                                            </asp:TemplateColumn>
                                                        </Columns>
                                                    </asp:DataGrid>
                                                </div>
                                            </div>
                                            <div id="gridcriteria2" runat="server" style="display: none; visibility: hidden; width: 45%; float: right;
                                                text-align: right; padding: 5px; border: 1px solid #ccc; background-color: #EEEEEE;
                                                margin: 20px 7px 7px 7px;">
                                                    <img alt="Search" runat="server" id="img2" src="../img/SearchSmall.png" style="vertical-align: middle;
                                                        border: 0; margin-left: -22px;" /></a>
                                                <div id="criteria2" runat="server" style="overflow: auto; width: 100%; float: right;
                                                    height: 243px; text-align: right;">
                                                    <asp:DataGrid ID="grdList1" runat="server" TabIndex="4" CssClass="grdDetails" Width="100%"
                                                        AutoGenerateColumns="false" BorderStyle="None">
                                                        <AlternatingItemStyle CssClass="grdAltItemStyle" />
                                                        <ItemStyle CssClass="grdItemStyle" />
                                                        <HeaderStyle CssClass="grdHeader" />
                                                        <Columns>
                                                            <asp:TemplateColumn>
                                                                <HeaderTemplate>
                                                                    <input type="checkbox" id="ChkSelect" onclick="CheckAll1(this.checked)" />
                                                                </HeaderTemplate>
                                                                <ItemTemplate>
                                                                    <asp:CheckBox runat="server" ID="Chksta" />
                                                                </ItemTemplate>
                                                                <HeaderStyle Width="5px" />
                                                            </asp:TemplateColumn>
                                                            <asp:TemplateColumn HeaderStyle-HorizontalAlign="Left">
                                                                <HeaderTemplate>
                                                                    <label id="lblTitle" style="text-align: left">
                                                                        <%#GrdHead2()%></label>
                                                                </HeaderTemplate>
                                                                <ItemTemplate>
                                                                    <asp:TextBox runat="server" ID="txtitems" BorderStyle="None"
                                                                        Width="97%" Text='<%#DataBinder.Eval(Container, "DataItem.displayfield") %>'
                                                                        ReadOnly="true"></asp:TextBox>
                                                                    <input runat="server" id="hidden1" style="visibility: hidden; width: 1%; height: 1px"
                                                                        type="text" value='<%# DataBinder.Eval(Container, "DataItem.valuefield") %>' size="1" />
                                                                </ItemTemplate>
                                                            </asp:TemplateColumn>
                                                            <asp:BoundColumn Visible="false" DataField="valuefield" HeaderText="groupcode">
                                                            </asp:BoundColumn>
                                                        </Columns>
                                                    </asp:DataGrid>
                                                </div>
                                            </div>
                            </td>
                        </tr>
                        <tr>
                            <td>
                                                        <input id="hidgridname2" runat="server" style="width: 13px" type="hidden" />
                                                        <input id="hidgridname" runat="server" style="width: 13px" type="hidden" />
                                                        <input id="hidComboname1" runat="server" style="width: 13px" type="hidden" />
                                                        <input id="hidComboname2" runat="server" style="width: 13px" type="hidden" />
                                                        <input id="hidTextBox" runat="server" style="width: 13px" type="hidden" />
                                                        <input id="hidTextBox1" runat="server" style="width: 13px" type="hidden" />
                                                        <input id="btnPreview" runat="server" type="button" value="Preview" class="btnNormal" style="width: 80px" />&nbsp;
                                                        <input id="btnClose" runat="server" type="button" value="Close" class="btnNormal" style="width: 80px" />
                                                        &nbsp;<input id="btnSchedule" type="button" value="Schedule" class="btnNormal" style="width: 80px" onclick="ShowSchedule(true)" />
                            </td>
                        </tr>
                    </table>
                </div>
        </center>
    </div>
    </form>
</body>
</html>
