' The test report (flash parameter tab) through the spreadsheet stand-in on files in a temporary folder,
' and the print text of Settings > Print.
Public Class ReportTests

    ''' <summary>The service window at level 3, its reports going to a new folder; the frame fields pass checks 0 and 1.</summary>
    Private Shared Function Fenster(ordner As String) As MELRETIX
        Dim f = StartTests.Fenster()
        LevelTests.Anmelden(f, "<PASSWORD_LEVEL_3>")
        f.speicherpfad_ziel_prüfprotokoll = ordner & "/"
        ' The frame fields live in the form's private txt_rx array of text boxes, so they are
        ' reached by the field's name and not by control names.
        Dim rx = DirectCast(GetField(f, "txt_rx"), TextBox())
        For i = 17 To 20
            rx(i).Text = "0"
        Next
        rx(41).Text = "5500" : rx(42).Text = "500" : rx(25).Text = "1"
        Return f
    End Function

    ''' <summary>One more unit of order A100: serial, functional check and tester; then save.</summary>
    Private Shared Function Speichern(f As MELRETIX, seriennummer As String, pruefer As String, ParamArray antworten As String()) As List(Of String)
        ' The list returned holds the texts of the message boxes the save raised. The antworten
        ' answer them in the order the boxes appear. An empty list means the unit was saved
        ' without any question.
        f.txt_pp_betriebsauftrags_nummer.Text = "A100"
        f.txt_pp_seriennummer.Text = seriennummer
        Tippen(f.txt_pp_prüfer, pruefer)
        f.Check2.Checked = True
        Return Answering(Sub() Click(f, "cmd_protokoll_speichern_Click"), antworten)
    End Function

    ''' <summary>
    ''' The workbook is read into memory from a read-only stream, so the sheet stays usable after
    ''' Using closes the file. Callers open the file again after each save to see what was written.
    ''' </summary>
    Private Shared Function Blatt(datei As String) As NPOI.SS.UserModel.ISheet
        Using fs As New IO.FileStream(datei, IO.FileMode.Open, IO.FileAccess.Read)
            Return New NPOI.HSSF.UserModel.HSSFWorkbook(fs).GetSheet("Tabelle1 (2)")
        End Using
    End Function

    Private Shared Function Zelle(blatt As NPOI.SS.UserModel.ISheet, adresse As String) As String
        ' CellReference turns an A1 address into zero-based indexes, e.g. "B27" into row 26,
        ' column 1. A missing row or cell gives "", so a cell never written compares equal to "".
        Dim r As New NPOI.SS.Util.CellReference(adresse)
        Dim c = blatt.GetRow(r.Row)?.GetCell(r.Col)
        Return If(c Is Nothing, "", c.ToString())
    End Function

    <Fact>
    Public Sub Report_NewFromTemplateThenNextUnitsInTheSameReport()
        Run(Sub()
                Dim ordner = CsvTests.Ordner()
                Dim f = Fenster(ordner)
                Try
                    ' the serial chosen from the order's list goes into the report (not its index), once the
                    ' torque input is accepted (no softswitch: the transfer itself stops at once)
                    f.txt_betriebsauftrags_nummer.Text = "A100"
                    f.cmb_seriennummer_liste.Items.AddRange({"4711", "4712"})
                    f.cmb_seriennummer_liste.SelectedIndex = 1
                    ' "x" is not accepted as a torque value. The transfer answers with a message
                    ' (OK), leaves the report serial empty and keeps the list enabled.
                    f.txtDrehmomentOben.Text = "x"
                    Answering(Sub() Click(f, "cmdübertragen_Click"), "OK")
                    Assert.Equal("", f.txt_pp_seriennummer.Text)
                    Assert.True(f.cmb_seriennummer_liste.Enabled)
                    f.txtDrehmomentOben.Text = "2000" : f.txtDrehmomentUnten.Text = "1900"
                    f.comboxSoftwareSchalter.SelectedIndex = -1
                    Click(f, "cmdübertragen_Click")
                    Assert.Equal("4712", f.txt_pp_seriennummer.Text)
                    Assert.Equal("A100", f.txt_pp_betriebsauftrags_nummer.Text)

                    ' the take-over buttons and the checklist gate on the save button
                    f.txt_drehmomentanzeige.Text = "2.50" : Click(f, "cmd_wert_zu_übernehmen_Click")
                    f.txt_drehmomentanzeige.Text = "2.60" : Click(f, "cmd_wert_auf_übernehmen_Click")
                    f.txt_drehmomentanzeige.Text = "1.20" : Click(f, "cmd_wert_failsafe_übernehmen_Click")
                    Tippen(f.txt_pp_prüfer, "MM")
                    f.Check2.Checked = True
                    ' The button is first disabled by hand, so the wait proves that the form's own
                    ' check turns it on again, together with Prüfpunkt9 going green.
                    f.cmd_protokoll_speichern.Enabled = False
                    Assert.True(WaitFor(Function() f.cmd_protokoll_speichern.Enabled AndAlso f.Prüfpunkt9.BackColor = Color.Green))
                    Assert.True(f.Check0.Checked AndAlso f.Check1.Checked)

                    ' The first save of order A100 raises no message and creates A100.xls in the
                    ' report folder.
                    Assert.Empty(Answering(Sub() Click(f, "cmd_protokoll_speichern_Click")))
                    Dim datei = IO.Path.Combine(ordner, "A100.xls")
                    Dim b = Blatt(datei)
                    Assert.Equal({"A100", "4712", "OK", "2.50", "2.60", "OK", "1.20", "OK", "MM"},
                                 {"E2", "A9", "B9", "D9", "E9", "F9", "G9", "I9", "B27"}.Select(Function(a) Zelle(b, a)))
                    ' The three fields joined together equal "" only when each one is empty. So
                    ' the save has cleared serial, txt_pp_stellkraft_zu and tester for the next
                    ' unit.
                    Assert.Equal("", f.txt_pp_seriennummer.Text & f.txt_pp_stellkraft_zu.Text & f.txt_pp_prüfer.Text)

                    ' at switch bits 1010 (rx 17 to 20) the factory calibration passes within 800-1600 and 4000-4800
                    Dim rx = DirectCast(GetField(f, "txt_rx"), TextBox())
                    rx(17).Text = "1" : rx(18).Text = "0" : rx(19).Text = "1" : rx(20).Text = "0"
                    f.txtMaxWerk.Text = "4500" : f.txtMinWerk.Text = "1200"
                    ' The tick handler is called directly, so check 0 is judged on the new values
                    ' at once instead of on the timer's next tick.
                    CallPrivate(f, "Timer_Prüfprotokoll_Tick", f, EventArgs.Empty)
                    Assert.True(f.Check0.Checked)

                    ' more units of the order go into the existing report, each tester once, at level 4 too
                    LevelTests.Anmelden(f, "<PASSWORD_LEVEL_4>")
                    ' At level 4 the same order goes on filling rows 10 and 11. Tester "KL", saved
                    ' twice, still appears once in B27, after "MM".
                    Assert.Empty(Speichern(f, "4713", "KL"))
                    Assert.Empty(Speichern(f, "4714", "KL"))
                    b = Blatt(datei)
                    ' A12 staying empty shows that each save takes exactly one row.
                    Assert.Equal({"4712", "4713", "4714", "", "MM, KL"}, {"A9", "A10", "A11", "A12", "B27"}.Select(Function(a) Zelle(b, a)))
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Report_RepeatedSerialAsksFirstAndAFullSheetSaysSo()
        Run(Sub()
                Dim ordner = CsvTests.Ordner()
                Dim f = Fenster(ordner)
                Dim datei = IO.Path.Combine(ordner, "A100.xls")
                Try
                    Speichern(f, "4711", "MM")
                    ' No: nothing is added (the spreadsheet's own question to save is answered No as well)
                    Dim boxen = Speichern(f, "4711", "MM", "No", "No")
                    Assert.Contains("Serielnumber already used", boxen(0))
                    Assert.Equal("", Zelle(Blatt(datei), "A10"))
                    ' Answering Yes to the same question enters the repeated serial in row 10.
                    Speichern(f, "4711", "MM", "Yes")
                    Assert.Equal("4711", Zelle(Blatt(datei), "A10"))

                    ' rows 9 to 25 filled: the unit is not entered
                    For i = 11 To 25
                        Speichern(f, CStr(5000 + i), "MM")
                    Next
                    ' The 18th unit raises exactly one message, and row 26 stays empty.
                    boxen = Speichern(f, "6000", "MM")
                    Assert.Contains("Test report is full!", boxen.Single())
                    Dim b = Blatt(datei)
                    Assert.Equal("5025", Zelle(b, "A25"))
                    Assert.Equal("", Zelle(b, "A26"))
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Print_BuildsTheValuesWithTheirCsvNames()
        Run(Sub()
                Dim f = StartTests.Fenster()
                Try
                    ' Before any values are set there is nothing to print: one message, answered
                    ' OK.
                    Dim boxen = Answering(Sub() Click(f, "PrintToolStripMenuItem_Click"), "OK")
                    Assert.Contains("no values for printing available", boxen.Single())

                    CsvTests.Werte(f, "777 123")
                    f.Torque_Blink.Enabled = False
                    f.txt_drehmo_min_hold.Text = ""
                    f.txt_drehmo_max_hold.Text = "2.75"
                    ' Cancel on the print question still leaves the text built, so temp_text can
                    ' be read without printing.
                    boxen = Answering(Sub() Click(f, "PrintToolStripMenuItem_Click"), "Cancel")
                    Assert.StartsWith("Print", boxen.Single())
                    Dim text = CStr(GetField(f, "temp_text"))
                    ' The expected names come from CSV_Var_Name, so the checks hold in whichever
                    ' language it currently has. Field 45 is printed with ": " and field 114 with
                    ' " = ".
                    Dim namen = DirectCast(GetField(f, "CSV_Var_Name"), String())
                    Assert.Contains(namen(45) & ": 777123", text)
                    Assert.Contains("error_1 (overvoltage) = 1010", text)
                    Assert.Contains(namen(114) & " = 1114", text)
                    ' An empty Hold-Min prints as "/" and ends its line.
                    Assert.Contains("Hold-Min = /" & vbCrLf, text)
                    Assert.Contains("Hold-Max = 2.75", text)
                    Assert.Contains("valvecurve:", text)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

End Class
