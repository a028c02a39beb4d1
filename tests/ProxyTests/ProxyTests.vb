Imports Xunit

''' <summary>
''' One test a job of the three proxies, each calling the real proxy class against the stand-in
''' of the workspace services while host/serve.sh runs it.
''' </summary>
Public Class ProxyTests

    ''' <summary>
    ''' The answer's only table: its name, then its first row as name=value pairs.
    ''' </summary>
    Private Shared Function FirstRow(ByVal answer As System.Data.DataSet) As String
        Dim table As System.Data.DataTable = answer.Tables(0)
        Dim pairs As New System.Collections.Generic.List(Of String)
        For Each column As System.Data.DataColumn In table.Columns
            ' Convert.ToString turns a DBNull cell into an empty string, so a missing value shows
            ' as "Name=" and does not throw.
            pairs.Add(column.ColumnName & "=" & System.Convert.ToString(table.Rows(0)(column)))
        Next
        ' Any row other than the first is ignored. For example, a PageData table whose first row
        ' has ReportID 12 and TemplID 4 gives "PageData:ReportID=12;TemplID=4".
        Return table.TableName & ":" & String.Join(";", pairs.ToArray())
    End Function

    <Fact>
    Public Sub SessionsAndTemplatesOpenASessionForTheUser()
        Dim service As New WindowsApplication1.ReportService.FilterService()
        ' CreateSession is one of the handler's String operations, so the answer is the argument
        ' values joined by ";".
        Assert.Equal("demouser;secret", service.CreateSession("demouser", "secret"))
    End Sub

    <Fact>
    Public Sub ReportDataSendsThePagedFormUnderItsOwnElement()
        Dim service As New WindowsApplication1.ReportService.FilterService()
        ' The handler names the answer's table after the request element, so the expected
        ' "PageData" shows the element this call sends. The pairs follow the order the proxy
        ' writes its arguments.
        Dim answer As System.Data.DataSet = service.GetData(12, 4, "Region=North", "demouser", "Folio", "DESC", 10, 2)
        Assert.Equal("PageData:ReportID=12;TemplID=4;ParameterStr=Region=North;UserName=demouser;SortOrder=Folio;SortDir=DESC;NumberItems=10;PageNo=2", FirstRow(answer))
    End Sub

    <Fact>
    Public Sub ReportOutputReachesTheServiceOnceUrlIsSet()
        Dim service As New WindowsApplication1.FilterService.FilterService()
        service.Url = New WindowsApplication1.ReportService.FilterService().Url
        ' The answer is plain ";"-joined text, so the handler read this request's element as one
        ' of its String operations.
        Assert.Equal("12;4;demouser;/tmp/report.html", service.SaveReportHTML(12, 4, "demouser", "/tmp/report.html"))
    End Sub

    <Fact>
    Public Sub ProcessListComesBackThroughBeginAndEnd()
        Dim service As New WindowsApplication1.ReportService.FilterService()
        ' No callback or state is passed. EndGetProcessList waits for the answer, and the integers
        ' come back as text columns.
        Dim pending As System.IAsyncResult = service.BeginGetProcessList("demouser", 1, 2, 3, 4, 5, 6, "2026-01-01", "2026-12-31", Nothing, Nothing)
        Assert.Equal("GetProcessList:UserName=demouser;Status1=1;Status2=2;Status3=3;Status4=4;Status5=5;Status6=6;DateFrom=2026-01-01;DateTo=2026-12-31", FirstRow(service.EndGetProcessList(pending)))
    End Sub

    <Fact>
    Public Sub SearchSendsItsXmlNodeAsMarkup()
        Dim search As New System.Xml.XmlDocument()
        search.LoadXml("<Search><Folio>Order 1001</Folio></Search>")
        Dim service As New WindowsApplication1.ReportService.FilterService()
        ' The argument has a child element, so the handler keeps its InnerXml, including the
        ' xmlns="" that serialization adds.
        Assert.Equal("Find:Searchxml=<Search xmlns=""""><Folio>Order 1001</Folio></Search>;UserName=demouser;PageNo=1", FirstRow(service.Find(search.DocumentElement, "demouser", 1)))
    End Sub

    <Fact>
    Public Sub SettingsListTheStyles()
        Dim service As New WindowsApplication1.ReportService.FilterService()
        ' GetStyles sends no arguments, so the handler's filter checks nothing and every row of
        ' the data file's GetStyles table comes back.
        Dim styles As System.Data.DataTable = service.GetStyles().Tables("GetStyles")
        Assert.Equal(2, styles.Rows.Count)
        Assert.Equal("Print", styles.Rows(1)("StyleName"))
    End Sub

    <Fact>
    Public Sub UserServersComeBackAsText()
        Dim service As New WindowsApplication1.localhost.WorklistService()
        ' With a single argument, the joined String answer is just that value.
        Assert.Equal("token-7", service.GetUserServers("token-7"))
    End Sub

    <Fact>
    Public Sub ViewsOfTheUserAndGroup()
        Dim service As New WindowsApplication1.localhost.WorklistService()
        Assert.Equal("GetViews:UserName=demouser;GroupName=Sales;GroupUser=demouser", FirstRow(service.GetViews("demouser", "Sales", "demouser")))
    End Sub

    <Fact>
    Public Sub ActivityDataOfTheProcess()
        Dim service As New WindowsApplication1.localhost.WorklistService()
        Assert.Equal("GetActData:ProcessName=Orders;ActivityName=Approve", FirstRow(service.GetActData("Orders", "Approve")))
    End Sub

    <Fact>
    Public Sub LookupListsComeFromTheData()
        Dim service As New WindowsApplication1.localhost.WorklistService()
        ' An echoed answer has only one row, so three rows must come from the data file's table.
        Assert.Equal(3, service.WorklistStatusList().Tables("WorklistStatusList").Rows.Count)
        Assert.Equal("GetPriorityList:Priority=0;Name=Low", FirstRow(service.GetPriorityList()))
    End Sub
End Class
