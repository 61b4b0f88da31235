' Drives a board over the serial port MSCommPC from the MELRETIX form and keeps the form's test
' checklist up to date. DoReadDebugInformation sends DBGSND, polls buffer_pc until the reply
' arrives, and turns its 9-byte records into a text table for the Log form. The
' activate/deactivate buttons, slider and NumericUpDown share sollwert_active, and only send SOLL=
' lines while it is True; the BIN buttons lock out that mode. Timer_Prüfprotokoll recolours the
' checklist on every tick from text fields, txt_rx values and the flags set by the take-over
' buttons, and TimerSet_VK sends the eleven vk_set values one per tick.
Imports System.IO

Partial Public Class MELRETIX

#Region "functions"

    ''' <summary>
    ''' Reads the board's transition log and shows it newest first: a count character, then 9
    ''' characters per entry (4 time, 2 position, state, event, next state). It shows nothing if the
    ''' reply is missing or shorter than the count requires.
    ''' </summary>
    Private Sub DoReadDebugInformation()
        Dim linien_anzahl As Long       'Gesamt-Linienanzahl
        Dim zeit_t As Long
        Dim weg_s As Long
        Dim state As Long               'state   Werte 0...14, 99   als Text angezeigt
        Dim ereignis As Long       'event   Werte 1...18       als Text angezeigt
        Dim next_state As Long          'state   Werte 0...14, 99   als Text angezeigt
        Dim i As Long
        Dim byte_3 As Long
        Dim byte_2 As Long
        Dim byte_1 As Long
        Dim byte_0 As Long
        Dim debug_buffer As String
        Dim debug_line As String

        ' Cleared before the request so the length tests below measure only this reply and not
        ' leftover characters.
        buffer_pc = ""

        MSCommPC.Write("DBGSND" & vbCr)
        ' A board that does not answer, or answers short, ends the wait after five seconds.
        Dim warten_bis As Date = Now.AddSeconds(5)

        ' DoEvents keeps the message loop running during the wait. The loop ends as soon as at
        ' least one character is present or the deadline passes.
        While Len(buffer_pc) = 0 And Now < warten_bis
            Application.DoEvents()
        End While
        ' No answer within five seconds returns without opening the Log form.
        If Len(buffer_pc) = 0 Then Exit Sub

        'Aufbau der Antwort:
        'Byte 0:                        <-   Gesamt-Linienanzahl
        'je Linie 9 Bytes:              <-   Zeit (4), Weg (2), State, Event, Next_State

        linien_anzahl = Asc(Mid(buffer_pc, 1, 1))                           'Gesamt-Linienanzahl

        ' Uses the same deadline as the first wait, so both waits together take at most five
        ' seconds. Example: linien_anzahl = 3 needs 3 * 9 + 1 = 28 characters.
        While Len(buffer_pc) < linien_anzahl * 9 + 1 And Now < warten_bis
            Application.DoEvents()
        End While
        ' A reply that is still short is dropped whole; no partial table is shown.
        If Len(buffer_pc) < linien_anzahl * 9 + 1 Then Exit Sub

        debug_buffer = ""

        ' With linien_anzahl = 0 the loop body never runs and only the header is shown. Entry i
        ' starts at 1-based position i * 9 + 2, because position 1 holds the count; for i = 1 that
        ' is positions 11 to 19.
        For i = 0 To linien_anzahl - 1                                      'hole nun alle Linien

            '        time_t         weg_s          state             event               next_state

            byte_3 = Asc(Mid(buffer_pc, i * 9 + 2, 1))                      '   bit 31..24 von time_t
            ' The four time characters are most significant first.
            byte_2 = Asc(Mid(buffer_pc, i * 9 + 3, 1))                      '   bit 23..16 von time_t
            byte_1 = Asc(Mid(buffer_pc, i * 9 + 4, 1))                      '   bit 15..8  von time_t
            byte_0 = Asc(Mid(buffer_pc, i * 9 + 5, 1))                      '   bit 7..0   von time_t

            ' Builds a 32-bit big-endian value by shifting one byte at a time. Example: bytes 0,
            ' 0, 3, 232 give (0 * 256 + 0) * 256 + 3 = 3, then 3 * 256 + 232 = 1000.
            zeit_t = byte_3 * 256 + byte_2
            zeit_t = zeit_t * 256
            zeit_t = zeit_t + byte_1
            zeit_t = zeit_t * 256
            zeit_t = zeit_t + byte_0                                        '   zeit_t berechnet

            byte_3 = Asc(Mid(buffer_pc, i * 9 + 6, 1))                      '   bit 15..8  von weg_s
            byte_2 = Asc(Mid(buffer_pc, i * 9 + 7, 1))                      '   bit 7..0   von weg_s

            ' Big-endian 16-bit position. Example: bytes 1, 44 give 1 * 256 + 44 = 300, printed as
            ' "0300".
            weg_s = byte_3 * 256 + byte_2                                   '   weg_s berechnet

            state = Asc(Mid(buffer_pc, i * 9 + 8, 1))                       '   state
            ereignis = Asc(Mid(buffer_pc, i * 9 + 9, 1))               '   event
            next_state = Asc(Mid(buffer_pc, i * 9 + 10, 1))                 '   next_state

            debug_line = ""
            ' The time is divided by 1000 and printed with three decimals under the Time[s]
            ' header. Example: 1000 becomes "001.000". The raw state number follows in
            ' parentheses.
            debug_line = debug_line & (zeit_t / 1000).ToString("000.000") & "     " & weg_s.ToString("0000") & "   (" & Trim(Str(state)) & ") "

            ' A state outside 0 to 14 and 99 adds no label; only the number in parentheses shows
            ' it.
            Select Case state
                Case 0
                    debug_line = debug_line & "Init "
                Case 1
                    debug_line = debug_line & "Stehen "
                Case 2
                    debug_line = debug_line & "Fahren Richtung Bottom-CCW "
                Case 3
                    debug_line = debug_line & "Fahren Richtung Top-CW "
                Case 4
                    debug_line = debug_line & "Rückfahrt Widerholung Bottom-CCW "
                Case 5
                    debug_line = debug_line & "Rückfahrt Widerholung Top-CW "
                Case 6
                    debug_line = debug_line & "Manuell Richtung Bottom-CCW"
                Case 7
                    debug_line = debug_line & "Manuell Richtung Top-CW "
                Case 8
                    debug_line = debug_line & "Inbetriebnahme Richtung Bottom-CCW "
                Case 9
                    debug_line = debug_line & "Inbetriebnahme Richtung Top-CW "
                Case 10
                    debug_line = debug_line & "Schrittbetrieb Richtung Bottom-CCW "
                Case 11
                    debug_line = debug_line & "Schrittbetrieb Richtung Top-CW "
                Case 12
                    debug_line = debug_line & "Werkskalibrierungsfahrt "
                Case 13
                    debug_line = debug_line & "Stehen wegen Drehmomentfehler Bottom-CCW "
                Case 14
                    debug_line = debug_line & "Stehen wegen Drehmomentfehler Top-CW "
                Case 99
                    debug_line = debug_line & "Notstop "
            End Select

            ' The event number is always printed, so an event without a label below can still be
            ' read.
            debug_line = debug_line & "  Ereignis: (" & Trim(Str(ereignis)) & ") "

            ' Values outside 1 to 18, including 0, add no label.
            Select Case ereignis
                Case 1
                    debug_line = debug_line & "Goto Bottom "
                Case 2
                    debug_line = debug_line & "Goto Top "
                Case 3
                    debug_line = debug_line & "Einzug Goto Bottom "
                Case 4
                    debug_line = debug_line & "Einzug Goto Top "
                Case 5
                    debug_line = debug_line & "Ziel erreicht "
                Case 6
                    debug_line = debug_line & "Wiederholung Start "
                Case 7
                    debug_line = debug_line & "Stehen wegen 3x Drehmomentfehler "
                Case 8
                    debug_line = debug_line & "Stehen wegen 1x Drehmomentfehler "
                Case 9
                    debug_line = debug_line & "Stehen in Drehmoment Endlage "
                Case 10
                    debug_line = debug_line & "Rueckfahrt "
                Case 11
                    debug_line = debug_line & "Ansteuerung in Gegenrichtung "
                Case 12
                    debug_line = debug_line & "Hindernis Überfahren "
                Case 13
                    debug_line = debug_line & "Von Hand rausgedreht "
                Case 14
                    debug_line = debug_line & "Sollwertquelle: Analog "
                Case 15
                    debug_line = debug_line & "Sollwertquelle: Binär (Top CW) "
                Case 16
                    debug_line = debug_line & "Sollwertquelle: Binär (Bottom CCW) "
                Case 17
                    debug_line = debug_line & "Sollwertquelle: Binär (Top+Bottom)"
                Case 18
                    debug_line = debug_line & "Sollwertquelle: Binär losgelassen"
            End Select

            debug_line = debug_line & "  ==>  "

            ' Uses the same labels as the state above, but no number is printed, so an unknown
            ' next_state leaves nothing after the arrow.
            Select Case next_state
                Case 0
                    debug_line = debug_line & "Init "
                Case 1
                    debug_line = debug_line & "Stehen "
                Case 2
                    debug_line = debug_line & "Fahren Richtung Bottom-CCW "
                Case 3
                    debug_line = debug_line & "Fahren Richtung Top-CW "
                Case 4
                    debug_line = debug_line & "Rückfahrt Widerholung Bottom-CCW "
                Case 5
                    debug_line = debug_line & "Rückfahrt Widerholung Top-CW "
                Case 6
                    debug_line = debug_line & "Manuell Richtung Bottom-CCW"
                Case 7
                    debug_line = debug_line & "Manuell Richtung Top-CW "
                Case 8
                    debug_line = debug_line & "Inbetriebnahme Richtung Bottom-CCW "
                Case 9
                    debug_line = debug_line & "Inbetriebnahme Richtung Top-CW "
                Case 10
                    debug_line = debug_line & "Schrittbetrieb Richtung Bottom-CCW "
                Case 11
                    debug_line = debug_line & "Schrittbetrieb Richtung Top-CW "
                Case 12
                    debug_line = debug_line & "Werkskalibrierungsfahrt "
                Case 13
                    debug_line = debug_line & "Stehen wegen Drehmomentfehler Bottom-CCW "
                Case 14
                    debug_line = debug_line & "Stehen wegen Drehmomentfehler Top-CW "
                Case 99
                    debug_line = debug_line & "Notstop "
            End Select

            ' Each entry ends with CR LF so the Log form shows one transition per row.
            debug_line = debug_line & vbCrLf
            ' Each new line is put in front of the earlier ones, so the last entry in the reply
            ' appears at the top.
            debug_buffer = debug_line & debug_buffer

        Next i

        ' The header is added after the loop so it stays above the reversed lines.
        debug_buffer = "Time[s]       Pos      State                               Event" & vbCrLf & "--------------------------------------------------------------------------------" & vbCrLf & debug_buffer

        My.Forms.Log.ShowText(debug_buffer)

    End Sub

#End Region

#Region "form events"

    ''' <summary>
    ''' End stops the whole program at once. Neither parameter is used and nothing can cancel it.
    ''' </summary>
    Private Sub Form_QueryUnload(ByVal cancel As Integer, ByVal unloadmode As Integer)
        End
    End Sub


#End Region

#Region "cmd events"


    Private Sub cmd_auftrag_einlesen_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles cmd_auftrag_einlesen.Click
        ' The button is disabled before auftrag_einlesen runs, so repeated clicks cannot start a
        ' second read while the first is running.
        cmd_auftrag_einlesen.Enabled = False
        auftrag_einlesen()
    End Sub

#End Region


#Region "Funktionen CustomFileWrite"
    '-------------------------  Anfang  Funktionen-------------------------
    'Original VB-code in CustomFileWrite.vb	

    Private Function ReadCustom(ByVal DN As String)
        ' Reads only the first line of file DN. The result is 1 if that line is exactly "custom"
        ' (case-sensitive) and 0 for any other text or an empty file. Without a declared return
        ' type the result is returned as an Object. If DN does not exist, the StreamReader
        ' constructor throws.
        Dim CustomData As StreamReader
        Dim CustomInfo As String

        CustomData = New StreamReader(DN)

        CustomInfo = ""
        CustomInfo = CustomData.ReadLine()
        ' The reader is closed before the compare so the file is not held open.
        CustomData.Close()

        If CustomInfo = "custom" Then
            Return 1
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Stores the save-destination choice that ReadCustom reads back. 1 writes "custom" and any
    ''' other value writes "fileserver".
    ''' </summary>
    Private Sub WriteCustom(ByVal custom As Integer)

        ' While CustomFileWriteAllowed is 0 the choice is not saved, although the form still
        ' changes.
        If CustomFileWriteAllowed = 0 Then Exit Sub

        If custom = 1 Then
            ' The file is kept in the application folder returned by AppPath.
            FileWrite(AppPath() + "\FileDestination.info", "custom") 'Write to file 
        Else
            FileWrite(AppPath() + "\FileDestination.info", "fileserver") 'Write to file 
        End If

    End Sub
    '-------------------------  Funktionen  Ende CustomFileWrite-------------------------
#End Region

#Region "Click Event"


    Private Sub cmd_diagnose_init_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles cmd_diagnose_init.Click
        ' The command is terminated with CR like every other command in this file; no reply is
        ' waited for.
        MSCommPC.Write("IN_DI" & vbCr)
    End Sub

    ''' <summary>
    ''' Shared by both options, so it runs for the button being cleared as well as the one being
    ''' set. Each block tests Checked, so only the selected option's text and file value are
    ''' applied. Option 1 shows speicherpfad and stores "fileserver"; option 0 clears the text and
    ''' stores "custom".
    ''' </summary>
    Private Sub opt_speicherpfad0_CheckedChanged( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles opt_speicherpfad1.CheckedChanged, opt_speicherpfad0.CheckedChanged

        If opt_speicherpfad1.Checked = True Then
            txt_speicherpfad_in_datei_schreiben.Text = speicherpfad
            WriteCustom(0)
        End If

        If opt_speicherpfad0.Checked = True Then
            txt_speicherpfad_in_datei_schreiben.Text = ""
            WriteCustom(1)
        End If

    End Sub

    Private Sub PWToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PWToolStripMenuItem.Click
        ' My.Forms returns the default PW instance, so a second click brings the open form forward
        ' instead of creating another.
        My.Forms.PW.Show()
        My.Forms.PW.BringToFront()
    End Sub

#End Region

#Region "Alte Analogspannung"


    Private Sub cmd_activate_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles cmd_activate.Click
        'Den Fahrbucht Analgo wert
        Slider1.Enabled = True
        NumericUpDown1.Enabled = True
        ' The text is scaled by 30 before sending. Example: "50" sends SOLL=1500. Text that Val
        ' cannot read sends SOLL=0.
        MSCommPC.Write("SOLL=" & Val(txt_sollwert.Text) * 30 & vbCr)
        ' While True, the slider and NumericUpDown handlers send each change to the board.
        sollwert_active = True
        cmd_deaktivieren.Enabled = True
        cmd_activate.Enabled = False
        txt_sollwert.ForeColor = Drawing.Color.Black
        ' The BIN buttons stay disabled while analog mode is active, so only one setpoint mode is
        ' active at a time.
        cmd_bin_r.Enabled = False
        cmd_bin_l.Enabled = False
        cmd_bin_stop.Enabled = False
    End Sub

    ''' <summary>
    ''' Undoes cmd_activate_Click step by step and sends SET_0. The red text marks the setpoint as
    ''' not active.
    ''' </summary>
    Private Sub cmd_deaktivieren_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles cmd_deaktivieren.Click

        Slider1.Enabled = False
        NumericUpDown1.Enabled = False
        MSCommPC.Write("SET_0" & vbCr)  'der Warte wert auf 0
        sollwert_active = False
        cmd_deaktivieren.Enabled = False
        cmd_activate.Enabled = True
        txt_sollwert.ForeColor = Drawing.Color.Red
        cmd_bin_r.Enabled = True
        cmd_bin_l.Enabled = True
        cmd_bin_stop.Enabled = True
    End Sub

#End Region

#Region "Neue Analogspannung"


    Private Sub cmd_bin_r_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd_bin_r.Click
        ' Disabling cmd_activate keeps analog mode from starting while a BIN command runs;
        ' cmd_deaktivieren and cmd_bin_stop enable it again.
        MSCommPC.Write("BIN_R" & vbCr)
        cmd_activate.Enabled = False
    End Sub
    Private Sub cmd_bin_stop_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd_bin_stop.Click
        ' Resets the same state as cmd_deaktivieren_Click, but leaves Slider1, NumericUpDown1 and
        ' the BIN buttons as they are.
        MSCommPC.Write("SET_0" & vbCr)  'der Warte wert auf 0
        sollwert_active = False
        cmd_deaktivieren.Enabled = False
        cmd_activate.Enabled = True
        txt_sollwert.ForeColor = Drawing.Color.Red

        cmd_activate.Enabled = True

    End Sub
    Private Sub cmd_bin_l_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd_bin_l.Click
        MSCommPC.Write("BIN_L" & vbCr)
        cmd_activate.Enabled = False
    End Sub

#End Region

#Region "NumericUpDown"


    Private Sub NumericUpDown1_ValueChanged( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
    Handles NumericUpDown1.ValueChanged
        ' Changes made while the setpoint is inactive are neither copied nor sent.
        If sollwert_active = True Then
            ' The slider follows the box, and the same value goes into the SOLL= line and
            ' txt_sollwert. Example: 40 sends SOLL=1200 and sets txt_sollwert to 40, which the
            ' next activation reads.
            Slider1.Value = NumericUpDown1.Value
            MSCommPC.Write("SOLL=" & (Slider1.Value * 30) & vbCr)
            txt_sollwert.Text = Slider1.Value
        End If
    End Sub

#End Region

#Region "Slider"
    Private Sub Slider1_Scroll( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles Slider1.Scroll
        If sollwert_active = True Then
            ' Setting NumericUpDown1.Value raises NumericUpDown1_ValueChanged when the value
            ' differs. That handler sends the same SOLL= line and updates txt_sollwert, so one
            ' scroll step can send the value twice.
            NumericUpDown1.Value = Slider1.Value
            MSCommPC.Write("SOLL=" & (Slider1.Value * 30) & vbCr)
        End If
    End Sub

#End Region

#Region "ComboBox"


    Private Sub comboxSoftwareSchalter_SelectedIndexChanged( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles comboxSoftwareSchalter.SelectedIndexChanged
        ' Red marks a selection that differs from what the board last reported.
        comboxSoftwareSchalter.ForeColor = Drawing.Color.Red

    End Sub

#End Region

#Region "Text_Changed"
    Private Sub txtDrehmomentOben_TextChanged( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles txtDrehmomentOben.TextChanged
        ' The text is always turned red. drehmo_oben_changed is True only while the text differs
        ' from txt_drehmo_oben; typing the original value back clears the flag.
        txtDrehmomentOben.ForeColor = Drawing.Color.Red
        If txtDrehmomentOben.Text <> txt_drehmo_oben.Text Then drehmo_oben_changed = True
        If txtDrehmomentOben.Text = txt_drehmo_oben.Text Then drehmo_oben_changed = False
    End Sub
    Private Sub txtDrehmomentUnten_TextChanged( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles txtDrehmomentUnten.TextChanged
        ' Same rule as the upper torque, compared against txt_drehmo_unten and tracked in
        ' drehmo_unten_changed.
        txtDrehmomentUnten.ForeColor = Drawing.Color.Red
        If txtDrehmomentUnten.Text <> txt_drehmo_unten.Text Then drehmo_unten_changed = True
        If txtDrehmomentUnten.Text = txt_drehmo_unten.Text Then drehmo_unten_changed = False
    End Sub

    Private Sub txtMaxWerk_TextChanged( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles txtMaxWerk.TextChanged
        'Wenn Zeigemodus: Es wird kein MsgBox oder anderes MsgBox angezeigt!
        Dim lj_code As Integer
        ' Starts at 0 and is only computed outside zeigemodus.
        lj_code = 0
        ' In zeigemodus neither the colour nor the warning changes, so a value loaded for display
        ' raises no warning.
        If zeigemodus = False Then
            txtMaxWerk.ForeColor = Drawing.Color.Black
            ' The exact value 65535 skips the range check and stays black.
            If Val(txtMaxWerk.Text) = 65535.0 Then Exit Sub
            ' Example: txt_rx(17) to (20) holding 1, 0, 1, 0 give 0 + 1 * 2 + 0 * 4 + 1 * 8 = 10,
            ' which selects the narrower range.
            lj_code = Val(Str(txt_rx(20).Text)) + Val(Str(txt_rx(19).Text)) * 2 + Val(Str(txt_rx(18).Text)) * 4 + Val(Str(txt_rx(17).Text)) * 8
            ' lj_code is a 4-bit value with txt_rx(17) as bit 3 and txt_rx(20) as bit 0. At lj_code = 10
            ' (binary 1010) the allowed range is 4000 to 4800, otherwise 5000 to 5800.
            If (lj_code = 10 And (Val(txtMaxWerk.Text) < 4000 Or Val(txtMaxWerk.Text) > 4800)) Or (lj_code <> 10 And (Val(txtMaxWerk.Text) < 5000 Or Val(txtMaxWerk.Text) > 5800)) Then
                ' Only "english" and "deutsch" show the warning; any other language value only
                ' turns the text red.
                If language = "english" Then
                    Warnings.Show()
                    Warnings.Focus()
                    Warnings.lb_warnung.Text = "The values for the factory-setup" & vbCrLf & "are outside the defined limits!"
                End If
                If language = "deutsch" Then
                    Warnings.Show()
                    Warnings.Focus()
                    Warnings.lb_warnung.Text = "Die Werte der Werkskalibrierung" & vbCrLf & "liegen außerhalb der festgelegten Grenzen!"
                End If
                ' Red is the only lasting mark of an out-of-range value; Timer_Prüfprotokoll
                ' checks the same limits again for Check0.
                txtMaxWerk.ForeColor = Drawing.Color.Red
                Exit Sub
            End If    'protokoll
        End If

    End Sub


    Private Sub txtMinWerk_TextChanged( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtMinWerk.TextChanged
        'Wenn Zeigemodus: Es wird kein MsgBox oder anderes MsgBox angezeigt!

        Dim lj_code As Integer
        ' Same structure as txtMaxWerk_TextChanged, with the lower range.
        lj_code = 0
        If zeigemodus = False Then
            txtMinWerk.ForeColor = Drawing.Color.Black
            ' 65535 again skips the check.
            If Val(txtMinWerk.Text) = 65535.0 Then Exit Sub
            ' Example: 700 is rejected at lj_code = 10 (below 800) but accepted at any other code
            ' (between 200 and 1000).
            lj_code = Val(Str(txt_rx(20).Text)) + Val(Str(txt_rx(19).Text)) * 2 + Val(Str(txt_rx(18).Text)) * 4 + Val(Str(txt_rx(17).Text)) * 8
            ' At lj_code = 10 the allowed range is 800 to 1600, otherwise 200 to 1000.
            If (lj_code = 10 And (Val(txtMinWerk.Text) < 800 Or Val(txtMinWerk.Text) > 1600)) Or (lj_code <> 10 And (Val(txtMinWerk.Text) < 200 Or Val(txtMinWerk.Text) > 1000)) Then
                ' Same warning text as for the maximum value.
                If language = "english" Then
                    Warnings.Show()
                    Warnings.Focus()
                    Warnings.lb_warnung.Text = "The values for the factory-setup" & vbCrLf & "are outside the defined limits!"
                End If
                If language = "deutsch" Then
                    Warnings.Show()
                    Warnings.Focus()
                    Warnings.lb_warnung.Text = "Die Werte der Werkskalibrierung" & vbCrLf & "liegen außerhalb der festgelegten Grenzen!"
                End If
                txtMinWerk.ForeColor = Drawing.Color.Red
                Exit Sub
            End If    'protokoll
        End If

    End Sub


    Private Sub txtPcPort_TextChanged( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtPcPort.TextChanged
        Dim i As Integer

        ' Each ReDim without Preserve discards the earlier array, so only the last pass counts.
        ' The array ends with indices 0 to 200, all empty, and the collected receive string is
        ' cleared with it.
        For i = 0 To 200
            ReDim uart_rx_pc_var_string(i)
        Next
        uart_rx_pc_var_str = ""

    End Sub
    Private Sub txt_pp_seriennummer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_pp_seriennummer.TextChanged
        ' Editing the serial number unchecks Check1 and so turns Prüfpunkt5 red.
        ' Timer_Prüfprotokoll checks it again on the next tick while txt_rx(25) reads 1.
        Check1.Checked = False
    End Sub

#End Region

#Region "write_to_File"

    Private Sub cmdindateischreiben_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmdindateischreiben.Click
        ' Both flags are set before any save path is taken, so they also stay set when the share
        ' check fails.
        write_to_file_pushed = True
        enable_speichern_in_file = 0
        ' With option 0 (custom) the file is written without a path check.
        If opt_speicherpfad0.Checked = True Then write_to_file()
        If opt_speicherpfad1.Checked = True Then
            ' Directory.Exists returns False instead of throwing when the share cannot be reached,
            ' so the message below covers both a missing folder and a lost connection.
            If Directory.Exists("\\fileserver.example\Daten\Datensatz\MELRETIX\Auslieferung\") Then
                write_to_file()
            Else
                MsgBox("Es konnte keine Verbindung zum Filserver aufgebaut werden. Um einen Datensatz abzuspeichern überprüfen Sie bitte die Netzwerkverbindung und wiederholen den Vorgang!")
                ' Returning here also skips the serial-number warning.
                Exit Sub
            End If
        End If
        ' The warning comes after the save and does not block it.
        If txt_serialnumber.Text = "predefined" Then
            My.Forms.Warnings.Show()
            My.Forms.Warnings.Focus()
            My.Forms.Warnings.lb_warnung.Text = "Seriennummer = predefined" & vbCrLf & "bitte Seriennummer in Antrieb schreiben!"
        End If

    End Sub

    Private Sub cmdindateischreiben_customer_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmdindateischreiben_customer.Click
        ' Saves directly, without the flags, the option check or the share check of
        ' cmdindateischreiben_Click.
        write_to_file()

    End Sub


    Private Sub Check0_CheckedChanged( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Check0.CheckedChanged
        ' Check0, Check1 and Check2 drive Prüfpunkt2, 5 and 7, which Timer_Prüfprotokoll combines
        ' into Prüfpunkt9.
        If Check0.Checked = True Then Prüfpunkt2.BackColor = Drawing.Color.Green
        If Check0.Checked = False Then Prüfpunkt2.BackColor = Drawing.Color.Red
    End Sub

    Private Sub Check1_CheckedChanged( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        If Check1.Checked = True Then Prüfpunkt5.BackColor = Drawing.Color.Green
        If Check1.Checked = False Then Prüfpunkt5.BackColor = Drawing.Color.Red
    End Sub

    Private Sub Check2_CheckedChanged( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles Check2.CheckedChanged
        If Check2.Checked = True Then Prüfpunkt7.BackColor = Drawing.Color.Green
        If Check2.Checked = False Then Prüfpunkt7.BackColor = Drawing.Color.Red
    End Sub

    Private Sub cmd_set_vk_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmd_set_vk.Click

        ' With the counter at 0 the first timer tick sends nothing; the values go out on ticks 1
        ' to 11.
        timer_set_vk_counter = 0
        ' Val gives 0 for the empty field before the first frame. The sequence only starts when the
        ' value is 2.
        If Val(txt_rx(100).Text) = 2 Then
            TimerSet_VK.Enabled = True
        End If
    End Sub

    Private Sub cmd_set_vk_linear_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmd_set_vk_linear.Click

        ' Preset with evenly spaced steps of 10 from 0 to 100; nothing is sent until cmd_set_vk is
        ' pressed.
        vk_set0.Value = 0
        vk_set1.Value = 10
        vk_set2.Value = 20
        vk_set3.Value = 30
        vk_set4.Value = 40
        vk_set5.Value = 50
        vk_set6.Value = 60
        vk_set7.Value = 70
        vk_set8.Value = 80
        vk_set9.Value = 90
        vk_set10.Value = 100

    End Sub

    Private Sub cmd_set_vk_log_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmd_set_vk_log.Click

        ' Preset that rises steeply at first (0 to 36 in the first step) and flattens toward 100
        ' (99 to 100 in the last step); also sent only by cmd_set_vk.
        vk_set0.Value = 0
        vk_set1.Value = 36
        vk_set2.Value = 56
        vk_set3.Value = 69
        vk_set4.Value = 78
        vk_set5.Value = 85
        vk_set6.Value = 91
        vk_set7.Value = 95
        vk_set8.Value = 98
        vk_set9.Value = 99
        vk_set10.Value = 100

    End Sub

#End Region


    '--------- die drei Schrittbetrieb Buttons ----------

#Region "Schrittbetrieb 3 Buttons"


    Private Sub cmd_wert_zu_übernehmen_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd_wert_zu_übernehmen.Click
        ' Copies the torque currently displayed; the flag turns Prüfpunkt3 green on the next
        ' checklist tick. Nothing in this file resets any of the three flags.
        txt_pp_stellkraft_zu.Text = txt_drehmomentanzeige.Text
        wert_1_übernommen = True
    End Sub

    Private Sub cmd_wert_auf_übernehmen_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd_wert_auf_übernehmen.Click
        ' Same for the opening value and Prüfpunkt4.
        txt_pp_stellkraft_auf.Text = txt_drehmomentanzeige.Text
        wert_2_übernommen = True
    End Sub


    Private Sub cmd_wert_failsafe_übernehmen_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmd_wert_failsafe_übernehmen.Click
        ' Same for the failsafe value and Prüfpunkt6.
        txt_pp_failsafe_kraft.Text = txt_drehmomentanzeige.Text
        wert_3_übernommen = True
    End Sub

    Private Sub Timer_Prüfprotokoll_Tick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Timer_Prüfprotokoll.Tick
        ' Each point is set by a pair of opposite tests, so exactly one colour is applied on every
        ' tick.
        If Check1.Checked = True Then Prüfpunkt5.BackColor = Drawing.Color.Green
        If Check1.Checked = False Then Prüfpunkt5.BackColor = Drawing.Color.Red

        ' Only empty text counts as missing; whitespace turns the point green.
        If txt_pp_betriebsauftrags_nummer.Text = "" Then Prüfpunkt0.BackColor = Drawing.Color.Red
        If txt_pp_betriebsauftrags_nummer.Text <> "" Then Prüfpunkt0.BackColor = Drawing.Color.Green

        If txt_pp_seriennummer.Text = "" Then Prüfpunkt1.BackColor = Drawing.Color.Red
        If txt_pp_seriennummer.Text <> "" Then Prüfpunkt1.BackColor = Drawing.Color.Green

        If txt_pp_prüfer.Text = "" Then Prüfpunkt8.BackColor = Drawing.Color.Red
        If txt_pp_prüfer.Text <> "" Then Prüfpunkt8.BackColor = Drawing.Color.Green

        ' This only checks Check1 and never unchecks it; clearing it is left to
        ' txt_pp_seriennummer_TextChanged.
        If Val(txt_rx(25).Text) = 1 Then Check1.Checked = True
        ' Check0 follows the limits of txtMinWerk_TextChanged and txtMaxWerk_TextChanged: at
        ' lj_code = 10 800 to 1600 and 4000 to 4800, otherwise 200 to 1000 and 5000 to 5800.
        Dim lj_code As Integer = Val(txt_rx(20).Text) + Val(txt_rx(19).Text) * 2 + Val(txt_rx(18).Text) * 4 + Val(txt_rx(17).Text) * 8
        ' Unlike the TextChanged handlers, Val is applied to the text directly here. Example: at
        ' lj_code 3 with txtMinWerk 500 and txtMaxWerk 5400, both lie inside 200 to 1000 and 5000
        ' to 5800, so Check0 is checked and Prüfpunkt2 turns green.
        Dim min_unten As Integer = If(lj_code = 10, 800, 200), min_oben As Integer = If(lj_code = 10, 1600, 1000)
        Dim max_unten As Integer = If(lj_code = 10, 4000, 5000), max_oben As Integer = If(lj_code = 10, 4800, 5800)
        ' This line and the next are complementary, so Check0 always matches the current values,
        ' including after a display load where no warning appeared.
        If Val(txtMinWerk.Text) < min_unten Or Val(txtMinWerk.Text) > min_oben Or Val(txtMaxWerk.Text) < max_unten Or Val(txtMaxWerk.Text) > max_oben Then Check0.Checked = False
        If Val(txtMinWerk.Text) >= min_unten And Val(txtMinWerk.Text) <= min_oben And Val(txtMaxWerk.Text) >= max_unten And Val(txtMaxWerk.Text) <= max_oben Then Check0.Checked = True

        If wert_1_übernommen = True Then Prüfpunkt3.BackColor = Drawing.Color.Green
        If wert_1_übernommen = False Then Prüfpunkt3.BackColor = Drawing.Color.Red

        If wert_2_übernommen = True Then Prüfpunkt4.BackColor = Drawing.Color.Green
        If wert_2_übernommen = False Then Prüfpunkt4.BackColor = Drawing.Color.Red

        If wert_3_übernommen = True Then Prüfpunkt6.BackColor = Drawing.Color.Green
        If wert_3_übernommen = False Then Prüfpunkt6.BackColor = Drawing.Color.Red

        ' Prüfpunkt9 turns green and saving is enabled only while all points 0 to 8 are green.
        If Prüfpunkt0.BackColor = Drawing.Color.Green And Prüfpunkt1.BackColor = Drawing.Color.Green And Prüfpunkt2.BackColor = Drawing.Color.Green And Prüfpunkt3.BackColor = Drawing.Color.Green And Prüfpunkt4.BackColor = Drawing.Color.Green And Prüfpunkt5.BackColor = Drawing.Color.Green And Prüfpunkt6.BackColor = Drawing.Color.Green And Prüfpunkt7.BackColor = Drawing.Color.Green And Prüfpunkt8.BackColor = Drawing.Color.Green Then
            ' Prüfpunkt9 is only a summary and is not part of its own condition.
            Prüfpunkt9.BackColor = Drawing.Color.Green
            cmd_protokoll_speichern.Enabled = True
        End If
        ' Any single red point disables saving again on the same tick.
        If Prüfpunkt0.BackColor = Drawing.Color.Red Or Prüfpunkt1.BackColor = Drawing.Color.Red Or Prüfpunkt2.BackColor = Drawing.Color.Red Or Prüfpunkt3.BackColor = Drawing.Color.Red Or Prüfpunkt4.BackColor = Drawing.Color.Red Or Prüfpunkt5.BackColor = Drawing.Color.Red Or Prüfpunkt6.BackColor = Drawing.Color.Red Or Prüfpunkt7.BackColor = Drawing.Color.Red Or Prüfpunkt8.BackColor = Drawing.Color.Red Then
            Prüfpunkt9.BackColor = Drawing.Color.Red
            cmd_protokoll_speichern.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Sends v0 to v10 one per tick, so the board gets one line per interval. com_enable is 0 for
    ''' the whole run and is set to 1 again on tick 12. A full run takes 13 ticks, counting the
    ''' silent first one.
    ''' </summary>
    Private Sub TimerSet_VK_Tick( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles TimerSet_VK.Tick


        ' Cleared again on every tick, so it stays 0 until the final step, even if it is changed
        ' in between.
        com_enable = 0


        If timer_set_vk_counter = 1 Then
            MSCommPC.Write("v0=" & vk_set0.Value & vbCr)
        End If

        If timer_set_vk_counter = 2 Then
            MSCommPC.Write("v1=" & vk_set1.Value & vbCr)
        End If

        If timer_set_vk_counter = 3 Then
            MSCommPC.Write("v2=" & vk_set2.Value & vbCr)
        End If

        If timer_set_vk_counter = 4 Then
            MSCommPC.Write("v3=" & vk_set3.Value & vbCr)
        End If

        If timer_set_vk_counter = 5 Then
            MSCommPC.Write("v4=" & vk_set4.Value & vbCr)
        End If

        If timer_set_vk_counter = 6 Then
            MSCommPC.Write("v5=" & vk_set5.Value & vbCr)
        End If

        If timer_set_vk_counter = 7 Then
            MSCommPC.Write("v6=" & vk_set6.Value & vbCr)
        End If

        If timer_set_vk_counter = 8 Then
            MSCommPC.Write("v7=" & vk_set7.Value & vbCr)
        End If

        If timer_set_vk_counter = 9 Then
            MSCommPC.Write("v8=" & vk_set8.Value & vbCr)
        End If


        If timer_set_vk_counter = 10 Then
            MSCommPC.Write("v9=" & vk_set9.Value & vbCr)
        End If

        If timer_set_vk_counter = 11 Then
            MSCommPC.Write("v10=" & vk_set10.Value & vbCr)
        End If


        If timer_set_vk_counter = 12 Then
            ' Stopping here with the counter at 12 ends the run. The next cmd_set_vk click starts
            ' again from 0.
            TimerSet_VK.Enabled = False
            com_enable = 1
        End If

        ' The counter is increased after the tests, so the value set by cmd_set_vk (0) is the one
        ' the first tick sees.
        timer_set_vk_counter = timer_set_vk_counter + 1
    End Sub



#End Region


End Class
