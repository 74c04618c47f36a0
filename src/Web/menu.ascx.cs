// The pages' menu (written from its callers): links to every material page; setMenu marks the
// section whose ID is the key as the selected one.
using System;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace AIS
{
    public class menu : System.Web.UI.UserControl
    {
        protected Panel ais;

        public void setMenu(string key)
        {
            Panel section = FindControl(key) as Panel;
            if (section != null)
                section.CssClass = "selected";
        }
    }
}
