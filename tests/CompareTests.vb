Imports System.IO
Imports CyroRix.AppDeploy
Imports Xunit

Public Class CompareTests

    ''' <summary>
    ''' Builds a data set with one CustomerCurrentVersions row per array; Rows.Add fills the columns
    ''' in array order.
    ''' </summary>
    Private Shared Function Versions(ParamArray rows()() As Object) As CustomerCurrentVersionsExDS
        Dim list As New CustomerCurrentVersionsExDS
        For Each values() As Object In rows
            list.CustomerCurrentVersions.Rows.Add(values)
        Next
        Return list
    End Function

    ' Writes the list to AppversionsNova.xml and reads it back, as the launcher does.
    Private Shared Function SavedAndRead(ByVal list As CustomerCurrentVersionsExDS) As CustomerCurrentVersionsExDS
        ' The random prefix keeps tests run in parallel from sharing a file. Finally deletes the
        ' file even when writing or reading throws.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & "AppversionsNova.xml")
        Try
            list.WriteXml(file)
            Dim read As New CustomerCurrentVersionsExDS
            read.ReadXml(file)
            Return read
        Finally
            IO.File.Delete(file)
        End Try
    End Function

    Private Shared Function Same(ByVal server As CustomerCurrentVersionsExDS, ByVal saved As CustomerCurrentVersionsExDS) As Boolean
        ' Only the saved side goes through the file round trip, so each test compares a fresh
        ' server answer with what the launcher would read back from disk.
        Return CyroRix.frmSplash.CompareDTODataTable(server.CustomerCurrentVersions, SavedAndRead(saved).CustomerCurrentVersions)
    End Function

    ''' <summary>
    ''' Shared sample rows. Tests clone them before changing a value, so the other tests still see
    ''' the originals.
    ''' </summary>
    Private Shared ReadOnly Hyra() As Object = {"CalvavioHyra", "Hyra", "CalvavioHyra.dll", "CalvavioHyra/CalvavioHyra.dll", 4, 12, 1, 5}
    Private Shared ReadOnly Reports() As Object = {"CalvavioReports", "Rapporter", "CalvavioReports.dll", "", 4, 12, 2, 0}

    <Fact>
    Public Sub EqualListsAreTheSame()
        Assert.True(Same(Versions(Hyra, Reports), Versions(Hyra, Reports)))
    End Sub

    <Fact>
    Public Sub OneDifferingValueMakesThemDiffer()
        Dim newer() As Object = CType(Reports.Clone(), Object())
        ' Clone is shallow, but the element is replaced rather than changed, so Reports keeps its
        ' value.
        newer(6) = 3
        Assert.False(Same(Versions(Hyra, newer), Versions(Hyra, Reports)))
    End Sub

    <Fact>
    Public Sub DBNullMatchesOnlyDBNull()
        Dim unnamed() As Object = CType(Hyra.Clone(), Object())
        unnamed(1) = DBNull.Value
        ' Checked in both orders, because only the saved side is written to a file and read back.
        Assert.False(Same(Versions(unnamed), Versions(Hyra)))
        Assert.False(Same(Versions(Hyra), Versions(unnamed)))
        Assert.True(Same(Versions(unnamed), Versions(unnamed)))
    End Sub

    <Fact>
    Public Sub DifferentRowCountsDiffer()
        Assert.False(Same(Versions(Hyra, Reports), Versions(Hyra)))
        ' One row against none, so a differing row count alone must make the result false.
        Assert.False(Same(Versions(Hyra), Versions()))
    End Sub

End Class
