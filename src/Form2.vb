Imports System.IO

''' <summary>
''' Writes a 25-byte settings record into the game's settings.dat and, for one executable size only,
''' rewrites two small byte ranges in the chosen executable, while keeping the tool's own
''' preferences in My.Settings. Each checkbox is mirrored into a hidden list box holding "On" or
''' "Off". Load restores those list boxes, the radio buttons, the resolution index and the chosen
''' path, and FormClosed saves them back. The chosen executable's length, held as text in TxtSize,
''' decides three things: whether the two feature toggles are enabled, whether the rejection message
''' scrolls, and whether Save patches the file. Save picks one fixed record from the network,
''' quality and resolution choices and hands it to setting; Patch does the executable writes.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Ends with a backslash so "settings.dat" can be appended directly; it is resolved against the
    ''' current user's Documents folder when the form is created.
    ''' </summary>
    Dim myDocuments As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Konami\Pro Evolution Soccer 2016\"
    Dim webclient As New System.Net.WebClient
    Dim versionAddress As String = "http://updates.example/raw.php?i=version"
    Dim client As New System.Net.WebClient
    ''' <summary>
    ''' Set by setting once the record is in settings.dat; Save shows Success only then.
    ''' </summary>
    Dim recordWritten As Boolean
    ''' <summary>
    ''' Opens the path currently shown in TxtSelect, seeks to FileOffset and writes the bytes of
    ''' NewValue one after another in place, so the file only grows if the write runs past its end.
    ''' The BinaryReader is used only for its BaseStream. Any exception, such as a missing file or
    ''' one locked by another process, puts its message on the main form's status label; a failure
    ''' partway through can leave only some bytes written.
    ''' </summary>
    Private Sub Patch(ByVal TargetFile As String, ByVal FileOffset As Long, ByVal NewValue As Byte())
        Try
            Dim BR As System.IO.BinaryReader = New System.IO.BinaryReader(System.IO.File.Open(TxtSelect.Text, System.IO.FileMode.Open))
            BR.BaseStream.Position = FileOffset
            For Each value As Byte In NewValue
                If value.ToString() <> [String].Empty Then
                    BR.BaseStream.WriteByte(value)
                Else
                    Exit For
                End If
            Next

            BR.Close()
        Catch ex As Exception
            Form1.LblStats.Text = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Same in-place write loop as Patch, but it always opens settings.dat under myDocuments.
    ''' FileMode.Open needs the file to exist already; if it does not, or it cannot be opened, the
    ''' exception's message goes to the status label and nothing is written. Save passes the offset
    ''' "0", which converts to 0, so the 25 bytes replace the first 25 bytes of the file and the rest
    ''' of the file is kept.
    ''' </summary>
    Private Sub setting(ByVal TargetFile As String, ByVal FileOffset As Long, ByVal NewValue As Byte())
        Try
            Dim BR As System.IO.BinaryReader = New System.IO.BinaryReader(System.IO.File.Open(myDocuments + "settings.dat", System.IO.FileMode.Open))
            BR.BaseStream.Position = FileOffset
            For Each value As Byte In NewValue
                If value.ToString() <> [String].Empty Then
                    BR.BaseStream.WriteByte(value)
                Else
                    Exit For
                End If
            Next

            BR.Close()
            recordWritten = True
        Catch ex As Exception
            Form1.LblStats.Text = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Saves the form's state so that Load can restore it the next time the form opens.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Resets the main form's status label, so the "Success" text set by Save does not outlive
        ' this window.
        Form1.LblStats.Text = "Copyright © 2015 Ralledor Sytezo™   "
        ' Stores the hidden list boxes' selected item, "On" or "Off", or Nothing when no item is
        ' selected; Load restores these by matching the same strings.
        My.Settings.Update = LsbUpdate.SelectedItem
        My.Settings.Close = LsbClose.SelectedItem
        My.Settings.Side = LsbSide.SelectedItem
        My.Settings.First = LsbFirst.SelectedItem
        ' Only the index is kept, not the text, so reordering the lines of Resolution.ini changes
        ' which entry a saved index selects and which bytes Save writes.
        My.Settings.Resolution = CmbRes.SelectedIndex
        My.Settings.High = RbtHigh.Checked
        My.Settings.Med = RbtMed.Checked
        My.Settings.Low = RbtLow.Checked
        My.Settings.NetworkOn = RbtNetOn.Checked
        My.Settings.NetworkOff = RbtNetOff.Checked
        ' Saves whatever TxtSelect shows, which may be the rejection message or a scrolled copy of
        ' it; Load uses the saved size to replace that text with the prompt.
        My.Settings.Location = TxtSelect.Text
        My.Settings.Size = TxtSize.Text
        My.Settings.Save()
    End Sub

 
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' At this point TxtSelect has not yet been filled from settings, so this first check runs
        ' against its designer value; the same rule is applied again after the restore below.
        If TxtSelect.Text = "Select PES2016.exe" Then
            CbkSide.Enabled = False
            CbkFirst.Enabled = False
        ElseIf TxtSelect.Text = "Not Support Reloaded Crack!                                                                                                                                  " Then
            CbkSide.Enabled = False
            CbkFirst.Enabled = False
        ElseIf TxtSelect.Text = "" Then
            CbkSide.Enabled = False
            CbkFirst.Enabled = False
        Else
            CbkSide.Enabled = True
            CbkFirst.Enabled = True
        End If
        RbtLow.Select()
        ' Like the click sound, the path is built from StartupPath. Each line becomes one item,
        ' and its index is what Save maps to bytes, so every index from 0 to 7 writes only if the
        ' file lists at least eight lines in the order Save expects.
        CmbRes.Items.AddRange(File.ReadAllLines(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Resolution.ini"))
        Label1.Select()
        ' Assigning SelectedItem picks the matching "On" or "Off" entry; a value that matches no
        ' item, as on first run, leaves the index at -1, and the matching checkbox below then
        ' stays unchecked.
        LsbUpdate.SelectedItem = My.Settings.Update
        LsbClose.SelectedItem = My.Settings.Close
        LsbSide.SelectedItem = My.Settings.Side
        LsbFirst.SelectedItem = My.Settings.First
        ' A saved index larger than the number of lines read from Resolution.ini throws here; a
        ' saved -1 clears the selection.
        CmbRes.SelectedIndex = My.Settings.Resolution
        ' Each assignment can raise a CheckedChanged handler that shows or hides CmbRes. RbtLow's
        ' handler hides it on both check and uncheck, so the final visibility is set by whichever
        ' handler fired last.
        RbtHigh.Checked = My.Settings.High
        RbtMed.Checked = My.Settings.Med
        RbtLow.Checked = My.Settings.Low
        RbtNetOn.Checked = My.Settings.NetworkOn
        RbtNetOff.Checked = My.Settings.NetworkOff
        TxtSelect.Text = My.Settings.Location
        TxtSize.Text = My.Settings.Size
        ' When the saved size equals the rejected size, the saved text (possibly a scrolled
        ' message) is replaced with the prompt, so the enable check below disables both toggles;
        ' the marquee timer is not started here.
        If TxtSize.Text = "39289136" Then
            TxtSelect.Text = "Select PES2016.exe"
        Else

        End If
        ' Only index 0 ("On") checks a box; any other index leaves it at its unchecked designer
        ' default. Setting Checked raises CheckedChanged, which writes index 0 back into the same
        ' list box, so both stay consistent.
        If LsbClose.SelectedIndex = 0 Then
            CbkClose.Checked = True
        Else

        End If
        If LsbSide.SelectedIndex = 0 Then
            CbkSide.Checked = True
        Else

        End If
        If LsbFirst.SelectedIndex = 0 Then
            CbkFirst.Checked = True
        Else

        End If
        If LsbUpdate.SelectedIndex = 0 Then
            CbkUpdate.Checked = True
        Else

        End If
        ' The enable rule again, now with the restored path in place: the toggles are enabled for
        ' any text except the prompt, this long rejection message or an empty string.
        If TxtSelect.Text = "Select PES2016.exe" Then
            CbkSide.Enabled = False
            CbkFirst.Enabled = False
        ElseIf TxtSelect.Text = "Not Support Reloaded Crack!                                                                                                                                  " Then
            CbkSide.Enabled = False
            CbkFirst.Enabled = False
        ElseIf TxtSelect.Text = "" Then
            CbkSide.Enabled = False
            CbkFirst.Enabled = False
        Else
            CbkSide.Enabled = True
            CbkFirst.Enabled = True
        End If
        If TxtSize.Text = "39289136" Then
            TxtSelect.Text = "Select PES2016.exe"

        Else
        End If

    End Sub

    ''' <summary>
    ''' Index 0 is "On" and index 1 is "Off", the item order set in the designer; Load and
    ''' FormClosed depend on that order.
    ''' </summary>
    Private Sub CbkUpdate_CheckedChanged(sender As Object, e As EventArgs) Handles CbkUpdate.CheckedChanged
        If CbkUpdate.Checked = True Then
            LsbUpdate.SelectedIndex = 0
        Else
            LsbUpdate.SelectedIndex = 1
        End If
    End Sub

    Private Sub CbkClose_CheckedChanged(sender As Object, e As EventArgs) Handles CbkClose.CheckedChanged
        If CbkClose.Checked = True Then
            LsbClose.SelectedIndex = 0
        Else
            LsbClose.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Background play returns at once, so the click does not wait for the sound. The sound path is
    ''' built from StartupPath, so it does not depend on the working directory.
    ''' </summary>
    Private Sub CbkUpdate_Click(sender As Object, e As EventArgs) Handles CbkUpdate.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub CbkClose_Click(sender As Object, e As EventArgs) Handles CbkClose.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on uncheck as well as check, so this shows the resolution list whenever
    ''' Low's state changes in either direction.
    ''' </summary>
    Private Sub RbtLow_CheckedChanged(sender As Object, e As EventArgs) Handles RbtLow.CheckedChanged
        CmbRes.Visible = True
    End Sub

    ''' <summary>
    ''' Medium and High show the resolution list too; its selected index is read by Save for every
    ''' quality level.
    ''' </summary>
    Private Sub RbtMed_CheckedChanged(sender As Object, e As EventArgs) Handles RbtMed.CheckedChanged
        CmbRes.Visible = True
    End Sub

    Private Sub RbtHigh_CheckedChanged(sender As Object, e As EventArgs) Handles RbtHigh.CheckedChanged
        CmbRes.Visible = True
    End Sub

    Private Sub RbtLow_Click(sender As Object, e As EventArgs) Handles RbtLow.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub RbtMed_Click(sender As Object, e As EventArgs) Handles RbtMed.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub RbtHigh_Click(sender As Object, e As EventArgs) Handles RbtHigh.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub CmbRes1_Click(sender As Object, e As EventArgs)
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub CmbRes_Click(sender As Object, e As EventArgs) Handles CmbRes.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub CbkEntran_Click(sender As Object, e As EventArgs)
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub


    ''' <summary>
    ''' Rotates the text left by one character, so "Abc " becomes "bc A". An empty string makes
    ''' Remove throw, so the text needs at least one character. No return type is declared, so it
    ''' returns Object, which Timer1_Tick converts back to String.
    ''' </summary>
    Function MarqueeLeft(ByVal Text As String)
        Dim RemovedFirstChar As String = Text.Remove(0, 1)
        Dim FirstChar As String = Text.Chars(0)

        Return RemovedFirstChar & FirstChar
    End Function

    ''' <summary>
    ''' Each tick scrolls TxtSelect one step. The designer does not set an Interval, so the Windows
    ''' Forms default of 100 ms applies. The timer is started only when the rejected size is chosen.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TxtSelect.Text = MarqueeLeft(TxtSelect.Text)
    End Sub

    ''' <summary>
    ''' Lets the user pick the executable, then classifies it by exact byte length into rejected,
    ''' supported for patching, or other.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Dim BrowseDialog As New OpenFileDialog
        BrowseDialog.Filter = "PES2016 *.exe |*.exe"
        BrowseDialog.FileName = "*.exe"
        BrowseDialog.Title = "Open PES2016.exe"
        ' Multiselect is on, but only FileName, the first selected file, is used.
        BrowseDialog.Multiselect = True
        If BrowseDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            TxtSelect.Text = BrowseDialog.FileName
            Dim file As FileInfo = My.Computer.FileSystem.GetFileInfo(TxtSelect.Text)
            ' The length is stored as text; every later size test, here, in Load and in Save,
            ' compares against this string.
            TxtSize.Text = file.Length
            ' VB converts the text to a number for this comparison. The message assigned here must
            ' match the literal in the enable check below character for character, trailing spaces
            ' included, or the toggles would be enabled for a rejected file.
            If TxtSize.Text = 39289136 Then
                TxtSelect.Text = "Not Support Reloaded Crack!                                          "
                Timer1.Start()
                FormMsgBox2.Show()
            Else
                Timer1.Stop()
            End If

            ' The supported size stops the marquee too.
            If TxtSize.Text = 42373120 Then
                Timer1.Stop()
            Else
            End If

            ' Any path other than the prompt or the rejection message enables the toggles,
            ' although Save patches the file only for size 42373120.
            If TxtSelect.Text = "Select PES2016.exe" Then
                CbkSide.Enabled = False
                CbkFirst.Enabled = False
            ElseIf TxtSelect.Text = "Not Support Reloaded Crack!                                          " Then
                CbkSide.Enabled = False
                CbkFirst.Enabled = False
            Else
                CbkSide.Enabled = True
                CbkFirst.Enabled = True

            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Keeps LsbSide in step with the checkbox, because FormClosed saves the list box and not the
    ''' checkbox.
    ''' </summary>
    Private Sub CbkSide_CheckedChanged(sender As Object, e As EventArgs) Handles CbkSide.CheckedChanged
        If CbkSide.Checked = True Then
            LsbSide.SelectedIndex = 0
        Else
            LsbSide.SelectedIndex = 1
        End If
    End Sub

    Private Sub CbkFirst_CheckedChanged(sender As Object, e As EventArgs) Handles CbkFirst.CheckedChanged
        If CbkFirst.Checked = True Then
            LsbFirst.SelectedIndex = 0
        Else
            LsbFirst.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Writes settings.dat first and then, for the supported executable only, the two feature
    ''' patches. Each step runs independently of whether the previous write succeeded.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        recordWritten = False

        ' These warnings do not stop the method; with no quality or no network option checked, no
        ' branch below matches and nothing is written.
        If RbtHigh.Checked = False And RbtLow.Checked = False And RbtMed.Checked = False Then
            FormMsgBox8.Show()
        Else
        End If
        If RbtNetOff.Checked = False And RbtNetOn.Checked = False Then
            FormMsgBox9.Show()

        Else
        End If

        ' Every record is 25 bytes, and only three places differ between branches. Byte 8 is 33
        ' with network on and 1 with network off. Bytes 12 to 19 follow the resolution index 0 to
        ' 7. The last byte is 2 for High, 1 for Medium and 0 for Low. For example, network off,
        ' Medium and index 2 give bytes 12–19 of 000,004,000,000,000,003,000,000, with byte 8 =
        ' 001 and a last byte of 001.
        If RbtNetOn.Checked = True Then
            If RbtHigh.Checked = True Then
                ' An index outside 0–7, including -1 when no resolution is selected, writes
                ' nothing, and the status label below then does not show Success.
                If CmbRes.SelectedIndex = 0 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 128, 002, 000, 000, 224, 001, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 1 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 032, 003, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 2 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 004, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 3 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 4 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 208, 002, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 5 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 6 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 080, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 7 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 086, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                Else
                End If
                ' Success is shown only when setting wrote the record.
                If recordWritten Then Form1.LblStats.Text = "Success"
            Else
            End If
            If RbtMed.Checked = True Then
                If CmbRes.SelectedIndex = 0 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 128, 002, 000, 000, 224, 001, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 1 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 032, 003, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 2 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 004, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 3 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 4 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 208, 002, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 5 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 6 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 080, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 7 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 086, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                Else
                End If
                If recordWritten Then Form1.LblStats.Text = "Success"
            Else
            End If
            If RbtLow.Checked = True Then
                If CmbRes.SelectedIndex = 0 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 128, 002, 000, 000, 224, 001, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 1 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 032, 003, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 2 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 004, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 3 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 4 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 208, 002, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 5 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 000, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 6 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 080, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 7 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 033, 000, 000, 000, 086, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                Else
                End If
                If recordWritten Then Form1.LblStats.Text = "Success"
            Else
            End If

        Else
        End If
        ' The same table as above, differing only in byte 8, which is 1 here.
        If RbtNetOff.Checked = True Then
            If RbtHigh.Checked = True Then
                If CmbRes.SelectedIndex = 0 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 128, 002, 000, 000, 224, 001, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 1 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 032, 003, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 2 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 004, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 3 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 4 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 208, 002, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 5 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 6 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 080, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                ElseIf CmbRes.SelectedIndex = 7 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 086, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 002})
                Else
                End If
                If recordWritten Then Form1.LblStats.Text = "Success"
            Else
            End If
            If RbtMed.Checked = True Then
                If CmbRes.SelectedIndex = 0 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 128, 002, 000, 000, 224, 001, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 1 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 032, 003, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 2 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 004, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 3 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 4 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 208, 002, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 5 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 6 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 080, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                ElseIf CmbRes.SelectedIndex = 7 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 086, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 001})
                Else
                End If
                If recordWritten Then Form1.LblStats.Text = "Success"
            Else
            End If
            If RbtLow.Checked = True Then
                If CmbRes.SelectedIndex = 0 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 128, 002, 000, 000, 224, 001, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 1 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 032, 003, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 2 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 004, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 3 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 088, 002, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 4 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 208, 002, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 5 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 000, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 6 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 080, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                ElseIf CmbRes.SelectedIndex = 7 Then
                    setting(myDocuments + "settings.dat", "0", New Byte() {087, 069, 067, 070, 103, 000, 000, 000, 001, 000, 000, 000, 086, 005, 000, 000, 000, 003, 000, 000, 001, 000, 000, 000, 000})
                Else
                End If
                If recordWritten Then Form1.LblStats.Text = "Success"
            Else
            End If

        Else
        End If
        ' Patching happens only for this exact length, compared as text against TxtSize. Both
        ' toggles are written on every save, checked or not, so each offset always ends up holding
        ' one of its two alternative byte sets.
        If TxtSize.Text = "42373120" Then
            If CbkSide.Checked = True Then
                ' The five bytes at 7203091 cover offsets 7203091 to 7203095 and end before the
                ' three bytes at 7203108, so the two patches never overlap. Both alternatives for
                ' each offset have the same length, so switching a toggle replaces exactly the
                ' same bytes.
                Patch(TxtSelect.Text, 7203091, New Byte() {102, 184, 6, 0, 144})
            Else
                Patch(TxtSelect.Text, 7203091, New Byte() {232, 88, 184, 66, 0})
            End If
            If CbkFirst.Checked = True Then
                Patch(TxtSelect.Text, 7203108, New Byte() {176, 0, 144})
            Else
                Patch(TxtSelect.Text, 7203108, New Byte() {15, 148, 192})
            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Same background click sound as the other options; the network choice itself is read only
    ''' when Save is clicked.
    ''' </summary>
    Private Sub RbtNetOn_Click(sender As Object, e As EventArgs) Handles RbtNetOn.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub

    Private Sub RbtNetOff_Click(sender As Object, e As EventArgs) Handles RbtNetOff.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
    End Sub
End Class
