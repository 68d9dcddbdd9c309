Imports Microsoft.Win32
Imports System.Configuration
Imports System.Reflection
Imports System.Threading
Imports CyroRix.AppDeploy


Public Class frmSplash


#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		Const strWindowName As String = "Calvavio Start"
		' Any top-level window with this exact title counts as a running instance. The check runs
		' before this form is shown.
		Dim lngWindowHandle As IntPtr = FindWindow(vbNullString, strWindowName)

		' Kontrollera om Calvavio Start redan är startad
		If lngWindowHandle.ToInt32 <> 0 Then
			m_CalvavioNovaStarted = True
			m_CalvavioNovaHandle = lngWindowHandle
		End If

	End Sub


	Private Structure POINTAPI
		Dim x As Integer
		Dim y As Integer
	End Structure


	Private Structure RECT
		Dim Left As Integer
		Dim Top As Integer
		Dim Right As Integer
		Dim Bottom As Integer
	End Structure


	Private Structure WINDOWPLACEMENT
		Dim Length As Integer
		Dim flags As Integer
		Dim showCmd As Integer
		Dim ptMinPosition As POINTAPI
		Dim ptMaxPosition As POINTAPI
		Dim rcNormalPosition As RECT
	End Structure

	' SHOWWINDOW Constants
	Public Const SW_HIDE As Integer = 0
	Public Const SW_SHOWNORMAL As Integer = 1
	Public Const SW_SHOWMINIMIZED As Integer = 2
	Public Const SW_SHOWMAXIMIZED As Integer = 3
	Public Const SW_SHOW As Integer = 5

	' WINDOWPLACEMENT flags
	Public Const WPF_RESTORETOMAXIMIZED As Integer = 2

	Public Const WM_USER As Integer = &H400
	' The WM_CalvavioNovaStarted is sent from CalvavioFramework.frmMain.New
	Public Const WM_CalvavioNovaStarted As Integer = WM_USER + 2

	Private m_CalvavioNovaStarted As Boolean = False
	Private m_CalvavioNovaHandle As IntPtr
	Private m_LicenseNumber As String = ""
	Private m_dsApps As CustomerCurrentVersionsExDS
	Private m_ShowProxySettings As Boolean = False

	Private Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As String) As Integer

	Private Declare Auto Function FindWindow Lib "user32.dll" Alias "FindWindow" (<MarshalAs(UnmanagedType.LPTStr)> ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr

	Private Declare Auto Function GetWindowPlacement Lib "user32.dll" Alias "GetWindowPlacement" (ByVal hWnd As IntPtr, ByRef lpwndpl As WINDOWPLACEMENT) As Integer

	Private Declare Auto Function ShowWindow Lib "user32.dll" Alias "ShowWindow" (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Integer

	Private Declare Auto Function SetForegroundWindow Lib "user32.dll" Alias "SetForegroundWindow" (ByVal hWnd As IntPtr) As Integer

#End Region


	<STAThread()>
	Public Shared Sub Main()
		Application.Run(My.Forms.frmSplash)
	End Sub

	' This property is really needed. It prevents the splash screen from starting Calvavio Start TWICE when the 
	' runtime has already created a second instance of Calvavio Start. For whatever reason, the runtime creates a new 
	' instance of an application when it receives a "Windows Shell Document Handling Verb". Hence, the decision to start 
	' a new instance of Calvavio Start is intercepted by the runtime, never making it to the following code.
	Private ReadOnly Property AllowMultipleinstances() As Boolean
		Get
			' Initialisera inställningar - lagra i \Documents and Settings\<USERNAME>\Application Data\Calvavio Fastighetssystem AB\Calvavio Start
			Const strAllowMultipleInstances As String = "chkAllowMultipleInstances"
			Dim settings As IsoStoreSettings
			settings = New IsoStoreSettings("CalvavioFrameWork.frmUserOptions.config")
			Try
				' Only the exact stored text "True" allows a second instance. A read failure
				' counts as not allowed.
				If settings.ReadSetting(strAllowMultipleInstances, "False") = "True" Then
					Return True
				Else
					Return False
				End If
			Catch ex As Exception
				Return False
			End Try
		End Get
	End Property

	Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try

			' Settings
			Dim BackGroundColor As Color = Color.FromArgb(150, 25, 50)
			Me.lblAppName.Text = "Start"
			Me.lblProgress.ForeColor = System.Drawing.Color.White
			Me.lblProgress.BackColor = BackGroundColor
			Me.lblProgram.ForeColor = System.Drawing.Color.White
			Me.lblProgram.BackColor = BackGroundColor
			Me.lblAppName.ForeColor = System.Drawing.Color.White
			Me.lblAppName.BackColor = BackGroundColor
			Me.logotype.BackColor = BackGroundColor
			Me.BackColor = BackGroundColor

			Me.Width = 543
			Me.Height = 347
			Me.StartPosition = FormStartPosition.CenterScreen

			Me.lblProgress.Text = "Calvavio Start startas, var god vänta..."

			' StartStuff runs synchronously on the UI thread. Showing the form here, plus the
			' DoEvents calls, keeps the labels painted. Visible is already True during Load, so the
			' form is hidden first: Show then maps it at once (Mono maps it only after Load ends).
			Me.Hide()
			Me.Show()

			Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
			Dim attrib As AssemblyProductAttribute = CType(Attribute.GetCustomAttribute(executingAssembly, GetType(AssemblyProductAttribute)), AssemblyProductAttribute)
			' Shows only Major.Minor, for example 4.5 for version 4.5.2.0.
			lblProgram.Text = executingAssembly.GetName().Version.Major & _
				"." & _
				executingAssembly.GetName().Version.Minor

			StartStuff()

		Catch ex As Exception
			MessageBox.Show("Misslyckades med att starta Calvavio Start, klicka på OK och försök igen..." & vbNewLine & vbNewLine & "Felmeddelande: " & ex.Message, "Calvavio Start", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End Try
	End Sub

	Private Sub StartStuff()
		' Get directory info from where the application was started.
		Dim path As String = Assembly.GetExecutingAssembly.CodeBase

		' Search for the last occurence of a slash
		Dim intLocation As Integer = path.LastIndexOf("/")

		' Cut the path at the last slash UNLESS it is the first character pos (indicating invalid path).
		If intLocation > 0 Then

			path = path.Substring(0, intLocation)
		End If

		' Then turn the file URL into a local path (with backslashes on Windows).
		path = New Uri(path).LocalPath

		If Not AllowMultipleinstances Then

			' A second Calvavio Start window should not be started if it is already started
			If m_CalvavioNovaStarted Then

				' If CalvavioNova start window is currently running then bring it to the front and exit
				ShowWindowX(m_CalvavioNovaHandle)
				SetForegroundWindow(m_CalvavioNovaHandle)
				' The receiver must define the same message number, WM_USER + 2 = &H402.
				SendMessage(m_CalvavioNovaHandle, WM_CalvavioNovaStarted, 0, "")
				End
			End If
		End If

		' Kontrollera att nuvarande Windows-användare har skrivrättigheter till katalogen där Calvavio Start kommer att installeras.
		' Ett enkelt sätt teste är att lokalt göra en temporär katalog och ett filnamn. Det är säkert. 
		Try
			' The name is made in the install folder, whatever the working directory. The tick
			' count makes the name unique for each start.
			Dim tempPath As String = IO.Path.Combine(path, "~" & Now.Ticks.ToString & ".temp")
			System.IO.File.Create(tempPath).Close()
			System.IO.File.Delete(tempPath)
			' Directory.Delete fails on a non-empty folder, and that failure, like any other here,
			' ends the process through the Catch below.
			If System.IO.Directory.Exists(tempPath) Then
				System.IO.Directory.Delete(tempPath)
			End If
			System.IO.Directory.CreateDirectory(tempPath)
			System.IO.Directory.Delete(tempPath)
		Catch exWriteAccess As Exception
			MessageBox.Show("Kan inte starta. Inloggad användare måste ha fullständiga rättigheter i katalog '" & path & "', kontakta systemadministratören för hjälp." & vbNewLine & vbNewLine & "Felmeddelande:" & vbNewLine & exWriteAccess.Message, "Calvavio Start, rättigheter saknas", MessageBoxButtons.OK, MessageBoxIcon.Information)
			End
		End Try

		Dim settings As IsoStoreSettings = New IsoStoreSettings("license.config", True)

		' Leta efter licensnummer i katalogen \Documents and Settings\<USERNAME>\Application Data\Calvavio Fastighetssystem AB\Calvavio Start
		m_LicenseNumber = settings.ReadSetting("LicenseNumber", "")

		' Leta efter licensnummer i registry under path HKLM\Software\Calvavio Fastighetssystem AB\Vsoc\Settings.
		If m_LicenseNumber.Length <> 36 Then
			' Runs only when isolated storage gives no 36-character value. CreateSubKey under HKLM
			' needs write access, and any failure leaves the previous value.
			Try
				Dim Key As RegistryKey
				Key = Registry.LocalMachine.CreateSubKey("Software\Calvavio Fastighetssystem AB\Vsoc\Settings")

				Try
					m_LicenseNumber = CType(Key.GetValue("LicenseNumber", ""), String)
				Catch ex As Exception

				End Try
			Catch ex As Exception

			End Try
		End If

		' These AppSettings text values are converted to Boolean. Text that does not convert
		' throws, and frmSplash_Load reports the error.
		m_RunOffline = ConfigurationManager.AppSettings("RunOffline")
		m_ShowProxySettings = ConfigurationManager.AppSettings("ShowProxySettings")

		If m_LicenseNumber.Length <> 36 Then
			' Fråga efter licensnummer
			m_LicenseNumber = InputDialog.InputBox("Ange licensnummer", "Licensnummer", "")
			' Any length other than 36 ends the process, so later code can rely on exactly 36
			' characters or an empty value.
			If m_LicenseNumber.Length <> 36 Then
				MessageBox.Show("Kan inte starta. Felaktigt licensnummer angivet.", "Calvavio Start", MessageBoxButtons.OK, MessageBoxIcon.Information)
				End
			End If
		End If

		' Kontrollera om nationella uppgraderingar finns
		Me.lblProgress.Text = "Söker efter uppgraderingar"
		Application.DoEvents()

		Dim wsAppdeploy As AppDeployWS
		wsAppdeploy = New AppDeployWS()

		' Kontrollera om det krävs en proxy för att komma åt webben.
		Dim frm As New frmAskWebServiceProxy
		' frm.Proxy is passed to the service even when the dialog is not shown.
		If frm.ShowProxyDialog Then
			frm.StartPosition = FormStartPosition.CenterScreen
			frm.ShowDialog()
			Application.DoEvents()
		End If

		Dim dsDTO As CustomerCurrentVersionsExDS
		If Not m_RunOffline AndAlso m_LicenseNumber.Length > 0 Then
			Try
				wsAppdeploy.Proxy = frm.Proxy
				' 30 seconds, in milliseconds.
				wsAppdeploy.Timeout = 1000 * 30
				' An exception here or in InitUrls reaches the Catch below, which drops any
				' version list already fetched and skips the upgrade.
				dsDTO = wsAppdeploy.CustomerCurrentVersionsEx(m_LicenseNumber, "")

				' Tillfällig lösning (Mars 2010) för om en kund söker fel licensnr (ett gammalt licensnr som inte längre gäller)
				If dsDTO Is Nothing Then
					' An empty number disables automatic install further down and is saved at the
					' end, so the next start asks for the number again.
					m_LicenseNumber = ""
				End If

				' Initiera webbadresser i IsoStore om de inte redan är initierade.
				InitUrls(wsAppdeploy)

			Catch exAppDeploy As Exception
				Try
					Dim fs As System.IO.FileStream
					' File.Create overwrites, so the log keeps only the latest failure. Errors
					' while logging are ignored.
					fs = System.IO.File.Create(IO.Path.Combine(path, "NorneTor.log"))
					Dim log As New System.IO.StreamWriter(fs)
					log.WriteLine(DateAndTime.Now.ToString)
					log.WriteLine("Kunde inte kontakta http://dotnettools.calvavio.example för att kontrollera om det finns nya uppgraderingar. Kontakta systemadministratören för hjälp med att åtgärda problemet.")
					log.WriteLine("Felmeddelande: " & exAppDeploy.ToString)
					log.Flush()
					log.Close()
				Catch

				End Try

				Me.lblProgress.Text = "Kunde inte kontakta dotnettools.calvavio.example för att kontrollera om det finns nya uppgraderingar..."
				Application.DoEvents()
				' Pauses three seconds so the message can be read before startup continues.
				Thread.Sleep(3000)
				dsDTO = Nothing
			End Try
		Else
			If Not m_RunOffline Then
				m_LicenseNumber = ""
			End If
			dsDTO = Nothing
		End If

		Application.DoEvents()

		Me.lblProgress.Text = "Läser in befintliga versioner."
		Application.DoEvents()
		' Läs servade versioner

		Try
			' If the file is missing, m_dsApps stays an empty dataset. Its zero rows then differ
			' from any non-empty server list, so every app is installed.
			m_dsApps = New CustomerCurrentVersionsExDS
			m_dsApps.ReadXml(IO.Path.Combine(path, "AppversionsNova.xml"))
		Catch ex As Exception
			Me.lblProgress.Text = "Hittade inga befintliga versioner"
		End Try

		' Kontrollera om appar finns i nationell uppgradering
		If Not m_RunOffline AndAlso Not m_dsApps Is Nothing Then
			' Kontrollera ofullständiga installationer
			If dsDTO Is Nothing Then
				' If the user is connected to a SOHO or other non domain network DNS cache queries will
				' most likely not update in a timely manner -> Version check/upgrade will fail for the 
				' user!
				' Two possible solution:
				' 1) Ignore it, it's a rather special case (SOHO + No Domain Controller) +
				'    Even if the version check fails we need to start the app at least once.
				'    The user can't start Calvavio Start momentarily but at least can he/she restart in a few min.
				' or
				' 2) Revert to using previously saved Appversions file.
			Else

				' Kontrollera ifall versionerna i server-filen och client-filen är lika, i så fall behöver inte
				' ett versionsbyte krävas, men om en version är nyare på servern, kör versionsbyte på alla appar.
				Me.lblProgress.Text = "Söker efter uppgraderingar, jämför versioner."
				Application.DoEvents()
				If Not CompareDTODataTable(dsDTO.CustomerCurrentVersions, m_dsApps.CustomerCurrentVersions) Then
					Me.lblProgress.Text = "Söker efter uppgraderingar, uppgraderingar finns. Installerar dessa."
					Application.DoEvents()

					Dim frmInstall As New frmInstall
					frmInstall.LicenseNumber = m_LicenseNumber
					frmInstall.Apps = dsDTO
					frmInstall.AppsCurrent = m_dsApps
					frmInstall.Path = path
					frmInstall.SplashForm = Me
					frmInstall.AutomaticUpdate = True
					frmInstall.ProgressLabel = lblProgress

					' Without a licence number the install runs as a dialog, and Cancel keeps the
					' old versions. Otherwise it runs unattended by calling the OK handler
					' directly.
					If m_LicenseNumber.Length = 0 Then
						Application.DoEvents()

						frmInstall.StartPosition = FormStartPosition.CenterScreen
						Dim Result As DialogResult = frmInstall.ShowDialog()
						If Not Result = Windows.Forms.DialogResult.Cancel Then
							m_dsApps = dsDTO
						End If
					Else
						frmInstall.btnOk_Click(Nothing, Nothing)
						m_dsApps = dsDTO
					End If

					' Spara nuvarande licensnummer för användning vid återstart av programmet.
					m_LicenseNumber = frmInstall.LicenseNumber
				End If
			End If
			Me.lblProgress.Text = "Söker efter uppgraderingar, klart."
			Application.DoEvents()
		End If


		Me.lblProgress.Text = "Startar Calvavio Start, var god vänta..."
		Application.DoEvents()

		' Spara nuvarande licensnummer för användning vid återstart av programmet.
		If m_LicenseNumber.ToLower <> settings.ReadSetting("LicenseNumber", "").ToLower Then
			' Compares case-insensitively and writes only when the number has changed.
			settings.WriteSetting("LicenseNumber", m_LicenseNumber)
			settings.Flush()
			settings = Nothing
		End If

		' Save the current CalvavioNovaToday to the properties that the new instance of CalvavioFramework will use
		' (if it's been set in the app.config)
		Dim settingsCalvavioFramework As New IsoStoreSettings("CalvavioFrameWork.frmUserOptions.config")
		Dim calvavioNovaToday As String = ConfigurationManager.AppSettings("CalvavioNovaToday")
		settingsCalvavioFramework.WriteSetting("CalvavioNovaToday", calvavioNovaToday)
		settingsCalvavioFramework.WriteSetting("RunOffline", m_RunOffline)
		settingsCalvavioFramework.WriteSetting("ShowProxySettings", m_ShowProxySettings)
		settingsCalvavioFramework.Flush()


		' Start Calvavio Start
		Dim process As New Process()
		' The working directory is the install folder, so the child resolves relative paths there.
		process.StartInfo.FileName = IO.Path.Combine(path, "CalvavioFramework.exe")
		process.StartInfo.WorkingDirectory = path
		process.StartInfo.WindowStyle = ProcessWindowStyle.Normal
		' Start does not wait for the child. Disposing the form passed to Application.Run right
		' after ends the message loop and this process.
		process.Start()

		' End splash process
		Me.Dispose()
		Return
	End Sub

	''' <summary>
	''' Fills only addresses that are still empty and never overwrites a stored one. It calls the
	''' service only when at least one of the four is missing.
	''' </summary>
	Private Sub InitUrls(ByVal wsAppdeploy As AppDeploy.AppDeployWS)
		Const strCalvavioEnergiWeb As String = "CalvavioEnergiWeb"
		Const strCalvavioFelanmalanWeb As String = "CalvavioFelanmalanWeb"
		Const strCalvavioWebEss As String = "CalvavioWebEss"
		Const strCalvavioMarknad As String = "CalvavioMarknad"

		Dim settings As IsoStoreSettings
		settings = New IsoStoreSettings("CalvavioFrameWork.frmMain.config")

		Dim CalvavioEnergiWeb As String = settings.ReadSetting(strCalvavioEnergiWeb, "")
		Dim CalvavioFelanmalanWeb As String = settings.ReadSetting(strCalvavioFelanmalanWeb, "")
		Dim CalvavioWebEss As String = settings.ReadSetting(strCalvavioWebEss, "")
		Dim CalvavioMarknad As String = settings.ReadSetting(strCalvavioMarknad, "")

		' If we do have all four addresses then - done:)
		If CalvavioEnergiWeb.Length > 0 _
			AndAlso CalvavioWebEss.Length > 0 _
			AndAlso CalvavioFelanmalanWeb.Length > 0 _
			AndAlso CalvavioMarknad.Length > 0 Then Return

		Dim dsDTO As CustomersDS
		' We do not have all necessary addresses -> initiate them!
		' Id + Name of customer
		dsDTO = wsAppdeploy.GetCustomer(m_LicenseNumber)

		If dsDTO.Customers.Count > 0 Then

			Dim dtoCustomers As CustomersDS.CustomersRow
			dtoCustomers = dsDTO.Customers.Item(0)

			Dim currentCalvavioEnergiWebUrl As String = ""
			' Typed row properties throw on DBNull. The two columns below are read through the
			' indexer and checked first.
			Dim currentCalvavioFelanmalanWebUrl As String = dtoCustomers.WebFelanUrl
			Dim currentCalvavioWebEssUrl As String = dtoCustomers.WebEssUrl
			Dim currentCalvavioMarknadUrl As String = ""

			If Not IsDBNull(dtoCustomers("EnergiWebUrl")) Then
				currentCalvavioEnergiWebUrl = dtoCustomers("EnergiWebUrl")
			End If

			If Not IsDBNull(dtoCustomers("MarknadUrl")) Then
				currentCalvavioMarknadUrl = dtoCustomers("MarknadUrl")
			End If

			If CalvavioEnergiWeb.Length <= 0 AndAlso currentCalvavioEnergiWebUrl.Length > 0 Then
				settings.WriteSetting(strCalvavioEnergiWeb, currentCalvavioEnergiWebUrl)
				settings.Flush()
			End If
			If CalvavioFelanmalanWeb.Length <= 0 AndAlso currentCalvavioFelanmalanWebUrl.Length > 0 Then
				settings.WriteSetting(strCalvavioFelanmalanWeb, currentCalvavioFelanmalanWebUrl)
				settings.Flush()
			End If

			If CalvavioWebEss.Length <= 0 AndAlso currentCalvavioWebEssUrl.Length > 0 Then
				settings.WriteSetting(strCalvavioWebEss, currentCalvavioWebEssUrl)
				settings.Flush()
			End If

			If CalvavioMarknad.Length <= 0 AndAlso currentCalvavioMarknadUrl.Length > 0 Then
				settings.WriteSetting(strCalvavioMarknad, currentCalvavioMarknadUrl)
				settings.Flush()
			End If
		End If
	End Sub


	''' <summary>
	''' Compares rows by position, so identical rows in a different order count as different. Only
	''' the writable columns of dt1 that also exist in dt2 are checked, and DBNull matches only
	''' DBNull. Tables with different row counts are never equal.
	''' </summary>
	Public Shared Function CompareDTODataTable( _
		ByVal dt1 As DataTable, _
		ByVal dt2 As DataTable _
		) As Boolean
		Dim result As Boolean = True

		If dt1.Rows.Count <> dt2.Rows.Count Then
			Return False
		End If

		Dim rowNum As Integer
		Dim dc As DataColumn
		For rowNum = 0 To dt1.Rows.Count - 1
			For Each dc In dt1.Columns
				If (dc.ReadOnly = False) Then
					' Jämför kolumner i nuvarande DataRow.
					If (dt2.Columns.Contains(dc.ColumnName)) Then

						If IsDBNull(dt1.Rows(rowNum)(dc.ColumnName)) Or IsDBNull(dt2.Rows(rowNum)(dc.ColumnName)) Then
							If IsDBNull(dt1.Rows(rowNum)(dc.ColumnName)) And IsDBNull(dt2.Rows(rowNum)(dc.ColumnName)) Then
								' Ok
							Else
								Return False
							End If
						Else
							If dt1.Rows(rowNum)(dc.ColumnName) <> dt2.Rows(rowNum)(dc.ColumnName) Then
								Return False
							End If
						End If

					End If
				End If
			Next
		Next

		Return result
	End Function


	Private m_RunOffline As Boolean = False
	Private Sub ShowWindowX(ByVal hwnd As IntPtr)
		Dim wnd As WINDOWPLACEMENT = Nothing
		' GetWindowPlacement needs Length set to the structure size first. Eleven Integer fields
		' give 44 bytes.
		wnd.Length = Len(wnd)
		Call GetWindowPlacement(hwnd, wnd)
		' Calvavio Start minimized?
		If wnd.showCmd = SW_SHOWMINIMIZED Then
			' Was Calvavio Start previously maximized before minimized?
			If (wnd.flags And WPF_RESTORETOMAXIMIZED) Then
				Call ShowWindow(hwnd, SW_SHOWMAXIMIZED)
			Else
				Call ShowWindow(hwnd, SW_SHOWNORMAL)
			End If
		Else
			Call ShowWindow(hwnd, SW_SHOW)
		End If
	End Sub

End Class
