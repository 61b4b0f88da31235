Partial Public Class MELRETIX

	''' <summary>
	''' Switches every hint to English. It empties all 500 German ToolTip components, then attaches
	''' the English texts through the eng_tooltip components. Both arrays must hold at least 500
	''' created ToolTip objects. If an element is missing, an exception stops the method partway,
	''' and the controls after that point keep their old hints or get none.
	''' </summary>
	Private Sub set_english_tooltips()

		' Both loops below run from 0 to 499, so a hint put at index 500 or higher would have no
		' German component cleared and would not get the balloon style.
		Dim i As Integer

		' The German texts are removed rather than left alongside the English ones, because a
		' control can carry texts from several ToolTip components at once and each would show its
		' own popup. Every German index is cleared, not only those reassigned below, so no German
		' hint survives on a control that gets no English one.
		For i = 0 To 499
			' RemoveAll drops every control association this component holds, including any set
			' outside this method, so no German text is left on any control.
			deu_tooltip(i).RemoveAll()
		Next i

		' Each control is given its own ToolTip index, and no index is used twice in this method.
		' The indices are not consecutive; for example, 66, 115 to 125 and 220 to 230 are never
		' assigned. A new hint can take any free index below 500 without affecting the others.
		eng_tooltip(0).SetToolTip(rx10, "error_1 (overvoltage)")
		' rx10 to rx15 carry the six error texts in the same order as the error counters rx70 to
		' rx75 further down. If one list is renamed, the other should follow.
		eng_tooltip(1).SetToolTip(rx11, "error_2 (undervoltage)")
		eng_tooltip(2).SetToolTip(rx12, "error_3 (crc)")
		eng_tooltip(3).SetToolTip(rx13, "error_4 (setvalue)")
		eng_tooltip(4).SetToolTip(rx14, "error_5 (overtorque)")
		eng_tooltip(5).SetToolTip(rx15, "error_6 (temperature)")
		eng_tooltip(6).SetToolTip(rx112, "crc-error-1")
		eng_tooltip(7).SetToolTip(rx113, "crc-error-2")
		eng_tooltip(8).SetToolTip(rx114, "crc-error-3")

		' The calibration jumper and the four soldering jumpers use consecutive indices 9 to 13 on
		' rx16 to rx20.
		eng_tooltip(9).SetToolTip(rx16, "calibration_jumper")
		eng_tooltip(10).SetToolTip(rx17, "soldering_jumper_1")
		eng_tooltip(11).SetToolTip(rx18, "soldering_jumper_2")
		eng_tooltip(12).SetToolTip(rx19, "soldering_jumper_3")
		eng_tooltip(13).SetToolTip(rx20, "soldering_jumper_4")

		' rx21 and rx22 use the same texts as the buttons cmd_bin_r and cmd_bin_l set near the
		' end. A readout and its button therefore show matching names.
		eng_tooltip(14).SetToolTip(rx21, "binary_r")
		eng_tooltip(15).SetToolTip(rx22, "binary_l")
		eng_tooltip(16).SetToolTip(rx23, "button_1")
		eng_tooltip(17).SetToolTip(rx24, "button_2")
		eng_tooltip(18).SetToolTip(rx25, "handwheel activated")

		' rx27 shares the text "actual position [%]" with txt_ist_pos and slider_ist_pos. Each
		' control still has its own index.
		eng_tooltip(19).SetToolTip(rx26, "actual position")
		eng_tooltip(20).SetToolTip(rx27, "actual position [%]")


		eng_tooltip(21).SetToolTip(rx28, "poti_1")
		eng_tooltip(22).SetToolTip(rx29, "poti_2")
		eng_tooltip(23).SetToolTip(rx30, "voltage")
		eng_tooltip(24).SetToolTip(rx31, "voltage_reference")


		eng_tooltip(25).SetToolTip(rx32, "relay_K1")
		eng_tooltip(26).SetToolTip(rx33, "relay_K2")

		' Control numbering and DIP numbering are offset by one: rxN gets DIP_2.(N+1). For
		' example, rx0 is DIP_2.1 and rx9 is DIP_2.10.
		eng_tooltip(27).SetToolTip(rx0, "DIP_2.1 (cutt-off by force if valve stem is in extended/retracted position)")
		eng_tooltip(28).SetToolTip(rx1, "DIP_2.2 (set value/split range)")
		eng_tooltip(29).SetToolTip(rx2, "DIP_2.3 (commissioning)")
		eng_tooltip(30).SetToolTip(rx3, "DIP_2.4 (commissioning)")
		eng_tooltip(31).SetToolTip(rx4, "DIP_2.5 (extend/retract valve stem with increasing set value)")
		eng_tooltip(32).SetToolTip(rx5, "DIP_2.6 (control via set value/binary inputs)")
		eng_tooltip(33).SetToolTip(rx6, "DIP_2.7 (set value/split range)")
		eng_tooltip(34).SetToolTip(rx7, "DIP_2.8 (set value/split range)")
		eng_tooltip(35).SetToolTip(rx8, "DIP_2.9 (commissioning)")
		eng_tooltip(36).SetToolTip(rx9, "DIP_2.10 (valve curve)")

		eng_tooltip(37).SetToolTip(rx34, "days on power")
		eng_tooltip(38).SetToolTip(rx35, "houres:minutes on power")
		eng_tooltip(39).SetToolTip(rx36, "starts")
		eng_tooltip(40).SetToolTip(rx37, "distance [mm]")
		eng_tooltip(41).SetToolTip(rx38, "power-on's")
		' From here the index order no longer follows control numbering. rx40 takes index 42, rx46
		' takes 43, and rx39 only gets 44.
		eng_tooltip(42).SetToolTip(rx40, "firmware-version")
		eng_tooltip(43).SetToolTip(rx46, "solder jumper")

		eng_tooltip(44).SetToolTip(rx39, "softswitch")
		eng_tooltip(45).SetToolTip(rx41, "max_factory")
		eng_tooltip(46).SetToolTip(rx42, "min_factory")
		eng_tooltip(47).SetToolTip(rx43, "max_customer")
		eng_tooltip(48).SetToolTip(rx44, "min_customer")
		eng_tooltip(49).SetToolTip(rx45, "serialnumber")
		eng_tooltip(50).SetToolTip(rx59, "torquelimit top")
		eng_tooltip(51).SetToolTip(rx60, "torquelimit bottom")
		eng_tooltip(52).SetToolTip(rx47, "torque-increasevalue for motor startup")
		eng_tooltip(53).SetToolTip(rx48, "torque-increasetime for motor startup")
		eng_tooltip(54).SetToolTip(rx49, "gain for setvalue (1000 default)")
		eng_tooltip(55).SetToolTip(rx50, "offset for setvalue (1000 default)")
		eng_tooltip(56).SetToolTip(rx51, "gain for actualvalue (1000 default)")
		eng_tooltip(57).SetToolTip(rx52, "offset for actualvalue (1000 default)")

		' The set_flash inputs carry the same texts, in the same order, as the readouts rx39, rx41
		' to rx45, rx59, rx60 and rx47 to rx52. This way an input and the value it overwrites show
		' the same name. Keep both lists in step when renaming a parameter.
		eng_tooltip(58).SetToolTip(set_flash0, "softswitch")
		eng_tooltip(59).SetToolTip(set_flash1, "max_factory")
		eng_tooltip(60).SetToolTip(set_flash2, "min_factory")
		eng_tooltip(61).SetToolTip(set_flash3, "max_customer")
		eng_tooltip(62).SetToolTip(set_flash4, "min_customer")
		eng_tooltip(63).SetToolTip(set_flash5, "serialnumber")

		eng_tooltip(64).SetToolTip(set_flash6, "torquelimit top")
		eng_tooltip(65).SetToolTip(set_flash7, "torquelimit bottom")
		' Index 66 is skipped, so set_flashN uses 58 + N for N up to 7 and 59 + N from 8 on. For
		' example, set_flash8 lands on 67 and set_flash13 on 72.
		eng_tooltip(67).SetToolTip(set_flash8, "torque-increasevalue for motor startup")
		eng_tooltip(68).SetToolTip(set_flash9, "torque-increasetime for motor startup")
		eng_tooltip(69).SetToolTip(set_flash10, "gain for setvalue (1000 default)")
		eng_tooltip(70).SetToolTip(set_flash11, "offset for setvalue (1000 default)")
		eng_tooltip(71).SetToolTip(set_flash12, "gain for actualvalue (1000 default)")
		eng_tooltip(72).SetToolTip(set_flash13, "offset for actualvalue (1000 default)")

		' Each cmd_set_flashN uses the text of set_flashN with "set " in front. cmd_set_flash14
		' gets a text of its own.
		eng_tooltip(73).SetToolTip(cmd_set_flash0, "set softswitch")
		' cmd_set_flashN sits at index 73 + N throughout. For example, cmd_set_flash13 is 86 and
		' cmd_set_flash14 is 87.
		eng_tooltip(74).SetToolTip(cmd_set_flash1, "set max_factory")
		eng_tooltip(75).SetToolTip(cmd_set_flash2, "set min_factory")
		eng_tooltip(76).SetToolTip(cmd_set_flash3, "set max_customer")
		eng_tooltip(77).SetToolTip(cmd_set_flash4, "set min_customer")
		eng_tooltip(78).SetToolTip(cmd_set_flash5, "set serialnumber")
		eng_tooltip(79).SetToolTip(cmd_set_flash6, "set torquelimit top")
		eng_tooltip(80).SetToolTip(cmd_set_flash7, "set torquelimit bottom")

		eng_tooltip(81).SetToolTip(cmd_set_flash8, "set torque-increasevalue for motor startup")
		eng_tooltip(82).SetToolTip(cmd_set_flash9, "set torque-increasetime for motor startup")
		eng_tooltip(83).SetToolTip(cmd_set_flash10, "set gain for setvalue (1000 default)")
		eng_tooltip(84).SetToolTip(cmd_set_flash11, "set offset for setvalue (1000 default)")
		eng_tooltip(85).SetToolTip(cmd_set_flash12, "set gain for actualvalue (1000 default)")
		eng_tooltip(86).SetToolTip(cmd_set_flash13, "set offset for actualvalue (1000 default)")
		eng_tooltip(87).SetToolTip(cmd_set_flash14, "init flash memory")

		eng_tooltip(88).SetToolTip(rx53, "speed")
		eng_tooltip(89).SetToolTip(rx54, "max_position")
		eng_tooltip(90).SetToolTip(rx55, "min_position")
		eng_tooltip(91).SetToolTip(rx56, "temperature in °C")
		eng_tooltip(92).SetToolTip(rx57, "actual motorcurrent")
		eng_tooltip(93).SetToolTip(rx58, "actual torquelimit")

		eng_tooltip(94).SetToolTip(rx61, "setvalue [%]")
		eng_tooltip(95).SetToolTip(rx62, "setvalut_raw")
		eng_tooltip(96).SetToolTip(rx63, "setvalut 0-1000")
		eng_tooltip(97).SetToolTip(rx64, "setvalut corrected")
		eng_tooltip(98).SetToolTip(rx65, "setvalue scaled")
		eng_tooltip(99).SetToolTip(rx66, "setvalue after valvecurve")

		' rx68 and rx69 take indices 100 and 101 before rx67 takes 102. The text of rx67 is the
		' one reused later by set_flash15 and cmd_set_flash15.
		eng_tooltip(100).SetToolTip(rx68, "pwm_out_0-1200")
		eng_tooltip(101).SetToolTip(rx69, "pwm_corrected")
		eng_tooltip(102).SetToolTip(rx67, "pwm_out_setvalue")

		' rx101 to rx111 and vk_set0 to vk_set10 carry the same eleven point names, numbered 0 to
		' 10, so a read-back point and its input match by number.
		eng_tooltip(103).SetToolTip(rx101, "valve_setpoint_0")
		eng_tooltip(104).SetToolTip(rx102, "valve_setpoint_1")
		eng_tooltip(105).SetToolTip(rx103, "valve_setpoint_2")
		eng_tooltip(106).SetToolTip(rx104, "valve_setpoint_3")
		eng_tooltip(107).SetToolTip(rx105, "valve_setpoint_4")
		eng_tooltip(108).SetToolTip(rx106, "valve_setpoint_5")
		eng_tooltip(109).SetToolTip(rx107, "valve_setpoint_6")
		eng_tooltip(110).SetToolTip(rx108, "valve_setpoint_7")
		eng_tooltip(111).SetToolTip(rx109, "valve_setpoint_8")
		eng_tooltip(112).SetToolTip(rx110, "valve_setpoint_9")
		eng_tooltip(113).SetToolTip(rx111, "valve_setpoint_10")


		' set_flash15 and cmd_set_flash15 extend the set_flash pattern to the rx67 value
		' "pwm_out_setvalue". Indices 127 to 137 stay free between them and txtMaxWerk.
		eng_tooltip(114).SetToolTip(set_flash15, "pwm_out_setvalue")
		eng_tooltip(126).SetToolTip(cmd_set_flash15, "set pwm_out_setvalue")
		eng_tooltip(138).SetToolTip(txtMaxWerk, "max_Factory")
		eng_tooltip(139).SetToolTip(txtMinWerk, "min_Factory")
		eng_tooltip(140).SetToolTip(txtFirmwareVersion, "firmware-version")
		' jp0 to jp4 take consecutive indices 141 to 145, one text per jumper position.
		eng_tooltip(141).SetToolTip(jp0, "spring")
		eng_tooltip(142).SetToolTip(jp1, "spring direction")
		eng_tooltip(143).SetToolTip(jp2, "spring force")
		eng_tooltip(144).SetToolTip(jp3, "motor type")
		eng_tooltip(145).SetToolTip(jp4, "travel speed")
		eng_tooltip(146).SetToolTip(txt_solder_jumper, "solder jumper")
		' Two controls on each side share one text: txtDrehmomentOben and txt_drehmo_oben both
		' read "torque_top", and the bottom pair both read "torque_bottom". Each still needs its
		' own index.
		eng_tooltip(147).SetToolTip(txtDrehmomentOben, "torque_top")
		eng_tooltip(148).SetToolTip(txt_drehmo_oben, "torque_top")
		eng_tooltip(149).SetToolTip(txt_drehmo_max_hold, "max-torque hold")
		eng_tooltip(150).SetToolTip(txtDrehmomentUnten, "torque_bottom")
		eng_tooltip(151).SetToolTip(txt_drehmo_unten, "torque_bottom")
		eng_tooltip(152).SetToolTip(txt_drehmo_min_hold, "min-torque hold")
		eng_tooltip(153).SetToolTip(cmb_seriennummer_liste, "serialnumber_list")
		eng_tooltip(154).SetToolTip(txt_serialnumber, "serialnumber")
		' The two values named here match the CSV reader. There, column 105 equal to "1" shows
		' "not galvanically isolated" and "2" shows "galvanically isolated", and the result is
		' compared with txt_dataset_board_pcb.
		eng_tooltip(155).SetToolTip(rx100, "boardversion (1 = not galv. isol.| 2 = galv. isol.)")
		' comboxSoftwareSchalter and cmb_seriennummer_liste both need a selection before the
		' polling tick sets verbindungsstatus and makes cmdübertragen visible.
		eng_tooltip(156).SetToolTip(comboxSoftwareSchalter, "softswitch-list")
		eng_tooltip(157).SetToolTip(txt_soft_schalter, "softswitch")
		' This button is disabled by the polling tick whenever the buffer is empty or the
		' connection times out. Until data arrives again, users see this hint only on a disabled
		' control.
		eng_tooltip(158).SetToolTip(cmdübertragen, "writes data to actuator (flash memory)")
		eng_tooltip(159).SetToolTip(opt_speicherpfad0, "path = custom")
		eng_tooltip(160).SetToolTip(opt_speicherpfad1, "path = fileserver")
		eng_tooltip(161).SetToolTip(txt_speicherpfad_in_datei_schreiben, "file_path")
		' cmdindateischreiben is disabled under the same conditions as cmdübertragen.
		eng_tooltip(162).SetToolTip(cmdindateischreiben, "writes data to csv-file")

		' Indices 163, 165, 166 and 168 get no text. txtPcPort and txt_com_torque_port are the
		' only controls in this range.
		eng_tooltip(164).SetToolTip(txtPcPort, "comport_pc_number")
		eng_tooltip(167).SetToolTip(txt_com_torque_port, "comport_forcemeter_number")


		' rx70 to rx75 repeat the six errors of rx10 to rx15 with an "error_" prefix. rx77 shares
		' "handwheel activated" with rx25.
		eng_tooltip(169).SetToolTip(rx70, "error_overvoltage")
		eng_tooltip(170).SetToolTip(rx71, "error_undervoltage")
		eng_tooltip(171).SetToolTip(rx72, "error_crc")
		eng_tooltip(172).SetToolTip(rx73, "error_setvalue")
		eng_tooltip(173).SetToolTip(rx74, "error_overtorque")
		eng_tooltip(174).SetToolTip(rx75, "error_temperature")
		eng_tooltip(175).SetToolTip(rx76, "calibrations passed")
		eng_tooltip(176).SetToolTip(rx77, "calibrations failed")
		eng_tooltip(177).SetToolTip(rx78, "handwheel activated")
		eng_tooltip(178).SetToolTip(rx79, "motor stop time")
		eng_tooltip(179).SetToolTip(rx80, "starts manual")
		eng_tooltip(180).SetToolTip(rx81, "starts binary")
		' rx84 takes index 181 between rx81 and rx82, so the three "starts" texts stay together in
		' index order.
		eng_tooltip(181).SetToolTip(rx84, "starts setvalue")
		eng_tooltip(182).SetToolTip(rx82, "calibrations")
		eng_tooltip(183).SetToolTip(rx83, "control speed changed")
		eng_tooltip(184).SetToolTip(rx85, "closings")
		eng_tooltip(185).SetToolTip(rx86, "openings")


		' rx87 to rx96 cover the stroke in ten bands of 10 % each, from 0-10% up to 90-100%. A new
		' band text should follow the same pattern.
		eng_tooltip(186).SetToolTip(rx87, "stop on position 0-10%")
		eng_tooltip(187).SetToolTip(rx88, "stop on position 10-20%")
		eng_tooltip(188).SetToolTip(rx89, "stop on position 20-30%")
		eng_tooltip(189).SetToolTip(rx90, "stop on position 30-40%")
		eng_tooltip(190).SetToolTip(rx91, "stop on position 40-50%")
		eng_tooltip(191).SetToolTip(rx92, "stop on position 50-60%")
		eng_tooltip(192).SetToolTip(rx93, "stop on position 60-70%")
		eng_tooltip(193).SetToolTip(rx94, "stop on position 70-80%")
		eng_tooltip(194).SetToolTip(rx95, "stop on position 80-90%")
		eng_tooltip(195).SetToolTip(rx96, "stop on position 90-100%")
		' rx97 to rx99 follow the ten stroke bands directly on indices 196 to 198.
		eng_tooltip(196).SetToolTip(rx97, "stop")
		eng_tooltip(197).SetToolTip(rx98, "drive")
		eng_tooltip(198).SetToolTip(rx99, "oscillate")




		eng_tooltip(199).SetToolTip(cmd_diagnose_init, "init diagnose")

		' When this box is checked, the other handler stops polling and calls lese_csv. Unchecking
		' it re-enables controls by sec_level and restarts polling.
		eng_tooltip(200).SetToolTip(check_show_csv_settings, "read settings from csv-file")
		eng_tooltip(201).SetToolTip(diag1, "reaction of the actuator compared with the operating-time [%]")
		eng_tooltip(202).SetToolTip(diag0, "stops at position [%] compared with starts [%]")

		' The click handler for this button takes the row after the last line containing "Dat". It
		' fills read_txt0 to read_txt7 only if the user answers Yes.
		eng_tooltip(203).SetToolTip(cmd_lese_file, "reads dataset from a csv-file")

		' read_txt0 to read_txt7 receive CSV columns 46, 47, 48, 49, 64, 65, 50 and 44, in that
		' order. The texts here name those same fields.
		eng_tooltip(204).SetToolTip(read_txt0, "max_factory")
		eng_tooltip(205).SetToolTip(read_txt1, "min_factory")
		eng_tooltip(206).SetToolTip(read_txt2, "max_customer")
		eng_tooltip(207).SetToolTip(read_txt3, "min_customer")

		eng_tooltip(208).SetToolTip(read_txt4, "torque_top")
		eng_tooltip(209).SetToolTip(read_txt5, "torque_bottom")
		' read_txt6 is the value compared with txt_rx(45) before Timer_Write_Dataset is started.
		eng_tooltip(210).SetToolTip(read_txt6, "serialnumber")
		eng_tooltip(211).SetToolTip(read_txt7, "softswitch")


		' The CSV handler enables this button only when the four lj pictures, the board type and
		' the serial number from the file equal the board side.
		eng_tooltip(212).SetToolTip(cmdschreibe_aus_csv, "writes dataset to the actuator")

		' Indices 213 and 216 are skipped. The csv fields use 214 and 215, and the board fields
		' use 217 and 218.
		eng_tooltip(214).SetToolTip(txt_dataset_board_csv, "boardversion from csv file")
		eng_tooltip(215).SetToolTip(txt_dataset_serialnumber_csv, "serialnumber from csv file")
		eng_tooltip(217).SetToolTip(txt_dataset_board_pcb, "boardversion from board")
		eng_tooltip(218).SetToolTip(txt_dataset_serialnumber_pcb, "serialnumber from board")

		eng_tooltip(219).SetToolTip(diag2, "valvecurve")

		' vk_setN sits at index 231 + N. For example, vk_set10 is 241.
		eng_tooltip(231).SetToolTip(vk_set0, "valve_setpoint_0")
		eng_tooltip(232).SetToolTip(vk_set1, "valve_setpoint_1")
		eng_tooltip(233).SetToolTip(vk_set2, "valve_setpoint_2")
		eng_tooltip(234).SetToolTip(vk_set3, "valve_setpoint_3")
		eng_tooltip(235).SetToolTip(vk_set4, "valve_setpoint_4")
		eng_tooltip(236).SetToolTip(vk_set5, "valve_setpoint_5")
		eng_tooltip(237).SetToolTip(vk_set6, "valve_setpoint_6")
		eng_tooltip(238).SetToolTip(vk_set7, "valve_setpoint_7")
		eng_tooltip(239).SetToolTip(vk_set8, "valve_setpoint_8")
		eng_tooltip(240).SetToolTip(vk_set9, "valve_setpoint_9")
		eng_tooltip(241).SetToolTip(vk_set10, "valve_setpoint_10")


		eng_tooltip(242).SetToolTip(cmd_set_vk_linear, "set_linear_curve")
		eng_tooltip(243).SetToolTip(cmd_set_vk_log, "set_logarithmic_curve")


		eng_tooltip(244).SetToolTip(cmd_set_vk, "set_valvecurve")
		' This text ties the field to DIP_2.10, which is also described on rx9. Keep both
		' descriptions in step.
		eng_tooltip(245).SetToolTip(txt_dip10_vk, "S2.10 (0 = valvecurve not used -> linear; 1 = valvecurve used)")


		' rx115 to rx126, set_regler0 to set_regler11 and cmd_set_regler0 to cmd_set_regler11
		' share one list of twelve names. The readout uses index 246 + N and the input 258 + N,
		' and the command uses 270 + N with "set " in front. For example, kd_lage is rx119,
		' set_regler4 at 262 and cmd_set_regler4 at 274.
		eng_tooltip(246).SetToolTip(rx115, "kp_speed")
		eng_tooltip(247).SetToolTip(rx116, "ki_speed")
		eng_tooltip(248).SetToolTip(rx117, "kp_lage")
		eng_tooltip(249).SetToolTip(rx118, "ki_lage")
		eng_tooltip(250).SetToolTip(rx119, "kd_lage")
		eng_tooltip(251).SetToolTip(rx120, "kp_speed_prescaler")
		eng_tooltip(252).SetToolTip(rx121, "ki_speed_prescaler")
		eng_tooltip(253).SetToolTip(rx122, "kp_lage_prescaler")
		eng_tooltip(254).SetToolTip(rx123, "ki_lage_prescaler")
		eng_tooltip(255).SetToolTip(rx124, "kd_lage_prescaler")
		eng_tooltip(256).SetToolTip(rx125, "speed_integral_max")
		eng_tooltip(257).SetToolTip(rx126, "lage_integral_max")

		eng_tooltip(258).SetToolTip(set_regler0, "kp_speed")
		eng_tooltip(259).SetToolTip(set_regler1, "ki_speed")
		eng_tooltip(260).SetToolTip(set_regler2, "kp_lage")
		eng_tooltip(261).SetToolTip(set_regler3, "ki_lage")
		eng_tooltip(262).SetToolTip(set_regler4, "kd_lage")
		eng_tooltip(263).SetToolTip(set_regler5, "kp_speed_prescaler")
		eng_tooltip(264).SetToolTip(set_regler6, "ki_speed_prescaler")
		eng_tooltip(265).SetToolTip(set_regler7, "kp_lage_prescaler")
		eng_tooltip(266).SetToolTip(set_regler8, "ki_lage_prescaler")
		eng_tooltip(267).SetToolTip(set_regler9, "kd_lage_prescaler")
		eng_tooltip(268).SetToolTip(set_regler10, "speed_integral_max")
		eng_tooltip(269).SetToolTip(set_regler11, "lage_integral_max")

		eng_tooltip(270).SetToolTip(cmd_set_regler0, "set kp_speed")
		eng_tooltip(271).SetToolTip(cmd_set_regler1, "set ki_speed")
		eng_tooltip(272).SetToolTip(cmd_set_regler2, "set kp_lage")
		eng_tooltip(273).SetToolTip(cmd_set_regler3, "set ki_lage")
		eng_tooltip(274).SetToolTip(cmd_set_regler4, "set kd_lage")
		eng_tooltip(275).SetToolTip(cmd_set_regler5, "set kp_speed_prescaler")
		eng_tooltip(276).SetToolTip(cmd_set_regler6, "set ki_speed_prescaler")
		eng_tooltip(277).SetToolTip(cmd_set_regler7, "set kp_lage_prescaler")
		eng_tooltip(278).SetToolTip(cmd_set_regler8, "set ki_lage_prescaler")
		eng_tooltip(279).SetToolTip(cmd_set_regler9, "set kd_lage_prescaler")
		eng_tooltip(280).SetToolTip(cmd_set_regler10, "set speed_integral_max")
		eng_tooltip(281).SetToolTip(cmd_set_regler11, "set lage_integral_max")

		' txt_sollwert, NumericUpDown1 and Slider1 all show "set_value". The activate and
		' deactivate buttons follow on 284 and 285.
		eng_tooltip(282).SetToolTip(txt_sollwert, "set_value")
		eng_tooltip(283).SetToolTip(NumericUpDown1, "set_value")
		eng_tooltip(284).SetToolTip(cmd_activate, "activate setvalue")
		eng_tooltip(285).SetToolTip(cmd_deaktivieren, "deactivate setvalue")

		eng_tooltip(286).SetToolTip(txt_ist_pos, "actual position [%]")
		eng_tooltip(287).SetToolTip(Slider1, "set_value")
		eng_tooltip(288).SetToolTip(slider_ist_pos, "actual position [%]")

		' cmd_bin_stop has a text of its own. cmd_bin_r and cmd_bin_l reuse the rx21 and rx22
		' texts.
		eng_tooltip(289).SetToolTip(cmd_bin_r, "binary_r")
		eng_tooltip(290).SetToolTip(cmd_bin_stop, "binary_stop")
		eng_tooltip(291).SetToolTip(cmd_bin_l, "binary_l")

		' Indices 292 to 304 hold German words even though they go through eng_tooltip. After this
		' method runs, these are the texts those controls show. Index 304 is the highest one
		' assigned.
		eng_tooltip(292).SetToolTip(txt_pp_betriebsauftrags_nummer, "Betriebsauftragsnummer")
		eng_tooltip(293).SetToolTip(txt_pp_seriennummer, "Seriennummer")
		eng_tooltip(294).SetToolTip(Check0, "Werkskalibrierung")
		eng_tooltip(295).SetToolTip(txt_pp_stellkraft_zu, "Kraft_Zu")
		eng_tooltip(296).SetToolTip(txt_pp_stellkraft_auf, "Kraft_Auf")
		eng_tooltip(297).SetToolTip(Check1, "Handrad")
		eng_tooltip(298).SetToolTip(txt_pp_failsafe_kraft, "Kraft_Failsafe")
		eng_tooltip(299).SetToolTip(Check2, "Wirkrichtung")
		eng_tooltip(300).SetToolTip(txt_pp_prüfer, "Prüfer")

		eng_tooltip(301).SetToolTip(cmd_wert_zu_übernehmen, "Set Kraft_Zu")
		eng_tooltip(302).SetToolTip(cmd_wert_auf_übernehmen, "Set_Kraft_Auf")
		eng_tooltip(303).SetToolTip(cmd_wert_failsafe_übernehmen, "Set_Failsafe")
		eng_tooltip(304).SetToolTip(cmd_protokoll_speichern, "Protokoll speichern")

		' IsBalloon belongs to the whole ToolTip component, so it changes the look of every
		' control that component serves. It is set on all 500 English components, including
		' indices that got no text above. The German components are not changed here.
		For i = 0 To 499
			eng_tooltip(i).IsBalloon = True
		Next i

	End Sub

End Class
