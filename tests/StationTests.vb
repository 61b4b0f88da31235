Imports System.IO
Imports LANVOBEX.MELRETIX.My

' The test station: its jobs through its own handlers, on a file server the tests make in the test folder
' (the paths of Config.ini count from the working directory), with the board and gauge stand-ins.
Public Class StationTests

    ''' <summary>
    ''' The path is relative to the working directory and ends in "/", so a file name is appended
    ''' directly, as in Aktiv &amp; "PA_900002.info".
    ''' </summary>
    Private Const Aktiv = "Fileserver/Auftraege/Pruefauftraege_Aktiv/"

    ''' <summary>
    ''' Builds the text of an order file, one "KEY =value" line each, ending in LF. Only the serial
    ''' and the BETRIEBSAUFTRAGSNUMMER vary, e.g. Auftrag(900002) holds "SERIENNUMMER =900002". The
    ''' same text with CRLF line ends is what the EKS import is expected to write.
    ''' </summary>
    Private Shared Function Auftrag(snr As Integer, Optional betriebsauftrag As Integer = 146484) As String
        Return "BETRIEBSAUFTRAGSNUMMER =" & betriebsauftrag & vbLf & "AUFTRAGSNUMMER =4711" & vbLf & "POSITION =10" & vbLf &
               "ARTIKELNUMMER =123456" & vbLf & "ARTIKELBESCHREIBUNG =PSQ 1000 AMS1 xyz" & vbLf & "SERIENNUMMER =" & snr & vbLf & "PRÜFPROGRAMMNUMMER =12" & vbLf
    End Function

    ''' <summary>
    ''' Builds one EKS line of ten fields separated by semicolons: 146484, order "4711_1", position
    ''' "10.0", article, the description, then the serial as the eighth field and dataset 12 as the
    ''' last. Each test picks descriptions and serials the import should keep or drop.
    ''' </summary>
    Private Shared Function Eks(beschreibung As String, snr As Integer) As String
        Return "146484;4711_1;10.0;123456;" & beschreibung & ";1;x;" & snr & ";1;12" & vbLf
    End Function

    ''' <summary>A fresh file server (dataset 12, customer dataset of 4711/10) and, when asked, a local order 900002.</summary>
    Private Shared Sub Dateien(Optional lokalerAuftrag As Boolean = True)
        ' Folders and current_pd.info left by an earlier test are removed first. File.Delete does
        ' not throw when the file is missing.
        For Each d In {"Fileserver", "Aktiver_Pruefauftrag", "Pruefdatensaetze"}
            If Directory.Exists(d) Then Directory.Delete(d, True)
        Next
        File.Delete("current_pd.info")
        ' The customer folder is named by order and position, "4711 10.0", the same name the
        ' result folder of step 6 uses.
        For Each d In {"Fileserver/Auftraege", "Fileserver/EKS", "Fileserver/Pruefdatensaetze", "Fileserver/Kundendaten/4711 10.0", "Fileserver/Ergebnis", "Aktiver_Pruefauftrag"}
            Directory.CreateDirectory(d)
        Next
        ' Dataset 12's limits 2.5, 3.0 and 3.5 are what step 1 shows as "2.5 3 3.5".
        File.WriteAllText("Fileserver/Pruefdatensaetze/Pruefdatensaetze.info", "12 ; Standard AMS1 3kN // Standard" & vbLf)
        File.WriteAllText("Fileserver/Pruefdatensaetze/PD_12.info", "min_kraft = 2.5 // kN" & vbLf & "SOLL_KRAFT = 3.0" & vbLf & "MAX_KRAFT = 3.5" & vbLf)
        File.WriteAllText("Fileserver/Kundendaten/4711 10.0/x.am1", "am1")
        ' With this file the station starts with order 900002 already loaded, which ReturnOrder
        ' checks at once.
        If lokalerAuftrag Then File.WriteAllText("Aktiver_Pruefauftrag/PA_900002.info", Auftrag(900002))
    End Sub

    Private Shared Function Station() As MELRETIX_Pruefung
        ' The default instance is used, and StartTests.Schliessen sets it back to Nothing, so each
        ' test gets a new station.
        Dim s = MyProject.Forms.MELRETIX_Pruefung
        s.Show()
        Pump(500)
        Return s
    End Function

    ''' <summary>Presses OK on the station's overlays (Info, AllesHatGeklappt) while the body runs; returns their texts.</summary>
    Private Shared Function MitOk(s As MELRETIX_Pruefung, body As Action) As List(Of String)
        ' A form timer ticks on the UI thread, so it fires only while the body lets messages run.
        ' Each tick handles at most one overlay, the info box before AllesOK.
        Dim gesehen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Gesetzt(s.InfoBox) Then
                                   ' Each info overlay is recorded as its two label texts joined
                                   ' by one space.
                                   gesehen.Add(s.InfoBoxText.Text & " " & s.InfoBoxText2.Text)
                                   Click(s, "OkButton_Click")
                               ElseIf Gesetzt(s.AllesOK) Then
                                   gesehen.Add("AllesOK")
                                   Click(s, "Button1_Click_1")
                               End If
                           End Sub
        t.Start()
        Try
            body()
        Finally
            ' The timer is stopped even when the body fails, so it cannot go on pressing buttons
            ' during later tests.
            t.Stop()
        End Try
        Return gesehen
    End Function

    Private Shared Function Snrs(s As MELRETIX_Pruefung) As String()
        ' Column 2 of each row holds the serial. The rows are read in display order, so callers
        ' can check the sort.
        Return s.AuswahlGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)).ToArray()
    End Function

    <Fact>
    Public Sub ChooseOrder_ImportsEksShowsSortedTableAndTakesTheRow()
        Run(Sub()
                ' No local order here, and the EKS file lists its serials out of order: 900003,
                ' 900001, 900002.
                Dateien(False)
                File.WriteAllText("Fileserver/EKS/Betriebsauftraege.csv", Eks("PSQ 1000 AMS1 a", 900003) & Eks("PSQ 1000 AMS1 b", 900001) & Eks("PSQ 1000 AMS1 c", 900002))
                Dim s = Station()
                Try
                    Click(s, "AuftragAuswaehlen_Click")
                    Assert.True(Gesetzt(s.AuftragsAuswahl))
                    ' While the selection is open, the order folder is locked by Locked.info.
                    ' Taking the row with PA_OK removes the file again.
                    Assert.True(File.Exists("Fileserver/Auftraege/Locked.info"))
                    Assert.Equal({"900001", "900002", "900003"}, Snrs(s))
                    s.AuswahlGrid.CurrentCell = s.AuswahlGrid.Rows(1).Cells(0)
                    Click(s, "AuswahlGrid_Click")
                    Assert.Equal("900002 PSQ 1000 AMS1 c 4711 10 12", String.Join(" ", s.L_SNR.Text, s.L_Beschreibung.Text, s.L_Auftr.Text, s.L_Pos.Text, s.L_PN.Text))

                    Click(s, "PA_OK_Click")
                    Assert.Equal("900002 4711 10 12", String.Join(" ", s.Seriennummer.Text, s.Auftragsnummer.Text, s.Positionsnummer.Text, s.PrüfdatensatzNummer.Text))
                    Assert.True(File.Exists("Aktiver_Pruefauftrag/PA_900002.info"))
                    ' Of the three imported orders, two stay in the active folder; the chosen one
                    ' now sits in Aktiver_Pruefauftrag.
                    Assert.Equal(2, Directory.GetFiles(Aktiv).Length)
                    Assert.False(File.Exists("Fileserver/Auftraege/Locked.info"))
                    Assert.False(Gesetzt(s.AuftragsAuswahl))
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ReturnOrder_MovesTheLocalOrderBackAndClearsTheFields()
        Run(Sub()
                Dateien()
                Dim s = Station()
                Try
                    Assert.Equal("900002", s.Seriennummer.Text)
                    Click(s, "AuftragZurückgeben_Click")
                    Assert.True(File.Exists(Aktiv & "PA_900002.info"))
                    Assert.Empty(Directory.GetFiles("Aktiver_Pruefauftrag"))
                    Assert.Equal("", s.Seriennummer.Text & s.Auftragsnummer.Text & s.Positionsnummer.Text & s.PrüfdatensatzNummer.Text)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Step1_NeedsTheCustomerDatasetAndReadsTheLimits()
        Run(Sub()
                Dateien()
                File.Delete("Fileserver/Kundendaten/4711 10.0/x.am1")
                ' another file in the customer's folder is not a dataset
                File.WriteAllText("Fileserver/Kundendaten/4711 10.0/notiz.txt", "")
                Dim s = Station()
                Try
                    ' With only notiz.txt in the folder, step 1 stops with a single info message.
                    ' Once x.am1 is back, it goes on to its next message.
                    Assert.Equal({"Kundendatensatz nicht vorhanden!!!"}, MitOk(s, Sub() Click(s, "Step1_Click")))
                    File.WriteAllText("Fileserver/Kundendaten/4711 10.0/x.am1", "am1")
                    Assert.Equal({"Nullposition anfahren...   Bitte Poti einstellen!"}, MitOk(s, Sub() Click(s, "Step1_Click")))
                    ' The values come from PD_12.info: "3.0" is shown as "3", and Trim is applied
                    ' to each field before comparing.
                    Assert.Equal("2.5 3 3.5", String.Join(" ", Trim(s.SollwertMin.Text), Trim(s.SollwertZiel.Text), Trim(s.SollwertMax.Text)))
                    Assert.Equal(s.Grün.BackColor, s.Step1.BackColor)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Steps3And4_MeasureTheGaugeUntilTheDriveStands()
        Run(Sub()
                Dateien()
                Try
                    BoardTests.Verbunden(3).Torque_Blink.Enabled = False    ' the station form reads the gauge itself here
                    Dim s = Station()
                    ' The value written to force.txt before each step is the reading that step
                    ' then shows, in TBKraftOben and TBKraftUnten.
                    File.WriteAllText("force.txt", "-3.05")
                    Assert.Empty(MitOk(s, Sub() Click(s, "Step3_Click")))
                    Assert.Equal("-3.05", s.TBKraftOben.Text)
                    File.WriteAllText("force.txt", "2.95")
                    Assert.Empty(MitOk(s, Sub() Click(s, "Step4_Click")))
                    Assert.Equal("2.95", Trim(s.TBKraftUnten.Text))
                    Assert.False(Gesetzt(s.BitteWarten))
                Finally
                    File.Delete("force.txt")
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Step6_WritesTheProtocolWithRemarksAndFinishesTheOrder()
        Run(Sub()
                Dateien()
                Dim s = Station()
                Try
                    ' The limits and both readings are filled in by hand, so step 6 runs without
                    ' steps 1 to 4. The only overlay it raises is AllesOK.
                    s.SollwertMin.Text = "2.5" : s.SollwertZiel.Text = "3" : s.SollwertMax.Text = "3.5"
                    s.TBKraftOben.Text = "-3.05" : s.TBKraftUnten.Text = "2.95"
                    Assert.Equal({"AllesOK"}, MitOk(s, Sub() Click(s, "Step6_Click")))
                    s.Bemerkungen.Text = "Poti nachgestellt"
                    ' Remarks are saved after the protocol and become its last line, ending in
                    ' CRLF.
                    Click(s, "BemerkungenSpeichern_Click")

                    ' Results go to Ergebnis, then the current year, then the order folder "4711
                    ' 10.0", in a file named after the serial.
                    Dim ordner = "Fileserver/Ergebnis/" & Year(Now) & "/4711 10.0/"
                    Dim protokoll = File.ReadAllText(ordner & "AMS1x Nr. 900002.txt")
                    ' These are regular expressions: " +" allows one or more spaces before the
                    ' value and "." matches any character, so padding between label and value does
                    ' not matter.
                    Assert.Matches("Kraft-Minwert +2.5 kN", protokoll)
                    Assert.Matches("nach oben: +-3.05 kN", protokoll)
                    Assert.Matches("nach unten: +2.95 kN", protokoll)
                    Assert.EndsWith("Bemerkungen: Poti nachgestellt" & vbCrLf, protokoll)
                    ' Finishing copies the customer dataset next to the protocol and moves the
                    ' order file to Pruefauftraege_Fertig.
                    Assert.True(File.Exists(ordner & "x.am1"))
                    Assert.True(File.Exists("Fileserver/Auftraege/Pruefauftraege_Fertig/PA_900002.info"))
                    Assert.Empty(Directory.GetFiles("Aktiver_Pruefauftrag"))
                    Assert.Equal("", s.Seriennummer.Text)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Anfahren_DrivesToThePositionAndWaitsTillItStands_AlsoAfterTheServiceWindowWasClosed()
        Run(Sub()
                Dateien()
                Try
                    BoardTests.Verbunden(3).Torque_Blink.Enabled = False    ' the station form reads the gauge itself here
                    Dim s = Station()
                    ' the user opens the service window from the station and closes it: it stays, hidden
                    Click(s, "FormOpen_Click")
                    Dim fenster = MyProject.Forms.MELRETIX
                    fenster.Close()
                    Assert.False(fenster.IsDisposed OrElse fenster.Visible)
                    s.Position.Text = "30"
                    Click(s, "Anfahren_Click")
                    ' the wait ends on 12 settled readings or on its time limit; the next frames show where the drive stands
                    Dim m = MyProject.Forms.MELRETIX
                    ' The position counts as reached within 1 of 30, that is 29 to 31, within
                    ' 20000. On failure the message lists com_enable, the password dialog and the
                    ' state of each timer to show where it stuck.
                    Assert.True(WaitFor(Function() Math.Abs(m.MELRETIX_Get_Istwert() - 30) <= 1, 20000), "com_enable " & m.com_enable & " poll " & m.Timer_Variablenanforderung.Enabled & " verb " & m.Timer_Verbinden.Enabled & " pw " & MyProject.Forms.PW.Visible & " wd " & m.Timer_Write_Dataset.Enabled & " vk " & m.TimerSet_VK.Enabled & " ue " & m.Timer_Übertragen.Enabled)
                    Assert.False(Gesetzt(s.BitteWarten))
                    Click(s, "FormOpen_Click")
                    ' Opening it again shows the same hidden instance rather than a new one.
                    Assert.True(fenster.Visible)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    ' The rules the jobs rest on, on a station that is not shown (no start-up).

    <Fact>
    Public Sub KeyValueFiles_CutCommentsKeepQuotedSlashesAndTakeTheLastKey()
        ' The station is created without Show, so none of the start-up runs. Dispose in Finally
        ' releases it even when an assert fails.
        Dim s As New MELRETIX_Pruefung()
        Dim datei = Path.Combine(CsvTests.Ordner(), "Config.ini")
        Try
            ' The file mixes a comment line, trailing "//" comments, a quoted value that holds
            ' "//", a blank line, MAX_KRAFT twice and an unknown key.
            File.WriteAllText(datei, "// Kopf" & vbLf & "  comport_kraftmessdose = 7 // Port" & vbLf & "PATH_KUNDENDATEN = ""//srv/kunden"" // Server" & vbLf & vbLf &
                              "MIN_KRAFT = 2,5" & vbLf & "MAX_KRAFT = 3.3" & vbLf & "MAX_KRAFT = 3.4 kN" & vbLf & "PRUEFPOSITION = 49.6" & vbLf & "UNBEKANNT = 1" & vbLf)
            s.ReadConfigFile(datei)
            Assert.Equal("COM7", s.MSCommTorque.PortName)
            Assert.Equal("//srv/kunden", s.Path_Kundendaten)
            ' "2,5" with a comma is read as 2.0, and the later MAX_KRAFT "3.4 kN" wins over 3.3.
            ' Below, 49.6 ends up as 50 in a Long.
            Assert.Equal(2.0, s.Min_Force)
            Assert.Equal(3.4, s.Max_Force)
            Assert.Equal(50L, s.Mittelwert_50Prozent)

            ' The dataset list joins number and name with one space, whatever spacing surrounds
            ' the ";". It cuts the "//" comment and skips the header and the blank line.
            File.WriteAllText(datei, "// Liste" & vbLf & "12 ; Standard AMS1 3kN // alt" & vbLf & "  " & vbLf & "7;Kurz" & vbLf)
            s.ReadPruefdatensaetzeInfo(datei)
            Assert.Equal({"12 Standard AMS1 3kN", "7 Kurz"}, s.PDAuswahl.Items.Cast(Of String).ToArray())
        Finally
            s.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EksImport_KeepsOnlyNewTestableRowsWithASerialNumber()
        Dim s As New MELRETIX_Pruefung()
        Try
            ' Two folders are used: one for marker files of orders already handled, and the active
            ' folder the import writes to. 900005 is marked in advance.
            s.Path_Pruefauftraege_Aktiv = CsvTests.Ordner()
            s.Path_EKS_schon_bearbeitet = CsvTests.Ordner()
            File.WriteAllText(s.Path_EKS_schon_bearbeitet & "/PA_900005.info", "bearbeitet")
            File.WriteAllText("Betriebsauftrag.csv", Eks("psq 1000 AMS1 a", 900001) & Eks("PSX 1000 AMS1 b", 900002) & Eks("PSQ AMS1 c", 900003) &
                              Eks("PSL 1000 AMS1 d", 0) & Eks("PSL 1000 AMS1 e", 900005) & Eks("PSL 1000 AMS1 f", 900001))
            CallPrivate(s, "LeseEKSDatei_intern")
            ' Only PA_900001.info results, and its content comes from the first 900001 row ("a"),
            ' so the later row with the same serial does not replace it. The file is written with
            ' CRLF line ends.
            Assert.Equal({"PA_900001.info"}, Directory.GetFiles(s.Path_Pruefauftraege_Aktiv).Select(Function(d) Path.GetFileName(d)).ToArray())
            Assert.Equal(Auftrag(900001).Replace("PSQ 1000 AMS1 xyz", "psq 1000 AMS1 a").Replace(vbLf, vbCrLf),
                         File.ReadAllText(Path.Combine(s.Path_Pruefauftraege_Aktiv, "PA_900001.info")))
            ' The import also leaves a marker for 900001, the same kind that kept 900005 out.
            Assert.True(File.Exists(Path.Combine(s.Path_EKS_schon_bearbeitet, "PA_900001.info")))
        Finally
            s.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OrderList_FiltersByScannedNumberFallsBackToAllAndSortsBySerial()
        Dim s As New MELRETIX_Pruefung()
        Try
            s.Path_Pruefauftraege_Aktiv = CsvTests.Ordner()
            ' Orders 900003 and 900002 carry betriebsauftrag 1, and 900001 carries 2.
            For Each a In {(900003, 1), (900001, 2), (900002, 1)}
                File.WriteAllText(Path.Combine(s.Path_Pruefauftraege_Aktiv, "PA_" & a.Item1 & ".info"), Auftrag(a.Item1, a.Item2))
            Next
            s.SCANAuftragsnummer.Text = "1"
            CallPrivate(s, "AuftraegeEinlesen")
            ' Scanning "1" keeps the two orders with that number, sorted by serial.
            Assert.Equal({"900002", "900003"}, Snrs(s))
            s.SCANAuftragsnummer.Text = "7"
            CallPrivate(s, "AuftraegeEinlesen")
            ' A number that matches no order is cleared from the field, and the full list is shown
            ' instead, sorted.
            Assert.Equal("", s.SCANAuftragsnummer.Text)
            Assert.Equal({"900001", "900002", "900003"}, Snrs(s))
        Finally
            s.Dispose()
        End Try
    End Sub

End Class
