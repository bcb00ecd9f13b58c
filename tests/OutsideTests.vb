' Opens Form1 and Form2 through their default instances and checks what they start or fetch. The
' game programs show up in the started.log that the Game module appends to, and the update and
' news replies come from the Server module through the proxy Ui sets. Without Serve, Ui points
' requests at a closed port, so those tests see the offline outcome. Results arrive
' asynchronously, so checks poll with WaitFor, which also pumps the forms' timers and events.
Imports Tool = PES_2016_Selector_Tool

''' <summary>
''' What the Home tab and the menus reach outside the program: the game's programs and the update
''' and news server, through their stand-ins.
''' </summary>
Public Class OutsideTests
    Inherits Ui

    ''' <summary>
    ''' Resolved once, when the test object is built, so the test that moves the working directory
    ''' still reads the log in the folder the tests started in.
    ''' </summary>
    Private ReadOnly startedLog As String = Path.GetFullPath("started.log")
    Private Const VersionAddress As String = "pastebin.com/raw.php_i=pmEiZDfX"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts without a log.
    ''' </summary>
    Public Sub New()
        File.Delete(startedLog)
    End Sub

    Private Function Started(ByVal program As String) As Boolean
        Return File.Exists(startedLog) AndAlso File.ReadAllText(startedLog).Contains(program & " started")
    End Function

    <Fact>
    Public Sub PlayStartsTheGameAndClosesTheLauncherOnlyWithAutoClose()
        Dim main As Tool.Form1 = Forms.Form1
        main.Show()
        main.BtnPlay.PerformClick()
        Assert.True(WaitFor(Function() Started("PES2016.exe")))
        Assert.True(main.Visible)

        ' Clearing the log makes the second wait see only the new start; the auto-close box is set
        ' through Form2, which saves it on closing.
        File.Delete(startedLog)
        Forms.Form2.Show()
        Forms.Form2.CbkClose.Checked = True
        Forms.Form2.Close()
        main.BtnPlay.PerformClick()
        Assert.True(WaitFor(Function() Started("PES2016.exe")))
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheGearStartsTheGameSettingsProgram()
        Forms.Form1.Show()
        Forms.Form1.BtnSetting.PerformClick()
        Assert.True(WaitFor(Function() Started("Settings.exe")))
    End Sub

    <Fact>
    Public Sub StartedFromAnotherFolderItFindsItsOwnFiles()
        Dim folder As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Dim main As Tool.Form1 = Forms.Form1
            main.Show()
            main.OptionsToolStripMenuItem1.PerformClick()
            Assert.Equal(8, Forms.Form2.CmbRes.Items.Count)
            main.BtnSetting.PerformClick()
            Assert.True(WaitFor(Function() Started("Settings.exe")))
            main.ExitToolStripMenuItem.PerformClick()
            Assert.True(main.IsDisposed)
        Finally
            Environment.CurrentDirectory = folder
        End Try
    End Sub

    <Fact>
    Public Sub CheckForUpdatesTellsWhetherTheServedVersionIsNew()
        Tool.My.Settings.Update = "Off"
        Forms.Form1.Show()
        Forms.Form1.CheckUpdateToolStripMenuItem.PerformClick()
        Assert.True(Shown(Of Tool.FormMsgBox5)())
        Forms.Form1.Close()

        Serve("web")
        Forms.Form1.Show()
        Forms.Form1.CheckUpdateToolStripMenuItem.PerformClick()
        Assert.True(WaitFor(Function() Shown(Of Tool.FormMsgBox4)()))
        Assert.False(Shown(Of Tool.FormMsgBox3)())
    End Sub

    <Fact>
    Public Sub TheCheckAtStartOffersADifferentVersion()
        Serve(Site("www.google.com/index.html", "", "updates.example/raw/download", "News ", VersionAddress, "9.9.9.9"))
        Forms.Form1.Show()
        Assert.False(Forms.Form1.TxtRun.Visible)
        Assert.True(WaitFor(Function() Shown(Of Tool.FormMsgBox3)()))
        Assert.False(Shown(Of Tool.FormMsgBox4)())
        Assert.True(Forms.Form1.TxtRun.Visible)
    End Sub

    <Fact>
    Public Sub TheNewsLineShowsTheServedTextAndScrollsLeft()
        Tool.My.Settings.Update = "Off"
        Serve(Site("www.google.com/index.html", "", "updates.example/raw/download", "News! "))
        Dim main As Tool.Form1 = Forms.Form1
        main.Show()
        Assert.Equal("News! ", main.TxtRun.Text)
        Assert.True(WaitFor(Function() main.TxtRun.Text <> "News! "))
        ' One scroll step moves the first character to the end, so "News! " becomes "ews! N".
        Assert.Equal("ews! N", main.TxtRun.Text)
    End Sub
End Class
