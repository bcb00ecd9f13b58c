''' <summary>
''' Dialog that shows the application's version when it loads, then plays the click sound and closes
''' when OK is pressed.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This reads the assembly version, while Form1 shows the executable's file version, so the
        ' two can differ.
        Label2.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        My.Computer.Audio.Play(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Me.Close()
    End Sub
End Class
