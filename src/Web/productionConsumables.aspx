<%@ Page Language="C#" AutoEventWireup="true" Inherits="AIS.productionConsumables" %>
<%@ Register TagPrefix="uc1" TagName="menu" Src="menu.ascx" %>
<%@ Register TagPrefix="uc1" TagName="GridView_btn" Src="GridView_btn.ascx" %>
<html>
<head id="Head1" runat="server"><title>Production consumables</title>
<style type="text/css">.f { display: inline-block; margin: 2px 12px 2px 0; }</style>
</head>
<body>
<form id="form1" runat="server">
  <asp:ScriptManager ID="ScriptManager1" runat="server" />
  <uc1:menu ID="menu1" runat="server" />
  <h2>Production consumables</h2>
  <div>
    <span class="f">Part number <asp:TextBox ID="part_number" runat="server" /></span>
    <span class="f">Description <asp:TextBox ID="description" runat="server" /></span>
    <span class="f">Main category <asp:TextBox ID="mainCategory" runat="server" /></span>
    <span class="f">Category <asp:TextBox ID="category" runat="server" /></span>
    <span class="f">Sub category <asp:TextBox ID="subCategory" runat="server" /></span>
    <span class="f">Sub category (CN) <asp:TextBox ID="subCategoryCN" runat="server" /></span>
    <span class="f">Account code <asp:TextBox ID="acCode" runat="server" /></span>
    <span class="f">Account code description <asp:TextBox ID="acCodeDescription" runat="server" /></span>
    <span class="f">Signal code <asp:TextBox ID="signalCode" runat="server" /></span>
    <span class="f">Size <asp:TextBox ID="size" runat="server" /></span>
    <span class="f">Colour <asp:TextBox ID="color" runat="server" /></span>
    <span class="f">Brand <asp:TextBox ID="brand" runat="server" /></span>
    <span class="f">Model <asp:TextBox ID="model" runat="server" /></span>
  </div>
  <uc1:GridView_btn ID="GridView_btn1" runat="server" />
</form>
</body>
</html>
