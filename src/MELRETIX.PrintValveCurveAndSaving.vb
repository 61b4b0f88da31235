' Part of the main form: it prints the received values, sets valve-curve presets, saves settings
' on close, drives the one-shot timers that enable buttons and trigger intermediate saving, and
' offers a small setpoint and actual-value interface. The txt_rx text boxes are the shared source
' of data. CSV_Var_Name supplies the label for each index, and language selects English or German
' wording. Printing needs a set order: the print menu handler builds the report into the field
' temp_text, PrintDocument1.Print then raises PrintPage, and PrintPage draws that same text
' together with the diagrams. The power-on counter in rx38 starts Timer_Zwischenspeichern, which
' calls zwischenspeichern once per counted power-on.
Partial Public Class MELRETIX

#Region " Vom Windows Form Designer generierter Code "

    'UserForm überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base-class disposal run even when disposing the components
        ' throws.
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form Designer benötigt.

#End Region

#Region "Drucken"

    ''' <summary>
    ''' Builds the whole report as one string in temp_text, section by section, and then hands the
    ''' drawing to PrintDocument1_PrintPage through the print dialog. Every value line has the form
    ''' padding + CSV_Var_Name(i) + " = " + value, with all spaces removed from the value.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        ' Any runtime error jumps to err_abort. Normal completion also falls through to that label
        ' with Err.Number 0. An error is shown there, so a failed print does not pass unnoticed.
        On Error GoTo err_abort

        Dim i As Integer
        Dim zeilen_text As String
        Dim Filename_string As String


        Dim drucken_beginnt_mit_freiraum As String
        drucken_beginnt_mit_freiraum = "                                   "

        ' txt_rx(0) being empty is taken as "nothing received yet". In that case nothing is built
        ' or printed. If language is neither value, no message appears either.
        If txt_rx(0).Text = "" Then                                   ' kein Wert empfangen???
            If language = "english" Then
                MessageBox.Show("no values for printing available", "error")
            End If
            If language = "deutsch" Then
                MessageBox.Show("keine Wert zum Drucken verfügbar", "Fehler")
            End If

        Else

            ' temp_text is a form-level field, not a local. PrintPage reads it later, so it must
            ' be complete before Print is called.
            temp_text = ""
            temp_text = temp_text + Chr(13) + Chr(10) + Chr(13) + Chr(10) + Chr(13) + Chr(10)

            ' In normal mode the header uses the current clock. Str puts a leading space before
            ' each positive number, so the 5th of March prints as " 5. 3.". The header lines are
            ' written only for "english" or "deutsch", while the section headings below fall back
            ' to German for any other language.
            If zeigemodus = False Then
                If language = "english" Then
                    temp_text = temp_text + drucken_beginnt_mit_freiraum + "Date: " & Str(Date.Now.Day) & "." & Str(Date.Now.Month) & "." _
                    & Str(Date.Now.Year) & ", Time: " & Str(Date.Now.Hour) & ":" & Str(Date.Now.Minute) & ":" & Str(Date.Now.Second) _
                    & " Board: " & lb_board.Text _
                    & ", Domain: " & Environ("USERNAME") + " " + Environ("USERDOMAIN") + " " + Chr(13) + Chr(10)
                End If
                If language = "deutsch" Then
                    temp_text = temp_text + drucken_beginnt_mit_freiraum + "Datum: " & Str(Date.Now.Day) & "." & Str(Date.Now.Month) & "." _
                    & Str(Date.Now.Year) & ", Zeit: " & Str(Date.Now.Hour) & ":" & Str(Date.Now.Minute) & ":" & Str(Date.Now.Second) _
                    & " Platine: " & lb_board.Text _
                    & ", Domäne: " & Environ("USERNAME") + " " + Environ("USERDOMAIN") + " " + Chr(13) + Chr(10)
                End If
            End If

            ' In show mode the header comes from the lbl_zeige_info5 to lbl_zeige_info9 labels
            ' instead of the clock and environment. This output starts without the usual padding.
            If zeigemodus = True Then                                                           ' kein Zugriff auf Tabelle möglich... daher Parameter nicht vorhanden, nur bei normalen Auslese-Betrieb
                If language = "english" Then
                    temp_text = temp_text + "        show mode        " + "Date: " _
                        + lbl_zeige_info5.Text + ", Time: " _
                        + lbl_zeige_info6.Text + " Board: " _
                        + lbl_zeige_info7.Text + ", Domain: " _
                        + lbl_zeige_info8.Text + " " _
                        + lbl_zeige_info9.Text + " " + Chr(13) + Chr(10)
                End If
                If language = "deutsch" Then
                    temp_text = temp_text + "        zeigemodus       " + "Datum: " _
                        + lbl_zeige_info5.Text + ", Zeit: " _
                        + lbl_zeige_info6.Text + " Platine: " _
                        + lbl_zeige_info7.Text + ", Domäne: " _
                        + lbl_zeige_info8.Text + " " _
                        + lbl_zeige_info9.Text + " " + Chr(13) + Chr(10)
                End If
            End If


            ' Dateiname erstellen anhand des Parameters #45 ArtikelNr
            zeilen_text = txt_rx(45).Text
            ' Replace starting at position 1 with count -1 removes every space, so a value such as
            ' "AB 12 3" becomes "AB123". The same string also becomes part of the print job name.
            zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
            Filename_string = zeilen_text

            ' Index 45 is printed here, and again inside the Flash section, because the loop over
            ' 34 to 52 includes it.
            temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(45) + ": " + zeilen_text + Chr(13) + Chr(10) + Chr(13) + Chr(10) + Chr(13) + Chr(10)


            If language = "english" Then
                temp_text = temp_text + drucken_beginnt_mit_freiraum + "-------------" & " DIP-Switch S2 --------                                          reaction-histogramm:" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + drucken_beginnt_mit_freiraum + "-------------" & " DIP-Schalter S2 --------                                        Reaktions-Histogramm:" + Chr(13) + Chr(10)
            End If

            ' The sections cover fixed index ranges: 0–9, 10–15, 16–33, 34–52, 53–69, 70–99,
            ' 101–111 and 112–114. Index 100 never gets a value line of its own. It only decides
            ' which Diagnose heading is written.
            For i = 0 To 9

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)
            Next

            If language = "english" Then
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Error ---------------------" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Fehler ---------------------" + Chr(13) + Chr(10)
            End If
            For i = 10 To 15

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)

            Next

            If language = "english" Then
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " I/O -----------------------" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " E/A -----------------------" + Chr(13) + Chr(10)
            End If
            For i = 16 To 33

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)

            Next

            If language = "english" Then
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Flash --------------------                                           position-histogramm:" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Flash --------------------                                           Positions-Histogramm:" + Chr(13) + Chr(10)
            End If
            For i = 34 To 52

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)
            Next

            If language = "english" Then
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Variables ---------------" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Variablen ---------------" + Chr(13) + Chr(10)
            End If
            For i = 53 To 69

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)
            Next

            If Val(txt_rx(100).Text) = 2 Then
                If language = "english" Then
                    temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Diagnose ---------------                                          valvecurve:" + Chr(13) + Chr(10)
                Else
                    temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Diagnose ---------------                                          Ventilkennlinie:" + Chr(13) + Chr(10)
                End If
            End If
            If Val(txt_rx(100).Text) = 1 Then
                If language = "english" Then
                    temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Diagnose ---------------" + Chr(13) + Chr(10)
                Else
                    temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Diagnose ---------------" + Chr(13) + Chr(10)
                End If
            End If



            For i = 70 To 99

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)
            Next

            If language = "english" Then
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Valve Curve -----------" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-----------" & " VentilKennlinie ---------" + Chr(13) + Chr(10)
            End If
            For i = 101 To 111

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)
            Next

            If language = "english" Then
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " CRC ---------------------" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " CRC ---------------------" + Chr(13) + Chr(10)
            End If
            For i = 112 To 114

                zeilen_text = txt_rx(i).Text
                zeilen_text = Replace(zeilen_text, " ", "", 1, -1, CompareMethod.Binary)
                temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(i) + " = " + zeilen_text + Chr(13) + Chr(10)
            Next

            If language = "english" Then
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-------------" & " Torque ------------------" + Chr(13) + Chr(10)
            Else
                temp_text = temp_text + Chr(13) + Chr(10) + drucken_beginnt_mit_freiraum + "-----------" & " Drehmoment ----------------" + Chr(13) + Chr(10)
            End If

            Dim hold_min_text As String
            Dim hold_max_text As String

            ' The torque hold values come from their own text boxes, not from txt_rx. An empty box
            ' prints as "/", so the line never ends in a bare "=".
            hold_min_text = txt_drehmo_min_hold.Text
            hold_max_text = txt_drehmo_max_hold.Text
            If txt_drehmo_min_hold.Text = "" Then
                hold_min_text = "/"
            End If
            If txt_drehmo_max_hold.Text = "" Then
                hold_max_text = "/"
            End If

            temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(115) + " = " + hold_min_text + Chr(13) + Chr(10)
            temp_text = temp_text + drucken_beginnt_mit_freiraum + CSV_Var_Name(116) + " = " + hold_max_text + Chr(13) + Chr(10)


            ' The dialog must be given the document before it is shown, so that the printer chosen
            ' in it applies to PrintDocument1.
            PrintDialog1.Document = PrintDocument1                        '             Attach the prtdoc object to your PrintDialog.

            ' Only OK prints. On cancel, temp_text stays built but nothing is sent.
            If PrintDialog1.ShowDialog() = DialogResult.OK Then         'show your PrintDialog and wait for response

                ' The job name repeats the Str spacing: article "AB123" at 14:05:09 gives
                ' "..._AB123_ 5_ 3_ 2..._ 14_ 5_ 9".
                PrintDocument1.DocumentName = "MELRETIX_" & Filename_string & "_" & Str(Date.Now.Day) & "_" & Str(Date.Now.Month) & "_" & Str(Date.Now.Year) & "_" & Str(Date.Now.Hour) & "_" & Str(Date.Now.Minute) & "_" & Str(Date.Now.Second)
                PrintDocument1.Print()                                      '             Go Print your Document
            End If

        End If

' Normal completion also arrives here, with Err.Number 0, and ends without any message.
err_abort:
        If Err.Number = 32755 Then Exit Sub             ' Dialog aborted...
        If Err.Number <> 0 Then MessageBox.Show(Err.Description, If(language = "deutsch", "Fehler", "error"))

    End Sub

    ''' <summary>
    ''' The Settings form is shared by several settings. Its label and text box are filled before it
    ''' is shown, so that it edits the torque port. If language matches neither value, lb1 keeps
    ''' whatever text it had before.
    ''' </summary>
    Private Sub TorquemeterPortnumberToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TorquemeterPortnumberToolStripMenuItem.Click
        If language = "english" Then
            Settings.lb1.Text = "Torquemeter-Portnumber:"
        End If
        If language = "deutsch" Then
            Settings.lb1.Text = "Kraftmesser-Portnummer:"
        End If
        Settings.txt_settings.Text = Me.txt_com_torque_port.Text
        Settings.Show()
    End Sub

    ''' <summary>
    ''' Draws everything on a single page, because HasMorePages is never set. The text is drawn at
    ''' 10,10 in a 5-point font, which keeps the long report on the page. Magenta marks show-mode
    ''' printouts and blue marks live readouts.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim font0 As Font = New Font("Arial", 5)
        Dim R1 As New Rectangle(215, 80, 300, 300)
        Dim R2 As New Rectangle(200, 400, 600, 300)
        Dim R3 As New Rectangle(200, 720, 600, 300)

        If zeigemodus = True Then
            e.Graphics.DrawString(temp_text, font0, Brushes.Magenta, 10, 10)
        End If
        If zeigemodus = False Then
            e.Graphics.DrawString(temp_text, font0, Brushes.Blue, 10, 10)
        End If

        ' The rectangles are fixed positions in the page's units. diag1 is drawn at the top right
        ' of the text start, diag0 below it, and diag2 further down.
        diag1.Printing.PrintPaint(e.Graphics, R1)
        diag0.Printing.PrintPaint(e.Graphics, R2)

        ' This uses the same test as the Diagnose heading, so the third diagram is printed only
        ' when the text announced a valve curve.
        If Val(txt_rx(100).Text) = 2 Then
            diag2.Printing.PrintPaint(e.Graphics, R3)
        End If
        ' The font is created on each page call and released here.
        font0.Dispose()

    End Sub

#End Region

#Region "Ventilkennlinie"

    Private Sub cmd_set_vk_Click_1(sender As System.Object, e As System.EventArgs) Handles cmd_set_vk.Click
        ' Resetting the counter first means TimerSet_VK always starts from zero, even after an
        ' earlier run that was cut short.
        timer_set_vk_counter = 0
        ' The timer starts only when txt_rx(100) is 2. Val gives 0 for the empty field before the
        ' first frame, so the button then does nothing.
        If Val(txt_rx(100).Text) = 2 Then TimerSet_VK.Enabled = True

    End Sub
    ''' <summary>
    ''' Fills the eleven valve-curve setpoints with evenly spaced values from 0 to 100, in steps of
    ''' 10.
    ''' </summary>
    Private Sub cmd_set_vk_linear_Click_1(sender As System.Object, e As System.EventArgs) Handles cmd_set_vk_linear.Click
        Me.vk_set0.Value = 0
        Me.vk_set1.Value = 10
        Me.vk_set2.Value = 20
        Me.vk_set3.Value = 30
        Me.vk_set4.Value = 40
        Me.vk_set5.Value = 50
        Me.vk_set6.Value = 60
        Me.vk_set7.Value = 70
        Me.vk_set8.Value = 80
        Me.vk_set9.Value = 90
        Me.vk_set10.Value = 100
    End Sub
    ''' <summary>
    ''' Fills the setpoints with a curve that rises steeply and then flattens. The steps are 36, 20,
    ''' 13, 9, 7, 6, 4, 3, 1 and 1, so the points again end at 100.
    ''' </summary>
    Private Sub cmd_set_vk_log_Click_1(sender As System.Object, e As System.EventArgs) Handles cmd_set_vk_log.Click
        Me.vk_set0.Value = 0
        Me.vk_set1.Value = 36
        Me.vk_set2.Value = 56
        Me.vk_set3.Value = 69
        Me.vk_set4.Value = 78
        Me.vk_set5.Value = 85
        Me.vk_set6.Value = 91
        Me.vk_set7.Value = 95
        Me.vk_set8.Value = 98
        Me.vk_set9.Value = 99
        Me.vk_set10.Value = 100
    End Sub

#End Region

    Private Sub MELRETIX_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Die Einstellungen werden gespeichert
        My.Settings.DefaultPort = txtPcPort.Text
        ' The settings are written on every close, including a user close that only hides the
        ' window, so a later real close writes them again.
        My.Settings.DefaultPortTorque = txt_com_torque_port.Text
        My.Settings.Speicherpfad = speicherpfad
        My.Settings.SpeicherpfadVorlagePruefprotokoll = speicherpfad_vorlage_prüfprotokoll
        My.Settings.Speicherpfad_Ziel_Pruefprotokoll = speicherpfad_ziel_prüfprotokoll
        My.Settings.SecurityLevel = sec_level
        My.Settings.Language = language
        My.Settings.Save()  ' Save Settings !!!!

        ' In the test station this window is the station's link to the drive: a close by the user only hides it.
        If e.CloseReason = CloseReason.UserClosing And My.Application.ApplicationContext.MainForm IsNot Me Then
            ' Cancelling keeps the form and its fields alive, so the connection and the received
            ' values remain for the next Show.
            e.Cancel = True
            Hide()
        End If

    End Sub

    ''' <summary>
    ''' Builds the version text each time the menu opens. Versionsnummer is split into hundreds and
    ''' remainder, so "3107" gives 31 and 7, shown as "V1.31.7". A value that is not numeric gives
    ''' Val 0 and "V1.0.0".
    ''' </summary>
    Private Sub menue_Click(sender As System.Object, e As System.EventArgs) Handles menue.Click
        Dim highversion As Long
        Dim lowversion As Long
        Dim lastpart As Long
        Dim lastpart_after_dot As Long
        highversion = 1
        lowversion = Val(Versionsnummer)
        lastpart = lowversion \ 100
        lastpart_after_dot = lowversion Mod 100
        Dim version_printable As String
        version_printable = "V" + Trim(Str(highversion)) + "." + Trim(Str(lastpart)) + "." + Trim(Str(lastpart_after_dot))


        If language = "english" Then
            VersionToolStripMenuItem.Text = "Version: " + version_printable + " for MELRETIX-Firmwareversion V1.31.24 or higher | User: " + Environ("USERNAME") + " | Domain: " + Environ("USERDOMAIN")
        End If

        If language = "deutsch" Then
            VersionToolStripMenuItem.Text = "Version:" + version_printable + " für MELRETIX-Firmwareversion V1.31.24 oder höher | Benutzer: " + Environ("USERNAME") + " | Domäne: " + Environ("USERDOMAIN")
        End If
    End Sub

#Region "Zwischenspeichern und Speichern"

    ''' <summary>
    ''' This is a one-shot timer: it switches itself off after making the file-write button
    ''' available, so the enabling happens once per start.
    ''' </summary>
    Private Sub Timer_enable_write_to_file_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_enable_write_to_file.Tick
        in_datei_schreiben_enabled = True
        cmdindateischreiben.Visible = True
        Timer_enable_write_to_file.Enabled = False
    End Sub

    ''' <summary>
    ''' Also a one-shot timer: it enables and colours both transfer buttons once and then stops.
    ''' </summary>
    Private Sub Timer_enable_write_to_actuator_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_enable_write_to_actuator.Tick
        'aktivieren der übertragen buttons
        cmdindateischreiben.Enabled = True
        cmdübertragen.Enabled = True
        cmdindateischreiben.BackColor = Color.Lime
        cmdübertragen.BackColor = Color.Lime
        Timer_enable_write_to_actuator.Enabled = False
    End Sub
    ''' <summary>
    ''' Values at or above the upper bound, and negative values, are ignored and leave
    ''' last_power_ons unchanged.
    ''' </summary>
    Private Sub rx38_TextChanged(sender As System.Object, e As System.EventArgs) Handles rx38.TextChanged
        ' rx 38 ist die Anzahl der Kleinkondensator-Ladungen...kommt zu bestimmtem Zeitpunkt gleich 1
        ' wann? --> wenn die Instanz "power on" bei der MELRETIX BLOCK01 eingeleitet wird...
        If Val(rx38.Text) < 4294900000 And Val(rx38.Text) >= 0 Then
            power_ons = Val(rx38.Text)

            ' Only a step of exactly one starts intermediate saving. From 4, a new value of 5
            ' starts the timer, while 7 does not and just becomes the new reference, so the next
            ' step counts from 7.
            If power_ons = last_power_ons + 1 Then
                Timer_Zwischenspeichern.Enabled = True
            End If
            last_power_ons = power_ons
        End If
    End Sub
    Private Sub Timer_Zwischenspeichern_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_Zwischenspeichern.Tick
        ' Disabling the timer before the work makes each power-on lead to one zwischenspeichern
        ' call, not a repeating one.
        Timer_Zwischenspeichern.Enabled = False
        ' wenn nach einem Power on Vorgang der VK-Messung der Aktor nicht vollständig spricht, dann kann zwischengespeichert werden und mit Schreiben auf die Sd gewartet werden...
        zwischenspeichern()

    End Sub

    ''' <summary>
    ''' Both counters are checked on their own. When both are above zero, write_to_file runs first
    ''' and then zwischenspeichern, and the timer stops after a single tick.
    ''' </summary>
    Private Sub Timer_warte_mit_speichern_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_warte_mit_speichern.Tick
        If gewartet_mit_speichern > 0 Then
            write_to_file()
        End If
        If gewartet_mit_zwischenspeichern > 0 Then
            zwischenspeichern()
        End If
        Timer_warte_mit_speichern.Enabled = False
    End Sub

#End Region


#Region "Form abbilden"
    ' die Strings registrieren, damit jeder Wert als Textbox=String vorliegt...


#End Region

    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub


#Region "MELRETIX_komm"
    ''' <summary>
    ''' Returns 1 once the command has been written. The write does not wait for any answer. With 50
    ''' the port receives "SOLL=1500" followed by a carriage return.
    ''' </summary>
    Public Function MELRETIX_Set_Sollwert(wert As Long) As Long
        ' 0 when the setpoint cannot be sent; percent times 30 as cmd_activate sends it
        If MSCommPC.IsOpen = False Then Return 0
        MSCommPC.Write("SOLL=" & wert * 30 & vbCr)
        Return 1
    End Function
    Public Function MELRETIX_Get_Istwert() As Long
        ' -99 while there is no connection to the board
        If Timer_Variablenanforderung.Enabled = False OrElse txt_rx(27).Text = "" Then Return -99
        ' While polling runs and the field has text, this returns Val of it. Text that does not
        ' start with a number therefore gives 0, not -99.
        Return Val(txt_rx(27).Text)
    End Function

#End Region


#Region "SW-Debugging Funktionen"
    ''' <summary>
    ''' The click only sets ReadDebugInfoFlag. Nothing is read in this handler.
    ''' </summary>
    Private Sub ReadDebugInfo_Click(sender As System.Object, e As System.EventArgs) Handles ReadDebugInfo.Click
        ReadDebugInfoFlag = True
    End Sub

#End Region

End Class
