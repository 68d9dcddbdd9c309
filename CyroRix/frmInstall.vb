Imports System.IO

Public Class frmInstall

    Private m_Path As String
    Private m_LicNumber As String
    Public ProgressLabel As Label
    Public SplashForm As Form
    Private m_AutomaticUpdate As Boolean = False
    Private m_ShowProxySettings As Boolean = False
    Private m_RunOffline As Boolean = False

    Private m_Apps As AppDeploy.CustomerCurrentVersionsExDS
    Private m_AppsCurrent As AppDeploy.CustomerCurrentVersionsExDS

    Private Sub frmInstall_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtLicense.Enabled = True
        Me.BringToFront()
    End Sub

    Public Property Path() As String
        Get
            Return m_Path
        End Get
        Set(ByVal value As String)
            m_Path = value
        End Set
    End Property
    Public Property LicenseNumber() As String
        Get
            Return m_LicNumber
        End Get
        Set(ByVal value As String)
            m_LicNumber = value
            ' Setting the number also fills the text box, which btnOk_Click reads back.
            txtLicense.Text = value
        End Set
    End Property
    Public Property Apps() As AppDeploy.CustomerCurrentVersionsExDS
        Get
            Return m_Apps
        End Get
        Set(ByVal value As AppDeploy.CustomerCurrentVersionsExDS)
            m_Apps = value
        End Set
    End Property
    Public Property AppsCurrent() As AppDeploy.CustomerCurrentVersionsExDS
        Get
            Return m_AppsCurrent
        End Get
        Set(ByVal value As AppDeploy.CustomerCurrentVersionsExDS)
            m_AppsCurrent = value
        End Set
    End Property
    ''' <summary>
    ''' Both branches show the form in the taskbar. Only True changes the title and skips the fetch
    ''' in btnOk_Click.
    ''' </summary>
    Public Property AutomaticUpdate() As Boolean
        Get
            Return m_AutomaticUpdate
        End Get
        Set(ByVal value As Boolean)
            If value Then
                Me.ShowInTaskbar = True
                Me.Text = "Det finns nya uppgraderingar som måste installeras."
            Else
                Me.ShowInTaskbar = True
            End If
            m_AutomaticUpdate = value
        End Set
    End Property
    Public Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim Version As String
        Dim LocalZipFile As String
        Dim UpgradeInProgress As Boolean

        btnCancel.Enabled = False
        btnOk.Enabled = False
        txtLicense.Enabled = False
        ' SplashForm and ProgressLabel are used without a check and must be set before the button
        ' is clicked.
        Me.Visible = False
        Me.SplashForm.Visible = True
        Me.SplashForm.BringToFront()

        ' DialogResult is set to OK before any work, so the caller sees OK even when downloads
        ' fail; only a failed fetch of the list below turns it to Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' The text box wins over the LicenseNumber property, so an edit by the user is what gets
        ' sent.
        m_LicNumber = txtLicense.Text
        Dim ws As New AppDeploy.AppDeployWS
        ' In a manual run (AutomaticUpdate False) the list is fetched here. If the fetch fails or
        ' the server does not know the licence number, the error is shown and m_Apps is Nothing, so
        ' nothing is installed and no file is written. m_AppsCurrent starts empty, so every module
        ' counts as missing locally and gets downloaded. In an automatic run the caller must set
        ' Apps and AppsCurrent first.
        If m_AutomaticUpdate = False Then
            Dim ws2 As New AppDeploy.AppDeployWS
            Try
                Dim frmProxy As New frmAskWebServiceProxy
                frmProxy.StartPosition = FormStartPosition.CenterScreen
                ws2.Proxy = frmProxy.Proxy
                m_Apps = ws2.CustomerCurrentVersionsEx(Me.LicenseNumber, "")
                If m_Apps Is Nothing Then Throw New ArgumentException("Licensnumret är okänt.")
            Catch ex As Exception
                m_Apps = Nothing
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                MessageBox.Show("Kunde inte hämta uppgraderingar." & vbCrLf & vbCrLf & "Felmeddelande: " & ex.Message, "Calvavio Start, fel vid uppgradering", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
            m_AppsCurrent = New AppDeploy.CustomerCurrentVersionsExDS
        End If

        Dim CalvavioStartVersionTooOlder As Boolean = False
        Dim CalvavioStartNotInstallInProgress As Boolean = False
        Dim CalvavioStartVersionTooOlderList As String = ""

        Dim CalvavioStartVersionTooOlder47 As Boolean = False
        Dim CalvavioStartVersionTooOlderList47 As String = ""

        UpgradeInProgress = False

        If Not m_Apps Is Nothing Then
            ' Rows with an empty _Assembly, a name containing "Mobile", or one of the three named
            ' modules are not touched here at all, but they are still written to the saved version
            ' list.
            For Each r As AppDeploy.CustomerCurrentVersionsExDS.CustomerCurrentVersionsRow In m_Apps.CustomerCurrentVersions
                'Kolla om denna module ska installeras automatiskt
                If r._Assembly.Length > 0 AndAlso r.Name.IndexOf("Mobile") = -1 AndAlso r.Name.Equals("CalvavioNotify") = False AndAlso r.Name.Equals("CalvavioExportmodul") = False AndAlso r.Name.Equals("3LProIntegrations") = False Then
                    If m_AppsCurrent Is Nothing Then
                        m_AppsCurrent = New AppDeploy.CustomerCurrentVersionsExDS
                    End If
                    Dim bAutomaticInstall As Boolean = True
                    ' The framework is installed automatically only from Major 4 upwards.
                    If r.Name = "CalvavioFramework" Then
                        If r.Major >= 4 Then
                            bAutomaticInstall = True
                        Else
                            bAutomaticInstall = False
                        End If

                        ' While a process named CalvavioFramework is running, the framework is
                        ' never installed. The flag is raised only when the running version
                        ' differs from the one offered.
                        If Process.GetProcessesByName("CalvavioFramework").Length > 0 Then
                            'Installationen är igång och vi försöker göra ytterligare en 
                            If m_AppsCurrent.CustomerCurrentVersions.Select("Name='" & r.Name & "' AND Major=" & r.Major & " AND Minor=" & r.Minor & " AND Build=" & r.Build & " AND Revision=" & r.Revision).Length = 0 Then
                                'Vi försöker göra samma installation en gång till och det går inte :)
                                CalvavioStartNotInstallInProgress = True
                            Else
                                'Det är redan en uppgradering och den fortsätter vi, det är ingen fel
                                CalvavioStartNotInstallInProgress = False
                            End If
                            bAutomaticInstall = False
                        End If
                    End If

                    Dim Net45Installed As Boolean = False
                    ' The Release value is compared against the minimum for the 4.5 message. If
                    ' Release is missing, the default "1" makes the check fail. Only Minor is
                    ' tested below, never Major.
                    If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\NET Framework Setup\NDP\v4\Full", "Install", 0) = 1 AndAlso Convert.ToInt32(CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\NET Framework Setup\NDP\v4\Full", "Release", "1"))) >= 378389 Then
                        Net45Installed = True
                    End If
                    If Net45Installed = False AndAlso r.Minor >= 56 Then 'Vi har 4.5 men inte tillräckligt, utan behöver 378389
                        If r.Name = "Sandon" OrElse r.Name = "SandonIntegration" OrElse r.Name = "CalvavioDokumentMall" OrElse r.Name = "CalvavioEcoPilot" OrElse r.Name = "CalvavioHyra" OrElse r.Name = "CalvavioInformation" OrElse r.Name = "CalvavioReports" OrElse r.Name = "CalvavioUnderhall" OrElse r.Name = "CalvavioTekniskForvaltning" OrElse r.Name = "CalvavioNovaModulstart" Then
                            CalvavioStartVersionTooOlderList &= r.DisplayName & " version " & r.Major & "." & r.Minor & vbCrLf
                            bAutomaticInstall = False
                            CalvavioStartVersionTooOlder = True
                        End If
                    End If

                    Dim Net472Installed As Boolean = False
                    ' This is the same check with the minimum for the 4.7.2 message, for modules
                    ' with Minor 72 or higher.
                    If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\NET Framework Setup\NDP\v4\Full", "Install", 0) = 1 AndAlso Convert.ToInt32(CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\NET Framework Setup\NDP\v4\Full", "Release", "1"))) >= 461808 Then
                        Net472Installed = True
                    End If
                    If Net472Installed = False AndAlso r.Minor >= 72 Then
                        If r.Name = "Sandon" OrElse r.Name = "SandonIntegration" OrElse r.Name = "CalvavioDokumentMall" OrElse r.Name = "CalvavioEcoPilot" OrElse r.Name = "CalvavioHyra" OrElse r.Name = "CalvavioInformation" OrElse r.Name = "CalvavioReports" OrElse r.Name = "CalvavioUnderhall" OrElse r.Name = "CalvavioTekniskForvaltning" OrElse r.Name = "CalvavioNovaModulstart" Then
                            CalvavioStartVersionTooOlderList47 &= r.DisplayName & " version " & r.Major & "." & r.Minor & vbCrLf
                            bAutomaticInstall = False
                            CalvavioStartVersionTooOlder47 = True
                        End If
                    End If

                    ' A module is downloaded only when no local row matches all four version
                    ' parts. Otherwise only its PrivatePath is copied from the local row.
                    If bAutomaticInstall Then
                        'Vi kontrollerar endast om denna version finns om detta inte är första gången som vi startar upp vid manuell aktivering
                        If m_AppsCurrent.CustomerCurrentVersions.Select("Name='" & r.Name & "' AND Major=" & r.Major & " AND Minor=" & r.Minor & " AND Build=" & r.Build & " AND Revision=" & r.Revision).Length = 0 Then
                            'För denna modul och version finns inte lokalt

                            Version = r.Major & "." & r.Minor & "." & r.Build & "." & r.Revision
                            If r.Name = "CalvavioFramework" Then
                                'Detta är en uppgradering av Calvavio Start
                                Me.ProgressLabel.Text = "Uppgraderar Calvavio Start, version " & Version
                                LocalZipFile = IO.Path.Combine(m_Path, "CalvavioFramework.zip")
                            Else
                                Dim DisplayName As String
                                If r.IsDisplayNameNull Then
                                    DisplayName = r.Name
                                Else
                                    DisplayName = r.DisplayName
                                End If
                                Me.ProgressLabel.Text = "Uppgraderar " & DisplayName & ", version " & Version
                                LocalZipFile = IO.Path.Combine(m_Path, r.Name, Version & ".zip")
                                'Vid uppdateringar av alla andra uppdateringar än CalvavioFramework så smäller vi på lite info för privateBath
                                r.PrivatePath = r.Name & "/" & r._Assembly
                            End If

                            ' The module folder must exist before the download writes into it.
                            If Directory.Exists(IO.Path.GetDirectoryName(LocalZipFile)) = False Then
                                Directory.CreateDirectory(IO.Path.GetDirectoryName(LocalZipFile))
                            End If

                            'Ta bort reports, då vi av någon okänd anledning kan få cork damaged i reports dll filen annars
                            Try
                                ' Any failure while removing reports is ignored, so the download
                                ' still runs.
                                If r.Name = "CalvavioReports" Then
                                    Dim ReportFolder As String = IO.Path.Combine(m_Path, r.Name, "Rapporter")
                                    If Directory.Exists(IO.Path.GetDirectoryName(ReportFolder)) = True Then
                                        Directory.Delete(ReportFolder, True)
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                            Try
                                ' The returned path replaces LocalZipFile. The "1" is passed as it
                                ' stands.
                                LocalZipFile = HelpFunctions.GetNewVersionFile(LocalZipFile, Me.ProgressLabel, ws.Url, r.Name, Version, m_LicNumber, "1")
                                ' This lets the progress label repaint between downloads.
                                Application.DoEvents()
                            Catch ex As Exception
                                'Rensa info om denna version då nedladdning inte blev av
                                r.Build = 0
                                ' Major and Minor are kept, so the saved list records this module
                                ' as Major.Minor.0.0.
                                r.Revision = 0

                                Me.BringToFront()
                                MessageBox.Show("Ett fel uppstod när " & r.Name & " av version " & Version & " skulle installeras." & vbCrLf & vbCrLf & "Felmeddelande: " & ex.Message, "Calvavio Start, fel vid uppgradering", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Try

                            ' This also runs after a failed download. Only a Major or Minor change
                            ' sets UpgradeInProgress, so a Build or Revision change, or a module
                            ' with no local row, does not clear the settings files.
                            Dim Rows As AppDeploy.CustomerCurrentVersionsExDS.CustomerCurrentVersionsRow() = CType(m_AppsCurrent.CustomerCurrentVersions.Select("Name='" & r.Name & "'"), AppDeploy.CustomerCurrentVersionsExDS.CustomerCurrentVersionsRow())
                            If Rows.Length > 0 Then
                                If r.Major <> Rows(0).Major OrElse r.Minor <> Rows(0).Minor Then
                                    UpgradeInProgress = True
                                End If
                            End If
                        Else
                            'För denna modul och version finns redan lokalt, vi behöver då inte uppgradera den utan vi anger bara privtapath. 
                            Dim Row As AppDeploy.CustomerCurrentVersionsExDS.CustomerCurrentVersionsRow = CType(m_AppsCurrent.CustomerCurrentVersions.Select("Name='" & r.Name & "' AND Major=" & r.Major & " AND Minor=" & r.Minor & " AND Build=" & r.Build & " AND Revision=" & r.Revision), AppDeploy.CustomerCurrentVersionsExDS.CustomerCurrentVersionsRow())(0)
                            r.PrivatePath = Row.PrivatePath
                        End If
                    Else
                        'Denna skulle kunna ha installerats men det gick inte på grund av någon anledning
                        If (CalvavioStartVersionTooOlder OrElse CalvavioStartVersionTooOlder47 OrElse CalvavioStartNotInstallInProgress OrElse r.Name = "CalvavioFramework") Then
                            'Vi ska ta bort told modul-version ur listan av tillgängliga modul-versioner då den inte är tillänglig
                            Dim CurrentRows As AppDeploy.CustomerCurrentVersionsExDS.CustomerCurrentVersionsRow() = CType(m_AppsCurrent.CustomerCurrentVersions.Select("Name='" & r.Name & "'"), AppDeploy.CustomerCurrentVersionsExDS.CustomerCurrentVersionsRow())
                            ' The flags add up over the loop. Once one is set, every later row
                            ' that is not installed is rolled back to its local version, or
                            ' deleted if there is none, so the saved list shows only what is
                            ' actually installed. The framework, which sets no flag when its
                            ' Major is below 4, is always rolled back.
                            If CurrentRows.Length > 0 Then
                                r.Major = CurrentRows(0).Major
                                r.Minor = CurrentRows(0).Minor
                                r.Build = CurrentRows(0).Build
                                r.Revision = CurrentRows(0).Revision
                                r.PrivatePath = CurrentRows(0).PrivatePath
                            Else
                                'The new module is not installed, should be removed
                                r.Delete()
                            End If
                        End If
                    End If
                End If
            Next
            If CalvavioStartVersionTooOlder Then
                MessageBox.Show("Vissa uppdateringar installerades inte eftersom dom kräver att .Net Framework 4.5 ska finnas installerat på datorn (kontakta systemadministratören)." & vbCrLf & vbCrLf & "Uppdateringar som inte installerades var:" & vbCrLf & CalvavioStartVersionTooOlderList, "Microsoft .NET Framework 4.5.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            If CalvavioStartVersionTooOlder47 Then
                MessageBox.Show("Vissa uppdateringar installerades inte eftersom dom kräver att .Net Framework 4.7.2 ska finnas installerat på datorn (kontakta systemadministratören)." & vbCrLf & vbCrLf & "Uppdateringar som inte installerades var:" & vbCrLf & CalvavioStartVersionTooOlderList47, "Microsoft .NET Framework 4.7.2", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            If CalvavioStartNotInstallInProgress Then
                MessageBox.Show("Calvavio Start körs på datorn och kan därför inte uppgraderas. Stäng alla instanser av Calvavio Start för alla användare och försök igen.", "Calvavio Start, fel vid uppgradering", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            If UpgradeInProgress Then
                'Rensa Isostorage filer
                ClearIsoStore()
            End If

            Try
                ' The old file's attributes are reset first so a read-only copy can still be
                ' deleted. A failure here is ignored and the write below is still tried.
                If File.Exists(IO.Path.Combine(m_Path, "AppversionsNova.xml")) Then
                    File.SetAttributes(IO.Path.Combine(m_Path, "AppversionsNova.xml"), FileAttributes.Normal)
                    File.Delete(IO.Path.Combine(m_Path, "AppversionsNova.xml"))
                End If
            Catch ex As Exception

            End Try
            Try
                ' A failed write is only reported. The updates already installed stay in place.
                m_Apps.WriteXml(IO.Path.Combine(m_Path, "AppversionsNova.xml"))
            Catch ex As Exception
                MessageBox.Show("Misslyckades med att spara applikationsinformation. CalvavioNova kommer inte att kunna hitta Vitecs applikationer lokalt." & vbCrLf & vbCrLf & "Felmeddelande: " & ex.Message, "Calvavio Start, fel vid uppstart", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try
        End If
        ' Disposing closes the dialog whether or not anything was installed.
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Both the roaming and the local isolated storage roots are cleared.
    ''' </summary>
    Private Sub ClearIsoStore()
        ClearIsoStoreEx(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "IsolatedStorage"))
        ClearIsoStoreEx(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "IsolatedStorage"))
    End Sub
    Private Sub ClearIsoStoreEx(ByVal Path As String)
        Dim FirstAttempt As Boolean = True
        Try
            If IO.Directory.Exists(Path) Then
                ' Only files whose names start with "syncfusion" are removed, in all subfolders.
                Dim Files As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(Path, FileIO.SearchOption.SearchAllSubDirectories, "syncfusion*")
                For Each ff As String In Files
                    Try
                        IO.File.Delete(ff)
                    Catch ex As Exception
                        ' A failed delete is reported once per root, and the rest of the files are
                        ' still tried.
                        If FirstAttempt Then
                            MessageBox.Show("Misslyckades med att rensa inställningsfiler från 'Isolated storage'." & vbCrLf & vbCrLf & "Felmeddelande: " & ex.Message, "Calvavio Start", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                        FirstAttempt = False
                    End Try
                Next
            End If
        Catch ex As Exception
            ' The outer error is shown only if no delete failure was reported before it.
            If FirstAttempt Then
                MessageBox.Show("Misslyckades med att rensa inställningsfiler från 'Isolated storage'." & vbCrLf & vbCrLf & "Felmeddelande: " & ex.Message, "Calvavio Start", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
End Class
