/*
 * Searches cover lay items through the stored procedure named AIS_converLay_2, using the page's
 * text filters, check boxes and the grid's exact-match flag. Page_Load gives GridView_btn1 the
 * coverLay_field app setting and the name coverLay.xls, then subscribes getDataTable to getDT. The
 * query therefore runs only when the control raises that event. The procedure name is spelled
 * differently from the class and the setting key, and it must match the database exactly.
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
    public class coverLay : System.Web.UI.Page
    {
        protected HtmlForm form1;
        protected ScriptManager ScriptManager1;
        protected menu menu1;
        protected TextBox part_number;
        protected TextBox description;
        protected TextBox vendor;
        protected TextBox manufacturer;
        protected TextBox location;
        protected TextBox filmThickness;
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

        /// <summary>
        /// Reached only via the getDT subscription made in Page_Load.
        /// </summary>
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // A missing AISConn entry makes ToString throw on null; the using block disposes the
            // SqlDB wrapper on both success and exception.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_converLay_2";
                cmd.CommandType = CommandType.StoredProcedure;
                // Filters are trimmed, so " CL-25 " reaches the procedure as "CL-25".
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@dthi", filmThickness.Text.Trim());
                cmd.Parameters.AddWithValue("@vdpn", vendor_part_number.Text.Trim());
                // The length box is sent as @dmmd and the width box as @dmtd.
                cmd.Parameters.AddWithValue("@dmmd", dimLength.Text.Trim());
                cmd.Parameters.AddWithValue("@dmtd", dimWidth.Text.Trim());
                cmd.Parameters.AddWithValue("@hal3", halogenFree.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                // Checked boxes send "Y", unchecked ones an empty string.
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
        /// Runs on every request, so the grid is reconfigured and the handler reattached on each
        /// postback.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["coverLay_field"].ToString();
            GridView_btn1.downloadfile = "coverLay.xls";
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
