/*
 * Code-behind for a search page over general materials, whose results are shown and downloaded by
 * GridView_btn1. Page_Load gives the grid control its field list from the general_field app
 * setting, the download name general.xls, and getDataTable through the control's getDT event.
 * getDataTable turns the page's search boxes and checkboxes into parameters for the AIS_general_2
 * stored procedure and returns its rows.
 */
using System;

using System.Data.SqlClient;
using System.Data;
using System.Configuration;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;

using Utility;

namespace AIS
{
	public class general : System.Web.UI.Page
	{
		protected HtmlForm form1;
		protected ScriptManager ScriptManager1;
		protected menu menu1;
		protected TextBox part_number;
		protected TextBox description;
		protected TextBox vendor;
		protected TextBox manufacturer;
		protected TextBox location;
		protected TextBox signalCode;
		protected TextBox halogenFree;
		protected TextBox group;
		protected TextBox maf;
		protected CheckBox b1;
		protected CheckBox b3;
		protected CheckBox b4;
		protected CheckBox b5;
		protected CheckBox b2f;
		protected GridView_btn GridView_btn1;

		private DataTable getDataTable()
		{
			// Starts as an empty table and is replaced by the query result.
			DataTable result = new DataTable();

			using (SqlDB db = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
			{
				SqlCommand cmd = new SqlCommand();
				cmd.CommandText = "AIS_general_2";
				cmd.CommandType = CommandType.StoredProcedure;
				// Every text box is trimmed, so an empty or blank box is sent as an empty string,
				// not as null.
				cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
				cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
				cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
				cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
				cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
				cmd.Parameters.AddWithValue("@hal3", halogenFree.Text.Trim());
				cmd.Parameters.AddWithValue("@itgp", group.Text.Trim());
				cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
				// A checked box sends "Y" and an unchecked box sends an empty string, never "N".
				cmd.Parameters.AddWithValue("@iub1", (b1.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@iub3", (b3.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@iub4", (b4.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@iub5", (b5.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@iu2f", (b2f.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
				// The grid control itself supplies the exact-match setting, so this choice is made
				// in the control and not on this page.
				cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());

				result = db.getDataTableWithCmd(ref cmd);

				cmd.Dispose();
			}
			return result;
		}

		protected void Page_Load(object sender, EventArgs e)
		{
			GridView_btn1.config = ConfigurationSettings.AppSettings["general_field"].ToString();
			GridView_btn1.downloadfile = "general.xls";
			// ASP.NET creates a new page instance for each request, so this handler is added once
			// per request, postbacks included.
			GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
		}
	}
}
