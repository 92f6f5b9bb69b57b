<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.MainTabPage = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.QuoteThemeCombo = New System.Windows.Forms.ComboBox()
        Me.QuoteCheck = New System.Windows.Forms.CheckBox()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StopWatchInSecondLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StopWatchLabel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ShowCountDownCheck = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RestIntervalText = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IntervalText = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BlockScreenButton = New System.Windows.Forms.RadioButton()
        Me.ReminderModeButton = New System.Windows.Forms.RadioButton()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.ReminderTabPage = New System.Windows.Forms.TabPage()
        Me.AboutUsTabPage = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MainNotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MainContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowMainScreenItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainTabControl.SuspendLayout()
        Me.MainTabPage.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.AboutUsTabPage.SuspendLayout()
        Me.MainContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.MainTabPage)
        Me.MainTabControl.Controls.Add(Me.ReminderTabPage)
        Me.MainTabControl.Controls.Add(Me.AboutUsTabPage)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 12)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(343, 497)
        Me.MainTabControl.TabIndex = 0
        '
        'MainTabPage
        '
        Me.MainTabPage.Controls.Add(Me.GroupBox3)
        Me.MainTabPage.Controls.Add(Me.ResetButton)
        Me.MainTabPage.Controls.Add(Me.Label7)
        Me.MainTabPage.Controls.Add(Me.StopWatchInSecondLabel)
        Me.MainTabPage.Controls.Add(Me.Label6)
        Me.MainTabPage.Controls.Add(Me.StopWatchLabel)
        Me.MainTabPage.Controls.Add(Me.Label5)
        Me.MainTabPage.Controls.Add(Me.GroupBox2)
        Me.MainTabPage.Controls.Add(Me.GroupBox1)
        Me.MainTabPage.Controls.Add(Me.ExitButton)
        Me.MainTabPage.Controls.Add(Me.StartButton)
        Me.MainTabPage.Location = New System.Drawing.Point(4, 22)
        Me.MainTabPage.Name = "MainTabPage"
        Me.MainTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.MainTabPage.Size = New System.Drawing.Size(335, 471)
        Me.MainTabPage.TabIndex = 0
        Me.MainTabPage.Text = "Main"
        Me.MainTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.QuoteThemeCombo)
        Me.GroupBox3.Controls.Add(Me.QuoteCheck)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 156)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(312, 73)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Additional Options"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Quote Theme:"
        '
        'QuoteThemeCombo
        '
        Me.QuoteThemeCombo.FormattingEnabled = True
        Me.QuoteThemeCombo.Items.AddRange(New Object() {"Quote of the day", "Quotesite"})
        Me.QuoteThemeCombo.Location = New System.Drawing.Point(83, 37)
        Me.QuoteThemeCombo.Name = "QuoteThemeCombo"
        Me.QuoteThemeCombo.Size = New System.Drawing.Size(222, 21)
        Me.QuoteThemeCombo.TabIndex = 1
        '
        'QuoteCheck
        '
        Me.QuoteCheck.AutoSize = True
        Me.QuoteCheck.Checked = True
        Me.QuoteCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.QuoteCheck.Location = New System.Drawing.Point(7, 20)
        Me.QuoteCheck.Name = "QuoteCheck"
        Me.QuoteCheck.Size = New System.Drawing.Size(298, 17)
        Me.QuoteCheck.TabIndex = 0
        Me.QuoteCheck.Text = "Show Quote of the Day (This require internet connection.)"
        Me.QuoteCheck.UseVisualStyleBackColor = True
        '
        'ResetButton
        '
        Me.ResetButton.Font = New System.Drawing.Font("Comic Sans MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Location = New System.Drawing.Point(178, 235)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(143, 69)
        Me.ResetButton.TabIndex = 14
        Me.ResetButton.Text = "Reset"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(152, 447)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "secs."
        '
        'StopWatchInSecondLabel
        '
        Me.StopWatchInSecondLabel.AutoSize = True
        Me.StopWatchInSecondLabel.Location = New System.Drawing.Point(133, 447)
        Me.StopWatchInSecondLabel.Name = "StopWatchInSecondLabel"
        Me.StopWatchInSecondLabel.Size = New System.Drawing.Size(19, 13)
        Me.StopWatchInSecondLabel.TabIndex = 12
        Me.StopWatchInSecondLabel.Text = "00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(105, 447)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "mins"
        '
        'StopWatchLabel
        '
        Me.StopWatchLabel.AutoSize = True
        Me.StopWatchLabel.Location = New System.Drawing.Point(89, 447)
        Me.StopWatchLabel.Name = "StopWatchLabel"
        Me.StopWatchLabel.Size = New System.Drawing.Size(19, 13)
        Me.StopWatchLabel.TabIndex = 10
        Me.StopWatchLabel.Text = "00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 447)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Been working for "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ShowCountDownCheck)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.RestIntervalText)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.IntervalText)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(312, 83)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Time Setting"
        '
        'ShowCountDownCheck
        '
        Me.ShowCountDownCheck.AutoSize = True
        Me.ShowCountDownCheck.Checked = True
        Me.ShowCountDownCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ShowCountDownCheck.Location = New System.Drawing.Point(158, 24)
        Me.ShowCountDownCheck.Name = "ShowCountDownCheck"
        Me.ShowCountDownCheck.Size = New System.Drawing.Size(115, 17)
        Me.ShowCountDownCheck.TabIndex = 10
        Me.ShowCountDownCheck.Text = "Show Count Down"
        Me.ShowCountDownCheck.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(124, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "mins"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Rest:"
        '
        'RestIntervalText
        '
        Me.RestIntervalText.Location = New System.Drawing.Point(83, 48)
        Me.RestIntervalText.MaxLength = 2
        Me.RestIntervalText.Name = "RestIntervalText"
        Me.RestIntervalText.Size = New System.Drawing.Size(35, 20)
        Me.RestIntervalText.TabIndex = 8
        Me.RestIntervalText.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(124, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "mins"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Time Interval:"
        '
        'IntervalText
        '
        Me.IntervalText.Location = New System.Drawing.Point(83, 22)
        Me.IntervalText.MaxLength = 2
        Me.IntervalText.Name = "IntervalText"
        Me.IntervalText.Size = New System.Drawing.Size(35, 20)
        Me.IntervalText.TabIndex = 4
        Me.IntervalText.Text = "1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BlockScreenButton)
        Me.GroupBox1.Controls.Add(Me.ReminderModeButton)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 53)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mode Selection"
        '
        'BlockScreenButton
        '
        Me.BlockScreenButton.AutoSize = True
        Me.BlockScreenButton.Checked = True
        Me.BlockScreenButton.Location = New System.Drawing.Point(7, 19)
        Me.BlockScreenButton.Name = "BlockScreenButton"
        Me.BlockScreenButton.Size = New System.Drawing.Size(116, 17)
        Me.BlockScreenButton.TabIndex = 2
        Me.BlockScreenButton.TabStop = True
        Me.BlockScreenButton.Text = "Lock Screen Mode"
        Me.BlockScreenButton.UseVisualStyleBackColor = True
        '
        'ReminderModeButton
        '
        Me.ReminderModeButton.AutoSize = True
        Me.ReminderModeButton.Enabled = False
        Me.ReminderModeButton.Location = New System.Drawing.Point(132, 19)
        Me.ReminderModeButton.Name = "ReminderModeButton"
        Me.ReminderModeButton.Size = New System.Drawing.Size(100, 17)
        Me.ReminderModeButton.TabIndex = 3
        Me.ReminderModeButton.Text = "Reminder Mode"
        Me.ReminderModeButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(246, 445)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(75, 23)
        Me.ExitButton.TabIndex = 1
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'StartButton
        '
        Me.StartButton.Font = New System.Drawing.Font("Comic Sans MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Location = New System.Drawing.Point(9, 235)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(143, 69)
        Me.StartButton.TabIndex = 0
        Me.StartButton.Text = "Start"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'ReminderTabPage
        '
        Me.ReminderTabPage.Location = New System.Drawing.Point(4, 22)
        Me.ReminderTabPage.Name = "ReminderTabPage"
        Me.ReminderTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ReminderTabPage.Size = New System.Drawing.Size(335, 471)
        Me.ReminderTabPage.TabIndex = 1
        Me.ReminderTabPage.Text = "Reminder"
        Me.ReminderTabPage.UseVisualStyleBackColor = True
        '
        'AboutUsTabPage
        '
        Me.AboutUsTabPage.Controls.Add(Me.LinkLabel1)
        Me.AboutUsTabPage.Controls.Add(Me.TextBox3)
        Me.AboutUsTabPage.Controls.Add(Me.TextBox2)
        Me.AboutUsTabPage.Controls.Add(Me.TextBox1)
        Me.AboutUsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.AboutUsTabPage.Name = "AboutUsTabPage"
        Me.AboutUsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.AboutUsTabPage.Size = New System.Drawing.Size(335, 471)
        Me.AboutUsTabPage.TabIndex = 2
        Me.AboutUsTabPage.Text = "About Us"
        Me.AboutUsTabPage.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(2, 234)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(279, 20)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://quote.quotesite.example/desktop.php"
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(6, 162)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(323, 69)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = "If you need technical support, please feel free to send us an email to admin@samplesoft" &
    ".example. Or visit this application web site for user manual."
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(6, 79)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(323, 67)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = "If you have any idea or advice about this program, please send us an email : admin" &
    "@samplesoft.example."
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 6)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(323, 68)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "This application develop by Sample Software House. Join venture with website qu" &
    "ote.quotesite.example."
        '
        'MainNotifyIcon
        '
        Me.MainNotifyIcon.ContextMenuStrip = Me.MainContextMenuStrip
        Me.MainNotifyIcon.Icon = CType(resources.GetObject("MainNotifyIcon.Icon"), System.Drawing.Icon)
        Me.MainNotifyIcon.Text = "Have A Rest"
        Me.MainNotifyIcon.Visible = True
        '
        'MainContextMenuStrip
        '
        Me.MainContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowMainScreenItem, Me.ExitItem})
        Me.MainContextMenuStrip.Name = "MainContextMenuStrip"
        Me.MainContextMenuStrip.Size = New System.Drawing.Size(172, 48)
        '
        'ShowMainScreenItem
        '
        Me.ShowMainScreenItem.Name = "ShowMainScreenItem"
        Me.ShowMainScreenItem.Size = New System.Drawing.Size(171, 22)
        Me.ShowMainScreenItem.Text = "Show Main Screen"
        '
        'ExitItem
        '
        Me.ExitItem.Name = "ExitItem"
        Me.ExitItem.Size = New System.Drawing.Size(171, 22)
        Me.ExitItem.Text = "Exit"
        '
        'WorkTimer
        '
        Me.WorkTimer.Interval = 1000
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 521)
        Me.Controls.Add(Me.MainTabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(100, 100)
        Me.Name = "SettingsForm"
        Me.Text = "Have A Break"
        Me.MainTabControl.ResumeLayout(False)
        Me.MainTabPage.ResumeLayout(False)
        Me.MainTabPage.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.AboutUsTabPage.ResumeLayout(False)
        Me.AboutUsTabPage.PerformLayout()
        Me.MainContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents MainTabPage As System.Windows.Forms.TabPage
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents ReminderTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents MainNotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents MainContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExitItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMainScreenItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlockScreenButton As System.Windows.Forms.RadioButton
    Friend WithEvents ReminderModeButton As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IntervalText As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RestIntervalText As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WorkTimer As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StopWatchLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StopWatchInSecondLabel As System.Windows.Forms.Label
    Friend WithEvents ShowCountDownCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents QuoteCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents QuoteThemeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AboutUsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

End Class
