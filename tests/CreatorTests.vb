''' <summary>
''' Drives the script creator form through its controls and checks three things: the script lines it
''' builds in ListBox1, the folders and files it writes under Games, and the messages it raises.
''' Most tests start with NewProject, which gives them a new working folder and a created project
''' named Demo whose ListBox1 holds the six lines kept in Header. A test then fills text boxes,
''' ticks boxes and clicks buttons in the order a user would, and compares the resulting lines, text
''' boxes or selection. Answer is set before a click that asks a question, and Shown is read
''' afterwards for the messages in the order they appeared.
''' </summary>
Public Class CreatorTests
    ''' <summary>
    ''' These are the six lines a new project's script starts with. Position 5 or 6 therefore lands
    ''' among or just after them. Several tests compare the whole list against this array to prove
    ''' that nothing was inserted.
    ''' </summary>
    Private Shared ReadOnly Header As String() = {"GarteVex - DiEngine;", "';", "';", "';", "';", "';"}

    ''' <summary>
    ''' Each call starts from a new working folder, so projects from earlier tests cannot appear.
    ''' The caller owns the returned form and must dispose or close it.
    ''' </summary>
    Private Shared Function NewProject(name As String) As FenlaNex.Form1
        NewWorkingFolder()
        Dim creator = Open(Of FenlaNex.Form1)()
        creator.TextBox36.Text = name
        Click(creator.Button12)
        Return creator
    End Function

    ''' <summary>
    ''' Copies the items out as strings so they can be compared with arrays and sliced with Skip and
    ''' Take.
    ''' </summary>
    Private Shared Function Lines(list As ListBox) As String()
        Return list.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Sub Create_lays_out_the_project_with_images_key_tones_and_header()
        Using creator = NewProject("Demo")
            For Each folder In {"image/background", "image/char", "image/engine", "image/prechar", "save", "script", "sound/background", "sound/fx", "sound/tt"}
                Assert.True(Directory.Exists("Games/Demo/" & folder), folder)
            Next
            For Each name In {"DiEngineBack", "UI_BUTTON_GRAY_T75", "UI_DIALOGBOX_GRAY_T75", "UI_NAMENSBOX_GRAY_T75"}
                Using png = Image.FromFile("Games/Demo/image/engine/" & name & ".png")
                    Assert.True(png.Width > 0)
                End Using
            Next
            ' A WAV file's header alone takes 44 bytes, so a longer file must also hold sound
            ' data, checked for each of the key tones TT1 to TT6.
            For n = 1 To 6
                Assert.True(New FileInfo("Games/Demo/sound/tt/TT" & n & ".WAV").Length > 44)
            Next
            Assert.Equal(Header, Lines(creator.ListBox1))

            ' An empty project name still creates a project, laid out under the folder name Game.
            creator.TextBox36.Text = ""
            Click(creator.Button12)
            Assert.True(File.Exists("Games/Game/image/engine/DiEngineBack.png"))
        End Using
    End Sub

    <Fact>
    Sub Refresh_lists_a_project_made_since_the_start()
        NewWorkingFolder()
        Using creator = Open(Of FenlaNex.Form1)()
            Assert.Empty(creator.ListBox2.Items)
            ' The game is written after the form has opened, so only the refresh click on Button37
            ' can bring it into the list, where entries read as project | [script].
            WriteGame("Later", "go", "")
            Click(creator.Button37)
            Assert.Equal({"Later | [go]"}, Lines(creator.ListBox2))
        End Using
    End Sub

    <Fact>
    Sub Dialog_line_is_inserted_at_its_position_which_then_advances()
        Using creator = NewProject("Demo")
            creator.RadioButton6.Checked = True
            Type(creator.TextBox1, "Anna")
            Type(creator.TextBox2, "Hallo" & Environment.NewLine & "Welt")
            Click(creator.Button7)
            Raise(creator.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            ' Position 5 puts the line at index 5, among the header lines. The position then
            ' advances to 6 so that the next line follows the one just inserted.
            creator.NumericUpDown1.Value = 5
            Click(creator.Button5)
            ' The line break typed into the text is stored as ~, and both colours are stored as
            ' integer numbers.
            Assert.Equal("I###X####-16777216#Anna#-16777216#Hallo~Welt;", creator.ListBox1.Items(5))
            Assert.Equal(6D, creator.NumericUpDown1.Value)
            Type(creator.TextBox2, "Ja; Nr. #1")
            ' Semicolon and # in the text are turned into their full-width forms, because ; ends a
            ' line and # separates the fields.
            Assert.Equal("I###X####-16777216#Anna#-16777216#Ja； Nr. ＃1;", creator.TextBox3.Text)

            ' The preview shows a file named X, as it does a picked one; the next refresh disposes it.
            Using img As New Bitmap(3, 2)
                ' The file is saved under the bare name X, with no extension.
                img.Save("Games/Demo/image/background/X", Imaging.ImageFormat.Png)
            End Using
            Raise(creator.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Dim shown = creator.PictureBox1.BackgroundImage
            Assert.Equal(3, shown.Width)
            Type(creator.TextBox1, "Anna")
            ' Reading Width of a disposed Bitmap throws ArgumentException. This shows that the
            ' preview refresh caused by typing a name disposed the image it replaced.
            Assert.Throws(Of ArgumentException)(Function() shown.Width)
        End Using
    End Sub

    <Fact>
    Sub Character_preset_sets_name_and_colours_of_the_dialog_line()
        Using creator = NewProject("Demo")
            creator.TextBoxNameC1.Text = "Ben"
            creator.TextBoxNaFaC1.Text = "-65536"
            creator.TextBoxDiFaC1.Text = "-16776961"
            Click(creator.ButtonUseC1)
            Assert.Equal("Ben", creator.TextBox1.Text)
            Assert.Equal("D#######-65536#Ben#-16776961#;", creator.TextBox3.Text)
            ' The colour text -rot is not a number, so using this preset leaves the dialog line
            ' exactly as it was.
            creator.TextBoxNaFaC2.Text = "-rot"
            Click(creator.ButtonUseC2)
            Assert.Equal("D#######-65536#Ben#-16776961#;", creator.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Sub Option_line_is_followed_by_the_sub_lines_of_the_ticked_answers()
        Using creator = NewProject("Demo")
            Type(creator.TextBox5, "Eva")
            Type(creator.TextBox6, "Wohin" & Environment.NewLine & "jetzt?")
            Type(creator.TextBox7, "Links")
            Type(creator.TextBox32, "L1")
            Type(creator.TextBox8, "W2")
            Type(creator.TextBox11, "Rechts")
            Type(creator.TextBox33, "R1")
            Type(creator.TextBox10, "W2")
            creator.CheckBox5.Checked = False
            creator.CheckBox6.Checked = False
            ' The option line is inserted at 6 and adds five lines in all, so the position ends at
            ' 6 + 5 = 11.
            creator.NumericUpDown2.Value = 6
            Click(creator.Button25)
            ' Each of the four answers carries a number, a colour, a sub name and a text; the two
            ' unticked ones stay empty. Each ticked answer with a sub name then adds a SUB line
            ' and an END line that leads on to W2.
            Assert.Equal({"O#-16777216#Eva#-16777216#Wohin~jetzt?#1#-16777216#L1#Links#2#-16777216#R1#Rechts#3#-16777216###4#-16777216##;",
                          "+#SUB#L1;", "+#END#L1#W2;", "+#SUB#R1;", "+#END#R1#W2;"}, Lines(creator.ListBox1).Skip(6))
            Assert.Equal(11D, creator.NumericUpDown2.Value)
        End Using
    End Sub

    <Fact>
    Sub Design_line_takes_the_engine_images_button_and_clear_ticks()
        Using creator = NewProject("Demo")
            ' These three clicks load the engine images into the design preview, as the later
            ' NotNull checks on NamePanel and NXButton confirm.
            Click(creator.Button26)
            Click(creator.Button28)
            Click(creator.Button27)
            Type(creator.TextBox17, "Los")
            creator.CheckBox7.Checked = True
            creator.CheckBox10.Checked = True
            creator.CheckBox12.Checked = True
            Type(creator.TextBox38, "song.mp3")
            Assert.NotNull(creator.NamePanel.BackgroundImage)
            Assert.NotNull(creator.NXButton.BackgroundImage)
            ' With Cancel as the answer, clicking NamePanel still leaves the name box image at the
            ' start of the preview line.
            Answer = DialogResult.Cancel
            Click(creator.NamePanel)
            Assert.StartsWith("Y#UI_NAMENSBOX_GRAY_T75.png#", creator.TextBox16.Text)
            creator.NumericUpDown3.Value = 5
            Click(creator.Button29)
            ' The two X fields come from the ticked CheckBox7 and CheckBox10, and the music name
            ' appears because CheckBox12 is ticked.
            Assert.Equal("Y#UI_NAMENSBOX_GRAY_T75.png#UI_DIALOGBOX_GRAY_T75.png#UI_BUTTON_GRAY_T75.png#-1#Los#X###X#song.mp3;", creator.ListBox1.Items(5))

            ' Unticking CheckBox12 drops the music name, leaving that field empty before the final
            ' semicolon.
            creator.CheckBox12.Checked = False
            Assert.EndsWith("#X#;", creator.TextBox16.Text)
        End Using
    End Sub

    <Fact>
    Sub Sub_and_memory_lines_go_below_the_chosen_line()
        Using creator = NewProject("Demo")
            creator.TabControl1.SelectedIndex = 4
            creator.ListBox1.SelectedIndex = 5
            Type(creator.TextBox18, "Kap2")
            Click(creator.Button31)
            creator.TextBox19.Text = "Kap1"
            Type(creator.TextBox18, "Kap3")
            Click(creator.Button31)

            Click(creator.Button20)
            Assert.True(creator.Panel11.Visible)
            creator.NumericUpDown4.Value = 2
            Type(creator.TextBox21, "Kap2")
            Click(creator.Button33)
            Click(creator.Button30)
            Type(creator.TextBox21, "Kap3")
            Click(creator.Button33)
            ' Because every insert lands at 6, the last one comes first. The order is: the Kap3
            ' load from slot 2, the Kap2 store into slot 2, the END from Kap1 to Kap3, and last
            ' the SUB Kap2 that was inserted first.
            Assert.Equal({"M#L#Kap3#2;", "M#S#2#Kap2;", "+#END#Kap1#Kap3;", "+#SUB#Kap2;"}, Lines(creator.ListBox1).Skip(6))
        End Using
    End Sub

    <Fact>
    Sub Empty_sub_and_memory_values_are_marked_red_and_not_inserted()
        Using creator = NewProject("Demo")
            creator.TabControl1.SelectedIndex = 4
            creator.ListBox1.SelectedIndex = 0
            creator.TextBox18.Text = ""
            Click(creator.Button31)
            Assert.Equal(Color.Red, creator.TextBox18.BackColor)
            creator.ListBox1.SelectedIndex = 5
            Click(creator.Button31)
            ' The selection staying at 5 shows that nothing was inserted, because an insert would
            ' move it.
            Assert.Equal(5, creator.ListBox1.SelectedIndex)

            Click(creator.Button20)
            ' A value made only of a space counts as empty, just as an empty one does.
            Type(creator.TextBox21, " ")
            Click(creator.Button33)
            Assert.Equal(Color.Red, creator.TextBox21.BackColor)
            ' Button32 hides the memory panel. Button30 brings back the load mode, where the empty
            ' value is refused again.
            Click(creator.Button32)
            Assert.False(creator.Panel11.Visible)
            Click(creator.Button30)
            Click(creator.Button33)
            Assert.Equal(Color.Red, creator.TextBox21.BackColor)
            Assert.Equal(Header, Lines(creator.ListBox1))
        End Using
    End Sub

    <Fact>
    Sub Source_editor_inserts_replaces_moves_and_deletes_the_chosen_line()
        Using creator = NewProject("Demo")
            creator.TextBox4.Text = "a;"
            Click(creator.Button6)
            ' With no line chosen, the replace button Button6 changes nothing.
            Assert.Equal(Header, Lines(creator.ListBox1))
            creator.ListBox1.SelectedIndex = 0
            Assert.Equal("GarteVex - DiEngine;", creator.TextBox4.Text)
            creator.TextBox4.Text = "a;"
            ' Button15 inserts the editor text below the chosen line and selects the new line at
            ' index 1. Button6 then replaces that line, Button16 and Button8 move the chosen line
            ' up or down, and Button11 deletes it.
            Click(creator.Button15)
            Assert.Equal(1, creator.ListBox1.SelectedIndex)
            creator.TextBox4.Text = "b;"
            Click(creator.Button6)
            Click(creator.Button16)
            Assert.Equal({"b;", "GarteVex - DiEngine;"}, Lines(creator.ListBox1).Take(2))
            Click(creator.Button8)
            Click(creator.Button8)
            Assert.Equal({"GarteVex - DiEngine;", "';", "b;"}, Lines(creator.ListBox1).Take(3))
            creator.ListBox1.SelectedIndex = 3
            Click(creator.Button11)
            ' The list is back to six lines: seven after the insert, minus the one deleted at
            ' index 3.
            Assert.Equal({"GarteVex - DiEngine;", "';", "b;", "';", "';", "';"}, Lines(creator.ListBox1))
        End Using
    End Sub

    <Fact>
    Sub Saved_scripts_load_back_line_for_line()
        Dim written As String()
        Using creator = NewProject("Demo")
            creator.ListBox1.Items.Add("D#######-1#Anna#-1#Hallo;")
            written = Lines(creator.ListBox1)
            Answer = DialogResult.Yes
            Click(creator.Button34)
            creator.TextBox37.Text = "kap 1"
            creator.CheckBox2.Checked = True
            ' The first save wrote the default script go. This one saves under the typed name with
            ' CheckBox2 ticked.
            Click(creator.Button34)
        End Using
        ' The script file holds the lines joined with CRLF, and a final CRLF follows the last
        ' line.
        Assert.Equal(String.Join(vbCrLf, written) & vbCrLf, File.ReadAllText("Games/Demo/script/go.QSG"))

        Using creator = Open(Of FenlaNex.Form1)()
            ' The space in the typed name became an underscore, so the script is listed as kap_1.
            Assert.Equal({"Demo | [go]", "Demo | [kap_1]"}, Lines(creator.ListBox2).OrderBy(Function(s) s))
            Answer = DialogResult.Yes
            creator.ListBox2.SelectedItem = "Demo | [kap_1]"
            Click(creator.Button35)
            ' The kap_1 script, saved with CheckBox2 ticked, reads back as the written lines
            ' followed by Y#DOEND:NOW;.
            Assert.Equal(written.Concat({"Y#DOEND:NOW;"}), Lines(creator.ListBox1))
            Assert.Equal("kap_1", creator.TextBox37.Text)
            Assert.Equal("Einlesen beendet!", Shown.Last())
        End Using
    End Sub

    <Fact>
    Sub Save_and_load_explain_what_is_missing()
        NewWorkingFolder()
        Directory.CreateDirectory("Games/Empty/script")
        Using creator = Open(Of FenlaNex.Form1)()
            Answer = DialogResult.Yes
            Click(creator.Button34)
            Click(creator.Button35)
            creator.ListBox2.Items.Add("Empty | [gone]")
            creator.ListBox2.SelectedIndex = 0
            Click(creator.Button35)
            ' Save warns first and then refuses the empty script. Load warns first each time, then
            ' reports either that no project is chosen or that the listed script file is missing.
            Assert.Equal({"Der aktuelle Speicherstand wird überschrieben!", "Leere Scripte können nicht geschrieben werden!",
                          "Nicht gespeicherte Änderungen gehen verloren!", "Es wurde kein Projekt ausgewählt.",
                          "Nicht gespeicherte Änderungen gehen verloren!", "Es wurde kein Script im Projektordner gefunden!"}, Shown)
            ' The refused save must leave the script folder empty.
            Assert.Empty(Directory.GetFiles("Games/Empty/script"))
        End Using
    End Sub

    <Fact>
    Sub Dialog_line_at_a_position_past_the_end_is_refused()
        Using creator = NewProject("Demo")
            ' Position 9 lies past the end of the six-line list, so the insert is refused with
            ' exactly one message.
            creator.NumericUpDown1.Value = 9
            Click(creator.Button5)
            Assert.Equal(Header, Lines(creator.ListBox1))
            Assert.StartsWith("Ups", Shown.Single())
        End Using
    End Sub

    <Fact>
    Sub Shortcuts_open_the_designers_and_previews_take_their_colours()
        NewWorkingFolder()
        Using creator = Open(Of FenlaNex.Form1)()
            Click(creator.Button18)
            Assert.Equal(2, creator.TabControl1.SelectedIndex)
            Click(creator.Button19)
            Assert.Equal(3, creator.TabControl1.SelectedIndex)
            Click(creator.Button17)
            Assert.Equal(1, creator.TabControl1.SelectedIndex)
            creator.RadioButton7.Checked = True
            ' RadioButton7 and RadioButton3 each set the preview group's background to their own
            ' colour.
            Assert.Equal(Color.Gray, creator.GroupBox18.BackColor)
            creator.RadioButton3.Checked = True
            Assert.Equal(Color.Black, creator.GroupBox18.BackColor)
        End Using
    End Sub

    <Fact>
    Sub Closing_asks_to_save_and_cancel_keeps_the_window()
        ' This form is not in a Using block because closing it is the subject of the test.
        Dim creator = NewProject("Demo")
        ' The sixth mouse-down on Label47 makes eastereggbox visible.
        For n = 1 To 6
            Raise(creator.Label47, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Next
        Assert.True(creator.eastereggbox.Visible)

        ' Cancel on the save question keeps the form open. Yes then saves the header-only script
        ' to go.QSG before the form is disposed.
        Answer = DialogResult.Cancel
        Click(creator.BeendenToolStripMenuItem)
        Assert.False(creator.IsDisposed)
        Answer = DialogResult.Yes
        creator.Close()
        Assert.True(creator.IsDisposed)
        Assert.Equal(String.Join(vbCrLf, Header) & vbCrLf, File.ReadAllText("Games/Demo/script/go.QSG"))
    End Sub
End Class
