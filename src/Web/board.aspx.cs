/*
 * Searches board items by sending the page's filter boxes and check boxes as parameters of the
 * AIS_board_2 stored procedure. Page_Load configures GridView_btn1 with the board_field app
 * setting and the name board.xls. It then subscribes getDataTable to getDT, so rows are fetched
 * only when the control asks for them. Each fetch reads the live control values, which makes the
 * posted filters the search criteria.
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
    public class board : System.Web.UI.Page
    {
        protected HtmlForm form1;
        protected ScriptManager ScriptManager1;
        protected menu menu1;
        protected TextBox part_number;
        protected TextBox description;
        protected TextBox materialSpecies;
        protected TextBox vendor;
        protected TextBox manufacturer;
        protected TextBox location;
        protected TextBox thickness;
        protected TextBox length;
        protected TextBox width;
        protected TextBox signalCode;
        protected TextBox group;
        protected TextBox maf;
        protected CheckBox b1;
        protected CheckBox b3;
        protected CheckBox b4;
        protected CheckBox b5;
        protected CheckBox b2f;
        protected GridView_btn GridView_btn1;

        /// <summary>
        /// Called through the getDT delegate. It returns whatever table the SqlDB wrapper produces
        /// for the command; if that call throws, the exception propagates to the caller.
        /// </summary>
        private DataTable getDataTable()
        {
            DataTable dt = new DataTable();
            // Needs the AISConn connection string. A missing entry makes ToString throw on null.
            using (SqlDB mydb = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "AIS_board_2";
                cmd.CommandType = CommandType.StoredProcedure;
                // Text filters are trimmed, so a box holding only spaces is sent as an empty
                // string rather than as whitespace.
                cmd.Parameters.AddWithValue("@item", part_number.Text.Trim());
                cmd.Parameters.AddWithValue("@mats", materialSpecies.Text.Trim());
                cmd.Parameters.AddWithValue("@vdor", vendor.Text.Trim());
                // Thickness, length and width go to the procedure as trimmed strings; no numeric
                // parsing happens here.
                cmd.Parameters.AddWithValue("@dthi", thickness.Text.Trim());
                cmd.Parameters.AddWithValue("@dlen", length.Text.Trim());
                cmd.Parameters.AddWithValue("@dwid", width.Text.Trim());
                cmd.Parameters.AddWithValue("@mafr", manufacturer.Text.Trim());
                cmd.Parameters.AddWithValue("@loca", location.Text.Trim());
                cmd.Parameters.AddWithValue("@csig", signalCode.Text.Trim());
                cmd.Parameters.AddWithValue("@itgp", group.Text.Trim());
                cmd.Parameters.AddWithValue("@mafa", maf.Text.Trim());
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
        /// Runs on postbacks too, so the handler is attached again on each new page instance.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            GridView_btn1.config = System.Configuration.ConfigurationSettings.AppSettings["board_field"].ToString();
            GridView_btn1.downloadfile = "board.xls";
            GridView_btn1.getDT += new GridView_btn.getParentDT(getDataTable);
        }
    }
}
