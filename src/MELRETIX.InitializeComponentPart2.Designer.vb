Partial Public Class MELRETIX




    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MELRETIX))
        Me.set_flash13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_flash12.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash12.Location = New System.Drawing.Point(169, 506)
        Me.set_flash12.Multiline = True
        Me.set_flash12.Name = "set_flash12"
        Me.set_flash12.Size = New System.Drawing.Size(70, 20)
        Me.set_flash12.TabIndex = 63
        Me.set_flash12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_flash11.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash11.Location = New System.Drawing.Point(169, 480)
        Me.set_flash11.Multiline = True
        Me.set_flash11.Name = "set_flash11"
        Me.set_flash11.Size = New System.Drawing.Size(70, 20)
        Me.set_flash11.TabIndex = 62
        Me.set_flash11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_flash10.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash10.Location = New System.Drawing.Point(169, 454)
        Me.set_flash10.Multiline = True
        Me.set_flash10.Name = "set_flash10"
        Me.set_flash10.Size = New System.Drawing.Size(70, 20)
        Me.set_flash10.TabIndex = 61
        Me.set_flash10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_flash9.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash9.Location = New System.Drawing.Point(169, 428)
        Me.set_flash9.Multiline = True
        Me.set_flash9.Name = "set_flash9"
        Me.set_flash9.Size = New System.Drawing.Size(70, 20)
        Me.set_flash9.TabIndex = 60
        Me.set_flash9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_flash8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash8.Location = New System.Drawing.Point(169, 402)
        Me.set_flash8.Multiline = True
        Me.set_flash8.Name = "set_flash8"
        Me.set_flash8.Size = New System.Drawing.Size(70, 20)
        Me.set_flash8.TabIndex = 59
        Me.set_flash8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_flash7.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash7.Location = New System.Drawing.Point(169, 376)
        Me.set_flash7.Multiline = True
        Me.set_flash7.Name = "set_flash7"
        Me.set_flash7.Size = New System.Drawing.Size(70, 20)
        Me.set_flash7.TabIndex = 58
        Me.set_flash7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_flash6.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_flash6.Location = New System.Drawing.Point(169, 350)
        Me.set_flash6.Multiline = True
        Me.set_flash6.Name = "set_flash6"
        Me.set_flash6.Size = New System.Drawing.Size(70, 20)
        Me.set_flash6.TabIndex = 57
        Me.set_flash6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx60.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx60.Enabled = False
        Me.rx60.Location = New System.Drawing.Point(107, 376)
        Me.rx60.Multiline = True
        Me.rx60.Name = "rx60"
        Me.rx60.Size = New System.Drawing.Size(59, 20)
        Me.rx60.TabIndex = 50
        Me.rx60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx59.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx59.Enabled = False
        Me.rx59.Location = New System.Drawing.Point(107, 350)
        Me.rx59.Multiline = True
        Me.rx59.Name = "rx59"
        Me.rx59.Size = New System.Drawing.Size(59, 20)
        Me.rx59.TabIndex = 49
        Me.rx59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx52.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx52.Enabled = False
        Me.rx52.Location = New System.Drawing.Point(107, 532)
        Me.rx52.Multiline = True
        Me.rx52.Name = "rx52"
        Me.rx52.Size = New System.Drawing.Size(59, 20)
        Me.rx52.TabIndex = 46
        Me.rx52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx51.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx51.Enabled = False
        Me.rx51.Location = New System.Drawing.Point(107, 506)
        Me.rx51.Multiline = True
        Me.rx51.Name = "rx51"
        Me.rx51.Size = New System.Drawing.Size(59, 20)
        Me.rx51.TabIndex = 45
        Me.rx51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx50.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx50.Enabled = False
        Me.rx50.Location = New System.Drawing.Point(107, 480)
        Me.rx50.Multiline = True
        Me.rx50.Name = "rx50"
        Me.rx50.Size = New System.Drawing.Size(59, 20)
        Me.rx50.TabIndex = 44
        Me.rx50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx49.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx49.Enabled = False
        Me.rx49.Location = New System.Drawing.Point(107, 454)
        Me.rx49.Multiline = True
        Me.rx49.Name = "rx49"
        Me.rx49.Size = New System.Drawing.Size(59, 20)
        Me.rx49.TabIndex = 43
        Me.rx49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx48.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx48.Enabled = False
        Me.rx48.Location = New System.Drawing.Point(107, 428)
        Me.rx48.Multiline = True
        Me.rx48.Name = "rx48"
        Me.rx48.Size = New System.Drawing.Size(59, 20)
        Me.rx48.TabIndex = 42
        Me.rx48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx47.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx47.Enabled = False
        Me.rx47.Location = New System.Drawing.Point(107, 402)
        Me.rx47.Multiline = True
        Me.rx47.Name = "rx47"
        Me.rx47.Size = New System.Drawing.Size(59, 20)
        Me.rx47.TabIndex = 41
        Me.rx47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.rx46.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx46.Enabled = False
        Me.rx46.Location = New System.Drawing.Point(107, 194)
        Me.rx46.Multiline = True
        Me.rx46.Name = "rx46"
        Me.rx46.Size = New System.Drawing.Size(60, 20)
        Me.rx46.TabIndex = 40
        Me.rx46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.fr_flash_parameter.Controls.Add(Me.fr_flash)

        Me.fr_flash_parameter.Controls.Add(Me.fr_control)
        Me.fr_flash_parameter.Controls.Add(Me.fr_protocol)

        Me.fr_flash_parameter.Controls.Add(Me.fr_regler)
        Me.fr_flash_parameter.Location = New System.Drawing.Point(3, 6)
        Me.fr_flash_parameter.Name = "fr_flash_parameter"
        Me.fr_flash_parameter.Size = New System.Drawing.Size(985, 623)
        Me.fr_flash_parameter.TabIndex = 0
        Me.fr_flash_parameter.TabStop = False
        Me.fr_flash_parameter.Text = "flash parameter"
        Me.fr_control.Controls.Add(Me.txt_ist_pos)
        Me.fr_control.Controls.Add(Me.slider_ist_pos)
        Me.fr_control.Controls.Add(Me.Slider1)
        Me.fr_control.Controls.Add(Me.NumericUpDown1)
        Me.fr_control.Controls.Add(Me.txt_sollwert)
        Me.fr_control.Controls.Add(Me.cmd_deaktivieren)
        Me.fr_control.Controls.Add(Me.cmd_activate)
        Me.fr_control.Controls.Add(Me.cmd_bin_r)
        Me.fr_control.Controls.Add(Me.cmd_bin_stop)
        Me.fr_control.Controls.Add(Me.cmd_bin_l)
        Me.fr_control.Location = New System.Drawing.Point(3, 340)
        Me.fr_control.Name = "fr_control"
        Me.fr_control.Size = New System.Drawing.Size(288, 277)
        Me.fr_control.TabIndex = 1
        Me.fr_control.TabStop = False
        Me.fr_control.Text = "control"
        Me.txt_ist_pos.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_ist_pos.Enabled = False
        Me.txt_ist_pos.Location = New System.Drawing.Point(83, 47)
        Me.txt_ist_pos.Name = "txt_ist_pos"
        Me.txt_ist_pos.ReadOnly = True
        Me.txt_ist_pos.Size = New System.Drawing.Size(45, 20)
        Me.txt_ist_pos.TabIndex = 129
        Me.slider_ist_pos.Enabled = False
        Me.slider_ist_pos.Location = New System.Drawing.Point(83, 70)
        Me.slider_ist_pos.Maximum = 100
        Me.slider_ist_pos.Name = "slider_ist_pos"
        Me.slider_ist_pos.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slider_ist_pos.Size = New System.Drawing.Size(45, 192)
        Me.slider_ist_pos.TabIndex = 128
        Me.Slider1.Enabled = False
        Me.Slider1.Location = New System.Drawing.Point(12, 70)
        Me.Slider1.Maximum = 100
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Slider1.Size = New System.Drawing.Size(45, 192)
        Me.Slider1.TabIndex = 127
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(83, 21)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDown1.TabIndex = 126
        Me.txt_sollwert.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_sollwert.Enabled = False
        Me.txt_sollwert.ForeColor = System.Drawing.Color.Black
        Me.txt_sollwert.Location = New System.Drawing.Point(12, 21)
        Me.txt_sollwert.Name = "txt_sollwert"
        Me.txt_sollwert.ReadOnly = True
        Me.txt_sollwert.Size = New System.Drawing.Size(45, 20)
        Me.txt_sollwert.TabIndex = 125
        Me.cmd_deaktivieren.Location = New System.Drawing.Point(141, 55)
        Me.cmd_deaktivieren.Name = "cmd_deaktivieren"
        Me.cmd_deaktivieren.Size = New System.Drawing.Size(75, 23)
        Me.cmd_deaktivieren.TabIndex = 1
        Me.cmd_deaktivieren.Text = "deactivate"
        Me.cmd_deaktivieren.UseVisualStyleBackColor = True
        Me.cmd_activate.Location = New System.Drawing.Point(141, 18)
        Me.cmd_activate.Name = "cmd_activate"
        Me.cmd_activate.Size = New System.Drawing.Size(75, 23)
        Me.cmd_activate.TabIndex = 0
        Me.cmd_activate.Text = "activate"
        Me.cmd_activate.UseVisualStyleBackColor = True
        Me.cmd_bin_r.Location = New System.Drawing.Point(141, 107)
        Me.cmd_bin_r.Name = "cmd_bin_r"
        Me.cmd_bin_r.Size = New System.Drawing.Size(75, 23)
        Me.cmd_bin_r.TabIndex = 125
        Me.cmd_bin_r.Text = "binary_r"
        Me.cmd_bin_r.UseVisualStyleBackColor = True
        Me.cmd_bin_stop.Location = New System.Drawing.Point(141, 136)
        Me.cmd_bin_stop.Name = "cmd_bin_stop"
        Me.cmd_bin_stop.Size = New System.Drawing.Size(75, 23)
        Me.cmd_bin_stop.TabIndex = 127
        Me.cmd_bin_stop.Text = "stop"
        Me.cmd_bin_stop.UseVisualStyleBackColor = True
        Me.cmd_bin_l.Location = New System.Drawing.Point(141, 163)
        Me.cmd_bin_l.Name = "cmd_bin_l"
        Me.cmd_bin_l.Size = New System.Drawing.Size(75, 23)
        Me.cmd_bin_l.TabIndex = 126
        Me.cmd_bin_l.Text = "binary_l"
        Me.cmd_bin_l.UseVisualStyleBackColor = True
        Me.fr_protocol.Controls.Add(Me.ReadDebugInfo)
        Me.fr_protocol.Controls.Add(Me.Label177)
        Me.fr_protocol.Controls.Add(Me.Label176)
        Me.fr_protocol.Controls.Add(Me.Label175)
        Me.fr_protocol.Controls.Add(Me.Label174)
        Me.fr_protocol.Controls.Add(Me.Label173)
        Me.fr_protocol.Controls.Add(Me.Label172)
        Me.fr_protocol.Controls.Add(Me.Label171)
        Me.fr_protocol.Controls.Add(Me.Label170)
        Me.fr_protocol.Controls.Add(Me.Label169)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt9)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt8)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt7)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt6)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt5)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt4)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt3)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt2)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt1)
        Me.fr_protocol.Controls.Add(Me.Prüfpunkt0)
        Me.fr_protocol.Controls.Add(Me.txt_pp_prüfer)
        Me.fr_protocol.Controls.Add(Me.txt_pp_failsafe_kraft)
        Me.fr_protocol.Controls.Add(Me.txt_pp_stellkraft_auf)
        Me.fr_protocol.Controls.Add(Me.txt_pp_stellkraft_zu)
        Me.fr_protocol.Controls.Add(Me.Check2)
        Me.fr_protocol.Controls.Add(Me.Check1)
        Me.fr_protocol.Controls.Add(Me.Check0)
        Me.fr_protocol.Controls.Add(Me.cmd_protokoll_speichern)
        Me.fr_protocol.Controls.Add(Me.cmd_wert_failsafe_übernehmen)
        Me.fr_protocol.Controls.Add(Me.cmd_wert_auf_übernehmen)
        Me.fr_protocol.Controls.Add(Me.cmd_wert_zu_übernehmen)
        Me.fr_protocol.Controls.Add(Me.txt_pp_seriennummer)
        Me.fr_protocol.Controls.Add(Me.txt_pp_betriebsauftrags_nummer)
        Me.fr_protocol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fr_protocol.Location = New System.Drawing.Point(588, 15)
        Me.fr_protocol.Name = "fr_protocol"
        Me.fr_protocol.Size = New System.Drawing.Size(391, 602)
        Me.fr_protocol.TabIndex = 102
        Me.fr_protocol.TabStop = False
        Me.fr_protocol.Text = "protocol"
        Me.ReadDebugInfo.Location = New System.Drawing.Point(19, 29)
        Me.ReadDebugInfo.Name = "ReadDebugInfo"
        Me.ReadDebugInfo.Size = New System.Drawing.Size(110, 35)
        Me.ReadDebugInfo.TabIndex = 170
        Me.ReadDebugInfo.Text = "Read Debug-Info"
        Me.ReadDebugInfo.UseVisualStyleBackColor = True
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(6, 520)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(38, 13)
        Me.Label177.TabIndex = 169
        Me.Label177.Text = "Prüfer:"
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(6, 480)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(70, 13)
        Me.Label176.TabIndex = 168
        Me.Label176.Text = "Wirkrichtung:"
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(6, 440)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(116, 13)
        Me.Label175.TabIndex = 167
        Me.Label175.Text = "Failsafe (nur MELRETIX) [kN]:"
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(6, 400)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(110, 13)
        Me.Label174.TabIndex = 166
        Me.Label174.Text = "Handrad (nur MELRETIX-M):"
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(6, 360)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(176, 13)
        Me.Label173.TabIndex = 165
        Me.Label173.Text = "Kraft Spindel einfahrend (AUF) [kN]:"
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(6, 320)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(234, 13)
        Me.Label172.TabIndex = 164
        Me.Label172.Text = "Kraft Spindel ausfahrend (ZU) (Nur MELRETIX-M) [kN]:"
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(6, 280)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(95, 13)
        Me.Label171.TabIndex = 163
        Me.Label171.Text = "Werkskalibrierung:"
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(6, 240)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(77, 13)
        Me.Label170.TabIndex = 162
        Me.Label170.Text = "Seriennummer:"
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(6, 200)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(123, 13)
        Me.Label169.TabIndex = 161
        Me.Label169.Text = "Betriebsauftragsnummer:"
        Me.Prüfpunkt9.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt9.Location = New System.Drawing.Point(6, 560)
        Me.Prüfpunkt9.Name = "Prüfpunkt9"
        Me.Prüfpunkt9.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt9.TabIndex = 143
        Me.Prüfpunkt8.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt8.Location = New System.Drawing.Point(240, 520)
        Me.Prüfpunkt8.Name = "Prüfpunkt8"
        Me.Prüfpunkt8.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt8.TabIndex = 143
        Me.Prüfpunkt7.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt7.Location = New System.Drawing.Point(240, 480)
        Me.Prüfpunkt7.Name = "Prüfpunkt7"
        Me.Prüfpunkt7.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt7.TabIndex = 143
        Me.Prüfpunkt6.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt6.Location = New System.Drawing.Point(240, 440)
        Me.Prüfpunkt6.Name = "Prüfpunkt6"
        Me.Prüfpunkt6.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt6.TabIndex = 143
        Me.Prüfpunkt5.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt5.Location = New System.Drawing.Point(240, 400)
        Me.Prüfpunkt5.Name = "Prüfpunkt5"
        Me.Prüfpunkt5.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt5.TabIndex = 143
        Me.Prüfpunkt4.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt4.Location = New System.Drawing.Point(240, 360)
        Me.Prüfpunkt4.Name = "Prüfpunkt4"
        Me.Prüfpunkt4.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt4.TabIndex = 143
        Me.Prüfpunkt3.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt3.Location = New System.Drawing.Point(240, 320)
        Me.Prüfpunkt3.Name = "Prüfpunkt3"
        Me.Prüfpunkt3.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt3.TabIndex = 143
        Me.Prüfpunkt2.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt2.Location = New System.Drawing.Point(240, 280)
        Me.Prüfpunkt2.Name = "Prüfpunkt2"
        Me.Prüfpunkt2.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt2.TabIndex = 143
        Me.Prüfpunkt1.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt1.Location = New System.Drawing.Point(240, 240)
        Me.Prüfpunkt1.Name = "Prüfpunkt1"
        Me.Prüfpunkt1.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt1.TabIndex = 142
        Me.Prüfpunkt0.BackColor = System.Drawing.Color.Red
        Me.Prüfpunkt0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prüfpunkt0.Location = New System.Drawing.Point(240, 200)
        Me.Prüfpunkt0.Name = "Prüfpunkt0"
        Me.Prüfpunkt0.Size = New System.Drawing.Size(20, 20)
        Me.Prüfpunkt0.TabIndex = 141
        Me.txt_pp_prüfer.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_pp_prüfer.Enabled = False
        Me.txt_pp_prüfer.Location = New System.Drawing.Point(262, 520)
        Me.txt_pp_prüfer.Name = "txt_pp_prüfer"
        Me.txt_pp_prüfer.ReadOnly = True
        Me.txt_pp_prüfer.Size = New System.Drawing.Size(75, 20)
        Me.txt_pp_prüfer.TabIndex = 140
        Me.txt_pp_failsafe_kraft.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_pp_failsafe_kraft.Enabled = False
        Me.txt_pp_failsafe_kraft.Location = New System.Drawing.Point(262, 440)
        Me.txt_pp_failsafe_kraft.Name = "txt_pp_failsafe_kraft"
        Me.txt_pp_failsafe_kraft.ReadOnly = True
        Me.txt_pp_failsafe_kraft.Size = New System.Drawing.Size(75, 20)
        Me.txt_pp_failsafe_kraft.TabIndex = 139
        Me.txt_pp_stellkraft_auf.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_pp_stellkraft_auf.Enabled = False
        Me.txt_pp_stellkraft_auf.Location = New System.Drawing.Point(262, 360)
        Me.txt_pp_stellkraft_auf.Name = "txt_pp_stellkraft_auf"
        Me.txt_pp_stellkraft_auf.ReadOnly = True
        Me.txt_pp_stellkraft_auf.Size = New System.Drawing.Size(75, 20)
        Me.txt_pp_stellkraft_auf.TabIndex = 138
        Me.txt_pp_stellkraft_zu.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_pp_stellkraft_zu.Enabled = False
        Me.txt_pp_stellkraft_zu.Location = New System.Drawing.Point(262, 320)
        Me.txt_pp_stellkraft_zu.Name = "txt_pp_stellkraft_zu"
        Me.txt_pp_stellkraft_zu.ReadOnly = True
        Me.txt_pp_stellkraft_zu.Size = New System.Drawing.Size(75, 20)
        Me.txt_pp_stellkraft_zu.TabIndex = 137
        Me.Check2.AutoSize = True
        Me.Check2.Location = New System.Drawing.Point(265, 480)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(42, 17)
        Me.Check2.TabIndex = 136
        Me.Check2.Text = "Ok"
        Me.Check2.UseVisualStyleBackColor = True
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(265, 400)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(42, 17)
        Me.Check1.TabIndex = 135
        Me.Check1.Text = "Ok"
        Me.Check1.UseVisualStyleBackColor = True
        Me.Check0.AutoSize = True
        Me.Check0.Location = New System.Drawing.Point(265, 280)
        Me.Check0.Name = "Check0"
        Me.Check0.Size = New System.Drawing.Size(42, 17)
        Me.Check0.TabIndex = 134
        Me.Check0.Text = "Ok"
        Me.Check0.UseVisualStyleBackColor = True
        Me.cmd_protokoll_speichern.Location = New System.Drawing.Point(28, 560)
        Me.cmd_protokoll_speichern.Name = "cmd_protokoll_speichern"
        Me.cmd_protokoll_speichern.Size = New System.Drawing.Size(137, 20)
        Me.cmd_protokoll_speichern.TabIndex = 133
        Me.cmd_protokoll_speichern.Text = "protokoll speichern"
        Me.cmd_protokoll_speichern.UseVisualStyleBackColor = True
        Me.cmd_wert_failsafe_übernehmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_wert_failsafe_übernehmen.Location = New System.Drawing.Point(340, 440)
        Me.cmd_wert_failsafe_übernehmen.Name = "cmd_wert_failsafe_übernehmen"
        Me.cmd_wert_failsafe_übernehmen.Size = New System.Drawing.Size(46, 20)
        Me.cmd_wert_failsafe_übernehmen.TabIndex = 132
        Me.cmd_wert_failsafe_übernehmen.Text = "set"
        Me.cmd_wert_failsafe_übernehmen.UseVisualStyleBackColor = True
        Me.cmd_wert_auf_übernehmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_wert_auf_übernehmen.Location = New System.Drawing.Point(340, 359)
        Me.cmd_wert_auf_übernehmen.Name = "cmd_wert_auf_übernehmen"
        Me.cmd_wert_auf_übernehmen.Size = New System.Drawing.Size(46, 20)
        Me.cmd_wert_auf_übernehmen.TabIndex = 131
        Me.cmd_wert_auf_übernehmen.Text = "set"
        Me.cmd_wert_auf_übernehmen.UseVisualStyleBackColor = True
        Me.cmd_wert_zu_übernehmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_wert_zu_übernehmen.Location = New System.Drawing.Point(340, 320)
        Me.cmd_wert_zu_übernehmen.Name = "cmd_wert_zu_übernehmen"
        Me.cmd_wert_zu_übernehmen.Size = New System.Drawing.Size(46, 20)
        Me.cmd_wert_zu_übernehmen.TabIndex = 130
        Me.cmd_wert_zu_übernehmen.Text = "set"
        Me.cmd_wert_zu_übernehmen.UseVisualStyleBackColor = True
        Me.txt_pp_seriennummer.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_pp_seriennummer.Enabled = False
        Me.txt_pp_seriennummer.Location = New System.Drawing.Point(262, 240)
        Me.txt_pp_seriennummer.Name = "txt_pp_seriennummer"
        Me.txt_pp_seriennummer.ReadOnly = True
        Me.txt_pp_seriennummer.Size = New System.Drawing.Size(75, 20)
        Me.txt_pp_seriennummer.TabIndex = 124
        Me.txt_pp_betriebsauftrags_nummer.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_pp_betriebsauftrags_nummer.Enabled = False
        Me.txt_pp_betriebsauftrags_nummer.Location = New System.Drawing.Point(262, 200)
        Me.txt_pp_betriebsauftrags_nummer.Name = "txt_pp_betriebsauftrags_nummer"
        Me.txt_pp_betriebsauftrags_nummer.ReadOnly = True
        Me.txt_pp_betriebsauftrags_nummer.Size = New System.Drawing.Size(75, 20)
        Me.txt_pp_betriebsauftrags_nummer.TabIndex = 123
        Me.fr_regler.Controls.Add(Me.Label166)
        Me.fr_regler.Controls.Add(Me.Label165)
        Me.fr_regler.Controls.Add(Me.Label164)
        Me.fr_regler.Controls.Add(Me.Label163)
        Me.fr_regler.Controls.Add(Me.Label162)
        Me.fr_regler.Controls.Add(Me.Label161)
        Me.fr_regler.Controls.Add(Me.Label160)
        Me.fr_regler.Controls.Add(Me.Label159)
        Me.fr_regler.Controls.Add(Me.Label158)
        Me.fr_regler.Controls.Add(Me.Label157)
        Me.fr_regler.Controls.Add(Me.Label156)
        Me.fr_regler.Controls.Add(Me.Label155)
        Me.fr_regler.Controls.Add(Me.set_regler11)
        Me.fr_regler.Controls.Add(Me.set_regler10)
        Me.fr_regler.Controls.Add(Me.set_regler9)
        Me.fr_regler.Controls.Add(Me.set_regler8)
        Me.fr_regler.Controls.Add(Me.set_regler7)
        Me.fr_regler.Controls.Add(Me.set_regler6)
        Me.fr_regler.Controls.Add(Me.set_regler5)
        Me.fr_regler.Controls.Add(Me.set_regler4)
        Me.fr_regler.Controls.Add(Me.set_regler3)
        Me.fr_regler.Controls.Add(Me.set_regler2)
        Me.fr_regler.Controls.Add(Me.set_regler1)
        Me.fr_regler.Controls.Add(Me.set_regler0)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler11)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler10)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler9)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler8)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler7)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler6)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler5)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler4)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler3)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler2)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler1)
        Me.fr_regler.Controls.Add(Me.cmd_set_regler0)
        Me.fr_regler.Controls.Add(Me.rx115)
        Me.fr_regler.Controls.Add(Me.rx126)
        Me.fr_regler.Controls.Add(Me.rx125)
        Me.fr_regler.Controls.Add(Me.rx124)
        Me.fr_regler.Controls.Add(Me.rx123)
        Me.fr_regler.Controls.Add(Me.rx122)
        Me.fr_regler.Controls.Add(Me.rx121)
        Me.fr_regler.Controls.Add(Me.rx120)
        Me.fr_regler.Controls.Add(Me.rx119)
        Me.fr_regler.Controls.Add(Me.rx118)
        Me.fr_regler.Controls.Add(Me.rx117)
        Me.fr_regler.Controls.Add(Me.rx116)
        Me.fr_regler.Location = New System.Drawing.Point(3, 15)
        Me.fr_regler.Name = "fr_regler"
        Me.fr_regler.Size = New System.Drawing.Size(288, 319)
        Me.fr_regler.TabIndex = 101
        Me.fr_regler.TabStop = False
        Me.fr_regler.Text = "controlparameter"
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(6, 298)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(92, 13)
        Me.Label166.TabIndex = 160
        Me.Label166.Text = "lage_integral_max"
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(6, 248)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(94, 13)
        Me.Label165.TabIndex = 159
        Me.Label165.Text = "kd_lage_prescaler"
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(6, 222)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(90, 13)
        Me.Label164.TabIndex = 158
        Me.Label164.Text = "ki_lage_prescaler"
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(6, 197)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(94, 13)
        Me.Label163.TabIndex = 157
        Me.Label163.Text = "kp_lage_prescaler"
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(6, 172)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(99, 13)
        Me.Label162.TabIndex = 156
        Me.Label162.Text = "ki_speed_prescaler"
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(4, 273)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(101, 13)
        Me.Label161.TabIndex = 155
        Me.Label161.Text = "speed_integral_max"
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Label160.Location = New System.Drawing.Point(6, 149)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(103, 13)
        Me.Label160.TabIndex = 154
        Me.Label160.Text = "kp_speed_prescaler"
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(6, 123)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(45, 13)
        Me.Label159.TabIndex = 153
        Me.Label159.Text = "kd_lage"
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(6, 97)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(41, 13)
        Me.Label158.TabIndex = 152
        Me.Label158.Text = "ki_lage"
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(6, 72)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(74, 13)
        Me.Label157.TabIndex = 151
        Me.Label157.Text = "kp_lage (Hub)"
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(6, 47)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(50, 13)
        Me.Label156.TabIndex = 150
        Me.Label156.Text = "ki_speed"
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(6, 22)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(54, 13)
        Me.Label155.TabIndex = 149
        Me.Label155.Text = "kp_speed"
        Me.set_regler11.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler11.Location = New System.Drawing.Point(167, 294)
        Me.set_regler11.Multiline = True
        Me.set_regler11.Name = "set_regler11"
        Me.set_regler11.Size = New System.Drawing.Size(52, 20)
        Me.set_regler11.TabIndex = 136
        Me.set_regler11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler10.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler10.Location = New System.Drawing.Point(167, 269)
        Me.set_regler10.Multiline = True
        Me.set_regler10.Name = "set_regler10"
        Me.set_regler10.Size = New System.Drawing.Size(52, 20)
        Me.set_regler10.TabIndex = 135
        Me.set_regler10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler9.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler9.Location = New System.Drawing.Point(167, 244)
        Me.set_regler9.Multiline = True
        Me.set_regler9.Name = "set_regler9"
        Me.set_regler9.Size = New System.Drawing.Size(52, 20)
        Me.set_regler9.TabIndex = 134
        Me.set_regler9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler8.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler8.Location = New System.Drawing.Point(167, 219)
        Me.set_regler8.Multiline = True
        Me.set_regler8.Name = "set_regler8"
        Me.set_regler8.Size = New System.Drawing.Size(52, 20)
        Me.set_regler8.TabIndex = 133
        Me.set_regler8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler7.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler7.Location = New System.Drawing.Point(167, 194)
        Me.set_regler7.Multiline = True
        Me.set_regler7.Name = "set_regler7"
        Me.set_regler7.Size = New System.Drawing.Size(52, 20)
        Me.set_regler7.TabIndex = 132
        Me.set_regler7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler6.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler6.Location = New System.Drawing.Point(167, 169)
        Me.set_regler6.Multiline = True
        Me.set_regler6.Name = "set_regler6"
        Me.set_regler6.Size = New System.Drawing.Size(52, 20)
        Me.set_regler6.TabIndex = 131
        Me.set_regler6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler5.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler5.Location = New System.Drawing.Point(167, 144)
        Me.set_regler5.Multiline = True
        Me.set_regler5.Name = "set_regler5"
        Me.set_regler5.Size = New System.Drawing.Size(52, 20)
        Me.set_regler5.TabIndex = 130
        Me.set_regler5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler4.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler4.Location = New System.Drawing.Point(167, 119)
        Me.set_regler4.Multiline = True
        Me.set_regler4.Name = "set_regler4"
        Me.set_regler4.Size = New System.Drawing.Size(52, 20)
        Me.set_regler4.TabIndex = 129
        Me.set_regler4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler3.Location = New System.Drawing.Point(167, 94)
        Me.set_regler3.Multiline = True
        Me.set_regler3.Name = "set_regler3"
        Me.set_regler3.Size = New System.Drawing.Size(52, 20)
        Me.set_regler3.TabIndex = 128
        Me.set_regler3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler2.Location = New System.Drawing.Point(167, 69)
        Me.set_regler2.Multiline = True
        Me.set_regler2.Name = "set_regler2"
        Me.set_regler2.Size = New System.Drawing.Size(52, 20)
        Me.set_regler2.TabIndex = 127
        Me.set_regler2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler1.Location = New System.Drawing.Point(167, 44)
        Me.set_regler1.Multiline = True
        Me.set_regler1.Name = "set_regler1"
        Me.set_regler1.Size = New System.Drawing.Size(52, 20)
        Me.set_regler1.TabIndex = 126
        Me.set_regler1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.set_regler0.BackColor = System.Drawing.SystemColors.MenuBar
        Me.set_regler0.Location = New System.Drawing.Point(167, 19)
        Me.set_regler0.Multiline = True
        Me.set_regler0.Name = "set_regler0"
        Me.set_regler0.Size = New System.Drawing.Size(52, 20)
        Me.set_regler0.TabIndex = 125
        Me.set_regler0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cmd_set_regler11.Location = New System.Drawing.Point(221, 294)
        Me.cmd_set_regler11.Name = "cmd_set_regler11"
        Me.cmd_set_regler11.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler11.TabIndex = 124
        Me.cmd_set_regler11.Text = "set"
        Me.cmd_set_regler11.UseVisualStyleBackColor = True
        Me.cmd_set_regler10.Location = New System.Drawing.Point(221, 144)
        Me.cmd_set_regler10.Name = "cmd_set_regler10"
        Me.cmd_set_regler10.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler10.TabIndex = 123
        Me.cmd_set_regler10.Text = "set"
        Me.cmd_set_regler10.UseVisualStyleBackColor = True
        Me.cmd_set_regler9.Location = New System.Drawing.Point(221, 244)
        Me.cmd_set_regler9.Name = "cmd_set_regler9"
        Me.cmd_set_regler9.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler9.TabIndex = 122
        Me.cmd_set_regler9.Text = "set"
        Me.cmd_set_regler9.UseVisualStyleBackColor = True
        Me.cmd_set_regler8.Location = New System.Drawing.Point(221, 218)
        Me.cmd_set_regler8.Name = "cmd_set_regler8"
        Me.cmd_set_regler8.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler8.TabIndex = 121
        Me.cmd_set_regler8.Text = "set"
        Me.cmd_set_regler8.UseVisualStyleBackColor = True
        Me.cmd_set_regler7.Location = New System.Drawing.Point(221, 194)
        Me.cmd_set_regler7.Name = "cmd_set_regler7"
        Me.cmd_set_regler7.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler7.TabIndex = 120
        Me.cmd_set_regler7.Text = "set"
        Me.cmd_set_regler7.UseVisualStyleBackColor = True
        Me.cmd_set_regler6.Location = New System.Drawing.Point(221, 169)
        Me.cmd_set_regler6.Name = "cmd_set_regler6"
        Me.cmd_set_regler6.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler6.TabIndex = 119
        Me.cmd_set_regler6.Text = "set"
        Me.cmd_set_regler6.UseVisualStyleBackColor = True
        Me.cmd_set_regler5.Location = New System.Drawing.Point(221, 269)
        Me.cmd_set_regler5.Name = "cmd_set_regler5"
        Me.cmd_set_regler5.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler5.TabIndex = 118
        Me.cmd_set_regler5.Text = "set"
        Me.cmd_set_regler5.UseVisualStyleBackColor = True
        Me.cmd_set_regler4.Location = New System.Drawing.Point(221, 119)
        Me.cmd_set_regler4.Name = "cmd_set_regler4"
        Me.cmd_set_regler4.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler4.TabIndex = 117
        Me.cmd_set_regler4.Text = "set"
        Me.cmd_set_regler4.UseVisualStyleBackColor = True
        Me.cmd_set_regler3.Location = New System.Drawing.Point(221, 94)
        Me.cmd_set_regler3.Name = "cmd_set_regler3"
        Me.cmd_set_regler3.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler3.TabIndex = 116
        Me.cmd_set_regler3.Text = "set"
        Me.cmd_set_regler3.UseVisualStyleBackColor = True
        Me.cmd_set_regler2.Location = New System.Drawing.Point(221, 69)
        Me.cmd_set_regler2.Name = "cmd_set_regler2"
        Me.cmd_set_regler2.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler2.TabIndex = 115
        Me.cmd_set_regler2.Text = "set"
        Me.cmd_set_regler2.UseVisualStyleBackColor = True
        Me.cmd_set_regler1.Location = New System.Drawing.Point(221, 44)
        Me.cmd_set_regler1.Name = "cmd_set_regler1"
        Me.cmd_set_regler1.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler1.TabIndex = 114
        Me.cmd_set_regler1.Text = "set"
        Me.cmd_set_regler1.UseVisualStyleBackColor = True
        Me.cmd_set_regler0.Location = New System.Drawing.Point(221, 19)
        Me.cmd_set_regler0.Name = "cmd_set_regler0"
        Me.cmd_set_regler0.Size = New System.Drawing.Size(46, 20)
        Me.cmd_set_regler0.TabIndex = 113
        Me.cmd_set_regler0.Text = "set"
        Me.cmd_set_regler0.UseVisualStyleBackColor = True
        Me.rx115.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx115.Enabled = False
        Me.rx115.Location = New System.Drawing.Point(109, 19)
        Me.rx115.Multiline = True
        Me.rx115.Name = "rx115"
        Me.rx115.ReadOnly = True
        Me.rx115.Size = New System.Drawing.Size(52, 20)
        Me.rx115.TabIndex = 112
        Me.rx115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx126.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx126.Enabled = False
        Me.rx126.Location = New System.Drawing.Point(109, 294)
        Me.rx126.Multiline = True
        Me.rx126.Name = "rx126"
        Me.rx126.ReadOnly = True
        Me.rx126.Size = New System.Drawing.Size(52, 20)
        Me.rx126.TabIndex = 111
        Me.rx126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx125.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx125.Enabled = False
        Me.rx125.Location = New System.Drawing.Point(109, 269)
        Me.rx125.Multiline = True
        Me.rx125.Name = "rx125"
        Me.rx125.ReadOnly = True
        Me.rx125.Size = New System.Drawing.Size(52, 20)
        Me.rx125.TabIndex = 110
        Me.rx125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx124.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx124.Enabled = False
        Me.rx124.Location = New System.Drawing.Point(109, 244)
        Me.rx124.Multiline = True
        Me.rx124.Name = "rx124"
        Me.rx124.ReadOnly = True
        Me.rx124.Size = New System.Drawing.Size(52, 20)
        Me.rx124.TabIndex = 109
        Me.rx124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx123.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx123.Enabled = False
        Me.rx123.Location = New System.Drawing.Point(109, 219)
        Me.rx123.Multiline = True
        Me.rx123.Name = "rx123"
        Me.rx123.ReadOnly = True
        Me.rx123.Size = New System.Drawing.Size(52, 20)
        Me.rx123.TabIndex = 108
        Me.rx123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx122.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx122.Enabled = False
        Me.rx122.Location = New System.Drawing.Point(109, 194)
        Me.rx122.Multiline = True
        Me.rx122.Name = "rx122"
        Me.rx122.ReadOnly = True
        Me.rx122.Size = New System.Drawing.Size(52, 20)
        Me.rx122.TabIndex = 107
        Me.rx122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx121.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx121.Enabled = False
        Me.rx121.Location = New System.Drawing.Point(109, 169)
        Me.rx121.Multiline = True
        Me.rx121.Name = "rx121"
        Me.rx121.ReadOnly = True
        Me.rx121.Size = New System.Drawing.Size(52, 20)
        Me.rx121.TabIndex = 106
        Me.rx121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx120.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx120.Enabled = False
        Me.rx120.Location = New System.Drawing.Point(109, 144)
        Me.rx120.Multiline = True
        Me.rx120.Name = "rx120"
        Me.rx120.ReadOnly = True
        Me.rx120.Size = New System.Drawing.Size(52, 20)
        Me.rx120.TabIndex = 105
        Me.rx120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx119.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx119.Enabled = False
        Me.rx119.Location = New System.Drawing.Point(109, 119)
        Me.rx119.Multiline = True
        Me.rx119.Name = "rx119"
        Me.rx119.ReadOnly = True
        Me.rx119.Size = New System.Drawing.Size(52, 20)
        Me.rx119.TabIndex = 104
        Me.rx119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx118.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx118.Enabled = False
        Me.rx118.Location = New System.Drawing.Point(109, 94)
        Me.rx118.Multiline = True
        Me.rx118.Name = "rx118"
        Me.rx118.ReadOnly = True
        Me.rx118.Size = New System.Drawing.Size(52, 20)
        Me.rx118.TabIndex = 103
        Me.rx118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx117.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx117.Enabled = False
        Me.rx117.Location = New System.Drawing.Point(109, 69)
        Me.rx117.Multiline = True
        Me.rx117.Name = "rx117"
        Me.rx117.ReadOnly = True
        Me.rx117.Size = New System.Drawing.Size(52, 20)
        Me.rx117.TabIndex = 102
        Me.rx117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rx116.BackColor = System.Drawing.SystemColors.MenuBar
        Me.rx116.Enabled = False
        Me.rx116.Location = New System.Drawing.Point(109, 44)
        Me.rx116.Multiline = True
        Me.rx116.Name = "rx116"
        Me.rx116.ReadOnly = True
        Me.rx116.Size = New System.Drawing.Size(52, 20)
        Me.rx116.TabIndex = 101
        Me.rx116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_com_torque_port.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_com_torque_port.Enabled = False
        Me.txt_com_torque_port.Location = New System.Drawing.Point(379, 24)
        Me.txt_com_torque_port.Name = "txt_com_torque_port"
        Me.txt_com_torque_port.ReadOnly = True
        Me.txt_com_torque_port.Size = New System.Drawing.Size(25, 20)
        Me.txt_com_torque_port.TabIndex = 130
        Me.txt_com_torque_port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PictureBox_board_lj_4_open.Image = CType(resources.GetObject("PictureBox_board_lj_4_open.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_4_open.InitialImage = CType(resources.GetObject("PictureBox_board_lj_4_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_board_lj_4_open.Location = New System.Drawing.Point(168, 92)
        Me.PictureBox_board_lj_4_open.Name = "PictureBox_board_lj_4_open"
        Me.PictureBox_board_lj_4_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_4_open.TabIndex = 164
        Me.PictureBox_board_lj_4_open.TabStop = False
        Me.TabPage5.Controls.Add(Me.fr_flash_parameter)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(994, 630)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "flash parameter"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 284)
        Me.ProgressBar1.Maximum = 80
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(180, 23)
        Me.ProgressBar1.TabIndex = 0
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(103, 99)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(30, 13)
        Me.Label187.TabIndex = 166
        Me.Label187.Text = "LJ_1"
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.ProgressBar1)
        Me.Panel4.Location = New System.Drawing.Point(8, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(213, 316)
        Me.Panel4.TabIndex = 1
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(195, 130)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(30, 13)
        Me.Label184.TabIndex = 169
        Me.Label184.Text = "LJ_3"
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(195, 99)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(30, 13)
        Me.Label185.TabIndex = 168
        Me.Label185.Text = "LJ_4"
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(103, 130)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(30, 13)
        Me.Label186.TabIndex = 167
        Me.Label186.Text = "LJ_2"
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(110, 17)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(39, 13)
        Me.Label147.TabIndex = 152
        Me.Label147.Text = "board"
        Me.PictureBox_board_lj_2_open.Image = CType(resources.GetObject("PictureBox_board_lj_2_open.Image"), System.Drawing.Image)
        Me.PictureBox_board_lj_2_open.InitialImage = CType(resources.GetObject("PictureBox_board_lj_2_open.InitialImage"), System.Drawing.Image)
        Me.PictureBox_board_lj_2_open.Location = New System.Drawing.Point(139, 118)
        Me.PictureBox_board_lj_2_open.Name = "PictureBox_board_lj_2_open"
        Me.PictureBox_board_lj_2_open.Size = New System.Drawing.Size(27, 27)
        Me.PictureBox_board_lj_2_open.TabIndex = 163
        Me.PictureBox_board_lj_2_open.TabStop = False
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(235, 217)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(34, 13)
        Me.Label145.TabIndex = 150
        Me.Label145.Text = "board"
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(235, 243)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(66, 13)
        Me.Label144.TabIndex = 149
        Me.Label144.Text = "serialnumber"
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(485, 243)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(66, 13)
        Me.Label143.TabIndex = 148
        Me.Label143.Text = "serialnumber"
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(485, 217)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(34, 13)
        Me.Label142.TabIndex = 147
        Me.Label142.Text = "board"
        Me.txt_dataset_serialnumber_pcb.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_dataset_serialnumber_pcb.Enabled = False
        Me.txt_dataset_serialnumber_pcb.Location = New System.Drawing.Point(588, 240)
        Me.txt_dataset_serialnumber_pcb.Name = "txt_dataset_serialnumber_pcb"
        Me.txt_dataset_serialnumber_pcb.ReadOnly = True
        Me.txt_dataset_serialnumber_pcb.Size = New System.Drawing.Size(121, 20)
        Me.txt_dataset_serialnumber_pcb.TabIndex = 122
        Me.txt_dataset_serialnumber_csv.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_dataset_serialnumber_csv.Enabled = False
        Me.txt_dataset_serialnumber_csv.Location = New System.Drawing.Point(332, 240)
        Me.txt_dataset_serialnumber_csv.Name = "txt_dataset_serialnumber_csv"
        Me.txt_dataset_serialnumber_csv.ReadOnly = True
        Me.txt_dataset_serialnumber_csv.Size = New System.Drawing.Size(121, 20)
        Me.txt_dataset_serialnumber_csv.TabIndex = 121
        Me.txt_dataset_board_pcb.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_dataset_board_pcb.Enabled = False
        Me.txt_dataset_board_pcb.Location = New System.Drawing.Point(588, 214)
        Me.txt_dataset_board_pcb.Name = "txt_dataset_board_pcb"
        Me.txt_dataset_board_pcb.ReadOnly = True
        Me.txt_dataset_board_pcb.Size = New System.Drawing.Size(121, 20)
        Me.txt_dataset_board_pcb.TabIndex = 120
        Me.txt_dataset_board_csv.BackColor = System.Drawing.SystemColors.MenuBar
        Me.txt_dataset_board_csv.Enabled = False
        Me.txt_dataset_board_csv.Location = New System.Drawing.Point(332, 214)
        Me.txt_dataset_board_csv.Name = "txt_dataset_board_csv"
        Me.txt_dataset_board_csv.ReadOnly = True
        Me.txt_dataset_board_csv.Size = New System.Drawing.Size(121, 20)
        Me.txt_dataset_board_csv.TabIndex = 119
        Me.cmdschreibe_aus_csv.Location = New System.Drawing.Point(25, 276)
        Me.cmdschreibe_aus_csv.Name = "cmdschreibe_aus_csv"
        Me.cmdschreibe_aus_csv.Size = New System.Drawing.Size(180, 23)
        Me.cmdschreibe_aus_csv.TabIndex = 116
        Me.cmdschreibe_aus_csv.Text = "write to actuator"
        Me.cmdschreibe_aus_csv.UseVisualStyleBackColor = True
        Me.cmd_lese_file.Location = New System.Drawing.Point(25, 29)
        Me.cmd_lese_file.Name = "cmd_lese_file"
        Me.cmd_lese_file.Size = New System.Drawing.Size(180, 23)
        Me.cmd_lese_file.TabIndex = 1
        Me.cmd_lese_file.Text = "read from csv-file"
        Me.cmd_lese_file.UseVisualStyleBackColor = True
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(22, 243)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(54, 13)
        Me.Label138.TabIndex = 115
        Me.Label138.Text = "softswitch"
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(22, 191)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(75, 13)
        Me.Label136.TabIndex = 113
        Me.Label136.Text = "torque_bottom"
        Me.fr_dataset.Controls.Add(Me.Label145)
        Me.fr_dataset.Controls.Add(Me.Label144)
        Me.fr_dataset.Controls.Add(Me.Label143)
        Me.fr_dataset.Controls.Add(Me.Label142)
        Me.fr_dataset.Controls.Add(Me.txt_dataset_serialnumber_pcb)
        Me.fr_dataset.Controls.Add(Me.txt_dataset_serialnumber_csv)
        Me.fr_dataset.Controls.Add(Me.txt_dataset_board_pcb)
        Me.fr_dataset.Controls.Add(Me.txt_dataset_board_csv)
        Me.fr_dataset.Controls.Add(Me.cmdschreibe_aus_csv)
        Me.fr_dataset.Controls.Add(Me.cmd_lese_file)
        Me.fr_dataset.Controls.Add(Me.Label138)
        Me.fr_dataset.Controls.Add(Me.Label137)
        Me.fr_dataset.Controls.Add(Me.Label136)
        Me.fr_dataset.Controls.Add(Me.Label135)
        Me.fr_dataset.Controls.Add(Me.Label134)
        Me.fr_dataset.Controls.Add(Me.Label133)
        Me.fr_dataset.Controls.Add(Me.Label132)
        Me.fr_dataset.Controls.Add(Me.Label131)
        Me.fr_dataset.Controls.Add(Me.read_txt7)
        Me.fr_dataset.Controls.Add(Me.read_txt6)
        Me.fr_dataset.Controls.Add(Me.read_txt5)
        Me.fr_dataset.Controls.Add(Me.read_txt4)
        Me.fr_dataset.Controls.Add(Me.read_txt3)
        Me.fr_dataset.Controls.Add(Me.read_txt2)
        Me.fr_dataset.Controls.Add(Me.read_txt1)
        Me.fr_dataset.Controls.Add(Me.read_txt0)
        Me.fr_dataset.Controls.Add(Me.Panel2)
        Me.fr_dataset.Controls.Add(Me.Panel3)
        Me.fr_dataset.Controls.Add(Me.Panel4)
        Me.fr_dataset.Location = New System.Drawing.Point(3, 1)
        Me.fr_dataset.Name = "fr_dataset"
        Me.fr_dataset.Size = New System.Drawing.Size(988, 629)
        Me.fr_dataset.TabIndex = 3
        Me.fr_dataset.TabStop = False
        Me.fr_dataset.Text = "dataset"
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(22, 217)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(66, 13)
        Me.Label137.TabIndex = 114
        Me.Label137.Text = "serialnumber"
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(22, 165)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(58, 13)
        Me.Label135.TabIndex = 112
        Me.Label135.Text = "torque_top"
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(22, 139)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(72, 13)
        Me.Label134.TabIndex = 111
        Me.Label134.Text = "min_customer"
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(22, 113)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(75, 13)
        Me.Label133.TabIndex = 110
        Me.Label133.Text = "max_customer"
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(22, 87)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(61, 13)
        Me.Label132.TabIndex = 109
        Me.Label132.Text = "min_factory"
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(22, 61)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 13)
        Me.Label131.TabIndex = 108
        Me.Label131.Text = "max_factory"
        Me.read_txt7.BackColor = System.Drawing.SystemColors.MenuBar
        Me.read_txt7.Enabled = False
        Me.read_txt7.Location = New System.Drawing.Point(144, 240)
        Me.read_txt7.Name = "read_txt7"
        Me.read_txt7.ReadOnly = True
        Me.read_txt7.Size = New System.Drawing.Size(61, 20)
        Me.read_txt7.TabIndex = 16
        Me.read_txt6.BackColor = System.Drawing.SystemColors.MenuBar
    End Sub


End Class
