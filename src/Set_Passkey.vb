Imports System.Windows.Forms
Imports ComponentFactory.Krypton.Toolkit
''' <summary>
''' Sets or changes a password kept in application settings: loading clears the fields and enables
''' the current-password box only when a password exists, and the button checks it before saving a
''' confirmed new entry.
''' </summary>
Public Class Set_Passkey

    Private Sub Set_Passkey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        If My.Settings.password = String.Empty Then
            TextBox1.Enabled = False
        Else
            TextBox1.Enabled = True
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        ' With no stored password, the disabled empty box equals the empty setting, so this check
        ' passes.
        If TextBox1.Text = My.Settings.password Then
            ' An empty new password is never saved.
            If TextBox2.Text = String.Empty Then
                set_key.ShowDialog()
                Exit Sub
            Else
                If TextBox2.Text = TextBox3.Text Then
                    passkey_saved.ShowDialog()
                    My.Settings.password = TextBox3.Text
                    My.Settings.Save()
                    Me.Close()
                    Exit Sub
                Else
                    bad_passkey.ShowDialog()
                    Exit Sub
                End If
            End If
        Else
            bad_passkey.ShowDialog()
            Exit Sub
        End If
    End Sub


End Class
