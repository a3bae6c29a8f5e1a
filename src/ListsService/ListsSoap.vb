Imports System.ServiceModel

Namespace ListsService

''' <summary>
''' Friend limits this contract to its own assembly. ConfigurationName must still match the contract
''' attribute of an endpoint in the configuration file.
''' </summary>
<System.ServiceModel.ServiceContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", ConfigurationName:="ListsService.ListsSoap"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Friend Interface ListsSoap

    ''' <summary>
    ''' The request and response types are message contracts from this namespace. Every Action is
    ''' the contract namespace plus the operation name, and ReplyAction "*" leaves the action of the
    ''' reply unchecked.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetList", ReplyAction:="*")> _
    Function GetList(ByVal request As GetListRequest) As GetListResponse

    ''' <summary>
    ''' GetListAndView has its own request and response types even though its name starts like
    ''' GetList. The service matches calls by this Action URI, so renaming the method alone leaves
    ''' what goes over the wire unchanged.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetListAndView", ReplyAction:="*")> _
    Function GetListAndView(ByVal request As GetListAndViewRequest) As GetListAndViewResponse

    ''' <summary>
    ''' DeleteList still returns a response message, like every operation here. The caller therefore
    ''' waits for the reply, and a SOAP fault from the service comes back as an exception from this
    ''' call, not as a return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/DeleteList", ReplyAction:="*")> _
    Function DeleteList(ByVal request As DeleteListRequest) As DeleteListResponse

    ''' <summary>
    ''' AddList and AddListFromFeature post to different action URIs. Each method accepts only its
    ''' own message contract, so passing the request meant for the other one fails at compile time.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/AddList", ReplyAction:="*")> _
    Function AddList(ByVal request As AddListRequest) As AddListResponse

    ''' <summary>
    ''' The compiler does not check this Action string. A misspelling, including a change of case,
    ''' shows up only when the call is made at run time.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/AddListFromFeature", ReplyAction:="*")> _
    Function AddListFromFeature(ByVal request As AddListFromFeatureRequest) As AddListFromFeatureResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateList", ReplyAction:="*")> _
    Function UpdateList(ByVal request As UpdateListRequest) As UpdateListResponse

    ''' <summary>
    ''' GetListCollection takes a request object like all the others. Every operation in this
    ''' interface has exactly one message-contract argument and returns one message-contract result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetListCollection", ReplyAction:="*")> _
    Function GetListCollection(ByVal request As GetListCollectionRequest) As GetListCollectionResponse

    ''' <summary>
    ''' The items come back wrapped in GetListItemsResponse, so callers read them from that object's
    ''' members rather than from a direct return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetListItems", ReplyAction:="*")> _
    Function GetListItems(ByVal request As GetListItemsRequest) As GetListItemsResponse

    ''' <summary>
    ''' This is a separate action from GetListItemChangesSinceToken below, so the two request types
    ''' are not interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetListItemChanges", ReplyAction:="*")> _
    Function GetListItemChanges(ByVal request As GetListItemChangesRequest) As GetListItemChangesResponse

    ''' <summary>
    ''' This Action differs from the one above only by the SinceToken suffix. When editing either
    ''' string, check that both stay distinct.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetListItemChangesSinceToken", ReplyAction:="*")> _
    Function GetListItemChangesSinceToken(ByVal request As GetListItemChangesSinceTokenRequest) As GetListItemChangesSinceTokenResponse

    ''' <summary>
    ''' Nothing on this attribute, such as IsOneWay, differs from the read operations.
    ''' UpdateListItems is still a request-reply call whose response must arrive before it returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateListItems", ReplyAction:="*")> _
    Function UpdateListItems(ByVal request As UpdateListItemsRequest) As UpdateListItemsResponse

    ''' <summary>
    ''' When you add an operation by copying a line like this one, change the Action as well. WCF
    ''' refuses to build a contract description in which two operations share the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/AddDiscussionBoardItem", ReplyAction:="*")> _
    Function AddDiscussionBoardItem(ByVal request As AddDiscussionBoardItemRequest) As AddDiscussionBoardItemResponse

    ''' <summary>
    ''' The contract declares no asynchronous variant of GetVersionCollection, so the calling thread
    ''' waits until the response has been read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetVersionCollection", ReplyAction:="*")> _
    Function GetVersionCollection(ByVal request As GetVersionCollectionRequest) As GetVersionCollectionResponse

    ''' <summary>
    ''' AddAttachment, GetAttachmentCollection and DeleteAttachment each post to their own action.
    ''' No shared request type links them, so each call is built on its own.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/AddAttachment", ReplyAction:="*")> _
    Function AddAttachment(ByVal request As AddAttachmentRequest) As AddAttachmentResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetAttachmentCollection", ReplyAction:="*")> _
    Function GetAttachmentCollection(ByVal request As GetAttachmentCollectionRequest) As GetAttachmentCollectionResponse

    ''' <summary>
    ''' DeleteAttachment returns a response message, so a failure on the service side reaches the
    ''' caller as an exception from this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/DeleteAttachment", ReplyAction:="*")> _
    Function DeleteAttachment(ByVal request As DeleteAttachmentRequest) As DeleteAttachmentResponse

    ''' <summary>
    ''' Check-out, undo and check-in are three independent calls, and this contract keeps no state
    ''' between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/CheckOutFile", ReplyAction:="*")> _
    Function CheckOutFile(ByVal request As CheckOutFileRequest) As CheckOutFileResponse

    ''' <summary>
    ''' The service tells operations apart by Action, not by where they are declared, so the order
    ''' of methods in this interface has no effect on dispatch.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UndoCheckOut", ReplyAction:="*")> _
    Function UndoCheckOut(ByVal request As UndoCheckOutRequest) As UndoCheckOutResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/CheckInFile", ReplyAction:="*")> _
    Function CheckInFile(ByVal request As CheckInFileRequest) As CheckInFileResponse

    ''' <summary>
    ''' GetListContentTypes and GetListContentType differ only by one letter but are separate
    ''' actions with separate request types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetListContentTypes", ReplyAction:="*")> _
    Function GetListContentTypes(ByVal request As GetListContentTypesRequest) As GetListContentTypesResponse

    ''' <summary>
    ''' The compiler checks the request type but not this Action string, so the missing trailing s
    ''' has to be compared by eye when editing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/GetListContentType", ReplyAction:="*")> _
    Function GetListContentType(ByVal request As GetListContentTypeRequest) As GetListContentTypeResponse

    ''' <summary>
    ''' CreateContentType, UpdateContentType and DeleteContentType act on a content type through
    ''' three separate actions, each with its own message pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/CreateContentType", ReplyAction:="*")> _
    Function CreateContentType(ByVal request As CreateContentTypeRequest) As CreateContentTypeResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateContentType", ReplyAction:="*")> _
    Function UpdateContentType(ByVal request As UpdateContentTypeRequest) As UpdateContentTypeResponse

    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/DeleteContentType", ReplyAction:="*")> _
    Function DeleteContentType(ByVal request As DeleteContentTypeRequest) As DeleteContentTypeResponse

    ''' <summary>
    ''' UpdateContentTypeXmlDocument and UpdateContentTypesXmlDocument below differ only by the s
    ''' after ContentType, in both the method name and the Action, and they use separate request
    ''' types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateContentTypeXmlDocument", ReplyAction:="*")> _
    Function UpdateContentTypeXmlDocument(ByVal request As UpdateContentTypeXmlDocumentRequest) As UpdateContentTypeXmlDocumentResponse

    ''' <summary>
    ''' A change to the plural request contract does not carry over to the singular one above. The
    ''' two share a naming pattern and nothing else.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/UpdateContentTypesXmlDocument", ReplyAction:="*")> _
    Function UpdateContentTypesXmlDocument(ByVal request As UpdateContentTypesXmlDocumentRequest) As UpdateContentTypesXmlDocumentResponse

    ''' <summary>
    ''' Unlike the update operation above, DeleteContentTypeXmlDocument has no plural counterpart in
    ''' this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/DeleteContentTypeXmlDocument", ReplyAction:="*")> _
    Function DeleteContentTypeXmlDocument(ByVal request As DeleteContentTypeXmlDocumentRequest) As DeleteContentTypeXmlDocumentResponse

    ''' <summary>
    ''' Any operation added after ApplyContentTypeToList needs its own OperationContractAttribute.
    ''' Methods of a service contract interface without it are not exposed as operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://schemas.microsoft.com/sharepoint/soap/ApplyContentTypeToList", ReplyAction:="*")> _
    Function ApplyContentTypeToList(ByVal request As ApplyContentTypeToListRequest) As ApplyContentTypeToListResponse
End Interface
End Namespace
