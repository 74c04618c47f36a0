/*
 * Searches non-inventory items through the AIS_inventory_2 stored procedure, using seven trimmed
 * text filters and the grid's exact-match flag; this page has no check-box filters. After the
 * query, the table is passed to code.CorrectTable. Page_Load configures GridView_btn1 with the
 * nonInventory_field setting and the name noninventory.xls, then subscribes getDataTable to getDT.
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
using AIS.classes;

namespace AIS
{
    public class nonInventory : System.Web.UI.Page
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
        protected TextBox materialSpecies;
        protected GridView_btn GridView_btn1;

        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // AISConn must be configured, or ToString throws on the null entry.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_inventory_2";
                cmd.CommandType = CommandType.StoredProcedure;
                // Trimming turns a box holding only spaces into an empty string.
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@mats", materialSpecies.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                dt = mydb.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            // Runs after the using block, so it works on the in-memory table. Passing by ref lets
            // CorrectTable replace the table that is returned.
            code.CorrectTable(ref dt);
            return dt;
        }
        /// <summary>
        /// Runs on every request, because the handler subscription does not persist across
        /// postbacks.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["nonInventory_field"].ToString();
            GridView_btn1.downloadfile = "noninventory.xls";
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
