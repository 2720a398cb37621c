' Stand-in for the vendor's site and service host: a plain page at http://vendor-site.example/
' (the internet check reads it) and the service at http://vendor-site.example/RalnonorService.svc.
' /etc/hosts points vendor-site.example at this machine. The page answers once the service is open.
Public Module Program
    Public Sub Main()
        Dim Host As New ServiceHost(New RalnonorService, New Uri("http://vendor-site.example/RalnonorService.svc"))
        Host.AddServiceEndpoint(GetType(IRalnonorService), New BasicHttpBinding, "")
        Host.Open()
        Dim Site As New Net.HttpListener
        Site.Prefixes.Add("http://*:80/")
        Site.Start()
        Site.BeginGetContext(AddressOf ShowPage, Site)
        Console.WriteLine("Ralnonor stand-in at http://vendor-site.example/RalnonorService.svc")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Private Sub ShowPage(ByVal result As IAsyncResult)
        Dim Listener As Net.HttpListener = CType(result.AsyncState, Net.HttpListener)
        Try
            Dim Context As Net.HttpListenerContext = Listener.EndGetContext(result)
            Listener.BeginGetContext(AddressOf ShowPage, Listener)
            Dim Page As Byte() = Text.Encoding.UTF8.GetBytes("<html><body>Ralnonor</body></html>")
            Context.Response.ContentType = "text/html"
            Context.Response.OutputStream.Write(Page, 0, Page.Length)
            Context.Response.Close()
        Catch ex As Exception
            ' The listener was closed.
        End Try
    End Sub
End Module
