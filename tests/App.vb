''' <summary>
''' The program started in a child process through the Driver, with the given command line, on the
''' stand-ins; the notice file holds the given text, or is missing when it is Nothing.
''' </summary>
Public Class App
    Implements IDisposable

    Private ReadOnly child As Process

    Public Sub New(ByVal standIns As StandIns, ByVal commandLine As String, Optional ByVal notice As String = "None")
        Dim noticeFile As String = Path.Combine(standIns.Www, "runchecks", "bb-lite-1.0.txt")
        File.Delete(noticeFile)
        If notice IsNot Nothing Then File.WriteAllText(noticeFile, notice)
        Dim start As New ProcessStartInfo("mono", StandIns.Here & "BBLite.Tests.exe " & commandLine) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        start.EnvironmentVariables("http_proxy") = standIns.Proxy
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        start.EnvironmentVariables("GSLIST_SERVERS") = StandIns.Here & "servers.txt"
        child = Process.Start(start)
    End Sub

    ''' <summary>Starts the program on the stand-in game folder.</summary>
    Public Shared Function OnGame(ByVal standIns As StandIns, Optional ByVal notice As String = "None") As App
        Return New App(standIns, standIns.Game & "/bf2.exe", notice)
    End Function

    Public Function [Get](ByVal path As String) As String
        Return Send("get " & path)
    End Function

    Public Sub [Set](ByVal path As String, ByVal text As String)
        Assert.Equal("ok", Send("set " & path & " " & text))
    End Sub

    Public Sub [Do](ByVal path As String, Optional ByVal xy As String = "")
        Assert.Equal("ok", Send(("do " & path & " " & xy).Trim()))
    End Sub

    ''' <summary>Asks for the value until it is the expected one, for work on the program's own threads.</summary>
    Public Function WaitFor(ByVal path As String, ByVal expected As String) As String
        Dim value As String = [Get](path)
        For tries As Integer = 1 To 100
            If value = expected Then Exit For
            Threading.Thread.Sleep(100)
            value = [Get](path)
        Next
        Return value
    End Function

    ''' <summary>
    ''' Fills in the username and password, begins the search that selected_search names and waits
    ''' until it has ended; returns the servers that gslist.exe listed, sorted.
    ''' </summary>
    Public Function Search() As String()
        [Set]("bf2_username.Text", "bob")
        [Set]("bf2_password.Text", "pw")
        File.Delete(StandIns.Here & "battlefield2.gsl")
        [Do]("begin_button.OnClick")
        Assert.Equal("False", WaitFor("Scanner.IsAlive", "False"))
        Dim found() As String = File.ReadAllLines(StandIns.Here & "battlefield2.gsl")
        Array.Sort(found)
        Return found
    End Function

    Public Function SearchByName(ByVal name As String) As String()
        [Set]("selected_search.Text", "Search By Name")
        [Set]("search_text.Text", name)
        Return Search()
    End Function

    Public Sub ConnectTo(ByVal address As String)
        [Set]("bf2_username.Text", "bob")
        [Set]("bf2_password.Text", "pw")
        [Set]("selected_search.Text", "Connect To")
        [Set]("search_text.Text", address)
        [Do]("begin_button.OnClick")
    End Sub

    Public Function HasExited() As Boolean
        Return child.WaitForExit(10000)
    End Function

    Private Function Send(ByVal line As String) As String
        child.StandardInput.WriteLine(line)
        Dim answer As Threading.Tasks.Task(Of String) = child.StandardOutput.ReadLineAsync()
        Assert.True(answer.Wait(20000), "no answer to " & line)
        Return answer.Result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not child.HasExited Then child.Kill()
    End Sub

End Class
