<%@ Page Language="C#" AutoEventWireup="false" Inherits="MyCustomReporting.CustomReport" %>
<html>
<body>
	<form id="Form1" method="post" runat="server">
		<asp:TextBox id="txtTemplID" runat="server" />
		<asp:TextBox id="txtReportID" runat="server" />
		<asp:TextBox id="Distribute" runat="server" />
		<asp:TextBox id="txtPageID" runat="server" />
		<asp:Label id="Label1" runat="server" />
		<asp:DataGrid id="DataGrid1" runat="server" />
	</form>
</body>
</html>
