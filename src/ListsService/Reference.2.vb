Namespace ListsService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Friend Class UpdateListItemsResponse
        
        ''' <summary>
        ''' IsWrapped is false, so this member is itself the SOAP body element. Its Name and
        ''' Namespace have to match the element the service returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateListItemsResponse", Namespace:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As UpdateListItemsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As UpdateListItemsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Friend Class AddAttachmentResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue is false, so a Nothing result is left out of the serialized XML rather
        ''' than written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddAttachmentResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddAttachmentResult As String)
            MyBase.New
            Me.AddAttachmentResult = AddAttachmentResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Friend Class DeleteAttachmentRequest
        
        ''' <summary>
        ''' The body element is named after the operation, "DeleteAttachment". With no wrapper, this
        ''' name and namespace are what the service sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteAttachment", Namespace:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As DeleteAttachmentRequestBody
        
        ''' <summary>
        ''' Body stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DeleteAttachmentRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
End Namespace
