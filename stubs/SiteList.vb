' A stand-in for a SharePoint site: one list of the site, with its fields, items, views, content
' types and change log.
Friend Class SiteList
    Private Shared ReadOnly Rs As XNamespace = "urn:schemas-microsoft-com:rowset"
    Private Shared ReadOnly Z As XNamespace = "#RowsetSchema"
    Private Shared ReadOnly HtmlParts As String() = {"Toolbar", "ViewHeader", "ViewBody", "ViewFooter", "ViewEmpty", "RowLimitExceeded"}

    Public ReadOnly Info As XElement
    Public ReadOnly Items As New List(Of ListItem)()
    Public ReadOnly Views As New XElement("Views")
    Public ReadOnly ContentTypes As New XElement("ContentTypes")
    Private ReadOnly Changes As New XElement("Changes")
    Private lastItemId As Integer

    Public Sub New(title As String, description As String, templateId As String, featureId As String)
        ' Every list gets only the ID, Title and Modified fields, whatever templateID says. A
        ' SharePoint list also carries fields from its template, such as Created, Author and
        ' Editor.
        Info = New XElement("List", New XAttribute("ID", "{" & Guid.NewGuid().ToString().ToUpperInvariant() & "}"),
            New XAttribute("Title", title), New XAttribute("Description", If(description, "")),
            New XAttribute("ServerTemplate", templateId), New XAttribute("Version", 1),
            New XElement("Fields", Field("ID", "Counter"), Field("Title", "Text"), Field("Modified", "DateTime")))
        Info.SetAttributeValue("FeatureId", featureId)
        Dim allItems = NewView("All Items", "HTML")
        allItems.Element("ViewFields").Add(New XElement("FieldRef", New XAttribute("Name", "ID")), New XElement("FieldRef", New XAttribute("Name", "Title")))
        Views.Add(allItems)
        MakeDefault(allItems)
        Dim item = ContentType("0x0100" & Guid.NewGuid().ToString("N").ToUpperInvariant(), "Item")
        item.Element("Fields").Add(Field("Title", "Text"))
        ContentTypes.Add(item)
    End Sub

    Public ReadOnly Property ID As String
        Get
            Return Info.Attribute("ID").Value
        End Get
    End Property

    Public ReadOnly Property Title As String
        Get
            Return Info.Attribute("Title").Value
        End Get
    End Property

    Private Shared Function Field(name As String, type As String) As XElement
        Return New XElement("Field", New XAttribute("Name", name), New XAttribute("DisplayName", name), New XAttribute("Type", type))
    End Function

    Public Shared Function ContentType(id As String, name As String) As XElement
        Return New XElement("ContentType", New XAttribute("ID", id), New XAttribute("Name", name),
                            New XAttribute("Description", ""), New XElement("Fields"), New XElement("XmlDocuments"))
    End Function

    Public Shared Function NewView(displayName As String, type As String) As XElement
        Return New XElement("View", New XAttribute("Name", "{" & Guid.NewGuid().ToString().ToUpperInvariant() & "}"),
            New XAttribute("DisplayName", displayName), New XAttribute("Type", type),
            New XElement("Query"), New XElement("ViewFields"), New XElement("RowLimit", 100))
    End Function

    Public Shared Sub SetAttributes(target As XElement, source As XElement)
        If source Is Nothing Then Return
        For Each attribute In source.Attributes()
            target.SetAttributeValue(attribute.Name, attribute.Value)
        Next
    End Sub

    ' Adds, updates or deletes (kind is newFields, updateFields or deleteFields) the fields of
    ' <Fields><Method ID><Field Name/></Method></Fields> and answers a Method result for each.
    Public Shared Function ChangeFields(fields As XElement, kind As String, methods As XElement) As XElement
        Dim answer = New XElement(Char.ToUpperInvariant(kind(0)) & kind.Substring(1))
        If methods Is Nothing Then Return answer
        For Each method In methods.Elements("Method")
            Dim given = method.Element("Field")
            Dim existing = fields.Elements("Field").FirstOrDefault(Function(f) f.Attribute("Name").Value = given.Attribute("Name").Value)
            Select Case kind
                Case "newFields"
                    existing = New XElement(given)
                    fields.Add(existing)
                Case "updateFields"
                    SetAttributes(existing, given)
                Case Else
                    existing?.Remove()
            End Select
            answer.Add(New XElement("Method", method.Attribute("ID"), New XElement("ErrorCode", "0x00000000"), If(existing, given)))
        Next
        Return answer
    End Function

    Public Shared Sub StoreDocument(contentType As XElement, namespaceUri As String, document As XElement)
        Dim documents = contentType.Element("XmlDocuments")
        documents.Elements("XmlDocument").Where(Function(d) d.Attribute("NamespaceURI").Value = namespaceUri).Remove()
        documents.Add(New XElement("XmlDocument", New XAttribute("NamespaceURI", namespaceUri), document))
    End Sub

    Public Shared Function WithoutHtml(view As XElement) As XElement
        Dim copy = New XElement(view)
        copy.Elements().Where(Function(part) HtmlParts.Contains(part.Name.LocalName)).Remove()
        Return copy
    End Function

    Public Function Schema() As XElement
        Return New XElement(Info.Name, Info.Attributes(), New XAttribute("ItemCount", Items.Count), Info.Elements())
    End Function

    Public Function Update(properties As XElement, newFields As XElement, updateFields As XElement, deleteFields As XElement,
                           listVersion As String) As XElement
        If listVersion <> Info.Attribute("Version").Value Then
            Throw New SiteFault("The list has been changed since version " & listVersion & " was read.", "0x81020015")
        End If
        SetAttributes(Info, properties)
        Dim fields = Info.Element("Fields")
        Dim answer = New XElement("Results", ChangeFields(fields, "newFields", newFields),
            ChangeFields(fields, "updateFields", updateFields), ChangeFields(fields, "deleteFields", deleteFields))
        Info.SetAttributeValue("Version", CInt(Info.Attribute("Version").Value) + 1)
        answer.Add(New XElement("ListProperties", Info.Attributes()))
        Return answer
    End Function

    Public Function FindView(name As String) As XElement
        Dim found = Views.Elements().FirstOrDefault(Function(v) If(String.IsNullOrEmpty(name), v.Attribute("DefaultView") IsNot Nothing,
            String.Equals(v.Attribute("Name").Value, name, StringComparison.OrdinalIgnoreCase) OrElse
            String.Equals(v.Attribute("DisplayName").Value, name, StringComparison.OrdinalIgnoreCase)))
        If found Is Nothing Then Throw New SiteFault("View does not exist: " & name)
        Return found
    End Function

    Public Sub MakeDefault(view As XElement)
        For Each other In Views.Elements()
            other.SetAttributeValue("DefaultView", Nothing)
        Next
        view.SetAttributeValue("DefaultView", "TRUE")
    End Sub

    Public Function FindContentType(id As String) As XElement
        Dim found = ContentTypes.Elements().FirstOrDefault(Function(t) String.Equals(t.Attribute("ID").Value, id, StringComparison.OrdinalIgnoreCase))
        If found Is Nothing Then Throw New SiteFault("Content type does not exist: " & id)
        Return found
    End Function

    Public Function FindItem(id As String) As ListItem
        Dim found = Items.FirstOrDefault(Function(i) i.ID = id)
        If found Is Nothing Then Throw New SiteFault("Item does not exist: " & id, "0x81020016")
        Return found
    End Function

    ' The <listitems> answer: the rows of the items given that the query keeps, with the fields that
    ' the call or else the view names, at most rowLimit of them from the paging position on.
    Public Function Query(viewName As String, where As XElement, viewFields As XElement, rowLimit As String,
                          queryOptions As XElement, candidates As IEnumerable(Of ListItem), changes As XElement) As XElement
        Dim view = FindView(viewName)
        If viewFields Is Nothing OrElse Not viewFields.Elements("FieldRef").Any() Then viewFields = view.Element("ViewFields")
        Dim names = viewFields.Elements("FieldRef").Select(Function(f) f.Attribute("Name").Value).ToList()
        ' Only a lone <Eq> directly under <Where> filters the rows. SharePoint's CAML also takes
        ' <And>, <Or>, <Neq>, <Gt> and others, but any of these leaves Eq unfound here, so every
        ' candidate is kept.
        candidates = Matching(candidates, where?.Element("Where")?.Element("Eq"), Function(value, wanted) value = wanted)
        Dim position = queryOptions?.Element("Paging")?.Attribute("ListItemCollectionPositionNext")?.Value
        If position IsNot Nothing Then
            Dim after = CInt(position.Substring(position.IndexOf("p_ID=") + 5))
            candidates = candidates.Where(Function(i) i.ID > after)
        End If
        Dim limit = CInt(If(String.IsNullOrEmpty(rowLimit), view.Element("RowLimit").Value, rowLimit))
        Dim page = candidates.Take(limit).ToList()
        Dim data = New XElement(Rs + "data", New XAttribute("ItemCount", page.Count), page.Select(Function(i) Row(i, names)))
        If candidates.Count() > limit Then data.SetAttributeValue("ListItemCollectionPositionNext", "Paged=TRUE&p_ID=" & page.Last().ID)
        Return New XElement("listitems", New XAttribute(XNamespace.Xmlns + "rs", Rs), New XAttribute(XNamespace.Xmlns + "z", Z), changes, data)
    End Function

    ' The items whose field, that <Eq> or <Contains> names by a FieldRef, holds a value that fits its
    ' <Value>; all of them where the condition is Nothing.
    Public Shared Function Matching(candidates As IEnumerable(Of ListItem), condition As XElement,
                                    fits As Func(Of String, String, Boolean)) As IEnumerable(Of ListItem)
        If condition Is Nothing Then Return candidates
        Dim name = condition.Element("FieldRef").Attribute("Name").Value
        Return candidates.Where(Function(i) i.Values.ContainsKey(name) AndAlso fits(i.Values(name), condition.Element("Value").Value))
    End Function

    ' With no token, all items; with one, the items changed since and the items deleted since.
    Public Function ChangesSince(token As String, viewName As String, where As XElement, viewFields As XElement,
                                 rowLimit As String, queryOptions As XElement, contains As XElement) As XElement
        ' The change token here is a plain count of the entries in the change log, so "3" skips
        ' the first three changes. SharePoint's change tokens are semicolon-separated strings, and
        ' CInt fails on them.
        Dim since = If(String.IsNullOrEmpty(token), Changes.Elements(), Changes.Elements().Skip(CInt(token)))
        Dim changedIds = since.Select(Function(c) CInt(c.Value)).ToList()
        Dim answer = New XElement("Changes", New XAttribute("LastChangeToken", Changes.Elements().Count()))
        If Not String.IsNullOrEmpty(token) Then answer.Add(since.Where(Function(c) c.Attribute("ChangeType").Value = "Delete"))
        Dim changed = If(String.IsNullOrEmpty(token), Items, Items.Where(Function(i) changedIds.Contains(i.ID)))
        Return Query(viewName, where, viewFields, rowLimit, queryOptions, Matching(changed, contains, Function(value, part) value.Contains(part)), answer)
    End Function

    Private Shared Function Row(item As ListItem, names As IEnumerable(Of String)) As XElement
        Dim answer = New XElement(Z + "row", New XAttribute("ows_ID", item.ID))
        For Each name In names.Where(Function(n) n <> "ID" AndAlso item.Values.ContainsKey(n))
            answer.SetAttributeValue("ows_" & XmlConvert.EncodeLocalName(name), item.Values(name))
        Next
        Return answer
    End Function

    ' Carries out a <Batch OnError><Method ID Cmd><Field Name>value</Field></Method></Batch>.
    Public Function UpdateItems(batch As XElement) As XElement
        Dim answer = New XElement("Results")
        For Each method In batch.Elements("Method")
            Dim cmd = method.Attribute("Cmd").Value
            Dim values = method.Elements("Field").ToDictionary(Function(f) f.Attribute("Name").Value, Function(f) f.Value)
            Dim result = New XElement("Result", New XAttribute("ID", method.Attribute("ID").Value & "," & cmd))
            Dim failure = If(cmd = "New", Nothing, Missing(values))
            If failure Is Nothing AndAlso cmd <> "Delete" Then failure = Invalid(values)
            If failure IsNot Nothing Then
                result.Add(failure)
            Else
                Dim item = Apply(cmd, values)
                result.Add(New XElement("ErrorCode", "0x00000000"))
                If item IsNot Nothing Then result.Add(Row(item, item.Values.Keys))
            End If
            answer.Add(result)
            If failure IsNot Nothing AndAlso batch.Attribute("OnError")?.Value = "Return" Then Exit For
        Next
        Return answer
    End Function

    ' Makes the item of a mail message: its Subject header becomes Title, what follows the headers Body.
    Public Function AddDiscussion(message As String) As XElement
        Dim text = message.Replace(vbCrLf, vbLf)
        Dim split = text.IndexOf(vbLf & vbLf)
        Dim headers = If(split < 0, text, text.Substring(0, split)).Split(CChar(vbLf))
        Dim subject = headers.FirstOrDefault(Function(h) h.StartsWith("Subject:", StringComparison.OrdinalIgnoreCase))
        Dim values As New Dictionary(Of String, String) From {
            {"Title", If(subject?.Substring(8).Trim(), "")}, {"Body", If(split < 0, "", text.Substring(split + 2))}}
        Dim item = Apply("New", values)
        Return Query(Nothing, Nothing, Nothing, Nothing, Nothing, {item}, Nothing)
    End Function

    Private Function Missing(values As Dictionary(Of String, String)) As XElement()
        Dim id As String = Nothing
        If values.TryGetValue("ID", id) AndAlso Items.Any(Function(i) i.ID.ToString() = id) Then Return Nothing
        Return Failure("0x81020016", "Item does not exist: " & id)
    End Function

    Private Function Invalid(values As Dictionary(Of String, String)) As XElement()
        For Each pair In values
            Dim type = Info.Element("Fields").Elements("Field").FirstOrDefault(Function(f) f.Attribute("Name").Value = pair.Key)?.Attribute("Type")?.Value
            Dim number As Double, stamp As DateTime
            If type = "Number" AndAlso Not Double.TryParse(pair.Value, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then
                Return Failure("0x8102001A", pair.Key & " is no number: " & pair.Value)
            ElseIf type = "DateTime" AndAlso Not DateTime.TryParse(pair.Value, CultureInfo.InvariantCulture, DateTimeStyles.None, stamp) Then
                Return Failure("0x8102001C", pair.Key & " is no date: " & pair.Value)
            ElseIf type = "Boolean" AndAlso Not {"0", "1", "TRUE", "FALSE"}.Contains(pair.Value.ToUpperInvariant()) Then
                Return Failure("0x8102001F", pair.Key & " is no boolean: " & pair.Value)
            End If
        Next
        Return Nothing
    End Function

    Private Shared Function Failure(code As String, text As String) As XElement()
        Return {New XElement("ErrorCode", code), New XElement("ErrorText", text)}
    End Function

    ' Makes, changes or deletes the item, and writes the change into the log and its history.
    ' Answers the item, or Nothing when it was deleted.
    Private Function Apply(cmd As String, values As Dictionary(Of String, String)) As ListItem
        Dim item As ListItem
        If cmd = "New" Then
            lastItemId += 1
            item = New ListItem(lastItemId)
            Items.Add(item)
        Else
            item = FindItem(values("ID"))
        End If
        Changes.Add(New XElement("Id", New XAttribute("ChangeType", cmd), item.ID))
        If cmd = "Delete" Then
            Items.Remove(item)
            Return Nothing
        End If
        item.Modified = DateTime.UtcNow
        Dim stamp = item.Modified.ToString("o", CultureInfo.InvariantCulture)
        item.Values("Modified") = stamp
        For Each pair In values.Where(Function(p) p.Key <> "ID")
            item.Values(pair.Key) = pair.Value
            ' Every change to a field adds a Version entry, whatever the list's settings.
            ' SharePoint keeps versions only where versioning is enabled on the list.
            item.History.Add(New XElement("Version", New XAttribute(XmlConvert.EncodeLocalName(pair.Key), pair.Value),
                                          If(pair.Key = "Modified", Nothing, New XAttribute("Modified", stamp))))
        Next
        Return item
    End Function
End Class

' A stand-in for a SharePoint site: one item of a list.
Friend Class ListItem
    Public ReadOnly ID As Integer
    Public ReadOnly Values As New Dictionary(Of String, String)()
    Public ReadOnly History As New XElement("History")
    Public ReadOnly Attachments As New Dictionary(Of String, Byte())()
    Public Modified As DateTime

    Public Sub New(id As Integer)
        Me.ID = id
        Values("ID") = id.ToString(CultureInfo.InvariantCulture)
    End Sub
End Class
