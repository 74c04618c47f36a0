/*
 * Search page that feeds the shared GridView_btn control from the AIS_chemical_2 stored procedure,
 * passing trimmed text filters, checkbox flags and the control's exact-match choice.
 */
using System;
using System.Data;
using System.Web.UI;
using System.Configuration;
using Utility;

namespace AIS
{
    public partial class chemical : System.Web.UI.Page
    {
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // The SqlDB wrapper is disposed at the end of this block, after the result has been
            // captured in dt.
            using (SqlDB sqlDB = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                System.Data.SqlClient.SqlCommand cmd = new System.Data.SqlClient.SqlCommand();
                cmd.CommandText = "AIS_chemical_2";
                cmd.CommandType = System.Data.CommandType.StoredProcedure;
                // Every parameter here uses AddWithValue, so the strings go as nvarchar and
                // @isExact as bit. A blank box sends an empty string.
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@hade", hazardDesignation.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@itgp", group.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                // Checked boxes send "Y"; clear ones send an empty string.
                cmd.Parameters.AddWithValue("@iub1", b1.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iub3", b3.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iub4", b4.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iub5", b5.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@iu2f", b2f.Checked ? "Y" : "");
                cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                // The control calls this on each bind, so every sort and page change repeats the
                // query.
                dt = sqlDB.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            return dt;
        }
        protected void Page_Load(object sender, EventArgs e)
        {
            // Repeated on every request because the control's fields and event handler are not
            // persisted; the chemical_field key must exist or ToString throws.
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["chemical_field"].ToString();
            GridView_btn1.downloadfile = "chemical.xls";
            GridView_btn1.getDT += new AIS.GridView_btn.getParentDT(this.getDataTable);
        }
    }
}
