' Defines the SOAP messages for the SharePoint Views web service's list-view operations as WCF
' message and data contracts. Each operation has a request or response message type whose single
' Body field becomes the whole SOAP body, named after the operation. That field holds a body type
' whose public fields are the operation's parameters, or its result, written in a fixed element
' order. A request body is filled in, wrapped in its request type and serialized by WCF; the reply
' is deserialized into the matching response type, whose body exposes the returned XML as an
' XElement. The types share no state and need no call order; each instance simply carries public
' fields.
Option Strict On
Option Explicit On


Namespace ViewsService
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetViewRequest
        
        ''' <summary>
        ''' GetView request message. Because the contract is unwrapped (IsWrapped False), WCF writes
        ''' no element for this class itself. The Body field becomes the only child of the SOAP
        ''' body, named GetView in the SharePoint SOAP namespace, and the body type's fields appear
        ''' inside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetView", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required here because Visual Basic names are case-insensitive, so the parameter
        ''' Body hides the field Body. Without the qualifier, the assignment would set the parameter
        ''' to itself and leave the field Nothing.
        ''' </summary>
        Public Sub New(ByVal Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetViewResponse
        
        ''' <summary>
        ''' GetView reply message. When the response is read, the SOAP body's GetViewResponse child
        ''' is mapped onto Body. Renaming the Name in the attribute would stop that element from
        ''' being recognized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetViewResponse", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body by reference, so later changes to that object are seen through
        ''' this message. Nothing is accepted without complaint.
        ''' </summary>
        Public Sub New(ByVal Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetViewHtmlRequest
        
        ''' <summary>
        ''' GetViewHtml request message. It is shaped like GetViewRequest, but its body element is
        ''' named GetViewHtml and its body type has a constructor that takes both names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetViewHtml", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the caller's body object, which must carry listName and viewName before the
        ''' message is serialized if they are to be sent.
        ''' </summary>
        Public Sub New(ByVal Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Partial Public Class GetViewHtmlRequestBody
        
        ''' <summary>
        ''' listName is written first (Order 0) and viewName second (Order 1). Because
        ''' EmitDefaultValue is False, a field left as Nothing is omitted from the XML rather than
        ''' sent as an empty or nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public viewName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both parameters in wire order. Either may be Nothing, in which case that element
        ''' is left out of the serialized body.
        ''' </summary>
        Public Sub New(ByVal listName As String, ByVal viewName As String)
            MyBase.New
            Me.listName = listName
            Me.viewName = viewName
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetViewHtmlResponse
        
        ''' <summary>
        ''' GetViewHtml reply message. Its Body is read from the GetViewHtmlResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetViewHtmlResponse", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewHtmlResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class DeleteViewRequest
        
        ''' <summary>
        ''' DeleteView request message. The body element is named DeleteView and carries the list
        ''' and view names from DeleteViewRequestBody.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteView", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an already populated DeleteViewRequestBody. The body type has no parameterized
        ''' constructor, so its fields are set before this call.
        ''' </summary>
        Public Sub New(ByVal Body As Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetViewRequestBody
        
        ''' <summary>
        ''' Body for GetView. Unlike GetViewHtmlRequestBody, it offers only a parameterless
        ''' constructor, so listName and viewName are set by assignment after construction. Order 0
        ''' and 1 put them in that sequence on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public viewName As String
        
        ''' <summary>
        ''' Leaves both names Nothing. A body sent in this state produces an empty GetView element,
        ''' because EmitDefaultValue False drops both members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetViewResponseBody
        
        ''' <summary>
        ''' Receives the GetView result as an XML element. The member is not marked required, so a
        ''' reply without this element leaves the field Nothing; check for Nothing before navigating
        ''' into it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetViewResult As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class GetViewHtmlResponseBody
        
        ''' <summary>
        ''' Holds the XML returned for GetViewHtml. As with the other results, it is Nothing when
        ''' the reply omits the element, since DataMember defaults to not required.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetViewHtmlResult As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class DeleteViewRequestBody
        
        ''' <summary>
        ''' Parameters for DeleteView, in the same order and with the same omission rule as the
        ''' GetView body: listName at Order 0, viewName at Order 1, and Nothing values are not
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public viewName As String
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class DeleteViewResponseBody
        
        ''' <summary>
        ''' DeleteViewResponseBody declares no data members, so its DeleteViewResponse element is
        ''' read as empty and the reply carries no result values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class UpdateViewResponseBody
        
        ''' <summary>
        ''' Result of UpdateView as returned XML. Only a parameterless constructor exists, so
        ''' outside deserialization the field is set by assignment.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateViewResult As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class UpdateViewHtml2ResponseBody
        
        ''' <summary>
        ''' Result of UpdateViewHtml2. It is typed as XElement like the other results, so it is read
        ''' with LINQ to XML rather than as text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateViewHtml2Result As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' DeleteView reply wrapper. Its Body is read from the DeleteViewResponse element, and the body
    ''' type holds no fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DeleteViewResponse
        
        ''' <summary>
        ''' Global. makes the type lookup start at the root namespace instead of the enclosing
        ''' namespaces, so a nested namespace with a matching first segment cannot capture the name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteViewResponse", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same reference assignment as the other wrappers. Me. separates the field from the
        ''' identically named parameter.
        ''' </summary>
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.DeleteViewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' AddView request message. Its Body element is named AddView and carries seven parameters from
    ''' AddViewRequestBody.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AddViewRequest
        
        ''' <summary>
        ''' Serialized as the AddView element directly under the SOAP body, because the message
        ''' contract is unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddView", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameters for AddView, written in Order 0 through 6. The string and XElement members are
    ''' dropped when Nothing, while makeViewDefault is always sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class AddViewRequestBody
        
        ''' <summary>
        ''' Order 0, so this is the first child of the AddView element whenever it is set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public viewName As String
        
        ''' <summary>
        ''' XElement members are serialized as nested markup rather than escaped text. The element
        ''' assigned here appears inside a viewFields wrapper element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public viewFields As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Order 3 places query after viewFields in AddView. UpdateView uses the opposite order,
        ''' because each type's Order values decide element sequence independently.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public query As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' The row limit is passed as an XML element rather than a number, so a limit is supplied
        ''' as a markup fragment inside rowLimit.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public rowLimit As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Plain string at Order 5. The name type is used as is; Visual Basic accepts it as a field
        ''' name here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public type As String
        
        ''' <summary>
        ''' This member has no EmitDefaultValue False, so its element is always written. A False
        ''' value is sent explicitly instead of being omitted the way the Nothing-valued fields are.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public makeViewDefault As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the fields' Order values 0 to 6, which is the order of the elements in
        ''' the request. For example, listName, viewName and makeViewDefault set with the rest
        ''' Nothing produce three child elements, with makeViewDefault last.
        ''' </summary>
        Public Sub New(ByVal listName As String, ByVal viewName As String, ByVal viewFields As System.Xml.Linq.XElement, ByVal query As System.Xml.Linq.XElement, ByVal rowLimit As System.Xml.Linq.XElement, ByVal type As String, ByVal makeViewDefault As Boolean)
            MyBase.New
            Me.listName = listName
            Me.viewName = viewName
            Me.viewFields = viewFields
            Me.query = query
            Me.rowLimit = rowLimit
            Me.type = type
            Me.makeViewDefault = makeViewDefault
        End Sub
    End Class
    
    ''' <summary>
    ''' AddView reply message. Its Body is taken from the AddViewResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AddViewResponse
        
        ''' <summary>
        ''' Read from the AddViewResponse child of the SOAP body. The result inside is exposed by
        ''' AddViewResponseBody.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddViewResponse", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.AddViewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the AddView result. Besides the default constructor, it has one that sets the result
    ''' directly, which is useful when building a response by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class AddViewResponseBody
        
        ''' <summary>
        ''' Nothing when the reply lacks an AddViewResult element, because the member is not
        ''' required.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddViewResult As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given element reference as the result without copying it.
        ''' </summary>
        Public Sub New(ByVal AddViewResult As System.Xml.Linq.XElement)
            MyBase.New
            Me.AddViewResult = AddViewResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetViewCollection request message. Its body needs only a list name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetViewCollectionRequest
        
        ''' <summary>
        ''' Written as the GetViewCollection element directly under the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetViewCollection", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-parameter body for GetViewCollection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class GetViewCollectionRequestBody
        
        ''' <summary>
        ''' This is the only parameter. Left Nothing, it is omitted, and the GetViewCollection
        ''' element is sent with no children.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the list name. Passing Nothing yields the empty element described above.
        ''' </summary>
        Public Sub New(ByVal listName As String)
            MyBase.New
            Me.listName = listName
        End Sub
    End Class
    
    ''' <summary>
    ''' GetViewCollection reply message. Its Body is read from the GetViewCollectionResponse
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetViewCollectionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetViewCollectionResponse", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.GetViewCollectionResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the GetViewCollection result returned by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class GetViewCollectionResponseBody
        
        ''' <summary>
        ''' Returned XML for the whole collection of views. It is Nothing if the element is absent
        ''' from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetViewCollectionResult As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the supplied element as the result.
        ''' </summary>
        Public Sub New(ByVal GetViewCollectionResult As System.Xml.Linq.XElement)
            MyBase.New
            Me.GetViewCollectionResult = GetViewCollectionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateView request message. Its body element is named UpdateView.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateViewRequest
        
        ''' <summary>
        ''' Serialized as the UpdateView element, holding the eight members of UpdateViewRequestBody
        ''' in Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateView", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameters for UpdateView, written in Order 0 through 7. Every member drops out of the XML
    ''' when Nothing, so the request carries only what was set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class UpdateViewRequestBody
        
        ''' <summary>
        ''' Order 0; the list and view names lead the element sequence as in the other bodies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public viewName As String
        
        ''' <summary>
        ''' Order 2 places viewProperties before query and viewFields. The Order values, not the
        ''' field names or declaration position, fix where each element appears.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public viewProperties As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public query As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Order 4. Here viewFields follows query, the reverse of AddViewRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public viewFields As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public aggregations As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' XML fragment written at Order 6, just before rowLimit.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public formats As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Last element (Order 7). Like AddView, the limit is an XML element rather than a number.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public rowLimit As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight parameters in Order sequence 0 to 7. With only listName, viewName and query set,
        ''' the UpdateView element gets three children in that order, and the five Nothing members
        ''' are omitted.
        ''' </summary>
        Public Sub New(ByVal listName As String, ByVal viewName As String, ByVal viewProperties As System.Xml.Linq.XElement, ByVal query As System.Xml.Linq.XElement, ByVal viewFields As System.Xml.Linq.XElement, ByVal aggregations As System.Xml.Linq.XElement, ByVal formats As System.Xml.Linq.XElement, ByVal rowLimit As System.Xml.Linq.XElement)
            MyBase.New
            Me.listName = listName
            Me.viewName = viewName
            Me.viewProperties = viewProperties
            Me.query = query
            Me.viewFields = viewFields
            Me.aggregations = aggregations
            Me.formats = formats
            Me.rowLimit = rowLimit
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateView reply message. Its Body is read from the UpdateViewResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateViewResponse
        
        ''' <summary>
        ''' Maps the UpdateViewResponse element onto UpdateViewResponseBody, whose single result
        ''' field may be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateViewResponse", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateViewHtml request message. It carries fourteen parameters from
    ''' UpdateViewHtmlRequestBody.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateViewHtmlRequest
        
        ''' <summary>
        ''' Written as the UpdateViewHtml element under the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateViewHtml", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameters for UpdateViewHtml, in Order 0 through 13. Nine presentation members come first
    ''' and the query, field, aggregation, format and row-limit members follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class UpdateViewHtmlRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public viewName As String
        
        ''' <summary>
        ''' viewProperties sits at Order 2, matching its position in UpdateViewRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public viewProperties As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Order 3 to 8 are the toolbar and view-section fragments. Each is nested markup inside
        ''' its own named element when set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public toolbar As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public viewHeader As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' XML fragment at Order 5, between viewHeader and viewFooter.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public viewBody As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public viewFooter As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Order 7. Like every XElement member here, it is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public viewEmpty As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Order 8, the last presentation member before query.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public rowLimitExceeded As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Order 9. From here on, the elements match UpdateViewRequestBody's query, viewFields,
        ''' aggregations, formats and rowLimit, shifted up by six positions.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public query As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public viewFields As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public aggregations As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public formats As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' Order 13, the final element of an UpdateViewHtml request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public rowLimit As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 13 exactly. A call that sets only listName, viewName and
        ''' rowLimit sends three children: listName first, viewName second and rowLimit last.
        ''' </summary>
        Public Sub New(ByVal listName As String, ByVal viewName As String, ByVal viewProperties As System.Xml.Linq.XElement, ByVal toolbar As System.Xml.Linq.XElement, ByVal viewHeader As System.Xml.Linq.XElement, ByVal viewBody As System.Xml.Linq.XElement, ByVal viewFooter As System.Xml.Linq.XElement, ByVal viewEmpty As System.Xml.Linq.XElement, ByVal rowLimitExceeded As System.Xml.Linq.XElement, ByVal query As System.Xml.Linq.XElement, ByVal viewFields As System.Xml.Linq.XElement, ByVal aggregations As System.Xml.Linq.XElement, ByVal formats As System.Xml.Linq.XElement, ByVal rowLimit As System.Xml.Linq.XElement)
            MyBase.New
            Me.listName = listName
            Me.viewName = viewName
            Me.viewProperties = viewProperties
            Me.toolbar = toolbar
            Me.viewHeader = viewHeader
            Me.viewBody = viewBody
            Me.viewFooter = viewFooter
            Me.viewEmpty = viewEmpty
            Me.rowLimitExceeded = rowLimitExceeded
            Me.query = query
            Me.viewFields = viewFields
            Me.aggregations = aggregations
            Me.formats = formats
            Me.rowLimit = rowLimit
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateViewHtml reply message. Its Body is read from the UpdateViewHtmlResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateViewHtmlResponse
        
        ''' <summary>
        ''' Maps the UpdateViewHtmlResponse element onto UpdateViewHtmlResponseBody.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateViewHtmlResponse", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtmlResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the UpdateViewHtml result and offers a constructor that sets it directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class UpdateViewHtmlResponseBody
        
        ''' <summary>
        ''' Returned XML for UpdateViewHtml. It is Nothing when absent from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateViewHtmlResult As System.Xml.Linq.XElement
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the supplied result element.
        ''' </summary>
        Public Sub New(ByVal UpdateViewHtmlResult As System.Xml.Linq.XElement)
            MyBase.New
            Me.UpdateViewHtmlResult = UpdateViewHtmlResult
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateViewHtml2 request message. It has the same parameters as UpdateViewHtml plus one
    ''' trailing string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateViewHtml2Request
        
        ''' <summary>
        ''' Written as the UpdateViewHtml2 element under the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateViewHtml2", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameters for UpdateViewHtml2. Members at Order 0 to 13 mirror UpdateViewHtmlRequestBody,
    ''' so the element sequence is identical up to that point.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sharepoint/soap/")>  _
    Public Class UpdateViewHtml2RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public listName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public viewName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public viewProperties As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public toolbar As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public viewHeader As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public viewBody As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public viewFooter As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public viewEmpty As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public rowLimitExceeded As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public query As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public viewFields As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public aggregations As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public formats As System.Xml.Linq.XElement
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public rowLimit As System.Xml.Linq.XElement
        
        ''' <summary>
        ''' This is the one member that UpdateViewHtml2RequestBody adds over
        ''' UpdateViewHtmlRequestBody. It is placed at Order 14, so the other fourteen elements keep
        ''' positions 0 to 13, and it is left out when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public openApplicationExtension As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fifteen parameters in Order sequence 0 to 14. The last one, openApplicationExtension, is
        ''' a string rather than an XElement, so its value is written as text.
        ''' </summary>
        Public Sub New(ByVal listName As String, ByVal viewName As String, ByVal viewProperties As System.Xml.Linq.XElement, ByVal toolbar As System.Xml.Linq.XElement, ByVal viewHeader As System.Xml.Linq.XElement, ByVal viewBody As System.Xml.Linq.XElement, ByVal viewFooter As System.Xml.Linq.XElement, ByVal viewEmpty As System.Xml.Linq.XElement, ByVal rowLimitExceeded As System.Xml.Linq.XElement, ByVal query As System.Xml.Linq.XElement, ByVal viewFields As System.Xml.Linq.XElement, ByVal aggregations As System.Xml.Linq.XElement, ByVal formats As System.Xml.Linq.XElement, ByVal rowLimit As System.Xml.Linq.XElement, ByVal openApplicationExtension As String)
            MyBase.New
            Me.listName = listName
            Me.viewName = viewName
            Me.viewProperties = viewProperties
            Me.toolbar = toolbar
            Me.viewHeader = viewHeader
            Me.viewBody = viewBody
            Me.viewFooter = viewFooter
            Me.viewEmpty = viewEmpty
            Me.rowLimitExceeded = rowLimitExceeded
            Me.query = query
            Me.viewFields = viewFields
            Me.aggregations = aggregations
            Me.formats = formats
            Me.rowLimit = rowLimit
            Me.openApplicationExtension = openApplicationExtension
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateViewHtml2 reply message. Its Body is read from the UpdateViewHtml2Response element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateViewHtml2Response
        
        ''' <summary>
        ''' Maps the UpdateViewHtml2Response element onto the body whose UpdateViewHtml2Result holds
        ''' the returned XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateViewHtml2Response", [Namespace]:="http://schemas.microsoft.com/sharepoint/soap/", Order:=0)>  _
        Public Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body reference. Me. separates the field from the parameter of the same
        ''' name.
        ''' </summary>
        Public Sub New(ByVal Body As Global.Microsoft.Samples.SqlServer.SSIS.SharePointUtility.ViewsService.UpdateViewHtml2ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
End Namespace
