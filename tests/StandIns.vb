Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The stand-ins that the tests run on, started once: the homepage stand-in serving a folder of the
''' tests' own, the game-server stand-in on the shipped server list, and a game folder holding the
''' bf2.exe stand-in and the mods' level folders.
''' </summary>
Public Class StandIns
    Implements IDisposable

    Public Shared ReadOnly Here As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"
    Public Shared ReadOnly Maps() As String = {"strike_at_karkand", "gulf_of_oman", "devils_perch", "dalian_plant", "dragon_valley", "fushe_pass", "kubra_dam", "mashtuur_city", "sharqi_peninsula", "zatar_wetlands"}
    Public ReadOnly Www As String = NewFolder()
    Public ReadOnly Game As String = NewFolder()
    Public ReadOnly Proxy As String
    Private ReadOnly servers As New List(Of Process)

    Public Sub New()
        ' Binding to port 0 lets the OS pick a free port. Stopping the listener frees that port so
        ' Homepage.exe can bind it, and Proxy uses the same number.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Proxy = "http://127.0.0.1:" & port
        Directory.CreateDirectory(Path.Combine(Www, "runchecks"))
        ' The arguments are joined with unquoted spaces, so these paths must hold no spaces. Each
        ' process is kept in servers so Dispose can stop it.
        servers.Add(Process.Start("mono", Here & "Homepage.exe " & Www & " " & port))
        servers.Add(Process.Start("mono", Here & "GameServers.exe " & Here & "servers.txt"))
        File.Copy(Here & "bf2.exe", Path.Combine(Game, "bf2.exe"))
        ' The ten bf2 level folders and the two xpack ones give the game folder its mods' level
        ' layout.
        For Each map As String In Maps
            Directory.CreateDirectory(Path.Combine(Game, "mods", "bf2", "levels", map))
        Next
        Directory.CreateDirectory(Path.Combine(Game, "mods", "xpack", "levels", "iron_gator"))
        Directory.CreateDirectory(Path.Combine(Game, "mods", "xpack", "levels", "night_flight"))
        ' Waits until both servers answer.
        Dim probe As New UdpClient()
        probe.Client.ReceiveTimeout = 500
        ' A refused TCP connect or a 500 ms UDP receive timeout raises SocketException, so each
        ' failed try sleeps 250 ms and retries. After 40 failures the constructor returns without
        ' raising an error.
        For tries As Integer = 1 To 40
            Try
                Using web As New TcpClient("127.0.0.1", port)
                End Using
                probe.Send({92, 115, 116, 97, 116, 117, 115, 92}, 8, "127.0.0.1", 29900)
                probe.Receive(Nothing)
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(250)
            End Try
        Next
    End Sub

    Public Shared Function NewFolder() As String
        ' A random name under the temp path gives each caller a folder of its own, created empty.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each server As Process In servers
            ' Only the server processes are stopped, and the temp folders stay in place.
            If Not server.HasExited Then server.Kill()
        Next
    End Sub

End Class

<CollectionDefinition("stand-ins")>
Public Class StandInsCollection
    Implements ICollectionFixture(Of StandIns)
End Class
