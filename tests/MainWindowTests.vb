' Drives Form1 through the default instance that Ui supplies and checks the music switch, the
' player URL and the settings and playlist written on closing. Ui resets My.Settings before each
' test, so values from an earlier test don't carry over. The second test closes through the Exit
' menu so that the saving runs, then opens a fresh instance to see what it restores.
Imports Tool = PES_2016_Selector_Tool

''' <summary>
''' The main window's (Form1's) saved state: selections, playlist, first run and the music switch.
''' </summary>
Public Class MainWindowTests
    Inherits Ui

    Private Const MusicPath As String = "Data\PES 2016 Selector Tool\Config\Music.mp3"
    Private Const Playlist As String = "Data/PES 2016 Selector Tool/Config/Playlist.txt"

    <Fact>
    Public Sub FirstRunTakesTheBundledMusicAndTheSwitchDrivesThePlayer()
        Dim main As Tool.Form1 = Forms.Form1
        main.Show()
        Assert.Equal(MusicPath, main.txturl.Text)
        Assert.False(Tool.My.Settings.isFirstRun)
        Assert.True(main.SwitchButton1.Value)
        Assert.Equal(MusicPath, main.AxWindowsMediaPlayer2.URL)

        main.SwitchButton1.Value = False
        Assert.Equal("", main.AxWindowsMediaPlayer2.URL)
        Assert.Equal("Off", main.LsbMusic.SelectedItem)
        main.SwitchButton1.Value = True
        Assert.Equal(MusicPath, main.AxWindowsMediaPlayer2.URL)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheSelectionsAndAppendsThePlaylist()
        ' The playlist file is appended to, not rewritten, and may already hold lines from earlier
        ' runs, so the expected text is built on its prior content.
        Dim before As String = If(File.Exists(Playlist), File.ReadAllText(Playlist), "")
        Dim main As Tool.Form1 = Forms.Form1
        main.Show()
        main.SwitchButton1.Value = False
        main.LsbReplace.Items.AddRange(New Object() {"Track 1", "Track 2"})
        main.lsbfile.Items.Add("song.mp3")
        main.ExitToolStripMenuItem.PerformClick()

        Assert.True(main.IsDisposed)
        Assert.Equal(before & "Track 1" & Environment.NewLine & "Track 2" & Environment.NewLine, File.ReadAllText(Playlist))
        Assert.Equal("Off", Tool.My.Settings.Music)
        Assert.Equal(MusicPath, Tool.My.Settings.URL)
        Assert.Equal({"song.mp3"}, Tool.My.Settings.MusicPath.Cast(Of String)())

        ' Reading Forms.Form1 after the disposal gives a new instance, so Show loads from the
        ' settings just saved.
        main = Forms.Form1
        main.Show()
        Assert.Equal(MusicPath, main.txturl.Text)
        Assert.False(main.SwitchButton1.Value)
        Assert.Equal("", main.AxWindowsMediaPlayer2.URL)
    End Sub
End Class
