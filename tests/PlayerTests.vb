''' <summary>
''' Drives the script player form. Each test writes a game, picks it in MListBox1 and clicks
''' MButton5, then follows the script through NXButton, the option labels and the debug panel. Along
''' the way it checks labels, pictures, media player URLs and playState, settings and messages. Play
''' puts Header before the given lines, so the first given line sits at entry 6 and is read first.
''' Typed waits until READERtimer stops, because the dialog text is typed out while that timer runs.
''' </summary>
Public Class PlayerTests
    ''' <summary>A header of six entries, as the creator writes one; the player starts reading at entry 6.</summary>
    Private Const Header As String = "GarteVex - DiEngine;" & vbCrLf & "';" & vbCrLf & "';" & vbCrLf & "';" & vbCrLf & "';" & vbCrLf & "+#SUB#S00000;" & vbCrLf

    ''' <summary>Starts the player in the working folder on a game whose script holds these lines.</summary>
    Private Shared Function Play(ParamArray lines As String()) As DalnoVia.Form1
        ' The script is written under the name intro. Each line ends with CRLF, including the
        ' last.
        WriteGame("Demo", "intro", Header & String.Join(vbCrLf, lines) & vbCrLf)
        Dim player = Open(Of DalnoVia.Form1)()
        player.MListBox1.SelectedIndex = 0
        Click(player.MButton5)
        Return player
    End Function

    Private Shared Function Typed(player As DalnoVia.Form1) As String
        ' If the timer has not stopped by the time WaitFor gives up, this assertion fails instead
        ' of returning half-typed text.
        Assert.True(WaitFor(Function() Not player.READERtimer.Enabled))
        Return player.DialogLabel.Text
    End Function

    ''' <summary>
    ''' The width marks the picture, so a test can tell by Width which file is shown. The directory
    ''' is created first because a new working folder may lack it.
    ''' </summary>
    Private Shared Sub SaveImage(file As String, width As Integer)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Using img As New Bitmap(width, 2)
            img.Save(file, Imaging.ImageFormat.Png)
        End Using
    End Sub

    <Fact>
    Sub Refresh_lists_a_game_added_since_the_start()
        NewWorkingFolder()
        Using player = Open(Of DalnoVia.Form1)()
            Assert.Empty(player.MListBox1.Items)
            WriteGame("Neu", "go", "")
            Click(player.MButton6)
            Assert.Equal({"Neu | [go]"}, player.MListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Sub Menu_buttons_switch_the_pages()
        NewWorkingFolder()
        Using player = Open(Of DalnoVia.Form1)()
            Click(player.MButton3)
            Assert.True(player.MOPanel3.Visible)
            Click(player.MButton2)
            Assert.True(player.MOPanel2.Visible)
            Assert.False(player.MOPanel3.Visible)
            Click(player.MButton4)
            Assert.True(player.MOPanel4.Visible)
            Click(player.MButton1)
            Assert.True(player.MOPanel1.Visible)
            Assert.False(player.MOPanel4.Visible)
        End Using
    End Sub

    <Fact>
    Sub Dialog_line_types_its_text_with_pictures_sound_and_music()
        NewWorkingFolder()
        SaveImage("Games/Demo/image/background/wald.png", 7)
        SaveImage("Games/Demo/image/char/anna.png", 5)
        SaveImage("Games/Demo/image/prechar/hut.png", 3)
        ' The fields are, in order: sound effect, music, background, character, foreground
        ' picture, key tone, name colour, name, text colour and text. The assertions below map
        ' each field to its control.
        Using player = Play("D#tuer.wav#wald.mp3#wald.png#anna.png#hut.png#TT1.WAV#-65536#Anna#-16776961#Hallo~Welt;")
            Assert.False(player.MPanel.Visible)
            Assert.Equal("Anna", player.NameLabel.Text)
            Assert.Equal(Color.FromArgb(-65536), player.NameLabel.ForeColor)
            Assert.Equal(Color.FromArgb(-16776961), player.DialogLabel.ForeColor)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.AxWindowsMediaPlayer3.playState)
            Assert.Equal(7, player.BackgroundImage.Width)
            Assert.Equal(5, player.FrontPicBox.BackgroundImage.Width)
            Assert.Equal(3, player.FrontPicBox.Image.Width)
            Assert.EndsWith("tuer.wav", player.AxWindowsMediaPlayer1.URL)
            Assert.EndsWith("wald.mp3", player.AxWindowsMediaPlayer2.URL)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.AxWindowsMediaPlayer2.playState)
            ' The ~ in the script becomes a line break, and the key tone stops once typing ends.
            Assert.Equal("Hallo" & vbNewLine & "Welt", Typed(player))
            Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.AxWindowsMediaPlayer3.playState)
        End Using
    End Sub

    <Fact>
    Sub Next_button_shows_the_whole_text_while_typing_then_reads_on()
        NewWorkingFolder()
        ' The long first text keeps the timer running. The first click finishes the typing at
        ' once, and the second reads the next line.
        Using player = Play("D#######-1#Anna#-1#Ein langer Satz, der eine Weile tippt.;", "D#######-1#Ben#-1#Zwei;")
            Assert.True(player.READERtimer.Enabled)
            Click(player.NXButton)
            Assert.False(player.READERtimer.Enabled)
            Assert.Equal("Ein langer Satz, der eine Weile tippt.", player.DialogLabel.Text)
            Click(player.NXButton)
            Assert.Equal("Ben", player.NameLabel.Text)
            Assert.Equal("Zwei", Typed(player))
        End Using
    End Sub

    <Fact>
    Sub Option_click_jumps_to_the_answers_sub_and_its_end_walks_on()
        NewWorkingFolder()
        ' The option line names four answers, but only the first two have text, so only their
        ' labels are shown and NXButton is hidden until one is clicked.
        Using player = Play("D#######-1#Eva#-1#Eins;", "O#-1#Eva#-1#Wohin?#1#-1#L1#Links#2#-1#R1#Rechts#3#-1###4#-1##;",
                            "+#SUB#L1;", "D#######-1#Eva#-1#Links;", "+#END#L1#W2;",
                            "+#SUB#R1;", "D#######-1#Eva#-1#Rechts;", "+#END#R1#W2;",
                            "+#SUB#W2;", "D#######-1#Eva#-1#Weiter;")
            Typed(player)
            Click(player.NXButton)
            Assert.Equal("Wohin?", player.DialogLabel.Text)
            Assert.Equal({"Links", "Rechts"}, {player.OPLA1.Text, player.OPLA2.Text})
            Assert.True(player.OPLA2.Visible)
            Assert.False(player.OPLA3.Visible)
            Assert.False(player.NXButton.Visible)
            ' Choosing the second answer jumps to SUB R1. Its END R1 W2 then leads the next click
            ' to SUB W2.
            Click(player.OPLA2)
            Assert.Equal("Rechts", Typed(player))
            Assert.False(player.OPLA1.Visible)
            Click(player.NXButton)
            Assert.Equal("Weiter", Typed(player))
        End Using
    End Sub

    <Fact>
    Sub Memory_load_jumps_to_the_stored_sub()
        NewWorkingFolder()
        ' M#S#2#K9 stores K9 in slot 2. M#L#S00000#2 loads slot 2 and jumps to SUB K9, so the line
        ' in between is never shown, and Label2 names the sub now playing.
        Using player = Play("M#S#2#K9;", "M#L#S00000#2;", "D#######-1#Eva#-1#Nicht hier;", "+#SUB#K9;", "D#######-1#Eva#-1#Geladen;", "M#L#K9#3;")
            Assert.Equal("Geladen", Typed(player))
            Assert.Equal("K9", player.Label2.Text)
            ' Slot 3 was never set, so no SUB answers the jump: the script ends with a message.
            Click(player.NXButton)
            ' The missing sub name is placed between SUB and the rest of the message, so an empty
            ' slot leaves two spaces.
            Assert.Equal({"SUB  wurde im Script nicht gefunden!"}, Shown)
            Assert.True(player.MPanel.Visible)
        End Using
    End Sub

    <Fact>
    Sub Design_line_sets_the_next_button_and_doend_returns_to_the_menu()
        NewWorkingFolder()
        ' The design line sets the name box image, leaves the dialog and button images empty,
        ' colours and labels the next button, and clears the background with X. It also plays the
        ' named music.
        Using player = Play("D#######-1#Eva#-1#Eins;", "Y#UI_NAMENSBOX_GRAY_T75.png###-65536#Los#X###X#lied.mp3;", "D#######-1#Eva#-1#Zwei;", "Y#DOEND:NOW;")
            Typed(player)
            Click(player.NXButton)
            Assert.Equal("Los", player.NXButton.Text)
            Assert.Equal(Color.FromArgb(-65536), player.NXButton.ForeColor)
            Assert.Equal(4, player.NamePanel.BackgroundImage.Width)
            Assert.Null(player.BackgroundImage)
            Assert.EndsWith("lied.mp3", player.AxWindowsMediaPlayer2.URL)
            Assert.Equal("Zwei", Typed(player))
            ' Y#DOEND:NOW; ends the game: the menu returns without a continue button, the game
            ' music stops and the menu music plays.
            Click(player.NXButton)
            Assert.True(player.MPanel.Visible)
            Assert.False(player.MButton5_1.Visible)
            Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.AxWindowsMediaPlayer2.playState)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.MAxWindowsMediaPlayerM.playState)
        End Using
    End Sub

    <Fact>
    Sub Playing_again_loads_the_pictures_and_music_again()
        NewWorkingFolder()
        SaveImage("Games/Demo/image/background/wald.png", 7)
        SaveImage("Games/Demo/image/prechar/hut.png", 3)
        Using player = Play("D##lied.mp3#wald.png##hut.png###-1#Eva#-1#Eins;", "Y#DOEND:NOW;")
            Typed(player)
            Click(player.NXButton)
            Assert.True(player.MPanel.Visible)
            Assert.Null(player.FrontPicBox.Image)
            ' Starting again after an end must load the background, the foreground picture and the
            ' music afresh.
            Click(player.MButton5)
            Assert.Equal(7, player.BackgroundImage.Width)
            Assert.Equal(3, player.FrontPicBox.Image.Width)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.AxWindowsMediaPlayer2.playState)
        End Using
    End Sub

    <Fact>
    Sub Pictures_cleared_with_X_are_shown_when_named_again()
        NewWorkingFolder()
        SaveImage("Games/Demo/image/background/wald.png", 7)
        SaveImage("Games/Demo/image/char/anna.png", 5)
        SaveImage("Games/Demo/image/prechar/hut.png", 3)
        Dim named = "D###wald.png#anna.png#hut.png##-1#Eva#-1#"
        ' The second line clears two pictures with X and the design line clears another. The
        ' fourth line names the same files as the first, and all three must be shown again.
        Using player = Play(named & "Eins;", "D####X#X##-1#Eva#-1#Zwei;", "Y######X####;", named & "Drei;")
            Typed(player)
            Click(player.NXButton)
            Assert.Null(player.FrontPicBox.BackgroundImage)
            Assert.Equal("Zwei", Typed(player))
            Click(player.NXButton)
            Assert.Equal("Drei", Typed(player))
            Assert.Equal({7, 5, 3}, {player.BackgroundImage.Width, player.FrontPicBox.BackgroundImage.Width, player.FrontPicBox.Image.Width})
        End Using
    End Sub

    <Fact>
    Sub Script_written_by_the_creator_plays_its_first_line_first()
        NewWorkingFolder()
        Using creator = Open(Of FenlaNex.Form1)()
            creator.TextBox36.Text = "Demo"
            Click(creator.Button12)
            ' These lines follow the six header lines, so the first of them is entry 6, where the
            ' player starts.
            creator.ListBox1.Items.Add("D#######-1#Anna#-1#Erste;")
            creator.ListBox1.Items.Add("D#######-1#Anna#-1#Zweite;")
            Answer = DialogResult.Yes
            Click(creator.Button34)
        End Using
        Using player = Open(Of DalnoVia.Form1)()
            player.MListBox1.SelectedIndex = 0
            Click(player.MButton5)
            Assert.Equal("Erste", Typed(player))
        End Using
    End Sub

    <Fact>
    Sub Reading_past_the_last_entry_wraps_to_the_start()
        NewWorkingFolder()
        Using player = Play("D#######-1#Eva#-1#Eins;", "D#######-1#Eva#-1#Zwei;")
            Typed(player)
            Click(player.NXButton)
            Assert.Equal("Zwei", Typed(player))
            ' Past the last entry the position returns to 6, the first entry after the header, as
            ' Label3 shows.
            Click(player.NXButton)
            Assert.Equal("6", player.Label3.Text)
            Click(player.NXButton)
            Assert.Equal("Zwei", Typed(player))
        End Using
    End Sub

    <Fact>
    Sub In_game_menu_pauses_and_resumes_the_music()
        NewWorkingFolder()
        Using player = Play("D##lied.mp3#####-1#Eva#-1#Eins;")
            Typed(player)
            ' The in-game menu stops the game music and offers Fortsetzen. Resuming restarts the
            ' game music and leaves the menu music stopped.
            Click(player.Mmenubutton)
            Assert.True(player.MPanel.Visible)
            Assert.Equal("Fortsetzen", player.MButton5_1.Text)
            Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.AxWindowsMediaPlayer2.playState)
            Click(player.MButton5_1)
            Assert.False(player.MPanel.Visible)
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.AxWindowsMediaPlayer2.playState)
            Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.MAxWindowsMediaPlayerM.playState)
        End Using
    End Sub

    <Fact>
    Sub Play_without_a_choice_shows_the_message()
        NewWorkingFolder()
        ' The game exists, but with no entry chosen, starting shows the message and stays in the
        ' menu.
        WriteGame("Demo", "intro", Header)
        Using player = Open(Of DalnoVia.Form1)()
            Click(player.MButton5)
            Assert.Equal({"Kein Spiel ausgewählt, oder keine Spieldaten gefunden!"}, Shown)
            Assert.True(player.MPanel.Visible)
        End Using
    End Sub

    <Fact>
    Sub Settings_are_written_on_close_and_read_on_the_next_start()
        NewWorkingFolder()
        Dim player = Open(Of DalnoVia.Form1)()
        ' These are the default volumes of the menu music and the three game players.
        Assert.Equal({10, 15, 15, 15}, {player.MTrackBarM.Value, player.MTrackBar1.Value, player.MTrackBar2.Value, player.MTrackBar3.Value})
        player.MTrackBar2.Value = 40
        ' The volume reaches the media player only through the Scroll event, which is raised here
        ' by hand.
        Raise(player.MTrackBar2, "OnScroll", EventArgs.Empty)
        Assert.Equal(40, player.AxWindowsMediaPlayer2.settings.volume)
        player.CheckBox1.Checked = True
        Click(player.Button2)
        Assert.True(player.IsDisposed)
        ' The file holds the four volumes joined by # and then 1 for the ticked debug box. Button2
        ' writes it and closes the form.
        Assert.Equal("10#15#40#15#1", File.ReadAllText("DiEngine/DiEngine.cfg"))

        Using again = Open(Of DalnoVia.Form1)()
            Assert.Equal(40, again.MTrackBar2.Value)
            Assert.Equal(40, again.AxWindowsMediaPlayer2.settings.volume)
            Assert.True(again.CheckBox1.Checked)
            ' Button4 restores the default volume and unticks the debug box.
            Click(again.Button4)
            Assert.Equal(15, again.MTrackBar2.Value)
            Assert.Equal(15, again.AxWindowsMediaPlayer2.settings.volume)
            Assert.False(again.CheckBox1.Checked)
        End Using
    End Sub

    <Fact>
    Sub Debug_panel_shows_the_figures_and_jumps_to_a_line_and_a_sub()
        NewWorkingFolder()
        Using player = Play("D#######-1#Eva#-1#Eins;", "D#######-1#Eva#-1#Zwei;", "D#######-1#Eva#-1#Drei;", "+#SUB#X1;", "D#######-1#Eva#-1#Sub;")
            player.CheckBox1.Checked = True
            Assert.True(player.DBG_Panel.Visible)
            Assert.True(WaitFor(Function() player.DBG_RAM_WERT.Text.Contains(" / ")))
            Assert.EndsWith("%", player.DBG_CPU_WERT.Text)
            ' The current line is shown after a leading CRLF.
            Assert.StartsWith(vbCrLf & "D#", player.DBG_LINE_WERT.Text)
            Typed(player)
            player.DBG_TextBox1.Text = "7"
            ' The jump sets the position to 7. The next click reads the following entry, 8, which
            ' is the third line.
            Click(player.DBG_Button1)
            Click(player.NXButton)
            Assert.Equal("Drei", Typed(player))
            player.DBG_TextBox2.Text = "X1"
            ' The sub jump goes to SUB X1, and the next click shows the line after it.
            Click(player.DBG_Button2)
            Click(player.NXButton)
            Assert.Equal("Sub", Typed(player))
        End Using
    End Sub

    <Fact>
    Sub Creator_is_unpacked_into_the_working_folder_and_started()
        ' The build output, where the README starts the player, holds what the creator needs to run.
        Environment.CurrentDirectory = Path.Combine(Path.GetDirectoryName(GetType(PlayerTests).Assembly.Location), "..", "..", "..", "..", "out")
        Using player = Open(Of DalnoVia.Form1)()
            Click(player.Button3)
        End Using
        ' Button3 writes the creator under a new file name, which must match FenlaNex.exe byte for
        ' byte.
        Assert.Equal(File.ReadAllBytes("FenlaNex.exe"), File.ReadAllBytes("GarteVex - DiEngine CREATOR.exe"))
        ' The pause gives the started creator time to appear in the process list before the
        ' search.
        Threading.Thread.Sleep(3000)
        Dim running = Process.GetProcesses().Where(Function(p) CommandLine(p).Contains("CREATOR.exe")).ToList()
        Assert.NotEmpty(running)
        ' The started creator is killed and its copy deleted, so later runs begin without them.
        running.ForEach(Sub(p) p.Kill())
        File.Delete("GarteVex - DiEngine CREATOR.exe")
    End Sub

    ''' <summary>
    ''' Reads the command line from /proc, which only Linux provides. A process that exits meanwhile
    ''' raises IOException and yields an empty string, which matches nothing.
    ''' </summary>
    Private Shared Function CommandLine(p As Process) As String
        Try
            Return File.ReadAllText("/proc/" & p.Id & "/cmdline")
        Catch ex As IOException
            Return ""
        End Try
    End Function

    <Fact>
    Sub Version_label_shows_the_picture_on_the_sixth_click()
        NewWorkingFolder()
        Using player = Open(Of DalnoVia.Form1)()
            ' The version label is on the MOPanel4 page. It stays hidden for the first five
            ' mouse-downs and shows the picture after the sixth.
            Click(player.MButton4)
            For n = 1 To 6
                Assert.False(player.eastereggbox.Visible)
                Raise(player.MLabelVersion, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Next
            Assert.True(player.eastereggbox.Visible)
        End Using
    End Sub
End Class
