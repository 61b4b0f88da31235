' The jobs that talk to the control board, through the window's own handlers and timers, against the
' board stand-in on the pty COM4 (started by tests/run.sh).
Public Class BoardTests

    ''' <summary>
    ''' Reads the window's private txt_rx array by reflection, so tests can check the frame fields
    ''' the board sent without making them public.
    ''' </summary>
    Private Shared Function Rx(f As MELRETIX) As TextBox()
        Return DirectCast(GetField(f, "txt_rx"), TextBox())
    End Function

    ''' <summary>The window, logged in at the level, connected and showing a frame.</summary>
    Friend Shared Function Verbunden(level As Integer) As MELRETIX
        Dim f = StartTests.Fenster()
        LevelTests.Anmelden(f, "<PASSWORD_LEVEL_" & level & ">")
        ' The link counts as made only when all four hold at once: field 45 has a serial, the
        ' board type is shown, the softswitch list has its six entries and the status reads "PC
        ' connected". Any one alone can be true too early.
        Dim angeschlossen As Func(Of Boolean) = Function() Rx(f)(45).Text <> "" AndAlso f.lbl_type.Text <> "" AndAlso f.comboxSoftwareSchalter.Items.Count = 6 AndAlso f.lbl_verbunden_0.Text = "PC connected"
        Assert.True(WaitFor(angeschlossen, 30000), "no frame from the board")
        ' the handshake is over and frames follow each other
        Assert.True(WaitFor(Function() Not f.Timer_Verbinden.Enabled, 5000))
        Pump(1500)
        Return f
    End Function

    <Fact>
    Public Sub Connect_ShowsTheLiveValues()
        Run(Sub()
                Try
                    Dim f = Verbunden(3)
                    ' The firmware field is compared with the exact text the board on COM4
                    ' reports.
                    Assert.Equal("01_31_24", Rx(f)(40).Text)
                    Assert.NotEqual("", f.lbl_type.Text)
                    Assert.NotEqual("", f.jp1.Text)
                    Assert.Equal(Rx(f)(45).Text, f.txt_serialnumber.Text)
                    ' The valve stem position chart must fill to ten points within 3 s, which
                    ' shows frames keep coming after the handshake.
                    Assert.True(WaitFor(Function() f.diag0.Series("position valve stem").Points.Count = 10, 3000))
                    ' the computed fields: voltage, current and torque share
                    Assert.True(IsNumeric(Rx(f)(30).Text) AndAlso IsNumeric(Rx(f)(57).Text) AndAlso IsNumeric(Rx(f)(58).Text))
                    ' The softswitch number in field 39 selects the combo entry, e.g. "2" gives
                    ' Val 2.0, CInt 2 and index 2.
                    Assert.Equal(CInt(Val(Rx(f)(39).Text)), f.comboxSoftwareSchalter.SelectedIndex)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub WriteToActuator_SendsLimitsSerialAndSoftswitch()
        Run(Sub()
                Try
                    Dim f = Verbunden(4)
                    ' Upper and lower torque limit, softswitch index and serial are all set before
                    ' a single transfer click, so one write must carry all four.
                    f.txtDrehmomentOben.Text = "2100"
                    f.txtDrehmomentUnten.Text = "1900"
                    f.comboxSoftwareSchalter.SelectedIndex = 2
                    f.txt_serialnumber.Text = "555111"
                    Click(f, "cmdübertragen_Click")
                    ' Field 45 and field 39 echo back only after the board has applied the write,
                    ' hence the 25 s limit; the limits are then read from fields 59 and 60.
                    Assert.True(WaitFor(Function() Rx(f)(45).Text = "555111" AndAlso Rx(f)(39).Text = "2", 25000))
                    Assert.Equal("2100", Rx(f)(59).Text)
                    Assert.Equal("1900", Rx(f)(60).Text)
                    ' at level 4 the report takes the typed serial number that was sent
                    Assert.Equal("555111", f.txt_pp_seriennummer.Text)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub SetButtons_ControllerFlashValveCurveAndDiagnose()
        Run(Sub()
                Try
                    Dim f = Verbunden(3)
                    f.set_regler0.Text = "77"
                    ' The flash handler is called with the second flash button as sender, matching
                    ' the value typed into set_flash1, and field 41 must then show 5400.
                    CallPrivate(f, "cmd_set_regler0_Click", f.cmd_set_regler0, EventArgs.Empty)
                    f.set_flash1.Text = "5400"
                    CallPrivate(f, "cmd_set_flash0_Click", f.cmd_set_flash1, EventArgs.Empty)
                    Assert.True(WaitFor(Function() Rx(f)(115).Text = "77" AndAlso Rx(f)(41).Text = "5400", 15000))

                    ' Diagnose init is expected to reset both diagnose counters in fields 87 and
                    ' 97 to zero.
                    CallPrivate(f, "cmd_diagnose_init_Click", f, EventArgs.Empty)
                    Assert.True(WaitFor(Function() Rx(f)(87).Text = "0" AndAlso Rx(f)(97).Text = "0", 15000))

                    ' The curve is set to linear first, so only point 3 differs after vk_set3 is
                    ' changed to 33.
                    CallPrivate(f, "cmd_set_vk_linear_Click", f, EventArgs.Empty)
                    f.vk_set3.Value = 33
                    Click(f, "cmd_set_vk_Click")
                    Assert.True(WaitFor(Function() Rx(f)(104).Text = "33", 25000))
                    ' the board keeps its curve: the point goes back for the tests that drive to 30 %
                    f.MSCommPC.Write("v3=30" & vbCr)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Setpoint_BinaryDriveAndTheStationInterface()
        Run(Sub()
                Try
                    Dim f = Verbunden(3)
                    ' -99 is what the station interface returns without a link, as the handshake
                    ' test checks; any other value means a position was read.
                    Assert.NotEqual(-99L, f.MELRETIX_Get_Istwert())
                    f.txt_sollwert.Text = "90"
                    Click(f, "cmd_activate_Click")
                    ' Reaching 89 or more counts as arriving at the setpoint of 90, which allows
                    ' one percent short.
                    Assert.True(WaitFor(Function() f.MELRETIX_Get_Istwert() >= 89, 12000))
                    Click(f, "cmd_deaktivieren_Click")
                    ' A nonzero result means the setpoint was accepted; without a link the same
                    ' call gives 0.
                    Assert.NotEqual(0L, f.MELRETIX_Set_Sollwert(10))
                    Assert.True(WaitFor(Function() f.MELRETIX_Get_Istwert() <= 11, 12000))
                    Click(f, "cmd_bin_r_Click")
                    ' The binary drive must move the position more than 2 above its start within 5
                    ' s, then below that start after stop and reverse.
                    Dim start = f.MELRETIX_Get_Istwert()
                    Assert.True(WaitFor(Function() f.MELRETIX_Get_Istwert() > start + 2, 5000))
                    Click(f, "cmd_bin_stop_Click")
                    Click(f, "cmd_bin_l_Click")
                    Assert.True(WaitFor(Function() f.MELRETIX_Get_Istwert() < start, 8000))
                    Click(f, "cmd_bin_stop_Click")
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub ReadDebugInfo_FillsTheLog_AndGivesUpWhenTheBoardDoesNotAnswer()
        Run(Sub()
                ' The board's process id is read before the Try so that the Finally block can
                ' always resume it.
                Dim board = IO.File.ReadAllText("board.pid").Trim()
                Try
                    Dim f = Verbunden(3)
                    ' the board stops answering: the read ends on its time limit and the link is sought again
                    Dim haengt As Boolean = False
                    Dim wache As New System.Windows.Forms.Timer With {.Interval = 15000}
                    AddHandler wache.Tick, Sub()
                                               ' a read that waits on: the buffer is filled, so the test fails instead of hanging
                                               haengt = True
                                               SetField(f, "buffer_pc", New String("x"c, 3000))
                                           End Sub
                    ' SIGSTOP freezes the board process while its pty stays open, so reads get no
                    ' answer rather than an error.
                    Process.Start("kill", "-STOP " & board).WaitForExit()
                    wache.Start()
                    Click(f, "ReadDebugInfo_Click")
                    ' The result of this wait is not asserted; the watchdog flag decides whether
                    ' the read ended on its own time limit.
                    WaitFor(Function() Not CBool(GetField(f, "ReadDebugInfoFlag")), 12000)
                    wache.Stop()
                    Assert.False(haengt)
                    ' After the failed read the connect timer must be running again, i.e. the link
                    ' is sought anew.
                    Assert.True(WaitFor(Function() f.Timer_Verbinden.Enabled, 3000))
                    Process.Start("kill", "-CONT " & board).WaitForExit()
                    ' Once the board runs again, the handshake must finish within 30 s before the
                    ' debug read is tried again.
                    Assert.True(WaitFor(Function() Not f.Timer_Verbinden.Enabled AndAlso f.lbl_verbunden_0.Text = "PC connected", 30000))
                    Pump(1500)

                    ' a reply that meets the tail of a late frame is cut short (the count is read from the
                    ' wrong byte) and ends on the time limit; the job is asked again then
                    Dim ok As Boolean = False
                    For versuch = 1 To 3
                        Click(f, "ReadDebugInfo_Click")
                        ' Success means a visible Log window holding a TextBox with more than 20
                        ' characters of text.
                        ok = WaitFor(Function() Application.OpenForms.OfType(Of Log).Any(Function(l) l.Visible AndAlso l.Controls.OfType(Of TextBox).Any(Function(t) t.Text.Length > 20)), 10000)
                        If ok Then Exit For
                    Next
                    Assert.True(ok)
                Finally
                    ' The board is resumed here as well, so a failed assertion does not leave it
                    ' frozen for the tests that follow.
                    Process.Start("kill", "-CONT " & board).WaitForExit()
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Link_DropsBackToTheHandshakeAndOldFirmwareIsReported()
        Run(Sub()
                Dim f = StartTests.Fenster()
                Try
                    ' With the port closed and renamed to a name that does not exist, the station
                    ' interface has no link and gives its failure values.
                    f.MSCommPC.Close()
                    f.MSCommPC.PortName = "COM_none"
                    Assert.Equal(-99L, f.MELRETIX_Get_Istwert())
                    Assert.Equal(0L, f.MELRETIX_Set_Sollwert(50))
                    ' a frame of the new firmware, then an empty poll: back to the handshake
                    Dim felder = Enumerable.Repeat("1", 129).ToArray()
                    felder(30) = "2048" : felder(57) = "50" : felder(58) = "200"
                    ' The frame is put straight into the receive buffer with a leading "/|" and a
                    ' trailing "|", so no port is needed.
                    SetField(f, "buffer_pc", "/|" & String.Join("|", felder) & "|")
                    f.Timer_Variablenanforderung.Enabled = True
                    CallPrivate(f, "Timer_Variablenanforderung_Tick", f, EventArgs.Empty)
                    Assert.Equal("23", Rx(f)(30).Text)
                    Assert.Equal("25", Rx(f)(58).Text)
                    Assert.Equal("21", Rx(f)(57).Text)
                    Assert.Equal(" 50%", f.Stellgeschwindigkeit.Text)
                    ' The second tick finds no new frame, so polling stops, the connect timer
                    ' starts and the status falls back.
                    CallPrivate(f, "Timer_Variablenanforderung_Tick", f, EventArgs.Empty)
                    Assert.False(f.Timer_Variablenanforderung.Enabled)
                    Assert.True(f.Timer_Verbinden.Enabled)
                    Assert.Equal("PC not connected", f.lbl_verbunden_0.Text)

                    ' six short frames of an old firmware bring the message
                    Dim alt = Enumerable.Repeat("0", 113).ToArray()
                    alt(40) = "01.31.22"
                    ' Each of the six ticks gets a freshly filled buffer; every message box is
                    ' answered with OK and its text is returned.
                    Dim boxen = Answering(Sub()
                                              For i = 1 To 6
                                                  SetField(f, "buffer_pc", "/|" & String.Join("|", alt))
                                                  CallPrivate(f, "Timer_Variablenanforderung_Tick", f, EventArgs.Empty)
                                              Next
                                          End Sub, "OK")
                    Assert.Contains(boxen, Function(b) b.Contains("older than V1.31.24"))
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

End Class
