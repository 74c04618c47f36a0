// Grid helpers the pages call (written from their callers). A column setting (the *_field keys in
// web.config) lists the shown columns as "column:Header,column:Header,...".
using System;
using System.Data;
using System.Text;
using System.Web;
using System.Web.UI.WebControls;

namespace AIS.classes
{
    /// <summary>
    /// Turns a column setting into GridView bound columns or an Excel download, and tidies the text
    /// of a DataTable. columns parses the setting into name and header pairs, and setColumn and
    /// downloadExcel both read it, so the grid and the export show the same columns in the same
    /// order. downloadExcel writes the whole sheet to the current response and ends it, so page
    /// code after that call does not run.
    /// </summary>
    public static class code
    {
        private static string[][] columns(string config)
        {
            string[] parts = config.Split(',');
            string[][] result = new string[parts.Length][];
            for (int i = 0; i < parts.Length; i++)
            {
                // The split limit of 2 keeps any later colons in the header: "t:Time: start" gives
                // name "t" and header "Time: start", while a bare "price" uses "price" as its own
                // header.
                string[] pair = parts[i].Split(new char[] { ':' }, 2);
                string name = pair[0].Trim();
                result[i] = new string[] { name, pair.Length > 1 ? pair[1].Trim() : name };
            }
            return result;
        }

        public static void setColumn(string config, ref GridView gv)
        {
            gv.AutoGenerateColumns = false;
            gv.Columns.Clear();
            foreach (string[] column in columns(config))
            {
                BoundField field = new BoundField();
                field.DataField = column[0];
                field.SortExpression = column[0];
                field.HeaderText = column[1];
                gv.Columns.Add(field);
            }
        }

        /// <summary>Sends the rows of dv, in its order, as an Excel sheet (an HTML table) named fileName.</summary>
        public static void downloadExcel(string fileName, string config, DataView dv)
        {
            string[][] cols = columns(config);
            StringBuilder sb = new StringBuilder();
            sb.Append("<html><head><meta http-equiv=\"Content-Type\" content=\"text/html; charset=utf-8\"></head><body><table border=\"1\"><tr>");
            foreach (string[] column in cols)
                sb.Append("<th>" + HttpUtility.HtmlEncode(column[1]) + "</th>");
            sb.Append("</tr>");
            foreach (DataRowView row in dv)
            {
                sb.Append("<tr>");
                foreach (string[] column in cols)
                    sb.Append("<td>" + HttpUtility.HtmlEncode(row[column[0]].ToString()) + "</td>");
                sb.Append("</tr>");
            }
            sb.Append("</table></body></html>");

            HttpResponse response = HttpContext.Current.Response;
            response.Clear();
            response.ContentType = "application/vnd.ms-excel";
            response.ContentEncoding = Encoding.UTF8;
            response.AddHeader("Content-Disposition", "attachment; filename=" + fileName);
            response.Write(sb.ToString());
            response.End();
        }

        /// <summary>Turns empty values (DBNull) into empty strings and trims the text of string columns.</summary>
        public static void CorrectTable(ref DataTable dt)
        {
            foreach (DataRow row in dt.Rows)
            {
                foreach (DataColumn col in dt.Columns)
                {
                    // Read-only columns are skipped because writing to them would throw. Columns
                    // that hold anything other than strings are left as they are.
                    if (col.DataType != typeof(string) || col.ReadOnly)
                        continue;
                    row[col] = row.IsNull(col) ? "" : ((string)row[col]).Trim();
                }
            }
        }
    }
}
