/*
 * Searches PCBA packing items by passing the page's text filters, check boxes and the grid's
 * exact-match flag to the AIS_pcba_packing_2 stored procedure. Page_Load configures GridView_btn1
 * with the packing_field app setting and the name PCBAPacking.xls. It then subscribes getDataTable
 * to getDT, so the database is queried only when the control raises that event.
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
    public class pcbaPacking : System.Web.UI.Page
    {
        protected HtmlHead Head1;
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
        /// Builds a new command from the live control values on each getDT call and returns the
        /// resulting table.
        /// </summary>
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // Throws before querying if AISConn is missing, since ToString is called on null.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_pcba_packing_2";
                cmd.CommandType = CommandType.StoredProcedure;
                // Text filters are trimmed, so " PK-01 " is sent as "PK-01".
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                // A checked box sends "Y" and an unchecked one an empty string.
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
        /// Must run on every request, postbacks included, because a new page instance needs its
        /// handler reattached.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            // Throws if the packing_field key is absent.
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["packing_field"].ToString();
            GridView_btn1.downloadfile = "PCBAPacking.xls";
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
