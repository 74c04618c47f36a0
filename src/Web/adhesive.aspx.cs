/*
 * Search page that feeds the shared GridView_btn control from the AIS_adhesive_2 stored procedure,
 * using the filter inputs, checkbox flags and the control's exact-match choice. Load hands the
 * control a column config key value, an export file name and getDataTable as its data callback.
 * The control calls that callback on every bind, so each search, sort or page change runs the
 * procedure again.
 */
using System;
using System.Data;
using System.Web.UI;
using System.Configuration;
using Utility;

namespace AIS
{
    public partial class adhesive : System.Web.UI.Page
    {
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // The SqlDB wrapper is disposed when this block ends; the result is captured in dt
            // first and returned afterward.
            using (SqlDB sqlDB = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                System.Data.SqlClient.SqlCommand cmd = new System.Data.SqlClient.SqlCommand();
                cmd.CommandText = "AIS_adhesive_2";
                cmd.CommandType = System.Data.CommandType.StoredProcedure;
                // Text filters are trimmed, so a blank or space-only box reaches the procedure as
                // an empty string. Parameter names must match those the procedure declares.
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@item", System.Data.SqlDbType.NVarChar)).Value = part_number.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@mafr", System.Data.SqlDbType.NVarChar)).Value = manufacturer.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@mafa", System.Data.SqlDbType.NVarChar)).Value = maf.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@vdpn", System.Data.SqlDbType.NVarChar)).Value = vendor_part_number.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@dthi", System.Data.SqlDbType.NVarChar)).Value = filmThickness.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@dmtd", System.Data.SqlDbType.NVarChar)).Value = dimWidth.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@dmmd", System.Data.SqlDbType.NVarChar)).Value = dimLength.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@hal3", System.Data.SqlDbType.NVarChar)).Value = halogenFree.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@vdor", System.Data.SqlDbType.NVarChar)).Value = vendor.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@loca", System.Data.SqlDbType.NVarChar)).Value = location.Text.Trim();
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@csig", System.Data.SqlDbType.NVarChar)).Value = signalCode.Text.Trim();
                // Each checkbox is sent as "Y" when checked and as an empty string, not "N", when
                // clear.
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@iub1", System.Data.SqlDbType.NVarChar)).Value = b1.Checked ? "Y" : "";
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@iub3", System.Data.SqlDbType.NVarChar)).Value = b3.Checked ? "Y" : "";
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@iub4", System.Data.SqlDbType.NVarChar)).Value = b4.Checked ? "Y" : "";
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@iub5", System.Data.SqlDbType.NVarChar)).Value = b5.Checked ? "Y" : "";
                cmd.Parameters.Add(new System.Data.SqlClient.SqlParameter("@iu2f", System.Data.SqlDbType.NVarChar)).Value = b2f.Checked ? "Y" : "";
                // Unlike the parameters above, these two let AddWithValue infer the SQL type, so
                // @isExact is sent as a bit taken from the control's exact-match box.
                cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                dt = sqlDB.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            return dt;
        }
        protected void Page_Load(object sender, EventArgs e)
        {
            // This runs on every request, GET or postback, because config, downloadfile and the
            // handler are plain fields that are not kept between requests. The control's own Load
            // reads them next. A missing adhesive_field key yields null, and ToString then throws.
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["adhesive_field"].ToString();
            GridView_btn1.downloadfile = "adhesive.xls";
            GridView_btn1.getDT += new AIS.GridView_btn.getParentDT(this.getDataTable);
        }
    }
}
