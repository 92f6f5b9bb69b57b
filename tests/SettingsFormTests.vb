Imports Have_A_Break.My

''' <summary>
''' The jobs of the settings window, through its My.Forms default instance and My.Settings as the
''' program joins them.
''' </summary>
Public Class SettingsFormTests

    ''' <summary>A fresh default instance, shown as the program shows it, on the saved settings.</summary>
    Friend Shared Function ShowSettingsForm() As Have_A_Break.SettingsForm
        ' Setting a My.Forms default instance to Nothing makes the next access build a new form.
        ' Each test therefore gets a fresh window loaded from the saved settings, with no break
        ' window left from another test.
        MyProject.Forms.BlankScreen = Nothing
        MyProject.Forms.SettingsForm = Nothing
        Dim Form = MyProject.Forms.SettingsForm
        Form.Show()
        ' Pumping once lets the handlers queued by Show run before the test reads the controls.
        Application.DoEvents()
        Return Form
    End Function

    ''' <summary>Pumps the window messages, so that the timers tick, until Done or 15 seconds.</summary>
    Friend Shared Function PumpUntil(Done As Func(Of Boolean)) As Boolean
        Dim Deadline = Date.Now.AddSeconds(15)
        ' The forms' timers tick only through this thread's message pump, so the loop pumps and
        ' sleeps 20 ms between checks rather than blocking.
        Do Until Done() OrElse Date.Now > Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' Done is asked once more so a condition met at the deadline still counts. False means
        ' time ran out, and callers assert on it.
        Return Done()
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithSavedSettingsAndTrayIcon()
        ' The theme is saved before the form loads, so the combo shows the saved value.
        MySettings.Default.QuoteTheme = "Quotesite"
        Dim Form = ShowSettingsForm()

        Assert.Equal("Have A Break", Form.Text)
        Assert.Equal({"Main", "Reminder", "About Us"}, Form.MainTabControl.TabPages.Cast(Of TabPage).Select(Function(Page) Page.Text))
        Assert.Equal("Quotesite", Form.QuoteThemeCombo.Text)
        Assert.True(Form.MainNotifyIcon.Visible)
        Assert.NotNull(Form.MainNotifyIcon.Icon)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedOnCloseAndBackAtTheNextStart()
        Dim Form = ShowSettingsForm()
        Form.BlockScreenButton.Checked = True
        Form.IntervalText.Text = "25"
        Form.RestIntervalText.Text = "7"
        Form.ShowCountDownCheck.Checked = False
        Form.QuoteCheck.Checked = False
        Form.QuoteThemeCombo.Text = "Quotesite"
        Form.Close()

        ' Reload reads the stored values back, so the checks below rest on what Close saved, not
        ' on memory.
        MySettings.Default.Reload()
        Form = ShowSettingsForm()
        Assert.Equal("25", Form.IntervalText.Text)
        Assert.Equal("7", Form.RestIntervalText.Text)
        Assert.False(Form.ShowCountDownCheck.Checked)
        Assert.False(Form.QuoteCheck.Checked)
        Assert.Equal("Quotesite", Form.QuoteThemeCombo.Text)
        ' With BlockScreenButton checked, the saved mode is "1".
        Assert.Equal("1", MySettings.Default.Mode)
    End Sub

    <Fact>
    Public Sub SavedModeChoosesTheModeButtonOnLoad()
        MySettings.Default.Mode = "2"
        Assert.True(ShowSettingsForm().ReminderModeButton.Checked)

        ' Neither "1" nor "2": the designer's Lock Screen Mode stays.
        MySettings.Default.Mode = "3"
        Dim Form = ShowSettingsForm()
        Assert.True(Form.BlockScreenButton.Checked)
        Assert.False(Form.ReminderModeButton.Checked)
    End Sub

    <Fact>
    Public Sub StartButtonHidesToTrayAndCountsWorkingTime()
        Dim Form = ShowSettingsForm()
        Form.StartButton.PerformClick()

        Assert.False(Form.Visible)
        Assert.True(Form.WorkTimer.Enabled)
        Assert.True(PumpUntil(Function() Have_A_Break.GlobalVariable.StopWatchCount >= 2))
        Assert.Equal(CStr(Have_A_Break.GlobalVariable.StopWatchCount), Form.StopWatchInSecondLabel.Text)
        Assert.Equal("0", Form.StopWatchLabel.Text)
    End Sub

    <Fact>
    Public Sub ResetButtonSetsTheWorkingTimeBackToZero()
        Dim Form = ShowSettingsForm()
        ' The timer is enabled directly instead of through StartButton, so the window stays shown
        ' and ResetButton can be clicked.
        Form.WorkTimer.Enabled = True
        Assert.True(PumpUntil(Function() Have_A_Break.GlobalVariable.StopWatchCount >= 2))

        Form.ResetButton.PerformClick()
        Assert.Equal(0, Have_A_Break.GlobalVariable.StopWatchCount)
    End Sub

    <Fact>
    Public Sub TrayMenuShowMainScreenBringsTheWindowBack()
        Dim Form = ShowSettingsForm()
        ' The window is first hidden to the tray, so that the menu item has a window to bring
        ' back.
        Form.MinimizeMainForm()

        Form.ShowMainScreenItem.PerformClick()
        Assert.True(Form.Visible)
        Assert.Equal(FormWindowState.Normal, Form.WindowState)
    End Sub

    <Fact>
    Public Sub CloseBoxAndMinimizeHideToTrayAndSaveSettings()
        Dim Form = ShowSettingsForm()
        Form.IntervalText.Text = "31"
        Form.Close()
        ' The close box only hides the window, so the same form can be restored below.
        Assert.False(Form.IsDisposed)
        Assert.False(Form.Visible)
        MySettings.Default.Reload()
        Assert.Equal("31", MySettings.Default.IntervalValue)

        Form.RestoreMainForm()
        Form.IntervalText.Text = "32"
        Form.WindowState = FormWindowState.Minimized
        ' Hiding after a minimize takes pumped messages, hence the wait.
        Assert.True(PumpUntil(Function() Not Form.Visible))
        MySettings.Default.Reload()
        Assert.Equal("32", MySettings.Default.IntervalValue)
    End Sub

    <Fact>
    Public Sub ExitButtonSavesSettingsAndQuits()
        Dim Form = ShowSettingsForm()
        Form.IntervalText.Text = "44"
        Form.ExitButton.PerformClick()

        ' Unlike the close box, ExitButton disposes the window.
        Assert.True(Form.IsDisposed)
        MySettings.Default.Reload()
        Assert.Equal("44", MySettings.Default.IntervalValue)
    End Sub

End Class
