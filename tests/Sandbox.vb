Imports System.IO
Imports System.Threading
Imports System.Xml
Imports Xunit

''' <summary>
''' One run of the programs as a user starts them: a copy of the launcher's install folder, and a
''' home folder (with its isolated storage) and a Mono registry of its own. The windows the runs
''' open are found and answered with xdotool; whatever a test started is ended at Dispose.
''' </summary>
Public Class Sandbox
    Implements IDisposable

    Public Shared ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Sandbox).Assembly.Location), "..", "..", "..", ".."))
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "calvavio-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly InstallFolder As String = Path.Combine(Root, "install")
    Public ReadOnly Home As String = Path.Combine(Root, "home")
    Public ReadOnly Registry As String = Path.Combine(Root, "registry")
    Private m_Server As Process
    Private m_ServerLines As New List(Of String)

    Public Sub New()
        Dim built As String = Path.Combine(RepoRoot, "CyroRix", "bin", "Debug", "net48")
        Directory.CreateDirectory(InstallFolder)
        Directory.CreateDirectory(Home)
        For Each name As String In New String() {"CyroRix.exe", "libuser32.so", "CalvavioFramework.exe"}
            File.Copy(Path.Combine(built, name), Path.Combine(InstallFolder, name))
        Next
        ' The config as it ships, whatever a hand-run may have changed in the build's copy.
        File.Copy(Path.Combine(RepoRoot, "CyroRix", "App.config"), Path.Combine(InstallFolder, "CyroRix.exe.config"))
    End Sub

    ' Writes a value in the run's Mono registry, under HKEY_LOCAL_MACHINE.
    Public Sub SetRegistryValue(ByVal key As String, ByVal name As String, ByVal value As String)
        Dim folder As String = Path.Combine(Registry, "LocalMachine", key.ToLowerInvariant().Replace("\", "/"))
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "values.xml"), "<values><value name=""" & name & """ type=""string"">" & value & "</value></values>")
    End Sub

    Public Sub SetLicenceInRegistry(ByVal licence As String)
        SetRegistryValue("Software\Calvavio Fastighetssystem AB\Vsoc\Settings", "LicenseNumber", licence)
    End Sub

    ' Sets an appSettings value in the launcher's config.
    Public Sub SetConfig(ByVal key As String, ByVal value As String)
        EditConfig(Sub(config) CType(config.SelectSingleNode("//appSettings/add[@key='" & key & "']"), XmlElement).SetAttribute("value", value))
    End Sub

    ' Points the launcher at a deploy server.
    Public Sub SetServiceAddress(ByVal address As String)
        EditConfig(Sub(config) config.SelectSingleNode("//setting[@name='CyroRix_AppDeploy_AppDeployWS']/value").InnerText = address)
    End Sub

    Private Sub EditConfig(ByVal edit As Action(Of XmlDocument))
        Dim file As String = Path.Combine(InstallFolder, "CyroRix.exe.config")
        Dim config As New XmlDocument()
        config.Load(file)
        edit(config)
        config.Save(file)
    End Sub

    Private Function Start(ByVal program As String, ByVal arguments As String, ByVal folder As String, Optional ByVal asNobody As Boolean = False) As Process
        Dim info As New ProcessStartInfo("mono", """" & program & """ " & arguments)
        If asNobody Then
            info = New ProcessStartInfo("setpriv", "--reuid=nobody --regid=nogroup --clear-groups mono " & info.Arguments)
            info.EnvironmentVariables("XAUTHORITY") = Path.Combine(Home, ".Xauthority")
        End If
        info.UseShellExecute = False
        info.WorkingDirectory = folder
        info.EnvironmentVariables("HOME") = Home
        info.EnvironmentVariables("XDG_CONFIG_HOME") = Path.Combine(Home, ".config")
        info.EnvironmentVariables("XDG_DATA_HOME") = Path.Combine(Home, ".local", "share")
        info.EnvironmentVariables("MONO_REGISTRY_PATH") = Registry
        Return Process.Start(info)
    End Function

    ' Starts the launcher from its install folder, as its shortcut does.
    Public Function StartLauncher() As Process
        Return Start(Path.Combine(InstallFolder, "CyroRix.exe"), "", InstallFolder)
    End Function

    ' Starts the launcher from the home folder as the user nobody, who owns the home folder and
    ' the registry but may not write in the root-owned install folder.
    Public Function StartLauncherAsNobody() As Process
        Directory.CreateDirectory(Registry)
        Dim display As String = If(Environment.GetEnvironmentVariable("XAUTHORITY"), Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".Xauthority"))
        If File.Exists(display) Then File.Copy(display, Path.Combine(Home, ".Xauthority"))
        Shell("chmod 755 " & Root & " " & InstallFolder & " && chown -R nobody:nogroup " & Home & " " & Registry)
        Return Start(Path.Combine(InstallFolder, "CyroRix.exe"), "", Home, True)
    End Function

    ' Runs the launcher and asserts that it ends on its own.
    Public Sub RunLauncher()
        Dim launcher As Process = StartLauncher()
        Assert.True(launcher.WaitForExit(60000), "the launcher did not end")
    End Sub

    Public Function RunGarnoMex(ByVal arguments As String) As Process
        Dim program As String = Path.Combine(RepoRoot, "GarnoMex", "bin", "Debug", "net48", "GarnoMex.exe")
        Dim garnoMex As Process = Start(program, arguments, Root)
        Assert.True(garnoMex.WaitForExit(30000), "GarnoMex did not end")
        Return garnoMex
    End Function

    ' Starts the deploy server's stand-in on a free port with the given data folder and points the
    ' launcher at it.
    Public Sub StartServer(ByVal data As String)
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim program As String = Path.Combine(RepoRoot, "stubs", "AppDeployServer", "bin", "Debug", "net48", "AppDeployServer.exe")
        Dim info As New ProcessStartInfo("mono", """" & program & """ " & port & " """ & data & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        m_Server = Process.Start(info)
        AddHandler m_Server.OutputDataReceived, Sub(sender, e)
                                                    If e.Data IsNot Nothing Then SyncLock m_ServerLines : m_ServerLines.Add(e.Data) : End SyncLock
                                                End Sub
        m_Server.BeginOutputReadLine()
        Assert.True(WaitFor(Function() m_ServerLines.Count > 0, 20000), "the deploy server did not start")
        SetServiceAddress("http://127.0.0.1:" & port & "/AppDeploy/AppDeployWS.asmx")
    End Sub

    ' The packages the server has sent, as "GET Name Version".
    Public Function ServerLines() As List(Of String)
        SyncLock m_ServerLines
            Return m_ServerLines.FindAll(Function(line) line.StartsWith("GET "))
        End SyncLock
    End Function

    ' A file the launcher keeps in isolated storage, or Nothing.
    Public Function IsoFile(ByVal name As String) As String
        For Each found As String In Directory.GetFiles(Home, name, SearchOption.AllDirectories)
            Return found
        Next
        Return Nothing
    End Function

    Public Function IsoSettings(ByVal name As String) As String
        Dim file As String = IsoFile(name)
        Return If(file Is Nothing, "", IO.File.ReadAllText(file))
    End Function

    ' How many of the main program's stand-ins run from the install folder.
    Public Function FrameworkCount() As Integer
        ' The bracket keeps the pattern from matching the shell that runs pgrep.
        Return CInt(Shell("pgrep -c -f " & Path.Combine(InstallFolder, "CalvavioFramework[.]exe")))
    End Function

    ' Whether the main program's stand-in runs from the install folder and shows its window.
    Public Function FrameworkStarted() As Boolean
        Return FrameworkCount() > 0 AndAlso Shell("xdotool search --name '^Calvavio Start$'").Length > 0
    End Function

    ' Ends the main program's stand-in, whose window would make the next start end at once.
    Public Sub EndFramework()
        EndProcesses(Path.Combine(InstallFolder, "CalvavioFramework[.]exe"))
    End Sub

    ' Ends the processes whose command line matches and waits until they are gone. A bracket in
    ' the pattern keeps it from matching the shell that runs pkill.
    Private Shared Sub EndProcesses(ByVal pattern As String)
        Shell("pkill -f " & pattern)
        Assert.True(WaitFor(Function() Shell("pgrep -f " & pattern).Length = 0, 20000), "still running: " & pattern)
    End Sub

    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean), ByVal milliseconds As Integer) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > milliseconds Then Return False
            Thread.Sleep(200)
        Loop
        Return True
    End Function

    Public Shared Shadows Function Shell(ByVal command As String) As String
        Dim info As New ProcessStartInfo("/bin/sh", "-c """ & command.Replace("""", "\""") & """")
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Using child As Process = Process.Start(info)
            Dim output As String = child.StandardOutput.ReadToEnd()
            child.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ' Waits for a shown window with exactly this title and returns its id.
    Public Shared Function WaitWindow(ByVal title As String) As String
        Dim id As String = ""
        Assert.True(WaitFor(Function()
                                id = Shell("xdotool search --onlyvisible --name '^" & title & "$' | head -1")
                                Return id.Length > 0
                            End Function, 30000), "no window """ & title & """")
        Return id
    End Function

    ' Types text, when given, into the window and presses Enter.
    Public Shared Sub Answer(ByVal window As String, ByVal text As String)
        Thread.Sleep(500)
        Shell("xdotool windowfocus " & window)
        Thread.Sleep(300)
        If text.Length > 0 Then Shell("xdotool type '" & text & "'")
        Shell("xdotool key Return")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If m_Server IsNot Nothing Then m_Server.Kill()
        EndProcesses(Root & "[/]")
        Shell("rm -rf " & Root)
    End Sub

End Class
