Imports Have_A_Break.My

''' <summary>
''' The Lock Screen Mode break, through SettingsForm's work timer and BlankScreen's default instance,
''' on intervals of 0.05 minutes (three seconds). The quote site is the stand-in that the test
''' command starts, reached through http_proxy.
''' </summary>
Public Class BlankScreenTests

    ''' <summary>
    ''' Mode "1" is saved before the window is shown, so its load picks Lock Screen Mode. Intervals
    ''' of 0.05 minutes come to 3 seconds each of work and rest once multiplied by 60, and
    ''' StartButton hides the window and enables WorkTimer.
    ''' </summary>
    Private Shared Function StartWork(ShowCountDown As Boolean, QuoteCheck As Boolean, QuoteTheme As String) As Have_A_Break.SettingsForm
        MySettings.Default.Mode = "1"
        Dim Form = SettingsFormTests.ShowSettingsForm()
        Form.IntervalText.Text = "0.05"
        Form.RestIntervalText.Text = "0.05"
        Form.ShowCountDownCheck.Checked = ShowCountDown
        Form.QuoteCheck.Checked = QuoteCheck
        Form.QuoteThemeCombo.Text = QuoteTheme
        Form.StartButton.PerformClick()
        Return Form
    End Function

    <Fact>
    Public Sub BreakCoversTheScreenWithCountDownAndQuoteThenWorkStartsAgainFromZero()
        Dim Form = StartWork(True, True, "Quote of the day")
        Dim Blank = MyProject.Forms.BlankScreen

        Assert.True(SettingsFormTests.PumpUntil(Function() Blank.Visible))
        Assert.False(Form.WorkTimer.Enabled)
        Assert.True(Blank.TopMost)
        Assert.True(Blank.CountDownLabel.Visible)
        Assert.True(Blank.QuoteLabel.Visible)
        ' The same theme is fetched again here, and the site picks by day of year. So the text
        ' matches the label's as long as both fetches fall on the same day.
        Dim Served = New Net.WebClient().DownloadString("http://quote.quotesite.example/desktop.php?theme=Quote%20of%20the%20day")
        Assert.NotEmpty(Served)
        Assert.Equal(Served, Blank.QuoteLabel.Text)
        Assert.True(SettingsFormTests.PumpUntil(Function() Have_A_Break.GlobalVariable.TimerCount = 1))
        ' RestInterval 0.05 times 60 is 3. After one tick RestLeft is 3 - 1 = 2, Int(2 / 60) is 0
        ' and 2 Mod 60 is 2, which gives this text.
        Assert.Equal("0 mins 2 secs", Blank.CountDownLabel.Text)

        ' When TimerCount reaches 3, RestTimer_Tick stops itself, hides the window, sets
        ' TimerCount to 0 and enables WorkTimer again.
        Assert.True(SettingsFormTests.PumpUntil(Function() Not Blank.Visible))
        Assert.True(Form.WorkTimer.Enabled)
        Assert.Equal(0, Have_A_Break.GlobalVariable.StopWatchCount)
        Assert.Equal(0, Have_A_Break.GlobalVariable.TimerCount)
    End Sub

    <Fact>
    Public Sub BreakWithCountDownAndQuoteOffShowsNeither()
        StartWork(False, False, "Quote of the day")
        Dim Blank = MyProject.Forms.BlankScreen

        Assert.True(SettingsFormTests.PumpUntil(Function() Blank.Visible))
        Assert.False(Blank.CountDownLabel.Visible)
        Assert.False(Blank.QuoteLabel.Visible)
        ' VisibleChanged empties QuoteLabel before testing QuoteCheck, so with quotes off no
        ' earlier text remains.
        Assert.Equal("", Blank.QuoteLabel.Text)
    End Sub

    <Fact>
    Public Sub BreakRunsAndEndsWithNoQuoteWhereTheSiteDoesNotKnowTheTheme()
        Dim Form = StartWork(True, True, "No such theme")
        Dim Blank = MyProject.Forms.BlankScreen

        Assert.True(SettingsFormTests.PumpUntil(Function() Blank.Visible))
        ' The site answers 404 for an unknown theme, which WebClient raises as a WebException. The
        ' handler swallows it and the label keeps its emptied text, yet RestTimer still starts, so
        ' the break ends as usual.
        Assert.Equal("", Blank.QuoteLabel.Text)
        Assert.True(SettingsFormTests.PumpUntil(Function() Not Blank.Visible))
        Assert.True(Form.WorkTimer.Enabled)
    End Sub

End Class
