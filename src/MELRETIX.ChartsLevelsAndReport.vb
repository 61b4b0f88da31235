' Fills the three charts and the unit labels from the received value fields, applies the access
' level and show-mode look on a timer tick, appends one test unit to an Excel report and opens the
' port settings form. Chart values are read from the txt_rx field array with Val, and the language
' string selects which set of captions is written. The timer handler is the only place here that
' acts on a pending level change: it rearranges the controls and tabs once, clears the flag and
' restarts variable polling. The report routine opens either the existing workbook or the
' template, writes one row, saves it under the order number and then resets the test inputs.
Imports System.IO

Partial Public Class MELRETIX


    ''' <summary>
    ''' Draws the histogram of valve stem positions as ten percent bands in order, with each bar
    ''' height taken from fields 87 to 96. Clearing first keeps repeated calls from stacking a
    ''' second set of bars.
    ''' </summary>
    Private Sub diagramm_1_fuellen()

        'Ventilstellung ausgeben

        diag0.Series("position valve stem").Points.Clear()

        ' Val reads only the leading number, so "12abc" plots as 12 and empty or non-numeric text
        ' plots as 0.
        diag0.Series("position valve stem").Points.AddXY("0-10", Val(txt_rx(87).Text))
        diag0.Series("position valve stem").Points.AddXY("10-20", Val(txt_rx(88).Text))
        diag0.Series("position valve stem").Points.AddXY("20-30", Val(txt_rx(89).Text))
        diag0.Series("position valve stem").Points.AddXY("30-40", Val(txt_rx(90).Text))
        diag0.Series("position valve stem").Points.AddXY("40-50", Val(txt_rx(91).Text))
        diag0.Series("position valve stem").Points.AddXY("50-60", Val(txt_rx(92).Text))
        diag0.Series("position valve stem").Points.AddXY("60-70", Val(txt_rx(93).Text))
        diag0.Series("position valve stem").Points.AddXY("70-80", Val(txt_rx(94).Text))
        diag0.Series("position valve stem").Points.AddXY("80-90", Val(txt_rx(95).Text))
        diag0.Series("position valve stem").Points.AddXY("90-100", Val(txt_rx(96).Text))

    End Sub

    ''' <summary>
    ''' Shows how often the drive stopped, moved or oscillated, using fields 97, 98 and 99. The
    ''' category names follow the language, and a language other than the two handled leaves the
    ''' series empty after the clear.
    ''' </summary>
    Private Sub diagramm_2_fuellen()

        diag1.Series("reaction").Points.Clear()

        If language = "english" Then
            diag1.Series("reaction").Points.AddXY("stop", Val(txt_rx(97).Text))
            diag1.Series("reaction").Points.AddXY("drive", Val(txt_rx(98).Text))
            diag1.Series("reaction").Points.AddXY("oscillate", Val(txt_rx(99).Text))
        End If

        If language = "deutsch" Then
            diag1.Series("reaction").Points.AddXY("stehen", Val(txt_rx(97).Text))
            diag1.Series("reaction").Points.AddXY("fahren", Val(txt_rx(98).Text))
            diag1.Series("reaction").Points.AddXY("schwingen", Val(txt_rx(99).Text))
        End If


    End Sub

    ''' <summary>
    ''' Plots the valve characteristic at eleven stroke points from 0 to 100, and field 9 picks the
    ''' source. A value of 1 uses fields 101 to 111 and 0 draws the straight line y = x. Any other
    ''' value skips both branches, so the chart keeps whatever it showed before.
    ''' </summary>
    Private Sub diagramm_3_fuellen()

        'Kennlinie ausgeben

        If Val(txt_rx(9).Text) = 1 Then 'KAP oder torque
            diag2.Series("valvecurve").Points.Clear()
            diag2.Series("valvecurve").Points.AddXY("0", Val(txt_rx(101).Text))
            diag2.Series("valvecurve").Points.AddXY("10", Val(txt_rx(102).Text))
            diag2.Series("valvecurve").Points.AddXY("20", Val(txt_rx(103).Text))
            diag2.Series("valvecurve").Points.AddXY("30", Val(txt_rx(104).Text))
            diag2.Series("valvecurve").Points.AddXY("40", Val(txt_rx(105).Text))
            diag2.Series("valvecurve").Points.AddXY("50", Val(txt_rx(106).Text))
            diag2.Series("valvecurve").Points.AddXY("60", Val(txt_rx(107).Text))
            diag2.Series("valvecurve").Points.AddXY("70", Val(txt_rx(108).Text))
            diag2.Series("valvecurve").Points.AddXY("80", Val(txt_rx(109).Text))
            diag2.Series("valvecurve").Points.AddXY("90", Val(txt_rx(110).Text))
            diag2.Series("valvecurve").Points.AddXY("100", Val(txt_rx(111).Text))
        End If

        ' Example: with field 9 at 0, the point at "50" gets height 50, giving a linear reference
        ' curve whatever fields 101 to 111 hold.
        If Val(txt_rx(9).Text) = 0 Then

            diag2.Series("valvecurve").Points.Clear()
            diag2.Series("valvecurve").Points.AddXY("0", 0) 'kap
            diag2.Series("valvecurve").Points.AddXY("10", 10)
            diag2.Series("valvecurve").Points.AddXY("20", 20)
            diag2.Series("valvecurve").Points.AddXY("30", 30)
            diag2.Series("valvecurve").Points.AddXY("40", 40)
            diag2.Series("valvecurve").Points.AddXY("50", 50)
            diag2.Series("valvecurve").Points.AddXY("60", 60)
            diag2.Series("valvecurve").Points.AddXY("70", 70)
            diag2.Series("valvecurve").Points.AddXY("80", 80)
            diag2.Series("valvecurve").Points.AddXY("90", 90)
            diag2.Series("valvecurve").Points.AddXY("100", 100)
        End If


    End Sub

    ''' <summary>
    ''' Sets the force unit and the captions for speed, force and distance from Q_Antrieb. When it
    ''' is set the drive is labelled rotary (Nm, degrees), otherwise linear (kN, mm). The unit label
    ''' is set for any language, but the captions change only for the two known languages.
    ''' </summary>
    Private Sub Check500()

        If Q_Antrieb Then

            lb_kn.Text = "Nm"

            If language = "english" Then
                Label16.Text = "Operating speed:"
                Label92.Text = "Torque:"
                Label30.Text = "Distance [°]"
            End If

            If language = "deutsch" Then
                Label16.Text = "Stellzeit:"
                Label92.Text = "Drehmoment:"
                Label30.Text = "Distanz [°]"
            End If
        Else

            lb_kn.Text = "kN"

            If language = "english" Then
                Label16.Text = "Operating speed:"
                Label92.Text = "Force:"
                Label30.Text = "Distance [mm]"
            End If

            If language = "deutsch" Then
                Label16.Text = "Stellgeschwindigkeit:"
                Label92.Text = "Kraft:"
                Label30.Text = "Distanz [mm]"
            End If

        End If


    End Sub

    ''' <summary>
    ''' Runs on each tick: it shows the password form once when requested, applies a pending access
    ''' level change and repaints for show mode or normal mode.
    ''' </summary>
    Private Sub Timer_sec_level_Tick(sender As Object, e As EventArgs) Handles Timer_sec_level.Tick

        If pw_show Then
            pw_show = False
            PW.Show()
        End If

        ' Only a value of exactly 1 counts as a pending change, and it is set back to 0 at the end
        ' of this block, so the layout is rebuilt once per change and not on every tick.
        If sec_level_changed = 1 Then


            If sec_level = 1 Then


                ' Levels 1 and 2 first disable everything and then enable their own set, so
                ' controls enabled at a higher level do not stay enabled after stepping down.
                disable_all()
                enable_level_1()

                check_show_csv_settings.Enabled = True
                opt_speicherpfad1.Visible = False
                fr_extra_solderjumper.Visible = True
                cmdindateischreiben_customer.Visible = True

                ' Level 1 ends with none of the three pages shown, and the result does not depend
                ' on which pages were visible before.
                TabControl1.TabPages.Remove(TabPage3)
                TabControl1.TabPages.Remove(TabPage4)
                TabControl1.TabPages.Remove(TabPage5)

                rx53.Visible = False
                rx54.Visible = False
                rx55.Visible = False
                lb1.Visible = False
                Label1.Visible = False
                Label2.Visible = False

            End If

            If sec_level = 2 Then
                disable_all()
                enable_level_2()

                check_show_csv_settings.Visible = True
                check_show_csv_settings.Enabled = True
                opt_speicherpfad1.Visible = False
                fr_extra_solderjumper.Visible = True
                cmdindateischreiben_customer.Visible = True

                ' All three pages are removed, then pages 3 and 4 are put back at tab positions 2
                ' and 3, giving a fixed order with page 5 hidden.
                TabControl1.TabPages.Remove(TabPage3)
                TabControl1.TabPages.Remove(TabPage4)
                TabControl1.TabPages.Remove(TabPage5)
                TabControl1.TabPages.Insert(2, TabPage3)
                TabControl1.TabPages.Insert(3, TabPage4)


                rx53.Visible = False
                rx54.Visible = False
                rx55.Visible = False
                lb1.Visible = False
                Label1.Visible = False
                Label2.Visible = False

            End If


            ' Levels 3 and 4 enable everything and show all three pages in order. They differ in
            ' the order-number controls, the serial number field and the write buttons. Level 3
            ' shows the order lookup, locks the serial number as a grey read-only field and hides
            ' the plain write and transfer buttons.
            If sec_level = 3 Then
                enable_all()

                opt_speicherpfad1.Visible = True
                fr_flash_parameter.Visible = True
                fr_extra_solderjumper.Visible = False
                cmdindateischreiben_customer.Visible = False

                TabControl1.TabPages.Remove(TabPage3)
                TabControl1.TabPages.Remove(TabPage4)
                TabControl1.TabPages.Remove(TabPage5)
                TabControl1.TabPages.Insert(2, TabPage3)
                TabControl1.TabPages.Insert(3, TabPage4)
                TabControl1.TabPages.Insert(4, TabPage5)


                rx53.Visible = True
                rx54.Visible = True
                rx55.Visible = True
                lb1.Visible = True
                Label1.Visible = True
                Label2.Visible = True

                Label128.Visible = True
                txt_betriebsauftrags_nummer.Visible = True
                cmd_auftrag_einlesen.Visible = True
                cmb_seriennummer_liste.Visible = True
                txt_serialnumber.ReadOnly = True
                txt_serialnumber.Enabled = False
                txt_serialnumber.BackColor = SystemColors.MenuBar

                cmdindateischreiben.Visible = False
                cmdübertragen.Visible = False

            End If


            ' Level 4 hides the order lookup, makes the serial number editable and shows the write
            ' and transfer buttons again.
            If sec_level = 4 Then

                enable_all()
                opt_speicherpfad1.Visible = True
                fr_flash_parameter.Visible = True
                fr_extra_solderjumper.Visible = False
                cmdindateischreiben_customer.Visible = False

                TabControl1.TabPages.Remove(TabPage3)
                TabControl1.TabPages.Remove(TabPage4)
                TabControl1.TabPages.Remove(TabPage5)
                TabControl1.TabPages.Insert(2, TabPage3)
                TabControl1.TabPages.Insert(3, TabPage4)
                TabControl1.TabPages.Insert(4, TabPage5)


                rx53.Visible = True
                rx54.Visible = True
                rx55.Visible = True
                lb1.Visible = True
                Label1.Visible = True
                Label2.Visible = True

                Label128.Visible = False
                txt_betriebsauftrags_nummer.Visible = False
                cmd_auftrag_einlesen.Visible = False
                cmb_seriennummer_liste.Visible = False
                txt_serialnumber.ReadOnly = False
                txt_serialnumber.Enabled = True
                txt_serialnumber.BackColor = Color.White
                cmdübertragen.Visible = True
                cmdindateischreiben.Visible = True

            End If


            ' Once the layout is in place, communication and variable polling are enabled and the
            ' flag is cleared. The password form is then emptied and hidden so the entered
            ' password is not left in it.
            com_enable = True
            Timer_Variablenanforderung.Enabled = True
            sec_level_changed = 0
            PW.txt_pw.Text = ""
            PW.Hide()

        End If


        ' In show mode every tick colours the 115 value fields, the status label, the alive
        ' indicator and all three chart series magenta, marking that the values come from a file
        ' and not from the device.
        If zeigemodus Then
            For i = 0 To 114
                txt_rx(i).ForeColor = Color.Magenta
            Next
            lbl_verbunden_0.ForeColor = Color.Magenta
            If language = "english" Then lbl_verbunden_0.Text = "show mode    file: " + csv_zeige_titel
            If language = "deutsch" Then lbl_verbunden_0.Text = "Zeigemodus    Datei: " + csv_zeige_titel
            Alive.BackColor = Color.Magenta
            diag0.Series("position valve stem").Color = Color.Magenta
            diag1.Series("reaction").Color = Color.Magenta
            diag2.Series("valvecurve").Color = Color.Magenta
            txt_dip10_vk.ForeColor = Color.Magenta
            ' The info labels are filled from the read columns only when the path is non-empty and
            ' the file exists. Otherwise they keep their earlier text, which is still trimmed
            ' below.
            If File.Exists(csv_zeige_lesepfad) And csv_zeige_lesepfad <> "" Then
                lbl_zeige_info5.Text = csv_lese_spalten_2(0)
                lbl_zeige_info6.Text = csv_lese_spalten_2(1)
                lbl_zeige_info7.Text = csv_lese_spalten_2(2)
                lbl_zeige_info8.Text = csv_lese_spalten_2(3)
                lbl_zeige_info9.Text = csv_lese_spalten_2(4)
            End If
            lbl_zeige_info8.Text = Trim(lbl_zeige_info8.Text)
            lbl_zeige_info9.Text = Trim(lbl_zeige_info9.Text)

            disable_valvecurve()

        End If

        ' Leaving show mode sets the series back to blue on the next tick. The text field colours
        ' set in show mode are not reset here.
        If zeigemodus = False Then
            diag0.Series("position valve stem").Color = Color.Blue
            diag1.Series("reaction").Color = Color.Blue
            diag2.Series("valvecurve").Color = Color.Blue
            If sec_level = 3 Then fr_flash_parameter.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Appends one tested unit to an Excel report named after the order number, building it from a
    ''' template when it does not exist yet. Excel is driven through late binding with CreateObject,
    ''' so Excel must be installed and the workbook must contain a sheet named "Tabelle1 (2)".
    ''' </summary>
    Private Sub cmd_protokoll_speichern_Click(sender As Object, e As EventArgs) Handles cmd_protokoll_speichern.Click
        Dim objExcel As Object                            'For working with XLS spreadsheets
        Dim zeile, freie_zeile As Integer
        Dim prueferzeile As String
        Dim protokoll_existiert, gleiche_sn As Boolean
        Dim cellvalue, Vorlagepfad As String
        Dim pos, antwort As Integer
        Dim objWorkbook, objWorksheet As Object

        ' Excel runs hidden. Both normal return paths below close the workbook and quit Excel so
        ' no Excel process stays open.
        objExcel = CreateObject("Excel.Application")
        protokoll_existiert = False
        gleiche_sn = False

        Vorlagepfad = speicherpfad_vorlage_prüfprotokoll
        If Vorlagepfad = "" Then Vorlagepfad = AppPath() + "\Pruefprotokoll_Vorlage.xls"   'no template configured: the one beside the program
        protokoll_existiert = False

        ' This records whether the target report already exists. Later steps use it to choose
        ' between opening the template or the report and between a new and an extended tester list.
        If File.Exists(speicherpfad_ziel_prüfprotokoll + txt_pp_betriebsauftrags_nummer.Text + ".xls") Then protokoll_existiert = True   'check if file already exists-->Save as


        If protokoll_existiert = True Then Vorlagepfad = speicherpfad_ziel_prüfprotokoll + txt_pp_betriebsauftrags_nummer.Text + ".xls"   'an existing report gets the next unit

        With objExcel

            .Visible = False

            ' Opens either the template or the existing report. In both cases the result is saved
            ' under the report name, so the template file itself is not written.
            objWorkbook = .Workbooks.Open(Vorlagepfad)   'open work book given by the path

            objWorksheet = objWorkbook.Worksheets("Tabelle1 (2)")  'select worksheet

        End With

        objWorksheet.Range("E2").Value = txt_pp_betriebsauftrags_nummer.Text         'Betriebsauftrag

        freie_zeile = 9
        ' Rows 9 to 25 hold one unit each. freie_zeile counts the filled cells, so it points
        ' at the next free row only while the filled rows have no gaps. For example, 3 filled rows
        ' give row 12, and 17 filled rows give 26, which means the sheet is full.
        For zeile = 9 To 25
            cellvalue = objWorksheet.Cells(zeile, 1).Value

            ' The serial number is compared with every row from 9 to 25, including empty ones, so
            ' a duplicate anywhere in that range triggers the question.
            If cellvalue = txt_pp_seriennummer.Text Then gleiche_sn = True                  'check if serielnumber already exists
            If cellvalue <> "" Then freie_zeile = freie_zeile + 1                     'find next free row
        Next

        If gleiche_sn = True Then 'serielnumber already exists
            If language = "english" Then antwort = MessageBox.Show("Serielnumber already used! Would you like to save anyway?", "information", MessageBoxButtons.YesNo)
            If language = "deutsch" Then antwort = MessageBox.Show("Seriennummer wurde bereits vergeben! Trotzdem speichern?", "Information", MessageBoxButtons.YesNo)

            ' Answering No returns before anything is saved, so the report file stays as it was.
            If antwort = MsgBoxResult.No Then
                objWorkbook.Close()
                objExcel.Quit()
                Exit Sub                                                                        'return to mainform
            End If
        End If


        If freie_zeile < 26 Then 'saving wertepaar in next free line

            objWorksheet.Cells(freie_zeile, 1).Value = txt_pp_seriennummer.Text                                        'Seriennummer
            If Check0.Checked = True Then objWorksheet.Cells(freie_zeile, 2).Value = "OK"                             'instandsetzung
            objWorksheet.Cells(freie_zeile, 4).Value = txt_pp_stellkraft_zu.Text                                      'stellkraft zu
            objWorksheet.Cells(freie_zeile, 5).Value = txt_pp_stellkraft_auf.Text                                     'stellkraft auf
            If Check1.Checked = True Then objWorksheet.Cells(freie_zeile, 6).Value = "OK"                            'measured stroke
            objWorksheet.Cells(freie_zeile, 7).Value = txt_pp_failsafe_kraft.Text                                     'failsafe-power
            If Check2.Checked = True Then objWorksheet.Cells(freie_zeile, 9).Value = "OK"                            'functional check

        End If


        ' A full sheet gets no new row, but the order number and the tester list are still written
        ' and the file is saved below.
        If freie_zeile >= 26 Then  'no more free line

            If language = "english" Then MessageBox.Show("Test report is full!", "information")
            If language = "deutsch" Then MessageBox.Show("Prüfbericht ist voll!", "Information")

        End If


        ' Row 27, column B holds a comma-separated list of tester names. For a new report the list
        ' is taken as just the current tester, so pos is 1 and the name is written only into an
        ' empty cell. Example: cell "AB, CD" with tester "EF" gives pos 0 and the cell becomes
        ' "AB, CD, EF", while tester "CD" gives pos 5 and no change. Matching is by substring, so
        ' a name contained in an earlier entry counts as present.
        prueferzeile = objWorksheet.Cells(27, 2).Value   'find shortcut of tester
        If protokoll_existiert = False Then prueferzeile = txt_pp_prüfer.Text              'create new name list if report is new
        pos = InStr(1, prueferzeile, txt_pp_prüfer.Text)
        If pos = 1 Then
            If objWorksheet.Cells(27, 2).Value = "" Then objWorksheet.Cells(27, 2).Value = txt_pp_prüfer.Text           'name list if there is only one name entrie
        End If
        If pos = 0 Then
            objWorksheet.Cells(27, 2).Value = objWorksheet.Cells(27, 2).Value & ", " & txt_pp_prüfer.Text                       'add name to name list
        End If
        ' The target name is the target path plus the order number plus ".xls".
        objWorksheet.SaveAs(speicherpfad_ziel_prüfprotokoll + txt_pp_betriebsauftrags_nummer.Text + ".xls")                   'write name on saving



        objWorkbook.Close()
        objExcel.Quit()

        ' After saving, the test inputs, check boxes, red step indicators and the three taken-over
        ' flags are reset so the next unit starts from an empty form.
        txt_pp_betriebsauftrags_nummer.Text = ""
        txt_pp_seriennummer.Text = ""

        Prüfpunkt3.BackColor = Color.Red
        Check0.Checked = False
        txt_pp_stellkraft_zu.Text = ""
        txt_pp_stellkraft_auf.Text = ""
        Check1.Checked = False
        txt_pp_failsafe_kraft.Text = ""
        Prüfpunkt4.BackColor = Color.Red
        Check2.Checked = False
        txt_pp_prüfer.Text = ""
        Prüfpunkt6.BackColor = Color.Red

        wert_1_übernommen = False
        wert_2_übernommen = False
        wert_3_übernommen = False

    End Sub

    ''' <summary>
    ''' Opens the settings form for the PC port, filled in with the port currently shown in
    ''' txtPcPort and captioned in the current language.
    ''' </summary>
    Private Sub COMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COMToolStripMenuItem.Click

        If language = "english" Then Settings.lb1.Text = "pc-portnumber:"
        If language = "deutsch" Then Settings.lb1.Text = "PC-Portnummer:"
        Settings.txt_settings.Text = txtPcPort.Text
        Settings.Show()

    End Sub


End Class
