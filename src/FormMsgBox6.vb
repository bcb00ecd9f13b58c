Imports System.Windows.Forms
Public Class FormMsgBox6
    Private Sub FormMsgBox6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Select()
        ' The four picture boxes border the text box on all sides, and painting them white makes
        ' them blend into one panel.
        PictureBox1.BackColor = Color.White
        PictureBox2.BackColor = Color.White
        PictureBox3.BackColor = Color.White
        PictureBox4.BackColor = Color.White

        ' This default message stays only when none of the checks below matches.
        TextBox1.Text = "Reduce The Sample Rate"

        ' The checks run top to bottom and only the first failing one replaces the message, so
        ' with both title and artist blank the box shows the title message.
        If Form1.lsbfile.SelectedItem = "" Then
            TextBox1.Text = "Select The Song To Converted"
        ElseIf Form1.LsbReplace.SelectedItem = "" Then
            TextBox1.Text = "Select The Playlist To Replaced"
        ElseIf Form1.txttittle.Text = "" Then
            TextBox1.Text = "Title Has Not Filled"
        ElseIf Form1.txtartist.Text = "" Then
            TextBox1.Text = "Artist Has Not Filled"
        ElseIf Form1.LsbReplace.SelectedIndex >= Form1.LsbReplace.Items.Count Then
            TextBox1.Text = "Playlist Not Available"
        ElseIf Form1.lsbfile.SelectedItems.Count > 1 Then
            TextBox1.Text = "Select Only One Song"
        ElseIf Form1.ComboBox1.SelectedItem = "" Then
            TextBox1.Text = "Select The Sample Rate"
        End If
    End Sub

    ''' <summary>
    ''' The sound plays in Background mode, so the form closes without waiting for it; the main
    ''' form's status label and input controls are restored first.
    ''' </summary>
    Private Sub BtnRemRev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRemRev.Click
        My.Computer.Audio.Play(System.Windows.Forms.Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Click.wav", AudioPlayMode.Background)
        Form1.LblStats.Text = "Copyright © 2015 Brent Halvorsen™   "
        Form1.BtnConvert.Enabled = True
        Form1.lsbfile.Enabled = True
        Form1.LsbReplace.Enabled = True

        Me.Close()
    End Sub
End Class
