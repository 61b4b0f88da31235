' Switches the form's control hints to German by clearing the English ToolTip set and loading
' German text into the deu_tooltip set. The method first detaches every control from all 500
' eng_tooltip entries. It then calls SetToolTip on single deu_tooltip entries, so each listed
' control gets one German text. Last, it switches all 500 German entries to balloon style. Both
' arrays are form fields that must already hold 500 created ToolTip objects, because indices 0 to
' 499 are used without checks. Calling it again just overwrites the same texts, since SetToolTip
' replaces any text a ToolTip already holds for a control.
Partial Public Class MELRETIX

    ''' <summary>
    ''' Takes no arguments; its only effects are on the two tooltip arrays and on which hints the
    ''' form's controls show.
    ''' </summary>
    Private Sub set_german_tooltips()
        Dim k As Integer
        ' The bound 499 is fixed rather than taken from the array length, so eng_tooltip needs at
        ' least 500 elements or this throws IndexOutOfRangeException, and a Nothing element throws
        ' NullReferenceException.
        For k = 0 To 499
            ' RemoveAll detaches every control from this English ToolTip. Without it, the English
            ' hint would still pop up next to the German one, because separate ToolTip components
            ' show their hints independently.
            eng_tooltip(k).RemoveAll()
        Next

        ' Each control gets its own ToolTip slot, and the slot numbers rise but are not
        ' contiguous. A newly added line needs an index not taken elsewhere in this method, and
        ' below 500 so the final loop gives it balloon style. The error flags rx10 to rx15 are
        ' numbered one higher in the text than their rx offset, e.g. rx12 is Fehler_3.
        deu_tooltip(0).SetToolTip(Me.rx10, "Fehler_1 (Überspannung)")
        deu_tooltip(1).SetToolTip(Me.rx11, "Fehler_2 (Unterspannung)")
        deu_tooltip(2).SetToolTip(Me.rx12, "Fehler_3 (CRC)")
        deu_tooltip(3).SetToolTip(Me.rx13, "Fehler_4 (Sollwert)")
        deu_tooltip(4).SetToolTip(Me.rx14, "Fehler_5 (Drehmoment)")
        deu_tooltip(5).SetToolTip(Me.rx15, "Fehler_6 (Temperatur in °C)")
        ' The three CRC error counters sit on rx112 to rx114, out of sequence with the
        ' neighbouring rx controls, so here the slot number does not follow the control number.
        deu_tooltip(6).SetToolTip(Me.rx112, "CRC-Fehler-1")
        deu_tooltip(7).SetToolTip(Me.rx113, "CRC-Fehler-2")
        deu_tooltip(8).SetToolTip(Me.rx114, "CRC-Fehler-3")
        ' The jumper, binary input, button and handwheel indicators rx16 to rx25 take slots 9 to
        ' 18, so slot = rx number minus 7, e.g. rx20 (Lötjumper_4) uses slot 13.
        deu_tooltip(9).SetToolTip(Me.rx16, "Kalibrierjumper")
        deu_tooltip(10).SetToolTip(Me.rx17, "Lötjumper_1")
        deu_tooltip(11).SetToolTip(Me.rx18, "Lötjumper_2")
        deu_tooltip(12).SetToolTip(Me.rx19, "Lötjumper_3")
        deu_tooltip(13).SetToolTip(Me.rx20, "Lötjumper_4")
        deu_tooltip(14).SetToolTip(Me.rx21, "Binär_r")
        deu_tooltip(15).SetToolTip(Me.rx22, "Binär_l")
        deu_tooltip(16).SetToolTip(Me.rx23, "Taster_1")
        deu_tooltip(17).SetToolTip(Me.rx24, "Taster_2")
        deu_tooltip(18).SetToolTip(Me.rx25, "Handrad aktiviert")
        ' The position, potentiometer, voltage and relay readouts keep the same offset: rx26 to
        ' rx33 use slots 19 to 26.
        deu_tooltip(19).SetToolTip(Me.rx26, "Istposition")
        deu_tooltip(20).SetToolTip(Me.rx27, "Istposition [%]")
        deu_tooltip(21).SetToolTip(Me.rx28, "Potentiometer_R1 in Prozent")
        deu_tooltip(22).SetToolTip(Me.rx29, "Potentiometer_R2 in Prozent")
        deu_tooltip(23).SetToolTip(Me.rx30, "Spannung")
        deu_tooltip(24).SetToolTip(Me.rx31, "Referenzspannung")
        deu_tooltip(25).SetToolTip(Me.rx32, "Relais_K1")
        deu_tooltip(26).SetToolTip(Me.rx33, "Relais_K2")
        ' The ten DIP switch indicators rx0 to rx9 are labelled DIP_2.1 to DIP_2.10. So rxN
        ' carries switch 2.(N+1) in slot 27+N, e.g. rx9 (valve curve) is DIP_2.10 in slot 36.
        deu_tooltip(27).SetToolTip(Me.rx0, "DIP_2.1 (Kraftendlage bei ausgefahrener/eingefahrener Ventilspindel")
        deu_tooltip(28).SetToolTip(Me.rx1, "DIP_2.2 (Sollwert/Splitrange)")
        deu_tooltip(29).SetToolTip(Me.rx2, "DIP_2.3 (Inbetriebnahme)")
        deu_tooltip(30).SetToolTip(Me.rx3, "DIP_2.4 (Inbetriebnahme)")
        deu_tooltip(31).SetToolTip(Me.rx4, "DIP_2.5 (Ventilspindel ausfahren/einfahren mit zunehmendem Sollwert)")
        deu_tooltip(32).SetToolTip(Me.rx5, "DIP_2.6 (Steuerung über Sollwert/Binäreingang)")
        deu_tooltip(33).SetToolTip(Me.rx6, "DIP_2.7 (Sollwert/Splitrange)")
        deu_tooltip(34).SetToolTip(Me.rx7, "DIP_2.8 (Sollwert/Splitrange)")
        deu_tooltip(35).SetToolTip(Me.rx8, "DIP_2.9 (Inbetriebnahme)")
        deu_tooltip(36).SetToolTip(Me.rx9, "DIP_2.10 (Ventilkurve)")

        ' From here the order of the rx controls no longer matches the slot order (rx40 comes
        ' before rx46 and rx39), so a slot cannot be derived from the control number in this
        ' block.
        deu_tooltip(37).SetToolTip(Me.rx34, "Betriebszeit in Tagen")
        deu_tooltip(38).SetToolTip(Me.rx35, "Betriebszeit in Stunden:Minuten")
        deu_tooltip(39).SetToolTip(Me.rx36, "Einschaltvorgänge")
        deu_tooltip(40).SetToolTip(Me.rx37, "Weg [mm]")
        deu_tooltip(41).SetToolTip(Me.rx38, "Versorgungsspannung getrennt")
        deu_tooltip(42).SetToolTip(Me.rx40, "Firmwareversion")
        deu_tooltip(43).SetToolTip(Me.rx46, "Lötjumper")
        deu_tooltip(44).SetToolTip(Me.rx39, "Softschalter")
        ' The flash parameter readouts rx41 to rx52 share their texts with the set_flash inputs
        ' and cmd_set_flash buttons below. To keep the three blocks matching, a change of wording
        ' has to be made in all three.
        deu_tooltip(45).SetToolTip(Me.rx41, "Max_Werk")
        deu_tooltip(46).SetToolTip(Me.rx42, "Min_Werk")
        deu_tooltip(47).SetToolTip(Me.rx43, "Max_Kunde")
        deu_tooltip(48).SetToolTip(Me.rx44, "Min_Kunde")
        deu_tooltip(49).SetToolTip(Me.rx45, "Seriennummer")
        deu_tooltip(50).SetToolTip(Me.rx59, "Drehmomentlimit Oben")
        deu_tooltip(51).SetToolTip(Me.rx60, "Drehmomentlimit Unten")
        deu_tooltip(52).SetToolTip(Me.rx47, "Drehmomenterhöhung bei Motoranlauf")
        deu_tooltip(53).SetToolTip(Me.rx48, "Drehmomenterhöhungszeit bei Motoranlauf")
        deu_tooltip(54).SetToolTip(Me.rx49, "Gain für Sollwert (1000 default)")
        deu_tooltip(55).SetToolTip(Me.rx50, "Offset für Sollwert (1000 default)")
        deu_tooltip(56).SetToolTip(Me.rx51, "Gain für Istwert (1000 default)")
        deu_tooltip(57).SetToolTip(Me.rx52, "Offset für Istwert (1000 default)")

        ' The inputs set_flash0 to set_flash7 use slot 58+N, but set_flash8 to set_flash13 use
        ' slot 59+N, e.g. set_flash8 goes to slot 67. Slot 66 gets no text in this method.
        deu_tooltip(58).SetToolTip(Me.set_flash0, "Softschalter")
        deu_tooltip(59).SetToolTip(Me.set_flash1, "Max_Werk")
        deu_tooltip(60).SetToolTip(Me.set_flash2, "Min_Werk")
        deu_tooltip(61).SetToolTip(Me.set_flash3, "Max_Kunde")
        deu_tooltip(62).SetToolTip(Me.set_flash4, "Min_Kunde")
        deu_tooltip(63).SetToolTip(Me.set_flash5, "Seriennummer")
        deu_tooltip(64).SetToolTip(Me.set_flash6, "Drehmomentlimit Oben")
        deu_tooltip(65).SetToolTip(Me.set_flash7, "Drehmomentlimit Unten")
        deu_tooltip(67).SetToolTip(Me.set_flash8, "Drehmomenterhöhung bei Motoranlauf")
        deu_tooltip(68).SetToolTip(Me.set_flash9, "Drehmomenterhöhungszeit bei Motoranlauf")
        deu_tooltip(69).SetToolTip(Me.set_flash10, "Gain für Sollwert (1000 default)")
        deu_tooltip(70).SetToolTip(Me.set_flash11, "Offset für Sollwert (1000 default)")
        deu_tooltip(71).SetToolTip(Me.set_flash12, "Gain für Istwert (1000 default)")
        deu_tooltip(72).SetToolTip(Me.set_flash13, "Offset für Istwert (1000 default)")

        ' The buttons cmd_set_flash0 to cmd_set_flash14 use slot 73+N with no gaps, and each text
        ' is the matching input's text with "setze" in front. cmd_set_flash14 has no input
        ' counterpart here and carries the flash initialisation text.
        deu_tooltip(73).SetToolTip(Me.cmd_set_flash0, "setze Softschalter")
        deu_tooltip(74).SetToolTip(Me.cmd_set_flash1, "setze Max_Werk")
        deu_tooltip(75).SetToolTip(Me.cmd_set_flash2, "setze Min_Werk")
        deu_tooltip(76).SetToolTip(Me.cmd_set_flash3, "setze Max_Kunde")
        deu_tooltip(77).SetToolTip(Me.cmd_set_flash4, "setze Min_Kunde")
        deu_tooltip(78).SetToolTip(Me.cmd_set_flash5, "setze Seriennummer")
        deu_tooltip(79).SetToolTip(Me.cmd_set_flash6, "setze Drehmomentlimit Oben")
        deu_tooltip(80).SetToolTip(Me.cmd_set_flash7, "setze Drehmomentlimit Unten")
        deu_tooltip(81).SetToolTip(Me.cmd_set_flash8, "setze Drehmomenterhöhung bei Motoranlauf")
        deu_tooltip(82).SetToolTip(Me.cmd_set_flash9, "setze Drehmomenterhöhungszeit bei Motoranlauf")
        deu_tooltip(83).SetToolTip(Me.cmd_set_flash10, "setze Gain für Sollwert (1000 default)")
        deu_tooltip(84).SetToolTip(Me.cmd_set_flash11, "setze Offset für Sollwert (1000 default)")
        deu_tooltip(85).SetToolTip(Me.cmd_set_flash12, "setze Gain für Istwert (1000 default)")
        deu_tooltip(86).SetToolTip(Me.cmd_set_flash13, "setze Offset für Istwert (1000 default)")
        deu_tooltip(87).SetToolTip(Me.cmd_set_flash14, "initialisiere flashspeicher")

        ' The drive readouts rx53 to rx58 (speed, position limits, temperature, motor current,
        ' torque limit) use slots 88 to 93, i.e. rx number plus 35.
        deu_tooltip(88).SetToolTip(Me.rx53, "Geschwindigkeit")
        deu_tooltip(89).SetToolTip(Me.rx54, "Max_position")
        deu_tooltip(90).SetToolTip(Me.rx55, "Min_position")
        deu_tooltip(91).SetToolTip(Me.rx56, "Temperatur in °C")
        deu_tooltip(92).SetToolTip(Me.rx57, "aktueller Motorstrom")
        deu_tooltip(93).SetToolTip(Me.rx58, "aktuelles Drehmomentlimit")

        ' The setpoint texts for rx61 to rx66 list the value as a percentage, then raw, 0-1000,
        ' corrected, scaled and after the valve curve. Here slot = rx number plus 33.
        deu_tooltip(94).SetToolTip(Me.rx61, "Sollwert [%]")
        deu_tooltip(95).SetToolTip(Me.rx62, "Sollwert_roh")
        deu_tooltip(96).SetToolTip(Me.rx63, "Sollwert 0-1000")
        deu_tooltip(97).SetToolTip(Me.rx64, "Sollwert korrigiert")
        deu_tooltip(98).SetToolTip(Me.rx65, "Sollwert skaliert")
        deu_tooltip(99).SetToolTip(Me.rx66, "Sollwert nach Ventilkurve")

        ' The three PWM readouts are listed as rx68, rx69, rx67, so slot 102 belongs to rx67, not
        ' rx69.
        deu_tooltip(100).SetToolTip(Me.rx68, "PWM_Ausgang_0-1200")
        deu_tooltip(101).SetToolTip(Me.rx69, "PWM_korrigiert")
        deu_tooltip(102).SetToolTip(Me.rx67, "PWM_Ausgang_Sollwert")

        ' The eleven valve curve support points rx101 to rx111 are numbered 0 to 10 in the text
        ' and use slot rx number plus 2, e.g. rx106 shows Ventil_Stützpunkt_5 in slot 108.
        deu_tooltip(103).SetToolTip(Me.rx101, "Ventil_Stützpunkt_0")
        deu_tooltip(104).SetToolTip(Me.rx102, "Ventil_Stützpunkt_1")
        deu_tooltip(105).SetToolTip(Me.rx103, "Ventil_Stützpunkt_2")
        deu_tooltip(106).SetToolTip(Me.rx104, "Ventil_Stützpunkt_3")
        deu_tooltip(107).SetToolTip(Me.rx105, "Ventil_Stützpunkt_4")
        deu_tooltip(108).SetToolTip(Me.rx106, "Ventil_Stützpunkt_5")
        deu_tooltip(109).SetToolTip(Me.rx107, "Ventil_Stützpunkt_6")
        deu_tooltip(110).SetToolTip(Me.rx108, "Ventil_Stützpunkt_7")
        deu_tooltip(111).SetToolTip(Me.rx109, "Ventil_Stützpunkt_8")
        deu_tooltip(112).SetToolTip(Me.rx110, "Ventil_Stützpunkt_9")
        deu_tooltip(113).SetToolTip(Me.rx111, "Ventil_Stützpunkt_10")

        ' The PWM setpoint input and its button use slots 114 and 126, outside the set_flash and
        ' cmd_set_flash ranges above.
        deu_tooltip(114).SetToolTip(Me.set_flash15, "pwm_ausgang_sollert")
        deu_tooltip(126).SetToolTip(Me.cmd_set_flash15, "setze pwm_ausgang_sollert")

        ' The remaining setup controls take consecutive slots 138 to 162. These are the jumper
        ' selectors jp0 to jp4, the torque and serial number fields, the save path options and the
        ' CSV write button.
        deu_tooltip(138).SetToolTip(Me.txtMaxWerk, "Max_Werk")
        deu_tooltip(139).SetToolTip(Me.txtMinWerk, "Min_Werk")
        deu_tooltip(140).SetToolTip(Me.txtFirmwareVersion, "Firmwareversion")
        deu_tooltip(141).SetToolTip(Me.jp0, "Feder")
        deu_tooltip(142).SetToolTip(Me.jp1, "Ferderrichtung")
        deu_tooltip(143).SetToolTip(Me.jp2, "Federkraft")
        deu_tooltip(144).SetToolTip(Me.jp3, "Motortyp")
        deu_tooltip(145).SetToolTip(Me.jp4, "Fahrgeschwindigkeit")
        deu_tooltip(146).SetToolTip(Me.txt_solder_jumper, "Lötjumper")
        deu_tooltip(147).SetToolTip(Me.txtDrehmomentOben, "Drehmoment oben")
        deu_tooltip(148).SetToolTip(Me.txt_drehmo_oben, "Drehmoment oben")
        deu_tooltip(149).SetToolTip(Me.txt_drehmo_max_hold, "Max-Drehmoment gehalten")
        deu_tooltip(150).SetToolTip(Me.txtDrehmomentUnten, "Drehmoment unten")
        deu_tooltip(151).SetToolTip(Me.txt_drehmo_unten, "Drehmoment unten")
        deu_tooltip(152).SetToolTip(Me.txt_drehmo_min_hold, "Min-Drehmoment gehalten")
        deu_tooltip(153).SetToolTip(Me.cmb_seriennummer_liste, "Seriennummer_Liste")
        deu_tooltip(154).SetToolTip(Me.txt_serialnumber, "Seriennummer")
        ' The board version text gives the meaning of the two values this field shows: 1 for a
        ' board that is not galvanically isolated, 2 for an isolated one.
        deu_tooltip(155).SetToolTip(Me.rx100, "Platinenversion (1 = nicht galv. isol.| 2 = galv. isol.)")
        deu_tooltip(156).SetToolTip(Me.comboxSoftwareSchalter, "Softschalter-Liste")
        deu_tooltip(157).SetToolTip(Me.txt_soft_schalter, "Softschalter")
        deu_tooltip(158).SetToolTip(Me.cmdübertragen, "Schreibt Daten zum Antrieb (Flashspeicher)")
        deu_tooltip(159).SetToolTip(Me.opt_speicherpfad0, "Pfad = kundenspezifisch")
        deu_tooltip(160).SetToolTip(Me.opt_speicherpfad1, "Pfad = fileserver")
        deu_tooltip(161).SetToolTip(Me.txt_speicherpfad_in_datei_schreiben, "Dateipfad")
        deu_tooltip(162).SetToolTip(Me.cmdindateischreiben, "Schreibt Daten in CSV-Datei")

        deu_tooltip(164).SetToolTip(Me.txtPcPort, "Comport_pc_nr")
        deu_tooltip(167).SetToolTip(Me.txt_com_torque_port, "Comport_kraftmessdose_nr")


        ' The error summary controls rx70 to rx75 repeat the six error kinds of rx10 to rx15 in
        ' the same order, without the Fehler number, in slots 169 to 174 (rx number plus 99).
        deu_tooltip(169).SetToolTip(Me.rx70, "Fehler_Überspannung")
        deu_tooltip(170).SetToolTip(Me.rx71, "Fehler_Unterspannung")
        deu_tooltip(171).SetToolTip(Me.rx72, "Fehler_CRC")
        deu_tooltip(172).SetToolTip(Me.rx73, "Fehler_Sollwert")
        deu_tooltip(173).SetToolTip(Me.rx74, "Fehler_Drehmoment")
        deu_tooltip(174).SetToolTip(Me.rx75, "Fehler_Temperatur")

        ' The event counters rx76 to rx86 mostly use rx number plus 99. rx84 sits in slot 181
        ' between rx81 and rx82, which moves rx82 and rx83 to plus 100.
        deu_tooltip(175).SetToolTip(Me.rx76, "Kalibrierungen bestanden")
        deu_tooltip(176).SetToolTip(Me.rx77, "Kalibrierungen nicht bestanden")
        deu_tooltip(177).SetToolTip(Me.rx78, "Handrad aktiviert")
        deu_tooltip(178).SetToolTip(Me.rx79, "Motor-Stopzeit")
        deu_tooltip(179).SetToolTip(Me.rx80, "Einschaltvorgang manuell")
        deu_tooltip(180).SetToolTip(Me.rx81, "Einschaltvorgang Binär")
        deu_tooltip(181).SetToolTip(Me.rx84, "Einschaltvorgang Sollwert")
        deu_tooltip(182).SetToolTip(Me.rx82, "Kalibrierungen")
        deu_tooltip(183).SetToolTip(Me.rx83, "Regelgeschwindigkeit geändert")
        deu_tooltip(184).SetToolTip(Me.rx85, "Schließungen")
        deu_tooltip(185).SetToolTip(Me.rx86, "Öffnungen")

        ' The ten stop position counters cover 10 percent bands: rx(87+k) covers k*10 to k*10+10
        ' percent, e.g. rx91 is 40-50%. Slot = rx number plus 99.
        deu_tooltip(186).SetToolTip(Me.rx87, "Stop an position 0-10%")
        deu_tooltip(187).SetToolTip(Me.rx88, "Stop an position 10-20%")
        deu_tooltip(188).SetToolTip(Me.rx89, "Stop an position 20-30%")
        deu_tooltip(189).SetToolTip(Me.rx90, "Stop an position 30-40%")
        deu_tooltip(190).SetToolTip(Me.rx91, "Stop an position 40-50%")
        deu_tooltip(191).SetToolTip(Me.rx92, "Stop an position 50-60%")
        deu_tooltip(192).SetToolTip(Me.rx93, "Stop an position 60-70%")
        deu_tooltip(193).SetToolTip(Me.rx94, "Stop an position 70-80%")
        deu_tooltip(194).SetToolTip(Me.rx95, "Stop an position 80-90%")
        deu_tooltip(195).SetToolTip(Me.rx96, "Stop an position 90-100%")

        ' rx97 to rx99 carry the three motion states (standing, moving, oscillating) in slots 196
        ' to 198.
        deu_tooltip(196).SetToolTip(Me.rx97, "stehen")
        deu_tooltip(197).SetToolTip(Me.rx98, "fahren")
        deu_tooltip(198).SetToolTip(Me.rx99, "schwingen")

        deu_tooltip(199).SetToolTip(Me.cmd_diagnose_init, "initialisiere Diagnose")
        deu_tooltip(200).SetToolTip(Me.check_show_csv_settings, "Lese Einstellungen aus CSV-Datei")
        ' diag1 and diag0 are listed in reverse order, so diag1 takes slot 201 and diag0 slot 202.
        deu_tooltip(201).SetToolTip(Me.diag1, "Reaktionen des Antriebs verglichen mit Einschaltdauer [%]")
        deu_tooltip(202).SetToolTip(Me.diag0, "Stops an Position [%] verglichen mit Einschaltvorgängen [%]")
        deu_tooltip(203).SetToolTip(Me.cmd_lese_file, "Lese Datensatz von CSV-Datei")

        ' The fields read_txt0 to read_txt7 use slot 204+N, and their texts reuse the parameter
        ' names given to the flash controls above.
        deu_tooltip(204).SetToolTip(Me.read_txt0, "Max_Werk")
        deu_tooltip(205).SetToolTip(Me.read_txt1, "Min_Werk")
        deu_tooltip(206).SetToolTip(Me.read_txt2, "Max_Kunde")
        deu_tooltip(207).SetToolTip(Me.read_txt3, "Min_Kunde")
        deu_tooltip(208).SetToolTip(Me.read_txt4, "Drehmoment oben")
        deu_tooltip(209).SetToolTip(Me.read_txt5, "Drehmoment unten")
        deu_tooltip(210).SetToolTip(Me.read_txt6, "Seriennummer")
        deu_tooltip(211).SetToolTip(Me.read_txt7, "Softschalter")
        deu_tooltip(212).SetToolTip(Me.cmdschreibe_aus_csv, "Schreibt Datensatz zum Antrieb")
        ' Board version and serial number are labelled twice: once as taken from the CSV file
        ' (slots 214, 215) and once from the board (217, 218). Slot 216 is not set here.
        deu_tooltip(214).SetToolTip(Me.txt_dataset_board_csv, "Platinenversion aus CSV-Datei")
        deu_tooltip(215).SetToolTip(Me.txt_dataset_serialnumber_csv, "Seriennummer aus CSV-Datei")
        deu_tooltip(217).SetToolTip(Me.txt_dataset_board_pcb, "Platinenversion aus Platine")
        deu_tooltip(218).SetToolTip(Me.txt_dataset_serialnumber_pcb, "Seriennummer aus Platine")

        ' diag2 takes slot 219, and vk_set0 to vk_set10 use slot 231+N. They are numbered like
        ' rx101 to rx111, so a support point has the same text in both places.
        deu_tooltip(219).SetToolTip(Me.diag2, "Ventilkurve")
        deu_tooltip(231).SetToolTip(Me.vk_set0, "Ventil_Stützpunkt_0")
        deu_tooltip(232).SetToolTip(Me.vk_set1, "Ventil_Stützpunkt_1")
        deu_tooltip(233).SetToolTip(Me.vk_set2, "Ventil_Stützpunkt_2")
        deu_tooltip(234).SetToolTip(Me.vk_set3, "Ventil_Stützpunkt_3")
        deu_tooltip(235).SetToolTip(Me.vk_set4, "Ventil_Stützpunkt_4")
        deu_tooltip(236).SetToolTip(Me.vk_set5, "Ventil_Stützpunkt_5")
        deu_tooltip(237).SetToolTip(Me.vk_set6, "Ventil_Stützpunkt_6")
        deu_tooltip(238).SetToolTip(Me.vk_set7, "Ventil_Stützpunkt_7")
        deu_tooltip(239).SetToolTip(Me.vk_set8, "Ventil_Stützpunkt_8")
        deu_tooltip(240).SetToolTip(Me.vk_set9, "Ventil_Stützpunkt_9")
        deu_tooltip(241).SetToolTip(Me.vk_set10, "Ventil_Stützpunkt_10")
        deu_tooltip(242).SetToolTip(Me.cmd_set_vk_linear, "setze_lineare_Kennlinie")
        deu_tooltip(243).SetToolTip(Me.cmd_set_vk_log, "setze_logarithmische_Kennlinie")
        deu_tooltip(244).SetToolTip(Me.cmd_set_vk, "setze_Ventilkennlinie")
        ' The txt_dip10_vk text states the rule for DIP switch 2.10: 0 means the curve is not used
        ' and the output is linear, 1 means the curve is applied.
        deu_tooltip(245).SetToolTip(Me.txt_dip10_vk, "S2.10 (0 = Ventilkennlinie nicht benutzt -> linear; 1 = Ventilkennlinie benutzt)")

        ' The controller readouts rx115 to rx126 use slot rx number plus 131. They cover the speed
        ' and position gains, their prescalers and the two integral limits.
        deu_tooltip(246).SetToolTip(Me.rx115, "kp_Geschwindigkeit")
        deu_tooltip(247).SetToolTip(Me.rx116, "ki_Geschwindigkeit")
        deu_tooltip(248).SetToolTip(Me.rx117, "kp_Lage")
        deu_tooltip(249).SetToolTip(Me.rx118, "ki_Lage")
        deu_tooltip(250).SetToolTip(Me.rx119, "kd_Lage")
        deu_tooltip(251).SetToolTip(Me.rx120, "kp_Geschwindigkeit_Vorteiler")
        deu_tooltip(252).SetToolTip(Me.rx121, "ki_Geschwindigkeit_Vorteiler")
        deu_tooltip(253).SetToolTip(Me.rx122, "kp_Lage_Vorteiler")
        deu_tooltip(254).SetToolTip(Me.rx123, "ki_Lage_Vorteiler")
        deu_tooltip(255).SetToolTip(Me.rx124, "kd_Lage_Vorteiler")

        deu_tooltip(256).SetToolTip(Me.rx125, "Geschwindigkeit_integral_max")
        deu_tooltip(257).SetToolTip(Me.rx126, "Lage_integral_max")

        ' The inputs set_regler0 to set_regler11 use slot 258+N, and the buttons cmd_set_regler0
        ' to cmd_set_regler11 use slot 270+N. The input and button for parameter N are therefore
        ' 12 slots apart.
        deu_tooltip(258).SetToolTip(Me.set_regler0, "kp_Geschwindigkeit")
        deu_tooltip(259).SetToolTip(Me.set_regler1, "ki_Geschwindigkeit")
        deu_tooltip(260).SetToolTip(Me.set_regler2, "kp_Lage")
        deu_tooltip(261).SetToolTip(Me.set_regler3, "ki_Lage")
        deu_tooltip(262).SetToolTip(Me.set_regler4, "kd_Lage")
        deu_tooltip(263).SetToolTip(Me.set_regler5, "kp_speed_Vorteiler")
        deu_tooltip(264).SetToolTip(Me.set_regler6, "ki_speed_Vorteiler")
        deu_tooltip(265).SetToolTip(Me.set_regler7, "kp_Lage_Vorteiler")
        deu_tooltip(266).SetToolTip(Me.set_regler8, "ki_Lage_Vorteiler")
        deu_tooltip(267).SetToolTip(Me.set_regler9, "kd_Lage_Vorteiler")
        deu_tooltip(268).SetToolTip(Me.set_regler10, "Geschwindigkeit_integral_max")
        deu_tooltip(269).SetToolTip(Me.set_regler11, "Lage_integral_max")

        deu_tooltip(270).SetToolTip(Me.cmd_set_regler0, "setze kp_Geschwindigkeit")
        deu_tooltip(271).SetToolTip(Me.cmd_set_regler1, "setze ki_Geschwindigkeit")
        deu_tooltip(272).SetToolTip(Me.cmd_set_regler2, "setze kp_Lage")
        deu_tooltip(273).SetToolTip(Me.cmd_set_regler3, "setze ki_Lage")
        deu_tooltip(274).SetToolTip(Me.cmd_set_regler4, "setze kd_Lage")
        deu_tooltip(275).SetToolTip(Me.cmd_set_regler5, "setze kp_Geschwindigkeit_Vorteiler")
        deu_tooltip(276).SetToolTip(Me.cmd_set_regler6, "setze ki_Geschwindigkeit_Vorteiler")
        deu_tooltip(277).SetToolTip(Me.cmd_set_regler7, "setze kp_Lage_Vorteiler")
        deu_tooltip(278).SetToolTip(Me.cmd_set_regler8, "setze ki_Lage_Vorteiler")
        deu_tooltip(279).SetToolTip(Me.cmd_set_regler9, "setze kd_Lage_Vorteiler")
        deu_tooltip(280).SetToolTip(Me.cmd_set_regler10, "setze Geschwindigkeit_integral_max")
        deu_tooltip(281).SetToolTip(Me.cmd_set_regler11, "setze Lage_integral_max")

        ' The setpoint text field, spinner and slider all carry the setpoint text, while the
        ' actual position field and slider share theirs. The three binary buttons use slots 289 to
        ' 291.
        deu_tooltip(282).SetToolTip(Me.txt_sollwert, "Sollwert")
        deu_tooltip(283).SetToolTip(Me.NumericUpDown1, "Sollwert")
        deu_tooltip(284).SetToolTip(Me.cmd_activate, "Sollwert aktivieren")
        deu_tooltip(285).SetToolTip(Me.cmd_deaktivieren, "Sollwert deaktivieren")
        deu_tooltip(286).SetToolTip(Me.txt_ist_pos, "Istposition [%]")
        deu_tooltip(287).SetToolTip(Me.Slider1, "Sollwert")
        deu_tooltip(288).SetToolTip(Me.slider_ist_pos, "Istposition [%]")
        deu_tooltip(289).SetToolTip(Me.cmd_bin_r, "binary_r")
        deu_tooltip(290).SetToolTip(Me.cmd_bin_stop, "binary_stop")
        deu_tooltip(291).SetToolTip(Me.cmd_bin_l, "binary_l")

        ' The test report fields and buttons take slots 292 to 304, the highest index given text
        ' in this method.
        deu_tooltip(292).SetToolTip(Me.txt_pp_betriebsauftrags_nummer, "Betriebsauftragsnummer")
        deu_tooltip(293).SetToolTip(Me.txt_pp_seriennummer, "Seriennummer")
        deu_tooltip(294).SetToolTip(Me.Check0, "Werkskalibrierung")
        deu_tooltip(295).SetToolTip(Me.txt_pp_stellkraft_zu, "Kraft_Zu")
        deu_tooltip(296).SetToolTip(Me.txt_pp_stellkraft_auf, "Kraft_Auf")
        deu_tooltip(297).SetToolTip(Me.Check1, "Handrad")
        deu_tooltip(298).SetToolTip(Me.txt_pp_failsafe_kraft, "Kraft_Failsafe")
        deu_tooltip(299).SetToolTip(Me.Check2, "Wirkrichtung")
        deu_tooltip(300).SetToolTip(Me.txt_pp_prüfer, "Prüfer")
        deu_tooltip(301).SetToolTip(Me.cmd_wert_zu_übernehmen, "Set Kraft_Zu")
        deu_tooltip(302).SetToolTip(Me.cmd_wert_auf_übernehmen, "Set_Kraft_Auf")
        deu_tooltip(303).SetToolTip(Me.cmd_wert_failsafe_übernehmen, "Set_Failsafe")
        deu_tooltip(304).SetToolTip(Me.cmd_protokoll_speichern, "Protokoll speichern")

        ' anz walks every slot of deu_tooltip, not just the ones filled above, so unused slots are
        ' switched to balloon style as well.
        Dim anz As Integer

        anz = 0

        ' Uses the same fixed bound 499 as the first loop, so deu_tooltip must hold 500 ToolTip
        ' objects that are not Nothing. IsBalloon is a property of the ToolTip object, so it
        ' applies to every control registered on that slot, even though it is set after the texts.
        While anz <= 499
            deu_tooltip(anz).IsBalloon = True
            anz = anz + 1
        End While

    End Sub

End Class
