Imports System.Windows.Forms
Public Class FromMsgBox1
    Private Sub BtnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNo.Click
        ' The click sound plays in the background, so closing is not held up waiting for it.
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Me.Close()
        ' This runs after Close and resets the status label on Form1, whichever button was used.
        Form1.LblStats.Text = "Copyright © 2015 Sample Author™   "
    End Sub
    Private Sub BtnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYes.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        ' Each option is tested on its own, so if neither is checked nothing starts but the dialog
        ' still closes.
        If RbtDPG.Checked = True Then Process.Start(Application.StartupPath & "\Data\PES 2016 Selector Tool\Tool\DpFileList\DpFileListGenerator\DpFileListGenerator.exe")
        If RbtDPU.Checked = True Then Process.Start(Application.StartupPath & "\Data\PES 2016 Selector Tool\Tool\DpFileList\DpFileListUpdate\DpFileListUpdate.exe")
        Me.Close()
        Form1.LblStats.Text = "Copyright © 2015 Sample Author™   "
    End Sub
    Private Sub FromMsgBox1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Both buttons call Close, which raises this handler, so the choice is saved even when the
        ' answer is No.
        My.Settings.DPGenerator = RbtDPG.Checked
        My.Settings.DPUpdate = RbtDPU.Checked
        My.Settings.Save()
    End Sub
    Private Sub FromMsgBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The values saved on closing are read back here, so the dialog reopens with the last
        ' choice.
        Label1.Select()
        RbtDPG.Checked = My.Settings.DPGenerator
        RbtDPU.Checked = My.Settings.DPUpdate
    End Sub
End Class
