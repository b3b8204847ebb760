' Stand-in for bf2.exe, the game client: it records the command line it was started with by
' appending it as a line to bf2.log beside itself. The program names it with a backslash before
' bf2.exe, which counts here as a separator too.
Module Bf2

    Sub Main()
        Dim folder As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location.Replace("\"c, "/"c))
        File.AppendAllText(Path.Combine(folder, "bf2.log"), Command() & Environment.NewLine)
    End Sub

End Module
