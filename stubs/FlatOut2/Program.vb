' Stand-in for the game FlatOut2.exe, a host program that can't be had here. It writes the
' command line that it was started with to standard output, appends it as one line to
' FlatOut2.log in the current folder, and ends.
Module Program

    Sub Main()
        Dim line As String = IO.Path.GetFileName(Environment.GetCommandLineArgs()(0)) & " " & Command()
        Console.WriteLine(line)
        IO.File.AppendAllText("FlatOut2.log", line & Environment.NewLine)
    End Sub

End Module
