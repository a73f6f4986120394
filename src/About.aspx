<%@ Page Title="About" MasterPageFile="~/Site.Mobile.Master" AutoEventWireup="false" Inherits="BELVETRO.About" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
  <h2>About</h2>
  <p>納付金算定の連携データを作成します。</p>
</asp:Content>
