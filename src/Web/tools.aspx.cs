/*
 * Search page that feeds the shared GridView_btn control from the AIS_tools_2 stored procedure,
 * with trimmed text filters, checkbox flags and the control's exact-match choice.
 */
using System;
using System.Data;
using System.Web.UI;
using System.Configuration;
using Utility;

namespace AIS
{
    public partial class tools : System.Web.UI.Page
    {
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // The SqlDB wrapper is disposed when the block ends, after dt has captured the result.
            using (SqlDB sqlDB = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                System.Data.SqlClient.SqlCommand cmd = new System.Data.SqlClient.SqlCommand();
                cmd.CommandText = "AIS_tools_2";
                cmd.CommandType = System.Data.CommandType.StoredProcedure;
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@mats", materialSpecies.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@vdpn", vendor_part_number.Text.Trim());
                // Flute length and diameter are passed as trimmed strings like every other text
                // filter, not as numbers.
                cmd.Parameters.AddWithValue("@dfln", fluteLength.Text.Trim());
                cmd.Parameters.AddWithValue("@ddia", diameter.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                // Checked boxes send "Y"; clear ones send an empty string.
                cmd.Parameters.AddWithValue("@iub1", b1.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iub3", b3.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iub4", b4.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iub5", b5.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iu2f", b2f.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                // The control calls getDataTable on every bind, so each sort and page change runs
                // this query again.
                dt = sqlDB.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            return dt;
        }
        protected void Page_Load(object sender, EventArgs e)
        {
            // Repeated on every request because the control's fields and event handler are not
            // persisted. The tools_field key must exist or ToString throws.
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["tools_field"].ToString();
            GridView_btn1.downloadfile = "tools.xls";
            GridView_btn1.getDT += new AIS.GridView_btn.getParentDT(this.getDataTable);
        }
    }
}
