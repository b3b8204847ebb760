' Form startup and the server search flow. On load, the form lays out its panels, reads a remote
' status notice, and finds the install folder, which must hold the game executable. A search turns
' the form's selections into a filter argument in query_string. A background thread then runs a
' helper executable, loads the list file it leaves into servers_array, and returns to the UI
' thread. From there, step_through_servers queries servers one at a time over UDP, starting at
' server_array_position, and shows the first one that answers. Every dialog case sets
' dialog_reason and the button labels before calling get_dialog_message.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports System.Net
Imports System.IO
Imports System.Threading
Imports System.Net.Sockets
Imports System.Text
Imports System.Data
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Overrides Property BackgroundImage() As System.Drawing.Image
        Get
            Return renderBmp
        End Get
        Set(ByVal Value As System.Drawing.Image)
            ' Any assigned image is redrawn into a fixed 403x465 24-bit bitmap matching the
            ' ClientSize that Form1_Load sets. The getter returns that copy, not the original
            ' image.
            renderBmp = New Bitmap(403, 465, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
            ' The Graphics object is disposed once the image is drawn. The bitmap itself stays in
            ' renderBmp.
            Dim g As Graphics
            g = Graphics.FromImage(renderBmp)
            g.DrawImage(Value, 0, 0, 403, 465)
            g.Dispose()
        End Set
    End Property
    ''' <summary>
    ''' The steps run in this order: panel layout, the remote notice check, the install folder
    ''' lookup, the file checks, and finally the filter defaults. The notice and its failure jump
    ''' straight to checks_done, so the folder lookup is skipped for them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim current_version As String = "1.0"

        Dim notice_request As HttpWebRequest
        Dim notice_response As HttpWebResponse = Nothing
        Dim notice_stream As Object
        Dim status As String

        main_panel.Visible = True
        server_found_panel.Visible = False
        server_found_panel.Location = New Point(16, 34)
        Me.ClientSize = New Size(403, 465)
        search_text_panel.Visible = True
        search_text_panel.Visible = False
        version_1.Text = "Version " & current_version
        version_2.Text = "Version " & current_version
        ' Each panel is centred in the 403x465 client area. For example, a 300-wide panel gets an
        ' x of (403-300)/2 = 51.5, which the implicit conversion rounds to 52.
        dialog_panel.Location = New Point((Me.ClientSize.Width - dialog_panel.Width) / 2, (Me.ClientSize.Height - dialog_panel.Height) / 2)
        dialog_panel.Visible = False
        dialog_text.Text = ""
        dialog3_panel.Location = New Point((Me.ClientSize.Width - dialog3_panel.Width) / 2, (Me.ClientSize.Height - dialog3_panel.Height) / 2)
        dialog3_panel.Visible = False
        dialog3_text.Text = ""
        pw_panel.Location = New Point((Me.ClientSize.Width - pw_panel.Width) / 2, (Me.ClientSize.Height - pw_panel.Height) / 2)
        pw_panel.Visible = False
        help_panel.Location = New Point((Me.ClientSize.Width - help_panel.Width) / 2, (Me.ClientSize.Height - help_panel.Height) / 2)
        help_panel.Visible = False

        'check for stuff
        notice_request = WebRequest.Create("http://www.updates.example//runchecks//bb-lite-" & current_version & ".txt")
        notice_request.KeepAlive = False
        Try

            ' Only the first line of the reply decides the case, and the second line supplies the
            ' dialog text. "Break" and "Update" skip the path checks. "MOTD" only shows the help
            ' panel and still falls through to them. "None", any other value, or an empty reply
            ' changes nothing here.
            notice_response = notice_request.GetResponse
            notice_stream = New System.IO.StreamReader(notice_response.GetResponseStream, System.Text.Encoding.Default)
            status = notice_stream.readline

            If status <> "None" Then
                If status = "Break" Then
                    main_panel.Enabled = False
                    dialog_panel.Visible = True
                    dialog_reason = "disabled"
                    mb_button_1.Text = "Quit"
                    mb_button_2.Text = "Help"
                    dialog_text.Text = notice_stream.readline
                    get_dialog_message()
                    GoTo checks_done
                ElseIf status = "Update" Then
                    dialog3_text.Text = notice_stream.readline
                    main_panel.Enabled = False
                    dialog3_panel.Visible = True
                    dialog_reason = "update"
                    get_dialog_message()
                    GoTo checks_done
                ElseIf status = "MOTD" Then
                    main_panel.Enabled = False
                    help_panel.Visible = True
                    help_panel_text.Text = notice_stream.readline
                    help_title.Text = "Message Of The Day"
                    dialog_reason = "motd"
                End If
            End If
        Catch
            main_panel.Enabled = False
            dialog_panel.Visible = True
            dialog_reason = "failed"
            mb_button_1.Text = "Quit"
            mb_button_2.Text = "Help"
            get_dialog_message()
            GoTo checks_done
        Finally
            If Not notice_response Is Nothing Then notice_response.Close()
        End Try
        Try
            ' When a command line is given, the lookups in both registry hives are skipped. The
            ' last 8 characters are dropped and the rest is used as the folder, so a 20-character
            ' command line keeps its first 12.
            If Command() <> "" Then
                bf2_path = Microsoft.VisualBasic.Left(Command(), Len(Command()) - 8)
                GoTo path_found
            End If
        Catch
        End Try
        ' The two registry hives are tried in turn, and a value found under CurrentUser replaces
        ' one found under LocalMachine. A missing key makes OpenSubKey return Nothing, so GetValue
        ' throws and the empty Catch leaves bf2_path as it was.
        Try
            Dim install_key As RegistryKey
            install_key = Registry.LocalMachine
            install_key = install_key.OpenSubKey("SOFTWARE\\Electronic Arts\\EA Games\\Battlefield 2")
            bf2_path = install_key.GetValue("InstallDir")
        Catch
        End Try
        Try
            Dim install_key As RegistryKey
            install_key = Registry.CurrentUser
            install_key = install_key.OpenSubKey("SOFTWARE\\Electronic Arts\\EA Games\\Battlefield 2", True)
            bf2_path = install_key.GetValue("InstallDir")
        Catch
        End Try
path_found:
        ' A backslash is appended so that file names can be concatenated directly onto the folder.
        bf2_path = bf2_path & "\"

        ' A missing game executable shows the "no_bf2" dialog. The helper executable is only
        ' checked once the game executable has been found.
        If File.Exists(bf2_path & "bf2.exe") = False Then
            main_panel.Enabled = False
            dialog_panel.Visible = True
            dialog_reason = "no_bf2"
            mb_button_1.Text = "Quit"
            mb_button_2.Text = "Help"
            get_dialog_message()
        Else
            If File.Exists(application_path & "gslist.exe") = False Then
                main_panel.Enabled = False
                dialog3_panel.Visible = True
                dialog_reason = "gs"
                get_dialog_message()
            End If
        End If

checks_done:
        ' These defaults are set after every path, including each early jump, so that the filter
        ' controls always start at bf2, All maps and All sizes.
        selected_mod.Text = "bf2"
        selected_map.Text = "All"
        map_size.Text = "All"


    End Sub
    Private Sub search_for_servers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        query_string = ""
        ' The leading space matters because this string is appended directly after "gslist.exe" in
        ' get_masters. Chr(34) wraps the whole filter so it is passed as one argument. With the
        ' defaults it becomes: -N battlefield2 -o 1 -f "((gamevariant = 'bf2') and
        ' (numplayers >=0) and ((maxplayers - reservedslots - numplayers) >= 0))" when both counts
        ' are 0.
        query_string = " -N battlefield2 -o 1 -f " & Chr(34) & "("

        query_string = query_string & "(gamevariant = '" & selected_mod.Text & "')"

        ' A map name is compared exactly, except for "Devil's Perch", which matches any map name
        ' starting with "devil".
        If selected_map.Text <> "All" Then
            If selected_map.Text = "Devil's Perch" Then
                query_string = query_string & " and (mapname like 'devil%')"
            Else
                query_string = query_string & " and (mapname = '" & selected_map.Text & "')"
            End If

        End If

        ' The two count fields are pasted in verbatim, so whatever text they hold becomes part of
        ' the filter expression.
        query_string = query_string & " and (numplayers >=" & min_players.Text & ")"
        query_string = query_string & " and ((maxplayers - reservedslots - numplayers) >= " & open_spots.Text & ")"

        ' Each tri-state toggle works the same way: Tag "t" requires the flag to be 1, "c"
        ' requires it to be 0, and any other Tag adds no clause.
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
        If map_size.Text <> "All" Then
            query_string = query_string & " and (bf2_mapsize = " & map_size.Text & ")"
        End If

        query_string = query_string & ")" & Chr(34)
        ' The helper executable is run and waited for on a separate thread so that the form stays
        ' responsive while it runs.
        Scanner = New Thread(AddressOf get_masters)
        Scanner.Start()
    End Sub

    Private Sub get_masters()
        ' This runs on the Scanner thread, so the form's controls are changed through Invoke on
        ' their own thread.
        Me.Invoke(Sub() main_panel.Enabled = False)
        Dim active_server As String
        Dim line_count As Integer
        ' Shell is called with Wait set to True, so this thread blocks until the helper exits.
        ' vbHide keeps the helper's window hidden.
        ChDir(application_path)
        Microsoft.VisualBasic.Shell(application_path & "gslist.exe" & query_string, vbHide, True)
        ' A gslist that fails writes no list, which counts as an empty one.
        If File.Exists(application_path & "battlefield2.gsl") = False Then
            servers_array = New String() {}
            GoTo list_read
        End If
        Dim tempfile As StreamReader = New StreamReader(application_path & "battlefield2.gsl")

        ' The first pass only counts lines. The final read that returns Nothing is counted too, so
        ' line_count ends one past the number of lines. For example, 3 lines leave line_count = 4,
        ' and ReDim (0 To 2) then holds exactly 3 entries. An empty file gives (0 To -1), a
        ' zero-length array, which the check after list_read handles.
        line_count = 0
        Do

            active_server = tempfile.ReadLine


            line_count = line_count + 1

        Loop Until active_server Is Nothing

        tempfile.Close()


        ReDim servers_array(0 To (line_count - 2))
        line_count = 0

        ' The second pass reads exactly servers_array.Length lines, which is the count found by
        ' the first pass.
        tempfile = New StreamReader(application_path & "battlefield2.gsl")
        Do While line_count < servers_array.Length
            active_server = tempfile.ReadLine
            servers_array(line_count) = active_server

            line_count = line_count + 1
        Loop
        tempfile.Close()
list_read:
        ' Exit Sub inside this lambda only leaves the lambda. When the list is empty, the
        ' "no_servers" dialog is shown. Otherwise stepping starts again from entry 0.
        Me.Invoke(Sub()
                      If servers_array.Length = 0 Then
                          main_panel.Enabled = False
                          dialog_panel.Visible = True
                          dialog_reason = "no_servers"
                          mb_button_1.Text = "Close"
                          mb_button_2.Text = "Help"
                          get_dialog_message()

                          Exit Sub
                      Else
                          next_server.Enabled = True
                          server_array_position = 0
                          step_through_servers()
                      End If
                  End Sub)
    End Sub
    ''' <summary>
    ''' This method changes controls directly, so it must run on the UI thread. It resumes at
    ''' server_array_position and moves forward until a server answers or the list runs out.
    ''' </summary>
    Public Sub step_through_servers()

#Region "Array Stuff"
        Dim si_result_array() As String
        Dim si_result As String
        Dim buffer() As Byte
        Dim active_server As String
        Dim begin_time, end_time As Long
        Dim ping_ms As String
        Dim query_socket As Socket = Nothing
#End Region
        Do
            Try
#Region "Ping Stuff"
                active_server = servers_array(server_array_position)
                Dim server_IP As IPAddress = IPAddress.Parse(Microsoft.VisualBasic.Left(active_server, InStr(active_server, ":") - 1))
                Dim server_port As Integer = CInt(Microsoft.VisualBasic.Right(active_server, Len(active_server) - InStr(active_server, ":")))
                Dim datagram() As Byte = {}
                Dim hostinfo As IPHostEntry
                Dim localEndPoint As IPEndPoint
                hostinfo = Dns.Resolve(Dns.GetHostName)
                ' The socket is bound to the first address of the local host, on a port the system
                ' picks.
                localEndPoint = New IPEndPoint(hostinfo.AddressList(0), 0)
                Dim target_server As IPEndPoint
                target_server = New IPEndPoint(server_IP, server_port)
                query_socket = New Socket(localEndPoint.Address.AddressFamily, SocketType.Dgram, ProtocolType.Udp)
                query_socket.Bind(localEndPoint)
                ' The one-second receive timeout makes an unanswered query throw, which sends
                ' control to the Catch block that skips to the next server.
                query_socket.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 1000)
                datagram = New Byte() {92, 115, 116, 97, 116, 117, 115, 92}

                ' Ticks are 100 ns units. Where ping_ms is set, dividing by 10000 gives
                ' milliseconds, and the fraction is cut off: 523,400 ticks become 52.34 and then
                ' "52".
                begin_time = Now.Ticks
                query_socket.SendTo(datagram, target_server)

                datagram = New [Byte](1400) {}
                ' The elapsed ticks cover both the send and this blocking receive. They are used
                ' as the ping time.
                Dim bytes_read As Integer = query_socket.ReceiveFrom(datagram, target_server)
                end_time = Now.Ticks

                ' An upper bound of bytes_read keeps bytes_read + 1 elements. The one zero byte
                ' past the reply becomes a backslash in the loop below.
                ReDim Preserve datagram(bytes_read)
                query_socket.Close()


                Dim Ind As Integer = 0
                Dim Tind As Integer = 0
                ' Each input byte writes exactly one output byte, so Tind never passes
                ' datagram.Length. The extra final element of buffer stays zero.
                buffer = New [Byte](datagram.Length) {}

                ' Zero bytes and non-printable bytes both become backslashes. Only the printable
                ' range 32 to 126 is copied unchanged, so the text splits on backslashes into
                ' fields.
                While Ind < datagram.Length
                    If datagram(Ind) = 0 Then
                        buffer(Tind) = &H5C
                        Tind = Tind + 1
                    ElseIf datagram(Ind) > 31 And datagram(Ind) < 127 Then
                        buffer(Tind) = datagram(Ind)
                        Tind = Tind + 1
                    Else
                        buffer(Tind) = &H5C
                        Tind = Tind + 1
                    End If
                    Ind = Ind + 1

                End While

                si_result = Encoding.ASCII.GetString(buffer)
#End Region
                si_result_array = Split(si_result, "\")
                main_panel.Visible = False
                server_found_panel.Visible = True
                found_number.Text = server_array_position + 1 & " of " & servers_array.Length
                ' The fields are read at fixed positions. A reply with too few fields throws
                ' IndexOutOfRange, and the server is treated like one that did not answer.
                si_name.Text = Trim(si_result_array(2))
                map_name.Text = StrConv(si_result_array(8).Replace("_", " "), vbProperCase)
                si_map_size.Text = si_result_array(74)

                ' Known build strings are shown as short version labels. Any other build string is
                ' shown as it is.
                Select Case si_result_array(6)
                    Case "1.0.2442.0"
                        si_version.Text = "1.00"
                    Case "1.1.2475.0"
                        si_version.Text = "1.01"
                    Case "1.1.2484.0"
                        si_version.Text = "1.02"
                    Case "1.1.2551.0"
                        si_version.Text = "1.03"
                    Case "1.1.2552-344.0"
                        si_version.Text = "1.1"
                    Case "1.1.2554-356.0"
                        si_version.Text = "1.12"
                    Case "1.1.2696-528.0"
                        si_version.Text = "1.2"
                    Case "1.1.2716-548.0"
                        si_version.Text = "1.21"
                    Case "1.1.2720-552.0"
                        si_version.Text = "1.22"
                    Case Else
                        si_version.Text = si_result_array(6)
                End Select

                Try
                    ' The converted value is only a check. If field 82 is missing or not numeric,
                    ' the exception leaves out the bracketed extra count.
                    Dim plus_players As Integer = CInt(si_result_array(82))

                    si_players.Text = si_result_array(14) & "/" & si_result_array(16) & "(" & si_result_array(82) & ")"

                Catch ex As Exception
                    si_players.Text = si_result_array(14) & "/" & si_result_array(16)
                End Try

                si_gameport.Text = si_result_array(26)
                ping_ms = ((end_time - begin_time) / 10000).ToString(Globalization.CultureInfo.InvariantCulture)
                If InStr(ping_ms, ".") > 0 Then
                    ping_ms = Microsoft.VisualBasic.Left(ping_ms, InStr(ping_ms, ".") - 1)
                End If
                si_ping.Text = ping_ms
                If si_result_array(34) = "win32" Then
                    si_os.Text = "Windows"
                Else
                    si_os.Text = "Linux"
                End If
                ' Each flag field shows image 1 when its value is 1 and image 2 otherwise. A field
                ' that is not numeric makes CDbl throw, and the server is skipped.
                If CDbl(si_result_array(30)) = 1 Then
                    si_ranked_pb.Image = images.Images(1)
                Else
                    si_ranked_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(28)) = 1 Then
                    si_dedicated_pb.Image = images.Images(1)
                Else
                    si_dedicated_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(72)) = 1 Then
                    si_pure_pb.Image = images.Images(1)
                Else
                    si_pure_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(20)) = 1 Then
                    si_password_pb.Image = images.Images(1)
                    ' The password flag is also kept in Tag as "1" or "0" for code that reads it
                    ' later.
                    si_password_pb.Tag = "1"
                Else
                    si_password_pb.Image = images.Images(2)
                    si_password_pb.Tag = "0"
                End If
                If CDbl(si_result_array(32)) = 1 Then
                    si_anticheat_pb.Image = images.Images(1)
                Else
                    si_anticheat_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(42)) = 1 Then
                    si_voip_pb.Image = images.Images(1)
                Else
                    si_voip_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(44)) = 1 Then
                    si_autobalance_pb.Image = images.Images(1)
                Else
                    si_autobalance_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(46)) = 1 Then
                    si_ff_pb.Image = images.Images(1)
                Else
                    si_ff_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(76)) = 1 Then
                    si_unlocks_pb.Image = images.Images(1)
                Else
                    si_unlocks_pb.Image = images.Images(2)
                End If
                If CDbl(si_result_array(36)) = 1 Then
                    si_battlerecorder_pb.Image = images.Images(1)
                Else
                    si_battlerecorder_pb.Image = images.Images(2)
                End If
                ' When the last entry is shown, the next button is disabled.
                If server_array_position + 1 = servers_array.Length Then
                    next_server.Enabled = False
                End If
                main_panel.Enabled = True
                Exit Do

            Catch
                ' Skips the failed server, closing its socket. If none remain, the search panel is
                ' re-enabled.
                If Not query_socket Is Nothing Then query_socket.Close()
                ' This moves to the next entry and tries again. When the end of the list is
                ' reached without any server answering, the search panel is re-enabled and the
                ' found panel is left as it was.
                server_array_position = server_array_position + 1
                If server_array_position >= servers_array.Length Then
                    main_panel.Enabled = True
                    Exit Do
                End If
            End Try
        Loop

    End Sub
End Class
