' Lets the user pick a Krypton palette and an unlock mode. Each theme radio changes the global
' palette at once, but only OkButton_Click writes the choices to My.Settings and saves them, so
' closing any other way keeps the saved values while the live palette stays changed.
Imports ComponentFactory.Krypton.Toolkit
Public Class Options
    Private Sub SettingsButton_Click(sender As System.Object, e As System.EventArgs) Handles SettingsButton.Click
        ' The dialog is modal, so this returns only after Set_Passkey closes.
        Set_Passkey.ShowDialog()
    End Sub

    Private Sub SilverRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SilverRadio.CheckedChanged
        ' GlobalPaletteMode restyles every Krypton control in the application, not just this form.
        Me.PaletteManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver
    End Sub

    Private Sub BlackRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BlackRadio.CheckedChanged
        'Black
        Me.PaletteManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Black
    End Sub

    Private Sub BlueRadio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles BlueRadio.CheckedChanged
        Me.PaletteManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
    End Sub

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub AboutButton_Click(sender As System.Object, e As System.EventArgs) Handles AboutButton.Click
        About.ShowDialog()
    End Sub

    Private Sub OkButton_Click(sender As System.Object, e As System.EventArgs) Handles OkButton.Click
        ' The stored strings differ from the palette names; for example, BlueRadio stores
        ' "normal". If no theme radio is checked, theme keeps its old value.
        If BlueRadio.Checked = True Then
            My.Settings.theme = "normal"
        ElseIf SilverRadio.Checked = True Then
            My.Settings.theme = "project"
        ElseIf BlackRadio.Checked = True Then
            My.Settings.theme = "office2010"
        End If

        ' If neither unlock radio is checked, unlock is left unchanged.
        If UnlockRadio1.Checked = True Then
            My.Settings.unlock = "witherr"
        ElseIf UnlockRadio2.Checked = True Then
            My.Settings.unlock = "noerr"
        End If
        ' Without Save, the new values would last only for this run.
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
