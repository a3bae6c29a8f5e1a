' Makes a list on the SharePoint site that App.config names, adds the items, reads them back and
' names the list's views: SharePointUtility.Example.exe "list title" "item title" ...
Module Program
    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SharePointUtility.Example.exe ""list title"" ""item title"" ...")
            Return 2
        End If
        Dim lists As New ListsService.ListsSoapClient()
        Dim views As New ViewsService.ViewsSoapClient()
        Try
            lists.AddList(args(0), "", 100)
            ' Each title after the first argument becomes one New method, and method IDs count
            ' from 1, so the arguments "Tasks" "a" "b" give methods 1 and 2.
            lists.UpdateListItems(args(0), New XElement("Batch",
                args.Skip(1).Select(Function(title, index) New XElement("Method", New XAttribute("ID", index + 1), New XAttribute("Cmd", "New"),
                                                                        New XElement("Field", New XAttribute("Name", "Title"), title)))))
            ' The rowLimit is the number of titles given, as a string. For "Tasks" "a" "b" it is
            ' "2", enough for the items just added to the new list.
            Dim items = lists.GetListItems(args(0), Nothing, Nothing, Nothing, CStr(args.Length - 1), Nothing, Nothing)
            ' Rows come back in the #RowsetSchema namespace, so a plain "row" name would find none
            ' of them.
            For Each row In items.Descendants(XName.Get("row", "#RowsetSchema"))
                Console.WriteLine(row.Attribute("ows_ID").Value & vbTab & row.Attribute("ows_Title").Value)
            Next
            For Each view In views.GetViewCollection(args(0)).Elements("View")
                Console.WriteLine("View: " & view.Attribute("DisplayName").Value)
            Next
        Catch ex As FaultException
            ' A SOAP fault from either service ends the run with exit code 1, apart from the 2
            ' given for too few arguments.
            Console.WriteLine(ex.Message)
            Return 1
        End Try
        Return 0
    End Function
End Module
