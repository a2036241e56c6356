<%@ Page Language="vb" AutoEventWireup="false" CodeFile="fieldlengtherror.aspx.vb" Inherits="error_fieldlengtherror" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <link rel="stylesheet" type="text/css" href="~/App_Themes/stylesheet-8000.css" />
    <title></title>
    <asp:Literal runat="server" ID="litHead" />
<script type="text/javascript" language="javascript">
    function pageLoad() {
        //Hide the loading panel
        window.top.shell_frame.HideLoadingPanel();
    }

    function goBack() {
        javascript: window.history.go(-1);
        return false;
    }
</script>
</head>
<body>
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
    
    <div id="outerPageContainer" class="outerPageContainer">
        <telerik:RadAjaxPanel runat="server" ID="MainPanel" Width="100%" Height="100%" CssClass="mainPanel">
        <div id="innerPageContainer" class="innerPageContainer" style="overflow: visible;">
            <div id="paddingContainer" class="paddingContainer">
         <div class="title"><asp:Image runat="server" ID="Image2" ImageUrl="~/images/black-error-16.png" ImageAlign="Baseline" />&nbsp;Field Length Error</div> 
    <div class="line" style="width: 200px;"></div>  
        <br />
        <table border="0" cellpadding="0" cellspacing="0">
      <tr>
        <td>
        <telerik:RadCodeBlock runat="server" ID="RadCodeBlock1">
        Please note that the field <strong><%: Request.QueryString("fieldname") %></strong> is to large and can only be a maximum size of <strong>'<%: Request.QueryString("length") %>'</strong> characters. Please click on the 'Back' link below and reduce the size of the field.
        </telerik:RadCodeBlock>
        </td>
      </tr>
      <tr>
        <td>&nbsp;</td>
      </tr>
      <tr>
        <td>&nbsp;</td>
      </tr>
      <tr>
        <td><asp:LinkButton runat="server" ID="Button1" CssClass="stLink2" Text="Back" OnClientClick="goBack();" /></td>
      </tr>
      <tr>
        <td>&nbsp;</td>
      </tr>
    </table>
        
        </div>
            </div>
    </telerik:RadAjaxPanel>
    </div>
    </form>
</body>
</html>
