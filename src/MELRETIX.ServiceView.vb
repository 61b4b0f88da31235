' Refreshes the service view on each tick of Timer_blink from received values held in the txt_rx
' text boxes, rx_values and the rxNN labels; nothing is sent from here. The handler copies
' readings into display fields, lays out the DIP switch panel and the software-switch list by
' board variant, draws solder-jumper states, compares the board against the loaded CSV dataset,
' fills the diagrams and writes the setpoint text. Class fields carry state between ticks:
' last_combo stops the combo list from being rebuilt each tick, blink_count counts ticks for the
' red colouring, and lj_state2 can outlive a tick.
Partial Public Class MELRETIX

    ''' <summary>
    ''' Does nothing until com_enable is True and rx is nonzero, so the screen keeps its last
    ''' contents meanwhile. Later steps read controls filled by earlier ones, e.g. the
    ''' software-switch text set near the top is the index used when the combo list is rebuilt, so
    ''' reordering blocks changes what is shown.
    ''' </summary>
    Private Sub Timer_blink_Tick(sender As Object, e As EventArgs) Handles Timer_blink.Tick
        Dim i As Integer
        Dim once As Integer

        If com_enable = False Then Exit Sub
        If rx = 0 Then Exit Sub

        ' Resets text colours before the fields are refilled; the blink_count block near the end
        ' may turn them red again in this same tick.
        jp0.ForeColor = Color.Black
        jp1.ForeColor = Color.Black
        jp2.ForeColor = Color.Black
        jp3.ForeColor = Color.Black
        jp4.ForeColor = Color.Black

        txtDrehmomentOben.ForeColor = Color.Black
        txtDrehmomentUnten.ForeColor = Color.Black
        txt_drehmo_oben.ForeColor = Color.Black
        txt_drehmo_unten.ForeColor = Color.Black

        txt_soft_schalter.ForeColor = Color.Black
        comboxSoftwareSchalter.ForeColor = Color.Black

        txtPcPort.ForeColor = Color.Black

        For i = 0 To variablen_anzahl
            txt_rx(i).ForeColor = Color.Black
        Next i
        txt_dip10_vk.ForeColor = Color.Black

        ' txt_rx indices are fixed positions in the received variable list: 40 firmware, 41 and 42
        ' the max and min values, 59 and 60 the upper and lower torque, 39 the software switch, 45
        ' the serial number.
        txtMaxWerk.Text = txt_rx(41).Text
        txtMinWerk.Text = txt_rx(42).Text
        txtFirmwareVersion.Text = txt_rx(40).Text

        txt_drehmo_oben.Text = txt_rx(59).Text
        txt_drehmo_unten.Text = txt_rx(60).Text
        txt_soft_schalter.Text = txt_rx(39).Text

        ' At security level 4 the serial number box is left alone, so what is typed there is not
        ' overwritten by the received value.
        If sec_level <> 4 Then txt_serialnumber.Text = txt_rx(45).Text

        ' Each flag label turns red on "1" and whitesmoke on "0"; any other text, e.g. an empty
        ' string, keeps the previous colour.
        If rx10.Text = "0" Then
            rx10.BackColor = Color.WhiteSmoke
        End If
        If rx10.Text = "1" Then
            rx10.BackColor = Color.Red
        End If

        If rx11.Text = "0" Then
            rx11.BackColor = Color.WhiteSmoke
        End If
        If rx11.Text = "1" Then
            rx11.BackColor = Color.Red
        End If

        If rx12.Text = "0" Then
            rx12.BackColor = Color.WhiteSmoke
        End If
        If rx12.Text = "1" Then
            rx12.BackColor = Color.Red
        End If

        If rx13.Text = "0" Then
            rx13.BackColor = Color.WhiteSmoke
        End If
        If rx13.Text = "1" Then
            rx13.BackColor = Color.Red
        End If

        If rx14.Text = "0" Then
            rx14.BackColor = Color.WhiteSmoke
        End If
        If rx14.Text = "1" Then
            rx14.BackColor = Color.Red
        End If

        If rx15.Text = "0" Then
            rx15.BackColor = Color.WhiteSmoke
        End If
        If rx15.Text = "1" Then
            rx15.BackColor = Color.Red
        End If

        If rx112.Text = "0" Then
            rx112.BackColor = Color.WhiteSmoke
        End If
        If rx112.Text = "1" Then
            rx112.BackColor = Color.Red
        End If

        If rx113.Text = "0" Then
            rx113.BackColor = Color.WhiteSmoke
        End If
        If rx113.Text = "1" Then
            rx113.BackColor = Color.Red
        End If

        If rx114.Text = "0" Then
            rx114.BackColor = Color.WhiteSmoke
        End If
        If rx114.Text = "1" Then
            rx114.BackColor = Color.Red
        End If


        ' txt_rx(100) selects the board variant: 1 shows six DIP switches in a 130-high panel, 2
        ' shows ten in a 215-high panel, and any other value leaves layout and labels as they
        ' were.
        If Val(txt_rx(100).Text) = 1 Then
            If language = "english" Then
                lbl_board_version.Text = "not galv. isolated"
                lb_board.Text = "not galvanically isolated"
            End If
            If language = "deutsch" Then
                lbl_board_version.Text = "nicht galv. getrennt"
                lb_board.Text = "nicht galvanisch getrennt"
            End If

            Panel1.Height = 130

            Label101.Visible = False
            Label102.Visible = False
            Label103.Visible = False
            Label104.Visible = False
            Shape_dip6.Visible = False
            Shape_dip7.Visible = False
            Shape_dip8.Visible = False
            Shape_dip9.Visible = False
            txt_rx(6).Visible = False
            txt_rx(7).Visible = False
            txt_rx(8).Visible = False
            txt_rx(9).Visible = False

            ' A received "0" puts a switch knob at x 14 and "1" at x 40; other text leaves the
            ' knob where it is.
            If txt_rx(0).Text = "0" Then Shape_dip0.Left = 14
            If txt_rx(0).Text = "1" Then Shape_dip0.Left = 40
            If txt_rx(1).Text = "0" Then Shape_dip1.Left = 14
            If txt_rx(1).Text = "1" Then Shape_dip1.Left = 40
            If txt_rx(2).Text = "0" Then Shape_dip2.Left = 14
            If txt_rx(2).Text = "1" Then Shape_dip2.Left = 40
            If txt_rx(3).Text = "0" Then Shape_dip3.Left = 14
            If txt_rx(3).Text = "1" Then Shape_dip3.Left = 40
            If txt_rx(4).Text = "0" Then Shape_dip4.Left = 14
            ' For switch 4 the value text box itself also moves to x 14 when on, which happens
            ' only on this board variant.
            If txt_rx(4).Text = "1" Then
                Shape_dip4.Left = 40
                txt_rx(4).Left = 14
            End If
            If txt_rx(5).Text = "0" Then Shape_dip5.Left = 14
            If txt_rx(5).Text = "1" Then Shape_dip5.Left = 40
        End If

        If Val(txt_rx(100).Text) = 2 Then
            If language = "english" Then
                lbl_board_version.Text = "galv. isolated"
                lb_board.Text = "galvanically isolated"
            End If
            If language = "deutsch" Then
                lbl_board_version.Text = "galv. getrennt"
                lb_board.Text = "galvanisch getrennt"
            End If

            Panel1.Height = 215

            Label101.Visible = True
            Label102.Visible = True
            Label103.Visible = True
            Label104.Visible = True
            Shape_dip6.Visible = True
            Shape_dip7.Visible = True
            Shape_dip8.Visible = True
            Shape_dip9.Visible = True
            txt_rx(6).Visible = True
            txt_rx(7).Visible = True
            txt_rx(8).Visible = True
            txt_rx(9).Visible = True

            If txt_rx(0).Text = "0" Then Shape_dip0.Left = 14
            If txt_rx(0).Text = "1" Then Shape_dip0.Left = 40
            If txt_rx(1).Text = "0" Then Shape_dip1.Left = 14
            If txt_rx(1).Text = "1" Then Shape_dip1.Left = 40
            If txt_rx(2).Text = "0" Then Shape_dip2.Left = 14
            If txt_rx(2).Text = "1" Then Shape_dip2.Left = 40
            If txt_rx(3).Text = "0" Then Shape_dip3.Left = 14
            If txt_rx(3).Text = "1" Then Shape_dip3.Left = 40
            If txt_rx(4).Text = "0" Then Shape_dip4.Left = 14
            If txt_rx(4).Text = "1" Then Shape_dip4.Left = 40
            If txt_rx(5).Text = "0" Then Shape_dip5.Left = 14
            If txt_rx(5).Text = "1" Then Shape_dip5.Left = 40
            If txt_rx(6).Text = "0" Then Shape_dip6.Left = 14
            If txt_rx(6).Text = "1" Then Shape_dip6.Left = 40
            If txt_rx(7).Text = "0" Then Shape_dip7.Left = 14
            If txt_rx(7).Text = "1" Then Shape_dip7.Left = 40
            If txt_rx(8).Text = "0" Then Shape_dip8.Left = 14
            If txt_rx(8).Text = "1" Then Shape_dip8.Left = 40
            If txt_rx(9).Text = "0" Then Shape_dip9.Left = 14
            If txt_rx(9).Text = "1" Then Shape_dip9.Left = 40
        End If

        ' The list is rebuilt only when the variant differs from last_combo, so a user's selection
        ' is not reset every tick; a variant change refills it and reselects the entry for the
        ' received software switch, e.g. "2" selects "2: Kein Einzug". Entry indices 0 to 5 equal
        ' the switch codes.
        If Val(txt_rx(100).Text) = 1 And last_combo <> 1 Then
            comboxSoftwareSchalter.Items.Clear()
            comboxSoftwareSchalter.Items.Add("0: Normal")
            comboxSoftwareSchalter.Items.Add("1: LDM")
            comboxSoftwareSchalter.Items.Add("2: Kein Einzug")
            comboxSoftwareSchalter.Items.Add("3: Brenner + Falk")
            comboxSoftwareSchalter.Items.Add("4: Kalibrierwertreduzierung")
            comboxSoftwareSchalter.Items.Add("5: Q-Antrieb")
            comboxSoftwareSchalter.SelectedIndex = Val(txt_soft_schalter.Text)
            comboxSoftwareSchalter.BackColor = Color.White
            last_combo = 1
        End If
        ' The isolated variant keeps the same six positions but marks codes 1, 3 and 4 as "---",
        ' so index still equals switch code.
        If Val(txt_rx(100).Text) = 2 And last_combo <> 2 Then
            comboxSoftwareSchalter.Items.Clear()
            comboxSoftwareSchalter.Items.Add("0: Normal")
            comboxSoftwareSchalter.Items.Add("1: ---")
            comboxSoftwareSchalter.Items.Add("2: Kein Einzug")
            comboxSoftwareSchalter.Items.Add("3: ---")
            comboxSoftwareSchalter.Items.Add("4: ---")
            comboxSoftwareSchalter.Items.Add("5: Q-Antrieb")
            comboxSoftwareSchalter.SelectedIndex = Val(txt_soft_schalter.Text)
            comboxSoftwareSchalter.BackColor = Color.White
            last_combo = 2
        End If

        ' Only values strictly between 0 and 32767 move the slider; 0 and anything from 32767 up
        ' leave slider and text unchanged. E.g. "45" gives slider 45 and "45%".
        If Val(txt_rx(27).Text) > 0 Then
            If Val(txt_rx(27).Text) < 32767 Then
                slider_ist_pos.Value = CInt(Val(txt_rx(27).Text))
                txt_ist_pos.Text = Val(txt_rx(27).Text) & "%"
            End If
        End If

        ' A received array of at least 130 entries selects the newer jumper evaluation: element
        ' 128 becomes the solder-jumper state shown, and the board jumpers are derived separately
        ' into lj_state2 below.
        If rx_values.Length >= 130 Then
            lj_state = rx_values(128)
            txt_solder_jumper.Text = lj_state
            NeueJumperAuswertung = True
        Else
            NeueJumperAuswertung = False
        End If

        If (NeueJumperAuswertung = True) Then
            If (txt_rx(20).Text <> "") Then
                ' Packs four received bits into one number with txt_rx(20) as weight 1, 19 as 2,
                ' 18 as 4 and 17 as 8; e.g. 20="1", 19="0", 18="1", 17="0" gives 5. Only
                ' txt_rx(20) is checked for being empty.
                lj_state2 = Val(Str(txt_rx(20).Text)) + Val(Str(txt_rx(19).Text)) * 2 + Val(Str(txt_rx(18).Text)) * 4 + Val(Str(txt_rx(17).Text)) * 8
            End If
        Else
            If txt_rx(20).Text <> "" Then
                ' On the older layout the same packed value becomes lj_state and the solder-jumper
                ' text, and lj_state2 is not touched.
                lj_state = Val(Str(txt_rx(20).Text)) + Val(Str(txt_rx(19).Text)) * 2 + Val(Str(txt_rx(18).Text)) * 4 + Val(Str(txt_rx(17).Text)) * 8
                txt_solder_jumper.Text = lj_state
            End If
        End If

        ' Cleared before antriebstyp_anzeigen, so whatever text these hold at the SR check further down was set
        ' during this tick.
        jp0.Text = ""
        jp1.Text = ""
        jp2.Text = ""
        jp3.Text = ""
        jp4.Text = ""

        ' Spaces are stripped before comparing, so " 1" still counts as variant 1; any other value
        ' leaves the PCB board text unchanged.
        If Replace(txt_rx(100).Text, " ", "") = "1" Then txt_dataset_board_pcb.Text = "not galvanically isolated"
        If Replace(txt_rx(100).Text, " ", "") = "2" Then txt_dataset_board_pcb.Text = "galvanically isolated"
        txt_dataset_serialnumber_pcb.Text = txt_rx(45).Text

        ' A mismatch in board type or serial number disables writing from the CSV and marks the
        ' labels red; a match only turns the labels green and never re-enables the button here.
        If txt_dataset_board_csv.Text <> txt_dataset_board_pcb.Text Then
            Label145.ForeColor = Color.Red
            Label142.ForeColor = Color.Red
            cmdschreibe_aus_csv.Enabled = False
        End If
        If txt_dataset_board_csv.Text = txt_dataset_board_pcb.Text Then
            Label145.ForeColor = Color.Green
            Label142.ForeColor = Color.Green
        End If
        If txt_dataset_serialnumber_csv.Text <> txt_dataset_serialnumber_pcb.Text Then
            Label144.ForeColor = Color.Red
            Label143.ForeColor = Color.Red
            cmdschreibe_aus_csv.Enabled = False
        End If
        If txt_dataset_serialnumber_csv.Text = txt_dataset_serialnumber_pcb.Text Then
            Label144.ForeColor = Color.Green
            Label143.ForeColor = Color.Green
        End If

        ' Bit 1 drives jumper 4, 2 jumper 3, 4 jumper 2 and 8 jumper 1, so jumper n follows
        ' txt_rx(16 + n); each jumper has a closed and an open picture kept as exact opposites, in
        ' three picture sets.
        If NeueJumperAuswertung = True Then
            PictureBox_lj_4_close.Visible = ((lj_state2 And 1) > 0)
            PictureBox_lj_4_open.Visible = Not PictureBox_lj_4_close.Visible
            pb_extra_4_close.Visible = ((lj_state2 And 1) > 0)
            pb_extra_4_open.Visible = Not pb_extra_4_close.Visible
            PictureBox_board_lj_4_close.Visible = ((lj_state2 And 1) > 0)
            PictureBox_board_lj_4_open.Visible = Not PictureBox_board_lj_4_close.Visible

            PictureBox_lj_3_close.Visible = ((lj_state2 And 2) > 0)
            PictureBox_lj_3_open.Visible = Not PictureBox_lj_3_close.Visible
            pb_extra_3_close.Visible = ((lj_state2 And 2) > 0)
            pb_extra_3_open.Visible = Not pb_extra_3_close.Visible
            PictureBox_board_lj_3_close.Visible = ((lj_state2 And 2) > 0)
            PictureBox_board_lj_3_open.Visible = Not PictureBox_board_lj_3_close.Visible

            PictureBox_lj_2_close.Visible = ((lj_state2 And 4) > 0)
            PictureBox_lj_2_open.Visible = Not PictureBox_lj_2_close.Visible
            pb_extra_2_close.Visible = ((lj_state2 And 4) > 0)
            pb_extra_2_open.Visible = Not pb_extra_2_close.Visible
            PictureBox_board_lj_2_close.Visible = ((lj_state2 And 4) > 0)
            PictureBox_board_lj_2_open.Visible = Not PictureBox_board_lj_2_close.Visible

            PictureBox_lj_1_close.Visible = ((lj_state2 And 8) > 0)
            PictureBox_lj_1_open.Visible = Not PictureBox_lj_1_close.Visible
            pb_extra_1_close.Visible = ((lj_state2 And 8) > 0)
            pb_extra_1_open.Visible = Not pb_extra_1_close.Visible
            PictureBox_board_lj_1_close.Visible = ((lj_state2 And 8) > 0)
            PictureBox_board_lj_1_open.Visible = Not PictureBox_board_lj_1_close.Visible
        Else
            ' On the older layout the first two picture sets follow lj_state, while the board set
            ' still follows lj_state2, which this branch does not update, so it shows the value
            ' left from before.
            PictureBox_lj_4_close.Visible = ((lj_state And 1) > 0)
            PictureBox_lj_4_open.Visible = Not PictureBox_lj_4_close.Visible
            pb_extra_4_close.Visible = ((lj_state And 1) > 0)
            pb_extra_4_open.Visible = Not pb_extra_4_close.Visible
            PictureBox_board_lj_4_close.Visible = ((lj_state2 And 1) > 0)
            PictureBox_board_lj_4_open.Visible = Not PictureBox_board_lj_4_close.Visible

            PictureBox_lj_3_close.Visible = ((lj_state And 2) > 0)
            PictureBox_lj_3_open.Visible = Not PictureBox_lj_3_close.Visible
            pb_extra_3_close.Visible = ((lj_state And 2) > 0)
            pb_extra_3_open.Visible = Not pb_extra_3_close.Visible
            PictureBox_board_lj_3_close.Visible = ((lj_state2 And 2) > 0)
            PictureBox_board_lj_3_open.Visible = Not PictureBox_board_lj_3_close.Visible

            PictureBox_lj_2_close.Visible = ((lj_state And 4) > 0)
            PictureBox_lj_2_open.Visible = Not PictureBox_lj_2_close.Visible
            pb_extra_2_close.Visible = ((lj_state And 4) > 0)
            pb_extra_2_open.Visible = Not pb_extra_2_close.Visible
            PictureBox_board_lj_2_close.Visible = ((lj_state2 And 4) > 0)
            PictureBox_board_lj_2_open.Visible = Not PictureBox_board_lj_2_close.Visible

            PictureBox_lj_1_close.Visible = ((lj_state And 8) > 0)
            PictureBox_lj_1_open.Visible = Not PictureBox_lj_1_close.Visible
            pb_extra_1_close.Visible = ((lj_state And 8) > 0)
            pb_extra_1_open.Visible = Not pb_extra_1_close.Visible
            PictureBox_board_lj_1_close.Visible = ((lj_state2 And 8) > 0)
            PictureBox_board_lj_1_open.Visible = Not PictureBox_board_lj_1_close.Visible
        End If
        antriebstyp_anzeigen()

        ' The three diagrams are refilled only once txt_rx(87) holds text.
        If txt_rx(87).Text <> "" Then
            diagramm_1_fuellen()
            diagramm_2_fuellen()
            diagramm_3_fuellen()
        End If

        ' Flags 10 to 15 and 112 to 114 get red text on "1"; while blink_count is below 5, the
        ' loop in the block further down sets every txt_rx back to black within the same tick.
        For once = 10 To 15
            If txt_rx(once).Text = "1" Then
                txt_rx(once).ForeColor = Color.Red
            End If
            If txt_rx(once).Text = "0" Then
                txt_rx(once).ForeColor = Color.Black
            End If
        Next

        For once = 112 To 114
            If txt_rx(once).Text = "1" Then
                txt_rx(once).ForeColor = Color.Red
            End If
            If txt_rx(once).Text = "0" Then
                txt_rx(once).ForeColor = Color.Black
            End If
        Next

        ' blink_count grows by one each tick and is never lowered in this method: counts 1 to 4
        ' give black text, 5 changes no colours, and 6 onward turn Alive and all value fields red
        ' until something else lowers the counter.
        blink_count = blink_count + 1
        If blink_count < 5 Then
            txtMaxWerk.ForeColor = Color.Black
            txtMinWerk.ForeColor = Color.Black
            txtFirmwareVersion.ForeColor = Color.Black

            jp0.ForeColor = Color.Black
            jp1.ForeColor = Color.Black
            jp2.ForeColor = Color.Black
            jp3.ForeColor = Color.Black
            jp4.ForeColor = Color.Black

            txtDrehmomentOben.ForeColor = Color.Black
            txtDrehmomentUnten.ForeColor = Color.Black
            txt_drehmo_oben.ForeColor = Color.Black
            txt_drehmo_unten.ForeColor = Color.Black

            txt_soft_schalter.ForeColor = Color.Black
            comboxSoftwareSchalter.ForeColor = Color.Black

            txtPcPort.ForeColor = Color.Black

            txt_serialnumber.ForeColor = Color.Black
            txt_solder_jumper.ForeColor = Color.Black

            txt_com_torque_port.ForeColor = Color.Black
            ' The loop leaves uart_rx_pc_var_string as a fresh array with upper bound 200 and no
            ' old contents, since ReDim without Preserve discards the elements on each pass.
            For once = 0 To 200
                ReDim uart_rx_pc_var_string(once)
            Next once
            uart_rx_pc_var_str = ""
            For i = 0 To variablen_anzahl
                txt_rx(i).ForeColor = Color.Black
            Next i
        End If

        If blink_count > 5 Then
            Alive.BackColor = Color.Red
            txtMaxWerk.ForeColor = Color.Red
            txtMinWerk.ForeColor = Color.Red
            txtFirmwareVersion.ForeColor = Color.Red

            jp0.ForeColor = Color.Red
            jp1.ForeColor = Color.Red
            jp2.ForeColor = Color.Red
            jp3.ForeColor = Color.Red
            jp4.ForeColor = Color.Red

            txtDrehmomentOben.ForeColor = Color.Red
            txtDrehmomentUnten.ForeColor = Color.Red
            txt_drehmo_oben.ForeColor = Color.Red
            txt_drehmo_unten.ForeColor = Color.Red

            txt_soft_schalter.ForeColor = Color.Red
            comboxSoftwareSchalter.ForeColor = Color.Red

            txtPcPort.ForeColor = Color.Red

            txt_serialnumber.ForeColor = Color.Red
            txt_solder_jumper.ForeColor = Color.Red

            txt_com_torque_port.ForeColor = Color.Red
            For once = 0 To 200
                ReDim uart_rx_pc_var_string(once)
            Next once
            uart_rx_pc_var_str = ""
            For i = 0 To variablen_anzahl
                txt_rx(i).ForeColor = Color.Red
            Next i

        End If

        ' txt_rx(9) is DIP switch 9, shown only on the ten-switch board; 0 means a linear valve
        ' curve, puts its knob at x 62 and disables all curve controls, while 1 puts it at x 95
        ' and enables the eleven curve points.
        If Val(txt_rx(9).Text) = 0 Then
            Shape_vk0.Left = 62
            txt_dip10_vk.Left = 68
            txt_dip10_vk.Text = "0"
            If language = "english" Then Label13.Text = "valvecurve not used --> linear"
            If language = "deutsch" Then Label13.Text = "Ventilkennlinie nicht benutzt --> linear"
            cmd_set_vk.Enabled = False
            cmd_set_vk_linear.Enabled = False
            cmd_set_vk_log.Enabled = False
            vk_set0.Enabled = False
            vk_set1.Enabled = False
            vk_set2.Enabled = False
            vk_set3.Enabled = False
            vk_set4.Enabled = False
            vk_set5.Enabled = False
            vk_set6.Enabled = False
            vk_set7.Enabled = False
            vk_set8.Enabled = False
            vk_set9.Enabled = False
            vk_set10.Enabled = False

        End If
        If Val(txt_rx(9).Text) = 1 Then
            Shape_vk0.Left = 95
            txt_dip10_vk.Left = 61
            txt_dip10_vk.Text = "1"
            If language = "english" Then Label13.Text = "valvecurve used"
            If language = "deutsch" Then Label13.Text = "Ventilkennlinie benutzt"
            ' The three curve buttons are enabled only at security level 3; at other levels they
            ' keep their state, e.g. disabled from an earlier tick where the switch read 0.
            If sec_level = 3 Then
                cmd_set_vk.Enabled = True
                cmd_set_vk_linear.Enabled = True
                cmd_set_vk_log.Enabled = True

            End If

            vk_set0.ForeColor = Color.Black
            vk_set0.Enabled = True
            vk_set1.ForeColor = Color.Black
            vk_set1.Enabled = True
            vk_set2.ForeColor = Color.Black
            vk_set2.Enabled = True
            vk_set3.ForeColor = Color.Black
            vk_set3.Enabled = True
            vk_set4.ForeColor = Color.Black
            vk_set4.Enabled = True
            vk_set5.ForeColor = Color.Black
            vk_set5.Enabled = True
            vk_set6.ForeColor = Color.Black
            vk_set6.Enabled = True
            vk_set7.ForeColor = Color.Black
            vk_set7.Enabled = True
            vk_set8.ForeColor = Color.Black
            vk_set8.Enabled = True
            vk_set9.ForeColor = Color.Black
            vk_set9.Enabled = True
            vk_set10.ForeColor = Color.Black
            vk_set10.Enabled = True
        End If

        ' "SR" in jp1 swaps the torque rows, putting the upper torque at y 298 and the lower at
        ' 266; otherwise the upper row is at 266.
        If jp1.Text = "SR" Then
            txtDrehmomentOben.Top = 298
            txt_drehmo_oben.Top = 298

            txtDrehmomentUnten.Top = 266
            txt_drehmo_unten.Top = 266

        Else

            txtDrehmomentOben.Top = 266
            txt_drehmo_oben.Top = 266

            txtDrehmomentUnten.Top = 298
            txt_drehmo_unten.Top = 298
        End If

        ' With opt_sollwert_0 checked the setpoint is shown in V, otherwise in mA. A received rx64
        ' is used directly: if XVal reads 500 this gives "5" V (no fixed decimals) or "10.00" mA.
        ' When rx64 is "---" the value comes from rx61, scaled by the signal type in rx1.
        If opt_sollwert_0.Checked = True Then
            If rx64.Text <> "---" Then
                txt_sollwertanzeige.Text = CStr(XVal(rx64.Text) / 100)
            Else
                If Val(rx1.Text) = 1 Then 'DIP X2 (Spannung/Strom) = 1 = Strom
                    ' Current input in the V view: rx61 / 10, e.g. 50 gives "5.00".
                    txt_sollwertanzeige.Text = (XVal(rx61.Text) / 10).ToString("0.00")

                Else ' Spannung
                    ' Voltage input: rx61 / 100 * 8 + 2, e.g. 50 gives 0.5 * 8 + 2 = "6.00".
                    txt_sollwertanzeige.Text = ((XVal(rx61.Text) / 10) / 10 * 8 + 2).ToString("0.00")
                End If
            End If
            lb_sollwert_einheit.Text = "V"
        End If

        If opt_sollwert_0.Checked = False Then
            If rx64.Text <> "---" Then
                txt_sollwertanzeige.Text = (2 * XVal(rx64.Text) / 100).ToString("0.00")
            Else
                If Val(rx1.Text) = 1 Then 'DIP X2 (Spannung/Strom) = 1 = Strom
                    ' Current input in the mA view: 20 * rx61 / 100, e.g. 50 gives "10.00".
                    txt_sollwertanzeige.Text = (20 * XVal(rx61.Text) / 100).ToString("0.00")
                Else ' Spannung
                    ' Voltage input: rx61 / 100 * 16 + 4, e.g. 50 gives 0.5 * 16 + 4 = "12.00".
                    txt_sollwertanzeige.Text = ((XVal(rx61.Text) / 100) * 16 + 4).ToString("0.00")
                End If
            End If
            lb_sollwert_einheit.Text = "mA"
        End If

    End Sub

End Class
