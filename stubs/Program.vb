' A stand-in for a SharePoint site: starts the site on the prefix given as the first argument and
' serves it until the process is stopped.
Module Program
    Sub Main(args As String())
        Dim prefix = If(args.Length > 0, args(0), "http://127.0.0.1:8080/")
        Dim site As New SharePointSite(prefix)
        site.Start()
        Console.WriteLine("SharePoint stand-in listening on " & prefix)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
