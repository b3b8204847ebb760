''' <summary>
''' Checks how the program's pickers, track bars and three-state toggles shape the filter it hands
''' gslist.exe, and how the server panel is filled from the servers' UDP replies. Each test starts
''' the program through App on the shared game folder and works its controls with the Driver's get,
''' set and do commands. It then compares the sorted lines of battlefield2.gsl with the expected
''' query ports built by Servers. A search leaves the server panel shown, so sf_close returns to the
''' main panel before the next search in a test.
''' </summary>
<Collection("stand-ins")>
Public Class SearchTests

    Private ReadOnly standIns As StandIns

    Public Sub New(ByVal standIns As StandIns)
        Me.standIns = standIns
    End Sub

    Private Shared Function Servers(ParamArray ByVal ports() As Integer) As String()
        Return Array.ConvertAll(ports, Function(port) "127.0.0.1:" & port)
    End Function

    <Fact>
    Public Sub TheModPickerListsTheGamesModsAndChoosingOneResetsTheMap()
        Using app As App = App.OnGame(standIns)
            app.Do("select_mod.OnClick")
            Assert.Equal("True", app.Get("combo_panel.Visible"))
            ' The mods come in no fixed order, so they are sorted, and the test clicks whichever
            ' option reads xpack.
            Dim mods() As String = {app.Get("option_1.Text"), app.Get("option_2.Text")}
            Array.Sort(mods)
            Assert.Equal({"bf2", "xpack"}, mods)
            app.Set("selected_map.Text", "Kubra Dam")
            app.Do(If(app.Get("option_1.Text") = "xpack", "option_1", "option_2") & ".OnClick")
            Assert.Equal("xpack", app.Get("selected_mod.Text"))
            Assert.Equal("All", app.Get("selected_map.Text"))
            Assert.Equal("False", app.Get("combo_panel.Visible"))
            app.Do("select_map.OnClick")
            ' xpack has two maps, shown after All as options 2 and 3; all three items fit on one
            ' page, so the down arrow stays hidden.
            Dim maps() As String = {app.Get("option_2.Text"), app.Get("option_3.Text")}
            Array.Sort(maps)
            Assert.Equal({"Night Flight", "The Iron Gator"}, maps)
            Assert.Equal("False", app.Get("down_click.Visible"))
        End Using
    End Sub

    <Fact>
    Public Sub TheMapPickerNamesTheMapsAndPagesOverMoreThanEight()
        Using app As App = App.OnGame(standIns)
            app.Do("select_map.OnClick")
            Dim items As New List(Of String)
            ' All plus ten maps make eleven items in combo_list_array, of which eight rows show at
            ' a time.
            For i As Integer = 0 To 10
                items.Add(app.Get("combo_list_array." & i))
            Next
            Assert.Equal("All", items(0))
            Dim maps() As String = items.GetRange(1, 10).ToArray()
            Array.Sort(maps)
            Assert.Equal({"Dalian Plant", "Devil's Perch", "Dragon Valley", "Fushe Pass", "Gulf Of Oman", "Kubra Dam", "Mashtuur City", "Sharqi Peninsula", "Strike At Karkand", "Zatar Wetlands"}, maps)
            Assert.Equal("True", app.Get("down_click.Visible"))
            Assert.Equal("False", app.Get("up_click.Enabled"))
            app.Do("down_click.OnClick")
            ' One click pages as far as it can go. With eleven items and eight rows the first
            ' shown item is at most index 3, so the rows show items 3 to 10 and down is disabled.
            Assert.Equal(items(3), app.Get("option_1.Text"))
            Assert.Equal(items(10), app.Get("option_8.Text"))
            Assert.Equal("False", app.Get("down_click.Enabled"))
            Assert.Equal("True", app.Get("up_click.Enabled"))
            app.Do("up_click.OnClick")
            Assert.Equal(items(0), app.Get("option_1.Text"))
            Assert.Equal("False", app.Get("up_click.Enabled"))
            app.Do("option_2.OnClick")
            Assert.Equal(items(1), app.Get("selected_map.Text"))
        End Using
    End Sub

    <Fact>
    Public Sub TheSearchTypeShowsOrHidesTheSearchText()
        Using app As App = App.OnGame(standIns)
            app.Do("select_search.OnClick")
            Assert.Equal("Search By Name", app.Get("option_2.Text"))
            Assert.Equal("Connect To", app.Get("option_3.Text"))
            app.Set("search_text.Text", "old")
            ' Choosing a search type empties search_text, and option_1 hides its panel again.
            app.Do("option_2.OnClick")
            Assert.Equal("Search By Name", app.Get("selected_search.Text"))
            Assert.Equal("True", app.Get("search_text_panel.Visible"))
            Assert.Equal("", app.Get("search_text.Text"))
            app.Do("select_search.OnClick")
            app.Do("option_1.OnClick")
            Assert.Equal("False", app.Get("search_text_panel.Visible"))
        End Using
    End Sub

    <Fact>
    Public Sub TheTrackBarsSetTheCountsThatTheSearchSends()
        Using app As App = App.OnGame(standIns)
            ' Set changes Value without raising Scroll, so OnScroll is called by hand; it copies
            ' Value into min_players, which then narrows the search.
            app.Set("numplayers_tb.Value", "10")
            app.Do("numplayers_tb.OnScroll")
            Assert.Equal("10", app.Get("min_players.Text"))
            Assert.Equal(Servers(29900, 29905), app.Search())
            app.Do("sf_close.OnClick")
            ' The players bar goes back to 0, with its own OnScroll, so only open spots narrows
            ' the second search.
            app.Set("numplayers_tb.Value", "0")
            app.Do("numplayers_tb.OnScroll")
            app.Set("openspots_tb.Value", "12")
            app.Do("openspots_tb.OnScroll")
            Assert.Equal("12", app.Get("open_spots.Text"))
            Assert.Equal(Servers(29900, 29901, 29905), app.Search())
        End Using
    End Sub

    ''' <summary>
    ''' Each row names a toggle and the servers found when it is t and when it is c; in every row
    ''' the two sets split the four servers of the default search, 29900, 29901, 29902 and 29905.
    ''' </summary>
    <Theory>
    <InlineData("ranked_p", "29900 29902 29905", "29901")>
    <InlineData("punkbuster_p", "29900 29905", "29901 29902")>
    <InlineData("voip_p", "29900 29902", "29901 29905")>
    <InlineData("unlocks_p", "29900", "29901 29902 29905")>
    Public Sub ATogglesThreeStatesFilterTheSearch(ByVal toggle As String, ByVal withFlag As String, ByVal withoutFlag As String)
        Using app As App = App.OnGame(standIns)
            ' Clicks cycle the Tag from e to t to c and back to e, showing images 1, 2 and 0 in
            ' turn.
            app.Do(toggle & ".OnClick")
            Assert.Equal("t", app.Get(toggle & ".Tag"))
            Assert.Equal(app.Get("images.Images.1"), app.Get(toggle & ".Image"))
            Assert.Equal(Servers(Array.ConvertAll(withFlag.Split(" "c), AddressOf Integer.Parse)), app.Search())
            app.Do("sf_close.OnClick")
            app.Do(toggle & ".OnClick")
            Assert.Equal("c", app.Get(toggle & ".Tag"))
            Assert.Equal(app.Get("images.Images.2"), app.Get(toggle & ".Image"))
            Assert.Equal(Servers(Array.ConvertAll(withoutFlag.Split(" "c), AddressOf Integer.Parse)), app.Search())
            app.Do("sf_close.OnClick")
            app.Do(toggle & ".OnClick")
            Assert.Equal("e", app.Get(toggle & ".Tag"))
            Assert.Equal(app.Get("images.Images.0"), app.Get(toggle & ".Image"))
        End Using
    End Sub

    <Fact>
    Public Sub TheModMapAndSizeNarrowTheSearch()
        Using app As App = App.OnGame(standIns)
            app.Do("select_map_size.OnClick")
            app.Do("option_4.OnClick")
            Assert.Equal("64", app.Get("map_size.Text"))
            Assert.Equal(Servers(29900, 29905), app.Search())
            app.Do("sf_close.OnClick")
            ' map_size is set straight to All through its Text, without the picker, so only the
            ' map narrows the next two searches.
            app.Set("map_size.Text", "All")
            app.Set("selected_map.Text", "Devil's Perch")
            Assert.Equal(Servers(29902), app.Search())
            app.Do("sf_close.OnClick")
            app.Set("selected_map.Text", "Gulf Of Oman")
            Assert.Equal(Servers(29901), app.Search())
            app.Do("sf_close.OnClick")
            app.Set("selected_mod.Text", "xpack")
            app.Set("selected_map.Text", "The Iron Gator")
            ' 29904 runs xpack, and the bf2 searches above never list it; map_name shows the map
            ' named in its reply.
            Assert.Equal(Servers(29904), app.Search())
            Assert.Equal("The Iron Gator", app.Get("map_name.Text"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchUsingFiltersShowsTheFirstServerThatAnswers()
        Using app As App = App.OnGame(standIns)
            ' With every control at its start value, four servers are listed; the panel shows the
            ' first that answers, numbered out of all four.
            Assert.Equal(Servers(29900, 29901, 29902, 29905), app.Search())
            Assert.Equal("True", app.Get("server_found_panel.Visible"))
            Assert.Equal("False", app.Get("main_panel.Visible"))
            Assert.Equal("1 of 4", app.Get("found_number.Text"))
            Assert.Equal("Karkand Rush 24/7", app.Get("si_name.Text"))
        End Using
    End Sub

    <Fact>
    Public Sub SearchByNameFillsTheServerPanel()
        Using app As App = App.OnGame(standIns)
            ' The name search ignores case, so "karkand rush" finds Karkand Rush 24/7.
            Assert.Equal(Servers(29900), app.SearchByName("karkand rush"))
            Assert.Equal("Karkand Rush 24/7", app.Get("si_name.Text"))
            Assert.Equal("Strike At Karkand", app.Get("map_name.Text"))
            Assert.Equal("64", app.Get("si_map_size.Text"))
            Assert.Equal("1.22", app.Get("si_version.Text"))
            Assert.Equal("20/64(5)", app.Get("si_players.Text"))
            Assert.Equal("16567", app.Get("si_gameport.Text"))
            Assert.Equal("Windows", app.Get("si_os.Text"))
            Assert.True(IsNumeric(app.Get("si_ping.Text")))
            Dim tick As String = app.Get("images.Images.1")
            For Each flag As String In {"ranked", "dedicated", "pure", "anticheat", "voip", "autobalance", "ff", "unlocks", "battlerecorder"}
                Assert.Equal(tick, app.Get("si_" & flag & "_pb.Image"))
            Next
            ' Tag "0" marks an open server, against "1" for a passworded one; with only one server
            ' found, Next is disabled.
            Assert.Equal("0", app.Get("si_password_pb.Tag"))
            Assert.Equal("False", app.Get("next_server.Enabled"))
            app.Do("sf_close.OnClick")
            Assert.Equal(Servers(29901), app.SearchByName("Oman"))
            Assert.Equal("5/32", app.Get("si_players.Text"))
            Assert.Equal("1.12", app.Get("si_version.Text"))
            Assert.Equal("Linux", app.Get("si_os.Text"))
            ' images 2 marks a flag the server reports as off, where images 1 is the tick for a
            ' flag that is on.
            Assert.Equal(app.Get("images.Images.2"), app.Get("si_ranked_pb.Image"))
            app.Do("sf_close.OnClick")
            ' The apostrophe has to survive the filter, which gslist.exe hands to
            ' DataTable.Select, where a single quote delimits text.
            Assert.Equal(Servers(29902), app.SearchByName("Pete's"))
            Assert.Equal("Pete's Private Perch", app.Get("si_name.Text"))
        End Using
    End Sub

    <Fact>
    Public Sub NextStepsOnPastASilentServerAndIsDisabledOnTheLast()
        Using app As App = App.OnGame(standIns)
            ' One of the three servers does not answer, so Next passes over it from 1 of 3 to 3 of
            ' 3; that is the last server, which disables Next.
            Assert.Equal(Servers(29900, 29903, 29905), app.SearchByName("Karkand"))
            Assert.Equal("1 of 3", app.Get("found_number.Text"))
            Assert.Equal("True", app.Get("next_server.Enabled"))
            app.Do("next_server.OnClick")
            Assert.Equal("3 of 3", app.Get("found_number.Text"))
            Assert.Equal("Karkand Full House", app.Get("si_name.Text"))
            Assert.Equal("False", app.Get("next_server.Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub AListOfOnlySilentServersShowsNone()
        Using app As App = App.OnGame(standIns)
            ' 29905 is listed but does not answer, so no server panel appears and the main panel
            ' stays enabled.
            Assert.Equal(Servers(29905), app.SearchByName("Gone Quiet"))
            Assert.Equal("False", app.Get("server_found_panel.Visible"))
            Assert.Equal("True", app.Get("main_panel.Enabled"))
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyListGivesNoServers()
        Using app As App = App.OnGame(standIns)
            Assert.Empty(app.SearchByName("No Such Server"))
            Assert.Equal("no_servers", app.Get("dialog_reason"))
            Assert.Equal("No Servers Found", app.Get("dialog_title.Text"))
            app.Do("mb_button_1.OnClick")
            Assert.Equal("False", app.Get("dialog_panel.Visible"))
            Assert.Equal("True", app.Get("main_panel.Enabled"))
            ' A gslist.exe that fails writes no list.
            File.Move(StandIns.Here & "servers.txt", StandIns.Here & "servers.off")
            ' With servers.txt renamed, gslist.exe cannot load its list, and the program has to
            ' end the search with a dialog anyway. Finally puts the file back even when an
            ' assertion fails, because the later tests in the collection need it.
            Try
                File.Delete(StandIns.Here & "battlefield2.gsl")
                app.Do("begin_button.OnClick")
                ' mb_button_1 hid the earlier dialog, so waiting for True sees a new one.
                Assert.Equal("True", app.WaitFor("dialog_panel.Visible", "True"))
                Assert.False(File.Exists(StandIns.Here & "battlefield2.gsl"))
            Finally
                File.Move(StandIns.Here & "servers.off", StandIns.Here & "servers.txt")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyUsernameOrPasswordGivesNuopm()
        Using app As App = App.OnGame(standIns)
            ' The username starts empty, so setting only the password gives the nuopm dialog.
            app.Set("bf2_password.Text", "pw")
            app.Do("begin_button.OnClick")
            Assert.Equal("nuopm", app.Get("dialog_reason"))
            Assert.Equal("True", app.Get("dialog_panel.Visible"))
            Assert.Equal("False", app.Get("main_panel.Enabled"))
            ' "Nothing" is the Driver's answer for a null value, so no Scanner thread was created.
            Assert.Equal("Nothing", app.Get("Scanner"))
        End Using
    End Sub

End Class
