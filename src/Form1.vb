' Declares the application's startup form along with the process entry point, which runs that form
' on the message loop. It also declares the form's shared state, its designer-declared controls
' and two drawing fields. The public string and array fields and the two thread fields start as
' Nothing and hold data only after something assigns them. The control fields are declared
' WithEvents, so any handler bound with a Handles clause follows the control currently stored in
' the field. renderBmp and ptOffset are private, so only code inside Form1 can reach them.
Imports System.Threading
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Starts as Nothing; reading members such as Length before assignment throws a
    ''' NullReferenceException, while &amp; concatenation treats Nothing as an empty string.
    ''' </summary>
    Public bf2_path As String
    ''' <summary>
    ''' Declared without bounds, so the array variable is Nothing rather than empty until a ReDim or
    ''' an array assignment. For example, servers_array.Length throws until then, and a UBound of -1
    ''' only appears after assigning a zero-length array.
    ''' </summary>
    Public servers_array() As String
    ''' <summary>
    ''' Public, so any code holding a Form1 reference can read or overwrite it; it has no lock, so a
    ''' write from one thread while another reads it is not ordered.
    ''' </summary>
    Public query_string As String
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for COM-backed features
    ''' such as the clipboard, drag and drop, and common dialogs. Without this attribute those calls
    ''' can fail at run time.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run shows the new form and pumps messages on this thread until that form
        ' closes. Main then returns, which ends the process once no foreground threads remain
        ' alive.
        Application.Run(New Form1)
    End Sub
    ''' <summary>
    ''' A Thread field stays Nothing until a thread is created and assigned. Code running on such a
    ''' thread must not touch these controls directly, because Windows Forms controls may only be
    ''' used from the thread that created them; calls from elsewhere have to go through Invoke or
    ''' BeginInvoke.
    ''' </summary>
    Public Scanner As System.Threading.Thread
    ''' <summary>
    ''' As with Scanner, a thread stored here is foreground unless IsBackground is set. A foreground
    ''' thread that is still running keeps the process alive after Main returns.
    ''' </summary>
    Public RefreshWindow As System.Threading.Thread
    ''' <summary>
    ''' Unbounded like servers_array, so it is Nothing until assigned; callers must check it before
    ''' indexing or reading Length.
    ''' </summary>
    Public combo_list_array() As String

#Region "Component Designer generated code"

    ''' <summary>
    ''' WithEvents lets methods declared with Handles m_voip.Click or similar clauses attach
    ''' automatically. Assigning a different Label to the field moves those handlers from the old
    ''' control to the new one.
    ''' </summary>
    Friend WithEvents m_voip As System.Windows.Forms.Label
    Friend WithEvents m_minplayers As System.Windows.Forms.Label
    Friend WithEvents m_openspots As System.Windows.Forms.Label
    Friend WithEvents m_ranked As System.Windows.Forms.Label
    Friend WithEvents m_mod As System.Windows.Forms.Label
    Friend WithEvents m_map As System.Windows.Forms.Label
    Friend WithEvents m_mapsize As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox raises Click like a button but has no built-in checked state, so it keeps no
    ''' on/off value of its own.
    ''' </summary>
    Friend WithEvents close_on_launch As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents option_7 As System.Windows.Forms.Label
    Friend WithEvents option_6 As System.Windows.Forms.Label
    Friend WithEvents option_5 As System.Windows.Forms.Label
    Friend WithEvents option_4 As System.Windows.Forms.Label
    Friend WithEvents option_3 As System.Windows.Forms.Label
    Friend WithEvents option_2 As System.Windows.Forms.Label
    Friend WithEvents option_8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents down_click As System.Windows.Forms.PictureBox
    Friend WithEvents up_click As System.Windows.Forms.PictureBox
    Friend WithEvents option_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls placed inside a Panel move, hide and show with it. Setting Visible to False on the
    ''' panel hides every child at once without changing each child's own Visible value.
    ''' </summary>
    Friend WithEvents combo_panel As System.Windows.Forms.Panel
    Friend WithEvents m_unlocks As System.Windows.Forms.Label
    Friend WithEvents m_close_on_launch As System.Windows.Forms.Label
    Friend WithEvents help_app As System.Windows.Forms.PictureBox
    Friend WithEvents m_launch_params As System.Windows.Forms.Label
    Friend WithEvents m_password As System.Windows.Forms.Label
    Friend WithEvents m_username As System.Windows.Forms.Label
    Friend WithEvents dialog_title As System.Windows.Forms.Label
    Friend WithEvents help_panel As System.Windows.Forms.Panel
    Friend WithEvents help_panel_close As System.Windows.Forms.Button
    Friend WithEvents help_panel_text As System.Windows.Forms.Label
    Friend WithEvents mb_button_1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds its own set of buttons and text, separate from dialog_panel. Showing one panel does
    ''' not hide the other; each one's Visible and z-order decide what appears on top.
    ''' </summary>
    Friend WithEvents dialog3_panel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mb_button_3 As System.Windows.Forms.Button
    Friend WithEvents mb_button_2 As System.Windows.Forms.Button
    Friend WithEvents mb3_button_1 As System.Windows.Forms.Button
    Friend WithEvents mb3_button_2 As System.Windows.Forms.Button
    Friend WithEvents dialog_text As System.Windows.Forms.Label
    Friend WithEvents dialog3_text As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Declared with the same WithEvents binding as the standard controls, so its events attach
    ''' through Handles clauses in the same way.
    ''' </summary>
    Friend WithEvents server_password As ZBobb.AlphaBlendTextBox
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents dialog_panel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents pw_cancel As System.Windows.Forms.Button
    Friend WithEvents pw_ok As System.Windows.Forms.Button
    Friend WithEvents password_panel_text As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other panels, hiding it also hides the buttons and text it contains.
    ''' </summary>
    Friend WithEvents pw_panel As System.Windows.Forms.Panel
    Friend WithEvents help_title As System.Windows.Forms.Label
    Friend WithEvents dialog3_title As System.Windows.Forms.Label
    Friend WithEvents visit_homepage_1 As System.Windows.Forms.Label
    Friend WithEvents visit_homepage_2 As System.Windows.Forms.Label
    Friend WithEvents pw_help As System.Windows.Forms.Button
    Friend WithEvents password_title As System.Windows.Forms.Label
    Friend WithEvents version_1 As System.Windows.Forms.Label
    Friend WithEvents menu_bar As System.Windows.Forms.PictureBox
    Friend WithEvents version_2 As System.Windows.Forms.Label
    Friend WithEvents si_version As System.Windows.Forms.Label
    Friend WithEvents launch_boards As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ColumnHeader only appears when the owning ListView is in Details view; in other views its
    ''' width and text have no visible effect.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents search_text As ZBobb.AlphaBlendTextBox
    ''' <summary>
    ''' ListView items are indexed from zero. SelectedItems is empty, not Nothing, when nothing is
    ''' selected, so code must check Count before reading SelectedItems(0).
    ''' </summary>
    Friend WithEvents combo_list As System.Windows.Forms.ListView
    Friend WithEvents mods_and_maps_panel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents selected_map As System.Windows.Forms.Label
    Friend WithEvents select_map As System.Windows.Forms.PictureBox
    Friend WithEvents select_mod As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents selected_mod As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents filters_panel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents like the standard controls, so its events bind through Handles clauses.
    ''' </summary>
    Friend WithEvents numplayers_tb As GradientControls.ColorTrackBar
    Friend WithEvents min_players As System.Windows.Forms.Label
    Friend WithEvents select_map_size As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents map_size As System.Windows.Forms.Label
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents open_spots As System.Windows.Forms.Label
    Friend WithEvents openspots_tb As GradientControls.ColorTrackBar
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents launch_options_panel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents ranked_p As System.Windows.Forms.PictureBox
    Friend WithEvents unlocks_p As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents punkbuster_p As System.Windows.Forms.PictureBox
    Friend WithEvents voip_p As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' An ImageList returns images by zero-based index or by key, and every image in it is scaled
    ''' to the list's single ImageSize.
    ''' </summary>
    Friend WithEvents images As System.Windows.Forms.ImageList
    Friend WithEvents bf2_username As ZBobb.AlphaBlendTextBox
    Friend WithEvents bf2_password As ZBobb.AlphaBlendTextBox
    Friend WithEvents bf2_paramaters As ZBobb.AlphaBlendTextBox
    Friend WithEvents combo_panel_old As System.Windows.Forms.Panel
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents min_app As System.Windows.Forms.PictureBox
    Friend WithEvents close_app As System.Windows.Forms.PictureBox
    Friend WithEvents main_panel As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents search_text_panel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents map_name As System.Windows.Forms.Label
    Friend WithEvents si_name As System.Windows.Forms.Label
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents Labelx As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents si_ranked_pb As System.Windows.Forms.PictureBox
    Friend WithEvents si_dedicated_pb As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents si_players As System.Windows.Forms.Label
    Friend WithEvents si_map_size As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents si_pure_pb As System.Windows.Forms.PictureBox
    Friend WithEvents selected_search As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents si_battlerecorder_pb As System.Windows.Forms.PictureBox
    Friend WithEvents si_anticheat_pb As System.Windows.Forms.PictureBox
    Friend WithEvents si_voip_pb As System.Windows.Forms.PictureBox
    Friend WithEvents si_autobalance_pb As System.Windows.Forms.PictureBox
    Friend WithEvents si_ff_pb As System.Windows.Forms.PictureBox
    Friend WithEvents si_unlocks_pb As System.Windows.Forms.PictureBox
    Friend WithEvents m_pb As System.Windows.Forms.Label
    Friend WithEvents si_password_pb As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents next_server As System.Windows.Forms.Button
    Friend WithEvents server_found_panel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents sf_close As System.Windows.Forms.Button
    Friend WithEvents found_number As System.Windows.Forms.Label
    Friend WithEvents si_os As System.Windows.Forms.Label
    Friend WithEvents launch_server As System.Windows.Forms.Button
    Friend WithEvents si_gameport As System.Windows.Forms.Label
    Friend WithEvents si_ping As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' Kept separate from images, so each list can use its own ImageSize and indexes in one list do
    ''' not line up with the other.
    ''' </summary>
    Friend WithEvents arrows As System.Windows.Forms.ImageList
    Friend WithEvents begin_button As System.Windows.Forms.Button
    Friend WithEvents select_search As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' Bitmap wraps GDI+ resources and implements IDisposable. Replacing the reference without
    ''' calling Dispose leaves the old bitmap's memory held until finalization. The field is Nothing
    ''' until assigned.
    ''' </summary>
    Private renderBmp As System.Drawing.Bitmap
    ''' <summary>
    ''' Point is a structure, so this field is never Nothing; it starts at (0, 0) and changes only
    ''' when the whole value or its X or Y is assigned.
    ''' </summary>
    Private ptOffset As System.Drawing.Point

End Class
