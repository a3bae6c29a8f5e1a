' Starts the stand-in SharePoint site once, on a free loopback port, and makes the library's clients for it.
Friend Module Site
    Public ReadOnly Row As XName = XName.Get("row", "#RowsetSchema")
    Public ReadOnly Rs As XNamespace = "urn:schemas-microsoft-com:rowset"
    Private ReadOnly address As String = Start()

    Private Function Start() As String
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim prefix = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/"
        probe.Stop()
        Call New SharePointStandIn.SharePointSite(prefix).Start()
        Return prefix & "_vti_bin/"
    End Function

    Public Function Lists() As ListsService.ListsSoapClient
        Return New ListsService.ListsSoapClient(New BasicHttpBinding(), New EndpointAddress(address & "Lists.asmx"))
    End Function

    Public Function Views() As ViewsService.ViewsSoapClient
        Return New ViewsService.ViewsSoapClient(New BasicHttpBinding(), New EndpointAddress(address & "Views.asmx"))
    End Function

    ' Makes a list with a title no other test uses and answers the title.
    Public Function NewList() As String
        Dim title = "List " & Guid.NewGuid().ToString("N")
        Lists().AddList(title, "", 100)
        Return title
    End Function

    ' Adds one item a title, with a New method each.
    Public Sub AddItems(list As String, ParamArray titles As String())
        Lists().UpdateListItems(list, <Batch>
                                          <%= titles.Select(Function(t, i) <Method ID=<%= i + 1 %> Cmd="New"><Field Name="Title"><%= t %></Field></Method>) %>
                                      </Batch>)
    End Sub

    ' Gives items new titles: Update(list, id, title, id, title, ...).
    Public Sub Update(list As String, ParamArray idsAndTitles As String())
        Lists().UpdateListItems(list, <Batch>
                                          <%= Enumerable.Range(0, idsAndTitles.Length \ 2).Select(
                                              Function(i) <Method ID=<%= i + 1 %> Cmd="Update">
                                                              <Field Name="ID"><%= idsAndTitles(2 * i) %></Field>
                                                              <Field Name="Title"><%= idsAndTitles(2 * i + 1) %></Field>
                                                          </Method>) %>
                                      </Batch>)
    End Sub

    ' The rows of a <listitems> answer, as ID and the value of one field.
    Public Function Rows(listItems As XElement, field As String) As String()
        Return listItems.Descendants(Row).Select(Function(r) r.Attribute("ows_ID").Value & "=" & r.Attribute("ows_" & field)?.Value).ToArray()
    End Function
End Module
