<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MELRETIX
    Inherits System.Windows.Forms.Form

    Public language As String

    Private last_power_ons As Integer
    Private power_ons As Integer

    ''' <summary>
    ''' This Integer and the Boolean enable_speichern_in_file below are separate fields. Setting one
    ''' leaves the other unchanged.
    ''' </summary>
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
    ''' <summary>
    ''' Boolean fields start as False until they are assigned, so a state read before its first
    ''' update reads as off or not connected.
    ''' </summary>
    Private verbindungsstatus As Boolean
    Private rx_drehmomentsensor As String
    Private temp_text As String
    Private deu_tooltip As ToolTip()
    Private eng_tooltip As ToolTip()
    Private flash_programming_version As String
    Private safe_firmware_version As String

    Private comOpen As Integer
    Private buffer_pc As String
    Private rx As Integer
    ''' <summary>
    ''' Arrays declared without a size are Nothing until a value is assigned. Reading Length or an
    ''' element before that throws a NullReferenceException. A later assignment replaces the whole
    ''' array rather than adding to it.
    ''' </summary>
    Private rx_values As String()
    Private test_values As String()
    Private test_values_2 As String()
    Private codezaehler As Integer

    ''' <summary>
    ''' A Color field starts as Color.Empty. That value is not equal to any named colour, and not
    ''' even to Color.FromArgb(0, 0, 0, 0), so the first comparison against a real colour always
    ''' finds a change.
    ''' </summary>
    Private last_alive_color As Color
    Private last_torque_alive_color As Color
    Private torque_interval_counter As Integer

    ''' <summary>
    ''' Public fields can be written by any other code with no notice to this form. A changed port
    ''' or path takes effect only where this form reads the field again.
    ''' </summary>
    Public Firmwareversion As Integer
    ''' <summary>
    ''' Being Public and an Integer, this level can be set to any value by any code that holds the
    ''' form. Nothing in the declaration limits its range.
    ''' </summary>
    Public sec_level As Integer      ' security level (init=0)
    Public sec_level_changed As Integer
    Public DefaultPort As Integer
    Public DefaultPort_Torque As Integer
    Public defaultfile As Integer
    Public torque_defaultfile As Integer
    ''' <summary>
    ''' Path strings are Nothing until they are assigned. The &amp; operator treats Nothing as an
    ''' empty string, so a joined path silently loses that part, while calling a member such as
    ''' Length on it throws.
    ''' </summary>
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
    ''' <summary>
    ''' A VB Long is 64-bit, so sums and tick values kept here do not overflow where an Integer
    ''' would.
    ''' </summary>
    Private Verbunden_Timeout As Long
    Private aktuelles_jahr As Integer
    Private torque_blink_state As Boolean
    Private torque_blink_counter As Integer

    Private blink_count As Integer
    ''' <summary>
    ''' These counters are 32-bit Integers. With the default project settings, VB checks integer
    ''' arithmetic, so a counter that keeps counting past 2,147,483,647 throws an OverflowException
    ''' instead of wrapping to a negative value.
    ''' </summary>
    Private timer_übertragen_counter As Integer
    Private timer_set_vk_counter As Integer
    Private timer_write_dataset_counter As Integer
    Private timer_flash_programming_counter As Integer

    Private lj_state As Integer
    Private lj_state2 As Integer

    Private uart_rx_pc_var_str As String
    Private uart_rx_pc_var_string As String()

    ''' <summary>
    ''' Declared as Object, so every member call on it is bound late. A wrong member name or
    ''' argument count only fails at run time, with a MissingMemberException, and never at compile
    ''' time.
    ''' </summary>
    Private Excel As Object
    ''' <summary>
    ''' These are sized only when they are assigned or given a ReDim. A ReDim without Preserve drops
    ''' the earlier contents.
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
    ''' <summary>
    ''' This starts as False. A run that never sets it behaves as if no request was made.
    ''' </summary>
    Private code_angefordert As Boolean
    Private ein As String
    Private sZahl As String
    Private code_key As Integer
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
    ''' <summary>
    ''' This starts at 0. The first step is whatever the code treats as step 0.
    ''' </summary>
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
    ''' Decimal fields start at 0, not at an extreme value. Until one is assigned, any hold value is
    ''' compared against zero.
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
    ''' Declaring the array creates no TextBox. The array stays Nothing until it is created, and
    ''' each slot stays Nothing until a control is stored in it. Indexing too early, or reading an
    ''' unfilled slot, throws a NullReferenceException.
    ''' </summary>
    Private txt_rx() As TextBox

    ''' <summary>
    ''' This is a compile-time constant, so pointing to another location needs a rebuild. The two
    ''' paths differ only in their last directory name, so a change to the shared part has to be
    ''' made in both.
    ''' </summary>
    Const VERZEICHNIS_MIT_GALV_TRENNUNG As String = "\\fileserver.example\Daten\Datensatz\MELRETIX\Auslieferung\Hex-Files\Mit galvanischer Trennung"
    Const VERZEICHNIS_OHNE_GALV_TRENNUNG As String = "\\fileserver.example\Daten\Datensatz\MELRETIX\Auslieferung\Hex-Files\Ohne galvanischer Trennung"

    Private NeueJumperAuswertung As Boolean
    Private ReadDebugInfoFlag As Boolean
    Private Q_Antrieb As Boolean

    ''' <summary>
    ''' This holds the non-visual components that are created together with the form. It is Nothing
    ''' until the form's setup creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lb_com_torque_port As Label
    Friend WithEvents lb_kn As Label
    Friend WithEvents p_drehmoanzeige As Panel
    Friend WithEvents txt_drehmomentanzeige As TextBox
    ''' <summary>
    ''' This uses the same full type name as the other timers. Ticks arrive as window messages, so a
    ''' handler does not run again while it is still running, unless it pumps messages itself, for
    ''' example with DoEvents.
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
