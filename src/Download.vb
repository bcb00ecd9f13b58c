Imports System.IO

Public Class Download

    Private Sub Download_Load(sender As Object, e As EventArgs) Handles Me.Load
        Label1.Select()
        ' Both checks run, and the later one overwrites the earlier, so when both folders are
        ' missing the v1.0 message is shown.
        If Directory.Exists(Application.StartupPath & "\Data\PES 2016 Selector Tool\Button\Xbox") = False Then
            Label1.Text = "You Have Not Installed v2.0 "
        End If

        If Directory.Exists(Application.StartupPath & "\Data\PES 2016 Selector Tool\Corner Flag\Bundesliga") = False Then
            Label1.Text = "You Have Not Installed v1.0 "
        End If
    End Sub

    Private Sub BtnSaveRef_Click(sender As Object, e As EventArgs) Handles BtnSaveRef.Click

        ' The page is chosen by comparing the label text exactly, including the trailing space, so
        ' these strings must match those set in Download_Load; with both folders present the label
        ' stays empty and nothing opens.
        If Label1.Text = "You Have Not Installed v2.0 " Then
            System.Diagnostics.Process.Start("http://goo.gl/rjEdLA")
        End If

        If Label1.Text = "You Have Not Installed v1.0 " Then
            System.Diagnostics.Process.Start("http://goo.gl/gkQht5")
        End If


    End Sub

    Private Sub BtnRemRev_Click(sender As Object, e As EventArgs) Handles BtnRemRev.Click
        '---Quit Form
        Me.Close()
    End Sub
End Class
