/*
 * Queries copper foil items through the AIS_copperFoil_2 stored procedure, passing the page's
 * trimmed text filters, the check-box states and the grid's exact-match flag. Page_Load points
 * GridView_btn1 at the copperFoil_field app setting and the name copperFoil.xls. It also
 * subscribes getDataTable to getDT, so the database is queried only when the control raises that
 * event.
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
    public class copperFoil : System.Web.UI.Page
    {
        protected HtmlForm form1;
        protected ScriptManager ScriptManager1;
        protected menu menu1;
        protected TextBox part_number;
        protected TextBox description;
        protected TextBox vendor;
        protected TextBox manufacturer;
        protected TextBox location;
        protected TextBox cuThickness;
        protected TextBox length;
        protected TextBox width;
        protected TextBox signalCode;
        protected TextBox maf;
        protected CheckBox b1;
        protected CheckBox b3;
        protected CheckBox b4;
        protected CheckBox b5;
        protected CheckBox b2f;
        protected GridView_btn GridView_btn1;

        /// <summary>
        /// Reads the filter controls at call time, so the result reflects the values of the current
        /// postback.
        /// </summary>
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // Fails before querying if AISConn is absent from configuration, because ToString is
            // called on a null entry.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_copperFoil_2";
                cmd.CommandType = CommandType.StoredProcedure;
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                // Copper thickness is sent as a trimmed string under @oztk, with no conversion
                // here.
                cmd.Parameters.AddWithValue("@oztk", cuThickness.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                cmd.Parameters.AddWithValue("@dlen", length.Text.Trim());
                cmd.Parameters.AddWithValue("@dwid", width.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
                // Each check box is encoded as "Y" or an empty string, never as a bool.
                cmd.Parameters.AddWithValue("@iub1", (b1.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub3", (b3.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub4", (b4.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iub5", (b5.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@iu2f", (b2f.Checked == true ? "Y" : ""));
                cmd.Parameters.AddWithValue("@dsca", description.Text.Trim());
                // isExact is read from the grid control each time the query is built.
                cmd.Parameters.AddWithValue("@isExact", GridView_btn1.isExact());
                dt = mydb.getDataTableWithCmd(ref cmd);
                cmd.Dispose();
            }
            return dt;
        }
        /// <summary>
        /// This has to run on every request, postbacks included, because event subscriptions do not
        /// survive between requests.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            // Throws if the copperFoil_field key is missing, since ToString is called on null.
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["copperFoil_field"].ToString();
            GridView_btn1.downloadfile = "copperFoil.xls";
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
