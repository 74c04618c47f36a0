/*
 * Searches laminate items by passing the page's filter boxes and check boxes to the AIS_laminate_2
 * stored procedure and returning the rows. Page_Load calls setMenu("ais") on menu1 only on the
 * first request. On every request it sets GridView_btn1's config from the laminate_field app
 * setting, sets the name laminate.xls and subscribes getDataTable to getDT. Queries run only when
 * the control raises getDT, and they read the values just posted. The default page redirects here,
 * so this is the page a first-time visitor lands on.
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
    public class laminate : System.Web.UI.Page
    {
        protected HtmlForm form1;
        protected ScriptManager ScriptManager1;
        protected menu menu1;
        protected TextBox part_number;
        protected TextBox description;
        protected TextBox vendor;
        protected TextBox manufacturer;
        protected TextBox vendor_part_number;
        protected TextBox core_thickness;
        protected TextBox Construction;
        protected TextBox dim_fill;
        protected TextBox dim_warp;
        protected TextBox with_logo;
        protected TextBox zbc;
        protected TextBox halogen_free;
        protected TextBox copper_thickness;
        protected TextBox copper_treatment;
        protected TextBox location;
        protected TextBox signal_code;
        protected TextBox maf;
        protected CheckBox b1;
        protected CheckBox b3;
        protected CheckBox b4;
        protected CheckBox b5;
        protected CheckBox b2f;
        protected GridView_btn GridView_btn1;

        /// <summary>
        /// Private; invoked only through the getDT delegate attached in Page_Load, and it builds a
        /// new command on each call.
        /// </summary>
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // AISConn must be configured; otherwise ToString throws on the null entry before any
            // parameter is added.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_laminate_2";
                cmd.CommandType = CommandType.StoredProcedure;
                // Each text filter is trimmed, so a value of "  " becomes an empty string.
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@vdpn", vendor_part_number.Text.Trim());
                // The warp box goes to @dwar and the fill box to @dfil.
                cmd.Parameters.AddWithValue("@dwar", dim_warp.Text.Trim());
                cmd.Parameters.AddWithValue("@cons", Construction.Text.Trim());
                cmd.Parameters.AddWithValue("@dctk", core_thickness.Text.Trim());
                cmd.Parameters.AddWithValue("@dfil", dim_fill.Text.Trim());
                cmd.Parameters.AddWithValue("@wlog", with_logo.Text.Trim());
                cmd.Parameters.AddWithValue("@czbc", zbc.Text.Trim());
                cmd.Parameters.AddWithValue("@hal3", halogen_free.Text.Trim());
                // Copper thickness and treatment are sent as trimmed strings, with no numeric
                // conversion here.
                cmd.Parameters.AddWithValue("@cutk", copper_thickness.Text.Trim());
                cmd.Parameters.AddWithValue("@cutr", copper_treatment.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signal_code.Text.Trim());
                // A checked box sends "Y" and an unchecked one sends an empty string.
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
        /// Runs on every request. The menu call runs only on the first load, but the grid setup
        /// must run on postbacks too, because the handler subscription is lost between requests.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            if (!IsPostBack)
                menu1.setMenu("ais");
            // Throws if the laminate_field key is missing, since ToString is called on null.
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["laminate_field"].ToString();
            GridView_btn1.downloadfile = "laminate.xls";
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
