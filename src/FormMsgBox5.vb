''' <summary>
''' The update menu shows this dialog when the connection check fails; OK plays the click sound,
''' then closes it.
''' </summary>
Public Class FormMsgBox5

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Me.Close()
    End Sub
End Class
