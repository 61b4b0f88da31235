' Lets the operator pick a test order from a shared server folder and work on it at this station.
' AuftraegeEinlesen reads every key=value .info file in the active folder into seven parallel
' arrays that stay aligned by index and are counted by array_anzahl. AuftraegeSortieren then
' orders them by serial number, and AuftraegeInTabelle shows them in AuswahlGrid. A lock file on
' the server is set while the selection dialog is open. Confirming moves the chosen file into the
' local folder and loads it into the form, and handing back moves it out again.
Imports System.IO

Partial Public Class MELRETIX_Pruefung

    ' Variablen definieren

    ' Methoden definieren
    '
    Private Sub AuftraegeSortieren()
        ' Bubble sort by serial number over array_anzahl passes, swapping an entry in all seven
        ' arrays at once so each order stays intact. A swap needs a strict greater-than, so equal
        ' serials keep their read order. Example: serials 30, 10, 20 become 10, 30, 20 at i=0 and
        ' 10, 20, 30 at i=1. With fewer than two entries the inner loop does not run.
        Dim i As Long, j As Long, SnrLinks As Long, SnrRechts As Long
        Dim TmpBetriebsauftrag As Long, TmpSeriennummer As Long, TmpArtikelnummer As Long, TmpAuftragsnummer As Long, TmpPosition As Long, TmpPruefprogramm As Long
        Dim TmpBeschreibung As String
        For j = 0 To array_anzahl - 1
            For i = 0 To array_anzahl - 2
                SnrLinks = Seriennummer_array(i)
                SnrRechts = Seriennummer_array(i + 1)
                If (SnrLinks > SnrRechts) Then
                    TmpBetriebsauftrag = Betriebsauftragsnummer_array(i + 1)
                    TmpSeriennummer = Seriennummer_array(i + 1)
                    TmpArtikelnummer = Artikelnummer_array(i + 1)
                    TmpBeschreibung = Artikelbeschreibung_array(i + 1)
                    TmpAuftragsnummer = Auftragsnummer_array(i + 1)
                    TmpPosition = Position_array(i + 1)
                    TmpPruefprogramm = Pruefprogrammnummer_array(i + 1)
                    Betriebsauftragsnummer_array(i + 1) = Betriebsauftragsnummer_array(i)
                    Seriennummer_array(i + 1) = Seriennummer_array(i)
                    Artikelnummer_array(i + 1) = Artikelnummer_array(i)
                    Artikelbeschreibung_array(i + 1) = Artikelbeschreibung_array(i)
                    Auftragsnummer_array(i + 1) = Auftragsnummer_array(i)
                    Position_array(i + 1) = Position_array(i)
                    Pruefprogrammnummer_array(i + 1) = Pruefprogrammnummer_array(i)
                    Betriebsauftragsnummer_array(i) = TmpBetriebsauftrag
                    Seriennummer_array(i) = TmpSeriennummer
                    Artikelnummer_array(i) = TmpArtikelnummer
                    Artikelbeschreibung_array(i) = TmpBeschreibung
                    Auftragsnummer_array(i) = TmpAuftragsnummer
                    Position_array(i) = TmpPosition
                    Pruefprogrammnummer_array(i) = TmpPruefprogramm
                End If
            Next i
        Next j
    End Sub
    Private Sub AuftraegeInTabelle()
        Dim ua As Long
        ' One row per order in the sorted order of the arrays, so a row's index is its array index.
        AuswahlGrid.Rows.Clear()
        For ua = 0 To array_anzahl - 1
            ' The first column is a 1-based running number, not a field of the order.
            AuswahlGrid.Rows.Add(ua + 1, Betriebsauftragsnummer_array(ua), Seriennummer_array(ua), Artikelbeschreibung_array(ua), Artikelnummer_array(ua), Auftragsnummer_array(ua), Position_array(ua), Pruefprogrammnummer_array(ua))
        Next
    End Sub
    ''' <summary>
    ''' Parses one order file and, if it passes the filter, appends it at index array_anzahl. Each
    ''' line loses a trailing // comment and is split at the first = into an upper-cased key and a
    ''' trimmed value. Unknown keys are ignored, and a repeated key keeps its last value. A missing
    ''' key leaves 0, or Nothing for the description, because the locals start fresh on every call.
    ''' Val turns "123 A" into 123 and text without leading digits into 0.
    ''' </summary>
    Private Sub AuftragsdateiEinlesen(DN As String, Cnt As Long, SollAuftragsnummer As Long)
        Dim a_datei As StreamReader
        Dim Zeile As String
        Dim quelle As String
        Dim ziel As String
        Dim Betriebsauftrag, Snr, ArtNr As Long
        Dim Beschreibung As String
        Dim AuftrNr, PosNr, PruefNr As Long
        a_datei = New StreamReader(DN)
        Zeile = ""
        Do
            Zeile = a_datei.ReadLine
            If Not Zeile Is Nothing Then
                ' Sonderzeichen ausfiltern
                Zeile = Trim(Zeile)
                ' Kommentare entfernen
                Zeile = StringTeilen(Zeile, "//")
                ' Leerzeichen am Ende

                Zeile = Trim(Zeile)
                If (Zeile <> "") Then
                    ' Trennen der Zeile an = 
                    quelle = StringTeilen(Zeile, "=")
                    quelle = Upper(Trim(quelle))
                    ziel = Trim(Zeile)
                    If (quelle = "BETRIEBSAUFTRAGSNUMMER") Then
                        Betriebsauftrag = Val(ziel)
                    End If
                    If (quelle = "SERIENNUMMER") Then
                        Snr = Val(ziel)
                    End If
                    If (quelle = "ARTIKELNUMMER") Then
                        ArtNr = Val(ziel)
                    End If
                    If (quelle = "ARTIKELBESCHREIBUNG") Then
                        Beschreibung = ziel
                    End If
                    If (quelle = "AUFTRAGSNUMMER") Then
                        AuftrNr = Val(ziel)
                    End If
                    If (quelle = "POSITION") Then
                        PosNr = Val(ziel)
                    End If
                    ' Upper also converts ü, so Prüfprogrammnummer matches in any letter case.
                    If (quelle = "PRÜFPROGRAMMNUMMER") Then
                        PruefNr = Val(ziel)
                    End If
                End If
            End If
        Loop Until Zeile Is Nothing
        a_datei.Close()
        ' A filter of 0 accepts every file; otherwise the filter is compared with
        ' BETRIEBSAUFTRAGSNUMMER, not AUFTRAGSNUMMER. array_anzahl is both the count and the next
        ' free slot, so the arrays need room for one more entry.
        If (SollAuftragsnummer = 0) Or (SollAuftragsnummer = Betriebsauftrag) Then
            Betriebsauftragsnummer_array(array_anzahl) = Betriebsauftrag
            Seriennummer_array(array_anzahl) = Snr
            Artikelnummer_array(array_anzahl) = ArtNr
            Artikelbeschreibung_array(array_anzahl) = Beschreibung
            Auftragsnummer_array(array_anzahl) = AuftrNr
            Position_array(array_anzahl) = PosNr
            Pruefprogrammnummer_array(array_anzahl) = PruefNr
            array_anzahl = array_anzahl + 1
        End If
    End Sub
    ''' <summary>
    ''' Reads and parses an order file like AuftragsdateiEinlesen, with every field first set to 0
    ''' or an empty description.
    ''' </summary>
    Private Sub AuftragsdateiEinlesen_Alt(DN As String, Cnt As Long, SollAuftragsnummer As Long)
        Dim a_datei As StreamReader
        Dim Zeile As String
        Dim quelle As String
        Dim ziel As String
        Dim Snr, ArtNr, AuftrNr, PosNr, PruefNr, Betriebsauftrag As Long
        Dim Beschreibung As String
        a_datei = New StreamReader(DN)
        Zeile = ""
        Snr = 0
        ArtNr = 0
        AuftrNr = 0
        PosNr = 0
        PruefNr = 0
        Betriebsauftrag = 0
        Beschreibung = ""
        Do
            Zeile = a_datei.ReadLine
            If Not Zeile Is Nothing Then
                ' Sonderzeichen ausfiltern
                Zeile = Trim(Zeile)
                ' Kommentare entfernen
                Zeile = StringTeilen(Zeile, "//")
                ' Leerzeichen am Ende

                Zeile = Trim(Zeile)
                If (Zeile <> "") Then
                    ' Trennen der Zeile an = 
                    quelle = StringTeilen(Zeile, "=")
                    quelle = Upper(Trim(quelle))
                    ziel = Trim(Zeile)
                    If (quelle = "BETRIEBSAUFTRAGSNUMMER") Then
                        Betriebsauftrag = Val(ziel)
                    End If
                    If (quelle = "SERIENNUMMER") Then
                        Snr = Val(ziel)
                    End If
                    If (quelle = "ARTIKELNUMMER") Then
                        ArtNr = Val(ziel)
                    End If
                    If (quelle = "ARTIKELBESCHREIBUNG") Then
                        Beschreibung = ziel
                    End If
                    If (quelle = "AUFTRAGSNUMMER") Then
                        AuftrNr = Val(ziel)
                    End If
                    If (quelle = "POSITION") Then
                        PosNr = Val(ziel)
                    End If
                    If (quelle = "PRÜFPROGRAMMNUMMER") Then
                        PruefNr = Val(ziel)
                    End If
                End If
            End If
        Loop Until Zeile Is Nothing
        a_datei.Close()

        If (SollAuftragsnummer = 0) Or (SollAuftragsnummer = Betriebsauftrag) Then
        End If
    End Sub
    ''' <summary>
    ''' Restores the saved test program only while a local order is loaded; if no saved file exists,
    ''' the choice is cleared.
    ''' </summary>
    Private Sub PruefprogrammauswahlEinlesen()
        If Auftragsnummer.Text = "" Then
            Exit Sub
        End If
        If (File.Exists(AppPath() + "\current_pd.info")) Then
            PruefprogrammauswahlEinlesen_intern(AppPath() + "\current_pd.info")
        Else
            PDAuswahl.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Only the first line counts. Val and Str give PrüfdatensatzNummer the leading number, e.g.
    ''' "12 abc" gives " 12" with the space Str adds, and a line without digits gives " 0". The
    ''' selector is shown for a non-empty line but never hidden here.
    ''' </summary>
    Private Sub PruefprogrammauswahlEinlesen_intern(DN As String)
        Dim a_datei As StreamReader
        Dim Zeile As String

        a_datei = New StreamReader(DN)
        Zeile = ""
        Zeile = a_datei.ReadLine
        a_datei.Close()
        ' Sonderzeichen ausfiltern
        Zeile = Trim(Zeile)
        PDAuswahl.Text = Zeile
        PrüfdatensatzNummer.Text = Str(Val(PDAuswahl.Text))
        If (Zeile <> "") Then
            PDAuswahl.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Both branches store PDAuswahl.Text; an empty text leaves a file whose single line is empty.
    ''' </summary>
    Private Sub PruefprogrammauswahlSpeichern()
        If (PDAuswahl.Text <> "") Then
            FileWrite(AppPath() + "\current_pd.info", PDAuswahl.Text)
        Else
            FileWrite(AppPath() + "\current_pd.info", "")
        End If
    End Sub
    Private Sub PruefprogrammauswahlLoeschen()
        FileWrite(AppPath() + "\current_pd.info", "")
    End Sub

    ''' <summary>
    ''' Uses the same line rules as AuftragsdateiEinlesen but writes trimmed text straight into the
    ''' form's boxes without Val, so leading zeros survive. A key missing from the file leaves its
    ''' box unchanged, which is why PA_OK has the boxes cleared first.
    ''' </summary>
    Private Sub LokaleAuftragsdateiEinlesen(DN As String)
        Dim a_datei As StreamReader
        Dim Zeile As String
        Dim quelle As String
        Dim ziel As String
        Dim Beschreibung As String
        Dim ArtNr As String
        a_datei = New StreamReader(DN)
        Zeile = ""
        Beschreibung = ""
        ArtNr = ""
        Do
            Zeile = a_datei.ReadLine
            If Not Zeile Is Nothing Then
                ' Sonderzeichen ausfiltern
                Zeile = Trim(Zeile)
                ' Kommentare entfernen
                Zeile = StringTeilen(Zeile, "//")
                ' Leerzeichen am Ende
                Zeile = Trim(Zeile)
                If (Zeile <> "") Then
                    ' Trennen der Zeile an = 
                    quelle = StringTeilen(Zeile, "=")
                    quelle = Upper(Trim(quelle))
                    ziel = Trim(Zeile)
                    If (quelle = "SERIENNUMMER") Then
                        Seriennummer.Text = Trim(ziel)
                    End If
                    If (quelle = "ARTIKELNUMMER") Then
                        ArtNr = Trim(ziel)
                    End If
                    If (quelle = "ARTIKELBESCHREIBUNG") Then
                        Beschreibung = Trim(ziel)
                    End If
                    If (quelle = "AUFTRAGSNUMMER") Then
                        Auftragsnummer.Text = Trim(ziel)
                    End If
                    If (quelle = "POSITION") Then
                        Positionsnummer.Text = Trim(ziel)
                    End If
                    If (quelle = "PRÜFPROGRAMMNUMMER") Then
                        PrüfdatensatzNummer.Text = Trim(ziel)
                    End If
                End If
            End If
        Loop Until Zeile Is Nothing
        a_datei.Close()
    End Sub
    ''' <summary>
    ''' Only the first *.info that Dir finds locally is moved. It goes to the finished folder when
    ''' Fertiggestellt is True and back to the active folder otherwise. MoveFile throws if the
    ''' target already holds that name. The fields and the protocol flag are reset even when no
    ''' local file existed.
    ''' </summary>
    Private Sub LokalenPruefauftragAufServerVerschieben(Fertiggestellt As Boolean)
        Dim Dateiname As String
        Dateiname = Dir(Path_Pruefauftrag_Lokal + "\*.info")
        If (Dateiname <> "") Then
            If (Fertiggestellt) Then
                My.Computer.FileSystem.MoveFile(Path_Pruefauftrag_Lokal + "\" + Dateiname, Path_Pruefauftraege_Fertig + "\" + Dateiname)
            Else
                My.Computer.FileSystem.MoveFile(Path_Pruefauftrag_Lokal + "\" + Dateiname, Path_Pruefauftraege_Aktiv + "\" + Dateiname)
            End If
        End If
        Auftragsnummer.Text = ""
        Positionsnummer.Text = ""
        Seriennummer.Text = ""
        PrüfdatensatzNummer.Text = ""
        PDAuswahl.Visible = True
        PDAuswahl.Text = ""
        ProtokollWurdeGespeichert = False
    End Sub

    ''' <summary>
    ''' A filter of 0 or non-numeric scan text lists all orders. Dir with a pattern starts the
    ''' listing and each Dir() returns the next name, so nothing called inside the loop may call Dir
    ''' itself.
    ''' </summary>
    Private Sub AuftraegeEinlesen()
        Dim Dateiname As String
        Dim Sollauftragsnummer As Long
        Dim Cnt As Long
        Dateiname = Dir(Path_Pruefauftraege_Aktiv + "\*.info")
        array_anzahl = 0
        Sollauftragsnummer = Val(SCANAuftragsnummer.Text)
        Cnt = 0
        Do Until Dateiname = ""
            Cnt = Cnt + 1
            AuftragsdateiEinlesen(Path_Pruefauftraege_Aktiv + "\" + Dateiname, Cnt, Sollauftragsnummer)
            Dateiname = Dir()
        Loop
        ' If a filter matched nothing, the scan field is emptied and every order is listed, e.g.
        ' scanning 4711 with no file whose BETRIEBSAUFTRAGSNUMMER is 4711.
        If (array_anzahl = 0) And (Sollauftragsnummer <> 0) Then
            SCANAuftragsnummer.Text = ""
            Dateiname = Dir(Path_Pruefauftraege_Aktiv + "\*.info")
            array_anzahl = 0
            Cnt = 0
            Do Until Dateiname = ""
                Cnt = Cnt + 1
                AuftragsdateiEinlesen(Path_Pruefauftraege_Aktiv + "\" + Dateiname, Cnt, 0)
                Dateiname = Dir()
            Loop
        End If
        AuftraegeSortieren()
        AuftraegeInTabelle()
    End Sub

    Private Sub LockFileServer()
        ' The lock is the existence of the file, and its content does not matter. CreateNew
        ' throws an IOException when another station has made the file in the meantime.
        Using Sperre As New StreamWriter(New FileStream(Path_Locked_File, FileMode.CreateNew))
            Sperre.WriteLine("Locked")
        End Using
    End Sub
    ''' <summary>
    ''' Deletes the lock whichever station made it; called on cancel, on confirm, from the Unlock
    ''' button and when reading fails.
    ''' </summary>
    Private Sub UnLockFileServer()
        If (File.Exists(Path_Locked_File)) Then
            Kill(Path_Locked_File)
        End If
    End Sub
    Private Function CheckIfServerIsLocked() As Boolean
        If (File.Exists(Path_Locked_File)) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The lock stays set while the dialog is open and is released by PA_OK or PA_Abbruch.
    ''' </summary>
    Private Sub AuftragAuswaehlen_Click(sender As Object, e As EventArgs) Handles AuftragAuswaehlen.Click
        If CheckIfServerIsLocked() Then
            Info("Bitte später", "Nochmal probieren...")
            Exit Sub
        End If
        ' The lock is set before the folder is read, and this method releases it only when the
        ' read fails. A station that took the lock since the check above is refused the same way.
        Try
            LockFileServer()
        Catch ex As IOException
            Info("Bitte später", "Nochmal probieren...")
            Exit Sub
        End Try
        ' DoEvents lets the wait message paint before the folder is read.
        PleaseWait("Aufträge suchen...")
        Application.DoEvents()
        Try
            LeseEKSDatei()
            Application.DoEvents()
            AuftraegeEinlesen()
        Catch
            UnLockFileServer()
            Throw
        End Try
        Application.DoEvents()
        PleaseWaitOff()
        AuswahlGrid_Loeschen()
        AuftragsAuswahl.Location = New Point(8, 8)
        AuftragsAuswahl.Size = New Size(1046, 775)
        AuftragsAuswahl.Visible = True
        SCANAuftragsnummer.Focus()
    End Sub

    Private Sub PA_Abbruch_Click(sender As Object, e As EventArgs) Handles PA_Abbruch.Click
        AuftragsAuswahl.Visible = False
        UnLockFileServer()
    End Sub

    ''' <summary>
    ''' The row index is used directly as the array index, which matches only while the grid keeps
    ''' the order AuftraegeInTabelle added. Trim removes the leading space Str puts before
    ''' non-negative numbers.
    ''' </summary>
    Private Sub AuswahlGrid_Click(sender As Object, e As EventArgs) Handles AuswahlGrid.Click
        Dim ua As Long
        If AuswahlGrid.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ua = AuswahlGrid.CurrentRow.Index
        L_Nr.Text = Trim(Str(ua + 1))
        L_SNR.Text = Trim(Str(Seriennummer_array(ua)))
        L_Beschreibung.Text = Artikelbeschreibung_array(ua)
        L_ArtNr.Text = Trim(Str(Artikelnummer_array(ua)))
        L_Auftr.Text = Trim(Str(Auftragsnummer_array(ua)))
        L_Pos.Text = Trim(Str(Position_array(ua)))
        L_PN.Text = Trim(Str(Pruefprogrammnummer_array(ua)))
    End Sub

    Private Sub AuswahlGrid_Loeschen()
        L_Nr.Text = ""
        L_SNR.Text = ""
        L_Beschreibung.Text = ""
        L_ArtNr.Text = ""
        L_Auftr.Text = ""
        L_Pos.Text = ""
        L_PN.Text = ""
    End Sub

    Private Sub PA_OK_Click(sender As Object, e As EventArgs) Handles PA_OK.Click
        Dim Dateiname As String
        ' The highlighted order (shown in the L_* labels) becomes the station's one local order; an
        ' order still held is handed back first.
        AuswahlGrid_Click(AuswahlGrid, e)
        ' With no row chosen, the dialog stays open and the lock stays held.
        If L_SNR.Text = "" Then
            Exit Sub
        End If
        ' The name is rebuilt from the parsed serial, so an order file must be named
        ' PA_<serial>.info. For example, serial 123456 gives PA_123456.info, and a serial written
        ' as 00123 is looked for as PA_123.info.
        Dateiname = "PA_" + L_SNR.Text + ".info"
        ' The old order leaves first because the hand-back takes only the first local *.info; this
        ' also clears the boxes that the next lines fill.
        LokalenPruefauftragAufServerVerschieben(False)
        My.Computer.FileSystem.MoveFile(Path_Pruefauftraege_Aktiv + "\" + Dateiname, Path_Pruefauftrag_Lokal + "\" + Dateiname)
        LokaleAuftragsdateiEinlesen(Path_Pruefauftrag_Lokal + "\" + Dateiname)
        AuftragsAuswahl.Visible = False
        UnLockFileServer()
    End Sub


    Private Sub AuftragZurückgeben_Click(sender As Object, e As EventArgs) Handles AuftragZurückgeben.Click
        LokalenPruefauftragAufServerVerschieben(False)
    End Sub

    ''' <summary>
    ''' Works like AuftraegeEinlesen without the fallback, so an unmatched filter leaves the table
    ''' empty; CLRAuftragsnummer empties the filter first to list everything.
    ''' </summary>
    Private Sub TabelleKomplettDarstellen()
        Dim Dateiname As String
        Dim Cnt As Long
        Dateiname = Dir(Path_Pruefauftraege_Aktiv + "\*.info")
        array_anzahl = 0
        Cnt = 0
        Do Until Dateiname = ""
            Cnt = Cnt + 1
            AuftragsdateiEinlesen(Path_Pruefauftraege_Aktiv + "\" + Dateiname, Cnt, Val(SCANAuftragsnummer.Text))
            Dateiname = Dir()
        Loop
        AuftraegeSortieren()
        AuftraegeInTabelle()
    End Sub

    Private Sub SCANAuftragsnummer_KeyDown(sender As Object, e As KeyEventArgs) Handles SCANAuftragsnummer.KeyDown
        If e.KeyCode = Keys.Enter Then
            TabelleKomplettDarstellen()
        End If
    End Sub

    ''' <summary>
    ''' Storing each change at once lets PruefprogrammauswahlEinlesen restore it later.
    ''' </summary>
    Private Sub PDAuswahl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PDAuswahl.SelectedIndexChanged
        PrüfdatensatzNummer.Text = Str(Val(PDAuswahl.Text))
        PruefprogrammauswahlSpeichern()
    End Sub

    Private Sub CLRAuftragsnummer_Click(sender As Object, e As EventArgs) Handles CLRAuftragsnummer.Click
        SCANAuftragsnummer.Text = ""
        TabelleKomplettDarstellen()
    End Sub

    Private Sub Unlock_Click(sender As Object, e As EventArgs) Handles Unlock.Click
        UnLockFileServer()
    End Sub

    ''' <summary>
    ''' Val turns a non-numeric position into 0 before it is sent.
    ''' </summary>
    Private Sub Anfahren_Click(sender As Object, e As EventArgs) Handles Anfahren.Click
        ClearAbbruchFlag()
        SendeDigitalenSollwertUndWarte(Val(Position.Text))
    End Sub


    Private Sub DelayTimer_Tick(sender As Object, e As EventArgs) Handles DelayTimer.Tick
        TimerFlag = True
    End Sub

End Class
