' Stand-in for the game's own programs, PES2016.exe and Settings.exe, which can't be had here:
' one program under both names, that shows it was started by printing its name and appending a
' line to started.log beside it.
Module Game
    Sub Main()
        Dim program As String = Reflection.Assembly.GetEntryAssembly().Location
        Dim line As String = Path.GetFileName(program) & " started"
        Console.WriteLine(line)
        File.AppendAllText(Path.Combine(Path.GetDirectoryName(program), "started.log"), line & Environment.NewLine)
    End Sub
End Module
