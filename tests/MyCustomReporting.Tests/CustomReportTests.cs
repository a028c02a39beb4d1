using System.Net;
using Xunit;

namespace MyCustomReporting.Tests
{
	/// <summary>
	/// Fetches the report page from the host that host/serve.sh starts, where the page reaches the
	/// stand-in of the workspace services through the ReportService proxy's default Url.
	/// </summary>
	public class CustomReportTests
	{
		[Fact]
		public void PageShowsTheIdsAndRowsOfTheReport()
		{
			string page = new WebClient().DownloadString("http://localhost/CustomReporting.aspx");
			Assert.Contains("value=\"0\" name=\"txtPageID\"", page);
			Assert.Contains("value=\"12\" name=\"txtReportID\"", page);
			Assert.Contains("value=\"4\" name=\"txtTemplID\"", page);
			Assert.Contains("<td>12</td><td>4</td><td>Order 1001</td><td>demouser</td><td>Active</td>", page);
			Assert.Contains("<td>12</td><td>4</td><td>Order 1003</td><td>demouser</td><td>Error</td>", page);
		}
	}
}
