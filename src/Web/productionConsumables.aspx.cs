/*
 * Search page that feeds the shared GridView_btn control from the AIS_productionConsumables_2
 * stored procedure, using thirteen text filters and the exact-match choice, with no checkbox
 * flags.
 */
using System;
using System.Data;
using System.Web.UI;
using System.Configuration;
using Utility;

namespace AIS
{
    public partial class productionConsumables : System.Web.UI.Page
    {
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            using (SqlDB sqlDB = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                System.Data.SqlClient.SqlCommand cmd = new System.Data.SqlClient.SqlCommand();
                cmd.CommandText = "AIS_productionConsumables_2";
                cmd.CommandType = System.Data.CommandType.StoredProcedure;
                // @item is the only parameter explicitly typed as NVarChar and the only input that
                // is trimmed.
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@item", System.Data.SqlDbType.NVarChar)).Value = part_number.Text.Trim();
                // The remaining inputs go untrimmed, so spaces typed before or after a value reach
                // the procedure as entered.
                cmd.Parameters.AddWithValue("@dsca", description.Text);
                cmd.Parameters.AddWithValue("@matg", mainCategory.Text);
                cmd.Parameters.AddWithValue("@catg", category.Text);
                cmd.Parameters.AddWithValue("@satg", subCategory.Text);
                cmd.Parameters.AddWithValue("@satc", subCategoryCN.Text);
                cmd.Parameters.AddWithValue("@size", size.Text);
                cmd.Parameters.AddWithValue("@colr", color.Text);
                cmd.Parameters.AddWithValue("@brnd", brand.Text);
                cmd.Parameters.AddWithValue("@mdel", model.Text);
                cmd.Parameters.AddWithValue("@accd", acCode.Text);
                cmd.Parameters.AddWithValue("@acde", acCodeDescription.Text);
                cmd.Parameters.AddWithValue("@csig", signalCode.Text);
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                // The control calls this on every bind, so each sort and page change repeats the
                // query.
                dt = sqlDB.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            return dt;
        }
        protected void Page_Load(object sender, EventArgs e)
        {
            // Repeated on every request because the control's fields and handler are not
            // persisted. The productionConsumables_field key must exist or ToString throws.
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["productionConsumables_field"].ToString();
            GridView_btn1.downloadfile = "productionConsumables.xls";
            GridView_btn1.getDT += new AIS.GridView_btn.getParentDT(this.getDataTable);
        }
    }
}
