''' <summary>
''' Settings window that saves the user's break-reminder choices to My.Settings and runs a work
''' stopwatch on WorkTimer. Controls and settings are copied both ways by SaveSettings and
''' LoadSettings, and most window actions save before they hide or exit. GlobalVariable.ExitClick
''' decides whether closing really exits or only hides the form to the notify icon, and
''' GlobalVariable.StopWatchCount holds the elapsed tick count shared by the timer and the reset
''' button.
''' </summary>
Public Class SettingsForm

    ''' <summary>
    ''' Mode is stored as the text "1" or "2". If neither radio button is checked, the previous Mode
    ''' is kept. The text boxes are saved as raw text.
    ''' </summary>
    Sub SaveSettings()
        If (BlockScreenButton.Checked() = True) Then
            My.Settings.Mode = "1"
        ElseIf (ReminderModeButton.Checked() = True) Then
            My.Settings.Mode = "2"
        End If

        My.Settings.IntervalValue = IntervalText.Text
        My.Settings.RestInterval = RestIntervalText.Text
        My.Settings.ShowCountDown = ShowCountDownCheck.Checked

        My.Settings.QuoteCheck = QuoteCheck.Checked
        My.Settings.QuoteTheme = QuoteThemeCombo.Text

        My.Settings.Save()

    End Sub

    Sub LoadSettings()
        ' Mode is saved as a string but matched here against the numbers 1 and 2. Any other value
        ' leaves both radio buttons as they are.
        Select Case My.Settings.Mode
            Case 1
                BlockScreenButton.Checked = True
            Case 2
                ReminderModeButton.Checked = True
        End Select

        IntervalText.Text = My.Settings.IntervalValue
        RestIntervalText.Text = My.Settings.RestInterval
        ShowCountDownCheck.Checked = My.Settings.ShowCountDown
        QuoteCheck.Checked = My.Settings.QuoteCheck
        QuoteThemeCombo.Text = My.Settings.QuoteTheme

    End Sub

    ''' <summary>
    ''' The form is hidden as well as minimized. Only the notify icon's double-click or
    ''' ShowMainScreenItem brings it back.
    ''' </summary>
    Public Sub MinimizeMainForm()
        Call SaveSettings()
        Me.WindowState = FormWindowState.Minimized
        Me.Visible = False
    End Sub

    Public Sub RestoreMainForm()
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub SettingsForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Call SaveSettings()

        ' A close is cancelled and turned into a hide unless an exit path set ExitClick first, so
        ' the close box only sends the form to the tray.
        If (GlobalVariable.ExitClick) = False Then
            Call MinimizeMainForm()
            e.Cancel = True
        End If
    End Sub

    Private Sub SettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LoadSettings()
        ' The flag is cleared so that a close after load hides the form rather than exiting.
        GlobalVariable.ExitClick = False
        GlobalVariable.StopWatchCount = 0

        Dim Path As String
        Dim myXml As Xml.XmlDocument
        Dim myLanguage As Xml.XmlNodeList

        Dim myControls As Control
        Path = ".\MainTab.xml"
        myXml = New Xml.XmlDocument
        ' Setting XmlResolver to Nothing stops external resources from being fetched while
        ' loading. The path is resolved against the current working directory.
        myXml.XmlResolver = Nothing
        myXml.Load(Path)
        myLanguage = myXml.GetElementsByTagName("zh_TW")

        myControls = Me
        ' GetNextControl walks the controls in tab order until it returns Nothing.
        Do
            myControls = GetNextControl(myControls, True)

            If myControls Is Nothing Then
                Exit Do
            End If
        Loop
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Call SaveSettings()
        ' ExitClick must be True before Application.Exit, or FormClosing would cancel the exit.
        GlobalVariable.ExitClick = True
        Application.Exit()

    End Sub

    Private Sub MainNotifyIcon_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles MainNotifyIcon.MouseDoubleClick
        Call RestoreMainForm()
    End Sub

    Private Sub ExitItem_Click(sender As Object, e As EventArgs) Handles ExitItem.Click
        ' This handler does not save directly, but FormClosing, raised during Application.Exit,
        ' still calls SaveSettings.
        GlobalVariable.ExitClick = True
        Application.Exit()
    End Sub

    Private Sub SettingsForm_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        If (WindowState = FormWindowState.Minimized) Then
            Call MinimizeMainForm()
        End If
    End Sub

    Private Sub ShowMainScreenItem_Click(sender As Object, e As EventArgs) Handles ShowMainScreenItem.Click
        Call RestoreMainForm()
    End Sub

    Private Sub WorkTimer_Tick(sender As Object, e As EventArgs) Handles WorkTimer.Tick

        ' Each tick counts as one second, because the limit is the interval in minutes times 60.
        ' For example, with an interval of "25" the limit is 1500 ticks, and at 1499 ticks the
        ' minute label shows Int(1499/60) = 24.
        GlobalVariable.StopWatchCount = GlobalVariable.StopWatchCount + 1
        StopWatchInSecondLabel.Text = GlobalVariable.StopWatchCount
        StopWatchLabel.Text = Int(GlobalVariable.StopWatchCount / 60)

        If (GlobalVariable.StopWatchCount >= (CDbl(IntervalText.Text) * 60)) Then
            GlobalVariable.StopWatchCount = 0
            StopWatchLabel.Text = 0
            ' Block mode stops the timer and shows BlankScreen. Counting resumes only when
            ' WorkTimer is enabled again, as StartButton does.
            If (BlockScreenButton.Checked = True) Then
                WorkTimer.Enabled = False
                BlankScreen.Visible = True
            ElseIf (ReminderModeButton.Checked = True) Then

            End If
        End If

    End Sub

    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click

        Call SaveSettings()
        WorkTimer.Enabled = True

        Call MinimizeMainForm()
    End Sub

    Private Sub ResetButton_Click(sender As Object, e As EventArgs) Handles ResetButton.Click
        ' Only the count is reset here. The labels catch up on the next tick.
        GlobalVariable.StopWatchCount = 0
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://quote.quotesite.example/desktop.php")
    End Sub

End Class
