' A stand-in for a SharePoint site: one site kept in memory, answering the SOAP 1.1 calls that the
' library's clients send to _vti_bin/Lists.asmx and _vti_bin/Views.asmx. It starts empty and
' computes every answer from what it holds and what it was sent.
Public Class SharePointSite
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.microsoft.com/sharepoint/soap/"
    Private Shared ReadOnly Envelope As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ' Mono's WCF client reads the first element of a fault's detail as an ExceptionDetail, so the
    ' detail starts with one; the site's own errorstring and errorcode follow it.
    Private Shared ReadOnly Wcf As XNamespace = "http://schemas.datacontract.org/2004/07/System.ServiceModel"
    Private Shared ReadOnly SiteContentTypes As XElement() = {
        SiteList.ContentType("0x01", "Item"), SiteList.ContentType("0x0101", "Document")}

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly lists As New List(Of SiteList)()
    Private ReadOnly checkedOut As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(prefix As String)
        listener.Prefixes.Add(prefix)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Try
                Answer(listener.GetContext())
            Catch ex As Exception
                ' The listener was stopped, or the caller went away before the answer was written.
            End Try
        End While
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim url = context.Request.Url.GetLeftPart(UriPartial.Path)
        Dim response = context.Response
        ' Both endpoints lead to the same Carry, so a Lists operation posted to Views.asmx is
        ' carried out as well. In SharePoint, each .asmx answers only its own operations.
        If Not url.EndsWith("Lists.asmx", StringComparison.OrdinalIgnoreCase) AndAlso
           Not url.EndsWith("Views.asmx", StringComparison.OrdinalIgnoreCase) Then
            response.StatusCode = 404
            response.Close()
            Return
        End If
        Dim content As XElement
        Try
            Dim request = XDocument.Load(context.Request.InputStream).Root.Element(Envelope + "Body").Elements().First()
            ' The operation is taken from the first element of the body, and the SOAPAction header
            ' is never read. ASP.NET web services dispatch on SOAPAction by default.
            Dim op = request.Name.LocalName
            Dim result As Object
            SyncLock lists
                ' Every path in front of _vti_bin/ shares the one set of lists, so
                ' /a/_vti_bin/Lists.asmx and /b/_vti_bin/Lists.asmx see the same lists, whereas
                ' SharePoint gives each site its own. Here the path only goes into attachment
                ' URLs.
                result = Carry(op, request, url.Substring(0, url.LastIndexOf("_vti_bin/", StringComparison.OrdinalIgnoreCase)))
            End SyncLock
            content = New XElement(Soap + (op & "Response"))
            If result IsNot Nothing Then content.Add(New XElement(Soap + (op & "Result"), result))
        Catch ex As Exception
            response.StatusCode = 500
            Dim code = If(TypeOf ex Is SiteFault, DirectCast(ex, SiteFault).Code, "0x80004005")
            content = New XElement(Envelope + "Fault",
                New XElement("faultcode", "soap:Server"),
                New XElement("faultstring", ex.Message),
                New XElement("detail", New XElement(Wcf + "ExceptionDetail", New XElement(Wcf + "Message", ex.Message)),
                             New XElement(Soap + "errorstring", ex.Message), New XElement(Soap + "errorcode", code)))
        End Try
        Dim answerXml = New XElement(Envelope + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Envelope),
                                     New XElement(Envelope + "Body", content))
        Dim bytes = New UTF8Encoding(False).GetBytes(answerXml.ToString(SaveOptions.DisableFormatting))
        response.ContentType = "text/xml; charset=utf-8"
        response.ContentLength64 = bytes.Length
        response.OutputStream.Write(bytes, 0, bytes.Length)
        response.Close()
    End Sub

    ' The text of a request member, or Nothing where the caller left it out.
    Private Shared Function Text(request As XElement, name As String) As String
        Return request.Element(Soap + name)?.Value
    End Function

    ' The element that an XElement request member wraps, or Nothing.
    Private Shared Function Xml(request As XElement, name As String) As XElement
        Return request.Element(Soap + name)?.Elements().FirstOrDefault()
    End Function

    Private Function FindList(name As String) As SiteList
        Dim found = lists.FirstOrDefault(Function(l) String.Equals(l.Title, name, StringComparison.OrdinalIgnoreCase) OrElse
                                                      String.Equals(l.ID, name, StringComparison.OrdinalIgnoreCase))
        If found Is Nothing Then Throw New SiteFault("List does not exist: " & name)
        Return found
    End Function

    Private Function NewList(request As XElement, featureId As String) As XElement
        Dim title = Text(request, "listName")
        If lists.Any(Function(l) String.Equals(l.Title, title, StringComparison.OrdinalIgnoreCase)) Then
            Throw New SiteFault("A list with the title " & title & " exists already.", "0x81020012")
        End If
        Dim list As New SiteList(title, Text(request, "description"), Text(request, "templateID"), featureId)
        lists.Add(list)
        Return list.Schema()
    End Function

    ' Carries out one operation and gives its result: an XElement, a String, a Boolean, or Nothing
    ' for an operation that answers none. siteUrl is the site's address, up to _vti_bin/.
    Private Function Carry(op As String, request As XElement, siteUrl As String) As Object
        Select Case op
            Case "GetListCollection"
                Return New XElement("Lists", lists.Select(Function(l) New XElement("List", l.Info.Attributes(), New XAttribute("ItemCount", l.Items.Count))))
            Case "AddList"
                Return NewList(request, Nothing)
            Case "AddListFromFeature"
                Return NewList(request, Text(request, "featureID"))
            Case "DeleteList"
                lists.Remove(FindList(Text(request, "listName")))
                Return Nothing
            Case "ApplyContentTypeToList"
                Dim id = Text(request, "contentTypeId")
                Dim contentType = SiteContentTypes.FirstOrDefault(Function(t) t.Attribute("ID").Value = id)
                If contentType Is Nothing Then Throw New SiteFault("Content type does not exist: " & id)
                FindList(Text(request, "listName")).ContentTypes.Add(New XElement(contentType))
                Return New XElement("Success")
            Case "CheckOutFile"
                Return checkedOut.Add(Text(request, "pageUrl"))
            Case "UndoCheckOut", "CheckInFile"
                Return checkedOut.Remove(Text(request, "pageUrl"))
        End Select
        Dim list = FindList(If(Text(request, "listName"), Text(request, "strlistID")))
        Select Case op
            Case "GetList"
                Return list.Schema()
            Case "GetListAndView"
                Return New XElement("ListAndView", list.Schema(), list.FindView(Text(request, "viewName")))
            Case "UpdateList"
                Return list.Update(Xml(request, "listProperties"), Xml(request, "newFields"), Xml(request, "updateFields"),
                                   Xml(request, "deleteFields"), Text(request, "listVersion"))
            Case "GetListItems"
                Return list.Query(Text(request, "viewName"), Xml(request, "query"), Xml(request, "viewFields"),
                                  Text(request, "rowLimit"), Xml(request, "queryOptions"), list.Items, Nothing)
            Case "GetListItemChanges"
                Dim since = DateTime.Parse(Text(request, "since"), CultureInfo.InvariantCulture, DateTimeStyles.AdjustToUniversal Or DateTimeStyles.AssumeUniversal)
                Dim changed = list.Items.Where(Function(i) i.Modified >= since)
                Return list.Query(Nothing, Nothing, Xml(request, "viewFields"), Nothing, Nothing,
                                  SiteList.Matching(changed, Xml(request, "contains"), Function(value, part) value.Contains(part)), Nothing)
            Case "GetListItemChangesSinceToken"
                Return list.ChangesSince(Text(request, "changeToken"), Text(request, "viewName"), Xml(request, "query"),
                                         Xml(request, "viewFields"), Text(request, "rowLimit"), Xml(request, "queryOptions"),
                                         Xml(request, "contains"))
            Case "UpdateListItems"
                Return list.UpdateItems(Xml(request, "updates"))
            Case "AddDiscussionBoardItem"
                Return list.AddDiscussion(Encoding.UTF8.GetString(Convert.FromBase64String(Text(request, "message"))))
            Case "GetVersionCollection"
                Dim field = XmlConvert.EncodeLocalName(Text(request, "strFieldName"))
                Return New XElement("Versions", list.FindItem(Text(request, "strlistItemID")).History.Elements().
                                                 Where(Function(v) v.Attribute(field) IsNot Nothing).Reverse())
            Case "AddAttachment"
                Dim item = list.FindItem(Text(request, "listItemID"))
                Dim url = siteUrl & "Lists/" & list.Title & "/Attachments/" & item.ID & "/" & Text(request, "fileName")
                item.Attachments(url) = Convert.FromBase64String(Text(request, "attachment"))
                Return url
            Case "GetAttachmentCollection"
                Return New XElement("Attachments", list.FindItem(Text(request, "listItemID")).Attachments.Keys.
                                                    Select(Function(u) New XElement("Attachment", u)))
            Case "DeleteAttachment"
                If Not list.FindItem(Text(request, "listItemID")).Attachments.Remove(Text(request, "url")) Then
                    Throw New SiteFault("Attachment does not exist: " & Text(request, "url"))
                End If
                Return Nothing
            Case "GetListContentTypes"
                Return New XElement("ContentTypes", list.ContentTypes.Elements().Select(Function(t) New XElement("ContentType", t.Attributes())))
            Case "GetListContentType"
                Return list.FindContentType(Text(request, "contentTypeId"))
            Case "CreateContentType"
                Dim contentType = SiteList.ContentType(Text(request, "parentType") & "00" & Guid.NewGuid().ToString("N").ToUpperInvariant(),
                                                       Text(request, "displayName"))
                contentType.Element("Fields").Add(Xml(request, "fields")?.Descendants("Field"))
                SiteList.SetAttributes(contentType, Xml(request, "contentTypeProperties"))
                list.ContentTypes.Add(contentType)
                Return contentType.Attribute("ID").Value
            Case "UpdateContentType"
                Dim contentType = list.FindContentType(Text(request, "contentTypeId"))
                SiteList.SetAttributes(contentType, Xml(request, "contentTypeProperties"))
                Dim fields = contentType.Element("Fields")
                Return New XElement("Results", SiteList.ChangeFields(fields, "newFields", Xml(request, "newFields")).Elements(),
                    SiteList.ChangeFields(fields, "updateFields", Xml(request, "updateFields")).Elements(),
                    SiteList.ChangeFields(fields, "deleteFields", Xml(request, "deleteFields")).Elements())
            Case "DeleteContentType"
                list.FindContentType(Text(request, "contentTypeId")).Remove()
                Return New XElement("Success")
            Case "UpdateContentTypeXmlDocument"
                Dim document = Xml(request, "newDocument")
                SiteList.StoreDocument(list.FindContentType(Text(request, "contentTypeId")), document.Name.NamespaceName, document)
                Return New XElement("Success")
            Case "UpdateContentTypesXmlDocument"
                For Each given In Xml(request, "newDocument").Elements("ContentType")
                    Dim contentType = list.FindContentType(given.Attribute("ID").Value)
                    For Each document In given.Descendants("XmlDocument")
                        SiteList.StoreDocument(contentType, document.Attribute("NamespaceURI").Value, document.Elements().FirstOrDefault())
                    Next
                Next
                Return New XElement("Success")
            Case "DeleteContentTypeXmlDocument"
                list.FindContentType(Text(request, "contentTypeId")).Element("XmlDocuments").Elements("XmlDocument").
                    Where(Function(d) d.Attribute("NamespaceURI").Value = Text(request, "documentUri")).Remove()
                Return New XElement("Success")
            Case "GetViewCollection"
                Return New XElement("Views", list.Views.Elements().Select(Function(v) New XElement("View", v.Attributes())))
            Case "GetView"
                Return SiteList.WithoutHtml(list.FindView(Text(request, "viewName")))
            Case "GetViewHtml"
                Return list.FindView(Text(request, "viewName"))
            Case "AddView"
                Dim view = SiteList.NewView(Text(request, "viewName"), If(Text(request, "type"), "HTML"))
                SetViewParts(view, request)
                list.Views.Add(view)
                If Boolean.Parse(Text(request, "makeViewDefault")) Then list.MakeDefault(view)
                Return SiteList.WithoutHtml(view)
            Case "UpdateView", "UpdateViewHtml", "UpdateViewHtml2"
                Dim view = list.FindView(Text(request, "viewName"))
                SiteList.SetAttributes(view, Xml(request, "viewProperties"))
                SetViewParts(view, request)
                If op = "UpdateViewHtml2" Then view.SetAttributeValue("OpenApplicationExtension", Text(request, "openApplicationExtension"))
                Return If(op = "UpdateView", SiteList.WithoutHtml(view), view)
            Case "DeleteView"
                list.FindView(Text(request, "viewName")).Remove()
                Return Nothing
        End Select
        Throw New SiteFault("Unknown operation: " & op)
    End Function

    ' Puts each part that a request member gives (query, viewFields, rowLimit, toolbar and the like)
    ' in the view under the member's name (Query, ViewFields, RowLimit, Toolbar), in place of the old.
    Private Shared Sub SetViewParts(view As XElement, request As XElement)
        For Each member In request.Elements().Where(Function(m) m.Name.LocalName <> "viewProperties" AndAlso m.HasElements)
            Dim name = Char.ToUpperInvariant(member.Name.LocalName(0)) & member.Name.LocalName.Substring(1)
            Dim part = member.Elements().First()
            view.Elements(name).Remove()
            view.Add(New XElement(name, part.Attributes(), part.Nodes()))
        Next
    End Sub
End Class

' A request the site can't carry out; it answers it with a SOAP fault.
Friend Class SiteFault
    Inherits Exception

    Public ReadOnly Code As String

    Public Sub New(message As String, Optional code As String = "0x82000006")
        MyBase.New(message)
        Me.Code = code
    End Sub
End Class
