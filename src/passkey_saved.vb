''' <summary>
''' Form that closes itself when OkButton is clicked, its only shown handler.
''' </summary>
Public Class passkey_saved

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Me.Close()
    End Sub
End Class
