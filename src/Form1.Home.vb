Imports System.Net
Imports System.IO
Imports System.Text
Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    ''' <summary>
    ''' Treats any exception from the request as offline, including DNS failures, timeouts and HTTP
    ''' error statuses, because GetResponse throws WebException for those. The call is synchronous
    ''' on the UI thread, so Load and the menu handlers wait until it returns.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        ' We first define a Uri.
        Dim uriObject As Uri = New Uri("http://www.google.com")
        ' Then we create a webrequest and try to fetch a response.
        Dim webRequest As WebRequest = WebRequest.Create(uriObject)
        Dim webResponse As WebResponse = Nothing

        Try
            ' If a response is received then we know there's a connection.
            webResponse = webRequest.GetResponse()
            ' We clean up and return True.
            webResponse.Close()
            webResponse = Nothing
            Return True
        Catch exception As Exception
            ' If an error occurs that means there is no Internet connection.
            ' We clean up and return False.
            webResponse = Nothing
            webRequest = Nothing
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Upgrade copies user values kept by an earlier install into the current settings store.
    ''' MustUpgrade is cleared and saved straight away so the copy happens only once.
    ''' </summary>
    Public Sub UpgradeMySetings()
        ' See if MySettings should be updated
        If My.Settings.MustUpgrade Then
            ' Update the MySettings
            My.Settings.Upgrade()
            ' Flag that they have been updated
            My.Settings.MustUpgrade = False
            ' Save this fact so it persists next time
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' Rotates the text one character to the left, so repeated calls scroll it; for example "abcd"
    ''' becomes "bcda". It is declared without a return type, so it returns Object, which the caller
    ''' assigns back to TxtRun.Text. An empty string throws at Remove(0, 1).
    ''' </summary>
    Public Function MarqueeLeft(ByVal Text As String)
        Dim sString As String = Text.Remove(0, 1)
        Dim sLetter As String = Text(0)
        Return sString & sLetter
    End Function
    ''' <summary>
    ''' Compares the remote text with LblUpdate.Text, which Load fills with this executable's file
    ''' version. Any difference, whitespace included, shows FormMsgBox3, and an exact match shows
    ''' FormMsgBox4. Network errors are not caught here, so they propagate to whichever timer tick
    ''' called this method.
    ''' </summary>
    Private Sub CheckUpdate()
        Dim responseReader As StreamReader
        Dim responseText As StringBuilder

        ' the backend replies with the latest version info and nothing else.
        Dim remoteURL As String = "http://pastebin.com/raw.php?i=pmEiZDfX"

        responseText = New StringBuilder

        ' here we pull the external version via a webrequest
        responseReader = New StreamReader(WebRequest.Create(remoteURL).GetResponse.GetResponseStream)
        Do Until responseReader.EndOfStream
            responseText.Append(responseReader.ReadLine())
        Loop
        responseReader.Close()
        ' Each branch downloads the remote text again rather than reusing what was read above.
        If webclient.DownloadString("http://pastebin.com/raw.php?i=pmEiZDfX") <> LblUpdate.Text Then
            FormMsgBox3.Show()

        ElseIf webclient.DownloadString("http://pastebin.com/raw.php?i=pmEiZDfX") = LblUpdate.Text Then
            FormMsgBox4.Show()
        End If

    End Sub
    Private Function GetFileVersion(ByVal filename As String) As Version
        Return Version.Parse(FileVersionInfo.GetVersionInfo(filename).FileVersion)
    End Function 'GetFileVersion
    ''' <summary>
    ''' Saves the current selections so Load can restore them next session.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.RefereeKit = LsbRef.SelectedItem
        My.Settings.Music = LsbMusic.SelectedItem
        My.Settings.Logo = LsbLogo.SelectedItem
        My.Settings.Corner = LsbCorner.SelectedItem
        My.Settings.Button = LsbButton.SelectedItem
        My.Settings.Crowd = LsbCrowd.SelectedItem
        My.Settings.Stadium = LsbStd.SelectedItem
        My.Settings.Menu = LsbMenu.SelectedItem
        My.Settings.Pitch = LsbPitch.SelectedItem
        My.Settings.Goal = LsbGoal.SelectedItem
        My.Settings.Line = LsbLine.SelectedItem
        My.Settings.FK = LsbFK.SelectedItem
        My.Settings.Ball = LsbBall.SelectedItem
        My.Settings.Replay = shownReplay
        My.Settings.Replay = activeReplay
        My.Settings.URL = txturl.Text
        ' The list items are copied into a String array and then into a new StringCollection,
        ' because that is the type the MusicPath setting stores. This replaces the old collection
        ' instead of adding to it.
        Dim array As String() = New String(lsbfile.Items.Count - 1) {}
        lsbfile.Items.CopyTo(array, 0)
        My.Settings.MusicPath = New System.Collections.Specialized.StringCollection()
        My.Settings.MusicPath.AddRange(array)
        My.Settings.Save()
        ' The second argument opens the file in append mode, so each close adds the current
        ' LsbReplace items after whatever the file already holds.
        Using objWriter As New System.IO.StreamWriter(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Playlist.txt", True)
            For Each item As String In LsbReplace.Items
                objWriter.WriteLine(item)
            Next
        End Using
    End Sub
    ''' <summary>
    ''' This is a cosmetic countdown that runs 100 ticks at one percent each before the real check.
    ''' For example, when the value reaches 100, the timer stops, CheckUpdate runs, and the bar
    ''' resets to 0 so a later manual check starts from empty. TxtRun, hidden while the countdown
    ''' runs, is shown again.
    ''' </summary>
    Private Sub TmrAutoUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrAutoUpdate.Tick
        ProgressBarX1.Increment(1)
        LblStats.Text = "Checking for new version " + CStr(ProgressBarX1.Value) + " %                                                             "
        If ProgressBarX1.Value = 100 Then
            TmrAutoUpdate.Stop()
            LblStats.Text = "Complete   "
            CheckUpdate()
            ProgressBarX1.Value = 0
            TxtRun.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Restores the saved state, sets which workflow buttons are usable, starts the news line and,
    ''' if enabled, the automatic update countdown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UpgradeMySetings()
        LsbMusic.SelectedIndex = 0
        Form2.LsbUpdate.SelectedIndex = 0
        ' Import is enabled only when extracted .hca files are present in the awb folder.
        If Directory.Exists(Application.StartupPath & "\Data\PES 2016 Selector Tool\Tool\CPK\common\menu\awb\") Then
            Dim fileEntries As String() = Directory.GetFiles(Application.StartupPath & "\Data\PES 2016 Selector Tool\Tool\CPK\common\menu\awb\", "*.hca")
            BtnImport.Enabled = fileEntries.Count > 0
        End If
        ' These checks keep the steps in order. If the extracted common folder exists, Extract is
        ' disabled. If Extract is still enabled because the folder is missing, Convert, Import and
        ' Create are disabled until extraction has run.
        If Directory.Exists(Application.StartupPath & "\Data\PES 2016 Selector Tool\Tool\CPK\common") Then
            BtnExtract.Enabled = False
        End If
        If (BtnExtract.Enabled = True) Then
            BtnConvert.Enabled = False
            BtnImport.Enabled = False
            BtnCreate.Enabled = False
        End If
        ' Making the label a child of the picture box draws it on top of the picture, with its
        ' location measured from that control.
        LblVersi.Parent = PctHome
        LblVersi.ForeColor = Color.WhiteSmoke
        LblVersi.Text = "Version " & GetFileVersion(Application.StartupPath & "\PES 2016 Selector Tool.exe").ToString
        ' LblUpdate keeps the bare version string that CheckUpdate compares with the remote text.
        LblUpdate.Text = GetFileVersion(Application.StartupPath & "\PES 2016 Selector Tool.exe").ToString
        RbtNormal.Parent = PctLogo
        Rbt3D.Parent = PctLogo
        RbtGlossy.Parent = PctLogo
        PctLogo1.Parent = PctLogo
        PctLogo2.Parent = PctLogo
        PictureBox1.BackColor = Color.FromArgb(43, 86, 154)
        PictureBox3.BackColor = Color.FromArgb(43, 86, 154)
        PictureBox4.BackColor = Color.FromArgb(43, 86, 154)
        PictureBox5.BackColor = Color.FromArgb(43, 86, 154)
        PictureBox6.BackColor = Color.FromArgb(43, 86, 154)
        LblStats.BackColor = Color.FromArgb(43, 86, 154)
        LblStats.ForeColor = Color.White
        Form2.LsbClose.SelectedIndex = 1
        Form2.LsbUpdate.SelectedItem = My.Settings.Update
        Form2.LsbClose.SelectedItem = My.Settings.Close
        ' These lines run after the default indexes above, so saved values override the defaults.
        LsbMusic.SelectedItem = My.Settings.Music
        LsbRef.SelectedItem = My.Settings.RefereeKit
        LsbLogo.SelectedItem = My.Settings.Logo
        LsbCorner.SelectedItem = My.Settings.Corner
        LsbButton.SelectedItem = My.Settings.Button
        LsbCrowd.SelectedItem = My.Settings.Crowd
        LsbStd.SelectedItem = My.Settings.Stadium
        LsbMenu.SelectedItem = My.Settings.Menu
        LsbPitch.SelectedItem = My.Settings.Pitch
        LsbGoal.SelectedItem = My.Settings.Goal
        LsbLine.SelectedItem = My.Settings.Line
        LsbBall.SelectedItem = My.Settings.Ball
        LsbFK.SelectedItem = My.Settings.FK
        shownReplay = My.Settings.Replay
        activeReplay = My.Settings.Replay
        txturl.Text = My.Settings.URL
        ' On the first run, the saved URL is replaced by the bundled music file. The flag is saved
        ' at once, so this happens only once.
        If My.Settings.isFirstRun = True Then
            txturl.Text = "Data\PES 2016 Selector Tool\Config\Music.mp3"
            My.Settings.isFirstRun = False
            My.Settings.Save()
        Else
            ' Do Nothing
        End If
        ' The hint label is shown only when no music files are listed.
        If lsbfile.Items.Count = 0 Then
            LblSong.Visible = True
        End If
        ' When online, the whole news text is read into TxtRun, and TmrRun then scrolls it with
        ' MarqueeLeft.
        If IsConnectionAvailable() = True Then
            Dim reader As New StreamReader(client.OpenRead(newsAddress))
            TxtRun.Text = reader.ReadToEnd
            reader.Close()
            TmrRun.Start()
        Else
            'make nothing 
        End If
        ' Index 0 of Form2's update list starts the automatic check. TxtRun stays hidden until
        ' TmrAutoUpdate_Tick shows it again.
        If Form2.LsbUpdate.SelectedIndex = 0 Then
            If IsConnectionAvailable() = True Then
                TmrAutoUpdate.Enabled = True
                TxtRun.Visible = False
            Else

            End If
        End If
        BtnSaveReplay.Text = replay(activeReplay) & ":  Active"
        BtnSaveReplay.Enabled = False
        ' The saved list indexes set the matching radio buttons, and index 0 of the music list
        ' turns the music switch on, which starts playback through SwitchButton1_ValueChanged.
        If LsbButton.SelectedIndex = 0 Then RbtPS.Checked = True
        If LsbButton.SelectedIndex = 1 Then RbtXbox.Checked = True
        If LsbLogo.SelectedIndex = 0 Then Rbt3D.Checked = True
        If LsbLogo.SelectedIndex = 1 Then RbtGlossy.Checked = True
        If LsbLogo.SelectedIndex = 2 Then RbtNormal.Checked = True
        If LsbMusic.SelectedIndex = 0 Then SwitchButton1.Value = True
        If SwtFK.Value = True Then TmrFK.Stop()
        If SwtFK.Value = False Then TmrFK.Stop()
        If SwtBall.Value = True Then TmrBall.Stop()
        If SwtBall.Value = False Then TmrBall.Stop()
        If Form2.LsbUpdate.SelectedIndex = 0 Then
            If IsConnectionAvailable() = True Then
                TmrAutoUpdate.Enabled = True
            Else

            End If
        End If
        ' The logo previews load entries 0 and 3 of pictures from the Preview folder of the
        ' checked style. Image.FromFile throws if a file is missing.
        If Rbt3D.Checked Then
            PctLogo1.Image = Image.FromFile(Application.StartupPath & "/Data/PES 2016 Selector Tool/Logo/3D/Preview/" & pictures(0))
            PctLogo2.Image = Image.FromFile(Application.StartupPath & "/Data/PES 2016 Selector Tool/Logo/3D/Preview/" & pictures(3))
        End If
        If RbtGlossy.Checked Then
            PctLogo1.Image = Image.FromFile(Application.StartupPath & "/Data/PES 2016 Selector Tool/Logo/Glossy/Preview/" & pictures(0))
            PctLogo2.Image = Image.FromFile(Application.StartupPath & "/Data/PES 2016 Selector Tool/Logo/Glossy/Preview/" & pictures(3))
        End If
        If RbtNormal.Checked Then
            PctLogo1.Image = Image.FromFile(Application.StartupPath & "/Data/PES 2016 Selector Tool/Logo/Normal/Preview/" & pictures(0))
            PctLogo2.Image = Image.FromFile(Application.StartupPath & "/Data/PES 2016 Selector Tool/Logo/Normal/Preview/" & pictures(3))
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Each menu and button handler plays the click sound in background mode, so the handler
        ' does not wait for the sound to finish. The path is built from StartupPath, so it does
        ' not depend on the current directory.
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Me.Close()
    End Sub

    Private Sub OptionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem1.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Form2.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        About.Show()
    End Sub
    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        New_Contents.Show()
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Credits.Show()
    End Sub

    ''' <summary>
    ''' When online, the check uses the same 100-tick countdown through TmrUpdate. When offline,
    ''' FormMsgBox5 is shown and the news line is restored straight away.
    ''' </summary>
    Private Sub CheckUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUpdateToolStripMenuItem.Click
        TxtRun.Visible = False
        If IsConnectionAvailable() = True Then
            TmrUpdate.Enabled = True
        Else
            FormMsgBox5.Show()
            TxtRun.Visible = True
        End If
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub ToolsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolsToolStripMenuItem.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub
    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' The switch and LsbMusic stay in step. On sets index 0 and plays the path in txturl. Off sets
    ''' index 1 and clears the player URL, which stops playback. The index is what FormClosed saves
    ''' as the Music setting.
    ''' </summary>
    Private Sub SwitchButton1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchButton1.ValueChanged
        If SwitchButton1.Value = True Then
            LsbMusic.SelectedIndex = 0
            AxWindowsMediaPlayer2.URL = txturl.Text
        Else
            LsbMusic.SelectedIndex = 1
            AxWindowsMediaPlayer2.URL = ""
        End If
    End Sub
    ''' <summary>
    ''' This mirrors TmrAutoUpdate_Tick but is started from the menu.
    ''' </summary>
    Private Sub TmrUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrUpdate.Tick
        ProgressBarX1.Increment(1)
        LblStats.Text = "Checking for new version " + CStr(ProgressBarX1.Value) + " %                                                             "
        If ProgressBarX1.Value = 100 Then
            TmrUpdate.Stop()
            LblStats.Text = "Complete   "
            CheckUpdate()
            TxtRun.Visible = True
            ProgressBarX1.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Each tick moves the news line one character to the left.
    ''' </summary>
    Private Sub TmrRun_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrRun.Tick
        TxtRun.Text = Me.MarqueeLeft(TxtRun.Text)
    End Sub
    ''' <summary>
    ''' Clicking the news line fetches a target address as text. It is trimmed and opened only if it
    ''' parses as an absolute http or https URI, so text with any other scheme is never passed to
    ''' Process.Start.
    ''' </summary>
    Private Sub TxtRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRun.Click
        Dim web As New WebClient()
        If IsConnectionAvailable() = True Then
            Dim link As String = web.DownloadString("http://pastebin.com/raw.php?i=Ti9xH5dX")
            Dim target As Uri = Nothing
            If Uri.TryCreate(link.Trim(), UriKind.Absolute, target) AndAlso (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) Then
                Process.Start(target.AbsoluteUri)
            End If
        Else
            ' do nothing 
        End If
    End Sub

    ''' <summary>
    ''' The timer stops itself on its first tick, so each start shows the Download form only once.
    ''' </summary>
    Private Sub TmrDownload_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrDownload.Tick
        TmrDownload.Stop()
        Download.Show()
    End Sub
    ''' <summary>
    ''' Settings.exe is started from StartupPath, so it does not depend on the current directory.
    ''' </summary>
    Private Sub BtnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetting.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Process.Start(Application.StartupPath & "\Settings.exe")
    End Sub
    ''' <summary>
    ''' Opening an http or https address through Process.Start hands it to the system's default
    ''' browser.
    ''' </summary>
    Private Sub BtnBlog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBlog.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Process.Start("http://blog.example/")
    End Sub
    Private Sub BtnFb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFb.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Process.Start("https://www.facebook.com/ExampleBlogPage/")
    End Sub
    Private Sub BtnYt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYt.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Process.Start("https://www.youtube.com/user/ExampleChannel")
    End Sub
End Class
