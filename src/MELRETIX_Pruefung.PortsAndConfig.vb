' Provides the timing, serial-port, settings-file and overlay-panel helpers used by the rest of
' this form class. Every wait is a loop that calls Application.DoEvents until a shared flag or
' counter changes: TimerFlag, OKFlag, Timer1_aktiv, IstWertTimer_counter, KraftMessTimerCount or
' rx_drehmoment. Timer ticks, button handlers or the serial receive handler change these, so other
' event handlers can run while any of these methods is waiting. A force reading opens
' MSCommTorque, sends a request and polls the string that MSCommTorque_DataReceived fills in.
' ReadConfigFile loads key=value lines into shared fields, and Check_Directories and
' CopyFilesFromServer build their paths from those fields, so it has to run first.
Imports System.IO.Ports
Imports System.IO

Partial Public Class MELRETIX_Pruefung

    Public Sub ShowTestForm()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Busy-waits while still pumping UI messages. The loop ends only when TimerFlag turns True,
    ''' and nothing in this method sets it, so the wait depends on whatever handles DelayTimer's
    ''' tick. TimerFlag is cleared both before enabling the timer and after the loop, so a stale
    ''' True from an earlier wait cannot end this one early.
    ''' </summary>
    Public Sub Warte(ZeitInMillisekunden As Long)
        DelayTimer.Interval = ZeitInMillisekunden
        TimerFlag = False
        DelayTimer.Enabled = True
        Do
            Application.DoEvents()
        Loop Until TimerFlag = True
        DelayTimer.Enabled = False
        TimerFlag = False
    End Sub

    Public Sub ClearAbbruchFlag()
        AbbruchFlag = False
    End Sub

    Public Sub SetAbbruchFlag()
        AbbruchFlag = True
    End Sub

    Private Sub MSCommTorque_DataReceive_Clear()
        rx_drehmoment_internal = ""
        rx_drehmoment = ""
    End Sub

    'Öffnen oder Schließen des Kommunikations-Ports
    Public Sub SetComportAntrieb(Wert As Long)
    End Sub

    ' Kraftmessung
    Public Sub SetComportKraftMessDose(Wert As Long)
        ' Str puts a leading space before positive numbers, which Trim removes. For example, Wert
        ' 3 gives Str " 3" and the port name "COM3".
        MSCommTorque.PortName = "COM" & Trim(Str(Wert))
    End Sub

    ''' <summary>
    ''' SerialPort raises this event on a thread other than the UI thread. KraftMessen sees the
    ''' result only through the shared rx_drehmoment field.
    ''' </summary>
    Private Sub MSCommTorque_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles MSCommTorque.DataReceived

        ' ReadLine drops the NewLine it reads up to, but a carriage return before it stays in the
        ' text. Read errors are swallowed, which leaves the buffer unchanged.
        Try
            rx_drehmoment_internal = rx_drehmoment_internal & MSCommTorque.ReadLine()
        Catch ex As Exception
        End Try

        ' rx_drehmoment is published only once a carriage return has arrived. For example, "
        ' 12.3" followed by CR and then the line end becomes "12.3". Without a CR, fragments keep
        ' being appended.
        If InStr(rx_drehmoment_internal, Chr(13)) <> 0 Then
            rx_drehmoment_internal = rx_drehmoment_internal.Replace(Chr(13), "")
            rx_drehmoment_internal = rx_drehmoment_internal.Replace(" ", "")
            rx_drehmoment = rx_drehmoment_internal
        End If

    End Sub

    Private Sub WarteAufTimer()
        ' Returns at once if Timer1_aktiv is already False. Otherwise it waits for some other
        ' handler to clear it.
        Do While Timer1_aktiv = True
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Returns 1 once the drive's actual value has settled on the setpoint. Returns 0 if the
    ''' setpoint cannot be sent, on abort, or once IstWertTimer_Timeout passes 400.
    ''' </summary>
    Public Function SendeDigitalenSollwertUndWarte(wert As Long) As Long
        Dim SollwertGesendet As Long

        ' Both counters are reset before the timer starts, so the ticks counted in the loop below
        ' belong only to this call.
        IstWertTimer_Timeout = 0
        IstWertTimer_counter = 0
        IstWertTimer.Enabled = True

        SendeDigitalenSollwertUndWarte = 0

        SollwertGesendet = MELRETIX.MELRETIX_Set_Sollwert(wert)

        ' A result of 0 from MELRETIX_Set_Sollwert is treated as a failed send. The timer is
        ' stopped and the function returns 0 without showing the wait panel.
        If SollwertGesendet = 0 Then
            IstWertTimer.Enabled = False
            Exit Function
        End If

        BitteWarten.Visible = True

        Do
            If AbbruchFlag = True Then
                BitteWarten.Visible = False
                IstWertTimer.Enabled = False
                SendeDigitalenSollwertUndWarte = 0
                Exit Function
            End If

            Application.DoEvents()

            ' IstWertTimer_Timeout is not reset inside the loop, so it limits the total time the
            ' loop can run. Counter resets do not extend it.
            If IstWertTimer_Timeout > 400 Then
                BitteWarten.Visible = False
                IstWertTimer.Enabled = False
                SendeDigitalenSollwertUndWarte = 0
                Exit Function
            End If

            Dim ZaehlerStart As Long
            ZaehlerStart = IstWertTimer_counter
            ' Blocks until IstWertTimer_counter has advanced at least one step, so the actual value is
            ' read once per timer step rather than as fast as the loop spins.
            Do While (IstWertTimer_counter - ZaehlerStart) < 1

                Application.DoEvents()
            Loop

            IstWert = MELRETIX.MELRETIX_Get_Istwert()

            ' A deviation greater than 1 restarts the count, so success needs 12 ticks in a row
            ' within ±1. For example, with wert 500, an actual value of 501 keeps counting, but
            ' 502 resets the counter to 0.
            If Math.Abs(IstWert - wert) > 1 Then
                IstWertTimer_counter = 0
            End If
        Loop While IstWertTimer_counter < 12

        IstWertTimer.Enabled = False
        BitteWarten.Visible = False
        SendeDigitalenSollwertUndWarte = 1
    End Function

    Public Function SendeDigitalenSollwert(wert As Long) As Long

        SendeDigitalenSollwert = MELRETIX.MELRETIX_Set_Sollwert(wert)

    End Function


    Public Function KraftMessen() As Double

        ' -999999 is returned on every failure path: the port cannot be opened, it is not open, or
        ' no reply arrives in time.
        KraftMessen = -999999

        Try
            If Not (MSCommTorque.IsOpen) Then
                MSCommTorque.Open()
            End If
        Catch
            ' Only the classic Err numbers 8005 and 8002 return directly. For other errors
            ' execution falls through to the IsOpen check below, which also exits if the port did
            ' not open.
            If Err.Number = 8005 Then
                Exit Function
            End If

            If Err.Number = 8002 Then
                Exit Function
            End If


        End Try

        If Not (MSCommTorque.IsOpen) Then
            Exit Function
        End If


        ' Clearing both buffers before sending means the loop below can only end on a reply to
        ' this request.
        MSCommTorque_DataReceive_Clear()
        KraftMessTimerCount = 0
        MSCommTorque.Write("TA$")
        Do
            ' KraftMessTimerCount is not changed in this method, so the timeout depends on code
            ' elsewhere incrementing it. The port is closed on timeout as well as on success, so
            ' each call opens it again.
            If KraftMessTimerCount > 30 Then
                MSCommTorque.Close()
                Exit Function
            End If
            Application.DoEvents()

        Loop Until rx_drehmoment <> ""

        ' Val parses the leading numeric part and ignores the rest, so "12.5N" yields 12.5.
        KraftMessen = Val(rx_drehmoment)
        MSCommTorque.Close()
    End Function

    Public Sub ReadPruefdatensaetzeInfo(DN As String)
        Dim code As String
        Dim item As String
        Dim text As String

        Dim PrüfInfoReader As New StreamReader(DN)
        text = ""

        PDAuswahl.Items.Clear()

        Do
            text = PrüfInfoReader.ReadLine()

            If Not text Is Nothing Then
                text = Trim(text)
                ' Everything from "//" onward is treated as a comment. A line that is empty after
                ' trimming is skipped.
                text = StringTeilen(text, "//")
                text = Trim(text)
                If text <> "" Then
                    ' The return value of StringTeilen split at ";" becomes the code, and whatever
                    ' text holds afterwards becomes the item. Both are joined with a space for the
                    ' list entry.
                    code = Trim(StringTeilen(text, ";"))
                    item = Trim(text)

                    PDAuswahl.Items.Add(code & " " & item)
                End If
            End If
        Loop Until text Is Nothing

        PrüfInfoReader.Close()
    End Sub

    Public Function ReadConfigFile(DN As String)
        Dim code As String
        Dim item As String
        Dim text As String

        Dim ConfigReader As New StreamReader(DN)
        text = ""

        Do
            text = ConfigReader.ReadLine()

            If Not text Is Nothing Then
                text = Trim(text)
                text = StringTeilen(text, "//")
                text = Trim(text)
                If text <> "" Then
                    ' Keys are compared after Upper, so the letter case of the key in the file
                    ' does not matter. Unknown keys are ignored. If a key appears twice, the later
                    ' line overwrites the earlier value.
                    code = StringTeilen(text, "=")
                    code = Upper(Trim(code))
                    item = Trim(text)
                    If code = "COMPORT_KRAFTMESSDOSE" Then
                        Comport_Kraftmessdose = Val(item)
                    End If
                    If code = "COMPORT_STEUERBOX" Then
                        Comport_Steuerbox = Val(item)
                    End If
                    If code = "PATH_KUNDENDATEN" Then
                        Path_Kundendaten = GetString(item)
                    End If
                    If code = "PATH_EKS_DATEI" Then
                        Path_eks_datei = GetString(item)
                    End If
                    If code = "PATH_PRUEFDATENSAETZE" Then
                        Path_Pruefdatensaetze = GetString(item)
                    End If
                    If code = "PATH_ERZEUGTE_DATENSAETZE" Then
                        Path_Erzeugte_Datensaetze = GetString(item)
                    End If
                    If code = "PATH_AUFTRAEGE_FILESERVER" Then
                        Path_Auftraege_Fileserver = GetString(item)
                    End If
                    If code = "PRUEFPOSITION" Then
                        Mittelwert_50Prozent = Val(item)
                    End If
                    If code = "KRAFT_TOLERANZ" Then
                        Kraft_Toleranz_Prozent = Val(item)
                    End If

                    If code = "STROM_INCREMENT_SMALL" Then
                        StromIncrementSmall = Val(item)
                    End If

                    If code = "STROM_INCREMENT_BIG" Then
                        StromIncrementBig = Val(item)
                    End If

                    If code = "STROM_MINWERT" Then
                        StromMinwert = Val(item)
                    End If

                    If code = "STROM_MAXWERT" Then
                        StromMaxwert = Val(item)
                    End If

                    If code = "MIN_KRAFT" Then
                        Min_Force = Val(item)
                    End If

                    If code = "SOLL_KRAFT" Then
                        Ziel_Force = Val(item)
                    End If

                    If code = "MAX_KRAFT" Then
                        Max_Force = Val(item)
                    End If

                    If code = "EINLAUFEN_ANZAHL" Then
                        Einlaufen_Anzahl = Val(item)
                        TBEinlaufen.Text = Str(Einlaufen_Anzahl)
                    End If
                End If
            End If
        Loop Until text Is Nothing

        ConfigReader.Close()

        ' The function returns 1 whenever reading finishes. A missing file makes the StreamReader
        ' constructor throw instead.
        ReadConfigFile = 1

        ' Only the port name is set here. The port is opened later, by KraftMessen.
        SetComportKraftMessDose(Comport_Kraftmessdose)

    End Function

    ''' <summary>
    ''' Every path here is derived from Path_Auftraege_Fileserver or AppPath, so the config file
    ''' must be read first. The function returns 1 unconditionally.
    ''' </summary>
    Private Function Check_Directories() As Long

        VerzeichnisErzeugen(Path_Auftraege_Fileserver)

        Path_Locked_File = Path_Auftraege_Fileserver + "\Locked.info"

        Path_EKS_schon_bearbeitet = Path_Auftraege_Fileserver + "\EKS_schon_Bearbeitet"

        VerzeichnisErzeugen(Path_EKS_schon_bearbeitet)

        Path_Pruefauftraege_Aktiv = Path_Auftraege_Fileserver + "\Pruefauftraege_Aktiv"
        VerzeichnisErzeugen(Path_Pruefauftraege_Aktiv)

        Path_Pruefauftraege_Fertig = Path_Auftraege_Fileserver + "\Pruefauftraege_Fertig"
        VerzeichnisErzeugen(Path_Pruefauftraege_Fertig)

        Path_Pruefauftrag_Lokal = AppPath() + "\Aktiver_Pruefauftrag"
        VerzeichnisErzeugen(Path_Pruefauftrag_Lokal)

        Path_Pruefdatensaetze_Lokal = AppPath() + "\Pruefdatensaetze"
        VerzeichnisErzeugen(Path_Pruefdatensaetze_Lokal)

        Check_Directories = 1
    End Function

    Private Function CopyFilesFromServer() As Long
        ' Datenbank aktualisieren

        Dim Datei As String
        ' Dir with FileAttribute.Normal lists the files in the server folder. Each following Dir()
        ' call without arguments continues the same listing until it returns an empty string.
        Datei = Dir(Path_Pruefdatensaetze + "\*.*", FileAttribute.Normal)

        Do While Datei <> ""
            ' Each file keeps its name in the local folder that Check_Directories created, so that
            ' method must have run first.
            FileCopy(Path_Pruefdatensaetze + "\" + Datei, Path_Pruefdatensaetze_Lokal + "\" + Datei)
            Datei = Dir()
        Loop
        CopyFilesFromServer = 1

    End Function


    ''' <summary>
    ''' Reads only the test parameters and the run-in count from an order file. Ports and paths stay
    ''' as ReadConfigFile set them. Parsing works the same way as in ReadConfigFile.
    ''' </summary>
    Public Function ReadInfoFile(DN As String)
        Dim code As String
        Dim item As String
        Dim text As String

        Dim InfoReader As New StreamReader(DN)
        text = ""

        Do
            text = InfoReader.ReadLine()

            If Not text Is Nothing Then
                text = Trim(text)
                text = StringTeilen(text, "//")
                text = Trim(text)
                If text <> "" Then
                    code = StringTeilen(text, "=")
                    code = Upper(Trim(code))
                    item = Trim(text)


                    If code = "MIN_KRAFT" Then
                        Min_Force = Val(item)
                    End If

                    If code = "SOLL_KRAFT" Then
                        Ziel_Force = Val(item)
                    End If

                    If code = "MAX_KRAFT" Then
                        Max_Force = Val(item)
                    End If

                    If code = "PRUEFPOSITION" Then
                        Mittelwert_50Prozent = Val(item)
                    End If

                    If code = "KRAFT_TOLERANZ" Then
                        Kraft_Toleranz_Prozent = Val(item)
                    End If

                    If code = "STROM_INCREMENT_SMALL" Then
                        StromIncrementSmall = Val(item)
                    End If

                    If code = "STROM_INCREMENT_BIG" Then
                        StromIncrementBig = Val(item)
                    End If

                    If code = "STROM_MINWERT" Then
                        StromMinwert = Val(item)
                    End If

                    If code = "STROM_MAXWERT" Then
                        StromMaxwert = Val(item)
                    End If


                    If code = "EINLAUFEN_ANZAHL" Then
                        Einlaufen_Anzahl = Val(item)
                        TBEinlaufen.Text = Str(Einlaufen_Anzahl)
                    End If
                End If
            End If
        Loop Until text Is Nothing

        InfoReader.Close()

        ReadInfoFile = 1
    End Function


    ''' <summary>
    ''' Places the BitteWarten panel over the form at a fixed position and size, sets the main text,
    ''' clears the second line and gives focus to the Abbruch button.
    ''' </summary>
    Private Sub PleaseWait(Info As String)

        BitteWarten.Location = New Point(8, 10)
        BitteWarten.Size = New System.Drawing.Size(1046, 775)

        Infotext.Text = Info
        Infotext2.Text = ""

        BitteWarten.Visible = True

        Abbruch.Focus()

    End Sub

    Private Sub PWInfo(Info As String)
        Infotext2.Text = Info
    End Sub

    Private Sub PleaseWaitOff()
        BitteWarten.Visible = False
    End Sub

    Private Sub KnöpfeAus()
        VollautomatischeInbetriebnahme.Enabled = False
        Step1.Enabled = False
        Step2.Enabled = False
        ButtonEinlaufen.Enabled = False
        BtnAutomatischKalibrieren.Enabled = False
        Step3.Enabled = False
        Step4.Enabled = False
        Step5.Enabled = False
    End Sub

    Private Sub KnöpfeAn()
        VollautomatischeInbetriebnahme.Enabled = True
        Step1.Enabled = True
        Step2.Enabled = True
        ButtonEinlaufen.Enabled = True
        BtnAutomatischKalibrieren.Enabled = True
        Step3.Enabled = True
        Step4.Enabled = True
        Step5.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows InfoBox and waits until OKFlag is set, presumably by the OK button's handler, which is
    ''' not in this file. Afterwards, because Warte pumps messages, any clicks that arrive during
    ''' the following 500 ms reach disabled buttons.
    ''' </summary>
    Private Sub Info(S As String, S2 As String)
        BitteWarten.Visible = False
        InfoBox.Location = New Point(8, 10)
        InfoBox.Size = New System.Drawing.Size(1046, 775)
        OKFlag = False
        InfoBoxText.Text = S
        InfoBoxText2.Text = S2
        InfoBox.Visible = True
        OkButton.Focus()

        Do
            Application.DoEvents()
        Loop Until OKFlag = True

        OKFlag = False
        InfoBox.Visible = False
        KnöpfeAus()
        Warte(500)
        KnöpfeAn()
    End Sub

    ''' <summary>
    ''' Works like Info but uses the AllesOK panel and does not disable the buttons afterwards.
    ''' </summary>
    Private Sub AllesHatGeklappt()
        InfoBox.Visible = False
        BitteWarten.Visible = False

        AllesOK.Location = New Point(8, 10)
        AllesOK.Size = New System.Drawing.Size(1046, 775)

        OKFlag = False
        AllesOK.Visible = True

        Button1.Focus()
        Do
            Application.DoEvents()

        Loop Until OKFlag = True

        OKFlag = False
        AllesOK.Visible = False
    End Sub

    Private Sub ChekLokalenPruefauftrag()
        Dim DN As String
        ' Only the first *.info file that Dir returns is read. If there is none, nothing happens.
        DN = Dir(Path_Pruefauftrag_Lokal + "\*.info", FileAttribute.Normal)

        If DN <> "" Then
            LokaleAuftragsdateiEinlesen(Path_Pruefauftrag_Lokal + "\" + DN)
        End If

    End Sub

    ''' <summary>
    ''' Returns 1 only if the order folder on the file server exists, otherwise 0.
    ''' </summary>
    Private Function Check_Fileserver() As Long
        Check_Fileserver = 0

        If Not System.IO.Directory.Exists(Path_Auftraege_Fileserver) Then
            Exit Function
        End If

        Check_Fileserver = 1
    End Function

End Class
