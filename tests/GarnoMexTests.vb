Imports System.IO
Imports Xunit

Public Class GarnoMexTests

    ''' <summary>
    ''' The nine file names each test folder gets. ValueCount is checked against these.
    ''' </summary>
    Private Shared ReadOnly FontFiles() As String = {"ACCUJEN.FON", "ACCUMON.FON", "ACCUSHI.FON", "O7_LIST.FON", "O7_PSWD.FON", "O7_SYSTM.FON", "O7_TABLE.FON", "PASSWORD.FON", "SLROCR-B.FON"}
    ''' <summary>
    ''' Key under HKEY_LOCAL_MACHINE whose values the tests read from the sandbox's Mono registry.
    ''' </summary>
    Private Const FontsKey As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts"

    ' A folder holding a real font under each of the nine names.
    Private Shared Function FontFolder(ByVal run As Sandbox) As String
        Dim folder As String = Path.Combine(run.Root, "fonts")
        Directory.CreateDirectory(folder)
        For Each name As String In FontFiles
            ' One real TrueType file copied under every name, so each file loads as a font
            ' whatever its extension says.
            File.Copy("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf", Path.Combine(folder, name))
        Next
        Return folder
    End Function

    Private Shared Function FontValues(ByVal run As Sandbox) As String
        ' The Mono registry keeps a key as a lower-cased folder path holding values.xml. It gives
        ' "" while the key has not been written.
        Dim file As String = Path.Combine(run.Registry, "LocalMachine", FontsKey.ToLowerInvariant().Replace("\", "/"), "values.xml")
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    Private Shared Function ValueCount(ByVal values As String) As Integer
        ' Splitting on "<value " gives one piece more than there are matches: two values give
        ' three pieces, so 2.
        Return values.Split(New String() {"<value "}, StringSplitOptions.None).Length - 1
    End Function

    <Fact>
    Public Sub InstallModeWritesTheFontsItAddsKeepsAValueAlreadyThereAndRetriesAFailedFont()
        Using run As New Sandbox()
            ' The test expects ACCUSHI.FON to land under this name, so the program must keep
            ' OLD.FON here and not overwrite it.
            run.SetRegistryValue(FontsKey, "Accushi 12 V1.0", "OLD.FON")
            Dim folder As String = FontFolder(run)
            ' PASSWORD.FON is made into a file that is not a font, so it must not be registered.
            File.WriteAllText(Path.Combine(folder, "PASSWORD.FON"), "no font")
            run.RunGarnoMex("""" & folder & """ -x")
            Dim values As String = FontValues(run)
            ' 8 = the preset value plus seven fonts; ACCUSHI.FON and PASSWORD.FON add none.
            Assert.Equal(8, ValueCount(values))
            Assert.Contains(">O7_LIST.FON<", values)
            Assert.Contains(">SLROCR-B.FON<", values)
            Assert.Contains(">OLD.FON<", values)
            Assert.DoesNotContain(">ACCUSHI.FON<", values)
            Assert.DoesNotContain(">PASSWORD.FON<", values)

            ' Putting a real font in place and running again shows that a font which failed before
            ' is tried again.
            File.Copy("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf", Path.Combine(folder, "PASSWORD.FON"), True)
            run.RunGarnoMex("""" & folder & """ -x")
            Assert.Contains(">PASSWORD.FON<", FontValues(run))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutInstallFlagItStartsASecondRunThatInstalls()
        Using run As New Sandbox()
            run.RunGarnoMex("""" & FontFolder(run) & """")
            ' RunGarnoMex waits only for the first process, so the test polls for up to 30 s until
            ' all nine values appear.
            Assert.True(Sandbox.WaitFor(Function() ValueCount(FontValues(run)) = 9, 30000), FontValues(run))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutArgumentItEndsAndDoesNothing()
        Using run As New Sandbox()
            Assert.Equal(0, run.RunGarnoMex("").ExitCode)
            ' The pause leaves time for a second run, if one were started, before the test checks
            ' that nothing was written.
            Threading.Thread.Sleep(2000)
            Assert.Equal("", FontValues(run))
        End Using
    End Sub

End Class
