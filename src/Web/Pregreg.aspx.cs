/*
 * Searches prepreg items by passing every filter box and check box on the page to the
 * AIS_prepreg_2 stored procedure and returning the rows as a DataTable. Page_Load gives
 * GridView_btn1 the prepreg_field app setting and the name prepreg.xls, then subscribes
 * getDataTable to the control's getDT event. The query therefore runs only when the control raises
 * getDT, and it reads whatever values the user last posted back.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using System.Configuration;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using Utility;

namespace AIS
{
    public class Pregreg : System.Web.UI.Page
    {
        protected HtmlForm form1;
        protected ScriptManager ScriptManager1;
        protected menu menu1;
        protected TextBox part_number;
        protected TextBox description;
        protected TextBox vendor;
        protected TextBox manufacturer;
        protected TextBox location;
        protected TextBox vendor_part_number;
        protected TextBox type;
        protected TextBox rc;
        protected TextBox laserDrillable;
        protected TextBox halogenFree;
        protected TextBox signalCode;
        protected TextBox dimFill;
        protected TextBox dimWrap;
        protected TextBox maf;
        protected CheckBox b1;
        protected CheckBox b3;
        protected CheckBox b4;
        protected CheckBox b5;
        protected CheckBox b2f;
        protected GridView_btn GridView_btn1;

        /// <summary>
        /// Private, so it is reached only through the getDT subscription made in Page_Load; it
        /// builds a fresh command from the current control values on each call.
        /// </summary>
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // AISConn must exist in the connection strings, or the indexer yields null and
            // ToString throws before any query runs; the using block disposes the SqlDB wrapper
            // even if the query throws.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_prepreg_2";
                cmd.CommandType = CommandType.StoredProcedure;
                // Each text filter is trimmed, so " PP-1080 " is sent as "PP-1080" and a box
                // holding only spaces is sent as an empty string.
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@vdpn", vendor_part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@dwar", dimWrap.Text.Trim());
                cmd.Parameters.AddWithValue("@atyp", type.Text.Trim());
                cmd.Parameters.AddWithValue("@dfil", dimFill.Text.Trim());
                cmd.Parameters.AddWithValue("@rcpc", rc.Text.Trim());
                cmd.Parameters.AddWithValue("@lsdr", laserDrillable.Text.Trim());
                cmd.Parameters.AddWithValue("@hal3", halogenFree.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                // Each check box is sent as "Y" when checked and as an empty string when not.
                cmd.Parameters.AddWithValue("@iub1", (b1.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub3", (b3.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub4", (b4.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub5", (b5.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iu2f", (b2f.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
                // The exact-match flag comes from the grid control, not from this page's own
                // fields.
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                dt = mydb.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            return dt;
        }
        /// <summary>
        /// Runs on every request, postbacks included, because the page object and its event
        /// subscription are rebuilt each time.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["prepreg_field"].ToString();
            GridView_btn1.downloadfile = "prepreg.xls";
            // Without this handler the grid has no way to get prepreg rows from this page.
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
