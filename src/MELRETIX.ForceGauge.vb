Partial Public Class MELRETIX

#Region "Kraftmesser"

    ' The station form whose gauge port this window reads.
    Private Shared torque_station As MELRETIX_Pruefung

    ''' <summary>
    ''' Every tick one reading of the force gauge through the test station's gauge code
    ''' (SetComportKraftMessDose, KraftMessen) on the port of txt_com_torque_port: the value goes to
    ''' the display and the hold fields, and Torque_alive blinks while readings come. -999999 (port
    ''' not opened, or no answer within KraftMessen's timeout) shows no connection.
    ''' </summary>
    Private Sub Torque_Blink_Tick(sender As Object, e As EventArgs) Handles Torque_Blink.Tick
        Dim wert As Double
        Dim station As MELRETIX_Pruefung

        ' In the test station the gauge belongs to the station's own steps.
        If My.Application.CommandLineArgs.Contains("Pruefung") Then
            Torque_Blink.Enabled = False
            Exit Sub
        End If

        ' KraftMessen pumps messages while it waits, so the timer is off until the reading is in.
        Torque_Blink.Enabled = False
        ' The station form is used without being shown: its Load would show and hide this window
        ' and its Init looks for the file server. Only the watcher its Load starts is needed here,
        ' once per port: a second watcher's ReadLine would wait on the closed port and take what a
        ' later port gets.
        station = My.Forms.MELRETIX_Pruefung
        If station IsNot torque_station Then
            torque_station = station
            SerialPortEvents.Watch(station.MSCommTorque)
        End If
        ' The name can only be set while the port is closed; an open port keeps the name it was opened
        ' with.
        If Not station.MSCommTorque.IsOpen Then
            station.SetComportKraftMessDose(Val(txt_com_torque_port.Text))
        End If
        wert = station.KraftMessen()
        ' The window may have been closed while KraftMessen waited.
        If IsDisposed Then Exit Sub
        Torque_Blink.Enabled = True

        If wert = -999999 Then
            txt_drehmomentanzeige.Text = ""
            Torque_alive.BackColor = Color.Red
            lbl_verbunden_1.ForeColor = Color.Red
            If language = "english" Then
                lbl_verbunden_1.Text = "not connected"
            End If
            If language = "deutsch" Then
                lbl_verbunden_1.Text = "nicht verbunden"
            End If
        Else
            txt_drehmomentanzeige.Text = Format(wert, "0.00")

            ' A hold field cleared for new torque values starts again from this reading.
            If max_hold_new Or txt_drehmo_max_hold.Text = "" Or wert > last_max_hold Then
                last_max_hold = wert
                txt_drehmo_max_hold.Text = Format(last_max_hold, "0.00")
                max_hold_new = False
            End If
            If min_hold_new Or txt_drehmo_min_hold.Text = "" Or wert < last_min_hold Then
                last_min_hold = wert
                txt_drehmo_min_hold.Text = Format(last_min_hold, "0.00")
                min_hold_new = False
            End If

            ' Torque_alive toggles with each reading, as Alive does with each frame.
            If last_torque_alive_color = Color.Green Then
                Torque_alive.BackColor = Color.Red
            Else
                Torque_alive.BackColor = Color.Green
            End If
            lbl_verbunden_1.ForeColor = Color.Green
            If language = "english" Then
                lbl_verbunden_1.Text = "connected"
            End If
            If language = "deutsch" Then
                lbl_verbunden_1.Text = "verbunden"
            End If
        End If
        last_torque_alive_color = Torque_alive.BackColor
    End Sub

#End Region

End Class
