/*
 * Wraps a GridView with search and Excel buttons, header sorting and a text-box pager, while the
 * host page supplies the query. Each bind calls getDV, which raises getDT to fetch a fresh table,
 * sorts its view and binds it. Sort column and direction persist across postbacks in ViewState
 * under _sort and _asc, and paging handlers convert the 1-based currentPage text into the grid's
 * 0-based PageIndex before rebinding.
 */
using System;
using System.Data;
using System.Web.UI;
using System.Web.UI.WebControls;
using Utility;
using System.Data.SqlClient;

namespace AIS
{
    public partial class GridView_btn : System.Web.UI.UserControl
    {
        /// <summary>
        /// When several handlers are attached, getDV receives the table returned by the last one.
        /// </summary>
        public delegate System.Data.DataTable getParentDT();
        /// <summary>
        /// A handler must be attached before any bind; raising the event with none attached throws
        /// NullReferenceException.
        /// </summary>
        public event getParentDT getDT;
        public string config;
        public string downloadfile;

        /// <summary>
        /// A page's Load runs before its child controls' Load, so config and getDT are already set
        /// here. Columns are built and data bound only on the first GET; postbacks rebind through
        /// the event handlers.
        /// </summary>
        protected void Page_Load(object sender, EventArgs e)
        {
            if (!IsPostBack)
            {
                AIS.classes.code.setColumn(config, ref GridView1);
                loadGV();
            }
        }
        public bool isExact()
        {
            return excatMatch.Checked;
        }
        public void loadGV()
        {
            DataView dv = getDV();
            GridView1.DataSource = dv;
            GridView1.DataBind();
            dv.Dispose();
        }

        protected void GridView1_DataBound(object sender, EventArgs e)
        {
            if (GridView1.PageCount > 1)
            {
                Panel1.Visible = true;
                // PageIndex is 0-based: with PageIndex 2 and PageCount 5, the box shows 3 and the
                // label reads Page 3 of 5.
                int int_nowPage = GridView1.PageIndex + 1;
                currentPage.Text = int_nowPage.ToString();
                pageSize.Text = GridView1.PageSize.ToString();
                pageInfo.Text = "Page " + int_nowPage + " of " + GridView1.PageCount.ToString();
            }
            else
                Panel1.Visible = false;
        }

        public DataView getDV()
        {
            DataTable dt = getDT();
            DataView dv = dt.DefaultView;
            if (ViewState["_sort"] == null)
            {
                // The first bind sorts by the first column, descending, so the returned table
                // needs at least one column.
                ViewState["_sort"] = dt.Columns[0].ColumnName;
                ViewState["_asc"] = false;
            }
            dv.Sort = string.Format("{0} {1}", ViewState["_sort"], ((Boolean)ViewState["_asc"]) ? "asc" : "desc");

            dt.Dispose();
            return dv;
        }

        protected void GridView1_PageIndexChanging(object sender, GridViewPageEventArgs e)
        {
            GridView1.PageIndex = e.NewPageIndex;
            loadGV();
        }
        protected void GridView1_Sorting(object sender, GridViewSortEventArgs e)
        {
            // Clicking the current sort column flips its direction and any other column starts
            // ascending. So the first click on the default column turns descending into ascending.
            if ((string)ViewState["_sort"] == e.SortExpression)
                ViewState["_asc"] = !(Boolean)ViewState["_asc"];
            else
                ViewState["_asc"] = true;

            ViewState["_sort"] = e.SortExpression;
            loadGV();
        }
        protected void GridView1_RowDataBound(object sender, GridViewRowEventArgs e)
        {
            // RowDataBound fires for header and footer rows as well as data rows; trColor is a
            // client-side function.
            e.Row.Attributes.Add("onclick", "trColor(this)");
            e.Row.Attributes.Add("style", "cursor:pointer");
        }

        #region btn
        protected void Button1_Click(object sender, EventArgs e)//--SEARCH
        {
            loadGV();
        }

        protected void Button2_Click(object sender, EventArgs e)//--EXCEL
        {
            AIS.classes.code.downloadExcel(downloadfile, config, getDV());
        }
        #endregion

        #region PageOption
        protected void reset_btn_Click(object sender, EventArgs e)
        {
            // Redirecting to the same URL issues a fresh GET, so ViewState, sort, page and inputs
            // all return to their initial state.
            Response.Redirect(Request.Url.AbsoluteUri);
        }
        protected void currentPage_TextChanged(object sender, EventArgs e)
        {
            int int_nowPage = 0;
            // The text is 1-based. With 5 pages, 3 gives index 2 and 9 gives 4, while 0, negative
            // or non-numeric text gives 0.
            int.TryParse(currentPage.Text, out int_nowPage);
            if (int_nowPage >= GridView1.PageCount)
                int_nowPage = GridView1.PageCount - 1;
            else if (int_nowPage > 0)
                int_nowPage--;
            else if (int_nowPage < 0)
                int_nowPage = 0;
            GridView1.PageIndex = int_nowPage;
            loadGV(); 
        }

        protected void pageSize_TextChanged(object sender, EventArgs e)
        {
            int int_pageSize = GridView1.PageSize;
            // TryParse writes 0 on failure and overwrites the current size, so the > 0 check keeps
            // the old PageSize for blank, invalid or non-positive input.
            int.TryParse(pageSize.Text, out int_pageSize);
            if (int_pageSize > 0)
                GridView1.PageSize = int_pageSize;
            loadGV();
        }

        protected void perviousPage_Click(object sender, EventArgs e)
        {
            int int_nowPage = 0;
            int.TryParse(currentPage.Text, out int_nowPage);
            if (int_nowPage > 0)
                int_nowPage = int_nowPage - 2;
            if (int_nowPage < 0)
                int_nowPage = 0;
            GridView1.PageIndex = int_nowPage;

            loadGV();
        }

        protected void nextPage_Click(object sender, EventArgs e)
        {
            int int_nowPage = 0;
            int.TryParse(currentPage.Text, out int_nowPage);
            // The 1-based current page number equals the next 0-based index: text 3 gives index 3,
            // and on the last page the clamp holds it there.
            if (int_nowPage >= GridView1.PageCount)
                int_nowPage = GridView1.PageCount - 1;
            GridView1.PageIndex = int_nowPage;

            loadGV();
        }
        #endregion
    }
}
