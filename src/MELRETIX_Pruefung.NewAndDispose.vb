Partial Public Class MELRETIX_Pruefung
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    ''' <summary>
    ''' VB arrays take the upper bound, so each array holds 10001 entries, indices 0 to 10000.
    ''' </summary>
    Private Betriebsauftragsnummer_array(10000) As Long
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
        ' Finally runs the base Dispose even if freeing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
