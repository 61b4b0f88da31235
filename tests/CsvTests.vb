' The dataset file: what write_to_file writes, cmd_lese_file reads back.
Public Class CsvTests

    Friend Shared Function Ordner() As String
        ' A new folder under the temp path, made unique by a GUID in "N" form; it is not deleted
        ' here.
        Dim pfad = IO.Path.Combine(IO.Path.GetTempPath(), "melretix_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(pfad)
        Return pfad
    End Function

    ''' <summary>Fills the fields as a frame does: field i+1 into txt_rx(i).</summary>
    Friend Shared Sub Werte(f As MELRETIX, seriennummer As String)
        Dim rx = DirectCast(GetField(f, "txt_rx"), TextBox())
        ' Every field gets 1000 plus its index, so a value read back names its source, e.g. "1041"
        ' comes from txt_rx(41).
        For i = 0 To 126
            rx(i).Text = CStr(1000 + i)
        Next
        ' These fields are overwritten with small flag and mode values in place of the 1000+
        ' pattern.
        rx(17).Text = "1" : rx(18).Text = "0" : rx(19).Text = "1" : rx(20).Text = "0"
        rx(27).Text = "50" : rx(39).Text = "1"
        rx(45).Text = seriennummer
        rx(100).Text = "2"
    End Sub

    <Fact>
    Public Sub WriteToFile_IsReadBackByReadFile()
        Run(Sub()
                Dim f = StartTests.Fenster()
                Dim pfad = Ordner()
                Try
                    Werte(f, "777123")
                    f.txt_speicherpfad_in_datei_schreiben.Text = pfad
                    CallPrivate(f, "write_to_file")
                    ' Two writes must give four lines, each write adding two, so the third line is
                    ' a header again and the fourth holds 122 columns with the serial in column
                    ' 50.
                    CallPrivate(f, "write_to_file")
                    Dim datei = IO.Path.Combine(pfad, "777123.csv")
                    Dim zeilen = IO.File.ReadAllLines(datei)
                    Assert.Equal(4, zeilen.Length)
                    Assert.StartsWith("Date;Time;Board", zeilen(2))
                    Dim spalten = zeilen(3).Split(";"c)
                    Assert.Equal(122, spalten.Length)
                    Assert.Equal("777123", spalten(50))
                    Assert.Contains("777123.csv", f.lbl_write_to_file.Text)

                    ' the reader takes the latest dataset and its fields by column
                    Dim boxen = Answering(Sub() Click(f, "cmd_lese_file_Click"), datei, "Yes")
                    ' The expected values follow the 1000 + index pattern, which shows which
                    ' column feeds each read_txt field.
                    Assert.Equal("1041", f.read_txt0.Text)
                    Assert.Equal("1044", f.read_txt3.Text)
                    Assert.Equal("1059", f.read_txt4.Text)
                    Assert.Equal("777123", f.read_txt6.Text)
                    Assert.Equal("1", f.read_txt7.Text)
                    Assert.Equal("galvanically isolated", f.txt_dataset_board_csv.Text)
                    Assert.True(Gesetzt(f.PictureBox_dataset_lj_1_close))
                    Assert.False(Gesetzt(f.PictureBox_dataset_lj_2_close))
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

End Class
