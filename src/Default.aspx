<%@ Page AutoEventWireup="false" Inherits="SelectedItemsButtonVB._Default" %>
<%@ Register Assembly="Telerik.Web.UI" Namespace="Telerik.Web.UI" TagPrefix="telerik" %>
<%@ Register Assembly="AjaxControlToolkit" Namespace="AjaxControlToolkit" TagPrefix="ajaxToolkit" %>
<!DOCTYPE html>
<html>
<body>
    <telerik:RadStyleSheetManager ID="RadStyleSheetManager1" runat="server" />
    <form id="form1" runat="server">
        <telerik:RadScriptManager ID="RadScriptManager1" runat="server" />
        <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" />
        <telerik:RadGrid ID="RadGrid1" runat="server" DataSourceID="SqlDataSource1" />
        <asp:Literal ID="Literal1" runat="server" />
        <asp:Button ID="Button1" runat="server" Text="Show popup" />
        <asp:Panel ID="Panel1" runat="server">
            <asp:Label ID="Label1" runat="server" Text="Save the selection?" />
            <asp:LinkButton ID="btnSave" runat="server" Text="Save" />
            <asp:LinkButton ID="btnCancel" runat="server" Text="Cancel" />
        </asp:Panel>
        <ajaxToolkit:ModalPopupExtender ID="ModalPopupExtender1" runat="server" TargetControlID="Button1" PopupControlID="Panel1" />
        <asp:SqlDataSource ID="SqlDataSource1" runat="server" ProviderName="Mono.Data.Sqlite"
            ConnectionString="Data Source=|DataDirectory|Products.db" SelectCommand="SELECT * FROM Products" />
    </form>
</body>
</html>
