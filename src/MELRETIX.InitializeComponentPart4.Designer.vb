Partial Class MELRETIX

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRETIX))
        Me.Label99.Size = New System.Drawing.Size(22, 13)
        Me.Label99.TabIndex = 117
        Me.Label99.Text = "2.5"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 84)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(22, 13)
        Me.Label98.TabIndex = 116
        Me.Label98.Text = "2.4"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 64)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(22, 13)
        Me.Label97.TabIndex = 115
        Me.Label97.Text = "2.3"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 44)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(22, 13)
        Me.Label96.TabIndex = 114
        Me.Label96.Text = "2.2"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 24)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(22, 13)
        Me.Label95.TabIndex = 113
        Me.Label95.Text = "2.1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Shape_dip0)
        Me.Panel1.Controls.Add(Me.Shape_dip1)
        Me.Panel1.Controls.Add(Me.Shape_dip2)
        Me.Panel1.Controls.Add(Me.Shape_dip3)
        Me.Panel1.Controls.Add(Me.Shape_dip4)
        Me.Panel1.Controls.Add(Me.Shape_dip5)
        Me.Panel1.Controls.Add(Me.Shape_dip6)
        Me.Panel1.Controls.Add(Me.Shape_dip7)
        Me.Panel1.Controls.Add(Me.Shape_dip8)
        Me.Panel1.Controls.Add(Me.Shape_dip9)
        Me.Panel1.Controls.Add(Me.rx0)
        Me.Panel1.Controls.Add(Me.rx1)
        Me.Panel1.Controls.Add(Me.rx2)
        Me.Panel1.Controls.Add(Me.rx3)
        Me.Panel1.Controls.Add(Me.rx4)
        Me.Panel1.Controls.Add(Me.rx5)
        Me.Panel1.Controls.Add(Me.rx6)
        Me.Panel1.Controls.Add(Me.rx7)
        Me.Panel1.Controls.Add(Me.rx8)
        Me.Panel1.Controls.Add(Me.rx9)
        Me.Panel1.Location = New System.Drawing.Point(36, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(60, 215)
        Me.Panel1.TabIndex = 123
        '
        'rx0
        '
        Me.rx0.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx0.Enabled = False
        Me.rx0.Location = New System.Drawing.Point(14, 5)
        Me.rx0.Multiline = True
        Me.rx0.Name = "rx0"
        Me.rx0.ReadOnly = True
        Me.rx0.Size = New System.Drawing.Size(40, 20)
        Me.rx0.TabIndex = 125
        Me.rx0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx4
        '
        Me.rx4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx4.Enabled = False
        Me.rx4.Location = New System.Drawing.Point(14, 85)
        Me.rx4.Multiline = True
        Me.rx4.Name = "rx4"
        Me.rx4.ReadOnly = True
        Me.rx4.Size = New System.Drawing.Size(40, 20)
        Me.rx4.TabIndex = 129
        Me.rx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx6
        '
        Me.rx6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx6.Enabled = False
        Me.rx6.Location = New System.Drawing.Point(14, 125)
        Me.rx6.Multiline = True
        Me.rx6.Name = "rx6"
        Me.rx6.ReadOnly = True
        Me.rx6.Size = New System.Drawing.Size(40, 20)
        Me.rx6.TabIndex = 131
        Me.rx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx7
        '
        Me.rx7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx7.Enabled = False
        Me.rx7.Location = New System.Drawing.Point(14, 145)
        Me.rx7.Multiline = True
        Me.rx7.Name = "rx7"
        Me.rx7.ReadOnly = True
        Me.rx7.Size = New System.Drawing.Size(40, 20)
        Me.rx7.TabIndex = 132
        Me.rx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx9
        '
        Me.rx9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx9.Enabled = False
        Me.rx9.Location = New System.Drawing.Point(14, 185)
        Me.rx9.Multiline = True
        Me.rx9.Name = "rx9"
        Me.rx9.ReadOnly = True
        Me.rx9.Size = New System.Drawing.Size(40, 20)
        Me.rx9.TabIndex = 135
        Me.rx9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Shape_dip3
        '
        Me.Shape_dip3.BackColor = System.Drawing.Color.White
        Me.Shape_dip3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip3.Location = New System.Drawing.Point(14, 65)
        Me.Shape_dip3.Name = "Shape_dip3"
        Me.Shape_dip3.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip3.TabIndex = 144
        '
        'Shape_dip5
        '
        Me.Shape_dip5.BackColor = System.Drawing.Color.White
        Me.Shape_dip5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip5.Location = New System.Drawing.Point(14, 105)
        Me.Shape_dip5.Name = "Shape_dip5"
        Me.Shape_dip5.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip5.TabIndex = 144
        '
        'Shape_dip6
        '
        Me.Shape_dip6.BackColor = System.Drawing.Color.White
        Me.Shape_dip6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip6.Location = New System.Drawing.Point(14, 125)
        Me.Shape_dip6.Name = "Shape_dip6"
        Me.Shape_dip6.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip6.TabIndex = 144
        '
        'Shape_dip7
        '
        Me.Shape_dip7.BackColor = System.Drawing.Color.White
        Me.Shape_dip7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip7.Location = New System.Drawing.Point(14, 145)
        Me.Shape_dip7.Name = "Shape_dip7"
        Me.Shape_dip7.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip7.TabIndex = 144
        '
        'Shape_dip8
        '
        Me.Shape_dip8.BackColor = System.Drawing.Color.White
        Me.Shape_dip8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip8.Location = New System.Drawing.Point(14, 165)
        Me.Shape_dip8.Name = "Shape_dip8"
        Me.Shape_dip8.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip8.TabIndex = 144
        '
        'Shape_dip9
        '
        Me.Shape_dip9.BackColor = System.Drawing.Color.White
        Me.Shape_dip9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip9.Location = New System.Drawing.Point(14, 185)
        Me.Shape_dip9.Name = "Shape_dip9"
        Me.Shape_dip9.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip9.TabIndex = 144
        '
        'fr_settings
        '
        Me.fr_settings.Controls.Add(Me.lbl_type)
        Me.fr_settings.Controls.Add(Me.lb_board)
        Me.fr_settings.Controls.Add(Me.Label87)
        Me.fr_settings.Controls.Add(Me.txtMaxWerk)
        Me.fr_settings.Controls.Add(Me.Label88)
        Me.fr_settings.Controls.Add(Me.txtMinWerk)
        Me.fr_settings.Controls.Add(Me.Label89)
        Me.fr_settings.Controls.Add(Me.txtFirmwareVersion)
        Me.fr_settings.Controls.Add(Me.Label90)
        Me.fr_settings.Controls.Add(Me.jp0)
        Me.fr_settings.Controls.Add(Me.Label91)
        Me.fr_settings.Controls.Add(Me.jp1)
        Me.fr_settings.Controls.Add(Me.Label92)
        Me.fr_settings.Controls.Add(Me.jp2)
        Me.fr_settings.Controls.Add(Me.Label93)
        Me.fr_settings.Controls.Add(Me.jp3)
        Me.fr_settings.Controls.Add(Me.Label94)
        Me.fr_settings.Controls.Add(Me.jp4)
        Me.fr_settings.Controls.Add(Me.fr_solderjumper)
        Me.fr_settings.Controls.Add(Me.Label148)
        Me.fr_settings.Controls.Add(Me.txt_solder_jumper)
        Me.fr_settings.Controls.Add(Me.Label126)
        Me.fr_settings.Controls.Add(Me.txtDrehmomentOben)
        Me.fr_settings.Controls.Add(Me.txt_drehmo_oben)
        Me.fr_settings.Controls.Add(Me.Label124)
        Me.fr_settings.Controls.Add(Me.txt_drehmo_max_hold)
        Me.fr_settings.Controls.Add(Me.Label127)
        Me.fr_settings.Controls.Add(Me.txtDrehmomentUnten)
        Me.fr_settings.Controls.Add(Me.txt_drehmo_unten)
        Me.fr_settings.Controls.Add(Me.Label125)
        Me.fr_settings.Controls.Add(Me.txt_drehmo_min_hold)
        Me.fr_settings.Controls.Add(Me.Label128)
        Me.fr_settings.Controls.Add(Me.txt_betriebsauftrags_nummer)
        Me.fr_settings.Controls.Add(Me.cmd_auftrag_einlesen)
        Me.fr_settings.Controls.Add(Me.Label129)
        Me.fr_settings.Controls.Add(Me.txt_serialnumber)
        Me.fr_settings.Controls.Add(Me.cmb_seriennummer_liste)
        Me.fr_settings.Controls.Add(Me.Label123)
        Me.fr_settings.Controls.Add(Me.rx100)
        Me.fr_settings.Controls.Add(Me.lbl_board_version)
        Me.fr_settings.Controls.Add(Me.Label130)
        Me.fr_settings.Controls.Add(Me.txt_soft_schalter)
        Me.fr_settings.Controls.Add(Me.comboxSoftwareSchalter)
        Me.fr_settings.Controls.Add(Me.opt_speicherpfad0)
        Me.fr_settings.Controls.Add(Me.opt_speicherpfad1)
        Me.fr_settings.Controls.Add(Me.txt_speicherpfad_in_datei_schreiben)
        Me.fr_settings.Controls.Add(Me.cmdübertragen)
        Me.fr_settings.Controls.Add(Me.cmdindateischreiben)
        Me.fr_settings.Controls.Add(Me.lbl_write_to_actuator)
        Me.fr_settings.Controls.Add(Me.lbl_write_to_file)
        Me.fr_settings.Dock = System.Windows.Forms.DockStyle.Left
        Me.fr_settings.Location = New System.Drawing.Point(3, 3)
        Me.fr_settings.Name = "fr_settings"
        Me.fr_settings.Size = New System.Drawing.Size(363, 624)
        Me.fr_settings.TabIndex = 5
        Me.fr_settings.TabStop = False
        '
        'lbl_type
        '
        Me.lbl_type.AutoSize = True
        Me.lbl_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_type.Location = New System.Drawing.Point(6, 20)
        Me.lbl_type.Name = "lbl_type"
        Me.lbl_type.Size = New System.Drawing.Size(0, 15)
        Me.lbl_type.TabIndex = 1
        '
        'lb_board
        '
        Me.lb_board.AutoSize = True
        Me.lb_board.Location = New System.Drawing.Point(180, 21)
        Me.lb_board.Name = "lb_board"
        Me.lb_board.Size = New System.Drawing.Size(0, 13)
        Me.lb_board.TabIndex = 2
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 53)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(104, 13)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "Max-Factory (5400):"
        '
        'txtMaxWerk
        '
        Me.txtMaxWerk.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtMaxWerk.Location = New System.Drawing.Point(115, 50)
        Me.txtMaxWerk.Name = "txtMaxWerk"
        Me.txtMaxWerk.ReadOnly = True
        Me.txtMaxWerk.Size = New System.Drawing.Size(60, 20)
        Me.txtMaxWerk.TabIndex = 4
        Me.txtMaxWerk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 77)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(98, 13)
        Me.Label88.TabIndex = 5
        Me.Label88.Text = "Min-Factory (600):"
        '
        'txtMinWerk
        '
        Me.txtMinWerk.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtMinWerk.Location = New System.Drawing.Point(115, 74)
        Me.txtMinWerk.Name = "txtMinWerk"
        Me.txtMinWerk.ReadOnly = True
        Me.txtMinWerk.Size = New System.Drawing.Size(60, 20)
        Me.txtMinWerk.TabIndex = 6
        Me.txtMinWerk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 101)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(91, 13)
        Me.Label89.TabIndex = 7
        Me.Label89.Text = "Firmware-Version:"
        '
        'txtFirmwareVersion
        '
        Me.txtFirmwareVersion.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtFirmwareVersion.Location = New System.Drawing.Point(115, 98)
        Me.txtFirmwareVersion.Name = "txtFirmwareVersion"
        Me.txtFirmwareVersion.ReadOnly = True
        Me.txtFirmwareVersion.Size = New System.Drawing.Size(60, 20)
        Me.txtFirmwareVersion.TabIndex = 8
        Me.txtFirmwareVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 125)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(41, 13)
        Me.Label90.TabIndex = 9
        Me.Label90.Text = "Spring:"
        '
        'jp0
        '
        Me.jp0.BackColor = System.Drawing.SystemColors.MenuBar
        Me.jp0.Location = New System.Drawing.Point(115, 122)
        Me.jp0.Name = "jp0"
        Me.jp0.ReadOnly = True
        Me.jp0.Size = New System.Drawing.Size(100, 20)
        Me.jp0.TabIndex = 10
        Me.jp0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 149)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(52, 13)
        Me.Label91.TabIndex = 11
        Me.Label91.Text = "Direction:"
        '
        'jp1
        '
        Me.jp1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.jp1.Location = New System.Drawing.Point(115, 146)
        Me.jp1.Name = "jp1"
        Me.jp1.ReadOnly = True
        Me.jp1.Size = New System.Drawing.Size(100, 20)
        Me.jp1.TabIndex = 12
        Me.jp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 173)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(37, 13)
        Me.Label92.TabIndex = 13
        Me.Label92.Text = "Force:"
        '
        'jp2
        '
        Me.jp2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.jp2.Location = New System.Drawing.Point(115, 170)
        Me.jp2.Name = "jp2"
        Me.jp2.ReadOnly = True
        Me.jp2.Size = New System.Drawing.Size(100, 20)
        Me.jp2.TabIndex = 14
        Me.jp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 197)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(37, 13)
        Me.Label93.TabIndex = 15
        Me.Label93.Text = "Motor:"
        '
        'jp3
        '
        Me.jp3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.jp3.Location = New System.Drawing.Point(115, 194)
        Me.jp3.Name = "jp3"
        Me.jp3.ReadOnly = True
        Me.jp3.Size = New System.Drawing.Size(100, 20)
        Me.jp3.TabIndex = 16
        Me.jp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 221)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(41, 13)
        Me.Label94.TabIndex = 17
        Me.Label94.Text = "Speed:"
        '
        'jp4
        '
        Me.jp4.BackColor = System.Drawing.SystemColors.MenuBar
        Me.jp4.Location = New System.Drawing.Point(115, 218)
        Me.jp4.Name = "jp4"
        Me.jp4.ReadOnly = True
        Me.jp4.Size = New System.Drawing.Size(100, 20)
        Me.jp4.TabIndex = 18
        Me.jp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fr_solderjumper
        '
        Me.fr_solderjumper.Controls.Add(Me.lbl_lj1)
        Me.fr_solderjumper.Controls.Add(Me.lbl_lj2)
        Me.fr_solderjumper.Controls.Add(Me.lbl_lj3)
        Me.fr_solderjumper.Controls.Add(Me.lbl_lj4)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_1_open)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_4_open)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_3_open)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_2_open)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_1_close)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_2_close)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_4_close)
        Me.fr_solderjumper.Controls.Add(Me.PictureBox_lj_3_close)
        Me.fr_solderjumper.Location = New System.Drawing.Point(230, 160)
        Me.fr_solderjumper.Name = "fr_solderjumper"
        Me.fr_solderjumper.Size = New System.Drawing.Size(124, 73)
        Me.fr_solderjumper.TabIndex = 19
        Me.fr_solderjumper.TabStop = False
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(6, 245)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(79, 13)
        Me.Label148.TabIndex = 20
        Me.Label148.Text = "Solder_Jumper:"
        '
        'txt_solder_jumper
        '
        Me.txt_solder_jumper.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_solder_jumper.Location = New System.Drawing.Point(115, 242)
        Me.txt_solder_jumper.Name = "txt_solder_jumper"
        Me.txt_solder_jumper.ReadOnly = True
        Me.txt_solder_jumper.Size = New System.Drawing.Size(40, 20)
        Me.txt_solder_jumper.TabIndex = 21
        Me.txt_solder_jumper.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 269)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(66, 13)
        Me.Label126.TabIndex = 22
        Me.Label126.Text = "Torque_Top:"
        '
        'txtDrehmomentOben
        '
        Me.txtDrehmomentOben.Location = New System.Drawing.Point(115, 266)
        Me.txtDrehmomentOben.Name = "txtDrehmomentOben"
        Me.txtDrehmomentOben.Size = New System.Drawing.Size(50, 20)
        Me.txtDrehmomentOben.TabIndex = 23
        Me.txtDrehmomentOben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_drehmo_oben
        '
        Me.txt_drehmo_oben.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_drehmo_oben.Location = New System.Drawing.Point(170, 266)
        Me.txt_drehmo_oben.Name = "txt_drehmo_oben"
        Me.txt_drehmo_oben.ReadOnly = True
        Me.txt_drehmo_oben.Size = New System.Drawing.Size(45, 20)
        Me.txt_drehmo_oben.TabIndex = 24
        Me.txt_drehmo_oben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(221, 269)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(53, 13)
        Me.Label124.TabIndex = 25
        Me.Label124.Text = "Hold-Max:"
        '
        'txt_drehmo_max_hold
        '
        Me.txt_drehmo_max_hold.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_drehmo_max_hold.Location = New System.Drawing.Point(280, 266)
        Me.txt_drehmo_max_hold.Name = "txt_drehmo_max_hold"
        Me.txt_drehmo_max_hold.ReadOnly = True
        Me.txt_drehmo_max_hold.Size = New System.Drawing.Size(50, 20)
        Me.txt_drehmo_max_hold.TabIndex = 26
        Me.txt_drehmo_max_hold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 301)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(80, 13)
        Me.Label127.TabIndex = 27
        Me.Label127.Text = "Torque_Bottom:"
        '
        'txtDrehmomentUnten
        '
        Me.txtDrehmomentUnten.Location = New System.Drawing.Point(115, 298)
        Me.txtDrehmomentUnten.Name = "txtDrehmomentUnten"
        Me.txtDrehmomentUnten.Size = New System.Drawing.Size(50, 20)
        Me.txtDrehmomentUnten.TabIndex = 28
        Me.txtDrehmomentUnten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_drehmo_unten
        '
        Me.txt_drehmo_unten.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_drehmo_unten.Location = New System.Drawing.Point(170, 298)
        Me.txt_drehmo_unten.Name = "txt_drehmo_unten"
        Me.txt_drehmo_unten.ReadOnly = True
        Me.txt_drehmo_unten.Size = New System.Drawing.Size(45, 20)
        Me.txt_drehmo_unten.TabIndex = 29
        Me.txt_drehmo_unten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(221, 301)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(50, 13)
        Me.Label125.TabIndex = 30
        Me.Label125.Text = "Hold-Min:"
        '
        'txt_drehmo_min_hold
        '
        Me.txt_drehmo_min_hold.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_drehmo_min_hold.Location = New System.Drawing.Point(280, 298)
        Me.txt_drehmo_min_hold.Name = "txt_drehmo_min_hold"
        Me.txt_drehmo_min_hold.ReadOnly = True
        Me.txt_drehmo_min_hold.Size = New System.Drawing.Size(50, 20)
        Me.txt_drehmo_min_hold.TabIndex = 31
        Me.txt_drehmo_min_hold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 355)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(80, 13)
        Me.Label128.TabIndex = 32
        Me.Label128.Text = "Business order:"
        Me.Label128.Visible = False
        '
        'txt_betriebsauftrags_nummer
        '
        Me.txt_betriebsauftrags_nummer.Location = New System.Drawing.Point(115, 352)
        Me.txt_betriebsauftrags_nummer.Name = "txt_betriebsauftrags_nummer"
        Me.txt_betriebsauftrags_nummer.Size = New System.Drawing.Size(100, 20)
        Me.txt_betriebsauftrags_nummer.TabIndex = 33
        Me.txt_betriebsauftrags_nummer.Visible = False
        '
        'cmd_auftrag_einlesen
        '
        Me.cmd_auftrag_einlesen.Location = New System.Drawing.Point(225, 351)
        Me.cmd_auftrag_einlesen.Name = "cmd_auftrag_einlesen"
        Me.cmd_auftrag_einlesen.Size = New System.Drawing.Size(75, 22)
        Me.cmd_auftrag_einlesen.TabIndex = 34
        Me.cmd_auftrag_einlesen.Text = "search"
        Me.cmd_auftrag_einlesen.UseVisualStyleBackColor = True
        Me.cmd_auftrag_einlesen.Visible = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(6, 381)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(68, 13)
        Me.Label129.TabIndex = 35
        Me.Label129.Text = "Serialnumber"
        '
        'txt_serialnumber
        '
        Me.txt_serialnumber.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_serialnumber.Location = New System.Drawing.Point(115, 378)
        Me.txt_serialnumber.Name = "txt_serialnumber"
        Me.txt_serialnumber.ReadOnly = True
        Me.txt_serialnumber.Size = New System.Drawing.Size(100, 20)
        Me.txt_serialnumber.TabIndex = 36
        '
        'cmb_seriennummer_liste
        '
        Me.cmb_seriennummer_liste.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_seriennummer_liste.FormattingEnabled = True
        Me.cmb_seriennummer_liste.Location = New System.Drawing.Point(225, 378)
        Me.cmb_seriennummer_liste.Name = "cmb_seriennummer_liste"
        Me.cmb_seriennummer_liste.Size = New System.Drawing.Size(130, 21)
        Me.cmb_seriennummer_liste.TabIndex = 37
        Me.cmb_seriennummer_liste.Visible = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(6, 407)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(38, 13)
        Me.Label123.TabIndex = 38
        Me.Label123.Text = "Board:"
        '
        'rx100
        '
        Me.rx100.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx100.Location = New System.Drawing.Point(115, 404)
        Me.rx100.Name = "rx100"
        Me.rx100.ReadOnly = True
        Me.rx100.Size = New System.Drawing.Size(25, 20)
        Me.rx100.TabIndex = 39
        Me.rx100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_board_version
        '
        Me.lbl_board_version.AutoSize = True
        Me.lbl_board_version.Location = New System.Drawing.Point(146, 407)
        Me.lbl_board_version.Name = "lbl_board_version"
        Me.lbl_board_version.Size = New System.Drawing.Size(0, 13)
        Me.lbl_board_version.TabIndex = 40
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(6, 433)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(58, 13)
        Me.Label130.TabIndex = 41
        Me.Label130.Text = "Softswitch:"
        '
        'txt_soft_schalter
        '
        Me.txt_soft_schalter.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_soft_schalter.Location = New System.Drawing.Point(115, 430)
        Me.txt_soft_schalter.Name = "txt_soft_schalter"
        Me.txt_soft_schalter.ReadOnly = True
        Me.txt_soft_schalter.Size = New System.Drawing.Size(25, 20)
        Me.txt_soft_schalter.TabIndex = 42
        Me.txt_soft_schalter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'comboxSoftwareSchalter
        '
        Me.comboxSoftwareSchalter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboxSoftwareSchalter.FormattingEnabled = True
        Me.comboxSoftwareSchalter.Location = New System.Drawing.Point(146, 430)
        Me.comboxSoftwareSchalter.Name = "comboxSoftwareSchalter"
        Me.comboxSoftwareSchalter.Size = New System.Drawing.Size(209, 21)
        Me.comboxSoftwareSchalter.TabIndex = 43
        '
        'opt_speicherpfad0
        '
        Me.opt_speicherpfad0.AutoSize = True
        Me.opt_speicherpfad0.Checked = True
        Me.opt_speicherpfad0.Location = New System.Drawing.Point(9, 462)
        Me.opt_speicherpfad0.Name = "opt_speicherpfad0"
        Me.opt_speicherpfad0.Size = New System.Drawing.Size(60, 17)
        Me.opt_speicherpfad0.TabIndex = 44
        Me.opt_speicherpfad0.TabStop = True
        Me.opt_speicherpfad0.Text = "custom"
        Me.opt_speicherpfad0.UseVisualStyleBackColor = True
        '
        'opt_speicherpfad1
        '
        Me.opt_speicherpfad1.AutoSize = True
        Me.opt_speicherpfad1.Location = New System.Drawing.Point(115, 462)
        Me.opt_speicherpfad1.Name = "opt_speicherpfad1"
        Me.opt_speicherpfad1.Size = New System.Drawing.Size(70, 17)
        Me.opt_speicherpfad1.TabIndex = 45
        Me.opt_speicherpfad1.Text = "fileserver"
        Me.opt_speicherpfad1.UseVisualStyleBackColor = True
        Me.opt_speicherpfad1.Visible = False
        '
        'txt_speicherpfad_in_datei_schreiben
        '
        Me.txt_speicherpfad_in_datei_schreiben.Location = New System.Drawing.Point(6, 484)
        Me.txt_speicherpfad_in_datei_schreiben.Name = "txt_speicherpfad_in_datei_schreiben"
        Me.txt_speicherpfad_in_datei_schreiben.Size = New System.Drawing.Size(349, 20)
        Me.txt_speicherpfad_in_datei_schreiben.TabIndex = 46
        '
        'cmdübertragen
        '
        Me.cmdübertragen.Location = New System.Drawing.Point(6, 512)
        Me.cmdübertragen.Name = "cmdübertragen"
        Me.cmdübertragen.Size = New System.Drawing.Size(170, 30)
        Me.cmdübertragen.TabIndex = 47
        Me.cmdübertragen.Text = "write to actuator"
        Me.cmdübertragen.UseVisualStyleBackColor = True
        Me.cmdübertragen.Visible = False
        '
        'cmdindateischreiben
        '
        Me.cmdindateischreiben.Location = New System.Drawing.Point(185, 512)
        Me.cmdindateischreiben.Name = "cmdindateischreiben"
        Me.cmdindateischreiben.Size = New System.Drawing.Size(170, 30)
        Me.cmdindateischreiben.TabIndex = 48
        Me.cmdindateischreiben.Text = "write to file"
        Me.cmdindateischreiben.UseVisualStyleBackColor = True
        Me.cmdindateischreiben.Visible = False
        '
        'lbl_write_to_actuator
        '
        Me.lbl_write_to_actuator.AutoSize = True
        Me.lbl_write_to_actuator.Location = New System.Drawing.Point(6, 548)
        Me.lbl_write_to_actuator.Name = "lbl_write_to_actuator"
        Me.lbl_write_to_actuator.Size = New System.Drawing.Size(0, 13)
        Me.lbl_write_to_actuator.TabIndex = 49
        '
        'lbl_write_to_file
        '
        Me.lbl_write_to_file.AutoSize = True
        Me.lbl_write_to_file.Location = New System.Drawing.Point(185, 548)
        Me.lbl_write_to_file.Name = "lbl_write_to_file"
        Me.lbl_write_to_file.Size = New System.Drawing.Size(0, 13)
        Me.lbl_write_to_file.TabIndex = 50
        '
        'lbl_lj1
        '
        Me.lbl_lj1.AutoSize = True
        Me.lbl_lj1.Location = New System.Drawing.Point(1, 20)
        Me.lbl_lj1.Name = "lbl_lj1"
        Me.lbl_lj1.Size = New System.Drawing.Size(30, 13)
        Me.lbl_lj1.TabIndex = 159
        Me.lbl_lj1.Text = "LJ_1"
        '
        'lbl_lj2
        '
        Me.lbl_lj2.AutoSize = True
        Me.lbl_lj2.Location = New System.Drawing.Point(1, 50)
        Me.lbl_lj2.Name = "lbl_lj2"
        Me.lbl_lj2.Size = New System.Drawing.Size(30, 13)
        Me.lbl_lj2.TabIndex = 160
        Me.lbl_lj2.Text = "LJ_2"
        '
        'lbl_lj3
        '
        Me.lbl_lj3.AutoSize = True
        Me.lbl_lj3.Location = New System.Drawing.Point(90, 50)
        Me.lbl_lj3.Name = "lbl_lj3"
        Me.lbl_lj3.Size = New System.Drawing.Size(30, 13)
        Me.lbl_lj3.TabIndex = 161
        Me.lbl_lj3.Text = "LJ_3"
        '
        'lbl_lj4
        '
        Me.lbl_lj4.AutoSize = True
        Me.lbl_lj4.Location = New System.Drawing.Point(90, 20)
        Me.lbl_lj4.Name = "lbl_lj4"
        Me.lbl_lj4.Size = New System.Drawing.Size(30, 13)
        Me.lbl_lj4.TabIndex = 162
        Me.lbl_lj4.Text = "LJ_4"
        '
        'PictureBox_lj_1_open
        '
        Me.PictureBox_lj_1_open.Image = CType(resources.GetObject("PictureBox_lj_1_open.Image"), System.Drawing.Image)
        Me.PictureBox_lj_1_open.InitialImage = CType(resources.GetObject("PictureBox_lj_1_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_lj_1_open.Location = New System.Drawing.Point(32, 15)
        Me.PictureBox_lj_1_open.Name = "PictureBox_lj_1_open"
        Me.PictureBox_lj_1_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_1_open.TabIndex = 163
        Me.PictureBox_lj_1_open.TabStop = False
        '
        'PictureBox_lj_4_open
        '
        Me.PictureBox_lj_4_open.Image = CType(resources.GetObject("PictureBox_lj_4_open.Image"), System.Drawing.Image)
        Me.PictureBox_lj_4_open.InitialImage = CType(resources.GetObject("PictureBox_lj_4_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_lj_4_open.Location = New System.Drawing.Point(62, 15)
        Me.PictureBox_lj_4_open.Name = "PictureBox_lj_4_open"
        Me.PictureBox_lj_4_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_4_open.TabIndex = 164
        Me.PictureBox_lj_4_open.TabStop = False
        '
        'PictureBox_lj_3_open
        '
        Me.PictureBox_lj_3_open.Image = CType(resources.GetObject("PictureBox_lj_3_open.Image"), System.Drawing.Image)
        Me.PictureBox_lj_3_open.InitialImage = CType(resources.GetObject("PictureBox_lj_3_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_lj_3_open.Location = New System.Drawing.Point(62, 40)
        Me.PictureBox_lj_3_open.Name = "PictureBox_lj_3_open"
        Me.PictureBox_lj_3_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_3_open.TabIndex = 165
        Me.PictureBox_lj_3_open.TabStop = False
        '
        'PictureBox_lj_2_open
        '
        Me.PictureBox_lj_2_open.Image = CType(resources.GetObject("PictureBox_lj_2_open.Image"), System.Drawing.Image)
        Me.PictureBox_lj_2_open.InitialImage = CType(resources.GetObject("PictureBox_lj_2_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_lj_2_open.Location = New System.Drawing.Point(32, 40)
        Me.PictureBox_lj_2_open.Name = "PictureBox_lj_2_open"
        Me.PictureBox_lj_2_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_2_open.TabIndex = 166
        Me.PictureBox_lj_2_open.TabStop = False
        '
        'PictureBox_lj_1_close
        '
        Me.PictureBox_lj_1_close.Image = CType(resources.GetObject("PictureBox_lj_1_close.Image"), System.Drawing.Image)
        Me.PictureBox_lj_1_close.Location = New System.Drawing.Point(32, 15)
        Me.PictureBox_lj_1_close.Name = "PictureBox_lj_1_close"
        Me.PictureBox_lj_1_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_1_close.TabIndex = 167
        Me.PictureBox_lj_1_close.TabStop = False
        '
        'PictureBox_lj_2_close
        '
        Me.PictureBox_lj_2_close.Image = CType(resources.GetObject("PictureBox_lj_2_close.Image"), System.Drawing.Image)
        Me.PictureBox_lj_2_close.Location = New System.Drawing.Point(32, 40)
        Me.PictureBox_lj_2_close.Name = "PictureBox_lj_2_close"
        Me.PictureBox_lj_2_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_2_close.TabIndex = 168
        Me.PictureBox_lj_2_close.TabStop = False
        '
        'PictureBox_lj_4_close
        '
        Me.PictureBox_lj_4_close.Image = CType(resources.GetObject("PictureBox_lj_4_close.Image"), System.Drawing.Image)
        Me.PictureBox_lj_4_close.Location = New System.Drawing.Point(62, 15)
        Me.PictureBox_lj_4_close.Name = "PictureBox_lj_4_close"
        Me.PictureBox_lj_4_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_4_close.TabIndex = 169
        Me.PictureBox_lj_4_close.TabStop = False
        '
        'PictureBox_lj_3_close
        '
        Me.PictureBox_lj_3_close.Image = CType(resources.GetObject("PictureBox_lj_3_close.Image"), System.Drawing.Image)
        Me.PictureBox_lj_3_close.Location = New System.Drawing.Point(62, 40)
        Me.PictureBox_lj_3_close.Name = "PictureBox_lj_3_close"
        Me.PictureBox_lj_3_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_lj_3_close.TabIndex = 170
        Me.PictureBox_lj_3_close.TabStop = False
        '
        'lb_kn
        '
        Me.lb_kn.AutoSize = True
        Me.lb_kn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_kn.Location = New System.Drawing.Point(420, 30)
        Me.lb_kn.Name = "lb_kn"
        Me.lb_kn.Size = New System.Drawing.Size(22, 15)
        Me.lb_kn.TabIndex = 178
        Me.lb_kn.Text = "kN"
        '
        'p_drehmoanzeige
        '
        Me.p_drehmoanzeige.Controls.Add(Me.txt_drehmomentanzeige)
        Me.p_drehmoanzeige.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.p_drehmoanzeige.Location = New System.Drawing.Point(264, 20)
        Me.p_drehmoanzeige.Name = "p_drehmoanzeige"
        Me.p_drehmoanzeige.Size = New System.Drawing.Size(150, 36)
        Me.p_drehmoanzeige.TabIndex = 179
        '
        'txt_drehmomentanzeige
        '
        Me.txt_drehmomentanzeige.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_drehmomentanzeige.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_drehmomentanzeige.Location = New System.Drawing.Point(3, 3)
        Me.txt_drehmomentanzeige.Name = "txt_drehmomentanzeige"
        Me.txt_drehmomentanzeige.ReadOnly = True
        Me.txt_drehmomentanzeige.Size = New System.Drawing.Size(140, 26)
        Me.txt_drehmomentanzeige.TabIndex = 0
        Me.txt_drehmomentanzeige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdindateischreiben_customer
        '
        Me.cmdindateischreiben_customer.Location = New System.Drawing.Point(264, 70)
        Me.cmdindateischreiben_customer.Name = "cmdindateischreiben_customer"
        Me.cmdindateischreiben_customer.Size = New System.Drawing.Size(150, 30)
        Me.cmdindateischreiben_customer.TabIndex = 181
        Me.cmdindateischreiben_customer.Text = "write to file"
        Me.cmdindateischreiben_customer.UseVisualStyleBackColor = True
        Me.cmdindateischreiben_customer.Visible = False
        '
        'fr_variables
        '
        Me.fr_variables.Controls.Add(Me.Label32)
        Me.fr_variables.Controls.Add(Me.rx40)
        Me.fr_variables.Controls.Add(Me.Label39)
        Me.fr_variables.Controls.Add(Me.rx45)
        Me.fr_variables.Controls.Add(Me.set_flash5)
        Me.fr_variables.Controls.Add(Me.cmd_set_flash5)
        Me.fr_variables.Controls.Add(Me.Label34)
        Me.fr_variables.Controls.Add(Me.rx39)
        Me.fr_variables.Controls.Add(Me.set_flash0)
        Me.fr_variables.Controls.Add(Me.cmd_set_flash0)
        Me.fr_variables.Controls.Add(Me.Label35)
        Me.fr_variables.Controls.Add(Me.rx41)
        Me.fr_variables.Controls.Add(Me.set_flash1)
        Me.fr_variables.Controls.Add(Me.cmd_set_flash1)
        Me.fr_variables.Controls.Add(Me.Label36)
        Me.fr_variables.Controls.Add(Me.rx42)
        Me.fr_variables.Controls.Add(Me.set_flash2)
        Me.fr_variables.Controls.Add(Me.cmd_set_flash2)
        Me.fr_variables.Controls.Add(Me.Label37)
        Me.fr_variables.Controls.Add(Me.rx43)
        Me.fr_variables.Controls.Add(Me.set_flash3)
        Me.fr_variables.Controls.Add(Me.cmd_set_flash3)
        Me.fr_variables.Controls.Add(Me.Label38)
        Me.fr_variables.Controls.Add(Me.rx44)
        Me.fr_variables.Controls.Add(Me.set_flash4)
        Me.fr_variables.Controls.Add(Me.cmd_set_flash4)
        Me.fr_variables.Controls.Add(Me.Label3)
        Me.fr_variables.Controls.Add(Me.rx56)
        Me.fr_variables.Controls.Add(Me.Label4)
        Me.fr_variables.Controls.Add(Me.rx57)
        Me.fr_variables.Controls.Add(Me.Label5)
        Me.fr_variables.Controls.Add(Me.rx58)
        Me.fr_variables.Controls.Add(Me.opt_sollwert_0)
        Me.fr_variables.Controls.Add(Me.opt_sollwert_1)
        Me.fr_variables.Controls.Add(Me.Label6)
        Me.fr_variables.Controls.Add(Me.rx61)
        Me.fr_variables.Controls.Add(Me.txt_sollwertanzeige)
        Me.fr_variables.Controls.Add(Me.lb_sollwert_einheit)
        Me.fr_variables.Controls.Add(Me.lb1)
        Me.fr_variables.Controls.Add(Me.rx53)
        Me.fr_variables.Controls.Add(Me.Label1)
        Me.fr_variables.Controls.Add(Me.rx54)
        Me.fr_variables.Controls.Add(Me.Label2)
        Me.fr_variables.Controls.Add(Me.rx55)
        Me.fr_variables.Location = New System.Drawing.Point(187, 240)
        Me.fr_variables.Name = "fr_variables"
        Me.fr_variables.Size = New System.Drawing.Size(297, 315)
        Me.fr_variables.TabIndex = 181
        Me.fr_variables.TabStop = False
        Me.fr_variables.Text = "variables"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 45)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 13)
        Me.Label39.TabIndex = 109
        Me.Label39.Text = "Serialnumber"
        '
        'rx45
        '
        Me.rx45.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx45.Enabled = False
        Me.rx45.Location = New System.Drawing.Point(100, 45)
        Me.rx45.Multiline = True
        Me.rx45.Name = "rx45"
        Me.rx45.ReadOnly = True
        Me.rx45.Size = New System.Drawing.Size(70, 20)
        Me.rx45.TabIndex = 110
        Me.rx45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'set_flash5
        '
        Me.set_flash5.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash5.Location = New System.Drawing.Point(176, 45)
        Me.set_flash5.Multiline = True
        Me.set_flash5.Name = "set_flash5"
        Me.set_flash5.Size = New System.Drawing.Size(60, 20)
        Me.set_flash5.TabIndex = 111
        Me.set_flash5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_set_flash5
        '
        Me.cmd_set_flash5.Location = New System.Drawing.Point(240, 45)
        Me.cmd_set_flash5.Name = "cmd_set_flash5"
        Me.cmd_set_flash5.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash5.TabIndex = 112
        Me.cmd_set_flash5.Text = "set"
        Me.cmd_set_flash5.UseVisualStyleBackColor = True
        '
        'set_flash0
        '
        Me.set_flash0.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash0.Location = New System.Drawing.Point(176, 65)
        Me.set_flash0.Multiline = True
        Me.set_flash0.Name = "set_flash0"
        Me.set_flash0.Size = New System.Drawing.Size(60, 20)
        Me.set_flash0.TabIndex = 113
        Me.set_flash0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_set_flash0
        '
        Me.cmd_set_flash0.Location = New System.Drawing.Point(240, 65)
        Me.cmd_set_flash0.Name = "cmd_set_flash0"
        Me.cmd_set_flash0.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash0.TabIndex = 114
        Me.cmd_set_flash0.Text = "set"
        Me.cmd_set_flash0.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 85)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 13)
        Me.Label35.TabIndex = 115
        Me.Label35.Text = "Factory_Max"
        '
        'rx41
        '
        Me.rx41.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx41.Enabled = False
        Me.rx41.Location = New System.Drawing.Point(100, 85)
        Me.rx41.Multiline = True
        Me.rx41.Name = "rx41"
        Me.rx41.ReadOnly = True
        Me.rx41.Size = New System.Drawing.Size(70, 20)
        Me.rx41.TabIndex = 116
        Me.rx41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'set_flash1
        '
        Me.set_flash1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash1.Location = New System.Drawing.Point(176, 85)
        Me.set_flash1.Multiline = True
        Me.set_flash1.Name = "set_flash1"
        Me.set_flash1.Size = New System.Drawing.Size(60, 20)
        Me.set_flash1.TabIndex = 117
        Me.set_flash1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_set_flash1
        '
        Me.cmd_set_flash1.Location = New System.Drawing.Point(240, 85)
        Me.cmd_set_flash1.Name = "cmd_set_flash1"
        Me.cmd_set_flash1.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash1.TabIndex = 118
        Me.cmd_set_flash1.Text = "set"
        Me.cmd_set_flash1.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 13)
        Me.Label36.TabIndex = 119
        Me.Label36.Text = "Factory_Min"
        '
        'rx42
        '
        Me.rx42.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx42.Enabled = False
        Me.rx42.Location = New System.Drawing.Point(100, 105)
        Me.rx42.Multiline = True
        Me.rx42.Name = "rx42"
        Me.rx42.ReadOnly = True
        Me.rx42.Size = New System.Drawing.Size(70, 20)
        Me.rx42.TabIndex = 120
        Me.rx42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'set_flash2
        '
        Me.set_flash2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash2.Location = New System.Drawing.Point(176, 105)
        Me.set_flash2.Multiline = True
        Me.set_flash2.Name = "set_flash2"
        Me.set_flash2.Size = New System.Drawing.Size(60, 20)
        Me.set_flash2.TabIndex = 121
        Me.set_flash2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_set_flash2
        '
        Me.cmd_set_flash2.Location = New System.Drawing.Point(240, 105)
        Me.cmd_set_flash2.Name = "cmd_set_flash2"
        Me.cmd_set_flash2.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash2.TabIndex = 122
        Me.cmd_set_flash2.Text = "set"
        Me.cmd_set_flash2.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 125)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 13)
        Me.Label37.TabIndex = 123
        Me.Label37.Text = "Position_Max"
        '
        'rx43
        '
        Me.rx43.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx43.Enabled = False
        Me.rx43.Location = New System.Drawing.Point(100, 125)
        Me.rx43.Multiline = True
        Me.rx43.Name = "rx43"
        Me.rx43.ReadOnly = True
        Me.rx43.Size = New System.Drawing.Size(70, 20)
        Me.rx43.TabIndex = 124
        Me.rx43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'set_flash3
        '
        Me.set_flash3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash3.Location = New System.Drawing.Point(176, 125)
        Me.set_flash3.Multiline = True
        Me.set_flash3.Name = "set_flash3"
        Me.set_flash3.Size = New System.Drawing.Size(60, 20)
        Me.set_flash3.TabIndex = 125
        Me.set_flash3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_set_flash3
        '
        Me.cmd_set_flash3.Location = New System.Drawing.Point(240, 125)
        Me.cmd_set_flash3.Name = "cmd_set_flash3"
        Me.cmd_set_flash3.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash3.TabIndex = 126
        Me.cmd_set_flash3.Text = "set"
        Me.cmd_set_flash3.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 145)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 13)
        Me.Label38.TabIndex = 127
        Me.Label38.Text = "Position_Min"
        '
        'rx44
        '
        Me.rx44.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx44.Enabled = False
        Me.rx44.Location = New System.Drawing.Point(100, 145)
        Me.rx44.Multiline = True
        Me.rx44.Name = "rx44"
        Me.rx44.ReadOnly = True
        Me.rx44.Size = New System.Drawing.Size(70, 20)
        Me.rx44.TabIndex = 128
        Me.rx44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'set_flash4
        '
        Me.set_flash4.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash4.Location = New System.Drawing.Point(176, 145)
        Me.set_flash4.Multiline = True
        Me.set_flash4.Name = "set_flash4"
        Me.set_flash4.Size = New System.Drawing.Size(60, 20)
        Me.set_flash4.TabIndex = 129
        Me.set_flash4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_set_flash4
        '
        Me.cmd_set_flash4.Location = New System.Drawing.Point(240, 145)
        Me.cmd_set_flash4.Name = "cmd_set_flash4"
        Me.cmd_set_flash4.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_flash4.TabIndex = 130
        Me.cmd_set_flash4.Text = "set"
        Me.cmd_set_flash4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 185)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "Motorcurrent [mA]"
        '
        'rx57
        '
        Me.rx57.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx57.Enabled = False
        Me.rx57.Location = New System.Drawing.Point(100, 185)
        Me.rx57.Multiline = True
        Me.rx57.Name = "rx57"
        Me.rx57.ReadOnly = True
        Me.rx57.Size = New System.Drawing.Size(70, 20)
        Me.rx57.TabIndex = 132
        Me.rx57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Currentlimit [%]"
        '
        'rx58
        '
        Me.rx58.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx58.Enabled = False
        Me.rx58.Location = New System.Drawing.Point(100, 205)
        Me.rx58.Multiline = True
        Me.rx58.Name = "rx58"
        Me.rx58.ReadOnly = True
        Me.rx58.Size = New System.Drawing.Size(70, 20)
        Me.rx58.TabIndex = 134
        Me.rx58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'opt_sollwert_0
        '
        Me.opt_sollwert_0.AutoSize = True
        Me.opt_sollwert_0.Checked = True
        Me.opt_sollwert_0.Location = New System.Drawing.Point(178, 206)
        Me.opt_sollwert_0.Name = "opt_sollwert_0"
        Me.opt_sollwert_0.Size = New System.Drawing.Size(32, 17)
        Me.opt_sollwert_0.TabIndex = 135
        Me.opt_sollwert_0.TabStop = True
        Me.opt_sollwert_0.Text = "V"
        Me.opt_sollwert_0.UseVisualStyleBackColor = True
        '
        'opt_sollwert_1
        '
        Me.opt_sollwert_1.AutoSize = True
        Me.opt_sollwert_1.Location = New System.Drawing.Point(222, 206)
        Me.opt_sollwert_1.Name = "opt_sollwert_1"
        Me.opt_sollwert_1.Size = New System.Drawing.Size(41, 17)
        Me.opt_sollwert_1.TabIndex = 136
        Me.opt_sollwert_1.Text = "mA"
        Me.opt_sollwert_1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "Setvalue [%]"
        '
        'rx61
        '
        Me.rx61.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx61.Enabled = False
        Me.rx61.Location = New System.Drawing.Point(100, 225)
        Me.rx61.Multiline = True
        Me.rx61.Name = "rx61"
        Me.rx61.ReadOnly = True
        Me.rx61.Size = New System.Drawing.Size(70, 20)
        Me.rx61.TabIndex = 138
        Me.rx61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_sollwertanzeige
        '
        Me.txt_sollwertanzeige.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_sollwertanzeige.Location = New System.Drawing.Point(176, 225)
        Me.txt_sollwertanzeige.Name = "txt_sollwertanzeige"
        Me.txt_sollwertanzeige.ReadOnly = True
        Me.txt_sollwertanzeige.Size = New System.Drawing.Size(60, 20)
        Me.txt_sollwertanzeige.TabIndex = 139
        Me.txt_sollwertanzeige.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lb_sollwert_einheit
        '
        Me.lb_sollwert_einheit.AutoSize = True
        Me.lb_sollwert_einheit.Location = New System.Drawing.Point(240, 228)
        Me.lb_sollwert_einheit.Name = "lb_sollwert_einheit"
        Me.lb_sollwert_einheit.Size = New System.Drawing.Size(14, 13)
        Me.lb_sollwert_einheit.TabIndex = 140
        Me.lb_sollwert_einheit.Text = "V"
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.Location = New System.Drawing.Point(6, 245)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(38, 13)
        Me.lb1.TabIndex = 141
        Me.lb1.Text = "Speed"
        Me.lb1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 265)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Pos_Max"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Pos_Min"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "Temperature [°C]"
        '
        'rx56
        '
        Me.rx56.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx56.Enabled = False
        Me.rx56.Location = New System.Drawing.Point(100, 165)
        Me.rx56.Multiline = True
        Me.rx56.Name = "rx56"
        Me.rx56.ReadOnly = True
        Me.rx56.Size = New System.Drawing.Size(70, 20)
        Me.rx56.TabIndex = 145
    End Sub

End Class
