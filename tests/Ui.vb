Imports System.Threading
Imports Tool = PES_2016_Selector_Tool

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives the program's own default forms on its thread, from default settings, with
''' its web requests going to the server stand-in or, without one, to a port where none listens.
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    Private server As Sockets.TcpListener

    Protected Sub New()
        Tool.My.Settings.Reset()
        Offline()
    End Sub

    Friend ReadOnly Property Forms As Tool.My.MyProject.MyForms
        Get
            Return Tool.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Starts the server stand-in on the folder and sends the program's requests to it.
    ''' </summary>
    Protected Sub Serve(ByVal folder As String)
        server = Global.Server.Server.Start(0, folder)
        ProxyTo(server)
    End Sub

    ''' <summary>
    ''' A folder of served files: the address (as the server stand-in names it) and its content.
    ''' </summary>
    Protected Shared Function Site(ByVal ParamArray files As String()) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For index As Integer = 0 To files.Length - 1 Step 2
            Dim file As String = Path.Combine(folder, files(index))
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            IO.File.WriteAllText(file, files(index + 1))
        Next
        Return folder
    End Function

    Private Sub Offline()
        Dim unused As New Sockets.TcpListener(IPAddress.Loopback, 0)
        unused.Start()
        ProxyTo(unused)
        unused.Stop()
    End Sub

    Private Shared Sub ProxyTo(ByVal listener As Sockets.TcpListener)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
    End Sub

    ''' <summary>
    ''' Runs the form's timers and events until the condition holds, for 20 seconds at most.
    ''' </summary>
    Protected Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If watch.Elapsed.TotalSeconds > 20 Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    Protected Shared Function Shown(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any(Function(form) form.Visible)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Close()
        Next
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        If server IsNot Nothing Then server.Stop()
        Offline()
    End Sub
End Class
