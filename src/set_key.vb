''' <summary>
''' Form that closes itself as soon as KryptonButton1 is clicked.
''' </summary>
Public Class set_key

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Me.Close()
    End Sub
End Class
