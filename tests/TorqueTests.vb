Imports LANVOBEX.MELRETIX.My

' The force gauge in the service window: Torque_Blink reads it through the test station's gauge code
' (the gauge stand-in on COM5 answers with the number in force.txt).
Public Class TorqueTests

    ''' <summary>
    ''' Writes the torque port setting and the force file before StartTests.Fenster opens the
    ''' window, so both are in place when the form starts reading.
    ''' </summary>
    Private Shared Function Fenster(kraft As String) As MELRETIX
        MySettings.Default.DefaultPortTorque = "5"
        IO.File.WriteAllText("force.txt", kraft)
        Return StartTests.Fenster()
    End Function

    ''' <summary>
    ''' Deletes the force file before closing, so no later test starts with an old reading; each
    ''' test calls this in its Finally block.
    ''' </summary>
    Private Shared Sub Schliessen()
        IO.File.Delete("force.txt")
        StartTests.Schliessen()
    End Sub

    <Fact>
    Public Sub Gauge_ReadingReachesTheDisplay()
        ' Run executes the body on the shared UI thread, and WaitFor pumps messages there so the
        ' form's timer ticks can update the controls.
        Run(Sub()
                Try
                    Dim f = Fenster("2.85")
                    ' The expected text is built with Format rather than written as a literal, so
                    ' the comparison holds under any decimal separator.
                    Assert.True(WaitFor(Function() f.txt_drehmomentanzeige.Text = Format(2.85, "0.00"), 5000))
                    Assert.Equal("connected", f.lbl_verbunden_1.Text)
                    Assert.Equal(Color.Green, f.lbl_verbunden_1.ForeColor)
                    ' Torque_alive blinks while readings come
                    Dim farbe = f.Torque_alive.BackColor
                    Assert.True(WaitFor(Function() f.Torque_alive.BackColor <> farbe, 2000))
                Finally
                    Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Gauge_HoldKeepsMaxAndMin()
        Run(Sub()
                Try
                    Dim f = Fenster("2.85")
                    ' Max hold must show 2.85 before the file changes, so a positive value is held
                    ' before the negative reading arrives.
                    Assert.True(WaitFor(Function() f.txt_drehmo_max_hold.Text = Format(2.85, "0.00"), 5000))
                    IO.File.WriteAllText("force.txt", "-1.20")
                    Assert.True(WaitFor(Function() f.txt_drehmo_min_hold.Text = Format(-1.2, "0.00"), 5000))
                    IO.File.WriteAllText("force.txt", "1.00")
                    ' Showing 1.00 proves a third reading was taken, and 1.00 lies between -1.20
                    ' and 2.85, so neither hold may change.
                    Assert.True(WaitFor(Function() f.txt_drehmomentanzeige.Text = Format(1.0, "0.00"), 5000))
                    Assert.Equal(Format(2.85, "0.00"), f.txt_drehmo_max_hold.Text)
                    Assert.Equal(Format(-1.2, "0.00"), f.txt_drehmo_min_hold.Text)
                Finally
                    Schliessen()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Settings_TorquePortThatCannotBeOpened_ShowsNoConnection()
        Run(Sub()
                Try
                    Dim f = Fenster("2.85")
                    ' A working connection comes first, so the later "not connected" can only come
                    ' from the port change.
                    Assert.True(WaitFor(Function() f.lbl_verbunden_1.Text = "connected", 5000))
                    ' Click calls the private handler through reflection, passing the form as
                    ' sender.
                    Click(f, "TorquemeterPortnumberToolStripMenuItem_Click")
                    MyProject.Forms.Settings.txt_settings.Text = "49"
                    Click(MyProject.Forms.Settings, "cmd_save_pc_com_Click")
                    Assert.Equal("49", f.txt_com_torque_port.Text)
                    Assert.Equal(49, f.DefaultPort_Torque)
                    Assert.Equal(Color.Gray, f.txt_com_torque_port.BackColor)
                    ' KraftMessen's -999999: no connection shown, the display emptied
                    Assert.True(WaitFor(Function() f.lbl_verbunden_1.Text = "not connected", 3000))
                    Assert.Equal(Color.Red, f.Torque_alive.BackColor)
                    Assert.Equal("", f.txt_drehmomentanzeige.Text)
                    ' the window stays usable and keeps polling
                    Pump(600)
                    ' After more ticks have run, the failed port must not have stopped the polling
                    ' timer.
                    Assert.True(f.Torque_Blink.Enabled)
                    Click(f, "TorquemeterPortnumberToolStripMenuItem_Click")
                    Assert.Equal("49", MyProject.Forms.Settings.txt_settings.Text)
                    ' a PC port that cannot be opened is told of
                    Click(f, "COMToolStripMenuItem_Click")
                    MyProject.Forms.Settings.txt_settings.Text = "48"
                    ' Answering clicks OK on each dialog the save opens and returns its texts;
                    ' Single requires that exactly one appeared.
                    Dim boxen = Answering(Sub() Click(MyProject.Forms.Settings, "cmd_save_pc_com_Click"), "OK")
                    Assert.Contains("could not be opened", boxen.Single())
                    ' the number survives a restart
                    f.Close()
                    Assert.Equal("49", MySettings.Default.DefaultPortTorque)
                Finally
                    ' Both port settings are restored and saved, so later tests start with the
                    ' port Fenster expects.
                    MySettings.Default.DefaultPort = "4"
                    MySettings.Default.DefaultPortTorque = "5"
                    MySettings.Default.Save()
                    Schliessen()
                End Try
            End Sub)
    End Sub

End Class
