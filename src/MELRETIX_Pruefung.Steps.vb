' Runs a test station form with two flows. The first imports production orders from a CSV file.
' The second is a test sequence: it checks the order inputs and loads a test data set, measures
' force against the actuator in both directions, adjusts a current value until both forces lie
' between the setpoints, and writes a text report next to a copy of the customer data file. The
' steps share state through form fields and controls: the setpoint boxes,
' TBKraftOben/TBKraftUnten, Stromkalibrierwert, AbbruchFlag and the tick counter Timer100ms. Each
' wait resets Timer100ms and loops on Application.DoEvents, so ticks and the Abbruch button are
' handled meanwhile. A successful step turns its button green, and Step5 enables Step6.
Imports System.IO
Partial Public Class MELRETIX_Pruefung

    ''' <summary>
    ''' Returns 1 once settings and local data are prepared, or 0 when the file server check fails;
    ''' AMS_Prüfung_Load ignores the result, but AMS_Prüfung_Shown repeats the server check and ends
    ''' the program on failure.
    ''' </summary>
    Private Function Init() As Long
        ' Comports der verschiedenen Geräte
        Dim WertAusRegistry As Long
        Dim Tag As Long
        Dim Monat As Long
        Dim Jahr As Long
        Const Gueltig_Bis_Datum = "45"
        ' Windows App Titlezeile setzen
        WertAusRegistry = Val(Gueltig_Bis_Datum)
        Tag = 1
        ' With the constant "45", Val gives 45, Monat = 45 \ 100 = 0 and Jahr = 45 Mod 100 = 45,
        ' so Tag = 1 makes the title "AMS-Prüfung 1.0.45".
        Monat = WertAusRegistry \ 100
        Jahr = WertAusRegistry Mod 100
        Text = "AMS-Prüfung " & Trim(Str(Tag)) & "." & Trim((Str(Monat))) & "." & Trim((Str(Jahr)))
        ClearAbbruchFlag()
        ' These defaults are assigned before ReadConfigFile runs, so any value the config file
        ' sets is applied after them.
        Comport_Kraftmessdose = 2
        Comport_Steuerbox = 3
        Path_Kundendaten = ""
        Path_eks_datei = ""
        Mittelwert_50Prozent = 50
        Kraft_Toleranz_Prozent = 3
        ProtokollWurdeGespeichert = False
        ReadConfigFile(AppPath() + "\Config.ini")
        ' ist der Fileserver erreichbar ?
        If Check_Fileserver() = 0 Then
            Init = 0
            Exit Function
        End If
        ' Verzeichnisse überprüfen
        Check_Directories()
        ' Kopieren von Dateien vom Server ins lokale Verzeichnis
        CopyFilesFromServer()
        ChekLokalenPruefauftrag()
        PruefprogrammauswahlEinlesen()
        ReadPruefdatensaetzeInfo(Path_Pruefdatensaetze_Lokal + "\Pruefdatensaetze.info")
        Init = 1
    End Function
    ''' <summary>
    ''' Runs after Load, so Init has already tried the server once; End terminates the whole
    ''' application immediately after the message.
    ''' </summary>
    Private Sub AMS_Prüfung_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Versuch den Server zu erreichen
        If Check_Fileserver() = 0 Then
            Info("Fehler - KEIN NETZWERK !!!", "(" & Path_Auftraege_Fileserver & ")")
            End
        End If
    End Sub
    ''' <summary>
    ''' Accepts a description only if, after trimming and upper-casing, it starts with PSQ or PSL
    ''' and contains a usable "AMS1" part; every other description returns False.
    ''' </summary>
    Private Function CheckArtikelnummer(ByVal Beschreibung As String) As Boolean
        Dim Rest As String
        Dim tmp As String
        CheckArtikelnummer = True
        Beschreibung = Trim(Upper(Beschreibung))
        Select Case Toolbox.Left(Beschreibung, 3)
            Case "PSQ", "PSL"
                Rest = Beschreibung
                ' As used in this file, StringTeilen returns the text before the separator and
                ' leaves the rest in the passed variable; the text before "AMS1" must be longer
                ' than 3 characters, so "PSQAMS1..." fails because only "PSQ" precedes it.
                tmp = StringTeilen(Rest, "AMS1")
                If Len(Rest) >= 3 And Len(tmp) > 3 Then
                Else
                    CheckArtikelnummer = False
                End If
            Case Else
                CheckArtikelnummer = False
        End Select
    End Function
    ''' <summary>
    ''' The marker file PA_&lt;SNR&gt;.info in Path_EKS_schon_bearbeitet is written by
    ''' LeseEKSDatei_intern once a row has been turned into a job file, so its existence means the
    ''' serial number was already imported.
    ''' </summary>
    Private Function EKS_Seriennummer_Schon_Vorhanden(ByVal SNR As Long) As Boolean
        Dim Datei As String
        Datei = Path_EKS_schon_bearbeitet & "\PA_" + Trim(Str(SNR)) & ".info"
        If File.Exists(Datei) Then
            EKS_Seriennummer_Schon_Vorhanden = True
        Else
            EKS_Seriennummer_Schon_Vorhanden = False
        End If
    End Function
    ''' <summary>
    ''' Parses the local copy Betriebsauftrag.csv one line at a time and turns each qualifying row
    ''' into a job file PA_&lt;serial&gt;.info in Path_Pruefauftraege_Aktiv; LeseEKSDatei must have
    ''' copied the CSV first.
    ''' </summary>
    Private Function LeseEKSDatei_intern() As Long
        Dim EKSFile As String
        Dim FileHandle As StreamReader
        Dim Zeile As String
        Dim ArtikelNummer As Long
        Dim ArtikelBeschreibung As String
        Dim Menge As String
        Dim tmp As String
        Dim Seriennummer As Long
        Dim Position As String
        Dim ProzessInOrderNummer As Long
        Dim Pruefprogrammnummer As String
        EKSFile = AppPath() + "\Betriebsauftrag.csv"
        FileHandle = File.OpenText(EKSFile)
        Zeile = ""
        Try
            ' ReadLine returns Nothing at the end of the file, which both skips the parsing and
            ' ends the loop.
            Do
                Zeile = FileHandle.ReadLine
                If Not Zeile Is Nothing Then
                    Zeile = Trim(Zeile)
                    ' Each StringTeilen call takes the next semicolon field off the front of
                    ' Zeile, so the order of these calls fixes which column feeds which variable.
                    tmp = StringTeilen(Zeile, ";")
                    Dim ProzessKlasse, OrderNummer As String
                    ProzessKlasse = tmp
                    tmp = StringTeilen(Zeile, ";")
                    ' Only the part before "_" is kept, e.g. a second field "12345_2" gives
                    ' OrderNummer "12345".
                    tmp = StringTeilen(tmp, "_")
                    OrderNummer = tmp
                    tmp = StringTeilen(Zeile, ";")
                    ' The third field is cut at ".", e.g. "10.0" gives Position "10";
                    ' CheckKundendatensatz and Step6 add ".0" again when they build the folder
                    ' name.
                    tmp = StringTeilen(tmp, ".")
                    Position = tmp
                    ArtikelNummer = Val(StringTeilen(Zeile, ";"))
                    ArtikelBeschreibung = StringTeilen(Zeile, ";")
                    Menge = StringTeilen(Zeile, ";")
                    ' This column is read only to advance past it.
                    tmp = StringTeilen(Zeile, ";")
                    Seriennummer = Val(StringTeilen(Zeile, ";"))
                    ProzessInOrderNummer = Val(StringTeilen(Zeile, ";"))
                    Pruefprogrammnummer = StringTeilen(Zeile, ";")
                    ' Rows whose description fails CheckArtikelnummer produce no file and no
                    ' marker, so they are examined again on the next import.
                    If CheckArtikelnummer(ArtikelBeschreibung) Then
                        ' Normalizes the spelling of this one value: any text that Val reads as
                        ' 146484, such as "146484.0", is written as "146484".
                        If Val(ProzessKlasse) = 146484 Then
                            ProzessKlasse = "146484"
                        End If
                        ' Rows with serial number 0 (or a non-numeric serial, which Val also turns
                        ' into 0) are skipped.
                        If (Seriennummer > 0) Then
                            If Not EKS_Seriennummer_Schon_Vorhanden(Seriennummer) Then
                                ' Writes seven "KEY =value" lines into the job file; FileAppend
                                ' adds to an existing file with the same name rather than starting
                                ' a new one.
                                FileAppend(Path_Pruefauftraege_Aktiv + "\PA_" + Trim((Str(Seriennummer))) & ".info", "BETRIEBSAUFTRAGSNUMMER =" & ProzessKlasse)
                                FileAppend(Path_Pruefauftraege_Aktiv + "\PA_" + Trim((Str(Seriennummer))) & ".info", "AUFTRAGSNUMMER =" & OrderNummer)
                                FileAppend(Path_Pruefauftraege_Aktiv + "\PA_" + Trim((Str(Seriennummer))) & ".info", "POSITION =" & Position)
                                FileAppend(Path_Pruefauftraege_Aktiv + "\PA_" + Trim((Str(Seriennummer))) & ".info", "ARTIKELNUMMER =" & Trim(Str(ArtikelNummer)))
                                FileAppend(Path_Pruefauftraege_Aktiv + "\PA_" + Trim((Str(Seriennummer))) & ".info", "ARTIKELBESCHREIBUNG =" & ArtikelBeschreibung)
                                FileAppend(Path_Pruefauftraege_Aktiv + "\PA_" + Trim((Str(Seriennummer))) & ".info", "SERIENNUMMER =" & Trim(Str(Seriennummer)))
                                FileAppend(Path_Pruefauftraege_Aktiv + "\PA_" + Trim((Str(Seriennummer))) & ".info", "PRÜFPROGRAMMNUMMER =" & Pruefprogrammnummer)

                                ' The marker is written only after all job lines, so a row is
                                ' marked as processed only once its job file has been written.
                                FileAppend(Path_EKS_schon_bearbeitet + "\PA_" + Trim((Str(Seriennummer))) & ".info", "bearbeitet")
                            Else
                                ' Bereits vorhanden
                            End If
                        Else
                            ' SNR=0 ==> Betriebsauftrag muss in AMSDIALOG runtergebrochen werden !!!
                        End If
                    Else
                        ' ArtikelNummer nicht bearbeiten
                    End If
                End If
            Loop While Not Zeile Is Nothing
        Finally
            ' A failed row or job file releases the local CSV all the same, so the next import can
            ' copy over it.
            FileHandle.Close()
        End Try
        ' Returns 1 whenever the loop completes; an exception inside it leaves through the Finally
        ' block to the caller.
        LeseEKSDatei_intern = 1
    End Function

    ''' <summary>
    ''' Returns 1 when the source file exists, after it has been copied locally and parsed, or 0
    ''' with a message box when Dir finds no file at Path_eks_datei.
    ''' </summary>
    Private Function LeseEKSDatei() As Long
        'Zweck: Öffnen und einlesen der EKS-Datei
        If Dir(Path_eks_datei) <> "" Then
            'Datei Kopieren
            FileCopy(Path_eks_datei, AppPath() + "\Betriebsauftrag.csv")
            ' The parse result is not checked; LeseEKSDatei returns 1 as soon as the copy and
            ' parse have run without an exception.
            LeseEKSDatei_intern()
            LeseEKSDatei = 1
        Else
            MsgBox("EKS-Datei ist nicht vorhanden!")
            LeseEKSDatei = 0
        End If
    End Function
    Public Sub ShowMe()
        ' das Forumlar wird geöffnet
        Show()
    End Sub
    ''' <summary>
    ''' Checks the order inputs and loads the test data set; returns 1 on success, or 0 after the
    ''' first failing check, each with its own Info message.
    ''' </summary>
    Private Function Step1_Ausfuehren() As Long
        ClearAbbruchFlag()
        Step1_Ausfuehren = 0
        ' Val gives 0 for an empty box as well as for text that does not start with a number, so
        ' both count as missing.
        If Val(Seriennummer.Text) = 0 Then
            Info("Seriennummer", "fehlt!!!")
            Exit Function
        End If
        If Val(Auftragsnummer.Text) = 0 Then
            Info("Auftragsnummer", "fehlt!!!")
            Exit Function
        End If
        If Val(Positionsnummer.Text) = 0 Then
            Info("Positionsnummer", "fehlt!!!")
            Exit Function
        End If
        If Val(PrüfdatensatzNummer.Text) = 0 Then
            Info("Prüfdatensatznummer", "fehlt!!!")
            Exit Function
        End If
        ' existiert der Kundendatensatz ?
        If Not CheckKundendatensatz() Then
            Info("Kundendatensatz", "nicht vorhanden!!!")
            Exit Function
        End If
        ' existiert das Zielverzeichnis ?
        If Not CheckErgebnisVerzeichnis() Then
            Info("Zielverzeichnis", "nicht vorhanden!!!")
            Exit Function
        End If
        ' Prüfdatensatz von Server ins lokale Verzeichnis kopieren
        PleaseWait("Prüfdatensatz laden...")
        ' Abbruch_Click sets AbbruchFlag, so a cancel during the wait ends the step here with
        ' result 0.
        If AbbruchFlag Then
            Exit Function
        End If

        ' Str(Val(...)) normalizes the number, e.g. "007" in the box loads PD_7.info.
        ReadInfoFile(Path_Pruefdatensaetze_Lokal & "\PD_" + Trim(Str(Val(PrüfdatensatzNummer.Text))) & ".info")
        PleaseWaitOff()
        Info("Nullposition anfahren...", "  Bitte Poti einstellen!")
        ' The setpoint boxes are filled from Min_Force, Max_Force and Ziel_Force after the info
        ' file is read; BtnAutomatischKalibrieren_Click reads them back, so manual edits in the
        ' boxes affect only that button's calibration.
        SollwertMin.Text = Str(Min_Force)
        SollwertMax.Text = Str(Max_Force)
        SollwertZiel.Text = Str(Ziel_Force)
        Step1_Ausfuehren = 1
        Step1.BackColor = Grün.BackColor
    End Function
    Private Sub Step1_Click(sender As Object, e As EventArgs) Handles Step1.Click
        Step1_Ausfuehren()

    End Sub

    ''' <summary>
    ''' Only shows the wait and the clamping prompt; returns 0 only when the wait is cancelled.
    ''' </summary>
    Private Function Step2_Ausfuehren() As Long
        Step2_Ausfuehren = 0
        ClearAbbruchFlag()
        PleaseWait("Spannposition anfahren...")
        If AbbruchFlag Then
            Exit Function
        End If


        Info("Bitte", "Spannvorrichtung schließen!")
        Step2_Ausfuehren = 1
        Step2.BackColor = Grün.BackColor
    End Function
    Private Sub Step2_Click(sender As Object, e As EventArgs) Handles Step2.Click
        Step2_Ausfuehren()

    End Sub
    ''' <summary>
    ''' Measures the force in the upward direction and leaves the last reading in TBKraftOben;
    ''' returns 1 once the actuator position has settled, or 0 on cancel, a position read error
    ''' (-99) or a force gauge error.
    ''' </summary>
    Private Function Kraftmessung_bei_fahrt_nach_oben() As Long
        Dim Wert As Double
        Dim RMPos As Long
        Dim EqualCounter As Long

        ClearAbbruchFlag()
        Kraftmessung_bei_fahrt_nach_oben = 0

        RMPos = My.Forms.MELRETIX.MELRETIX_Get_Istwert()
        ' -99 is the error value MELRETIX_Get_Istwert returns when communication fails.
        If RMPos = -99 Then
            Info("Kommunikationsfehler", "Stellantrieb")
            Exit Function
        End If
        ' The centre wait runs only when the actual value is not exactly Mittelwert_50Prozent (50
        ' by default).
        If Not RMPos = Mittelwert_50Prozent Then
            PleaseWait("Mittenposition anfahren")
            If AbbruchFlag Then
                Exit Function
            End If
            PleaseWaitOff()

        End If

        PleaseWait("Fahrt gegen Kraft (100%)")

        ' EqualCounter counts consecutive passes in which the position changed by at most 1; the
        ' measurement ends after 5 such passes in a row.
        EqualCounter = 0
        Timer100ms = 0

        RMPos = My.Forms.MELRETIX.MELRETIX_Get_Istwert()
        If RMPos = -99 Then
            Info("Kommunikationsfehler", "Stellantrieb")
            Exit Function
        End If

        Dim LastPos As Long
        Do
            LastPos = RMPos

            ' Kraft einlesen
            Do
                Application.DoEvents()
                If AbbruchFlag Then
                    Exit Function
                End If
            Loop Until Timer100ms >= 10
            Timer100ms = 0
            Wert = KraftMessen()
            ' KraftMessen signals a gauge error with -999999; the box then shows "Error" and the
            ' step fails.
            If Wert <> -999999 Then
                TBKraftOben.Text = Str(Wert)
                PWInfo("Kraft: " & TBKraftOben.Text & " kN")
            Else
                TBKraftOben.Text = "Error"
                PleaseWaitOff()
                Info("Fehler!!!", "Kraftmessdose")
                Exit Function
            End If

            RMPos = My.Forms.MELRETIX.MELRETIX_Get_Istwert()
            If RMPos = -99 Then
                Info("Kommunikationsfehler", "Stellantrieb")
                Exit Function
            End If
            ' Example: positions 80, 83, 84, 84, 85, 85, 85 reset the counter on the jump 80→83,
            ' then count 1, 2, 3, 4, 5, so the loop ends after six passes.
            EqualCounter = EqualCounter + 1
            If Math.Abs(RMPos - LastPos) > 1 Then
                EqualCounter = 0
            End If

        Loop Until EqualCounter >= 5
        PleaseWaitOff()
        Kraftmessung_bei_fahrt_nach_oben = 1

    End Function
    Private Sub Step3_Click(sender As Object, e As EventArgs) Handles Step3.Click
        If Kraftmessung_bei_fahrt_nach_oben() = 1 Then Step3.BackColor = Grün.BackColor

    End Sub
    ''' <summary>
    ''' Same procedure as the upward measurement, but for the downward direction, with the result in
    ''' TBKraftUnten; here the cancel flag is checked before DoEvents in each wait pass.
    ''' </summary>
    Private Function Kraftmessung_bei_fahrt_nach_unten() As Long
        Dim Wert As Double
        Dim RMPos As Long
        Dim EqualCounter As Long
        Dim LastPos As Long
        ClearAbbruchFlag()
        Kraftmessung_bei_fahrt_nach_unten = 0
        RMPos = My.Forms.MELRETIX.MELRETIX_Get_Istwert()
        If RMPos = -99 Then
            Info("Kommunikationsfehler", "Stellantrieb")
            Exit Function
        End If


        If Not RMPos = Mittelwert_50Prozent Then
            PleaseWait("Mittenposition anfahren")
            If AbbruchFlag Then
                Exit Function
            End If
            PleaseWaitOff()
        End If


        PleaseWait("Fahrt gegen Kraft (0%)")
        EqualCounter = 0
        Timer100ms = 0

        RMPos = My.Forms.MELRETIX.MELRETIX_Get_Istwert()
        If RMPos = -99 Then
            Info("Kommunikationsfehler", "Stellantrieb")
            Exit Function
        End If

        Do
            LastPos = RMPos
            Do
                If AbbruchFlag Then
                    Exit Function
                End If
                Application.DoEvents()
            Loop Until Timer100ms >= 10
            Timer100ms = 0
            Wert = KraftMessen()
            If Wert <> -999999 Then
                TBKraftUnten.Text = Str(Wert)
                PWInfo("Kraft: " & TBKraftUnten.Text & " kN")
            Else
                TBKraftUnten.Text = "Error"
                PleaseWaitOff()
                Info("Fehler!!!", "Kraftmessdose")
                Exit Function
            End If
            RMPos = My.Forms.MELRETIX.MELRETIX_Get_Istwert()
            If RMPos = -99 Then
                Info("Kommunikationsfehler", "Stellantrieb")
                Exit Function
            End If
            EqualCounter = EqualCounter + 1
            If Math.Abs(RMPos - LastPos) > 1 Then
                EqualCounter = 0
            End If
        Loop Until EqualCounter >= 5
        PleaseWaitOff()
        Kraftmessung_bei_fahrt_nach_unten = 1
    End Function
    Private Sub Step4_Click(sender As Object, e As EventArgs) Handles Step4.Click
        If Kraftmessung_bei_fahrt_nach_unten() = 1 Then Step4.BackColor = Grün.BackColor

    End Sub
    ''' <summary>
    ''' Moves to the centre wait and asks the operator to release the clamp; only after this step
    ''' can the report be written.
    ''' </summary>
    Private Function Step5_Ausfuehren() As Long
        ClearAbbruchFlag()
        Step5_Ausfuehren = 0
        PleaseWait("Mittelposition anfahren")
        If AbbruchFlag Then
            Exit Function
        End If
        PleaseWaitOff()
        Info("Bitte", "Spannvorrichtung lösen!")
        Step5_Ausfuehren = 1
        ' Step6 is enabled here and disabled again at the end of Step6_Ausfuehren, so each report
        ' needs a fresh Step5.
        Step6.Enabled = True
        Step5.BackColor = Grün.BackColor

    End Function
    Private Sub Step5_Click(sender As Object, e As EventArgs) Handles Step5.Click
        Step5_Ausfuehren()


    End Sub
    ''' <summary>
    ''' Returns False when the results root is missing; otherwise it creates the subfolder for the
    ''' current year if needed and returns True.
    ''' </summary>
    Private Function CheckErgebnisVerzeichnis() As Boolean
        Dim Jahr As String
        If Not System.IO.Directory.Exists(Path_Erzeugte_Datensaetze) Then
            CheckErgebnisVerzeichnis = False
            Exit Function
        End If
        Jahr = Trim(Str(Year(Now())))
        If Not Directory.Exists(Path_Erzeugte_Datensaetze + "\" + Jahr) Then
            MkDir(Path_Erzeugte_Datensaetze + "\" + Jahr)
        End If
        CheckErgebnisVerzeichnis = True

    End Function
    ''' <summary>
    ''' Returns True when the customer folder "&lt;Auftragsnummer&gt; &lt;Positionsnummer&gt;.0"
    ''' holds at least one .am1 file.
    ''' </summary>
    Private Function CheckKundendatensatz() As Boolean
        Dim Path As String
        Dim File As String
        Dim SourceFile As String

        ' Example: order "12345" and position "10" give the folder "12345 10.0" under
        ' Path_Kundendaten.
        Path = Path_Kundendaten + "\" + Trim(Auftragsnummer.Text) + " " + Trim(Positionsnummer.Text) + ".0"
        File = Dir(Path + "\*.am1")
        SourceFile = Path + "\" + File
        ' Without an .am1 file SourceFile names the folder itself, which must not count.
        If File <> "" And Dir(SourceFile) <> "" Then
            CheckKundendatensatz = True
        Else
            CheckKundendatensatz = False
        End If
    End Function

    ''' <summary>
    ''' Copies the customer data file into the results folder, writes the text report, moves the
    ''' local job to the server and resets the step buttons; returns True only when it gets through
    ''' all of this.
    ''' </summary>
    Private Function Step6_Ausfuehren() As Boolean
        Dim Jahr As String
        Dim DestPath As String
        Dim PD_File As String
        Dim SourceFile As String
        Dim SourcePath As String
        Dim DestFile As String
        Dim ProtokollFile As String
        ClearAbbruchFlag()
        Step6_Ausfuehren = False
        Jahr = Trim(Str(Year(Now())))
        SourcePath = Path_Kundendaten + "\" + Trim(Auftragsnummer.Text) + " " + Trim(Positionsnummer.Text) + ".0"
        ' Kundendatensatz in den serieninversen Antrieb laden
        PD_File = Dir(SourcePath + "\*.am1")
        SourceFile = SourcePath + "\" + PD_File
        PleaseWait("Kundendatensatz in Antrieb laden")
        If AbbruchFlag Then
            Exit Function
        End If
        ' existiert das Zielverzeichnis ?
        If Not CheckErgebnisVerzeichnis() Then
            PleaseWaitOff()
            Info("Zielverzeichnis", "nicht vorhanden!")
            Exit Function
        End If
        ' Verzeichnis anlegen
        DestPath = Trim(Auftragsnummer.Text) + " " + Trim(Positionsnummer.Text) + ".0"
        ' Results go to <Path_Erzeugte_Datensaetze>\<year>\<order> <position>.0, the same folder
        ' name as on the customer side.
        If Not Directory.Exists(Path_Erzeugte_Datensaetze + "\" + Jahr + "\" + DestPath) Then
            MkDir(Path_Erzeugte_Datensaetze + "\" + Jahr + "\" + DestPath)
        End If
        ' kopieren des Prüfdatensatzes
        ' Kopieren des Prüfdatensatzes
        DestFile = Path_Erzeugte_Datensaetze + "\" + Jahr + "\" + DestPath + "\" + PD_File
        FileCopy(SourceFile, DestFile)
        ' TxT Protokoll schreiben
        ProtokollFile = Path_Erzeugte_Datensaetze + "\" + Jahr + "\" + DestPath + "\" + "AMS1x Nr. " + Trim(Seriennummer.Text) + ".txt"
        ' FileAppend adds to an existing report, so running Step6 again for the same serial number
        ' appends a new block, separated by the dashed line.
        FileAppend(ProtokollFile, "---------------------------------------------------------------------------------------------------------------")
        FileAppend(ProtokollFile, "")
        FileAppend(ProtokollFile, "Prüfprotokoll AMS1x Nr. " + Trim(Seriennummer.Text))
        FileAppend(ProtokollFile, "     Datum/Uhrzeit: " & DateTime.Now.ToString())
        FileAppend(ProtokollFile, "     Eingestellter Stromwert:              " & Stromkalibrierwert.Text & " A")
        FileAppend(ProtokollFile, "     Kraft-Zielwert                        " & SollwertZiel.Text & " kN")
        FileAppend(ProtokollFile, "     Kraft-Minwert                         " & SollwertMin.Text & " kN")
        FileAppend(ProtokollFile, "     Kraft-Maxwert                         " & SollwertMax.Text & " kN")
        FileAppend(ProtokollFile, "     gemessene Kraft bei Fahrt nach oben:  " & TBKraftOben.Text & " kN")
        FileAppend(ProtokollFile, "     gemessene Kraft bei Fahrt nach unten: " & TBKraftUnten.Text & " kN")
        FileAppend(ProtokollFile, "")

        ProtokollWurdeGespeichert = True
        ' Stores the path relative to Path_Erzeugte_Datensaetze; BemerkungenSpeichern_Click
        ' combines the two to find the report.
        ProtokollFileName.Text = Jahr + "\" + DestPath + "\" + "AMS1x Nr. " + Trim(Seriennummer.Text) + ".txt"

        LokalenPruefauftragAufServerVerschieben(True)
        PleaseWaitOff()
        Application.DoEvents()
        ' Alles OK
        Step6_Ausfuehren = True

        Step6.Enabled = False

        ' After the success message, the step and calibration buttons go back to grey for the next
        ' unit; Step6 is now disabled instead.
        AllesHatGeklappt()
        Step1.BackColor = Grau.BackColor
        Step2.BackColor = Grau.BackColor
        Step3.BackColor = Grau.BackColor
        Step4.BackColor = Grau.BackColor
        Step5.BackColor = Grau.BackColor
        BtnAutomatischKalibrieren.BackColor = Grau.BackColor
        ButtonEinlaufen.BackColor = Grau.BackColor

    End Function
    Private Sub BemerkungenSpeichern_Click(sender As Object, e As EventArgs) Handles BemerkungenSpeichern.Click
        ' The remarks go into the report that Step 6 wrote last (shown in ProtokollFileName).
        If ProtokollFileName.Text = "" Then
            Info("Prüfprotokoll", "nicht vorhanden!!!")
            Exit Sub
        End If
        ' Each click appends another remarks line, so saving twice leaves two lines in the report.
        FileAppend(Path_Erzeugte_Datensaetze + "\" + ProtokollFileName.Text, "     Bemerkungen: " & Bemerkungen.Text)
    End Sub
    Private Sub Step6_Click(sender As Object, e As EventArgs) Handles Step6.Click
        Step6_Ausfuehren()

    End Sub


    Private Sub AMS_Prüfung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The service window drives the actuator; its start-up runs once, then it stays hidden.
        My.Forms.MELRETIX.Show()
        My.Forms.MELRETIX.Hide()
        ' Mono raises no DataReceived by itself; the watcher raises it for the gauge's port.
        SerialPortEvents.Watch(MSCommTorque)
        Init()
    End Sub

    ''' <summary>
    ''' Each tick advances both counters; the wait loops set Timer100ms to 0 and then poll it, so
    ''' its value counts the ticks since the last reset.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer100ms = Timer100ms + 1
        KraftMessTimerCount = KraftMessTimerCount + 1
    End Sub
    ''' <summary>
    ''' Both counters only ever increase here, so any timeout measured with them depends on whoever
    ''' resets them.
    ''' </summary>
    Private Sub IstWertTimer_Tick(sender As Object, e As EventArgs) Handles IstWertTimer.Tick
        IstWertTimer_counter = IstWertTimer_counter + 1
        IstWertTimer_Timeout = IstWertTimer_Timeout + 1
    End Sub
    ''' <summary>
    ''' Lowers the current value by the large step and clamps it to StromMinwert..StromMaxwert; a
    ''' clamp sets MinWertFehler or MaxWertFehler, which Automatisch_Kalibrieren treats as failure.
    ''' </summary>
    Private Sub Stromwert_MinusMinus()
        Dim Stromwert As Double
        Stromwert = Val(Stromkalibrierwert.Text)
        Stromwert = Stromwert - StromIncrementBig
        ' Example: if the box is 0.2 above StromMinwert and the step is larger, the result is set
        ' to StromMinwert and MinWertFehler becomes True.
        If Stromwert < StromMinwert Then
            Stromwert = StromMinwert
            MinWertFehler = True
        End If
        If Stromwert > StromMaxwert Then
            Stromwert = StromMaxwert
            MaxWertFehler = True
        End If
        ' The text box is the only store of the current value; Str writes positive numbers with a
        ' leading space, which Val ignores on the next read.
        Stromkalibrierwert.Text = Str(Stromwert)

    End Sub
    Private Sub BtnMinusMinus_Click(sender As Object, e As EventArgs) Handles BtnMinusMinus.Click
        Stromwert_MinusMinus()
    End Sub
    ''' <summary>
    ''' Same clamping as Stromwert_MinusMinus, with the small step.
    ''' </summary>
    Private Sub Stromwert_Minus()
        Dim Stromwert As Double
        Stromwert = Val(Stromkalibrierwert.Text)
        Stromwert = Stromwert - StromIncrementSmall
        If Stromwert < StromMinwert Then
            Stromwert = StromMinwert
            MinWertFehler = True
        End If
        If Stromwert > StromMaxwert Then
            Stromwert = StromMaxwert
            MaxWertFehler = True
        End If
        Stromkalibrierwert.Text = Str(Stromwert)

    End Sub
    Private Sub BtnMinus_Click(sender As Object, e As EventArgs) Handles BtnMinus.Click
        Stromwert_Minus()
    End Sub
    ''' <summary>
    ''' Raises the value by the small step, with the same clamping and flags.
    ''' </summary>
    Private Sub Stromwert_Plus()
        Dim Stromwert As Double
        Stromwert = Val(Stromkalibrierwert.Text)
        Stromwert = Stromwert + StromIncrementSmall
        If Stromwert < StromMinwert Then
            Stromwert = StromMinwert
            MinWertFehler = True
        End If
        If Stromwert > StromMaxwert Then
            Stromwert = StromMaxwert
            MaxWertFehler = True
        End If
        Stromkalibrierwert.Text = Str(Stromwert)

    End Sub
    Private Sub BtnPlus_Click(sender As Object, e As EventArgs) Handles BtnPlus.Click
        Stromwert_Plus()
    End Sub
    ''' <summary>
    ''' Raises the value by the large step; Automatisch_Kalibrieren uses this when the force is
    ''' below Min_Force.
    ''' </summary>
    Private Sub Stromwert_PlusPlus()
        Dim Stromwert As Double
        Stromwert = Val(Stromkalibrierwert.Text)
        Stromwert = Stromwert + StromIncrementBig
        If Stromwert < StromMinwert Then
            Stromwert = StromMinwert
            MinWertFehler = True
        End If
        If Stromwert > StromMaxwert Then
            Stromwert = StromMaxwert
            MaxWertFehler = True
        End If
        Stromkalibrierwert.Text = Str(Stromwert)

    End Sub

    Private Sub BtnPlusPlus_Click(sender As Object, e As EventArgs) Handles BtnPlusPlus.Click
        Stromwert_PlusPlus()
    End Sub
    ''' <summary>
    ''' The flag is only noticed where a loop or step checks AbbruchFlag, which each wait loop does
    ''' between DoEvents calls.
    ''' </summary>
    Private Sub Abbruch_Click(sender As Object, e As EventArgs) Handles Abbruch.Click
        SetAbbruchFlag()
        BitteWarten.Visible = False
    End Sub

    ''' <summary>
    ''' Records a confirmation in OKFlag; any waiting on it happens where OKFlag is read.
    ''' </summary>
    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        OKFlag = True
    End Sub
    ''' <summary>
    ''' Adjusts the current value until both direction forces are accepted; returns 1 only if the
    ''' final check passes, and otherwise keeps the default 0 (cancel, measurement error, clamped
    ''' current or out-of-range force).
    ''' </summary>
    Private Function Automatisch_Kalibrieren() As Long


        Dim Wert As Double
        Dim AnzahlPosVersuche As Long
        AnzahlPosVersuche = 0
        MinWertFehler = False
        MaxWertFehler = False
        ' Fahrt gegen Kraft nach oben
        If Kraftmessung_bei_fahrt_nach_oben() = 0 Then
            Exit Function
        End If
        If AbbruchFlag Then
            Exit Function
        End If
        ' Kraft richtig ?

        Wert = Val(TBKraftOben.Text)
        Dim NeedPlus As Boolean
        ' The direction is fixed by the first reading: when starting below Min_Force the loop
        ' stops once Min_Force is reached, otherwise once the force is at most Max_Force.
        If -Wert < Min_Force Then
            NeedPlus = True
        Else
            NeedPlus = False
        End If
        AnzahlPosVersuche = 0
        Do
            If NeedPlus Then

                If -Wert >= Min_Force Then
                    Exit Do
                End If
            Else
                If -Wert <= Max_Force Then
                    Exit Do
                End If
            End If

            ' Also stops inside the tolerance band around the target, e.g. Ziel_Force 10 with 3 %
            ' accepts values strictly between 9.7 and 10.3.
            If (-Wert > Ziel_Force - Ziel_Force * Kraft_Toleranz_Prozent / 100) And (-Wert < Ziel_Force + Ziel_Force * Kraft_Toleranz_Prozent / 100) Then
                Exit Do
            End If

            ' Example with Min 8 and Max 12: a force of 7 raises the current by the large step,
            ' and a new reading of 8.5 then ends the loop through the NeedPlus check.
            If -Wert < Min_Force Then
                Stromwert_PlusPlus()
                AnzahlPosVersuche = 0
            End If
            If -Wert > Max_Force Then
                Stromwert_MinusMinus()
                AnzahlPosVersuche = 0

            End If
            ' MinWertFehler and MaxWertFehler are cleared at the start and set by the current
            ' steps when they clamp, so reaching a limit ends the calibration with 0.
            If MinWertFehler = True Then
                Info("Fehler!", "Strom zu klein!")
                Automatisch_Kalibrieren = 0
                Exit Function
            End If
            If MaxWertFehler = True Then
                Info("Fehler!", "Strom zu groß!")
                Automatisch_Kalibrieren = 0
                Exit Function
            End If
            Application.DoEvents()
            ' Each adjustment is followed by a full new upward measurement, and its result in
            ' TBKraftOben is read back.
            If Kraftmessung_bei_fahrt_nach_oben() = 0 Then
                Exit Function
            End If
            If AbbruchFlag Then
                Exit Function
            End If
            Wert = Val(TBKraftOben.Text)

        Loop Until AnzahlPosVersuche >= 4
        ' Fahrt gegen Kraft nach unten
        If Kraftmessung_bei_fahrt_nach_unten() = 0 Then
            Exit Function
        End If
        If AbbruchFlag Then
            Exit Function
        End If
        ' Kraft richtig ?
        Wert = Val(TBKraftUnten.Text)
        ' The downward reading is used with its own sign and is adjusted with the same rules as
        ' above.
        If Wert < Min_Force Then
            NeedPlus = True
        Else
            NeedPlus = False

        End If
        AnzahlPosVersuche = 0
        Do
            If NeedPlus Then
                If Wert >= Min_Force Then
                    Exit Do
                End If
            Else
                If Wert <= Max_Force Then
                    Exit Do
                End If
            End If
            If (Wert > Ziel_Force - Ziel_Force * Kraft_Toleranz_Prozent / 100) And (Wert < Ziel_Force + Ziel_Force * Kraft_Toleranz_Prozent / 100) Then
                Exit Do
            End If
            If Wert < Min_Force Then
                Stromwert_PlusPlus()
                AnzahlPosVersuche = 0
            End If
            If Wert > Max_Force Then
                Stromwert_MinusMinus()
                AnzahlPosVersuche = 0
            End If
            If MinWertFehler = True Then
                Info("Fehler!", "Strom zu klein!")
                Automatisch_Kalibrieren = 0
                Exit Function
            End If
            If MaxWertFehler = True Then
                Info("Fehler!", "Strom zu groß!")
                Automatisch_Kalibrieren = 0
                Exit Function
            End If
            Application.DoEvents()
            If Kraftmessung_bei_fahrt_nach_unten() = 0 Then
                Exit Function
            End If
            If AbbruchFlag Then
                Exit Function
            End If
            Wert = Val(TBKraftUnten.Text)

        Loop Until AnzahlPosVersuche >= 4
        ' Both stored readings are checked again against Min_Force..Max_Force, because a loop may
        ' also have ended through the tolerance band or the one-sided NeedPlus check.
        If ((-Val(TBKraftOben.Text) >= Min_Force) And (-Val(TBKraftOben.Text) <= Max_Force) And (Val(TBKraftUnten.Text) >= Min_Force) And (Val(TBKraftUnten.Text) <= Max_Force)) Then
            Automatisch_Kalibrieren = 1
            BtnAutomatischKalibrieren.BackColor = Grün.BackColor
        Else
            Info("Fehler!", "Kraft nicht korrekt!")
        End If
    End Function
    Private Sub BtnAutomatischKalibrieren_Click(sender As Object, e As EventArgs) Handles BtnAutomatischKalibrieren.Click


        ' Solwerte einlesen
        Min_Force = Val(SollwertMin.Text)
        Max_Force = Val(SollwertMax.Text)
        Ziel_Force = Val(SollwertZiel.Text)
        If Automatisch_Kalibrieren() = 0 Then
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Waits until the actual value changes by less than 5 between two readings 20 ticks apart,
    ''' after a first wait of 20 ticks. It tries at most 60 times and returns 1 both on standstill
    ''' and when the attempts run out. It returns 0 (declared without a type, so as an Object) only
    ''' when cancelled.
    ''' </summary>
    Public Function WarteBisAntriebSteht()
        Dim AltePosition As Long
        Dim AktuellePosition As Long
        Dim AktuelleSchwingung As Long

        WarteBisAntriebSteht = 0
        AltePosition = My.Forms.MELRETIX.MELRETIX_Get_Istwert()
        Timer100ms = 0
        Do
            Application.DoEvents()
        Loop Until (Timer100ms >= 20)

        For AktuelleSchwingung = 1 To 60
            Timer100ms = 0
            Do
                Application.DoEvents()
            Loop Until (Timer100ms >= 20)

            AktuellePosition = My.Forms.MELRETIX.MELRETIX_Get_Istwert()

            ' The cancel check comes after the comparison, so a standstill found in the same round
            ' still returns 1.
            If Math.Abs(AktuellePosition - AltePosition) < 5 Then
                WarteBisAntriebSteht = 1
                Exit Function
            End If
            AltePosition = AktuellePosition
            If AbbruchFlag Then
                Exit Function
            End If
        Next
        WarteBisAntriebSteht = 1


    End Function
    ''' <summary>
    ''' Runs the number of rounds given in TBEinlaufen, each showing a 100 % and a 0 % phase and
    ''' waiting for standstill after each; returns 1 when all rounds finish and 0 on cancel.
    ''' </summary>
    Private Function Einlaufen()
        Einlaufen = 0
        Dim Runde As Long
        Dim Einlaufrunden As Long
        Einlaufrunden = Val(TBEinlaufen.Text)
        ClearAbbruchFlag()
        ' A value of 0 or non-numeric text in TBEinlaufen gives zero rounds, so the step still
        ' succeeds and turns green.
        For Runde = 1 To Einlaufrunden

            ' 100% anfahren

            PleaseWait("Einlaufen... " & Str(Runde) & " von " & Str(Einlaufrunden))
            PWInfo("100% anfahren...")
            WarteBisAntriebSteht()
            PleaseWaitOff()
            If AbbruchFlag Then
                Exit Function
            End If

            ' 0% anfahren
            PleaseWait("Einlaufen... " & Str(Runde) & " von " & Str(Einlaufrunden))
            PWInfo("0% anfahren...")

            WarteBisAntriebSteht()
            PleaseWaitOff()
            If AbbruchFlag Then
                Exit Function
            End If
        Next Runde
        Einlaufen = 1
        ButtonEinlaufen.BackColor = Grün.BackColor
    End Function
    Private Sub ButtonEinlaufen_Click(sender As Object, e As EventArgs) Handles ButtonEinlaufen.Click
        Einlaufen()

    End Sub

    ''' <summary>
    ''' Runs Step1, Step2, run-in, automatic calibration and Step5 in this order, stopping at the
    ''' first result of 0 or a cancel; the calibration takes the setpoints Step1 loaded, and the
    ''' report still needs a click on Step6, which Step5 enables.
    ''' </summary>
    Private Sub VollautomatischeInbetriebnahme_Click(sender As Object, e As EventArgs) Handles VollautomatischeInbetriebnahme.Click
        ClearAbbruchFlag()


        If Step1_Ausfuehren() = 0 Then
            Exit Sub
        End If
        If AbbruchFlag Then
            Exit Sub
        End If

        If Step2_Ausfuehren() = 0 Then
            Exit Sub
        End If
        If AbbruchFlag Then
            Exit Sub
        End If

        ' einlaufen


        If Einlaufen() = 0 Then
            Exit Sub
        End If
        If AbbruchFlag Then
            Exit Sub
        End If
        ' Automatisch Kalibrieren
        If Automatisch_Kalibrieren() = 0 Then
            Exit Sub
        End If
        If AbbruchFlag Then
            Exit Sub
        End If
        If Step5_Ausfuehren() = 0 Then
            Exit Sub
        End If
        If AbbruchFlag Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Confirms and hides the AllesOK display.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        OKFlag = True

        AllesOK.Visible = False

    End Sub
    ''' <summary>
    ''' Shows the service window again, which AMS_Prüfung_Load shows once and hides at start-up.
    ''' </summary>
    Private Sub FormOpen_Click(sender As Object, e As EventArgs) Handles FormOpen.Click
        My.Forms.MELRETIX.Show()
    End Sub


End Class
