' Client plumbing for the SharePoint Views SOAP web service, built on WCF. ViewsSoap declares each
' remote operation as one request message in and one response message out, with the SOAP action it
' is sent under. ViewsSoapClient implements that contract twice over: an advanced overload per
' operation hands the whole request message to the WCF channel, and a public convenience overload
' takes plain arguments, wraps them in a request message body, sends it through the contract and
' unwraps the single result. No state is shared between calls here beyond what ClientBase keeps,
' chiefly the channel opened from the chosen endpoint.
Imports System.ServiceModel
Imports System.Xml.Linq

Namespace ViewsService

''' <summary>
''' The namespace must match the service's SOAP namespace for messages to serialize correctly, and
''' ConfigurationName is the contract name that endpoint entries in the application configuration
''' have to use for the configuration-based constructors below to find them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", ConfigurationName:="ViewsService.ViewsSoap")> _
Public Interface ViewsSoap

    ''' <summary>
    ''' Each operation is sent with its Action URI as the SOAP action; ReplyAction "*" lets WCF
    ''' accept the reply whatever action it carries, so only the body shape has to match.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetView", ReplyAction:="*")> _
    Function GetView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewResponse

    ''' <summary>
    ''' Same single-request, single-response pattern as GetView; the HTML-oriented rendering of the
    ''' view comes back as XML.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetViewHtml", ReplyAction:="*")> _
    Function GetViewHtml(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlResponse

    ''' <summary>
    ''' DeleteView still declares a response message, so callers of the contract wait for the
    ''' service's reply even though it carries no data the client uses.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/DeleteView", ReplyAction:="*")> _
    Function DeleteView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewResponse

    ''' <summary>
    ''' AddView's request carries the view definition pieces as XML fragments plus a type string and
    ''' a default-view flag; the shape of those fragments is decided by the service, not checked
    ''' here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/AddView", ReplyAction:="*")> _
    Function AddView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewResponse

    ''' <summary>
    ''' The client class implements this member under a different method name, so on the class only
    ''' the string overload is named GetViewCollection.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetViewCollection", ReplyAction:="*")> _
    Function GetViewCollection(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionResponse

    ''' <summary>
    ''' UpdateView and the two UpdateViewHtml variants share most of their request fields; they
    ''' differ in the extra HTML-section fields each accepts.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateView", ReplyAction:="*")> _
    Function UpdateView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewResponse

    ''' <summary>
    ''' Extends UpdateView's fields with the toolbar, header, body, footer, empty and
    ''' row-limit-exceeded sections of the view.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateViewHtml", ReplyAction:="*")> _
    Function UpdateViewHtml(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlResponse

    ''' <summary>
    ''' Identical to UpdateViewHtml except for one added string field, openApplicationExtension.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateViewHtml2", ReplyAction:="*")> _
    Function UpdateViewHtml2(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2Request) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2Response
End Interface

''' <summary>
''' Represents a client to the Views Web service.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ViewsSoapClient
    Inherits System.ServiceModel.ClientBase(Of Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap)
    Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap

    ''' <summary>
    ''' Uses the default endpoint configured for the ViewsService.ViewsSoap contract, so
    ''' configuration must hold a matching endpoint or construction fails.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Picks a named endpoint element from configuration, useful when more than one endpoint is
    ''' configured for the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Takes binding and behaviors from the named configuration but overrides the address, so the
    ''' same settings can target different sites.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Same as the string-address overload, but the address is already an EndpointAddress, which
    ''' can also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Needs no configuration at all: binding and address are supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Sends the prebuilt request straight through ClientBase's channel; the convenience overloads
    ''' reach this method by casting to the contract interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.GetView
        Return MyBase.Channel.GetView(request)
    End Function

    ''' <summary>
    ''' Builds a request whose body carries only the list and view names, sends it and returns the
    ''' view definition element from the reply body.
    ''' </summary>
    Public Function GetView(ByVal listName As String, ByVal viewName As String) As System.Xml.Linq.XElement
        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewRequest()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewRequestBody()
        inValue.Body.listName = listName
        inValue.Body.viewName = viewName
        ' Casting to the contract makes the call go through the interface implementation above,
        ' which forwards to the channel, rather than resolving to another class overload.
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewResponse = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).GetView(inValue)
        ' Only the result element is returned; any other parts of the response message are
        ' dropped.
        Return retVal.Body.GetViewResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function GetViewHtml(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.GetViewHtml
        Return MyBase.Channel.GetViewHtml(request)
    End Function

    ''' <summary>
    ''' Follows the same build, send, unwrap steps as GetView, but against the GetViewHtml
    ''' operation.
    ''' </summary>
    Public Function GetViewHtml(ByVal listName As String, ByVal viewName As String) As System.Xml.Linq.XElement
        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlRequest()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlRequestBody()
        inValue.Body.listName = listName
        inValue.Body.viewName = viewName
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlResponse = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).GetViewHtml(inValue)
        Return retVal.Body.GetViewHtmlResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function DeleteView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.DeleteView
        Return MyBase.Channel.DeleteView(request)
    End Function

    ''' <summary>
    ''' Fire-and-wait: the method blocks until the reply arrives but returns nothing, so success is
    ''' signalled only by the absence of an exception from the channel.
    ''' </summary>
    Public Sub DeleteView(ByVal listName As String, ByVal viewName As String)
        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewRequest()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewRequestBody()
        inValue.Body.listName = listName
        inValue.Body.viewName = viewName
        ' The response object is received but nothing from it is read.
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewResponse = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).DeleteView(inValue)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function AddView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.AddView
        Return MyBase.Channel.AddView(request)
    End Function

    ''' <summary>
    ''' The XML arguments are placed into the request unchanged; this method does no validation or
    ''' defaulting, so a missing fragment is sent as whatever the serializer makes of it.
    ''' </summary>
    Public Function AddView( _
                ByVal listName As String, _
                ByVal viewName As String, _
                ByVal viewFields As System.Xml.Linq.XElement, _
                ByVal query As System.Xml.Linq.XElement, _
                ByVal rowLimit As System.Xml.Linq.XElement, _
                ByVal type As String, _
                ByVal makeViewDefault As Boolean) As System.Xml.Linq.XElement

        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewRequest()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewRequestBody()
        inValue.Body.listName = listName
        inValue.Body.viewName = viewName
        inValue.Body.viewFields = viewFields
        inValue.Body.query = query
        inValue.Body.rowLimit = rowLimit
        inValue.Body.type = type
        inValue.Body.makeViewDefault = makeViewDefault
        ' The result element is whatever the service reports for the new view; it is returned
        ' as-is.
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewResponse = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).AddView(inValue)
        Return retVal.Body.AddViewResult
    End Function

    ''' <summary>
    ''' Named differently from the interface member it implements, so calls through the ViewsSoap
    ''' interface arrive here while the class's own GetViewCollection name is taken by the string
    ''' overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function ViewsService_ViewsSoap_GetViewCollection(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.GetViewCollection
        Return MyBase.Channel.GetViewCollection(request)
    End Function

    ''' <summary>
    ''' Only a list name is needed; the reply holds the collection of views for that list.
    ''' </summary>
    Public Function GetViewCollection(ByVal listName As String) As System.Xml.Linq.XElement
        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionRequest()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionRequestBody()
        inValue.Body.listName = listName
        ' This cast is what routes the call to ViewsService_ViewsSoap_GetViewCollection, since the
        ' class has no member named GetViewCollection that accepts a request message.
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionResponse = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).GetViewCollection(inValue)
        Return retVal.Body.GetViewCollectionResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function UpdateView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.UpdateView
        Return MyBase.Channel.UpdateView(request)
    End Function

    ''' <summary>
    ''' Every XML section is forwarded as given; fields the caller does not want to change are still
    ''' copied into the request, and their meaning when empty is up to the service.
    ''' </summary>
    Public Function UpdateView( _
                ByVal listName As String, _
                ByVal viewName As String, _
                ByVal viewProperties As System.Xml.Linq.XElement, _
                ByVal query As System.Xml.Linq.XElement, _
                ByVal viewFields As System.Xml.Linq.XElement, _
                ByVal aggregations As System.Xml.Linq.XElement, _
                ByVal formats As System.Xml.Linq.XElement, _
                ByVal rowLimit As System.Xml.Linq.XElement) As System.Xml.Linq.XElement

        ' The body is created before any field is set, because the fields live on the body, not on
        ' the request object itself.
        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewRequest()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewRequestBody()
        inValue.Body.listName = listName
        inValue.Body.viewName = viewName
        inValue.Body.viewProperties = viewProperties
        inValue.Body.query = query
        inValue.Body.viewFields = viewFields
        inValue.Body.aggregations = aggregations
        inValue.Body.formats = formats
        inValue.Body.rowLimit = rowLimit
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewResponse = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).UpdateView(inValue)
        Return retVal.Body.UpdateViewResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function UpdateViewHtml(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.UpdateViewHtml
        Return MyBase.Channel.UpdateViewHtml(request)
    End Function

    ''' <summary>
    ''' Superset of UpdateView's parameters: the eight shared fields plus six HTML section elements,
    ''' all copied one to one into the request body.
    ''' </summary>
    Public Function UpdateViewHtml( _
                ByVal listName As String, _
                ByVal viewName As String, _
                ByVal viewProperties As System.Xml.Linq.XElement, _
                ByVal toolbar As System.Xml.Linq.XElement, _
                ByVal viewHeader As System.Xml.Linq.XElement, _
                ByVal viewBody As System.Xml.Linq.XElement, _
                ByVal viewFooter As System.Xml.Linq.XElement, _
                ByVal viewEmpty As System.Xml.Linq.XElement, _
                ByVal rowLimitExceeded As System.Xml.Linq.XElement, _
                ByVal query As System.Xml.Linq.XElement, _
                ByVal viewFields As System.Xml.Linq.XElement, _
                ByVal aggregations As System.Xml.Linq.XElement, _
                ByVal formats As System.Xml.Linq.XElement, _
                ByVal rowLimit As System.Xml.Linq.XElement) As System.Xml.Linq.XElement

        ' Field order in these assignments has no effect; serialization order is fixed by the
        ' request body type, not by the order of setting.
        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlRequest()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlRequestBody()
        inValue.Body.listName = listName
        inValue.Body.viewName = viewName
        inValue.Body.viewProperties = viewProperties
        inValue.Body.toolbar = toolbar
        inValue.Body.viewHeader = viewHeader
        inValue.Body.viewBody = viewBody
        inValue.Body.viewFooter = viewFooter
        inValue.Body.viewEmpty = viewEmpty
        inValue.Body.rowLimitExceeded = rowLimitExceeded
        inValue.Body.query = query
        inValue.Body.viewFields = viewFields
        inValue.Body.aggregations = aggregations
        inValue.Body.formats = formats
        inValue.Body.rowLimit = rowLimit
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlResponse = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).UpdateViewHtml(inValue)
        Return retVal.Body.UpdateViewHtmlResult
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Function UpdateViewHtml2(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2Request) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2Response Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap.UpdateViewHtml2
        Return MyBase.Channel.UpdateViewHtml2(request)
    End Function

    ''' <summary>
    ''' Takes exactly UpdateViewHtml's parameters followed by openApplicationExtension, and
    ''' otherwise behaves the same.
    ''' </summary>
    Public Function UpdateViewHtml2( _
                ByVal listName As String, _
                ByVal viewName As String, _
                ByVal viewProperties As System.Xml.Linq.XElement, _
                ByVal toolbar As System.Xml.Linq.XElement, _
                ByVal viewHeader As System.Xml.Linq.XElement, _
                ByVal viewBody As System.Xml.Linq.XElement, _
                ByVal viewFooter As System.Xml.Linq.XElement, _
                ByVal viewEmpty As System.Xml.Linq.XElement, _
                ByVal rowLimitExceeded As System.Xml.Linq.XElement, _
                ByVal query As System.Xml.Linq.XElement, _
                ByVal viewFields As System.Xml.Linq.XElement, _
                ByVal aggregations As System.Xml.Linq.XElement, _
                ByVal formats As System.Xml.Linq.XElement, _
                ByVal rowLimit As System.Xml.Linq.XElement, _
                ByVal openApplicationExtension As String) As System.Xml.Linq.XElement

        Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2Request = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2Request()
        inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2RequestBody()
        inValue.Body.listName = listName
        inValue.Body.viewName = viewName
        inValue.Body.viewProperties = viewProperties
        inValue.Body.toolbar = toolbar
        inValue.Body.viewHeader = viewHeader
        inValue.Body.viewBody = viewBody
        inValue.Body.viewFooter = viewFooter
        inValue.Body.viewEmpty = viewEmpty
        inValue.Body.rowLimitExceeded = rowLimitExceeded
        inValue.Body.query = query
        inValue.Body.viewFields = viewFields
        inValue.Body.aggregations = aggregations
        inValue.Body.formats = formats
        inValue.Body.rowLimit = rowLimit
        ' The only field UpdateViewHtml2 adds over UpdateViewHtml; it is a plain string rather
        ' than an XML fragment.
        inValue.Body.openApplicationExtension = openApplicationExtension
        Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2Response = CType(Me, Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.ViewsSoap).UpdateViewHtml2(inValue)
        Return retVal.Body.UpdateViewHtml2Result
    End Function
End Class
End Namespace
