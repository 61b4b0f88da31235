' Stand-in for the actuator's control board at the far end of a pty pair (mono Board.exe [pty, default "board"]):
' answers the handshake, sends one frame of its own state for each "/", and applies every command to that state.
Module Board

    Dim f(129) As String                        ' frame fields 1 to 129 (f(0) unused)
    Dim port, ausgang As FileStream             ' the pty, opened once for reading and once for writing: one
    '                                             FileStream doing both sends what it read back out
    Dim zufall As New Random()
    Dim challenge As Integer                    ' digits sent in answer to "*"
    Dim keyOk As Boolean                        ' the key 4 * challenge + 1212 has arrived
    Dim uhr As Stopwatch = Stopwatch.StartNew() ' time since power-on
    Dim zuletzt As Double                       ' uhr seconds at the last movement update
    Dim pos As Double = 50                      ' position in %
    Dim fahrt As Integer                        ' +1 towards 100 %, -1 towards 0 %, 0 standing
    Dim modus As Integer = 1                    ' 0 stop, 1 setpoint (SOLL), 2 binary right, 3 binary left
    Dim soll As Long = 1500                     ' setpoint 0 to 3000 (0 to 100 %)
    Dim weg As Double                           ' distance travelled in mm since power-on
    Const Hub As Double = 30                    ' mm of travel for 100 %
    Dim protokoll As New List(Of Byte())        ' debug records of 9 bytes, sent on DBGSND
    Dim felder As New Dictionary(Of String, Integer) From {
        {"SO_F", 40}, {"MA_W", 42}, {"MI_W", 43}, {"MA_K", 44}, {"MI_K", 45}, {"DR_O", 60}, {"DR_U", 61},
        {"KP_S", 116}, {"KI_S", 117}, {"KP_L", 118}, {"KI_L", 119}, {"KD_L", 120},
        {"KP_S/", 121}, {"KI_S/", 122}, {"KP_L/", 123}, {"KI_L/", 124}, {"KD_L/", 125}, {"SI_MAX", 126}, {"LI_MAX", 127}}

    Sub Main(args() As String)
        Startwerte()
        Dim pfad As String = If(args.Length > 0, args(0), "board")
        port = New FileStream(pfad, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        ausgang = New FileStream(pfad, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
        Console.WriteLine("board ready on " & port.Name)
        Dim zeile As New StringBuilder()
        Dim puffer(255) As Byte
        Do
            Dim n As Integer = port.Read(puffer, 0, puffer.Length)
            If n = 0 Then Exit Do
            For i As Integer = 0 To n - 1
                If puffer(i) = 13 OrElse puffer(i) = 10 Then
                    If zeile.Length > 0 Then Befehl(zeile.ToString())
                    zeile.Clear()
                Else
                    zeile.Append(ChrW(puffer(i)))
                End If
            Next
        Loop
    End Sub

    Sub Startwerte()
        Setze(1, 0, 1, 0, 0, 0, 1, 0, 0, 0, 1)          ' DIP 2.1 to 2.10 (2.2: current input, 2.10: valve curve on)
        Setze(11, 0, 0, 0, 0, 0, 0)                     ' error flags
        Setze(17, 0, 0, 0, 0, 0)                        ' calibration jumper, solder jumpers 1 to 4
        Setze(24, 0, 0, 0)                              ' buttons 1 and 2, handwheel
        Setze(30, 512)                                  ' poti 2
        Setze(31, 2137, 2048)                           ' voltage raw (24 V), voltage reference
        Setze(37, 1873, 0, 211, 0)                      ' starts, distance (computed), power-on count, softswitch
        ' A start is a power cycle: the count goes on from the last run's, kept in the working directory.
        If File.Exists("power_ons.txt") Then f(39) = File.ReadAllText("power_ons.txt").Trim()
        f(39) = CStr(CInt(f(39)) + 1)                   ' this power-on
        File.WriteAllText("power_ons.txt", f(39))
        f(41) = "01.31.24"                              ' firmware
        Setze(42, 5400, 600, 5300, 700)                 ' max/min factory, max/min customer
        f(46) = "900001"                                ' serial number
        Setze(47, 0, 120, 200, 1000, 1000, 1000, 1000, 100, 3900, 150, 31) ' solder jumper, torque increase value/time,
        '                                                 gain/offset setvalue and actual value, speed, max/min position, temperature
        Setze(60, 1800, 1800)                           ' torque limits top/bottom
        Setze(71, 0, 1, 0, 2, 3, 0)                     ' error counters
        Setze(77, 14, 1, 3, 250, 6, 40, 15, 2, 870, 455, 452) ' calibrations passed/failed, handwheel, motor stop time, starts
        '                                                 manual/binary, calibrations, speed changed, starts setvalue, closings, openings
        Setze(88, 31, 12, 8, 15, 40, 22, 9, 6, 11, 27)  ' stop-position histogram, 10 % bands
        Setze(98, 700, 150, 20)                         ' reaction histogram: stop, drive, oscillate
        f(101) = "2"                                    ' board version: galvanically isolated
        Setze(102, 0, 10, 20, 30, 40, 50, 60, 70, 80, 90, 100) ' valve curve points 0 to 10
        Setze(113, 0, 0, 1)                             ' crc errors 1 to 3
        Setze(116, 40, 8, 60, 4, 10, 4, 6, 4, 8, 2, 2000, 1500) ' kp/ki speed, kp/ki/kd position, their prescalers, integral max
        f(128) = "200"                                  ' jumper code of a defined board-2 model
        f(129) = "3"                                    ' quick-start factor: (25 + 25 * 3) % speed
        Aufzeichnen(0, 14, 1)                           ' Init, setpoint source analog, standing
    End Sub

    Sub Setze(erstes As Integer, ParamArray werte() As Integer)
        For i As Integer = 0 To werte.Length - 1
            f(erstes + i) = CStr(werte(i))
        Next
    End Sub

    Sub Befehl(zeile As String)
        Bewegen()
        If zeile = "/" Then
            Senden(Encoding.ASCII.GetBytes(Rahmen()))
            Return
        End If
        Console.WriteLine("< " & zeile)
        Dim antwort As String = "OK"
        If zeile = "*" Then
            challenge = zufall.Next(100, 1000)
            keyOk = False
            antwort = "#" & challenge
        ElseIf zeile = "DBGSND" Then
            Senden(Debugdaten())
            Console.WriteLine("> " & protokoll.Count & " debug records")
            Return
        ElseIf IsNumeric(zeile) Then
            keyOk = (zeile = CStr(4 * challenge + 1212))
            If Not keyOk Then antwort = "NO"
        ElseIf zeile = "j" Then
            If Not keyOk Then antwort = "NO"
        ElseIf Not Setzen(zeile) Then
            antwort = "NO"
        End If
        Bewegen()
        Console.WriteLine("> " & antwort)
        Senden(Encoding.ASCII.GetBytes(antwort & vbCrLf))
    End Sub

    ''' <summary>Applies one set command to the state; False for a command the board does not know.</summary>
    Function Setzen(zeile As String) As Boolean
        Select Case zeile
            Case "IN_DI"
                For k As Integer = 71 To 100
                    f(k) = "0"
                Next
            Case "SET_0"
                modus = 0
            Case "BIN_R"
                modus = 2
            Case "BIN_L"
                modus = 3
            Case Else
                Dim teil() As String = zeile.Split("="c)
                If teil.Length <> 2 Then Return False
                Dim name As String = teil(0)
                Dim zahl As Long = CLng(Val(teil(1).Replace(",", ".")))
                If name = "SE_N" Then
                    f(46) = teil(1).Replace("|", "").Replace(" ", "").Replace("~", "")
                ElseIf name = "SOLL" Then
                    soll = Math.Max(0, Math.Min(3000, zahl))
                    modus = 1
                ElseIf name Like "v#" OrElse name Like "v1#" Then
                    Dim punkt As Integer = CInt(name.Substring(1))
                    If punkt > 10 Then Return False
                    f(102 + punkt) = CStr(Math.Max(0, Math.Min(100, zahl)))
                ElseIf felder.ContainsKey(name) Then
                    f(felder(name)) = CStr(zahl)
                Else
                    Return False
                End If
        End Select
        Return True
    End Function

    ''' <summary>The frame: "/", fields 1 to 129 and a tail, separated by "|" (131 elements).</summary>
    Function Rahmen() As String
        Dim minPos As Double = Val(f(56)), maxPos As Double = Val(f(55))
        f(22) = If(modus = 2, "1", "0")
        f(23) = If(modus = 3, "1", "0")
        f(27) = CStr(Math.Round(minPos + pos * (maxPos - minPos) / 100))
        f(28) = CStr(Math.Round(pos))
        f(29) = CStr(Math.Round(pos * 10.23))
        f(33) = If(pos >= 99.5, "1", "0")
        f(34) = If(pos <= 0.5, "1", "0")
        Dim minuten As Long = 305 * 1440 + 7 * 60 + 15 + CLng(Math.Floor(uhr.Elapsed.TotalMinutes))
        f(35) = CStr(minuten \ 1440)
        f(36) = ((minuten Mod 1440) \ 60).ToString("00") & ":" & (minuten Mod 60).ToString("00")
        f(38) = CStr(41250 + Math.Round(weg))
        Dim grenze As Long = Math.Max(1, CLng(Val(If(fahrt < 0, f(61), f(60)))))
        f(58) = CStr(Math.Round(grenze * If(fahrt <> 0, 0.35, 0.02)))
        f(59) = CStr(grenze)
        Sollwertkette()
        Dim s As New StringBuilder("/")
        For k As Integer = 1 To 129
            s.Append("|").Append(f(k))
        Next
        Return s.Append("|").Append(vbCrLf).ToString()
    End Function

    ''' <summary>Fields 62 to 70: setpoint in %, raw, 0-1000, corrected by gain/offset, scaled, after the valve curve, pwm.</summary>
    Sub Sollwertkette()
        f(62) = CStr(Math.Round(soll / 30))
        f(63) = CStr(soll)
        f(64) = CStr(Math.Round(soll / 3))
        f(65) = CStr(Math.Max(0, Math.Min(1000, Math.Round(Val(f(64)) * Val(f(50)) / 1000 + Val(f(51)) - 1000))))
        f(66) = f(65)
        f(67) = If(f(10) = "1", CStr(Math.Round(Ventilkurve(Val(f(66)) / 10) * 10)), f(66))
        f(68) = CStr(Math.Round(Val(f(67)) * 1.2))
        f(69) = f(68)
        f(70) = f(68)
    End Sub

    ''' <summary>The valve curve (points at 0, 10, ..., 100 %) at x %, linear between the points.</summary>
    Function Ventilkurve(x As Double) As Double
        Dim i As Integer = Math.Min(9, CInt(Math.Floor(x / 10)))
        Return Val(f(102 + i)) + (Val(f(103 + i)) - Val(f(102 + i))) * (x - 10 * i) / 10
    End Function

    Function Ziel() As Double
        Select Case modus
            Case 1
                Sollwertkette()
                Return Val(f(67)) / 10
            Case 2
                Return 100
            Case 3
                Return 0
        End Select
        Return pos
    End Function

    ''' <summary>Moves the position towards the target for the time since the last call and counts starts and stops.</summary>
    Sub Bewegen()
        Dim jetzt As Double = uhr.Elapsed.TotalSeconds
        Dim dt As Double = jetzt - zuletzt
        zuletzt = jetzt
        Dim zielPos As Double = Ziel()
        Dim geschwindigkeit As Double = 10 * (25 + 25 * Val(f(129))) / 100   ' % per second
        If Math.Abs(zielPos - pos) > 0.01 Then
            Dim schritt As Double = Math.Min(geschwindigkeit * dt, Math.Abs(zielPos - pos))
            pos += Math.Sign(zielPos - pos) * schritt
            weg += schritt * Hub / 100
        End If
        Dim richtung As Integer = If(Math.Abs(zielPos - pos) > 0.01, Math.Sign(zielPos - pos), 0)
        If richtung = fahrt Then Return
        If richtung = 0 Then
            Erhoehe(88 + Math.Min(9, CInt(Math.Floor(pos / 10))))    ' stop position band
            Erhoehe(98)                                               ' stop
            Aufzeichnen(If(fahrt > 0, 3, 2), If(modus = 0, 18, 5), 1)
        Else
            If fahrt = 0 Then
                Erhoehe(37)                                           ' starts
                Erhoehe(99)                                           ' drive
                Erhoehe(If(modus = 1, 85, 82))                        ' starts setvalue / binary
            Else
                Erhoehe(100)                                          ' oscillate
            End If
            Erhoehe(If(richtung > 0, 87, 86))                         ' openings / closings
            Dim ereignis As Integer = If(modus = 2, 15, If(modus = 3, 16, If(richtung > 0, 2, 1)))
            Aufzeichnen(If(fahrt = 0, 1, If(fahrt > 0, 3, 2)), ereignis, If(richtung > 0, 3, 2))
        End If
        fahrt = richtung
    End Sub

    Sub Erhoehe(k As Integer)
        f(k) = CStr(Val(f(k)) + 1)
    End Sub

    ''' <summary>One debug record: time in ms (4 bytes), position in % (2 bytes), state, event, next state.</summary>
    Sub Aufzeichnen(zustand As Integer, ereignis As Integer, folgezustand As Integer)
        Dim satz As New List(Of Byte)
        satz.AddRange(Bytes(uhr.ElapsedMilliseconds, 4))
        satz.AddRange(Bytes(CLng(Math.Round(pos)), 2))
        satz.Add(CByte(zustand))
        satz.Add(CByte(ereignis))
        satz.Add(CByte(folgezustand))
        protokoll.Add(satz.ToArray())
        If protokoll.Count > 40 Then protokoll.RemoveAt(0)
    End Sub

    ''' <summary>
    ''' Big-endian bytes of a value, each below 0x80 and none 0x7C ("|"), since the program reads them as ASCII
    ''' text: a value that needs another byte is rounded down to the nearest one that fits.
    ''' </summary>
    Function Bytes(wert As Long, anzahl As Integer) As Byte()
        Dim b(anzahl - 1) As Byte
        Dim abgerundet As Boolean = False
        For i As Integer = 0 To anzahl - 1
            Dim x As Integer = CInt((wert >> (8 * (anzahl - 1 - i))) And &HFF)
            If abgerundet OrElse x >= &H80 Then
                x = &H7F
                abgerundet = True
            ElseIf x = &H7C Then
                x = &H7B
                abgerundet = True
            End If
            b(i) = CByte(x)
        Next
        Return b
    End Function

    ''' <summary>The DBGSND reply: the number of records as one byte, then the records, oldest first.</summary>
    Function Debugdaten() As Byte()
        Dim daten As New List(Of Byte) From {CByte(protokoll.Count)}
        For Each satz As Byte() In protokoll
            daten.AddRange(satz)
        Next
        Return daten.ToArray()
    End Function

    Sub Senden(daten As Byte())
        ausgang.Write(daten, 0, daten.Length)
        ausgang.Flush()
    End Sub

End Module
