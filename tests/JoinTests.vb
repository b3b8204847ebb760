Imports System.Text.RegularExpressions

''' <summary>
''' xUnit runs the tests of one collection one at a time and hands each class the collection's
''' shared StandIns. This matters because these tests and SearchTests read, delete or move the same
''' files, such as bf2.log in the game folder and battlefield2.gsl and servers.txt beside the test
''' program.
''' </summary>
<Collection("stand-ins")>
Public Class JoinTests

    Private ReadOnly standIns As StandIns

    ''' <summary>
    ''' xUnit builds a new instance for each test, so bf2.log is removed before every test and
    ''' Launched can only read a line written by that test's own launch.
    ''' </summary>
    Public Sub New(ByVal standIns As StandIns)
        Me.standIns = standIns
        File.Delete(Path.Combine(standIns.Game, "bf2.log"))
    End Sub

    ''' <summary>Waits for the bf2.exe stand-in to record its start, and returns the command line.</summary>
    Private Function Launched() As String
        Dim log As String = Path.Combine(standIns.Game, "bf2.log")
        ' Polls up to 100 times at 100 ms, about 10 s, because the program starts bf2.exe without
        ' waiting for it; if the log never appears, ReadAllText throws and the test fails.
        For tries As Integer = 1 To 100
            If File.Exists(log) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim line As String = File.ReadAllText(log).Trim()
        ' bf2.exe appends rather than overwrites, so deleting the log lets a later launch in the
        ' same test be read on its own.
        File.Delete(log)
        Return line
    End Function

    <Fact>
    Public Sub ConnectToWithBadTextGivesInvalidServerEntered()
        Using app As App = App.OnGame(standIns)
            ' Text that is not an ip:port pair puts up the invalid_server_entered dialog before
            ' any password panel.
            app.ConnectTo("not an address")
            Assert.Equal("invalid_server_entered", app.Get("dialog_reason"))
            Assert.Equal("Invalid Server Entered", app.Get("dialog_title.Text"))
            ' mb_button_2 opens the dialog's help, and closing the help returns to an enabled main
            ' panel rather than to the dialog.
            app.Do("mb_button_2.OnClick")
            Assert.Equal("Help: Invalid Server Entered", app.Get("help_title.Text"))
            app.Do("help_panel_close.OnClick")
            Assert.Equal("False", app.Get("help_panel.Visible"))
            Assert.Equal("True", app.Get("main_panel.Enabled"))
            ' The fields that ConnectTo filled are still set, so Begin brings the same dialog
            ' back, and mb_button_1 just dismisses it.
            app.Do("begin_button.OnClick")
            app.Do("mb_button_1.OnClick")
            Assert.Equal("False", app.Get("dialog_panel.Visible"))
            Assert.Equal("True", app.Get("main_panel.Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub ConnectToAnAddressMayAskForAPasswordAndLaunches()
        Using app As App = App.OnGame(standIns)
            app.ConnectTo("127.0.0.1:16567")
            Assert.Equal("True", app.Get("pw_panel.Visible"))
            Assert.Equal("Password May Be Required", app.Get("password_title.Text"))
            Assert.StartsWith("If the server you are joining requires", app.Get("password_panel_text.Text"))
            app.Do("pw_cancel.OnClick")
            Assert.Equal("False", app.Get("pw_panel.Visible"))
            Assert.Equal("True", app.Get("main_panel.Enabled"))
            app.Do("begin_button.OnClick")
            app.Set("server_password.Text", "letmein")
            app.Do("pw_ok.OnClick")
            Assert.Equal("+modPath mods/bf2 +username bob +playerPassword pw +joinServer 127.0.0.1 +password letmein +port 16567", Launched())
            Assert.Equal("", app.Get("server_password.Text"))
        End Using
    End Sub

    <Fact>
    Public Sub APasswordedServerAsksFirstAndLaunchesWithThePassword()
        Using app As App = App.OnGame(standIns)
            ' Pete's Private Perch reports a password in its reply, which the server panel keeps
            ' as Tag "1".
            app.SearchByName("Private Perch")
            Assert.Equal("1", app.Get("si_password_pb.Tag"))
            app.Do("launch_server.OnClick")
            Assert.Equal("True", app.Get("pw_panel.Visible"))
            Assert.Equal("Password Required", app.Get("password_title.Text"))
            Assert.Equal("False", app.Get("server_found_panel.Enabled"))
            ' Help opened from the password panel hides that panel, and closing the help brings
            ' the password panel back, not the server panel.
            app.Do("pw_help.OnClick")
            Assert.Equal("True", app.Get("help_panel.Visible"))
            Assert.Equal("False", app.Get("pw_panel.Visible"))
            Assert.StartsWith("The server you are joining is password-protected", app.Get("help_panel_text.Text"))
            app.Do("help_panel_close.OnClick")
            Assert.Equal("True", app.Get("pw_panel.Visible"))
            Assert.Equal("False", app.Get("help_panel.Visible"))
            app.Set("server_password.Text", "letmein")
            app.Do("pw_ok.OnClick")
            ' The port is 16569, the game port that this server reports, not its query port 29902
            ' that gslist.exe listed.
            Assert.Equal("+modPath mods/bf2 +username bob +playerPassword pw +joinServer 127.0.0.1 +password letmein +port 16569", Launched())
            Assert.Equal("True", app.Get("server_found_panel.Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub AnOpenServerLaunchesAtOnceWithTheLaunchParameters()
        Using app As App = App.OnGame(standIns)
            app.Set("bf2_paramaters.Text", "  +fullscreen 0  ")
            app.SearchByName("Karkand Rush")
            app.Do("launch_server.OnClick")
            Assert.Equal("False", app.Get("pw_panel.Visible"))
            ' The launch parameters come last with their surrounding spaces dropped; with no
            ' password, +password stays in the line with nothing after it.
            Assert.Equal("+modPath mods/bf2 +username bob +playerPassword pw +joinServer 127.0.0.1 +password +port 16567 +fullscreen 0", Launched())
            ' close_on_launch is off at start, so the program keeps running; HasExited waits its
            ' full 10 s here before it returns False.
            Assert.False(app.HasExited())
            app.Do("sf_close.OnClick")
            Assert.Equal("True", app.Get("main_panel.Visible"))
            Assert.Equal("False", app.Get("server_found_panel.Visible"))
        End Using
    End Sub

    <Fact>
    Public Sub CloseOnLaunchExitsAfterTheStart()
        Using app As App = App.OnGame(standIns)
            ' Each click flips the Tag between "y" and "n" and the image between images 1 and 0.
            ' Three clicks from "n" end on "y", so the launch below closes the program.
            app.Do("close_on_launch.OnClick")
            Assert.Equal("y", app.Get("close_on_launch.Tag"))
            app.Do("close_on_launch.OnClick")
            Assert.Equal("n", app.Get("close_on_launch.Tag"))
            Assert.Equal(app.Get("images.Images.0"), app.Get("close_on_launch.Image"))
            app.Do("close_on_launch.OnClick")
            Assert.Equal(app.Get("images.Images.1"), app.Get("close_on_launch.Image"))
            app.ConnectTo("127.0.0.1:16567")
            app.Do("pw_ok.OnClick")
            Assert.True(app.HasExited())
            ' The program has already exited, but the bf2.exe it started still writes its log,
            ' which Launched waits for.
            Assert.Contains("+joinServer 127.0.0.1", Launched())
        End Using
    End Sub

    <Fact>
    Public Sub AFailedStartGivesLaunchBf2FailedAndCloseReturnsToThePanelShown()
        ' A fresh folder whose bf2.exe is a text file, so the program opens normally but starting
        ' the game fails.
        Dim broken As String = StandIns.NewFolder()
        File.WriteAllText(Path.Combine(broken, "bf2.exe"), "not a program")
        Using app As New App(standIns, broken & "/bf2.exe")
            app.SearchByName("Karkand Rush")
            app.Do("launch_server.OnClick")
            ' The failure dialog disables whichever panel the launch came from: the server panel
            ' here, and the main panel after Connect To below. mb_button_1 re-enables that same
            ' panel.
            Assert.Equal("launch_bf2_failed", app.Get("dialog_reason"))
            Assert.Equal("False", app.Get("server_found_panel.Enabled"))
            app.Do("mb_button_1.OnClick")
            Assert.Equal("False", app.Get("dialog_panel.Visible"))
            Assert.Equal("True", app.Get("server_found_panel.Enabled"))
            app.Do("sf_close.OnClick")
            app.ConnectTo("127.0.0.1:16567")
            app.Do("pw_ok.OnClick")
            Assert.Equal("launch_bf2_failed", app.Get("dialog_reason"))
            Assert.Equal("False", app.Get("main_panel.Enabled"))
            app.Do("mb_button_1.OnClick")
            Assert.Equal("True", app.Get("main_panel.Enabled"))
            ' Begin and pw_ok repeat the failing Connect To launch with the fields still set, so
            ' mb_button_2 gets this dialog's help, and closing it re-enables the main panel.
            app.Do("begin_button.OnClick")
            app.Do("pw_ok.OnClick")
            app.Do("mb_button_2.OnClick")
            Assert.Equal("Help: Battlefield 2 Launch Failed", app.Get("help_title.Text"))
            app.Do("help_panel_close.OnClick")
            Assert.Equal("True", app.Get("main_panel.Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub AStartUpDialogQuits()
        ' A notice beginning with "Break" puts up a start-up dialog whose first button quits the
        ' program.
        Using app As App = App.OnGame(standIns, "Break" & vbLf & "Closed")
            app.Do("mb_button_1.OnClick")
            Assert.True(app.HasExited())
        End Using
    End Sub

    <Fact>
    Public Sub HelpOverAStartUpDialogQuitsWhenClosed()
        ' An empty new folder has no bf2.exe, so the program opens on the Battlefield 2 Not Found
        ' dialog, and closing that dialog's help quits.
        Using app As New App(standIns, StandIns.NewFolder() & "/bf2.exe")
            app.Do("mb_button_2.OnClick")
            Assert.Equal("True", app.Get("help_panel.Visible"))
            Assert.Equal("Help: Battlefield 2 Not Found", app.Get("help_title.Text"))
            app.Do("help_panel_close.OnClick")
            Assert.True(app.HasExited())
        End Using
    End Sub

    <Fact>
    Public Sub TheUpdateDialogsHelpClosesBackToItAndQuitQuits()
        ' An "Update" notice opens the three-button dialog. Its third button gives help that
        ' closes back to the dialog, and its second button quits.
        Using app As App = App.OnGame(standIns, "Update" & vbLf & "Version 1.1 is out")
            app.Do("mb_button_3.OnClick")
            Assert.Equal("Help: Update Available", app.Get("help_title.Text"))
            app.Do("help_panel_close.OnClick")
            Assert.Equal("False", app.Get("help_panel.Visible"))
            Assert.Equal("True", app.Get("dialog3_panel.Visible"))
            app.Do("mb3_button_2.OnClick")
            Assert.True(app.HasExited())
        End Using
    End Sub

    <Fact>
    Public Sub TheUpdatesOkFetchesTheLinkAndOpensOnlyAWebAddress()
        ' The file the OK button fetches through the homepage server stays in the shared www
        ' folder for later tests. Because its text is not a web address, nothing is opened, yet
        ' the program still exits.
        File.WriteAllText(Path.Combine(standIns.Www, "runchecks", "latestversion.txt"), "not a link")
        Using app As App = App.OnGame(standIns, "Update" & vbLf & "Version 1.1 is out")
            app.Do("mb3_button_1.OnClick")
            Assert.True(app.HasExited())
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheMessageOfTheDayEnablesTheMainPanel()
        Using app As App = App.OnGame(standIns, "MOTD" & vbLf & "Hello")
            app.Do("help_panel_close.OnClick")
            Assert.Equal("False", app.Get("help_panel.Visible"))
            Assert.Equal("True", app.Get("main_panel.Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub TheCloseButtonExits()
        Using app As App = App.OnGame(standIns)
            app.Do("close_app.OnClick")
            Assert.True(app.HasExited())
        End Using
    End Sub

    <Fact>
    Public Sub MinimisingClosesTheListAndTheNextActivationRepaints()
        Using app As App = App.OnGame(standIns)
            app.Do("select_mod.OnClick")
            app.Do("min_app.OnClick")
            Assert.Equal("False", app.Get("combo_panel.Visible"))
            Assert.Equal("True", app.Get("just_minimized"))
            app.Do("OnActivated")
            Assert.Equal("False", app.Get("just_minimized"))
            ' Enabled is read only after the Scanner thread has ended, waiting up to about 10 s.
            Assert.Equal("False", app.WaitFor("Scanner.IsAlive", "False"))
            Assert.Equal("True", app.Get("Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub DraggingTheMenuBarMovesTheWindow()
        Using app As App = App.OnGame(standIns)
            ' The synthetic events leave the cursor where it is, so the window moves until the
            ' bar's point at 10,5 lies under the cursor.
            app.Do("menu_bar.OnMouseDown", "10 5")
            app.Do("menu_bar.OnMouseMove", "10 5")
            Dim mouse As Match = Regex.Match(app.Get("MousePosition"), "X=(-?\d+),Y=(-?\d+)")
            Dim bar As Match = Regex.Match(app.Get("menu_bar.Location"), "X=(-?\d+),Y=(-?\d+)")
            ' For example, a mouse at 500,300 and menu_bar at 0,20 give a window at 490,275,
            ' written in Driver's get form "{X=..,Y=..}".
            Dim x As Integer = CInt(mouse.Groups(1).Value) - 10 - CInt(bar.Groups(1).Value)
            Dim y As Integer = CInt(mouse.Groups(2).Value) - 5 - CInt(bar.Groups(2).Value)
            Assert.Equal("{X=" & x & ",Y=" & y & "}", app.Get("Location"))
        End Using
    End Sub

End Class
