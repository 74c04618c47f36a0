/*
 * Searches metal items through the AIS_metal_2 stored procedure, sending the page's text filters,
 * check-box states and the grid's exact-match flag. Page_Load configures GridView_btn1 with the
 * metal_field app setting and the name metal.xls. It then subscribes getDataTable to getDT, so the
 * query runs only when the control raises that event.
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
    public class metal : System.Web.UI.Page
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
        protected TextBox maf;
        protected CheckBox b1;
        protected CheckBox b3;
        protected CheckBox b4;
        protected CheckBox b5;
        protected CheckBox b2f;
        protected GridView_btn GridView_btn1;

        /// <summary>
        /// Reads the current control values on each call, so the result matches the filters in the
        /// latest postback.
        /// </summary>
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // A missing AISConn entry makes ToString throw before the command is built.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_metal_2";
                cmd.CommandType = CommandType.StoredProcedure;
                // Filters are trimmed, so surrounding spaces never reach the procedure.
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                // Check boxes are encoded as "Y" when checked and as an empty string otherwise.
                cmd.Parameters.AddWithValue("@iub1", (b1.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub3", (b3.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub4", (b4.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub5", (b5.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iu2f", (b2f.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                dt = mydb.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            return dt;
        }
        /// <summary>
        /// Runs on postbacks as well, so each new page instance gets its handler.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["metal_field"].ToString();
            GridView_btn1.downloadfile = "metal.xls";
            // Without this subscription, GridView_btn1 has no way to get metal rows from this
            // page.
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
