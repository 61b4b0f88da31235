<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MELRETIX_Pruefung
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler declared with a Handles clause stay attached when a new control
    ''' instance is assigned to the field, and Friend limits access to this assembly.
    ''' </summary>
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Infotext As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents BemerkungenSpeichern As Button
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can read and change this
    ''' form's controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents AuftragsAuswahl As GroupBox
    Friend WithEvents CLRAuftragsnummer As Button
    Friend WithEvents SCANAuftragsnummer As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents L_PN As Label
    Friend WithEvents L_Pos As Label
    Friend WithEvents L_Auftr As Label
    Friend WithEvents L_ArtNr As Label
    Friend WithEvents L_Beschreibung As Label
    Friend WithEvents L_SNR As Label
    Friend WithEvents L_Nr As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents PA_Abbruch As Button
    Friend WithEvents PA_OK As Button
    Friend WithEvents AuswahlGrid As DataGridView
    Friend WithEvents GridNr As DataGridViewTextBoxColumn
    Friend WithEvents GridBetrAuftr As DataGridViewTextBoxColumn
    Friend WithEvents GridSNR As DataGridViewTextBoxColumn
    Friend WithEvents GridBeschreibung As DataGridViewTextBoxColumn
    Friend WithEvents GridArtNr As DataGridViewTextBoxColumn
    Friend WithEvents GridAuftr As DataGridViewTextBoxColumn
    Friend WithEvents GridPos As DataGridViewTextBoxColumn
    Friend WithEvents GridPN As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Until assigned, these strings are Nothing, the Long fields hold 0 and the Boolean flags hold
    ''' False.
    ''' </summary>
    Public rx_drehmoment_internal As String
    Public rx_drehmoment As String
    Public IstWert As Long
    ''' <summary>
    ''' Dim at class level declares a Private field, so these counters are reachable only inside
    ''' this form, unlike the Public fields around them.
    ''' </summary>
    Dim IstWertTimer_Timeout As Long
    Dim IstWertTimer_counter As Long
    Dim KraftMessTimerCount As Long
    Dim Timer1_aktiv As Boolean
    ''' <summary>
    ''' A class-level Const with no modifier is Private, and in arithmetic with the Long counters
    ''' this Integer widens to Long.
    ''' </summary>
    Const BEWEGUNG_TIMEOUT_SEKUNDEN As Integer = 100
    Public Comport_Kraftmessdose As Long
    Public Comport_Steuerbox As Long
    ''' <summary>
    ''' In VB.NET one As clause after a comma list types every name in the list, so all seven paths
    ''' are String, and the same holds for the other multi-name declarations below.
    ''' </summary>
    Public Path_Kundendaten, Path_eks_datei, Path_Pruefdatensaetze, Path_Erzeugte_Datensaetze, Path_Auftraege_Fileserver, Path_Locked_File, Path_EKS_schon_bearbeitet As String
    Public Path_Pruefauftraege_Aktiv, Path_Pruefauftraege_Fertig As String
    Public Path_Pruefauftrag_Lokal As String
    Public Path_Pruefdatensaetze_Lokal As String
    ''' <summary>
    ''' As Long these fields hold whole numbers only, and a fractional value converted into them
    ''' rounds to the nearest integer, with halves going to the even neighbour.
    ''' </summary>
    Public Mittelwert_50Prozent, Kraft_Toleranz_Prozent As Long
    ''' <summary>
    ''' These force limits are Double and keep their fractions, unlike the Long percentage fields.
    ''' </summary>
    Public Min_Force, Ziel_Force, Max_Force As Double
    Public Einlaufen_Anzahl As Long
    Public StromIncrementSmall As Double
    Public StromIncrementBig As Double
    Public StromMinwert As Double
    Public StromMaxwert As Double
    Dim Timer100ms As Long
    Dim AbbruchFlag As Boolean
    Dim OKFlag As Boolean

    Dim ProtokollWurdeGespeichert As Boolean
    Public MinWertFehler As Boolean
    Public MaxWertFehler As Boolean
    Public TimerFlag As Boolean


    Dim array_anzahl As Long

End Class
