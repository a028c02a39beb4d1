' Stand-in for the server of the FilterService and WorklistService SOAP services, which can't
' be had here. It answers every operation of both from App_Data/Workspace.xml.

''' <summary>
''' Answers every SOAP 1.1 call of both services. The operation is the local name of the request
''' element, and its arguments are that element's children. A String operation answers with
''' the argument values joined by ";". Every other operation answers with a DataSet of one table
''' named after the operation: the rows of the data file's table of that name whose columns
''' equal the arguments, or, where the data file has no such table, one row of the arguments.
''' </summary>
Public Class WorkspaceHandler
    Implements System.Web.IHttpHandler

    Private Const ServiceNamespace As String = "http://tempuri.org/"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>
    ''' The operations whose proxy methods return String.
    ''' </summary>
    Private Shared ReadOnly StringOperations() As String = {"CreateSession", "GetUserServers", "Report"}

    ''' <summary>
    ''' One serializer a result element, made on its first use: each serializer made with its own
    ''' root builds an assembly that stays loaded as long as the process runs.
    ''' </summary>
    Private Shared ReadOnly Serializers As New System.Collections.Concurrent.ConcurrentDictionary(Of String, System.Xml.Serialization.XmlSerializer)

    Public ReadOnly Property IsReusable() As Boolean Implements System.Web.IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Reads the request envelope and writes the answer inside OPResponse as OPResult.
    ''' </summary>
    Public Sub ProcessRequest(ByVal context As System.Web.HttpContext) Implements System.Web.IHttpHandler.ProcessRequest
        Dim request As New System.Xml.XmlDocument()
        request.Load(context.Request.InputStream)
        Dim names As New System.Xml.XmlNamespaceManager(request.NameTable)
        names.AddNamespace("soap", SoapNamespace)
        Dim operation As System.Xml.XmlElement = CType(request.SelectSingleNode("/soap:Envelope/soap:Body/*", names), System.Xml.XmlElement)
        Dim arguments As New System.Collections.Generic.List(Of String)
        Dim values As New System.Collections.Generic.List(Of String)
        For Each argument As System.Xml.XmlElement In operation.SelectNodes("*")
            arguments.Add(argument.LocalName)
            ' An XmlNode argument arrives as markup inside its element.
            values.Add(If(argument.SelectSingleNode("*") Is Nothing, argument.InnerText, argument.InnerXml))
        Next
        Dim result As Object
        If System.Array.IndexOf(StringOperations, operation.LocalName) >= 0 Then
            result = String.Join(";", values.ToArray())
        Else
            result = Answer(operation.LocalName, arguments, values, context.Server.MapPath("~/App_Data/Workspace.xml"))
        End If
        context.Response.ContentType = "text/xml; charset=utf-8"
        Dim settings As New System.Xml.XmlWriterSettings()
        settings.Encoding = New System.Text.UTF8Encoding(False)
        Using writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(context.Response.OutputStream, settings)
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("soap", "Body", SoapNamespace)
            writer.WriteStartElement(operation.LocalName & "Response", ServiceNamespace)
            Dim root As New System.Xml.Serialization.XmlRootAttribute(operation.LocalName & "Result")
            root.Namespace = ServiceNamespace
            Dim serializer As System.Xml.Serialization.XmlSerializer = Serializers.GetOrAdd(root.ElementName, Function(name As String) New System.Xml.Serialization.XmlSerializer(result.GetType(), root))
            serializer.Serialize(writer, result)
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
    End Sub

    ''' <summary>
    ''' Builds the DataSet answer of a non-String operation from the data file at dataPath.
    ''' Arguments with no column of the same name in the data file's table are ignored.
    ''' </summary>
    Private Shared Function Answer(ByVal operation As String, ByVal arguments As System.Collections.Generic.List(Of String), ByVal values As System.Collections.Generic.List(Of String), ByVal dataPath As String) As System.Data.DataSet
        Dim data As New System.Data.DataSet()
        data.ReadXml(dataPath)
        Dim answerSet As New System.Data.DataSet()
        Dim table As System.Data.DataTable
        If data.Tables.Contains(operation) Then
            Dim source As System.Data.DataTable = data.Tables(operation)
            table = source.Clone()
            For Each row As System.Data.DataRow In source.Rows
                Dim matches As Boolean = True
                For index As Integer = 0 To arguments.Count - 1
                    If source.Columns.Contains(arguments(index)) AndAlso Convert.ToString(row(arguments(index))) <> values(index) Then
                        matches = False
                    End If
                Next
                If matches Then
                    table.ImportRow(row)
                End If
            Next
        Else
            table = New System.Data.DataTable(operation)
            For Each argument As String In arguments
                table.Columns.Add(argument)
            Next
            table.Rows.Add(values.ToArray())
        End If
        answerSet.Tables.Add(table)
        Return answerSet
    End Function
End Class
