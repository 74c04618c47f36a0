<%@ Page Language="C#" AutoEventWireup="true" Inherits="AIS._Default" %>
<%@ Register TagPrefix="uc1" TagName="menu" Src="menu.ascx" %>
<html>
<head runat="server"><title>Material search</title></head>
<body>
<form id="form1" runat="server">
  <uc1:menu ID="menu1" runat="server" />
</form>
</body>
</html>
