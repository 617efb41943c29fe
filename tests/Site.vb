Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The site served by the README's start command (start.sh) on a free loopback port, once for all tests.
''' </summary>
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' Ends with a slash, so page paths are simply appended to it.
    ''' </summary>
    Public ReadOnly Address As String
    Private ReadOnly server As Process

    Public Sub New()
        ' Port 0 lets the system pick a free loopback port. The listener is stopped before
        ' start.sh runs, so the server can bind that port.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Address = "http://127.0.0.1:" & port & "/"

        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test binaries' folder until it reaches the folder that holds start.sh.
        Do Until File.Exists(Path.Combine(root, "start.sh"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim start As New ProcessStartInfo("bash", Path.Combine(root, "start.sh")) With {.UseShellExecute = False}
        ' start.sh receives the chosen port through PORT.
        start.EnvironmentVariables("PORT") = port.ToString()
        server = Process.Start(start)

        ' Polls every half second. A refused connection surfaces from .Result as an
        ' AggregateException and is ignored. If the server exits or three minutes pass, it
        ' disposes and throws.
        Dim deadline As Date = Date.Now.AddMinutes(3)
        Using client As New HttpClient()
            Do
                Try
                    If client.GetAsync(Address & "Inquiry.aspx").Result.IsSuccessStatusCode Then Return
                Catch ex As AggregateException
                End Try
                If server.HasExited OrElse Date.Now > deadline Then
                    Dispose()
                    Throw New InvalidOperationException("The site did not start at " & Address)
                End If
                Threading.Thread.Sleep(500)
            Loop
        End Using
    End Sub

    ''' <summary>Stops start.sh with TERM, so that it stops nginx and the FastCGI server too.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not server.HasExited Then
            ' kill without a signal option sends TERM.
            Process.Start("kill", server.Id.ToString()).WaitForExit()
            server.WaitForExit()
        End If
    End Sub

End Class

''' <summary>
''' Ties the Site fixture to every class marked Collection("Site"), so one server serves all of
''' them.
''' </summary>
<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class
