''' <summary>
''' Password prompt that sets the main MELRETIX form's security level. While it is open, MELRETIX's
''' communication flag and variable-request timer are off. On Enter the typed text is compared with
''' four fixed strings, and a match sets sec_level to 1 to 4, flags sec_level_changed, shows
''' MELRETIX and closes the prompt. The prompt's closing handler then turns communication and the
''' timer back on.
''' </summary>
Public Class PW
    Private Sub PW_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_pw.Text = ""
        txt_securitylevel.Text = MELRETIX.sec_level
        ' Both stay off only while the prompt is open; PW_FormClosing turns them back on.
        MELRETIX.com_enable = False
        MELRETIX.Timer_Variablenanforderung.Enabled = False
    End Sub

    Private Sub txt_pw_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_pw.KeyPress

        If e.KeyChar = ChrW(13) Then                'Return button pressen

            Dim secur As String = "<PASSWORD_LEVEL_1>"
            Dim secser As String = "<PASSWORD_LEVEL_2>"
            Dim secabpw As String = "<PASSWORD_LEVEL_3>"
            Dim secfert As String = "<PASSWORD_LEVEL_4>"

            ' Each level is its own If, so after Me.Close the later comparisons still run on the
            ' same text.
            If txt_pw.Text = secur Then
                MELRETIX.Visible = True
                MELRETIX.sec_level = 1
                MELRETIX.sec_level_changed = 1
                txt_securitylevel.Text = MELRETIX.sec_level
                Me.Close()
            End If

            If txt_pw.Text = secser Then
                MELRETIX.Visible = True
                MELRETIX.sec_level = 2
                MELRETIX.sec_level_changed = 1
                txt_securitylevel.Text = MELRETIX.sec_level
                Me.Close()
            End If

            If txt_pw.Text = secabpw Then
                MELRETIX.Visible = True
                MELRETIX.sec_level = 3
                MELRETIX.sec_level_changed = 1
                txt_securitylevel.Text = MELRETIX.sec_level
                Me.Close()
            End If

            If txt_pw.Text = secfert Then
                MELRETIX.Visible = True
                MELRETIX.sec_level = 4
                MELRETIX.sec_level_changed = 1
                txt_securitylevel.Text = MELRETIX.sec_level
                Me.Close()
            End If

            ' Enter is swallowed whether or not a string matched; a wrong entry leaves the prompt
            ' open with its text.
            e.Handled = True

        End If

    End Sub

    Private Sub PW_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        MELRETIX.com_enable = True
        MELRETIX.Timer_Variablenanforderung.Enabled = True

    End Sub

    Private Sub txt_pw_TextChanged(sender As Object, e As EventArgs) Handles txt_pw.TextChanged
    End Sub
End Class
