Namespace Setting
    ''' <summary>
    ''' The tool's setting.ini; it keeps the path it is given.
    ''' </summary>
    Public Class IniFile
        Private ReadOnly path As String

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub
    End Class
End Namespace
