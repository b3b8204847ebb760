Imports System.Data

' The stand-in server list, shared by the gslist.exe and game-server stand-ins: a tab-separated text
' file whose first line names the columns. A column whose values are all whole numbers is typed
' Integer, so that a filter compares it as a number.
Module ServerList

    Function Load(ByVal file As String) As DataTable
        Dim rows As New List(Of String())
        For Each line As String In IO.File.ReadAllLines(file)
            If line <> "" Then rows.Add(line.Split(ControlChars.Tab))
        Next
        Dim table As New DataTable()
        For i As Integer = 0 To rows(0).Length - 1
            Dim whole As Boolean = True
            For Each row As String() In rows.GetRange(1, rows.Count - 1)
                whole = whole And Integer.TryParse(row(i), Nothing)
            Next
            table.Columns.Add(rows(0)(i), If(whole, GetType(Integer), GetType(String)))
        Next
        For Each row As String() In rows.GetRange(1, rows.Count - 1)
            table.Rows.Add(row)
        Next
        Return table
    End Function

End Module
