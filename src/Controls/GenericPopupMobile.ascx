<%@ Control Language="vb" AutoEventWireup="false" CodeBehind="GenericPopupMobile.ascx.vb" Inherits="GenericPopupMobile" %>
<asp:Panel ID="pnlPopup" runat="server" Visible="false" EnableViewState="false" style="position:fixed;top:0;left:0;right:0;bottom:0;background:rgba(0,0,0,0.5)">
    <asp:Panel ID="pnlBox" runat="server" style="background:#fff;max-width:20em;margin:4em auto;padding:1em;text-align:center">
        <asp:Label ID="lblIcon" runat="server" style="font-size:2em" />
        <h3><asp:Label ID="lblTitle" runat="server" /></h3>
        <p><asp:Label ID="lblMessage" runat="server" /></p>
        <input id="btnOK" runat="server" type="button" onclick="this.parentNode.parentNode.style.display='none'" />
    </asp:Panel>
</asp:Panel>
