<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Progress
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents ProgressLabel As System.Windows.Forms.Label
    Public WithEvents CopyrightLabel As System.Windows.Forms.Label
    Public WithEvents TrademarkLabel As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.CopyrightLabel = New System.Windows.Forms.Label()
        Me.TrademarkLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ProgressLabel
        '
        Me.ProgressLabel.BackColor = System.Drawing.Color.Transparent
        Me.ProgressLabel.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.ProgressLabel.ForeColor = System.Drawing.Color.Black
        Me.ProgressLabel.Location = New System.Drawing.Point(0, 0)
        Me.ProgressLabel.Name = "ProgressLabel"
        Me.ProgressLabel.Size = New System.Drawing.Size(398, 49)
        Me.ProgressLabel.TabIndex = 1
        Me.ProgressLabel.Text = "jaskjaskaksj aksjakskaksjkas aksjkajksjkakjsa akjskasjkasjkasj aksjaksjkajs kajsk" & _
    "ajs"
        Me.ProgressLabel.Visible = False
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.BackColor = System.Drawing.Color.Transparent
        Me.CopyrightLabel.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.CopyrightLabel.ForeColor = System.Drawing.Color.Black
        Me.CopyrightLabel.Location = New System.Drawing.Point(256, 0)
        Me.CopyrightLabel.Name = "CopyrightLabel"
        Me.CopyrightLabel.Size = New System.Drawing.Size(210, 14)
        Me.CopyrightLabel.TabIndex = 4
        Me.CopyrightLabel.Visible = False
        '
        'TrademarkLabel
        '
        Me.TrademarkLabel.BackColor = System.Drawing.Color.Transparent
        Me.TrademarkLabel.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.TrademarkLabel.ForeColor = System.Drawing.Color.Black
        Me.TrademarkLabel.Location = New System.Drawing.Point(256, 14)
        Me.TrademarkLabel.Name = "TrademarkLabel"
        Me.TrademarkLabel.Size = New System.Drawing.Size(210, 14)
        Me.TrademarkLabel.TabIndex = 5
        Me.TrademarkLabel.Visible = False
        '
        'Progress
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(403, 53)
        Me.Controls.Add(Me.TrademarkLabel)
        Me.Controls.Add(Me.CopyrightLabel)
        Me.Controls.Add(Me.ProgressLabel)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Progress"
        Me.Opacity = 0.5R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Progress"
        Me.ResumeLayout(False)

End Sub
End Class
