Imports System.Diagnostics
Imports System.IO

Class Convertadx

    ''' <summary>
    ''' Starts the program with the given arguments and returns all of its standard output as one
    ''' string; ReadToEnd waits until the process closes that stream.
    ''' </summary>
    Public Shared Function Run(fileName As String, args As String) As String
        Dim psi As ProcessStartInfo = getProcessStartInfo(fileName, args)
        Dim standardOutput As String = String.Empty
        Using p As Process = Process.Start(psi)
            standardOutput = p.StandardOutput.ReadToEnd()
        End Using
        Return standardOutput
    End Function

    ''' <summary>
    ''' Runs commands in a single instance of the cmd command line.
    ''' </summary>
    ''' <param name="commands">The commands you which to run.</param>
    ''' <returns>The standard output after running all commands.</returns>
    Public Shared Function RunCmd(ParamArray commands As String()) As String
        ' Starts cmd with no arguments, so the commands reach it through standard input rather
        ' than on a command line.
        Dim psi As ProcessStartInfo = getProcessStartInfo("cmd", String.Empty)
        Dim standardOutput As String = String.Empty
        Using p As Process = Process.Start(psi)
            'this reads the output and since we are redirecting standard input we can write to it to run mulitple commands
            Dim cmd As StreamWriter = p.StandardInput
            Dim output As StreamReader = p.StandardOutput
            ' The commands run one after another in the same shell, so a cd or set in one of them
            ' affects the ones after it.
            For Each e As String In commands
                cmd.WriteLine(e)
            Next
            'actually the stream should be closed before calling ReadToEnd or it will hang.
            'see docs on redirecting standard input/error.
            cmd.Close()
            ' The text returned includes cmd's own banner and the echoed prompts and commands, not
            ' only what the commands print.
            standardOutput = output.ReadToEnd()
        End Using
        Return standardOutput
    End Function


    ''' <summary>
    ''' Shared by Run and RunCmd; UseShellExecute must be False for redirection to be allowed, and
    ''' standard error is not redirected, so it is never captured.
    ''' </summary>
    Private Shared Function getProcessStartInfo(fileName As String, args As String) As ProcessStartInfo
        Dim psi As New ProcessStartInfo(fileName)
        psi.UseShellExecute = False
        psi.Arguments = args
        psi.RedirectStandardInput = True
        psi.RedirectStandardOutput = True
        psi.CreateNoWindow = True
        Return psi
    End Function
End Class
