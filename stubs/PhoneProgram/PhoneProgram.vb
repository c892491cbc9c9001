' Stand-in for the phone's programs that landeFen starts: the media player (\Windows\wmplayer.exe),
' Internet Explorer (\Windows\iexplore.exe and iexplore.exe) and GSPlayer (GSPlayer2.exe in the
' folder that the registry's InstallDir names). The scripts copy this one program under each name.
' It records its own name and its arguments, one line a start, in landeFen-phone.log in the
' system's temporary folder, and exits.
Module PhoneProgram
    Sub Main(ByVal args() As String)
        ' Mono keeps the path as it was started, backslashes and all.
        Dim started As String = Reflection.Assembly.GetEntryAssembly().Location
        Dim name As String = started.Substring(started.LastIndexOfAny({"/"c, "\"c}) + 1)
        Dim line As String = name & " " & String.Join(" ", args)
        File.AppendAllText(Path.Combine(Path.GetTempPath(), "landeFen-phone.log"), line & Environment.NewLine)
        Console.WriteLine(line)
    End Sub
End Module
