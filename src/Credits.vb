Imports System.IO

Public Class Credits
    Private Sub Credits_Load(sender As Object, e As EventArgs) Handles Me.Load
        Label1.Select()

        ' The path is built from StartupPath, and a missing file throws during Load.
        Label1.Text = File.ReadAllText(Application.StartupPath & "\Data\PES 2016 Selector Tool\Config\Credits.txt")
    End Sub
End Class
