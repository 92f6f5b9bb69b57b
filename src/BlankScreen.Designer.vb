<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BlankScreen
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
        Me.CountDownLabel = New System.Windows.Forms.Label()
        Me.QuoteLabel = New System.Windows.Forms.Label()
        Me.RestTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'CountDownLabel
        '
        Me.CountDownLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CountDownLabel.Font = New System.Drawing.Font("Comic Sans MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountDownLabel.ForeColor = System.Drawing.Color.White
        Me.CountDownLabel.Location = New System.Drawing.Point(0, 0)
        Me.CountDownLabel.Name = "CountDownLabel"
        Me.CountDownLabel.Size = New System.Drawing.Size(800, 120)
        Me.CountDownLabel.TabIndex = 0
        Me.CountDownLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QuoteLabel
        '
        Me.QuoteLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QuoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuoteLabel.ForeColor = System.Drawing.Color.White
        Me.QuoteLabel.Location = New System.Drawing.Point(0, 120)
        Me.QuoteLabel.Name = "QuoteLabel"
        Me.QuoteLabel.Size = New System.Drawing.Size(800, 480)
        Me.QuoteLabel.TabIndex = 1
        Me.QuoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RestTimer
        '
        Me.RestTimer.Interval = 1000
        '
        'BlankScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.QuoteLabel)
        Me.Controls.Add(Me.CountDownLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BlankScreen"
        Me.ShowInTaskbar = False
        Me.Text = "Have A Break"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CountDownLabel As System.Windows.Forms.Label
    Friend WithEvents QuoteLabel As System.Windows.Forms.Label
    Friend WithEvents RestTimer As System.Windows.Forms.Timer

End Class
