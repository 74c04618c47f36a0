<%@ Page Language="C#" AutoEventWireup="true" Inherits="AIS.nonInventory" %>
<%@ Register TagPrefix="uc1" TagName="menu" Src="menu.ascx" %>
<%@ Register TagPrefix="uc1" TagName="GridView_btn" Src="GridView_btn.ascx" %>
<html>
<head id="Head1" runat="server"><title>Non-inventory</title>
<style type="text/css">.f { display: inline-block; margin: 2px 12px 2px 0; }</style>
</head>
<body>
<form id="form1" runat="server">
  <asp:ScriptManager ID="ScriptManager1" runat="server" />
  <uc1:menu ID="menu1" runat="server" />
  <h2>Non-inventory</h2>
  <div>
    <span class="f">Part number <asp:TextBox ID="part_number" runat="server" /></span>
    <span class="f">Description <asp:TextBox ID="description" runat="server" /></span>
    <span class="f">Vendor <asp:TextBox ID="vendor" runat="server" /></span>
    <span class="f">Manufacturer <asp:TextBox ID="manufacturer" runat="server" /></span>
    <span class="f">Location <asp:TextBox ID="location" runat="server" /></span>
    <span class="f">Signal code <asp:TextBox ID="signalCode" runat="server" /></span>
    <span class="f">Material species <asp:TextBox ID="materialSpecies" runat="server" /></span>
  </div>
  <uc1:GridView_btn ID="GridView_btn1" runat="server" />
</form>
</body>
</html>
