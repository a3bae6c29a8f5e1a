' Four unwrapped WCF message contracts, one request and three responses, for a lists SOAP service,
' each carrying a single body object in its public Body field. Because IsWrapped is false, no
' extra wrapper element is written, and the Body object is serialized as the SOAP body element
' named by its MessageBodyMember attribute. Each class offers an empty constructor and one that
' takes the body.
Option Strict On
Option Explicit On


Namespace ListsService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Friend Class GetListContentTypesResponse
        
        ''' <summary>
        ''' The name given here, not the class name, becomes the SOAP body element; Order 0 matters
        ''' only if more body members are added.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetListContentTypesResponse", Namespace:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As GetListContentTypesResponseBody
        
        ''' <summary>
        ''' Leaves Body as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body reference as is, with no null check.
        ''' </summary>
        Public Sub New(ByVal Body As GetListContentTypesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Friend Class UpdateContentTypeRequest
        
        ''' <summary>
        ''' This outgoing request element is named UpdateContentType, so its name differs from the
        ''' class name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateContentType", Namespace:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As UpdateContentTypeRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other contracts: the body reference is kept unchanged.
        ''' </summary>
        Public Sub New(ByVal Body As UpdateContentTypeRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Friend Class UpdateContentTypesXmlDocumentResponse
        
        ''' <summary>
        ''' The element name and namespace must match what the service sends, or Body stays
        ''' unfilled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateContentTypesXmlDocumentResponse", Namespace:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As UpdateContentTypesXmlDocumentResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateContentTypesXmlDocumentResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Friend Class DeleteContentTypeXmlDocumentResponse
        
        ''' <summary>
        ''' Same unwrapped rule applies: this element is the SOAP body itself.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteContentTypeXmlDocumentResponse", Namespace:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As DeleteContentTypeXmlDocumentResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DeleteContentTypeXmlDocumentResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
End Namespace
