Imports Microsoft.Win32

<Collection("stand-ins")>
Public Class StartupTests

    Private ReadOnly standIns As StandIns

    ''' <summary>
    ''' xUnit passes in the collection's single StandIns, so every test here shares the same
    ''' servers, output folder and game folder.
    ''' </summary>
    Public Sub New(ByVal standIns As StandIns)
        Me.standIns = standIns
    End Sub

    <Fact>
    Public Sub NoneLeavesTheMainPanelEnabled()
        Using app As App = App.OnGame(standIns)
            Assert.Equal("True", app.Get("main_panel.Enabled"))
            Assert.Equal("False", app.Get("dialog_panel.Visible"))
            Assert.Equal("bf2", app.Get("selected_mod.Text"))
        End Using
    End Sub

    <Theory>
    <InlineData("Break", "dialog_panel", "dialog_text", "disabled")>
    <InlineData("Update", "dialog3_panel", "dialog3_text", "update")>
    <InlineData("MOTD", "help_panel", "help_panel_text", "motd")>
    Public Sub ANoticeShowsTheServersText(ByVal status As String, ByVal panel As String, ByVal text As String, ByVal reason As String)
        ' The notice is the status word, then CRLF, then its text. For the "Break" row, the app
        ' must show dialog_panel, put "Back at noon" in dialog_text and report "disabled".
        Using app As App = App.OnGame(standIns, status & vbCrLf & "Back at noon")
            Assert.Equal("False", app.Get("main_panel.Enabled"))
            Assert.Equal("True", app.Get(panel & ".Visible"))
            Assert.Equal("Back at noon", app.Get(text & ".Text"))
            Assert.Equal(reason, app.Get("dialog_reason"))
        End Using
    End Sub

    <Fact>
    Public Sub NoAnswerFromTheHomepageGivesFailed()
        ' Nothing in place of a notice must end in the failed reason, with the main panel
        ' disabled.
        Using app As App = App.OnGame(standIns, Nothing)
            Assert.Equal("failed", app.Get("dialog_reason"))
            Assert.Equal("Validation Failed", app.Get("dialog_title.Text"))
            Assert.Equal("False", app.Get("main_panel.Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub NoBf2ExeGivesNoBf2()
        ' A path into a brand-new empty folder names a bf2.exe that does not exist.
        Using app As New App(standIns, StandIns.NewFolder() & "/bf2.exe")
            Assert.Equal("no_bf2", app.Get("dialog_reason"))
            Assert.Equal("True", app.Get("dialog_panel.Visible"))
        End Using
    End Sub

    <Fact>
    Public Sub NoGslistExeGivesGs()
        ' The file is renamed rather than deleted so the Finally block can move it back even when
        ' an assertion fails. Later tests sharing the output folder still find gslist.exe.
        File.Move(StandIns.Here & "gslist.exe", StandIns.Here & "gslist.off")
        Try
            Using app As App = App.OnGame(standIns)
                Assert.Equal("gs", app.Get("dialog_reason"))
                Assert.Equal("Gslist.exe Not Found", app.Get("dialog3_title.Text"))
            End Using
        Finally
            File.Move(StandIns.Here & "gslist.off", StandIns.Here & "gslist.exe")
        End Try
    End Sub

    <Fact>
    Public Sub WithNoArgumentTheRegistryFindsTheGame()
        Const key As String = "SOFTWARE\Electronic Arts\EA Games\Battlefield 2"
        ' This writes InstallDir under the current user's hive, and the Using closes the key
        ' before the app starts.
        Using installed As RegistryKey = Registry.CurrentUser.CreateSubKey(key)
            installed.SetValue("InstallDir", standIns.Game)
        End Using
        Try
            ' The test expects an empty path to resolve to standIns.Game with a backslash
            ' appended.
            Using app As New App(standIns, "")
                Assert.Equal("True", app.Get("main_panel.Enabled"))
                Assert.Equal(standIns.Game & "\", app.Get("bf2_path"))
            End Using
        Finally
            ' Deleting the whole key tree keeps the fake install from reaching later tests or
            ' runs.
            Registry.CurrentUser.DeleteSubKeyTree(key)
        End Try
    End Sub

End Class
