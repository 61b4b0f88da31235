Partial Public Class MELRETIX

    'decimal text to decimal value conversion function
    'string in which the decimal separator is „.“
    Public Function XVal(ByVal S As String) As Double
        ' Val always reads a dot as the decimal point, whatever the culture, and stops at the
        ' first character it cannot read. The comma is turned into a dot first, so "12,5" gives
        ' 12.5, while "1.234,5" becomes "1.234.5" and gives 1.234.
        Return Val(Replace(S, ",", "."))
    End Function

#Region "Daten übertragen"
    ''' <summary>
    ''' This handler only validates and prepares; sending is left to Timer_Übertragen. It settles
    ''' the two torque boxes, opens MSCommPC when needed, fills the protocol order and serial boxes,
    ''' and clears the hold values whose torque limit changed, using two change flags that this
    ''' handler only ever resets.
    ''' </summary>
    Private Sub cmdübertragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdübertragen.Click

        ' The button is hidden on every click. Nothing in this handler shows it again.
        cmdindateischreiben.Visible = False
        ' buffer_pc is emptied on every click, before any input check.
        buffer_pc = ""

        ' This counts clicks. It is incremented before any check, so rejected input is counted
        ' too.
        write_to_actuator_push_counter += 1

        ' Below level 4 with a serial chosen, the label is replaced by the click count and the
        ' serial, e.g. "3 x an SN01 geschrieben". This text is German in either language.
        If sec_level <> 4 AndAlso cmb_seriennummer_liste.SelectedIndex <> -1 Then
            lbl_write_to_actuator.Text = write_to_actuator_push_counter & " x an " & cmb_seriennummer_liste.Items(cmb_seriennummer_liste.SelectedIndex) & " geschrieben" & Chr(13) & Chr(10)
        End If

        If sec_level <> 4 Then
            ' This appends to whatever the label already holds. The label is only replaced above
            ' when a serial number is selected.
            lbl_write_to_actuator.Text += Chr(13) + Chr(10) + "Daten wurden noch nicht in" + Chr(13) + Chr(10) + "Datei geschrieben"
        End If

        ' The serial number is only required below security level 4. At level 4 the torque values
        ' are processed with no selection.
        If sec_level <> 4 And cmb_seriennummer_liste.SelectedIndex = -1 Then
            ' language must be exactly "english" or "deutsch". Any other value shows no message at
            ' all, here and in the error branches below.
            If language = "english" Then
                ' With no serial below level 4, only this warning follows, and the torque boxes,
                ' port and timer are left as they are. The window is shown and brought forward
                ' before its text is set.
                Warnings.Show()
                Warnings.Focus()
                Warnings.lb_warnung.Text = "Please choose a serialnumber!"
            End If
            If language = "deutsch" Then
                Warnings.Show()
                Warnings.Focus()
                Warnings.lb_warnung.Text = "Bitte wähle eine Seriennummer!"
            End If
        Else
            ' An empty field falls back to the value shown in txt_drehmo_oben. The box is
            ' overwritten before validation, so the fallback is checked like typed input.
            If txtDrehmomentOben.Text = "" Then
                txtDrehmomentOben.Text = txt_drehmo_oben.Text
            End If
            If txtDrehmomentUnten.Text = "" Then
                txtDrehmomentUnten.Text = txt_drehmo_unten.Text
            End If

            ' Both boxes must pass. One non-numeric box rejects the click, and because neither box
            ' is cleared on rejection, the typed text stays for correction.
            If IsNumeric(txtDrehmomentOben.Text) And IsNumeric(txtDrehmomentUnten.Text) Then
                ' With late binding the text is converted to a number before the comparison, so
                ' this is numeric, not string order. IsNumeric has already passed, so the
                ' conversion cannot fail. For example "4050" passes and "4051" is rejected.
                If txtDrehmomentOben.Text < 4051 And txtDrehmomentUnten.Text < 4051 Then
                    ' Not binds looser than =, so this reads "port not open and the two port
                    ' numbers differ". If the torque meter port number equals the PC port number,
                    ' MSCommPC stays closed but the timer below is still started. The IsOpen test
                    ' matters because SerialPort.Open throws on a port that is already open.
                    If Not MSCommPC.IsOpen And Not Val(txt_com_torque_port.Text) = Val(txtPcPort.Text) Then
                        MSCommPC.Open()
                    End If
                    timer_übertragen_counter = 0
                    ' This handler never writes to the port itself. It only zeroes timer_übertragen_counter
                    ' and enables Timer_Übertragen.
                    Timer_Übertragen.Enabled = True
                Else
                    ' Inside this branch both values are numeric, so this test always holds. It
                    ' repeats the limit shown in the messages.
                    If txtDrehmomentOben.Text >= 4051 Or txtDrehmomentUnten.Text >= 4051 Then
                        If language = "english" Then
                            MessageBox.Show("Please type Torquevalues from 0 to 4050", "overflow-error")
                        End If
                        If language = "deutsch" Then
                            MessageBox.Show("Bitte Drehmomentwerte bis maximal 4050 eingeben", "Überlauffehler")
                        End If
                        Exit Sub
                    End If
                End If
            Else
                If language = "english" Then
                    ' Text such as "12a" lands here after IsNumeric fails.
                    MessageBox.Show("Please type only numbers", "Input-error")
                End If
                If language = "deutsch" Then
                    MessageBox.Show("Bitte nur Zahlen eingeben", "Eingabefehler")
                End If
                Exit Sub
            End If

            ' From here on everything runs only for accepted torque input; a rejected one leaves
            ' the hold values, the change flags and the serial list for the corrected retry.
            txtDrehmomentOben.BackColor = Color.White
            txtDrehmomentUnten.BackColor = Color.White
            ' The soft-switch box is whitened along with the torque boxes, although this handler
            ' does not check its value.
            comboxSoftwareSchalter.BackColor = Color.White

            ' The order number is copied as typed, without a check, also at level 4.
            txt_pp_betriebsauftrags_nummer.Text = txt_betriebsauftrags_nummer.Text
            ' The serial number that Timer_Übertragen sends: typed at level 4, else from the list.
            txt_pp_seriennummer.Text = If(sec_level = 4, txt_serialnumber.Text, cmb_seriennummer_liste.Text)

            ' The list stays disabled after the click. Nothing in this handler enables it again.
            cmb_seriennummer_liste.Enabled = False

            ' Which hold field is cleared depends on jp1. For a change to the upper torque, "SE"
            ' and "---" clear Hold-Min and "SR" clears Hold-Max; the lower torque does the
            ' reverse. Any other jp1 text clears nothing, but the flag is still reset.
            If drehmo_oben_changed = True Then

                ' Example: jp1 reads "SE" and only the upper limit changed. Then Hold-Min is
                ' emptied, last_min_hold becomes 0 and min_hold_new True, while Hold-Max keeps its
                ' text.
                If (jp1.Text = "SE") Then
                    txt_drehmo_min_hold.Text = ""
                    last_min_hold = 0
                    min_hold_new = True
                End If

                ' jp1 is matched exactly and case-sensitively in separate tests, so a text like
                ' "se" or "SE " clears no hold value.
                If (jp1.Text = "---") Then
                    txt_drehmo_min_hold.Text = ""
                    last_min_hold = 0
                    min_hold_new = True
                End If

                ' "SR" swaps the side: a change to the upper limit empties Hold-Max instead.
                If (jp1.Text = "SR") Then
                    txt_drehmo_max_hold.Text = ""
                    last_max_hold = 0
                    max_hold_new = True
                End If
                ' The flag is reset so the hold value is cleared once per change, not on every
                ' later click.
                drehmo_oben_changed = False
            End If

            ' This mirrors the upper-torque block with min and max swapped. Keep both blocks in
            ' step when a jp1 value is added.
            If drehmo_unten_changed = True Then

                ' When both flags are set, as after changing both limits, "SE" empties Hold-Min in
                ' the first block and Hold-Max here, so both hold values restart; "SR" and "---"
                ' do the same.
                If (jp1.Text = "SE") Then
                    txt_drehmo_max_hold.Text = ""
                    last_max_hold = 0
                    max_hold_new = True
                End If

                If (jp1.Text = "---") Then
                    txt_drehmo_max_hold.Text = ""
                    last_max_hold = 0
                    max_hold_new = True
                End If

                If (jp1.Text = "SR") Then
                    txt_drehmo_min_hold.Text = ""
                    last_min_hold = 0
                    min_hold_new = True
                End If
                drehmo_unten_changed = False
            End If

        End If

    End Sub

#End Region

#Region "Einstellungen"
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        ' set_english sets the same two check marks again at its end.
        EnglishToolStripMenuItem.Checked = True
        GermanToolStripMenuItem.Checked = False
        ' The language is set before set_english is called, so the literal used by the message
        ' branches is already switched.
        language = "english"

        ' Because language is already "english", load_csv_var_names at the end of set_english
        ' takes the English tooltips for the CSV names.
        set_english()

    End Sub

    Private Sub GermanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GermanToolStripMenuItem.Click
        EnglishToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = True
        ' Must stay "deutsch", because the message branches compare against that literal.
        language = "deutsch"

        ' set_german likewise builds the CSV names from the German tooltips only because language
        ' is already "deutsch" at this point.
        set_german()

    End Sub
#End Region

#Region "Sprache deutsch"

    ''' <summary>
    ''' This must set the same controls as set_english. A control left out of one method keeps the
    ''' text of the language shown before.
    ''' </summary>
    Private Sub set_german() 'deutsch

        'buttons
        cmd_auftrag_einlesen.Text = "suchen"
        ' The button texts must stay in step with set_english. Both methods cover cmd_set_flash0
        ' to 15 and cmd_set_regler0 to 11.
        cmdübertragen.Text = "schreibe an Antrieb"
        cmdindateischreiben.Text = "schreibe in Datei"
        cmdindateischreiben_customer.Text = "schreibe in Datei"
        cmd_set_flash0.Text = "setzen"
        cmd_set_flash1.Text = "setzen"
        cmd_set_flash2.Text = "setzen"
        cmd_set_flash3.Text = "setzen"
        cmd_set_flash4.Text = "setzen"
        cmd_set_flash5.Text = "setzen"
        cmd_set_flash6.Text = "setzen"
        cmd_set_flash7.Text = "setzen"
        cmd_set_flash8.Text = "setzen"
        cmd_set_flash9.Text = "setzen"
        cmd_set_flash10.Text = "setzen"
        cmd_set_flash11.Text = "setzen"
        cmd_set_flash12.Text = "setzen"
        cmd_set_flash13.Text = "setzen"
        ' cmd_set_flash14 is the only flash button with a text of its own; every other one reads
        ' setzen.
        cmd_set_flash14.Text = "Flash zurücksetzen"
        cmd_set_flash15.Text = "setzen"
        cmd_set_regler0.Text = "setzen"
        cmd_set_regler1.Text = "setzen"
        cmd_set_regler2.Text = "setzen"
        cmd_set_regler3.Text = "setzen"
        cmd_set_regler4.Text = "setzen"
        cmd_set_regler5.Text = "setzen"
        cmd_set_regler6.Text = "setzen"
        cmd_set_regler7.Text = "setzen"
        cmd_set_regler8.Text = "setzen"
        cmd_set_regler9.Text = "setzen"
        cmd_set_regler10.Text = "setzen"
        cmd_set_regler11.Text = "setzen"
        cmd_diagnose_init.Text = "Diagnose zurücksetzen"
        cmd_set_vk.Text = "setze Ventilkennlinie"
        cmd_set_vk_linear.Text = "lin"
        cmd_set_vk_log.Text = "log"
        cmd_lese_file.Text = "lese von csv-Datei"
        cmdschreibe_aus_csv.Text = "schreibe an Antrieb"
        cmd_activate.Text = "aktivieren"
        cmd_deaktivieren.Text = "deaktivieren"
        cmd_bin_r.Text = "binär_r"
        cmd_bin_stop.Text = "stop"
        cmd_bin_l.Text = "binär_l"
        cmd_wert_zu_übernehmen.Text = "setzen"
        cmd_wert_auf_übernehmen.Text = "setzen"
        cmd_wert_failsafe_übernehmen.Text = "setzen"
        cmd_protokoll_speichern.Text = "protokoll speichern"

        'tab_pages
        TabPage1.Text = "Parametereinstellungen"
        ' TabPage3 to TabPage5 get their text even while MELRETIX_Load has removed them from
        ' TabControl1, because a removed TabPage object keeps the text it is given.
        TabPage2.Text = "Diagnose"
        TabPage3.Text = "Ventilkennlinie"
        TabPage4.Text = "Datensatz"
        TabPage5.Text = "Flash Parameter"

        'toolstip
        COMToolStripMenuItem.Text = "PC-Portnummer"
        TorquemeterPortnumberToolStripMenuItem.Text = "Kraftmesser-Portnummer"
        ' The leading spaces push the entry to the right in the menu strip. Keep the same padding
        ' in both languages.
        menue.Text = "                                                           Info"
        PWToolStripMenuItem.Text = "Passwort"
        PrintToolStripMenuItem.Text = "Drucken"
        SettingsToolStripMenuItem.Text = "Einstellungen"
        LanguageToolStripMenuItem.Text = "Sprache"
        GermanToolStripMenuItem.Text = "deutsch"
        EnglishToolStripMenuItem.Text = "englisch"

        'Klappfenster
        fr_error.Text = "Fehler"
        fr_io.Text = "E/A"
        fr_variables.Text = "Variablen"
        fr_diagnose.Text = "Diagnose"
        fr_valvecurve.Text = "Ventilkennlinie"
        fr_dataset.Text = "Datensatz"
        fr_flash_parameter.Text = "Flash Parameter"
        fr_regler.Text = "Regelparameter"
        fr_control.Text = "Control"
        ' fr_flash carries the same title as fr_variables in both languages.
        fr_flash.Text = "Variablen"
        fr_protocol.Text = "Protokoll"

        'Fehler
        Label48.Text = "Überspannung"
        Label49.Text = "Unterspannung"
        Label50.Text = "CRC"
        Label51.Text = "Sollwert"
        Label52.Text = "Drehmoment"
        Label53.Text = "Temperatur"

        'Flash Variablen - deutsch
        Label87.Text = "Max-Werk (5400):"
        ' The figures in brackets are the same in both languages; keep them equal when either text
        ' changes.
        Label88.Text = "Min-Werk (600):"
        Label89.Text = "Firmware-Version:"
        Label90.Text = "Feder:"
        Label91.Text = "Richtung:"
        Label93.Text = "Motor:"
        Label94.Text = "Tempo:"
        Label148.Text = "Lötjumper:"
        Label126.Text = "Drehmo_Oben:"
        ' Hold-Min and Hold-Max are not translated, matching the fixed CSV names 115 and 116 in
        ' load_csv_var_names.
        Label125.Text = "Hold-Min:"
        Label127.Text = "Drehmo_Unten:"
        Label124.Text = "Hold-Max:"
        ' Label128 gets its text even though disable_all hides it at level 0.
        Label128.Text = "Betr.Auftr. Nr:"
        Label129.Text = "Serien-Nr.:"
        Label123.Text = "Platine:"
        Label130.Text = "Softschalter:"

        'Diagnose
        Label105.Text = "Kalibrier-Jumper"
        Label110.Text = "Binär_R"
        Label111.Text = "Binär_L"
        Label112.Text = "Taster_1"
        Label113.Text = "Taster_2"
        Label114.Text = "Handrad"
        Label115.Text = "Istposition"
        Label116.Text = "Istposition [%]"
        Label117.Text = "Poti_R1 [%]"
        Label118.Text = "Poti_R2 [%]"
        Label119.Text = "U [V]"
        Label120.Text = "V_Ref"
        Label121.Text = "Relais_K1"
        Label122.Text = "Relais_K2"

        '********************************************************************
        '*         Parametereinstellungen         *
        '********************************************************************
        Label32.Text = "Firmware"
        Label39.Text = "Seriennummer"
        Label34.Text = "Softschalter"
        Label35.Text = "Werk_Max"
        Label36.Text = "Werk_Min"
        Label37.Text = "Position_Max"
        Label38.Text = "Position_Min"
        lb1.Text = "Tempo"
        Label1.Text = "Pos_Max"
        Label2.Text = "Pos_Min"
        Label3.Text = "Temperatur [°C]"
        Label4.Text = "Motorstrom [mA]"
        Label5.Text = "Stromlimit [%]"
        Label6.Text = "Sollwert [%]"
        ' These two texts tell the custom path from the file server. fileserver reads the same in
        ' both languages.
        opt_speicherpfad0.Text = "benutzerdefiniert"
        opt_speicherpfad1.Text = "fileserver"

        '********************************************************************
        '*         Statistik (Diagnose)         *
        '********************************************************************
        Label28.Text = "Einschaltdauer [Tage]"
        Label26.Text = "Einschaltdauer [h:m]"
        Label29.Text = "Einschaltvorgänge [mal]"
        Label31.Text = "Power-On [mal]"

        '********************************************************************
        '*         Fehlersammler (Diagnose)         *
        '********************************************************************
        Label57.Text = "Überspannungs-Fehler"
        Label58.Text = "Unterspannungs-Fehler"
        Label59.Text = "CRC-Fehler"
        Label60.Text = "Sollwert-Fehler"
        Label61.Text = "Drehmoment-Fehler"
        Label62.Text = "Temperatur-Fehler"
        Label63.Text = "Kalibrierungen bestanden"
        Label64.Text = "Kalibrierungen fehlgeschlagen"

        '********************************************************************
        '*         Warnings  (Diagnose)       *
        '********************************************************************
        Label65.Text = "Handrad"
        Label66.Text = "Motor-Stop [sek]"

        '********************************************************************
        '*         Ventilspindel  (Diagnose)       *
        '********************************************************************

        Label67.Text = "Einschaltvorgänge-Manuell"
        Label68.Text = "Einschaltvorgänge-Binär"
        Label69.Text = "Einschaltvorgänge-Sollwert"
        Label70.Text = "Kalibrierungen"
        Label71.Text = "Geschwindigkeit geändert"
        Label72.Text = "Ventilspindel 100%"
        Label73.Text = "Ventilspindel 0%"

        '********************************************************************
        '*         Sonstiges          *
        '********************************************************************
        check_show_csv_settings.Text = "zeige csv-Datei"
        Label76.Text = "Position Ventilspindel"
        Label77.Text = "Position [%]"
        Label78.Text = "Einschaltdauer [%]"
        Label79.Text = "Einschaltvorgänge [%]"
        Label150.Text = "Reaktion"
        Label153.Text = "Ventilkennlinie"
        Label154.Text = "Sollwert [%]"  'sonstiges
        Label13.Text = "Ventilkennlinie benutzt"  'sonstiges

        '********************************************************************
        '*         Flash Parameter          *
        '********************************************************************
        Label74.Text = "DIP-Schalter 2.10"
        '********************************************************************
        '*         Datensatz          *
        '********************************************************************
        Label131.Text = "Max_Werk"
        Label132.Text = "Min_Werk"
        Label133.Text = "Max_Kunde"
        Label134.Text = "Min_Kunde"
        Label135.Text = "Drehmoment_Oben"
        Label136.Text = "Drehmoment_Unten"
        Label137.Text = "Seriennummer"
        Label138.Text = "Softschalter"

        '********************************************************************
        '*         PID-Coefficients          *
        '********************************************************************

        Label145.Text = "Platine"
        Label144.Text = "Seriennummer"
        Label142.Text = "Platine"
        Label143.Text = "Seriennummer"
        Label146.Text = "Datensatz csv"
        Label147.Text = "Platine"
        '********************************************************************
        '*         Regelparameter          *
        '********************************************************************
        Label155.Text = "kp_geschwindigkeit"
        Label156.Text = "ki_geschwindigkeit"
        Label157.Text = "kp_lage (Hub)"
        Label158.Text = "ki_lage"
        Label159.Text = "kd_lage"
        Label160.Text = "kp_geschw._vort."
        Label162.Text = "ki_geschw._vort."
        Label163.Text = "kp_lage_vorteiler"
        Label164.Text = "ki_lage_vorteiler"
        Label165.Text = "kd_lage_vorteiler"
        Label161.Text = "geschw._integ._max"
        Label166.Text = "lage_integral_max"

        '********************************************************************
        '*         Control           *
        '********************************************************************
        Label7.Text = "Sollwert_Roh"
        Label8.Text = "Sollwert_0-1000"
        Label9.Text = "Sollwert_korrigiert"
        Label10.Text = "Sollwert_skaliert"
        Label11.Text = "Sollwert_nach_kl"
        Label12.Text = "PWM_Aus_0-1200"
        Label149.Text = "PWM_korrigiert"

        '********************************************************************
        '*         Variables           *
        '********************************************************************
        Label33.Text = "Lötjumper"
        Label106.Text = "LJ1"
        Label107.Text = "LJ2"
        Label108.Text = "LJ3"
        Label109.Text = "LJ4"
        Label14.Text = "PWM"
        Label40.Text = "Drehmo_Oben"
        Label41.Text = "Drehmo_Unten"
        Label42.Text = "Überhöhungswert"
        Label43.Text = "Überhöhungszeit"
        Label44.Text = "Sollwert_Gain"
        Label45.Text = "Sollwert_Offset"
        Label46.Text = "Istwert_Gain"
        Label47.Text = "Istwert_Offset"

        '********************************************************************
        '*         Protokoll          *
        '********************************************************************
        Label169.Text = "Betriebsauftragsnummer:"
        Label170.Text = "Seriennummer:"
        Label171.Text = "Werkskalibrierung:"
        Label172.Text = "Stellkraft ausfahrend (ZU) (Nur MELRETIX-M) [kN]:"
        Label173.Text = "Stellkraft einfahrend (AUF) [kN]:"
        Label174.Text = "Handrad (nur MELRETIX-M):"
        Label175.Text = "Failsafe (nur MELRETIX) [kN]:"
        Label176.Text = "Wirkrichtung:"
        Label177.Text = "Prüfer:"
        ' lbl_zeige_info0 to 4 name the five leading CSV cells in the order datensatz_anhaengen
        ' writes them: Datum, Zeit, Platine, Benutzer, Domäne, the same words as its German
        ' header.
        lbl_zeige_info0.Text = "Datum:"
        lbl_zeige_info1.Text = "Zeit:"
        lbl_zeige_info2.Text = "Platine:"
        lbl_zeige_info3.Text = "Benutzer:"
        lbl_zeige_info4.Text = "Domäne:"

        '********************************************************************
        '*         Passwort          *
        '********************************************************************
        PW.Text = "Passwort"
        ' The password and settings windows take their texts from here, so a language switch
        ' reaches them too.
        PW.Label1.Text = "Passwort:"
        PW.Label2.Text = "Sicherheitsstufe:"

        '********************************************************************
        '*         Settings          *
        '********************************************************************
        Settings.cmd_save_pc_com.Text = "speichern"
        ' After these texts, the German tooltips are filled and only then does load_csv_var_names
        ' run, because the CSV names are read from those tooltips and would otherwise come from
        ' the previous language or fall back to box names.
        Settings.cmd_close.Text = "schließen"

        '********************************************************************
        '*         ToolTips          *
        '********************************************************************

        set_german_tooltips()

        '********************************************************************
        '*         csv-names          *
        '********************************************************************
        load_csv_var_names()

        ' The check marks are set here as well, so a direct call to set_german without the menu
        ' click keeps the menu in step.
        EnglishToolStripMenuItem.Checked = False
        GermanToolStripMenuItem.Checked = True

    End Sub
#End Region

#Region "Sprache englisch"

    ''' <summary>
    ''' This must set the same controls as set_german. A control left out of one method keeps the
    ''' text of the language shown before.
    ''' </summary>
    Private Sub set_english() 'english

        '********************************************************************
        '*         buttons          *
        '********************************************************************

        cmd_auftrag_einlesen.Text = "search"
        cmdübertragen.Text = "write to actuator"
        cmdindateischreiben.Text = "write to file"
        cmdindateischreiben_customer.Text = "write to file"
        cmd_set_flash0.Text = "set"
        cmd_set_flash1.Text = "set"
        cmd_set_flash2.Text = "set"
        cmd_set_flash3.Text = "set"
        cmd_set_flash4.Text = "set"
        cmd_set_flash5.Text = "set"
        cmd_set_flash6.Text = "set"
        cmd_set_flash7.Text = "set"
        cmd_set_flash8.Text = "set"
        cmd_set_flash9.Text = "set"
        cmd_set_flash10.Text = "set"
        cmd_set_flash11.Text = "set"
        cmd_set_flash12.Text = "set"
        cmd_set_flash13.Text = "set"
        ' As in German, cmd_set_flash14 is the only flash button with its own text.
        cmd_set_flash14.Text = "initialize flash"
        cmd_set_flash15.Text = "set"
        cmd_set_regler0.Text = "set"
        cmd_set_regler1.Text = "set"
        cmd_set_regler2.Text = "set"
        cmd_set_regler3.Text = "set"
        cmd_set_regler4.Text = "set"
        cmd_set_regler5.Text = "set"
        cmd_set_regler6.Text = "set"
        cmd_set_regler7.Text = "set"
        cmd_set_regler8.Text = "set"
        cmd_set_regler9.Text = "set"
        cmd_set_regler10.Text = "set"
        cmd_set_regler11.Text = "set"

        cmd_diagnose_init.Text = "init diagnose"
        cmd_set_vk.Text = "set valvecurve"
        cmd_set_vk_linear.Text = "lin"
        cmd_set_vk_log.Text = "log"
        cmd_lese_file.Text = "read from csv-file"
        cmdschreibe_aus_csv.Text = "write to actuator"
        cmd_activate.Text = "Activate"
        cmd_deaktivieren.Text = "Deactivate"
        cmd_bin_r.Text = "binary_r"
        cmd_bin_stop.Text = "stop"
        cmd_bin_l.Text = "binary_l"
        cmd_wert_zu_übernehmen.Text = "set"
        cmd_wert_auf_übernehmen.Text = "set"
        cmd_wert_failsafe_übernehmen.Text = "set"
        ' The same buttons as in set_german end here; a button missing from either list keeps the
        ' other language's text.
        cmd_protokoll_speichern.Text = "save protocoll"

        '********************************************************************
        '*         tab_pages          *
        '********************************************************************
        TabPage1.Text = "parameter settings"
        ' As in set_german, the removed pages 3 to 5 are renamed too.
        TabPage2.Text = "diagnose"
        TabPage3.Text = "valvecurve"
        TabPage4.Text = "dataset"
        TabPage5.Text = "flash parameter"

        '********************************************************************
        '*         toolstip          *
        '********************************************************************
        COMToolStripMenuItem.Text = "pc-portnumber"
        TorquemeterPortnumberToolStripMenuItem.Text = "torquemeter-portnumber"
        ' Same leading spaces as the German entry; only the case of info differs.
        menue.Text = "                                                           info"
        PWToolStripMenuItem.Text = "password"
        PrintToolStripMenuItem.Text = "print"
        SettingsToolStripMenuItem.Text = "settings"
        LanguageToolStripMenuItem.Text = "language"
        GermanToolStripMenuItem.Text = "german"
        EnglishToolStripMenuItem.Text = "english"

        'Klappfenster
        fr_error.Text = "error"
        fr_io.Text = "i/o"
        fr_variables.Text = "variables"
        fr_diagnose.Text = "diagnose"
        fr_valvecurve.Text = "valvecurve"
        fr_dataset.Text = "dataset"
        fr_flash_parameter.Text = "flash parameter"
        fr_regler.Text = "controlparameter"
        fr_control.Text = "control"
        ' Same title as fr_variables, as in German.
        fr_flash.Text = "variables"
        fr_protocol.Text = "protocol"

        '********************************************************************
        '*         Fehler           *
        '********************************************************************
        Label48.Text = "overvoltage"
        Label49.Text = "undervoltage"
        Label50.Text = "crc"
        Label51.Text = "setvalue"
        Label52.Text = "torque"
        Label53.Text = "temperature"

        '********************************************************************
        '*         Flash Variablen           *
        '********************************************************************
        Label87.Text = "Max-Factory (5400):"
        Label88.Text = "Min-Factory (600):"
        Label89.Text = "Firmware-Version:"
        Label90.Text = "Spring:"
        Label91.Text = "Direction:"
        Label93.Text = "Motor:"
        Label94.Text = "Speed:"
        Label148.Text = "Solder_Jumper:"
        Label126.Text = "Torque_Top:"
        ' The hold labels match the untranslated CSV names 115 and 116.
        Label125.Text = "Hold-Min:"
        Label127.Text = "Torque_Bottom:"
        Label124.Text = "Hold-Max:"
        Label128.Text = "Business order:"
        Label129.Text = "Serialnumber"
        Label123.Text = "Board:"
        Label130.Text = "Softswitch:"

        '********************************************************************
        '*         Diagnose         *
        '********************************************************************
        Label105.Text = "Calibration-Jumper"
        Label110.Text = "Binary_R"
        Label111.Text = "Binary_L"
        Label112.Text = "Button_1"
        Label113.Text = "Button_2"
        Label114.Text = "Handwheel"
        Label115.Text = "Actual Position"
        Label116.Text = "Actual Position [%]"
        Label117.Text = "Poti_R1 [%]"
        Label118.Text = "Poti_R2 [%]"
        Label119.Text = "U [V]"
        Label120.Text = "V_Ref"
        Label121.Text = "Relay_K1"
        Label122.Text = "Relay_K2"

        '********************************************************************
        '*         Parametereinstellungen         *
        '********************************************************************
        Label32.Text = "Firmware"
        Label39.Text = "Serialnumber"
        Label34.Text = "Soft-Switch"
        Label35.Text = "Factory_Max"
        Label36.Text = "Factory_Min"
        Label37.Text = "Position_Max"
        Label38.Text = "Position_Min"
        lb1.Text = "Speed"
        Label1.Text = "Pos_Max"
        Label2.Text = "Pos_Min"
        Label3.Text = "Temperature [°C]"
        Label4.Text = "Motorcurrent [mA]"
        Label5.Text = "Currentlimit [%]"
        Label6.Text = "Setvalue [%]"
        ' The counterpart of benutzerdefiniert; fileserver stays the same in both languages.
        opt_speicherpfad0.Text = "custom"
        opt_speicherpfad1.Text = "fileserver"

        '********************************************************************
        '*         Statistik (Diagnose)         *
        '********************************************************************
        Label28.Text = "Operating time [days]"
        Label26.Text = "Operating time [h:m]"
        Label29.Text = "Starts [times]"
        Label31.Text = "Power-On [times]"

        '********************************************************************
        '*         Fehlersammler (Diagnose)         *
        '********************************************************************
        Label57.Text = "Over-Voltage-Error"
        Label58.Text = "Under-Voltage-Error"
        Label59.Text = "CRC-Error"
        Label60.Text = "Setvalue-Error"
        Label61.Text = "Torque-Error"
        Label62.Text = "Temp.-Error"
        Label63.Text = "Calibration passed"
        Label64.Text = "Calibration failed"

        '********************************************************************
        '*         Warnings  (Diagnose)       *
        '********************************************************************
        Label65.Text = "Handwheel"
        Label66.Text = "Motor-Stop [sec]"

        '********************************************************************
        '*         Ventilspindel  (Diagnose)       *
        '********************************************************************

        Label67.Text = "Starts-Manual"
        Label68.Text = "Starts-Binary"
        Label69.Text = "Starts-Setvalue"
        Label70.Text = "Calibrations"
        Label71.Text = "Control speed"
        Label72.Text = "Valve stem 100%"
        Label73.Text = "Valve stem 0%"

        '********************************************************************
        '*         Sonstiges          *
        '********************************************************************
        check_show_csv_settings.Text = "show csv file"
        ' check_show_csv_settings above is the show box that lese_csv unchecks when it finds no
        ' dataset.
        Label76.Text = "position valve stem"
        Label77.Text = "position [%]"
        Label78.Text = "Operating time [%]"
        Label79.Text = "Starts [%]"
        Label150.Text = "reaction"
        Label153.Text = "valvecurve"
        Label154.Text = "setvalue [%]"  'sonstiges
        Label13.Text = "valvecurve used"  'sonstiges

        '********************************************************************
        '*         Flash Parameter          *
        '********************************************************************
        Label74.Text = "DIP-Switch 2.10"
        '********************************************************************
        '*         Datensatz          *
        '********************************************************************
        Label131.Text = "max_factory"
        Label132.Text = "min_factory"
        Label133.Text = "max_customer"
        Label134.Text = "min_customer"
        Label135.Text = "torque_top"
        Label136.Text = "torque_bottom"
        Label137.Text = "serialnumber"
        Label138.Text = "softswitch"

        '********************************************************************
        '*         PID-Coefficients          *
        '********************************************************************
        Label145.Text = "board"
        Label144.Text = "serialnumber"

        Label142.Text = "board"
        Label143.Text = "serialnumber"
        Label146.Text = "dataset csv"
        Label147.Text = "board"
        '********************************************************************
        '*         Regelparameter          *
        '********************************************************************
        Label155.Text = "kp_speed"
        Label156.Text = "ki_speed"
        Label157.Text = "kp_position (Stroke)"
        Label158.Text = "ki_position"
        Label159.Text = "kd_position"
        Label160.Text = "kp_speed_prescaler"
        Label162.Text = "ki_speed_prescaler"
        Label163.Text = "kp_pos._prescaler"
        Label164.Text = "ki_pos._prescaler"
        Label165.Text = "kd_pos._prescaler"
        Label161.Text = "speed_integral_max"
        Label166.Text = "position_integr._max"

        '********************************************************************
        '*         Control           *
        '********************************************************************
        Label7.Text = "Setvalue_Raw"
        Label8.Text = "Setvalue_0-1000"
        Label9.Text = "Setvalue_corrected"
        Label10.Text = "Setvalue_scaled"
        Label11.Text = "Setvalue_after_vc"
        Label12.Text = "PWM_Out_0-1200"
        Label149.Text = "PWM_corrected"

        '********************************************************************
        '*         Variables           *
        '********************************************************************
        Label33.Text = "Solder_Jumper"
        Label106.Text = "LJ1"
        Label107.Text = "LJ2"
        Label108.Text = "LJ3"
        Label109.Text = "LJ4"
        Label14.Text = "PWM"
        Label40.Text = "Torque_Top"
        Label41.Text = "Torque_Bottom"
        Label42.Text = "Increase_value"
        Label43.Text = "Increase_time"
        Label44.Text = "Setvalue_Gain"
        Label45.Text = "Setvalue_Offset"
        Label46.Text = "Act._Val._Gain"
        Label47.Text = "Act._Val._Offset"

        '********************************************************************
        '*         Protokoll          *
        '********************************************************************
        Label169.Text = "Business order:"
        Label170.Text = "Serialnumber:"
        Label171.Text = "Factory-Setup:"
        Label172.Text = "Force spindle extended (close) (only MELRETIX-M) [kN]:"
        Label173.Text = "Force spindle retracted (open) [kN]:"
        Label174.Text = "Handwheel (only MELRETIX-M):"
        Label175.Text = "Failsafe (only MELRETIX) [kN]:"
        Label176.Text = "Direction:"
        Label177.Text = "validator:"
        ' Date, Time, Board, User and Domain match the English header cells of datensatz_anhaengen
        ' one for one.
        lbl_zeige_info0.Text = "Date:"
        lbl_zeige_info1.Text = "Time:"
        lbl_zeige_info2.Text = "Board:"
        lbl_zeige_info3.Text = "User:"
        lbl_zeige_info4.Text = "Domain:"

        '********************************************************************
        '*         Passwort          *
        '********************************************************************
        PW.Text = "Password"
        PW.Label1.Text = "Password:"
        PW.Label2.Text = "Securitylevel:"

        '********************************************************************
        '*         Settings          *
        '********************************************************************
        Settings.cmd_save_pc_com.Text = "save"
        ' As in set_german, the English tooltips are filled after these texts and
        ' load_csv_var_names follows, so the CSV header names switch with the language.
        Settings.cmd_close.Text = "close"

        '********************************************************************
        '*         ToolTips          *
        '********************************************************************

        set_english_tooltips()


        '********************************************************************
        '*         csv-names          *
        '********************************************************************
        load_csv_var_names()

        ' The check marks are set here as well, so a direct call to set_english without the menu
        ' click keeps the menu in step.
        EnglishToolStripMenuItem.Checked = True
        GermanToolStripMenuItem.Checked = False

    End Sub
#End Region

End Class
