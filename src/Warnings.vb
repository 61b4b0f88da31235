''' <summary>
''' Dialog whose OK button does nothing but close it.
''' </summary>
Public Class Warnings

    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click

        Me.Close()

    End Sub
End Class
