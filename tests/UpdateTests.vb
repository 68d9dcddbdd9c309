Imports System.IO
Imports Xunit

Public Class UpdateTests

    ''' <summary>
    ''' Folder of example server data kept under the repository's stubs; tests either serve it
    ''' unchanged or copy its customers.xml into a generated folder.
    ''' </summary>
    Private Shared ReadOnly ExampleData As String = Path.Combine(Sandbox.RepoRoot, "stubs", "AppDeployServer", "data")

    ' A server data folder with the example customer, the given "Name Major.Minor.Build.Revision"
    ' versions, and a package for each of them but those listed as missing.
    Private Shared Function ServerData(ByVal run As Sandbox, ByVal versions() As String, ParamArray missing() As String) As String
        ' The generated data sits under the sandbox root, so each test run builds its own server
        ' folder.
        Dim data As String = Path.Combine(run.Root, "server")
        Directory.CreateDirectory(data)
        File.Copy(Path.Combine(ExampleData, "customers.xml"), Path.Combine(data, "customers.xml"))
        Dim rows As New Text.StringBuilder("<Versions>")
        For Each version As String In versions
            Dim fields() As String = version.Split(" "c)
            Dim name As String = fields(0)
            Dim parts() As String = fields(1).Split("."c)
            ' Every row carries the test licence as its customer GUID, uses the name for both Name
            ' and DisplayName, derives the assembly as name & ".dll", and leaves PrivatePath
            ' empty.
            rows.Append("<CustomerCurrentVersions><CustomerGUID>" & LauncherTests.Licence & "</CustomerGUID><Name>" & name & "</Name><DisplayName>" & name & "</DisplayName><Assembly>" & name & ".dll</Assembly><PrivatePath></PrivatePath>")
            rows.Append("<Major>" & parts(0) & "</Major><Minor>" & parts(1) & "</Minor><Build>" & parts(2) & "</Build><Revision>" & parts(3) & "</Revision></CustomerCurrentVersions>")
            ' With no names passed, missing is an empty array and every entry gets a package. A
            ' listed name still gets its versions row but no package folder, so requesting it from
            ' the server fails.
            If Array.IndexOf(missing, name) = -1 Then
                Dim package As String = Path.Combine(data, "packages", name, fields(1))
                Directory.CreateDirectory(package)
                File.WriteAllText(Path.Combine(package, name & ".txt"), version)
            End If
        Next
        ' The closing tag is added only after the loop, so an empty list still writes
        ' "<Versions></Versions>".
        File.WriteAllText(Path.Combine(data, "versions.xml"), rows.Append("</Versions>").ToString())
        Return data
    End Function

    ''' <summary>
    ''' Loads the versions file the launcher wrote in the install folder into the typed dataset, so
    ''' tests can query its rows by name.
    ''' </summary>
    Private Shared Function SavedVersions(ByVal run As Sandbox) As CyroRix.AppDeploy.CustomerCurrentVersionsExDS
        Dim saved As New CyroRix.AppDeploy.CustomerCurrentVersionsExDS
        saved.ReadXml(Path.Combine(run.InstallFolder, "AppversionsNova.xml"))
        Return saved
    End Function

    <Fact>
    Public Sub AStartInstallsEveryModuleDueAndTheNextStartDownloadsNothing()
        Using run As New Sandbox()
            run.SetLicenceInRegistry(LauncherTests.Licence)
            run.StartServer(ExampleData)
            run.RunLauncher()
            ' The server records one line per package request, and this checks both which packages
            ' the launcher fetched and their order.
            Assert.Equal(New String() {"GET CalvavioFramework 4.12.3.0", "GET CalvavioHyra 4.12.1.5", "GET CalvavioReports 4.12.2.0"}, run.ServerLines().ToArray())
            Assert.True(File.Exists(Path.Combine(run.InstallFolder, "CalvavioFramework.txt")))
            Assert.True(File.Exists(Path.Combine(run.InstallFolder, "CalvavioHyra", "CalvavioHyra.txt")))
            Assert.True(File.Exists(Path.Combine(run.InstallFolder, "CalvavioReports", "Rapporter", "Hyresavi.txt")))
            Assert.False(Directory.Exists(Path.Combine(run.InstallFolder, "CalvavioMobileApp")))
            Dim saved As CyroRix.AppDeploy.CustomerCurrentVersionsExDS = SavedVersions(run)
            ' Five rows are saved although only three packages were fetched, so the saved file
            ' holds more than the downloaded modules.
            Assert.Equal(5, saved.CustomerCurrentVersions.Rows.Count)
            ' The saved PrivatePath takes the form folder/assembly for a module installed in its
            ' own folder.
            Assert.Equal("CalvavioHyra/CalvavioHyra.dll", saved.CustomerCurrentVersions.Select("Name='CalvavioHyra'")(0)("PrivatePath"))
            Assert.True(Sandbox.WaitFor(AddressOf run.FrameworkStarted, 20000), "the main program was not started")

            ' The server's request lines accumulate over the sandbox's life, so a count still at
            ' three after the second start means nothing new was requested.
            run.EndFramework()
            run.RunLauncher()
            Assert.Equal(3, run.ServerLines().Count)
        End Using
    End Sub

    <Fact>
    Public Sub TheInstallRulesSkipNamedModulesOldFrameworksAndFailedDownloadsAndClearSettingsOnANewMinor()
        Using run As New Sandbox()
            run.SetLicenceInRegistry(LauncherTests.Licence)
            run.StartServer(ServerData(run, New String() {"CalvavioFramework 3.9.0.0", "CalvavioHyra 4.12.1.5", "CalvavioReports 4.13.0.0", "3LProIntegrations 4.12.0.0", "CalvavioExportmodul 4.12.0.0", "CalvavioMobileBas 4.12.0.0"}, "CalvavioHyra"))
            File.WriteAllText(Path.Combine(run.InstallFolder, "AppversionsNova.xml"), "<CustomerCurrentVersionsExDS><CustomerCurrentVersions><Name>CalvavioReports</Name><Assembly>CalvavioReports.dll</Assembly><PrivatePath>CalvavioReports/CalvavioReports.dll</PrivatePath><Major>4</Major><Minor>12</Minor><Build>0</Build><Revision>0</Revision></CustomerCurrentVersions></CustomerCurrentVersionsExDS>")
            ' Two isolated-storage folders under the sandbox home; the files with "syncfusion" in
            ' their names should be removed and layout.xml should stay.
            Dim roaming As String = Path.Combine(run.Home, ".config", "IsolatedStorage", "a")
            Dim local As String = Path.Combine(run.Home, ".local", "share", "IsolatedStorage", "b")
            Directory.CreateDirectory(roaming)
            Directory.CreateDirectory(local)
            File.WriteAllText(Path.Combine(roaming, "syncfusion.grid.xml"), "")
            File.WriteAllText(Path.Combine(roaming, "layout.xml"), "")
            File.WriteAllText(Path.Combine(local, "syncfusionDocking.dat"), "")

            Dim launcher As Process = run.StartLauncher()
            ' The failed CalvavioHyra download opens an error window; answering it with empty
            ' input lets the launcher go on and exit.
            Sandbox.Answer(Sandbox.WaitWindow("Calvavio Start, fel vid uppgradering"), "")
            Assert.True(launcher.WaitForExit(30000), "the launcher did not end")

            ' Only CalvavioHyra and CalvavioReports are requested: the older framework and the
            ' three other modules produce no request at all.
            Assert.Equal(New String() {"GET CalvavioHyra 4.12.1.5", "GET CalvavioReports 4.13.0.0"}, run.ServerLines().ToArray())
            Dim saved As CyroRix.AppDeploy.CustomerCurrentVersionsExDS = SavedVersions(run)
            Dim hyra As DataRow = saved.CustomerCurrentVersions.Select("Name='CalvavioHyra'")(0)
            Assert.Equal(New Object() {4, 12, 0, 0}, New Object() {hyra("Major"), hyra("Minor"), hyra("Build"), hyra("Revision")})
            Assert.Empty(saved.CustomerCurrentVersions.Select("Name='CalvavioFramework'"))
            Assert.False(File.Exists(Path.Combine(run.InstallFolder, "CalvavioFramework.zip")))
            Assert.False(File.Exists(Path.Combine(roaming, "syncfusion.grid.xml")))
            Assert.False(File.Exists(Path.Combine(local, "syncfusionDocking.dat")))
            Assert.True(File.Exists(Path.Combine(roaming, "layout.xml")))
        End Using
    End Sub

    <Fact>
    Public Sub TheWebAddressesLandInTheMainProgramsSettingsWithoutOverwritingAStoredOne()
        Using run As New Sandbox()
            run.SetLicenceInRegistry(LauncherTests.Licence)
            run.SetConfig("RunOffline", "True")
            run.RunLauncher()
            ' The folder that holds the user options file after the offline start is the settings
            ' store, so the frmMain file is written beside it.
            Dim store As String = Path.GetDirectoryName(run.IsoFile("CalvavioFrameWork.frmUserOptions.config"))
            ' A stored CalvavioWebEss address that the online start must keep, while it adds the
            ' other three addresses.
            File.WriteAllText(Path.Combine(store, "CalvavioFrameWork.frmMain.config"), "CalvavioWebEss=http://kept.example" & vbLf)
            run.EndFramework()
            run.SetConfig("RunOffline", "False")
            run.StartServer(ExampleData)
            run.RunLauncher()
            Dim urls As String = run.IsoSettings("CalvavioFrameWork.frmMain.config")
            Assert.Contains("CalvavioWebEss=http://kept.example", urls)
            Assert.Contains("CalvavioEnergiWeb=http://energi.example/exempel", urls)
            Assert.Contains("CalvavioFelanmalanWeb=http://felan.example/exempel", urls)
            Assert.Contains("CalvavioMarknad=http://marknad.example/exempel", urls)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnreachableServerIsLoggedAndTheStartGoesOn()
        Using run As New Sandbox()
            run.SetLicenceInRegistry(LauncherTests.Licence)
            ' Port 9 on the loopback address is expected to refuse the connection, so the update
            ' call fails with a WebException.
            run.SetServiceAddress("http://127.0.0.1:9/AppDeploy/AppDeployWS.asmx")
            run.RunLauncher()
            Dim log() As String = File.ReadAllLines(Path.Combine(run.InstallFolder, "NorneTor.log"))
            ' The log's first line must parse as a timestamp from this run, and it is passed as
            ' the message so a failure shows it.
            Assert.True(Date.Now - Date.Parse(log(0)) < TimeSpan.FromMinutes(5), log(0))
            Assert.StartsWith("Felmeddelande: System.Net.WebException", log(2))
            Assert.True(Sandbox.WaitFor(AddressOf run.FrameworkStarted, 20000), "the main program was not started")
        End Using
    End Sub

    <Fact>
    Public Sub AManualInstallThatCannotFetchTheListSaysSoAndCancels()
        Using run As New Sandbox()
            ' The install dialog runs in this process; its server address is pointed at a closed port.
            Dim settings As Configuration.SettingsBase = GetType(CyroRix.frmInstall).Assembly.GetType("CyroRix.My.MySettings").GetProperty("Default").GetValue(Nothing)
            settings("CyroRix_AppDeploy_AppDeployWS") = "http://127.0.0.1:9/AppDeploy/AppDeployWS.asmx"
            Using splash As New Windows.Forms.Form, install As New CyroRix.frmInstall
                install.SplashForm = splash
                install.ProgressLabel = New Windows.Forms.Label
                install.Path = run.InstallFolder
                install.LicenseNumber = LauncherTests.Licence
                ' The error message is answered on a background task because btnOk_Click does not
                ' return while that window is open.
                Dim message As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub() Sandbox.Answer(Sandbox.WaitWindow("Calvavio Start, fel vid uppgradering"), ""))
                install.btnOk_Click(Nothing, Nothing)
                ' Waiting for the task confirms the error window actually appeared and was
                ' answered.
                message.Wait()
                Assert.Equal(Windows.Forms.DialogResult.Cancel, install.DialogResult)
            End Using
            ' The cancelled install writes no versions file.
            Assert.False(File.Exists(Path.Combine(run.InstallFolder, "AppversionsNova.xml")))
        End Using
    End Sub

    <Fact>
    Public Sub AnUnknownLicenceGetsNoUpdateAndIsCleared()
        Using run As New Sandbox()
            ' An offline start saves the number, which the next start clears.
            run.SetLicenceInRegistry("00000000-0000-0000-0000-000000000000")
            run.SetConfig("RunOffline", "True")
            run.RunLauncher()
            ' The offline start stores the licence number in isolated-storage settings before any
            ' server check.
            Assert.Contains("LicenseNumber=00000000-0000-0000-0000-000000000000", run.IsoSettings("license.config"))
            run.EndFramework()
            run.SetConfig("RunOffline", "False")
            run.StartServer(ExampleData)
            run.RunLauncher()
            ' No package request reaches the server for a licence it does not know.
            Assert.Empty(run.ServerLines())
            Assert.False(File.Exists(Path.Combine(run.InstallFolder, "AppversionsNova.xml")))
            ' The stored number is cleared to an empty value followed by a line feed, not removed
            ' as a key.
            Assert.Contains("LicenseNumber=" & vbLf, run.IsoSettings("license.config"))
        End Using
    End Sub

End Class
