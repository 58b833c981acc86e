''' <summary>
''' Informational window that closes itself when OK is clicked.
''' </summary>
Public Class Dortarel_WhatsNew

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
