namespace AIS {
    
    
    public partial class chemical {
        protected System.Web.UI.HtmlControls.HtmlForm form1;
        protected System.Web.UI.ScriptManager ScriptManager1;
        protected AIS.menu menu1;
        protected System.Web.UI.WebControls.TextBox part_number;
        protected System.Web.UI.WebControls.TextBox description;
        protected System.Web.UI.WebControls.TextBox vendor;
        protected System.Web.UI.WebControls.TextBox manufacturer;
        protected System.Web.UI.WebControls.TextBox location;
        protected System.Web.UI.WebControls.TextBox signalCode;
        protected System.Web.UI.WebControls.TextBox hazardDesignation;
        protected System.Web.UI.WebControls.TextBox group;
        protected System.Web.UI.WebControls.TextBox maf;
        protected System.Web.UI.WebControls.CheckBox b1;
        protected System.Web.UI.WebControls.CheckBox b3;
        protected System.Web.UI.WebControls.CheckBox b4;
        protected System.Web.UI.WebControls.CheckBox b5;
        protected System.Web.UI.WebControls.CheckBox b2f;
        protected AIS.GridView_btn GridView_btn1;
    }
}
