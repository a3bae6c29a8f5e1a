Public Class ListsTests
    Private ReadOnly client As ListsService.ListsSoapClient = Site.Lists()

    <Fact>
    Public Sub ListCatalogAndSchemaShowTheListsMade()
        Dim first = Site.NewList(), second = Site.NewList()

        Dim titles = client.GetListCollection().Elements("List").Select(Function(l) l.Attribute("Title").Value)
        Dim schema = client.GetList(first)
        Dim listAndView = client.GetListAndView(second, "")

        Assert.Contains(first, titles)
        Assert.Contains(second, titles)
        Assert.Equal(first, schema.Attribute("Title").Value)
        Assert.Contains("Title", schema.Element("Fields").Elements("Field").Select(Function(f) f.Attribute("Name").Value))
        Assert.Equal(second, listAndView.Element("List").Attribute("Title").Value)
        Assert.Equal("All Items", listAndView.Element("View").Attribute("DisplayName").Value)
    End Sub

    <Fact>
    Public Sub ListMadeFromAFeatureIsChangedAndDeleted()
        Dim title = "List " & Guid.NewGuid().ToString("N"), feature = Guid.NewGuid()

        Dim made = client.AddListFromFeature(title, "Orders", feature, 104)
        Dim results = client.UpdateList(title, <List Description="Paid orders"/>,
                                        <Fields><Method ID="1"><Field Name="Amount" Type="Number"/></Method></Fields>,
                                        Nothing, Nothing, made.Attribute("Version").Value)
        Dim fields = client.GetList(title).Element("Fields").Elements("Field").Select(Function(f) f.Attribute("Name").Value)
        client.DeleteList(title)

        Assert.Equal("Orders", made.Attribute("Description").Value)
        Assert.Equal("104", made.Attribute("ServerTemplate").Value)
        Assert.Equal(feature, Guid.Parse(made.Attribute("FeatureId").Value))
        Assert.Equal("Amount", results.Element("NewFields").Element("Method").Element("Field").Attribute("Name").Value)
        Assert.Equal("Paid orders", results.Element("ListProperties").Attribute("Description").Value)
        Assert.Contains("Amount", fields)
        Assert.DoesNotContain(title, client.GetListCollection().Elements("List").Select(Function(l) l.Attribute("Title").Value))
    End Sub

    <Fact>
    Public Sub ItemsAreMadeChangedAndDeletedInOneBatch()
        Dim list = Site.NewList()

        Dim results = client.UpdateListItems(list,
            <Batch OnError="Continue">
                <Method ID="1" Cmd="New"><Field Name="Title">A</Field></Method>
                <Method ID="2" Cmd="New"><Field Name="Title">B</Field></Method>
                <Method ID="3" Cmd="Update"><Field Name="ID">1</Field><Field Name="Title">A2</Field></Method>
                <Method ID="4" Cmd="Delete"><Field Name="ID">2</Field></Method>
            </Batch>)

        Assert.Equal({"1,New", "2,New", "3,Update", "4,Delete"}, results.Elements("Result").Select(Function(r) r.Attribute("ID").Value))
        Assert.All(results.Elements("Result"), Sub(r) Assert.Equal("0x00000000", r.Element("ErrorCode").Value))
        Assert.Equal({"1=A2"}, Site.Rows(client.GetListItems(list, "", Nothing, Nothing, Nothing, Nothing, Nothing), "Title"))
    End Sub

    <Fact>
    Public Sub ItemsAreReadByQueryFieldsAndPages()
        Dim list = Site.NewList()
        Site.AddItems(list, "x", "y", "x", "x")
        Dim query = <Query><Where><Eq><FieldRef Name="Title"/><Value Type="Text">x</Value></Eq></Where></Query>
        Dim fields = <ViewFields><FieldRef Name="Modified"/></ViewFields>

        Dim first = client.GetListItems(list, "", query, fields, "2", Nothing, Nothing)
        Dim position = first.Elements().Single().Attribute("ListItemCollectionPositionNext").Value
        Dim second = client.GetListItems(list, "", query, fields, "2", <QueryOptions><Paging ListItemCollectionPositionNext=<%= position %>/></QueryOptions>, Nothing)

        Assert.Equal({"1", "3"}, first.Descendants(Site.Row).Select(Function(r) r.Attribute("ows_ID").Value))
        Assert.All(first.Descendants(Site.Row), Sub(r) Assert.NotNull(r.Attribute("ows_Modified")))
        Assert.All(first.Descendants(Site.Row), Sub(r) Assert.Null(r.Attribute("ows_Title")))
        Assert.Equal({"4="}, Site.Rows(second, "Title"))
        Assert.Null(second.Elements().Single().Attribute("ListItemCollectionPositionNext"))
    End Sub

    <Fact>
    Public Sub ChangesAreReadSinceADateAndSinceAToken()
        Dim list = Site.NewList()
        Site.AddItems(list, "A", "B")
        Dim since = DateTime.UtcNow.ToString("o")
        client.UpdateListItems(list, <Batch><Method ID="1" Cmd="Update"><Field Name="ID">1</Field><Field Name="Title">A2</Field></Method></Batch>)

        Dim changed = client.GetListItemChanges(list, <ViewFields><FieldRef Name="Title"/></ViewFields>, since, Nothing)
        Dim all = client.GetListItemChangesSinceToken(list, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        client.UpdateListItems(list, <Batch><Method ID="1" Cmd="Delete"><Field Name="ID">2</Field></Method></Batch>)
        Dim token = all.Element("Changes").Attribute("LastChangeToken").Value
        Dim sinceToken = client.GetListItemChangesSinceToken(list, "", Nothing, Nothing, Nothing, Nothing, token, Nothing)

        Assert.Equal({"1=A2"}, Site.Rows(changed, "Title"))
        Assert.Equal({"1=A2", "2=B"}, Site.Rows(all, "Title"))
        Assert.Empty(sinceToken.Descendants(Site.Row))
        Assert.Equal("2", sinceToken.Element("Changes").Elements("Id").Single(Function(i) i.Attribute("ChangeType").Value = "Delete").Value)
    End Sub

    <Fact>
    Public Sub DiscussionPostTakesItsTitleFromTheSubject()
        Dim list = Site.NewList()

        Dim posted = client.AddDiscussionBoardItem(list, Encoding.UTF8.GetBytes("From: ann@example.org" & vbCrLf & "Subject: Lunch" & vbCrLf & vbCrLf & "At noon?"))

        Assert.Equal({"1=Lunch"}, Site.Rows(posted, "Title"))
    End Sub

    <Fact>
    Public Sub FieldHistoryListsEverySavedValueNewestFirst()
        Dim list = Site.NewList()
        Site.AddItems(list, "draft")
        client.UpdateListItems(list, <Batch><Method ID="1" Cmd="Update"><Field Name="ID">1</Field><Field Name="Title">final</Field></Method></Batch>)

        Dim versions = client.GetVersionCollection(client.GetList(list).Attribute("ID").Value, "1", "Title")

        Assert.Equal({"final", "draft"}, versions.Elements("Version").Select(Function(v) v.Attribute("Title").Value))
    End Sub

    <Fact>
    Public Sub AttachmentIsAddedListedAndDeleted()
        Dim list = Site.NewList()
        Site.AddItems(list, "with file")

        Dim url = client.AddAttachment(list, "1", "notes.txt", Encoding.UTF8.GetBytes("hello"))
        Dim listed = client.GetAttachmentCollection(list, "1").Elements("Attachment").Select(Function(a) a.Value).ToList()
        client.DeleteAttachment(list, "1", url)

        Assert.EndsWith("Lists/" & list & "/Attachments/1/notes.txt", url)
        Assert.Equal({url}, listed)
        Assert.Empty(client.GetAttachmentCollection(list, "1").Elements())
    End Sub

    <Fact>
    Public Sub FileIsCheckedOutOnceAndReleasedOnce()
        Dim page = "Shared Documents/" & Guid.NewGuid().ToString("N"), other = page & "-other"

        Assert.True(client.CheckOutFile(page, "false", Nothing))
        Assert.True(client.CheckOutFile(other, "false", Nothing))
        Assert.False(client.CheckOutFile(page, "false", Nothing))
        Assert.True(client.UndoCheckOut(page))
        Assert.False(client.UndoCheckOut(page))
        Assert.True(client.CheckInFile(other, "done", "1"))
        Assert.False(client.CheckInFile(other, "done", "1"))
    End Sub

    <Fact>
    Public Sub ContentTypeIsMadeReadChangedAppliedAndDeleted()
        Dim list = Site.NewList()

        Dim id = client.CreateContentType(list, "Invoice", "0x01", <Fields>
                                                                       <Method ID="1"><Field Name="Amount" Type="Number"/></Method>
                                                                       <Method ID="2"><Field Name="Tax" Type="Number"/></Method>
                                                                   </Fields>, <ContentType Description="Bills"/>, "TRUE")
        Dim made = client.GetListContentType(list, id)
        client.UpdateContentType(list, id, <ContentType Description="Paid bills"/>, <Fields><Method ID="1"><Field Name="Due" Type="DateTime"/></Method></Fields>,
                                 <Fields><Method ID="2"><Field Name="Amount" Type="Currency"/></Method></Fields>,
                                 <Fields><Method ID="3"><Field Name="Tax"/></Method></Fields>, "TRUE")
        Dim changed = client.GetListContentType(list, id)
        client.ApplyContentTypeToList("", "0x0101", list)
        Dim applied = client.GetListContentTypes(list, Nothing).Elements("ContentType").Select(Function(t) t.Attribute("ID").Value).ToList()
        client.DeleteContentType(list, id)

        Assert.StartsWith("0x0100", id)
        Assert.Equal("Invoice", made.Attribute("Name").Value)
        Assert.Equal("Bills", made.Attribute("Description").Value)
        Assert.Equal("Paid bills", changed.Attribute("Description").Value)
        Assert.Equal({"Amount=Currency", "Due=DateTime"}, changed.Element("Fields").Elements("Field").Select(Function(f) f.Attribute("Name").Value & "=" & f.Attribute("Type").Value))
        Assert.Contains(id, applied)
        Assert.Contains("0x0101", applied)
        Assert.DoesNotContain(id, client.GetListContentTypes(list, Nothing).Elements("ContentType").Select(Function(t) t.Attribute("ID").Value))
    End Sub

    <Fact>
    Public Sub ContentTypeDocumentsAreStoredByNamespaceAndDeleted()
        Dim list = Site.NewList()
        Dim id = client.GetListContentTypes(list, Nothing).Elements("ContentType").First().Attribute("ID").Value

        client.UpdateContentTypeXmlDocument(list, id, <Form xmlns="urn:forms">new</Form>)
        client.UpdateContentTypesXmlDocument(list, <ContentTypes><ContentType ID=<%= id %>><XmlDocuments>
                                                       <XmlDocument NamespaceURI="urn:events"><Receivers/></XmlDocument>
                                                   </XmlDocuments></ContentType></ContentTypes>)
        Dim stored = client.GetListContentType(list, id).Element("XmlDocuments").Elements("XmlDocument").Select(Function(d) d.Attribute("NamespaceURI").Value).ToList()
        client.DeleteContentTypeXmlDocument(list, id, "urn:forms")

        Assert.Equal({"urn:forms", "urn:events"}, stored)
        Assert.Equal({"urn:events"}, client.GetListContentType(list, id).Element("XmlDocuments").Elements("XmlDocument").Select(Function(d) d.Attribute("NamespaceURI").Value))
    End Sub

    <Fact>
    Public Sub SiteFaultsReachTheCallerAsFaultExceptions()
        Dim list = Site.NewList()

        Assert.ThrowsAny(Of FaultException)(Function() client.GetList("No list " & Guid.NewGuid().ToString("N")))
        Dim version = client.GetList(list).Attribute("Version").Value
        client.UpdateList(list, <List Description="first"/>, Nothing, Nothing, Nothing, version)
        Assert.ThrowsAny(Of FaultException)(Function() client.UpdateList(list, <List Description="second"/>, Nothing, Nothing, Nothing, version))
    End Sub

    <Fact>
    Public Sub FailedMethodsReadAsSharePointResults()
        Dim list = Site.NewList()
        client.UpdateList(list, Nothing, <Fields><Method ID="1"><Field Name="Amount" Type="Number"/></Method></Fields>, Nothing, Nothing, "1")

        Dim results = client.UpdateListItems(list,
            <Batch OnError="Continue">
                <Method ID="1" Cmd="Update"><Field Name="ID">99</Field><Field Name="Title">none</Field></Method>
                <Method ID="2" Cmd="New"><Field Name="Amount">ten</Field></Method>
                <Method ID="3" Cmd="New"><Field Name="Amount">10</Field></Method>
            </Batch>)

        Assert.Equal(New SharePointResult() {SharePointResult.ItemDoesNotExist, SharePointResult.InvalidNumber, SharePointResult.Success},
                     results.Elements("Result").Select(Function(r) CType(Convert.ToInt32(r.Element("ErrorCode").Value, 16), SharePointResult)).ToArray())
    End Sub

    <Fact>
    Public Sub BatchThatReturnsOnErrorStopsAtTheFirstFailure()
        Dim list = Site.NewList()

        Dim results = client.UpdateListItems(list,
            <Batch OnError="Return">
                <Method ID="1" Cmd="New"><Field Name="Title">kept</Field></Method>
                <Method ID="2" Cmd="Delete"><Field Name="ID">99</Field></Method>
                <Method ID="3" Cmd="New"><Field Name="Title">never</Field></Method>
            </Batch>)

        Assert.Equal({"1,New", "2,Delete"}, results.Elements("Result").Select(Function(r) r.Attribute("ID").Value))
        Assert.Equal({"1=kept"}, Site.Rows(client.GetListItems(list, "", Nothing, Nothing, Nothing, Nothing, Nothing), "Title"))
    End Sub
End Class
