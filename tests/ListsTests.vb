''' <summary>
''' Exercises the Lists web service client end to end against lists that most tests make for
''' themselves with GUID titles, so tests never depend on each other's data. Setup goes through the
''' Site helpers and the Views client. Answers are read back with Site.Rows, which turns each row
''' into an "ID=value" string for compact comparison. Several tests chain calls, feeding a version,
''' a change token or a paging position from one answer into the next request.
''' </summary>
Public Class ListsTests
    ''' <summary>
    ''' Site.Lists builds a fresh client for the shared site address, and xUnit makes a new class
    ''' instance for each test, so each test gets its own client.
    ''' </summary>
    Private ReadOnly client As ListsService.ListsSoapClient = Site.Lists()

    <Fact>
    Public Sub ListCatalogAndSchemaShowTheListsMade()
        ' The first list is made directly through AddList so its description and template can be
        ' checked; the second comes from Site.NewList so it can carry a view.
        Dim first = "List " & Guid.NewGuid().ToString("N"), second = Site.NewList()
        client.AddList(first, "Team tasks", 107)
        ' The view named Late lets GetListAndView find the second list by view display name;
        ' Nothing is passed for the view fields, the query and the row limit.
        Site.Views().AddView(second, "Late", Nothing, Nothing, Nothing, "HTML", False)

        ' Titles are taken from every List element of the catalog, so the asserts check membership
        ' only, since other tests add lists to the same site.
        Dim titles = client.GetListCollection().Elements("List").Select(Function(l) l.Attribute("Title").Value)
        Dim schema = client.GetList(first)
        Dim listAndView = client.GetListAndView(second, "Late")

        Assert.Contains(first, titles)
        Assert.Contains(second, titles)
        ' Each expected value is paired with the attribute named at the same position, so
        ' ServerTemplate must come back as the string form of the number passed to AddList.
        Assert.Equal({first, "Team tasks", "107"}, {"Title", "Description", "ServerTemplate"}.Select(Function(a) schema.Attribute(a).Value))
        ' Only the presence of a Title field is required, so extra fields in the schema do not
        ' fail the test.
        Assert.Contains("Title", schema.Element("Fields").Elements("Field").Select(Function(f) f.Attribute("Name").Value))
        Assert.Equal(second, listAndView.Element("List").Attribute("Title").Value)
        Assert.Equal("Late", listAndView.Element("View").Attribute("DisplayName").Value)
    End Sub

    <Fact>
    Public Sub ListMadeFromAFeatureIsChangedAndDeleted()
        ' The feature GUID is random, so the FeatureId check shows only that the value
        ' round-trips.
        Dim title = "List " & Guid.NewGuid().ToString("N"), feature = Guid.NewGuid()

        Dim made = client.AddListFromFeature(title, "Orders", feature, 104)
        ' The four XML arguments hold list properties, fields to add, fields to update and fields
        ' to delete, each inside Method elements. They add Amount, give Title the display name
        ' Order and remove Modified. The version comes from the AddListFromFeature answer.
        Dim results = client.UpdateList(title, <List Description="Paid orders"/>,
                                        <Fields><Method ID="1"><Field Name="Amount" Type="Number"/></Method></Fields>,
                                        <Fields><Method ID="2"><Field Name="Title" DisplayName="Order"/></Method></Fields>,
                                        <Fields><Method ID="3"><Field Name="Modified"/></Method></Fields>, made.Attribute("Version").Value)
        ' Each field becomes Name=DisplayName, and the null-conditional leaves the right side
        ' empty when DisplayName is absent, which is why the new field reads "Amount=".
        Dim fields = client.GetList(title).Element("Fields").Elements("Field").Select(Function(f) f.Attribute("Name").Value & "=" & f.Attribute("DisplayName")?.Value)
        ' The list is deleted before the asserts so the last check can confirm it has left the
        ' catalog.
        client.DeleteList(title)

        Assert.Equal("Orders", made.Attribute("Description").Value)
        Assert.Equal("104", made.Attribute("ServerTemplate").Value)
        Assert.Equal(feature, Guid.Parse(made.Attribute("FeatureId").Value))
        Assert.Equal("Amount", results.Element("NewFields").Element("Method").Element("Field").Attribute("Name").Value)
        Assert.Equal("Paid orders", results.Element("ListProperties").Attribute("Description").Value)
        ' The exact sequence expects ID, then Title renamed, then the new Amount last, with no
        ' Modified field left after the delete method.
        Assert.Equal({"ID=ID", "Title=Order", "Amount="}, fields)
        Assert.DoesNotContain(title, client.GetListCollection().Elements("List").Select(Function(l) l.Attribute("Title").Value))
    End Sub

    <Fact>
    Public Sub ItemsAreMadeChangedAndDeletedInOneBatch()
        Dim list = Site.NewList()

        ' With OnError Continue, method 3 updates the item method 1 creates and method 4 deletes
        ' the one method 2 creates. This relies on a new list numbering its items 1 and 2.
        Dim results = client.UpdateListItems(list,
            <Batch OnError="Continue">
                <Method ID="1" Cmd="New"><Field Name="Title">A</Field></Method>
                <Method ID="2" Cmd="New"><Field Name="Title">B</Field></Method>
                <Method ID="3" Cmd="Update"><Field Name="ID">1</Field><Field Name="Title">A2</Field></Method>
                <Method ID="4" Cmd="Delete"><Field Name="ID">2</Field></Method>
            </Batch>)

        ' Each Result ID is the Method ID joined to its Cmd, so this checks one result per method,
        ' in batch order.
        Assert.Equal({"1,New", "2,New", "3,Update", "4,Delete"}, results.Elements("Result").Select(Function(r) r.Attribute("ID").Value))
        Assert.All(results.Elements("Result"), Sub(r) Assert.Equal("0x00000000", r.Element("ErrorCode").Value))
        ' Only item 1 should remain, with its updated title; an empty view name and Nothing
        ' elsewhere read the items without extra filtering.
        Assert.Equal({"1=A2"}, Site.Rows(client.GetListItems(list, "", Nothing, Nothing, Nothing, Nothing, Nothing), "Title"))
    End Sub

    <Fact>
    Public Sub ItemsAreReadByQueryFieldsAndPages()
        Dim list = Site.NewList()
        ' Items 1 to 5 get titles x, y, x, x, x, so the query for x matches IDs 1, 3, 4 and 5.
        Site.AddItems(list, "x", "y", "x", "x", "x")
        ' View First shows only Modified and pages one row at a time, so the first read returns
        ' item 1 without a Title attribute, which Rows renders as "1=".
        Site.Views().AddView(list, "First", <ViewFields><FieldRef Name="Modified"/></ViewFields>, Nothing, <RowLimit>1</RowLimit>, "HTML", False)
        Dim query = <Query><Where><Eq><FieldRef Name="Title"/><Value Type="Text">x</Value></Eq></Where></Query>

        Dim first = client.GetListItems(list, "First", query, Nothing, Nothing, Nothing, Nothing)
        ' The single child of the answer carries the position that resumes paging.
        Dim position = first.Elements().Single().Attribute("ListItemCollectionPositionNext").Value
        ' This read overrides the view's fields with Title and its row limit with 5, then resumes
        ' from the saved position. It should return the remaining matches 3, 4 and 5 and no
        ' further position.
        Dim rest = client.GetListItems(list, "First", query, <ViewFields><FieldRef Name="Title"/></ViewFields>, "5",
                                       <QueryOptions><Paging ListItemCollectionPositionNext=<%= position %>/></QueryOptions>, Nothing)

        Assert.Equal({"1="}, Site.Rows(first, "Title"))
        Assert.NotNull(first.Descendants(Site.Row).Single().Attribute("ows_Modified"))
        Assert.Equal({"3=x", "4=x", "5=x"}, Site.Rows(rest, "Title"))
        Assert.Null(rest.Elements().Single().Attribute("ListItemCollectionPositionNext"))
    End Sub

    <Fact>
    Public Sub ChangesAreReadSinceADateAndSinceAToken()
        Dim list = Site.NewList()
        Site.AddItems(list, "A", "B", "B", "B", "B")
        Site.Views().AddView(list, "First", <ViewFields><FieldRef Name="Modified"/></ViewFields>, Nothing, <RowLimit>1</RowLimit>, "HTML", False)
        ' The round-trip "o" stamp falls after the items are added and before the updates, so only
        ' the updated items count as changed since it.
        Dim since = DateTime.UtcNow.ToString("o")
        ' Item 1 becomes A2 and item 2 becomes B2, so the query for Title B now matches only items
        ' 3, 4 and 5.
        Site.Update(list, "1", "A2", "2", "B2")
        Dim query = <Query><Where><Eq><FieldRef Name="Title"/><Value Type="Text">B</Value></Eq></Where></Query>
        Dim containsC = <Contains><FieldRef Name="Title"/><Value>C</Value></Contains>

        ' Items 1 and 2 both changed after the stamp, but only A2 contains A, so the filter keeps
        ' item 1 alone.
        Dim changed = client.GetListItemChanges(list, <ViewFields><FieldRef Name="Title"/><FieldRef Name="Modified"/></ViewFields>, since,
                                                <Contains><FieldRef Name="Title"/><Value>A</Value></Contains>)
        ' The one-row view limit makes this first read return only item 3. The answer also
        ' supplies the paging position and the change token used below.
        Dim first = client.GetListItemChangesSinceToken(list, "First", query, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Here the paging position sits on the data element in the rowset namespace, not on the
        ' answer's only child as with GetListItems.
        Dim rest = client.GetListItemChangesSinceToken(list, "First", query, <ViewFields><FieldRef Name="Title"/></ViewFields>, "5",
            <QueryOptions><Paging ListItemCollectionPositionNext=<%= first.Element(Site.Rs + "data").Attribute("ListItemCollectionPositionNext").Value %>/></QueryOptions>, Nothing, Nothing)
        ' These changes come after the first token was issued: item 3 becomes C3, item 5 becomes
        ' B5, and item 4 is deleted on the next line.
        Site.Update(list, "3", "C3", "5", "B5")
        client.UpdateListItems(list, <Batch><Method ID="1" Cmd="Delete"><Field Name="ID">4</Field></Method></Batch>)
        ' Reading from the first answer's LastChangeToken with the contains-C filter should yield
        ' only item 3 as a row, while item 4's deletion shows up in the Changes element.
        Dim sinceToken = client.GetListItemChangesSinceToken(list, "", Nothing, Nothing, Nothing, Nothing,
                                                             first.Element("Changes").Attribute("LastChangeToken").Value, containsC)

        Assert.Equal({"1=A2"}, Site.Rows(changed, "Title"))
        Assert.NotNull(changed.Descendants(Site.Row).Single().Attribute("ows_Modified"))
        Assert.Equal({"3="}, Site.Rows(first, "Title"))
        Assert.NotNull(first.Descendants(Site.Row).Single().Attribute("ows_Modified"))
        ' Items 4 and 5 still read B because this page was fetched before the later updates.
        Assert.Equal({"4=B", "5=B"}, Site.Rows(rest, "Title"))
        Assert.Equal({"3=C3"}, Site.Rows(sinceToken, "Title"))
        Assert.Equal("4", sinceToken.Element("Changes").Elements("Id").Single(Function(i) i.Attribute("ChangeType").Value = "Delete").Value)
    End Sub

    <Fact>
    Public Sub DiscussionPostTakesItsTitleFromTheSubject()
        Dim list = Site.NewList()

        ' The body is a raw message with header lines, a blank line and then the text; the assert
        ' expects the Subject header to become item 1's title.
        Dim posted = client.AddDiscussionBoardItem(list, Encoding.UTF8.GetBytes("From: ann@example.org" & vbCrLf & "Subject: Lunch" & vbCrLf & vbCrLf & "At noon?"))

        Assert.Equal({"1=Lunch"}, Site.Rows(posted, "Title"))
    End Sub

    <Fact>
    Public Sub FieldHistoryListsEverySavedValueNewestFirst()
        Dim list = Site.NewList()
        Site.AddItems(list, "draft")
        Site.Update(list, "1", "final")
        ' Modified is set explicitly so the newest Modified version has a known value to compare
        ' against.
        client.UpdateListItems(list, <Batch><Method ID="1" Cmd="Update"><Field Name="ID">1</Field><Field Name="Modified">2026-01-02T03:04:05Z</Field></Method></Batch>)

        ' The list is addressed by its ID attribute here and by its title on the next line, so
        ' both ways of naming the list are exercised.
        Dim versions = client.GetVersionCollection(client.GetList(list).Attribute("ID").Value, "1", "Title")
        Dim stamps = client.GetVersionCollection(list, "1", "Modified")

        ' Title versions are expected newest first and only two of them, although the item was
        ' saved three times.
        Assert.Equal({"final", "draft"}, versions.Elements("Version").Select(Function(v) v.Attribute("Title").Value))
        Assert.Equal("2026-01-02T03:04:05Z", stamps.Elements("Version").First().Attribute("Modified").Value)
    End Sub

    <Fact>
    Public Sub AttachmentIsAddedListedAndDeleted()
        Dim list = Site.NewList()
        Site.AddItems(list, "with file")

        ' The URL that AddAttachment answers is used both to match the listing and to pick the
        ' attachment to delete.
        Dim url = client.AddAttachment(list, "1", "notes.txt", Encoding.UTF8.GetBytes("hello"))
        Dim listed = client.GetAttachmentCollection(list, "1").Elements("Attachment").Select(Function(a) a.Value).ToList()
        client.DeleteAttachment(list, "1", url)

        ' The URL must end with the path built from the list title, item ID and file name.
        Assert.EndsWith("Lists/" & list & "/Attachments/1/notes.txt", url)
        Assert.Equal({url}, listed)
        Assert.Empty(client.GetAttachmentCollection(list, "1").Elements())
    End Sub

    <Fact>
    Public Sub FileIsCheckedOutOnceAndReleasedOnce()
        ' The second path extends the first, so the asserts show that check-out state is kept per
        ' exact path.
        Dim page = "Shared Documents/" & Guid.NewGuid().ToString("N"), other = page & "-other"

        Assert.True(client.CheckOutFile(page, "false", Nothing))
        Assert.True(client.CheckOutFile(other, "false", Nothing))
        ' A repeat check-out of a path already held answers False.
        Assert.False(client.CheckOutFile(page, "false", Nothing))
        Assert.True(client.UndoCheckOut(page))
        ' After the undo nothing is checked out, so a second undo answers False.
        Assert.False(client.UndoCheckOut(page))
        Assert.True(client.CheckInFile(other, "done", "1"))
        ' The check-in released other, so a repeated check-in also answers False.
        Assert.False(client.CheckInFile(other, "done", "1"))
    End Sub

    <Fact>
    Public Sub ContentTypeIsMadeReadChangedAppliedAndDeleted()
        Dim list = Site.NewList()

        ' Parent 0x01 is given, and the assert below expects the new ID to start with 0x0100.
        Dim id = client.CreateContentType(list, "Invoice", "0x01", <Fields>
                                                                       <Method ID="1"><Field Name="Amount" Type="Number"/></Method>
                                                                       <Method ID="2"><Field Name="Tax" Type="Number"/></Method>
                                                                   </Fields>, <ContentType Description="Bills"/>, "TRUE")
        Dim made = client.GetListContentType(list, id)
        ' This adds Due, changes Amount to Currency and deletes Tax, so the fields read back are
        ' Amount and Due.
        client.UpdateContentType(list, id, <ContentType Description="Paid bills"/>, <Fields><Method ID="1"><Field Name="Due" Type="DateTime"/></Method></Fields>,
                                 <Fields><Method ID="2"><Field Name="Amount" Type="Currency"/></Method></Fields>,
                                 <Fields><Method ID="3"><Field Name="Tax"/></Method></Fields>, "TRUE")
        Dim changed = client.GetListContentType(list, id)
        client.ApplyContentTypeToList("", "0x0101", list)
        Dim applied = client.GetListContentTypes(list, Nothing).Elements("ContentType").Select(Function(t) t.Attribute("ID").Value).ToList()
        ' The applied IDs were captured first, so deleting here leaves the final assert to see
        ' only this deletion.
        client.DeleteContentType(list, id)

        Assert.StartsWith("0x0100", id)
        Assert.Equal("Invoice", made.Attribute("Name").Value)
        Assert.Equal("Bills", made.Attribute("Description").Value)
        Assert.Equal("Paid bills", changed.Attribute("Description").Value)
        ' The fields are compared in answer order, Amount before Due.
        Assert.Equal({"Amount=Currency", "Due=DateTime"}, changed.Element("Fields").Elements("Field").Select(Function(f) f.Attribute("Name").Value & "=" & f.Attribute("Type").Value))
        Assert.Contains(id, applied)
        Assert.Contains("0x0101", applied)
        Assert.DoesNotContain(id, client.GetListContentTypes(list, Nothing).Elements("ContentType").Select(Function(t) t.Attribute("ID").Value))
    End Sub

    <Fact>
    Public Sub ContentTypeDocumentsAreStoredByNamespaceAndDeleted()
        Dim list = Site.NewList()
        ' The list's first existing content type is used, so no type needs to be made first.
        Dim id = client.GetListContentTypes(list, Nothing).Elements("ContentType").First().Attribute("ID").Value

        ' One document goes in through the single-type call, keyed by its xmlns, and the other
        ' through the batch call, keyed by NamespaceURI; both should then be stored side by side.
        client.UpdateContentTypeXmlDocument(list, id, <Form xmlns="urn:forms">new</Form>)
        client.UpdateContentTypesXmlDocument(list, <ContentTypes><ContentType ID=<%= id %>><XmlDocuments>
                                                       <XmlDocument NamespaceURI="urn:events"><Receivers/></XmlDocument>
                                                   </XmlDocuments></ContentType></ContentTypes>)
        Dim stored = client.GetListContentType(list, id).Element("XmlDocuments").Elements("XmlDocument").Select(Function(d) d.Attribute("NamespaceURI").Value).ToList()
        ' Deleting by namespace should remove only the forms document.
        client.DeleteContentTypeXmlDocument(list, id, "urn:forms")

        Assert.Equal({"urn:forms", "urn:events"}, stored)
        Assert.Equal({"urn:events"}, client.GetListContentType(list, id).Element("XmlDocuments").Elements("XmlDocument").Select(Function(d) d.Attribute("NamespaceURI").Value))
    End Sub

    <Fact>
    Public Sub SiteFaultsReachTheCallerAsFaultExceptions()
        Dim list = Site.NewList()

        ' A GUID title that no list has must raise a fault rather than return an answer.
        Assert.ThrowsAny(Of FaultException)(Function() client.GetList("No list " & Guid.NewGuid().ToString("N")))
        Dim version = client.GetList(list).Attribute("Version").Value
        ' Once this update has used the version, passing the same version again is stale, and the
        ' next line expects a fault.
        client.UpdateList(list, <List Description="first"/>, Nothing, Nothing, Nothing, version)
        Assert.ThrowsAny(Of FaultException)(Function() client.UpdateList(list, <List Description="second"/>, Nothing, Nothing, Nothing, version))
    End Sub

    <Fact>
    Public Sub FailedMethodsReadAsSharePointResults()
        Dim list = Site.NewList()
        ' Amount is added as a Number field so the batch below can fail a conversion.
        client.UpdateList(list, Nothing, <Fields><Method ID="1"><Field Name="Amount" Type="Number"/></Method></Fields>, Nothing, Nothing, "1")

        ' With OnError Continue all three methods run: an update of missing ID 99, non-numeric
        ' text in Amount, and a valid number.
        Dim results = client.UpdateListItems(list,
            <Batch OnError="Continue">
                <Method ID="1" Cmd="Update"><Field Name="ID">99</Field><Field Name="Title">none</Field></Method>
                <Method ID="2" Cmd="New"><Field Name="Amount">ten</Field></Method>
                <Method ID="3" Cmd="New"><Field Name="Amount">10</Field></Method>
            </Batch>)

        ' Each ErrorCode is parsed as hexadecimal into an Int32 and cast to SharePointResult, so
        ' results are compared by enum member.
        Assert.Equal(New SharePointResult() {SharePointResult.ItemDoesNotExist, SharePointResult.InvalidNumber, SharePointResult.Success},
                     results.Elements("Result").Select(Function(r) CType(Convert.ToInt32(r.Element("ErrorCode").Value, 16), SharePointResult)).ToArray())
    End Sub

    <Fact>
    Public Sub BatchThatReturnsOnErrorStopsAtTheFirstFailure()
        Dim list = Site.NewList()

        ' OnError Return should stop after method 2's failed delete of missing ID 99, so method 3
        ' yields no result.
        Dim results = client.UpdateListItems(list,
            <Batch OnError="Return">
                <Method ID="1" Cmd="New"><Field Name="Title">kept</Field></Method>
                <Method ID="2" Cmd="Delete"><Field Name="ID">99</Field></Method>
                <Method ID="3" Cmd="New"><Field Name="Title">never</Field></Method>
            </Batch>)

        Assert.Equal({"1,New", "2,Delete"}, results.Elements("Result").Select(Function(r) r.Attribute("ID").Value))
        ' Method 1's item stays despite the later failure, so work done before the failing method
        ' is kept.
        Assert.Equal({"1=kept"}, Site.Rows(client.GetListItems(list, "", Nothing, Nothing, Nothing, Nothing, Nothing), "Title"))
    End Sub
End Class
