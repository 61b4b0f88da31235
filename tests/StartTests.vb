Imports LANVOBEX.MELRETIX.My

' The service window as the program starts it: its default instance, shown.
Public Class StartTests

    Friend Shared Function Fenster() As MELRETIX
        Dim f As MELRETIX = MyProject.Forms.MELRETIX
        If Not f.Visible Then
            f.Show()
            ' until Timer_sec_level has opened the password dialog the start-up asks for
            WaitFor(Function() Not CBool(GetField(f, "pw_show")), 5000)
            Pump(100)
        End If
        Return f
    End Function

    Friend Shared Sub Schliessen()
        ' the default instance too, shown or not (its timers open the port all the same), and closed by the
        ' test or not: Mono's SerialPort ignores the form's container, so a closed window's port stays open,
        ' and its DataReceived watcher would take the board's replies from every later window
        Dim standard = TryCast(GetField(MyProject.Forms, "m_MELRETIX"), MELRETIX)
        If standard IsNot Nothing Then standard.MSCommPC.Close()
        MyProject.Forms.MELRETIX_Pruefung = Nothing
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' Mono leaves a disposed form's port open, and a second reader would take the board's replies
            If TypeOf f Is MELRETIX Then DirectCast(f, MELRETIX).MSCommPC.Close()
            f.Dispose()
        Next
        MyProject.Forms.MELRETIX = Nothing
        MyProject.Forms.PW = Nothing
        Pump(100)
        ' a handler that ran while closing may have made a new default instance, whose timers would open the port
        standard = TryCast(GetField(MyProject.Forms, "m_MELRETIX"), MELRETIX)
        If standard IsNot Nothing Then standard.MSCommPC.Close()
        MyProject.Forms.MELRETIX = Nothing
    End Sub

    <Fact>
    Public Sub StartUp_CreatesFieldsReadsSettingsAndLocks()
        Run(Sub()
                MySettings.Default.DefaultPort = "7"
                MySettings.Default.Speicherpfad = "/tmp/fileserver"
                MySettings.Default.Language = "deutsch"
                Dim f = Fenster()
                Try
                    Dim rx = DirectCast(GetField(f, "txt_rx"), TextBox())
                    Assert.Equal(127, rx.Length)
                    Assert.Same(f.rx45, rx(45))
                    Assert.Equal(126, GetField(f, "variablen_anzahl"))
                    Assert.Equal(500, DirectCast(GetField(f, "eng_tooltip"), ToolTip()).Length)
                    Assert.Equal("7", f.txtPcPort.Text)
                    Assert.Equal("COM7", f.MSCommPC.PortName)
                    Assert.Equal("/tmp/fileserver", GetField(f, "speicherpfad"))
                    Assert.Equal("deutsch", f.language)
                    Assert.Equal("schreibe an Antrieb", f.cmdübertragen.Text)
                    ' level 0: operator controls locked, tabs 3-5 away, the password dialog asked for
                    Assert.Equal(2, f.TabControl1.TabPages.Count)
                    Assert.False(f.check_show_csv_settings.Enabled)
                    Assert.True(WaitFor(Function() MyProject.Forms.PW.Visible, 3000))
                    Assert.True(f.Timer_Prüfprotokoll.Enabled)
                    ' the valve-curve button (two handlers) before any frame: nothing to send, no error
                    Click(f, "cmd_set_vk_Click")
                    Click(f, "cmd_set_vk_Click_1")
                    Assert.False(f.TimerSet_VK.Enabled)
                    ' closing saves what the start-up reads back
                    f.txtPcPort.Text = "9"
                    f.Close()
                    Assert.Equal("9", MySettings.Default.DefaultPort)
                    Assert.Equal("deutsch", MySettings.Default.Language)
                Finally
                    MySettings.Default.Language = "english"
                    MySettings.Default.DefaultPort = "4"
                    MySettings.Default.Save()
                    Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub LanguageMenu_SwitchesTextsTooltipsAndCsvNames()
        Run(Sub()
                Dim f = Fenster()
                Try
                    Dim eng = DirectCast(GetField(f, "eng_tooltip"), ToolTip())
                    Dim deu = DirectCast(GetField(f, "deu_tooltip"), ToolTip())
                    Assert.Equal("english", f.language)
                    Assert.Equal("error_1 (overvoltage)", eng(0).GetToolTip(f.rx10))
                    Assert.Equal("error_1 (overvoltage)", DirectCast(GetField(f, "CSV_Var_Name"), String())(10))

                    Click(f, "GermanToolStripMenuItem_Click")
                    Assert.Equal("deutsch", f.language)
                    Assert.Equal("suchen", f.cmd_auftrag_einlesen.Text)
                    Assert.Equal("", eng(0).GetToolTip(f.rx10))
                    Dim deutsch = DirectCast(GetField(f, "CSV_Var_Name"), String())
                    Assert.Equal(deu.Select(Function(t) t.GetToolTip(f.rx10)).First(Function(s) s <> ""), deutsch(10))
                    Assert.Equal("Hold-Max", deutsch(116))

                    Click(f, "EnglishToolStripMenuItem_Click")
                    Assert.Equal("error_1 (overvoltage)", eng(0).GetToolTip(f.rx10))
                    Assert.True(deu.All(Function(t) t.GetToolTip(f.rx10) = ""))
                Finally
                    Schliessen()
                End Try
            End Sub)
    End Sub

End Class
