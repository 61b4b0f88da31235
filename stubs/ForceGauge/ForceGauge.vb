' Stand-in for the force gauge at the far end of a pty pair (mono ForceGauge.exe [pty, default "gauge"] [--set FILE]):
' for each "TA$" it receives it sends the force in kN as one line ending in CR LF.
' The force is 3.00 kN + 0.30 kN * sin(2 pi t / 60 s), t = seconds since start; while FILE (--set) exists and
' holds a number, that number is the force instead (a test writes e.g. "-2.85" into it).
Module ForceGauge

    Sub Main(args() As String)
        Dim pfad As String = "gauge"
        Dim vorgabe As String = Nothing
        For i As Integer = 0 To args.Length - 1
            If args(i) = "--set" AndAlso i + 1 < args.Length Then
                vorgabe = args(i + 1)
                i += 1
            Else
                pfad = args(i)
            End If
        Next
        Dim uhr As Stopwatch = Stopwatch.StartNew()
        ' Opened once for reading and once for writing: one FileStream doing both sends what it read back out.
        Dim port As New FileStream(pfad, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Dim ausgang As New FileStream(pfad, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
        Console.WriteLine("force gauge ready on " & port.Name)
        Dim empfangen As String = ""
        Dim puffer(63) As Byte
        Do
            Dim n As Integer = port.Read(puffer, 0, puffer.Length)
            If n = 0 Then Exit Do
            empfangen &= Encoding.ASCII.GetString(puffer, 0, n)
            Dim stelle As Integer = empfangen.IndexOf("TA$")
            While stelle >= 0
                empfangen = empfangen.Substring(stelle + 3)
                Dim kraft As Double = 3.0 + 0.3 * Math.Sin(2 * Math.PI * uhr.Elapsed.TotalSeconds / 60)
                If vorgabe IsNot Nothing AndAlso File.Exists(vorgabe) Then
                    Dim text As String = File.ReadAllText(vorgabe).Trim()
                    If IsNumeric(text) Then kraft = Val(text)
                End If
                Dim zeile As String = kraft.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
                Console.WriteLine("TA$ > " & zeile)
                Dim daten() As Byte = Encoding.ASCII.GetBytes(zeile & vbCrLf)
                ausgang.Write(daten, 0, daten.Length)
                ausgang.Flush()
                stelle = empfangen.IndexOf("TA$")
            End While
            ' Keep at most the last two characters: the start of a "TA$" split across reads.
            If empfangen.Length > 2 Then empfangen = empfangen.Substring(empfangen.Length - 2)
        Loop
    End Sub

End Module
