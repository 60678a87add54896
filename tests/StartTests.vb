''' <summary>
''' Checks that each program's start form lists only "Demo | [intro]", not the folder with no
''' script, and that after Games is deleted, clicking the given button leaves the list empty.
''' </summary>
Public Class StartTests
    <Fact>
    Sub Creator_lists_the_projects_at_start()
        NewWorkingFolder()
        WriteGame("Demo", "intro", "")
        ' An empty game folder, which the expected list leaves out.
        Directory.CreateDirectory("Games/Leer")
        Using creator = Open(Of FenlaNex.Form1)()
            Assert.Equal({"Demo | [intro]"}, creator.ListBox2.Items.Cast(Of String)())
            Directory.Delete("Games", True)
            Click(creator.Button37)
            Assert.Empty(creator.ListBox2.Items)
        End Using
    End Sub

    <Fact>
    Sub Player_lists_the_games_at_start()
        NewWorkingFolder()
        WriteGame("Demo", "intro", "")
        Directory.CreateDirectory("Games/Leer")
        Using player = Open(Of DalnoVia.Form1)()
            Assert.Equal({"Demo | [intro]"}, player.MListBox1.Items.Cast(Of String)())
            ' The player form is also expected to be playing media once its Load handler has run.
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.MAxWindowsMediaPlayerM.playState)
            Directory.Delete("Games", True)
            Click(player.MButton6)
            Assert.Empty(player.MListBox1.Items)
        End Using
    End Sub
End Class
