' Wraps a remote SOAP worklist service so that the rest of the program can call its operations
' like local functions. Each operation comes in three forms: a blocking call, a Begin call that
' starts the request and returns an IAsyncResult, and an End call that takes that IAsyncResult and
' returns the reply. The base class sends every request to the address held in Url, which the
' constructor sets. Arguments travel in the order they are packed into each object array. Replies
' come back either as a String, as a DataSet, or as an uncast Object. Option Strict Off allows the
' implicit narrowing used throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding name ties every SoapDocumentMethod attribute below to one named SOAP binding.
''' DebuggerStepThrough makes the debugger step over these members instead of into them.
''' DesignerCategory "code" makes the IDE open the class in code view rather than in a designer.
''' </summary>
<System.Web.Services.WebServiceBindingAttribute(Name:="WorklistServiceSoap", [Namespace]:="http://tempuri.org/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WorklistService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Creates a client whose only setup is the endpoint address; all other transport settings keep
    ''' the SoapHttpClientProtocol defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The address is fixed here, so reassign Url on the instance before the first call to
        ' reach a different server.
        Me.Url = "http://localhost/K2V3/WorkspaceService/WorklistService.asmx"
    End Sub
    
    ''' <summary>
    ''' Document/literal with Wrapped style means the arguments are serialized with XmlSerializer
    ''' inside one element named after the operation, in the namespace given here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserServers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserServers(ByVal UserToken As String) As String
        ' Invoke finds this method by the name passed in and reads its SOAP attribute to build the
        ' request, so the string must match a method on this class. The array must list the
        ' arguments in the declared parameter order. The call blocks until the reply arrives, and
        ' a server fault is raised here as an exception.
        Dim results() As Object = Me.Invoke("GetUserServers", New Object() {UserToken})
        ' Element 0 of the reply array holds the return value; if the server sends no value, CType
        ' yields Nothing rather than failing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the same request as GetUserServers without blocking; callback runs when the reply
    ''' arrives, and asyncState is handed back through the IAsyncResult.
    ''' </summary>
    Public Function BeginGetUserServers(ByVal UserToken As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUserServers", New Object() {UserToken}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by BeginGetUserServers; it blocks until the call
    ''' completes, and any fault from the server is raised here rather than in the Begin call.
    ''' </summary>
    Public Function EndGetUserServers(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The reply for this operation is declared as Object, so no type is imposed on what the
    ''' serializer produces for it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveUserServers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SaveUserServers(ByVal UserToken As String, ByVal ServerList As String) As Object
        Dim results() As Object = Me.Invoke("SaveUserServers", New Object() {UserToken, ServerList})
        ' The reply is returned uncast, so a caller must test its runtime type, or check it for
        ' Nothing, before using it.
        Return results(0)
    End Function
    
    Public Function BeginSaveUserServers(ByVal UserToken As String, ByVal ServerList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SaveUserServers", New Object() {UserToken, ServerList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Ends an async SaveUserServers call; the same uncast reply as the blocking form comes back.
    ''' </summary>
    Public Function EndSaveUserServers(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' The DataSet reply is deserialized from the schema and data that the server sends inside the
    ''' response element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetViewData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetViewData(ByVal ViewID As Integer) As System.Data.DataSet
        ' ViewID is boxed as an Integer, and XmlSerializer writes it as an int element.
        Dim results() As Object = Me.Invoke("GetViewData", New Object() {ViewID})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetViewData(ByVal ViewID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetViewData", New Object() {ViewID}, callback, asyncState)
    End Function
    
    Public Function EndGetViewData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' RequestElementName and ResponseElementName override the wrapper element names, so the XML
    ''' says K2MIS and K2MISResponse while the method is still called GetViewItems. The return
    ''' attribute below names the result element K2MISResult to match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/K2MIS", RequestElementName:="K2MIS", RequestNamespace:="http://tempuri.org/", ResponseElementName:="K2MISResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetViewItems(ByVal ViewID As Integer, ByVal ServerName As String, ByVal UserName As String, ByVal Connstr As String) As <System.Xml.Serialization.XmlElementAttribute("K2MISResult")> System.Data.DataSet
        ' This overload is found by its own name, so the string stays "GetViewItems" even though
        ' the XML element is K2MIS.
        Dim results() As Object = Me.Invoke("GetViewItems", New Object() {ViewID, ServerName, UserName, Connstr})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Matches the four-argument overload only; the five-argument form has its own Begin and End
    ''' pair with a 1 suffix.
    ''' </summary>
    Public Function BeginGetViewItems(ByVal ViewID As Integer, ByVal ServerName As String, ByVal UserName As String, ByVal Connstr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetViewItems", New Object() {ViewID, ServerName, UserName, Connstr}, callback, asyncState)
    End Function
    
    Public Function EndGetViewItems(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Uses a separate SOAP action and wrapper element, K2ROM, so the server can tell this request
    ''' apart from the four-argument one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/K2ROM", RequestElementName:="K2ROM", RequestNamespace:="http://tempuri.org/", ResponseElementName:="K2ROMResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
     System.Web.Services.WebMethodAttribute(MessageName:="GetViewItems1")>  _
    Public Function GetViewItems(ByVal ViewID As Integer, ByVal ServerName As String, ByVal UserName As String, ByVal Connstr As String, ByVal OrderName As String) As <System.Xml.Serialization.XmlElementAttribute("K2ROMResult")> System.Data.DataSet
        ' "GetViewItems1" matches the MessageName above. Passing "GetViewItems" here would select
        ' the other overload's metadata and send the wrong message. OrderName is the fifth
        ' element, matching its parameter position.
        Dim results() As Object = Me.Invoke("GetViewItems1", New Object() {ViewID, ServerName, UserName, Connstr, OrderName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Named with the 1 suffix because an async pair for this overload cannot share names with the
    ''' four-argument pair; it is linked to its operation only by the "GetViewItems1" string.
    ''' </summary>
    Public Function BeginGetViewItems1(ByVal ViewID As Integer, ByVal ServerName As String, ByVal UserName As String, ByVal Connstr As String, ByVal OrderName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetViewItems1", New Object() {ViewID, ServerName, UserName, Connstr, OrderName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pair only with an IAsyncResult from BeginGetViewItems1; one from another Begin method
    ''' belongs to a different operation.
    ''' </summary>
    Public Function EndGetViewItems1(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' ViewXML is sent as a plain string, so any XML in it is escaped as text rather than embedded
    ''' as child elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateViewXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateViewXML(ByVal ViewID As Integer, ByVal ViewXML As String) As Object
        ' Two arguments are packed in parameter order, ViewID first.
        Dim results() As Object = Me.Invoke("UpdateViewXML", New Object() {ViewID, ViewXML})
        Return results(0)
    End Function
    
    Public Function BeginUpdateViewXML(ByVal ViewID As Integer, ByVal ViewXML As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateViewXML", New Object() {ViewID, ViewXML}, callback, asyncState)
    End Function
    
    Public Function EndUpdateViewXML(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Takes three strings and returns the server's DataSet; a Nothing argument is serialized as an
    ''' absent or nil element rather than an empty string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetViews", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetViews(ByVal UserName As String, ByVal GroupName As String, ByVal GroupUser As String) As System.Data.DataSet
        ' The argument order here fixes the order of the child elements in the request.
        Dim results() As Object = Me.Invoke("GetViews", New Object() {UserName, GroupName, GroupUser})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetViews(ByVal UserName As String, ByVal GroupName As String, ByVal GroupUser As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetViews", New Object() {UserName, GroupName, GroupUser}, callback, asyncState)
    End Function
    
    Public Function EndGetViews(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Returns an uncast Object, like the other operations declared to return Object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateView(ByVal UserName As String, ByVal GroupName As String, ByVal GroupUser As String, ByVal ViewName As String) As Object
        Dim results() As Object = Me.Invoke("CreateView", New Object() {UserName, GroupName, GroupUser, ViewName})
        Return results(0)
    End Function
    
    Public Function BeginCreateView(ByVal UserName As String, ByVal GroupName As String, ByVal GroupUser As String, ByVal ViewName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateView", New Object() {UserName, GroupName, GroupUser, ViewName}, callback, asyncState)
    End Function
    
    Public Function EndCreateView(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' UserID is an Integer and ViewID is a String here, so callers must pass the types declared on
    ''' this signature.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteView(ByVal UserID As Integer, ByVal ViewID As String) As Object
        ' The boxed Integer and String are serialized according to the parameter types declared
        ' above.
        Dim results() As Object = Me.Invoke("DeleteView", New Object() {UserID, ViewID})
        Return results(0)
    End Function
    
    Public Function BeginDeleteView(ByVal UserID As Integer, ByVal ViewID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteView", New Object() {UserID, ViewID}, callback, asyncState)
    End Function
    
    Public Function EndDeleteView(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Here UserID is a String and ViewID is a Long, so the serialized element types differ from
    ''' those DeleteView sends for parameters with the same names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DefaultView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DefaultView(ByVal UserID As String, ByVal ViewID As Long) As Object
        ' ViewID is boxed as a Long and serialized as a long element.
        Dim results() As Object = Me.Invoke("DefaultView", New Object() {UserID, ViewID})
        Return results(0)
    End Function
    
    Public Function BeginDefaultView(ByVal UserID As String, ByVal ViewID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DefaultView", New Object() {UserID, ViewID}, callback, asyncState)
    End Function
    
    Public Function EndDefaultView(ByVal asyncResult As System.IAsyncResult) As Object
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return results(0)
    End Function
    
    ''' <summary>
    ''' Sends one user name and returns the server's DataSet; nothing is checked on the client
    ''' before the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserProcess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserProcess(ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetUserProcess", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetUserProcess(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUserProcess", New Object() {UserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the matching BeginGetUserProcess call completes, then casts element 0 of the
    ''' reply to DataSet.
    ''' </summary>
    Public Function EndGetUserProcess(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same shape as GetUserProcess: one string in, DataSet out, under its own SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserActProcess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserActProcess(ByVal UserName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetUserActProcess", New Object() {UserName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetUserActProcess(ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUserActProcess", New Object() {UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetUserActProcess(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes a process name and returns a DataSet; GetProcActivity below has the same signature but
    ''' a different action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcData(ByVal ProcessName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetProcData", New Object() {ProcessName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetProcData(ByVal ProcessName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcData", New Object() {ProcessName}, callback, asyncState)
    End Function
    
    Public Function EndGetProcData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Same signature as GetProcData, but selected by the "GetProcActivity" string and its own SOAP
    ''' action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProcActivity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProcActivity(ByVal ProcessName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetProcActivity", New Object() {ProcessName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetProcActivity(ByVal ProcessName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetProcActivity", New Object() {ProcessName}, callback, asyncState)
    End Function
    
    Public Function EndGetProcActivity(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Takes no arguments, so the request wrapper element carries no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WorklistStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WorklistStatusList() As System.Data.DataSet
        ' New Object(-1) {} is an empty array, because in Visual Basic the bound is the highest
        ' index and -1 gives zero elements. Invoke still expects an array, not Nothing.
        Dim results() As Object = Me.Invoke("WorklistStatusList", New Object(-1) {})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Only the callback and the state object are needed, since the operation has no arguments of
    ''' its own.
    ''' </summary>
    Public Function BeginWorklistStatusList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("WorklistStatusList", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndWorklistStatusList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Process and activity names are sent in that order as two child elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActData(ByVal ProcessName As String, ByVal ActivityName As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("GetActData", New Object() {ProcessName, ActivityName})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The argument array must keep ProcessName before ActivityName, as the blocking GetActData
    ''' does.
    ''' </summary>
    Public Function BeginGetActData(ByVal ProcessName As String, ByVal ActivityName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetActData", New Object() {ProcessName, ActivityName}, callback, asyncState)
    End Function
    
    Public Function EndGetActData(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' Another operation with no arguments that returns a DataSet, built the same way as
    ''' WorklistStatusList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPriorityList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPriorityList() As System.Data.DataSet
        ' Uses the same empty array as WorklistStatusList, since the operation has no arguments.
        Dim results() As Object = Me.Invoke("GetPriorityList", New Object(-1) {})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Public Function BeginGetPriorityList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetPriorityList", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a BeginGetPriorityList call; a server fault raised during the async request
    ''' surfaces here as an exception.
    ''' </summary>
    Public Function EndGetPriorityList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
End Class
