Imports System.IO
Imports System.Text
Imports System.Net
Imports System.IO.File
Imports System.Xml.Serialization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Events "

    ''' <summary>
    ''' Drives the form's custom drop-down list, the option toggles, the search filter, the game
    ''' launch and the message-panel buttons. present_dialog fills up to eight option labels on
    ''' combo_panel, either from fixed lists or from the mod and level folders under bf2_path. It
    ''' records the requesting control in lookup_running and leaves longer lists in
    ''' combo_list_array, where dialog_down_click and dialog_up_click page through them eight at a
    ''' time. Toggle Tags (e, t, c) become conditions in query_string, which get_masters reads on
    ''' the Scanner thread. launch_server_Click and pw_ok_Click pass an ip:port string to launch,
    ''' which starts bf2.exe through Shell; on failure it shows dialog_panel with dialog_reason set
    ''' for get_dialog_message.
    ''' </summary>
    Public Sub present_dialog(ByVal x_position As Integer, ByVal y_position As Integer, ByVal x_size As Integer, ByVal control_used As String)

        ' An open list is closed first. If it was open at the very spot this call would place it
        ' (see the offsets below), the method stops there, so clicking the same control again
        ' closes the list.
        If combo_panel.Visible = True Then 'school for errors like popup window obscuring popup window when clicked
            combo_panel.Visible = False

            If combo_panel.Location.X = x_position - 2 And combo_panel.Location.Y = y_position + 17 Then
                Exit Sub
            End If
        End If

        ' Items build up as comma-terminated text, such as "All,16,32,64,", and item_count is
        ' counted alongside for the panel height.
        Dim return_string As String = ""
        Dim items_array() As String
        Dim item_count As Integer = 0

        If control_used = "selected_search" Then
            return_string = "Search Using Filters,Search By Name,Connect To,"
            item_count = 3
        End If

        If control_used = "map_size" Then
            return_string = "All,16,32,64,"
            item_count = 4
        End If

        ' One item per subfolder name under bf2_path & "mods"; bf2_path is joined directly, so it
        ' is expected to end with a separator.
        If control_used = "selected_mod" Then

            Dim d As New DirectoryInfo(bf2_path & "mods")
            Dim di As DirectoryInfo
            For Each di In d.GetDirectories("*")
                return_string = return_string & di.Name & ","
                item_count += 1
            Next

        End If

        ' The map list starts with "All", then adds one entry per level folder of the chosen mod.
        ' Underscores become spaces and the words are proper-cased, so "strike_at_karkand" becomes
        ' "Strike At Karkand"; the two names below then get their fixed spellings.
        If control_used = "selected_map" Then

            return_string = "All,"
            item_count = 1

            Try

                Dim d As New DirectoryInfo(bf2_path & "\mods\" + selected_mod.Text + "\levels")
                Dim di As DirectoryInfo
                Dim mapname As String
                For Each di In d.GetDirectories("*")
                    mapname = di.Name
                    mapname = StrConv(di.Name.Replace("_", " "), VbStrConv.ProperCase)

                    If mapname = "Devils Perch" Then
                        mapname = "Devil's Perch"
                    End If

                    If mapname = "Iron Gator" Then
                        mapname = "The Iron Gator"
                    End If

                    return_string = return_string & mapname & ","
                    item_count += 1
                Next

            Catch
                ' If the levels folder cannot be read, the list text falls back to "All" alone.
                return_string = "All,"
            End Try
        End If

        ' The trailing comma is cut before Split, so "All,16,32,64," gives four items, not four
        ' plus an empty fifth.
        return_string = Microsoft.VisualBasic.Left(return_string, Len(return_string) - 1)
        items_array = Split(return_string, ","c)


        ' Each row is 16 px plus 1, so four items give a 65 px panel. Longer lists get a fixed 129
        ' px (eight rows) and visible arrows. The full list is copied into combo_list_array with
        ' the window starting at item 0.
        If item_count <= 8 Then
            Me.combo_panel.Size = New System.Drawing.Size(x_size + 17, item_count * 16 + 1)
            Me.down_click.Visible = False
            Me.up_click.Visible = False
        Else
            Me.combo_panel.Size = New System.Drawing.Size(x_size + 17, 129)
            Me.down_click.Visible = True
            Me.up_click.Visible = True
            Me.up_click.Enabled = False
            Me.up_click.Image = Me.arrows.Images.Item(1)
            ReDim Me.combo_list_array(items_array.Length - 1)
            combo_list_array_topitem = 0
            items_array.CopyTo(Me.combo_list_array, 0)
        End If

        ' The panel sits 2 px left of and 17 px below the control's origin; this is the position
        ' compared on entry.
        Me.combo_panel.Location = New System.Drawing.Point(x_position - 2, y_position + 17)

        ' For lists shorter than eight, the first missing index throws, and the empty Catch stops
        ' filling; the remaining labels keep their previous text.
        Try
            Me.option_1.Text = items_array(0)
            Me.option_2.Text = items_array(1)
            Me.option_3.Text = items_array(2)
            Me.option_4.Text = items_array(3)
            Me.option_5.Text = items_array(4)
            Me.option_6.Text = items_array(5)
            Me.option_7.Text = items_array(6)
            Me.option_8.Text = items_array(7)
        Catch
        End Try

        Dim Control As System.Windows.Forms.Control

        ' Every child whose name starts with "option_" gets width x_size - 5 and height 15.
        Try
            For Each Control In Me.combo_panel.Controls

                If Microsoft.VisualBasic.Left(Control.Name, 7) = "option_" Then
                    Control.Size = New System.Drawing.Size(x_size - 5, 15)
                End If

            Next
        Finally
        End Try


        ' The arrows always start in the top-of-list state: down enabled, up disabled.
        Me.down_click.Image = Me.arrows.Images.Item(2)
        Me.down_click.Enabled = True
        Me.up_click.Image = Me.arrows.Images.Item(1)
        Me.up_click.Enabled = False

        ' set_option reads lookup_running to decide which control takes the clicked text. Focus
        ' goes to option_1 because check_dialog_focus closes the list when option_1 loses focus.
        lookup_running = control_used
        combo_panel.Visible = True
        Me.option_1.Focus()

    End Sub

    Private Sub select_mod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles selected_mod.Click, select_mod.Click
        ' The panel's offset is added to the control's offset within it, so the list is placed
        ' from the same origin as mods_and_maps_panel.
        Dim xpos As Integer = Me.mods_and_maps_panel.Location.X + Me.selected_mod.Location.X
        Dim ypos As Integer = Me.mods_and_maps_panel.Location.Y + Me.selected_mod.Location.Y

        present_dialog(xpos, ypos, Me.selected_mod.Size.Width, "selected_mod")

    End Sub


    Private Sub select_map_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles selected_map.Click, select_map.Click
        Dim xpos As Integer = Me.mods_and_maps_panel.Location.X + Me.selected_map.Location.X
        Dim ypos As Integer = Me.mods_and_maps_panel.Location.Y + Me.selected_map.Location.Y
        present_dialog(xpos, ypos, Me.selected_map.Size.Width, "selected_map")
    End Sub


    Private Sub numplayers_tb_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles numplayers_tb.Scroll
        Dim bar As GradientControls.ColorTrackBar = CType(sender, GradientControls.ColorTrackBar)

        ' min_players becomes the "numplayers >=" bound of the filter search.
        Me.min_players.Text = bar.Value.ToString
    End Sub

    Private Sub openspots_tb_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles openspots_tb.Scroll
        Dim bar As GradientControls.ColorTrackBar = CType(sender, GradientControls.ColorTrackBar)

        ' open_spots becomes the lower bound on free public slots in the filter search.
        Me.open_spots.Text = bar.Value.ToString
    End Sub

    Private Sub select_map_size_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles map_size.Click, select_map_size.Click
        ' map_size sits on filters_panel, so that panel's offset is used instead.
        Dim xpos As Integer = Me.filters_panel.Location.X + Me.map_size.Location.X
        Dim ypos As Integer = Me.filters_panel.Location.Y + Me.map_size.Location.Y
        present_dialog(xpos, ypos, Me.map_size.Size.Width, "map_size")
    End Sub


    Private Sub toggle_selections(ByVal sender As Object, ByVal e As System.EventArgs) Handles ranked_p.Click, unlocks_p.Click, punkbuster_p.Click, voip_p.Click
        Me.begin_button.Focus()

        ' The Tag cycles e → t → c → e with image indexes 1, 2, 0. The filter adds "= 1" for t, "=
        ' 0" for c, and nothing for e.
        With sender
            If .tag = "e" Then
                .tag = "t"
                .image = Me.images.Images.Item(1)
            ElseIf .tag = "t" Then
                .tag = "c"
                .image = Me.images.Images.Item(2)
            ElseIf .tag = "c" Then
                .tag = "e"
                .image = Me.images.Images.Item(0)
            End If
        End With
    End Sub

    Private Sub toggle_close_on_launch(ByVal sender As Object, ByVal e As System.EventArgs) Handles close_on_launch.Click
        Me.begin_button.Focus()

        ' A two-state y/n flag; launch exits the application after starting the game only when it
        ' reads "y".
        With sender
            If .tag = "y" Then
                .tag = "n"
                .image = Me.images.Images.Item(0)
            ElseIf .tag = "n" Then
                .tag = "y"
                .image = Me.images.Images.Item(1)
            End If
        End With
    End Sub

#End Region

#Region " Control Launchers "

    Private Sub search_using_filters_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        query_string = ""
        ' With mod "bf2", map All, min 10, open 2, ranked "t" and size All, the result is: -N
        ' battlefield2 -o 1 -f "((gamevariant = 'bf2') and (numplayers >=10) and ((maxplayers -
        ' reservedslots - numplayers) >= 2) and (bf2_ranked = 1))".
        query_string = " -N battlefield2 -o 1 -f " & """" & "("

        query_string = query_string & "(gamevariant = '" & Me.selected_mod.Text & "')"


        If Me.selected_map.Text <> "All" Then
            ' The apostrophe in this name would close the quoted literal, so a prefix LIKE is used
            ' instead.
            If Me.selected_map.Text = "Devil's Perch" Then
                query_string = query_string & " and (mapname like 'devils%')"
            Else
                query_string = query_string & " and (mapname = '" & Me.selected_map.Text & "')"
            End If
        End If

        query_string = query_string & " and (numplayers >=" & Me.min_players.Text & ")"
        query_string = query_string & " and ((maxplayers - reservedslots - numplayers) >= " & Me.open_spots.Text & ")"

        If Me.ranked_p.Tag = "t" Then
            query_string = query_string & " and (bf2_ranked = 1)"
        ElseIf Me.ranked_p.Tag = "c" Then
            query_string = query_string & " and (bf2_ranked = 0)"
        End If

        If Me.voip_p.Tag = "t" Then
            query_string = query_string & " and (bf2_voip = 1)"
        ElseIf Me.voip_p.Tag = "c" Then
            query_string = query_string & " and (bf2_voip = 0)"
        End If

        If Me.unlocks_p.Tag = "t" Then
            query_string = query_string & " and (bf2_globalunlocks = 1)"
        ElseIf Me.unlocks_p.Tag = "c" Then
            query_string = query_string & " and (bf2_globalunlocks = 0)"
        End If

        If Me.punkbuster_p.Tag = "t" Then
            query_string = query_string & " and (bf2_anticheat = 1)"
        ElseIf Me.punkbuster_p.Tag = "c" Then
            query_string = query_string & " and (bf2_anticheat = 0)"
        End If

        If Me.map_size.Text <> "All" Then
            query_string = query_string & " and (bf2_mapsize = " & Me.map_size.Text & ")"
        End If

        query_string = query_string & ")" & """"

        ' Scanner is also reassigned by Form1_Activated, so it always refers to the most recently
        ' started worker.
        Scanner = New System.Threading.Thread(AddressOf get_masters)
        Scanner.Start()
    End Sub

#End Region

#Region " Other Control Events "

    Private Sub close_app_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles close_app.Click
        Application.Exit()
    End Sub

    Private Sub min_app_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles min_app.Click
        ' The list is hidden before minimizing. just_minimized makes the next Activated event
        ' start the delayed repaint.
        Me.combo_panel.Visible = False
        Me.WindowState = FormWindowState.Minimized
        just_minimized = True
    End Sub


    Private Sub sf_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sf_close.Click
        Me.main_panel.Visible = True
        Me.server_found_panel.Visible = False
    End Sub

    Private Sub next_server_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles next_server.Click
        ' The position is advanced before step_through_servers runs, so that call sees the new
        ' index into servers_array.
        server_array_position += 1
        step_through_servers()
    End Sub

    Private Sub launch_server_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles launch_server.Click

        ' A Tag of "1" marks a password-protected server. Instead of launching, it shows pw_panel
        ' titled "Password Required", the title get_dialog_message reads; pw_ok_Click then does
        ' the launch.
        If Me.si_password_pb.Tag = "1" Then
            Me.server_found_panel.Enabled = False
            Me.pw_panel.Visible = True
            Me.password_title.Text = "Password Required"
            get_dialog_message()
            Exit Sub
        End If


        launch(servers_array(server_array_position) & ":" & Me.si_gameport.Text)

    End Sub

    Private Sub launch(ByVal ipport As String)

        Dim bf2_ip As String = Microsoft.VisualBasic.Left(ipport, InStr(ipport, ":") - 1)
        Dim bf2_port As String = Microsoft.VisualBasic.Right(ipport, Len(ipport) - InStrRev(ipport, ":"))
        Dim bf2_serverpass As String = Me.server_password.Text
        ' The password box is cleared before Shell, so it is empty whether or not the launch
        ' succeeds.
        Me.server_password.Text = ""

        Try
            ' The game starts with its install folder as the current directory. bf2_path must end
            ' with a separator, since "bf2.exe" is appended directly. Shell does not wait for the
            ' game to exit.
            ChDir(bf2_path)
            Shell(bf2_path & "bf2.exe +modPath mods/" & selected_mod.Text & " +username " & Me.bf2_username.Text & " +playerPassword " & Me.bf2_password.Text & " +joinServer " & bf2_ip & " +password " & bf2_serverpass & " +port " & bf2_port & " " & Trim(Me.bf2_paramaters.Text), AppWinStyle.NormalFocus, False)

            ' The exit happens only after Shell returned without throwing.
            If Me.close_on_launch.Tag = "y" Then
                Application.Exit()
            End If
        Catch
            ' The panel that was showing is disabled; mb_button_1_Click later re-enables it by
            ' checking main_panel.Visible.
            If Me.server_found_panel.Visible = True Then
                Me.server_found_panel.Enabled = False
            Else
                Me.main_panel.Enabled = False
            End If
            Me.dialog_panel.Visible = True
            dialog_reason = "launch_bf2_failed"
            Me.mb_button_1.Text = "Close"
            Me.mb_button_2.Text = "Help"
            get_dialog_message()
        End Try

    End Sub

    Private Sub pw_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pw_cancel.Click
        ' Cancel clears the typed password and re-enables whichever of the two panels is visible.
        Me.pw_panel.Visible = False
        Me.server_password.Text = ""
        If Me.server_found_panel.Visible = True Then
            Me.server_found_panel.Enabled = True
            Me.server_found_panel.Visible = True
        Else
            Me.main_panel.Enabled = True
            Me.main_panel.Visible = True
        End If
    End Sub

    Private Sub pw_ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pw_ok.Click

        Me.pw_panel.Visible = False
        Dim ipport As String = ""
        ' Launched from the results panel, the chosen server and port are used. From the main
        ' panel (Connect To), the typed "ip:port" is used as-is and stored as entry 0 of a
        ' two-slot servers_array.
        If Me.server_found_panel.Visible = True Then
            Me.server_found_panel.Enabled = True
            ipport = servers_array(server_array_position) & ":" & Me.si_gameport.Text
        Else
            Me.main_panel.Enabled = True
            ReDim servers_array(1)
            server_array_position = 0
            servers_array(0) = Me.search_text.Text
            ipport = Me.search_text.Text
        End If
        launch(ipport)
    End Sub


    Private Sub btn_1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' "gs" opens the download page and exits. "update" reads the first line of the downloaded
        ' text as a link and opens it only when it parses as an absolute http or https Uri, then
        ' exits either way.
        Select Case dialog_reason

            Case "gs"

                Process.Start("http://tools.example/papers.htm#gslist")
                Application.Exit()

            Case "update"

                Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://updates.example//runchecks//latestversion.txt")
                req.KeepAlive = False
                Dim resp As System.Net.HttpWebResponse = req.GetResponse()
                Dim sr As Object = New StreamReader(resp.GetResponseStream(), System.Text.Encoding.Default)
                Dim latest_location As String = sr.readline
                resp.Close()
                Dim latest_uri As Uri = Nothing
                Try
                    latest_uri = New Uri(latest_location)
                Catch
                    latest_uri = Nothing
                End Try
                If Not latest_uri Is Nothing AndAlso (latest_uri.Scheme = Uri.UriSchemeHttp OrElse latest_uri.Scheme = Uri.UriSchemeHttps) Then
                    Process.Start(latest_uri.AbsoluteUri)
                End If
                Application.Exit()
        End Select

    End Sub

    Private Sub btn_2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Input problems re-enable main_panel, startup failures exit, and a launch failure returns
        ' from results to the main panel.
        Select Case dialog_reason

            Case "launch_bf2_failed"
                Me.server_found_panel.Enabled = True
                Me.server_found_panel.Visible = False
                Me.dialog_panel.Visible = False
                Me.main_panel.Visible = True

            Case "ns", "invalid_server_entered"
                Me.main_panel.Enabled = True
                Me.dialog_panel.Visible = False

            Case "gs"
                Application.Exit()

            Case "no_bf2"
                Application.Exit()

            Case "nuopm"
                Me.dialog_panel.Visible = False
                Me.main_panel.Enabled = True
                Me.main_panel.Visible = True

            Case "disabled", "update", "failed"
                Application.Exit()

        End Select

    End Sub

    Private Sub sp_close_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.pw_panel.Visible = False
        Me.server_password.Text = ""
        Me.server_found_panel.Enabled = True
        Me.server_found_panel.Visible = True
    End Sub


    Private Sub pw_help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pw_help.Click

        ' The text follows the title the caller set: begin_search sets "Password May Be Required",
        ' launch_server_Click sets "Password Required". A Tag of "t" tells help_panel_close_Click
        ' to bring the password panel back, and the typed password is kept.
        If Me.password_title.Text = "Password May Be Required" Then
            Me.help_panel_text.Text = "The server you are joining may require a password. If it does then enter the password in the box provided. Click Ok to continue joining the server (whether you have entered a password or not) or click Cancel to return to the browser."
        Else
            Me.help_panel_text.Text = "The server you are joining is password-protected. If yo know the password then enter it in the box provided and click Ok. If you do not know the password or do not want to join the server click Cancel to return to the browser."
        End If

        Me.pw_panel.Visible = False
        Me.help_panel.Visible = True
        Me.pw_panel.Tag = "t"

    End Sub

    Private Sub dialog_down_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles down_click.Click

        ' combo_list_array_topitem starts an eight-item window and never exceeds Length - 8, so
        ' topitem + 7 stays in range. With 20 items, 0 moves to 8 (16 < 20). The next click fails
        ' 24 < 20, so it jumps to 12, showing items 12–19, and disables down.
        If combo_list_array_topitem + 16 < combo_list_array.Length Then
            combo_list_array_topitem = combo_list_array_topitem + 8
        Else
            combo_list_array_topitem = combo_list_array.Length - 8
            Me.down_click.Image = Me.arrows.Images.Item(3)
            Me.down_click.Enabled = False
        End If

        Me.up_click.Image = Me.arrows.Images.Item(0)
        Me.up_click.Enabled = True

        Me.option_1.Text = Me.combo_list_array(combo_list_array_topitem)
        Me.option_2.Text = Me.combo_list_array(combo_list_array_topitem + 1)
        Me.option_3.Text = Me.combo_list_array(combo_list_array_topitem + 2)
        Me.option_4.Text = Me.combo_list_array(combo_list_array_topitem + 3)
        Me.option_5.Text = Me.combo_list_array(combo_list_array_topitem + 4)
        Me.option_6.Text = Me.combo_list_array(combo_list_array_topitem + 5)
        Me.option_7.Text = Me.combo_list_array(combo_list_array_topitem + 6)
        Me.option_8.Text = Me.combo_list_array(combo_list_array_topitem + 7)

    End Sub

    Private Sub dialog_up_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up_click.Click

        Dim topitem As Integer

        ' The step back is 8 unless that would reach 0 or below. From 12 it goes to 4; from 4 or 8
        ' it goes to 0 and disables up. Down is always re-enabled.
        If combo_list_array_topitem - 8 > 0 Then
            topitem = combo_list_array_topitem - 8
            combo_list_array_topitem = topitem
        Else
            topitem = 0
            combo_list_array_topitem = 0
            Me.up_click.Image = Me.arrows.Images.Item(1)
            Me.up_click.Enabled = False
        End If

        Me.down_click.Image = Me.arrows.Images.Item(2)
        Me.down_click.Enabled = True

        Me.option_1.Text = Me.combo_list_array(topitem)
        Me.option_2.Text = Me.combo_list_array(topitem + 1)
        Me.option_3.Text = Me.combo_list_array(topitem + 2)
        Me.option_4.Text = Me.combo_list_array(topitem + 3)
        Me.option_5.Text = Me.combo_list_array(topitem + 4)
        Me.option_6.Text = Me.combo_list_array(topitem + 5)
        Me.option_7.Text = Me.combo_list_array(topitem + 6)
        Me.option_8.Text = Me.combo_list_array(topitem + 7)

    End Sub

#End Region

#Region " Move Form "


    Private Sub move_app_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles menu_bar.MouseDown
        ' This stores the negated click point within the bar. With the bar at (0,0), clicking at x
        ' 10 gives an offset of -10, so a cursor at screen x 500 later puts the form at x 490,
        ' keeping the grab point under the cursor.
        ptOffset = New Point(0 - e.X - Me.menu_bar.Left, 0 - e.Y - Me.menu_bar.Top)
    End Sub

    Private Sub move_app_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles menu_bar.MouseMove
        ' The form follows the cursor only while the left button is held.
        If e.Button = MouseButtons.Left Then
            Dim mousePos As Point = Control.MousePosition
            mousePos.Offset(ptOffset.X, ptOffset.Y)
            Me.Location = mousePos
        End If
    End Sub


#End Region

#Region " Select Search "

    Private Sub select_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles selected_search.Click, select_search.Click
        ' Same placement rule as the mod list, for the search-type choices.
        Dim xpos As Integer = Me.mods_and_maps_panel.Location.X + Me.selected_search.Location.X
        Dim ypos As Integer = Me.mods_and_maps_panel.Location.Y + Me.selected_search.Location.Y
        present_dialog(xpos, ypos, Me.selected_search.Size.Width, "selected_search")
    End Sub

#End Region

End Class
