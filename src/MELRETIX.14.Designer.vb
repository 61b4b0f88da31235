Partial Class MELRETIX

    Private Sub InitializeComponentPart4()
    End Sub

End Class
