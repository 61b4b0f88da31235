Partial Public Class MELRETIX

#Region "Start"

    ''' <summary>
    ''' Start-up runs in a fixed order. The field boxes and the 500 tooltip pairs are built first,
    ''' because set_german and set_english end in load_csv_var_names, which reads txt_rx(0 to 114)
    ''' and scans hinweise(0 to 499). Only then are the settings read and a language applied, and
    ''' the form is locked to level 0 last.
    ''' </summary>
    Private Sub MELRETIX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' txt_rx(i) shows field i+1 of a frame
        txt_rx = New TextBox() { _
            rx0, rx1, rx2, rx3, rx4, rx5, rx6, rx7, rx8, rx9, rx10, rx11, rx12, rx13, rx14, rx15, _
            rx16, rx17, rx18, rx19, rx20, rx21, rx22, rx23, rx24, rx25, rx26, rx27, rx28, rx29, rx30, rx31, _
            rx32, rx33, rx34, rx35, rx36, rx37, rx38, rx39, rx40, rx41, rx42, rx43, rx44, rx45, rx46, rx47, _
            rx48, rx49, rx50, rx51, rx52, rx53, rx54, rx55, rx56, rx57, rx58, rx59, rx60, rx61, rx62, rx63, _
            rx64, rx65, rx66, rx67, rx68, rx69, rx70, rx71, rx72, rx73, rx74, rx75, rx76, rx77, rx78, rx79, _
            rx80, rx81, rx82, rx83, rx84, rx85, rx86, rx87, rx88, rx89, rx90, rx91, rx92, rx93, rx94, rx95, _
            rx96, rx97, rx98, rx99, rx100, rx101, rx102, rx103, rx104, rx105, rx106, rx107, rx108, rx109, rx110, rx111, _
            rx112, rx113, rx114, rx115, rx116, rx117, rx118, rx119, rx120, rx121, rx122, rx123, rx124, rx125, rx126}
        ' UBound gives the highest index, not the count: rx0 to rx126 are 127 boxes, so
        ' variablen_anzahl is 126.
        variablen_anzahl = UBound(txt_rx)

        ' ReDim with 499 makes 500 entries, indices 0 to 499, the same range load_csv_var_names
        ' scans. Every slot needs a ToolTip, since that scan calls GetToolTip on each one.
        ReDim deu_tooltip(499)
        ReDim eng_tooltip(499)
        For i = 0 To 499
            deu_tooltip(i) = New ToolTip
            eng_tooltip(i) = New ToolTip
        Next i
        ReDim CSVEmpfangsVariablen(8)
        ' This is an empty array rather than Nothing, so UBound(rx_values) gives -1 and a For loop
        ' up to it runs zero times.
        rx_values = New String() {}
        com_enable = True
        SerialPortEvents.Watch(MSCommPC)

        ' Einstellungen lesen, die MELRETIX_FormClosing gespeichert hat
        txtPcPort.Text = My.Settings.DefaultPort
        ' Val reads leading digits and gives 0 for empty or non-numeric text, so a missing setting
        ' yields port number 0 while the text box keeps the raw setting.
        DefaultPort = Val(My.Settings.DefaultPort)
        ' The name is built from the box text, so a setting of "3" gives "COM3". The port is only
        ' named here, not opened.
        MSCommPC.PortName = "COM" & txtPcPort.Text
        txt_com_torque_port.Text = My.Settings.DefaultPortTorque
        DefaultPort_Torque = Val(My.Settings.DefaultPortTorque)
        speicherpfad = My.Settings.Speicherpfad
        speicherpfad_vorlage_prüfprotokoll = My.Settings.SpeicherpfadVorlagePruefprotokoll
        speicherpfad_ziel_prüfprotokoll = My.Settings.Speicherpfad_Ziel_Pruefprotokoll

        language = My.Settings.Language
        ' Only the exact text "deutsch" selects German. Any other stored value, including an empty
        ' one, falls through to English and is rewritten as "english", so the branches that test
        ' for one of the two literals find a match.
        If language = "deutsch" Then
            set_german()
        Else
            language = "english"
            set_english()
        End If

        ' The path option is set only when FileDestination.info exists. A ReadCustom result of 1
        ' selects the custom path and any other result the file server; without the file both
        ' options keep their designer state.
        If IO.File.Exists(AppPath() + "\FileDestination.info") Then
            If ReadCustom(AppPath() + "\FileDestination.info") = 1 Then
                opt_speicherpfad0.Checked = True
            Else
                opt_speicherpfad1.Checked = True
            End If
        End If
        CustomFileWriteAllowed = 1

        ' Buttonsperre wenn nicht angemeldet: level 0 until a password is entered
        disable_all()
        TabControl1.TabPages.Remove(TabPage3)
        TabControl1.TabPages.Remove(TabPage4)
        TabControl1.TabPages.Remove(TabPage5)
        ' The password dialog is requested where the service window is the program's main window, not in the test station.
        pw_show = Not My.Application.CommandLineArgs.Contains("Pruefung")

        Timer_Prüfprotokoll.Enabled = True
    End Sub

#End Region

#Region "Zugriffsebenen"

    ''' <summary>
    ''' Locks every operator control and hides those that only levels 3 and 4 show.
    ''' </summary>
    Private Sub disable_all()
        cmdübertragen.Enabled = False
        cmdindateischreiben.Enabled = False
        cmdindateischreiben_customer.Enabled = False
        cmd_auftrag_einlesen.Enabled = False
        cmb_seriennummer_liste.Enabled = False
        txt_betriebsauftrags_nummer.Enabled = False
        opt_speicherpfad0.Enabled = False
        opt_speicherpfad1.Enabled = False
        txt_speicherpfad_in_datei_schreiben.Enabled = False
        txtDrehmomentOben.Enabled = False
        txtDrehmomentUnten.Enabled = False
        comboxSoftwareSchalter.Enabled = False
        check_show_csv_settings.Enabled = False
        cmd_diagnose_init.Enabled = False
        cmd_lese_file.Enabled = False
        cmdschreibe_aus_csv.Enabled = False
        ' The valve-curve buttons and points are locked through the same helper that lese_csv
        ' calls in show mode.
        disable_valvecurve()
        fr_flash_parameter.Enabled = False
        cmd_set_flash0.Enabled = False
        cmd_set_flash1.Enabled = False
        cmd_set_flash2.Enabled = False
        cmd_set_flash3.Enabled = False
        cmd_set_flash4.Enabled = False
        cmd_set_flash5.Enabled = False

        ' The enable methods in this file only set Enabled, never Visible. So the order-number
        ' row, the serial list, both write buttons and the flash frame stay hidden after any of
        ' them runs.
        Label128.Visible = False
        txt_betriebsauftrags_nummer.Visible = False
        cmd_auftrag_einlesen.Visible = False
        cmb_seriennummer_liste.Visible = False
        cmdübertragen.Visible = False
        cmdindateischreiben.Visible = False
        fr_flash_parameter.Visible = False
    End Sub

    ''' <summary>
    ''' What levels 1 and 2 have in common: the customer file button, the custom path and show mode.
    ''' </summary>
    Private Sub enable_sec_1()
        cmdindateischreiben_customer.Enabled = True
        opt_speicherpfad0.Enabled = True
        ' Checking the custom option here overrides any choice read from FileDestination.info.
        ' Because opt_speicherpfad1 stays disabled, the file-server option cannot be chosen at
        ' levels 1 and 2.
        opt_speicherpfad0.Checked = True
        txt_speicherpfad_in_datei_schreiben.Enabled = True
        check_show_csv_settings.Enabled = True
    End Sub

    Private Sub enable_level_1()
        ' Level 1 adds nothing to the common part.
        enable_sec_1()
    End Sub

    ''' <summary>
    ''' Level 1 plus reading a dataset file and the valve curve points.
    ''' </summary>
    Private Sub enable_level_2()
        enable_sec_1()
        cmd_lese_file.Enabled = True
        ' Only the eleven point boxes are unlocked; cmd_set_vk and the lin and log buttons stay
        ' locked at level 2.
        vk_set0.Enabled = True
        vk_set1.Enabled = True
        vk_set2.Enabled = True
        vk_set3.Enabled = True
        vk_set4.Enabled = True
        vk_set5.Enabled = True
        vk_set6.Enabled = True
        vk_set7.Enabled = True
        vk_set8.Enabled = True
        vk_set9.Enabled = True
        vk_set10.Enabled = True
    End Sub

    Private Sub enable_all()
        ' Unlocks the operator controls and all sixteen flash buttons, 0 to 15, and makes the
        ' tester box editable; visibility is left as it is.
        cmdübertragen.Enabled = True
        cmdindateischreiben.Enabled = True
        cmdindateischreiben_customer.Enabled = True
        cmd_auftrag_einlesen.Enabled = True
        cmb_seriennummer_liste.Enabled = True
        txt_betriebsauftrags_nummer.Enabled = True
        opt_speicherpfad0.Enabled = True
        opt_speicherpfad1.Enabled = True
        txt_speicherpfad_in_datei_schreiben.Enabled = True
        txtDrehmomentOben.Enabled = True
        txtDrehmomentUnten.Enabled = True
        comboxSoftwareSchalter.Enabled = True
        check_show_csv_settings.Enabled = True
        cmd_diagnose_init.Enabled = True
        cmd_lese_file.Enabled = True
        cmd_set_vk.Enabled = True
        cmd_set_vk_linear.Enabled = True
        cmd_set_vk_log.Enabled = True
        vk_set0.Enabled = True
        vk_set1.Enabled = True
        vk_set2.Enabled = True
        vk_set3.Enabled = True
        vk_set4.Enabled = True
        vk_set5.Enabled = True
        vk_set6.Enabled = True
        vk_set7.Enabled = True
        vk_set8.Enabled = True
        vk_set9.Enabled = True
        vk_set10.Enabled = True
        fr_flash_parameter.Enabled = True
        cmd_set_flash0.Enabled = True
        cmd_set_flash1.Enabled = True
        cmd_set_flash2.Enabled = True
        cmd_set_flash3.Enabled = True
        cmd_set_flash4.Enabled = True
        cmd_set_flash5.Enabled = True
        cmd_set_flash6.Enabled = True
        cmd_set_flash7.Enabled = True
        cmd_set_flash8.Enabled = True
        cmd_set_flash9.Enabled = True
        cmd_set_flash10.Enabled = True
        cmd_set_flash11.Enabled = True
        cmd_set_flash12.Enabled = True
        cmd_set_flash13.Enabled = True
        cmd_set_flash14.Enabled = True
        cmd_set_flash15.Enabled = True
        ' The tester box needs three changes to become editable: Enabled, ReadOnly off and a white
        ' background.
        txt_pp_prüfer.Enabled = True
        txt_pp_prüfer.ReadOnly = False
        txt_pp_prüfer.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The valve curve cannot be written (show mode, or DIP 2.10 off).
    ''' </summary>
    Private Sub disable_valvecurve()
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
    End Sub

#End Region

#Region "csv"

    ''' <summary>
    ''' The name of each value is the hint of its field in the current language; 115 and 116 are the
    ''' hold values.
    ''' </summary>
    Private Sub load_csv_var_names()
        Dim i As Integer
        Dim k As Integer
        ' The tooltip array of the current language is chosen. Its hints must already be filled,
        ' which is why set_german and set_english call their tooltip method before this one.
        Dim hinweise As ToolTip() = eng_tooltip
        If language = "deutsch" Then hinweise = deu_tooltip

        ' There are 117 names: 0 to 114 for the field boxes, and 115 and 116 for the two hold
        ' values.
        ReDim CSV_Var_Name(116)
        ' Only rx0 to rx114 get names; boxes 115 to 126 are not part of the CSV layout.
        For i = 0 To 114
            ' The box name, such as "rx7", is the fallback when no tooltip holds text for that
            ' box.
            CSV_Var_Name(i) = txt_rx(i).Name
            For k = 0 To 499
                ' The first tooltip in index order with non-empty text wins. Semicolons become
                ' commas because ";" separates the columns; a hint like "a;b" would otherwise add
                ' a header cell and shift every later one.
                If hinweise(k).GetToolTip(txt_rx(i)) <> "" Then
                    CSV_Var_Name(i) = Replace(hinweise(k).GetToolTip(txt_rx(i)), ";", ",")
                    Exit For
                End If
            Next k
        Next i
        CSV_Var_Name(115) = "Hold-Min"
        CSV_Var_Name(116) = "Hold-Max"
    End Sub

    ''' <summary>
    ''' Appends one dataset to the file: a header row (cell 0 "Date"/"Datum"), then one row with date,
    ''' time, board, user, domain, txt_rx(0 to 114) in columns 5 to 119 and the hold values.
    ''' </summary>
    Private Sub datensatz_anhaengen(datei As String)
        Dim i As Integer
        Dim kopf As String
        Dim zeile As String

        ' lese_csv finds header lines by the text "Dat", which both "Date" and "Datum" contain.
        If language = "deutsch" Then
            kopf = "Datum;Zeit;Platine;Benutzer;Domäne"
        Else
            kopf = "Date;Time;Board;User;Domain"
        End If
        ' Date and time come from two separate calls to Now, formatted dd.MM.yyyy and HH:mm:ss.
        ' They are followed by the board label and the Windows user and domain from the
        ' environment.
        zeile = Format(Now, "dd.MM.yyyy") & ";" & Format(Now, "HH:mm:ss") & ";" & lb_board.Text & ";" & Environ("USERNAME") & ";" & Environ("USERDOMAIN")
        ' Header and row grow in the same loop, so column i+5 of both belongs to txt_rx(i). For
        ' example, txt_rx(45), the serial, lands in column 50, where lese_csv reads it back.
        For i = 0 To 114
            kopf = kopf & ";" & CSV_Var_Name(i)
            ' Spaces are removed from each value, so "1 200" is written as 1200.
            zeile = zeile & ";" & Replace(txt_rx(i).Text, " ", "")
        Next i
        kopf = kopf & ";" & CSV_Var_Name(115) & ";" & CSV_Var_Name(116)
        ' A full row has 5 + 115 + 2 = 122 cells.
        zeile = zeile & ";" & txt_drehmo_min_hold.Text & ";" & txt_drehmo_max_hold.Text

        ' The header goes out again with every row, so a file written several times holds several
        ' header and row pairs; lese_csv shows the last pair.
        FileAppend(datei, kopf & vbCrLf & zeile)
    End Sub

    ''' <summary>
    ''' Writes the dataset to &lt;serial&gt;.csv in the folder of the path box (a folder is asked for
    ''' when it is empty). Without a dataset yet, or while the file cannot be written, it tries again
    ''' through Timer_warte_mit_speichern.
    ''' </summary>
    Private Sub write_to_file()
        Dim pfad As String = txt_speicherpfad_in_datei_schreiben.Text

        ' With an empty path box a folder is asked for. On cancel the method returns without
        ' writing and without the retry timer. A chosen folder is stored in the box, so the next
        ' call writes there without asking.
        If pfad = "" Then
            If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            speicherpfad_gewaehlt = FolderBrowserDialog1.SelectedPath
            txt_speicherpfad_in_datei_schreiben.Text = speicherpfad_gewaehlt
            pfad = speicherpfad_gewaehlt
        End If

        ' The serial names the file once spaces are removed, so "SN 01" gives SN01.csv.
        SerNummerCSV = Replace(txt_rx(45).Text, " ", "")
        Try
            ' An empty serial is thrown as IOException so that it takes the same retry path as an
            ' unwritable file, for example before any frame has filled txt_rx(45).
            If SerNummerCSV = "" Then Throw New IO.IOException()
            datensatz_anhaengen(IO.Path.Combine(pfad, SerNummerCSV & ".csv"))
        Catch ex As IO.IOException
            ' Only IOException and its subclasses reach this branch. Each writer has its own
            ' pending flag, because zwischenspeichern enables the same timer.
            gewartet_mit_speichern = 1
            Timer_warte_mit_speichern.Enabled = True
            Exit Sub
        End Try
        gewartet_mit_speichern = 0

        If language = "english" Then lbl_write_to_file.Text = "data written to file:" & vbCrLf & SerNummerCSV & ".csv"
        If language = "deutsch" Then lbl_write_to_file.Text = "Daten wurden in Datei geschrieben:" & vbCrLf & SerNummerCSV & ".csv"
    End Sub

    ''' <summary>
    ''' After a power-on the current values are kept beside the program in
    ''' &lt;serial&gt;_zwischengespeichert.csv, in the layout of write_to_file.
    ''' </summary>
    Private Sub zwischenspeichern()
        ' Same serial rule as write_to_file, but the file always lies beside the program and no
        ' folder is asked for: serial SN01 gives SN01_zwischengespeichert.csv.
        Dim seriennummer As String = Replace(txt_rx(45).Text, " ", "")
        Try
            If seriennummer = "" Then Throw New IO.IOException()
            datensatz_anhaengen(AppPath() + "\" + seriennummer + "_zwischengespeichert.csv")
        Catch ex As IO.IOException
            gewartet_mit_zwischenspeichern = 1
            Timer_warte_mit_speichern.Enabled = True
            Exit Sub
        End Try
        gewartet_mit_zwischenspeichern = 0
    End Sub

    ''' <summary>
    ''' Show mode: the latest dataset of a chosen file is shown in the fields, pictures and charts.
    ''' </summary>
    Private Sub lese_csv()
        Dim i As Integer
        Dim letzte As Integer = -1

        ' Clearing FileName keeps the dialog from proposing the file chosen last time.
        OpenFileDialog1.Filter = "CSV File|*.csv"
        OpenFileDialog1.FileName = ""
        ' Cancel also unchecks the show box, so it does not stay checked while no dataset is on
        ' screen.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            check_show_csv_settings.Checked = False
            Exit Sub
        End If
        csv_zeige_lesepfad = OpenFileDialog1.FileName
        csv_zeige_titel = IO.Path.GetFileName(csv_zeige_lesepfad)

        ' Every LF is removed and the text is split at CR, so CRLF and CR line ends both work.
        ' Text with LF alone becomes one line, which is then also the last line and is rejected
        ' below.
        csv_lese_zeilen = Split(Replace(My.Computer.FileSystem.ReadAllText(csv_zeige_lesepfad), vbLf, ""), vbCr, -1)
        ' The last line containing "Dat" anywhere is taken as the header. For lines header, row,
        ' header, row, letzte is 2 and the row at index 3 is shown.
        For i = 0 To UBound(csv_lese_zeilen)
            If csv_lese_zeilen(i).Contains("Dat") Then letzte = i
        Next i
        ' The file is rejected when there is no header, when the header is the last line, or when
        ' the next line has fewer than 106 cells (UBound under 105). A row from
        ' datensatz_anhaengen has 122 cells.
        If letzte < 0 OrElse letzte = UBound(csv_lese_zeilen) OrElse UBound(Split(csv_lese_zeilen(letzte + 1), ";")) < 105 Then
            If language = "english" Then MessageBox.Show("no dataset found in " + csv_zeige_titel, "error")
            If language = "deutsch" Then MessageBox.Show("kein Datensatz gefunden in " + csv_zeige_titel, "Fehler")
            check_show_csv_settings.Checked = False
            Exit Sub
        End If
        csv_lese_spalten_1 = Split(csv_lese_zeilen(letzte), ";", -1)
        csv_lese_spalten_2 = Split(csv_lese_zeilen(letzte + 1), ";", -1)

        com_enable = False
        zeigemodus = True
        fr_info.Visible = True
        fr_info.BringToFront()
        fr_flash_parameter.Visible = False

        CSVZeigeVariablen = csv_lese_spalten_2
        For i = 0 To 114
            ' Column i+5 goes to txt_rx(i). The guard covers rows of 106 to 121 cells: with 106
            ' cells, boxes 0 to 100 are filled and boxes 101 to 114 keep their old text.
            If i + 5 <= UBound(CSVZeigeVariablen) Then txt_rx(i).Text = CSVZeigeVariablen(i + 5)
        Next i
        ' Columns 22 to 25, which hold txt_rx(17) to txt_rx(20), each pick the closed or the open
        ' picture. Val of empty or non-numeric text is 0, which shows the open one.
        pb_show_1_close.Visible = Val(CSVZeigeVariablen(22)) > 0
        pb_show_1_open.Visible = Not pb_show_1_close.Visible
        pb_show_2_close.Visible = Val(CSVZeigeVariablen(23)) > 0
        pb_show_2_open.Visible = Not pb_show_2_close.Visible
        pb_show_3_close.Visible = Val(CSVZeigeVariablen(24)) > 0
        pb_show_3_open.Visible = Not pb_show_3_close.Visible
        pb_show_4_close.Visible = Val(CSVZeigeVariablen(25)) > 0
        pb_show_4_open.Visible = Not pb_show_4_close.Visible
        ' The summary boxes copy fields 40, 41, 42 and 45 as just loaded.
        txtMaxWerk.Text = txt_rx(41).Text
        txtMinWerk.Text = txt_rx(42).Text
        txtFirmwareVersion.Text = txt_rx(40).Text
        txt_serialnumber.Text = txt_rx(45).Text

        ' The charts are filled after the fields. disable_valvecurve follows, so values read from
        ' the file cannot be written through the valve-curve controls.
        diagramm_1_fuellen()
        diagramm_2_fuellen()
        diagramm_3_fuellen()
        disable_valvecurve()
    End Sub

#End Region

#Region "Betriebsauftrag"

    ''' <summary>
    ''' Fills the serial number list with the serials of the order typed, from the order list
    ''' Betriebsauftrag.csv beside the program (";", order number in column 1, serial in column 8).
    ''' </summary>
    Private Sub auftrag_einlesen()
        Dim spalten As String()
        Dim zeile As String

        ' The list is cleared first, so a missing file or an unknown order leaves it empty and
        ' leads to the message below.
        cmb_seriennummer_liste.Items.Clear()
        betriebsauftrag_lesepfad = AppPath() + "\Betriebsauftrag.csv"
        If IO.File.Exists(betriebsauftrag_lesepfad) Then
            ' Here CR is removed and the text is split at LF, so CRLF and LF files both work.
            betriebsauftrags_lese_zeilen = Split(Replace(My.Computer.FileSystem.ReadAllText(betriebsauftrag_lesepfad), vbCr, ""), vbLf, -1)
            For Each zeile In betriebsauftrags_lese_zeilen
                spalten = Split(zeile, ";", -1)
                ' Lines with fewer than eight cells are skipped. Both sides are trimmed, so "4711
                ' " in the file matches a typed "4711". A serial listed twice is added twice.
                If UBound(spalten) >= 7 AndAlso Trim(spalten(0)) = Trim(txt_betriebsauftrags_nummer.Text) Then
                    cmb_seriennummer_liste.Items.Add(Trim(spalten(7)))
                End If
            Next
        End If
        If cmb_seriennummer_liste.Items.Count = 0 Then
            If language = "english" Then MessageBox.Show("no serial numbers found for production order " + txt_betriebsauftrags_nummer.Text, "information")
            If language = "deutsch" Then MessageBox.Show("keine Seriennummern zum Betriebsauftrag " + txt_betriebsauftrags_nummer.Text + " gefunden", "Information")
        End If
        cmb_seriennummer_liste.Enabled = True
        ' The search button is unlocked again 2000 ms later by the tick handler below; the list
        ' above is enabled even when it is empty.
        Timer_enable_betriebsauftrag_search.Interval = 2000
        Timer_enable_betriebsauftrag_search.Enabled = True
    End Sub

    Private Sub Timer_enable_betriebsauftrag_search_Tick(sender As Object, e As EventArgs) Handles Timer_enable_betriebsauftrag_search.Tick
        ' The timer turns itself off in its first tick, so it acts once per search.
        cmd_auftrag_einlesen.Enabled = True
        Timer_enable_betriebsauftrag_search.Enabled = False
    End Sub

#End Region

#Region "Flash-Parameter"

    ''' <summary>
    ''' Flash parameters 0 to 5: the typed value goes out with the command Timer_Write_Dataset sends
    ''' for the same value.
    ''' </summary>
    Private Sub cmd_set_flash0_Click(sender As Object, e As EventArgs) Handles cmd_set_flash0.Click, cmd_set_flash1.Click, cmd_set_flash2.Click, cmd_set_flash3.Click, cmd_set_flash4.Click, cmd_set_flash5.Click
        ' The three arrays share one order: the button's index in the third array picks both the
        ' command and the box. For example, cmd_set_flash3 sends "MA_K=" with the text of
        ' set_flash3.
        Dim befehl As String() = {"SO_F=", "MA_W=", "MI_W=", "MA_K=", "MI_K=", "SE_N="}
        Dim feld As TextBox() = {set_flash0, set_flash1, set_flash2, set_flash3, set_flash4, set_flash5}
        Dim i As Integer = Array.IndexOf(New Button() {cmd_set_flash0, cmd_set_flash1, cmd_set_flash2, cmd_set_flash3, cmd_set_flash4, cmd_set_flash5}, sender)

        If feld(i).Text = "" Then
            If language = "deutsch" Then
                MessageBox.Show("Bitte das Feld ausfüllen!", "Information")
            Else
                MessageBox.Show("please fill in the textbox!", "Information")
            End If
        Else
            ' Spaces are removed and CR ends the command, so "1 200" in set_flash2 sends MI_W=1200
            ' followed by CR. SerialPort.Write throws InvalidOperationException while MSCommPC is
            ' closed, and this handler does not open it.
            MSCommPC.Write(befehl(i) & Replace(feld(i).Text, " ", "") & vbCr)
            ' The box is cleared only after Write has returned.
            feld(i).Text = ""
        End If
    End Sub

#End Region

End Class
