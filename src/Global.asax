<%@ Application Inherits="BELVETRO.Global_asax" %>
