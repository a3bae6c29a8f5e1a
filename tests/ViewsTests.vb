''' <summary>
''' Exercises the Views web service client on lists made by Site.NewList, checking how views are
''' found and how each update call rewrites a view. Views are looked up by internal Name, by
''' DisplayName and by an empty name for the default. The update tests compare a flattened text
''' summary of each answered view rather than its XML.
''' </summary>
Public Class ViewsTests
    Private ReadOnly client As ViewsService.ViewsSoapClient = Site.Views()

    <Fact>
    Public Sub ViewsAreReadByNameAndDisplayName()
        Dim list = Site.NewList()
        ' The Name attribute of the answered view is reused below to look the view up by internal
        ' name.
        Dim second = client.AddView(list, "Second", <ViewFields><FieldRef Name="Modified"/></ViewFields>, Nothing, Nothing, "HTML", False)

        Dim collection = client.GetViewCollection(list).Elements("View").Select(Function(v) v.Attribute("DisplayName").Value)
        Dim byName = client.GetView(list, second.Attribute("Name").Value)
        Dim byDisplayName = client.GetViewHtml(list, "Second")
        ' An empty view name should select the default view, All Items.
        Dim byDefault = client.GetView(list, "")

        ' A new list should list All Items first, then the added view.
        Assert.Equal({"All Items", "Second"}, collection)
        Assert.Equal("Modified", byName.Element("ViewFields").Element("FieldRef").Attribute("Name").Value)
        Assert.Equal(second.Attribute("Name").Value, byDisplayName.Attribute("Name").Value)
        Assert.Equal("All Items", byDefault.Attribute("DisplayName").Value)
    End Sub

    <Fact>
    Public Sub ViewIsAddedChangedAndDeleted()
        Dim list = Site.NewList()
        ' Each view is summarized as four attribute values, blank when absent, followed by its
        ' children as LocalName=text in alphabetical order, so child order in the answer does not
        ' matter. Absent attributes leave double spaces in the expected strings.
        Dim describe = Function(view As XElement) String.Join(" ", {"DisplayName", "Type", "DefaultView", "OpenApplicationExtension"}.Select(Function(a) view.Attribute(a)?.Value).
                                                                   Concat(view.Elements().Select(Function(part) part.Name.LocalName & "=" & part.Value).OrderBy(Function(part) part)))

        Dim added = client.AddView(list, "Open", <ViewFields>v0</ViewFields>, <Query>q0</Query>, <RowLimit>10</RowLimit>, "GRID", True)
        ' All Items is renamed Everything, so the later calls must address it by the new display
        ' name.
        Dim updated = client.UpdateView(list, "All Items", <View DisplayName="Everything"/>, <Query>q1</Query>, <ViewFields>v1</ViewFields>,
                                        <Aggregations>a1</Aggregations>, <Formats>f1</Formats>, <RowLimit>11</RowLimit>)
        Dim html = client.UpdateViewHtml(list, "Everything", <View Type="CALENDAR"/>, <Toolbar>t2</Toolbar>, <ViewHeader>h2</ViewHeader>, <ViewBody>b2</ViewBody>,
                                         <ViewFooter>o2</ViewFooter>, <ViewEmpty>e2</ViewEmpty>, <RowLimitExceeded>x2</RowLimitExceeded>, <Query>q2</Query>,
                                         <ViewFields>v2</ViewFields>, <Aggregations>a2</Aggregations>, <Formats>f2</Formats>, <RowLimit>12</RowLimit>)
        ' The final argument of UpdateViewHtml2 should come back as OpenApplicationExtension, as
        ' the xlsx in its expected summary shows.
        Dim html2 = client.UpdateViewHtml2(list, "Everything", <View Type="GANTT"/>, <Toolbar>t3</Toolbar>, <ViewHeader>h3</ViewHeader>, <ViewBody>b3</ViewBody>,
                                           <ViewFooter>o3</ViewFooter>, <ViewEmpty>e3</ViewEmpty>, <RowLimitExceeded>x3</RowLimitExceeded>, <Query>q3</Query>,
                                           <ViewFields>v3</ViewFields>, <Aggregations>a3</Aggregations>, <Formats>f3</Formats>, <RowLimit>13</RowLimit>, "xlsx")
        ' Deleting Everything, the renamed default, should leave only the Open view.
        client.DeleteView(list, "Everything")

        ' The True passed to AddView should read back as DefaultView TRUE, and the blank slot is
        ' the absent OpenApplicationExtension.
        Assert.Equal("Open GRID TRUE  Query=q0 RowLimit=10 ViewFields=v0", describe(added))
        ' Type stays HTML because the View element passed to UpdateView sets only DisplayName.
        Assert.Equal("Everything HTML   Aggregations=a1 Formats=f1 Query=q1 RowLimit=11 ViewFields=v1", describe(updated))
        Assert.Equal("Everything CALENDAR   Aggregations=a2 Formats=f2 Query=q2 RowLimit=12 RowLimitExceeded=x2 Toolbar=t2 ViewBody=b2 ViewEmpty=e2 ViewFields=v2 ViewFooter=o2 ViewHeader=h2",
                     describe(html))
        Assert.Equal("Everything GANTT  xlsx Aggregations=a3 Formats=f3 Query=q3 RowLimit=13 RowLimitExceeded=x3 Toolbar=t3 ViewBody=b3 ViewEmpty=e3 ViewFields=v3 ViewFooter=o3 ViewHeader=h3",
                     describe(html2))
        Assert.Equal({"Open"}, client.GetViewCollection(list).Elements("View").Select(Function(v) v.Attribute("DisplayName").Value))
    End Sub
End Class
