<%@ Page MasterPageFile="~/CRM/CRMHome.master" %>
<asp:Content ContentPlaceHolderID="head" runat="server">
    <meta name="crm-page" content="CRM home" />
</asp:Content>
<asp:Content ContentPlaceHolderID="ContentPlaceHolder1" runat="server">
    <p>Welcome to the CRM.</p>
</asp:Content>
