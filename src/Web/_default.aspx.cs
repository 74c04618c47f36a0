/*
 * Sends any first, non-postback request straight to laminate.aspx, so the default page acts only
 * as an entry point; a postback skips the redirect and renders this page.
 */
using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;

namespace AIS
{
    public class _Default : System.Web.UI.Page
    {
        protected HtmlForm form1;
        protected menu menu1;

        protected void Page_Load(object sender, EventArgs e)
        {
            if (!IsPostBack)
            {
                Response.Redirect("laminate.aspx");
            }
        }
    }
}
