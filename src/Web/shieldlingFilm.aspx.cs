/*
 * Code-behind for a search page over shielding film materials, built like the general search page
 * but with its own fields. Page_Load sets up GridView_btn1 with the shieldingFilm_field app
 * setting as its field list and shieldingFilm.xls as its download name. It also attaches
 * getDataTable to the control's getDT event. getDataTable sends the trimmed text boxes, the
 * checkbox flags and the control's exact-match setting to the AIS_sheildling_2 stored procedure
 * and returns its rows.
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
	public class shieldlingFilm : System.Web.UI.Page
	{
		protected HtmlForm form1;
		protected ScriptManager ScriptManager1;
		protected menu menu1;
		protected TextBox part_number;
		protected TextBox description;
		protected TextBox vendor;
		protected TextBox manufacturer;
		protected TextBox location;
		protected TextBox adhThickness;
		protected TextBox vendor_part_number;
		protected TextBox dimLength;
		protected TextBox dimWidth;
		protected TextBox halogenFree;
		protected TextBox signalCode;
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
				cmd.CommandText = "AIS_sheildling_2";
				cmd.CommandType = CommandType.StoredProcedure;
				// Text boxes are trimmed, so blank input is sent as an empty string.
				cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
				// The parameters are not added in the order the fields are declared. SqlClient
				// binds stored procedure parameters by name, so their order in the collection has
				// no effect.
				cmd.Parameters.AddWithValue("@vdpn", vendor_part_number.Text.Trim());
				cmd.Parameters.AddWithValue("@adth", adhThickness.Text.Trim());
				// dimWidth goes to @dmtd and dimLength to @dmlg, so the width and length boxes
				// must stay paired with these names.
				cmd.Parameters.AddWithValue("@dmtd", dimWidth.Text.Trim());
				cmd.Parameters.AddWithValue("@dmlg", dimLength.Text.Trim());
				cmd.Parameters.AddWithValue("@hal3", halogenFree.Text.Trim());
				cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
				cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
				cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
				cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
				cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
				// Each checked box sends "Y" and each unchecked box sends an empty string.
				cmd.Parameters.AddWithValue("@iub1", (b1.Checked)?"Y":"");
				cmd.Parameters.AddWithValue("@iub3", (b3.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@iub4", (b4.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@iub5", (b5.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@iu2f", (b2f.Checked) ? "Y" : "");
				cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
				cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());

				result = db.getDataTableWithCmd(ref cmd);

				cmd.Dispose();
			}
			return result;
		}

		protected void Page_Load(object sender, EventArgs e)
		{
			// The field list comes from app settings, so the grid's columns can be changed without
			// changing this code.
			GridView_btn1.config = ConfigurationSettings.AppSettings["shieldingFilm_field"].ToString();
			GridView_btn1.downloadfile = "shieldingFilm.xls";
			GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
		}
	}
}
