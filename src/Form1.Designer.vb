Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		Me.ranked_p = New System.Windows.Forms.PictureBox
		Me.m_mapsize = New System.Windows.Forms.Label
		Me.mods_and_maps_panel = New System.Windows.Forms.Panel
		Me.select_map = New System.Windows.Forms.PictureBox
		Me.PictureBox16 = New System.Windows.Forms.PictureBox
		Me.PictureBox17 = New System.Windows.Forms.PictureBox
		Me.selected_map = New System.Windows.Forms.Label
		Me.PictureBox18 = New System.Windows.Forms.PictureBox
		Me.m_map = New System.Windows.Forms.Label
		Me.select_mod = New System.Windows.Forms.PictureBox
		Me.PictureBox9 = New System.Windows.Forms.PictureBox
		Me.PictureBox8 = New System.Windows.Forms.PictureBox
		Me.selected_mod = New System.Windows.Forms.Label
		Me.PictureBox7 = New System.Windows.Forms.PictureBox
		Me.m_mod = New System.Windows.Forms.Label
		Me.PictureBox5 = New System.Windows.Forms.PictureBox
		Me.PictureBox15 = New System.Windows.Forms.PictureBox
		Me.PictureBox13 = New System.Windows.Forms.PictureBox
		Me.PictureBox6 = New System.Windows.Forms.PictureBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.combo_panel_old = New System.Windows.Forms.Panel
		Me.combo_list = New System.Windows.Forms.ListView
		Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
		Me.PictureBox10 = New System.Windows.Forms.PictureBox
		Me.PictureBox11 = New System.Windows.Forms.PictureBox
		Me.PictureBox12 = New System.Windows.Forms.PictureBox
		Me.m_ranked = New System.Windows.Forms.Label
		Me.filters_panel = New System.Windows.Forms.Panel
		Me.PictureBox22 = New System.Windows.Forms.PictureBox
		Me.open_spots = New System.Windows.Forms.Label
		Me.m_openspots = New System.Windows.Forms.Label
		Me.openspots_tb = New GradientControls.ColorTrackBar
		Me.select_map_size = New System.Windows.Forms.PictureBox
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.PictureBox3 = New System.Windows.Forms.PictureBox
		Me.map_size = New System.Windows.Forms.Label
		Me.PictureBox4 = New System.Windows.Forms.PictureBox
		Me.min_players = New System.Windows.Forms.Label
		Me.m_minplayers = New System.Windows.Forms.Label
		Me.unlocks_p = New System.Windows.Forms.PictureBox
		Me.punkbuster_p = New System.Windows.Forms.PictureBox
		Me.voip_p = New System.Windows.Forms.PictureBox
		Me.m_voip = New System.Windows.Forms.Label
		Me.m_pb = New System.Windows.Forms.Label
		Me.m_unlocks = New System.Windows.Forms.Label
		Me.PictureBox27 = New System.Windows.Forms.PictureBox
		Me.PictureBox28 = New System.Windows.Forms.PictureBox
		Me.PictureBox29 = New System.Windows.Forms.PictureBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.numplayers_tb = New GradientControls.ColorTrackBar
		Me.launch_options_panel = New System.Windows.Forms.Panel
		Me.m_close_on_launch = New System.Windows.Forms.Label
		Me.close_on_launch = New System.Windows.Forms.PictureBox
		Me.bf2_paramaters = New ZBobb.AlphaBlendTextBox
		Me.bf2_password = New ZBobb.AlphaBlendTextBox
		Me.PictureBox41 = New System.Windows.Forms.PictureBox
		Me.PictureBox40 = New System.Windows.Forms.PictureBox
		Me.PictureBox39 = New System.Windows.Forms.PictureBox
		Me.PictureBox38 = New System.Windows.Forms.PictureBox
		Me.m_launch_params = New System.Windows.Forms.Label
		Me.PictureBox33 = New System.Windows.Forms.PictureBox
		Me.PictureBox32 = New System.Windows.Forms.PictureBox
		Me.PictureBox31 = New System.Windows.Forms.PictureBox
		Me.PictureBox30 = New System.Windows.Forms.PictureBox
		Me.PictureBox26 = New System.Windows.Forms.PictureBox
		Me.PictureBox25 = New System.Windows.Forms.PictureBox
		Me.PictureBox24 = New System.Windows.Forms.PictureBox
		Me.PictureBox23 = New System.Windows.Forms.PictureBox
		Me.m_password = New System.Windows.Forms.Label
		Me.m_username = New System.Windows.Forms.Label
		Me.PictureBox34 = New System.Windows.Forms.PictureBox
		Me.PictureBox35 = New System.Windows.Forms.PictureBox
		Me.PictureBox36 = New System.Windows.Forms.PictureBox
		Me.PictureBox37 = New System.Windows.Forms.PictureBox
		Me.Label24 = New System.Windows.Forms.Label
		Me.bf2_username = New ZBobb.AlphaBlendTextBox
		Me.images = New System.Windows.Forms.ImageList(Me.components)
		Me.PictureBox49 = New System.Windows.Forms.PictureBox
		Me.min_app = New System.Windows.Forms.PictureBox
		Me.close_app = New System.Windows.Forms.PictureBox
		Me.main_panel = New System.Windows.Forms.Panel
		Me.version_1 = New System.Windows.Forms.Label
		Me.visit_homepage_1 = New System.Windows.Forms.Label
		Me.combo_panel = New System.Windows.Forms.Panel
		Me.option_1 = New System.Windows.Forms.Label
		Me.up_click = New System.Windows.Forms.PictureBox
		Me.down_click = New System.Windows.Forms.PictureBox
		Me.PictureBox19 = New System.Windows.Forms.PictureBox
		Me.option_8 = New System.Windows.Forms.Label
		Me.option_2 = New System.Windows.Forms.Label
		Me.option_3 = New System.Windows.Forms.Label
		Me.option_4 = New System.Windows.Forms.Label
		Me.option_5 = New System.Windows.Forms.Label
		Me.option_6 = New System.Windows.Forms.Label
		Me.option_7 = New System.Windows.Forms.Label
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.PictureBox14 = New System.Windows.Forms.PictureBox
		Me.search_text_panel = New System.Windows.Forms.Panel
		Me.PictureBox20 = New System.Windows.Forms.PictureBox
		Me.PictureBox21 = New System.Windows.Forms.PictureBox
		Me.PictureBox42 = New System.Windows.Forms.PictureBox
		Me.PictureBox43 = New System.Windows.Forms.PictureBox
		Me.search_text = New ZBobb.AlphaBlendTextBox
		Me.select_search = New System.Windows.Forms.PictureBox
		Me.PictureBox69 = New System.Windows.Forms.PictureBox
		Me.PictureBox82 = New System.Windows.Forms.PictureBox
		Me.selected_search = New System.Windows.Forms.Label
		Me.PictureBox83 = New System.Windows.Forms.PictureBox
		Me.begin_button = New System.Windows.Forms.Button
		Me.server_found_panel = New System.Windows.Forms.Panel
		Me.version_2 = New System.Windows.Forms.Label
		Me.visit_homepage_2 = New System.Windows.Forms.Label
		Me.sf_close = New System.Windows.Forms.Button
		Me.launch_server = New System.Windows.Forms.Button
		Me.next_server = New System.Windows.Forms.Button
		Me.Panel5 = New System.Windows.Forms.Panel
		Me.PictureBox59 = New System.Windows.Forms.PictureBox
		Me.PictureBox60 = New System.Windows.Forms.PictureBox
		Me.si_battlerecorder_pb = New System.Windows.Forms.PictureBox
		Me.si_anticheat_pb = New System.Windows.Forms.PictureBox
		Me.si_voip_pb = New System.Windows.Forms.PictureBox
		Me.si_autobalance_pb = New System.Windows.Forms.PictureBox
		Me.si_ff_pb = New System.Windows.Forms.PictureBox
		Me.si_unlocks_pb = New System.Windows.Forms.PictureBox
		Me.si_password_pb = New System.Windows.Forms.PictureBox
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.PictureBox61 = New System.Windows.Forms.PictureBox
		Me.PictureBox62 = New System.Windows.Forms.PictureBox
		Me.Label34 = New System.Windows.Forms.Label
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.si_gameport = New System.Windows.Forms.Label
		Me.PictureBox55 = New System.Windows.Forms.PictureBox
		Me.PictureBox56 = New System.Windows.Forms.PictureBox
		Me.si_os = New System.Windows.Forms.Label
		Me.Labelx = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.si_ranked_pb = New System.Windows.Forms.PictureBox
		Me.si_dedicated_pb = New System.Windows.Forms.PictureBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.si_players = New System.Windows.Forms.Label
		Me.si_map_size = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.PictureBox57 = New System.Windows.Forms.PictureBox
		Me.PictureBox58 = New System.Windows.Forms.PictureBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.si_pure_pb = New System.Windows.Forms.PictureBox
		Me.Label26 = New System.Windows.Forms.Label
		Me.si_version = New System.Windows.Forms.Label
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.PictureBox48 = New System.Windows.Forms.PictureBox
		Me.found_number = New System.Windows.Forms.Label
		Me.si_ping = New System.Windows.Forms.Label
		Me.map_name = New System.Windows.Forms.Label
		Me.si_name = New System.Windows.Forms.Label
		Me.PictureBox52 = New System.Windows.Forms.PictureBox
		Me.PictureBox53 = New System.Windows.Forms.PictureBox
		Me.PictureBox54 = New System.Windows.Forms.PictureBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.arrows = New System.Windows.Forms.ImageList(Me.components)
		Me.menu_bar = New System.Windows.Forms.PictureBox
		Me.dialog_panel = New System.Windows.Forms.Panel
		Me.dialog_title = New System.Windows.Forms.Label
		Me.mb_button_2 = New System.Windows.Forms.Button
		Me.mb_button_1 = New System.Windows.Forms.Button
		Me.dialog_text = New System.Windows.Forms.Label
		Me.help_app = New System.Windows.Forms.PictureBox
		Me.help_panel = New System.Windows.Forms.Panel
		Me.help_title = New System.Windows.Forms.Label
		Me.help_panel_close = New System.Windows.Forms.Button
		Me.help_panel_text = New System.Windows.Forms.Label
		Me.dialog3_panel = New System.Windows.Forms.Panel
		Me.mb3_button_2 = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.dialog3_title = New System.Windows.Forms.Label
		Me.mb_button_3 = New System.Windows.Forms.Button
		Me.mb3_button_1 = New System.Windows.Forms.Button
		Me.dialog3_text = New System.Windows.Forms.Label
		Me.Panel4 = New System.Windows.Forms.Panel
		Me.PictureBox74 = New System.Windows.Forms.PictureBox
		Me.server_password = New ZBobb.AlphaBlendTextBox
		Me.PictureBox75 = New System.Windows.Forms.PictureBox
		Me.PictureBox76 = New System.Windows.Forms.PictureBox
		Me.PictureBox77 = New System.Windows.Forms.PictureBox
		Me.pw_cancel = New System.Windows.Forms.Button
		Me.pw_ok = New System.Windows.Forms.Button
		Me.password_panel_text = New System.Windows.Forms.Label
		Me.pw_panel = New System.Windows.Forms.Panel
		Me.password_title = New System.Windows.Forms.Label
		Me.pw_help = New System.Windows.Forms.Button
		Me.launch_boards = New System.Windows.Forms.PictureBox
		Me.mods_and_maps_panel.SuspendLayout()
		Me.combo_panel_old.SuspendLayout()
		Me.filters_panel.SuspendLayout()
		Me.launch_options_panel.SuspendLayout()
		Me.main_panel.SuspendLayout()
		Me.combo_panel.SuspendLayout()
		Me.search_text_panel.SuspendLayout()
		Me.server_found_panel.SuspendLayout()
		Me.Panel5.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.dialog_panel.SuspendLayout()
		Me.help_panel.SuspendLayout()
		Me.dialog3_panel.SuspendLayout()
		Me.Panel4.SuspendLayout()
		Me.pw_panel.SuspendLayout()
		Me.SuspendLayout()
		'
		'ranked_p
		'
		Me.ranked_p.Cursor = System.Windows.Forms.Cursors.Hand
		Me.ranked_p.Image = CType(resources.GetObject("ranked_p.Image"), System.Drawing.Image)
		Me.ranked_p.Location = New System.Drawing.Point(80, 24)
		Me.ranked_p.Name = "ranked_p"
		Me.ranked_p.Size = New System.Drawing.Size(16, 16)
		Me.ranked_p.TabIndex = 254
		Me.ranked_p.TabStop = False
		Me.ranked_p.Tag = "e"
		'
		'm_mapsize
		'
		Me.m_mapsize.BackColor = System.Drawing.Color.Transparent
		Me.m_mapsize.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_mapsize.ForeColor = System.Drawing.Color.White
		Me.m_mapsize.Location = New System.Drawing.Point(224, 24)
		Me.m_mapsize.Name = "m_mapsize"
		Me.m_mapsize.Size = New System.Drawing.Size(56, 15)
		Me.m_mapsize.TabIndex = 248
		Me.m_mapsize.Text = "Map Size"
		Me.m_mapsize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'mods_and_maps_panel
		'
		Me.mods_and_maps_panel.BackColor = System.Drawing.Color.Transparent
		Me.mods_and_maps_panel.Controls.Add(Me.select_map)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox16)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox17)
		Me.mods_and_maps_panel.Controls.Add(Me.selected_map)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox18)
		Me.mods_and_maps_panel.Controls.Add(Me.m_map)
		Me.mods_and_maps_panel.Controls.Add(Me.select_mod)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox9)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox8)
		Me.mods_and_maps_panel.Controls.Add(Me.selected_mod)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox7)
		Me.mods_and_maps_panel.Controls.Add(Me.m_mod)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox5)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox15)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox13)
		Me.mods_and_maps_panel.Controls.Add(Me.PictureBox6)
		Me.mods_and_maps_panel.Controls.Add(Me.Label10)
		Me.mods_and_maps_panel.Location = New System.Drawing.Point(0, 0)
		Me.mods_and_maps_panel.Name = "mods_and_maps_panel"
		Me.mods_and_maps_panel.Size = New System.Drawing.Size(372, 58)
		Me.mods_and_maps_panel.TabIndex = 159
		'
		'select_map
		'
		Me.select_map.Cursor = System.Windows.Forms.Cursors.Hand
		Me.select_map.Image = CType(resources.GetObject("select_map.Image"), System.Drawing.Image)
		Me.select_map.Location = New System.Drawing.Point(336, 22)
		Me.select_map.Name = "select_map"
		Me.select_map.Size = New System.Drawing.Size(19, 19)
		Me.select_map.TabIndex = 253
		Me.select_map.TabStop = False
		'
		'PictureBox16
		'
		Me.PictureBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox16.Location = New System.Drawing.Point(178, 23)
		Me.PictureBox16.Name = "PictureBox16"
		Me.PictureBox16.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox16.TabIndex = 252
		Me.PictureBox16.TabStop = False
		'
		'PictureBox17
		'
		Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox17.Location = New System.Drawing.Point(179, 40)
		Me.PictureBox17.Name = "PictureBox17"
		Me.PictureBox17.Size = New System.Drawing.Size(157, 1)
		Me.PictureBox17.TabIndex = 251
		Me.PictureBox17.TabStop = False
		'
		'selected_map
		'
		Me.selected_map.Cursor = System.Windows.Forms.Cursors.Hand
		Me.selected_map.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.selected_map.ForeColor = System.Drawing.Color.White
		Me.selected_map.Location = New System.Drawing.Point(180, 24)
		Me.selected_map.Name = "selected_map"
		Me.selected_map.Size = New System.Drawing.Size(158, 15)
		Me.selected_map.TabIndex = 250
		Me.selected_map.Text = "All"
		Me.selected_map.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox18
		'
		Me.PictureBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox18.Location = New System.Drawing.Point(179, 22)
		Me.PictureBox18.Name = "PictureBox18"
		Me.PictureBox18.Size = New System.Drawing.Size(157, 1)
		Me.PictureBox18.TabIndex = 249
		Me.PictureBox18.TabStop = False
		'
		'm_map
		'
		Me.m_map.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_map.ForeColor = System.Drawing.Color.White
		Me.m_map.Location = New System.Drawing.Point(145, 25)
		Me.m_map.Name = "m_map"
		Me.m_map.Size = New System.Drawing.Size(32, 15)
		Me.m_map.TabIndex = 248
		Me.m_map.Text = "Map"
		Me.m_map.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'select_mod
		'
		Me.select_mod.BackColor = System.Drawing.Color.Transparent
		Me.select_mod.Cursor = System.Windows.Forms.Cursors.Hand
		Me.select_mod.Image = CType(resources.GetObject("select_mod.Image"), System.Drawing.Image)
		Me.select_mod.Location = New System.Drawing.Point(117, 22)
		Me.select_mod.Name = "select_mod"
		Me.select_mod.Size = New System.Drawing.Size(19, 19)
		Me.select_mod.TabIndex = 247
		Me.select_mod.TabStop = False
		'
		'PictureBox9
		'
		Me.PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox9.Location = New System.Drawing.Point(48, 23)
		Me.PictureBox9.Name = "PictureBox9"
		Me.PictureBox9.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox9.TabIndex = 246
		Me.PictureBox9.TabStop = False
		'
		'PictureBox8
		'
		Me.PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox8.Location = New System.Drawing.Point(49, 40)
		Me.PictureBox8.Name = "PictureBox8"
		Me.PictureBox8.Size = New System.Drawing.Size(68, 1)
		Me.PictureBox8.TabIndex = 245
		Me.PictureBox8.TabStop = False
		'
		'selected_mod
		'
		Me.selected_mod.BackColor = System.Drawing.Color.Transparent
		Me.selected_mod.Cursor = System.Windows.Forms.Cursors.Hand
		Me.selected_mod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.selected_mod.ForeColor = System.Drawing.Color.White
		Me.selected_mod.Location = New System.Drawing.Point(50, 24)
		Me.selected_mod.Name = "selected_mod"
		Me.selected_mod.Size = New System.Drawing.Size(69, 15)
		Me.selected_mod.TabIndex = 244
		Me.selected_mod.Text = "All"
		Me.selected_mod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox7
		'
		Me.PictureBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox7.Location = New System.Drawing.Point(49, 22)
		Me.PictureBox7.Name = "PictureBox7"
		Me.PictureBox7.Size = New System.Drawing.Size(68, 1)
		Me.PictureBox7.TabIndex = 243
		Me.PictureBox7.TabStop = False
		'
		'm_mod
		'
		Me.m_mod.BackColor = System.Drawing.Color.Transparent
		Me.m_mod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_mod.ForeColor = System.Drawing.Color.White
		Me.m_mod.Location = New System.Drawing.Point(16, 24)
		Me.m_mod.Name = "m_mod"
		Me.m_mod.Size = New System.Drawing.Size(32, 15)
		Me.m_mod.TabIndex = 242
		Me.m_mod.Text = "Mod"
		Me.m_mod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox5
		'
		Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox5.Location = New System.Drawing.Point(370, 1)
		Me.PictureBox5.Name = "PictureBox5"
		Me.PictureBox5.Size = New System.Drawing.Size(1, 55)
		Me.PictureBox5.TabIndex = 241
		Me.PictureBox5.TabStop = False
		'
		'PictureBox15
		'
		Me.PictureBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox15.Location = New System.Drawing.Point(1, 0)
		Me.PictureBox15.Name = "PictureBox15"
		Me.PictureBox15.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox15.TabIndex = 238
		Me.PictureBox15.TabStop = False
		'
		'PictureBox13
		'
		Me.PictureBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox13.Location = New System.Drawing.Point(0, 1)
		Me.PictureBox13.Name = "PictureBox13"
		Me.PictureBox13.Size = New System.Drawing.Size(1, 55)
		Me.PictureBox13.TabIndex = 240
		Me.PictureBox13.TabStop = False
		'
		'PictureBox6
		'
		Me.PictureBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox6.Location = New System.Drawing.Point(1, 56)
		Me.PictureBox6.Name = "PictureBox6"
		Me.PictureBox6.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox6.TabIndex = 240
		Me.PictureBox6.TabStop = False
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.Label10.Location = New System.Drawing.Point(2, 2)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(102, 16)
		Me.Label10.TabIndex = 237
		Me.Label10.Text = " Mods And Maps"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'combo_panel_old
		'
		Me.combo_panel_old.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.combo_panel_old.Controls.Add(Me.combo_list)
		Me.combo_panel_old.Controls.Add(Me.PictureBox10)
		Me.combo_panel_old.Controls.Add(Me.PictureBox11)
		Me.combo_panel_old.Controls.Add(Me.PictureBox12)
		Me.combo_panel_old.Location = New System.Drawing.Point(224, 56)
		Me.combo_panel_old.Name = "combo_panel_old"
		Me.combo_panel_old.Size = New System.Drawing.Size(24, 8)
		Me.combo_panel_old.TabIndex = 160
		Me.combo_panel_old.Visible = False
		'
		'combo_list
		'
		Me.combo_list.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.combo_list.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.combo_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
		Me.combo_list.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.combo_list.ForeColor = System.Drawing.Color.White
		Me.combo_list.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
		Me.combo_list.Location = New System.Drawing.Point(2, 0)
		Me.combo_list.MultiSelect = False
		Me.combo_list.Name = "combo_list"
		Me.combo_list.Scrollable = False
		Me.combo_list.Size = New System.Drawing.Size(198, 98)
		Me.combo_list.TabIndex = 244
		Me.combo_list.View = System.Windows.Forms.View.Details
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Width = 200
		'
		'PictureBox10
		'
		Me.PictureBox10.Anchor = ((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.PictureBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox10.Location = New System.Drawing.Point(1, 7)
		Me.PictureBox10.Name = "PictureBox10"
		Me.PictureBox10.Size = New System.Drawing.Size(22, 1)
		Me.PictureBox10.TabIndex = 247
		Me.PictureBox10.TabStop = False
		'
		'PictureBox11
		'
		Me.PictureBox11.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left)
		Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox11.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox11.Name = "PictureBox11"
		Me.PictureBox11.Size = New System.Drawing.Size(1, 7)
		Me.PictureBox11.TabIndex = 245
		Me.PictureBox11.TabStop = False
		'
		'PictureBox12
		'
		Me.PictureBox12.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox12.Location = New System.Drawing.Point(23, 0)
		Me.PictureBox12.Name = "PictureBox12"
		Me.PictureBox12.Size = New System.Drawing.Size(1, 7)
		Me.PictureBox12.TabIndex = 246
		Me.PictureBox12.TabStop = False
		'
		'm_ranked
		'
		Me.m_ranked.BackColor = System.Drawing.Color.Transparent
		Me.m_ranked.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_ranked.ForeColor = System.Drawing.Color.White
		Me.m_ranked.Location = New System.Drawing.Point(16, 24)
		Me.m_ranked.Name = "m_ranked"
		Me.m_ranked.Size = New System.Drawing.Size(56, 15)
		Me.m_ranked.TabIndex = 254
		Me.m_ranked.Text = "Ranked"
		Me.m_ranked.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'filters_panel
		'
		Me.filters_panel.BackColor = System.Drawing.Color.Transparent
		Me.filters_panel.Controls.Add(Me.PictureBox22)
		Me.filters_panel.Controls.Add(Me.open_spots)
		Me.filters_panel.Controls.Add(Me.m_openspots)
		Me.filters_panel.Controls.Add(Me.openspots_tb)
		Me.filters_panel.Controls.Add(Me.select_map_size)
		Me.filters_panel.Controls.Add(Me.PictureBox2)
		Me.filters_panel.Controls.Add(Me.PictureBox3)
		Me.filters_panel.Controls.Add(Me.map_size)
		Me.filters_panel.Controls.Add(Me.PictureBox4)
		Me.filters_panel.Controls.Add(Me.min_players)
		Me.filters_panel.Controls.Add(Me.m_minplayers)
		Me.filters_panel.Controls.Add(Me.unlocks_p)
		Me.filters_panel.Controls.Add(Me.punkbuster_p)
		Me.filters_panel.Controls.Add(Me.voip_p)
		Me.filters_panel.Controls.Add(Me.m_voip)
		Me.filters_panel.Controls.Add(Me.m_pb)
		Me.filters_panel.Controls.Add(Me.m_unlocks)
		Me.filters_panel.Controls.Add(Me.PictureBox27)
		Me.filters_panel.Controls.Add(Me.PictureBox28)
		Me.filters_panel.Controls.Add(Me.PictureBox29)
		Me.filters_panel.Controls.Add(Me.Label18)
		Me.filters_panel.Controls.Add(Me.ranked_p)
		Me.filters_panel.Controls.Add(Me.m_ranked)
		Me.filters_panel.Controls.Add(Me.m_mapsize)
		Me.filters_panel.Controls.Add(Me.numplayers_tb)
		Me.filters_panel.Controls.Add(Me.combo_panel_old)
		Me.filters_panel.Location = New System.Drawing.Point(0, 71)
		Me.filters_panel.Name = "filters_panel"
		Me.filters_panel.Size = New System.Drawing.Size(372, 130)
		Me.filters_panel.TabIndex = 255
		'
		'PictureBox22
		'
		Me.PictureBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox22.Location = New System.Drawing.Point(1, 128)
		Me.PictureBox22.Name = "PictureBox22"
		Me.PictureBox22.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox22.TabIndex = 273
		Me.PictureBox22.TabStop = False
		'
		'open_spots
		'
		Me.open_spots.BackColor = System.Drawing.Color.Transparent
		Me.open_spots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.open_spots.ForeColor = System.Drawing.Color.White
		Me.open_spots.Location = New System.Drawing.Point(152, 96)
		Me.open_spots.Name = "open_spots"
		Me.open_spots.Size = New System.Drawing.Size(20, 15)
		Me.open_spots.TabIndex = 272
		Me.open_spots.Text = "1"
		Me.open_spots.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'm_openspots
		'
		Me.m_openspots.BackColor = System.Drawing.Color.Transparent
		Me.m_openspots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_openspots.ForeColor = System.Drawing.Color.White
		Me.m_openspots.Location = New System.Drawing.Point(16, 96)
		Me.m_openspots.Name = "m_openspots"
		Me.m_openspots.Size = New System.Drawing.Size(128, 15)
		Me.m_openspots.TabIndex = 271
		Me.m_openspots.Text = "Minimum Open Spots"
		Me.m_openspots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'openspots_tb
		'
		Me.openspots_tb.BarBorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.openspots_tb.BarColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.openspots_tb.BarOrientation = GradientControls.Orientations.horizontal
		Me.openspots_tb.ControlCornerStyle = GradientControls.CornerStyles.control
		Me.openspots_tb.Location = New System.Drawing.Point(192, 96)
		Me.openspots_tb.Maximum = 12
		Me.openspots_tb.MaximumValueSide = GradientControls.Poles.two
		Me.openspots_tb.Minimum = 1
		Me.openspots_tb.Name = "openspots_tb"
		Me.openspots_tb.Size = New System.Drawing.Size(161, 16)
		Me.openspots_tb.TabIndex = 270
		Me.openspots_tb.TrackerBorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.openspots_tb.TrackerColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.openspots_tb.TrackerSize = 16
		Me.openspots_tb.Value = 1
		'
		'select_map_size
		'
		Me.select_map_size.BackColor = System.Drawing.Color.Transparent
		Me.select_map_size.Cursor = System.Windows.Forms.Cursors.Hand
		Me.select_map_size.Image = CType(resources.GetObject("select_map_size.Image"), System.Drawing.Image)
		Me.select_map_size.Location = New System.Drawing.Point(336, 22)
		Me.select_map_size.Name = "select_map_size"
		Me.select_map_size.Size = New System.Drawing.Size(19, 19)
		Me.select_map_size.TabIndex = 269
		Me.select_map_size.TabStop = False
		'
		'PictureBox2
		'
		Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox2.Location = New System.Drawing.Point(301, 23)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox2.TabIndex = 268
		Me.PictureBox2.TabStop = False
		'
		'PictureBox3
		'
		Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox3.Location = New System.Drawing.Point(302, 40)
		Me.PictureBox3.Name = "PictureBox3"
		Me.PictureBox3.Size = New System.Drawing.Size(44, 1)
		Me.PictureBox3.TabIndex = 267
		Me.PictureBox3.TabStop = False
		'
		'map_size
		'
		Me.map_size.BackColor = System.Drawing.Color.Transparent
		Me.map_size.Cursor = System.Windows.Forms.Cursors.Hand
		Me.map_size.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.map_size.ForeColor = System.Drawing.Color.White
		Me.map_size.Location = New System.Drawing.Point(303, 24)
		Me.map_size.Name = "map_size"
		Me.map_size.Size = New System.Drawing.Size(35, 15)
		Me.map_size.TabIndex = 266
		Me.map_size.Text = "All"
		Me.map_size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox4
		'
		Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox4.Location = New System.Drawing.Point(302, 22)
		Me.PictureBox4.Name = "PictureBox4"
		Me.PictureBox4.Size = New System.Drawing.Size(34, 1)
		Me.PictureBox4.TabIndex = 265
		Me.PictureBox4.TabStop = False
		'
		'min_players
		'
		Me.min_players.BackColor = System.Drawing.Color.Transparent
		Me.min_players.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.min_players.ForeColor = System.Drawing.Color.White
		Me.min_players.Location = New System.Drawing.Point(152, 72)
		Me.min_players.Name = "min_players"
		Me.min_players.Size = New System.Drawing.Size(20, 15)
		Me.min_players.TabIndex = 262
		Me.min_players.Text = "0"
		Me.min_players.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'm_minplayers
		'
		Me.m_minplayers.BackColor = System.Drawing.Color.Transparent
		Me.m_minplayers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_minplayers.ForeColor = System.Drawing.Color.White
		Me.m_minplayers.Location = New System.Drawing.Point(16, 72)
		Me.m_minplayers.Name = "m_minplayers"
		Me.m_minplayers.Size = New System.Drawing.Size(104, 15)
		Me.m_minplayers.TabIndex = 261
		Me.m_minplayers.Text = "Minimum Players"
		Me.m_minplayers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'unlocks_p
		'
		Me.unlocks_p.Cursor = System.Windows.Forms.Cursors.Hand
		Me.unlocks_p.Image = CType(resources.GetObject("unlocks_p.Image"), System.Drawing.Image)
		Me.unlocks_p.Location = New System.Drawing.Point(192, 48)
		Me.unlocks_p.Name = "unlocks_p"
		Me.unlocks_p.Size = New System.Drawing.Size(16, 16)
		Me.unlocks_p.TabIndex = 260
		Me.unlocks_p.TabStop = False
		Me.unlocks_p.Tag = "e"
		'
		'punkbuster_p
		'
		Me.punkbuster_p.Cursor = System.Windows.Forms.Cursors.Hand
		Me.punkbuster_p.Image = CType(resources.GetObject("punkbuster_p.Image"), System.Drawing.Image)
		Me.punkbuster_p.Location = New System.Drawing.Point(192, 24)
		Me.punkbuster_p.Name = "punkbuster_p"
		Me.punkbuster_p.Size = New System.Drawing.Size(16, 16)
		Me.punkbuster_p.TabIndex = 259
		Me.punkbuster_p.TabStop = False
		Me.punkbuster_p.Tag = "e"
		'
		'voip_p
		'
		Me.voip_p.Cursor = System.Windows.Forms.Cursors.Hand
		Me.voip_p.Image = CType(resources.GetObject("voip_p.Image"), System.Drawing.Image)
		Me.voip_p.Location = New System.Drawing.Point(80, 48)
		Me.voip_p.Name = "voip_p"
		Me.voip_p.Size = New System.Drawing.Size(16, 16)
		Me.voip_p.TabIndex = 258
		Me.voip_p.TabStop = False
		Me.voip_p.Tag = "e"
		'
		'm_voip
		'
		Me.m_voip.BackColor = System.Drawing.Color.Transparent
		Me.m_voip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_voip.ForeColor = System.Drawing.Color.White
		Me.m_voip.Location = New System.Drawing.Point(16, 48)
		Me.m_voip.Name = "m_voip"
		Me.m_voip.Size = New System.Drawing.Size(40, 15)
		Me.m_voip.TabIndex = 257
		Me.m_voip.Text = "VOIP"
		Me.m_voip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'm_pb
		'
		Me.m_pb.BackColor = System.Drawing.Color.Transparent
		Me.m_pb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_pb.ForeColor = System.Drawing.Color.White
		Me.m_pb.Location = New System.Drawing.Point(112, 24)
		Me.m_pb.Name = "m_pb"
		Me.m_pb.Size = New System.Drawing.Size(72, 15)
		Me.m_pb.TabIndex = 256
		Me.m_pb.Text = "Punkbuster"
		Me.m_pb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'm_unlocks
		'
		Me.m_unlocks.BackColor = System.Drawing.Color.Transparent
		Me.m_unlocks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_unlocks.ForeColor = System.Drawing.Color.White
		Me.m_unlocks.Location = New System.Drawing.Point(112, 48)
		Me.m_unlocks.Name = "m_unlocks"
		Me.m_unlocks.Size = New System.Drawing.Size(56, 15)
		Me.m_unlocks.TabIndex = 255
		Me.m_unlocks.Text = "Unlocks"
		Me.m_unlocks.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox27
		'
		Me.PictureBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox27.Location = New System.Drawing.Point(370, 1)
		Me.PictureBox27.Name = "PictureBox27"
		Me.PictureBox27.Size = New System.Drawing.Size(1, 127)
		Me.PictureBox27.TabIndex = 241
		Me.PictureBox27.TabStop = False
		'
		'PictureBox28
		'
		Me.PictureBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox28.Location = New System.Drawing.Point(1, 0)
		Me.PictureBox28.Name = "PictureBox28"
		Me.PictureBox28.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox28.TabIndex = 238
		Me.PictureBox28.TabStop = False
		'
		'PictureBox29
		'
		Me.PictureBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox29.Location = New System.Drawing.Point(0, 1)
		Me.PictureBox29.Name = "PictureBox29"
		Me.PictureBox29.Size = New System.Drawing.Size(1, 127)
		Me.PictureBox29.TabIndex = 240
		Me.PictureBox29.TabStop = False
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.Label18.Location = New System.Drawing.Point(2, 2)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(102, 16)
		Me.Label18.TabIndex = 237
		Me.Label18.Text = " Filters"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'numplayers_tb
		'
		Me.numplayers_tb.BarBorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.numplayers_tb.BarColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(50, Byte), Integer))
		Me.numplayers_tb.BarOrientation = GradientControls.Orientations.horizontal
		Me.numplayers_tb.ControlCornerStyle = GradientControls.CornerStyles.control
		Me.numplayers_tb.Location = New System.Drawing.Point(192, 72)
		Me.numplayers_tb.Maximum = 64
		Me.numplayers_tb.MaximumValueSide = GradientControls.Poles.two
		Me.numplayers_tb.Minimum = 0
		Me.numplayers_tb.Name = "numplayers_tb"
		Me.numplayers_tb.Size = New System.Drawing.Size(161, 16)
		Me.numplayers_tb.TabIndex = 256
		Me.numplayers_tb.TrackerBorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.numplayers_tb.TrackerColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.numplayers_tb.TrackerSize = 16
		Me.numplayers_tb.Value = 0
		'
		'launch_options_panel
		'
		Me.launch_options_panel.BackColor = System.Drawing.Color.Transparent
		Me.launch_options_panel.Controls.Add(Me.m_close_on_launch)
		Me.launch_options_panel.Controls.Add(Me.close_on_launch)
		Me.launch_options_panel.Controls.Add(Me.bf2_paramaters)
		Me.launch_options_panel.Controls.Add(Me.bf2_password)
		Me.launch_options_panel.Controls.Add(Me.PictureBox41)
		Me.launch_options_panel.Controls.Add(Me.PictureBox40)
		Me.launch_options_panel.Controls.Add(Me.PictureBox39)
		Me.launch_options_panel.Controls.Add(Me.PictureBox38)
		Me.launch_options_panel.Controls.Add(Me.m_launch_params)
		Me.launch_options_panel.Controls.Add(Me.PictureBox33)
		Me.launch_options_panel.Controls.Add(Me.PictureBox32)
		Me.launch_options_panel.Controls.Add(Me.PictureBox31)
		Me.launch_options_panel.Controls.Add(Me.PictureBox30)
		Me.launch_options_panel.Controls.Add(Me.PictureBox26)
		Me.launch_options_panel.Controls.Add(Me.PictureBox25)
		Me.launch_options_panel.Controls.Add(Me.PictureBox24)
		Me.launch_options_panel.Controls.Add(Me.PictureBox23)
		Me.launch_options_panel.Controls.Add(Me.m_password)
		Me.launch_options_panel.Controls.Add(Me.m_username)
		Me.launch_options_panel.Controls.Add(Me.PictureBox34)
		Me.launch_options_panel.Controls.Add(Me.PictureBox35)
		Me.launch_options_panel.Controls.Add(Me.PictureBox36)
		Me.launch_options_panel.Controls.Add(Me.PictureBox37)
		Me.launch_options_panel.Controls.Add(Me.Label24)
		Me.launch_options_panel.Controls.Add(Me.bf2_username)
		Me.launch_options_panel.Location = New System.Drawing.Point(0, 214)
		Me.launch_options_panel.Name = "launch_options_panel"
		Me.launch_options_panel.Size = New System.Drawing.Size(372, 124)
		Me.launch_options_panel.TabIndex = 256
		'
		'm_close_on_launch
		'
		Me.m_close_on_launch.BackColor = System.Drawing.Color.Transparent
		Me.m_close_on_launch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_close_on_launch.ForeColor = System.Drawing.Color.White
		Me.m_close_on_launch.Location = New System.Drawing.Point(16, 88)
		Me.m_close_on_launch.Name = "m_close_on_launch"
		Me.m_close_on_launch.Size = New System.Drawing.Size(158, 15)
		Me.m_close_on_launch.TabIndex = 278
		Me.m_close_on_launch.Text = "Close Browser On Launch"
		Me.m_close_on_launch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'close_on_launch
		'
		Me.close_on_launch.Cursor = System.Windows.Forms.Cursors.Hand
		Me.close_on_launch.Image = CType(resources.GetObject("close_on_launch.Image"), System.Drawing.Image)
		Me.close_on_launch.Location = New System.Drawing.Point(179, 88)
		Me.close_on_launch.Name = "close_on_launch"
		Me.close_on_launch.Size = New System.Drawing.Size(16, 16)
		Me.close_on_launch.TabIndex = 277
		Me.close_on_launch.TabStop = False
		Me.close_on_launch.Tag = "n"
		'
		'bf2_paramaters
		'
		Me.bf2_paramaters.BackAlpha = 10
		Me.bf2_paramaters.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.bf2_paramaters.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.bf2_paramaters.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bf2_paramaters.ForeColor = System.Drawing.Color.White
		Me.bf2_paramaters.Location = New System.Drawing.Point(144, 56)
		Me.bf2_paramaters.Name = "bf2_paramaters"
		Me.bf2_paramaters.Size = New System.Drawing.Size(200, 14)
		Me.bf2_paramaters.TabIndex = 276
		Me.bf2_paramaters.Text = ""
		'
		'bf2_password
		'
		Me.bf2_password.BackAlpha = 10
		Me.bf2_password.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.bf2_password.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.bf2_password.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bf2_password.ForeColor = System.Drawing.Color.White
		Me.bf2_password.Location = New System.Drawing.Point(262, 24)
		Me.bf2_password.Name = "bf2_password"
		Me.bf2_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.bf2_password.Size = New System.Drawing.Size(84, 14)
		Me.bf2_password.TabIndex = 275
		Me.bf2_password.Text = ""
		'
		'PictureBox41
		'
		Me.PictureBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox41.Location = New System.Drawing.Point(138, 72)
		Me.PictureBox41.Name = "PictureBox41"
		Me.PictureBox41.Size = New System.Drawing.Size(214, 1)
		Me.PictureBox41.TabIndex = 262
		Me.PictureBox41.TabStop = False
		'
		'PictureBox40
		'
		Me.PictureBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox40.Location = New System.Drawing.Point(138, 54)
		Me.PictureBox40.Name = "PictureBox40"
		Me.PictureBox40.Size = New System.Drawing.Size(214, 1)
		Me.PictureBox40.TabIndex = 261
		Me.PictureBox40.TabStop = False
		'
		'PictureBox39
		'
		Me.PictureBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox39.Location = New System.Drawing.Point(352, 55)
		Me.PictureBox39.Name = "PictureBox39"
		Me.PictureBox39.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox39.TabIndex = 260
		Me.PictureBox39.TabStop = False
		'
		'PictureBox38
		'
		Me.PictureBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox38.Location = New System.Drawing.Point(137, 55)
		Me.PictureBox38.Name = "PictureBox38"
		Me.PictureBox38.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox38.TabIndex = 258
		Me.PictureBox38.TabStop = False
		'
		'm_launch_params
		'
		Me.m_launch_params.BackColor = System.Drawing.Color.Transparent
		Me.m_launch_params.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_launch_params.ForeColor = System.Drawing.Color.White
		Me.m_launch_params.Location = New System.Drawing.Point(16, 56)
		Me.m_launch_params.Name = "m_launch_params"
		Me.m_launch_params.Size = New System.Drawing.Size(120, 15)
		Me.m_launch_params.TabIndex = 257
		Me.m_launch_params.Text = "Launch Paramaters"
		Me.m_launch_params.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox33
		'
		Me.PictureBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox33.Location = New System.Drawing.Point(352, 23)
		Me.PictureBox33.Name = "PictureBox33"
		Me.PictureBox33.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox33.TabIndex = 256
		Me.PictureBox33.TabStop = False
		'
		'PictureBox32
		'
		Me.PictureBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox32.Location = New System.Drawing.Point(184, 23)
		Me.PictureBox32.Name = "PictureBox32"
		Me.PictureBox32.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox32.TabIndex = 255
		Me.PictureBox32.TabStop = False
		'
		'PictureBox31
		'
		Me.PictureBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox31.Location = New System.Drawing.Point(255, 23)
		Me.PictureBox31.Name = "PictureBox31"
		Me.PictureBox31.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox31.TabIndex = 254
		Me.PictureBox31.TabStop = False
		'
		'PictureBox30
		'
		Me.PictureBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox30.Location = New System.Drawing.Point(87, 23)
		Me.PictureBox30.Name = "PictureBox30"
		Me.PictureBox30.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox30.TabIndex = 253
		Me.PictureBox30.TabStop = False
		'
		'PictureBox26
		'
		Me.PictureBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox26.Location = New System.Drawing.Point(256, 40)
		Me.PictureBox26.Name = "PictureBox26"
		Me.PictureBox26.Size = New System.Drawing.Size(96, 1)
		Me.PictureBox26.TabIndex = 249
		Me.PictureBox26.TabStop = False
		'
		'PictureBox25
		'
		Me.PictureBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox25.Location = New System.Drawing.Point(256, 22)
		Me.PictureBox25.Name = "PictureBox25"
		Me.PictureBox25.Size = New System.Drawing.Size(96, 1)
		Me.PictureBox25.TabIndex = 248
		Me.PictureBox25.TabStop = False
		'
		'PictureBox24
		'
		Me.PictureBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox24.Location = New System.Drawing.Point(88, 40)
		Me.PictureBox24.Name = "PictureBox24"
		Me.PictureBox24.Size = New System.Drawing.Size(96, 1)
		Me.PictureBox24.TabIndex = 247
		Me.PictureBox24.TabStop = False
		'
		'PictureBox23
		'
		Me.PictureBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox23.Location = New System.Drawing.Point(88, 22)
		Me.PictureBox23.Name = "PictureBox23"
		Me.PictureBox23.Size = New System.Drawing.Size(96, 1)
		Me.PictureBox23.TabIndex = 246
		Me.PictureBox23.TabStop = False
		'
		'm_password
		'
		Me.m_password.BackColor = System.Drawing.Color.Transparent
		Me.m_password.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_password.ForeColor = System.Drawing.Color.White
		Me.m_password.Location = New System.Drawing.Point(192, 24)
		Me.m_password.Name = "m_password"
		Me.m_password.Size = New System.Drawing.Size(64, 15)
		Me.m_password.TabIndex = 243
		Me.m_password.Text = "Password"
		Me.m_password.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'm_username
		'
		Me.m_username.BackColor = System.Drawing.Color.Transparent
		Me.m_username.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m_username.ForeColor = System.Drawing.Color.White
		Me.m_username.Location = New System.Drawing.Point(16, 24)
		Me.m_username.Name = "m_username"
		Me.m_username.Size = New System.Drawing.Size(64, 15)
		Me.m_username.TabIndex = 242
		Me.m_username.Text = "Username"
		Me.m_username.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox34
		'
		Me.PictureBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox34.Location = New System.Drawing.Point(370, 1)
		Me.PictureBox34.Name = "PictureBox34"
		Me.PictureBox34.Size = New System.Drawing.Size(1, 118)
		Me.PictureBox34.TabIndex = 241
		Me.PictureBox34.TabStop = False
		'
		'PictureBox35
		'
		Me.PictureBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox35.Location = New System.Drawing.Point(1, 0)
		Me.PictureBox35.Name = "PictureBox35"
		Me.PictureBox35.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox35.TabIndex = 238
		Me.PictureBox35.TabStop = False
		'
		'PictureBox36
		'
		Me.PictureBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox36.Location = New System.Drawing.Point(0, 1)
		Me.PictureBox36.Name = "PictureBox36"
		Me.PictureBox36.Size = New System.Drawing.Size(1, 118)
		Me.PictureBox36.TabIndex = 240
		Me.PictureBox36.TabStop = False
		'
		'PictureBox37
		'
		Me.PictureBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox37.Location = New System.Drawing.Point(1, 119)
		Me.PictureBox37.Name = "PictureBox37"
		Me.PictureBox37.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox37.TabIndex = 240
		Me.PictureBox37.TabStop = False
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.Color.Transparent
		Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.Label24.Location = New System.Drawing.Point(2, 2)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(102, 16)
		Me.Label24.TabIndex = 237
		Me.Label24.Text = " Launch Options"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'bf2_username
		'
		Me.bf2_username.BackAlpha = 10
		Me.bf2_username.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.bf2_username.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.bf2_username.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bf2_username.ForeColor = System.Drawing.Color.White
		Me.bf2_username.Location = New System.Drawing.Point(93, 24)
		Me.bf2_username.Name = "bf2_username"
		Me.bf2_username.Size = New System.Drawing.Size(83, 14)
		Me.bf2_username.TabIndex = 274
		Me.bf2_username.Text = ""
		'
		'images
		'
		Me.images.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
		Me.images.ImageSize = New System.Drawing.Size(16, 16)
		Me.images.ImageStream = CType(resources.GetObject("images.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.images.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		'
		'PictureBox49
		'
		Me.PictureBox49.BackColor = System.Drawing.Color.Transparent
		Me.PictureBox49.Cursor = System.Windows.Forms.Cursors.Hand
		Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
		Me.PictureBox49.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox49.Name = "PictureBox49"
		Me.PictureBox49.Size = New System.Drawing.Size(4, 4)
		Me.PictureBox49.TabIndex = 288
		Me.PictureBox49.TabStop = False
		'
		'min_app
		'
		Me.min_app.BackColor = System.Drawing.Color.Transparent
		Me.min_app.Cursor = System.Windows.Forms.Cursors.Hand
		Me.min_app.Location = New System.Drawing.Point(367, 0)
		Me.min_app.Name = "min_app"
		Me.min_app.Size = New System.Drawing.Size(17, 21)
		Me.min_app.TabIndex = 291
		Me.min_app.TabStop = False
		'
		'close_app
		'
		Me.close_app.BackColor = System.Drawing.Color.Transparent
		Me.close_app.Cursor = System.Windows.Forms.Cursors.Hand
		Me.close_app.Location = New System.Drawing.Point(384, 0)
		Me.close_app.Name = "close_app"
		Me.close_app.Size = New System.Drawing.Size(19, 21)
		Me.close_app.TabIndex = 292
		Me.close_app.TabStop = False
		'
		'main_panel
		'
		Me.main_panel.BackColor = System.Drawing.Color.Transparent
		Me.main_panel.Controls.Add(Me.version_1)
		Me.main_panel.Controls.Add(Me.visit_homepage_1)
		Me.main_panel.Controls.Add(Me.combo_panel)
		Me.main_panel.Controls.Add(Me.search_text_panel)
		Me.main_panel.Controls.Add(Me.select_search)
		Me.main_panel.Controls.Add(Me.PictureBox69)
		Me.main_panel.Controls.Add(Me.PictureBox82)
		Me.main_panel.Controls.Add(Me.selected_search)
		Me.main_panel.Controls.Add(Me.PictureBox83)
		Me.main_panel.Controls.Add(Me.begin_button)
		Me.main_panel.Controls.Add(Me.mods_and_maps_panel)
		Me.main_panel.Controls.Add(Me.filters_panel)
		Me.main_panel.Controls.Add(Me.launch_options_panel)
		Me.main_panel.Location = New System.Drawing.Point(16, 34)
		Me.main_panel.Name = "main_panel"
		Me.main_panel.Size = New System.Drawing.Size(376, 422)
		Me.main_panel.TabIndex = 293
		'
		'version_1
		'
		Me.version_1.BackColor = System.Drawing.Color.Transparent
		Me.version_1.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.version_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.version_1.ForeColor = System.Drawing.Color.White
		Me.version_1.Location = New System.Drawing.Point(0, 399)
		Me.version_1.Name = "version_1"
		Me.version_1.Size = New System.Drawing.Size(66, 16)
		Me.version_1.TabIndex = 335
		Me.version_1.Text = "Version x"
		Me.version_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'visit_homepage_1
		'
		Me.visit_homepage_1.BackColor = System.Drawing.Color.Transparent
		Me.visit_homepage_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.visit_homepage_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.visit_homepage_1.ForeColor = System.Drawing.Color.White
		Me.visit_homepage_1.Location = New System.Drawing.Point(225, 399)
		Me.visit_homepage_1.Name = "visit_homepage_1"
		Me.visit_homepage_1.Size = New System.Drawing.Size(149, 15)
		Me.visit_homepage_1.TabIndex = 334
		Me.visit_homepage_1.Text = "www.serverfinder.example"
		Me.visit_homepage_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'combo_panel
		'
		Me.combo_panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.combo_panel.BackgroundImage = CType(resources.GetObject("combo_panel.BackgroundImage"), System.Drawing.Image)
		Me.combo_panel.Controls.Add(Me.option_1)
		Me.combo_panel.Controls.Add(Me.up_click)
		Me.combo_panel.Controls.Add(Me.down_click)
		Me.combo_panel.Controls.Add(Me.PictureBox19)
		Me.combo_panel.Controls.Add(Me.option_8)
		Me.combo_panel.Controls.Add(Me.option_2)
		Me.combo_panel.Controls.Add(Me.option_3)
		Me.combo_panel.Controls.Add(Me.option_4)
		Me.combo_panel.Controls.Add(Me.option_5)
		Me.combo_panel.Controls.Add(Me.option_6)
		Me.combo_panel.Controls.Add(Me.option_7)
		Me.combo_panel.Controls.Add(Me.PictureBox1)
		Me.combo_panel.Controls.Add(Me.PictureBox14)
		Me.combo_panel.Location = New System.Drawing.Point(29, 343)
		Me.combo_panel.Name = "combo_panel"
		Me.combo_panel.Size = New System.Drawing.Size(170, 5)
		Me.combo_panel.TabIndex = 296
		Me.combo_panel.Visible = False
		'
		'option_1
		'
		Me.option_1.BackColor = System.Drawing.Color.Transparent
		Me.option_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_1.ForeColor = System.Drawing.Color.White
		Me.option_1.Location = New System.Drawing.Point(2, 1)
		Me.option_1.Name = "option_1"
		Me.option_1.Size = New System.Drawing.Size(46, 15)
		Me.option_1.TabIndex = 248
		Me.option_1.Text = "1"
		Me.option_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'up_click
		'
		Me.up_click.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.up_click.BackColor = System.Drawing.Color.Transparent
		Me.up_click.Cursor = System.Windows.Forms.Cursors.Hand
		Me.up_click.Image = CType(resources.GetObject("up_click.Image"), System.Drawing.Image)
		Me.up_click.Location = New System.Drawing.Point(154, -16)
		Me.up_click.Name = "up_click"
		Me.up_click.Size = New System.Drawing.Size(11, 6)
		Me.up_click.TabIndex = 257
		Me.up_click.TabStop = False
		'
		'down_click
		'
		Me.down_click.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
		Me.down_click.BackColor = System.Drawing.Color.Transparent
		Me.down_click.Cursor = System.Windows.Forms.Cursors.Hand
		Me.down_click.Image = CType(resources.GetObject("down_click.Image"), System.Drawing.Image)
		Me.down_click.Location = New System.Drawing.Point(154, -6)
		Me.down_click.Name = "down_click"
		Me.down_click.Size = New System.Drawing.Size(11, 6)
		Me.down_click.TabIndex = 256
		Me.down_click.TabStop = False
		'
		'PictureBox19
		'
		Me.PictureBox19.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.PictureBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox19.Location = New System.Drawing.Point(169, 0)
		Me.PictureBox19.Name = "PictureBox19"
		Me.PictureBox19.Size = New System.Drawing.Size(1, 4)
		Me.PictureBox19.TabIndex = 246
		Me.PictureBox19.TabStop = False
		'
		'option_8
		'
		Me.option_8.BackColor = System.Drawing.Color.Transparent
		Me.option_8.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_8.ForeColor = System.Drawing.Color.White
		Me.option_8.Location = New System.Drawing.Point(2, 113)
		Me.option_8.Name = "option_8"
		Me.option_8.Size = New System.Drawing.Size(222, 15)
		Me.option_8.TabIndex = 255
		Me.option_8.Text = "8"
		Me.option_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'option_2
		'
		Me.option_2.BackColor = System.Drawing.Color.Transparent
		Me.option_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_2.ForeColor = System.Drawing.Color.White
		Me.option_2.Location = New System.Drawing.Point(2, 17)
		Me.option_2.Name = "option_2"
		Me.option_2.Size = New System.Drawing.Size(222, 15)
		Me.option_2.TabIndex = 254
		Me.option_2.Text = "2"
		Me.option_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'option_3
		'
		Me.option_3.BackColor = System.Drawing.Color.Transparent
		Me.option_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_3.ForeColor = System.Drawing.Color.White
		Me.option_3.Location = New System.Drawing.Point(2, 33)
		Me.option_3.Name = "option_3"
		Me.option_3.Size = New System.Drawing.Size(222, 15)
		Me.option_3.TabIndex = 253
		Me.option_3.Text = "3"
		Me.option_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'option_4
		'
		Me.option_4.BackColor = System.Drawing.Color.Transparent
		Me.option_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_4.ForeColor = System.Drawing.Color.White
		Me.option_4.Location = New System.Drawing.Point(2, 49)
		Me.option_4.Name = "option_4"
		Me.option_4.Size = New System.Drawing.Size(222, 15)
		Me.option_4.TabIndex = 252
		Me.option_4.Text = "4"
		Me.option_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'option_5
		'
		Me.option_5.BackColor = System.Drawing.Color.Transparent
		Me.option_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_5.ForeColor = System.Drawing.Color.White
		Me.option_5.Location = New System.Drawing.Point(2, 65)
		Me.option_5.Name = "option_5"
		Me.option_5.Size = New System.Drawing.Size(222, 15)
		Me.option_5.TabIndex = 251
		Me.option_5.Text = "5"
		Me.option_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'option_6
		'
		Me.option_6.BackColor = System.Drawing.Color.Transparent
		Me.option_6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_6.ForeColor = System.Drawing.Color.White
		Me.option_6.Location = New System.Drawing.Point(2, 81)
		Me.option_6.Name = "option_6"
		Me.option_6.Size = New System.Drawing.Size(222, 15)
		Me.option_6.TabIndex = 250
		Me.option_6.Text = "6"
		Me.option_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'option_7
		'
		Me.option_7.BackColor = System.Drawing.Color.Transparent
		Me.option_7.Cursor = System.Windows.Forms.Cursors.Hand
		Me.option_7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.option_7.ForeColor = System.Drawing.Color.White
		Me.option_7.Location = New System.Drawing.Point(2, 97)
		Me.option_7.Name = "option_7"
		Me.option_7.Size = New System.Drawing.Size(222, 15)
		Me.option_7.TabIndex = 249
		Me.option_7.Text = "7"
		Me.option_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox1
		'
		Me.PictureBox1.Anchor = ((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox1.Location = New System.Drawing.Point(1, 4)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(168, 1)
		Me.PictureBox1.TabIndex = 247
		Me.PictureBox1.TabStop = False
		'
		'PictureBox14
		'
		Me.PictureBox14.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left)
		Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox14.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox14.Name = "PictureBox14"
		Me.PictureBox14.Size = New System.Drawing.Size(1, 4)
		Me.PictureBox14.TabIndex = 245
		Me.PictureBox14.TabStop = False
		'
		'search_text_panel
		'
		Me.search_text_panel.Controls.Add(Me.PictureBox20)
		Me.search_text_panel.Controls.Add(Me.PictureBox21)
		Me.search_text_panel.Controls.Add(Me.PictureBox42)
		Me.search_text_panel.Controls.Add(Me.PictureBox43)
		Me.search_text_panel.Controls.Add(Me.search_text)
		Me.search_text_panel.Location = New System.Drawing.Point(223, 348)
		Me.search_text_panel.Name = "search_text_panel"
		Me.search_text_panel.Size = New System.Drawing.Size(152, 29)
		Me.search_text_panel.TabIndex = 294
		Me.search_text_panel.Visible = False
		'
		'PictureBox20
		'
		Me.PictureBox20.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.PictureBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox20.Location = New System.Drawing.Point(147, 6)
		Me.PictureBox20.Name = "PictureBox20"
		Me.PictureBox20.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox20.TabIndex = 278
		Me.PictureBox20.TabStop = False
		'
		'PictureBox21
		'
		Me.PictureBox21.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left)
		Me.PictureBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox21.Location = New System.Drawing.Point(4, 6)
		Me.PictureBox21.Name = "PictureBox21"
		Me.PictureBox21.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox21.TabIndex = 277
		Me.PictureBox21.TabStop = False
		'
		'PictureBox42
		'
		Me.PictureBox42.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.PictureBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox42.Location = New System.Drawing.Point(5, 23)
		Me.PictureBox42.Name = "PictureBox42"
		Me.PictureBox42.Size = New System.Drawing.Size(142, 1)
		Me.PictureBox42.TabIndex = 276
		Me.PictureBox42.TabStop = False
		'
		'PictureBox43
		'
		Me.PictureBox43.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.PictureBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox43.Location = New System.Drawing.Point(5, 5)
		Me.PictureBox43.Name = "PictureBox43"
		Me.PictureBox43.Size = New System.Drawing.Size(142, 1)
		Me.PictureBox43.TabIndex = 275
		Me.PictureBox43.TabStop = False
		'
		'search_text
		'
		Me.search_text.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right)
		Me.search_text.BackAlpha = 10
		Me.search_text.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.search_text.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.search_text.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.search_text.ForeColor = System.Drawing.Color.White
		Me.search_text.Location = New System.Drawing.Point(10, 7)
		Me.search_text.Name = "search_text"
		Me.search_text.Size = New System.Drawing.Size(129, 14)
		Me.search_text.TabIndex = 279
		Me.search_text.Text = ""
		'
		'select_search
		'
		Me.select_search.Cursor = System.Windows.Forms.Cursors.Hand
		Me.select_search.Image = CType(resources.GetObject("select_search.Image"), System.Drawing.Image)
		Me.select_search.Location = New System.Drawing.Point(196, 353)
		Me.select_search.Name = "select_search"
		Me.select_search.Size = New System.Drawing.Size(19, 19)
		Me.select_search.TabIndex = 293
		Me.select_search.TabStop = False
		'
		'PictureBox69
		'
		Me.PictureBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox69.Location = New System.Drawing.Point(66, 354)
		Me.PictureBox69.Name = "PictureBox69"
		Me.PictureBox69.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox69.TabIndex = 292
		Me.PictureBox69.TabStop = False
		'
		'PictureBox82
		'
		Me.PictureBox82.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox82.Location = New System.Drawing.Point(67, 371)
		Me.PictureBox82.Name = "PictureBox82"
		Me.PictureBox82.Size = New System.Drawing.Size(129, 1)
		Me.PictureBox82.TabIndex = 291
		Me.PictureBox82.TabStop = False
		'
		'selected_search
		'
		Me.selected_search.Cursor = System.Windows.Forms.Cursors.Hand
		Me.selected_search.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.selected_search.ForeColor = System.Drawing.Color.White
		Me.selected_search.Location = New System.Drawing.Point(68, 355)
		Me.selected_search.Name = "selected_search"
		Me.selected_search.Size = New System.Drawing.Size(130, 15)
		Me.selected_search.TabIndex = 290
		Me.selected_search.Text = "Search Using Filters"
		Me.selected_search.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox83
		'
		Me.PictureBox83.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox83.Location = New System.Drawing.Point(67, 353)
		Me.PictureBox83.Name = "PictureBox83"
		Me.PictureBox83.Size = New System.Drawing.Size(129, 1)
		Me.PictureBox83.TabIndex = 289
		Me.PictureBox83.TabStop = False
		'
		'begin_button
		'
		Me.begin_button.BackColor = System.Drawing.Color.Transparent
		Me.begin_button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.begin_button.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.begin_button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.begin_button.Location = New System.Drawing.Point(0, 350)
		Me.begin_button.Name = "begin_button"
		Me.begin_button.Size = New System.Drawing.Size(56, 24)
		Me.begin_button.TabIndex = 288
		Me.begin_button.Text = "Begin"
		'
		'server_found_panel
		'
		Me.server_found_panel.BackColor = System.Drawing.Color.Transparent
		Me.server_found_panel.Controls.Add(Me.version_2)
		Me.server_found_panel.Controls.Add(Me.visit_homepage_2)
		Me.server_found_panel.Controls.Add(Me.sf_close)
		Me.server_found_panel.Controls.Add(Me.launch_server)
		Me.server_found_panel.Controls.Add(Me.next_server)
		Me.server_found_panel.Controls.Add(Me.Panel5)
		Me.server_found_panel.Controls.Add(Me.Panel3)
		Me.server_found_panel.Controls.Add(Me.Panel2)
		Me.server_found_panel.Location = New System.Drawing.Point(408, 34)
		Me.server_found_panel.Name = "server_found_panel"
		Me.server_found_panel.Size = New System.Drawing.Size(376, 422)
		Me.server_found_panel.TabIndex = 294
		'
		'version_2
		'
		Me.version_2.BackColor = System.Drawing.Color.Transparent
		Me.version_2.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.version_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.version_2.ForeColor = System.Drawing.Color.White
		Me.version_2.Location = New System.Drawing.Point(0, 399)
		Me.version_2.Name = "version_2"
		Me.version_2.Size = New System.Drawing.Size(66, 15)
		Me.version_2.TabIndex = 336
		Me.version_2.Text = "Version x"
		Me.version_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'visit_homepage_2
		'
		Me.visit_homepage_2.BackColor = System.Drawing.Color.Transparent
		Me.visit_homepage_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.visit_homepage_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.visit_homepage_2.ForeColor = System.Drawing.Color.White
		Me.visit_homepage_2.Location = New System.Drawing.Point(225, 399)
		Me.visit_homepage_2.Name = "visit_homepage_2"
		Me.visit_homepage_2.Size = New System.Drawing.Size(149, 15)
		Me.visit_homepage_2.TabIndex = 335
		Me.visit_homepage_2.Text = "www.serverfinder.example"
		Me.visit_homepage_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'sf_close
		'
		Me.sf_close.BackColor = System.Drawing.Color.Transparent
		Me.sf_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.sf_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.sf_close.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sf_close.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.sf_close.Location = New System.Drawing.Point(265, 360)
		Me.sf_close.Name = "sf_close"
		Me.sf_close.Size = New System.Drawing.Size(106, 24)
		Me.sf_close.TabIndex = 324
		Me.sf_close.Text = "Close"
		'
		'launch_server
		'
		Me.launch_server.BackColor = System.Drawing.Color.Transparent
		Me.launch_server.DialogResult = System.Windows.Forms.DialogResult.Retry
		Me.launch_server.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.launch_server.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.launch_server.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.launch_server.Location = New System.Drawing.Point(132, 360)
		Me.launch_server.Name = "launch_server"
		Me.launch_server.Size = New System.Drawing.Size(105, 24)
		Me.launch_server.TabIndex = 323
		Me.launch_server.Text = "Launch"
		'
		'next_server
		'
		Me.next_server.BackColor = System.Drawing.Color.Transparent
		Me.next_server.DialogResult = System.Windows.Forms.DialogResult.Retry
		Me.next_server.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.next_server.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.next_server.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.next_server.Location = New System.Drawing.Point(0, 360)
		Me.next_server.Name = "next_server"
		Me.next_server.Size = New System.Drawing.Size(104, 24)
		Me.next_server.TabIndex = 322
		Me.next_server.Text = "Next >>"
		'
		'Panel5
		'
		Me.Panel5.BackColor = System.Drawing.Color.Transparent
		Me.Panel5.Controls.Add(Me.PictureBox59)
		Me.Panel5.Controls.Add(Me.PictureBox60)
		Me.Panel5.Controls.Add(Me.si_battlerecorder_pb)
		Me.Panel5.Controls.Add(Me.si_anticheat_pb)
		Me.Panel5.Controls.Add(Me.si_voip_pb)
		Me.Panel5.Controls.Add(Me.si_autobalance_pb)
		Me.Panel5.Controls.Add(Me.si_ff_pb)
		Me.Panel5.Controls.Add(Me.si_unlocks_pb)
		Me.Panel5.Controls.Add(Me.si_password_pb)
		Me.Panel5.Controls.Add(Me.Label27)
		Me.Panel5.Controls.Add(Me.Label28)
		Me.Panel5.Controls.Add(Me.Label29)
		Me.Panel5.Controls.Add(Me.Label30)
		Me.Panel5.Controls.Add(Me.Label31)
		Me.Panel5.Controls.Add(Me.Label32)
		Me.Panel5.Controls.Add(Me.Label33)
		Me.Panel5.Controls.Add(Me.PictureBox61)
		Me.Panel5.Controls.Add(Me.PictureBox62)
		Me.Panel5.Controls.Add(Me.Label34)
		Me.Panel5.Location = New System.Drawing.Point(216, 144)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(155, 202)
		Me.Panel5.TabIndex = 319
		'
		'PictureBox59
		'
		Me.PictureBox59.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox59.Location = New System.Drawing.Point(154, 1)
		Me.PictureBox59.Name = "PictureBox59"
		Me.PictureBox59.Size = New System.Drawing.Size(1, 199)
		Me.PictureBox59.TabIndex = 258
		Me.PictureBox59.TabStop = False
		'
		'PictureBox60
		'
		Me.PictureBox60.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox60.Location = New System.Drawing.Point(1, 200)
		Me.PictureBox60.Name = "PictureBox60"
		Me.PictureBox60.Size = New System.Drawing.Size(153, 1)
		Me.PictureBox60.TabIndex = 257
		Me.PictureBox60.TabStop = False
		'
		'si_battlerecorder_pb
		'
		Me.si_battlerecorder_pb.Image = CType(resources.GetObject("si_battlerecorder_pb.Image"), System.Drawing.Image)
		Me.si_battlerecorder_pb.Location = New System.Drawing.Point(16, 167)
		Me.si_battlerecorder_pb.Name = "si_battlerecorder_pb"
		Me.si_battlerecorder_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_battlerecorder_pb.TabIndex = 256
		Me.si_battlerecorder_pb.TabStop = False
		'
		'si_anticheat_pb
		'
		Me.si_anticheat_pb.Image = CType(resources.GetObject("si_anticheat_pb.Image"), System.Drawing.Image)
		Me.si_anticheat_pb.Location = New System.Drawing.Point(16, 47)
		Me.si_anticheat_pb.Name = "si_anticheat_pb"
		Me.si_anticheat_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_anticheat_pb.TabIndex = 250
		Me.si_anticheat_pb.TabStop = False
		'
		'si_voip_pb
		'
		Me.si_voip_pb.Image = CType(resources.GetObject("si_voip_pb.Image"), System.Drawing.Image)
		Me.si_voip_pb.Location = New System.Drawing.Point(16, 71)
		Me.si_voip_pb.Name = "si_voip_pb"
		Me.si_voip_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_voip_pb.TabIndex = 251
		Me.si_voip_pb.TabStop = False
		'
		'si_autobalance_pb
		'
		Me.si_autobalance_pb.Image = CType(resources.GetObject("si_autobalance_pb.Image"), System.Drawing.Image)
		Me.si_autobalance_pb.Location = New System.Drawing.Point(16, 95)
		Me.si_autobalance_pb.Name = "si_autobalance_pb"
		Me.si_autobalance_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_autobalance_pb.TabIndex = 252
		Me.si_autobalance_pb.TabStop = False
		'
		'si_ff_pb
		'
		Me.si_ff_pb.Image = CType(resources.GetObject("si_ff_pb.Image"), System.Drawing.Image)
		Me.si_ff_pb.Location = New System.Drawing.Point(16, 119)
		Me.si_ff_pb.Name = "si_ff_pb"
		Me.si_ff_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_ff_pb.TabIndex = 253
		Me.si_ff_pb.TabStop = False
		'
		'si_unlocks_pb
		'
		Me.si_unlocks_pb.Image = CType(resources.GetObject("si_unlocks_pb.Image"), System.Drawing.Image)
		Me.si_unlocks_pb.Location = New System.Drawing.Point(16, 143)
		Me.si_unlocks_pb.Name = "si_unlocks_pb"
		Me.si_unlocks_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_unlocks_pb.TabIndex = 255
		Me.si_unlocks_pb.TabStop = False
		'
		'si_password_pb
		'
		Me.si_password_pb.Image = CType(resources.GetObject("si_password_pb.Image"), System.Drawing.Image)
		Me.si_password_pb.Location = New System.Drawing.Point(16, 23)
		Me.si_password_pb.Name = "si_password_pb"
		Me.si_password_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_password_pb.TabIndex = 249
		Me.si_password_pb.TabStop = False
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.Color.Transparent
		Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.Color.White
		Me.Label27.Location = New System.Drawing.Point(40, 24)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(112, 16)
		Me.Label27.TabIndex = 241
		Me.Label27.Text = "Password"
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.Color.Transparent
		Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.Label28.ForeColor = System.Drawing.Color.White
		Me.Label28.Location = New System.Drawing.Point(40, 144)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(96, 16)
		Me.Label28.TabIndex = 247
		Me.Label28.Text = "Global Unlocks"
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.Color.Transparent
		Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.Label29.ForeColor = System.Drawing.Color.White
		Me.Label29.Location = New System.Drawing.Point(40, 168)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(96, 16)
		Me.Label29.TabIndex = 248
		Me.Label29.Text = "Battle Recorder"
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.Color.Transparent
		Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.Color.White
		Me.Label30.Location = New System.Drawing.Point(40, 96)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(88, 16)
		Me.Label30.TabIndex = 244
		Me.Label30.Text = "Autobalance"
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.Color.Transparent
		Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.Color.White
		Me.Label31.Location = New System.Drawing.Point(40, 72)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(112, 16)
		Me.Label31.TabIndex = 243
		Me.Label31.Text = "VoIP"
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.Color.Transparent
		Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.Color.White
		Me.Label32.Location = New System.Drawing.Point(40, 48)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(112, 16)
		Me.Label32.TabIndex = 242
		Me.Label32.Text = "Punkbuster"
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.Transparent
		Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.Color.White
		Me.Label33.Location = New System.Drawing.Point(40, 120)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(80, 16)
		Me.Label33.TabIndex = 245
		Me.Label33.Text = "Friendly Fire"
		'
		'PictureBox61
		'
		Me.PictureBox61.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox61.Location = New System.Drawing.Point(1, 0)
		Me.PictureBox61.Name = "PictureBox61"
		Me.PictureBox61.Size = New System.Drawing.Size(153, 1)
		Me.PictureBox61.TabIndex = 238
		Me.PictureBox61.TabStop = False
		'
		'PictureBox62
		'
		Me.PictureBox62.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox62.Location = New System.Drawing.Point(0, 1)
		Me.PictureBox62.Name = "PictureBox62"
		Me.PictureBox62.Size = New System.Drawing.Size(1, 199)
		Me.PictureBox62.TabIndex = 240
		Me.PictureBox62.TabStop = False
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.Color.Transparent
		Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.Color.White
		Me.Label34.Location = New System.Drawing.Point(2, 2)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(102, 16)
		Me.Label34.TabIndex = 237
		Me.Label34.Text = " Options"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Panel3
		'
		Me.Panel3.BackColor = System.Drawing.Color.Transparent
		Me.Panel3.Controls.Add(Me.si_gameport)
		Me.Panel3.Controls.Add(Me.PictureBox55)
		Me.Panel3.Controls.Add(Me.PictureBox56)
		Me.Panel3.Controls.Add(Me.si_os)
		Me.Panel3.Controls.Add(Me.Labelx)
		Me.Panel3.Controls.Add(Me.Label6)
		Me.Panel3.Controls.Add(Me.si_ranked_pb)
		Me.Panel3.Controls.Add(Me.si_dedicated_pb)
		Me.Panel3.Controls.Add(Me.Label7)
		Me.Panel3.Controls.Add(Me.Label8)
		Me.Panel3.Controls.Add(Me.si_players)
		Me.Panel3.Controls.Add(Me.si_map_size)
		Me.Panel3.Controls.Add(Me.Label9)
		Me.Panel3.Controls.Add(Me.Label22)
		Me.Panel3.Controls.Add(Me.PictureBox57)
		Me.Panel3.Controls.Add(Me.PictureBox58)
		Me.Panel3.Controls.Add(Me.Label25)
		Me.Panel3.Controls.Add(Me.si_pure_pb)
		Me.Panel3.Controls.Add(Me.Label26)
		Me.Panel3.Controls.Add(Me.si_version)
		Me.Panel3.Location = New System.Drawing.Point(0, 144)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(200, 202)
		Me.Panel3.TabIndex = 318
		'
		'si_gameport
		'
		Me.si_gameport.BackColor = System.Drawing.Color.Transparent
		Me.si_gameport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si_gameport.ForeColor = System.Drawing.Color.White
		Me.si_gameport.Location = New System.Drawing.Point(128, 72)
		Me.si_gameport.Name = "si_gameport"
		Me.si_gameport.Size = New System.Drawing.Size(64, 16)
		Me.si_gameport.TabIndex = 263
		Me.si_gameport.Text = "si_gameport"
		Me.si_gameport.Visible = False
		'
		'PictureBox55
		'
		Me.PictureBox55.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox55.Location = New System.Drawing.Point(199, 1)
		Me.PictureBox55.Name = "PictureBox55"
		Me.PictureBox55.Size = New System.Drawing.Size(1, 199)
		Me.PictureBox55.TabIndex = 262
		Me.PictureBox55.TabStop = False
		'
		'PictureBox56
		'
		Me.PictureBox56.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox56.Location = New System.Drawing.Point(1, 200)
		Me.PictureBox56.Name = "PictureBox56"
		Me.PictureBox56.Size = New System.Drawing.Size(198, 1)
		Me.PictureBox56.TabIndex = 261
		Me.PictureBox56.TabStop = False
		'
		'si_os
		'
		Me.si_os.BackColor = System.Drawing.Color.Transparent
		Me.si_os.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si_os.ForeColor = System.Drawing.Color.White
		Me.si_os.Location = New System.Drawing.Point(80, 144)
		Me.si_os.Name = "si_os"
		Me.si_os.Size = New System.Drawing.Size(96, 16)
		Me.si_os.TabIndex = 259
		Me.si_os.Text = "si_os"
		'
		'Labelx
		'
		Me.Labelx.BackColor = System.Drawing.Color.Transparent
		Me.Labelx.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Labelx.ForeColor = System.Drawing.Color.White
		Me.Labelx.Location = New System.Drawing.Point(16, 168)
		Me.Labelx.Name = "Labelx"
		Me.Labelx.Size = New System.Drawing.Size(56, 16)
		Me.Labelx.TabIndex = 258
		Me.Labelx.Text = "Version : "
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.White
		Me.Label6.Location = New System.Drawing.Point(16, 144)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(72, 16)
		Me.Label6.TabIndex = 257
		Me.Label6.Text = "Server OS : "
		'
		'si_ranked_pb
		'
		Me.si_ranked_pb.Image = CType(resources.GetObject("si_ranked_pb.Image"), System.Drawing.Image)
		Me.si_ranked_pb.Location = New System.Drawing.Point(16, 71)
		Me.si_ranked_pb.Name = "si_ranked_pb"
		Me.si_ranked_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_ranked_pb.TabIndex = 255
		Me.si_ranked_pb.TabStop = False
		'
		'si_dedicated_pb
		'
		Me.si_dedicated_pb.Image = CType(resources.GetObject("si_dedicated_pb.Image"), System.Drawing.Image)
		Me.si_dedicated_pb.Location = New System.Drawing.Point(16, 95)
		Me.si_dedicated_pb.Name = "si_dedicated_pb"
		Me.si_dedicated_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_dedicated_pb.TabIndex = 256
		Me.si_dedicated_pb.TabStop = False
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.White
		Me.Label7.Location = New System.Drawing.Point(40, 96)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(80, 16)
		Me.Label7.TabIndex = 254
		Me.Label7.Text = "Dedicated"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.White
		Me.Label8.Location = New System.Drawing.Point(40, 72)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(64, 16)
		Me.Label8.TabIndex = 253
		Me.Label8.Text = "Ranked"
		'
		'si_players
		'
		Me.si_players.BackColor = System.Drawing.Color.Transparent
		Me.si_players.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si_players.ForeColor = System.Drawing.Color.White
		Me.si_players.Location = New System.Drawing.Point(80, 48)
		Me.si_players.Name = "si_players"
		Me.si_players.Size = New System.Drawing.Size(72, 16)
		Me.si_players.TabIndex = 245
		Me.si_players.Text = "si_players"
		'
		'si_map_size
		'
		Me.si_map_size.BackColor = System.Drawing.Color.Transparent
		Me.si_map_size.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si_map_size.ForeColor = System.Drawing.Color.White
		Me.si_map_size.Location = New System.Drawing.Point(80, 24)
		Me.si_map_size.Name = "si_map_size"
		Me.si_map_size.Size = New System.Drawing.Size(96, 16)
		Me.si_map_size.TabIndex = 244
		Me.si_map_size.Text = "si_map_size"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.White
		Me.Label9.Location = New System.Drawing.Point(16, 48)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(56, 16)
		Me.Label9.TabIndex = 243
		Me.Label9.Text = "Players : "
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.Color.Transparent
		Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.Color.White
		Me.Label22.Location = New System.Drawing.Point(16, 24)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(64, 16)
		Me.Label22.TabIndex = 242
		Me.Label22.Text = "Map Size : "
		'
		'PictureBox57
		'
		Me.PictureBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox57.Location = New System.Drawing.Point(1, 0)
		Me.PictureBox57.Name = "PictureBox57"
		Me.PictureBox57.Size = New System.Drawing.Size(198, 1)
		Me.PictureBox57.TabIndex = 238
		Me.PictureBox57.TabStop = False
		'
		'PictureBox58
		'
		Me.PictureBox58.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox58.Location = New System.Drawing.Point(0, 1)
		Me.PictureBox58.Name = "PictureBox58"
		Me.PictureBox58.Size = New System.Drawing.Size(1, 199)
		Me.PictureBox58.TabIndex = 240
		Me.PictureBox58.TabStop = False
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.Transparent
		Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.White
		Me.Label25.Location = New System.Drawing.Point(2, 2)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(102, 16)
		Me.Label25.TabIndex = 237
		Me.Label25.Text = " General Settings"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'si_pure_pb
		'
		Me.si_pure_pb.Image = CType(resources.GetObject("si_pure_pb.Image"), System.Drawing.Image)
		Me.si_pure_pb.Location = New System.Drawing.Point(16, 119)
		Me.si_pure_pb.Name = "si_pure_pb"
		Me.si_pure_pb.Size = New System.Drawing.Size(16, 16)
		Me.si_pure_pb.TabIndex = 254
		Me.si_pure_pb.TabStop = False
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.Color.Transparent
		Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.Label26.ForeColor = System.Drawing.Color.White
		Me.Label26.Location = New System.Drawing.Point(40, 120)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(40, 16)
		Me.Label26.TabIndex = 246
		Me.Label26.Text = "Pure"
		'
		'si_version
		'
		Me.si_version.BackColor = System.Drawing.Color.Transparent
		Me.si_version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si_version.ForeColor = System.Drawing.Color.White
		Me.si_version.Location = New System.Drawing.Point(80, 168)
		Me.si_version.Name = "si_version"
		Me.si_version.Size = New System.Drawing.Size(104, 16)
		Me.si_version.TabIndex = 260
		Me.si_version.Text = "si_version"
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.Transparent
		Me.Panel2.Controls.Add(Me.Label36)
		Me.Panel2.Controls.Add(Me.Label35)
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Controls.Add(Me.Label2)
		Me.Panel2.Controls.Add(Me.PictureBox48)
		Me.Panel2.Controls.Add(Me.found_number)
		Me.Panel2.Controls.Add(Me.si_ping)
		Me.Panel2.Controls.Add(Me.map_name)
		Me.Panel2.Controls.Add(Me.si_name)
		Me.Panel2.Controls.Add(Me.PictureBox52)
		Me.Panel2.Controls.Add(Me.PictureBox53)
		Me.Panel2.Controls.Add(Me.PictureBox54)
		Me.Panel2.Controls.Add(Me.Label3)
		Me.Panel2.Location = New System.Drawing.Point(0, 0)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(372, 128)
		Me.Panel2.TabIndex = 294
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.Color.Transparent
		Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.Color.White
		Me.Label36.Location = New System.Drawing.Point(16, 24)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(56, 16)
		Me.Label36.TabIndex = 250
		Me.Label36.Text = "Server : "
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.Color.Transparent
		Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.Color.White
		Me.Label35.Location = New System.Drawing.Point(16, 96)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(40, 16)
		Me.Label35.TabIndex = 249
		Me.Label35.Text = "Map : "
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.White
		Me.Label4.Location = New System.Drawing.Point(16, 72)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(40, 16)
		Me.Label4.TabIndex = 248
		Me.Label4.Text = "Ping : "
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.White
		Me.Label2.Location = New System.Drawing.Point(16, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(48, 16)
		Me.Label2.TabIndex = 247
		Me.Label2.Text = "Name : "
		'
		'PictureBox48
		'
		Me.PictureBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox48.Location = New System.Drawing.Point(1, 127)
		Me.PictureBox48.Name = "PictureBox48"
		Me.PictureBox48.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox48.TabIndex = 246
		Me.PictureBox48.TabStop = False
		'
		'found_number
		'
		Me.found_number.BackColor = System.Drawing.Color.Transparent
		Me.found_number.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.found_number.ForeColor = System.Drawing.Color.White
		Me.found_number.Location = New System.Drawing.Point(72, 24)
		Me.found_number.Name = "found_number"
		Me.found_number.Size = New System.Drawing.Size(144, 15)
		Me.found_number.TabIndex = 245
		Me.found_number.Text = "found_number"
		Me.found_number.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'si_ping
		'
		Me.si_ping.BackColor = System.Drawing.Color.Transparent
		Me.si_ping.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si_ping.ForeColor = System.Drawing.Color.White
		Me.si_ping.Location = New System.Drawing.Point(72, 72)
		Me.si_ping.Name = "si_ping"
		Me.si_ping.Size = New System.Drawing.Size(176, 15)
		Me.si_ping.TabIndex = 244
		Me.si_ping.Text = "si_ping"
		Me.si_ping.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'map_name
		'
		Me.map_name.BackColor = System.Drawing.Color.Transparent
		Me.map_name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.map_name.ForeColor = System.Drawing.Color.White
		Me.map_name.Location = New System.Drawing.Point(72, 96)
		Me.map_name.Name = "map_name"
		Me.map_name.Size = New System.Drawing.Size(168, 15)
		Me.map_name.TabIndex = 243
		Me.map_name.Text = "map_name"
		Me.map_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'si_name
		'
		Me.si_name.BackColor = System.Drawing.Color.Transparent
		Me.si_name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si_name.ForeColor = System.Drawing.Color.White
		Me.si_name.Location = New System.Drawing.Point(72, 48)
		Me.si_name.Name = "si_name"
		Me.si_name.Size = New System.Drawing.Size(288, 15)
		Me.si_name.TabIndex = 242
		Me.si_name.Text = "si_name"
		Me.si_name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'PictureBox52
		'
		Me.PictureBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox52.Location = New System.Drawing.Point(370, 1)
		Me.PictureBox52.Name = "PictureBox52"
		Me.PictureBox52.Size = New System.Drawing.Size(1, 126)
		Me.PictureBox52.TabIndex = 241
		Me.PictureBox52.TabStop = False
		'
		'PictureBox53
		'
		Me.PictureBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox53.Location = New System.Drawing.Point(1, 0)
		Me.PictureBox53.Name = "PictureBox53"
		Me.PictureBox53.Size = New System.Drawing.Size(369, 1)
		Me.PictureBox53.TabIndex = 238
		Me.PictureBox53.TabStop = False
		'
		'PictureBox54
		'
		Me.PictureBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox54.Location = New System.Drawing.Point(0, 1)
		Me.PictureBox54.Name = "PictureBox54"
		Me.PictureBox54.Size = New System.Drawing.Size(1, 126)
		Me.PictureBox54.TabIndex = 240
		Me.PictureBox54.TabStop = False
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.White
		Me.Label3.Location = New System.Drawing.Point(2, 2)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(102, 16)
		Me.Label3.TabIndex = 237
		Me.Label3.Text = " Basic Server Info"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'arrows
		'
		Me.arrows.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
		Me.arrows.ImageSize = New System.Drawing.Size(11, 6)
		Me.arrows.ImageStream = CType(resources.GetObject("arrows.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.arrows.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		'
		'menu_bar
		'
		Me.menu_bar.BackColor = System.Drawing.Color.Transparent
		Me.menu_bar.Cursor = System.Windows.Forms.Cursors.Hand
		Me.menu_bar.Location = New System.Drawing.Point(0, 0)
		Me.menu_bar.Name = "menu_bar"
		Me.menu_bar.Size = New System.Drawing.Size(328, 21)
		Me.menu_bar.TabIndex = 329
		Me.menu_bar.TabStop = False
		'
		'dialog_panel
		'
		Me.dialog_panel.BackColor = System.Drawing.Color.Transparent
		Me.dialog_panel.BackgroundImage = CType(resources.GetObject("dialog_panel.BackgroundImage"), System.Drawing.Image)
		Me.dialog_panel.Controls.Add(Me.dialog_title)
		Me.dialog_panel.Controls.Add(Me.mb_button_2)
		Me.dialog_panel.Controls.Add(Me.mb_button_1)
		Me.dialog_panel.Controls.Add(Me.dialog_text)
		Me.dialog_panel.Location = New System.Drawing.Point(272, 464)
		Me.dialog_panel.Name = "dialog_panel"
		Me.dialog_panel.Size = New System.Drawing.Size(248, 172)
		Me.dialog_panel.TabIndex = 330
		'
		'dialog_title
		'
		Me.dialog_title.BackColor = System.Drawing.Color.Transparent
		Me.dialog_title.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dialog_title.ForeColor = System.Drawing.Color.Black
		Me.dialog_title.Location = New System.Drawing.Point(8, 5)
		Me.dialog_title.Name = "dialog_title"
		Me.dialog_title.Size = New System.Drawing.Size(224, 15)
		Me.dialog_title.TabIndex = 335
		Me.dialog_title.Text = "Test Message"
		Me.dialog_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'mb_button_2
		'
		Me.mb_button_2.BackColor = System.Drawing.Color.Transparent
		Me.mb_button_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.mb_button_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mb_button_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.mb_button_2.Location = New System.Drawing.Point(144, 128)
		Me.mb_button_2.Name = "mb_button_2"
		Me.mb_button_2.Size = New System.Drawing.Size(64, 24)
		Me.mb_button_2.TabIndex = 326
		Me.mb_button_2.Text = "Cancel"
		'
		'mb_button_1
		'
		Me.mb_button_1.BackColor = System.Drawing.Color.Transparent
		Me.mb_button_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.mb_button_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mb_button_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.mb_button_1.Location = New System.Drawing.Point(40, 128)
		Me.mb_button_1.Name = "mb_button_1"
		Me.mb_button_1.Size = New System.Drawing.Size(64, 24)
		Me.mb_button_1.TabIndex = 325
		Me.mb_button_1.Text = "OK"
		'
		'dialog_text
		'
		Me.dialog_text.BackColor = System.Drawing.Color.Transparent
		Me.dialog_text.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dialog_text.ForeColor = System.Drawing.Color.White
		Me.dialog_text.Location = New System.Drawing.Point(16, 32)
		Me.dialog_text.Name = "dialog_text"
		Me.dialog_text.Size = New System.Drawing.Size(216, 80)
		Me.dialog_text.TabIndex = 258
		Me.dialog_text.Text = "The server you selected is password-protected. Enter password to join or press ca" & _
			"ncel."
		Me.dialog_text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'help_app
		'
		Me.help_app.BackColor = System.Drawing.Color.Transparent
		Me.help_app.Cursor = System.Windows.Forms.Cursors.Hand
		Me.help_app.Location = New System.Drawing.Point(350, 0)
		Me.help_app.Name = "help_app"
		Me.help_app.Size = New System.Drawing.Size(17, 21)
		Me.help_app.TabIndex = 331
		Me.help_app.TabStop = False
		'
		'help_panel
		'
		Me.help_panel.BackColor = System.Drawing.Color.Transparent
		Me.help_panel.BackgroundImage = CType(resources.GetObject("help_panel.BackgroundImage"), System.Drawing.Image)
		Me.help_panel.Controls.Add(Me.help_title)
		Me.help_panel.Controls.Add(Me.help_panel_close)
		Me.help_panel.Controls.Add(Me.help_panel_text)
		Me.help_panel.Location = New System.Drawing.Point(792, 464)
		Me.help_panel.Name = "help_panel"
		Me.help_panel.Size = New System.Drawing.Size(352, 192)
		Me.help_panel.TabIndex = 334
		'
		'help_title
		'
		Me.help_title.BackColor = System.Drawing.Color.Transparent
		Me.help_title.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help_title.ForeColor = System.Drawing.Color.Black
		Me.help_title.Location = New System.Drawing.Point(8, 5)
		Me.help_title.Name = "help_title"
		Me.help_title.Size = New System.Drawing.Size(300, 15)
		Me.help_title.TabIndex = 336
		Me.help_title.Text = "Test Message"
		Me.help_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'help_panel_close
		'
		Me.help_panel_close.BackColor = System.Drawing.Color.Transparent
		Me.help_panel_close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.help_panel_close.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help_panel_close.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.help_panel_close.Location = New System.Drawing.Point(152, 152)
		Me.help_panel_close.Name = "help_panel_close"
		Me.help_panel_close.Size = New System.Drawing.Size(64, 24)
		Me.help_panel_close.TabIndex = 325
		Me.help_panel_close.Text = "Close"
		'
		'help_panel_text
		'
		Me.help_panel_text.BackColor = System.Drawing.Color.Transparent
		Me.help_panel_text.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.help_panel_text.ForeColor = System.Drawing.Color.White
		Me.help_panel_text.Location = New System.Drawing.Point(16, 32)
		Me.help_panel_text.Name = "help_panel_text"
		Me.help_panel_text.Size = New System.Drawing.Size(320, 96)
		Me.help_panel_text.TabIndex = 258
		Me.help_panel_text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'dialog3_panel
		'
		Me.dialog3_panel.BackColor = System.Drawing.Color.Transparent
		Me.dialog3_panel.BackgroundImage = CType(resources.GetObject("dialog3_panel.BackgroundImage"), System.Drawing.Image)
		Me.dialog3_panel.Controls.Add(Me.mb3_button_2)
		Me.dialog3_panel.Controls.Add(Me.Label1)
		Me.dialog3_panel.Controls.Add(Me.dialog3_title)
		Me.dialog3_panel.Controls.Add(Me.mb_button_3)
		Me.dialog3_panel.Controls.Add(Me.mb3_button_1)
		Me.dialog3_panel.Controls.Add(Me.dialog3_text)
		Me.dialog3_panel.Location = New System.Drawing.Point(528, 464)
		Me.dialog3_panel.Name = "dialog3_panel"
		Me.dialog3_panel.Size = New System.Drawing.Size(248, 172)
		Me.dialog3_panel.TabIndex = 335
		'
		'mb3_button_2
		'
		Me.mb3_button_2.BackColor = System.Drawing.Color.Transparent
		Me.mb3_button_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.mb3_button_2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mb3_button_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.mb3_button_2.Location = New System.Drawing.Point(92, 128)
		Me.mb3_button_2.Name = "mb3_button_2"
		Me.mb3_button_2.Size = New System.Drawing.Size(64, 24)
		Me.mb3_button_2.TabIndex = 337
		Me.mb3_button_2.Text = "Quit"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(8, 152)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(149, 15)
		Me.Label1.TabIndex = 336
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Label1.Visible = False
		'
		'dialog3_title
		'
		Me.dialog3_title.BackColor = System.Drawing.Color.Transparent
		Me.dialog3_title.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dialog3_title.ForeColor = System.Drawing.Color.Black
		Me.dialog3_title.Location = New System.Drawing.Point(8, 5)
		Me.dialog3_title.Name = "dialog3_title"
		Me.dialog3_title.Size = New System.Drawing.Size(224, 15)
		Me.dialog3_title.TabIndex = 335
		Me.dialog3_title.Text = "Test Message"
		Me.dialog3_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'mb_button_3
		'
		Me.mb_button_3.BackColor = System.Drawing.Color.Transparent
		Me.mb_button_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.mb_button_3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mb_button_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.mb_button_3.Location = New System.Drawing.Point(168, 128)
		Me.mb_button_3.Name = "mb_button_3"
		Me.mb_button_3.Size = New System.Drawing.Size(64, 24)
		Me.mb_button_3.TabIndex = 326
		Me.mb_button_3.Text = "Help"
		'
		'mb3_button_1
		'
		Me.mb3_button_1.BackColor = System.Drawing.Color.Transparent
		Me.mb3_button_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.mb3_button_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mb3_button_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.mb3_button_1.Location = New System.Drawing.Point(16, 128)
		Me.mb3_button_1.Name = "mb3_button_1"
		Me.mb3_button_1.Size = New System.Drawing.Size(64, 24)
		Me.mb3_button_1.TabIndex = 325
		Me.mb3_button_1.Text = "OK"
		'
		'dialog3_text
		'
		Me.dialog3_text.BackColor = System.Drawing.Color.Transparent
		Me.dialog3_text.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dialog3_text.ForeColor = System.Drawing.Color.White
		Me.dialog3_text.Location = New System.Drawing.Point(16, 32)
		Me.dialog3_text.Name = "dialog3_text"
		Me.dialog3_text.Size = New System.Drawing.Size(216, 80)
		Me.dialog3_text.TabIndex = 258
		Me.dialog3_text.Text = "The server you selected is password-protected. Enter password to join or press ca" & _
			"ncel."
		Me.dialog3_text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Panel4
		'
		Me.Panel4.BackColor = System.Drawing.Color.Transparent
		Me.Panel4.Controls.Add(Me.PictureBox74)
		Me.Panel4.Controls.Add(Me.server_password)
		Me.Panel4.Controls.Add(Me.PictureBox75)
		Me.Panel4.Controls.Add(Me.PictureBox76)
		Me.Panel4.Controls.Add(Me.PictureBox77)
		Me.Panel4.Location = New System.Drawing.Point(24, 91)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(208, 24)
		Me.Panel4.TabIndex = 329
		'
		'PictureBox74
		'
		Me.PictureBox74.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox74.Location = New System.Drawing.Point(0, 1)
		Me.PictureBox74.Name = "PictureBox74"
		Me.PictureBox74.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox74.TabIndex = 281
		Me.PictureBox74.TabStop = False
		'
		'server_password
		'
		Me.server_password.BackAlpha = 10
		Me.server_password.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.server_password.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.server_password.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.server_password.ForeColor = System.Drawing.Color.White
		Me.server_password.Location = New System.Drawing.Point(6, 2)
		Me.server_password.Name = "server_password"
		Me.server_password.Size = New System.Drawing.Size(170, 14)
		Me.server_password.TabIndex = 280
		Me.server_password.Text = ""
		'
		'PictureBox75
		'
		Me.PictureBox75.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox75.Location = New System.Drawing.Point(1, 18)
		Me.PictureBox75.Name = "PictureBox75"
		Me.PictureBox75.Size = New System.Drawing.Size(199, 1)
		Me.PictureBox75.TabIndex = 279
		Me.PictureBox75.TabStop = False
		'
		'PictureBox76
		'
		Me.PictureBox76.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox76.Location = New System.Drawing.Point(1, 0)
		Me.PictureBox76.Name = "PictureBox76"
		Me.PictureBox76.Size = New System.Drawing.Size(199, 1)
		Me.PictureBox76.TabIndex = 278
		Me.PictureBox76.TabStop = False
		'
		'PictureBox77
		'
		Me.PictureBox77.BackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.PictureBox77.Location = New System.Drawing.Point(200, 1)
		Me.PictureBox77.Name = "PictureBox77"
		Me.PictureBox77.Size = New System.Drawing.Size(1, 17)
		Me.PictureBox77.TabIndex = 277
		Me.PictureBox77.TabStop = False
		'
		'pw_cancel
		'
		Me.pw_cancel.BackColor = System.Drawing.Color.Transparent
		Me.pw_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.pw_cancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pw_cancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.pw_cancel.Location = New System.Drawing.Point(92, 128)
		Me.pw_cancel.Name = "pw_cancel"
		Me.pw_cancel.Size = New System.Drawing.Size(64, 24)
		Me.pw_cancel.TabIndex = 326
		Me.pw_cancel.Text = "Cancel"
		'
		'pw_ok
		'
		Me.pw_ok.BackColor = System.Drawing.Color.Transparent
		Me.pw_ok.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.pw_ok.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pw_ok.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.pw_ok.Location = New System.Drawing.Point(16, 128)
		Me.pw_ok.Name = "pw_ok"
		Me.pw_ok.Size = New System.Drawing.Size(64, 24)
		Me.pw_ok.TabIndex = 325
		Me.pw_ok.Text = "OK"
		'
		'password_panel_text
		'
		Me.password_panel_text.BackColor = System.Drawing.Color.Transparent
		Me.password_panel_text.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.password_panel_text.ForeColor = System.Drawing.Color.White
		Me.password_panel_text.Location = New System.Drawing.Point(16, 32)
		Me.password_panel_text.Name = "password_panel_text"
		Me.password_panel_text.Size = New System.Drawing.Size(216, 48)
		Me.password_panel_text.TabIndex = 258
		Me.password_panel_text.Text = "The server you selected is password-protected. Enter password to join or press ca" & _
			"ncel."
		Me.password_panel_text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pw_panel
		'
		Me.pw_panel.BackColor = System.Drawing.Color.Transparent
		Me.pw_panel.BackgroundImage = CType(resources.GetObject("pw_panel.BackgroundImage"), System.Drawing.Image)
		Me.pw_panel.Controls.Add(Me.password_title)
		Me.pw_panel.Controls.Add(Me.pw_help)
		Me.pw_panel.Controls.Add(Me.Panel4)
		Me.pw_panel.Controls.Add(Me.pw_cancel)
		Me.pw_panel.Controls.Add(Me.pw_ok)
		Me.pw_panel.Controls.Add(Me.password_panel_text)
		Me.pw_panel.Location = New System.Drawing.Point(16, 464)
		Me.pw_panel.Name = "pw_panel"
		Me.pw_panel.Size = New System.Drawing.Size(248, 172)
		Me.pw_panel.TabIndex = 327
		'
		'password_title
		'
		Me.password_title.BackColor = System.Drawing.Color.Transparent
		Me.password_title.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.password_title.ForeColor = System.Drawing.Color.Black
		Me.password_title.Location = New System.Drawing.Point(8, 5)
		Me.password_title.Name = "password_title"
		Me.password_title.Size = New System.Drawing.Size(224, 15)
		Me.password_title.TabIndex = 336
		Me.password_title.Text = "Test Message"
		Me.password_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pw_help
		'
		Me.pw_help.BackColor = System.Drawing.Color.Transparent
		Me.pw_help.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.pw_help.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pw_help.ForeColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(107, Byte), Integer))
		Me.pw_help.Location = New System.Drawing.Point(168, 128)
		Me.pw_help.Name = "pw_help"
		Me.pw_help.Size = New System.Drawing.Size(64, 24)
		Me.pw_help.TabIndex = 330
		Me.pw_help.Text = "Help"
		'
		'launch_boards
		'
		Me.launch_boards.BackColor = System.Drawing.Color.Transparent
		Me.launch_boards.Cursor = System.Windows.Forms.Cursors.Hand
		Me.launch_boards.Location = New System.Drawing.Point(333, 0)
		Me.launch_boards.Name = "launch_boards"
		Me.launch_boards.Size = New System.Drawing.Size(17, 21)
		Me.launch_boards.TabIndex = 336
		Me.launch_boards.TabStop = False
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(403, 465)
		Me.Controls.Add(Me.launch_boards)
		Me.Controls.Add(Me.help_panel)
		Me.Controls.Add(Me.dialog3_panel)
		Me.Controls.Add(Me.help_app)
		Me.Controls.Add(Me.dialog_panel)
		Me.Controls.Add(Me.menu_bar)
		Me.Controls.Add(Me.pw_panel)
		Me.Controls.Add(Me.server_found_panel)
		Me.Controls.Add(Me.main_panel)
		Me.Controls.Add(Me.close_app)
		Me.Controls.Add(Me.min_app)
		Me.Controls.Add(Me.PictureBox49)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "BB-Lite"
		Me.mods_and_maps_panel.ResumeLayout(False)
		Me.combo_panel_old.ResumeLayout(False)
		Me.filters_panel.ResumeLayout(False)
		Me.launch_options_panel.ResumeLayout(False)
		Me.main_panel.ResumeLayout(False)
		Me.combo_panel.ResumeLayout(False)
		Me.search_text_panel.ResumeLayout(False)
		Me.server_found_panel.ResumeLayout(False)
		Me.Panel5.ResumeLayout(False)
		Me.Panel3.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.dialog_panel.ResumeLayout(False)
		Me.help_panel.ResumeLayout(False)
		Me.dialog3_panel.ResumeLayout(False)
		Me.Panel4.ResumeLayout(False)
		Me.pw_panel.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
