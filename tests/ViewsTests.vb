Public Class ViewsTests
    Private ReadOnly client As ViewsService.ViewsSoapClient = Site.Views()

    <Fact>
    Public Sub ViewsAreReadByNameAndDisplayName()
        Dim list = Site.NewList()
        Dim second = client.AddView(list, "Second", <ViewFields><FieldRef Name="Modified"/></ViewFields>, Nothing, Nothing, "HTML", False)

        Dim collection = client.GetViewCollection(list).Elements("View").Select(Function(v) v.Attribute("DisplayName").Value)
        Dim byName = client.GetView(list, second.Attribute("Name").Value)
        Dim byDisplayName = client.GetViewHtml(list, "Second")
        Dim byDefault = client.GetView(list, "")

        Assert.Equal({"All Items", "Second"}, collection)
        Assert.Equal("Modified", byName.Element("ViewFields").Element("FieldRef").Attribute("Name").Value)
        Assert.Equal(second.Attribute("Name").Value, byDisplayName.Attribute("Name").Value)
        Assert.Equal("All Items", byDefault.Attribute("DisplayName").Value)
    End Sub

    <Fact>
    Public Sub ViewIsAddedChangedAndDeleted()
        Dim list = Site.NewList()
        Dim query = <Query><Where><Eq><FieldRef Name="Title"/><Value Type="Text">open</Value></Eq></Where></Query>

        Dim added = client.AddView(list, "Open", <ViewFields><FieldRef Name="Title"/></ViewFields>, query, <RowLimit>5</RowLimit>, "GRID", True)
        Dim updated = client.UpdateView(list, "Open", <View DisplayName="Open items"/>, <Query/>, <ViewFields><FieldRef Name="ID"/></ViewFields>,
                                        <Aggregations Value="On"/>, <Formats/>, <RowLimit>10</RowLimit>)
        Dim html = client.UpdateViewHtml(list, "Open items", Nothing, <Toolbar Type="None"/>, <ViewHeader>h</ViewHeader>, <ViewBody>b</ViewBody>,
                                         <ViewFooter>f</ViewFooter>, <ViewEmpty>e</ViewEmpty>, <RowLimitExceeded>r</RowLimitExceeded>,
                                         Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim html2 = client.UpdateViewHtml2(list, "Open items", <View Type="HTML"/>, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                           <Query>q</Query>, <ViewFields>v</ViewFields>, <Aggregations>a</Aggregations>, <Formats>s</Formats>,
                                           <RowLimit>20</RowLimit>, "xlsx")
        client.DeleteView(list, "Open items")

        Assert.Equal({"Open", "GRID", "TRUE", "Title", "open", "5"},
                     {added.Attribute("DisplayName").Value, added.Attribute("Type").Value, added.Attribute("DefaultView").Value,
                      added.Element("ViewFields").Element("FieldRef").Attribute("Name").Value, added.Element("Query").Value, added.Element("RowLimit").Value})
        Assert.Equal({"Open items", "", "ID", "On", "10"},
                     {updated.Attribute("DisplayName").Value, updated.Element("Query").Value, updated.Element("ViewFields").Element("FieldRef").Attribute("Name").Value,
                      updated.Element("Aggregations").Attribute("Value").Value, updated.Element("RowLimit").Value})
        Assert.Null(updated.Element("Toolbar"))
        Assert.Equal({"None", "h", "b", "f", "e", "r"},
                     {html.Element("Toolbar").Attribute("Type").Value, html.Element("ViewHeader").Value, html.Element("ViewBody").Value,
                      html.Element("ViewFooter").Value, html.Element("ViewEmpty").Value, html.Element("RowLimitExceeded").Value})
        Assert.Equal({"HTML", "xlsx", "q", "v", "a", "s", "20", "h"},
                     {html2.Attribute("Type").Value, html2.Attribute("OpenApplicationExtension").Value, html2.Element("Query").Value, html2.Element("ViewFields").Value,
                      html2.Element("Aggregations").Value, html2.Element("Formats").Value, html2.Element("RowLimit").Value, html2.Element("ViewHeader").Value})
        Assert.Equal({"All Items"}, client.GetViewCollection(list).Elements("View").Select(Function(v) v.Attribute("DisplayName").Value))
    End Sub
End Class
