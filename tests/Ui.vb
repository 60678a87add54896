Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a program's Form1 as a user does, in a fresh working folder, and answers the message
''' boxes and the file and colour dialogs that the code opens so that no modal box holds up the run.
''' </summary>
Module Ui
    Public Answer As DialogResult = DialogResult.OK
    Public ReadOnly Shown As New List(Of String)
    Private watcher As Timer

    ''' <summary>Enters a new working folder holding an empty Games folder and the settings folder.</summary>
    Sub NewWorkingFolder()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "Games"))
        Directory.CreateDirectory(Path.Combine(folder, "DiEngine"))
        Environment.CurrentDirectory = folder
    End Sub

    ''' <summary>Lays out Games/game with the four engine images and one script.</summary>
    Sub WriteGame(game As String, script As String, text As String)
        Dim root = Path.Combine("Games", game)
        Directory.CreateDirectory(Path.Combine(root, "script"))
        Directory.CreateDirectory(Path.Combine(root, "image", "engine"))
        For Each name In {"DiEngineBack", "UI_BUTTON_GRAY_T75", "UI_DIALOGBOX_GRAY_T75", "UI_NAMENSBOX_GRAY_T75"}
            Using img As New Bitmap(4, 4)
                img.Save(Path.Combine(root, "image", "engine", name & ".png"), Imaging.ImageFormat.Png)
            End Using
        Next
        File.WriteAllText(Path.Combine(root, "script", script & ".QSG"), text)
    End Sub

    ''' <summary>Creates and shows the form, which runs its Load handler.</summary>
    Function Open(Of T As {Form, New})() As T
        Shown.Clear()
        Answer = DialogResult.OK
        If watcher Is Nothing Then
            watcher = New Timer() With {.Interval = 50}
            AddHandler watcher.Tick, AddressOf CloseMessageBoxes
        End If
        watcher.Start()
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) {"MessageBoxForm", "DialogForm"}.Contains(f.GetType().Name)).ToList()
            Dim text = box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).
                Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(box))).FirstOrDefault(Function(s) s <> "")
            Shown.Add(text)
            box.DialogResult = Answer
        Next
    End Sub

    Sub Click(target As Object)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Puts text into a box and lets a key go, which runs its KeyUp handler.</summary>
    Sub Type(target As TextBox, text As String)
        target.Text = text
        Raise(target, "OnKeyUp", New KeyEventArgs(Keys.A))
    End Sub

    Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Runs the message loop until the condition holds, for five seconds at most.</summary>
    Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim until = DateTime.Now.AddSeconds(5)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return condition()
    End Function
End Module
