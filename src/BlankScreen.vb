Public Class BlankScreen

    ''' <summary>
    ''' Each time the break window is shown, the rest count starts from zero and the count-down and
    ''' the quote show as the settings ask.
    ''' </summary>
    Private Sub BlankScreen_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If (Visible = False) Then
            Exit Sub
        End If

        GlobalVariable.TimerCount = 0
        Call ShowRestLeft()
        CountDownLabel.Visible = My.Settings.ShowCountDown

        QuoteLabel.Text = ""
        QuoteLabel.Visible = My.Settings.QuoteCheck
        If (My.Settings.QuoteCheck = True) Then
            Try
                QuoteLabel.Text = New Net.WebClient().DownloadString("http://quote.quotesite.example/desktop.php?theme=" & Uri.EscapeDataString(My.Settings.QuoteTheme))
            Catch ex As Net.WebException
                ' The site cannot be reached: the break goes on with no quote.
            End Try
        End If

        RestTimer.Enabled = True
    End Sub

    Sub ShowRestLeft()
        Dim RestLeft As Integer
        RestLeft = CDbl(My.Settings.RestInterval) * 60 - GlobalVariable.TimerCount
        CountDownLabel.Text = Int(RestLeft / 60) & " mins " & (RestLeft Mod 60) & " secs"
    End Sub

    Private Sub RestTimer_Tick(sender As Object, e As EventArgs) Handles RestTimer.Tick
        GlobalVariable.TimerCount = GlobalVariable.TimerCount + 1
        Call ShowRestLeft()

        ' Ticks are one second apart, as WorkTimer's, so a rest of "5" ends at 300.
        If (GlobalVariable.TimerCount >= (CDbl(My.Settings.RestInterval) * 60)) Then
            RestTimer.Enabled = False
            GlobalVariable.TimerCount = 0
            Me.Visible = False
            SettingsForm.WorkTimer.Enabled = True
        End If
    End Sub

End Class
