''' <summary>
''' Opens the form and shows the given text in its scrolling text box.
''' </summary>
Public Class Log

    Public Sub ShowText(ByVal Text As String)

        MyBase.Show()
        LogText.ScrollBars = ScrollBars.Both
        LogText.Text = Text

    End Sub

End Class
