' Shared helpers for the key=value order files and for device messages. Upper, Left and
' StringTeilen do the text work of the order readers, FileWrite and FileAppend write text files,
' and AppPath gives the executable's folder. MessageBearbeiten checks and decodes a nine-byte
' message and stores the result in the private module fields.
Imports System.IO
Imports System.Reflection

Module Toolbox

    Public Const HW_INFO As Integer = 128
    Public Const GET_STATE As Integer = 4
    Public Const SET_SPANNE_MULTIPLIKATOR As Integer = 10
    Public Const GET_SPANNE_MULTIPLIKATOR As Integer = 11
    Public Const SET_SPANNE_DIVISOR As Integer = 12
    Public Const GET_SPANNE_DIVISOR As Integer = 13
    Public Const SET_OFFSET As Integer = 14
    Public Const GET_OFFSET As Integer = 15
    Public Const GET_VALUE As Integer = 20
    Public Const GERAET_KEINES As Integer = 0
    Public Const GERAET_FEHLER As Integer = -99
    Public Const GERAET_KRAFTMESSDOSE As Integer = 1

    Private GefundenesGerät As Long
    Private Spanne_Multiplikator As Long
    Private Spanne_Divisor As Long
    Private Offset As Long
    Private KraftWert As Long

    ''' <summary>
    ''' Converts a to z by subtracting 32 and also converts ä, ö and ü; other characters, ß
    ''' included, are kept. The length never changes, e.g. "Prüf" gives "PRÜF".
    ''' </summary>
    Public Function Upper(ByVal IZeile As String) As String
        Dim Buchstabe As Integer
        Dim Zeichen As String
        Zeichen = IZeile
        For Buchstabe = 1 To Len(Zeichen)
            If Asc(Mid(Zeichen, Buchstabe, 1)) >= Asc("a") And Asc(Mid(Zeichen, Buchstabe, 1)) <= Asc("z") Then
                Zeichen = Left(Zeichen, Buchstabe - 1) + Chr(Asc(Mid(Zeichen, Buchstabe, 1)) - 32) + Mid(Zeichen, Buchstabe + 1)
            End If
            If Mid(Zeichen, Buchstabe, 1) = "ü" Then
                Zeichen = Left(Zeichen, Buchstabe - 1) + "Ü" + Mid(Zeichen, Buchstabe + 1)
            End If
            If Mid(Zeichen, Buchstabe, 1) = "ö" Then
                Zeichen = Left(Zeichen, Buchstabe - 1) + "Ö" + Mid(Zeichen, Buchstabe + 1)
            End If
            If Mid(Zeichen, Buchstabe, 1) = "ä" Then
                Zeichen = Left(Zeichen, Buchstabe - 1) + "Ä" + Mid(Zeichen, Buchstabe + 1)
            End If
        Next Buchstabe
        Return Zeichen
    End Function

    Public Function Left(ByVal sText As String, ByVal nLen As Integer) As String
        ' return the leftmost characters of a string.
        ' we first make sure the number of characters wanted is less or 
        ' equal to the number of characters in the string. if its larger
        ' we simply take the entire string.

        If nLen > sText.Length Then
            nLen = sText.Length
        End If

        ' return the left most characters requested.
        Return sText.Substring(0, nLen)
    End Function

    Public Function GetString(ByVal MyString As String) As String
        Return Replace(MyString, Chr(34), "")
    End Function

    Sub FileAppend(ByVal DN As String, ByVal Infotext As String)
        ' Infotext anfügen
        My.Computer.FileSystem.WriteAllText(DN, Infotext + vbCrLf, True)
    End Sub
    ''' <summary>
    ''' The text always gets a CRLF, so an empty text leaves one empty line.
    ''' </summary>
    Sub FileWrite(ByVal DN As String, ByVal Infotext As String)
        If (File.Exists(DN)) Then
            Kill(DN)
        End If
        ' Infotext neu schreiben
        My.Computer.FileSystem.WriteAllText(DN, Infotext + vbCrLf, False)
    End Sub

    ''' <summary>
    ''' Returns the trimmed text before the first TRENNZEICHEN and leaves in Zeile what follows the
    ''' separator's first character; with no separator, Zeile is emptied. The first quoted span is
    ''' blanked in an equal-length copy, so a separator inside it is skipped. Example with "//" on
    ''' "x//y" // note: the copy finds "//" at 8, the result keeps "x//y" with quotes and Zeile
    ''' becomes / note.
    ''' </summary>
    Public Function StringTeilen(ByRef Zeile As String, ByVal TRENNZEICHEN As String) As String
        Dim Ergebnis As String
        Dim ZeichenAnStelle As Integer
        Dim Anfang As Integer
        Dim Ende As Integer
        Dim s As String
        s = Zeile
        Anfang = InStr(Zeile, Chr(34))
        If Anfang > 0 Then
            Ende = InStr(Mid(Zeile, Anfang + 1), Chr(34))
            If Ende > 0 Then
                Ende = Ende + Anfang
                s = Left(s, Anfang - 1) + Space(Ende - Anfang + 1) + Mid(s, Ende + 1)
            End If
        End If
        ZeichenAnStelle = InStr(s, TRENNZEICHEN)
        If ZeichenAnStelle > 0 Then
            Ergebnis = Trim(Left(Zeile, ZeichenAnStelle - 1))
            Zeile = Mid(Zeile, ZeichenAnStelle + 1)
        Else
            Ergebnis = Trim(Zeile)
            Zeile = ""
        End If
        StringTeilen = Ergebnis
    End Function

    Public Sub VerzeichnisErzeugen(Path As String)
        If Path = "" Then
            Exit Sub
        End If
        If (Not (System.IO.Directory.Exists(Path))) Then
            MkDir(Path)
        End If
    End Sub
    Public Function AppPath()
        Return Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
    End Function

    ''' <summary>
    ''' The check value is the low seven bits of c1 to c8 summed, e.g. 300 And 127 = 44. Bits 64
    ''' down to 1 of c1 mark which of c2 to c8 arrived as 255 minus the value.
    ''' </summary>
    Public Sub MessageBearbeiten(ByVal c1 As Byte, ByVal c2 As Byte, ByVal c3 As Byte, ByVal c4 As Byte, ByVal c5 As Byte, ByVal c6 As Byte, ByVal c7 As Byte, ByVal c8 As Byte, ByVal c9 As Byte)
        Dim Pruefsumme As Long
        Dim Befehl As Long
        Pruefsumme = (CLng(c1) + CLng(c2) + CLng(c3) + CLng(c4) + CLng(c5) + CLng(c6) + CLng(c7) + CLng(c8)) And 127
        ' c9 is the check byte: a message that does not match it is dropped.
        If Pruefsumme <> c9 Then Exit Sub
        If (c1 And 64) > 0 Then c2 = CByte(255 - c2)
        If (c1 And 32) > 0 Then c3 = CByte(255 - c3)
        If (c1 And 16) > 0 Then c4 = CByte(255 - c4)
        If (c1 And 8) > 0 Then c5 = CByte(255 - c5)
        If (c1 And 4) > 0 Then c6 = CByte(255 - c6)
        If (c1 And 2) > 0 Then c7 = CByte(255 - c7)
        If (c1 And 1) > 0 Then c8 = CByte(255 - c8)
        Befehl = c4
        If Befehl = GET_STATE Then
            If c5 = 99 And c6 = 88 And c7 = 77 Then
                GefundenesGerät = GERAET_KRAFTMESSDOSE
            Else
                GefundenesGerät = GERAET_FEHLER
            End If
        End If
        ' c5 and c6 are the high and low byte of an unsigned 16-bit value.
        If Befehl = GET_SPANNE_MULTIPLIKATOR Then
            Spanne_Multiplikator = CLng(c5) * 256 + CLng(c6)
        End If
        If Befehl = GET_SPANNE_DIVISOR Then
            Spanne_Divisor = CLng(c5) * 256 + CLng(c6)
        End If
        If Befehl = GET_VALUE Then
            KraftWert = CLng(c5) * 256 + CLng(c6)
            ' Values above 32767 are negative in two's complement, e.g. c5=255, c6=254 gives
            ' 65534, then -2.
            If KraftWert > 32767 Then
                KraftWert = 65536 - KraftWert
                KraftWert = 0 - KraftWert
            End If
        End If
        If Befehl = GET_OFFSET Then
            Offset = CLng(c5) * 256 + CLng(c6)
            If Offset > 32767 Then
                Offset = 65536 - Offset
                Offset = 0 - Offset
            End If
        End If
    End Sub

End Module
