Imports LANVOBEX.MELRETIX.My

' The dataset jobs of the service window: write to file, intermediate save, read a file and write it to
' the actuator, show mode, order search.
Public Class DatasetTests

    Private Shared Function Rx(f As MELRETIX) As TextBox()
        Return DirectCast(GetField(f, "txt_rx"), TextBox())
    End Function

    <Fact>
    Public Sub WriteButtons_CustomPathFileServerAndCustomer()
        Run(Sub()
                Dim f = StartTests.Fenster()
                Dim eigen = CsvTests.Ordner()
                Dim server = CsvTests.Ordner()
                ' This folder must exist before the file server option writes; it is created and
                ' removed by this test.
                Const UNC As String = "/fileserver.example/Daten/Datensatz/MELRETIX/Auslieferung"
                Try
                    CsvTests.Werte(f, "predefined")
                    f.txt_serialnumber.Text = "predefined"
                    ' custom path: the folder is asked for, then the "predefined" warning follows
                    f.opt_speicherpfad0.Checked = True
                    f.FolderBrowserDialog1.SelectedPath = eigen
                    ' Two saves follow: the first must write to the folder preset in the dialog,
                    ' and the serial "predefined" must then open the Warnings window.
                    Dim boxen = Answering(Sub() Click(f, "cmdindateischreiben_Click"), "OK")
                    Assert.True(IO.File.Exists(IO.Path.Combine(eigen, "predefined.csv")))
                    Assert.Equal(eigen, f.txt_speicherpfad_in_datei_schreiben.Text)
                    Assert.True(GetField(f, "write_to_file_pushed"))
                    Assert.True(WaitFor(Function() MyProject.Forms.Warnings.Visible, 2000))

                    ' file server: the settings' folder, only while the server can be reached
                    CsvTests.Werte(f, "4711")
                    ' The private save path is replaced by a temp folder; checking the option
                    ' copies it into the text box.
                    SetField(f, "speicherpfad", server)
                    f.opt_speicherpfad1.Checked = True
                    Assert.Equal(server, f.txt_speicherpfad_in_datei_schreiben.Text)
                    ' While that folder is missing, the save is refused with a message (spelled
                    ' "Filserver") and no file appears.
                    boxen = Answering(Sub() Click(f, "cmdindateischreiben_Click"), "OK")
                    Assert.Contains(boxen, Function(b) b.Contains("Filserver"))
                    Assert.False(IO.File.Exists(IO.Path.Combine(server, "4711.csv")))
                    IO.Directory.CreateDirectory(UNC)
                    Click(f, "cmdindateischreiben_Click")
                    Assert.True(IO.File.Exists(IO.Path.Combine(server, "4711.csv")))

                    ' customer button, no dataset yet: it waits and tries again
                    Rx(f)(45).Text = ""
                    ' With field 45 empty there is no dataset yet, so the customer button arms the
                    ' wait timer instead of writing.
                    Click(f, "cmdindateischreiben_customer_Click")
                    Assert.True(f.Timer_warte_mit_speichern.Enabled)
                    Rx(f)(45).Text = "4712"
                    Assert.True(WaitFor(Function() IO.File.Exists(IO.Path.Combine(server, "4712.csv")), 5000))
                    ' After the delayed save succeeds, the wait counter must be back at zero.
                    Assert.Equal(0, GetField(f, "gewartet_mit_speichern"))
                Finally
                    If IO.Directory.Exists("/fileserver.example") Then IO.Directory.Delete("/fileserver.example", True)
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub PowerOn_SavesOnceInBetween()
        Run(Sub()
                Dim f = StartTests.Fenster()
                ' The intermediate file sits next to the program, named serial plus
                ' "_zwischengespeichert.csv".
                Dim datei = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MELRETIX).Assembly.Location), "9876_zwischengespeichert.csv")
                Try
                    CsvTests.Werte(f, "9876")
                    ' Of the values tried, only 6 arms the save timer; 5 and 8 leave it off.
                    f.rx38.Text = "5"
                    Assert.False(f.Timer_Zwischenspeichern.Enabled)
                    f.rx38.Text = "6"
                    Assert.True(f.Timer_Zwischenspeichern.Enabled)
                    Assert.True(WaitFor(Function() IO.File.Exists(datei), 15000))
                    ' The file must still hold two lines half a second later, which shows the
                    ' timer saved only once.
                    Pump(500)
                    Assert.Equal(2, IO.File.ReadAllLines(datei).Length)
                    f.rx38.Text = "8"
                    Assert.False(f.Timer_Zwischenspeichern.Enabled)
                Finally
                    IO.File.Delete(datei)
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadFile_WritesItsDatasetToTheActuator_AndRefusesAnotherSerial()
        Run(Sub()
                Dim pfad = CsvTests.Ordner()
                Try
                    Dim f = BoardTests.Verbunden(3)
                    f.txt_speicherpfad_in_datei_schreiben.Text = pfad
                    CallPrivate(f, "write_to_file")
                    Dim datei = IO.Path.Combine(pfad, Rx(f)(45).Text & ".csv")
                    Dim zeilen = IO.File.ReadAllLines(datei)
                    Dim spalten = zeilen(1).Split(";"c)
                    ' Column 46 of the data line is changed to 5300 so that writing the file to
                    ' the board can be seen in field 41.
                    spalten(46) = "5300"
                    zeilen(1) = String.Join(";", spalten)
                    IO.File.WriteAllText(datei, String.Join(vbCrLf, zeilen) & vbCrLf)

                    Answering(Sub() Click(f, "cmd_lese_file_Click"), datei, "Yes")
                    Assert.Equal("5300", f.read_txt0.Text)
                    Assert.True(f.cmdschreibe_aus_csv.Enabled)
                    Click(f, "cmdschreibe_aus_csv_Click")
                    Assert.True(WaitFor(Function() Rx(f)(41).Text = "5300", 25000))

                    ' A serial that differs from the board's is refused with a message, and the
                    ' write timer never starts.
                    f.read_txt6.Text = "000000"
                    Dim boxen = Answering(Sub() Click(f, "cmdschreibe_aus_csv_Click"), "OK")
                    Assert.Contains(boxen, Function(b) b.Contains("doesn't match"))
                    Assert.False(f.Timer_Write_Dataset.Enabled)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowMode_ShowsTheLatestDatasetOfAFile()
        Run(Sub()
                Dim f = StartTests.Fenster()
                Dim pfad = CsvTests.Ordner()
                Try
                    LevelTests.Anmelden(f, "<PASSWORD_LEVEL_2>")
                    CsvTests.Werte(f, "333")
                    f.txt_speicherpfad_in_datei_schreiben.Text = pfad
                    CallPrivate(f, "write_to_file")
                    ' Field 87 is changed between the two writes so that show mode can prove it
                    ' loads the later dataset.
                    Rx(f)(87).Text = "77"
                    CallPrivate(f, "write_to_file")
                    ' The fields are cleared first, so every value seen afterwards must come from
                    ' the file.
                    CsvTests.Werte(f, "")

                    Answering(Sub() f.check_show_csv_settings.Checked = True, IO.Path.Combine(pfad, "333.csv"))
                    Assert.True(GetField(f, "zeigemodus"))
                    Assert.Equal("333", Rx(f)(45).Text)
                    Assert.Equal("77", Rx(f)(87).Text)
                    Assert.True(Gesetzt(f.pb_show_1_close))
                    Assert.False(Gesetzt(f.pb_show_2_close))
                    Assert.Equal(77, f.diag0.Series("position valve stem").Points(0).YValues(0))
                    ' The status text for show mode, with the file name, is set by the level
                    ' timer's tick.
                    CallPrivate(f, "Timer_sec_level_Tick", f, EventArgs.Empty)
                    Assert.Equal("show mode    file: 333.csv", f.lbl_verbunden_0.Text)
                    Assert.Equal(Color.Magenta, Rx(f)(5).ForeColor)

                    ' Leaving show mode must re-enable the port and clear the info frame.
                    f.check_show_csv_settings.Checked = False
                    Assert.False(GetField(f, "zeigemodus"))
                    Assert.True(f.com_enable)
                    Assert.False(Gesetzt(f.fr_info))

                    ' a file without a dataset is refused
                    IO.File.WriteAllText(IO.Path.Combine(pfad, "leer.csv"), "Date;x" & vbCrLf & "1;2" & vbCrLf)
                    Dim boxen = Answering(Sub() f.check_show_csv_settings.Checked = True, IO.Path.Combine(pfad, "leer.csv"), "OK")
                    Assert.Contains(boxen, Function(b) b.Contains("no dataset"))
                    Assert.False(GetField(f, "zeigemodus"))
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub OrderSearch_FillsTheSerialsThatWriteToActuatorSends()
        Run(Sub()
                Dim liste = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(MELRETIX).Assembly.Location), "Betriebsauftrag.csv")
                ' Order number in column 1 and serial in column 8; two rows match 146484, the
                ' third has another order.
                IO.File.WriteAllText(liste, "146484;4711_1;10.0;1;PSQ AMS1;1;x;900001;1;12" & vbCrLf &
                                            "146484;4711_1;10.0;1;PSQ AMS1;1;x;900002;1;12" & vbCrLf &
                                            "146485;4712_1;20.0;1;PSQ AMS1;1;x;900003;1;12" & vbCrLf)
                Try
                    Dim f = BoardTests.Verbunden(3)
                    f.txt_betriebsauftrags_nummer.Text = "146484"
                    Click(f, "cmd_auftrag_einlesen_Click")
                    Assert.Equal({"900001", "900002"}, f.cmb_seriennummer_liste.Items.Cast(Of String).ToArray())
                    ' The read button is disabled right away and must come back within 4 s.
                    Assert.False(f.cmd_auftrag_einlesen.Enabled)
                    Assert.True(WaitFor(Function() f.cmd_auftrag_einlesen.Enabled, 4000))

                    f.cmb_seriennummer_liste.SelectedIndex = 1
                    ' Selecting the second serial makes the transfer send 900002, which the board
                    ' echoes in field 45.
                    Click(f, "cmdübertragen_Click")
                    Assert.True(WaitFor(Function() Rx(f)(45).Text = "900002", 25000))

                    ' An order number with no rows in the list yields the "no serial numbers"
                    ' message.
                    f.txt_betriebsauftrags_nummer.Text = "1"
                    Dim boxen = Answering(Sub() Click(f, "cmd_auftrag_einlesen_Click"), "OK")
                    Assert.Contains(boxen, Function(b) b.Contains("no serial numbers"))
                Finally
                    IO.File.Delete(liste)
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

End Class
