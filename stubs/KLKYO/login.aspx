<%@ Page %>
<!-- Stand-in for the KLKYO portal's sign-in page (another application of the suite, not rebuilt):
     it says which mode sent the user here and links to the menu stand-in. -->
<!DOCTYPE html>
<html>
<head><meta charset="utf-8" /><title>ログイン</title></head>
<body>
  <h1>ログイン</h1>
  <p id="mode"></p>
  <p><a href="KLMENU.aspx">メニューへ</a></p>
  <script>
    var m = new URLSearchParams(location.search).get("mode");
    document.getElementById("mode").textContent =
      m === "timeout" ? "mode=timeout: セッションの有効期限が切れました。" :
      m === "error" ? "mode=error: エラーのため戻りました。" : "";
  </script>
</body>
</html>
