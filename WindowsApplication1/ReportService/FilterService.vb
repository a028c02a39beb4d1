' Wraps a remote SOAP web service as ordinary Visual Basic calls that return ADO.NET DataSets,
' strings or untyped objects for process, activity, report, template, filter, search and settings
' data. Each remote operation appears as three members: a blocking method that calls the inherited
' Invoke, and a Begin/End pair that calls BeginInvoke and EndInvoke for the callback-based
' asynchronous pattern. Every call packs its arguments into an Object array in declared order. The
' base class serializes that array as document/literal wrapped XML as the method's attributes
' direct, and element 0 of the returned array is the result. The only state is the inherited
' endpoint Url and connection settings, which every call reads when it is sent.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these thin wrappers rather than into them.
''' DesignerCategory "code" keeps the class opening in the code editor instead of a component
''' designer. The binding attribute names the single binding and namespace that every SOAP method
''' attribute below belongs to.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="FilterServiceSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class FilterService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Only the endpoint is set here. Timeout, credentials, proxy and cookies keep the
    ''' SoapHttpClientProtocol defaults, so a caller that needs other values must set them on the
    ''' instance before the first request.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Each later Invoke or BeginInvoke posts to whatever Url holds at that moment. Assigning a
        ' new Url after construction therefore redirects every operation of this instance that has
        ' not yet been started.
        Me.Url = "http://localhost/K2V3/WorkspaceService/FilterService.asmx"
    End Sub
    
    ''' <summary>
    ''' The first string is the SOAPAction header sent with the request. Wrapped means all
    ''' parameters travel as child elements of one element named after the method. Literal means
    ''' XmlSerializer writes them as plain XML without SOAP encoding rules. The same pattern holds
    ''' for every operation below unless an attribute overrides the element names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcxmlFields", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcxmlFields(ByVal ProcID As Integer) As System.Data.DataSet
        ' Invoke finds this method's attributes by the name passed, so the string must stay equal
        ' to a method name or MessageName of this class. The base class pairs array items with
        ' parameters by position, so the order must match the signature. A SOAP fault from the
        ' server is raised here as an exception, not returned.
        Dim results() As Object = Me.Invoke("GetProcxmlFields", New Object() {ProcID})
        ' Element 0 holds the deserialized return value. CType throws InvalidCastException if it
        ' is something other than a DataSet, and an empty or nil result element comes back as
        ' Nothing. Callers should therefore test for Nothing before touching Tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking the caller. The callback runs when the response
    ''' arrives and may be Nothing if the caller prefers to poll or wait on the IAsyncResult.
    ''' asyncState is not sent anywhere; it is only handed back through AsyncState.
    ''' </summary>
    Public Function BeginGetProcxmlFields(ByVal ProcID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcxmlFields", New Object() {ProcID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult that BeginGetProcxmlFields returned on this same instance.
    ''' </summary>
    Public Function EndGetProcxmlFields(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke blocks until the response is in if the call has not finished yet. It rethrows
        ' any transport error or SOAP fault raised during the request, so error handling belongs
        ' around this call rather than around the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same wire shape as GetProcxmlFields: one integer child element and a DataSet reply. Only the
    ''' operation name and SOAPAction differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActxmlFields", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActxmlFields(ByVal ActID As Integer) As System.Data.DataSet
        ' ActID is the only element inside the GetActxmlFields wrapper. A zero or negative value
        ' is sent unchanged, because nothing here checks ranges.
        Dim results() As Object = Me.Invoke("GetActxmlFields", New Object() {ActID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous twin of GetActxmlFields. Any number of these requests may be outstanding at
    ''' once, each tracked by its own IAsyncResult.
    ''' </summary>
    Public Function BeginGetActxmlFields(ByVal ActID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetActxmlFields", New Object() {ActID}, callback, asyncState)
    End Function
    
    Public Function EndGetActxmlFields(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Rethrows here, not in BeginGetActxmlFields, any failure of the request that began
        ' earlier.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Three integers and one string make up the wrapped request. FieldName is sent as element
    ''' text, so Nothing produces a missing element rather than an empty string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActxmlData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActxmlData(ByVal ActID As Integer, ByVal ActInstDestID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String) As System.Data.DataSet
        ' ActInstDestID and ProcInstID are both Integer, so swapping them would still compile.
        ' Each value would then travel under the other parameter's element name, because the array
        ' is matched to parameters by position.
        Dim results() As Object = Me.Invoke("GetActxmlData", New Object() {ActID, ActInstDestID, ProcInstID, FieldName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Begin signature repeats the four request parameters in the same order before callback
    ''' and asyncState. Keep it in step with GetActxmlData if the order ever changes.
    ''' </summary>
    Public Function BeginGetActxmlData(ByVal ActID As Integer, ByVal ActInstDestID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetActxmlData", New Object() {ActID, ActInstDestID, ProcInstID, FieldName}, callback, asyncState)
    End Function
    
    Public Function EndGetActxmlData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Returns the same DataSet the blocking GetActxmlData would have returned for the same
        ' arguments.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Nine parameters are wrapped under one GetProcessList element in declared order. This is the
    ''' widest process query apart from Search.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcessList(ByVal UserName As String, ByVal Status1 As Short, ByVal Status2 As Short, ByVal Status3 As Short, ByVal Status4 As Short, ByVal Status5 As Short, ByVal Status6 As Short, ByVal DateFrom As String, ByVal DateTo As String) As System.Data.DataSet
        ' Status1 to Status6 are Short and serialize as xs:short, so each must fit the range
        ' -32768 to 32767 before the call. DateFrom and DateTo go out as plain strings, so their
        ' format is whatever the caller supplies, and nothing here parses or checks it.
        Dim results() As Object = Me.Invoke("GetProcessList", New Object() {UserName, Status1, Status2, Status3, Status4, Status5, Status6, DateFrom, DateTo})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Keeps the same nine-value layout as GetProcessList. A change to one array must be copied to
    ''' the other, or the two paths will send different messages.
    ''' </summary>
    Public Function BeginGetProcessList(ByVal UserName As String, ByVal Status1 As Short, ByVal Status2 As Short, ByVal Status3 As Short, ByVal Status4 As Short, ByVal Status5 As Short, ByVal Status6 As Short, ByVal DateFrom As String, ByVal DateTo As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcessList", New Object() {UserName, Status1, Status2, Status3, Status4, Status5, Status6, DateFrom, DateTo}, callback, asyncState)
    End Function
    
    Public Function EndGetProcessList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' The cast fails with InvalidCastException, raised here rather than in the Begin call, if
        ' the reply is not a DataSet.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes the process identifier, the process instance identifier and a field name, in that
    ''' order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcxmlData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcxmlData(ByVal ProcID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String) As System.Data.DataSet
        ' Mirrors GetActxmlData for the process level. It carries three values instead of four,
        ' because there is no activity destination element.
        Dim results() As Object = Me.Invoke("GetProcxmlData", New Object() {ProcID, ProcInstID, FieldName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' BeginInvoke gets the same operation name and the same array as the blocking call, so both
    ''' paths produce identical request XML.
    ''' </summary>
    Public Function BeginGetProcxmlData(ByVal ProcID As Integer, ByVal ProcInstID As Integer, ByVal FieldName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcxmlData", New Object() {ProcID, ProcInstID, FieldName}, callback, asyncState)
    End Function
    
    Public Function EndGetProcxmlData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Blocks the calling thread if the response has not arrived yet. On a UI thread, call it
        ' from the callback instead.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The first argument is an Integer and the second a String, so ProcInstID serializes as xs:int
    ''' and ActInstID as ordinary text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActivityDestination", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActivityDestination(ByVal ProcInstID As Integer, ByVal ActInstID As String) As System.Data.DataSet
        ' Both identifiers are sent as given. An empty ActInstID becomes an empty element, while
        ' Nothing omits the element.
        Dim results() As Object = Me.Invoke("GetActivityDestination", New Object() {ProcInstID, ActInstID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetActivityDestination in the background with the same two-value payload.
    ''' </summary>
    Public Function BeginGetActivityDestination(ByVal ProcInstID As Integer, ByVal ActInstID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetActivityDestination", New Object() {ProcInstID, ActInstID}, callback, asyncState)
    End Function
    
    Public Function EndGetActivityDestination(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Must be paired with the IAsyncResult from BeginGetActivityDestination and not from a
        ' different Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The only DataSet-free update taking a PartID and UserToken. The reply is declared as Object,
    ''' so the response carries no typed result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateProc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateProc(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal OrderString As String) As Object
        ' SelectStr, FilterStr and OrderString go out as plain element text in that order after
        ' the three identifying values. The base class escapes any XML-special characters in them.
        Dim results() As Object = Me.Invoke("UpdateProc", New Object() {PartID, UserToken, TemplID, SelectStr, FilterStr, OrderString})
        ' No conversion is applied, so the caller receives whatever the serializer built for the
        ' result element, which may be Nothing, and must cast it itself.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Argument order matches UpdateProc exactly. callback and asyncState are always the last two
    ''' parameters of every Begin method in this class.
    ''' </summary>
    Public Function BeginUpdateProc(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal OrderString As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateProc", New Object() {PartID, UserToken, TemplID, SelectStr, FilterStr, OrderString}, callback, asyncState)
    End Function
    
    Public Function EndUpdateProc(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the raw result object, with the same lack of typing as UpdateProc.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' One of the few operations that return a String rather than a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateSession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSession(ByVal ServerName As String, ByVal Connstr As String) As String
        ' ServerName and Connstr are written into the request body as ordinary element text.
        Dim results() As Object = Me.Invoke("CreateSession", New Object() {ServerName, Connstr})
        ' CType of Nothing to String yields Nothing. An empty or missing result therefore comes
        ' back as Nothing rather than raising an error.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of CreateSession with the same two string parameters.
    ''' </summary>
    Public Function BeginCreateSession(ByVal ServerName As String, ByVal Connstr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSession", New Object() {ServerName, Connstr}, callback, asyncState)
    End Function
    
    Public Function EndCreateSession(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the result to String exactly as CreateSession does.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' First of three UpdateTemplate overloads and the only one with no WebMethodAttribute. It
    ''' keeps the plain UpdateTemplate message name and element, and takes nine values beginning
    ''' with TemplateID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTemplate(ByVal TemplateID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String) As Object
        ' The nine values are matched by position: Filter, FilterValue and FilterQualifier come
        ' before Order and Fixed pairs. All but TemplateID are strings, so an order mistake
        ' compiles but sends values under the wrong elements.
        Dim results() As Object = Me.Invoke("UpdateTemplate", New Object() {TemplateID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal})
        ' Returns the untyped result; each UpdateTemplate overload returns Object.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Starts the nine-argument UpdateTemplate call. The Begin and End names carry no suffix
    ''' because this overload owns the plain message name.
    ''' </summary>
    Public Function BeginUpdateTemplate(ByVal TemplateID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateTemplate", New Object() {TemplateID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal}, callback, asyncState)
    End Function
    
    Public Function EndUpdateTemplate(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The reply object is returned as is, with no cast.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Visual Basic overloads share one name, so WebMethodAttribute gives this overload the
    ''' distinct message name UpdateTemplate1. On the wire it is a different operation: the request
    ''' element and SOAPAction are UpdatePageTemplate and the result element is
    ''' UpdatePageTemplateResult. A caller passing a PageID, ten values in all, selects it by
    ''' overload resolution.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePageTemplate", RequestElementName:="UpdatePageTemplate", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UpdatePageTemplateResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), System.Web.Services.WebMethodAttribute(MessageName:="UpdateTemplate1")>  _
    Public Function UpdateTemplate(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String) As <System.Xml.Serialization.XmlElementAttribute("UpdatePageTemplateResult")> Object
        ' The string must stay "UpdateTemplate1". It is the key by which the base class finds this
        ' overload's attributes, and hence the UpdatePageTemplate element names, instead of those
        ' of the nine-argument overload.
        Dim results() As Object = Me.Invoke("UpdateTemplate1", New Object() {TemplateID, PageID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal})
        Return results(0)
    End Function
    
    ''' <summary>
    ''' The asynchronous methods keep the suffix instead of overloading BeginUpdateTemplate. A
    ''' caller who wants the PageID form asynchronously must call BeginUpdateTemplate1 and
    ''' EndUpdateTemplate1 by name.
    ''' </summary>
    Public Function BeginUpdateTemplate1(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateTemplate1", New Object() {TemplateID, PageID, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal}, callback, asyncState)
    End Function
    
    Public Function EndUpdateTemplate1(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the untyped result of the UpdatePageTemplate operation.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' The third overload, message name UpdateTemplate2, maps to the UpdatePageParameter operation.
    ''' It differs from UpdateTemplate1 only by ParameterString, inserted after PageID, for eleven
    ''' values in all. For example, UpdateTemplate(1, 2, "a", ...) with eleven arguments resolves
    ''' here, while the same call without the third string resolves to UpdateTemplate1.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="UpdateTemplate2"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePageParameter", RequestElementName:="UpdatePageParameter", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UpdatePageParameterResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTemplate(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal ParameterString As String, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String) As <System.Xml.Serialization.XmlElementAttribute("UpdatePageParameterResult")> Object
        ' ParameterString sits third in the array, matching its place in the signature. Moving it
        ' would shift every following string into the wrong element.
        Dim results() As Object = Me.Invoke("UpdateTemplate2", New Object() {TemplateID, PageID, ParameterString, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal})
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Begin and End methods for UpdatePageParameter use the UpdateTemplate2 suffix, the same rule
    ''' as UpdateTemplate1.
    ''' </summary>
    Public Function BeginUpdateTemplate2(ByVal TemplateID As Integer, ByVal PageID As Integer, ByVal ParameterString As String, ByVal SelectStr As String, ByVal FilterStr As String, ByVal FilterValue As String, ByVal FilterQualifier As String, ByVal OrderStr As String, ByVal OrderValue As String, ByVal FixedStr As String, ByVal FixedVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateTemplate2", New Object() {TemplateID, PageID, ParameterString, SelectStr, FilterStr, FilterValue, FilterQualifier, OrderStr, OrderValue, FixedStr, FixedVal}, callback, asyncState)
    End Function
    
    Public Function EndUpdateTemplate2(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the untyped result of UpdatePageParameter.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Takes the same first three values as UpdateProc, PartID, UserToken and TemplID, but returns
    ''' a DataSet instead of an untyped object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcData(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer) As System.Data.DataSet
        ' UserToken is a String here and is serialized as text.
        Dim results() As Object = Me.Invoke("GetProcData", New Object() {PartID, UserToken, TemplID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Background form of GetProcData.
    ''' </summary>
    Public Function BeginGetProcData(ByVal PartID As Integer, ByVal UserToken As String, ByVal TemplID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcData", New Object() {PartID, UserToken, TemplID}, callback, asyncState)
    End Function
    
    Public Function EndGetProcData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A reply that is not a DataSet raises InvalidCastException at this point.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Both inputs are strings, so an empty string and Nothing differ on the wire: the first sends
    ''' an empty element, the second omits it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcessVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcessVersion(ByVal ProcessFullName As String, ByVal UserName As String) As System.Data.DataSet
        ' ProcessFullName comes before UserName in the wrapper element, as in the signature.
        Dim results() As Object = Me.Invoke("GetProcessVersion", New Object() {ProcessFullName, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetProcessVersion with the same two-string payload.
    ''' </summary>
    Public Function BeginGetProcessVersion(ByVal ProcessFullName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcessVersion", New Object() {ProcessFullName, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetProcessVersion(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Yields the same DataSet as the blocking GetProcessVersion.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Looks up by report name and template name rather than by numeric identifiers, unlike most
    ''' report operations here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportTemplXMLPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportTemplXMLPath(ByVal ReportName As String, ByVal TemplName As String) As System.Data.DataSet
        ' The two names travel as text in declared order; GetXMLPath below takes the same pair but
        ' adds a leading UserToken.
        Dim results() As Object = Me.Invoke("GetReportTemplXMLPath", New Object() {ReportName, TemplName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous GetReportTemplXMLPath.
    ''' </summary>
    Public Function BeginGetReportTemplXMLPath(ByVal ReportName As String, ByVal TemplName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportTemplXMLPath", New Object() {ReportName, TemplName}, callback, asyncState)
    End Function
    
    Public Function EndGetReportTemplXMLPath(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet from the completed GetReportTemplXMLPath request.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes a single integer identifier, so the wrapper holds one xs:int element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportDetail(ByVal ReportID As Integer) As System.Data.DataSet
        ' No user name or template is sent. GetDetails below adds TemplID and UserName to the same
        ' ReportID.
        Dim results() As Object = Me.Invoke("GetReportDetail", New Object() {ReportID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetReportDetail without blocking.
    ''' </summary>
    Public Function BeginGetReportDetail(ByVal ReportID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportDetail", New Object() {ReportID}, callback, asyncState)
    End Function
    
    Public Function EndGetReportDetail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast result is the DataSet reply of GetReportDetail.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Three values make up the request: the report and template identifiers, then the user name,
    ''' which is the same triple GetData, GetXML and FilterList take in their shortest forms.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDetails(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As System.Data.DataSet
        ' Order is ReportID, TemplID, UserName. Both identifiers are Integer, so swapping them
        ' compiles but sends each under the other's element.
        Dim results() As Object = Me.Invoke("GetDetails", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous GetDetails with the same three-value layout.
    ''' </summary>
    Public Function BeginGetDetails(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDetails", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetDetails(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet produced by the GetDetails request.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The only input is the string UserToken.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportTemplate(ByVal UserToken As String) As System.Data.DataSet
        ' A single-element array still produces a wrapper element with one child, as for any
        ' wrapped call.
        Dim results() As Object = Me.Invoke("GetReportTemplate", New Object() {UserToken})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetReportTemplate in the background.
    ''' </summary>
    Public Function BeginGetReportTemplate(ByVal UserToken As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportTemplate", New Object() {UserToken}, callback, asyncState)
    End Function
    
    Public Function EndGetReportTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the completed GetReportTemplate reply to DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Shares the single ReportID input with GetReportDetail but is a separate operation with its
    ''' own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDefaultTemplDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDefaultTemplDetail(ByVal ReportID As Integer) As System.Data.DataSet
        ' Sends only ReportID. The template is chosen on the service side, since none is passed.
        Dim results() As Object = Me.Invoke("GetDefaultTemplDetail", New Object() {ReportID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Background form of GetDefaultTemplDetail.
    ''' </summary>
    Public Function BeginGetDefaultTemplDetail(ByVal ReportID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDefaultTemplDetail", New Object() {ReportID}, callback, asyncState)
    End Function
    
    Public Function EndGetDefaultTemplDetail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetDefaultTemplDetail.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Unlike GetProcData and GetReportTemplate, UserToken here is declared Integer and is
    ''' serialized as xs:int, so a string token cannot be passed to this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTempl", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTempl(ByVal PartID As Integer, ByVal UserToken As Integer) As System.Data.DataSet
        ' Two integers go out in order PartID, UserToken.
        Dim results() As Object = Me.Invoke("GetTempl", New Object() {PartID, UserToken})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous GetTempl with the same two integer values.
    ''' </summary>
    Public Function BeginGetTempl(ByVal PartID As Integer, ByVal UserToken As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetTempl", New Object() {PartID, UserToken}, callback, asyncState)
    End Function
    
    Public Function EndGetTempl(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetTempl.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes a numeric report identifier and a user name, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplate(ByVal ReportID As Integer, ByVal UserName As String) As System.Data.DataSet
        ' Sends ReportID as xs:int and UserName as text.
        Dim results() As Object = Me.Invoke("GetTemplate", New Object() {ReportID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetTemplate in the background.
    ''' </summary>
    Public Function BeginGetTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetTemplate", New Object() {ReportID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetTemplate.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes three strings, report name, template name and user name, so a mistaken order compiles
    ''' silently.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetID(ByVal ReportName As String, ByVal TemplName As String, ByVal UserName As String) As System.Data.DataSet
        ' The array order fixes which text lands in which element; it must follow the signature
        ' exactly.
        Dim results() As Object = Me.Invoke("GetID", New Object() {ReportName, TemplName, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous GetID with the same three strings.
    ''' </summary>
    Public Function BeginGetID(ByVal ReportName As String, ByVal TemplName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetID", New Object() {ReportName, TemplName, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetID(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetID.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' First of five GetData overloads. RequestElementName sends this one as the Data element with
    ''' SOAPAction Data, and the result is read from DataResult, so the Visual Basic name GetData
    ''' never appears on the wire. Overload resolution picks it for three arguments: Integer,
    ''' Integer, String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Data", RequestElementName:="Data", RequestNamespace:="http://tempuri.org/", ResponseElementName:="DataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("DataResult")> System.Data.DataSet
        ' "GetData" is the method name the base class uses to find this overload's attributes. It
        ' needs no suffix because this overload has no MessageName.
        Dim results() As Object = Me.Invoke("GetData", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin and End methods without a suffix belong to this three-argument Data operation only.
    ''' </summary>
    Public Function BeginGetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from the DataResult element.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Message name GetData1 maps to the LinkData operation. ParameterStr is added between TemplID
    ''' and UserName. For example, GetData(5, 2, "x", "u") with four arguments resolves here and
    ''' sends a LinkData element whose result comes back in LinkDataResult.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LinkData", RequestElementName:="LinkData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="LinkDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), System.Web.Services.WebMethodAttribute(MessageName:="GetData1")>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("LinkDataResult")> System.Data.DataSet
        ' "GetData1" must match the MessageName in the attribute above, or the base class would
        ' not find the LinkData element names.
        Dim results() As Object = Me.Invoke("GetData1", New Object() {ReportID, TemplID, ParameterStr, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Use BeginGetData1 and EndGetData1 for LinkData asynchronously; BeginGetData always sends the
    ''' three-argument Data operation.
    ''' </summary>
    Public Function BeginGetData1(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData1", New Object() {ReportID, TemplID, ParameterStr, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetData1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from LinkDataResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Message name GetData2, wire operation ReportPageData. It inserts PageID as a third integer
    ''' before ParameterStr, for five arguments in all. A call with three integers and two strings
    ''' resolves here.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="GetData2"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportPageData", RequestElementName:="ReportPageData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ReportPageDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("ReportPageDataResult")> System.Data.DataSet
        ' The three integers come first in order ReportID, TemplID, PageID. Swapping any two
        ' compiles but misroutes the values.
        Dim results() As Object = Me.Invoke("GetData2", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous ReportPageData via the suffix-2 pair.
    ''' </summary>
    Public Function BeginGetData2(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData2", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetData2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from ReportPageDataResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Message name GetData3, wire operation PageData. It adds sorting and paging to the LinkData
    ''' inputs: SortOrder and SortDir as strings, then NumberItems and PageNo as integers, for eight
    ''' arguments and no PageID.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="GetData3"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PageData", RequestElementName:="PageData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="PageDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer) As <System.Xml.Serialization.XmlElementAttribute("PageDataResult")> System.Data.DataSet
        ' Paging values go out as given. A PageNo or NumberItems of zero or below is not checked
        ' here, so any range rule lies with the service.
        Dim results() As Object = Me.Invoke("GetData3", New Object() {ReportID, TemplID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous PageData via the suffix-3 pair.
    ''' </summary>
    Public Function BeginGetData3(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData3", New Object() {ReportID, TemplID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo}, callback, asyncState)
    End Function
    
    Public Function EndGetData3(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from PageDataResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Message name GetData4, wire operation PageTemplData. It takes all the PageData inputs plus
    ''' PageID after TemplID, for nine arguments, the widest GetData form. The only difference from
    ''' GetData3 is that one extra integer, which is what tells the two overloads apart.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="GetData4"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PageTemplData", RequestElementName:="PageTemplData", RequestNamespace:="http://tempuri.org/", ResponseElementName:="PageTemplDataResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetData(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer) As <System.Xml.Serialization.XmlElementAttribute("PageTemplDataResult")> System.Data.DataSet
        ' Nine values in the order ReportID, TemplID, PageID, ParameterStr, UserName, SortOrder,
        ' SortDir, NumberItems, PageNo.
        Dim results() As Object = Me.Invoke("GetData4", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous PageTemplData via the suffix-4 pair.
    ''' </summary>
    Public Function BeginGetData4(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal ParameterStr As String, ByVal UserName As String, ByVal SortOrder As String, ByVal SortDir As String, ByVal NumberItems As Integer, ByVal PageNo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetData4", New Object() {ReportID, TemplID, PageID, ParameterStr, UserName, SortOrder, SortDir, NumberItems, PageNo}, callback, asyncState)
    End Function
    
    Public Function EndGetData4(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from PageTemplDataResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes the same report, template and page identifiers as the page-level GetData forms, plus
    ''' the user name, and has no overloads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPageDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPageDetail(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String) As System.Data.DataSet
        ' Four values, three integers then the user name.
        Dim results() As Object = Me.Invoke("GetPageDetail", New Object() {ReportID, TemplID, PageID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetPageDetail in the background.
    ''' </summary>
    Public Function BeginGetPageDetail(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetPageDetail", New Object() {ReportID, TemplID, PageID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetPageDetail(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetPageDetail.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Visual Basic name SaveReportHTML does not appear on the wire: the request element and
    ''' SOAPAction are Report and the string result is read from ReportResult. Parameters are named
    ''' Report and Template but are integer identifiers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Report", RequestElementName:="Report", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ReportResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveReportHTML(ByVal Report As Integer, ByVal Template As Integer, ByVal UserName As String, ByVal SavePath As String) As <System.Xml.Serialization.XmlElementAttribute("ReportResult")> String
        ' SavePath is sent as plain text; any path handling happens on the service side.
        Dim results() As Object = Me.Invoke("SaveReportHTML", New Object() {Report, Template, UserName, SavePath})
        ' The returned string passes through CType; an empty or nil result comes back as Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin and End without a suffix belong to the four-argument Report operation.
    ''' </summary>
    Public Function BeginSaveReportHTML(ByVal Report As Integer, ByVal Template As Integer, ByVal UserName As String, ByVal SavePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveReportHTML", New Object() {Report, Template, UserName, SavePath}, callback, asyncState)
    End Function
    
    Public Function EndSaveReportHTML(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the string read from ReportResult.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Message name SaveReportHTML1, wire operation ParameterReport. It adds Paramstr after
    ''' Template. Unlike the four-argument overload it returns Object, so callers switching between
    ''' the two overloads must also change how they handle the result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ParameterReport", RequestElementName:="ParameterReport", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ParameterReportResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), System.Web.Services.WebMethodAttribute(MessageName:="SaveReportHTML1")>  _
    Public Function SaveReportHTML(ByVal Report As Integer, ByVal Template As Integer, ByVal Paramstr As String, ByVal UserName As String, ByVal SavePath As String) As <System.Xml.Serialization.XmlElementAttribute("ParameterReportResult")> Object
        ' "SaveReportHTML1" selects this overload's ParameterReport element names; the five values
        ' follow the signature order.
        Dim results() As Object = Me.Invoke("SaveReportHTML1", New Object() {Report, Template, Paramstr, UserName, SavePath})
        ' Returned without a cast, as an untyped object.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Asynchronous ParameterReport via the suffix-1 pair.
    ''' </summary>
    Public Function BeginSaveReportHTML1(ByVal Report As Integer, ByVal Template As Integer, ByVal Paramstr As String, ByVal UserName As String, ByVal SavePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveReportHTML1", New Object() {Report, Template, Paramstr, UserName, SavePath}, callback, asyncState)
    End Function
    
    Public Function EndSaveReportHTML1(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the untyped ParameterReport result.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Takes only a user name and returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportList(ByVal UserName As String) As System.Data.DataSet
        ' One string element inside the GetReportList wrapper.
        Dim results() As Object = Me.Invoke("GetReportList", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Starts GetReportList in the background.
    ''' </summary>
    Public Function BeginGetReportList(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetReportList", New Object() {UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetReportList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetReportList.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes only a user name, the same input shape as GetReportList, New_Settings and GetSettings,
    ''' but is a separate operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewUserTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewUserTemplate(ByVal UserName As String) As System.Data.DataSet
        ' Sends UserName as the only child element.
        Dim results() As Object = Me.Invoke("NewUserTemplate", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous NewUserTemplate.
    ''' </summary>
    Public Function BeginNewUserTemplate(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("NewUserTemplate", New Object() {UserName}, callback, asyncState)
    End Function
    
    Public Function EndNewUserTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of NewUserTemplate.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The underscore is part of the operation name and also appears in the SOAPAction, so the
    ''' string passed to Invoke must keep it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/New_Settings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function New_Settings(ByVal UserName As String) As System.Data.DataSet
        ' Invoke receives "New_Settings" exactly; the Begin call below must use the same spelling.
        Dim results() As Object = Me.Invoke("New_Settings", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous New_Settings.
    ''' </summary>
    Public Function BeginNew_Settings(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("New_Settings", New Object() {UserName}, callback, asyncState)
    End Function
    
    Public Function EndNew_Settings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of New_Settings.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Returns Object, whereas DelTemplate, which takes similar inputs, returns a DataSet.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal Templname As String) As Object
        ' Order is ReportID, UserName, Templname: an integer then two strings.
        Dim results() As Object = Me.Invoke("NewTemplate", New Object() {ReportID, UserName, Templname})
        ' The raw result object is returned without conversion.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Asynchronous NewTemplate with the same three values.
    ''' </summary>
    Public Function BeginNewTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal Templname As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("NewTemplate", New Object() {ReportID, UserName, Templname}, callback, asyncState)
    End Function
    
    Public Function EndNewTemplate(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the untyped NewTemplate result.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' The integer identifiers come first and last, with UserName between them; this order differs
    ''' from GetDetails, where UserName is last.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DelTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DelTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal TemplID As Integer) As System.Data.DataSet
        ' Array order ReportID, UserName, TemplID follows the signature. Copying the GetDetails
        ' order here would misplace UserName.
        Dim results() As Object = Me.Invoke("DelTemplate", New Object() {ReportID, UserName, TemplID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous DelTemplate in the same order.
    ''' </summary>
    Public Function BeginDelTemplate(ByVal ReportID As Integer, ByVal UserName As String, ByVal TemplID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DelTemplate", New Object() {ReportID, UserName, TemplID}, callback, asyncState)
    End Function
    
    Public Function EndDelTemplate(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of DelTemplate.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes the string UserToken first, then the same report and template names as
    ''' GetReportTemplXMLPath.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXMLPath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXMLPath(ByVal UserToken As String, ByVal ReportName As String, ByVal TemplName As String) As System.Data.DataSet
        ' Three strings in order UserToken, ReportName, TemplName.
        Dim results() As Object = Me.Invoke("GetXMLPath", New Object() {UserToken, ReportName, TemplName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous GetXMLPath.
    ''' </summary>
    Public Function BeginGetXMLPath(ByVal UserToken As String, ByVal ReportName As String, ByVal TemplName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetXMLPath", New Object() {UserToken, ReportName, TemplName}, callback, asyncState)
    End Function
    
    Public Function EndGetXMLPath(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetXMLPath.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The wire element is Getxml, in different letter case from the Visual Basic name GetXML. XML
    ''' names are case-sensitive, so the attribute, not the method name, fixes what the service
    ''' receives. The result is read from GetxmlResult.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Getxml", RequestElementName:="Getxml", RequestNamespace:="http://tempuri.org/", ResponseElementName:="GetxmlResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXML(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("GetxmlResult")> System.Data.DataSet
        ' "GetXML" is the method name used for the attribute lookup; it needs no suffix because
        ' this overload has no MessageName.
        Dim results() As Object = Me.Invoke("GetXML", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin and End without a suffix belong to the three-argument Getxml operation.
    ''' </summary>
    Public Function BeginGetXML(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetXML", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetXML(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from GetxmlResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Message name GetXML1, wire operation GetPagexml. It adds PageID after TemplID, for four
    ''' arguments. Overload resolution picks it when three integers and a string are passed.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="GetXML1"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPagexml", RequestElementName:="GetPagexml", RequestNamespace:="http://tempuri.org/", ResponseElementName:="GetPagexmlResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXML(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("GetPagexmlResult")> System.Data.DataSet
        ' "GetXML1" must match the MessageName above so that the GetPagexml element names are
        ' used.
        Dim results() As Object = Me.Invoke("GetXML1", New Object() {ReportID, TemplID, PageID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous GetPagexml via the suffix-1 pair.
    ''' </summary>
    Public Function BeginGetXML1(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetXML1", New Object() {ReportID, TemplID, PageID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetXML1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from GetPagexmlResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes only a user name; there is one overload, so the element name equals the method name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProcessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UserProcessList(ByVal UserName As String) As System.Data.DataSet
        ' Sends UserName as the only child element.
        Dim results() As Object = Me.Invoke("UserProcessList", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous UserProcessList.
    ''' </summary>
    Public Function BeginUserProcessList(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UserProcessList", New Object() {UserName}, callback, asyncState)
    End Function
    
    Public Function EndUserProcessList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of UserProcessList.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' This two-argument overload sends the UserProcessActivityList element and reads
    ''' UserProcessActivityListResult. The one-argument overload below is the one whose wire name is
    ''' UserActivityList, so the shared Visual Basic name does not tell which operation runs; the
    ''' argument count does.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserProcessActivityList", RequestElementName:="UserProcessActivityList", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UserProcessActivityListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UserActivityList(ByVal UserName As String, ByVal ProcessName As String) As <System.Xml.Serialization.XmlElementAttribute("UserProcessActivityListResult")> System.Data.DataSet
        ' "UserActivityList" is the method name that locates this overload's attributes, and
        ' through them the UserProcessActivityList element names.
        Dim results() As Object = Me.Invoke("UserActivityList", New Object() {UserName, ProcessName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin and End without a suffix send the two-argument UserProcessActivityList operation.
    ''' </summary>
    Public Function BeginUserActivityList(ByVal UserName As String, ByVal ProcessName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UserActivityList", New Object() {UserName, ProcessName}, callback, asyncState)
    End Function
    
    Public Function EndUserActivityList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from UserProcessActivityListResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes a process name and an activity name, both strings, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivityDataList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivityDataList(ByVal ProcessName As String, ByVal ActivityName As String) As System.Data.DataSet
        ' ProcessName comes before ActivityName; the two are easy to swap, since both are strings.
        Dim results() As Object = Me.Invoke("ActivityDataList", New Object() {ProcessName, ActivityName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous ActivityDataList.
    ''' </summary>
    Public Function BeginActivityDataList(ByVal ProcessName As String, ByVal ActivityName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ActivityDataList", New Object() {ProcessName, ActivityName}, callback, asyncState)
    End Function
    
    Public Function EndActivityDataList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of ActivityDataList.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Message name UserActivityList1, wire operation UserActivityList with result
    ''' UserActivityListResult. A call with only a user name resolves here.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="UserActivityList1"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserActivityList", RequestElementName:="UserActivityList", RequestNamespace:="http://tempuri.org/", ResponseElementName:="UserActivityListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UserActivityList(ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("UserActivityListResult")> System.Data.DataSet
        ' "UserActivityList1" is needed to reach this overload's attributes, since
        ' "UserActivityList" is taken by the two-argument form.
        Dim results() As Object = Me.Invoke("UserActivityList1", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous one-argument UserActivityList via the suffix-1 pair.
    ''' </summary>
    Public Function BeginUserActivityList1(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UserActivityList1", New Object() {UserName}, callback, asyncState)
    End Function
    
    Public Function EndUserActivityList1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from UserActivityListResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes no arguments, so the wrapper element is sent empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAssembly", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAssembly() As System.Data.DataSet
        ' New Object(-1) {} has upper bound -1 and therefore zero elements, matching the empty
        ' parameter list. Any array with items would not match this method's parameters.
        Dim results() As Object = Me.Invoke("GetAssembly", New Object(-1) {})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Begin form also passes an empty array, leaving only callback and asyncState.
    ''' </summary>
    Public Function BeginGetAssembly(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAssembly", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndGetAssembly(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetAssembly.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Eight values, five strings then two integers then a user name, are sent to the service,
    ''' which returns an untyped object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExportData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ExportData(ByVal ClassLocation As String, ByVal ClassID As String, ByVal ExportLocation As String, ByVal FileName As String, ByVal Extention As String, ByVal ReportID As Integer, ByVal TemplateID As Integer, ByVal UserName As String) As Object
        ' Extention keeps its spelling because only array position, not the Visual Basic parameter
        ' name, decides placement. The element name itself comes from the parameter name, so
        ' renaming the parameter would change the XML sent.
        Dim results() As Object = Me.Invoke("ExportData", New Object() {ClassLocation, ClassID, ExportLocation, FileName, Extention, ReportID, TemplateID, UserName})
        ' Returns the raw ExportData result without a cast.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Asynchronous ExportData with the same eight values.
    ''' </summary>
    Public Function BeginExportData(ByVal ClassLocation As String, ByVal ClassID As String, ByVal ExportLocation As String, ByVal FileName As String, ByVal Extention As String, ByVal ReportID As Integer, ByVal TemplateID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ExportData", New Object() {ClassLocation, ClassID, ExportLocation, FileName, Extention, ReportID, TemplateID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndExportData(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the untyped ExportData result.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Shortest FilterList form: report and template identifiers plus the user name, sent under the
    ''' plain FilterList element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FilterList(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String) As System.Data.DataSet
        ' Three values in order ReportID, TemplID, UserName.
        Dim results() As Object = Me.Invoke("FilterList", New Object() {ReportID, TemplID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Begin and End without a suffix belong to this three-argument FilterList.
    ''' </summary>
    Public Function BeginFilterList(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("FilterList", New Object() {ReportID, TemplID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndFilterList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of FilterList.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Message name FilterList1, wire operation PageFilterList with result PageFilterListResult. It
    ''' adds PageID after TemplID, for four arguments.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="FilterList1"), _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PageFilterList", RequestElementName:="PageFilterList", RequestNamespace:="http://tempuri.org/", ResponseElementName:="PageFilterListResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FilterList(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String) As <System.Xml.Serialization.XmlElementAttribute("PageFilterListResult")> System.Data.DataSet
        ' "FilterList1" selects the PageFilterList element names for this overload.
        Dim results() As Object = Me.Invoke("FilterList1", New Object() {ReportID, TemplID, PageID, UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous PageFilterList via the suffix-1 pair.
    ''' </summary>
    Public Function BeginFilterList1(ByVal ReportID As Integer, ByVal TemplID As Integer, ByVal PageID As Integer, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("FilterList1", New Object() {ReportID, TemplID, PageID, UserName}, callback, asyncState)
    End Function
    
    Public Function EndFilterList1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet read from PageFilterListResult.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Seventeen values make this the widest request in the class. Var0 and Var1 are Date, a value
    ''' type, so they cannot be Nothing. A Date the caller never set is sent as its default
    ''' DateTime.MinValue rather than being left out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Search", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Search(ByVal UserName As String, ByVal Folio As String, ByVal ProcData As String, ByVal ActData As String, ByVal ProcName As String, ByVal ActName As String, ByVal EventName As String, ByVal DateValue As String, ByVal Process As String, ByVal Var0 As Date, ByVal Var1 As Date, ByVal SVar1 As String, ByVal SVar2 As String, ByVal SVar3 As String, ByVal SVar4 As String, ByVal SVar5 As String, ByVal SVar6 As String) As System.Data.DataSet
        ' Position decides placement for all seventeen values. Fifteen of them are strings, so a
        ' misordered array compiles and sends text under the wrong element names.
        Dim results() As Object = Me.Invoke("Search", New Object() {UserName, Folio, ProcData, ActData, ProcName, ActName, EventName, DateValue, Process, Var0, Var1, SVar1, SVar2, SVar3, SVar4, SVar5, SVar6})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous Search. The array must be kept identical to the blocking call's when either
    ''' changes.
    ''' </summary>
    Public Function BeginSearch(ByVal UserName As String, ByVal Folio As String, ByVal ProcData As String, ByVal ActData As String, ByVal ProcName As String, ByVal ActName As String, ByVal EventName As String, ByVal DateValue As String, ByVal Process As String, ByVal Var0 As Date, ByVal Var1 As Date, ByVal SVar1 As String, ByVal SVar2 As String, ByVal SVar3 As String, ByVal SVar4 As String, ByVal SVar5 As String, ByVal SVar6 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Search", New Object() {UserName, Folio, ProcData, ActData, ProcName, ActName, EventName, DateValue, Process, Var0, Var1, SVar1, SVar2, SVar3, SVar4, SVar5, SVar6}, callback, asyncState)
    End Function
    
    Public Function EndSearch(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of Search.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Searchxml is an XmlNode rather than a string, so XmlSerializer writes the node as XML inside
    ''' the Searchxml element instead of escaping it as text. PageNo follows as an integer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Find", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Find(ByVal Searchxml As System.Xml.XmlNode, ByVal UserName As String, ByVal PageNo As Integer) As System.Data.DataSet
        ' The node is placed in the array as is. Its markup, not a string copy of it, is what the
        ' serializer writes into the request.
        Dim results() As Object = Me.Invoke("Find", New Object() {Searchxml, UserName, PageNo})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous Find with the same node, user name and page number.
    ''' </summary>
    Public Function BeginFind(ByVal Searchxml As System.Xml.XmlNode, ByVal UserName As String, ByVal PageNo As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Find", New Object() {Searchxml, UserName, PageNo}, callback, asyncState)
    End Function
    
    Public Function EndFind(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of Find.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes only a user name; it is a separate operation from New_Settings even though the input
    ''' is the same.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSettings(ByVal UserName As String) As System.Data.DataSet
        ' Sends UserName as the only child element.
        Dim results() As Object = Me.Invoke("GetSettings", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Asynchronous GetSettings.
    ''' </summary>
    Public Function BeginGetSettings(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSettings", New Object() {UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetSettings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetSettings.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes no arguments, like GetAssembly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStyles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStyles() As System.Data.DataSet
        ' An empty array, since the operation has no parameters.
        Dim results() As Object = Me.Invoke("GetStyles", New Object(-1) {})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The Begin form passes the same empty array.
    ''' </summary>
    Public Function BeginGetStyles(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetStyles", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndGetStyles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the DataSet reply of GetStyles.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes an XmlNode, like Find, so the settings travel as XML markup inside the Settingxml
    ''' element. The reply is untyped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSetting", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSetting(ByVal Settingxml As System.Xml.XmlNode, ByVal UserName As String) As Object
        ' The node comes first and UserName second, matching the signature.
        Dim results() As Object = Me.Invoke("UpdateSetting", New Object() {Settingxml, UserName})
        ' The result is returned as is; the caller casts it if it needs a specific type.
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Asynchronous UpdateSetting with the same node and user name.
    ''' </summary>
    Public Function BeginUpdateSetting(ByVal Settingxml As System.Xml.XmlNode, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateSetting", New Object() {Settingxml, UserName}, callback, asyncState)
    End Function
    
    Public Function EndUpdateSetting(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the untyped UpdateSetting result.
        Return results(0)
    End Function
End Class
