Imports System.Net.Sockets
Imports System.Runtime.Serialization.Formatters.Binary
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
