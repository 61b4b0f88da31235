Partial Public Class MELRETIX

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRETIX))
        Me.PictureBox_board_lj_3_open = New System.Windows.Forms.PictureBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.rx20 = New System.Windows.Forms.TextBox()
        Me.fr_flash = New System.Windows.Forms.GroupBox()
        Me.rx19 = New System.Windows.Forms.TextBox()
        Me.rx18 = New System.Windows.Forms.TextBox()
        Me.rx17 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmd_set_flash15 = New System.Windows.Forms.Button()
        Me.set_flash15 = New System.Windows.Forms.TextBox()
        Me.rx67 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.rx69 = New System.Windows.Forms.TextBox()
        Me.rx68 = New System.Windows.Forms.TextBox()
        Me.rx66 = New System.Windows.Forms.TextBox()
        Me.rx65 = New System.Windows.Forms.TextBox()
        Me.rx64 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rx63 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rx62 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.cmd_set_flash14 = New System.Windows.Forms.Button()
        Me.cmd_set_flash13 = New System.Windows.Forms.Button()
        Me.cmd_set_flash12 = New System.Windows.Forms.Button()
        Me.cmd_set_flash11 = New System.Windows.Forms.Button()
        Me.cmd_set_flash10 = New System.Windows.Forms.Button()
        Me.cmd_set_flash9 = New System.Windows.Forms.Button()
        Me.cmd_set_flash8 = New System.Windows.Forms.Button()
        Me.cmd_set_flash7 = New System.Windows.Forms.Button()
        Me.cmd_set_flash6 = New System.Windows.Forms.Button()
        Me.set_flash13 = New System.Windows.Forms.TextBox()
        Me.set_flash12 = New System.Windows.Forms.TextBox()
        Me.set_flash11 = New System.Windows.Forms.TextBox()
        Me.set_flash10 = New System.Windows.Forms.TextBox()
        Me.set_flash9 = New System.Windows.Forms.TextBox()
        Me.set_flash8 = New System.Windows.Forms.TextBox()
        Me.set_flash7 = New System.Windows.Forms.TextBox()
        Me.set_flash6 = New System.Windows.Forms.TextBox()
        Me.rx60 = New System.Windows.Forms.TextBox()
        Me.rx59 = New System.Windows.Forms.TextBox()
        Me.rx52 = New System.Windows.Forms.TextBox()
        Me.rx51 = New System.Windows.Forms.TextBox()
        Me.rx50 = New System.Windows.Forms.TextBox()
        Me.rx49 = New System.Windows.Forms.TextBox()
        Me.rx48 = New System.Windows.Forms.TextBox()
        Me.rx47 = New System.Windows.Forms.TextBox()
        Me.rx46 = New System.Windows.Forms.TextBox()
        Me.fr_flash_parameter = New System.Windows.Forms.GroupBox()
        Me.fr_control = New System.Windows.Forms.GroupBox()
        Me.txt_ist_pos = New System.Windows.Forms.TextBox()
        Me.slider_ist_pos = New System.Windows.Forms.TrackBar()
        Me.Slider1 = New System.Windows.Forms.TrackBar()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.txt_sollwert = New System.Windows.Forms.TextBox()
        Me.cmd_deaktivieren = New System.Windows.Forms.Button()
        Me.cmd_activate = New System.Windows.Forms.Button()
        Me.cmd_bin_r = New System.Windows.Forms.Button()
        Me.cmd_bin_stop = New System.Windows.Forms.Button()
        Me.cmd_bin_l = New System.Windows.Forms.Button()
        Me.fr_protocol = New System.Windows.Forms.GroupBox()
        Me.ReadDebugInfo = New System.Windows.Forms.Button()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Prüfpunkt9 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt8 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt7 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt6 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt5 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt4 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt3 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt2 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt1 = New System.Windows.Forms.Panel()
        Me.Prüfpunkt0 = New System.Windows.Forms.Panel()
        Me.txt_pp_prüfer = New System.Windows.Forms.TextBox()
        Me.txt_pp_failsafe_kraft = New System.Windows.Forms.TextBox()
        Me.txt_pp_stellkraft_auf = New System.Windows.Forms.TextBox()
        Me.txt_pp_stellkraft_zu = New System.Windows.Forms.TextBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Check0 = New System.Windows.Forms.CheckBox()
        Me.cmd_protokoll_speichern = New System.Windows.Forms.Button()
        Me.cmd_wert_failsafe_übernehmen = New System.Windows.Forms.Button()
        Me.cmd_wert_auf_übernehmen = New System.Windows.Forms.Button()
        Me.cmd_wert_zu_übernehmen = New System.Windows.Forms.Button()
        Me.txt_pp_seriennummer = New System.Windows.Forms.TextBox()
        Me.txt_pp_betriebsauftrags_nummer = New System.Windows.Forms.TextBox()
        Me.fr_regler = New System.Windows.Forms.GroupBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.set_regler11 = New System.Windows.Forms.TextBox()
        Me.set_regler10 = New System.Windows.Forms.TextBox()
        Me.set_regler9 = New System.Windows.Forms.TextBox()
        Me.set_regler8 = New System.Windows.Forms.TextBox()
        Me.set_regler7 = New System.Windows.Forms.TextBox()
        Me.set_regler6 = New System.Windows.Forms.TextBox()
        Me.set_regler5 = New System.Windows.Forms.TextBox()
        Me.set_regler4 = New System.Windows.Forms.TextBox()
        Me.set_regler3 = New System.Windows.Forms.TextBox()
        Me.set_regler2 = New System.Windows.Forms.TextBox()
        Me.set_regler1 = New System.Windows.Forms.TextBox()
        Me.set_regler0 = New System.Windows.Forms.TextBox()
        Me.cmd_set_regler11 = New System.Windows.Forms.Button()
        Me.cmd_set_regler10 = New System.Windows.Forms.Button()
        Me.cmd_set_regler9 = New System.Windows.Forms.Button()
        Me.cmd_set_regler8 = New System.Windows.Forms.Button()
        Me.cmd_set_regler7 = New System.Windows.Forms.Button()
        Me.cmd_set_regler6 = New System.Windows.Forms.Button()
        Me.cmd_set_regler5 = New System.Windows.Forms.Button()
        Me.cmd_set_regler4 = New System.Windows.Forms.Button()
        Me.cmd_set_regler3 = New System.Windows.Forms.Button()
        Me.cmd_set_regler2 = New System.Windows.Forms.Button()
        Me.cmd_set_regler1 = New System.Windows.Forms.Button()
        Me.cmd_set_regler0 = New System.Windows.Forms.Button()
        Me.rx115 = New System.Windows.Forms.TextBox()
        Me.rx126 = New System.Windows.Forms.TextBox()
        Me.rx125 = New System.Windows.Forms.TextBox()
        Me.rx124 = New System.Windows.Forms.TextBox()
        Me.rx123 = New System.Windows.Forms.TextBox()
        Me.rx122 = New System.Windows.Forms.TextBox()
        Me.rx121 = New System.Windows.Forms.TextBox()
        Me.rx120 = New System.Windows.Forms.TextBox()
        Me.rx119 = New System.Windows.Forms.TextBox()
        Me.rx118 = New System.Windows.Forms.TextBox()
        Me.rx117 = New System.Windows.Forms.TextBox()
        Me.rx116 = New System.Windows.Forms.TextBox()
        Me.txt_com_torque_port = New System.Windows.Forms.TextBox()
        Me.PictureBox_board_lj_4_open = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.PictureBox_board_lj_2_open = New System.Windows.Forms.PictureBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.txt_dataset_serialnumber_pcb = New System.Windows.Forms.TextBox()
        Me.txt_dataset_serialnumber_csv = New System.Windows.Forms.TextBox()
        Me.txt_dataset_board_pcb = New System.Windows.Forms.TextBox()
        Me.txt_dataset_board_csv = New System.Windows.Forms.TextBox()
        Me.cmdschreibe_aus_csv = New System.Windows.Forms.Button()
        Me.cmd_lese_file = New System.Windows.Forms.Button()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.fr_dataset = New System.Windows.Forms.GroupBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.read_txt7 = New System.Windows.Forms.TextBox()
        Me.read_txt6 = New System.Windows.Forms.TextBox()
        Me.read_txt5 = New System.Windows.Forms.TextBox()
        Me.read_txt4 = New System.Windows.Forms.TextBox()
        Me.read_txt3 = New System.Windows.Forms.TextBox()
        Me.read_txt2 = New System.Windows.Forms.TextBox()
        Me.read_txt1 = New System.Windows.Forms.TextBox()
        Me.read_txt0 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.PictureBox_dataset_lj_3_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_dataset_lj_4_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_dataset_lj_2_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_dataset_lj_1_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_dataset_lj_3_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_dataset_lj_4_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_dataset_lj_2_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_dataset_lj_1_close = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox_board_lj_3_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_board_lj_4_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_board_lj_2_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_board_lj_1_close = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox_board_lj_1_open = New System.Windows.Forms.PictureBox()
        Me.rx97 = New System.Windows.Forms.TextBox()
        Me.rx99 = New System.Windows.Forms.TextBox()
        Me.rx87 = New System.Windows.Forms.TextBox()
        Me.rx96 = New System.Windows.Forms.TextBox()
        Me.rx88 = New System.Windows.Forms.TextBox()
        Me.rx89 = New System.Windows.Forms.TextBox()
        Me.rx90 = New System.Windows.Forms.TextBox()
        Me.rx91 = New System.Windows.Forms.TextBox()
        Me.rx93 = New System.Windows.Forms.TextBox()
        Me.rx94 = New System.Windows.Forms.TextBox()
        Me.rx95 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.fr_valvecurve = New System.Windows.Forms.GroupBox()
        Me.rx111 = New System.Windows.Forms.TextBox()
        Me.rx110 = New System.Windows.Forms.TextBox()
        Me.rx109 = New System.Windows.Forms.TextBox()
        Me.rx108 = New System.Windows.Forms.TextBox()
        Me.rx107 = New System.Windows.Forms.TextBox()
        Me.rx106 = New System.Windows.Forms.TextBox()
        Me.rx105 = New System.Windows.Forms.TextBox()
        Me.rx104 = New System.Windows.Forms.TextBox()
        Me.rx103 = New System.Windows.Forms.TextBox()
        Me.rx102 = New System.Windows.Forms.TextBox()
        Me.rx101 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Shape_vk0 = New System.Windows.Forms.Panel()
        Me.txt_dip10_vk = New System.Windows.Forms.TextBox()
        Me.vk_set10 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set9 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set8 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set7 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set6 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set5 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set4 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set3 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set2 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set1 = New System.Windows.Forms.NumericUpDown()
        Me.vk_set0 = New System.Windows.Forms.NumericUpDown()
        Me.cmd_set_vk = New System.Windows.Forms.Button()
        Me.cmd_set_vk_log = New System.Windows.Forms.Button()
        Me.cmd_set_vk_linear = New System.Windows.Forms.Button()
        Me.diag2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.rx92 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.MSCommPC = New System.IO.Ports.SerialPort(Me.components)
        Me.Alive = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.menue = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TorquemeterPortnumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlashΜCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer_Variablenanforderung = New System.Windows.Forms.Timer(Me.components)
        Me.Torque_alive = New System.Windows.Forms.Panel()
        Me.rx98 = New System.Windows.Forms.TextBox()
        Me.lbl_verbunden_1 = New System.Windows.Forms.Label()
        Me.Timer_Flash_Programming = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.txtPcPort = New System.Windows.Forms.TextBox()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TimerSet_VK = New System.Windows.Forms.Timer(Me.components)
        Me.Torque_Blink = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Prüfprotokoll = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_sec_level = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_blink = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Übertragen = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_verbunden_0 = New System.Windows.Forms.Label()
        Me.Timer_Verbinden = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Write_Dataset = New System.Windows.Forms.Timer(Me.components)
        Me.Label121 = New System.Windows.Forms.Label()
        Me.fr_io = New System.Windows.Forms.GroupBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.rx33 = New System.Windows.Forms.TextBox()
        Me.rx32 = New System.Windows.Forms.TextBox()
        Me.rx31 = New System.Windows.Forms.TextBox()
        Me.rx30 = New System.Windows.Forms.TextBox()
        Me.rx29 = New System.Windows.Forms.TextBox()
        Me.rx28 = New System.Windows.Forms.TextBox()
        Me.rx27 = New System.Windows.Forms.TextBox()
        Me.rx26 = New System.Windows.Forms.TextBox()
        Me.rx25 = New System.Windows.Forms.TextBox()
        Me.rx24 = New System.Windows.Forms.TextBox()
        Me.rx23 = New System.Windows.Forms.TextBox()
        Me.rx22 = New System.Windows.Forms.TextBox()
        Me.rx21 = New System.Windows.Forms.TextBox()
        Me.rx16 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.rx15 = New System.Windows.Forms.TextBox()
        Me.rx14 = New System.Windows.Forms.TextBox()
        Me.rx13 = New System.Windows.Forms.TextBox()
        Me.rx12 = New System.Windows.Forms.TextBox()
        Me.rx11 = New System.Windows.Forms.TextBox()
        Me.rx10 = New System.Windows.Forms.TextBox()
        Me.fr_error = New System.Windows.Forms.GroupBox()
        Me.Shape_dip4 = New System.Windows.Forms.Panel()
        Me.Shape_dip2 = New System.Windows.Forms.Panel()
        Me.Shape_dip1 = New System.Windows.Forms.Panel()
        Me.Shape_dip0 = New System.Windows.Forms.Panel()
        Me.rx8 = New System.Windows.Forms.TextBox()
        Me.rx5 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.rx3 = New System.Windows.Forms.TextBox()
        Me.rx2 = New System.Windows.Forms.TextBox()
        Me.rx1 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.rx9 = New System.Windows.Forms.TextBox()
        Me.rx0 = New System.Windows.Forms.TextBox()
        Me.rx7 = New System.Windows.Forms.TextBox()
        Me.rx6 = New System.Windows.Forms.TextBox()
        Me.rx4 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.lbl_lj3 = New System.Windows.Forms.Label()
        Me.lbl_lj4 = New System.Windows.Forms.Label()
        Me.lbl_lj2 = New System.Windows.Forms.Label()
        Me.lbl_lj1 = New System.Windows.Forms.Label()
        Me.PictureBox_lj_2_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_lj_1_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_lj_4_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_lj_3_open = New System.Windows.Forms.PictureBox()
        Me.PictureBox_lj_1_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_lj_2_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_lj_4_close = New System.Windows.Forms.PictureBox()
        Me.PictureBox_lj_3_close = New System.Windows.Forms.PictureBox()
        Me.fr_solderjumper = New System.Windows.Forms.GroupBox()
        Me.fr_settings = New System.Windows.Forms.GroupBox()
        Me.lbl_write_to_file = New System.Windows.Forms.Label()
        Me.lbl_write_to_actuator = New System.Windows.Forms.Label()
        Me.lbl_board_version = New System.Windows.Forms.Label()
        Me.txt_solder_jumper = New System.Windows.Forms.TextBox()
        Me.lbl_type = New System.Windows.Forms.Label()
        Me.txt_speicherpfad_in_datei_schreiben = New System.Windows.Forms.TextBox()
        Me.opt_speicherpfad1 = New System.Windows.Forms.RadioButton()
        Me.opt_speicherpfad0 = New System.Windows.Forms.RadioButton()
        Me.lb_board = New System.Windows.Forms.Label()
        Me.txt_serialnumber = New System.Windows.Forms.TextBox()
        Me.txt_soft_schalter = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.txt_drehmo_min_hold = New System.Windows.Forms.TextBox()
        Me.txt_drehmo_max_hold = New System.Windows.Forms.TextBox()
        Me.txt_betriebsauftrags_nummer = New System.Windows.Forms.TextBox()
        Me.comboxSoftwareSchalter = New System.Windows.Forms.ComboBox()
        Me.txt_drehmo_unten = New System.Windows.Forms.TextBox()
        Me.txt_drehmo_oben = New System.Windows.Forms.TextBox()
        Me.txtDrehmomentUnten = New System.Windows.Forms.TextBox()
        Me.txtDrehmomentOben = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.cmb_seriennummer_liste = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txtFirmwareVersion = New System.Windows.Forms.TextBox()
        Me.txtMinWerk = New System.Windows.Forms.TextBox()
        Me.txtMaxWerk = New System.Windows.Forms.TextBox()
        Me.rx100 = New System.Windows.Forms.TextBox()
        Me.jp4 = New System.Windows.Forms.TextBox()
        Me.jp3 = New System.Windows.Forms.TextBox()
        Me.jp2 = New System.Windows.Forms.TextBox()
        Me.jp1 = New System.Windows.Forms.TextBox()
        Me.jp0 = New System.Windows.Forms.TextBox()
        Me.cmdindateischreiben = New System.Windows.Forms.Button()
        Me.cmdübertragen = New System.Windows.Forms.Button()
        Me.cmd_auftrag_einlesen = New System.Windows.Forms.Button()
        Me.lb_kn = New System.Windows.Forms.Label()
        Me.p_drehmoanzeige = New System.Windows.Forms.Panel()
        Me.txt_drehmomentanzeige = New System.Windows.Forms.TextBox()
        Me.Shape_dip3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Shape_dip9 = New System.Windows.Forms.Panel()
        Me.Shape_dip8 = New System.Windows.Forms.Panel()
        Me.Shape_dip7 = New System.Windows.Forms.Panel()
        Me.Shape_dip6 = New System.Windows.Forms.Panel()
        Me.Shape_dip5 = New System.Windows.Forms.Panel()
        Me.set_flash5 = New System.Windows.Forms.TextBox()
        Me.set_flash4 = New System.Windows.Forms.TextBox()
        Me.set_flash3 = New System.Windows.Forms.TextBox()
        Me.set_flash2 = New System.Windows.Forms.TextBox()
        Me.cmd_set_flash2 = New System.Windows.Forms.Button()
        Me.cmd_set_flash3 = New System.Windows.Forms.Button()
        Me.cmd_set_flash4 = New System.Windows.Forms.Button()
        Me.cmd_set_flash5 = New System.Windows.Forms.Button()
        Me.cmdindateischreiben_customer = New System.Windows.Forms.Button()
        Me.fr_variables = New System.Windows.Forms.GroupBox()
        Me.opt_sollwert_1 = New System.Windows.Forms.RadioButton()
        Me.opt_sollwert_0 = New System.Windows.Forms.RadioButton()
        Me.lb_sollwert_einheit = New System.Windows.Forms.Label()
        Me.txt_sollwertanzeige = New System.Windows.Forms.TextBox()
        Me.cmd_set_flash1 = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.set_flash1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rx41 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rx42 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.rx43 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rx44 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmd_set_flash0 = New System.Windows.Forms.Button()
        Me.rx45 = New System.Windows.Forms.TextBox()
        Me.set_flash0 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.rx61 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.rx58 = New System.Windows.Forms.TextBox()
        Me.rx57 = New System.Windows.Forms.TextBox()
        Me.rx56 = New System.Windows.Forms.TextBox()
        Me.rx55 = New System.Windows.Forms.TextBox()
        Me.rx39 = New System.Windows.Forms.TextBox()
        Me.rx54 = New System.Windows.Forms.TextBox()
        Me.rx53 = New System.Windows.Forms.TextBox()
        Me.rx40 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.rx114 = New System.Windows.Forms.TextBox()
        Me.rx113 = New System.Windows.Forms.TextBox()
        Me.rx112 = New System.Windows.Forms.TextBox()
        Me.pb_extra_3_close = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.fr_settings_extra = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Stellgeschwindigkeit = New System.Windows.Forms.TextBox()
        Me.fr_extra_solderjumper = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pb_extra_1_open = New System.Windows.Forms.PictureBox()
        Me.pb_extra_4_open = New System.Windows.Forms.PictureBox()
        Me.pb_extra_3_open = New System.Windows.Forms.PictureBox()
        Me.pb_extra_2_open = New System.Windows.Forms.PictureBox()
        Me.pb_extra_1_close = New System.Windows.Forms.PictureBox()
        Me.pb_extra_2_close = New System.Windows.Forms.PictureBox()
        Me.pb_extra_4_close = New System.Windows.Forms.PictureBox()
        Me.fr_dip = New System.Windows.Forms.GroupBox()
        Me.fr_info = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pb_show_1_open = New System.Windows.Forms.PictureBox()
        Me.pb_show_4_open = New System.Windows.Forms.PictureBox()
        Me.pb_show_3_open = New System.Windows.Forms.PictureBox()
        Me.pb_show_2_open = New System.Windows.Forms.PictureBox()
        Me.pb_show_1_close = New System.Windows.Forms.PictureBox()
        Me.pb_show_2_close = New System.Windows.Forms.PictureBox()
        Me.pb_show_4_close = New System.Windows.Forms.PictureBox()
        Me.pb_show_3_close = New System.Windows.Forms.PictureBox()
        Me.lbl_zeige_info9 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info8 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info7 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info6 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info5 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info4 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info3 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info2 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info1 = New System.Windows.Forms.Label()
        Me.lbl_zeige_info0 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.fr_diagnose = New System.Windows.Forms.GroupBox()
        Me.rx38 = New System.Windows.Forms.TextBox()
        Me.rx37 = New System.Windows.Forms.TextBox()
        Me.rx36 = New System.Windows.Forms.TextBox()
        Me.rx35 = New System.Windows.Forms.TextBox()
        Me.rx34 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.check_show_csv_settings = New System.Windows.Forms.CheckBox()
        Me.cmd_diagnose_init = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.rx86 = New System.Windows.Forms.TextBox()
        Me.rx85 = New System.Windows.Forms.TextBox()
        Me.rx84 = New System.Windows.Forms.TextBox()
        Me.rx83 = New System.Windows.Forms.TextBox()
        Me.rx82 = New System.Windows.Forms.TextBox()
        Me.rx81 = New System.Windows.Forms.TextBox()
        Me.rx80 = New System.Windows.Forms.TextBox()
        Me.rx79 = New System.Windows.Forms.TextBox()
        Me.rx78 = New System.Windows.Forms.TextBox()
        Me.rx77 = New System.Windows.Forms.TextBox()
        Me.rx76 = New System.Windows.Forms.TextBox()
        Me.rx75 = New System.Windows.Forms.TextBox()
        Me.rx74 = New System.Windows.Forms.TextBox()
        Me.rx73 = New System.Windows.Forms.TextBox()
        Me.rx72 = New System.Windows.Forms.TextBox()
        Me.rx71 = New System.Windows.Forms.TextBox()
        Me.rx70 = New System.Windows.Forms.TextBox()
        Me.diag1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.diag0 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lb_com_torque_port = New System.Windows.Forms.Label()
        Me.Timer_enable_write_to_file = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_enable_betriebsauftrag_search = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_enable_write_to_actuator = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Zwischenspeichern = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_warte_mit_speichern = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox_board_lj_3_open, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fr_flash.SuspendLayout()
        Me.fr_flash_parameter.SuspendLayout()
        Me.fr_control.SuspendLayout()
        CType(Me.slider_ist_pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fr_protocol.SuspendLayout()
        Me.fr_regler.SuspendLayout()
        CType(Me.PictureBox_board_lj_4_open, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox_board_lj_2_open, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fr_dataset.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox_dataset_lj_3_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_dataset_lj_4_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_dataset_lj_2_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_dataset_lj_1_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_dataset_lj_3_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_dataset_lj_4_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_dataset_lj_2_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_dataset_lj_1_close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox_board_lj_3_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_board_lj_4_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_board_lj_2_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_board_lj_1_close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox_board_lj_1_open, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.fr_valvecurve.SuspendLayout()
        CType(Me.vk_set10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vk_set0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diag2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.fr_io.SuspendLayout()
        Me.fr_error.SuspendLayout()
        CType(Me.PictureBox_lj_2_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_lj_1_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_lj_4_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_lj_3_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_lj_1_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_lj_2_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_lj_4_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_lj_3_close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fr_solderjumper.SuspendLayout()
        Me.fr_settings.SuspendLayout()
        Me.p_drehmoanzeige.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.fr_variables.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pb_extra_3_close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.fr_settings_extra.SuspendLayout()
        Me.fr_extra_solderjumper.SuspendLayout()
        CType(Me.pb_extra_1_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_extra_4_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_extra_3_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_extra_2_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_extra_1_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_extra_2_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_extra_4_close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fr_dip.SuspendLayout()
        Me.fr_info.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.pb_show_1_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_show_4_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_show_3_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_show_2_open, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_show_1_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_show_2_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_show_4_close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_show_3_close, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.fr_diagnose.SuspendLayout()
        CType(Me.diag1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.diag0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox_board_lj_3_open
        '
        Me.PictureBox_board_lj_3_open.Image = CType(resources.GetObject("PictureBox_board_lj_3_open.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_3_open.InitialImage = CType(resources.GetObject("PictureBox_board_lj_3_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_board_lj_3_open.Location = New System.Drawing.Point(168, 118)
        Me.PictureBox_board_lj_3_open.Name = "PictureBox_board_lj_3_open"
        Me.PictureBox_board_lj_3_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_3_open.TabIndex = 165
        Me.PictureBox_board_lj_3_open.TabStop = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 294)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(24, 13)
        Me.Label109.TabIndex = 144
        Me.Label109.Text = "LJ4"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 269)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(24, 13)
        Me.Label108.TabIndex = 143
        Me.Label108.Text = "LJ3"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 244)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(24, 13)
        Me.Label107.TabIndex = 142
        Me.Label107.Text = "LJ2"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 219)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(24, 13)
        Me.Label106.TabIndex = 141
        Me.Label106.Text = "LJ1"
        '
        'rx20
        '
        Me.rx20.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx20.Enabled = False
        Me.rx20.Location = New System.Drawing.Point(107, 294)
        Me.rx20.Multiline = True
        Me.rx20.Name = "rx20"
        Me.rx20.ReadOnly = True
        Me.rx20.Size = New System.Drawing.Size(60, 19)
        Me.rx20.TabIndex = 140
        Me.rx20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fr_flash
        '
        Me.fr_flash.Controls.Add(Me.Label109)
        Me.fr_flash.Controls.Add(Me.Label108)
        Me.fr_flash.Controls.Add(Me.Label107)
        Me.fr_flash.Controls.Add(Me.Label106)
        Me.fr_flash.Controls.Add(Me.rx20)
        Me.fr_flash.Controls.Add(Me.rx19)
        Me.fr_flash.Controls.Add(Me.rx18)
        Me.fr_flash.Controls.Add(Me.rx17)
        Me.fr_flash.Controls.Add(Me.Label14)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash15)
        Me.fr_flash.Controls.Add(Me.set_flash15)
        Me.fr_flash.Controls.Add(Me.rx67)
        Me.fr_flash.Controls.Add(Me.Label149)
        Me.fr_flash.Controls.Add(Me.Label12)
        Me.fr_flash.Controls.Add(Me.Label11)
        Me.fr_flash.Controls.Add(Me.Label10)
        Me.fr_flash.Controls.Add(Me.Label9)
        Me.fr_flash.Controls.Add(Me.rx69)
        Me.fr_flash.Controls.Add(Me.rx68)
        Me.fr_flash.Controls.Add(Me.rx66)
        Me.fr_flash.Controls.Add(Me.rx65)
        Me.fr_flash.Controls.Add(Me.rx64)
        Me.fr_flash.Controls.Add(Me.Label8)
        Me.fr_flash.Controls.Add(Me.rx63)
        Me.fr_flash.Controls.Add(Me.Label7)
        Me.fr_flash.Controls.Add(Me.rx62)
        Me.fr_flash.Controls.Add(Me.Label47)
        Me.fr_flash.Controls.Add(Me.Label46)
        Me.fr_flash.Controls.Add(Me.Label45)
        Me.fr_flash.Controls.Add(Me.Label44)
        Me.fr_flash.Controls.Add(Me.Label43)
        Me.fr_flash.Controls.Add(Me.Label42)
        Me.fr_flash.Controls.Add(Me.Label41)
        Me.fr_flash.Controls.Add(Me.Label40)
        Me.fr_flash.Controls.Add(Me.Label33)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash14)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash13)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash12)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash11)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash10)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash9)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash8)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash7)
        Me.fr_flash.Controls.Add(Me.cmd_set_flash6)
        Me.fr_flash.Controls.Add(Me.set_flash13)
        Me.fr_flash.Controls.Add(Me.set_flash12)
        Me.fr_flash.Controls.Add(Me.set_flash11)
        Me.fr_flash.Controls.Add(Me.set_flash10)
        Me.fr_flash.Controls.Add(Me.set_flash9)
        Me.fr_flash.Controls.Add(Me.set_flash8)
        Me.fr_flash.Controls.Add(Me.set_flash7)
        Me.fr_flash.Controls.Add(Me.set_flash6)
        Me.fr_flash.Controls.Add(Me.rx60)
        Me.fr_flash.Controls.Add(Me.rx59)
        Me.fr_flash.Controls.Add(Me.rx52)
        Me.fr_flash.Controls.Add(Me.rx51)
        Me.fr_flash.Controls.Add(Me.rx50)
        Me.fr_flash.Controls.Add(Me.rx49)
        Me.fr_flash.Controls.Add(Me.rx48)
        Me.fr_flash.Controls.Add(Me.rx47)
        Me.fr_flash.Controls.Add(Me.rx46)
        Me.fr_flash.Location = New System.Drawing.Point(291, 15)
        Me.fr_flash.Name = "fr_flash"
        Me.fr_flash.Size = New System.Drawing.Size(297, 603)
        Me.fr_flash.TabIndex = 103
        Me.fr_flash.TabStop = False
        Me.fr_flash.Text = "variables"
        '
        'rx19
        '
        Me.rx19.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx19.Enabled = False
        Me.rx19.Location = New System.Drawing.Point(107, 269)
        Me.rx19.Multiline = True
        Me.rx19.Name = "rx19"
        Me.rx19.ReadOnly = True
        Me.rx19.Size = New System.Drawing.Size(60, 19)
        Me.rx19.TabIndex = 139
        Me.rx19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx18
        '
        Me.rx18.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx18.Enabled = False
        Me.rx18.Location = New System.Drawing.Point(107, 244)
        Me.rx18.Multiline = True
        Me.rx18.Name = "rx18"
        Me.rx18.ReadOnly = True
        Me.rx18.Size = New System.Drawing.Size(60, 19)
        Me.rx18.TabIndex = 138
        Me.rx18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx17
        '
        Me.rx17.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx17.Enabled = False
        Me.rx17.Location = New System.Drawing.Point(107, 219)
        Me.rx17.Multiline = True
        Me.rx17.Name = "rx17"
        Me.rx17.ReadOnly = True
        Me.rx17.Size = New System.Drawing.Size(60, 19)
        Me.rx17.TabIndex = 137
        Me.rx17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 321)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 136
        Me.Label14.Text = "PWM"
        '
        'cmd_set_flash15
        '
        Me.cmd_set_flash15.Enabled = False
        Me.cmd_set_flash15.Location = New System.Drawing.Point(246, 317)
        Me.cmd_set_flash15.Name = "cmd_set_flash15"
        Me.cmd_set_flash15.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash15.TabIndex = 135
        Me.cmd_set_flash15.Text = "set"
        Me.cmd_set_flash15.UseVisualStyleBackColor = True
        '
        'set_flash15
        '
        Me.set_flash15.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash15.Location = New System.Drawing.Point(169, 317)
        Me.set_flash15.Multiline = True
        Me.set_flash15.Name = "set_flash15"
        Me.set_flash15.Size = New System.Drawing.Size(30, 20)
        Me.set_flash15.TabIndex = 134
        Me.set_flash15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx67
        '
        Me.rx67.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx67.Enabled = False
        Me.rx67.Location = New System.Drawing.Point(107, 317)
        Me.rx67.Multiline = True
        Me.rx67.Name = "rx67"
        Me.rx67.ReadOnly = True
        Me.rx67.Size = New System.Drawing.Size(30, 20)
        Me.rx67.TabIndex = 133
        Me.rx67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(6, 169)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(85, 13)
        Me.Label149.TabIndex = 132
        Me.Label149.Text = "PWM_corrected"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 13)
        Me.Label12.TabIndex = 131
        Me.Label12.Text = "PWM_Out_0-1200"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 119)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 13)
        Me.Label11.TabIndex = 130
        Me.Label11.Text = "Setvalue_after_vc"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 129
        Me.Label10.Text = "Setvalue_scaled"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "Setvalue_corrected"
        '
        'rx69
        '
        Me.rx69.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx69.Enabled = False
        Me.rx69.Location = New System.Drawing.Point(107, 169)
        Me.rx69.Multiline = True
        Me.rx69.Name = "rx69"
        Me.rx69.ReadOnly = True
        Me.rx69.Size = New System.Drawing.Size(60, 20)
        Me.rx69.TabIndex = 127
        Me.rx69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx68
        '
        Me.rx68.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx68.Enabled = False
        Me.rx68.Location = New System.Drawing.Point(107, 144)
        Me.rx68.Multiline = True
        Me.rx68.Name = "rx68"
        Me.rx68.ReadOnly = True
        Me.rx68.Size = New System.Drawing.Size(60, 20)
        Me.rx68.TabIndex = 126
        Me.rx68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx66
        '
        Me.rx66.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx66.Enabled = False
        Me.rx66.Location = New System.Drawing.Point(107, 119)
        Me.rx66.Multiline = True
        Me.rx66.Name = "rx66"
        Me.rx66.ReadOnly = True
        Me.rx66.Size = New System.Drawing.Size(60, 20)
        Me.rx66.TabIndex = 125
        Me.rx66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx65
        '
        Me.rx65.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx65.Enabled = False
        Me.rx65.Location = New System.Drawing.Point(107, 94)
        Me.rx65.Multiline = True
        Me.rx65.Name = "rx65"
        Me.rx65.ReadOnly = True
        Me.rx65.Size = New System.Drawing.Size(60, 20)
        Me.rx65.TabIndex = 124
        Me.rx65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx64
        '
        Me.rx64.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx64.Enabled = False
        Me.rx64.Location = New System.Drawing.Point(107, 69)
        Me.rx64.Multiline = True
        Me.rx64.Name = "rx64"
        Me.rx64.ReadOnly = True
        Me.rx64.Size = New System.Drawing.Size(60, 20)
        Me.rx64.TabIndex = 123
        Me.rx64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 122
        Me.Label8.Text = "Setvalue_0-1000"
        '
        'rx63
        '
        Me.rx63.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx63.Enabled = False
        Me.rx63.Location = New System.Drawing.Point(107, 44)
        Me.rx63.Multiline = True
        Me.rx63.Name = "rx63"
        Me.rx63.ReadOnly = True
        Me.rx63.Size = New System.Drawing.Size(60, 20)
        Me.rx63.TabIndex = 121
        Me.rx63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "Setvalue_Raw"
        '
        'rx62
        '
        Me.rx62.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx62.Enabled = False
        Me.rx62.Location = New System.Drawing.Point(107, 19)
        Me.rx62.Multiline = True
        Me.rx62.Name = "rx62"
        Me.rx62.ReadOnly = True
        Me.rx62.Size = New System.Drawing.Size(60, 20)
        Me.rx62.TabIndex = 119
        Me.rx62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 532)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(84, 13)
        Me.Label47.TabIndex = 118
        Me.Label47.Text = "Act._Val._Offset"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 506)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(78, 13)
        Me.Label46.TabIndex = 117
        Me.Label46.Text = "Act._Val._Gain"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 480)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(83, 13)
        Me.Label45.TabIndex = 116
        Me.Label45.Text = "Setvalue_Offset"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 454)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(77, 13)
        Me.Label44.TabIndex = 115
        Me.Label44.Text = "Setvalue_Gain"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(6, 428)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(73, 13)
        Me.Label43.TabIndex = 114
        Me.Label43.Text = "Increase_time"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 402)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 13)
        Me.Label42.TabIndex = 113
        Me.Label42.Text = "Increase_value"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 376)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(80, 13)
        Me.Label41.TabIndex = 112
        Me.Label41.Text = "Torque_Bottom"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 350)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(66, 13)
        Me.Label40.TabIndex = 111
        Me.Label40.Text = "Torque_Top"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 194)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(77, 13)
        Me.Label33.TabIndex = 104
        Me.Label33.Text = "Solder_Jumper"
        '
        'cmd_set_flash14
        '
        Me.cmd_set_flash14.Enabled = False
        Me.cmd_set_flash14.Location = New System.Drawing.Point(6, 562)
        Me.cmd_set_flash14.Name = "cmd_set_flash14"
        Me.cmd_set_flash14.Size = New System.Drawing.Size(268, 24)
        Me.cmd_set_flash14.TabIndex = 79
        Me.cmd_set_flash14.Text = "init flash"
        Me.cmd_set_flash14.UseVisualStyleBackColor = True
        '
        'cmd_set_flash13
        '
        Me.cmd_set_flash13.Enabled = False
        Me.cmd_set_flash13.Location = New System.Drawing.Point(246, 532)
        Me.cmd_set_flash13.Name = "cmd_set_flash13"
        Me.cmd_set_flash13.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash13.TabIndex = 78
        Me.cmd_set_flash13.Text = "set"
        Me.cmd_set_flash13.UseVisualStyleBackColor = True
        '
        'cmd_set_flash12
        '
        Me.cmd_set_flash12.Enabled = False
        Me.cmd_set_flash12.Location = New System.Drawing.Point(246, 506)
        Me.cmd_set_flash12.Name = "cmd_set_flash12"
        Me.cmd_set_flash12.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash12.TabIndex = 77
        Me.cmd_set_flash12.Text = "set"
        Me.cmd_set_flash12.UseVisualStyleBackColor = True
        '
        'cmd_set_flash11
        '
        Me.cmd_set_flash11.Enabled = False
        Me.cmd_set_flash11.Location = New System.Drawing.Point(246, 480)
        Me.cmd_set_flash11.Name = "cmd_set_flash11"
        Me.cmd_set_flash11.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash11.TabIndex = 76
        Me.cmd_set_flash11.Text = "set"
        Me.cmd_set_flash11.UseVisualStyleBackColor = True
        '
        'cmd_set_flash10
        '
        Me.cmd_set_flash10.Enabled = False
        Me.cmd_set_flash10.Location = New System.Drawing.Point(246, 454)
        Me.cmd_set_flash10.Name = "cmd_set_flash10"
        Me.cmd_set_flash10.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash10.TabIndex = 75
        Me.cmd_set_flash10.Text = "set"
        Me.cmd_set_flash10.UseVisualStyleBackColor = True
        '
        'cmd_set_flash9
        '
        Me.cmd_set_flash9.Enabled = False
        Me.cmd_set_flash9.Location = New System.Drawing.Point(246, 428)
        Me.cmd_set_flash9.Name = "cmd_set_flash9"
        Me.cmd_set_flash9.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash9.TabIndex = 74
        Me.cmd_set_flash9.Text = "set"
        Me.cmd_set_flash9.UseVisualStyleBackColor = True
        '
        'cmd_set_flash8
        '
        Me.cmd_set_flash8.Enabled = False
        Me.cmd_set_flash8.Location = New System.Drawing.Point(246, 402)
        Me.cmd_set_flash8.Name = "cmd_set_flash8"
        Me.cmd_set_flash8.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash8.TabIndex = 73
        Me.cmd_set_flash8.Text = "set"
        Me.cmd_set_flash8.UseVisualStyleBackColor = True
        '
        'cmd_set_flash7
        '
        Me.cmd_set_flash7.Enabled = False
        Me.cmd_set_flash7.Location = New System.Drawing.Point(246, 376)
        Me.cmd_set_flash7.Name = "cmd_set_flash7"
        Me.cmd_set_flash7.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash7.TabIndex = 72
        Me.cmd_set_flash7.Text = "set"
        Me.cmd_set_flash7.UseVisualStyleBackColor = True
        '
        'cmd_set_flash6
        '
        Me.cmd_set_flash6.Enabled = False
        Me.cmd_set_flash6.Location = New System.Drawing.Point(246, 350)
        Me.cmd_set_flash6.Name = "cmd_set_flash6"
        Me.cmd_set_flash6.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash6.TabIndex = 71
        Me.cmd_set_flash6.Text = "set"
        Me.cmd_set_flash6.UseVisualStyleBackColor = True
        '
        'set_flash13
        '
        Me.set_flash13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash13.Location = New System.Drawing.Point(169, 532)
        Me.set_flash13.Multiline = True
        Me.set_flash13.Name = "set_flash13"
        Me.set_flash13.Size = New System.Drawing.Size(70, 20)
        Me.set_flash13.TabIndex = 64
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
