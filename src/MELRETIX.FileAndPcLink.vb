' Reads a dataset from a semicolon-separated CSV file, shows its values and compares it with the
' board data shown on the form. The write button is enabled only when the two match. The serial
' link to the board is run by two timers. Timer_Verbinden drives a handshake, one step per tick.
' Once it succeeds, Timer_Variablenanforderung takes over: each tick it parses whatever has
' gathered in buffer_pc, shows the values and sends "/" to ask for the next frame.
' MSCommPC_DataReceived appends incoming bytes to buffer_pc under a lock on MSCommPC and zeroes
' Verbunden_Timeout. The polling timer uses that counter to detect silence and hand control back
' to the handshake.
Imports System.IO

Partial Public Class MELRETIX

    'lesen aus csv

    Private Sub cmd_lese_file_Click(sender As System.Object, e As System.EventArgs) Handles cmd_lese_file.Click
        ' Flow: pick a file and split it into lines. The last line containing "Dat" is the header,
        ' and the line after it is the data row. Eight columns are copied into
        ' CSVEmpfangsVariablen, and after the user confirms they are shown. Finally
        ' cmdschreibe_aus_csv is enabled or disabled by comparing the dataset with the board.
        Dim csv_lese_antwort As Integer

        Dim csv_lesen As String
        Dim m As Integer
        Dim csv_dialog As OpenFileDialog = New OpenFileDialog()
        ProgressBar1.Value = 0

        read_txt0.Text = ""
        read_txt1.Text = ""
        read_txt2.Text = ""
        read_txt3.Text = ""
        read_txt4.Text = ""
        read_txt5.Text = ""
        read_txt6.Text = ""
        read_txt7.Text = ""
        csv_dialog.InitialDirectory = "c:\"
        csv_dialog.Filter = "CSV File|*.csv"
        csv_dialog.FilterIndex = 2
        csv_dialog.RestoreDirectory = True

        Dim kopfzeile As Integer

        If csv_dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            csv_lesepfad = csv_dialog.FileName
            If (File.Exists(csv_lesepfad) And csv_lesepfad <> "") Then
                Try
                    csv_lesen = My.Computer.FileSystem.ReadAllText(csv_lesepfad)
                    ' Lines are split on CR only, so with CRLF endings the LF stays at the start
                    ' of each following line. Column 0 of the data row therefore begins with a
                    ' line feed, but later columns are unaffected.
                    csv_lese_zeilen = Split(csv_lesen, Chr(13), -1)
                    m = csv_lese_zeilen.Length()
                    Dim zeile As Integer
                    For zeile = 0 To m - 1
                        If csv_lese_zeilen(zeile).Contains("Dat") Then
                            kopfzeile = zeile
                        End If
                    Next
                    ' If the header is the last line, zeile is past the end of the array. The
                    ' IndexOutOfRangeException then goes to the Catch below, which clears the
                    ' fields.
                    zeile = kopfzeile + 1
                    If m > 0 Then

                        csv_lese_spalten_1 = Split(csv_lese_zeilen(kopfzeile), ";", -1)
                        csv_lese_spalten_2 = Split(csv_lese_zeilen(zeile), ";", -1)

                        ' The data row needs at least 66 columns (index 65) to get past this
                        ' mapping. The Yes path further down also reads index 105, so it needs
                        ' 106. Fewer columns throw and end in the Catch.
                        CSVEmpfangsVariablen(1) = csv_lese_spalten_2(46)
                        CSVEmpfangsVariablen(2) = csv_lese_spalten_2(47)
                        CSVEmpfangsVariablen(3) = csv_lese_spalten_2(48)
                        CSVEmpfangsVariablen(4) = csv_lese_spalten_2(49)
                        CSVEmpfangsVariablen(5) = csv_lese_spalten_2(64)
                        CSVEmpfangsVariablen(6) = csv_lese_spalten_2(65)
                        'seriennummer
                        CSVEmpfangsVariablen(7) = csv_lese_spalten_2(50)
                        CSVEmpfangsVariablen(8) = csv_lese_spalten_2(44)

                        ' All spaces are removed, including ones inside a value, so " 12 34"
                        ' becomes "1234".
                        CSVEmpfangsVariablen(1) = Replace(CSVEmpfangsVariablen(1), " ", "")
                        CSVEmpfangsVariablen(2) = Replace(CSVEmpfangsVariablen(2), " ", "")
                        CSVEmpfangsVariablen(3) = Replace(CSVEmpfangsVariablen(3), " ", "")
                        CSVEmpfangsVariablen(4) = Replace(CSVEmpfangsVariablen(4), " ", "")
                        CSVEmpfangsVariablen(5) = Replace(CSVEmpfangsVariablen(5), " ", "")
                        CSVEmpfangsVariablen(6) = Replace(CSVEmpfangsVariablen(6), " ", "")
                        'seriennummer
                        CSVEmpfangsVariablen(7) = Replace(CSVEmpfangsVariablen(7), " ", "")
                        CSVEmpfangsVariablen(8) = Replace(CSVEmpfangsVariablen(8), " ", "")

                        ' The prompt shows columns 0 and 1 of the data row so the user can
                        ' identify the dataset before it is loaded.
                        If language = "english" Then
                            csv_lese_antwort = MessageBox.Show("more than 1 datasets found! would you like to load the latest dataset: " + csv_lese_spalten_2(0) + " " + csv_lese_spalten_2(1) + "?", "information", MessageBoxButtons.YesNo)
                        End If
                        If language = "deutsch" Then
                            csv_lese_antwort = MessageBox.Show("mehr als 1 Datensatz gefunden! wollen Sie den letzten Datensatz laden: " + csv_lese_spalten_2(0) + " " + csv_lese_spalten_2(1) + "?", "Information", MessageBoxButtons.YesNo)
                        End If
                        ' If language is neither value, csv_lese_antwort stays 0. The fields are
                        ' then not filled, but the match check below still runs.
                        If csv_lese_antwort = Windows.Forms.DialogResult.No Then
                            ' Answering No leaves the shown fields empty. It also keeps the images
                            ' and the enabled state of cmdschreibe_aus_csv as they were, because
                            ' the match check below is skipped.
                            Exit Sub
                        ElseIf csv_lese_antwort = Windows.Forms.DialogResult.Yes Then
                            read_txt0.Text = CSVEmpfangsVariablen(1)
                            read_txt1.Text = CSVEmpfangsVariablen(2)
                            read_txt2.Text = CSVEmpfangsVariablen(3)
                            read_txt3.Text = CSVEmpfangsVariablen(4)
                            read_txt4.Text = CSVEmpfangsVariablen(5)
                            read_txt5.Text = CSVEmpfangsVariablen(6)
                            read_txt6.Text = CSVEmpfangsVariablen(7)
                            read_txt7.Text = CSVEmpfangsVariablen(8)
                            ' Only "1" or "2" set the text. Any other value leaves it empty, so
                            ' no earlier file's board type is compared with the board.
                            txt_dataset_board_csv.Text = ""
                            If Replace(csv_lese_spalten_2(105), " ", "") = "1" Then txt_dataset_board_csv.Text = "not galvanically isolated"
                            If Replace(csv_lese_spalten_2(105), " ", "") = "2" Then txt_dataset_board_csv.Text = "galvanically isolated"
                            txt_dataset_serialnumber_csv.Text = read_txt6.Text

                            ' Columns 25, 24, 23 and 22 drive images lj_4 to lj_1. A value above
                            ' zero shows the closed image and hides the open one, so "0" shows
                            ' open and "1" shows closed. CDbl follows the current culture, and a
                            ' non-numeric value throws into the Catch.
                            PictureBox_dataset_lj_4_close.Visible = CDbl(csv_lese_spalten_2(25)) > 0
                            PictureBox_dataset_lj_4_open.Visible = Not (PictureBox_dataset_lj_4_close.Visible)
                            PictureBox_dataset_lj_3_close.Visible = CDbl(csv_lese_spalten_2(24)) > 0
                            PictureBox_dataset_lj_3_open.Visible = Not (PictureBox_dataset_lj_3_close.Visible)
                            PictureBox_dataset_lj_2_close.Visible = CDbl(csv_lese_spalten_2(23)) > 0
                            PictureBox_dataset_lj_2_open.Visible = Not (PictureBox_dataset_lj_2_close.Visible)
                            PictureBox_dataset_lj_1_close.Visible = CDbl(csv_lese_spalten_2(22)) > 0
                            PictureBox_dataset_lj_1_open.Visible = Not (PictureBox_dataset_lj_1_close.Visible)
                        End If
                    End If

                    ' All six comparisons must hold: four closed-image states, board type and
                    ' serial number against the board-side controls. A CSV board code other than
                    ' "1" or "2" leaves its text empty, so it matches only a board whose text is
                    ' also empty.
                    If (PictureBox_dataset_lj_1_close.Visible = PictureBox_board_lj_1_close.Visible) And (PictureBox_dataset_lj_2_close.Visible = PictureBox_board_lj_2_close.Visible) And (PictureBox_dataset_lj_3_close.Visible = PictureBox_board_lj_3_close.Visible) And (PictureBox_dataset_lj_4_close.Visible = PictureBox_board_lj_4_close.Visible) And (txt_dataset_board_csv.Text = txt_dataset_board_pcb.Text) And (txt_dataset_serialnumber_csv.Text = txt_dataset_serialnumber_pcb.Text) Then
                        cmdschreibe_aus_csv.Enabled = True
                    Else
                        cmdschreibe_aus_csv.Enabled = False
                    End If

                Catch Ex As Exception
                    ' Only the eight value fields are cleared here. The images, the board and
                    ' serial texts and the write button keep whatever state they had when the
                    ' error hit.
                    If language = "english" Then MessageBox.Show("Error: " + Ex.Message, "error")
                    If language = "deutsch" Then MessageBox.Show("Fehler: " + Ex.Message, "Fehler")

                    read_txt0.Text = ""
                    read_txt1.Text = ""
                    read_txt2.Text = ""
                    read_txt3.Text = ""
                    read_txt4.Text = ""
                    read_txt5.Text = ""
                    read_txt6.Text = ""
                    read_txt7.Text = ""
                    Exit Sub
                End Try
            End If
        End If

    End Sub

    Private Sub cmdschreibe_aus_csv_Click(sender As System.Object, e As System.EventArgs) Handles cmdschreibe_aus_csv.Click
        ' The counter is reset on every click, whether or not the write is started.
        timer_write_dataset_counter = 1
        ' Timer_blink being enabled is treated as the board being connected, as the message below
        ' shows. The CSV serial number must then equal txt_rx(45), which is filled from element 46
        ' of the last full frame, before Timer_Write_Dataset is started.
        If Timer_blink.Enabled = True Then
            If read_txt6.Text = txt_rx(45).Text Then
                Timer_Write_Dataset.Enabled = True

            End If
            If read_txt6.Text <> txt_rx(45).Text Then
                If language = "english" Then
                    MessageBox.Show("dataset-serialnumber (" + read_txt6.Text + ") doesn't match with the pcb-serialnumber (" + txt_rx(45).Text + ")", "information")

                End If
                If language = "deutsch" Then
                    MessageBox.Show("Datensatz-Seriennummer (" + read_txt6.Text + ") passt nich mit der Seriennummer der Platine überein (" + txt_rx(45).Text + ")", "Information")
                End If

            End If
        End If
        If Timer_blink.Enabled = False Then
            If language = "english" Then
                MessageBox.Show("Please connect PCB to the PC to write dataset", "information")
            End If
            If language = "deutsch" Then
                MessageBox.Show("Bitte Platine mit dem PC verbinden um Datensatz zu schreiben", "Information")
            End If

        End If

    End Sub

    ''' <summary>
    ''' enable checkbox to show the csv-content
    ''' </summary>
    Private Sub check_show_csv_settings_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles check_show_csv_settings.CheckedChanged
        ' While the box is checked, polling is paused so lese_csv can show the file content
        ' without new frames overwriting it.
        If check_show_csv_settings.Checked = True Then
            Timer_Variablenanforderung.Enabled = False
            lese_csv()
        End If
        If check_show_csv_settings.Checked = False Then
            ' Rights are restored by sec_level: 1 and 2 call enable_sec_1, and 3 and 4 call
            ' enable_all. Any other level leaves the controls unchanged. Polling then resumes, and
            ' if the board is silent its own tick falls back to the handshake.
            sec_level_changed = 1
            If sec_level = 1 Then enable_sec_1()
            If sec_level = 2 Then enable_sec_1()
            If sec_level = 3 Then enable_all()
            If sec_level = 4 Then enable_all()
            com_enable = True
            zeigemodus = False
            fr_info.Visible = False
            Timer_Variablenanforderung.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Empfangen von PC und auf buffer_pc schreiben, wenn Stern '*' empfangen wird soll der wert auf 0 gestezt werden und die Verbindung aufrecht erhalten werden
    ''' </summary> 
    Private Sub MSCommPC_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles MSCommPC.DataReceived
        ' DataReceived runs on a secondary thread. buffer_pc is appended here, and the timers read
        ' and clear it on the UI thread, both under the lock on MSCommPC, so no bytes are lost
        ' between a parse and the clearing. Any incoming bytes reset Verbunden_Timeout.
        Try
            SyncLock MSCommPC
                buffer_pc = buffer_pc + MSCommPC.ReadExisting
            End SyncLock
            Verbunden_Timeout = 0
            rx = -1
            blink_count = 0
        Catch ex As Exception
            If language = "english" Then MessageBox.Show("Error Serialport: " + ex.Message, "error")
            If language = "deutsch" Then MessageBox.Show("Fehler Serialport: " + ex.Message, "Fehler")
        End Try
    End Sub

    Private Sub Timer_Verbinden_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_Verbinden.Tick
        ' buffer_pc is not cleared by this timer, so ein holds every byte received since the
        ' polling timer last emptied it.
        ein = buffer_pc
        ' codezaehler selects one step per tick. Step 1 sends "*", step 2 collects digits, step 3
        ' computes the key, step 4 sends it, step 5 sends "j", step 6 only waits and step 7
        ' decides.
        If codezaehler = 1 Then
            On Error GoTo Error_
            If MSCommPC.IsOpen = False Then MSCommPC.Open()
            On Error GoTo Error_
            If MSCommPC.IsOpen = True Then
                MSCommPC.Write("*" & Chr(13))
                sZahl = ""
            End If
            'Muster: #<Enter> wenn Stern kommt, dann Seriennummer fragen
        End If
        If codezaehler = 2 Then
            Dim schritt As Integer
            ' Every digit in the snapshot is kept, wherever it appears, so "AB12C3" yields "123".
            For schritt = 1 To Len(ein)
                If IsNumeric(Mid(ein, schritt, 1)) Then
                    sZahl = sZahl + Mid(ein, schritt, 1)
                End If
            Next
        End If

        If codezaehler = 3 Then
            On Error Resume Next
            ' The digits are turned into a key; for example, "123" gives 4 × 123 + 1212 = 1704. An
            ' empty sZahl cannot be converted, and Resume Next leaves code_key at its previous
            ' value. Steps 4 and 5 skip sending in that case.
            code_key = 4 * sZahl + 1212
        End If
        If codezaehler = 4 Then
            If sZahl <> "" And MSCommPC.IsOpen Then
                MSCommPC.Write(code_key & Chr(13))
            End If
        End If
        If codezaehler = 5 Then
            If sZahl <> "" And MSCommPC.IsOpen Then
                MSCommPC.Write("j" + Chr(13))
            End If
        End If
        If codezaehler = 7 Then
            ' Setting 0 here and adding 1 at the end of the sub makes the next tick start again at
            ' step 1.
            codezaehler = 0
            If sZahl <> "" Then
                Timer_Verbinden.Enabled = False
                Timer_Variablenanforderung.Enabled = True
            End If
            If sZahl = "" Then
                ' The check comes before the increment. Counting from 0, three empty rounds raise
                ' the count to 3, and on the fourth, if PW is hidden, saving is switched off and
                ' the count is reset.
                If unterbrochen_count = 3 Then
                    If Not PW.Visible Then
                        enable_speichern_in_file = False
                        unterbrochen_count = 0
                    End If
                End If
                If enable_speichern_in_file Then
                    unterbrochen_count += 1
                End If
            End If
            sZahl = ""
        End If
        codezaehler += 1
        Exit Sub
' An error jumps here past codezaehler += 1, so the failed step runs again on the next tick. Only
' errors 5 and 57 change the label.
Error_:
        If Err.Number = 5 Then
            If language = "english" Then
                lbl_verbunden_0.Text = "no connection"
            End If
            If language = "deutsch" Then
                lbl_verbunden_0.Text = "nicht verbunden"
            End If
        End If
        If Err.Number = 57 Then
            If language = "english" Then
                lbl_verbunden_0.Text = "reconnect"
            End If
            If language = "deutsch" Then
                lbl_verbunden_0.Text = "Verbindungsaufbau"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gesamte Access level kontrolle, Buttonsperre wenn nicht angemeldet
    ''' Ständige Kommunikation PC-Verbindung
    ''' Wenn buffer_pc voll ist, dann Variablen auslesen und ins Display schreiben
    ''' </summary>
    Private Sub Timer_Variablenanforderung_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_Variablenanforderung.Tick

        ' The connected label is set first. It is overwritten further down when the buffer is
        ' empty or the timeout is hit.
        If language = "english" Then
            lbl_verbunden_0.Text = "PC connected"
        End If
        If language = "deutsch" Then
            lbl_verbunden_0.Text = "PC verbunden"
        End If

        If verbindungsstatus = False Then
            If comboxSoftwareSchalter.SelectedIndex >= 0 And cmb_seriennummer_liste.SelectedIndex >= 0 Then
                verbindungsstatus = True
                cmdübertragen.Visible = True
                write_to_actuator_push_counter = 0
                lbl_write_to_actuator.Text = ""
                lbl_write_to_file.Text = ""
            End If
        End If

        lbl_verbunden_0.ForeColor = Color.Green

        ' Alive flips colour on every tick, because last_alive_color is saved at the end of the
        ' tick. This makes it blink while polling runs.
        If last_alive_color = Color.Red Then Alive.BackColor = Color.Green
        If last_alive_color = Color.Green Then Alive.BackColor = Color.Red
        Verbunden_Timeout = Verbunden_Timeout + 1
        ' An empty buffer means nothing arrived since the last tick, so control passes to the
        ' handshake timer. The rest of this tick still runs, including sending "/" if the port is
        ' open.
        If buffer_pc = "" Then
            If language = "english" Then
                lbl_verbunden_0.Text = "PC not connected"
            End If
            If language = "deutsch" Then
                lbl_verbunden_0.Text = "PC getrennt"
            End If

            cmdindateischreiben.Enabled = False
            cmdübertragen.Enabled = False
            Timer_enable_write_to_actuator.Enabled = False

            If write_to_file_pushed = True Then
                write_to_file_pushed = False
                verbindungsstatus = False
            End If

            lbl_verbunden_0.ForeColor = Color.Red
            Alive.BackColor = Color.Red
            Timer_Variablenanforderung.Enabled = False
            Timer_Verbinden.Enabled = True
        End If

        Dim schrittzahl As Integer

        SyncLock MSCommPC
            If buffer_pc <> "" Then
                unterbrochen_count = 0
                enable_speichern_in_file = True
                buffer_pc = buffer_pc.Replace(" ", "")
                buffer_pc = buffer_pc.Replace("~", "")
                ' Element 0 of the split is skipped. A full frame has at least 129 elements, and
                ' elements 1 to 127 go to txt_rx(0) to txt_rx(126).
                rx_values = Split(buffer_pc, "|")

                '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                If rx_values.Length = 129 Or rx_values.Length >= 130 Then
                    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                    show_msgbox_when_firmware_old = 1

                    ' Dots become decimal commas. Element 41, the firmware version, then turns its
                    ' commas into underscores, so "01.31.24" becomes "01_31_24".
                    For schrittzahl = 0 To 126
                        rx_values(schrittzahl + 1) = rx_values(schrittzahl + 1).Replace(".", ",")
                        If schrittzahl = 40 Then rx_values(schrittzahl + 1) = rx_values(schrittzahl + 1).Replace(",", "_") 'Firmwareversion
                        txt_rx(schrittzahl).Text = rx_values(schrittzahl + 1)
                    Next

                    ' Scales the raw value to 46 per 4096; a raw 2048 shows 23.
                    txt_rx(30).Text = Math.Round(rx_values(31) * 46 / 4096, 0)
                    ' These two lines overwrite the loop's values for txt_rx(58) and txt_rx(57).
                    ' txt_rx(58) becomes a percentage, for example 50 and 200 giving 25.
                    txt_rx(58).Text = Math.Round(100 * rx_values(58) / rx_values(59), 0)
                    ' A raw 2048 gives 2048 × 1700 / 4096 = 850.
                    txt_rx(57).Text = Math.Round(rx_values(58) * 1700 / 4096, 0)

                ElseIf rx_values.Length = 114 And show_msgbox_when_firmware_old = 1 Then
                    ' A 114-element frame with one of these two versions is counted. On the sixth
                    ' such frame the message appears once, and flag value 2 holds it back until a
                    ' full frame sets the flag back to 1.
                    If rx_values(41).Contains("01.31.22") Or rx_values(41).Contains("01.31.23") Then
                        txt_rx(40).Text = rx_values(41)
                        show_msgbox_counter += 1
                        If show_msgbox_counter > 5 Then
                            show_msgbox_counter = 0
                            show_msgbox_when_firmware_old = 2
                            If language = "english" Then
                                MsgBox("no communication possible. firmwareversion: " & rx_values(41) & " is older than V1.31.24!")
                            End If
                            If language = "deutsch" Then
                                MsgBox("Kommunikatio nicht möglich. Firmwareversion: " & rx_values(41) & " ist älter als V1.31.24!")
                            End If

                        End If

                    End If

                End If

                If rx_values.Length = 131 Then
                    ' Value n shows 25 + 25n percent, so 4 gives 125. Str adds a leading space for
                    ' positive numbers, so the text is " 125%". Values of 10 or more leave the
                    ' text as it was.
                    If rx_values(129) < 10 Then
                        'Quick Start: von 25% auf 125%, 100% Zeiterhöhung
                        Stellgeschwindigkeit.Text = Str(25 + 25 * rx_values(129)) & "%"
                    End If
                End If

                ' The buffer is emptied inside the lock, so bytes appended by DataReceived after
                ' this point are kept for the next tick.
                buffer_pc = ""

                If Timer_enable_write_to_actuator.Enabled = False Then
                    Timer_enable_write_to_actuator.Enabled = True
                End If

            End If
        End SyncLock
        On Error GoTo Error_
        ' "/" asks the board for the next frame. A pending debug read runs first, with polling
        ' paused for its length.
        If com_enable = True And MSCommPC.IsOpen = True Then
            If ReadDebugInfoFlag Then
                Timer_Variablenanforderung.Enabled = False
                DoReadDebugInformation()
                Timer_Variablenanforderung.Enabled = True
                ReadDebugInfoFlag = False
            End If
            MSCommPC.Write("/" + Chr(13))
        End If

        '+++++++++++++++++++++++++++++Bis hier nur lesen+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

        'wenn Verbindung 3 Sek unterbrochen, Zeit erhöht sich jede Sekunde um 1
        If Verbunden_Timeout > 1 Then
            ' DataReceived zeroes the counter and each tick adds 1. It passes 1 only after two
            ' ticks in a row with no byte received, and control then returns to the handshake.
            Timer_Variablenanforderung.Enabled = False
            Timer_Verbinden.Enabled = True
            ein = ""
            Alive.BackColor = Color.Red
            cmdindateischreiben.Enabled = False
            cmdübertragen.Enabled = False
            cmdindateischreiben.BackColor = Color.Gray
            cmdübertragen.BackColor = Color.Gray
            If language = "english" Then
                lbl_verbunden_0.Text = "PC not connected"
            End If
            If language = "deutsch" Then
                lbl_verbunden_0.Text = "PC getrennt"
            End If
            lbl_verbunden_0.ForeColor = Color.Red
        End If
        ' Saved so the next tick flips Alive to the other colour.
        last_alive_color = Alive.BackColor
' Normal flow also falls through into this label. Err.Number is 0 then, so the block below acts
' only after a real error.
Error_:
        ' An error while debug data is read would leave polling off for good, with no handshake
        ' running either: it is switched on again, so the next tick polls or falls back to the
        ' handshake.
        If Err.Number <> 0 And ReadDebugInfoFlag And Not Timer_Verbinden.Enabled Then
            ReadDebugInfoFlag = False
            Timer_Variablenanforderung.Enabled = True
        End If
    End Sub

End Class
