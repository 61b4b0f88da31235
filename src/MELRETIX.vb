<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MELRETIX
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so other code in the program can read or replace it; as a String it is Nothing until
    ''' something assigns it.
    ''' </summary>
    Public language As String

    ''' <summary>
    ''' Integer fields start at 0 and Boolean fields at False when the form object is created, so
    ''' these counters and flags need no explicit reset before their first use.
    ''' </summary>
    Private last_power_ons As Integer
    Private power_ons As Integer

    Private speichern_in_file_enabled As Integer
    Private in_datei_schreiben_button_pushed As Boolean
    Private unterbrochen_count As Integer
    Private in_datei_schreiben_enabled As Boolean
    Private show_msgbox_counter As Integer
    Private show_msgbox_when_firmware_old As Integer
    Private enable_speichern_in_file As Boolean
    Private write_to_file_pushed As Boolean
    Private write_to_actuator_push_counter As Integer
    Private drehmo_oben_changed As Boolean
    Private drehmo_unten_changed As Boolean
    Private verbindungsstatus As Boolean
    Private rx_drehmomentsensor As String
    Private temp_text As String
    ''' <summary>
    ''' Arrays of ToolTip hold Nothing until an array is assigned; reading an element before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Private deu_tooltip As ToolTip()
    Private eng_tooltip As ToolTip()
    Private flash_programming_version As String
    Private safe_firmware_version As String

    Private comOpen As Integer
    Private buffer_pc As String
    Private rx As Integer
    ''' <summary>
    ''' Like every String() field here, these hold no array until assigned, so any read must cope
    ''' with Nothing.
    ''' </summary>
    Private rx_values As String()
    Private test_values As String()
    Private test_values_2 As String()
    Private codezaehler As Integer

    ''' <summary>
    ''' Color is a structure, so both fields start as Color.Empty until first assigned.
    ''' </summary>
    Private last_alive_color As Color
    Private last_torque_alive_color As Color
    Private torque_interval_counter As Integer

    ''' <summary>
    ''' These public members are plain fields, not properties, so writes from other code take effect
    ''' at once, with no validation and no change notification.
    ''' </summary>
    Public Firmwareversion As Integer
    Public sec_level As Integer      ' security level (init=0)
    Public sec_level_changed As Integer
    Public DefaultPort As Integer
    Public DefaultPort_Torque As Integer
    Public defaultfile As Integer
    Public torque_defaultfile As Integer
    Public speicherpfad As String
    Public speicherpfad_pictures As String
    Public speicherpfad_vorlage_prüfprotokoll As String
    Public speicherpfad_ziel_prüfprotokoll As String
    Public speicherpfadfile As Integer
    Public speicherpfadfile_vorlage_prüfprotokoll As Integer
    Public speicherpfadfile_ziel_prüfprotokoll As Integer
    Public com_enable As Boolean
    Public com_was_open As Boolean
    Private CSV_Var_Name As String()
    Private last_combo As Integer
    Private Verbunden_Timeout As Long
    Private aktuelles_jahr As Integer
    Private torque_blink_state As Boolean
    Private torque_blink_counter As Integer

    Private blink_count As Integer
    Private timer_übertragen_counter As Integer
    Private timer_set_vk_counter As Integer
    Private timer_write_dataset_counter As Integer
    Private timer_flash_programming_counter As Integer

    Private lj_state As Integer
    Private lj_state2 As Integer

    Private uart_rx_pc_var_str As String
    Private uart_rx_pc_var_string As String()

    ''' <summary>
    ''' Typed as Object, so every member access on it is late-bound and resolved only at run time.
    ''' </summary>
    Private Excel As Object
    ''' <summary>
    ''' Parentheses after the name declare the same kind of array as As String(); each of these
    ''' starts as Nothing and gets a size only when assigned or ReDim'd.
    ''' </summary>
    Private CSVEmpfangsVariablen() As String
    Private CSVSchreibVariablen() As String
    Private SerNummerCSV As String
    Private CSV_CRC As Long
    Private Textfilewert As String
    Private Textfiletext As String
    Private rx_pc As String
    Private rx_drehmoment As String
    Private rx_drehmoment_dummy As String
    Private speicherpfad_gewaehlt As String
    Private DateiInhalt As String
    Private code_angefordert As Boolean
    Private ein As String
    Private sZahl As String
    Private code_key As Integer
    ''' <summary>
    ''' Nothing until an array is created; each element of a newly created Long array starts at 0.
    ''' </summary>
    Private diag1_prozent As Long()
    Private diag2_prozent As Long()
    Private sollwert_active As Boolean
    Private csv_lese_zeilen As String()
    Private csv_lese_spalten_1 As String()
    Private csv_lese_spalten_2 As String()
    Private betriebsauftrags_lese_zeilen As String()
    Private csv_lesepfad As String
    Private betriebsauftrag_lesepfad As String

    Private torque_verbunden As Boolean
    Private torque_verbunden_counter As Integer
    Private torque_einschalt_counter As Integer
    Private test_empfang As String()
    Private werks_kalib_erfolgreich As Integer
    Private rx_drehmo As String
    Private Prüfschritt As Integer
    Private wert_1_übernommen As Boolean
    Private wert_2_übernommen As Boolean
    Private wert_3_übernommen As Boolean
    Private pw_show As Boolean

    Private zeigemodus As Boolean
    Private CSVZeigeVariablen() As String
    Private csv_zeige_lesepfad As String
    Private csv_zeige_titel As String
    ''' <summary>
    ''' Decimal fields start at 0D until first assigned.
    ''' </summary>
    Private last_max_hold As Decimal
    Private last_min_hold As Decimal
    Private max_hold_new As Boolean
    Private min_hold_new As Boolean
    Private diagram_step As Long

    Private exe_pfad As String
    Private variablen_anzahl As Integer
    Private gewartet_mit_speichern As Integer
    Private gewartet_mit_zwischenspeichern As Integer
    Private CustomFileWriteAllowed As Integer

    ''' <summary>
    ''' When this array is created, each slot holds Nothing, so a TextBox must be stored in a slot
    ''' before that element is used.
    ''' </summary>
    Private txt_rx() As TextBox

    ''' <summary>
    ''' Both directories are compile-time constants that differ only in their last folder, so
    ''' changing either one means rebuilding the program.
    ''' </summary>
    Const VERZEICHNIS_MIT_GALV_TRENNUNG As String = "\\fileserver.example\Daten\Datensatz\MELRETIX\Auslieferung\Hex-Files\Mit galvanischer Trennung"
    Const VERZEICHNIS_OHNE_GALV_TRENNUNG As String = "\\fileserver.example\Daten\Datensatz\MELRETIX\Auslieferung\Hex-Files\Ohne galvanischer Trennung"

    Private NeueJumperAuswertung As Boolean
    Private ReadDebugInfoFlag As Boolean
    Private Q_Antrieb As Boolean

    ''' <summary>
    ''' Container that the Windows Forms designer pattern uses to collect non-visual components;
    ''' this declaration only gives its type and does not create it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses. Assigning a
    ''' new object to one of these fields moves those handlers to the new object. Friend limits
    ''' access to this assembly.
    ''' </summary>
    Friend WithEvents lb_com_torque_port As Label
    Friend WithEvents lb_kn As Label
    Friend WithEvents p_drehmoanzeige As Panel
    Friend WithEvents txt_drehmomentanzeige As TextBox
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly, but a long handler stalls the form.
    ''' </summary>
    Friend WithEvents Timer_enable_write_to_file As System.Windows.Forms.Timer
    Friend WithEvents Timer_enable_betriebsauftrag_search As System.Windows.Forms.Timer
    Friend WithEvents lbl_write_to_file As Label
    Friend WithEvents lbl_write_to_actuator As Label
    Friend WithEvents Timer_enable_write_to_actuator As System.Windows.Forms.Timer
    Friend WithEvents Timer_Zwischenspeichern As System.Windows.Forms.Timer
    Friend WithEvents Timer_warte_mit_speichern As System.Windows.Forms.Timer
    Friend WithEvents lb_sollwert_einheit As Label
    Friend WithEvents txt_sollwertanzeige As TextBox
    Friend WithEvents opt_sollwert_1 As RadioButton
    Friend WithEvents opt_sollwert_0 As RadioButton
    Friend WithEvents ReadDebugInfo As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Stellgeschwindigkeit As TextBox

End Class
