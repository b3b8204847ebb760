' Runs the browser window's search button, its option picker and its message panels. begin_search
' checks that the account fields are filled, builds a filter string for a master-server query from
' the chosen mod, map, player counts, flag settings and map size, and starts get_masters on a new
' thread held in Scanner. The message flows share the dialog_reason field. A handler sets that
' field, makes a panel visible, then calls get_dialog_message, which fills text only for the
' panels that are visible at that moment. The button handlers then read dialog_reason again to
' decide whether to close the panel, re-enable main_panel or exit the application.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Management
Imports Microsoft.Win32
Imports System.Threading
Imports System.Net
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Net.Sockets

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Branches on selected_search.Text once both account fields are filled. There is no Case Else,
    ''' so any other text in that box makes the click do nothing.
    ''' </summary>
    Private Sub begin_search(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles begin_button.Click
        If bf2_username.Text = "" Or bf2_password.Text = "" Then
            ' The panel is shown and main_panel disabled before get_dialog_message is called,
            ' because that method only writes text into panels that are already visible.
            dialog_panel.Enabled = True
            dialog_panel.Visible = True
            main_panel.Enabled = False
            dialog_reason = "nuopm"
            mb_button_1.Text = "Close"
            mb_button_2.Text = "Help"
            get_dialog_message()
            Exit Sub
        Else
            Select Case selected_search.Text

                Case "Search Using Filters"
                    query_string = ""
                    ' The filter is wrapped in an outer pair of parentheses inside a double-quoted
                    ' argument, with clauses joined by " and ". For mod bf2, map All, minimum 0,
                    ' open spots 1, all flags unset and size All, the string becomes  -N
                    ' battlefield2 -o 1 -f "((gamevariant = 'bf2') and (numplayers >=0) and
                    ' ((maxplayers - reservedslots - numplayers) >= 1))".
                    query_string = " -N battlefield2 -o 1 -f ""("
                    query_string = query_string & "(gamevariant = '" & selected_mod.Text & "')"
                    If selected_map.Text <> "All" Then
                        ' This map is matched by prefix instead of inserting its display name,
                        ' whose apostrophe would close the quoted literal.
                        If selected_map.Text = "Devil's Perch" Then
                            query_string = query_string & " and (mapname like 'devil%')"
                        Else
                            query_string = query_string & " and (mapname = '" & selected_map.Text & "')"
                        End If
                    End If
                    ' Both counts are inserted unquoted, as numbers. Open spots exclude reserved
                    ' slots: with max 64, reserved 4 and 50 players, 10 spots are free.
                    query_string = query_string & " and (numplayers >=" & min_players.Text & ")"
                    query_string = query_string & " and ((maxplayers - reservedslots - numplayers) >= " & open_spots.Text & ")"
                    ' Each flag tag works as a tri-state. "t" requires the field to be 1, "c"
                    ' requires 0, and any other tag adds no clause. The next three blocks follow
                    ' the same rule.
                    If ranked_p.Tag = "t" Then
                        query_string = query_string & " and (bf2_ranked = 1)"
                    ElseIf ranked_p.Tag = "c" Then
                        query_string = query_string & " and (bf2_ranked = 0)"
                    End If
                    If voip_p.Tag = "t" Then
                        query_string = query_string & " and (bf2_voip = 1)"
                    ElseIf voip_p.Tag = "c" Then
                        query_string = query_string & " and (bf2_voip = 0)"
                    End If
                    If unlocks_p.Tag = "t" Then
                        query_string = query_string & " and (bf2_globalunlocks = 1)"
                    ElseIf unlocks_p.Tag = "c" Then
                        query_string = query_string & " and (bf2_globalunlocks = 0)"
                    End If
                    If punkbuster_p.Tag = "t" Then
                        query_string = query_string & " and (bf2_anticheat = 1)"
                    ElseIf punkbuster_p.Tag = "c" Then
                        query_string = query_string & " and (bf2_anticheat = 0)"
                    End If

                    ' The map size is inserted unquoted, so the box holds a number whenever it
                    ' isn't "All".
                    If Me.map_size.Text <> "All" Then
                        query_string = query_string & " and (bf2_mapsize = " & map_size.Text & ")"
                    End If
                    query_string = query_string & ")"""

                    ' query_string is a field, and it is complete before the thread starts.
                    ' Scanner is overwritten with each new thread.
                    Scanner = New Thread(AddressOf Me.get_masters)
                    Scanner.Start()

                Case "Search By Name"
                    query_string = ""
                    ' The name filter is a single substring match. Typing ab'c yields hostname
                    ' LIKE '%ab''c%'.
                    query_string = " -N battlefield2 -o 1 -f ""("
                    ' The whole filter sits inside double quotes on the command line, so double
                    ' quotes are stripped from the typed name to keep it from ending that argument
                    ' early, and an apostrophe is doubled to stay inside the quoted literal.
                    query_string = query_string & "hostname LIKE '%" & Replace(Replace(Me.search_text.Text, """", ""), "'", "''") & "%'"
                    query_string = query_string & ")"""


                    Scanner = New Thread(AddressOf Me.get_masters)
                    Scanner.Start()

                Case "Connect To"
                    Dim tmp_ip As System.Net.IPAddress
                    Dim tmp_port As Integer

                    ' With no colon, InStr returns 0 and Left gets a length of -1, which throws. A
                    ' port that is empty or not numeric makes CInt throw. Both cases land in the
                    ' Catch.
                    Try
                        tmp_ip = System.Net.IPAddress.Parse(Microsoft.VisualBasic.Left(Me.search_text.Text, InStr(search_text.Text, ":") - 1))
                        tmp_port = CInt(Microsoft.VisualBasic.Right(search_text.Text, Len(Me.search_text.Text) - InStr(search_text.Text, ":")))

                    Catch
                        ' The error dialog is filled after it is made visible, and Exit Sub skips
                        ' the password panel.
                        main_panel.Enabled = False
                        dialog_reason = "invalid_server_entered"
                        mb_button_1.Text = "Close"
                        mb_button_2.Text = "Help"
                        dialog_panel.Visible = True
                        get_dialog_message()
                        Exit Sub
                    End Try

                    ' The title must be set before get_dialog_message runs, because that method
                    ' picks its wording by comparing password_title.Text with this exact string.
                    main_panel.Enabled = False
                    pw_panel.Visible = True
                    password_title.Text = "Password May Be Required"
                    get_dialog_message()

            End Select

        End If


    End Sub
    ''' <summary>
    ''' Dismissible reasons return to main_panel, and the startup failures end the application.
    ''' After a failed launch, control returns to whichever of main_panel or server_found_panel is
    ''' on show. Any other reason leaves everything as it is.
    ''' </summary>
    Private Sub mb_button_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mb_button_1.Click
        Select Case dialog_reason
            Case "no_servers", "invalid_server_entered", "nuopm"
                dialog_panel.Visible = False
                main_panel.Enabled = True
            Case "no_bf2", "disabled", "failed"
                Application.Exit()
            Case "launch_bf2_failed"
                dialog_panel.Visible = False
                If main_panel.Visible = True Then
                    main_panel.Enabled = True
                Else
                    server_found_panel.Enabled = True
                End If
        End Select

    End Sub

    ''' <summary>
    ''' dialog_panel is hidden and help_panel shown before get_dialog_message runs, so only the help
    ''' text for the current dialog_reason is written.
    ''' </summary>
    Private Sub mb_button_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mb_button_2.Click
        help_panel.Visible = True
        dialog_panel.Visible = False
        get_dialog_message()

    End Sub


    ''' <summary>
    ''' Opens a download page for "gs" or the update link for "update". Whatever the reason, the
    ''' application exits once the Select finishes.
    ''' </summary>
    Private Sub mb3_button_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mb3_button_1.Click
        Select Case dialog_reason
            Case "gs"
                Dim browse_url As String
                browse_url = "http://toolsite.example/papers.htm#gslist"
                Process.Start(browse_url)

            Case "update"
                Dim update_request As HttpWebRequest
                Dim update_stream As Object
                Dim update_response As HttpWebResponse
                update_request = WebRequest.Create("http://www.serverscout.example//runchecks//latestversion.txt")
                update_request.KeepAlive = False
                update_response = update_request.GetResponse
                ' Only the first line of the response is read, and it is used as the update link.
                update_stream = New StreamReader(update_response.GetResponseStream(), System.Text.Encoding.Default)
                Dim update_link As Uri = get_web_link(update_stream.readline)
                update_response.Close()
                ' When that line is missing or isn't an http or https address, nothing is opened,
                ' but the exit below still runs.
                If Not update_link Is Nothing Then
                    Process.Start(update_link.AbsoluteUri)
                End If

        End Select

        Application.Exit()


    End Sub

    ''' <summary>
    ''' Returns Nothing for a null line. It also returns Nothing for a string the Uri constructor
    ''' rejects (for example a relative path, whose exception is swallowed) and for any scheme other
    ''' than http or https. A line with trailing spaces still parses after Trim, while a file or ftp
    ''' link yields Nothing.
    ''' </summary>
    Private Function get_web_link(ByVal link As String) As Uri
        If link Is Nothing Then
            Return Nothing
        End If
        Try
            Dim parsed As New Uri(link.Trim())
            If parsed.Scheme = Uri.UriSchemeHttp Or parsed.Scheme = Uri.UriSchemeHttps Then
                Return parsed
            End If
        Catch
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Quit exits whatever dialog_reason holds.
    ''' </summary>
    Private Sub mb3_button_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mb3_button_2.Click
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Behaves the same as mb_button_2_Click: it swaps the dialog for the help panel and fills the
    ''' help text.
    ''' </summary>
    Private Sub mb_button_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mb_button_3.Click
        help_panel.Visible = True
        dialog_panel.Visible = False
        get_dialog_message()

    End Sub

    ''' <summary>
    ''' The option list is closed before the manual opens in the default browser.
    ''' </summary>
    Private Sub help_app_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_app.Click
        combo_panel.Visible = False
        Dim browse_url As String
        browse_url = "http://www.serverscout.example/manual.htm"
        Process.Start(browse_url)

    End Sub

    ''' <summary>
    ''' Shared by the eight option buttons. lookup_running names the field the option list is
    ''' currently filling, and the clicked button's text is copied into that field.
    ''' </summary>
    Private Sub set_option(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option_1.Click, option_2.Click, option_3.Click, option_4.Click, option_5.Click, option_6.Click, option_7.Click, option_8.Click
        If lookup_running = "selected_mod" Then
            selected_mod.Text = sender.Text
            ' Changing the mod resets the map to "All", so a map picked under the previous mod
            ' isn't carried into the filter.
            selected_map.Text = "All"
        End If
        If lookup_running = "selected_map" Then
            selected_map.Text = sender.Text
        End If
        If lookup_running = "map_size" Then
            map_size.Text = sender.Text
        End If
        If lookup_running = "selected_search" Then
            selected_search.Text = sender.Text
            ' Filter search uses no free text, so the text box is hidden. The name and address
            ' modes show the box and clear it.
            If sender.text = "Search Using Filters" Then
                search_text_panel.Visible = False
            Else
                search_text_panel.Visible = True
                search_text.Text = ""
            End If
        End If
        ' The option list closes after every pick, including when lookup_running matches none of
        ' the four names.
        combo_panel.Visible = False

    End Sub

    ''' <summary>
    ''' The flag is cleared first, so the delayed toggle runs once for each time just_minimized is
    ''' set.
    ''' </summary>
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If just_minimized = True Then
            just_minimized = False
            Scanner = New Thread(AddressOf Me.ActivateRepaint)
            Scanner.Start()
        End If

    End Sub

    Sub ActivateRepaint()
        ' The wait runs on its own thread so the Activated handler returns at once. The Enabled
        ' toggle then follows after 250 ms, on the form's own thread.
        Thread.Sleep(250)
        ' Each Invoke blocks until the form's thread has run it, so the disable always happens
        ' before the re-enable.
        Me.Invoke(Sub() Me.Enabled = False)
        Me.Invoke(Sub() Me.Enabled = True)
    End Sub

    ''' <summary>
    ''' Closes the option list when option_1 loses focus.
    ''' </summary>
    Private Sub check_dialog_focus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option_1.Leave
        If combo_panel.Visible = True Then
            combo_panel.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Each section tests its own panel's visibility, so one call can fill several panels. A reason
    ''' that a section doesn't list leaves that panel's text unchanged.
    ''' </summary>
    Sub get_dialog_message()
        If pw_panel.Visible = True Then
            ' The wording depends on which title the caller set: the "May Be Required" string for
            ' a direct connect, anything else for a server known to be protected.
            If password_title.Text = "Password May Be Required" Then
                password_panel_text.Text = "If the server you are joining requires a password enter it now. Click OK to join the server or cancel to return to the browser."
            Else
                password_panel_text.Text = "The server you selected is password-protected. Enter password and click Ok or click Cancel to return to the browser."
            End If
        End If
        If dialog3_panel.Visible Then
            Select Case dialog_reason
                Case "update"
                    ' Update text is written only when the box is empty, so text placed there
                    ' earlier is kept. The "gs" case below always overwrites its text.
                    If dialog3_text.Text = "" Then
                        dialog3_text.Text = "You need to download the update as it may include fixes essential for the correct operation of the software. If you don't download the update, you won't be able to use the browser."
                    End If
                    dialog3_title.Text = "Update Available"
                Case "gs"
                    dialog3_text.Text = "This application requires gslist.exe. Download the zip file and extract gslist.exe to the Battlefield Browser Lite directory. Click Ok to download now."
                    dialog3_title.Text = "Gslist.exe Not Found"
            End Select
        End If
        If help_panel.Visible Then
            Select Case dialog_reason
                Case "disabled"
                    help_panel_text.Text = "This means that I have disabled this version of the browser. It could be for a number of reasons such as a critical bug found. If this is the case disabling it is the safest option while we work on a fix." & vbLf & vbLf & "Visit www.serverscout.example for more information."
                    help_title.Text = "Help: Version Disabled"
                Case "failed"
                    help_panel_text.Text = "This means that the application was unable to contact the Battlefield Browser homepage. This functionality is essential for its correct operation. Ensure that you are allowing access outbound on port 80 and that your internet connection is ok. Check too that you are able to access www.serverscout.example via a browser."
                    help_title.Text = "Help: Validation Failed"
                Case "no_bf2"
                    help_panel_text.Text = "Battlefield 2 may not have been installed correctly meaning it could not be located using the registry. Battlefield Browser Lite can use this location as a paramater though so try adding the full path to your shortcut so it reads, for example, ""c:\BBLite\BBLite.exe"" d:\Battlefield 2\bf2.exe. More information is available in the manual at www.serverscout.example/manual"
                    help_title.Text = "Help: Battlefield 2 Not Found"
                Case "update"
                    help_panel_text.Text = "There is an update available. You need to download the update as it may include fixes essential for the correct operation of the software. If you don't download the update, you won't be able to use the browser."
                    help_title.Text = "Help: Update Available"
                Case "gs"
                    help_panel_text.Text = "Gslist is an application written by Marco Bellini. It provides the master server querying functionality. Without it, the browser can't function so you must download it to use this application. Download the zip file and extract only gslist.exe to the Battlefield Browser Lite program directory. Click Ok to close the application and begin the download or Quit to exit."
                    help_title.Text = "Help: Gslist.exe Not Found"
                Case "no_servers"
                    help_panel_text.Text = "Your search resulted in no servers being found. You should check your filter settings or server search text to ensure you've not set them too restrictively. If you think your search should result in more servers then try checking your firewall settings."
                    help_title.Text = "Help: No Servers Found"
                Case "launch_bf2_failed"
                    help_panel_text.Text = "Battlefield 2 was located correctly but failed to launch. This could be for a number of reasons so please visit www.serverscout.example for more information or try the forums."
                    help_title.Text = "Help: Battlefield 2 Launch Failed"
                Case "nuopm"
                    help_panel_text.Text = "You need to enter your Battlefield 2 Userid and Password before searching or connecting so they're there ready for when you join servers." & vbLf & vbLf & "Note that these are only used when connecting to servers, they are not stored or transmitted in any other way."
                    help_title.Text = "Help: Userid / Password Blank"
                Case "invalid_server_entered"
                    help_panel_text.Text = "You have not entered the server name and port in the correct format. You need to enter the server IP address followed by a colon ( : ) followed by the server client port (the default is 16567). For example, 203.0.113.126:16567"
                    help_title.Text = "Help: Invalid Server Entered"


            End Select


        End If

        ' Most reasons here overwrite both title and text. "disabled" keeps any existing
        ' dialog_text, as the update case above does.
        If dialog_panel.Visible Then

            Select Case dialog_reason
                Case "disabled"
                    ' Only empty text is replaced, so a message already placed in dialog_text
                    ' survives.
                    If dialog_text.Text = "" Then
                        dialog_text.Text = "This version of the browser has been disabled. It could be for a number of reasons such as a critical bug found. Visit www.serverscout.example for more information."
                    End If
                    dialog_title.Text = "Version Disabled"
                Case "failed"
                    dialog_text.Text = "Unable to contact the Battlefield Browser homepage to validate application. Check your internet connection and try browsing to www.serverscout.example."
                    dialog_title.Text = "Validation Failed"
                Case "no_bf2"
                    dialog_text.Text = "Battlefield 2 may not have been installed correctly meaning it could not be located. Click Help for more information."
                    dialog_title.Text = "Battlefield 2 Not Found"
                Case "no_servers"
                    dialog_text.Text = "Your search resulted in no servers being found. Try changing your filter settings."
                    dialog_title.Text = "No Servers Found"
                Case "launch_bf2_failed"
                    dialog_text.Text = "Battlefield 2 failed to launch. This could be due to a program error or erroneous install."
                    dialog_title.Text = "Battlefield 2 Launch Failed"
                Case "nuopm"
                    dialog_text.Text = "You need to enter your Battlefield 2 Userid and Password before trying to search or connect."
                    dialog_title.Text = "Userid / Password Blank"
                Case "invalid_server_entered"
                    dialog_text.Text = "Enter the server IP address, a colon ( : ) then port (default 16567). Eg, 203.0.113.126:16567"
                    dialog_title.Text = "Invalid Server Entered"

            End Select

        End If


    End Sub

    ''' <summary>
    ''' When pw_panel.Tag is "t", closing help returns to the password panel and resets the tag to
    ''' "f", whatever dialog_reason holds.
    ''' </summary>
    Private Sub help_panel_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_panel_close.Click
        If pw_panel.Tag = "t" Then
            pw_panel.Visible = True
            pw_panel.Tag = "f"
        Else
            Select Case dialog_reason
                Case "disabled", "failed", "no_bf2"
                    Application.Exit()
                ' "motd" is dismissed like the other non-fatal reasons, although
                ' get_dialog_message writes no text for it.
                Case "no_servers", "nuopm", "invalid_server_entered", "motd"
                    dialog_panel.Visible = False
                    main_panel.Enabled = True
                ' For update and gs the other panels are left as they are, and only help is
                ' hidden.
                Case "update", "gs"

                Case "launch_bf2_failed"
                    ' A failed launch reuses mb_button_1_Click so that the same panel is restored.
                    mb_button_1_Click(sender, e)
            End Select
        End If
        ' Application.Exit returns to its caller, so help is hidden on every branch.
        help_panel.Visible = False


    End Sub


    ''' <summary>
    ''' Both homepage links share this handler.
    ''' </summary>
    Private Sub bb_text_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles visit_homepage_2.Click, visit_homepage_1.Click
        Dim browse_url As String
        browse_url = "http://www.serverscout.example"
        Process.Start(browse_url)
    End Sub

    ''' <summary>
    ''' Opens the forums page in the default browser.
    ''' </summary>
    Private Sub launch_boards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles launch_boards.Click
        Dim browse_url As String
        browse_url = "http://www.serverscout.example/boards"
        Process.Start(browse_url)

    End Sub
End Class
