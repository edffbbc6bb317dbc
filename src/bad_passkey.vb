Public Class bad_passkey

    ''' <summary>
    ''' AcceptButton points here, so pressing Enter also closes the notice.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
       
        Me.Close()

    End Sub
End Class
