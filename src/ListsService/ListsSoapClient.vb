Option Strict On
Option Explicit On



Namespace ListsService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Friend Class ListsSoapClient
        Inherits System.ServiceModel.ClientBase(Of Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap)
        Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap
        
        ''' <summary>
        ''' This is the client for the list service. Each operation appears twice. One member
        ''' implements the ListsSoap contract and passes a whole request message to the channel. A
        ''' public wrapper packs plain arguments into a request body and returns the single result
        ''' field. This constructor takes the ListsSoap endpoint from the application configuration,
        ''' so one must be defined there.
        ''' </summary>
        Public Sub New()
            ' With no name given, ClientBase searches the client section of configuration for an
            ' endpoint whose contract is ListsSoap. If none matches, or more than one matches,
            ' construction fails with an InvalidOperationException. When several endpoints share
            ' the contract, pick one through the named overload below.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This selects a named client endpoint from configuration. Its binding, address and
        ''' behaviors all come from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' endpointConfigurationName must equal the name attribute of a client endpoint for the
            ' ListsSoap contract. The lookup happens while the client is being constructed, so a
            ' name that matches no entry fails here rather than at the first service call.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' This uses the named endpoint's binding and behaviors but replaces its address. The
        ''' string must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' remoteAddress is turned into an EndpointAddress before use. A string that is not an
            ' absolute URI, for example a bare host name with no scheme, raises UriFormatException
            ' during construction. The binding and behaviors still come from the named
            ' configuration entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the same as the string overload, but takes the replacement address as an
        ''' EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' An EndpointAddress object can carry an identity and address headers as well as the
            ' URI, which the string overload cannot express. Everything else about the endpoint is
            ' still read from the named configuration entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This builds the client entirely from code, with no configuration lookup. The caller
        ''' supplies the binding, including any security settings and message-size limits.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Neither argument comes from configuration, so ListsSoap entries in the application
            ' configuration are ignored for a client built this way. The contract description is
            ' still taken from the ListsSoap interface. Only the binding and the address are the
            ' caller's to choose.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This implements ListsSoap.GetList under the name ListsService_ListsSoap_GetList. A plain
        ''' GetList call therefore only finds the string overload below. A caller holding a full
        ''' GetListRequest has to go through the ListsSoap interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListsService_ListsSoap_GetList(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetList
            ' MyBase.Channel is the proxy that ClientBase opens. The call blocks until the reply
            ' arrives. A SOAP fault or a transport failure surfaces here as an exception, not as a
            ' return value.
            Return MyBase.Channel.GetList(request)
        End Function
        
        ''' <summary>
        ''' This builds the request from listName and returns the result element as received,
        ''' without parsing or checking it.
        ''' </summary>
        Public Function GetList(ByVal listName As String) As System.Xml.Linq.XElement
            ' Every public wrapper follows the same three steps. It creates the request message,
            ' gives it a new body and copies each argument into the matching body field. It then
            ' sends the message through the ListsSoap interface and returns the single result
            ' field of the response body. Nothing is checked or converted between these steps.
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListRequest()
            ' Body gets a new object before any field is written. Every assignment below writes
            ' through inValue.Body and would fail with NullReferenceException if Body were
            ' Nothing, before anything was sent.
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListRequestBody()
            ' listName is stored as given. Neither Nothing nor an empty name is rejected here, so
            ' how such a value is handled is left to serialization and to the server, not to this
            ' method.
            inValue.Body.listName = listName
            ' The cast to ListsSoap is needed because the member that implements ListsSoap.GetList
            ' has a different name. Calling through the interface reaches that member, which then
            ' calls the channel.
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetList(inValue)
            ' retVal.Body is dereferenced without a check. A response whose body arrived as
            ' Nothing therefore raises NullReferenceException here instead of making the method
            ' return Nothing.
            Return retVal.Body.GetListResult
        End Function
        
        ''' <summary>
        ''' This contract member keeps the operation's own name. With no access modifier it is
        ''' public in a VB class, so it overloads the wrapper below. The Advanced browsability only
        ''' hides it from ordinary IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetListAndView(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListAndViewRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListAndViewResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetListAndView
            ' This member keeps the contract name, unlike the GetList member, so callers can reach
            ' it directly on the class as well as through ListsSoap. The request is forwarded as
            ' it stands. If the caller never set its Body, nothing here fills it in.
            Return MyBase.Channel.GetListAndView(request)
        End Function
        
        ''' <summary>
        ''' listName and viewName are both passed through unchanged. The combined result comes back
        ''' as one element.
        ''' </summary>
        Public Function GetListAndView(ByVal listName As String, ByVal viewName As String) As System.Xml.Linq.XElement
            ' Like GetList, but two strings are copied. Because listName and viewName share a
            ' type, swapping them at a call site still compiles and puts each value in the other
            ' field.
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListAndViewRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListAndViewRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListAndViewRequestBody()
            inValue.Body.listName = listName
            inValue.Body.viewName = viewName
            ' The interface cast is used here too, even though the member keeps its name. Because
            ' every wrapper calls through ListsSoap, the call reaches whichever member carries the
            ' Implements clause. Renaming a contract member, as is done for GetList, therefore
            ' needs no change in its wrapper.
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListAndViewResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetListAndView(inValue)
            Return retVal.Body.GetListAndViewResult
        End Function
        
        ''' <summary>
        ''' The member implementing ListsSoap.DeleteList is renamed, so DeleteList on the class
        ''' names only the Sub wrapper below. Code that already holds a DeleteListRequest must cast
        ''' the client to ListsSoap to send it. It then receives the DeleteListResponse directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListsService_ListsSoap_DeleteList(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteListRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteListResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.DeleteList
            ' The channel call is synchronous. It returns only after the server has answered or
            ' the call has failed, and the binding's send timeout bounds the wait. If Open was not
            ' called, the first call through Channel opens the client implicitly.
            Return MyBase.Channel.DeleteList(request)
        End Function
        
        ''' <summary>
        ''' The response carries no result this wrapper returns. The Sub ends once the server
        ''' replies. Any fault propagates as an exception, so reaching the end only means the call
        ''' did not fault.
        ''' </summary>
        Public Sub DeleteList(ByVal listName As String)
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteListRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteListRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteListRequestBody()
            inValue.Body.listName = listName
            ' This interface call is what actually sends the request. The Sub finishes as soon as
            ' it returns, and an exception from the channel passes straight out to the caller.
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteListResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).DeleteList(inValue)
        End Sub
        
        ''' <summary>
        ''' AddList keeps its contract name, so the message-level member and the three-argument
        ''' wrapper are both overloads of AddList on the class. The compiler chooses between them
        ''' only by parameter types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddList(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.AddList
            ' The caller's AddListRequest is forwarded unchanged. No default description or
            ' templateID is supplied here, so any field the caller left unset goes to the
            ' serializer as it is.
            Return MyBase.Channel.AddList(request)
        End Function
        
        ''' <summary>
        ''' templateID is sent as the given integer with no range check. Its meaning is decided by
        ''' the server.
        ''' </summary>
        Public Function AddList(ByVal listName As String, ByVal description As String, ByVal templateID As Integer) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListRequestBody()
            inValue.Body.listName = listName
            inValue.Body.description = description
            inValue.Body.templateID = templateID
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).AddList(inValue)
            ' AddListResult is returned as the element the response carried. This class reads
            ' nothing from it, so any detail about the new list has to be taken from the element
            ' by the caller.
            Return retVal.Body.AddListResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for AddListFromFeature. It keeps the contract name, so
        ''' it is an overload next to the four-argument wrapper, and a caller can pass a prepared
        ''' request either directly or through ListsSoap.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddListFromFeature(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListFromFeatureRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListFromFeatureResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.AddListFromFeature
            ' This forwards the request unchanged. The channel turns it into a SOAP message whose
            ' layout is taken from the AddListFromFeatureRequest type and the ListsSoap contract,
            ' not from anything in this class.
            Return MyBase.Channel.AddListFromFeature(request)
        End Function
        
        ''' <summary>
        ''' featureID and templateID are sent unchanged. The wrapper only fills the request body and
        ''' returns the result element.
        ''' </summary>
        Public Function AddListFromFeature(ByVal listName As String, ByVal description As String, ByVal featureID As System.Guid, ByVal templateID As Integer) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListFromFeatureRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListFromFeatureRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListFromFeatureRequestBody()
            inValue.Body.listName = listName
            inValue.Body.description = description
            ' featureID is a Guid, a value type, so unlike the string and XElement arguments it
            ' can never be Nothing. Some Guid value is always written to the body.
            inValue.Body.featureID = featureID
            inValue.Body.templateID = templateID
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddListFromFeatureResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).AddListFromFeature(inValue)
            Return retVal.Body.AddListFromFeatureResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for UpdateList, public under the contract name. A
        ''' caller that builds an UpdateListRequest itself is responsible for creating its Body.
        ''' This member does not check it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateList(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.UpdateList
            ' The full UpdateListRequest goes to the channel as given, including any of its
            ' XElement fields that are Nothing.
            Return MyBase.Channel.UpdateList(request)
        End Function
        
        ''' <summary>
        ''' listProperties, newFields, updateFields and deleteFields are placed in the body exactly
        ''' as passed. Their XML is neither built nor validated here. listVersion is also passed
        ''' through as a string.
        ''' </summary>
        Public Function UpdateList(ByVal listName As String, ByVal listProperties As System.Xml.Linq.XElement, ByVal newFields As System.Xml.Linq.XElement, ByVal updateFields As System.Xml.Linq.XElement, ByVal deleteFields As System.Xml.Linq.XElement, ByVal listVersion As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListRequestBody()
            inValue.Body.listName = listName
            ' Any of the four XElement arguments may be Nothing as far as this method is
            ' concerned. Whether a missing section is accepted is decided when the message is
            ' serialized and on the server.
            inValue.Body.listProperties = listProperties
            inValue.Body.newFields = newFields
            inValue.Body.updateFields = updateFields
            inValue.Body.deleteFields = deleteFields
            ' listVersion is text, so a numeric version must be converted by the caller. For
            ' example, a version held as the Integer 3 is passed as "3".
            inValue.Body.listVersion = listVersion
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).UpdateList(inValue)
            ' The result element is passed back unread. Whether the change was accepted has to be
            ' judged from this element, or from an exception thrown by the interface call above.
            Return retVal.Body.UpdateListResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetListCollection. Its request type carries only an
        ''' empty body, so this overload gives a caller little beyond the parameterless wrapper
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetListCollection(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListCollectionRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListCollectionResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetListCollection
            ' This forwards the request unchanged to the channel, which blocks until the reply or
            ' a failure.
            Return MyBase.Channel.GetListCollection(request)
        End Function
        
        ''' <summary>
        ''' The request body carries no arguments but is still created. This way the message always
        ''' has a body object to serialize rather than Nothing.
        ''' </summary>
        Public Function GetListCollection() As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListCollectionRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListCollectionRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListCollectionRequestBody()
            ' With no arguments, what this call returns depends only on the endpoint the client
            ' was constructed with. The same instance always asks the same address.
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListCollectionResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetListCollection(inValue)
            Return retVal.Body.GetListCollectionResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetListItems, public under the contract name and
        ''' overloaded by the seven-argument wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetListItems(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemsRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemsResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetListItems
            ' The caller's request passes through unchanged. Callers that reuse one
            ' GetListItemsRequest across calls get whatever its fields hold at the moment of this
            ' call.
            Return MyBase.Channel.GetListItems(request)
        End Function
        
        ''' <summary>
        ''' All seven arguments map one to one onto the request body. rowLimit travels as a string,
        ''' not a number. query, viewFields and queryOptions are caller-built XML sent unchanged.
        ''' </summary>
        Public Function GetListItems(ByVal listName As String, ByVal viewName As String, ByVal query As System.Xml.Linq.XElement, ByVal viewFields As System.Xml.Linq.XElement, ByVal rowLimit As String, ByVal queryOptions As System.Xml.Linq.XElement, ByVal webID As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemsRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemsRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemsRequestBody()
            inValue.Body.listName = listName
            inValue.Body.viewName = viewName
            ' query, viewFields and queryOptions are all XElement, so the compiler cannot catch
            ' them passed in the wrong order. Each would then be sent in the wrong field.
            inValue.Body.query = query
            inValue.Body.viewFields = viewFields
            ' rowLimit is text. A numeric limit must be converted by the caller, for example the
            ' Integer 100 is passed as "100". Nothing here parses or bounds it.
            inValue.Body.rowLimit = rowLimit
            inValue.Body.queryOptions = queryOptions
            inValue.Body.webID = webID
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemsResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetListItems(inValue)
            ' GetListItemsResult is returned unread. Any paging or continuation data the server
            ' includes must be found in this element by the caller.
            Return retVal.Body.GetListItemsResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetListItemChanges, kept under the contract name
        ''' and overloaded by the four-argument wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetListItemChanges(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetListItemChanges
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.GetListItemChanges(request)
        End Function
        
        ''' <summary>
        ''' since is a string, so producing the right date format is the caller's job. No conversion
        ''' happens here.
        ''' </summary>
        Public Function GetListItemChanges(ByVal listName As String, ByVal viewFields As System.Xml.Linq.XElement, ByVal since As String, ByVal contains As System.Xml.Linq.XElement) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesRequestBody()
            inValue.Body.listName = listName
            inValue.Body.viewFields = viewFields
            inValue.Body.since = since
            ' viewFields and contains are both XElement, so swapping them at a call site still
            ' compiles and sends each in the other field.
            inValue.Body.contains = contains
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetListItemChanges(inValue)
            ' The returned element is handed back unread. This class does not remember anything
            ' from it for a later call.
            Return retVal.Body.GetListItemChangesResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetListItemChangesSinceToken, public under the
        ''' contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetListItemChangesSinceToken(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesSinceTokenRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesSinceTokenResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetListItemChangesSinceToken
            ' This forwards the request unchanged. Nothing in this member reads or stores
            ' changeToken.
            Return MyBase.Channel.GetListItemChangesSinceToken(request)
        End Function
        
        ''' <summary>
        ''' changeToken and rowLimit are strings sent exactly as given. This class keeps no token
        ''' between calls. Incremental reads must store whatever token they use next in the caller
        ''' and pass it back in.
        ''' </summary>
        Public Function GetListItemChangesSinceToken(ByVal listName As String, ByVal viewName As String, ByVal query As System.Xml.Linq.XElement, ByVal viewFields As System.Xml.Linq.XElement, ByVal rowLimit As String, ByVal queryOptions As System.Xml.Linq.XElement, ByVal changeToken As String, ByVal contains As System.Xml.Linq.XElement) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesSinceTokenRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesSinceTokenRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesSinceTokenRequestBody()
            inValue.Body.listName = listName
            inValue.Body.viewName = viewName
            ' This wrapper takes eight arguments, more than any other here. Four of them, query,
            ' viewFields, queryOptions and contains, are XElement, so they must be passed in
            ' exactly this order. A swap compiles and sends each element in the wrong field.
            inValue.Body.query = query
            inValue.Body.viewFields = viewFields
            inValue.Body.rowLimit = rowLimit
            inValue.Body.queryOptions = queryOptions
            ' changeToken goes into the body as the caller's string. Each call starts from
            ' whatever token the caller supplies, since no field of this class holds one.
            inValue.Body.changeToken = changeToken
            inValue.Body.contains = contains
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListItemChangesSinceTokenResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetListItemChangesSinceToken(inValue)
            ' The result element is returned unread. Reading a token for the next call out of it
            ' is the caller's job.
            Return retVal.Body.GetListItemChangesSinceTokenResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for UpdateListItems, public under the contract name
        ''' beside the two-argument wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateListItems(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListItemsRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListItemsResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.UpdateListItems
            ' The batch inside the request goes to the channel in one message, without being split
            ' here.
            Return MyBase.Channel.UpdateListItems(request)
        End Function
        
        ''' <summary>
        ''' The whole batch in updates goes out in one request. The returned element is handed back
        ''' without being inspected. Any outcome per item has to be read from it by the caller,
        ''' since no exception is raised for it here.
        ''' </summary>
        Public Function UpdateListItems(ByVal listName As String, ByVal updates As System.Xml.Linq.XElement) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListItemsRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListItemsRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListItemsRequestBody()
            inValue.Body.listName = listName
            ' updates is placed in the body as given. Its size is not limited here, so a large
            ' batch is bounded only by the binding's message-size settings.
            inValue.Body.updates = updates
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateListItemsResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).UpdateListItems(inValue)
            Return retVal.Body.UpdateListItemsResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for AddDiscussionBoardItem, public under the contract
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddDiscussionBoardItem(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddDiscussionBoardItemRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddDiscussionBoardItemResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.AddDiscussionBoardItem
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.AddDiscussionBoardItem(request)
        End Function
        
        ''' <summary>
        ''' The message bytes go into the body as is. No text encoding or conversion is applied
        ''' here.
        ''' </summary>
        Public Function AddDiscussionBoardItem(ByVal listName As String, ByVal message() As Byte) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddDiscussionBoardItemRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddDiscussionBoardItemRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddDiscussionBoardItemRequestBody()
            inValue.Body.listName = listName
            ' message is a Byte array. A caller holding text must turn it into bytes with a chosen
            ' encoding before calling, because no string overload exists.
            inValue.Body.message = message
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddDiscussionBoardItemResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).AddDiscussionBoardItem(inValue)
            Return retVal.Body.AddDiscussionBoardItemResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetVersionCollection, public under the contract
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetVersionCollection(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetVersionCollectionRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetVersionCollectionResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetVersionCollection
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.GetVersionCollection(request)
        End Function
        
        ''' <summary>
        ''' The IDs are strings named after the contract fields strlistID and strlistItemID. Nothing
        ''' is parsed or validated here.
        ''' </summary>
        Public Function GetVersionCollection(ByVal strlistID As String, ByVal strlistItemID As String, ByVal strFieldName As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetVersionCollectionRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetVersionCollectionRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetVersionCollectionRequestBody()
            inValue.Body.strlistID = strlistID
            inValue.Body.strlistItemID = strlistItemID
            ' All three arguments are strings of the same type. Passing them in another order than
            ' strlistID, strlistItemID, strFieldName compiles and sends them in the wrong fields.
            inValue.Body.strFieldName = strFieldName
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetVersionCollectionResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetVersionCollection(inValue)
            Return retVal.Body.GetVersionCollectionResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for AddAttachment, public under the contract name
        ''' beside the four-argument wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddAttachment(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddAttachmentRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddAttachmentResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.AddAttachment
            ' This forwards the request unchanged. The attachment bytes inside it travel in this
            ' one message.
            Return MyBase.Channel.AddAttachment(request)
        End Function
        
        ''' <summary>
        ''' The attachment is held in memory as one byte array and sent in a single message. Its
        ''' size is therefore bounded by the binding's message-size limits. The server's string
        ''' result is returned unchanged.
        ''' </summary>
        Public Function AddAttachment(ByVal listName As String, ByVal listItemID As String, ByVal fileName As String, ByVal attachment() As Byte) As String
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddAttachmentRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddAttachmentRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddAttachmentRequestBody()
            inValue.Body.listName = listName
            inValue.Body.listItemID = listItemID
            inValue.Body.fileName = fileName
            ' attachment is assigned as given. Neither an empty array nor Nothing is rejected
            ' here.
            inValue.Body.attachment = attachment
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.AddAttachmentResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).AddAttachment(inValue)
            ' The result is a String, not an XElement, so it comes back as plain text from the
            ' response body with no parsing on this side.
            Return retVal.Body.AddAttachmentResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetAttachmentCollection, public under the contract
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAttachmentCollection(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetAttachmentCollectionRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetAttachmentCollectionResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetAttachmentCollection
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.GetAttachmentCollection(request)
        End Function
        
        ''' <summary>
        ''' This sends listName and listItemID, both strings, and returns the result element unread.
        ''' listItemID is text, so a numeric item ID has to be converted by the caller, for example
        ''' 7 becomes "7".
        ''' </summary>
        Public Function GetAttachmentCollection(ByVal listName As String, ByVal listItemID As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetAttachmentCollectionRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetAttachmentCollectionRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetAttachmentCollectionRequestBody()
            inValue.Body.listName = listName
            inValue.Body.listItemID = listItemID
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetAttachmentCollectionResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetAttachmentCollection(inValue)
            Return retVal.Body.GetAttachmentCollectionResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for DeleteAttachment, public under the contract name.
        ''' It returns the DeleteAttachmentResponse, which the Sub wrapper below does not pass on.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteAttachment(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteAttachmentRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteAttachmentResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.DeleteAttachment
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.DeleteAttachment(request)
        End Function
        
        ''' <summary>
        ''' The attachment is identified by url, not by file name. Like DeleteList, this returns
        ''' nothing and reports failure only through an exception.
        ''' </summary>
        Public Sub DeleteAttachment(ByVal listName As String, ByVal listItemID As String, ByVal url As String)
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteAttachmentRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteAttachmentRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteAttachmentRequestBody()
            inValue.Body.listName = listName
            inValue.Body.listItemID = listItemID
            inValue.Body.url = url
            ' This call sends the request. Once it returns without an exception the Sub ends, and
            ' the caller gets no further confirmation.
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteAttachmentResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).DeleteAttachment(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the message-level member for CheckOutFile, public under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckOutFile(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckOutFileRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckOutFileResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.CheckOutFile
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.CheckOutFile(request)
        End Function
        
        ''' <summary>
        ''' checkoutToLocal and lastmodified are strings, not a Boolean and a date, so the caller
        ''' must format them. A false result is returned as is and is never turned into an
        ''' exception.
        ''' </summary>
        Public Function CheckOutFile(ByVal pageUrl As String, ByVal checkoutToLocal As String, ByVal lastmodified As String) As Boolean
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckOutFileRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckOutFileRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckOutFileRequestBody()
            inValue.Body.pageUrl = pageUrl
            inValue.Body.checkoutToLocal = checkoutToLocal
            inValue.Body.lastmodified = lastmodified
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckOutFileResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).CheckOutFile(inValue)
            ' The Boolean result is taken directly from the response body. False reaches the
            ' caller as an ordinary return value, while transport or SOAP failures still come out
            ' of the interface call as exceptions.
            Return retVal.Body.CheckOutFileResult
        End Function
        
        ''' <summary>
        ''' The member implementing ListsSoap.UndoCheckOut is renamed, so UndoCheckOut on the class
        ''' names only the one-string wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListsService_ListsSoap_UndoCheckOut(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UndoCheckOutRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UndoCheckOutResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.UndoCheckOut
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.UndoCheckOut(request)
        End Function
        
        ''' <summary>
        ''' Like GetList and DeleteList, this operation's contract member is renamed, so the wrapper
        ''' reaches it only through the interface cast below.
        ''' </summary>
        Public Function UndoCheckOut(ByVal pageUrl As String) As Boolean
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UndoCheckOutRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UndoCheckOutRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UndoCheckOutRequestBody()
            inValue.Body.pageUrl = pageUrl
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UndoCheckOutResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).UndoCheckOut(inValue)
            ' The Boolean result is returned as received. False does not raise an exception here.
            Return retVal.Body.UndoCheckOutResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for CheckInFile, public under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckInFile(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckInFileRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckInFileResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.CheckInFile
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.CheckInFile(request)
        End Function
        
        ''' <summary>
        ''' CheckinType is a string, so the value the server expects must be formatted by the
        ''' caller. The Boolean result is returned unchanged.
        ''' </summary>
        Public Function CheckInFile(ByVal pageUrl As String, ByVal comment As String, ByVal CheckinType As String) As Boolean
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckInFileRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckInFileRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckInFileRequestBody()
            inValue.Body.pageUrl = pageUrl
            inValue.Body.comment = comment
            ' comment and CheckinType are both strings after pageUrl. Swapping them at a call site
            ' compiles and sends the check-in type as the comment.
            inValue.Body.CheckinType = CheckinType
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CheckInFileResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).CheckInFile(inValue)
            Return retVal.Body.CheckInFileResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetListContentTypes, public under the contract
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetListContentTypes(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypesRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypesResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetListContentTypes
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.GetListContentTypes(request)
        End Function
        
        ''' <summary>
        ''' GetListContentTypes, plural, and GetListContentType, singular, take the same two string
        ''' arguments. Calling the wrong one still compiles, so check the name when editing callers.
        ''' </summary>
        Public Function GetListContentTypes(ByVal listName As String, ByVal contentTypeId As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypesRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypesRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypesRequestBody()
            inValue.Body.listName = listName
            inValue.Body.contentTypeId = contentTypeId
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypesResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetListContentTypes(inValue)
            ' GetListContentTypesResult is returned unread. The caller has to look in it for any
            ' content type details.
            Return retVal.Body.GetListContentTypesResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for GetListContentType, public under the contract name.
        ''' Its request type differs from the plural operation's, so each reaches its own contract
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetListContentType(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypeRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypeResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.GetListContentType
            Return MyBase.Channel.GetListContentType(request)
        End Function
        
        ''' <summary>
        ''' This takes the same two strings as GetListContentTypes. The request is built as a
        ''' GetListContentTypeRequest and the singular result field is returned, so the two wrappers
        ''' differ only in which operation they call.
        ''' </summary>
        Public Function GetListContentType(ByVal listName As String, ByVal contentTypeId As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypeRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypeRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypeRequestBody()
            inValue.Body.listName = listName
            inValue.Body.contentTypeId = contentTypeId
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.GetListContentTypeResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).GetListContentType(inValue)
            Return retVal.Body.GetListContentTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for CreateContentType, public under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateContentType(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CreateContentTypeRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CreateContentTypeResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.CreateContentType
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.CreateContentType(request)
        End Function
        
        ''' <summary>
        ''' Unlike most wrappers here, this returns a String rather than an XElement, taken straight
        ''' from CreateContentTypeResult.
        ''' </summary>
        Public Function CreateContentType(ByVal listName As String, ByVal displayName As String, ByVal parentType As String, ByVal fields As System.Xml.Linq.XElement, ByVal contentTypeProperties As System.Xml.Linq.XElement, ByVal addToView As String) As String
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CreateContentTypeRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CreateContentTypeRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CreateContentTypeRequestBody()
            inValue.Body.listName = listName
            inValue.Body.displayName = displayName
            inValue.Body.parentType = parentType
            inValue.Body.fields = fields
            inValue.Body.contentTypeProperties = contentTypeProperties
            inValue.Body.addToView = addToView
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.CreateContentTypeResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).CreateContentType(inValue)
            ' CreateContentTypeResult is a String. It comes back exactly as the response carried
            ' it, with no parsing here.
            Return retVal.Body.CreateContentTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for UpdateContentType, public under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateContentType(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.UpdateContentType
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.UpdateContentType(request)
        End Function
        
        ''' <summary>
        ''' The three field elements and contentTypeProperties are sent unchanged. addToView is a
        ''' string, not a Boolean.
        ''' </summary>
        Public Function UpdateContentType(ByVal listName As String, ByVal contentTypeId As String, ByVal contentTypeProperties As System.Xml.Linq.XElement, ByVal newFields As System.Xml.Linq.XElement, ByVal updateFields As System.Xml.Linq.XElement, ByVal deleteFields As System.Xml.Linq.XElement, ByVal addToView As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeRequestBody()
            inValue.Body.listName = listName
            inValue.Body.contentTypeId = contentTypeId
            inValue.Body.contentTypeProperties = contentTypeProperties
            inValue.Body.newFields = newFields
            ' newFields, updateFields and deleteFields are three XElement arguments in a row.
            ' Passing them in another order compiles and sends each set of changes in the wrong
            ' field.
            inValue.Body.updateFields = updateFields
            inValue.Body.deleteFields = deleteFields
            inValue.Body.addToView = addToView
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).UpdateContentType(inValue)
            ' The result element is returned unread.
            Return retVal.Body.UpdateContentTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for DeleteContentType, public under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteContentType(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.DeleteContentType
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.DeleteContentType(request)
        End Function
        
        ''' <summary>
        ''' This returns an XElement, whereas the DeleteList and DeleteAttachment wrappers are Subs.
        ''' Whatever the server puts in DeleteContentTypeResult is passed back to the caller.
        ''' </summary>
        Public Function DeleteContentType(ByVal listName As String, ByVal contentTypeId As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeRequestBody()
            inValue.Body.listName = listName
            inValue.Body.contentTypeId = contentTypeId
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).DeleteContentType(inValue)
            Return retVal.Body.DeleteContentTypeResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for UpdateContentTypeXmlDocument, the singular
        ''' operation, public under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateContentTypeXmlDocument(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeXmlDocumentRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeXmlDocumentResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.UpdateContentTypeXmlDocument
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.UpdateContentTypeXmlDocument(request)
        End Function
        
        ''' <summary>
        ''' This targets one content type by contentTypeId and sends newDocument, caller-built XML,
        ''' unchanged. The plural variant below drops contentTypeId.
        ''' </summary>
        Public Function UpdateContentTypeXmlDocument(ByVal listName As String, ByVal contentTypeId As String, ByVal newDocument As System.Xml.Linq.XElement) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeXmlDocumentRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeXmlDocumentRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeXmlDocumentRequestBody()
            inValue.Body.listName = listName
            inValue.Body.contentTypeId = contentTypeId
            inValue.Body.newDocument = newDocument
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypeXmlDocumentResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).UpdateContentTypeXmlDocument(inValue)
            Return retVal.Body.UpdateContentTypeXmlDocumentResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for UpdateContentTypesXmlDocument, the plural
        ''' operation, public under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateContentTypesXmlDocument(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypesXmlDocumentRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypesXmlDocumentResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.UpdateContentTypesXmlDocument
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.UpdateContentTypesXmlDocument(request)
        End Function
        
        ''' <summary>
        ''' The plural UpdateContentTypesXmlDocument takes no contentTypeId, unlike the singular
        ''' UpdateContentTypeXmlDocument above. It applies newDocument at list level, keyed only by
        ''' listName.
        ''' </summary>
        Public Function UpdateContentTypesXmlDocument(ByVal listName As String, ByVal newDocument As System.Xml.Linq.XElement) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypesXmlDocumentRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypesXmlDocumentRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypesXmlDocumentRequestBody()
            inValue.Body.listName = listName
            inValue.Body.newDocument = newDocument
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.UpdateContentTypesXmlDocumentResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).UpdateContentTypesXmlDocument(inValue)
            ' The result element is returned unread.
            Return retVal.Body.UpdateContentTypesXmlDocumentResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for DeleteContentTypeXmlDocument, public under the
        ''' contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteContentTypeXmlDocument(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeXmlDocumentRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeXmlDocumentResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.DeleteContentTypeXmlDocument
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.DeleteContentTypeXmlDocument(request)
        End Function
        
        ''' <summary>
        ''' documentUri identifies which XML document to remove from the content type. It is passed
        ''' through as a string.
        ''' </summary>
        Public Function DeleteContentTypeXmlDocument(ByVal listName As String, ByVal contentTypeId As String, ByVal documentUri As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeXmlDocumentRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeXmlDocumentRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeXmlDocumentRequestBody()
            inValue.Body.listName = listName
            inValue.Body.contentTypeId = contentTypeId
            inValue.Body.documentUri = documentUri
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.DeleteContentTypeXmlDocumentResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).DeleteContentTypeXmlDocument(inValue)
            ' The result element is returned unread. Success has to be judged from it or from an
            ' exception raised by the interface call.
            Return retVal.Body.DeleteContentTypeXmlDocumentResult
        End Function
        
        ''' <summary>
        ''' This is the message-level member for ApplyContentTypeToList, public under the contract
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ApplyContentTypeToList(ByVal request As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ApplyContentTypeToListRequest) As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ApplyContentTypeToListResponse Implements Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap.ApplyContentTypeToList
            ' This forwards the request unchanged to the channel.
            Return MyBase.Channel.ApplyContentTypeToList(request)
        End Function
        
        ''' <summary>
        ''' The argument order differs from the other wrappers here: webUrl comes first and listName
        ''' last. All three are strings, so swapped arguments still compile and are sent in the
        ''' wrong fields.
        ''' </summary>
        Public Function ApplyContentTypeToList(ByVal webUrl As String, ByVal contentTypeId As String, ByVal listName As String) As System.Xml.Linq.XElement
            Dim inValue As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ApplyContentTypeToListRequest = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ApplyContentTypeToListRequest()
            inValue.Body = New Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ApplyContentTypeToListRequestBody()
            inValue.Body.webUrl = webUrl
            inValue.Body.contentTypeId = contentTypeId
            inValue.Body.listName = listName
            Dim retVal As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ApplyContentTypeToListResponse = CType(Me,Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ListsService.ListsSoap).ApplyContentTypeToList(inValue)
            ' The result element is returned unread, like the other XElement-returning wrappers in
            ' this class.
            Return retVal.Body.ApplyContentTypeToListResult
        End Function
    End Class
End Namespace
