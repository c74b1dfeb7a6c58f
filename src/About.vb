''' <summary>
''' A dialog form whose OK button closes it when clicked.
''' </summary>
Public Class About

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
