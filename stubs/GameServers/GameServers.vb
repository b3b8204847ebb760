Imports System.Data
Imports System.Threading

' Stand-in for the game servers: each server of the stand-in list whose online column is 1 answers
' "\status\" over UDP at its ip and query port with a "\key\value\..." reply.
' Usage: GameServers.exe <server list>
Module GameServers

    ' The reply's keys in order. The client reads the values by position; "-" marks a position that it
    ' does not read, sent with an empty value.
    Const Layout As String = "hostname - gamever mapname - gamevariant numplayers maxplayers - password - - hostport " &
        "bf2_dedicated bf2_ranked bf2_anticheat bf2_os bf2_autorec - - bf2_voip bf2_autobalance bf2_friendlyfire " &
        "- - - - - - - - - - - - bf2_pure bf2_mapsize bf2_globalunlocks - reservedslots bf2_plus"

    Sub Main(ByVal args() As String)
        For Each row As DataRow In ServerList.Load(args(0)).Select("online = 1")
            Dim server As New UdpClient(New IPEndPoint(IPAddress.Parse(row("ip")), row("queryport")))
            Dim reply As New StringBuilder()
            For Each key As String In Layout.Split(" "c)
                reply.Append("\" & key & "\")
                If row.Table.Columns.Contains(key) Then reply.Append(row(key))
            Next
            Dim listener As New Thread(Sub() Answer(server, Encoding.ASCII.GetBytes(reply.ToString())))
            listener.Start()
        Next
    End Sub

    Sub Answer(ByVal server As UdpClient, ByVal reply() As Byte)
        Do
            Dim sender As IPEndPoint = Nothing
            If Encoding.ASCII.GetString(server.Receive(sender)) = "\status\" Then server.Send(reply, reply.Length, sender)
        Loop
    End Sub

End Module
