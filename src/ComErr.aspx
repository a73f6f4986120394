<%@ Page AutoEventWireup="false" Inherits="BELVETRO.ComErr" %>
<!DOCTYPE html>
<html>
<head><meta charset="utf-8" /><title>エラー</title></head>
<body>
  <form id="form1" runat="server">
    <table>
      <tr><td><asp:Label ID="lblTitle" runat="server" Text="エラー" /></td></tr>
      <tr><td><asp:Label ID="lblMess1" runat="server" /></td></tr>
      <tr><td><asp:Label ID="lblMess2" runat="server" /></td></tr>
      <tr><td><asp:Button ID="戻るボタン" runat="server" Text="戻る" /></td></tr>
    </table>
    <asp:Button ID="DummySubmitButton" runat="server" Style="display:none" OnClientClick="return false;" />
  </form>
</body>
</html>
