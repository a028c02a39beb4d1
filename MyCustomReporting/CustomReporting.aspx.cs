/*
 * Shows a report's data in a grid on every page load, including postbacks. The constructor hooks
 * Init and Load. Load opens a report-service session, uses it to find the report's IDs, shows
 * those IDs in text boxes, then fetches and binds the data with the same session ID.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;
namespace MyCustomReporting
{
	public class CustomReport : System.Web.UI.Page
	{
		protected System.Web.UI.WebControls.TextBox txtTemplID;
		protected System.Web.UI.WebControls.TextBox txtReportID;
		protected System.Web.UI.WebControls.DataGrid DataGrid1;
		protected System.Web.UI.WebControls.TextBox Distribute;
		protected System.Web.UI.WebControls.Label Label1;
		protected System.Web.UI.WebControls.TextBox txtPageID;

		private System.Object designerPlaceholderDeclaration;

		public CustomReport()
		{
			Page.Init += new System.EventHandler(Page_Init);
			Page.Load += new System.EventHandler(Page_Load);
		}

		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
		}

		private void Page_Init(object sender, System.EventArgs e)
		{
			//CODEGEN: This method call is required by the Web Form Designer
			//Do not modify it using the code editor.
			InitializeComponent();

		}

		private void Page_Load(object sender, System.EventArgs e)
		{
			DataSet ds = new DataSet();
			ReportService.FilterService service = new ReportService.FilterService();
			service.Credentials = System.Net.CredentialCache.DefaultCredentials;
			// The returned session ID is passed to every later service call in this method.
			string sessionID = service.CreateSession("demouser", "");
			service.NewUserTemplate(sessionID);
			ds = service.GetID("My Report Example", "All", sessionID);
			txtPageID.Text = "0";
			// Reads the first row of the first table, so a lookup that returns no rows throws
			// here.
			txtReportID.Text = Convert.ToString(ds.Tables[0].Rows[0]["ReportID"]);
			txtTemplID.Text = Convert.ToString(ds.Tables[0].Rows[0]["TemplID"]);
			// The arguments are read from the lookup row before ds is replaced by the data set.
			ds = service.GetData(Convert.ToInt32(ds.Tables[0].Rows[0]["ReportID"]), Convert.ToInt32(ds.Tables[0].Rows[0]["TemplID"]), sessionID);
			DataGrid1.DataSource = ds.Tables[0];
			DataGrid1.DataBind();
		}
	}
}
