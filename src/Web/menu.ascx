<%@ Control Language="C#" AutoEventWireup="true" Inherits="AIS.menu" %>
<style type="text/css">.selected { background-color: #e8eef8; }</style>
<asp:Panel ID="ais" runat="server">
  <b>Material search:</b>
  <a href="laminate.aspx">Laminate</a> |
  <a href="Pregreg.aspx">Prepreg</a> |
  <a href="board.aspx">Board</a> |
  <a href="copperFoil.aspx">Copper foil</a> |
  <a href="coverLay.aspx">Cover lay</a> |
  <a href="general.aspx">General</a> |
  <a href="metal.aspx">Metal</a> |
  <a href="nonInventory.aspx">Non-inventory</a> |
  <a href="packing.aspx">Packing</a> |
  <a href="pcbaPacking.aspx">PCBA packing</a> |
  <a href="shieldlingFilm.aspx">Shielding film</a> |
  <a href="adhesive.aspx">Adhesive</a> |
  <a href="chemical.aspx">Chemical</a> |
  <a href="dryFilm.aspx">Dry film</a> |
  <a href="productionConsumables.aspx">Production consumables</a> |
  <a href="stiffener.aspx">Stiffener</a> |
  <a href="tools.aspx">Tools</a>
</asp:Panel>
<hr />
