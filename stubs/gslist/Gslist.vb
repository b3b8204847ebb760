Imports System.Data

' Stand-in for gslist.exe, the master-server query tool. Run as gslist.exe -N <game> -o 1 -f "<filter>",
' it keeps the servers of the stand-in list that the filter matches and writes their "ip:port" lines
' (the query port), in list order, to <game>.gsl in the current folder; none when the filter does
' not parse. The list is the file that GSLIST_SERVERS names, else servers.txt beside this program.
Module Gslist

    Sub Main(ByVal args() As String)
        Dim list As String = Environment.GetEnvironmentVariable("GSLIST_SERVERS")
        If list = "" Then list = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "servers.txt")
        Dim found As New List(Of String)
        Dim table As DataTable = ServerList.Load(list)
        Try
            Dim matched As New List(Of DataRow)(table.Select(args(Array.IndexOf(args, "-f") + 1)))
            For Each row As DataRow In table.Rows
                If matched.Contains(row) Then found.Add(row("ip") & ":" & row("queryport"))
            Next
        Catch ex As DataException
            Console.Error.WriteLine(ex.Message)
        End Try
        File.WriteAllLines(args(Array.IndexOf(args, "-N") + 1) & ".gsl", found)
    End Sub

End Module
