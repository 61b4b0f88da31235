Partial Class MELRETIX

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRETIX))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.read_txt6.Enabled = False
        Me.read_txt6.Location = New System.Drawing.Point(144, 214)
        Me.read_txt6.Name = "read_txt6"
        Me.read_txt6.ReadOnly = True
        Me.read_txt6.Size = New System.Drawing.Size(61, 20)
        Me.read_txt6.TabIndex = 15
        '
        'read_txt5
        '
        Me.read_txt5.BackColor = System.Drawing.SystemColors.MenuBar
        Me.read_txt5.Enabled = False
        Me.read_txt5.Location = New System.Drawing.Point(144, 188)
        Me.read_txt5.Name = "read_txt5"
        Me.read_txt5.ReadOnly = True
        Me.read_txt5.Size = New System.Drawing.Size(61, 20)
        Me.read_txt5.TabIndex = 14
        '
        'read_txt4
        '
        Me.read_txt4.BackColor = System.Drawing.SystemColors.MenuBar
        Me.read_txt4.Enabled = False
        Me.read_txt4.Location = New System.Drawing.Point(144, 162)
        Me.read_txt4.Name = "read_txt4"
        Me.read_txt4.ReadOnly = True
        Me.read_txt4.Size = New System.Drawing.Size(61, 20)
        Me.read_txt4.TabIndex = 13
        '
        'read_txt3
        '
        Me.read_txt3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.read_txt3.Enabled = False
        Me.read_txt3.Location = New System.Drawing.Point(144, 136)
        Me.read_txt3.Name = "read_txt3"
        Me.read_txt3.ReadOnly = True
        Me.read_txt3.Size = New System.Drawing.Size(61, 20)
        Me.read_txt3.TabIndex = 12
        '
        'read_txt2
        '
        Me.read_txt2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.read_txt2.Enabled = False
        Me.read_txt2.Location = New System.Drawing.Point(144, 110)
        Me.read_txt2.Name = "read_txt2"
        Me.read_txt2.ReadOnly = True
        Me.read_txt2.Size = New System.Drawing.Size(61, 20)
        Me.read_txt2.TabIndex = 11
        '
        'read_txt1
        '
        Me.read_txt1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.read_txt1.Enabled = False
        Me.read_txt1.Location = New System.Drawing.Point(144, 84)
        Me.read_txt1.Name = "read_txt1"
        Me.read_txt1.ReadOnly = True
        Me.read_txt1.Size = New System.Drawing.Size(61, 20)
        Me.read_txt1.TabIndex = 10
        '
        'read_txt0
        '
        Me.read_txt0.BackColor = System.Drawing.SystemColors.MenuBar
        Me.read_txt0.Enabled = False
        Me.read_txt0.Location = New System.Drawing.Point(144, 58)
        Me.read_txt0.Name = "read_txt0"
        Me.read_txt0.ReadOnly = True
        Me.read_txt0.Size = New System.Drawing.Size(61, 20)
        Me.read_txt0.TabIndex = 9
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label180)
        Me.Panel2.Controls.Add(Me.Label181)
        Me.Panel2.Controls.Add(Me.Label182)
        Me.Panel2.Controls.Add(Me.Label183)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_3_open)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_4_open)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_2_open)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_1_open)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_3_close)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_4_close)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_2_close)
        Me.Panel2.Controls.Add(Me.PictureBox_dataset_lj_1_close)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Location = New System.Drawing.Point(225, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(243, 316)
        Me.Panel2.TabIndex = 0
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(196, 129)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(30, 13)
        Me.Label180.TabIndex = 169
        Me.Label180.Text = "LJ_3"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(196, 98)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(30, 13)
        Me.Label181.TabIndex = 168
        Me.Label181.Text = "LJ_4"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(105, 129)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(30, 13)
        Me.Label182.TabIndex = 167
        Me.Label182.Text = "LJ_2"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(105, 98)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(30, 13)
        Me.Label183.TabIndex = 166
        Me.Label183.Text = "LJ_1"
        '
        'PictureBox_dataset_lj_3_open
        '
        Me.PictureBox_dataset_lj_3_open.Image = CType(resources.GetObject("PictureBox_dataset_lj_3_open.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_3_open.InitialImage = CType(resources.GetObject("PictureBox_dataset_lj_3_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_3_open.Location = New System.Drawing.Point(164, 118)
        Me.PictureBox_dataset_lj_3_open.Name = "PictureBox_dataset_lj_3_open"
        Me.PictureBox_dataset_lj_3_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_3_open.TabIndex = 165
        Me.PictureBox_dataset_lj_3_open.TabStop = False
        '
        'PictureBox_dataset_lj_4_open
        '
        Me.PictureBox_dataset_lj_4_open.Image = CType(resources.GetObject("PictureBox_dataset_lj_4_open.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_4_open.InitialImage = CType(resources.GetObject("PictureBox_dataset_lj_4_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_4_open.Location = New System.Drawing.Point(164, 92)
        Me.PictureBox_dataset_lj_4_open.Name = "PictureBox_dataset_lj_4_open"
        Me.PictureBox_dataset_lj_4_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_4_open.TabIndex = 164
        Me.PictureBox_dataset_lj_4_open.TabStop = False
        '
        'PictureBox_dataset_lj_2_open
        '
        Me.PictureBox_dataset_lj_2_open.Image = CType(resources.GetObject("PictureBox_dataset_lj_2_open.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_2_open.InitialImage = CType(resources.GetObject("PictureBox_dataset_lj_2_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_2_open.Location = New System.Drawing.Point(135, 118)
        Me.PictureBox_dataset_lj_2_open.Name = "PictureBox_dataset_lj_2_open"
        Me.PictureBox_dataset_lj_2_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_2_open.TabIndex = 163
        Me.PictureBox_dataset_lj_2_open.TabStop = False
        '
        'PictureBox_dataset_lj_1_open
        '
        Me.PictureBox_dataset_lj_1_open.Image = CType(resources.GetObject("PictureBox_dataset_lj_1_open.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_1_open.InitialImage = CType(resources.GetObject("PictureBox_dataset_lj_1_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_1_open.Location = New System.Drawing.Point(135, 92)
        Me.PictureBox_dataset_lj_1_open.Name = "PictureBox_dataset_lj_1_open"
        Me.PictureBox_dataset_lj_1_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_1_open.TabIndex = 162
        Me.PictureBox_dataset_lj_1_open.TabStop = False
        '
        'PictureBox_dataset_lj_3_close
        '
        Me.PictureBox_dataset_lj_3_close.Image = CType(resources.GetObject("PictureBox_dataset_lj_3_close.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_3_close.Location = New System.Drawing.Point(164, 118)
        Me.PictureBox_dataset_lj_3_close.Name = "PictureBox_dataset_lj_3_close"
        Me.PictureBox_dataset_lj_3_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_3_close.TabIndex = 161
        Me.PictureBox_dataset_lj_3_close.TabStop = False
        '
        'PictureBox_dataset_lj_4_close
        '
        Me.PictureBox_dataset_lj_4_close.Image = CType(resources.GetObject("PictureBox_dataset_lj_4_close.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_4_close.Location = New System.Drawing.Point(164, 92)
        Me.PictureBox_dataset_lj_4_close.Name = "PictureBox_dataset_lj_4_close"
        Me.PictureBox_dataset_lj_4_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_4_close.TabIndex = 160
        Me.PictureBox_dataset_lj_4_close.TabStop = False
        '
        'PictureBox_dataset_lj_2_close
        '
        Me.PictureBox_dataset_lj_2_close.Image = CType(resources.GetObject("PictureBox_dataset_lj_2_close.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_2_close.Location = New System.Drawing.Point(135, 118)
        Me.PictureBox_dataset_lj_2_close.Name = "PictureBox_dataset_lj_2_close"
        Me.PictureBox_dataset_lj_2_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_2_close.TabIndex = 159
        Me.PictureBox_dataset_lj_2_close.TabStop = False
        '
        'PictureBox_dataset_lj_1_close
        '
        Me.PictureBox_dataset_lj_1_close.Image = CType(resources.GetObject("PictureBox_dataset_lj_1_close.Image"), System.Drawing.Image)
        Me.PictureBox_dataset_lj_1_close.Location = New System.Drawing.Point(135, 92)
        Me.PictureBox_dataset_lj_1_close.Name = "PictureBox_dataset_lj_1_close"
        Me.PictureBox_dataset_lj_1_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_dataset_lj_1_close.TabIndex = 158
        Me.PictureBox_dataset_lj_1_close.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label146)
        Me.Panel5.Location = New System.Drawing.Point(-2, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(243, 53)
        Me.Panel5.TabIndex = 0
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(90, 17)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(73, 13)
        Me.Label146.TabIndex = 151
        Me.Label146.Text = "dataset csv"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label184)
        Me.Panel3.Controls.Add(Me.Label185)
        Me.Panel3.Controls.Add(Me.Label186)
        Me.Panel3.Controls.Add(Me.Label187)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_3_close)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_4_close)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_2_close)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_1_close)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_1_open)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_4_open)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_2_open)
        Me.Panel3.Controls.Add(Me.PictureBox_board_lj_3_open)
        Me.Panel3.Location = New System.Drawing.Point(476, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(251, 316)
        Me.Panel3.TabIndex = 153
        '
        'PictureBox_board_lj_3_close
        '
        Me.PictureBox_board_lj_3_close.Image = CType(resources.GetObject("PictureBox_board_lj_3_close.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_3_close.Location = New System.Drawing.Point(168, 118)
        Me.PictureBox_board_lj_3_close.Name = "PictureBox_board_lj_3_close"
        Me.PictureBox_board_lj_3_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_3_close.TabIndex = 161
        Me.PictureBox_board_lj_3_close.TabStop = False
        '
        'PictureBox_board_lj_4_close
        '
        Me.PictureBox_board_lj_4_close.Image = CType(resources.GetObject("PictureBox_board_lj_4_close.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_4_close.Location = New System.Drawing.Point(168, 92)
        Me.PictureBox_board_lj_4_close.Name = "PictureBox_board_lj_4_close"
        Me.PictureBox_board_lj_4_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_4_close.TabIndex = 160
        Me.PictureBox_board_lj_4_close.TabStop = False
        '
        'PictureBox_board_lj_2_close
        '
        Me.PictureBox_board_lj_2_close.Image = CType(resources.GetObject("PictureBox_board_lj_2_close.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_2_close.Location = New System.Drawing.Point(139, 118)
        Me.PictureBox_board_lj_2_close.Name = "PictureBox_board_lj_2_close"
        Me.PictureBox_board_lj_2_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_2_close.TabIndex = 159
        Me.PictureBox_board_lj_2_close.TabStop = False
        '
        'PictureBox_board_lj_1_close
        '
        Me.PictureBox_board_lj_1_close.Image = CType(resources.GetObject("PictureBox_board_lj_1_close.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_1_close.Location = New System.Drawing.Point(139, 92)
        Me.PictureBox_board_lj_1_close.Name = "PictureBox_board_lj_1_close"
        Me.PictureBox_board_lj_1_close.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_1_close.TabIndex = 158
        Me.PictureBox_board_lj_1_close.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label147)
        Me.Panel6.Location = New System.Drawing.Point(-2, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(251, 53)
        Me.Panel6.TabIndex = 1
        '
        'PictureBox_board_lj_1_open
        '
        Me.PictureBox_board_lj_1_open.Image = CType(resources.GetObject("PictureBox_board_lj_1_open.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_1_open.InitialImage = CType(resources.GetObject("PictureBox_board_lj_1_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_board_lj_1_open.Location = New System.Drawing.Point(139, 92)
        Me.PictureBox_board_lj_1_open.Name = "PictureBox_board_lj_1_open"
        Me.PictureBox_board_lj_1_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_1_open.TabIndex = 162
        Me.PictureBox_board_lj_1_open.TabStop = False
        '
        'rx97
        '
        Me.rx97.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx97.Enabled = False
        Me.rx97.Location = New System.Drawing.Point(317, 579)
        Me.rx97.Multiline = True
        Me.rx97.Name = "rx97"
        Me.rx97.ReadOnly = True
        Me.rx97.Size = New System.Drawing.Size(36, 18)
        Me.rx97.TabIndex = 89
        Me.rx97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx99
        '
        Me.rx99.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx99.Enabled = False
        Me.rx99.Location = New System.Drawing.Point(407, 579)
        Me.rx99.Multiline = True
        Me.rx99.Name = "rx99"
        Me.rx99.ReadOnly = True
        Me.rx99.Size = New System.Drawing.Size(36, 18)
        Me.rx99.TabIndex = 91
        Me.rx99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx87
        '
        Me.rx87.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx87.Enabled = False
        Me.rx87.Location = New System.Drawing.Point(569, 579)
        Me.rx87.Multiline = True
        Me.rx87.Name = "rx87"
        Me.rx87.ReadOnly = True
        Me.rx87.Size = New System.Drawing.Size(36, 18)
        Me.rx87.TabIndex = 79
        Me.rx87.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx96
        '
        Me.rx96.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx96.Enabled = False
        Me.rx96.Location = New System.Drawing.Point(911, 579)
        Me.rx96.Multiline = True
        Me.rx96.Name = "rx96"
        Me.rx96.ReadOnly = True
        Me.rx96.Size = New System.Drawing.Size(36, 18)
        Me.rx96.TabIndex = 88
        Me.rx96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx88
        '
        Me.rx88.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx88.Enabled = False
        Me.rx88.Location = New System.Drawing.Point(607, 579)
        Me.rx88.Multiline = True
        Me.rx88.Name = "rx88"
        Me.rx88.ReadOnly = True
        Me.rx88.Size = New System.Drawing.Size(36, 18)
        Me.rx88.TabIndex = 80
        Me.rx88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx89
        '
        Me.rx89.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx89.Enabled = False
        Me.rx89.Location = New System.Drawing.Point(645, 579)
        Me.rx89.Multiline = True
        Me.rx89.Name = "rx89"
        Me.rx89.ReadOnly = True
        Me.rx89.Size = New System.Drawing.Size(36, 18)
        Me.rx89.TabIndex = 81
        Me.rx89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx90
        '
        Me.rx90.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx90.Enabled = False
        Me.rx90.Location = New System.Drawing.Point(683, 579)
        Me.rx90.Multiline = True
        Me.rx90.Name = "rx90"
        Me.rx90.ReadOnly = True
        Me.rx90.Size = New System.Drawing.Size(36, 18)
        Me.rx90.TabIndex = 82
        Me.rx90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx91
        '
        Me.rx91.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx91.Enabled = False
        Me.rx91.Location = New System.Drawing.Point(721, 579)
        Me.rx91.Multiline = True
        Me.rx91.Name = "rx91"
        Me.rx91.ReadOnly = True
        Me.rx91.Size = New System.Drawing.Size(36, 18)
        Me.rx91.TabIndex = 83
        Me.rx91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx93
        '
        Me.rx93.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx93.Enabled = False
        Me.rx93.Location = New System.Drawing.Point(797, 579)
        Me.rx93.Multiline = True
        Me.rx93.Name = "rx93"
        Me.rx93.ReadOnly = True
        Me.rx93.Size = New System.Drawing.Size(36, 18)
        Me.rx93.TabIndex = 85
        Me.rx93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx94
        '
        Me.rx94.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx94.Enabled = False
        Me.rx94.Location = New System.Drawing.Point(835, 579)
        Me.rx94.Multiline = True
        Me.rx94.Name = "rx94"
        Me.rx94.ReadOnly = True
        Me.rx94.Size = New System.Drawing.Size(36, 18)
        Me.rx94.TabIndex = 86
        Me.rx94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx95
        '
        Me.rx95.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx95.Enabled = False
        Me.rx95.Location = New System.Drawing.Point(873, 579)
        Me.rx95.Multiline = True
        Me.rx95.Name = "rx95"
        Me.rx95.ReadOnly = True
        Me.rx95.Size = New System.Drawing.Size(36, 18)
        Me.rx95.TabIndex = 87
        Me.rx95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.fr_valvecurve)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(994, 630)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "valvecurve"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'fr_valvecurve
        '
        Me.fr_valvecurve.Controls.Add(Me.rx111)
        Me.fr_valvecurve.Controls.Add(Me.rx110)
        Me.fr_valvecurve.Controls.Add(Me.rx109)
        Me.fr_valvecurve.Controls.Add(Me.rx108)
        Me.fr_valvecurve.Controls.Add(Me.rx107)
        Me.fr_valvecurve.Controls.Add(Me.rx106)
        Me.fr_valvecurve.Controls.Add(Me.rx105)
        Me.fr_valvecurve.Controls.Add(Me.rx104)
        Me.fr_valvecurve.Controls.Add(Me.rx103)
        Me.fr_valvecurve.Controls.Add(Me.rx102)
        Me.fr_valvecurve.Controls.Add(Me.rx101)
        Me.fr_valvecurve.Controls.Add(Me.Label74)
        Me.fr_valvecurve.Controls.Add(Me.Label154)
        Me.fr_valvecurve.Controls.Add(Me.Label153)
        Me.fr_valvecurve.Controls.Add(Me.Label13)
        Me.fr_valvecurve.Controls.Add(Me.Shape_vk0)
        Me.fr_valvecurve.Controls.Add(Me.txt_dip10_vk)
        Me.fr_valvecurve.Controls.Add(Me.vk_set10)
        Me.fr_valvecurve.Controls.Add(Me.vk_set9)
        Me.fr_valvecurve.Controls.Add(Me.vk_set8)
        Me.fr_valvecurve.Controls.Add(Me.vk_set7)
        Me.fr_valvecurve.Controls.Add(Me.vk_set6)
        Me.fr_valvecurve.Controls.Add(Me.vk_set5)
        Me.fr_valvecurve.Controls.Add(Me.vk_set4)
        Me.fr_valvecurve.Controls.Add(Me.vk_set3)
        Me.fr_valvecurve.Controls.Add(Me.vk_set2)
        Me.fr_valvecurve.Controls.Add(Me.vk_set1)
        Me.fr_valvecurve.Controls.Add(Me.vk_set0)
        Me.fr_valvecurve.Controls.Add(Me.cmd_set_vk)
        Me.fr_valvecurve.Controls.Add(Me.cmd_set_vk_log)
        Me.fr_valvecurve.Controls.Add(Me.cmd_set_vk_linear)
        Me.fr_valvecurve.Controls.Add(Me.diag2)
        Me.fr_valvecurve.Location = New System.Drawing.Point(7, 5)
        Me.fr_valvecurve.Name = "fr_valvecurve"
        Me.fr_valvecurve.Size = New System.Drawing.Size(980, 621)
        Me.fr_valvecurve.TabIndex = 1
        Me.fr_valvecurve.TabStop = False
        Me.fr_valvecurve.Text = "valvecurve"
        '
        'rx111
        '
        Me.rx111.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx111.Enabled = False
        Me.rx111.Location = New System.Drawing.Point(880, 433)
        Me.rx111.Multiline = True
        Me.rx111.Name = "rx111"
        Me.rx111.ReadOnly = True
        Me.rx111.Size = New System.Drawing.Size(44, 20)
        Me.rx111.TabIndex = 160
        Me.rx111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx110
        '
        Me.rx110.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx110.Enabled = False
        Me.rx110.Location = New System.Drawing.Point(798, 433)
        Me.rx110.Multiline = True
        Me.rx110.Name = "rx110"
        Me.rx110.ReadOnly = True
        Me.rx110.Size = New System.Drawing.Size(44, 20)
        Me.rx110.TabIndex = 159
        Me.rx110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx109
        '
        Me.rx109.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx109.Enabled = False
        Me.rx109.Location = New System.Drawing.Point(716, 433)
        Me.rx109.Multiline = True
        Me.rx109.Name = "rx109"
        Me.rx109.ReadOnly = True
        Me.rx109.Size = New System.Drawing.Size(44, 20)
        Me.rx109.TabIndex = 158
        Me.rx109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx108
        '
        Me.rx108.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx108.Enabled = False
        Me.rx108.Location = New System.Drawing.Point(634, 433)
        Me.rx108.Multiline = True
        Me.rx108.Name = "rx108"
        Me.rx108.ReadOnly = True
        Me.rx108.Size = New System.Drawing.Size(44, 20)
        Me.rx108.TabIndex = 157
        Me.rx108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx107
        '
        Me.rx107.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx107.Enabled = False
        Me.rx107.Location = New System.Drawing.Point(552, 433)
        Me.rx107.Multiline = True
        Me.rx107.Name = "rx107"
        Me.rx107.ReadOnly = True
        Me.rx107.Size = New System.Drawing.Size(44, 20)
        Me.rx107.TabIndex = 156
        Me.rx107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx106
        '
        Me.rx106.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx106.Enabled = False
        Me.rx106.Location = New System.Drawing.Point(470, 433)
        Me.rx106.Multiline = True
        Me.rx106.Name = "rx106"
        Me.rx106.ReadOnly = True
        Me.rx106.Size = New System.Drawing.Size(44, 20)
        Me.rx106.TabIndex = 155
        Me.rx106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx105
        '
        Me.rx105.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx105.Enabled = False
        Me.rx105.Location = New System.Drawing.Point(388, 433)
        Me.rx105.Multiline = True
        Me.rx105.Name = "rx105"
        Me.rx105.ReadOnly = True
        Me.rx105.Size = New System.Drawing.Size(44, 20)
        Me.rx105.TabIndex = 154
        Me.rx105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx104
        '
        Me.rx104.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx104.Enabled = False
        Me.rx104.Location = New System.Drawing.Point(306, 433)
        Me.rx104.Multiline = True
        Me.rx104.Name = "rx104"
        Me.rx104.ReadOnly = True
        Me.rx104.Size = New System.Drawing.Size(44, 20)
        Me.rx104.TabIndex = 153
        Me.rx104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx103
        '
        Me.rx103.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx103.Enabled = False
        Me.rx103.Location = New System.Drawing.Point(224, 433)
        Me.rx103.Multiline = True
        Me.rx103.Name = "rx103"
        Me.rx103.ReadOnly = True
        Me.rx103.Size = New System.Drawing.Size(44, 20)
        Me.rx103.TabIndex = 152
        Me.rx103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx102
        '
        Me.rx102.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx102.Enabled = False
        Me.rx102.Location = New System.Drawing.Point(142, 433)
        Me.rx102.Multiline = True
        Me.rx102.Name = "rx102"
        Me.rx102.ReadOnly = True
        Me.rx102.Size = New System.Drawing.Size(44, 20)
        Me.rx102.TabIndex = 151
        Me.rx102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx101
        '
        Me.rx101.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx101.Enabled = False
        Me.rx101.Location = New System.Drawing.Point(60, 433)
        Me.rx101.Multiline = True
        Me.rx101.Name = "rx101"
        Me.rx101.ReadOnly = True
        Me.rx101.Size = New System.Drawing.Size(44, 20)
        Me.rx101.TabIndex = 150
        Me.rx101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(57, 592)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(84, 13)
        Me.Label74.TabIndex = 149
        Me.Label74.Text = "DIP-Switch 2.10"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(468, 405)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(64, 13)
        Me.Label154.TabIndex = 148
        Me.Label154.Text = "setvalue [%]"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(472, 19)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(60, 13)
        Me.Label153.TabIndex = 147
        Me.Label153.Text = "valvecurve"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(116, 572)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 13)
        Me.Label13.TabIndex = 146
        Me.Label13.Text = "valvecurve used"
        '
        'Shape_vk0
        '
        Me.Shape_vk0.BackColor = System.Drawing.Color.White
        Me.Shape_vk0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_vk0.Location = New System.Drawing.Point(60, 569)
        Me.Shape_vk0.Name = "Shape_vk0"
        Me.Shape_vk0.Size = New System.Drawing.Size(13, 20)
        Me.Shape_vk0.TabIndex = 145
        '
        'txt_dip10_vk
        '
        Me.txt_dip10_vk.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.txt_dip10_vk.Enabled = False
        Me.txt_dip10_vk.Location = New System.Drawing.Point(70, 569)
        Me.txt_dip10_vk.Multiline = True
        Me.txt_dip10_vk.Name = "txt_dip10_vk"
        Me.txt_dip10_vk.Size = New System.Drawing.Size(40, 20)
        Me.txt_dip10_vk.TabIndex = 144
        Me.txt_dip10_vk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'vk_set10
        '
        Me.vk_set10.Location = New System.Drawing.Point(880, 511)
        Me.vk_set10.Name = "vk_set10"
        Me.vk_set10.Size = New System.Drawing.Size(44, 20)
        Me.vk_set10.TabIndex = 142
        '
        'vk_set9
        '
        Me.vk_set9.Location = New System.Drawing.Point(798, 511)
        Me.vk_set9.Name = "vk_set9"
        Me.vk_set9.Size = New System.Drawing.Size(44, 20)
        Me.vk_set9.TabIndex = 141
        '
        'vk_set8
        '
        Me.vk_set8.Location = New System.Drawing.Point(716, 511)
        Me.vk_set8.Name = "vk_set8"
        Me.vk_set8.Size = New System.Drawing.Size(44, 20)
        Me.vk_set8.TabIndex = 140
        '
        'vk_set7
        '
        Me.vk_set7.Location = New System.Drawing.Point(634, 511)
        Me.vk_set7.Name = "vk_set7"
        Me.vk_set7.Size = New System.Drawing.Size(44, 20)
        Me.vk_set7.TabIndex = 139
        '
        'vk_set6
        '
        Me.vk_set6.Location = New System.Drawing.Point(552, 511)
        Me.vk_set6.Name = "vk_set6"
        Me.vk_set6.Size = New System.Drawing.Size(44, 20)
        Me.vk_set6.TabIndex = 138
        '
        'vk_set5
        '
        Me.vk_set5.Location = New System.Drawing.Point(470, 511)
        Me.vk_set5.Name = "vk_set5"
        Me.vk_set5.Size = New System.Drawing.Size(44, 20)
        Me.vk_set5.TabIndex = 137
        '
        'vk_set4
        '
        Me.vk_set4.Location = New System.Drawing.Point(388, 511)
        Me.vk_set4.Name = "vk_set4"
        Me.vk_set4.Size = New System.Drawing.Size(44, 20)
        Me.vk_set4.TabIndex = 136
        '
        'vk_set3
        '
        Me.vk_set3.Location = New System.Drawing.Point(306, 511)
        Me.vk_set3.Name = "vk_set3"
        Me.vk_set3.Size = New System.Drawing.Size(44, 20)
        Me.vk_set3.TabIndex = 135
        '
        'vk_set2
        '
        Me.vk_set2.Location = New System.Drawing.Point(224, 511)
        Me.vk_set2.Name = "vk_set2"
        Me.vk_set2.Size = New System.Drawing.Size(44, 20)
        Me.vk_set2.TabIndex = 134
        '
        'vk_set1
        '
        Me.vk_set1.Location = New System.Drawing.Point(142, 511)
        Me.vk_set1.Name = "vk_set1"
        Me.vk_set1.Size = New System.Drawing.Size(44, 20)
        Me.vk_set1.TabIndex = 133
        '
        'vk_set0
        '
        Me.vk_set0.Location = New System.Drawing.Point(60, 511)
        Me.vk_set0.Name = "vk_set0"
        Me.vk_set0.Size = New System.Drawing.Size(44, 20)
        Me.vk_set0.TabIndex = 132
        '
        'cmd_set_vk
        '
        Me.cmd_set_vk.Location = New System.Drawing.Point(152, 539)
        Me.cmd_set_vk.Name = "cmd_set_vk"
        Me.cmd_set_vk.Size = New System.Drawing.Size(85, 24)
        Me.cmd_set_vk.TabIndex = 131
        Me.cmd_set_vk.Text = "set valvecurve"
        Me.cmd_set_vk.UseVisualStyleBackColor = True
        '
        'cmd_set_vk_log
        '
        Me.cmd_set_vk_log.Location = New System.Drawing.Point(106, 539)
        Me.cmd_set_vk_log.Name = "cmd_set_vk_log"
        Me.cmd_set_vk_log.Size = New System.Drawing.Size(40, 24)
        Me.cmd_set_vk_log.TabIndex = 130
        Me.cmd_set_vk_log.Text = "log"
        Me.cmd_set_vk_log.UseVisualStyleBackColor = True
        '
        'cmd_set_vk_linear
        '
        Me.cmd_set_vk_linear.Location = New System.Drawing.Point(60, 539)
        Me.cmd_set_vk_linear.Name = "cmd_set_vk_linear"
        Me.cmd_set_vk_linear.Size = New System.Drawing.Size(40, 24)
        Me.cmd_set_vk_linear.TabIndex = 129
        Me.cmd_set_vk_linear.Text = "lin"
        Me.cmd_set_vk_linear.UseVisualStyleBackColor = True
        '
        'diag2
        '
        ChartArea1.Name = "ChartArea1"
        Me.diag2.ChartAreas.Add(ChartArea1)
        Me.diag2.Location = New System.Drawing.Point(6, 19)
        Me.diag2.Name = "diag2"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Name = "valvecurve"
        Me.diag2.Series.Add(Series1)
        Me.diag2.Size = New System.Drawing.Size(968, 408)
        Me.diag2.TabIndex = 2
        Me.diag2.Text = "Chart1"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'rx92
        '
        Me.rx92.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx92.Enabled = False
        Me.rx92.Location = New System.Drawing.Point(759, 579)
        Me.rx92.Multiline = True
        Me.rx92.Name = "rx92"
        Me.rx92.ReadOnly = True
        Me.rx92.Size = New System.Drawing.Size(36, 18)
        Me.rx92.TabIndex = 84
        Me.rx92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.fr_dataset)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(994, 630)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "dataset"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'MSCommPC
        '
        Me.MSCommPC.BaudRate = 56000
        Me.MSCommPC.PortName = "COM4"
        '
        'Alive
        '
        Me.Alive.BackColor = System.Drawing.Color.Red
        Me.Alive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Alive.Location = New System.Drawing.Point(4, 4)
        Me.Alive.Name = "Alive"
        Me.Alive.Size = New System.Drawing.Size(31, 17)
        Me.Alive.TabIndex = 175
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menue, Me.PWToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.FlashΜCToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1004, 24)
        Me.MenuStrip1.TabIndex = 176
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'menue
        '
        Me.menue.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionToolStripMenuItem})
        Me.menue.Name = "menue"
        Me.menue.Size = New System.Drawing.Size(217, 20)
        Me.menue.Text = "                                                           Info"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.VersionToolStripMenuItem.Text = "Version: "
        '
        'PWToolStripMenuItem
        '
        Me.PWToolStripMenuItem.Name = "PWToolStripMenuItem"
        Me.PWToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.PWToolStripMenuItem.Text = "Passwort"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem, Me.TorquemeterPortnumberToolStripMenuItem, Me.PrintToolStripMenuItem, Me.LanguageToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'COMToolStripMenuItem
        '
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        Me.COMToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.COMToolStripMenuItem.Text = "PC-Portnumber"
        '
        'TorquemeterPortnumberToolStripMenuItem
        '
        Me.TorquemeterPortnumberToolStripMenuItem.Name = "TorquemeterPortnumberToolStripMenuItem"
        Me.TorquemeterPortnumberToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.TorquemeterPortnumberToolStripMenuItem.Text = "Torquemeter-Portnumber"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.GermanToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.LanguageToolStripMenuItem.Text = "Language"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'GermanToolStripMenuItem
        '
        Me.GermanToolStripMenuItem.Name = "GermanToolStripMenuItem"
        Me.GermanToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.GermanToolStripMenuItem.Text = "German"
        '
        'FlashΜCToolStripMenuItem
        '
        Me.FlashΜCToolStripMenuItem.Name = "FlashΜCToolStripMenuItem"
        Me.FlashΜCToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.FlashΜCToolStripMenuItem.Text = "Flash µC"
        '
        'Timer_Variablenanforderung
        '
        Me.Timer_Variablenanforderung.Interval = 500
        '
        'Torque_alive
        '
        Me.Torque_alive.BackColor = System.Drawing.Color.Red
        Me.Torque_alive.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Torque_alive.Location = New System.Drawing.Point(4, 25)
        Me.Torque_alive.Name = "Torque_alive"
        Me.Torque_alive.Size = New System.Drawing.Size(31, 17)
        Me.Torque_alive.TabIndex = 181
        '
        'rx98
        '
        Me.rx98.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx98.Enabled = False
        Me.rx98.Location = New System.Drawing.Point(362, 579)
        Me.rx98.Multiline = True
        Me.rx98.Name = "rx98"
        Me.rx98.ReadOnly = True
        Me.rx98.Size = New System.Drawing.Size(36, 18)
        Me.rx98.TabIndex = 90
        Me.rx98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_verbunden_1
        '
        Me.lbl_verbunden_1.AutoSize = True
        Me.lbl_verbunden_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_verbunden_1.ForeColor = System.Drawing.Color.Red
        Me.lbl_verbunden_1.Location = New System.Drawing.Point(38, 27)
        Me.lbl_verbunden_1.Name = "lbl_verbunden_1"
        Me.lbl_verbunden_1.Size = New System.Drawing.Size(89, 13)
        Me.lbl_verbunden_1.TabIndex = 180
        Me.lbl_verbunden_1.Text = "not connected"
        '
        'Timer_Flash_Programming
        '
        Me.Timer_Flash_Programming.Interval = 1000
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'txtPcPort
        '
        Me.txtPcPort.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txtPcPort.Enabled = False
        Me.txtPcPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPcPort.Location = New System.Drawing.Point(221, 24)
        Me.txtPcPort.Name = "txtPcPort"
        Me.txtPcPort.ReadOnly = True
        Me.txtPcPort.Size = New System.Drawing.Size(25, 20)
        Me.txtPcPort.TabIndex = 179
        Me.txtPcPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(188, 27)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(34, 13)
        Me.Label188.TabIndex = 178
        Me.Label188.Text = "COM:"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TimerSet_VK
        '
        Me.TimerSet_VK.Interval = 250
        '
        'Torque_Blink
        '
        Me.Torque_Blink.Enabled = True
        Me.Torque_Blink.Interval = 250
        '
        'Timer_sec_level
        '
        Me.Timer_sec_level.Enabled = True
        Me.Timer_sec_level.Interval = 500
        '
        'Timer_blink
        '
        Me.Timer_blink.Enabled = True
        Me.Timer_blink.Interval = 500
        '
        'lbl_verbunden_0
        '
        Me.lbl_verbunden_0.AutoSize = True
        Me.lbl_verbunden_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_verbunden_0.ForeColor = System.Drawing.Color.Red
        Me.lbl_verbunden_0.Location = New System.Drawing.Point(38, 6)
        Me.lbl_verbunden_0.Name = "lbl_verbunden_0"
        Me.lbl_verbunden_0.Size = New System.Drawing.Size(89, 13)
        Me.lbl_verbunden_0.TabIndex = 177
        Me.lbl_verbunden_0.Text = "not connected"
        '
        'Timer_Verbinden
        '
        Me.Timer_Verbinden.Enabled = True
        '
        'Timer_Write_Dataset
        '
        Me.Timer_Write_Dataset.Interval = 350
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(6, 265)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(55, 13)
        Me.Label121.TabIndex = 120
        Me.Label121.Text = "Relais_K1"
        '
        'fr_io
        '
        Me.fr_io.Controls.Add(Me.Label122)
        Me.fr_io.Controls.Add(Me.Label121)
        Me.fr_io.Controls.Add(Me.Label120)
        Me.fr_io.Controls.Add(Me.Label119)
        Me.fr_io.Controls.Add(Me.Label118)
        Me.fr_io.Controls.Add(Me.Label117)
        Me.fr_io.Controls.Add(Me.Label116)
        Me.fr_io.Controls.Add(Me.Label115)
        Me.fr_io.Controls.Add(Me.Label114)
        Me.fr_io.Controls.Add(Me.Label113)
        Me.fr_io.Controls.Add(Me.Label112)
        Me.fr_io.Controls.Add(Me.Label111)
        Me.fr_io.Controls.Add(Me.Label110)
        Me.fr_io.Controls.Add(Me.Label105)
        Me.fr_io.Controls.Add(Me.rx33)
        Me.fr_io.Controls.Add(Me.rx32)
        Me.fr_io.Controls.Add(Me.rx31)
        Me.fr_io.Controls.Add(Me.rx30)
        Me.fr_io.Controls.Add(Me.rx29)
        Me.fr_io.Controls.Add(Me.rx28)
        Me.fr_io.Controls.Add(Me.rx27)
        Me.fr_io.Controls.Add(Me.rx26)
        Me.fr_io.Controls.Add(Me.rx25)
        Me.fr_io.Controls.Add(Me.rx24)
        Me.fr_io.Controls.Add(Me.rx23)
        Me.fr_io.Controls.Add(Me.rx22)
        Me.fr_io.Controls.Add(Me.rx21)
        Me.fr_io.Controls.Add(Me.rx16)
        Me.fr_io.Location = New System.Drawing.Point(6, 307)
        Me.fr_io.Name = "fr_io"
        Me.fr_io.Size = New System.Drawing.Size(175, 308)
        Me.fr_io.TabIndex = 3
        Me.fr_io.TabStop = False
        Me.fr_io.Text = "i/o"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(6, 285)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(55, 13)
        Me.Label122.TabIndex = 121
        Me.Label122.Text = "Relais_K2"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 245)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(37, 13)
        Me.Label120.TabIndex = 119
        Me.Label120.Text = "V_Ref"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 225)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(31, 13)
        Me.Label119.TabIndex = 118
        Me.Label119.Text = "U [V]"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(6, 205)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(45, 13)
        Me.Label118.TabIndex = 117
        Me.Label118.Text = "Poti_R2"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(6, 185)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(45, 13)
        Me.Label117.TabIndex = 116
        Me.Label117.Text = "Poti_R1"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(6, 165)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(94, 13)
        Me.Label116.TabIndex = 115
        Me.Label116.Text = "Actual Position [%]"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(6, 145)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(77, 13)
        Me.Label115.TabIndex = 114
        Me.Label115.Text = "Actual Position"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(6, 125)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(61, 13)
        Me.Label114.TabIndex = 113
        Me.Label114.Text = "Handwheel"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 105)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(50, 13)
        Me.Label113.TabIndex = 112
        Me.Label113.Text = "Button_2"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(6, 85)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(50, 13)
        Me.Label112.TabIndex = 111
        Me.Label112.Text = "Button_1"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 65)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(48, 13)
        Me.Label111.TabIndex = 110
        Me.Label111.Text = "Binary_L"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 45)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(50, 13)
        Me.Label110.TabIndex = 109
        Me.Label110.Text = "Binary_R"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(6, 25)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(93, 13)
        Me.Label105.TabIndex = 104
        Me.Label105.Text = "Calibration-Jumper"
        '
        'rx33
        '
        Me.rx33.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx33.Enabled = False
        Me.rx33.Location = New System.Drawing.Point(100, 285)
        Me.rx33.Multiline = True
        Me.rx33.Name = "rx33"
        Me.rx33.ReadOnly = True
        Me.rx33.Size = New System.Drawing.Size(70, 20)
        Me.rx33.TabIndex = 27
        Me.rx33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx32
        '
        Me.rx32.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx32.Enabled = False
        Me.rx32.Location = New System.Drawing.Point(100, 265)
        Me.rx32.Multiline = True
        Me.rx32.Name = "rx32"
        Me.rx32.ReadOnly = True
        Me.rx32.Size = New System.Drawing.Size(70, 20)
        Me.rx32.TabIndex = 26
        Me.rx32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx31
        '
        Me.rx31.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx31.Enabled = False
        Me.rx31.Location = New System.Drawing.Point(100, 245)
        Me.rx31.Multiline = True
        Me.rx31.Name = "rx31"
        Me.rx31.ReadOnly = True
        Me.rx31.Size = New System.Drawing.Size(70, 20)
        Me.rx31.TabIndex = 25
        Me.rx31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx30
        '
        Me.rx30.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx30.Enabled = False
        Me.rx30.Location = New System.Drawing.Point(100, 225)
        Me.rx30.Multiline = True
        Me.rx30.Name = "rx30"
        Me.rx30.ReadOnly = True
        Me.rx30.Size = New System.Drawing.Size(70, 20)
        Me.rx30.TabIndex = 24
        Me.rx30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx29
        '
        Me.rx29.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx29.Enabled = False
        Me.rx29.Location = New System.Drawing.Point(100, 205)
        Me.rx29.Multiline = True
        Me.rx29.Name = "rx29"
        Me.rx29.ReadOnly = True
        Me.rx29.Size = New System.Drawing.Size(70, 20)
        Me.rx29.TabIndex = 23
        Me.rx29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx28
        '
        Me.rx28.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx28.Enabled = False
        Me.rx28.Location = New System.Drawing.Point(100, 185)
        Me.rx28.Multiline = True
        Me.rx28.Name = "rx28"
        Me.rx28.ReadOnly = True
        Me.rx28.Size = New System.Drawing.Size(70, 20)
        Me.rx28.TabIndex = 22
        Me.rx28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx27
        '
        Me.rx27.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx27.Enabled = False
        Me.rx27.Location = New System.Drawing.Point(100, 165)
        Me.rx27.Multiline = True
        Me.rx27.Name = "rx27"
        Me.rx27.ReadOnly = True
        Me.rx27.Size = New System.Drawing.Size(70, 20)
        Me.rx27.TabIndex = 21
        Me.rx27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx26
        '
        Me.rx26.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx26.Enabled = False
        Me.rx26.Location = New System.Drawing.Point(100, 145)
        Me.rx26.Multiline = True
        Me.rx26.Name = "rx26"
        Me.rx26.ReadOnly = True
        Me.rx26.Size = New System.Drawing.Size(70, 20)
        Me.rx26.TabIndex = 20
        Me.rx26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx25
        '
        Me.rx25.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx25.Enabled = False
        Me.rx25.Location = New System.Drawing.Point(100, 125)
        Me.rx25.Multiline = True
        Me.rx25.Name = "rx25"
        Me.rx25.ReadOnly = True
        Me.rx25.Size = New System.Drawing.Size(70, 20)
        Me.rx25.TabIndex = 19
        Me.rx25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx24
        '
        Me.rx24.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx24.Enabled = False
        Me.rx24.Location = New System.Drawing.Point(100, 105)
        Me.rx24.Multiline = True
        Me.rx24.Name = "rx24"
        Me.rx24.ReadOnly = True
        Me.rx24.Size = New System.Drawing.Size(70, 20)
        Me.rx24.TabIndex = 18
        Me.rx24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx23
        '
        Me.rx23.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx23.Enabled = False
        Me.rx23.Location = New System.Drawing.Point(100, 85)
        Me.rx23.Multiline = True
        Me.rx23.Name = "rx23"
        Me.rx23.ReadOnly = True
        Me.rx23.Size = New System.Drawing.Size(70, 20)
        Me.rx23.TabIndex = 17
        Me.rx23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx22
        '
        Me.rx22.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx22.Enabled = False
        Me.rx22.Location = New System.Drawing.Point(100, 65)
        Me.rx22.Multiline = True
        Me.rx22.Name = "rx22"
        Me.rx22.ReadOnly = True
        Me.rx22.Size = New System.Drawing.Size(70, 20)
        Me.rx22.TabIndex = 16
        Me.rx22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx21
        '
        Me.rx21.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx21.Enabled = False
        Me.rx21.Location = New System.Drawing.Point(100, 45)
        Me.rx21.Multiline = True
        Me.rx21.Name = "rx21"
        Me.rx21.ReadOnly = True
        Me.rx21.Size = New System.Drawing.Size(70, 20)
        Me.rx21.TabIndex = 15
        Me.rx21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rx16
        '
        Me.rx16.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx16.Enabled = False
        Me.rx16.Location = New System.Drawing.Point(100, 25)
        Me.rx16.Multiline = True
        Me.rx16.Name = "rx16"
        Me.rx16.ReadOnly = True
        Me.rx16.Size = New System.Drawing.Size(70, 20)
        Me.rx16.TabIndex = 10
        Me.rx16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 120)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 13)
        Me.Label53.TabIndex = 108
        Me.Label53.Text = "temperature"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 100)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(37, 13)
        Me.Label52.TabIndex = 107
        Me.Label52.Text = "torque"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 80)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 13)
        Me.Label51.TabIndex = 106
        Me.Label51.Text = "setvalue"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 60)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 13)
        Me.Label50.TabIndex = 105
        Me.Label50.Text = "crc"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 40)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(69, 13)
        Me.Label49.TabIndex = 104
        Me.Label49.Text = "undervoltage"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 13)
        Me.Label48.TabIndex = 103
        Me.Label48.Text = "overvoltage"
        '
        'rx15
        '
        Me.rx15.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx15.Enabled = False
        Me.rx15.Location = New System.Drawing.Point(96, 117)
        Me.rx15.Multiline = True
        Me.rx15.Name = "rx15"
        Me.rx15.ReadOnly = True
        Me.rx15.Size = New System.Drawing.Size(20, 20)
        Me.rx15.TabIndex = 14
        Me.rx15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx14
        '
        Me.rx14.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx14.Enabled = False
        Me.rx14.Location = New System.Drawing.Point(96, 97)
        Me.rx14.Multiline = True
        Me.rx14.Name = "rx14"
        Me.rx14.ReadOnly = True
        Me.rx14.Size = New System.Drawing.Size(20, 20)
        Me.rx14.TabIndex = 13
        Me.rx14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx13
        '
        Me.rx13.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx13.Enabled = False
        Me.rx13.Location = New System.Drawing.Point(96, 77)
        Me.rx13.Multiline = True
        Me.rx13.Name = "rx13"
        Me.rx13.ReadOnly = True
        Me.rx13.Size = New System.Drawing.Size(20, 20)
        Me.rx13.TabIndex = 12
        Me.rx13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx12
        '
        Me.rx12.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx12.Enabled = False
        Me.rx12.Location = New System.Drawing.Point(96, 57)
        Me.rx12.Multiline = True
        Me.rx12.Name = "rx12"
        Me.rx12.ReadOnly = True
        Me.rx12.Size = New System.Drawing.Size(20, 20)
        Me.rx12.TabIndex = 11
        Me.rx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx11
        '
        Me.rx11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rx11.Enabled = False
        Me.rx11.Location = New System.Drawing.Point(96, 37)
        Me.rx11.Multiline = True
        Me.rx11.Name = "rx11"
        Me.rx11.ReadOnly = True
        Me.rx11.Size = New System.Drawing.Size(20, 20)
        Me.rx11.TabIndex = 10
        Me.rx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx10
        '
        Me.rx10.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx10.Enabled = False
        Me.rx10.Location = New System.Drawing.Point(96, 17)
        Me.rx10.Multiline = True
        Me.rx10.Name = "rx10"
        Me.rx10.ReadOnly = True
        Me.rx10.Size = New System.Drawing.Size(20, 20)
        Me.rx10.TabIndex = 9
        Me.rx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fr_error
        '
        Me.fr_error.Controls.Add(Me.Label53)
        Me.fr_error.Controls.Add(Me.Label52)
        Me.fr_error.Controls.Add(Me.Label51)
        Me.fr_error.Controls.Add(Me.Label50)
        Me.fr_error.Controls.Add(Me.Label49)
        Me.fr_error.Controls.Add(Me.Label48)
        Me.fr_error.Controls.Add(Me.rx15)
        Me.fr_error.Controls.Add(Me.rx14)
        Me.fr_error.Controls.Add(Me.rx13)
        Me.fr_error.Controls.Add(Me.rx12)
        Me.fr_error.Controls.Add(Me.rx11)
        Me.fr_error.Controls.Add(Me.rx10)
        Me.fr_error.Location = New System.Drawing.Point(128, 12)
        Me.fr_error.Name = "fr_error"
        Me.fr_error.Size = New System.Drawing.Size(124, 146)
        Me.fr_error.TabIndex = 2
        Me.fr_error.TabStop = False
        Me.fr_error.Text = "error"
        '
        'Shape_dip4
        '
        Me.Shape_dip4.BackColor = System.Drawing.Color.White
        Me.Shape_dip4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip4.Location = New System.Drawing.Point(14, 85)
        Me.Shape_dip4.Name = "Shape_dip4"
        Me.Shape_dip4.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip4.TabIndex = 144
        '
        'Shape_dip2
        '
        Me.Shape_dip2.BackColor = System.Drawing.Color.White
        Me.Shape_dip2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip2.Location = New System.Drawing.Point(14, 45)
        Me.Shape_dip2.Name = "Shape_dip2"
        Me.Shape_dip2.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip2.TabIndex = 144
        '
        'Shape_dip1
        '
        Me.Shape_dip1.BackColor = System.Drawing.Color.White
        Me.Shape_dip1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip1.Location = New System.Drawing.Point(14, 25)
        Me.Shape_dip1.Name = "Shape_dip1"
        Me.Shape_dip1.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip1.TabIndex = 144
        '
        'Shape_dip0
        '
        Me.Shape_dip0.BackColor = System.Drawing.Color.White
        Me.Shape_dip0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Shape_dip0.Location = New System.Drawing.Point(14, 5)
        Me.Shape_dip0.Name = "Shape_dip0"
        Me.Shape_dip0.Size = New System.Drawing.Size(13, 20)
        Me.Shape_dip0.TabIndex = 143
        '
        'rx8
        '
        Me.rx8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx8.Enabled = False
        Me.rx8.Location = New System.Drawing.Point(14, 165)
        Me.rx8.Multiline = True
        Me.rx8.Name = "rx8"
        Me.rx8.ReadOnly = True
        Me.rx8.Size = New System.Drawing.Size(40, 20)
        Me.rx8.TabIndex = 134
        Me.rx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx5
        '
        Me.rx5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx5.Enabled = False
        Me.rx5.Location = New System.Drawing.Point(14, 105)
        Me.rx5.Multiline = True
        Me.rx5.Name = "rx5"
        Me.rx5.ReadOnly = True
        Me.rx5.Size = New System.Drawing.Size(40, 20)
        Me.rx5.TabIndex = 130
        Me.rx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(6, 204)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(28, 13)
        Me.Label104.TabIndex = 122
        Me.Label104.Text = "2.10"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 184)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(22, 13)
        Me.Label103.TabIndex = 121
        Me.Label103.Text = "2.9"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 164)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(22, 13)
        Me.Label102.TabIndex = 120
        Me.Label102.Text = "2.8"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 144)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(22, 13)
        Me.Label101.TabIndex = 119
        Me.Label101.Text = "2.7"
        '
        'rx3
        '
        Me.rx3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx3.Enabled = False
        Me.rx3.Location = New System.Drawing.Point(14, 65)
        Me.rx3.Multiline = True
        Me.rx3.Name = "rx3"
        Me.rx3.ReadOnly = True
        Me.rx3.Size = New System.Drawing.Size(40, 20)
        Me.rx3.TabIndex = 128
        Me.rx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx2
        '
        Me.rx2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx2.Enabled = False
        Me.rx2.Location = New System.Drawing.Point(14, 45)
        Me.rx2.Multiline = True
        Me.rx2.Name = "rx2"
        Me.rx2.ReadOnly = True
        Me.rx2.Size = New System.Drawing.Size(40, 20)
        Me.rx2.TabIndex = 127
        Me.rx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rx1
        '
        Me.rx1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rx1.Enabled = False
        Me.rx1.Location = New System.Drawing.Point(14, 25)
        Me.rx1.Multiline = True
        Me.rx1.Name = "rx1"
        Me.rx1.ReadOnly = True
        Me.rx1.Size = New System.Drawing.Size(40, 20)
        Me.rx1.TabIndex = 126
        Me.rx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 124)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(22, 13)
        Me.Label100.TabIndex = 118
        Me.Label100.Text = "2.6"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 104)
        Me.Label99.Name = "Label99"
    End Sub

End Class
