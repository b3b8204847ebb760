' Windows form whose constructor builds its designer controls and whose Dispose releases the
' components container; it also holds per-instance fields for the startup folder path plus
' integer, string and flag values starting at zero, empty or false.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not from the finalizer path.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

    ''' <summary>
    ''' The trailing backslash lets a file name be appended directly to the startup folder.
    ''' </summary>
    Public application_path As String = Application.StartupPath + "\"
    Public lookup_running As String = ""
    Public server_array_position As Integer = 0
    Public combo_list_array_topitem As Integer = 0
    Public dialog_reason As String = ""
    Dim just_minimized As Boolean = False

End Class
