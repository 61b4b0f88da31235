Imports LANVOBEX.MELRETIX.My

' Access levels: the password dialog sets the level, Timer_sec_level applies it.
Public Class LevelTests

    ''' <summary>
    ''' Logs in as a user would: the password goes into the dialog's field with a carriage return
    ''' after it. The level timer's tick handler is then run at once, so the level's tabs and
    ''' controls are in place when this returns. ReportTests logs in through it too.
    ''' </summary>
    Friend Shared Sub Anmelden(f As MELRETIX, passwort As String)
        Dim pw = MyProject.Forms.PW
        pw.Show()
        ' The field is emptied first so that text left from an earlier login does not run into the
        ' new password.
        pw.txt_pw.Text = ""
        Tippen(pw.txt_pw, passwort & vbCr)
        CallPrivate(f, "Timer_sec_level_Tick", f, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub PasswordLevels_ShowTheirTabsAndControls()
        Run(Sub()
                Dim f = StartTests.Fenster()
                Try
                    Anmelden(f, "<PASSWORD_LEVEL_1>")
                    ' The level is kept in sec_level, which is read again after the wrong password
                    ' at the end.
                    Assert.Equal(1, f.sec_level)
                    Assert.Equal(2, f.TabControl1.TabPages.Count)
                    Assert.True(f.cmdindateischreiben_customer.Enabled)
                    Assert.True(f.check_show_csv_settings.Enabled)
                    Assert.False(f.cmd_diagnose_init.Enabled)
                    Assert.False(Gesetzt(f.cmdindateischreiben))

                    Anmelden(f, "<PASSWORD_LEVEL_2>")
                    ' The number of tab pages grows with the level: 2 at level 1, 4 at level 2 and
                    ' 5 at level 3.
                    Assert.Equal(4, f.TabControl1.TabPages.Count)
                    Assert.True(f.cmd_lese_file.Enabled)
                    Assert.False(f.cmd_set_vk.Enabled)

                    Anmelden(f, "<PASSWORD_LEVEL_3>")
                    Assert.Equal(5, f.TabControl1.TabPages.Count)
                    Assert.True(Gesetzt(f.fr_flash_parameter))
                    Assert.True(Gesetzt(f.cmd_auftrag_einlesen))
                    Assert.True(Gesetzt(f.cmb_seriennummer_liste))
                    Assert.True(f.cmd_set_flash6.Enabled)
                    Assert.False(f.txt_serialnumber.Enabled)

                    ' back to level 1: what only levels 3 and 4 show is hidden again
                    Anmelden(f, "<PASSWORD_LEVEL_1>")
                    Assert.False(Gesetzt(f.cmd_auftrag_einlesen))
                    Assert.False(Gesetzt(f.fr_flash_parameter))
                    Assert.Equal(2, f.TabControl1.TabPages.Count)

                    ' a wrong password changes nothing
                    Anmelden(f, "falsch")
                    Assert.Equal(1, f.sec_level)
                Finally
                    StartTests.Schliessen()
                End Try
            End Sub)
    End Sub

End Class
