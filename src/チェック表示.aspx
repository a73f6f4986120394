<%@ Page AutoEventWireup="false" Inherits="BELVETRO.チェック表示" %>
<!DOCTYPE html>
<html>
<head><meta charset="utf-8" /><title>チェック表示</title></head>
<body id="bodyid" runat="server">
  <form id="form1" runat="server">
    <asp:ScriptManager ID="ScriptManager1" runat="server" EnablePartialRendering="false" />
    <asp:UpdatePanel ID="UpdatePanel1" runat="server"><ContentTemplate>
      <table>
        <tr><td><asp:Button ID="終了" runat="server" Text="終了" /></td>
          <td><asp:Label ID="Label1" runat="server" Text="チェック表示" /></td></tr>
      </table>
    </ContentTemplate></asp:UpdatePanel>
  </form>
</body>
</html>
