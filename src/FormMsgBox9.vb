Public Class FormMsgBox9

    Private Sub BtnSaveRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveRef.Click
        ' The wave file is looked up under the executable's folder, and Background playback lets
        ' Close run without waiting.
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Me.Close()
    End Sub
End Class
