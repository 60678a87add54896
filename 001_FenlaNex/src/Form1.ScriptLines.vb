' Builds single '#'-separated script lines from form inputs and manages the rows of ListBox1 that
' hold the script. Two editors keep their state in form-level DIM_OPTION_ED_ and DIM_DESIGN_ED_
' fields. Most handlers store one field and then call R_Option or R_Design, which rebuild the
' whole "O#…;" or "Y#…;" line and refresh the previews from those fields. Smaller panels assemble
' "+#SUB#" / "+#END#" and "M#S#" / "M#L#" lines in TextBox20 and TextBox22, and Button31 or
' Button33 inserts them below the selected row; S_Design inserts the Y line at a chosen row. Rows
' can be moved or deleted, and Button34 hands the finished list to Create_write_string.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Rebuilds the whole O line from the fields on every call rather than patching it, so each
   ''' handler only has to store its own field first and call this afterwards; the preview labels
   ''' and colour text boxes below are refreshed from the same fields.
   ''' </summary>
   Private Sub R_Option()
       ' The text box's line break (CR LF on Windows, LF under Mono) becomes "~", so "Hallo" and
       ' "Welt" on two lines give "Hallo~Welt" and the text stays on one script line. Label27 below
       ' still shows the unconverted text.
       DIM_OPTION_ED_dialogtext_converted = Convert_separators(Replace(DIM_OPTION_ED_dialogtext, Environment.NewLine, "~"))

       ' Colours go into the line as ARGB integers in decimal text, so a name colour reset by
       ' Button14 appears as "O#-16777216#…".
       Application.DoEvents()

       ' Fixed positional layout: tag "O", name colour, name, dialog colour and dialog text. Then,
       ' for answers 1 to 4, the number, colour, target sub and answer text, ended by ";". A "#" or
       ' ";" in the name, text or an answer goes in through Convert_separators.
       TextBox9.Text = "O#" & DIM_OPTION_ED_namensfeldfarbe & _
           "#" & Convert_separators(DIM_OPTION_ED_namensfeld) & _
           "#" & DIM_OPTION_ED_dialogtextfarbe & _
           "#" & DIM_OPTION_ED_dialogtext_converted & _
           "#" & "1" & _
           "#" & DIM_OPTION_ED_antwort_1_farbe & _
           "#" & DIM_OPTION_ED_antwort_1_ziellabel & _
           "#" & Convert_separators(DIM_OPTION_ED_antwort_1_anzeigetext) & _
           "#" & "2" & _
           "#" & DIM_OPTION_ED_antwort_2_farbe & _
           "#" & DIM_OPTION_ED_antwort_2_ziellabel & _
           "#" & Convert_separators(DIM_OPTION_ED_antwort_2_anzeigetext) & _
           "#" & "3" & _
           "#" & DIM_OPTION_ED_antwort_3_farbe & _
           "#" & DIM_OPTION_ED_antwort_3_ziellabel & _
           "#" & Convert_separators(DIM_OPTION_ED_antwort_3_anzeigetext) & _
           "#" & "4" & _
           "#" & DIM_OPTION_ED_antwort_4_farbe & _
           "#" & DIM_OPTION_ED_antwort_4_ziellabel & _
           "#" & Convert_separators(DIM_OPTION_ED_antwort_4_anzeigetext) & _
           ";"


       ' DoEvents lets queued window messages, and so other handlers, run before the previews are
       ' refreshed.
       Application.DoEvents()

       ' The previews use the raw fields, with real line breaks and no separator conversion, and
       ' list each answer text followed by its target on the next line.
       Label27.Text = DIM_OPTION_ED_namensfeld & vbNewLine & DIM_OPTION_ED_dialogtext
       Label39.Text = DIM_OPTION_ED_antwort_1_anzeigetext & vbNewLine & _
           DIM_OPTION_ED_antwort_1_ziellabel & vbNewLine & _
           DIM_OPTION_ED_antwort_2_anzeigetext & vbNewLine & _
           DIM_OPTION_ED_antwort_2_ziellabel & vbNewLine & _
           DIM_OPTION_ED_antwort_3_anzeigetext & vbNewLine & _
           DIM_OPTION_ED_antwort_3_ziellabel & vbNewLine & _
           DIM_OPTION_ED_antwort_4_anzeigetext & vbNewLine & _
           DIM_OPTION_ED_antwort_4_ziellabel

       ' The colour boxes show the stored integer itself, for example -16777216 after a black
       ' reset and -1 for opaque white.
       TextBox25.Text = DIM_OPTION_ED_namensfeldfarbe
       TextBox26.Text = DIM_OPTION_ED_dialogtextfarbe
       TextBox27.Text = DIM_OPTION_ED_antwort_1_farbe
       TextBox28.Text = DIM_OPTION_ED_antwort_2_farbe
       TextBox29.Text = DIM_OPTION_ED_antwort_3_farbe
       TextBox30.Text = DIM_OPTION_ED_antwort_4_farbe

   End Sub

   Private Sub TextBox8_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox8.KeyUp
       DIM_OPTION_ED_zielsub_1 = TextBox8.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox10_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox10.KeyUp
       DIM_OPTION_ED_zielsub_2 = TextBox10.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox12_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox12.KeyUp
       DIM_OPTION_ED_zielsub_3 = TextBox12.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox14_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox14.KeyUp
       DIM_OPTION_ED_zielsub_4 = TextBox14.Text
       Application.DoEvents()
       R_Option()
   End Sub

   ''' <summary>
   ''' This handler and the key-up handlers after it each copy one box into a field that R_Option
   ''' reads, then rebuild, so the O line follows every keystroke.
   ''' </summary>
   Private Sub TextBox5_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox5.KeyUp
       DIM_OPTION_ED_namensfeld = TextBox5.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox6_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox6.KeyUp
       DIM_OPTION_ED_dialogtext = TextBox6.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox7_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox7.KeyUp
       DIM_OPTION_ED_antwort_1_anzeigetext = TextBox7.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox32_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox32.KeyUp
       DIM_OPTION_ED_antwort_1_ziellabel = TextBox32.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox11_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox11.KeyUp
       DIM_OPTION_ED_antwort_2_anzeigetext = TextBox11.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox33_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox33.KeyUp
       DIM_OPTION_ED_antwort_2_ziellabel = TextBox33.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox13_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox13.KeyUp
       DIM_OPTION_ED_antwort_3_anzeigetext = TextBox13.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox34_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox34.KeyUp
       DIM_OPTION_ED_antwort_3_ziellabel = TextBox34.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox15_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox15.KeyUp
       DIM_OPTION_ED_antwort_4_anzeigetext = TextBox15.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub TextBox35_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox35.KeyUp
       DIM_OPTION_ED_antwort_4_ziellabel = TextBox35.Text
       Application.DoEvents()
       R_Option()
   End Sub

   Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click

       ' The answer colour and its panel below both go back to opaque black.
       DIM_OPTION_ED_antwort_4_farbe = Color.Black.ToArgb
       Application.DoEvents()

       Panel8.BackColor = Color.Black

       R_Option()

   End Sub

   ''' <summary>
   ''' Each reset button sets its panel itself, because R_Option refreshes only the colour text
   ''' boxes and never touches the panels.
   ''' </summary>
   Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
       DIM_OPTION_ED_antwort_3_farbe = Color.Black.ToArgb
       Application.DoEvents()

       Panel7.BackColor = Color.Black

       R_Option()


   End Sub

   Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
       DIM_OPTION_ED_antwort_2_farbe = Color.Black.ToArgb
       Application.DoEvents()

       Panel6.BackColor = Color.Black

       R_Option()


   End Sub

   Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
       DIM_OPTION_ED_antwort_1_farbe = Color.Black.ToArgb
       Application.DoEvents()

       Panel5.BackColor = Color.Black

       R_Option()


   End Sub

   Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
       DIM_OPTION_ED_dialogtextfarbe = Color.Black.ToArgb
       Application.DoEvents()

       Panel4.BackColor = Color.Black

       R_Option()


   End Sub

   Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
       DIM_OPTION_ED_namensfeldfarbe = Color.Black.ToArgb
       Application.DoEvents()

       Panel3.BackColor = Color.Black

       R_Option()


   End Sub

   Private Sub Panel8_Click(sender As Object, e As EventArgs) Handles Panel8.Click
       ' Cancel keeps the colour; ColorDialog1.Color would still hold the previous pick.
       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       ' The pick is stored as ARGB and the panel is set from that stored integer, so the panel
       ' and the line show the same value; a pure red pick is stored as -65536.
       DIM_OPTION_ED_antwort_4_farbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel8.BackColor = System.Drawing.Color.FromArgb(DIM_OPTION_ED_antwort_4_farbe)
       R_Option()
   End Sub

   Private Sub Panel7_Click(sender As Object, e As EventArgs) Handles Panel7.Click
       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       DIM_OPTION_ED_antwort_3_farbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel7.BackColor = System.Drawing.Color.FromArgb(DIM_OPTION_ED_antwort_3_farbe)
       R_Option()
   End Sub

   Private Sub Panel6_Click(sender As Object, e As EventArgs) Handles Panel6.Click
       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       DIM_OPTION_ED_antwort_2_farbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel6.BackColor = System.Drawing.Color.FromArgb(DIM_OPTION_ED_antwort_2_farbe)
       R_Option()
   End Sub

   Private Sub Panel5_Click(sender As Object, e As EventArgs) Handles Panel5.Click
       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       DIM_OPTION_ED_antwort_1_farbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel5.BackColor = System.Drawing.Color.FromArgb(DIM_OPTION_ED_antwort_1_farbe)
       R_Option()
   End Sub

   Private Sub Panel4_Click(sender As Object, e As EventArgs) Handles Panel4.Click
       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       DIM_OPTION_ED_dialogtextfarbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel4.BackColor = System.Drawing.Color.FromArgb(DIM_OPTION_ED_dialogtextfarbe)
       R_Option()
   End Sub

   Private Sub Panel3_Click(sender As Object, e As EventArgs) Handles Panel3.Click
       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       DIM_OPTION_ED_namensfeldfarbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel3.BackColor = System.Drawing.Color.FromArgb(DIM_OPTION_ED_namensfeldfarbe)
       R_Option()
   End Sub

   ''' <summary>
   ''' Moves the selected item one row down by removing it and inserting it one place later, then
   ''' reselects it there; A,B,C with A selected becomes B,A,C with A still selected. The last row
   ''' stays put. With rows but no selection the index is -1, the test still passes and RemoveAt(-1)
   ''' throws, which the caller catches.
   ''' </summary>
   Private Sub lb_MoveNext(ByVal sender As System.Windows.Forms.ListBox)
       With sender
           Dim i As Integer = .SelectedIndex
           If i < .Items.Count - 1 Then
               ' The item is read before RemoveAt, because removing it clears or shifts the
               ' selection.
               Dim o = .SelectedItem
               .Items.RemoveAt(i)
               .Items.Insert(i + 1, o)
               .SelectedIndex = i + 1
           End If
       End With
   End Sub
   ''' <summary>
   ''' Mirror of lb_MoveNext: the first row and no selection (-1) both fail the i &gt; 0 test, so
   ''' nothing moves and nothing throws.
   ''' </summary>
   Private Sub lb_MovePrev(ByVal sender As System.Windows.Forms.ListBox)
       With sender
           Dim i As Integer = .SelectedIndex
           If i > 0 Then
               Dim o = .SelectedItem
               .Items.RemoveAt(i)
               .Items.Insert(i - 1, o)
               .SelectedIndex = i - 1
           End If
       End With
   End Sub
   ''' <summary>
   ''' The empty Catch swallows any exception from the move, so a failed move leaves the list
   ''' unchanged without a message.
   ''' </summary>
   Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
       Try
           lb_MovePrev(ListBox1)
       Catch ex As Exception

       End Try
   End Sub

   Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
       Try
           lb_MoveNext(ListBox1)
       Catch ex As Exception

       End Try
   End Sub

   ''' <summary>
   ''' With no row selected, RemoveAt(-1) throws and the empty Catch makes the click do nothing.
   ''' </summary>
   Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
       Try
           ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
       Catch ex As Exception

       End Try
   End Sub

   ''' <summary>
   ''' These three buttons switch tabs by index only, so they depend on the page order in
   ''' TabControl1.
   ''' </summary>
   Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
       TabControl1.SelectedIndex = 1
   End Sub

   Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
       TabControl1.SelectedIndex = 2
   End Sub

   Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
       TabControl1.SelectedIndex = 3
   End Sub

   ''' <summary>
   ''' Works as a one-shot: it hides every status label that may be showing and then stops itself,
   ''' so each Start gives one delayed hide; S_Design starts it after showing Label48.
   ''' </summary>
   Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
       Label17.Visible = False
       Label38.Visible = False
       Label48.Visible = False
       Label60.Visible = False
       Label62.Visible = False
       Label64.Visible = False
       Application.DoEvents()
       Timer1.Stop()
   End Sub

   Private Sub Button7_Click(sender As Object, e As EventArgs)
       MsgBox("Comming soon, maybe")
   End Sub

   ''' <summary>
   ''' Inserts the sub line built in TextBox20 just below the selected row; with no selection
   ''' SelectedIndex + 1 is 0 and the line goes to the top. An empty, blank or placeholder "S" name
   ''' in TextBox18 is refused and the box turns red.
   ''' </summary>
   Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
       If TextBox18.Text = "" Or _
           TextBox18.Text = " " Or _
           TextBox18.Text = "S" Then
           TextBox18.BackColor = Color.Red
           ' The selection moves one row down, and stays on the last row.
           If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
       Else
           ListBox1.Items.Insert(ListBox1.SelectedIndex + 1, TextBox20.Text)
           Application.DoEvents()
           Panel11.Visible = False
           ' Both boxes go back to the "S" placeholder, which the check above and the KeyUp
           ' builders treat as empty.
           TextBox18.Text = "S"
           TextBox19.Text = "S"
           TextBox20.Text = ""
           TextBox18.BackColor = Color.FromName("Window")
       End If
   End Sub

   ''' <summary>
   ''' TextBox19 decides the form. If it is empty, blank or "S", an opening line is built: name
   ''' "Intro" gives "+#SUB#Intro;". Any other value gives a closing line naming both: "Kap1" and
   ''' "Intro" give "+#END#Kap1#Intro;".
   ''' </summary>
   Private Sub TextBox18_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox18.KeyUp
       If TextBox19.Text = "" Or _
           TextBox19.Text = " " Or _
           TextBox19.Text = "S" Then
           TextBox20.Text = "+#SUB#" & TextBox18.Text & ";"
       Else
           TextBox20.Text = "+#END#" & TextBox19.Text & "#" & TextBox18.Text & ";"
       End If

   End Sub

   ''' <summary>
   ''' Same build as TextBox18_KeyUp, so typing in either box keeps TextBox20 current.
   ''' </summary>
   Private Sub TextBox19_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox19.KeyUp
       If TextBox19.Text = "" Or _
    TextBox19.Text = " " Or _
    TextBox19.Text = "S" Then
           TextBox20.Text = "+#SUB#" & TextBox18.Text & ";"
       Else
           TextBox20.Text = "+#END#" & TextBox19.Text & "#" & TextBox18.Text & ";"
       End If

   End Sub

   Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
       S_Design()


   End Sub

   ''' <summary>
   ''' Inserts the current Y line from TextBox16 at the row set in NumericUpDown3, counted from 0; a
   ''' value equal to the row count appends. An index outside that range throws and shows the
   ''' message. On success NumericUpDown1 steps up by one, and Label48 stays visible until Timer1
   ''' hides it.
   ''' </summary>
   Private Sub S_Design()
       Try
           ListBox1.Items.Insert(NumericUpDown3.Value, TextBox16.Text)
           Application.DoEvents()
           NumericUpDown1.Value += 1
           Label48.Visible = True
           Timer1.Start()
       Catch ex As Exception
           MsgBox("Ups, da ist etwas schiefgelaufen, hast du eine ungültige Zeilenzahl angegeben?")
       End Try


   End Sub

   ''' <summary>
   ''' Rebuilds the Y line in TextBox16 from the design fields: three image file names, the button
   ''' colour and text, four ENABLED flags and the music entry. Unlike in R_Option, no field passes
   ''' through Convert_separators, so a "#" or ";" typed into the button text or music entry is
   ''' written as it stands.
   ''' </summary>
   Private Sub R_Design()
       TextBox16.Text = "Y#" & _
           DIM_DESIGN_ED_namensfeld & _
           "#" & DIM_DESIGN_ED_dialogfeld & _
           "#" & DIM_DESIGN_ED_nextbutton & _
           "#" & DIM_DESIGN_ED_nextbutton_farbe & _
           "#" & DIM_DESIGN_ED_nextbutton_text & _
           "#" & DIM_DESIGN_ED_Hintergrundbild_ENABLED & _
           "#" & DIM_DESIGN_ED_Charakterbild_ENABLED & _
           "#" & DIM_DESIGN_ED_PRECharakterbild_ENABLED & _
           "#" & DIM_DESIGN_ED_Soundeffekt_ENABLED & _
           "#" & DIM_DESIGN_ED_Hintergrundmusik & _
           ";"

       ' The labels show bare file names, and TextBox31 shows the colour integer.
       Label44.Text = DIM_DESIGN_ED_namensfeld
       Label46.Text = DIM_DESIGN_ED_dialogfeld
       Label45.Text = DIM_DESIGN_ED_nextbutton
       TextBox31.Text = DIM_DESIGN_ED_nextbutton_farbe
       TextBox17.Text = DIM_DESIGN_ED_nextbutton_text

       ' The colour is held as its ARGB integer, -1 for the opaque white that Button27 sets.
       NXButton.ForeColor = Color.FromArgb(DIM_DESIGN_ED_nextbutton_farbe)
       Panel10.BackColor = Color.FromArgb(DIM_DESIGN_ED_nextbutton_farbe)
       NXButton.Text = DIM_DESIGN_ED_nextbutton_text

       ' A missing file or empty name only clears the preview image. The file name itself stays in
       ' the Y line. The image shown before is disposed first, so its file is not held open.
       Try
           NamePanel.BackgroundImage?.Dispose()
           NamePanel.BackgroundImage = Image.FromFile(RAM_APN & "/image/engine/" & DIM_DESIGN_ED_namensfeld)
       Catch ex As Exception
           NamePanel.BackgroundImage = Nothing
       End Try
       Try
           DialogPanel.BackgroundImage?.Dispose()
           DialogPanel.BackgroundImage = Image.FromFile(RAM_APN & "/image/engine/" & DIM_DESIGN_ED_dialogfeld)
       Catch ex As Exception
           DialogPanel.BackgroundImage = Nothing
       End Try
       Try
           NXButton.BackgroundImage?.Dispose()
           NXButton.BackgroundImage = Image.FromFile(RAM_APN & "/image/engine/" & DIM_DESIGN_ED_nextbutton)
       Catch ex As Exception
           NXButton.BackgroundImage = Nothing
       End Try
   End Sub

   ''' <summary>
   ''' CheckedChanged also fires when a button is unchecked, so the Checked test lets only the newly
   ''' chosen button recolour GroupBox18.
   ''' </summary>
   Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
       If RadioButton3.Checked = True Then
           GroupBox18.BackColor = Color.Black
           GroupBox18.ForeColor = Color.White
       End If
   End Sub

   Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
       If RadioButton4.Checked = True Then
           GroupBox18.BackColor = Color.White
           GroupBox18.ForeColor = Color.Black
       End If
   End Sub

   Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
       If RadioButton7.Checked = True Then
           GroupBox18.BackColor = Color.Gray
           GroupBox18.ForeColor = Color.White
       End If
   End Sub

   ''' <summary>
   ''' Return on Cancel leaves the Sub, so R_Design at the end runs only after a pick, or after the
   ''' error message when the pick throws.
   ''' </summary>
   Private Sub NamePanel_Click(sender As Object, e As EventArgs) Handles NamePanel.Click
       Try


           OpenFileDialog1.InitialDirectory = APP_PATH & "\" & RAM_APN & "\image\engine"
           Application.DoEvents()
           ' Cancel keeps the image; FileName would still hold an earlier pick, maybe for another panel.
           If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
           Application.DoEvents()
           ' Only the file name is kept, and R_Design looks it up under RAM_APN\image\engine, so
           ' an image from another folder will not show in the preview.
           DIM_DESIGN_ED_namensfeld = Path.GetFileName(OpenFileDialog1.FileName)
           Label44.Text = Path.GetFileName(OpenFileDialog1.FileName)


       Catch ex As Exception
           MsgBox("Konnte Bild nicht hinzufügen, befindet sich das Bild im Projektordner - engine -?")
       End Try

       R_Design()

   End Sub

   ''' <summary>
   ''' Same flow as NamePanel_Click, for the dialog box image stored in DIM_DESIGN_ED_dialogfeld.
   ''' </summary>
   Private Sub DialogPanel_Click(sender As Object, e As EventArgs) Handles DialogPanel.Click
       Try


           OpenFileDialog1.InitialDirectory = APP_PATH & "\" & RAM_APN & "\image\engine"
           Application.DoEvents()
           If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
           Application.DoEvents()
           DIM_DESIGN_ED_dialogfeld = Path.GetFileName(OpenFileDialog1.FileName)
           Label46.Text = Path.GetFileName(OpenFileDialog1.FileName)


       Catch ex As Exception
           MsgBox("Konnte Bild nicht hinzufügen, befindet sich das Bild im Projektordner - engine -?")
       End Try

       R_Design()

   End Sub

   ''' <summary>
   ''' Clicking the preview button picks its background image; its colour is picked through Panel10.
   ''' </summary>
   Private Sub NXButton_Click(sender As Object, e As EventArgs) Handles NXButton.Click
       Try


           OpenFileDialog1.InitialDirectory = APP_PATH & "\" & RAM_APN & "\image\engine"
           Application.DoEvents()
           If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
           Application.DoEvents()
           DIM_DESIGN_ED_nextbutton = Path.GetFileName(OpenFileDialog1.FileName)
           Label45.Text = Path.GetFileName(OpenFileDialog1.FileName)


       Catch ex As Exception
           MsgBox("Konnte Bild nicht hinzufügen, befindet sich das Bild im Projektordner - engine -?")
       End Try

       R_Design()
   End Sub

   ''' <summary>
   ''' Resets the name box to its stock file name; R_Design then loads that file from the engine
   ''' folder, or clears the preview if it is not there.
   ''' </summary>
   Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
       DIM_DESIGN_ED_namensfeld = "UI_NAMENSBOX_GRAY_T75.png"
       Application.DoEvents()
       R_Design()
   End Sub

   Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
       DIM_DESIGN_ED_nextbutton = "UI_BUTTON_GRAY_T75.png"
       ' Resets to the stock button image, the text "Weiter" and opaque white.
       DIM_DESIGN_ED_nextbutton_text = "Weiter"
       DIM_DESIGN_ED_nextbutton_farbe = Color.White.ToArgb
       Application.DoEvents()
       R_Design()
   End Sub

   ''' <summary>
   ''' Resets the dialog box to its stock file name, with the same loading rule as Button26.
   ''' </summary>
   Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
       DIM_DESIGN_ED_dialogfeld = "UI_DIALOGBOX_GRAY_T75.png"
       Application.DoEvents()
       R_Design()
   End Sub

   ''' <summary>
   ''' The button text follows each keystroke into the Y line and onto NXButton.
   ''' </summary>
   Private Sub TextBox17_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox17.KeyUp
       DIM_DESIGN_ED_nextbutton_text = TextBox17.Text
       Application.DoEvents()
       R_Design()
   End Sub

   ''' <summary>
   ''' The music entry is stored exactly as typed as the last Y field; R_Design does not check it or
   ''' load anything from it.
   ''' </summary>
   Private Sub TextBox38_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox38.KeyUp
       DIM_DESIGN_ED_Hintergrundmusik = TextBox38.Text
       Application.DoEvents()
       R_Design()
   End Sub

   Private Sub Panel9_Click(sender As Object, e As EventArgs)

       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       DIM_DESIGN_ED_nextbutton_farbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel10.BackColor = Color.FromArgb(DIM_DESIGN_ED_nextbutton_farbe)
       Application.DoEvents()
       R_Design()


   End Sub

   ''' <summary>
   ''' Picks the next-button colour; R_Design then also applies it to NXButton's text colour, so
   ''' opaque white shows as -1 in TextBox31.
   ''' </summary>
   Private Sub Panel10_Click(sender As Object, e As EventArgs) Handles Panel10.Click
       If ColorDialog1.ShowDialog() <> DialogResult.OK Then Return
       Application.DoEvents()
       DIM_DESIGN_ED_nextbutton_farbe = ColorDialog1.Color.ToArgb
       Application.DoEvents()
       Panel10.BackColor = Color.FromArgb(DIM_DESIGN_ED_nextbutton_farbe)
       Application.DoEvents()
       R_Design()
   End Sub

   ''' <summary>
   ''' Prepares Panel11 for a save line. Label54's text also serves as the mode switch:
   ''' TextBox21_KeyUp and NumericUpDown4_ValueChanged build a load line only while it reads exactly
   ''' "Ladeslot:", so editing these label strings changes what is written.
   ''' </summary>
   Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
       Label53.Text = "Neuen Wert speichern:"
       TextBox21.Text = "S"
       Label54.Text = "Speicherslot:"
       Label55.Text = "Speicheranweisung, aktueller SUB muss geschlossen werden."
       Panel11.Visible = True
   End Sub

   ''' <summary>
   ''' Prepares Panel11 for a load line; setting Label54 to "Ladeslot:" switches the line builders
   ''' below to the M#L# form.
   ''' </summary>
   Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
       Label53.Text = "Aktueller SUB:"
       TextBox21.Text = "S"
       Label54.Text = "Ladeslot:"
       Label55.Text = "Ladeanweisung, aktueller SUB wird automatisch geschlossen!"

       Panel11.Visible = True
   End Sub

   Private Sub Button12_Click(sender As Object, e As EventArgs)
       Panel11.Visible = True
   End Sub

   ''' <summary>
   ''' Closes Panel11 without inserting anything and clears the value box and its red mark;
   ''' TextBox22 keeps its last line.
   ''' </summary>
   Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
       Panel11.Visible = False
       TextBox21.Text = ""
       TextBox21.BackColor = Color.FromName("Window")
   End Sub

   Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
       ' As in Button31, the placeholder "S" counts as empty: until a value is typed, TextBox22 still
       ' holds the line of an earlier use.
       If TextBox21.Text = "" Or _
          TextBox21.Text = " " Or _
          TextBox21.Text = "S" Then
           TextBox21.BackColor = Color.Red
       Else
           ' As in Button31, the line goes just below the selected row, or to the top when nothing
           ' is selected.
           ListBox1.Items.Insert(ListBox1.SelectedIndex + 1, TextBox22.Text)
           Application.DoEvents()
           Panel11.Visible = False
           TextBox21.Text = ""
           TextBox21.BackColor = Color.FromName("Window")
       End If
   End Sub

   ''' <summary>
   ''' The field order depends on the mode. A save puts the slot first: slot 2 and "Gold" give
   ''' "M#S#2#Gold;". A load puts the sub first: "Kap2" and slot 3 give "M#L#Kap2#3;".
   ''' </summary>
   Private Sub TextBox21_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox21.KeyUp
       If Label54.Text = "Ladeslot:" Then
           TextBox22.Text = "M#L#" & TextBox21.Text & "#" & NumericUpDown4.Value & ";"
       Else
           TextBox22.Text = "M#S#" & NumericUpDown4.Value & "#" & TextBox21.Text & ";"
       End If
   End Sub

   ''' <summary>
   ''' Runs the same build on a slot change, so the line stays current without a key-up in
   ''' TextBox21.
   ''' </summary>
   Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown4.ValueChanged
       If Label54.Text = "Ladeslot:" Then
           TextBox22.Text = "M#L#" & TextBox21.Text & "#" & NumericUpDown4.Value & ";"
       Else
           TextBox22.Text = "M#S#" & NumericUpDown4.Value & "#" & TextBox21.Text & ";"
       End If
   End Sub

   ''' <summary>
   ''' Only Yes writes; No leaves everything as it is. GroupBox23 and GroupBox28 are disabled only
   ''' after Create_write_string returns without throwing.
   ''' </summary>
   Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
       Select Case MessageBox.Show("Der aktuelle Speicherstand wird überschrieben!", "Wirklich Speichern?", MessageBoxButtons.YesNo)
           Case Windows.Forms.DialogResult.Yes
               Try
                   ' An empty list makes this assignment throw, and the Catch below turns that
                   ' into the empty-script message. An exception from Create_write_string lands
                   ' there too and shows its own text.
                   ListBox1.SelectedIndex = 0
                   Application.DoEvents()
                   Create_write_string()
                   GroupBox23.Enabled = False
                   GroupBox28.Enabled = False
               Catch ex As Exception
                   MsgBox(If(ListBox1.Items.Count = 0, "Leere Scripte können nicht geschrieben werden!", ex.Message))
               End Try

           Case Windows.Forms.DialogResult.No
       End Select
   End Sub
End Class
