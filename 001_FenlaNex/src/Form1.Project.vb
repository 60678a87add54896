' Manages game projects for the editor. It can create a project folder under Games/ and fill it
' with engine images, key sounds and a script header, load a chosen project's .QSG script, and
' save the ListBox1 lines back to a .QSG file. RAM_APN is the shared project path: create and load
' set it, while saving and the key-sound dialog build their paths from it, so a project must be
' created or loaded before saving. Loading puts the file text in RAM_READ_SCRIPT and then calls
' Einlesen. The checkbox and preset handlers store design and dialog settings in form fields and
' then call R_Design or R_Dialog, while save, load and create each show a label and start Timer1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Zu erbende Vars:
    ' Game
    '   LOAD - SAVE (SCRIPT)
    '   APN
    ' Dialog
    '   Namensfeldtext
    '   Namensfeldfarbe
    '   Dialogtextfarbe
    '   Tastenton
    'Design
    '   Hintergrundbild_ENABLED
    '   Charbild_ENABLED
    '   PREChar_ENABLED
    '   Soundeffekt_ENABLED
    '   Hintergrundmusik

    ''' <summary>
    ''' Saves every ListBox1 line from the current selection to the end as the script, one line per
    ''' entry with CrLf. It loops once per line, so select the first line first to save the
    ''' whole list.
    ''' </summary>
    Private Sub Create_write_string()
        ' A write that failed last time left its lines in the buffer; they are not written again.
        RAM_WRITE_SCRIPT = ""
        Try
            Do
                RAM_WRITE_SCRIPT = RAM_WRITE_SCRIPT & ListBox1.SelectedItem.ToString & vbCrLf
                ' Holds the index of the line just appended; it is reset to 0 after the write.
                RAM_WRITE_SCRIPT_INTEGER = ListBox1.SelectedIndex


                ' Pumps window messages so the form repaints while the selection walks down the
                ' list.
                Application.DoEvents()
                ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
                Application.DoEvents()
            Loop
        Catch ex As Exception
            ' The end marker is appended as the very last line, with no CrLf after it.
            If CheckBox2.Checked Then
                RAM_WRITE_SCRIPT = RAM_WRITE_SCRIPT & "Y#DOEND:NOW;"
            End If

            Application.DoEvents()
            ' False means the file is replaced, not appended to. An empty name always writes
            ' go.QSG.
            If TextBox37.Text = "" Then
                My.Computer.FileSystem.WriteAllText(RAM_APN & "\script\go.QSG", RAM_WRITE_SCRIPT, False)

            Else
                Try
                    Try
                        TextBox37.Text = TextBox37.Text.Replace(" ", "_")
                    Catch ee As Exception
                    End Try
                    Application.DoEvents()
                    ' The name is used with its spaces replaced by "_". If the write throws, for example
                    ' on characters a path cannot hold, the script goes to go.QSG instead.
                    My.Computer.FileSystem.WriteAllText(RAM_APN & "\script\" & TextBox37.Text & ".QSG", RAM_WRITE_SCRIPT, False)
                Catch eee As Exception

                    My.Computer.FileSystem.WriteAllText(RAM_APN & "\script\go.QSG", RAM_WRITE_SCRIPT, False)

                End Try
            End If


            Application.DoEvents()

            ' The buffer and index are emptied after a write so the next save starts fresh, then
            ' Label60 is shown and Timer1 started.
            RAM_WRITE_SCRIPT = ""
            RAM_WRITE_SCRIPT_INTEGER = 0
            Label60.Visible = True
            Timer1.Start()
        End Try

    End Sub

    Dim RAM_LB2S As String

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' Only Yes clears ListBox1 and loads; No changes nothing apart from the R_Design call at
        ' the end.
        Select Case MessageBox.Show("Nicht gespeicherte Änderungen gehen verloren!", "Wirklich Laden?", MessageBoxButtons.YesNo)

            Case DialogResult.Yes
                ListBox1.Items.Clear()
                ' ListBox2 entries have the form "project |[script]"; with no selection this is
                ' Nothing.
                RAM_LB2S = ListBox2.SelectedItem
                Application.DoEvents()
                Try
                    ' The last character of the part before "|" is dropped. For "MyGame |[go]"
                    ' this gives "Games/MyGame". With no selection, or an empty project part, this
                    ' throws and the user sees the no-project message.
                    RAM_APN = "Games/" & RAM_LB2S.Split("|")(0).Substring(0, RAM_LB2S.Split("|")(0).Length - 1)

                Catch ex As Exception
                    MsgBox("Es wurde kein Projekt ausgewählt.")
                    Return
                End Try
                Application.DoEvents()

                Try
                    ' The script name is the part after "|" with brackets and spaces removed, so
                    ' "MyGame |[go]" reads Games/MyGame\script\go.QSG. An entry with no "|" throws
                    ' here and shows the no-script message, but by then RAM_APN has already been
                    ' switched and ListBox1 cleared.
                    RAM_READ_SCRIPT = My.Computer.FileSystem.ReadAllText(RAM_APN & "\script\" & RAM_LB2S.Split("|")(1).Replace("[", "").Replace(" ", "").Replace("]", "") & ".QSG")

                Catch ex As Exception
                    MsgBox("Es wurde kein Script im Projektordner gefunden!")
                    Return

                End Try
                Application.DoEvents()

                ' Einlesen is called only once RAM_READ_SCRIPT holds the file text.
                Einlesen()
                Label64.Visible = True
                GroupBox23.Enabled = False 'Code Box
                GroupBox28.Enabled = False 'Code Block

                ' The loaded script's name goes into TextBox37, so a later save in
                ' Create_write_string writes back to the same .QSG file.
                TextBox37.Text = RAM_LB2S.Split("|")(1).Replace("[", "").Replace(" ", "").Replace("]", "")

                Timer1.Start()


            Case DialogResult.No

        End Select
        ' R_Design runs after either answer, but not after the early Returns on a failed load.
        R_Design()
    End Sub

    Private Sub Button12_Click_1(sender As Object, e As EventArgs) Handles Button12.Click
        ' An empty name or a single space falls back to "Games/Game". Other whitespace-only names
        ' are used as they are.
        If TextBox36.Text = "" Or TextBox36.Text = " " Then
            RAM_APN = "Games/Game"
        Else
            RAM_APN = "Games/" & TextBox36.Text

        End If
        Application.DoEvents()
        ' RAM_APN is a relative path, so these folders are made under the current working
        ' directory. Creating a folder that already exists is not an error, so running this on an
        ' existing project keeps its other files.
        My.Computer.FileSystem.CreateDirectory(RAM_APN)
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\image")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\image\background")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\image\char")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\image\engine")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\image\prechar")

        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\save")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\script")

        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\sound")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\sound\background")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\sound\fx")
        My.Computer.FileSystem.CreateDirectory(RAM_APN & "\sound\tt")
        Application.DoEvents()
        ' Each resource is copied in its own Try so one failure does not stop the rest. Failures
        ' are silent, and existing files of the same name are overwritten. The pictures are
        ' disposed once written.
        Try
            Using res = My.Resources.DiEngineBack, img As New Bitmap(res)
                img.Save(RAM_APN & "/image/engine/DiEngineBack.png", Imaging.ImageFormat.Png)
            End Using
        Catch ex As Exception
        End Try
        Try
            Using res = My.Resources.UI_BUTTON_GRAY_T75, img As New Bitmap(res)
                img.Save(RAM_APN & "/image/engine/UI_BUTTON_GRAY_T75.png", Imaging.ImageFormat.Png)
            End Using
        Catch ex As Exception
        End Try
        Try
            Using res = My.Resources.UI_DIALOGBOX_GRAY_T75, img As New Bitmap(res)
                img.Save(RAM_APN & "/image/engine/UI_DIALOGBOX_GRAY_T75.png", Imaging.ImageFormat.Png)
            End Using
        Catch ex As Exception
        End Try
        Try
            Using res = My.Resources.UI_NAMENSBOX_GRAY_T75, img As New Bitmap(res)
                img.Save(RAM_APN & "/image/engine/UI_NAMENSBOX_GRAY_T75.png", Imaging.ImageFormat.Png)
            End Using
        Catch ex As Exception
        End Try

        Try
            ' The buffer is sized from the stream length: for a 1000-byte sound, Bytes runs 0 to
            ' 999 and UBound(Bytes) + 1 asks Read for all 1000 bytes. TT2 to TT6 below follow the
            ' same steps.
            Dim Bytes(My.Resources.TT1.Length - 1) As Byte
            My.Resources.TT1.Read(Bytes, 0, UBound(Bytes) + 1)
            ' The sound is written as TT1.WAV, replacing any file of that name.
            My.Computer.FileSystem.WriteAllBytes(RAM_APN & "\sound\tt\" & "TT1" & ".WAV", Bytes, False)
        Catch ex As Exception
        End Try
        Try
            Dim Bytes(My.Resources.TT2.Length - 1) As Byte
            My.Resources.TT2.Read(Bytes, 0, UBound(Bytes) + 1)
            My.Computer.FileSystem.WriteAllBytes(RAM_APN & "\sound\tt\" & "TT2" & ".WAV", Bytes, False)
        Catch ex As Exception
        End Try
        Try
            Dim Bytes(My.Resources.TT3.Length - 1) As Byte
            My.Resources.TT3.Read(Bytes, 0, UBound(Bytes) + 1)
            My.Computer.FileSystem.WriteAllBytes(RAM_APN & "\sound\tt\" & "TT3" & ".WAV", Bytes, False)
        Catch ex As Exception
        End Try
        Try
            Dim Bytes(My.Resources.TT4.Length - 1) As Byte
            My.Resources.TT4.Read(Bytes, 0, UBound(Bytes) + 1)
            My.Computer.FileSystem.WriteAllBytes(RAM_APN & "\sound\tt\" & "TT4" & ".WAV", Bytes, False)
        Catch ex As Exception
        End Try
        Try
            Dim Bytes(My.Resources.TT5.Length - 1) As Byte
            My.Resources.TT5.Read(Bytes, 0, UBound(Bytes) + 1)
            My.Computer.FileSystem.WriteAllBytes(RAM_APN & "\sound\tt\" & "TT5" & ".WAV", Bytes, False)
        Catch ex As Exception
        End Try
        Try
            Dim Bytes(My.Resources.TT6.Length - 1) As Byte
            My.Resources.TT6.Read(Bytes, 0, UBound(Bytes) + 1)
            My.Computer.FileSystem.WriteAllBytes(RAM_APN & "\sound\tt\" & "TT6" & ".WAV", Bytes, False)
        Catch ex As Exception
        End Try
        Application.DoEvents()
        ' The script list is replaced without the confirmation the load button asks for. TextBox37
        ' is left as it is, so the next save uses the name it still holds, or go.QSG if it is
        ' empty.
        ListBox1.Items.Clear()
        Application.DoEvents()
        ' A new script always starts with this header line and five "';" lines: the player
        ' starts reading at its sixth line.
        ListBox1.Items.Add("GarteVex - DiEngine;")
        ListBox1.Items.Add("';")
        ListBox1.Items.Add("';")
        ListBox1.Items.Add("';")
        ListBox1.Items.Add("';")
        ListBox1.Items.Add("';")

        ' Label62 is shown and Timer1 started, as load and save do with their own labels.
        Label62.Visible = True
        Timer1.Start()
        R_Design()
    End Sub

    Dim DIM_DESIGN_ED_namensfeld As String
    Dim DIM_DESIGN_ED_dialogfeld As String
    Dim DIM_DESIGN_ED_nextbutton As String
    Dim DIM_DESIGN_ED_nextbutton_farbe As String
    Dim DIM_DESIGN_ED_nextbutton_text As String

    ''' <summary>
    ''' The five flags below are set to "X" when their checkbox is checked and to an empty string
    ''' when it is not.
    ''' </summary>
    Dim DIM_DESIGN_ED_Hintergrundbild_ENABLED As String 'X/" "
    Dim DIM_DESIGN_ED_Charakterbild_ENABLED As String 'X/" "
    Dim DIM_DESIGN_ED_PRECharakterbild_ENABLED As String 'X/" "
    Dim DIM_DESIGN_ED_Soundeffekt_ENABLED As String 'X/" "
    Dim DIM_DESIGN_ED_Hintergrundmusik As String 'X/" "


    ''' <summary>
    ''' Checking only enables TextBox38 and does not call R_Design. Unchecking clears TextBox38 and
    ''' also DIM_DESIGN_ED_Hintergrundmusik, the same field CheckBox11 sets to "X", before redrawing
    ''' with R_Design.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked Then
            TextBox38.Enabled = True
        Else
            TextBox38.Enabled = False
            TextBox38.Text = ""
            Application.DoEvents()
            DIM_DESIGN_ED_Hintergrundmusik = ""
            Application.DoEvents()
            R_Design()
        End If
    End Sub


    ''' <summary>
    ''' CheckedChanged also fires when code sets Checked, so R_Design runs then too. CheckBox8 to
    ''' CheckBox11 below follow the same pattern for their own flags.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            DIM_DESIGN_ED_Hintergrundbild_ENABLED = "X"

        Else
            DIM_DESIGN_ED_Hintergrundbild_ENABLED = ""
        End If
        R_Design()
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked Then

            DIM_DESIGN_ED_Charakterbild_ENABLED = "X"

        Else

            DIM_DESIGN_ED_Charakterbild_ENABLED = ""
        End If
        R_Design()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked Then

            DIM_DESIGN_ED_PRECharakterbild_ENABLED = "X"

        Else

            DIM_DESIGN_ED_PRECharakterbild_ENABLED = ""
        End If
        R_Design()
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked Then

            DIM_DESIGN_ED_Soundeffekt_ENABLED = "X"

        Else

            DIM_DESIGN_ED_Soundeffekt_ENABLED = ""
        End If
        R_Design()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked Then

            DIM_DESIGN_ED_Hintergrundmusik = "X"

        Else

            DIM_DESIGN_ED_Hintergrundmusik = ""
        End If
        R_Design()
    End Sub


    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Try

            ' RAM_APN is relative, so APP_PATH is prefixed to give the dialog an absolute start
            ' folder.
            OpenFileDialog7.InitialDirectory = APP_PATH & "\" & RAM_APN & "\sound\tt"
            Application.DoEvents()

            ' Cancel keeps the key sound, also a cleared one; FileName would still hold an earlier pick.
            If OpenFileDialog7.ShowDialog() <> DialogResult.OK Then Return

            Application.DoEvents()
            ' An OK with FileName still the initial text or empty is ignored, so the previous key
            ' sound stays.
            If OpenFileDialog7.FileName <> "Tastenton wählen..." And OpenFileDialog7.FileName <> "" Then
                ' Only the file name is kept, not its folder: picking sound\tt\TT3.WAV stores
                ' "TT3.WAV".
                DIM_DIALOG_ED_tastenton = System.IO.Path.GetFileName(OpenFileDialog7.FileName)
            End If
        Catch ex As Exception
            ' Any exception from setting up or showing the dialog ends here; R_Dialog still runs
            ' below.
            MsgBox("Konnte Tastenton nicht hinzufügen!")
        End Try

        R_Dialog()
    End Sub


    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        ' Clears the chosen key sound so R_Dialog redraws without one.
        DIM_DIALOG_ED_tastenton = ""
        R_Dialog()
    End Sub

    Private Sub ButtonUseC1_Click(sender As Object, e As EventArgs) Handles ButtonUseC1.Click
        ' An empty preset name leaves both TextBox1 and the stored name field unchanged. Each of
        ' the three values is checked on its own, so a row can update only the colours.
        If TextBoxNameC1.Text <> "" Then
            TextBox1.Text = TextBoxNameC1.Text
            DIM_DIALOG_ED_namensfeld = TextBoxNameC1.Text
        End If
        ' Only a number starting with "-" is taken as a colour. An opaque ARGB colour stored as
        ' Int32 is negative, for example -16777216 for opaque black. Text such as "-x" is passed over.
        If IsNumeric(TextBoxNaFaC1.Text) And TextBoxNaFaC1.Text.StartsWith("-") Then
            DIM_DIALOG_ED_namensfeldfarbe = TextBoxNaFaC1.Text
        End If
        If IsNumeric(TextBoxDiFaC1.Text) And TextBoxDiFaC1.Text.StartsWith("-") Then
            DIM_DIALOG_ED_dialogtextfarbe = TextBoxDiFaC1.Text
        End If
        Application.DoEvents()
        R_Dialog()
    End Sub
    ''' <summary>
    ''' Rows 2 to 6 below repeat ButtonUseC1's steps, each reading its own row of preset text boxes.
    ''' </summary>
    Private Sub ButtonUseC2_Click(sender As Object, e As EventArgs) Handles ButtonUseC2.Click
        If TextBoxNameC2.Text <> "" Then
            TextBox1.Text = TextBoxNameC2.Text
            DIM_DIALOG_ED_namensfeld = TextBoxNameC2.Text
        End If
        If IsNumeric(TextBoxNaFaC2.Text) And TextBoxNaFaC2.Text.StartsWith("-") Then
            DIM_DIALOG_ED_namensfeldfarbe = TextBoxNaFaC2.Text
        End If
        If IsNumeric(TextBoxDiFaC2.Text) And TextBoxDiFaC2.Text.StartsWith("-") Then
            DIM_DIALOG_ED_dialogtextfarbe = TextBoxDiFaC2.Text
        End If
        Application.DoEvents()
        R_Dialog()
    End Sub
    Private Sub ButtonUseC3_Click(sender As Object, e As EventArgs) Handles ButtonUseC3.Click
        If TextBoxNameC3.Text <> "" Then
            TextBox1.Text = TextBoxNameC3.Text
            DIM_DIALOG_ED_namensfeld = TextBoxNameC3.Text
        End If
        If IsNumeric(TextBoxNaFaC3.Text) And TextBoxNaFaC3.Text.StartsWith("-") Then
            DIM_DIALOG_ED_namensfeldfarbe = TextBoxNaFaC3.Text
        End If
        If IsNumeric(TextBoxDiFaC3.Text) And TextBoxDiFaC3.Text.StartsWith("-") Then
            DIM_DIALOG_ED_dialogtextfarbe = TextBoxDiFaC3.Text
        End If
        Application.DoEvents()
        R_Dialog()
    End Sub
    Private Sub ButtonUseC4_Click(sender As Object, e As EventArgs) Handles ButtonUseC4.Click
        If TextBoxNameC4.Text <> "" Then
            TextBox1.Text = TextBoxNameC4.Text
            DIM_DIALOG_ED_namensfeld = TextBoxNameC4.Text
        End If
        If IsNumeric(TextBoxNaFaC4.Text) And TextBoxNaFaC4.Text.StartsWith("-") Then
            DIM_DIALOG_ED_namensfeldfarbe = TextBoxNaFaC4.Text
        End If
        If IsNumeric(TextBoxDiFaC4.Text) And TextBoxDiFaC4.Text.StartsWith("-") Then
            DIM_DIALOG_ED_dialogtextfarbe = TextBoxDiFaC4.Text
        End If
        Application.DoEvents()
        R_Dialog()
    End Sub
    Private Sub ButtonUseC5_Click(sender As Object, e As EventArgs) Handles ButtonUseC5.Click
        If TextBoxNameC5.Text <> "" Then
            TextBox1.Text = TextBoxNameC5.Text
            DIM_DIALOG_ED_namensfeld = TextBoxNameC5.Text
        End If
        If IsNumeric(TextBoxNaFaC5.Text) And TextBoxNaFaC5.Text.StartsWith("-") Then
            DIM_DIALOG_ED_namensfeldfarbe = TextBoxNaFaC5.Text
        End If
        If IsNumeric(TextBoxDiFaC5.Text) And TextBoxDiFaC5.Text.StartsWith("-") Then
            DIM_DIALOG_ED_dialogtextfarbe = TextBoxDiFaC5.Text
        End If
        Application.DoEvents()
        R_Dialog()
    End Sub
    Private Sub ButtonUseC6_Click(sender As Object, e As EventArgs) Handles ButtonUseC6.Click
        If TextBoxNameC6.Text <> "" Then
            TextBox1.Text = TextBoxNameC6.Text
            DIM_DIALOG_ED_namensfeld = TextBoxNameC6.Text
        End If
        If IsNumeric(TextBoxNaFaC6.Text) And TextBoxNaFaC6.Text.StartsWith("-") Then
            DIM_DIALOG_ED_namensfeldfarbe = TextBoxNaFaC6.Text
        End If
        If IsNumeric(TextBoxDiFaC6.Text) And TextBoxDiFaC6.Text.StartsWith("-") Then
            DIM_DIALOG_ED_dialogtextfarbe = TextBoxDiFaC6.Text
        End If
        Application.DoEvents()
        R_Dialog()
    End Sub

    ''' <summary>
    ''' Disposes the components container only for an explicit dispose. The Finally makes sure the
    ''' base form is disposed even if that throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region "Designer-variables"

    ''' <summary>
    ''' Container for the form's components, disposed in Dispose when disposing is True.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Started after a save, a load or a project creation, each time right after a label is made
    ''' visible.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Holds the script lines: filled by create and load, and read from the current selection
    ''' onward by Create_write_string.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNameC1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Script file name without the .QSG extension. Save reads it and load fills it.
    ''' </summary>
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Controls whether TextBox38 is editable; unchecking it also clears TextBox38.
    ''' </summary>
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox

#End Region
End Class
