Partial Public Class MELRETIX_Pruefung

    'Wird vom Windows Form-Designer benötigt.

    Private Betriebsauftragsnummer_array(10000) As Long
    ''' <summary>
    ''' Each index across these parallel arrays holds one order, filled by AuftragsdateiEinlesen
    ''' below array_anzahl and swapped together when sorted; (10000) gives indices 0 to 10000.
    ''' </summary>
    Private Seriennummer_array(10000) As Long
    Private Artikelnummer_array(10000) As Long
    Private Artikelbeschreibung_array(10000) As String
    Private Auftragsnummer_array(10000) As Long
    Private Position_array(10000) As Long
    Private Pruefprogrammnummer_array(10000) As Long

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally ensures the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
