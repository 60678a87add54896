Public Class StartTests
    <Fact>
    Sub Creator_lists_the_projects_at_start()
        NewWorkingFolder()
        WriteGame("Demo", "intro", "")
        Using creator = Open(Of FenlaNex.Form1)()
            Assert.Equal({"Demo | [intro]"}, creator.ListBox2.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Sub Player_lists_the_games_at_start()
        NewWorkingFolder()
        WriteGame("Demo", "intro", "")
        Using player = Open(Of DalnoVia.Form1)()
            Assert.Equal({"Demo | [intro]"}, player.MListBox1.Items.Cast(Of String)())
            Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.MAxWindowsMediaPlayerM.playState)
        End Using
    End Sub
End Class
