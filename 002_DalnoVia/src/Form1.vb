' Runs a script-driven dialogue game in a Windows Forms window: the menu lists scripts found under
' Games/, and starting one loads the script, splits it at ";" and reads the entries one at a time.
' worktodo moves READERrele on and calls workread, which picks the entry and hands it to worktxt;
' the entry's third character chooses a handler, and each handler reads its "#"-separated fields
' to drive three media players, pictures, labels and option buttons. ASub names the running
' section and NSub the wanted one; while they differ, entries are skipped and only "+" markers
' act, until a matching SUB marker brings the two together. Dialog and option entries stop the
' reading and wait for NXButton or an option click, while engine, memory and marker entries read
' on at once. Volumes and the debug switch are loaded from DiEngine\DiEngine.cfg at start and
' saved to it on close.
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Reads total processor time for the debug panel; Form1_Load sets it up and each DBG_TIMER_1
    ''' tick reads it.
    ''' </summary>
    Dim PerCPU As New System.Diagnostics.PerformanceCounter
    ''' <summary>
    ''' READERinp holds the whole script text, READERline the entry being handled and READERliou the
    ''' dialog text the typewriter timer writes out.
    ''' </summary>
    Dim READERinp, READERproc, READERline, READERliou As String
    ''' <summary>
    ''' Index into the split script of the entry last read. worktodo adds one before each read, so
    ''' after a reset to 6 the next read through worktodo is entry 7.
    ''' </summary>
    Dim READERrele As Integer = 6
    ''' <summary>
    ''' Set once a search for a section has wrapped past the end of the script, so a second wrap can
    ''' be told apart from the first.
    ''' </summary>
    Dim READERwrap As Boolean
    ''' <summary>
    ''' Name of the section now running; entry types are only handled while it equals NSub.
    ''' </summary>
    Dim ASub As String = "S00000"
    ''' <summary>
    ''' Name of the section wanted next; END markers, option clicks and memory loads set it, and a
    ''' SUB marker with this name brings ASub level with it.
    ''' </summary>
    Dim NSub As String = "S00000"
    ''' <summary>
    ''' Whether background music was playing when the menu opened, so Fortsetzen can resume it.
    ''' </summary>
    Dim IsAX2Run As Boolean
    ''' <summary>
    ''' AGP is the game folder path with a trailing slash, built from AGN; ALI is the selected list
    ''' line and ASN the script name taken from it.
    ''' </summary>
    Dim AGP, ALI, AGN, ASN As String
    ''' <summary>
    ''' Position of the next character the typewriter timer inserts into DialogLabel; it is 0 at the
    ''' start of each dialog line.
    ''' </summary>
    Dim CharPos As Integer = 0
    Dim config As String
    Dim eastereggboxcount As Integer = 0
    ''' <summary>
    ''' Path of the background track now set; it is compared before a change so that naming the same
    ''' track again keeps it playing instead of restarting it.
    ''' </summary>
    Dim AxWindowsMediaPlayer2URL As String
    Dim AKB As String
    ''' <summary>
    ''' Four memory slots written by M entries with "S" and read back as section names by other M
    ''' entries.
    ''' </summary>
    Dim MSString1, MSString2, MSString3, MSString4 As String
    ''' <summary>
    ''' Paths of the pictures now shown; an entry naming the same picture again leaves it in place
    ''' rather than loading it again.
    ''' </summary>
    Dim AktBackgroundimage As String
    Dim AktCharimage As String
    Dim AktPreCharimage As String
    Dim AktTastenton As String = ""
    Dim AktBackgroundmusik As String = ""

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The _Total instance sums all processors, giving one percentage for the debug panel.
        PerCPU.CategoryName = "Processor"
        PerCPU.CounterName = "% Processor Time"
        PerCPU.InstanceName = "_Total"
        MVoreinstellungen()
    End Sub

    Private Sub worktodo()
        ' Each call moves to the next entry and handles it; while ASub and NSub differ it calls
        ' itself again, so every skipped entry adds one nested call until a SUB marker matches or
        ' workread wraps or ends the script.
        READERrele += 1
        Application.DoEvents()
        workread()
        Application.DoEvents()
        ' The debug labels show the section state after every entry; they are only visible while
        ' the debug check box is on.
        Label1.Text = ASub
        Label2.Text = NSub
        Label3.Text = READERrele
        Label7.Text = MSString1 & " | " & MSString2 & " | " & MSString3 & " | " & MSString4

        ' A finished search clears the wrap flag, so the next search may wrap once again before it
        ' gives up.
        If ASub = NSub Then
            READERwrap = False
        Else
            worktodo()
        End If
    End Sub
    Private Sub workread()
        Try

            ' Split trims nothing, so whatever lies between two ";" separators, line breaks
            ' included, is part of the entry and counts toward its character positions.
            READERline = READERinp.Split(";")(READERrele)
            Application.DoEvents()
            worktxt()
        Catch ex As Exception
            ' Any exception in the read or in a handler further down the call chain lands here and
            ' sets READERrele back to 6. This includes an index past the last entry and a line
            ' shorter than three characters. If ASub and NSub still differ, worktodo keeps
            ' skipping from entry 7, so a branch target earlier in the file is found after this
            ' wrap. A second wrap in the same search means the SUB is not in the script, and the
            ' script ends.
            If READERwrap And ASub <> NSub Then
                MsgBox("SUB " & NSub & " wurde im Script nicht gefunden!")
                DOEND_SCRIPT(False)
            End If
            READERwrap = ASub <> NSub
            READERrele = 6
        End Try

    End Sub
    Private Sub worktxt()
        ' The third character of the entry is its type; "'" marks a comment, which is skipped even
        ' during a search.
        If READERline.Substring(2, 1) = "'" Then
            worktodo()
        Else
            ' Only entries of the running section are acted on; during a search these types are
            ' passed over and the calling worktodo reads on.
            If NSub = ASub Then

                If READERline.Substring(2, 1) = "I" Then
                    Dialogsystem()
                ElseIf READERline.Substring(2, 1) = "D" Then
                    BackColor = SystemColors.Control
                    Dialogsystem()
                ElseIf READERline.Substring(2, 1) = "O" Then
                    Optionsystem()
                ElseIf READERline.Substring(2, 1) = "Y" Then
                    EngineDesignsystem()
                ElseIf READERline.Substring(2, 1) = "M" Then
                    Memorysystem()
                End If
            End If


            ' DBG_LINE_WERT shows the raw entry; an error while setting it is ignored.
            Try
                DBG_LINE_WERT.Text = READERline
            Catch ex As Exception
            End Try

            ' "+" entries are section markers and are handled whether or not the section matches,
            ' since they are how a search finds its target.
            If READERline.Substring(2, 1) = "+" Then
                Subsystem()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies a dialog entry's fields: 1 sound effect, 2 background music, 3 background picture, 4
    ''' character picture, 5 the picture in front of it, 6 key tone, 7 and 9 the name and text
    ''' colours, 8 the name and 10 the dialog text. In fields 1 to 5 an empty value leaves things as
    ''' they are, "X" stops or clears, and "R" replays the player in fields 1 and 2. An entry with
    ''' fewer than eleven fields throws before the timer starts.
    ''' </summary>
    Private Sub Dialogsystem()
        If NSub = ASub Then
            If READERline.Split("#")(1) = "" Then
            Else

                If READERline.Split("#")(1) = "X" Then
                    AxWindowsMediaPlayer1.Ctlcontrols.stop()
                ElseIf READERline.Split("#")(1) = "R" Then
                    AxWindowsMediaPlayer1.Ctlcontrols.play()
                Else

                    AxWindowsMediaPlayer1.URL = AGP & "sound\fx\" & READERline.Split("#")(1)
                    AxWindowsMediaPlayer1.Ctlcontrols.play()
                End If
            End If


            Application.DoEvents()

            If READERline.Split("#")(2) = "" Then
            Else

                ' A track equal to the one already set is left alone, so the music keeps playing
                ' across entries that name it.
                If AxWindowsMediaPlayer2URL = AGP & "sound\background\" & READERline.Split("#")(2) Then
                Else
                    If READERline.Split("#")(2) = "X" Then
                        AxWindowsMediaPlayer2.Ctlcontrols.stop()
                        AxWindowsMediaPlayer2URL = ""
                    ElseIf READERline.Split("#")(2) = "R" Then
                        AxWindowsMediaPlayer2.Ctlcontrols.play()
                    Else

                        AxWindowsMediaPlayer2URL = AGP & "sound\background\" & READERline.Split("#")(2)

                        Application.DoEvents()
                        AxWindowsMediaPlayer2.URL = AxWindowsMediaPlayer2URL
                        ' Background music loops until another entry stops or replaces it.
                        AxWindowsMediaPlayer2.settings.setMode("loop", True)
                        AxWindowsMediaPlayer2.Ctlcontrols.play()
                    End If
                End If
            End If
            Application.DoEvents()

            If READERline.Split("#")(3) = "" Then
            Else

                If READERline.Split("#")(3) = "X" Then
                    BackgroundImage = Nothing : AktBackgroundimage = ""
                Else
                    If AktBackgroundimage = AGP & "image/background/" & READERline.Split("#")(3) Then
                    Else
                        AktBackgroundimage = AGP & "image/background/" & READERline.Split("#")(3)
                        BackgroundImage = replace_image(BackgroundImage, AktBackgroundimage)
                    End If
                End If

            End If

            Application.DoEvents()
            If READERline.Split("#")(4) = "" Then
                'kein Bild soll gewechselt werden
            Else
                If READERline.Split("#")(4) = "X" Then
                    FrontPicBox.BackgroundImage = Nothing : AktCharimage = ""
                Else
                    If AktCharimage = AGP & "image/char/" & READERline.Split("#")(4) Then
                    Else
                        AktCharimage = AGP & "image/char/" & READERline.Split("#")(4)
                        FrontPicBox.BackgroundImage = replace_image(FrontPicBox.BackgroundImage, AktCharimage)
                    End If
                End If
            End If

            Application.DoEvents()
            If READERline.Split("#")(5) = "" Then
                'kein Bild soll gewechselt werden
            Else
                If READERline.Split("#")(5) = "X" Then
                    FrontPicBox.Image = Nothing : AktPreCharimage = ""
                Else
                    If AktPreCharimage = AGP & "image/prechar/" & READERline.Split("#")(5) Then
                    Else
                        AktPreCharimage = AGP & "image/prechar/" & READERline.Split("#")(5)
                        FrontPicBox.Image = replace_image(FrontPicBox.Image, AktPreCharimage)
                    End If
                End If
            End If
            Application.DoEvents()
            ' "BV" counts as no tone, like an empty field; any other name loops from sound\tt\
            ' until the typewriter finishes or is skipped.
            If READERline.Split("#")(6) = "" Or READERline.Split("#")(6) = "BV" Then
                'kein Ton soll abgespielt werden
            Else
                AktTastenton = READERline.Split("#")(6)
                AxWindowsMediaPlayer3.URL = AGP & "sound\tt\" & AktTastenton
                AxWindowsMediaPlayer3.settings.setMode("loop", True)
                AxWindowsMediaPlayer3.Ctlcontrols.play()
            End If


            Application.DoEvents()
            ' Colours are ARGB integers written as text; for example -16777216 is 0xFF000000,
            ' opaque black. Text that is not a number throws.
            NameLabel.ForeColor = Color.FromArgb(READERline.Split("#")(7))
            NameLabel.Text = READERline.Split("#")(8)
            DialogLabel.ForeColor = Color.FromArgb(READERline.Split("#")(9))

            ' Kept with its "~" and the ² and ³ marks; the timer and NXButton replace these only
            ' when writing.
            READERliou = READERline.Split("#")(10)
            DialogLabel.Text = ""

            Application.DoEvents()

            ' Reading stops here: the timer writes the text, and the next entry waits for
            ' NXButton.
            READERtimer.Start()

        Else
            worktodo()
        End If
    End Sub
    ''' <summary>
    ''' Loads a picture and then disposes the one it replaces, so that file is not held open. A file
    ''' that cannot be loaded throws before anything is disposed.
    ''' </summary>
    Private Function replace_image(previous As Image, file As String) As Image
        replace_image = Image.FromFile(file)
        previous?.Dispose()
    End Function

    ''' <summary>
    ''' Handles a "+" marker. SUB with the wanted name makes it the running section; END with the
    ''' running section's name sets the wanted one from field 3, so the next reads skip ahead or
    ''' wrap to that SUB. Example: with both at S00000, an END entry with fields S00000 and S00002
    ''' sets NSub to S00002, and entries are skipped until a SUB entry naming S00002 sets ASub to
    ''' match. An END naming another section is ignored.
    ''' </summary>
    Private Sub Subsystem()


        If READERline.Split("#")(1) = "SUB" Then
            If READERline.Split("#")(2) = NSub Then
                ASub = READERline.Split("#")(2)
            End If
        ElseIf READERline.Split("#")(1) = "END" Then
            If ASub = READERline.Split("#")(2) Then
                NSub = READERline.Split("#")(3)

            End If
        End If
        Application.DoEvents()
        ' Always reads on; the option clicks also come through here to resume reading after
        ' setting NSub.
        worktodo()
    End Sub

    ''' <summary>
    ''' Shows a question with up to four choices. Fields 1 to 4 are name colour, name, text colour
    ''' and text, with "~" as a line break; choice k uses field 2+4k for its colour, 3+4k for its
    ''' target section and 4+4k for its label, so choice 1 uses 6, 7, 8 and choice 4 uses 18, 19,
    ''' 20. An empty label keeps that button hidden. The entry needs at least 21 fields.
    ''' </summary>
    Private Sub Optionsystem()
        DialogLabel.Text = ""
        NXButton.Visible = False
        NameLabel.ForeColor = Color.FromArgb(READERline.Split("#")(1))
        NameLabel.Text = READERline.Split("#")(2)
        DialogLabel.ForeColor = Color.FromArgb(READERline.Split("#")(3))


        Application.DoEvents()

        DialogLabel.Text = READERline.Split("#")(4).Replace("~", vbNewLine)
        Application.DoEvents()

        If READERline.Split("#")(8) = "" Then
        Else
            OPLA1.ForeColor = Color.FromArgb(READERline.Split("#")(6))
            OPLA1.Text = READERline.Split("#")(8)
            Application.DoEvents()
            OPLA1.Visible = True
        End If
        If READERline.Split("#")(12) = "" Then
        Else
            OPLA2.ForeColor = Color.FromArgb(READERline.Split("#")(10))
            OPLA2.Text = READERline.Split("#")(12)
            Application.DoEvents()
            OPLA2.Visible = True
        End If

        If READERline.Split("#")(16) = "" Then
        Else
            OPLA3.ForeColor = Color.FromArgb(READERline.Split("#")(14))
            OPLA3.Text = READERline.Split("#")(16)
            Application.DoEvents()
            OPLA3.Visible = True
        End If

        If READERline.Split("#")(20) = "" Then
        Else
            OPLA4.ForeColor = Color.FromArgb(READERline.Split("#")(18))
            OPLA4.Text = READERline.Split("#")(20)
            Application.DoEvents()
            OPLA4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the menu over the game. True pauses and shows the continue button with the form's
    ''' state kept; False ends the script and clears the form. In both cases the background player's
    ''' playing state is recorded before all three game players stop and the menu music starts.
    ''' </summary>
    Private Sub DOEND_SCRIPT(IsGameRun As Boolean)
        If IsGameRun = True Then
            MButton5_1.Visible = True
        Else

            MButton5_1.Visible = False
            clear_form()
            IsAX2Run = False
        End If


        If AxWindowsMediaPlayer2.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            IsAX2Run = True
        Else
            IsAX2Run = False
        End If

        Application.DoEvents()
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        AxWindowsMediaPlayer2.Ctlcontrols.stop()
        AxWindowsMediaPlayer3.Ctlcontrols.stop()
        MAxWindowsMediaPlayerM.Ctlcontrols.play()
        MPanel.Visible = True

    End Sub
    ''' <summary>
    ''' Restyles the engine UI. Field 1 "DOEND:NOW" ends the script and stops reading. Otherwise
    ''' fields 1 to 3 set the name panel, dialog panel and NXButton pictures from image/engine, 4
    ''' the button's text colour and 5 its text, where empty keeps and "X" clears. Fields 6 to 8
    ''' clear the background, character and front pictures and 9 stops the sound effect, each only
    ''' on "X". Field 10 handles background music as in Dialogsystem, and then reading goes on at
    ''' once.
    ''' </summary>
    Private Sub EngineDesignsystem()

        If READERline.Split("#")(1) = "DOEND:NOW" Then
            DOEND_SCRIPT(False)
        Else
            Application.DoEvents()
            If READERline.Split("#")(1) = "" Then
                'Kein NamePanel BGI soll gewechselt werden
            Else
                If READERline.Split("#")(1) = "X" Then
                    NamePanel.BackgroundImage = Nothing
                Else
                    NamePanel.BackgroundImage = replace_image(NamePanel.BackgroundImage, AGP & "image/engine/" & READERline.Split("#")(1))
                End If
            End If

            Application.DoEvents()
            If READERline.Split("#")(2) = "" Then
                'Kein DialogPanel BGI soll gewechselt werden
            Else
                If READERline.Split("#")(2) = "X" Then
                    DialogPanel.BackgroundImage = Nothing
                Else
                    DialogPanel.BackgroundImage = replace_image(DialogPanel.BackgroundImage, AGP & "image/engine/" & READERline.Split("#")(2))
                End If
            End If

            Application.DoEvents()
            If READERline.Split("#")(3) = "" Then
                'Kein NXButton BGI soll gewechselt werden
            Else
                If READERline.Split("#")(3) = "X" Then
                    NXButton.BackgroundImage = Nothing
                Else
                    NXButton.BackgroundImage = replace_image(NXButton.BackgroundImage, AGP & "image/engine/" & READERline.Split("#")(3))
                End If
            End If

            Application.DoEvents()
            If READERline.Split("#")(4) = "" Then
                'kein FCOLOR für den NX Button soll geändert werden
            Else
                NXButton.ForeColor = Color.FromArgb(READERline.Split("#")(4))
            End If

            Application.DoEvents()
            If READERline.Split("#")(5) = "" Then
                'kein NXButton.TEXT soll geändert werden
            Else
                If READERline.Split("#")(5) = "X" Then
                    NXButton.Text = ""
                Else
                    NXButton.Text = READERline.Split("#")(5)
                End If
            End If


            Application.DoEvents()
            If READERline.Split("#")(6) = "X" Then
                BackgroundImage = Nothing : AktBackgroundimage = ""
                Application.DoEvents()
            End If

            If READERline.Split("#")(7) = "X" Then
                FrontPicBox.BackgroundImage = Nothing : AktCharimage = ""
            End If

            Application.DoEvents()
            If READERline.Split("#")(8) = "X" Then
                FrontPicBox.Image = Nothing : AktPreCharimage = ""
            End If

            Application.DoEvents()
            If READERline.Split("#")(9) = "X" Then
                AxWindowsMediaPlayer1.Ctlcontrols.stop()
            End If

            Application.DoEvents()
            If READERline.Split("#")(10) = "" Then
            Else

                If AxWindowsMediaPlayer2URL = AGP & "sound\background\" & READERline.Split("#")(10) Then
                Else
                    If READERline.Split("#")(10) = "X" Then
                        AxWindowsMediaPlayer2.Ctlcontrols.stop()
                        AxWindowsMediaPlayer2URL = ""
                    ElseIf READERline.Split("#")(10) = "R" Then
                        AxWindowsMediaPlayer2.Ctlcontrols.play()
                    Else

                        AxWindowsMediaPlayer2URL = AGP & "sound\background\" & READERline.Split("#")(10)
                        Application.DoEvents()
                        AxWindowsMediaPlayer2.URL = AxWindowsMediaPlayer2URL
                        AxWindowsMediaPlayer2.settings.setMode("loop", True)
                        AxWindowsMediaPlayer2.Ctlcontrols.play()
                    End If
                End If
            End If
            Application.DoEvents()
            worktodo()
        End If
    End Sub
    ''' <summary>
    ''' Field 1 "S" stores field 3 in the slot numbered by field 2. Any other field 1 loads: if
    ''' field 2 names the running section, the slot numbered in field 3 becomes the wanted section,
    ''' so the next reads jump there. A slot number other than 1 to 4 changes nothing, and both
    ''' paths read on.
    ''' </summary>
    Private Sub Memorysystem()


        Try
            If READERline.Split("#")(1) = "S" Then
                If READERline.Split("#")(2) = "1" Then
                    MSString1 = READERline.Split("#")(3)
                ElseIf READERline.Split("#")(2) = "2" Then
                    MSString2 = READERline.Split("#")(3)
                ElseIf READERline.Split("#")(2) = "3" Then
                    MSString3 = READERline.Split("#")(3)
                ElseIf READERline.Split("#")(2) = "4" Then
                    MSString4 = READERline.Split("#")(3)
                End If
                Application.DoEvents()
                worktodo()
            Else
                If ASub = READERline.Split("#")(2) Then


                    If READERline.Split("#")(3) = "1" Then
                        NSub = MSString1
                    ElseIf READERline.Split("#")(3) = "2" Then
                        NSub = MSString2
                    ElseIf READERline.Split("#")(3) = "3" Then
                        NSub = MSString3
                    ElseIf READERline.Split("#")(3) = "4" Then
                        NSub = MSString4
                    End If
                End If
                Application.DoEvents()
                worktodo()

            End If
        Catch ex As Exception
            ' A missing field lands here, and reading stops because worktodo is not called.
            MsgBox("Ein Fehler ist aufgetreten: save (S) oder load (L) wurde nicht deklariert!")
        End Try


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        worktodo()
    End Sub

    ''' <summary>
    ''' Field 7 of the option entry still held in READERline names the first choice's section.
    ''' Subsystem is called only to read on: the option entry is no SUB or END marker, so the reads
    ''' skip to the chosen SUB.
    ''' </summary>
    Private Sub OPLA1_Click(sender As Object, e As EventArgs) Handles OPLA1.Click
        NSub = READERline.Split("#")(7)
        NXButton.Visible = True
        OPLA1.Visible = False
        OPLA2.Visible = False
        OPLA3.Visible = False
        OPLA4.Visible = False
        Application.DoEvents()
        Subsystem()
    End Sub

    ''' <summary>
    ''' Same as OPLA1_Click, with the target section in field 11.
    ''' </summary>
    Private Sub OPLA2_Click(sender As Object, e As EventArgs) Handles OPLA2.Click
        NSub = READERline.Split("#")(11)
        NXButton.Visible = True
        OPLA1.Visible = False
        OPLA2.Visible = False
        OPLA3.Visible = False
        OPLA4.Visible = False
        Application.DoEvents()
        Subsystem()
    End Sub

    ''' <summary>
    ''' Same as OPLA1_Click, with the target section in field 15.
    ''' </summary>
    Private Sub OPLA3_Click(sender As Object, e As EventArgs) Handles OPLA3.Click
        NSub = READERline.Split("#")(15)
        NXButton.Visible = True
        OPLA1.Visible = False
        OPLA2.Visible = False
        OPLA3.Visible = False
        OPLA4.Visible = False
        Application.DoEvents()
        Subsystem()
    End Sub

    ''' <summary>
    ''' Same as OPLA1_Click, with the target section in field 19.
    ''' </summary>
    Private Sub OPLA4_Click(sender As Object, e As EventArgs) Handles OPLA4.Click
        NSub = READERline.Split("#")(19)
        NXButton.Visible = True
        OPLA1.Visible = False
        OPLA2.Visible = False
        OPLA3.Visible = False
        OPLA4.Visible = False
        Application.DoEvents()
        Subsystem()
    End Sub

    ''' <summary>
    ''' Prepares the menu at start: system details for the debug panel, the game list, the saved
    ''' volumes and the menu music.
    ''' </summary>
    Private Sub MVoreinstellungen()
        DBG_OS_NAME_WERT.Text = My.Computer.Info.OSFullName
        DBG_OS_VERS_WERT.Text = My.Computer.Info.OSPlatform & "   -   " & My.Computer.Info.OSVersion

        Application.DoEvents()
        LoadGames()
        '   Abschnitt für Einstellungen laden.
        Application.DoEvents()
        Try
            ' The file holds "#"-separated values in the order FormClosing writes them: menu,
            ' effect, background and key-tone volume, then the debug switch. A missing file or a
            ' bad value falls to the defaults in the catch block.
            config = My.Computer.FileSystem.ReadAllText("DiEngine\DiEngine.cfg")


            MTrackBarM.Value = config.Split("#")(0)
            MTrackBar1.Value = config.Split("#")(1)
            MTrackBar2.Value = config.Split("#")(2)
            MTrackBar3.Value = config.Split("#")(3)

            CheckBox1.Checked = config.Split("#")(4)

            ' The players take the same numbers as the track bars, so each slider position is that
            ' player's volume.
            MAxWindowsMediaPlayerM.settings.volume = config.Split("#")(0)
            AxWindowsMediaPlayer1.settings.volume = config.Split("#")(1)
            AxWindowsMediaPlayer2.settings.volume = config.Split("#")(2)
            AxWindowsMediaPlayer3.settings.volume = config.Split("#")(3)

            CheckBox1.Checked = config.Split("#")(4)
        Catch ex As Exception
            ' Defaults are 10 for the menu music and 15 for the three game players; the debug
            ' check box is left as it is.
            MTrackBarM.Value = 10
            MTrackBar1.Value = 15
            MTrackBar2.Value = 15
            MTrackBar3.Value = 15

            MAxWindowsMediaPlayerM.settings.volume = 10
            AxWindowsMediaPlayer1.settings.volume = 15
            AxWindowsMediaPlayer2.settings.volume = 15
            AxWindowsMediaPlayer3.settings.volume = 15

        End Try

        MPanel.Location = New Point(0, 0)

        Try
            ' Menu music loops; a failure to start it is ignored.
            MAxWindowsMediaPlayerM.URL = "DiEngine\Love Me Cheerilee Instrumental.mp3"
            MAxWindowsMediaPlayerM.settings.setMode("Loop", True)
            MAxWindowsMediaPlayerM.Ctlcontrols.play()
        Catch ex As Exception
        End Try

        ' The folder shown is the one holding the running executable.
        Label8.Text = "Creator und Projektordner wird im gleichem Verzeichnis abgelegt, wo du DiEngine gestartet hast." & vbNewLine & System.IO.Path.GetDirectoryName(Application.ExecutablePath)
    End Sub

    ''' <summary>
    ''' Restores the same volumes as a failed config load and turns debug off.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        MTrackBarM.Value = 10
        MTrackBar1.Value = 15
        MTrackBar2.Value = 15
        MTrackBar3.Value = 15

        CheckBox1.Checked = False

        MAxWindowsMediaPlayerM.settings.volume = 10
        AxWindowsMediaPlayer1.settings.volume = 15
        AxWindowsMediaPlayer2.settings.volume = 15
        AxWindowsMediaPlayer3.settings.volume = 15

        CheckBox1.Checked = False
    End Sub


    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Written in the order MVoreinstellungen reads it back, so a change to one must be matched
        ' in the other; the file is replaced each time, not appended to.
        config = MTrackBarM.Value & "#" & MTrackBar1.Value & "#" & MTrackBar2.Value & "#" & MTrackBar3.Value & "#" & CheckBox1.CheckState
        Application.DoEvents()
        My.Computer.FileSystem.WriteAllText("DiEngine\DiEngine.cfg", config, False)
    End Sub

    Private Sub MLabelVersion_MouseDown(sender As Object, e As MouseEventArgs) Handles MLabelVersion.MouseDown

        eastereggboxcount += 1
        Application.DoEvents()

        ' Only the sixth press shows the box; the count keeps rising after that.
        If eastereggboxcount = 6 Then eastereggbox.Visible = True

    End Sub

    ''' <summary>
    ''' Lists one line per file in each game's script folder as "game | [script]" with ".QSG"
    ''' removed; MButton5_Click takes the line apart again. For example Games/Demo/script/Intro.QSG
    ''' is listed as "Demo | [Intro]".
    ''' </summary>
    Private Sub LoadGames()
        MListBox1.Items.Clear()
        Application.DoEvents()
        Dim games_folder As New IO.DirectoryInfo("Games/")
        ' Without a Games folder the list stays empty, and a game without a script folder is passed over.
        If Not games_folder.Exists Then Exit Sub
        Dim folder As IO.DirectoryInfo
        Dim file_script As IO.DirectoryInfo
        Dim file As IO.FileInfo
        For Each folder In games_folder.GetDirectories
            file_script = New IO.DirectoryInfo("Games/" & folder.Name & "/script/")
            If Not file_script.Exists Then Continue For
            For Each file In file_script.GetFiles
                MListBox1.Items.Add(folder.Name & " | [" & file.Name.Replace(".QSG", "") & "]")
            Next
        Next folder
    End Sub

    ''' <summary>
    ''' Each of the four menu buttons shows one option panel and hides the other three.
    ''' </summary>
    Private Sub MButton1_Click(sender As Object, e As EventArgs) Handles MButton1.Click
        MOPanel1.Visible = True
        MOPanel2.Visible = False
        MOPanel3.Visible = False
        MOPanel4.Visible = False
    End Sub

    Private Sub MButton2_Click(sender As Object, e As EventArgs) Handles MButton2.Click
        MOPanel1.Visible = False
        MOPanel2.Visible = True
        MOPanel3.Visible = False
        MOPanel4.Visible = False
    End Sub

    Private Sub MButton3_Click(sender As Object, e As EventArgs) Handles MButton3.Click
        MOPanel1.Visible = False
        MOPanel2.Visible = False
        MOPanel3.Visible = True
        MOPanel4.Visible = False
    End Sub

    Private Sub MButton4_Click(sender As Object, e As EventArgs) Handles MButton4.Click
        MOPanel1.Visible = False
        MOPanel2.Visible = False
        MOPanel3.Visible = False
        MOPanel4.Visible = True
    End Sub

    ''' <summary>
    ''' While the typewriter runs, a click shows the whole line at once and stops the key tone;
    ''' otherwise it reads on to the next entry.
    ''' </summary>
    Private Sub NXButton_Click(sender As Object, e As EventArgs) Handles NXButton.Click

        If READERtimer.Enabled = True Then
            READERtimer.Stop()
            Application.DoEvents()
            DialogLabel.Text = READERliou.Replace("~", vbNewLine).Replace("²", " ").Replace("³", " ")
            ' Set back to 0 so the next dialog line types from its start, as the timer's own
            ' finish also leaves it.
            CharPos = 0
            AxWindowsMediaPlayer3.Ctlcontrols.stop()
            NXButton.Enabled = True
            Application.DoEvents()
        Else
            ' No second click starts another read while this one still reads and skips lines.
            NXButton.Enabled = False
            worktodo()
            NXButton.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Pauses into the menu with the continue button shown; Mmenubutton does the same.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        MButton5_1.Text = "Fortsetzen"
        DOEND_SCRIPT(True)
    End Sub

    ''' <summary>
    ''' Starts the selected script. With nothing selected ALI is Nothing and the split throws into
    ''' the message below; a missing engine picture or script file ends there too.
    ''' </summary>
    Private Sub MButton5_Click(sender As Object, e As EventArgs) Handles MButton5.Click

        Try
            ALI = MListBox1.SelectedItem ' Game Line Identifier
            Application.DoEvents()
            ' The game name is the part before "|" less its last character, the space; the script
            ' name is the part after it with the brackets and every space removed, so "Demo |
            ' [Intro]" gives Demo and Intro.
            AGN = ALI.Split("|")(0).Substring(0, ALI.Split("|")(0).Length - 1)
            ASN = ALI.Split("|")(1).Replace("[", "").Replace(" ", "").Replace("]", "")
            Application.DoEvents()

            AGP = "Games/" & AGN & "/"

            ' Sections go back to S00000 and old pictures are released before the new game's
            ' engine pictures load.
            clear_form()


            READERrele = 6

            BackgroundImage = Image.FromFile(AGP & "image/engine/DiEngineBack.png")
            NXButton.BackgroundImage = Image.FromFile(AGP & "image/engine/UI_BUTTON_GRAY_T75.png")
            DialogPanel.BackgroundImage = Image.FromFile(AGP & "image/engine/UI_DIALOGBOX_GRAY_T75.png")
            NamePanel.BackgroundImage = Image.FromFile(AGP & "image/engine/UI_NAMENSBOX_GRAY_T75.png")
            Application.DoEvents()
            READERinp = My.Computer.FileSystem.ReadAllText(AGP & "script\" & ASN & ".QSG")
            ' workread rather than worktodo, so the first entry read is entry 6 itself; entries 0
            ' to 5 are never run.
            workread()
            NXButton.Visible = True
            MAxWindowsMediaPlayerM.Ctlcontrols.stop()
            MPanel.Visible = False
        Catch ex As Exception
            MsgBox("Kein Spiel ausgewählt, oder keine Spieldaten gefunden!")
        End Try

    End Sub

    ''' <summary>
    ''' The caption picks the action: Fortsetzen hides the menu and resumes the background music if
    ''' it was playing when paused, while Laden only resets the read position to 6.
    ''' </summary>
    Private Sub MButton5_1_Click(sender As Object, e As EventArgs) Handles MButton5_1.Click
        If MButton5_1.Text = "Fortsetzen" Then
            MPanel.Visible = False
            MAxWindowsMediaPlayerM.Ctlcontrols.stop()
            If IsAX2Run = True Then
                AxWindowsMediaPlayer2.Ctlcontrols.play()
            End If
        ElseIf MButton5_1.Text = "Laden" Then
            READERrele = 6
            Application.DoEvents()
        End If
    End Sub

    Private Sub MButton6_Click(sender As Object, e As EventArgs) Handles MButton6.Click
        LoadGames()
    End Sub

    Private Sub MTrackBarM_Scroll(sender As Object, e As EventArgs) Handles MTrackBarM.Scroll
        MAxWindowsMediaPlayerM.settings.volume = MTrackBarM.Value

    End Sub

    Private Sub MTrackBar1_Scroll(sender As Object, e As EventArgs) Handles MTrackBar1.Scroll
        AxWindowsMediaPlayer1.settings.volume = MTrackBar1.Value
    End Sub

    Private Sub MTrackBar2_Scroll(sender As Object, e As EventArgs) Handles MTrackBar2.Scroll
        AxWindowsMediaPlayer2.settings.volume = MTrackBar2.Value
    End Sub

    Private Sub MTrackBar3_Scroll(sender As Object, e As EventArgs) Handles MTrackBar3.Scroll
        AxWindowsMediaPlayer3.settings.volume = MTrackBar3.Value
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = True
            Label7.Visible = True

            DBG_Panel.Visible = True
            DBG_TIMER_1.Start()

        Else
            Label1.Visible = False
            Label2.Visible = False
            Label3.Visible = False
            Label7.Visible = False

            DBG_Panel.Visible = False
            DBG_TIMER_1.Stop()
        End If
    End Sub

    Private Sub Mmenubutton_Click(sender As Object, e As EventArgs) Handles Mmenubutton.Click
        MButton5_1.Text = "Fortsetzen"
        DOEND_SCRIPT(True)

    End Sub

    ''' <summary>
    ''' Types the dialog line one character per tick. Inserting at CharPos appends, since the label
    ''' holds exactly CharPos characters. Lengths are taken after "~" becomes a two-character line
    ''' break, and ² and ³ turn into spaces one for one, so positions match. Example: "Hi~yo" is six
    ''' characters long and written over six ticks; the seventh sets CharPos to -1 and stops the
    ''' timer and tone, and the closing increment leaves 0.
    ''' </summary>
    Private Sub READERtimer_Tick(sender As Object, e As EventArgs) Handles READERtimer.Tick
        If CharPos < READERliou.Replace("~", vbNewLine).Length Then
            DialogLabel.Text = DialogLabel.Text.Insert(CharPos, READERliou.Replace("~", vbNewLine).Replace("²", " ").Replace("³", " ").ElementAt(CharPos))
        Else
            CharPos = -1
            READERtimer.Stop()
            AxWindowsMediaPlayer3.Ctlcontrols.stop()
            NXButton.Enabled = True
        End If

        CharPos += 1
    End Sub

    Private Sub MListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MListBox2.SelectedIndexChanged
        ' Any non-empty selection shows the menu's second start button as Laden.
        If Not MListBox2.SelectedItem = "" Then
            MButton5_1.Visible = True
            MButton5_1.Text = "Laden"
        End If
    End Sub

    ''' <summary>
    ''' Returns the form to the empty game state: timer stopped, both sections back to S00000,
    ''' texts, pictures, option buttons and engine pictures cleared, and NXButton captioned Weiter.
    ''' </summary>
    Private Sub clear_form()


        READERtimer.Stop()
        Application.DoEvents()
        CharPos = 0
        ASub = "S00000"
        NSub = "S00000"
        DialogLabel.Text = ""
        NameLabel.Text = ""

        ' The pictures are disposed as they go, so their files are not held open.
        FrontPicBox.BackgroundImage?.Dispose() : BackgroundImage?.Dispose() : FrontPicBox.Image?.Dispose()
        FrontPicBox.BackgroundImage = Nothing
        BackgroundImage = Nothing
        FrontPicBox.Image = Nothing
        ' The cached names go with the pictures and the stopped music, so the next start loads them again.
        AktBackgroundimage = "" : AktCharimage = "" : AktPreCharimage = "" : AxWindowsMediaPlayer2URL = ""

        OPLA1.Text = "" : OPLA2.Text = "" : OPLA3.Text = "" : OPLA4.Text = ""
        OPLA1.Visible = False : OPLA2.Visible = False : OPLA3.Visible = False : OPLA4.Visible = False

        DialogPanel.BackgroundImage?.Dispose() : NamePanel.BackgroundImage?.Dispose() : NXButton.BackgroundImage?.Dispose()
        DialogPanel.BackgroundImage = Nothing
        NamePanel.BackgroundImage = Nothing
        NXButton.BackgroundImage = Nothing
        NXButton.Text = "Weiter"


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub



    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        copystart()
    End Sub

    ''' <summary>
    ''' Writes the embedded creator program into the current folder, replacing any earlier copy, and
    ''' starts it.
    ''' </summary>
    Private Sub copystart()
        My.Computer.FileSystem.WriteAllBytes("GarteVex - DiEngine CREATOR.exe", My.Resources.DalnoVia_CREATOR, False)
        Process.Start("GarteVex - DiEngine CREATOR.exe")
    End Sub

    Private Sub DBG_TIMER_1_Tick(sender As Object, e As EventArgs) Handles DBG_TIMER_1.Tick
        DBG_WERT_AKB.Text = AKB
        DBG_WERT_CharPos.Text = CharPos
        Application.DoEvents()
        ' A counter's first NextValue reads 0; later ticks give the share since the previous read.
        Dim CPU As Double = PerCPU.NextValue
        DBG_CPU_WERT.Text = Int(CPU) & "%"
        ' Used and total memory in GiB with three decimals; 8589934592 bytes of total memory shows
        ' as 8.000.
        DBG_RAM_WERT.Text = ((My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory) / 1024 / 1024 / 1024).ToString("0.000") & " / " & (My.Computer.Info.TotalPhysicalMemory / 1024 / 1024 / 1024).ToString("0.000")
    End Sub

    Private Sub DBG_Button1_Click(sender As Object, e As EventArgs) Handles DBG_Button1.Click
        ' The next read is the entry after this index, since worktodo adds one first; text that is
        ' not a number throws.
        READERrele = DBG_TextBox1.Text
    End Sub

    Private Sub DBG_Button2_Click(sender As Object, e As EventArgs) Handles DBG_Button2.Click
        ' Setting the wanted section makes the next reads skip ahead to its SUB marker.
        NSub = DBG_TextBox2.Text


    End Sub


End Class
