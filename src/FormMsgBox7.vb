Imports System.Windows.Forms
Public Class FormMsgBox7
    Private Sub FormMsgBox7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Select()
        ' The text is fixed; this dialog reads nothing from the main form.
        TextBox1.Text = "Successfuly Import to BGM.awb"
    End Sub

    Private Sub BtnRemRev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRemRev.Click
        ' Background mode starts the click sound and returns at once, so Close runs without
        ' waiting for it to finish.
        My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)

        Me.Close()
    End Sub
End Class
