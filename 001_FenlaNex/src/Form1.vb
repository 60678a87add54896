' Windows Forms editor for a game script held as lines in ListBox1, each entry ending in ";" with
' "#"-separated fields. Einlesen fills the list by cutting a script text at ";", and the script
' manager buttons replace or insert single lines through TextBox4. The dialogue designer keeps
' every field of the entry being built in form fields. Each edit handler sets one field and calls
' R_Dialog, which rebuilds the entry text in TextBox3 and the previews, and S_Dialog inserts that
' text at the line number in NumericUpDown1. The option designer inserts a prepared line plus a
' SUB/END line pair for each checked answer at NumericUpDown2, and closing the form offers to save
' first.
Imports System.IO
Imports System.Drawing
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Whole script text that Einlesen cuts at ";" into list lines.
    ''' </summary>
    Dim RAM_READ_SCRIPT As String = ""
    Dim RAM_READ_SCRIPT_LINE As String = "X"
    ''' <summary>
    ''' Index of the next piece Einlesen reads. Einlesen only ever increases it, so it has to be 0
    ''' before a fresh script is read; otherwise reading resumes after the piece where the last call
    ''' stopped.
    ''' </summary>
    Dim RAM_READ_SCRIPT_INTEGER As Integer = 0
    ''' <summary>
    ''' Folder of the started program, taken from the entry assembly's location; the picture and
    ''' sound dialogs open and copy under APP_PATH\RAM_APN.
    ''' </summary>
    Dim APP_PATH As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly().Location)
    Dim RAM_WRITE_SCRIPT As String = ""
    Dim RAM_WRITE_SCRIPT_INTEGER As Integer = 0
    ''' <summary>
    ''' Game folder name shared by the file dialogs and R_Dialog's picture previews.
    ''' </summary>
    Dim RAM_APN As String = "Game"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Adds one list line per ";"-separated piece of RAM_READ_SCRIPT, with line breaks between
    ''' entries removed and the ";" put back. For example "A;" CR LF "B;" gives the pieces "A", CR
    ''' LF "B" and "", so "A;" and "B;" are added and the empty third piece ends it. "A;;B;" adds
    ''' only "A;", and "A;B" with no final ";" adds both and then stops on the out-of-range index.
    ''' </summary>
    Private Sub Einlesen()
        ' One pass of the loop reads one entry, so a long script needs no deeper call stack.
        Do
            Try
                ' The whole text is split again on every pass. An index past the last piece
                ' throws, and the catch takes that as the end of a script lacking a trailing ";".
                RAM_READ_SCRIPT_LINE = RAM_READ_SCRIPT.Split(";")(RAM_READ_SCRIPT_INTEGER)
                Application.DoEvents()
                ' Only CR LF pairs are removed, so a piece holding nothing but the line break
                ' after the last ";" becomes empty and ends the reading.
                RAM_READ_SCRIPT_LINE = RAM_READ_SCRIPT_LINE.Replace(Chr(13) + Chr(10), "")
            Catch ex As Exception
                MsgBox("Einlesen beendet!c")
                Exit Sub
            End Try

            Try
                ' Counted before the empty check, so a later call starts after the empty piece
                ' that stopped this one.
                RAM_READ_SCRIPT_INTEGER += 1
                Application.DoEvents()
                If RAM_READ_SCRIPT_LINE = "" Then
                    MsgBox("Einlesen beendet!")
                    Exit Sub
                Else
                    ' The split dropped the ";", so it is added back to keep each list line a
                    ' complete entry.
                    RAM_READ_SCRIPT_LINE = RAM_READ_SCRIPT_LINE & ";"
                    ListBox1.Items.Add(RAM_READ_SCRIPT_LINE)
                    Application.DoEvents()
                End If
            Catch ex As Exception
                MsgBox("Fehler beim einlesen des Scripts!")
                Exit Sub
            End Try
        Loop
    End Sub
    ''' <summary>
    ''' Shows the selected index in the caption and copies the line into TextBox4, where Button6 and
    ''' Button15 take it from. With no selection SelectedItem is Nothing and the box empties.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        GroupBox6.Text = "DiEngine - Visional Sourcecode System   |  Ausgewählte Zeile:" & " " & ListBox1.SelectedIndex
        TextBox4.Text = ListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' LoadGames fills the game list first. TextBox2, the dialogue text box, starts empty, and
    ''' R_Dialog then builds TextBox3 and the previews from the default fields.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGames()
        Application.DoEvents()
        TextBox2.Clear()
        TextBox6.Clear()
        R_Dialog()
        R_Option()
        R_Design()
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        LoadGames()
    End Sub

    ''' <summary>
    ''' Clears ListBox2 before filling it, so a repeated call through Button37 lists each script
    ''' once.
    ''' </summary>
    Private Sub LoadGames()
        ListBox2.Items.Clear()
        Application.DoEvents()
        ' The relative path resolves against the working directory. Without a Games folder the
        ' list stays empty, and a game folder without a script subfolder is passed over.
        Dim games_folder As New IO.DirectoryInfo("Games/")
        If Not games_folder.Exists Then Exit Sub
        Dim folder As IO.DirectoryInfo

        For Each folder In games_folder.GetDirectories()
            Dim file_script As New IO.DirectoryInfo("Games/" & folder.Name & "/script/")
            If Not file_script.Exists Then Continue For

            Dim file As IO.FileInfo
            For Each file In file_script.GetFiles()
                ' For example Games/Demo/script/intro.QSG is listed as "Demo | [intro]". Every
                ' file in a script folder is listed, and the replace is case-sensitive, so
                ' "intro.qsg" keeps its extension.
                ListBox2.Items.Add(folder.Name & " | " & "[" & file.Name.Replace(".QSG", "") & "]")
            Next
        Next
    End Sub
    ''' <summary>
    ''' Counts presses on Label47 since the form opened. The box appears exactly at the sixth press,
    ''' and later presses leave it visible.
    ''' </summary>
    Dim eastereggboxcount As Integer = 0
    Private Sub Label47_MouseDown(sender As Object, e As MouseEventArgs) Handles Label47.MouseDown
        eastereggboxcount += 1
        Application.DoEvents()
        If eastereggboxcount = 6 Then
            eastereggbox.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Yes saves and lets the form close, No closes at once, and Cancel keeps it open. e.Cancel
    ''' starts out False, so the Yes branch closes the form whether or not the save went through.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Select Case MessageBox.Show("Vor dem beenden speichern?", "Speichern?", MessageBoxButtons.YesNoCancel)
            Case Windows.Forms.DialogResult.Yes
                ' The form is disabled so no further edits land while the save runs; it closes
                ' afterwards anyway.
                Me.Enabled = False
                Application.DoEvents()
                Try
                    ' Setting index 0 throws when the list is empty. The catch then skips saving
                    ' and the form still closes; a failed write shows its own text.
                    ListBox1.SelectedIndex = 0
                    Application.DoEvents()
                    Create_write_string()
                    GroupBox23.Enabled = False
                    GroupBox28.Enabled = False
                Catch ex As Exception
                    MsgBox(If(ListBox1.Items.Count = 0, "Das Script ist leer und wird deshalb nicht gespeichert!", ex.Message))
                    e.Cancel = False
                End Try
            Case Windows.Forms.DialogResult.No
                e.Cancel = False
            Case Windows.Forms.DialogResult.Cancel
                e.Cancel = True
        End Select
    End Sub

#Region "Script Manager"
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try
            ListBox1.Items.Insert(ListBox1.SelectedIndex + 1, TextBox4.Text)
        Catch ex As Exception
            ListBox1.Items.Insert(0, TextBox4.Text)
        End Try
        ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Needs a selected line; with SelectedIndex -1 nothing is replaced.
        If ListBox1.SelectedIndex > -1 Then ListBox1.Items.Item(ListBox1.SelectedIndex) = TextBox4.Text
    End Sub

#End Region
#Region "Dialogue Designer"

    ''' <summary>
    ''' "D" or "I", the first field of each dialogue entry, set by RadioButton5.
    ''' </summary>
    Dim DIM_DIALOG_d_or_i As String = "D"
    Dim DIM_DIALOG_ED_namensfeld As String
    ''' <summary>
    ''' Opaque black, -16777216 as a signed ARGB Integer. This is the same value Button9 restores.
    ''' </summary>
    Dim DIM_DIALOG_ED_namensfeldfarbe As Integer = Color.Black.ToArgb
    Dim DIM_DIALOG_ED_dialogtext As String
    Dim DIM_DIALOG_ED_dialogtext_converted As String
    Dim DIM_DIALOG_ED_dialogtextfarbe As Integer = Color.Black.ToArgb
    ''' <summary>
    ''' Sound effect file name. S_Dialog clears it after each insert, so it belongs to one entry
    ''' only, while music, pictures and colours carry over to the next entry.
    ''' </summary>
    Dim DIM_DIALOG_ED_soundeffekt As String
    Dim DIM_DIALOG_ED_hintergrundmusik As String
    ''' <summary>
    ''' Picture fields hold only a file name; R_Dialog looks it up in the matching image folder
    ''' under RAM_APN.
    ''' </summary>
    Dim DIM_DIALOG_ED_hintergrundbild As String
    Dim DIM_DIALOG_ED_charakterbild As String
    Dim DIM_DIALOG_ED_precharakterbild As String
    Dim DIM_DIALOG_ED_tastenton As String
    ''' <summary>
    ''' R_Dialog runs first so that TextBox3 holds the current fields before S_Dialog inserts it.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        R_Dialog()
        Application.DoEvents()
        S_Dialog()
    End Sub

    ''' <summary>
    ''' Inserts TextBox3 at the line number in NumericUpDown1 and moves that number one on, so
    ''' consecutive entries line up: a value of 3 inserts at index 3 and leaves 4. A number above
    ''' the list count makes Insert throw, the catch shows the hint, and nothing is added.
    ''' </summary>
    Private Sub S_Dialog()
        Try
            ListBox1.Items.Insert(NumericUpDown1.Value, TextBox3.Text)
            Application.DoEvents()
            ' Clearing both the dialog's FileName and the field keeps the sound effect out of the
            ' next entry; the R_Dialog call below rebuilds TextBox3 without it.
            OpenFileDialog4.FileName = ""
            DIM_DIALOG_ED_soundeffekt = ""
            NumericUpDown1.Value += 1
            Label17.Visible = True
            Application.DoEvents()
            R_Dialog()
            Application.DoEvents()
            Timer1.Start()
        Catch ex As Exception
            MsgBox("Ups, da ist etwas schiefgelaufen, hast du eine ungültige Zeilenzahl angegeben?")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds everything derived from the fields: the preview label, the entry text, the colour
    ''' boxes and the three picture previews. Every edit handler calls it after changing a field,
    ''' and the hover handlers call it too, so TextBox3 matches the fields before an insert.
    ''' </summary>
    Private Sub R_Dialog()

        ' The preview label keeps the real line break; only the entry text gets it replaced.
        Label13.Text = DIM_DIALOG_ED_namensfeld & Chr(13) & Chr(10) & DIM_DIALOG_ED_dialogtext
        Application.DoEvents()
        ' Line breaks become "~" so that the text stays inside one entry, e.g. "Hi", a line break
        ' and "there" give "Hi~there".
        DIM_DIALOG_ED_dialogtext_converted = Convert_separators(Replace(DIM_DIALOG_ED_dialogtext, Environment.NewLine, "~"))
        Application.DoEvents()
        ' Builds one script entry of eleven "#"-separated fields ending in ";": type (D or I),
        ' sound effect, music, background, character, prechar, key tone, name colour, name, text
        ' colour, text. Unset fields are Nothing and add nothing, e.g. name "Guard", text "Hi",
        ' default colours gives "D#######-16777216#Guard#-16777216#Hi;". Einlesen splits on ";",
        ' so a ";" or "#" in the name or text goes in through Convert_separators.
        TextBox3.Text = DIM_DIALOG_d_or_i & "#" & DIM_DIALOG_ED_soundeffekt & "#" & DIM_DIALOG_ED_hintergrundmusik & "#" & DIM_DIALOG_ED_hintergrundbild & "#" & DIM_DIALOG_ED_charakterbild & "#" & DIM_DIALOG_ED_precharakterbild & "#" & DIM_DIALOG_ED_tastenton & "#" & DIM_DIALOG_ED_namensfeldfarbe & "#" & Convert_separators(DIM_DIALOG_ED_namensfeld) & "#" & DIM_DIALOG_ED_dialogtextfarbe & "#" & DIM_DIALOG_ED_dialogtext_converted & ";"
        ' Colours are shown as signed ARGB numbers, the same form that is written into the entry.
        TextBox23.Text = DIM_DIALOG_ED_namensfeldfarbe
        TextBox24.Text = DIM_DIALOG_ED_dialogtextfarbe
        Panel1.BackColor = Color.FromArgb(DIM_DIALOG_ED_namensfeldfarbe)
        Panel2.BackColor = Color.FromArgb(DIM_DIALOG_ED_dialogtextfarbe)
        Try
            ' This path is relative to the working directory, while the picture handlers copy into
            ' APP_PATH\RAM_APN. The two match only when the working directory is the application
            ' folder. An unreadable or missing file leaves the preview empty. The picture shown
            ' before is disposed first, so its file is not held open.
            PictureBox1.BackgroundImage?.Dispose()
            PictureBox1.BackgroundImage = Image.FromFile(RAM_APN & "/image/background/" & DIM_DIALOG_ED_hintergrundbild)
        Catch ex As Exception
            PictureBox1.BackgroundImage = Nothing
        End Try
        Try
            PictureBox2.BackgroundImage?.Dispose()
            PictureBox2.BackgroundImage = Image.FromFile(RAM_APN & "/image/char/" & DIM_DIALOG_ED_charakterbild)
        Catch ex As Exception
            PictureBox2.BackgroundImage = Nothing
        End Try
        Try
            PictureBox3.BackgroundImage?.Dispose()
            PictureBox3.BackgroundImage = Image.FromFile(RAM_APN & "/image/prechar/" & DIM_DIALOG_ED_precharakterbild)
        Catch ex As Exception
            PictureBox3.BackgroundImage = Nothing
        End Try
        Try
            Label6.Text = DIM_DIALOG_ED_soundeffekt
        Catch ex As Exception

        End Try
        Try
            Label7.Text = DIM_DIALOG_ED_hintergrundmusik
        Catch ex As Exception

        End Try
        Try
            Label67.Text = DIM_DIALOG_ED_tastenton
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A ";" or "#" typed into a name or text would end the entry or the field early, so they
    ''' go into the script as the full-width "；" and "＃", which look the same in the game.
    ''' </summary>
    Private Function Convert_separators(text As String) As String
        Return Replace(Replace(text, ";", "；"), "#", "＃")
    End Function

    ''' <summary>
    ''' Hovering rebuilds the entry so that what TextBox3 shows follows the current fields.
    ''' </summary>
    Private Sub GroupBox4_MouseHover(sender As Object, e As EventArgs) Handles GroupBox4.MouseHover
        R_Dialog()
    End Sub

    Private Sub TextBox3_MouseHover(sender As Object, e As EventArgs) Handles TextBox3.MouseHover
        R_Dialog()
    End Sub

    Private Sub Panel1_Click(sender As Object, e As EventArgs) Handles Panel1.Click
        ' Cancel keeps the colour; ColorDialog1.Color would still hold the last colour picked.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
        Application.DoEvents()
        ' Stored as a signed ARGB integer, which R_Dialog writes into the entry and turns back
        ' into the panel colour.
        DIM_DIALOG_ED_namensfeldfarbe = ColorDialog1.Color.ToArgb
        Application.DoEvents()
        Panel1.BackColor = Color.FromArgb(DIM_DIALOG_ED_namensfeldfarbe)
        R_Dialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        DIM_DIALOG_ED_namensfeldfarbe = Color.Black.ToArgb
        Application.DoEvents()
        R_Dialog()
    End Sub

    Private Sub Panel2_Click(sender As Object, e As EventArgs) Handles Panel2.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
        Application.DoEvents()
        DIM_DIALOG_ED_dialogtextfarbe = ColorDialog1.Color.ToArgb
        Application.DoEvents()
        Panel2.BackColor = Color.FromArgb(DIM_DIALOG_ED_dialogtextfarbe)
        R_Dialog()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        DIM_DIALOG_ED_dialogtextfarbe = Color.Black.ToArgb
        Application.DoEvents()
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Any state other than checked counts as "I"; the handler also fires when RadioButton5 loses
    ''' its check.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            DIM_DIALOG_d_or_i = "D"
        Else
            DIM_DIALOG_d_or_i = "I"
        End If
        Application.DoEvents()
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Runs on each key release, so the entry and preview follow the typing key by key.
    ''' </summary>
    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        DIM_DIALOG_ED_namensfeld = TextBox1.Text
        Application.DoEvents()
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Same for the dialogue text, whose line breaks R_Dialog turns into "~".
    ''' </summary>
    Private Sub TextBox2_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyUp
        DIM_DIALOG_ED_dialogtext = TextBox2.Text
        Application.DoEvents()
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Copies the chosen background picture into APP_PATH\RAM_APN\image\background unless a file of
    ''' that name is already there, and stores only the file name. A same-named file already in the
    ''' folder is kept, so the preview and the entry then refer to that file, not to the one just
    ''' picked.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Try
            OpenFileDialog1.InitialDirectory = APP_PATH & "\" & RAM_APN & "\image\background"
            Application.DoEvents()
            ' Cancel keeps the picture; FileName would still hold an earlier pick.
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
            Application.DoEvents()
            Try
                If My.Computer.FileSystem.FileExists(APP_PATH & "/" & RAM_APN & "/image/background/" & Path.GetFileName(OpenFileDialog1.FileName)) = False Then
                    My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, APP_PATH & "\" & RAM_APN & "\image\background\" & Path.GetFileName(OpenFileDialog1.FileName))
                End If
                Application.DoEvents()
                DIM_DIALOG_ED_hintergrundbild = Path.GetFileName(OpenFileDialog1.FileName)
            Catch ex As Exception
                ' If the copy fails, the field is cleared.
                DIM_DIALOG_ED_hintergrundbild = ""
            End Try
        Catch ex As Exception
            MsgBox("Bitte melde folgenden Fehlercode an Alex: DEC-ADDHIG-2")
        End Try
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1_Click, for the character picture folder.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Try
            OpenFileDialog2.InitialDirectory = APP_PATH & "\" & RAM_APN & "\image\char"
            Application.DoEvents()
            If OpenFileDialog2.ShowDialog() <> DialogResult.OK Then Return
            Application.DoEvents()
            Try
                If My.Computer.FileSystem.FileExists(APP_PATH & "/" & RAM_APN & "/image/char/" & Path.GetFileName(OpenFileDialog2.FileName)) = False Then
                    My.Computer.FileSystem.CopyFile(OpenFileDialog2.FileName, APP_PATH & "\" & RAM_APN & "\image\char\" & Path.GetFileName(OpenFileDialog2.FileName))
                End If
                Application.DoEvents()
                DIM_DIALOG_ED_charakterbild = Path.GetFileName(OpenFileDialog2.FileName)
            Catch ex As Exception
                DIM_DIALOG_ED_charakterbild = ""
            End Try
        Catch ex As Exception
            MsgBox("Bitte melde folgenden Fehlercode an Alex: DEC-ADDCHR-2")
        End Try
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1_Click, for the prechar picture folder.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Try
            OpenFileDialog3.InitialDirectory = APP_PATH & "\" & RAM_APN & "\image\prechar"
            Application.DoEvents()
            If OpenFileDialog3.ShowDialog() <> DialogResult.OK Then Return
            Application.DoEvents()
            Try
                If My.Computer.FileSystem.FileExists(APP_PATH & "/" & RAM_APN & "/image/prechar/" & Path.GetFileName(OpenFileDialog3.FileName)) = False Then
                    My.Computer.FileSystem.CopyFile(OpenFileDialog3.FileName, APP_PATH & "\" & RAM_APN & "\image\prechar\" & Path.GetFileName(OpenFileDialog3.FileName))
                End If
                Application.DoEvents()
                DIM_DIALOG_ED_precharakterbild = Path.GetFileName(OpenFileDialog3.FileName)
            Catch ex As Exception
                DIM_DIALOG_ED_precharakterbild = ""
            End Try
        Catch ex As Exception
            MsgBox("Bitte melde folgenden Fehlercode an Alex: DEC-ADDPCH-2")
        End Try
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Writes "X" into the background field instead of clearing it, so the entry carries "X" there;
    ''' with nothing else set it reads "D###X####-16777216##-16777216#;". R_Dialog then tries to
    ''' load a picture named "X" and shows none when it is missing.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        DIM_DIALOG_ED_hintergrundbild = "X"
        R_Dialog()
    End Sub

    ''' <summary>
    ''' The same "X" marker, for the character picture field.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        DIM_DIALOG_ED_charakterbild = "X"
        R_Dialog()
    End Sub

    ''' <summary>
    ''' The same "X" marker, for the prechar picture field.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        DIM_DIALOG_ED_precharakterbild = "X"
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Unlike the pictures, the sound effect is not copied; only the chosen name is stored,
    ''' whatever folder the file came from.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            OpenFileDialog4.InitialDirectory = APP_PATH & "\" & RAM_APN & "\sound\fx"
            Application.DoEvents()
            If OpenFileDialog4.ShowDialog() <> DialogResult.OK Then Return
            Application.DoEvents()
            DIM_DIALOG_ED_soundeffekt = Path.GetFileName(OpenFileDialog4.FileName)
        Catch ex As Exception
            MsgBox("Konnte Musik nicht hinzufügen, befindet sich das Bild im Projektordner - fx -?")
        End Try
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Background music is handled like the sound effect: only the file name is kept and nothing is
    ''' copied.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            OpenFileDialog5.InitialDirectory = APP_PATH & "\" & RAM_APN & "\sound\background"
            Application.DoEvents()
            If OpenFileDialog5.ShowDialog() <> DialogResult.OK Then Return
            Application.DoEvents()
            DIM_DIALOG_ED_hintergrundmusik = Path.GetFileName(OpenFileDialog5.FileName)
        Catch ex As Exception
            MsgBox("Konnte Musik nicht hinzufügen, befindet sich das Bild im Projektordner - background -?")
        End Try
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Puts "X" into the sound effect field, as the link labels do for the pictures.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DIM_DIALOG_ED_soundeffekt = "X"
        R_Dialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DIM_DIALOG_ED_hintergrundmusik = "X"
        R_Dialog()
    End Sub
#End Region
#Region "Option Designer"
    Dim DIM_OPTION_ED_namensfeld As String
    Dim DIM_OPTION_ED_namensfeldfarbe As Integer = Color.Black.ToArgb
    Dim DIM_OPTION_ED_dialogtext As String
    Dim DIM_OPTION_ED_dialogtext_converted As String
    Dim DIM_OPTION_ED_dialogtextfarbe As Integer = Color.Black.ToArgb
    Dim DIM_OPTION_ED_soundeffekt As String
    Dim DIM_OPTION_ED_hintergrundmusik As String
    Dim DIM_OPTION_ED_hintergrundbild As String
    Dim DIM_OPTION_ED_charakterbild As String
    Dim DIM_OPTION_ED_precharakterbild As String
    Dim DIM_OPTION_ED_tastenton As String

    Dim DIM_OPTION_ED_antwort_1_anzeigetext As String
    Dim DIM_OPTION_ED_antwort_1_ziellabel As String
    Dim DIM_OPTION_ED_zielsub_1 As String
    Dim DIM_OPTION_ED_antwort_1_farbe As Integer = Color.Black.ToArgb

    Dim DIM_OPTION_ED_antwort_2_anzeigetext As String
    Dim DIM_OPTION_ED_antwort_2_ziellabel As String
    Dim DIM_OPTION_ED_zielsub_2 As String
    Dim DIM_OPTION_ED_antwort_2_farbe As Integer = Color.Black.ToArgb

    Dim DIM_OPTION_ED_antwort_3_anzeigetext As String
    Dim DIM_OPTION_ED_antwort_3_ziellabel As String
    Dim DIM_OPTION_ED_zielsub_3 As String
    Dim DIM_OPTION_ED_antwort_3_farbe As Integer = Color.Black.ToArgb

    Dim DIM_OPTION_ED_antwort_4_anzeigetext As String
    Dim DIM_OPTION_ED_antwort_4_ziellabel As String
    Dim DIM_OPTION_ED_zielsub_4 As String
    Dim DIM_OPTION_ED_antwort_4_farbe As Integer = Color.Black.ToArgb
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        S_Option()
    End Sub
    ''' <summary>
    ''' Inserts TextBox9 at NumericUpDown2, then for each checked answer a "+#SUB#&lt;label&gt;;"
    ''' line directly followed by a "+#END#&lt;label&gt;#&lt;text&gt;;" line. The number is stepped
    ''' before each insert and once more at the end. For example, at 5 with CheckBox3 and CheckBox5
    ''' checked, TextBox32 "a", TextBox8 "back", TextBox34 "c" and TextBox12 "x": index 5 gets
    ''' TextBox9, then 6 "+#SUB#a;", 7 "+#END#a#back;", 8 "+#SUB#c;", 9 "+#END#c#x;", and the number
    ''' ends at 10.
    ''' </summary>
    Private Sub S_Option()
        Try
            ListBox1.Items.Insert(NumericUpDown2.Value, TextBox9.Text)
            Application.DoEvents()
            ' Answer pairs follow in checkbox order from CheckBox3 to CheckBox6, with the two
            ' lines of each pair next to each other.
            If CheckBox3.Checked = True Then
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#SUB#" & TextBox32.Text & ";")
                Application.DoEvents()
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#END#" & TextBox32.Text & "#" & TextBox8.Text & ";")
            End If
            Application.DoEvents()
            If CheckBox4.Checked = True Then
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#SUB#" & TextBox33.Text & ";")
                Application.DoEvents()
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#END#" & TextBox33.Text & "#" & TextBox10.Text & ";")
            End If
            Application.DoEvents()
            If CheckBox5.Checked = True Then
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#SUB#" & TextBox34.Text & ";")
                Application.DoEvents()
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#END#" & TextBox34.Text & "#" & TextBox12.Text & ";")
            End If
            Application.DoEvents()
            If CheckBox6.Checked = True Then
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#SUB#" & TextBox35.Text & ";")
                Application.DoEvents()
                NumericUpDown2.Value += 1
                Application.DoEvents()
                ListBox1.Items.Insert(NumericUpDown2.Value, "+#END#" & TextBox35.Text & "#" & TextBox14.Text & ";")
            End If
            Application.DoEvents()
            ' The last step leaves the number on the first line after the block, ready for the
            ' next insert.
            NumericUpDown2.Value += 1
            Label38.Visible = True
            Timer1.Start()
        Catch ex As Exception
            MsgBox("Ups, da ist etwas schiefgelaufen, hast du eine ungültige Zeilenzahl angegeben?")
        End Try
    End Sub
#End Region
End Class
