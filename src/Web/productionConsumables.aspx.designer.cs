namespace AIS {
    
    
    public partial class productionConsumables {
        protected System.Web.UI.HtmlControls.HtmlForm form1;
        protected System.Web.UI.ScriptManager ScriptManager1;
        protected AIS.menu menu1;
        protected System.Web.UI.WebControls.TextBox part_number;
        protected System.Web.UI.WebControls.TextBox description;
        protected System.Web.UI.WebControls.TextBox mainCategory;
        protected System.Web.UI.WebControls.TextBox category;
        protected System.Web.UI.WebControls.TextBox subCategory;
        protected System.Web.UI.WebControls.TextBox subCategoryCN;
        protected System.Web.UI.WebControls.TextBox acCode;
        protected System.Web.UI.WebControls.TextBox acCodeDescription;
        protected System.Web.UI.WebControls.TextBox signalCode;
        protected System.Web.UI.WebControls.TextBox size;
        protected System.Web.UI.WebControls.TextBox color;
        protected System.Web.UI.WebControls.TextBox brand;
        protected System.Web.UI.WebControls.TextBox model;
        protected AIS.GridView_btn GridView_btn1;
    }
}
