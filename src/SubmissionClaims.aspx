<%@ Page Title="Categorization" Language="VB" MasterPageFile="~/Insurance/InsHome.master"
    AutoEventWireup="false" CodeFile="SubmissionClaims.aspx.vb" Inherits="Insurance_SubmissionClaims"
    EnableEventValidation="false" %>

<%@ Register Src="~/UIComponents/Alerts.ascx" TagPrefix="uc" TagName="Alert" %>
<%@ Register Src="~/UIComponents/ToolBar.ascx" TagPrefix="uc" TagName="toolbar" %>
<%@ Import Namespace="System.Web.Optimization" %>
<asp:Content ID="cntList" ContentPlaceHolderID="InsCPH_Main" runat="Server">
    <%: Scripts.Render("~/js/date_forInsurance.js") %>
    
<script language="javascript" type="text/javascript">

 var GL_TPA_CODE = "<%=Session("UserCode")%>";

 $(function () {

     BindDocumentReady_Date_FromTo('<%= DateTime.Today.Date.ToString("dd MMM yyyy")  %>');

     
     //$('#txtSelectedDate').val('<%= DateTime.Today.ToString("dd-MM-yyyy") %>');
     //$('#FDate').attr('value', '<%= DateTime.Today.Date.ToString("dd MMM yyyy")  %>'); // bind to date from date
     //$('#TDate').attr('value', '<%= DateTime.Today.Date.ToString("dd MMM yyyy")  %>'); // bind to date to date

 });

</script>
    <asp:Button ID="btnNewClear" runat="server" ClientIDMode="Static" />
    <center>
        <div id="DivSearchResult" style="text-align: center;">

            <span class="InsLabel" style="margin-left: 10px;" runat="server">TPA Name </span>
            <input id="Div_TPAName" runat="server" type="text" class="TPANAME" autocomplete="off" tabindex="4" style="width: 90%;" />
            <input id="hidTPACode" runat="server" type="hidden" class="TPACODE" />
            <span class="InsLabel" style="margin-left: 5px;" runat="server">Insurance </span>
            <input id="txtInsurance" runat="server" type="text" class="TXTINSURANCE" autocomplete="off" tabindex="5" style="width: 90%" />
            <input id="hidInsCode" runat="server" type="hidden" class="INSCODE" />
            <span class="InsLabel" style="margin-left: 5px;" runat="server">Customer </span>
            <input id="txtcustomer" runat="server" type="text" class="TXTCUSTOMER" autocomplete="off" tabindex="5" style="width: 96%" />
            <input id="hidcustCode" runat="server" type="hidden" class="CUSTCODE" />

            <span class="InsLabel" style="margin-left: 5px;" runat="server">Bill From </span>

            <input id="FDate" runat="server" readonly="readonly" class="FDATE" name="name0" style="height: 17px; width: 73px;" clientidmode="static" tabindex="9" type="text" value="" placeholder="dd/mm/yyyy" />
            <input id="txtdateformat" runat="server" class="" name="name0" style="height: 17px; width: 73px;" clientidmode="static" tabindex="9" type="hidden" value="" placeholder="dd/mm/yyyy" />
            <span class="InsLabel" style="margin-left: 5px;" runat="server">To </span>
            <input id="TDate" runat="server" readonly="readonly" clientidmode="static" class="TDATE" name="name1" style="height: 17px; width: 73px;" tabindex="9" type="text" value="" placeholder="dd/mm/yyyy" />
            <span class="InsLabel" style="margin-left: 7px;" runat="server">Search </span>

            <asp:DropDownList ID="ddlSearch" runat="server">
                <asp:ListItem Value="PatientNo">Patient ID</asp:ListItem>
                <asp:ListItem Value="PatientName">Patient Name</asp:ListItem>
                <asp:ListItem Value="BillNo">Bill #</asp:ListItem>
            </asp:DropDownList>

            <asp:Label ID="lblSearch" runat="server" class="InsLabel"></asp:Label>
            <asp:TextBox ID="txtSearch" runat="server" MaxLength="100" Width="100%" onkeypress="return OnSearch();"></asp:TextBox>
            <span class="InsLabel" style="width: 30px; margin-left: 7px;" runat="server">Type: </span>
            <asp:RadioButtonList ID="rdSubtype" runat="server" RepeatDirection="Horizontal"
                Width="199px">
                <asp:ListItem Value="S">Submission</asp:ListItem>
                <asp:ListItem Value="R">Resubmission</asp:ListItem>
            </asp:RadioButtonList>

            <input type="hidden" class="hdnval" id="hdnSubtype" runat="server" />
            <asp:CheckBox CssClass="InsLabel" ID="chkIp" runat="server" Text=" &nbsp;IP" Style="border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px;" />
            <asp:CheckBox CssClass="InsLabel" ID="chkPharmacy" runat="server" Text=" &nbsp;Pharmacy" Style="border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px;" />
            <asp:CheckBox CssClass="InsLabel" ID="chkOP" runat="server" Text=" &nbsp;OP" Style="border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px; !important" />
            <asp:CheckBox CssClass="InsLabel" ID="chkBilling" runat="server" Text=" &nbsp;Billing" Style="border-radius: 10px 10px 10px 10px !important; padding-right: 10px !important; margin-left: 5px; !important" />
            <input id="btnSearch" runat="server" accesskey="R" title="Click to search" tabindex="7" type="button" value="Search [Alt+R]" class="Search NewButton" style="width: 92px; float: left; margin-top: 1px;" />
            <asp:Button ID="btnNewSearch" runat="server" ClientIDMode="Static" />
            <input id="btnClear" runat="server" title="Click to clear" tabindex="7" type="button" accesskey="C" value="Clear [Alt+C]" class="Search NewButton" style="width: 82px; margin-left: 17px; float: left; margin-top: 1px;" />
            <input type="hidden" class="HDNSEARCHMODE" id="hdnSearchMode" runat="server" />
            <input type="hidden" class="hdnIndex" id="hdnIndex" runat="server" />
        </div>
    </center>
</asp:Content>
