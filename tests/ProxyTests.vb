Imports CyroRix
Imports Xunit

Public Class ProxyTests

    ''' <summary>
    ''' Settings file the test reads to check how the dialog stored the proxy user name and
    ''' password.
    ''' </summary>
    Private Const StoreName As String = "Tests.webservice.config"

    ' Makes the choices in a shown dialog and presses OK.
    Private Shared Sub Choose(ByVal bypass As Boolean, ByVal settings As Boolean, ByVal authenticate As Boolean)
        ' Each call uses a new dialog. Pressing OK saves the choices, so a dialog created later
        ' returns them through Proxy.
        Using dialog As New frmAskWebServiceProxy
            dialog.Show()
            dialog.chkProxyBypass.Checked = bypass
            dialog.rbnProxySettings.Checked = settings
            ' Both radio buttons are set, so the wanted one is checked whichever state the dialog
            ' opened with.
            dialog.rbnProxyDefault.Checked = Not settings
            dialog.chkProxyAuth.Checked = authenticate
            ' The text fields are filled in every case, so later asserts show which ones the
            ' choices ignore.
            dialog.txtServer.Text = "proxy.example"
            dialog.txtPort.Text = "3128"
            dialog.txtUsername.Text = "anna"
            dialog.txtPassword.Text = "hemligt"
            dialog.txtDomain.Text = "KONTOR"
            dialog.btnOk.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub TheSavedChoiceComesBackInANewDialogsProxyUntilItIsCleared()
        Choose(True, True, True)
        ' A saved bypass makes Proxy Nothing.
        Assert.Null(New frmAskWebServiceProxy().Proxy)

        Choose(False, True, True)
        Dim proxy As Net.WebProxy = Assert.IsType(Of Net.WebProxy)(New frmAskWebServiceProxy().Proxy)
        Assert.Equal(New Uri("http://proxy.example:3128/"), proxy.Address)
        Dim credential As Net.NetworkCredential = CType(proxy.Credentials, Net.NetworkCredential)
        Assert.Equal({"anna", "hemligt", "KONTOR"}, {credential.UserName, credential.Password, credential.Domain})
        Dim stored As New IsoStoreSettings(StoreName)
        ' The stored password is not empty, yet the stored values contain neither the plain
        ' password nor the plain user name.
        Assert.NotEqual("", stored.ReadSetting("ProxyPassword", ""))
        Assert.DoesNotContain("hemligt", stored.ReadSetting("ProxyPassword", ""))
        Assert.DoesNotContain("anna", stored.ReadSetting("ProxyUsername", ""))

        Choose(False, True, False)
        ' Without authentication the proxy is still built, but with no credentials, although a
        ' user name was typed.
        Assert.Null(New frmAskWebServiceProxy().Proxy.Credentials)

        Choose(False, False, False)
        Dim systemProxy As Net.IWebProxy = New frmAskWebServiceProxy().Proxy
        Dim server As New Uri("http://dotnettools.example/")
        ' The default choice gives a proxy that picks the same proxy as the system one for the
        ' same address.
        Assert.Equal(Net.WebRequest.GetSystemWebProxy().GetProxy(server), systemProxy.GetProxy(server))

        ' Clearing a saved bypass gives the Internet Options proxy again.
        Choose(True, False, False)
        ' Call is needed to invoke a method on a New expression. The cleared store makes the next
        ' dialog fall back to a proxy instead of the saved bypass.
        Call New frmAskWebServiceProxy().clearSettings()
        Assert.NotNull(New frmAskWebServiceProxy().Proxy)
    End Sub

    <Fact>
    Public Sub TheFieldsAreEnabledAsTheChoicesAllow()
        Using dialog As New frmAskWebServiceProxy
            dialog.Show()
            dialog.chkProxyBypass.Checked = True
            ' A checked bypass disables the proxy choices and fields.
            Assert.False(dialog.rbnProxySettings.Enabled)
            Assert.False(dialog.txtServer.Enabled)

            dialog.chkProxyBypass.Checked = False
            dialog.rbnProxySettings.Checked = True
            Assert.True(dialog.txtServer.Enabled)
            ' Settings without authentication enable the server fields but not the credentials.
            Assert.False(dialog.txtUsername.Enabled)

            dialog.chkProxyAuth.Checked = True
            Assert.True(dialog.txtUsername.Enabled)

            dialog.rbnProxyDefault.Checked = True
            ' Going back to the default disables the server field and the credentials, even with
            ' authentication still checked.
            Assert.False(dialog.txtServer.Enabled)
            Assert.False(dialog.txtPassword.Enabled)
        End Using
    End Sub

End Class
