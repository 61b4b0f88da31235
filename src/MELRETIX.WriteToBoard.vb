' Sends settings as text commands through MSCommPC, each command ending in a carriage return. Two
' timers do this in sequence: on each tick they send the command that matches their step counter
' and then move the counter on. While a sequence runs, com_enable is False; it is set back to True
' only at the step that stops the timer. The remaining handler serves twelve buttons and sends one
' parameter at a time, taken from the matching text box.
Partial Public Class MELRETIX

    ''' <summary>
    ''' Sends four settings, one per tick, at steps 1 to 4. Step 5 sends nothing: it stops this
    ''' timer, restores com_enable and starts Timer_enable_write_to_file.
    ''' </summary>
    Private Sub Timer_Übertragen_Tick(sender As Object, e As EventArgs) Handles Timer_Übertragen.Tick

        ' With no softswitch selected, the timer stops before anything is sent and the counter is
        ' not advanced, so a restart resumes at the same step.
        If comboxSoftwareSchalter.SelectedIndex < 0 Then
            Timer_Übertragen.Enabled = False
            ' Only the language values "english" and "deutsch" show a warning; any other value
            ' stops the timer without a message.
            If language = "english" Then
                Warnings.Show()
                Warnings.Focus()
                Warnings.lb_warnung.Text = "please define a softswitch!"
            End If
            If language = "deutsch" Then
                Warnings.Show()
                Warnings.Focus()
                Warnings.lb_warnung.Text = "Bitte wähle einen Softschalter!"
            End If
        Else
            ' This is cleared on every tick that reaches the sequence, so com_enable stays False
            ' until step 5 sets it again.
            com_enable = False
            If timer_übertragen_counter = 1 Then
                MSCommPC.Write("DR_O=" & txtDrehmomentOben.Text & vbCr)
            End If
            If timer_übertragen_counter = 2 Then
                MSCommPC.Write("DR_U=" & txtDrehmomentUnten.Text & vbCr)
            End If
            If timer_übertragen_counter = 3 Then
                ' Level 4 types the serial number freely; every other level takes it from the list,
                ' so an entry must be selected there.
                If (sec_level <> 4) Then
                    MSCommPC.Write("SE_N=" & cmb_seriennummer_liste.Items(cmb_seriennummer_liste.SelectedIndex) & vbCr)
                End If
                If sec_level = 4 Then
                    MSCommPC.Write("SE_N=" & txt_serialnumber.Text & vbCr)
                End If

            End If
            If timer_übertragen_counter = 4 Then
                ' The index of the selected entry is sent, not its text; for example, the third
                ' entry sends SO_F=2.
                MSCommPC.Write("SO_F=" & comboxSoftwareSchalter.SelectedIndex & vbCr)
            End If

            If timer_übertragen_counter = 5 Then
                ' The final step sends nothing; it only ends the sequence and hands over to the
                ' file-writing timer.
                Timer_Übertragen.Enabled = False
                com_enable = True
                Timer_enable_write_to_file.Enabled = True
            End If
            ' The counter also advances at step 5, so after a completed run it holds 6 and no
            ' further step matches.
            timer_übertragen_counter = timer_übertragen_counter + 1
        End If

    End Sub

    ''' <summary>
    ''' Writes the eight values from read_txt0 to read_txt7 at steps 1 to 8 and advances the
    ''' progress bar on each tick. At step 9 it clears the fields, resets the bar, stops itself and
    ''' restores com_enable.
    ''' </summary>
    Private Sub Timer_Write_Dataset_Tick(sender As Object, e As EventArgs) Handles Timer_Write_Dataset.Tick

        ' This handler disables the button but never enables it again, including at step 9.
        cmdschreibe_aus_csv.Enabled = False
        com_enable = False
        ProgressBar1.Visible = True
        If timer_write_dataset_counter = 1 Then
            MSCommPC.Write("MA_W=" & read_txt0.Text & vbCr)
        End If
        If timer_write_dataset_counter = 2 Then
            MSCommPC.Write("MI_W=" & read_txt1.Text & vbCr)
        End If
        If timer_write_dataset_counter = 3 Then
            MSCommPC.Write("MA_K=" & read_txt2.Text & vbCr)
        End If
        If timer_write_dataset_counter = 4 Then
            MSCommPC.Write("MI_K=" & read_txt3.Text & vbCr)
        End If
        If timer_write_dataset_counter = 5 Then
            MSCommPC.Write("DR_O=" & read_txt4.Text & vbCr)
        End If
        If timer_write_dataset_counter = 6 Then
            MSCommPC.Write("DR_U=" & read_txt5.Text & vbCr)
        End If
        If timer_write_dataset_counter = 7 Then
            MSCommPC.Write("SE_N=" & read_txt6.Text & vbCr)
        End If
        If timer_write_dataset_counter = 8 Then
            MSCommPC.Write("SO_F=" & read_txt7.Text & vbCr)
        End If


        ' The bar moves only while a whole Step still fits under Maximum. For example, with
        ' Maximum 100 and Step 10, a Value of 95 stays at 95 and does not go past Maximum.
        If ProgressBar1.Value <= (ProgressBar1.Maximum - ProgressBar1.Step) Then
            ProgressBar1.Value = ProgressBar1.Value + ProgressBar1.Step
        End If
        ' Step 9 sends no command; it empties the eight source fields and the progress bar.
        If timer_write_dataset_counter = 9 Then
            read_txt0.Text = ""
            read_txt1.Text = ""
            read_txt2.Text = ""
            read_txt3.Text = ""
            read_txt4.Text = ""
            read_txt5.Text = ""
            read_txt6.Text = ""
            read_txt7.Text = ""
            ProgressBar1.Value = 0
        End If
        If timer_write_dataset_counter = 9 Then
            Timer_Write_Dataset.Enabled = False
            com_enable = True
            ProgressBar1.Value = 0
        End If

        ' The counter advances on every tick, including step 9, so after the run it holds 10.
        timer_write_dataset_counter = timer_write_dataset_counter + 1

    End Sub



    ''' <summary>
    ''' One handler serves all twelve set buttons; the sender decides which text box is read and
    ''' which command prefix is sent.
    ''' </summary>
    Private Sub cmd_set_regler0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_set_regler0.Click, cmd_set_regler1.Click, cmd_set_regler2.Click, cmd_set_regler3.Click, cmd_set_regler4.Click, cmd_set_regler5.Click, cmd_set_regler6.Click, cmd_set_regler7.Click, cmd_set_regler8.Click, cmd_set_regler9.Click, cmd_set_regler10.Click, cmd_set_regler11.Click
        ' The English hint is the default; only the value "deutsch" replaces it.
        Dim pls_fillin As String
        pls_fillin = "please fill in the textbox!"
        If language = "deutsch" Then
            pls_fillin = "Bitte das Feld ausfüllen!"
        End If

        If sender Is cmd_set_regler0 Then

            ' Only a completely empty box is rejected; a box holding just spaces passes, and Val
            ' turns it into 0.
            If set_regler0.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                ' Val reads the leading number of the text and gives 0 if there is none. For
                ' example, "12abc" sends KP_S=12 and "abc" sends KP_S=0.
                MSCommPC.Write("KP_S=" & Val(set_regler0.Text) & vbCr)
                ' The box is cleared after sending, so the value must be typed again to send it a
                ' second time.
                set_regler0.Text = ""
            End If

        ElseIf sender Is cmd_set_regler1 Then

            If set_regler1.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KI_S=" & Val(set_regler1.Text) & vbCr)
                set_regler1.Text = ""
            End If

        ElseIf sender Is cmd_set_regler2 Then

            If set_regler2.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KP_L=" & Val(set_regler2.Text) & vbCr)
                set_regler2.Text = ""
            End If

        ElseIf sender Is cmd_set_regler3 Then

            If set_regler3.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KI_L=" & Val(set_regler3.Text) & vbCr)
                set_regler3.Text = ""
            End If

        ElseIf sender Is cmd_set_regler4 Then

            If set_regler4.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KD_L=" & Val(set_regler4.Text) & vbCr)
                set_regler4.Text = ""
            End If

        ElseIf sender Is cmd_set_regler5 Then

            If set_regler5.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                ' Buttons 5 to 9 send the same prefixes as buttons 0 to 4, but with "/" placed
                ' before "=".
                MSCommPC.Write("KP_S/=" & Val(set_regler5.Text) & vbCr)
                set_regler5.Text = ""
            End If

        ElseIf sender Is cmd_set_regler6 Then

            If set_regler6.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KI_S/=" & Val(set_regler6.Text) & vbCr)
                set_regler6.Text = ""
            End If

        ElseIf sender Is cmd_set_regler7 Then

            If set_regler7.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KP_L/=" & Val(set_regler7.Text) & vbCr)
                set_regler7.Text = ""
            End If

        ElseIf sender Is cmd_set_regler8 Then

            If set_regler8.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KI_L/=" & Val(set_regler8.Text) & vbCr)
                set_regler8.Text = ""
            End If

        ElseIf sender Is cmd_set_regler9 Then

            If set_regler9.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("KD_L/=" & Val(set_regler9.Text) & vbCr)
                set_regler9.Text = ""
            End If

        ElseIf sender Is cmd_set_regler10 Then

            If set_regler10.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("SI_MAX=" & Val(set_regler10.Text) & vbCr)
                set_regler10.Text = ""
            End If

        ElseIf sender Is cmd_set_regler11 Then

            If set_regler11.Text = "" Then
                MessageBox.Show(pls_fillin, "Information")
            Else
                MSCommPC.Write("LI_MAX=" & Val(set_regler11.Text) & vbCr)
                set_regler11.Text = ""
            End If

        Else

        End If
    End Sub


End Class
