' Stand-in for the licence web service: starts LicenseServer on the port given as the first
' argument (default 8731, the port of src/app.config) and serves until the process is ended.
Module Program
    Public Const DefaultPort As Integer = 8731

    Sub Main(args As String())
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), DefaultPort)
        Dim server As New LicenseServer(port)
        server.Start()
        Console.WriteLine("Licence web service stand-in listening on http://127.0.0.1:" & port & "/")
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub
End Module
