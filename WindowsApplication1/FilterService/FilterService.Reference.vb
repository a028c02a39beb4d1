' A SOAP client for a remote filtering and reporting web service, built on SoapHttpClientProtocol.
' Each service operation is exposed three ways: a blocking method, a Begin method that starts the
' request and returns at once, and an End method that collects the result. All blocking methods
' pack their arguments into an Object array and pass it to Invoke together with a string key. The
' base class uses that key to find the method's SOAP attributes, serializes the request, posts it
' to Url and hands back the reply, with the return value at index 0. Every call goes through the
' same instance, so a change to Url or any other protocol setting applies to every later call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The binding attribute gives the binding name and XML namespace that the method-level SOAP
''' attributes share. DebuggerStepThrough makes the debugger step over these methods instead of into
''' them. DesignerCategory("code") makes Visual Studio open this Component subclass in the code
''' editor rather than a design surface.
''' </summary>
<System.Web.Services.WebServiceBindingAttribute(Name:="FilterServiceSoap", [Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FilterService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Nothing is sent over the network here. The base constructor only prepares protocol state,
    ''' and the first request goes out when one of the service methods below is called.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Every method on this instance posts to this endpoint. Callers can assign a different Url
        ' after construction and before the next call to target another server; requests already
        ' in flight keep the address they started with.
        Me.Url = "http://filterhost.example/workspaceservice/filterservice.asmx"
    End Sub

    ''' <summary>
    ''' Document/Literal/Wrapped means the request body is one wrapper element named after the
    ''' operation, with each argument as a child element in declared order. The SOAP action header
    ''' carries the first attribute argument. The returned DataSet is rebuilt from its XML schema
    ''' and data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcxmlFields", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcxmlFields(ByVal ProcID As Integer) As System.Data.DataSet
        ' The string passed to Invoke must equal this method's name, or its MessageName when the
        ' method is an overload. The base class uses that key to find the serialization metadata.
        ' If the key does not match, the call fails before anything is sent.
        Dim results() As Object = Me.Invoke("GetProcxmlFields", New Object() {ProcID})
        ' Index 0 of the Invoke result is always the operation's return value. CType turns a
        ' Nothing reply into Nothing; any other type throws InvalidCastException. A SOAP fault
        ' never reaches this line, because Invoke throws first.
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts the same request as GetProcxmlFields without blocking and returns an IAsyncResult at
    ''' once. When the reply or an error arrives, the callback runs with that IAsyncResult, and
    ''' asyncState is available from its AsyncState property.
    ''' </summary>
    Public Function BeginGetProcxmlFields(ByVal ProcID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The key and argument order must stay identical to the blocking version, because the base
        ' class reuses the metadata registered under this name to build the request.
        Return Me.BeginInvoke("GetProcxmlFields", New Object() {ProcID}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Pass the IAsyncResult that came from BeginGetProcxmlFields, not one from another Begin
    ''' method. EndInvoke blocks until the reply is in if it has not arrived yet. Any fault or
    ''' transport error from the request is thrown here rather than in the callback.
    ''' </summary>
    Public Function EndGetProcxmlFields(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke returns the same shape of array as Invoke, so the return value is read from
        ' index 0 below.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Works like GetProcxmlFields but takes an activity ID instead of a process ID. The single
    ''' integer goes out as the only child of the wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActxmlFields", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActxmlFields(ByVal ActID As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetActxmlFields", New Object() {ActID})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of GetActxmlFields. Hold on to the returned IAsyncResult, because
    ''' EndGetActxmlFields needs that exact object to fetch the DataSet.
    ''' </summary>
    Public Function BeginGetActxmlFields(ByVal ActID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetActxmlFields", New Object() {ActID}, callback, asyncState)
    End Function

    Public Function EndGetActxmlFields(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends three integers and a field name. The four children appear in the wrapper element in
    ''' the order declared here. A Nothing FieldName is sent in whatever form the base serializer
    ''' uses for a null string element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActxmlData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActxmlData(ByVal ActID As Integer, ByVal ActInstDestID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String) As System.Data.DataSet
        ' The array order must mirror the parameter list exactly. For example, swapping
        ' ActInstDestID and ProcInstID here would send each value under the other's element name,
        ' with no error on the client.
        Dim results() As Object = Me.Invoke("GetActxmlData", New Object() {ActID, ActInstDestID, ProcInstID, FieldName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous form of GetActxmlData. The four service arguments come first, then callback and
    ''' asyncState, which are not sent to the server.
    ''' </summary>
    Public Function BeginGetActxmlData(ByVal ActID As Integer, ByVal ActInstDestID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetActxmlData", New Object() {ActID, ActInstDestID, ProcInstID, FieldName}, callback, asyncState)
    End Function

    Public Function EndGetActxmlData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Process-level counterpart of GetActxmlData. It has no activity-destination argument, so
    ''' three values are sent: ProcID, ProcInstID and FieldName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcxmlData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcxmlData(ByVal ProcID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetProcxmlData", New Object() {ProcID, ProcInstID, FieldName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts GetProcxmlData in the background. Finish it with EndGetProcxmlData using the
    ''' IAsyncResult returned here.
    ''' </summary>
    Public Function BeginGetProcxmlData(ByVal ProcID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcxmlData", New Object() {ProcID, ProcInstID, FieldName}, callback, asyncState)
    End Function

    Public Function EndGetProcxmlData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' ProcInstID is declared Integer but ActInstID is declared String, so the second value is
    ''' written as text and the first as a number. Callers holding a numeric activity instance ID
    ''' must convert it to a string before calling.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActivityDestination", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActivityDestination(ByVal ProcInstID As Integer, ByVal ActInstID As String) As System.Data.DataSet
        ' Both values are boxed into the argument array, ProcInstID as a boxed Integer. Order is
        ' ProcInstID first, as declared.
        Dim results() As Object = Me.Invoke("GetActivityDestination", New Object() {ProcInstID, ActInstID})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginGetActivityDestination(ByVal ProcInstID As Integer, ByVal ActInstID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetActivityDestination", New Object() {ProcInstID, ActInstID}, callback, asyncState)
    End Function

    Public Function EndGetActivityDestination(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends six values that define a selection, a filter and an ordering for a template. The
    ''' return type is Object, so the reply is passed back without conversion, and callers must
    ''' check its runtime type before using it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateProc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateProc(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal OrderString As String) As Object
        Dim results() As Object = Me.Invoke("UpdateProc", New Object() {PartID, UserToken, TemplID, SelectStr, FilterStr, OrderString})
        ' There is no CType here, so whatever object the base class deserialized from the reply is
        ' returned unchanged, including Nothing.
        Return results(0)
    End Function

    ''' <summary>
    ''' Begin half of UpdateProc. The six service arguments come first, in the same order as the
    ''' blocking version.
    ''' </summary>
    Public Function BeginUpdateProc(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal OrderString As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateProc", New Object() {PartID, UserToken, TemplID, SelectStr, FilterStr, OrderString}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Like UpdateProc, this returns the raw deserialized object from index 0, without conversion.
    ''' </summary>
    Public Function EndUpdateProc(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function

    ''' <summary>
    ''' Sends two strings and returns a string. A missing or empty result element comes back as
    ''' Nothing or an empty string, and callers should handle both before using it as a session
    ''' value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateSession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSession(ByVal ServerName As String, ByVal Connstr As String) As String
        Dim results() As Object = Me.Invoke("CreateSession", New Object() {ServerName, Connstr})
        ' CType to String succeeds for a Nothing reply and yields Nothing. Any non-string reply
        ' throws InvalidCastException.
        Return CType(results(0),String)
    End Function

    Public Function BeginCreateSession(ByVal ServerName As String, ByVal Connstr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSession", New Object() {ServerName, Connstr}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes a CreateSession call started with BeginCreateSession. Errors raised during the
    ''' request surface here.
    ''' </summary>
    Public Function EndCreateSession(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' The first of three UpdateTemplate overloads, and the only one without a MessageName. It is
    ''' registered under "UpdateTemplate" and sends nine values. The two overloads that follow add
    ''' PageID, and then ParameterString as well.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTemplate(ByVal TemplateID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String) As Object
        ' Nine arguments in declared order. Because the overloads share one Visual Basic name,
        ' this key, "UpdateTemplate", is what ties the call to this overload's metadata.
        Dim results() As Object = Me.Invoke("UpdateTemplate", New Object() {TemplateID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal})
        Return results(0)
    End Function

    Public Function BeginUpdateTemplate(ByVal TemplateID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateTemplate", New Object() {TemplateID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal}, callback, asyncState)
    End Function

    Public Function EndUpdateTemplate(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function

    ''' <summary>
    ''' MessageName "UpdateTemplate1" gives this overload its own lookup key, because the base class
    ''' cannot tell overloads apart by Visual Basic name alone. On the wire it uses the
    ''' UpdatePageTemplate action and element names, and the return value is read from the
    ''' UpdatePageTemplateResult element.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="UpdateTemplate1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePageTemplate", RequestElementName:="UpdatePageTemplate", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UpdatePageTemplateResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTemplate(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String) As <System.Xml.Serialization.XmlElementAttribute("UpdatePageTemplateResult")> Object
        ' The key here is the MessageName, not the Visual Basic method name. Passing
        ' "UpdateTemplate" instead would pick the nine-argument overload's metadata and mismatch
        ' the ten values in this array.
        Dim results() As Object = Me.Invoke("UpdateTemplate1", New Object() {TemplateID, PageID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal})
        Return results(0)
    End Function

    ''' <summary>
    ''' The Begin and End names carry the "1" suffix because Visual Basic cannot overload these on
    ''' the trailing callback parameters alone. Each pair matches its MessageName.
    ''' </summary>
    Public Function BeginUpdateTemplate1(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateTemplate1", New Object() {TemplateID, PageID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes a BeginUpdateTemplate1 call and returns the raw reply object from index 0.
    ''' </summary>
    Public Function EndUpdateTemplate1(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function

    ''' <summary>
    ''' The third overload adds ParameterString after PageID. It is registered as "UpdateTemplate2"
    ''' and travels as UpdatePageParameter, with the result read from the UpdatePageParameterResult
    ''' element.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="UpdateTemplate2"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePageParameter", RequestElementName:="UpdatePageParameter", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UpdatePageParameterResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTemplate(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal ParameterString As String, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String) As <System.Xml.Serialization.XmlElementAttribute("UpdatePageParameterResult")> Object
        ' Eleven values. ParameterString sits third, between PageID and SelectStr, matching the
        ' parameter list above.
        Dim results() As Object = Me.Invoke("UpdateTemplate2", New Object() {TemplateID, PageID, ParameterString, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal})
        Return results(0)
    End Function

    ''' <summary>
    ''' Begin half of the "UpdateTemplate2" overload. It must be paired with EndUpdateTemplate2, not
    ''' with any other UpdateTemplate End method.
    ''' </summary>
    Public Function BeginUpdateTemplate2(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal ParameterString As String, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateTemplate2", New Object() {TemplateID, PageID, ParameterString, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal}, callback, asyncState)
    End Function

    Public Function EndUpdateTemplate2(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function

    ''' <summary>
    ''' Sends a part ID, a user token string and a template ID, in that order, and returns the
    ''' resulting DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcData(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetProcData", New Object() {PartID, UserToken, TemplID})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous form of GetProcData. The callback fires once the reply or an error is in.
    ''' </summary>
    Public Function BeginGetProcData(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcData", New Object() {PartID, UserToken, TemplID}, callback, asyncState)
    End Function

    Public Function EndGetProcData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Takes two strings, a full process name and a user name, and returns a DataSet. The names are
    ''' sent as text exactly as given, with no trimming or case change on the client.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcessVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcessVersion(ByVal ProcessFullName As String, ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetProcessVersion", New Object() {ProcessFullName, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of GetProcessVersion. Collect the DataSet with EndGetProcessVersion.
    ''' </summary>
    Public Function BeginGetProcessVersion(ByVal ProcessFullName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcessVersion", New Object() {ProcessFullName, UserName}, callback, asyncState)
    End Function

    Public Function EndGetProcessVersion(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends a report name and a template name as strings and returns a DataSet. Any path inside
    ''' that DataSet is produced by the server and must be read from its tables.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportTemplXMLPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportTemplXMLPath(ByVal ReportName As String, ByVal TemplName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetReportTemplXMLPath", New Object() {ReportName, TemplName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts GetReportTemplXMLPath without blocking. The two strings are sent in the same order as
    ''' in the blocking version.
    ''' </summary>
    Public Function BeginGetReportTemplXMLPath(ByVal ReportName As String, ByVal TemplName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportTemplXMLPath", New Object() {ReportName, TemplName}, callback, asyncState)
    End Function

    Public Function EndGetReportTemplXMLPath(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Looks up by a single integer ReportID. Together with GetDefaultTemplDetail below, it is one
    ''' of the few report operations here that takes only an ID, with no user name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportDetail(ByVal ReportID As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetReportDetail", New Object() {ReportID})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginGetReportDetail(ByVal ReportID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportDetail", New Object() {ReportID}, callback, asyncState)
    End Function

    Public Function EndGetReportDetail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Report ID, template ID and user name are sent in that order. Several later operations
    ''' (GetData, GetXML, FilterList) take the same three values in the same order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDetails(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetDetails", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of GetDetails. Pair it with EndGetDetails.
    ''' </summary>
    Public Function BeginGetDetails(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDetails", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function

    Public Function EndGetDetails(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends a user token string and returns a DataSet. No integer ID goes with it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportTemplate(ByVal UserToken As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetReportTemplate", New Object() {UserToken})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous form of GetReportTemplate.
    ''' </summary>
    Public Function BeginGetReportTemplate(ByVal UserToken As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportTemplate", New Object() {UserToken}, callback, asyncState)
    End Function

    Public Function EndGetReportTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Takes a single ReportID, with no template or user argument, and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDefaultTemplDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDefaultTemplDetail(ByVal ReportID As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetDefaultTemplDetail", New Object() {ReportID})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginGetDefaultTemplDetail(ByVal ReportID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDefaultTemplDetail", New Object() {ReportID}, callback, asyncState)
    End Function

    Public Function EndGetDefaultTemplDetail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Unlike the other methods in this class that take UserToken, this one declares it Integer. It
    ''' is boxed and written as a number, so a string token from CreateSession cannot be passed here
    ''' without conversion.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTempl", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTempl(ByVal PartID As Integer, ByVal UserToken As Integer) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetTempl", New Object() {PartID, UserToken})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of GetTempl. The same Integer UserToken rule applies.
    ''' </summary>
    Public Function BeginGetTempl(ByVal PartID As Integer, ByVal UserToken As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetTempl", New Object() {PartID, UserToken}, callback, asyncState)
    End Function

    Public Function EndGetTempl(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends a ReportID and a user name. Compare GetDetails, which also takes a template ID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplate(ByVal ReportID As Integer, ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetTemplate", New Object() {ReportID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginGetTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetTemplate", New Object() {ReportID, UserName}, callback, asyncState)
    End Function

    Public Function EndGetTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends three strings, the report name, the template name and the user name, and returns a
    ''' DataSet. It is the lookup by names rather than by integer IDs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetID(ByVal ReportName As String, ByVal TemplName As String, ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetID", New Object() {ReportName, TemplName, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts GetID in the background. EndGetID returns the same DataSet the blocking version
    ''' would.
    ''' </summary>
    Public Function BeginGetID(ByVal ReportName As String, ByVal TemplName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetID", New Object() {ReportName, TemplName, UserName}, callback, asyncState)
    End Function

    Public Function EndGetID(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' This overload has no MessageName, so its lookup key is "GetData". On the wire the request
    ''' element is named Data and the result element DataResult, so the service sees a different
    ''' name than the Visual Basic method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Data", RequestElementName:="Data", RequestNamespace:="http://tempuri.org/", ResponseElementName:="DataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("DataResult")> System.Data.DataSet
        ' Keyed by the method name itself. The four overloads that follow use "GetData1" to
        ' "GetData4", and each must keep its own key for its own argument list.
        Dim results() As Object = Me.Invoke("GetData", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the base GetData overload. Report ID, template ID and user name are sent in
    ''' that order.
    ''' </summary>
    Public Function BeginGetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function

    Public Function EndGetData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Adds ParameterStr between TemplID and UserName. It is registered as "GetData1" and travels
    ''' as LinkData, with the result read from the LinkDataResult element.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="GetData1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LinkData", RequestElementName:="LinkData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="LinkDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("LinkDataResult")> System.Data.DataSet
        ' Four values. ParameterStr is third; moving it would send it under the UserName element.
        Dim results() As Object = Me.Invoke("GetData1", New Object() {ReportID, TemplID, ParameterStr, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the "GetData1" overload, with the same four service arguments in the same
    ''' order.
    ''' </summary>
    Public Function BeginGetData1(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData1", New Object() {ReportID, TemplID, ParameterStr, UserName}, callback, asyncState)
    End Function

    Public Function EndGetData1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The attribute order, with the SOAP attribute before WebMethod, makes no difference: the base
    ''' class reads both. This overload is keyed "GetData2", adds PageID after TemplID, and travels
    ''' as ReportPageData.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportPageData", RequestElementName:="ReportPageData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ReportPageDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
     System.Web.Services.WebMethodAttribute(MessageName:="GetData2")>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("ReportPageDataResult")> System.Data.DataSet
        ' Five values: ReportID, TemplID, PageID, ParameterStr, UserName.
        Dim results() As Object = Me.Invoke("GetData2", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of "GetData2". Finish it only with EndGetData2.
    ''' </summary>
    Public Function BeginGetData2(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData2", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName}, callback, asyncState)
    End Function

    Public Function EndGetData2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The paged form, keyed "GetData3" and sent as PageData. After the GetData1 arguments come
    ''' SortOrder and SortDir as strings, then NumberItems and PageNo as integers. Zero or negative
    ''' values are sent unchanged, because nothing here checks them.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="GetData3"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PageData", RequestElementName:="PageData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="PageDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer) As <System.Xml.Serialization.XmlElementAttribute("PageDataResult")> System.Data.DataSet
        ' Eight values. The two integers come last, NumberItems and then PageNo. Swapping them
        ' would request a different page size and page, with no client-side error.
        Dim results() As Object = Me.Invoke("GetData3", New Object() {ReportID, TemplID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the paged "GetData3" overload.
    ''' </summary>
    Public Function BeginGetData3(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData3", New Object() {ReportID, TemplID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo}, callback, asyncState)
    End Function

    Public Function EndGetData3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Combines the page-level PageID of GetData2 with the paging arguments of GetData3. It is
    ''' keyed "GetData4" and sent as PageTemplData, with nine values in total.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PageTemplData", RequestElementName:="PageTemplData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="PageTemplDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
     System.Web.Services.WebMethodAttribute(MessageName:="GetData4")>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer) As <System.Xml.Serialization.XmlElementAttribute("PageTemplDataResult")> System.Data.DataSet
        ' Argument order: ReportID, TemplID, PageID, ParameterStr, UserName, SortOrder, SortDir,
        ' NumberItems, PageNo.
        Dim results() As Object = Me.Invoke("GetData4", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of "GetData4". It takes the nine service arguments plus callback and asyncState.
    ''' </summary>
    Public Function BeginGetData4(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData4", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo}, callback, asyncState)
    End Function

    Public Function EndGetData4(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends report, template and page IDs plus a user name, in the same order as the GetXML1 and
    ''' FilterList1 overloads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPageDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPageDetail(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetPageDetail", New Object() {ReportID, TemplID, PageID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Starts GetPageDetail without blocking.
    ''' </summary>
    Public Function BeginGetPageDetail(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetPageDetail", New Object() {ReportID, TemplID, PageID, UserName}, callback, asyncState)
    End Function

    Public Function EndGetPageDetail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sent under the Report action and element names, with the string result read from
    ''' ReportResult. It is keyed by the method name "SaveReportHTML". SavePath is passed as text
    ''' for the server to use, and nothing is written locally.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Report", RequestElementName:="Report", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ReportResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveReportHTML(ByVal Report As Integer, ByVal Template As Integer, ByVal UserName As String, ByVal SavePath As String) As <System.Xml.Serialization.XmlElementAttribute("ReportResult")> String
        ' The two integers are named Report and Template here rather than ReportID and TemplID, so
        ' the wire element names differ from the other report operations.
        Dim results() As Object = Me.Invoke("SaveReportHTML", New Object() {Report, Template, UserName, SavePath})
        Return CType(results(0),String)
    End Function

    Public Function BeginSaveReportHTML(ByVal Report As Integer, ByVal Template As Integer, ByVal UserName As String, ByVal SavePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveReportHTML", New Object() {Report, Template, UserName, SavePath}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes BeginSaveReportHTML and returns the string result, or Nothing.
    ''' </summary>
    Public Function EndSaveReportHTML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function

    ''' <summary>
    ''' Adds Paramstr after Template. It is keyed "SaveReportHTML1" and sent as ParameterReport.
    ''' Unlike the first overload, it returns Object, so the reply from ParameterReportResult is not
    ''' converted to a string.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="SaveReportHTML1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ParameterReport", RequestElementName:="ParameterReport", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ParameterReportResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveReportHTML(ByVal Report As Integer, ByVal Template As Integer, ByVal Paramstr As String, ByVal UserName As String, ByVal SavePath As String) As <System.Xml.Serialization.XmlElementAttribute("ParameterReportResult")> Object
        ' Five values: Report, Template, Paramstr, UserName, SavePath.
        Dim results() As Object = Me.Invoke("SaveReportHTML1", New Object() {Report, Template, Paramstr, UserName, SavePath})
        Return results(0)
    End Function

    Public Function BeginSaveReportHTML1(ByVal Report As Integer, ByVal Template As Integer, ByVal Paramstr As String, ByVal UserName As String, ByVal SavePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveReportHTML1", New Object() {Report, Template, Paramstr, UserName, SavePath}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the raw object from index 0 of a BeginSaveReportHTML1 call.
    ''' </summary>
    Public Function EndSaveReportHTML1(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function

    ''' <summary>
    ''' Takes only a user name and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportList(ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetReportList", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous form of GetReportList.
    ''' </summary>
    Public Function BeginGetReportList(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportList", New Object() {UserName}, callback, asyncState)
    End Function

    Public Function EndGetReportList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends a user name and returns a DataSet. Compare NewTemplate below, which also takes a
    ''' report ID and a template name and returns Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewUserTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewUserTemplate(ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("NewUserTemplate", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginNewUserTemplate(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("NewUserTemplate", New Object() {UserName}, callback, asyncState)
    End Function

    Public Function EndNewUserTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Creates by report ID, user name and template name. The reply is returned as an unconverted
    ''' Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal Templname As String) As Object
        Dim results() As Object = Me.Invoke("NewTemplate", New Object() {ReportID, UserName, Templname})
        Return results(0)
    End Function

    ''' <summary>
    ''' Begin half of NewTemplate. The end result is an Object, not a DataSet.
    ''' </summary>
    Public Function BeginNewTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal Templname As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("NewTemplate", New Object() {ReportID, UserName, Templname}, callback, asyncState)
    End Function

    Public Function EndNewTemplate(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function

    ''' <summary>
    ''' Sends the report ID, the user name and then the template ID. The order differs from
    ''' GetDetails, where TemplID comes before UserName. Returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DelTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DelTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal TemplID As Integer) As System.Data.DataSet
        ' The argument order follows this method's own parameter list, not the ReportID, TemplID,
        ' UserName order used elsewhere.
        Dim results() As Object = Me.Invoke("DelTemplate", New Object() {ReportID, UserName, TemplID})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginDelTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal TemplID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DelTemplate", New Object() {ReportID, UserName, TemplID}, callback, asyncState)
    End Function

    Public Function EndDelTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Takes a user token string and report and template names, and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXMLPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXMLPath(ByVal UserToken As String, ByVal ReportName As String, ByVal TemplName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetXMLPath", New Object() {UserToken, ReportName, TemplName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of GetXMLPath.
    ''' </summary>
    Public Function BeginGetXMLPath(ByVal UserToken As String, ByVal ReportName As String, ByVal TemplName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetXMLPath", New Object() {UserToken, ReportName, TemplName}, callback, asyncState)
    End Function

    Public Function EndGetXMLPath(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Keyed "GetXML" but sent as Getxml, with the result read from GetxmlResult. The different
    ''' casing on the wire comes from the request and response element names in the attribute.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Getxml", RequestElementName:="Getxml", RequestNamespace:="http://tempuri.org/", ResponseElementName:="GetxmlResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXML(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("GetxmlResult")> System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetXML", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the base GetXML overload.
    ''' </summary>
    Public Function BeginGetXML(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetXML", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function

    Public Function EndGetXML(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Adds PageID. It is keyed "GetXML1" and sent as GetPagexml, with the result read from
    ''' GetPagexmlResult.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="GetXML1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPagexml", RequestElementName:="GetPagexml", RequestNamespace:="http://tempuri.org/", ResponseElementName:="GetPagexmlResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXML(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("GetPagexmlResult")> System.Data.DataSet
        ' Four values: ReportID, TemplID, PageID, UserName.
        Dim results() As Object = Me.Invoke("GetXML1", New Object() {ReportID, TemplID, PageID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginGetXML1(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetXML1", New Object() {ReportID, TemplID, PageID, UserName}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes a BeginGetXML1 call and returns its DataSet.
    ''' </summary>
    Public Function EndGetXML1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends a user name and returns a DataSet. It is the first of three list operations that take
    ''' UserName, with ProcessName and ActivityName in the later ones.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProcessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UserProcessList(ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("UserProcessList", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginUserProcessList(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UserProcessList", New Object() {UserName}, callback, asyncState)
    End Function

    Public Function EndUserProcessList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The wire names do not match the Visual Basic ones: this two-argument overload is keyed
    ''' "UserActivityList" but is sent as UserProcessActivityList. The one-argument overload below
    ''' is the one sent as UserActivityList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProcessActivityList", RequestElementName:="UserProcessActivityList", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UserProcessActivityListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UserActivityList(ByVal UserName As String, ByVal ProcessName As String) As <System.Xml.Serialization.XmlElementAttribute("UserProcessActivityListResult")> System.Data.DataSet
        ' The key "UserActivityList" selects this two-argument overload, because it has no
        ' MessageName. The one-argument overload uses "UserActivityList1".
        Dim results() As Object = Me.Invoke("UserActivityList", New Object() {UserName, ProcessName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the two-argument UserActivityList. It sends UserName then ProcessName.
    ''' </summary>
    Public Function BeginUserActivityList(ByVal UserName As String, ByVal ProcessName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UserActivityList", New Object() {UserName, ProcessName}, callback, asyncState)
    End Function

    Public Function EndUserActivityList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends a process name and then an activity name, and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivityDataList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivityDataList(ByVal ProcessName As String, ByVal ActivityName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("ActivityDataList", New Object() {ProcessName, ActivityName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous form of ActivityDataList.
    ''' </summary>
    Public Function BeginActivityDataList(ByVal ProcessName As String, ByVal ActivityName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ActivityDataList", New Object() {ProcessName, ActivityName}, callback, asyncState)
    End Function

    Public Function EndActivityDataList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' One-argument overload, keyed "UserActivityList1". It is sent under the UserActivityList
    ''' action and element names, with the result read from UserActivityListResult.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserActivityList", RequestElementName:="UserActivityList", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UserActivityListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
     System.Web.Services.WebMethodAttribute(MessageName:="UserActivityList1")>  _
    Public Function UserActivityList(ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("UserActivityListResult")> System.Data.DataSet
        Dim results() As Object = Me.Invoke("UserActivityList1", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the one-argument overload. The suffix 1 follows its MessageName.
    ''' </summary>
    Public Function BeginUserActivityList1(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UserActivityList1", New Object() {UserName}, callback, asyncState)
    End Function

    Public Function EndUserActivityList1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Takes no arguments. The request wrapper element is sent with no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAssembly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAssembly() As System.Data.DataSet
        ' New Object(-1) {} creates an empty array, since an upper bound of -1 means zero
        ' elements. Invoke still needs an array rather than Nothing.
        Dim results() As Object = Me.Invoke("GetAssembly", New Object(-1) {})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous form of GetAssembly. It takes only callback and asyncState.
    ''' </summary>
    Public Function BeginGetAssembly(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAssembly", New Object(-1) {}, callback, asyncState)
    End Function

    Public Function EndGetAssembly(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends eight values, five strings followed by two integers and a final user-name string. All
    ''' location and file-name strings are passed as text for the server to use. Returns an
    ''' unconverted Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExportData(ByVal ClassLocation As String, ByVal ClassID As String, ByVal ExportLocation As String, ByVal FileName As String, ByVal Extention As String, ByVal ReportID As Integer, ByVal TemplateID As Integer, ByVal UserName As String) As Object
        ' The order of the five leading strings must match the declaration: ClassLocation,
        ' ClassID, ExportLocation, FileName, Extention.
        Dim results() As Object = Me.Invoke("ExportData", New Object() {ClassLocation, ClassID, ExportLocation, FileName, Extention, ReportID, TemplateID, UserName})
        Return results(0)
    End Function

    ''' <summary>
    ''' Begin half of ExportData.
    ''' </summary>
    Public Function BeginExportData(ByVal ClassLocation As String, ByVal ClassID As String, ByVal ExportLocation As String, ByVal FileName As String, ByVal Extention As String, ByVal ReportID As Integer, ByVal TemplateID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ExportData", New Object() {ClassLocation, ClassID, ExportLocation, FileName, Extention, ReportID, TemplateID, UserName}, callback, asyncState)
    End Function

    Public Function EndExportData(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function

    ''' <summary>
    ''' The base FilterList overload, keyed "FilterList". It sends ReportID, TemplID and UserName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FilterList(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("FilterList", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Asynchronous form of the base FilterList.
    ''' </summary>
    Public Function BeginFilterList(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("FilterList", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function

    Public Function EndFilterList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Adds PageID before UserName. It is keyed "FilterList1" and sent as PageFilterList, with the
    ''' result read from PageFilterListResult.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="FilterList1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PageFilterList", RequestElementName:="PageFilterList", RequestNamespace:="http://tempuri.org/", ResponseElementName:="PageFilterListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FilterList(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("PageFilterListResult")> System.Data.DataSet
        ' Four values: ReportID, TemplID, PageID, UserName.
        Dim results() As Object = Me.Invoke("FilterList1", New Object() {ReportID, TemplID, PageID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of the page-level FilterList. Pair it with EndFilterList1.
    ''' </summary>
    Public Function BeginFilterList1(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("FilterList1", New Object() {ReportID, TemplID, PageID, UserName}, callback, asyncState)
    End Function

    Public Function EndFilterList1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends seventeen values. Var0 and Var1 are Date, a value type that cannot be Nothing, so an
    ''' unset date still goes out as a date value (Date.MinValue) rather than being left out. The
    ''' remaining arguments are strings and may be Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Search", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Search(ByVal UserName As String, ByVal Folio As String, ByVal ProcData As String, ByVal ActData As String, ByVal ProcName As String, ByVal ActName As String, ByVal EventName As String, ByVal DateValue As String, ByVal Process As String, ByVal Var0 As Date, ByVal Var1 As Date, ByVal SVar1 As String, ByVal SVar2 As String, ByVal SVar3 As String, ByVal SVar4 As String, ByVal SVar5 As String, ByVal SVar6 As String) As System.Data.DataSet
        ' The order is positional: UserName through Process, then the two Dates, then SVar1 to
        ' SVar6. Moving any entry shifts every value after it onto the wrong element.
        Dim results() As Object = Me.Invoke("Search", New Object() {UserName, Folio, ProcData, ActData, ProcName, ActName, EventName, DateValue, Process, Var0, Var1, SVar1, SVar2, SVar3, SVar4, SVar5, SVar6})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of Search. The seventeen service arguments come first, then callback and
    ''' asyncState.
    ''' </summary>
    Public Function BeginSearch(ByVal UserName As String, ByVal Folio As String, ByVal ProcData As String, ByVal ActData As String, ByVal ProcName As String, ByVal ActName As String, ByVal EventName As String, ByVal DateValue As String, ByVal Process As String, ByVal Var0 As Date, ByVal Var1 As Date, ByVal SVar1 As String, ByVal SVar2 As String, ByVal SVar3 As String, ByVal SVar4 As String, ByVal SVar5 As String, ByVal SVar6 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Search", New Object() {UserName, Folio, ProcData, ActData, ProcName, ActName, EventName, DateValue, Process, Var0, Var1, SVar1, SVar2, SVar3, SVar4, SVar5, SVar6}, callback, asyncState)
    End Function

    Public Function EndSearch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Searchxml is an XmlNode, so the caller builds the search criteria as XML and they go into
    ''' the request inside the Searchxml element. UserName and the integer PageNo follow.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Find", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Find(ByVal Searchxml As System.Xml.XmlNode, ByVal UserName As String, ByVal PageNo As Integer) As System.Data.DataSet
        ' The node object is placed in the array as is; the base serializer writes it when the
        ' request is built.
        Dim results() As Object = Me.Invoke("Find", New Object() {Searchxml, UserName, PageNo})
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Begin half of Find. The XmlNode should not be changed until the request has been sent.
    ''' </summary>
    Public Function BeginFind(ByVal Searchxml As System.Xml.XmlNode, ByVal UserName As String, ByVal PageNo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Find", New Object() {Searchxml, UserName, PageNo}, callback, asyncState)
    End Function

    Public Function EndFind(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Fetches by user name alone and returns a DataSet. UpdateSetting below writes back using an
    ''' XmlNode rather than a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSettings(ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetSettings", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginGetSettings(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSettings", New Object() {UserName}, callback, asyncState)
    End Function

    Public Function EndGetSettings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Takes no arguments, like GetAssembly, and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStyles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStyles() As System.Data.DataSet
        ' An empty argument array sends a wrapper element with no children.
        Dim results() As Object = Me.Invoke("GetStyles", New Object(-1) {})
        Return CType(results(0),System.Data.DataSet)
    End Function

    Public Function BeginGetStyles(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetStyles", New Object(-1) {}, callback, asyncState)
    End Function

    Public Function EndGetStyles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends an XmlNode of settings and a user name. The reply is returned as an unconverted
    ''' Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSetting", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSetting(ByVal Settingxml As System.Xml.XmlNode, ByVal UserName As String) As Object
        ' Order is the settings node first, then UserName.
        Dim results() As Object = Me.Invoke("UpdateSetting", New Object() {Settingxml, UserName})
        Return results(0)
    End Function

    Public Function BeginUpdateSetting(ByVal Settingxml As System.Xml.XmlNode, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateSetting", New Object() {Settingxml, UserName}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes a BeginUpdateSetting call. Faults from the update surface here, and the raw reply
    ''' object is returned from index 0.
    ''' </summary>
    Public Function EndUpdateSetting(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
End Class
