Imports System.Drawing
Imports Xunit

Public Class OptionsTests

    <Fact>
    Public Sub PaletteRadiosRestyleEveryOpenKryptonForm()
        Dim options = OpenOptions()
        Dim other As New bad_passkey()
        other.Show()
        Dim colours As New HashSet(Of Color)
        For Each radio In {options.BlueRadio, options.SilverRadio, options.BlackRadio}
            radio.PerformClick()
            Assert.True(radio.Checked)
            Assert.Equal(options.MainPanel.BackColor, other.KryptonPanel1.BackColor)
            colours.Add(options.MainPanel.BackColor)
        Next
        Assert.Equal(3, colours.Count)
    End Sub

    <Fact>
    Public Sub OkSavesTheCheckedChoicesAndKeepsThoseOfAnEmptyGroup()
        Dim settings = Global.TorneTix.My.MySettings.Default
        Dim options = OpenOptions()
        options.SilverRadio.PerformClick()
        options.UnlockRadio1.PerformClick()
        options.OkButton.PerformClick()
        Assert.False(options.Visible)
        settings.Reload()
        Assert.Equal({"project", "witherr"}, {settings.theme, settings.unlock})

        options = OpenOptions()
        options.BlackRadio.PerformClick()
        options.UnlockRadio2.PerformClick()
        options.OkButton.PerformClick()
        settings.Reload()
        Assert.Equal({"office2010", "noerr"}, {settings.theme, settings.unlock})

        OpenOptions().OkButton.PerformClick()
        settings.Reload()
        Assert.Equal({"office2010", "noerr"}, {settings.theme, settings.unlock})
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramAndItsVersion()
        Dim title As String = Nothing, text As String = Nothing, shown As Size, needed As Size
        Dim options = OpenOptions()
        Drive(Sub() options.AboutButton.PerformClick(),
              Upon(Of About)(Sub(about)
                                 title = about.Text
                                 text = about.KryptonLabel1.Text
                                 shown = about.KryptonLabel1.Size
                                 needed = about.KryptonLabel1.PreferredSize
                                 about.KryptonButton1.PerformClick()
                             End Sub))
        Assert.Equal("About TorneTix", title)
        Assert.Equal("TorneTix version " & GetType(About).Assembly.GetName().Version.ToString() &
                     ". Copyright © Example Studio " & Date.Today.Year & ".", text)
        Assert.True(shown.Width >= needed.Width AndAlso shown.Height >= needed.Height, "the label is cut: " & shown.ToString())
    End Sub
End Class
