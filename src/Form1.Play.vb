Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro

Partial Public Class Form1
    Inherits MetroForm

    Private Sub BtnPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPlay.Click
        My.Computer.Audio.Play(Application.StartupPath + "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        ' Restoring both list selections from the saved settings before the check below makes the
        ' launch choice follow the stored preference rather than whatever is currently selected in
        ' Form2.
        Form2.LsbUpdate.SelectedItem = My.Settings.Update
        Form2.LsbClose.SelectedItem = My.Settings.Close
        ' Index 0 starts the game and closes the launcher, index 1 starts it and keeps the
        ' launcher open, and any other index starts nothing.
        If Form2.LsbClose.SelectedIndex = 0 Then
            Process.Start(Application.StartupPath + "\PES2016.exe")
            Me.Close()
        ElseIf Form2.LsbClose.SelectedIndex = 1 Then
            Process.Start(Application.StartupPath + "\PES2016.exe")
        End If
    End Sub

End Class
