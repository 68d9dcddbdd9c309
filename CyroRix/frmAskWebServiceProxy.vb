' A Windows Forms dialog for choosing how web-service calls reach the network: no proxy, the
' system proxy, or an explicit server and port with optional credentials. The constructor reads
' two flags from the application settings and the stored proxy choices into private fields. The
' Load event copies those fields into the controls, and the OK button copies them back and
' persists them, with the username and password encrypted. The Proxy property turns the current
' fields into an IWebProxy. On both reading and saving, the bypass flag overrides the
' explicit-settings and authentication flags.
Imports System.Net
Imports System.Web
Imports System.Configuration

Public Class frmAskWebServiceProxy

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'Read the settings
        getSettings()

    End Sub

    ' Properties
#Region "Class properties"
    ''' <summary>
    ''' Starts as True, so if reading the store fails before this field is assigned, Proxy returns
    ''' Nothing.
    ''' </summary>
    Private m_bolProxyBypass As Boolean = True
    Private m_bolProxySettings As Boolean = False
    Private m_bolProxyAuthenticate As Boolean = False
    Private m_strProxyServer As String
    Private m_strProxyPort As String
    Private m_strProxyUsername As String
    Private m_strProxyPassword As String
    Private m_strProxyDomain As String
    ' Setting if we should show the proxy settings or just use
    ' The default settings (in the Internet Options panel)
    Private ShowProxySettings As Boolean = False
    ' Setting if we should only run Application in OFFILNE mode
    Private RunOffline As Boolean = False


#Region "Get properties"

    ''' <summary>
    ''' Reports the ShowProxySettings flag read from the application settings in getSettings.
    ''' </summary>
    Public ReadOnly Property ShowProxyDialog() As Boolean
        Get
            If ShowProxySettings = True Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' The proxy is rebuilt from the fields on every read. Bypass gives Nothing. Explicit settings
    ''' give a new WebProxy. Any other combination keeps the system proxy.
    ''' </summary>
    Public ReadOnly Property Proxy() As System.Net.IWebProxy
        Get

            Dim proxyReturn As System.Net.IWebProxy
            Dim cacheCredentials As New System.Net.CredentialCache
            Dim proxyPortNumber As Integer

            ' Use default proxy defined in Internet Options
            proxyReturn = System.Net.WebRequest.GetSystemWebProxy()

            If m_bolProxyBypass Then
                ' Don't use a valid proxy
                proxyReturn = Nothing
            ElseIf m_bolProxySettings Then

                ' Set proxy settings
                If Integer.TryParse(m_strProxyPort, proxyPortNumber) Then
                    proxyReturn = New System.Net.WebProxy(m_strProxyServer, proxyPortNumber)
                Else
                    proxyReturn = New System.Net.WebProxy(m_strProxyServer)
                End If

                ' Credentials are attached only in the explicit-settings branch. The system proxy
                ' is returned without them.
                If m_bolProxyAuthenticate Then
                    proxyReturn.Credentials = New System.Net.NetworkCredential(m_strProxyUsername, m_strProxyPassword, _
m_strProxyDomain)
                End If

            End If

            Return proxyReturn

        End Get
    End Property


#End Region

#End Region

    ' Methods
#Region "Class Methods"

    ''' <summary>
    ''' Field initializers run before the rest of the constructor body, so this name is already set
    ''' when the constructor calls getSettings. An assembly named App gives a store file named
    ''' App.webservice.config.
    ''' </summary>
    Private m_strEntryAssemblyName As String = System.Reflection.Assembly.GetCallingAssembly().GetName().Name


    Private Sub getSettings()
        ' Get the application settings
        Try
            ' A missing key converts to False. A value that is not a valid Boolean string throws,
            ' and the Catch also falls back to False.
            ShowProxySettings = CType(ConfigurationSettings.AppSettings("ShowProxySettings"), Boolean)

        Catch ex As Exception
            ShowProxySettings = False

        End Try

        ' Has its own Try, so a bad ShowProxySettings value does not stop RunOffline from being
        ' read.
        Try
            RunOffline = CType(ConfigurationSettings.AppSettings("RunOffline"), Boolean)

        Catch ex As Exception
            RunOffline = False
        End Try


        ' Read settings from IsolaterStorage
        Dim Settings As New IsoStoreSettings(m_strEntryAssemblyName + ".webservice.config")
        Dim clsCryptoUtils As New CryptoUtils

        ' Get previous settings
        Try
            ' Runs inside one Try with an empty Catch, so a failure at any read leaves the later
            ' fields at their initial values. The second argument is passed as the fallback value.
            m_bolProxyBypass = CType(Settings.ReadSetting("ProxyBypass", "False"), Boolean)
            m_bolProxySettings = CType(Settings.ReadSetting("ProxySettings", "False"), Boolean)
            m_bolProxyAuthenticate = CType(Settings.ReadSetting("ProxyAuthenticate", "False"), Boolean)
            m_strProxyServer = Settings.ReadSetting("ProxyServer", "")
            m_strProxyPort = Settings.ReadSetting("ProxyPort", "")
            m_strProxyUsername = Settings.ReadSetting("ProxyUsername", "")
            ' Decrypt stored username and password
            If m_strProxyUsername.Length > 0 Then
                m_strProxyUsername = clsCryptoUtils.DecryptString(m_strProxyUsername)
            End If
            m_strProxyPassword = Settings.ReadSetting("ProxyPassword", "")
            If m_strProxyPassword.Length > 0 Then
                m_strProxyPassword = clsCryptoUtils.DecryptString(m_strProxyPassword)
            End If
            m_strProxyDomain = Settings.ReadSetting("ProxyDomain", "")

            ' Bypass wins over the other two flags, matching the rule applied in saveSettings, so
            ' Proxy never combines bypass with explicit settings.
            If m_bolProxyBypass Then
                m_bolProxySettings = False
            End If
            If m_bolProxyBypass Then
                m_bolProxyAuthenticate = False
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Copies the controls into the fields first, so Proxy reflects the new choice even if the
    ''' write below fails. Only the username and password are encrypted before storing.
    ''' </summary>
    Private Sub saveSettings()

        ' Get current values
        m_bolProxyBypass = chkProxyBypass.Checked
        m_bolProxySettings = rbnProxySettings.Checked
        m_bolProxyAuthenticate = chkProxyAuth.Checked

        If m_bolProxyBypass Then
            m_bolProxySettings = False
        End If
        If m_bolProxyBypass Then
            m_bolProxyAuthenticate = False
        End If

        m_strProxyServer = txtServer.Text
        m_strProxyPort = txtPort.Text
        m_strProxyUsername = txtUsername.Text
        m_strProxyPassword = txtPassword.Text
        m_strProxyDomain = txtDomain.Text

        ' Write settings to IsolaterStorage
        Dim Settings As New IsoStoreSettings(m_strEntryAssemblyName + ".webservice.config")
        Dim clsCryptoUtils As New CryptoUtils

        ' Save current values
        Try
            Settings.WriteSetting("ProxyBypass", CStr(m_bolProxyBypass))
            Settings.WriteSetting("ProxySettings", CStr(m_bolProxySettings))
            Settings.WriteSetting("ProxyAuthenticate", CStr(m_bolProxyAuthenticate))
            Settings.WriteSetting("ProxyServer", m_strProxyServer)
            Settings.WriteSetting("ProxyPort", m_strProxyPort)
            Settings.WriteSetting("ProxyUsername", clsCryptoUtils.EncryptString(m_strProxyUsername))
            Settings.WriteSetting("ProxyPassword", clsCryptoUtils.EncryptString(m_strProxyPassword))
            Settings.WriteSetting("ProxyDomain", m_strProxyDomain)
            ' Flush is called after all the writes to commit them to the store. Any exception
            ' raised while writing shows a message box instead of propagating.
            Settings.Flush()
        Catch ex As Exception
            MsgBox("Fel vid lagring av proxy")
        End Try

        Settings = Nothing

    End Sub

    ''' <summary>
    ''' Writes the defaults to the store only. The in-memory fields, and therefore Proxy, keep their
    ''' current values until a new instance reads the store.
    ''' </summary>
    Public Sub clearSettings()

        ' Write settings to IsolaterStorage
        Dim Settings As New IsoStoreSettings(m_strEntryAssemblyName + ".webservice.config")

        Try
            Settings.WriteSetting("ProxyBypass", CStr(False))
            Settings.WriteSetting("ProxySettings", CStr(False))
            Settings.WriteSetting("ProxyAuthenticate", CStr(False))
            Settings.WriteSetting("ProxyServer", "")
            Settings.WriteSetting("ProxyPort", "")
            Settings.WriteSetting("ProxyUsername", "")
            Settings.WriteSetting("ProxyPassword", "")
            Settings.WriteSetting("ProxyDomain", "")
            Settings.Flush()
        Catch ex As Exception
            MsgBox("Fel vid lagring av proxy")
        End Try

        Settings = Nothing

    End Sub

#End Region

    ' Events
#Region "Forms Events"


    ''' <summary>
    ''' Setting Checked here can raise the CheckedChanged handlers below, which bring the enabled
    ''' state of the controls into line with the loaded values.
    ''' </summary>
    Private Sub frmAskWebServiceProxy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set current values
        chkProxyBypass.Checked = m_bolProxyBypass
        rbnProxySettings.Checked = m_bolProxySettings
        chkProxyAuth.Checked = m_bolProxyAuthenticate
        txtServer.Text = m_strProxyServer
        txtPort.Text = m_strProxyPort
        txtUsername.Text = m_strProxyUsername
        txtPassword.Text = m_strProxyPassword
        txtDomain.Text = m_strProxyDomain

    End Sub


    ''' <summary>
    ''' Server, port and the authentication checkbox are enabled only when explicit settings are
    ''' chosen and bypass is off.
    ''' </summary>
    Private Sub RadioButtons_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbnProxyDefault.CheckedChanged, rbnProxySettings.CheckedChanged

        If rbnProxySettings.Checked And Not chkProxyBypass.Checked Then
            lblServer.Enabled = True
            lblPort.Enabled = True
            txtServer.Enabled = True
            txtPort.Enabled = True
            chkProxyAuth.Enabled = True
        Else
            lblServer.Enabled = False
            lblPort.Enabled = False
            txtServer.Enabled = False
            txtPort.Enabled = False
            chkProxyAuth.Enabled = False
        End If

        ' Update current enabled status
        chkProxyAuth_CheckedChanged(Me, New System.EventArgs)
    End Sub

    Private Sub chkProxyAuth_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkProxyAuth.CheckedChanged

        ' Requires all three conditions, so the credential fields stay disabled under bypass or
        ' the system proxy even when the authentication box is checked.
        If chkProxyAuth.Checked And rbnProxySettings.Checked And Not chkProxyBypass.Checked Then
            lblUsername.Enabled = True
            lblPassword.Enabled = True
            lblDomain.Enabled = True
            txtUsername.Enabled = True
            txtPassword.Enabled = True
            txtDomain.Enabled = True
        Else
            lblUsername.Enabled = False
            lblPassword.Enabled = False
            lblDomain.Enabled = False
            txtUsername.Enabled = False
            txtPassword.Enabled = False
            txtDomain.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Bypass disables both radio buttons, then cascades through RadioButtons_CheckedChanged, which
    ''' in turn calls chkProxyAuth_CheckedChanged.
    ''' </summary>
    Private Sub chkProxyBypass_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkProxyBypass.CheckedChanged
        If chkProxyBypass.Checked Then
            rbnProxyDefault.Enabled = False
            rbnProxySettings.Enabled = False
        Else
            rbnProxyDefault.Enabled = True
            rbnProxySettings.Enabled = True
        End If

        ' Update current enabled status
        RadioButtons_CheckedChanged(Me, New System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only persists the settings. The dialog's closing is not handled in this method.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        saveSettings()
    End Sub

#End Region


End Class
