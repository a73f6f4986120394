<%@ Control AutoEventWireup="true" Inherits="BELVETRO.ViewSwitcher" %>
<div id="viewSwitcher">
  <%: CurrentView %> view | <a href="<%: SwitchUrl %>">Switch to <%: AlternateView %></a>
</div>
