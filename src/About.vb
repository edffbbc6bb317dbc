Public Class About

#Region "Form Load"

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title.ToString
        Me.KryptonLabel1.Text = My.Application.Info.Title.ToString & " " & "version" & " " & My.Application.Info.Version.ToString & ". Copyright © Example Studio " & Date.Today.Year.ToString & "."
    End Sub

#End Region

    ''' <summary>
    ''' With ControlBox off, this is the only visible close control.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Me.Close()
    End Sub
    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked

        System.Diagnostics.Process.Start("http://www.examplestudio.example")
    End Sub

End Class
