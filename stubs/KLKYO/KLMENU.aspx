<%@ Page %>
<!-- Stand-in for the KLKYO portal's menu (another application of the suite, not rebuilt): a form for the
     nine klparam values in the order UFDMENU reads them; its button sets the klparam cookie and opens
     UFDMENU. It shows the cookie that UFDMENU's 終了 hands back. -->
<!DOCTYPE html>
<html>
<head><meta charset="utf-8" /><title>メニュー</title></head>
<body>
  <h1>メニュー</h1>
  <p>戻された klparam: <span id="back"></span></p>
  <table>
    <tr><td>ユーザーID</td><td><input id="p0" value="user1" /></td></tr>
    <tr><td>都道府県番号</td><td><input id="p1" value="13" /></td></tr>
    <tr><td>保険者番号</td><td><input id="p2" value="0" /></td></tr>
    <tr><td>年月</td><td><input id="p3" value="2024/04/01" /></td></tr>
    <tr><td>年度 (yyyy/01/01)</td><td><input id="p4" value="2024/01/01" /></td></tr>
    <tr><td>区分</td><td><input id="p5" value="1" /></td></tr>
    <tr><td>ken</td><td><input id="p6" value="" /></td></tr>
    <tr><td>gap</td><td><input id="p7" value="" /></td></tr>
    <tr><td>DB番号</td><td><input id="p8" value="1" /></td></tr>
  </table>
  <button id="open" type="button">納付金算定 連携データ作成</button>
  <script>
    var m = document.cookie.match(/(?:^|; )klparam=([^;]*)/);
    document.getElementById("back").textContent = m ? m[1] : "";
    document.getElementById("open").onclick = function () {
      var v = [];
      for (var i = 0; i < 9; i++) v.push(document.getElementById("p" + i).value);
      document.cookie = "klparam=" + v.join(",") + "; path=/";
      location.href = "../BELVETRO/UFDMENU.aspx";
    };
  </script>
</body>
</html>
