Public Class FormMsgBox8

    Private Sub BtnSaveRef_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSaveRef.Click
        ' Background mode returns at once, so the click sound keeps playing after the next line
        ' closes the notice.
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Me.Close()
    End Sub
End Class
