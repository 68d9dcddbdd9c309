<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                Try
                    components.Dispose()
                Catch ex As Exception
                End Try
            End If
        End If
        Try
            MyBase.Dispose(disposing)
        Catch ex As Exception
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblAppName As System.Windows.Forms.Label
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents lblProgram As System.Windows.Forms.Label

    Friend WithEvents logotype As System.Windows.Forms.PictureBox


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.lblAppName = New System.Windows.Forms.Label()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.lblProgram = New System.Windows.Forms.Label()
        Me.logotype = New System.Windows.Forms.PictureBox()
        CType(Me.logotype, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAppName
        '
        Me.lblAppName.BackColor = System.Drawing.Color.Transparent
        Me.lblAppName.Font = New System.Drawing.Font("Lato Light", 24.0!)
        Me.lblAppName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.lblAppName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAppName.Location = New System.Drawing.Point(161, 120)
        Me.lblAppName.Name = "lblAppName"
        Me.lblAppName.Size = New System.Drawing.Size(382, 46)
        Me.lblAppName.TabIndex = 3
        Me.lblAppName.Text = "Text"
        Me.lblAppName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProgress
        '
        Me.lblProgress.BackColor = System.Drawing.Color.Transparent
        Me.lblProgress.Font = New System.Drawing.Font("Lato", 8.0!)
        Me.lblProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(165, 160)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(350, 67)
        Me.lblProgress.TabIndex = 4
        Me.lblProgress.Text = "Text"
        '
        'lblProgram
        '
        Me.lblProgram.BackColor = System.Drawing.Color.Transparent
        Me.lblProgram.Font = New System.Drawing.Font("Lato", 8.0!)
        Me.lblProgram.ForeColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.lblProgram.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgram.Location = New System.Drawing.Point(2, 324)
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Size = New System.Drawing.Size(200, 25)
        Me.lblProgram.TabIndex = 5
        Me.lblProgram.Text = "Text"
        Me.lblProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'logotype
        '
        Me.logotype.BackColor = System.Drawing.Color.Transparent
        Me.logotype.Image = CType(resources.GetObject("logotype.Image"), System.Drawing.Image)
        Me.logotype.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.logotype.Location = New System.Drawing.Point(17, 17)
        Me.logotype.Name = "logotype"
        Me.logotype.Size = New System.Drawing.Size(155, 23)
        Me.logotype.TabIndex = 6
        Me.logotype.TabStop = False
        '
        'frmSplash
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(543, 347)
        Me.Controls.Add(Me.logotype)
        Me.Controls.Add(Me.lblProgram)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.lblAppName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.logotype, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
