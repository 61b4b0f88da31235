Public Class Settings
    Private Sub cmd_close_Click(sender As Object, e As EventArgs) Handles cmd_close.Click
        Me.Close()
    End Sub

    Private Sub cmd_save_pc_com_Click(sender As Object, e As EventArgs) Handles cmd_save_pc_com.Click
        ' Val reads leading digits, so empty or non-numeric text gives 0; only ports 1 to 50 are
        ' accepted, and anything else just closes.
        If Val(txt_settings.Text) > 0 And Val(txt_settings.Text) < 51 Then

            ' Only the PC port label text, in either language, triggers the reopen.
            If lb1.Text = "PC-Portnummer:" Or lb1.Text = "pc-portnumber:" Then
                MELRETIX.txtPcPort.Text = txt_settings.Text
                If MELRETIX.MSCommPC.IsOpen Then
                    MELRETIX.MSCommPC.Close()
                End If
                ' Failures from PortName or Open jump to Error_, after txtPcPort already holds the new
                ' number.
                On Error GoTo Error_
                MELRETIX.MSCommPC.PortName = "COM" & MELRETIX.txtPcPort.Text
                MELRETIX.MSCommPC.Open()
            End If
            ' The torque label, in either language: the number is kept and the gauge port opened
            ' through the test station's gauge code.
            If lb1.Text = "Torquemeter-Portnumber:" Or lb1.Text = "Kraftmesser-Portnummer:" Then
                MELRETIX.txt_com_torque_port.Text = txt_settings.Text
                MELRETIX.DefaultPort_Torque = Val(txt_settings.Text)
                If MELRETIX_Pruefung.MSCommTorque.IsOpen Then
                    MELRETIX_Pruefung.MSCommTorque.Close()
                End If
                On Error GoTo Error_
                MELRETIX_Pruefung.SetComportKraftMessDose(MELRETIX.DefaultPort_Torque)
                MELRETIX_Pruefung.MSCommTorque.Open()
                MELRETIX.txt_com_torque_port.BackColor = System.Drawing.SystemColors.MenuBar
            End If
Error_:
            ' Codes 8005 and 5 both show the same busy-port message.
            If Err.Number = 8005 Then
                MsgBox("Port already open or used by another application. Please disconnect and try again!", MsgBoxStyle.Information)
            End If
            If Err.Number = 5 Then
                MsgBox("Port already open or used by another application. Please disconnect and try again!", MsgBoxStyle.Information)
            End If
            If Err.Number = 57 Then

                ' Code 57 (a port that cannot be opened) greys the torque port box when the dialog
                ' shows the torque label, and tells of the PC port when it shows the PC label.
                If lb1.Text = "Torquemeter-Portnumber:" Or lb1.Text = "Kraftmesser-Portnummer:" Then
                    MELRETIX.txt_com_torque_port.BackColor = System.Drawing.Color.Gray
                End If
                If lb1.Text = "PC-Portnummer:" Or lb1.Text = "pc-portnumber:" Then
                    MsgBox("Port could not be opened. Please check the portnumber and try again!", MsgBoxStyle.Information)
                End If
            End If

        End If
        ' The dialog closes on every path, including rejected input.
        Me.Close()


    End Sub

    Private Sub txt_settings_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_settings.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        ' Digits and backspace pass, Enter saves, and every other key is suppressed with a
        ' message.
        If KeyAscii >= 48 AndAlso KeyAscii <= 57 OrElse KeyAscii = 8 Then

            Exit Sub

        ElseIf KeyAscii = 13 Then

            Me.cmd_save_pc_com.PerformClick()

        Else

            MsgBox("Only Numbers!", MsgBoxStyle.Information)

            ' Das Zeichen unterdrücken.
            e.Handled = True

        End If
    End Sub
End Class
