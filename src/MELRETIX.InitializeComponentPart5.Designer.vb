Partial Class MELRETIX

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRETIX))
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.rx56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx55.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx55.Enabled = False
        Me.rx55.Location = New System.Drawing.Point(100, 285)
        Me.rx55.Multiline = True
        Me.rx55.Name = "rx55"
        Me.rx55.ReadOnly = True
        Me.rx55.Size = New System.Drawing.Size(70, 20)
        Me.rx55.TabIndex = 49
        Me.rx55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx55.Visible = False
        Me.rx39.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx39.Enabled = False
        Me.rx39.Location = New System.Drawing.Point(100, 65)
        Me.rx39.Multiline = True
        Me.rx39.Name = "rx39"
        Me.rx39.ReadOnly = True
        Me.rx39.Size = New System.Drawing.Size(70, 20)
        Me.rx39.TabIndex = 107
        Me.rx39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx54.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx54.Enabled = False
        Me.rx54.Location = New System.Drawing.Point(100, 265)
        Me.rx54.Multiline = True
        Me.rx54.Name = "rx54"
        Me.rx54.ReadOnly = True
        Me.rx54.Size = New System.Drawing.Size(70, 20)
        Me.rx54.TabIndex = 48
        Me.rx54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx54.Visible = False
        Me.rx53.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx53.Enabled = False
        Me.rx53.Location = New System.Drawing.Point(100, 245)
        Me.rx53.Multiline = True
        Me.rx53.Name = "rx53"
        Me.rx53.ReadOnly = True
        Me.rx53.Size = New System.Drawing.Size(70, 20)
        Me.rx53.TabIndex = 47
        Me.rx53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx53.Visible = False
        Me.rx40.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx40.Enabled = False
        Me.rx40.Location = New System.Drawing.Point(100, 25)
        Me.rx40.Multiline = True
        Me.rx40.Name = "rx40"
        Me.rx40.ReadOnly = True
        Me.rx40.Size = New System.Drawing.Size(70, 20)
        Me.rx40.TabIndex = 35
        Me.rx40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(49, 13)
        Me.Label32.TabIndex = 104
        Me.Label32.Text = "Firmware"
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(61, 13)
        Me.Label34.TabIndex = 106
        Me.Label34.Text = "Soft-Switch"
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.rx114)
        Me.GroupBox3.Controls.Add(Me.rx113)
        Me.GroupBox3.Controls.Add(Me.rx112)
        Me.GroupBox3.Location = New System.Drawing.Point(128, 162)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(53, 86)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "crc"
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 60)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 13)
        Me.Label56.TabIndex = 117
        Me.Label56.Text = "3"
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 40)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 116
        Me.Label55.Text = "2"
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 13)
        Me.Label54.TabIndex = 115
        Me.Label54.Text = "1"
        Me.rx114.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx114.Enabled = False
        Me.rx114.Location = New System.Drawing.Point(25, 60)
        Me.rx114.Multiline = True
        Me.rx114.Name = "rx114"
        Me.rx114.ReadOnly = True
        Me.rx114.Size = New System.Drawing.Size(20, 20)
        Me.rx114.TabIndex = 114
        Me.rx114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx113.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx113.Enabled = False
        Me.rx113.Location = New System.Drawing.Point(25, 40)
        Me.rx113.Multiline = True
        Me.rx113.Name = "rx113"
        Me.rx113.ReadOnly = True
        Me.rx113.Size = New System.Drawing.Size(20, 20)
        Me.rx113.TabIndex = 113
        Me.rx113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx112.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx112.Enabled = False
        Me.rx112.Location = New System.Drawing.Point(25, 20)
        Me.rx112.Multiline = True
        Me.rx112.Name = "rx112"
        Me.rx112.ReadOnly = True
        Me.rx112.Size = New System.Drawing.Size(20, 20)
        Me.rx112.TabIndex = 112
        Me.rx112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.pb_extra_3_close.Image = CType(resources.GetObject("pb_extra_3_close.Image"), System.Drawing.Image)
        Me.pb_extra_3_close.Location = New System.Drawing.Point(62, 40)
        Me.pb_extra_3_close.Name = "pb_extra_3_close"
        Me.pb_extra_3_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_3_close.TabIndex = 169
        Me.pb_extra_3_close.TabStop = False
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(0, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1002, 656)
        Me.TabControl1.TabIndex = 174
        Me.TabPage1.Controls.Add(Me.fr_settings_extra)
        Me.TabPage1.Controls.Add(Me.fr_settings)
        Me.TabPage1.Controls.Add(Me.fr_info)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(994, 630)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "parameter settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.fr_settings_extra.Controls.Add(Me.Label16)
        Me.fr_settings_extra.Controls.Add(Me.Stellgeschwindigkeit)
        Me.fr_settings_extra.Controls.Add(Me.fr_extra_solderjumper)
        Me.fr_settings_extra.Controls.Add(Me.GroupBox3)
        Me.fr_settings_extra.Controls.Add(Me.lb_kn)
        Me.fr_settings_extra.Controls.Add(Me.cmdindateischreiben_customer)
        Me.fr_settings_extra.Controls.Add(Me.fr_variables)
        Me.fr_settings_extra.Controls.Add(Me.p_drehmoanzeige)
        Me.fr_settings_extra.Controls.Add(Me.fr_dip)
        Me.fr_settings_extra.Controls.Add(Me.fr_error)
        Me.fr_settings_extra.Controls.Add(Me.fr_io)
        Me.fr_settings_extra.Dock = System.Windows.Forms.DockStyle.Left
        Me.fr_settings_extra.Location = New System.Drawing.Point(366, 3)
        Me.fr_settings_extra.Name = "fr_settings_extra"
        Me.fr_settings_extra.Size = New System.Drawing.Size(490, 624)
        Me.fr_settings_extra.TabIndex = 6
        Me.fr_settings_extra.TabStop = False
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(191, 170)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 15)
        Me.Label16.TabIndex = 177
        Me.Stellgeschwindigkeit.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Stellgeschwindigkeit.Enabled = False
        Me.Stellgeschwindigkeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stellgeschwindigkeit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Stellgeschwindigkeit.Location = New System.Drawing.Point(193, 188)
        Me.Stellgeschwindigkeit.Name = "Stellgeschwindigkeit"
        Me.Stellgeschwindigkeit.ReadOnly = True
        Me.Stellgeschwindigkeit.Size = New System.Drawing.Size(141, 21)
        Me.Stellgeschwindigkeit.TabIndex = 176
        Me.fr_extra_solderjumper.Controls.Add(Me.Label15)
        Me.fr_extra_solderjumper.Controls.Add(Me.Label17)
        Me.fr_extra_solderjumper.Controls.Add(Me.Label18)
        Me.fr_extra_solderjumper.Controls.Add(Me.Label19)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_1_open)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_4_open)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_3_open)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_2_open)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_1_close)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_2_close)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_4_close)
        Me.fr_extra_solderjumper.Controls.Add(Me.pb_extra_3_close)
        Me.fr_extra_solderjumper.Location = New System.Drawing.Point(354, 160)
        Me.fr_extra_solderjumper.Name = "fr_extra_solderjumper"
        Me.fr_extra_solderjumper.Size = New System.Drawing.Size(124, 73)
        Me.fr_extra_solderjumper.TabIndex = 175
        Me.fr_extra_solderjumper.TabStop = False
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(90, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 13)
        Me.Label15.TabIndex = 161
        Me.Label15.Text = "LJ_3"
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(90, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 160
        Me.Label17.Text = "LJ_4"
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(1, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 159
        Me.Label18.Text = "LJ_2"
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(1, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 158
        Me.Label19.Text = "LJ_1"
        Me.pb_extra_1_open.Image = CType(resources.GetObject("pb_extra_1_open.Image"), System.Drawing.Image)
        Me.pb_extra_1_open.InitialImage = CType(resources.GetObject("pb_extra_1_open.InitialImage"), System.Drawing.Image)
        Me.pb_extra_1_open.Location = New System.Drawing.Point(32, 15)
        Me.pb_extra_1_open.Name = "pb_extra_1_open"
        Me.pb_extra_1_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_1_open.TabIndex = 162
        Me.pb_extra_1_open.TabStop = False
        Me.pb_extra_4_open.Image = CType(resources.GetObject("pb_extra_4_open.Image"), System.Drawing.Image)
        Me.pb_extra_4_open.InitialImage = CType(resources.GetObject("pb_extra_4_open.InitialImage"), System.Drawing.Image)
        Me.pb_extra_4_open.Location = New System.Drawing.Point(62, 15)
        Me.pb_extra_4_open.Name = "pb_extra_4_open"
        Me.pb_extra_4_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_4_open.TabIndex = 166
        Me.pb_extra_4_open.TabStop = False
        Me.pb_extra_3_open.Image = CType(resources.GetObject("pb_extra_3_open.Image"), System.Drawing.Image)
        Me.pb_extra_3_open.InitialImage = CType(resources.GetObject("pb_extra_3_open.InitialImage"), System.Drawing.Image)
        Me.pb_extra_3_open.Location = New System.Drawing.Point(62, 40)
        Me.pb_extra_3_open.Name = "pb_extra_3_open"
        Me.pb_extra_3_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_3_open.TabIndex = 168
        Me.pb_extra_3_open.TabStop = False
        Me.pb_extra_2_open.Image = CType(resources.GetObject("pb_extra_2_open.Image"), System.Drawing.Image)
        Me.pb_extra_2_open.InitialImage = CType(resources.GetObject("pb_extra_2_open.InitialImage"), System.Drawing.Image)
        Me.pb_extra_2_open.Location = New System.Drawing.Point(32, 40)
        Me.pb_extra_2_open.Name = "pb_extra_2_open"
        Me.pb_extra_2_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_2_open.TabIndex = 164
        Me.pb_extra_2_open.TabStop = False
        Me.pb_extra_1_close.Image = CType(resources.GetObject("pb_extra_1_close.Image"), System.Drawing.Image)
        Me.pb_extra_1_close.Location = New System.Drawing.Point(32, 15)
        Me.pb_extra_1_close.Name = "pb_extra_1_close"
        Me.pb_extra_1_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_1_close.TabIndex = 163
        Me.pb_extra_1_close.TabStop = False
        Me.pb_extra_2_close.Image = CType(resources.GetObject("pb_extra_2_close.Image"), System.Drawing.Image)
        Me.pb_extra_2_close.Location = New System.Drawing.Point(32, 40)
        Me.pb_extra_2_close.Name = "pb_extra_2_close"
        Me.pb_extra_2_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_2_close.TabIndex = 165
        Me.pb_extra_2_close.TabStop = False
        Me.pb_extra_4_close.Image = CType(resources.GetObject("pb_extra_4_close.Image"), System.Drawing.Image)
        Me.pb_extra_4_close.Location = New System.Drawing.Point(62, 15)
        Me.pb_extra_4_close.Name = "pb_extra_4_close"
        Me.pb_extra_4_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_extra_4_close.TabIndex = 167
        Me.pb_extra_4_close.TabStop = False
        Me.fr_dip.Controls.Add(Me.Label104)
        Me.fr_dip.Controls.Add(Me.Label103)
        Me.fr_dip.Controls.Add(Me.Label102)
        Me.fr_dip.Controls.Add(Me.Label101)
        Me.fr_dip.Controls.Add(Me.Label100)
        Me.fr_dip.Controls.Add(Me.Label99)
        Me.fr_dip.Controls.Add(Me.Label98)
        Me.fr_dip.Controls.Add(Me.Label97)
        Me.fr_dip.Controls.Add(Me.Label96)
        Me.fr_dip.Controls.Add(Me.Label95)
        Me.fr_dip.Controls.Add(Me.Panel1)
        Me.fr_dip.Location = New System.Drawing.Point(6, 12)
        Me.fr_dip.Name = "fr_dip"
        Me.fr_dip.Size = New System.Drawing.Size(116, 236)
        Me.fr_dip.TabIndex = 1
        Me.fr_dip.TabStop = False
        Me.fr_dip.Text = "DIP S2"
        Me.fr_info.Controls.Add(Me.GroupBox4)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info9)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info8)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info7)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info6)
        Me.fr_info.Controls.Add(Me.Label139)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info5)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info4)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info3)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info2)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info1)
        Me.fr_info.Controls.Add(Me.lbl_zeige_info0)
        Me.fr_info.Location = New System.Drawing.Point(3, 2)
        Me.fr_info.Name = "fr_info"
        Me.fr_info.Size = New System.Drawing.Size(360, 345)
        Me.fr_info.TabIndex = 5
        Me.fr_info.TabStop = False
        Me.fr_info.Text = "Info"
        Me.fr_info.Visible = False
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.pb_show_1_open)
        Me.GroupBox4.Controls.Add(Me.pb_show_4_open)
        Me.GroupBox4.Controls.Add(Me.pb_show_3_open)
        Me.GroupBox4.Controls.Add(Me.pb_show_2_open)
        Me.GroupBox4.Controls.Add(Me.pb_show_1_close)
        Me.GroupBox4.Controls.Add(Me.pb_show_2_close)
        Me.GroupBox4.Controls.Add(Me.pb_show_4_close)
        Me.GroupBox4.Controls.Add(Me.pb_show_3_close)
        Me.GroupBox4.Location = New System.Drawing.Point(118, 236)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(121, 73)
        Me.GroupBox4.TabIndex = 176
        Me.GroupBox4.TabStop = False
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Magenta
        Me.Label20.Location = New System.Drawing.Point(90, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.TabIndex = 161
        Me.Label20.Text = "LJ_3"
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Magenta
        Me.Label21.Location = New System.Drawing.Point(90, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 160
        Me.Label21.Text = "LJ_4"
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Magenta
        Me.Label22.Location = New System.Drawing.Point(1, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 159
        Me.Label22.Text = "LJ_2"
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Magenta
        Me.Label23.Location = New System.Drawing.Point(1, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 158
        Me.Label23.Text = "LJ_1"
        Me.pb_show_1_open.Image = CType(resources.GetObject("pb_show_1_open.Image"), System.Drawing.Image)
        Me.pb_show_1_open.InitialImage = CType(resources.GetObject("pb_show_1_open.InitialImage"), System.Drawing.Image)
        Me.pb_show_1_open.Location = New System.Drawing.Point(32, 15)
        Me.pb_show_1_open.Name = "pb_show_1_open"
        Me.pb_show_1_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_1_open.TabIndex = 162
        Me.pb_show_1_open.TabStop = False
        Me.pb_show_4_open.Image = CType(resources.GetObject("pb_show_4_open.Image"), System.Drawing.Image)
        Me.pb_show_4_open.InitialImage = CType(resources.GetObject("pb_show_4_open.InitialImage"), System.Drawing.Image)
        Me.pb_show_4_open.Location = New System.Drawing.Point(62, 15)
        Me.pb_show_4_open.Name = "pb_show_4_open"
        Me.pb_show_4_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_4_open.TabIndex = 166
        Me.pb_show_4_open.TabStop = False
        Me.pb_show_3_open.Image = CType(resources.GetObject("pb_show_3_open.Image"), System.Drawing.Image)
        Me.pb_show_3_open.InitialImage = CType(resources.GetObject("pb_show_3_open.InitialImage"), System.Drawing.Image)
        Me.pb_show_3_open.Location = New System.Drawing.Point(62, 40)
        Me.pb_show_3_open.Name = "pb_show_3_open"
        Me.pb_show_3_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_3_open.TabIndex = 168
        Me.pb_show_3_open.TabStop = False
        Me.pb_show_2_open.Image = CType(resources.GetObject("pb_show_2_open.Image"), System.Drawing.Image)
        Me.pb_show_2_open.InitialImage = CType(resources.GetObject("pb_show_2_open.InitialImage"), System.Drawing.Image)
        Me.pb_show_2_open.Location = New System.Drawing.Point(32, 40)
        Me.pb_show_2_open.Name = "pb_show_2_open"
        Me.pb_show_2_open.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_2_open.TabIndex = 164
        Me.pb_show_2_open.TabStop = False
        Me.pb_show_1_close.Image = CType(resources.GetObject("pb_show_1_close.Image"), System.Drawing.Image)
        Me.pb_show_1_close.Location = New System.Drawing.Point(32, 15)
        Me.pb_show_1_close.Name = "pb_show_1_close"
        Me.pb_show_1_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_1_close.TabIndex = 163
        Me.pb_show_1_close.TabStop = False
        Me.pb_show_2_close.Image = CType(resources.GetObject("pb_show_2_close.Image"), System.Drawing.Image)
        Me.pb_show_2_close.Location = New System.Drawing.Point(32, 40)
        Me.pb_show_2_close.Name = "pb_show_2_close"
        Me.pb_show_2_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_2_close.TabIndex = 165
        Me.pb_show_2_close.TabStop = False
        Me.pb_show_4_close.Image = CType(resources.GetObject("pb_show_4_close.Image"), System.Drawing.Image)
        Me.pb_show_4_close.Location = New System.Drawing.Point(62, 15)
        Me.pb_show_4_close.Name = "pb_show_4_close"
        Me.pb_show_4_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_4_close.TabIndex = 167
        Me.pb_show_4_close.TabStop = False
        Me.pb_show_3_close.Image = CType(resources.GetObject("pb_show_3_close.Image"), System.Drawing.Image)
        Me.pb_show_3_close.Location = New System.Drawing.Point(62, 40)
        Me.pb_show_3_close.Name = "pb_show_3_close"
        Me.pb_show_3_close.Size = New System.Drawing.Size(27, 27)
        Me.pb_show_3_close.TabIndex = 169
        Me.pb_show_3_close.TabStop = False
        Me.lbl_zeige_info9.AutoSize = True
        Me.lbl_zeige_info9.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info9.Location = New System.Drawing.Point(64, 125)
        Me.lbl_zeige_info9.Name = "lbl_zeige_info9"
        Me.lbl_zeige_info9.Size = New System.Drawing.Size(0, 13)
        Me.lbl_zeige_info9.TabIndex = 122
        Me.lbl_zeige_info8.AutoSize = True
        Me.lbl_zeige_info8.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info8.Location = New System.Drawing.Point(64, 100)
        Me.lbl_zeige_info8.Name = "lbl_zeige_info8"
        Me.lbl_zeige_info8.Size = New System.Drawing.Size(0, 13)
        Me.lbl_zeige_info8.TabIndex = 121
        Me.lbl_zeige_info7.AutoSize = True
        Me.lbl_zeige_info7.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info7.Location = New System.Drawing.Point(64, 75)
        Me.lbl_zeige_info7.Name = "lbl_zeige_info7"
        Me.lbl_zeige_info7.Size = New System.Drawing.Size(0, 13)
        Me.lbl_zeige_info7.TabIndex = 120
        Me.lbl_zeige_info6.AutoSize = True
        Me.lbl_zeige_info6.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info6.Location = New System.Drawing.Point(64, 50)
        Me.lbl_zeige_info6.Name = "lbl_zeige_info6"
        Me.lbl_zeige_info6.Size = New System.Drawing.Size(0, 13)
        Me.lbl_zeige_info6.TabIndex = 119
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(145, 95)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(0, 13)
        Me.Label139.TabIndex = 118
        Me.lbl_zeige_info5.AutoSize = True
        Me.lbl_zeige_info5.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info5.Location = New System.Drawing.Point(64, 25)
        Me.lbl_zeige_info5.Name = "lbl_zeige_info5"
        Me.lbl_zeige_info5.Size = New System.Drawing.Size(0, 13)
        Me.lbl_zeige_info5.TabIndex = 117
        Me.lbl_zeige_info4.AutoSize = True
        Me.lbl_zeige_info4.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info4.Location = New System.Drawing.Point(6, 125)
        Me.lbl_zeige_info4.Name = "lbl_zeige_info4"
        Me.lbl_zeige_info4.Size = New System.Drawing.Size(46, 13)
        Me.lbl_zeige_info4.TabIndex = 116
        Me.lbl_zeige_info4.Text = "Domain:"
        Me.lbl_zeige_info3.AutoSize = True
        Me.lbl_zeige_info3.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info3.Location = New System.Drawing.Point(6, 100)
        Me.lbl_zeige_info3.Name = "lbl_zeige_info3"
        Me.lbl_zeige_info3.Size = New System.Drawing.Size(32, 13)
        Me.lbl_zeige_info3.TabIndex = 115
        Me.lbl_zeige_info3.Text = "User:"
        Me.lbl_zeige_info2.AutoSize = True
        Me.lbl_zeige_info2.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info2.Location = New System.Drawing.Point(6, 75)
        Me.lbl_zeige_info2.Name = "lbl_zeige_info2"
        Me.lbl_zeige_info2.Size = New System.Drawing.Size(38, 13)
        Me.lbl_zeige_info2.TabIndex = 114
        Me.lbl_zeige_info2.Text = "Board:"
        Me.lbl_zeige_info1.AutoSize = True
        Me.lbl_zeige_info1.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info1.Location = New System.Drawing.Point(6, 50)
        Me.lbl_zeige_info1.Name = "lbl_zeige_info1"
        Me.lbl_zeige_info1.Size = New System.Drawing.Size(33, 13)
        Me.lbl_zeige_info1.TabIndex = 113
        Me.lbl_zeige_info1.Text = "Time:"
        Me.lbl_zeige_info0.AutoSize = True
        Me.lbl_zeige_info0.ForeColor = System.Drawing.Color.Magenta
        Me.lbl_zeige_info0.Location = New System.Drawing.Point(6, 25)
        Me.lbl_zeige_info0.Name = "lbl_zeige_info0"
        Me.lbl_zeige_info0.Size = New System.Drawing.Size(33, 13)
        Me.lbl_zeige_info0.TabIndex = 112
        Me.lbl_zeige_info0.Text = "Date:"
        Me.TabPage2.Controls.Add(Me.Label79)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.Label150)
        Me.TabPage2.Controls.Add(Me.fr_diagnose)
        Me.TabPage2.Controls.Add(Me.rx97)
        Me.TabPage2.Controls.Add(Me.rx98)
        Me.TabPage2.Controls.Add(Me.rx99)
        Me.TabPage2.Controls.Add(Me.rx87)
        Me.TabPage2.Controls.Add(Me.rx96)
        Me.TabPage2.Controls.Add(Me.rx88)
        Me.TabPage2.Controls.Add(Me.rx89)
        Me.TabPage2.Controls.Add(Me.rx90)
        Me.TabPage2.Controls.Add(Me.rx91)
        Me.TabPage2.Controls.Add(Me.rx92)
        Me.TabPage2.Controls.Add(Me.rx93)
        Me.TabPage2.Controls.Add(Me.rx94)
        Me.TabPage2.Controls.Add(Me.rx95)
        Me.TabPage2.Controls.Add(Me.diag1)
        Me.TabPage2.Controls.Add(Me.diag0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(994, 630)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "diagnose"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(489, 12)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(51, 13)
        Me.Label79.TabIndex = 111
        Me.Label79.Text = "Starts [%]"
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(245, 12)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(92, 13)
        Me.Label78.TabIndex = 110
        Me.Label78.Text = "Operating time [%]"
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(733, 552)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(60, 13)
        Me.Label77.TabIndex = 109
        Me.Label77.Text = "position [%]"
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(685, 12)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(97, 13)
        Me.Label76.TabIndex = 108
        Me.Label76.Text = "position valve stem"
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(352, 12)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(45, 13)
        Me.Label150.TabIndex = 105
        Me.Label150.Text = "reaction"
        Me.fr_diagnose.Controls.Add(Me.rx38)
        Me.fr_diagnose.Controls.Add(Me.rx37)
        Me.fr_diagnose.Controls.Add(Me.rx36)
        Me.fr_diagnose.Controls.Add(Me.rx35)
        Me.fr_diagnose.Controls.Add(Me.rx34)
        Me.fr_diagnose.Controls.Add(Me.Label26)
        Me.fr_diagnose.Controls.Add(Me.Label29)
        Me.fr_diagnose.Controls.Add(Me.Label30)
        Me.fr_diagnose.Controls.Add(Me.Label31)
        Me.fr_diagnose.Controls.Add(Me.Label28)
        Me.fr_diagnose.Controls.Add(Me.check_show_csv_settings)
        Me.fr_diagnose.Controls.Add(Me.cmd_diagnose_init)
        Me.fr_diagnose.Controls.Add(Me.Label73)
        Me.fr_diagnose.Controls.Add(Me.Label72)
        Me.fr_diagnose.Controls.Add(Me.Label71)
        Me.fr_diagnose.Controls.Add(Me.Label70)
        Me.fr_diagnose.Controls.Add(Me.Label69)
        Me.fr_diagnose.Controls.Add(Me.Label68)
        Me.fr_diagnose.Controls.Add(Me.Label67)
        Me.fr_diagnose.Controls.Add(Me.Label66)
        Me.fr_diagnose.Controls.Add(Me.Label65)
        Me.fr_diagnose.Controls.Add(Me.Label64)
        Me.fr_diagnose.Controls.Add(Me.Label63)
        Me.fr_diagnose.Controls.Add(Me.Label62)
        Me.fr_diagnose.Controls.Add(Me.Label61)
        Me.fr_diagnose.Controls.Add(Me.Label60)
        Me.fr_diagnose.Controls.Add(Me.Label59)
        Me.fr_diagnose.Controls.Add(Me.Label58)
        Me.fr_diagnose.Controls.Add(Me.Label57)
        Me.fr_diagnose.Controls.Add(Me.rx86)
        Me.fr_diagnose.Controls.Add(Me.rx85)
        Me.fr_diagnose.Controls.Add(Me.rx84)
        Me.fr_diagnose.Controls.Add(Me.rx83)
        Me.fr_diagnose.Controls.Add(Me.rx82)
        Me.fr_diagnose.Controls.Add(Me.rx81)
        Me.fr_diagnose.Controls.Add(Me.rx80)
        Me.fr_diagnose.Controls.Add(Me.rx79)
        Me.fr_diagnose.Controls.Add(Me.rx78)
        Me.fr_diagnose.Controls.Add(Me.rx77)
        Me.fr_diagnose.Controls.Add(Me.rx76)
        Me.fr_diagnose.Controls.Add(Me.rx75)
        Me.fr_diagnose.Controls.Add(Me.rx74)
        Me.fr_diagnose.Controls.Add(Me.rx73)
        Me.fr_diagnose.Controls.Add(Me.rx72)
        Me.fr_diagnose.Controls.Add(Me.rx71)
        Me.fr_diagnose.Controls.Add(Me.rx70)
        Me.fr_diagnose.Location = New System.Drawing.Point(8, 6)
        Me.fr_diagnose.Name = "fr_diagnose"
        Me.fr_diagnose.Size = New System.Drawing.Size(234, 621)
        Me.fr_diagnose.TabIndex = 0
        Me.fr_diagnose.TabStop = False
        Me.fr_diagnose.Text = "diagnose"
        Me.rx38.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx38.Enabled = False
        Me.rx38.Location = New System.Drawing.Point(158, 124)
        Me.rx38.Multiline = True
        Me.rx38.Name = "rx38"
        Me.rx38.ReadOnly = True
        Me.rx38.Size = New System.Drawing.Size(70, 18)
        Me.rx38.TabIndex = 152
        Me.rx38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx37.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx37.Enabled = False
        Me.rx37.Location = New System.Drawing.Point(158, 100)
        Me.rx37.Multiline = True
        Me.rx37.Name = "rx37"
        Me.rx37.ReadOnly = True
        Me.rx37.Size = New System.Drawing.Size(70, 18)
        Me.rx37.TabIndex = 151
        Me.rx37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx36.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx36.Enabled = False
        Me.rx36.Location = New System.Drawing.Point(158, 76)
        Me.rx36.Multiline = True
        Me.rx36.Name = "rx36"
        Me.rx36.ReadOnly = True
        Me.rx36.Size = New System.Drawing.Size(70, 18)
        Me.rx36.TabIndex = 150
        Me.rx36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx35.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx35.Enabled = False
        Me.rx35.Location = New System.Drawing.Point(158, 52)
        Me.rx35.Multiline = True
        Me.rx35.Name = "rx35"
        Me.rx35.ReadOnly = True
        Me.rx35.Size = New System.Drawing.Size(70, 18)
        Me.rx35.TabIndex = 149
        Me.rx35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx34.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx34.Enabled = False
        Me.rx34.Location = New System.Drawing.Point(158, 25)
        Me.rx34.Multiline = True
        Me.rx34.Name = "rx34"
        Me.rx34.ReadOnly = True
        Me.rx34.Size = New System.Drawing.Size(70, 18)
        Me.rx34.TabIndex = 148
        Me.rx34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 55)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(101, 13)
        Me.Label26.TabIndex = 144
        Me.Label26.Text = "Operating time [h:m]"
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 79)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 13)
        Me.Label29.TabIndex = 141
        Me.Label29.Text = "Starts  [times]"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 103)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 13)
        Me.Label30.TabIndex = 139
        Me.Label30.Text = "Distance [mm]"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 127)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(87, 13)
        Me.Label31.TabIndex = 136
        Me.Label31.Text = "Power-On [times]"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 13)
        Me.Label28.TabIndex = 135
        Me.Label28.Text = "Operating time [days]"
        Me.check_show_csv_settings.AutoSize = True
        Me.check_show_csv_settings.Location = New System.Drawing.Point(9, 601)
        Me.check_show_csv_settings.Name = "check_show_csv_settings"
        Me.check_show_csv_settings.Size = New System.Drawing.Size(87, 17)
        Me.check_show_csv_settings.TabIndex = 1
        Me.check_show_csv_settings.Text = "show csv file"
        Me.check_show_csv_settings.UseVisualStyleBackColor = True
        Me.cmd_diagnose_init.Location = New System.Drawing.Point(9, 566)
        Me.cmd_diagnose_init.Name = "cmd_diagnose_init"
        Me.cmd_diagnose_init.Size = New System.Drawing.Size(219, 23)
        Me.cmd_diagnose_init.TabIndex = 134
        Me.cmd_diagnose_init.Text = "init diagnose"
        Me.cmd_diagnose_init.UseVisualStyleBackColor = True
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 535)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(76, 13)
        Me.Label73.TabIndex = 120
        Me.Label73.Text = "Valve stem 0%"
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 511)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(88, 13)
        Me.Label72.TabIndex = 119
        Me.Label72.Text = "Valve stem 100%"
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 487)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 118
        Me.Label71.Text = "Control speed"
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 463)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(61, 13)
        Me.Label70.TabIndex = 117
        Me.Label70.Text = "Calibrations"
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 439)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(79, 13)
        Me.Label69.TabIndex = 116
        Me.Label69.Text = "Starts-Setvalue"
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 415)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(66, 13)
        Me.Label68.TabIndex = 115
        Me.Label68.Text = "Starts-Binary"
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 391)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(72, 13)
        Me.Label67.TabIndex = 114
        Me.Label67.Text = "Starts-Manual"
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(6, 367)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(85, 13)
        Me.Label66.TabIndex = 113
        Me.Label66.Text = "Motor-Stop [sec]"
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(6, 343)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(61, 13)
        Me.Label65.TabIndex = 112
        Me.Label65.Text = "Handwheel"
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 319)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(84, 13)
        Me.Label64.TabIndex = 111
        Me.Label64.Text = "Calibration failed"
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 295)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(93, 13)
        Me.Label63.TabIndex = 110
        Me.Label63.Text = "Calibration passed"
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 271)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(62, 13)
        Me.Label62.TabIndex = 109
        Me.Label62.Text = "Temp.-Error"
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 247)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(66, 13)
        Me.Label61.TabIndex = 108
        Me.Label61.Text = "Torque-Error"
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 223)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(74, 13)
        Me.Label60.TabIndex = 107
        Me.Label60.Text = "Setvalue-Error"
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 199)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(54, 13)
        Me.Label59.TabIndex = 106
        Me.Label59.Text = "CRC-Error"
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 175)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 13)
        Me.Label58.TabIndex = 105
        Me.Label58.Text = "Under-Voltage-Error"
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 151)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(94, 13)
        Me.Label57.TabIndex = 104
        Me.Label57.Text = "Over-Voltage-Error"
        Me.rx86.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx86.Enabled = False
        Me.rx86.Location = New System.Drawing.Point(158, 532)
        Me.rx86.Multiline = True
        Me.rx86.Name = "rx86"
        Me.rx86.ReadOnly = True
        Me.rx86.Size = New System.Drawing.Size(70, 18)
        Me.rx86.TabIndex = 78
        Me.rx86.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx85.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx85.Enabled = False
        Me.rx85.Location = New System.Drawing.Point(158, 508)
        Me.rx85.Multiline = True
        Me.rx85.Name = "rx85"
        Me.rx85.ReadOnly = True
        Me.rx85.Size = New System.Drawing.Size(70, 18)
        Me.rx85.TabIndex = 77
        Me.rx85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx84.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx84.Enabled = False
        Me.rx84.Location = New System.Drawing.Point(158, 436)
        Me.rx84.Multiline = True
        Me.rx84.Name = "rx84"
        Me.rx84.ReadOnly = True
        Me.rx84.Size = New System.Drawing.Size(70, 18)
        Me.rx84.TabIndex = 76
        Me.rx84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx83.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx83.Enabled = False
        Me.rx83.Location = New System.Drawing.Point(158, 484)
        Me.rx83.Multiline = True
        Me.rx83.Name = "rx83"
        Me.rx83.ReadOnly = True
        Me.rx83.Size = New System.Drawing.Size(70, 18)
        Me.rx83.TabIndex = 75
        Me.rx83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx82.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx82.Enabled = False
        Me.rx82.Location = New System.Drawing.Point(158, 460)
        Me.rx82.Multiline = True
        Me.rx82.Name = "rx82"
        Me.rx82.ReadOnly = True
        Me.rx82.Size = New System.Drawing.Size(70, 18)
        Me.rx82.TabIndex = 74
        Me.rx82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx81.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx81.Enabled = False
        Me.rx81.Location = New System.Drawing.Point(158, 412)
        Me.rx81.Multiline = True
        Me.rx81.Name = "rx81"
        Me.rx81.ReadOnly = True
        Me.rx81.Size = New System.Drawing.Size(70, 18)
        Me.rx81.TabIndex = 73
        Me.rx81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx80.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx80.Enabled = False
        Me.rx80.Location = New System.Drawing.Point(158, 388)
        Me.rx80.Multiline = True
        Me.rx80.Name = "rx80"
        Me.rx80.ReadOnly = True
        Me.rx80.Size = New System.Drawing.Size(70, 18)
        Me.rx80.TabIndex = 72
        Me.rx80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx79.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx79.Enabled = False
        Me.rx79.Location = New System.Drawing.Point(158, 364)
        Me.rx79.Multiline = True
        Me.rx79.Name = "rx79"
        Me.rx79.ReadOnly = True
        Me.rx79.Size = New System.Drawing.Size(70, 18)
        Me.rx79.TabIndex = 71
        Me.rx79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx78.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx78.Enabled = False
        Me.rx78.Location = New System.Drawing.Point(158, 340)
        Me.rx78.Multiline = True
        Me.rx78.Name = "rx78"
        Me.rx78.ReadOnly = True
        Me.rx78.Size = New System.Drawing.Size(70, 18)
        Me.rx78.TabIndex = 70
        Me.rx78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx77.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx77.Enabled = False
        Me.rx77.Location = New System.Drawing.Point(158, 316)
        Me.rx77.Multiline = True
        Me.rx77.Name = "rx77"
        Me.rx77.ReadOnly = True
        Me.rx77.Size = New System.Drawing.Size(70, 18)
        Me.rx77.TabIndex = 69
        Me.rx77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx76.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx76.Enabled = False
        Me.rx76.Location = New System.Drawing.Point(158, 292)
        Me.rx76.Multiline = True
        Me.rx76.Name = "rx76"
        Me.rx76.ReadOnly = True
        Me.rx76.Size = New System.Drawing.Size(70, 18)
        Me.rx76.TabIndex = 68
        Me.rx76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx75.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx75.Enabled = False
        Me.rx75.Location = New System.Drawing.Point(158, 268)
        Me.rx75.Multiline = True
        Me.rx75.Name = "rx75"
        Me.rx75.ReadOnly = True
        Me.rx75.Size = New System.Drawing.Size(70, 18)
        Me.rx75.TabIndex = 67
        Me.rx75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx74.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx74.Enabled = False
        Me.rx74.Location = New System.Drawing.Point(158, 244)
        Me.rx74.Multiline = True
        Me.rx74.Name = "rx74"
        Me.rx74.ReadOnly = True
        Me.rx74.Size = New System.Drawing.Size(70, 18)
        Me.rx74.TabIndex = 66
        Me.rx74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx73.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx73.Enabled = False
        Me.rx73.Location = New System.Drawing.Point(158, 220)
        Me.rx73.Multiline = True
        Me.rx73.Name = "rx73"
        Me.rx73.ReadOnly = True
        Me.rx73.Size = New System.Drawing.Size(70, 18)
        Me.rx73.TabIndex = 65
        Me.rx73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx72.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx72.Enabled = False
        Me.rx72.Location = New System.Drawing.Point(158, 196)
        Me.rx72.Multiline = True
        Me.rx72.Name = "rx72"
        Me.rx72.ReadOnly = True
        Me.rx72.Size = New System.Drawing.Size(70, 18)
        Me.rx72.TabIndex = 64
        Me.rx72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx71.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx71.Enabled = False
        Me.rx71.Location = New System.Drawing.Point(158, 172)
        Me.rx71.Multiline = True
        Me.rx71.Name = "rx71"
        Me.rx71.ReadOnly = True
        Me.rx71.Size = New System.Drawing.Size(70, 18)
        Me.rx71.TabIndex = 63
        Me.rx71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx70.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx70.Enabled = False
        Me.rx70.Location = New System.Drawing.Point(158, 148)
        Me.rx70.Multiline = True
        Me.rx70.Name = "rx70"
        Me.rx70.ReadOnly = True
        Me.rx70.Size = New System.Drawing.Size(70, 18)
        Me.rx70.TabIndex = 62
        Me.rx70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ChartArea4.Name = "ChartArea1"
        Me.diag1.ChartAreas.Add(ChartArea4)
        Me.diag1.Location = New System.Drawing.Point(248, 12)
        Me.diag1.Name = "diag1"
        Series4.ChartArea = "ChartArea1"
        Series4.Name = "reaction"
        Me.diag1.Series.Add(Series4)
        Me.diag1.Size = New System.Drawing.Size(239, 562)
        Me.diag1.TabIndex = 112
        Me.diag1.Text = "Chart1"
        ChartArea5.Name = "ChartArea1"
        Me.diag0.ChartAreas.Add(ChartArea5)
        Me.diag0.Location = New System.Drawing.Point(492, 12)
        Me.diag0.Name = "diag0"
        Series5.ChartArea = "ChartArea1"
        Series5.Name = "position valve stem"
        Me.diag0.Series.Add(Series5)
        Me.diag0.Size = New System.Drawing.Size(496, 562)
        Me.diag0.TabIndex = 113
        Me.diag0.Text = "Chart1"
        Me.lb_com_torque_port.AutoSize = True
        Me.lb_com_torque_port.Location = New System.Drawing.Point(276, 27)
        Me.lb_com_torque_port.Name = "lb_com_torque_port"
        Me.lb_com_torque_port.Size = New System.Drawing.Size(97, 13)
        Me.lb_com_torque_port.TabIndex = 182
        Me.lb_com_torque_port.Text = "COM-Torquemeter:"
        Me.Timer_enable_write_to_file.Interval = 3000
        Me.Timer_enable_betriebsauftrag_search.Interval = 2000
        Me.Timer_enable_write_to_actuator.Interval = 2000
        Me.Timer_Zwischenspeichern.Interval = 4000
        Me.Timer_warte_mit_speichern.Interval = 3000
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.lb_com_torque_port)
        Me.Controls.Add(Me.txt_com_torque_port)
        Me.Controls.Add(Me.lbl_verbunden_0)
        Me.Controls.Add(Me.Alive)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Torque_alive)
        Me.Controls.Add(Me.lbl_verbunden_1)
        Me.Controls.Add(Me.txtPcPort)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MELRETIX"
        Me.Text = "LANVOBEX.MELRETIX     Northwind Drives Ltd"
        CType(Me.PictureBox_board_lj_3_open, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fr_flash.ResumeLayout(False)
        Me.fr_flash.PerformLayout()
        Me.fr_flash_parameter.ResumeLayout(False)
        Me.fr_control.ResumeLayout(False)
        Me.fr_control.PerformLayout()
        CType(Me.slider_ist_pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fr_protocol.ResumeLayout(False)
        Me.fr_protocol.PerformLayout()
        Me.fr_regler.ResumeLayout(False)
        Me.fr_regler.PerformLayout()
        CType(Me.PictureBox_board_lj_4_open, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox_board_lj_2_open, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fr_dataset.ResumeLayout(False)
        Me.fr_dataset.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox_dataset_lj_3_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_dataset_lj_4_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_dataset_lj_2_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_dataset_lj_1_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_dataset_lj_3_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_dataset_lj_4_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_dataset_lj_2_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_dataset_lj_1_close, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox_board_lj_3_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_board_lj_4_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_board_lj_2_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_board_lj_1_close, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox_board_lj_1_open, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.fr_valvecurve.ResumeLayout(False)
        Me.fr_valvecurve.PerformLayout()
        CType(Me.vk_set10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vk_set0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diag2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.fr_io.ResumeLayout(False)
        Me.fr_io.PerformLayout()
        Me.fr_error.ResumeLayout(False)
        Me.fr_error.PerformLayout()
        CType(Me.PictureBox_lj_2_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_lj_1_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_lj_4_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_lj_3_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_lj_1_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_lj_2_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_lj_4_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_lj_3_close, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fr_solderjumper.ResumeLayout(False)
        Me.fr_solderjumper.PerformLayout()
        Me.fr_settings.ResumeLayout(False)
        Me.fr_settings.PerformLayout()
        Me.p_drehmoanzeige.ResumeLayout(False)
        Me.p_drehmoanzeige.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.fr_variables.ResumeLayout(False)
        Me.fr_variables.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.pb_extra_3_close, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.fr_settings_extra.ResumeLayout(False)
        Me.fr_settings_extra.PerformLayout()
        Me.fr_extra_solderjumper.ResumeLayout(False)
        Me.fr_extra_solderjumper.PerformLayout()
        CType(Me.pb_extra_1_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_extra_4_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_extra_3_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_extra_2_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_extra_1_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_extra_2_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_extra_4_close, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fr_dip.ResumeLayout(False)
        Me.fr_dip.PerformLayout()
        Me.fr_info.ResumeLayout(False)
        Me.fr_info.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.pb_show_1_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_show_4_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_show_3_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_show_2_open, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_show_1_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_show_2_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_show_4_close, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_show_3_close, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.fr_diagnose.ResumeLayout(False)
        Me.fr_diagnose.PerformLayout()
        CType(Me.diag1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.diag0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
