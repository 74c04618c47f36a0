/*
 * Exposes web methods that client script can call to get lists of values for selection boxes, each
 * returned as a string of the form {rs:["a","b"]}. getSelection and getAllSelection pass their
 * arguments straight to generateString and geterateAllString. Each helper runs its stored
 * procedure on the AISConn connection, takes only the first column of each returned row,
 * HTML-encodes it and joins the values as quoted, comma-separated items.
 */
using System;
using System.Linq;
using System.Data.SqlClient;
using System.Data;
using System.Configuration;
using System.Web;
using System.Text;

using System.Web.Services;
using Utility;

namespace AIS
{
    /// <summary>
    /// The ScriptService attribute allows ASP.NET AJAX script on a page to call these methods from
    /// the browser.
    /// </summary>
    [WebService(Namespace = "http://tempuri.org/")]
    [WebServiceBinding(ConformsTo = WsiProfiles.BasicProfile1_1)]
    [System.ComponentModel.ToolboxItem(false)]
     [System.Web.Script.Services.ScriptService]
    public class filtering : System.Web.Services.WebService
    {
        private string urlString(string str)
        {
            // HTML encoding turns quotes into &quot;, so a value cannot close the surrounding
            // double quotes early.
            return HttpUtility.HtmlEncode(str);
        }

        private String generateString(string table, string field, string keyword)
        {
            StringBuilder xmlResult = new StringBuilder();
            // The opening "{rs:[" and the closing "]}" are written outside the row loop, so a
            // query with no rows still returns "{rs:[]}".
            xmlResult.Append("{rs:[");
            using (SqlDB db = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "sp_AIS_getSelectItems";
                cmd.CommandType = CommandType.StoredProcedure;
                // The values are sent as command parameters, not joined into SQL text, so any
                // characters in t, f or k reach the procedure only as data.
                cmd.Parameters.AddWithValue("@typeOfMaterial", table);
                cmd.Parameters.AddWithValue("@objectField", field);
                cmd.Parameters.AddWithValue("@keyword", keyword);
                DataTable dt = db.getDataTableWithCmd(ref cmd);
                cmd.Dispose();

                if (dt.Rows.Count > 0)
                {
                    // The first value is written without a comma and each later one with a leading
                    // comma; rows "A" and "B&C" give {rs:["A","B&amp;C"]}.
                    xmlResult.Append("\"" + urlString(dt.Rows[0][0].ToString()) + "\"");
                    for (int i = 1; i < dt.Rows.Count; i++)
                    {
                        xmlResult.Append(",\"" + urlString(dt.Rows[i][0].ToString()) + "\"");
                    }
                }
                dt.Dispose();
            }

            xmlResult.Append("]}");
            return xmlResult.ToString();
        }
        /// <summary>
        /// Builds the same list format as generateString, but calls sp_AIS_getAllSelect and sends
        /// no keyword.
        /// </summary>
        private String geterateAllString(string table, string field)
        {
            StringBuilder xmlResult = new StringBuilder();
            xmlResult.Append("{rs:[");
            using (SqlDB db = new SqlDB(ConfigurationManager.ConnectionStrings["AISConn"].ToString()))
            {
                SqlCommand cmd = new SqlCommand();
                cmd.CommandText = "sp_AIS_getAllSelect";
                cmd.CommandType = CommandType.StoredProcedure;
                cmd.Parameters.AddWithValue("@typeOfMaterial", table);
                cmd.Parameters.AddWithValue("@objectField", field);

                DataTable dt = db.getDataTableWithCmd(ref cmd);
                cmd.Dispose();

                if (dt.Rows.Count > 0)
				{
					xmlResult.Append("\"" + urlString(dt.Rows[0][0].ToString()) + "\"");
					for (int i = 1; i < dt.Rows.Count; i++)
					{
						xmlResult.Append(",\"" + urlString(dt.Rows[i][0].ToString()) + "\"");
					}
				}
                dt.Dispose();
            }

            xmlResult.Append("]}");
            return xmlResult.ToString();
        }

        /// <summary>
        /// t, f and k map to the material type, the field and the keyword parameters of the stored
        /// procedure.
        /// </summary>
        [WebMethod]
        public string getSelection(string t, string f, string k)
        {
            return generateString(t, f, k);
        }

        [WebMethod]
        public string getAllSelection(string t, string f)
        {
            return geterateAllString(t, f);
        }

        [WebMethod]
        public string HelloWorld()
        {
            return "Hello World";
        }


    }
}
