Partial Class frmAskWebServiceProxy
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents chkProxyBypass As System.Windows.Forms.CheckBox
    Friend WithEvents chkProxyAuth As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblUsername As System.Windows.Forms.Label
    Friend WithEvents rbnProxySettings As System.Windows.Forms.RadioButton
    Friend WithEvents rbnProxyDefault As System.Windows.Forms.RadioButton
    Friend WithEvents lblDomain As System.Windows.Forms.Label
    Friend WithEvents txtDomain As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAskWebServiceProxy))
        Me.chkProxyBypass = New System.Windows.Forms.CheckBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.lblUsername = New System.Windows.Forms.Label()
        Me.txtUsername = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.chkProxyAuth = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblDomain = New System.Windows.Forms.Label()
        Me.txtDomain = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbnProxySettings = New System.Windows.Forms.RadioButton()
        Me.rbnProxyDefault = New System.Windows.Forms.RadioButton()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkProxyBypass
        '
        Me.chkProxyBypass.Checked = True
        Me.chkProxyBypass.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkProxyBypass.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkProxyBypass.Location = New System.Drawing.Point(4, 4)
        Me.chkProxyBypass.Name = "chkProxyBypass"
        Me.chkProxyBypass.Size = New System.Drawing.Size(400, 20)
        Me.chkProxyBypass.TabIndex = 0
        Me.chkProxyBypass.Text = "Använd inte en proxy server för HTTP anslutningar mot webtjänsterna"
        '
        'txtPort
        '
        Me.txtPort.Enabled = False
        Me.txtPort.Location = New System.Drawing.Point(316, 20)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(48, 20)
        Me.txtPort.TabIndex = 4
        Me.txtPort.Text = "80"
        '
        'txtServer
        '
        Me.txtServer.Enabled = False
        Me.txtServer.Location = New System.Drawing.Point(128, 20)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.TabIndex = 2
        Me.txtServer.Text = "proxy.example"
        '
        'lblServer
        '
        Me.lblServer.Enabled = False
        Me.lblServer.Location = New System.Drawing.Point(60, 24)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(56, 16)
        Me.lblServer.TabIndex = 1
        Me.lblServer.Text = "Server:"
        '
        'lblPort
        '
        Me.lblPort.Enabled = False
        Me.lblPort.Location = New System.Drawing.Point(276, 24)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(36, 16)
        Me.lblPort.TabIndex = 3
        Me.lblPort.Text = "Port:"
        '
        'lblUsername
        '
        Me.lblUsername.Enabled = False
        Me.lblUsername.Location = New System.Drawing.Point(16, 20)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(124, 16)
        Me.lblUsername.TabIndex = 0
        Me.lblUsername.Text = "Användarnamn:"
        '
        'txtUsername
        '
        Me.txtUsername.Enabled = False
        Me.txtUsername.Location = New System.Drawing.Point(148, 16)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(156, 20)
        Me.txtUsername.TabIndex = 1
        Me.txtUsername.Text = "Test"
        '
        'txtPassword
        '
        Me.txtPassword.Enabled = False
        Me.txtPassword.Location = New System.Drawing.Point(148, 40)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(156, 20)
        Me.txtPassword.TabIndex = 3
        Me.txtPassword.Text = "<password>"
        '
        'lblPassword
        '
        Me.lblPassword.Enabled = False
        Me.lblPassword.Location = New System.Drawing.Point(16, 44)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(124, 16)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Lösenord:"
        '
        'chkProxyAuth
        '
        Me.chkProxyAuth.Enabled = False
        Me.chkProxyAuth.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkProxyAuth.Location = New System.Drawing.Point(60, 72)
        Me.chkProxyAuth.Name = "chkProxyAuth"
        Me.chkProxyAuth.Size = New System.Drawing.Size(188, 16)
        Me.chkProxyAuth.TabIndex = 6
        Me.chkProxyAuth.Text = "Authentisering"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDomain)
        Me.GroupBox1.Controls.Add(Me.txtDomain)
        Me.GroupBox1.Controls.Add(Me.lblPassword)
        Me.GroupBox1.Controls.Add(Me.lblUsername)
        Me.GroupBox1.Controls.Add(Me.txtUsername)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(60, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 92)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'lblDomain
        '
        Me.lblDomain.Enabled = False
        Me.lblDomain.Location = New System.Drawing.Point(16, 68)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(124, 16)
        Me.lblDomain.TabIndex = 4
        Me.lblDomain.Text = "Domän:"
        '
        'txtDomain
        '
        Me.txtDomain.Enabled = False
        Me.txtDomain.Location = New System.Drawing.Point(148, 64)
        Me.txtDomain.Name = "txtDomain"
        Me.txtDomain.Size = New System.Drawing.Size(156, 20)
        Me.txtDomain.TabIndex = 5
        Me.txtDomain.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtServer)
        Me.GroupBox2.Controls.Add(Me.lblServer)
        Me.GroupBox2.Controls.Add(Me.lblPort)
        Me.GroupBox2.Controls.Add(Me.txtPort)
        Me.GroupBox2.Controls.Add(Me.chkProxyAuth)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(20, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(380, 188)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        '
        'rbnProxySettings
        '
        Me.rbnProxySettings.Enabled = False
        Me.rbnProxySettings.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbnProxySettings.Location = New System.Drawing.Point(20, 52)
        Me.rbnProxySettings.Name = "rbnProxySettings"
        Me.rbnProxySettings.Size = New System.Drawing.Size(380, 20)
        Me.rbnProxySettings.TabIndex = 2
        Me.rbnProxySettings.Text = "Egna inställningar"
        '
        'rbnProxyDefault
        '
        Me.rbnProxyDefault.Checked = True
        Me.rbnProxyDefault.Enabled = False
        Me.rbnProxyDefault.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rbnProxyDefault.Location = New System.Drawing.Point(20, 32)
        Me.rbnProxyDefault.Name = "rbnProxyDefault"
        Me.rbnProxyDefault.Size = New System.Drawing.Size(380, 20)
        Me.rbnProxyDefault.TabIndex = 1
        Me.rbnProxyDefault.TabStop = True
        Me.rbnProxyDefault.Text = "Använd systeminställningar (Internet Alternativ)"
        '
        'btnOk
        '
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOk.Location = New System.Drawing.Point(324, 276)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "OK"
        '
        'frmAskWebServiceProxy
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(410, 312)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.rbnProxyDefault)
        Me.Controls.Add(Me.rbnProxySettings)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.chkProxyBypass)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAskWebServiceProxy"
        Me.Text = "Inställningar för HTTP proxy server anslutningar"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
