Imports System.ComponentModel
Imports System.Net
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar.Controls
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    ''' <summary>
    ''' The ten replay-logo names are sorted alphabetically, and they are identical in content and
    ''' order to the replay array below. Any index from 0 to 9 therefore gives the same name in both
    ''' arrays.
    ''' </summary>
    Dim pictures_replay() As String = {"Bundesliga", "Canal+ HD", "Default", "EA Sport", "ESPN", "Liga BBVA", "Ligue 1", "No Replay Logo", "Premier League", "Serie A"}
    ''' <summary>
    ''' This holds the same ten strings in the same order as pictures_replay. A change to one array
    ''' leaves the two out of step unless the other array gets the same change.
    ''' </summary>
    Dim replay() As String = {"Bundesliga", "Canal+ HD", "Default", "EA Sport", "ESPN", "Liga BBVA", "Ligue 1", "No Replay Logo", "Premier League", "Serie A"}
    ''' <summary>
    ''' A class-level Dim declares a Private field, so shownReplay has the same access as
    ''' activeReplay, which is declared with Private. Both start at 0.
    ''' </summary>
    Dim shownReplay As Integer = 0
    Private activeReplay As Integer = 0
    ''' <summary>
    ''' There are fifteen image file names, and each number is one more than its array index: index
    ''' 0 is "1.png" and index 14 is "15.png". The valid indices run from 0 to 14.
    ''' </summary>
    Dim pictures() As String = {"1.png", "2.png", "3.png", "4.png", "5.png", "6.png", "7.png", "8.png", "9.png", "10.png", "11.png", "12.png", "13.png", "14.png", "15.png"}
    ''' <summary>
    ''' i and j are Private fields, because they are declared with Dim at class level. They start at
    ''' 0 and 7.
    ''' </summary>
    Dim i As Integer = 0
    Dim j As Integer = 7
    ''' <summary>
    ''' VB runs field initializers before the constructor body, so this IniFile is built before
    ''' InitializeComponent creates any control. The path is relative, and Setting.IniFile decides
    ''' what it is resolved against.
    ''' </summary>
    Private ini As New Setting.IniFile("Data\PES 2016 Selector Tool\Config\setting.ini")
    ''' <summary>
    ''' A WebClient can carry only one asynchronous operation at a time and throws if it is started
    ''' again while busy. With two separate clients, webclient and client, two requests can run at
    ''' the same time.
    ''' </summary>
    Dim webclient As New WebClient
    ''' <summary>
    ''' The version address, and the news address whose text Load puts in the scrolling news line.
    ''' </summary>
    Dim versionAddress As String = "http://updates.example/raw/version"
    Dim newsAddress As String = "http://updates.example/raw/download"
    ''' <summary>
    ''' This second WebClient is independent of webclient. Neither one's busy state, headers or
    ''' events affect the other.
    ''' </summary>
    Dim client As New WebClient

    ''' <summary>
    ''' InitializeComponent creates, configures and lays out every control declared below. The
    ''' fields above are already initialized at this point, but any code that touches a control must
    ''' come after this call, or it will find the control as Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose runs even if disposing the
        ' component container throws.
        Try
            ' disposing is False when the call comes from the finalizer, and then only base
            ' cleanup runs, because managed objects may already have been finalized. components
            ' stays Nothing when the designer adds no component that needs a container, and the
            ' IsNot check covers that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form's Dispose releases the window handle and disposes the child controls,
            ' so it must run whatever happened above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TmrExtract As System.Windows.Forms.Timer
    Friend WithEvents TmrExtract1 As System.Windows.Forms.Timer
    Friend WithEvents TmrConvert As System.Windows.Forms.Timer
    Friend WithEvents TmrConvert1 As System.Windows.Forms.Timer
    Friend WithEvents TmrCreate As System.Windows.Forms.Timer
    Friend WithEvents TmrCreate1 As System.Windows.Forms.Timer
    Friend WithEvents LblSong As System.Windows.Forms.Label
    Friend WithEvents TxtSample As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ComboBox1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TmrTittle As System.Windows.Forms.Timer
    Friend WithEvents TmrArtist As System.Windows.Forms.Timer
    Friend WithEvents TmrImport As System.Windows.Forms.Timer
    Friend WithEvents TmrImport1 As System.Windows.Forms.Timer
    Friend WithEvents TmrImport2 As System.Windows.Forms.Timer
    Friend WithEvents TmrDownload As System.Windows.Forms.Timer
    Friend WithEvents TxtArtistRun As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TxtTittleRun As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' The ActiveX wrapper needs the Windows Media Player COM control registered on the machine.
    ''' The underlying control is created only when the form's handle exists, so calls into it
    ''' before then can fail.
    ''' </summary>
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents txturl As System.Windows.Forms.TextBox
    Friend WithEvents TxtSize As DevComponents.DotNetBar.Controls.TextBoxX
End Class
