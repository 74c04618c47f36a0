<%@ Control Language="C#" AutoEventWireup="true" Inherits="AIS.GridView_btn" %>
<script type="text/javascript">
  var trColorRow = null;
  function trColor(tr) {
    if (trColorRow != null) trColorRow.style.backgroundColor = "";
    tr.style.backgroundColor = "#ffe08a";
    trColorRow = tr;
  }
</script>
<p>
  <asp:CheckBox ID="excatMatch" runat="server" Text="Exact match" />
  <asp:Button ID="Button1" runat="server" Text="Search" OnClick="Button1_Click" />
  <asp:Button ID="Button2" runat="server" Text="Excel" OnClick="Button2_Click" />
  <asp:Button ID="reset_btn" runat="server" Text="Reset" OnClick="reset_btn_Click" />
</p>
<asp:Panel ID="remarkX" runat="server">
  <small>Empty boxes filter nothing. Without "Exact match" a box finds the values that contain its text; a ticked B box keeps the rows used there. Click a column header to sort.</small>
</asp:Panel>
<asp:GridView ID="GridView1" runat="server" AllowPaging="True" AllowSorting="True" AutoGenerateColumns="False"
  PageSize="10" CellPadding="3" PagerSettings-Visible="False"
  OnDataBound="GridView1_DataBound" OnPageIndexChanging="GridView1_PageIndexChanging"
  OnSorting="GridView1_Sorting" OnRowDataBound="GridView1_RowDataBound">
  <HeaderStyle BackColor="#d0d8e8" />
</asp:GridView>
<asp:Panel ID="Panel1" runat="server">
  <asp:Button ID="perviousPage" runat="server" Text="&lt; Previous" OnClick="perviousPage_Click" />
  <asp:Label ID="pageInfo" runat="server" />
  <asp:Button ID="nextPage" runat="server" Text="Next &gt;" OnClick="nextPage_Click" />
  <asp:Label ID="Label1" runat="server" Text="Page" />
  <asp:TextBox ID="currentPage" runat="server" Columns="3" AutoPostBack="True" OnTextChanged="currentPage_TextChanged" />
  <asp:Label ID="Label2" runat="server" Text="Rows per page" />
  <asp:TextBox ID="pageSize" runat="server" Columns="3" AutoPostBack="True" OnTextChanged="pageSize_TextChanged" />
</asp:Panel>
