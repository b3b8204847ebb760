' Stand-in for bf2.exe, the game client: it records the command line it was started with by
' appending it as a line to bf2.log beside itself.
Module Bf2

    Sub Main()
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bf2.log"), Command() & Environment.NewLine)
    End Sub

End Module
