' Installs a fixed set of font files from a folder given as the first command-line argument and
' records each one under the machine Fonts registry key. Main runs twice: a plain launch starts
' GarnoMex.exe from its own directory, passing the quoted folder plus "-x". The relaunched process
' sees -x, calls InstallFonts for each font, then broadcasts a font-change message. GetArguments
' fills the shared m_fontpath and ends the process when no argument is given.
Imports Microsoft.Win32
Imports System.Windows.Forms

Module Module1

    ' Two key constants required to make font send out notification
    Private Const WM_FONTCHANGE As Int32 = &H1D
    ''' <summary>
    ''' Broadcast handle, so the message reaches every top-level window.
    ''' </summary>
    Private Const HWND_BROADCAST As Int32 = &HFFFF&

    Private WithEvents m_Timer As Timer
    Private m_fontpath As String
    Private Declare Function CreateScalableFontResource Lib "gdi32" Alias "CreateScalableFontResourceA" (ByVal fHidden As Integer, ByVal lpszResourceFile As String, ByVal lpszFontFile As String, ByVal lpszCurrentPath As String) As Integer
    Private Declare Function AddFontResource Lib "gdi32" Alias "AddFontResourceA" (ByVal lpFileName As String) As Integer
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    Private RegLocate As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts"


    Sub Main(ByVal CmdArgs() As String)
        Try
            Dim InstallMode = False
            ' Any argument beginning with -x turns on install mode, wherever it appears.
            For Each CmdArg In CmdArgs
                If CmdArg.StartsWith("-x") Then
                    InstallMode = True
                End If
            Next

            ' For the relaunch command line "folder" -x, GetArguments picks up the folder.
            Call GetArguments(Environment.GetCommandLineArgs())

            If InstallMode Then
                Try
                    m_Timer = New Timer()
                    m_Timer.Interval = 10000

                    Dim Count As Integer = 0

                    ' The relaunch wraps the path in quotes, so they are stripped before
                    ' Path.Combine.
                    m_fontpath = m_fontpath.TrimStart(ControlChars.Quote).TrimEnd(ControlChars.Quote)

                    ' Count adds up AddFontResource results; a font already in the registry adds
                    ' 0.
                    Count += Module1.InstallFonts(m_fontpath, "ACCUJEN.FON", "Accujen 9,10,12 V1.0")
                    Count += Module1.InstallFonts(m_fontpath, "ACCUMON.FON", "Accumon 9,10,12 V1.0")
                    Count += Module1.InstallFonts(m_fontpath, "ACCUSHI.FON", "Accushi 12 V1.0")
                    Count += Module1.InstallFonts(m_fontpath, "O7_LIST.FON", "Omnis Monospace 9,10,12 V1.0")
                    Count += Module1.InstallFonts(m_fontpath, "O7_PSWD.FON", "Omnis Password 12 V1.0")
                    Count += Module1.InstallFonts(m_fontpath, "O7_SYSTM.FON", "Omnis System 12 V1.0")
                    Count += Module1.InstallFonts(m_fontpath, "O7_TABLE.FON", "Omnis Sans Serif 9,10,12 V1.0")
                    Count += Module1.InstallFonts(m_fontpath, "PASSWORD.FON", "AccuWare Password V1.1")
                    Count += Module1.InstallFonts(m_fontpath, "SLROCR-B.FON", "SilverOCR-B (TrueType)")

                    ' WM_FONTCHANGE tells running applications to reload their font lists.
                    SendMessage(HWND_BROADCAST, WM_FONTCHANGE, 0, 0)
                Catch ex As Exception
                End Try
            Else
                Dim ExecutingPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
                Dim p As New Process()
                p.StartInfo.FileName = System.IO.Path.Combine(ExecutingPath, "GarnoMex.exe")

                Call GetArguments(Environment.GetCommandLineArgs())
                ' Quoting keeps a folder with spaces as a single argument.
                p.StartInfo.Arguments = """" & m_fontpath & """" & " -x"

                p.Start()
            End If
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Environment.ExitCode = 1
        End Try
    End Sub


    ''' <summary>
    ''' Returns the number of fonts AddFontResource added, or 0 if the name already has a registry
    ''' value or an exception occurs.
    ''' </summary>
    Public Function InstallFonts(ByVal fontpath As String, ByVal filename As String, ByVal fontname As String) As Integer
        'SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts

        Dim FontFile As String = System.IO.Path.Combine(fontpath, filename)
        ' CreateSubKey opens the key for writing and creates it if missing, so this needs write
        ' access to HKEY_LOCAL_MACHINE.
        Dim FontsKey As RegistryKey = Registry.LocalMachine.CreateSubKey(Module1.RegLocate)

        ' A missing value comes back as "", so the length check below decides whether to install.
        Dim CurrReg As String = FontsKey.GetValue(fontname, "")

        'OK no entry in the registry, so lets try to put the font in and put a registry entry in
        ' only once it is added, so a font that fails is tried again on the next run
        If CurrReg.Length = 0 Then
            Try
                Dim i As Integer = Module1.AddFontResource(FontFile)
                If i > 0 Then
                    FontsKey.SetValue(fontname, filename)
                End If
                FontsKey.Close()
                Return i
            Catch e As Exception
            End Try
        End If
        FontsKey.Close()

        Return 0
    End Function

    Private Sub GetArguments(ByVal strArguments() As String)
        ' Index 0 is the program path, so an array of length 1 has upper bound 0 and the process
        ' ends.
        If strArguments.GetUpperBound(0) > 0 Then
            m_fontpath = strArguments(1)
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Ends the process whenever the timer fires.
    ''' </summary>
    Private Sub m_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_Timer.Tick
        End
    End Sub

End Module
