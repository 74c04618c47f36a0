<%@ Page Language="C#" AutoEventWireup="true" Inherits="AIS.tools" %>
<%@ Register TagPrefix="uc1" TagName="menu" Src="menu.ascx" %>
<%@ Register TagPrefix="uc1" TagName="GridView_btn" Src="GridView_btn.ascx" %>
<html>
<head id="Head1" runat="server"><title>Tools</title>
<style type="text/css">.f { display: inline-block; margin: 2px 12px 2px 0; }</style>
</head>
<body>
<form id="form1" runat="server">
  <asp:ScriptManager ID="ScriptManager1" runat="server" />
  <uc1:menu ID="menu1" runat="server" />
  <h2>Tools</h2>
  <div>
    <span class="f">Part number <asp:TextBox ID="part_number" runat="server" /></span>
    <span class="f">Description <asp:TextBox ID="description" runat="server" /></span>
    <span class="f">Vendor <asp:TextBox ID="vendor" runat="server" /></span>
    <span class="f">Manufacturer <asp:TextBox ID="manufacturer" runat="server" /></span>
    <span class="f">Location <asp:TextBox ID="location" runat="server" /></span>
    <span class="f">Material species <asp:TextBox ID="materialSpecies" runat="server" /></span>
    <span class="f">Vendor part no. <asp:TextBox ID="vendor_part_number" runat="server" /></span>
    <span class="f">Flute length <asp:TextBox ID="fluteLength" runat="server" /></span>
    <span class="f">Diameter <asp:TextBox ID="diameter" runat="server" /></span>
    <span class="f">Signal code <asp:TextBox ID="signalCode" runat="server" /></span>
    <span class="f">MAF <asp:TextBox ID="maf" runat="server" /></span>
    <asp:CheckBox ID="b1" runat="server" Text="B1" />
    <asp:CheckBox ID="b3" runat="server" Text="B3" />
    <asp:CheckBox ID="b4" runat="server" Text="B4" />
    <asp:CheckBox ID="b5" runat="server" Text="B5" />
    <asp:CheckBox ID="b2f" runat="server" Text="B2F" />
  </div>
  <uc1:GridView_btn ID="GridView_btn1" runat="server" />
</form>
</body>
</html>
