Imports System.IO
Imports System.IO.IsolatedStorage

''' <summary>
''' A key/value settings file in the user's isolated storage. What one run writes, the next run
''' reads back. The roaming store is used when asked for, otherwise the local one.
''' </summary>
Public Class IsoStoreSettings

    Private m_FileName As String
    Private m_Roaming As Boolean
    ''' <summary>
    ''' Nothing until Settings() first loads the file; after that it is the in-memory copy that
    ''' every read, write and Flush works on.
    ''' </summary>
    Private m_Settings As Dictionary(Of String, String)

    Public Sub New(ByVal fileName As String)
        Me.New(fileName, False)
    End Sub

    Public Sub New(ByVal fileName As String, ByVal roaming As Boolean)
        m_FileName = fileName
        m_Roaming = roaming
    End Sub

    ''' <summary>
    ''' Each call opens a new store that the caller disposes. User with Assembly gives one store per
    ''' user and assembly, and Roaming adds the roaming flag.
    ''' </summary>
    Private Function OpenStore() As IsolatedStorageFile
        Dim scope As IsolatedStorageScope = IsolatedStorageScope.User Or IsolatedStorageScope.Assembly
        If m_Roaming Then
            scope = scope Or IsolatedStorageScope.Roaming
        End If
        Return IsolatedStorageFile.GetStore(scope, Nothing, Nothing)
    End Function

    ' The file holds one "key=value" line a setting; it is read once, at the first use.
    Private Function Settings() As Dictionary(Of String, String)
        If m_Settings Is Nothing Then
            m_Settings = New Dictionary(Of String, String)
            ' The store is open only while reading; a missing file leaves the dictionary empty.
            Using store As IsolatedStorageFile = OpenStore()
                If store.FileExists(m_FileName) Then
                    Using reader As New StreamReader(New IsolatedStorageFileStream(m_FileName, FileMode.Open, FileAccess.Read, store))
                        Dim line As String = reader.ReadLine()
                        Do While line IsNot Nothing
                            Dim separator As Integer = line.IndexOf("="c)
                            ' A value of 0 or more skips lines without "=" and lines with an empty
                            ' key. The split is at the first "=", so "a=b=c" gives key "a" and
                            ' value "b=c". A later line with the same key replaces an earlier one.
                            If separator > 0 Then
                                m_Settings(line.Substring(0, separator)) = line.Substring(separator + 1)
                            End If
                            line = reader.ReadLine()
                        Loop
                    End Using
                End If
            End Using
        End If
        Return m_Settings
    End Function

    Public Function ReadSetting(ByVal key As String, ByVal defaultValue As String) As String
        Dim value As String = Nothing
        ' A key that is present returns its stored value as is, even "". Only a missing key gives
        ' defaultValue.
        If Settings().TryGetValue(key, value) Then
            Return value
        End If
        Return defaultValue
    End Function

    Public Sub WriteSetting(ByVal key As String, ByVal value As String)
        ' Changes only the memory copy; nothing reaches the file until Flush.
        Settings()(key) = value
    End Sub

    Public Sub Flush()
        Using store As IsolatedStorageFile = OpenStore()
            ' FileMode.Create empties the file and rewrites every setting. Calling Settings()
            ' loads the old file first, so keys this run never touched are kept.
            Using writer As New StreamWriter(New IsolatedStorageFileStream(m_FileName, FileMode.Create, FileAccess.Write, store))
                For Each setting As KeyValuePair(Of String, String) In Settings()
                    writer.WriteLine(setting.Key & "=" & setting.Value)
                Next
            End Using
        End Using
    End Sub

End Class
