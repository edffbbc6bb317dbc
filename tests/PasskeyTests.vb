Imports System.Windows.Forms
Imports Xunit

Public Class PasskeyTests
    Private ReadOnly settings As Global.TorneTix.My.MySettings = Global.TorneTix.My.MySettings.Default

    Private Sub StorePassword(password As String)
        settings.password = password
        settings.Save()
    End Sub

    Private Function Typed(old As String, passkey As String, confirmation As String) As Tuple(Of Type, Action(Of Form))
        Return Upon(Of Set_Passkey)(Sub(dialog)
                                        dialog.TextBox1.Text = old
                                        dialog.TextBox2.Text = passkey
                                        dialog.TextBox3.Text = confirmation
                                        dialog.KryptonButton2.PerformClick()
                                    End Sub)
    End Function

    <Fact>
    Public Sub FirstPasskeyTypedTwiceIsSaved()
        StorePassword("")
        Dim oldBoxEnabled = True
        Dim options = OpenOptions()
        Drive(Sub() options.SettingsButton.PerformClick(),
              Upon(Of Set_Passkey)(Sub(dialog) oldBoxEnabled = dialog.TextBox1.Enabled),
              Typed("", "secret", "secret"),
              Upon(Of passkey_saved)(Sub(notice) notice.OkButton.PerformClick()))
        Assert.False(oldBoxEnabled)
        settings.Reload()
        Assert.Equal("secret", settings.password)
    End Sub

    <Fact>
    Public Sub WrongEntriesShowTheirNoticeAndStoreNothing()
        StorePassword("")
        Dim options = OpenOptions()
        Drive(Sub() options.SettingsButton.PerformClick(),
              Typed("", "", ""),
              Upon(Of set_key)(Sub(notice) notice.KryptonButton1.PerformClick()),
              Typed("", "one", "two"),
              Upon(Of bad_passkey)(Sub(notice) notice.KryptonButton1.PerformClick()),
              Upon(Of Set_Passkey)(Sub(dialog) dialog.KryptonButton1.PerformClick()))
        settings.Reload()
        Assert.Equal("", settings.password)

        StorePassword("old")
        Dim oldBoxEnabled = False
        Drive(Sub() options.SettingsButton.PerformClick(),
              Upon(Of Set_Passkey)(Sub(dialog) oldBoxEnabled = dialog.TextBox1.Enabled),
              Typed("guess", "new", "new"),
              Upon(Of bad_passkey)(Sub(notice) notice.KryptonButton1.PerformClick()),
              Typed("old", "new", "new"),
              Upon(Of passkey_saved)(Sub(notice) notice.OkButton.PerformClick()))
        Assert.True(oldBoxEnabled)
        settings.Reload()
        Assert.Equal("new", settings.password)
    End Sub

    <Fact>
    Public Sub CancelStoresNothing()
        StorePassword("")
        Dim options = OpenOptions()
        Drive(Sub() options.SettingsButton.PerformClick(),
              Upon(Of Set_Passkey)(Sub(dialog)
                                       dialog.TextBox2.Text = "unsaved"
                                       dialog.TextBox3.Text = "unsaved"
                                       dialog.KryptonButton1.PerformClick()
                                   End Sub))
        settings.Reload()
        Assert.Equal("", settings.password)
    End Sub
End Class
