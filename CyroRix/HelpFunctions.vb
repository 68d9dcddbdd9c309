Imports System.IO
Imports System.IO.Compression
Imports System.Net

''' <summary>
''' Used through its Shared method only; it holds no state.
''' </summary>
Public Class HelpFunctions

    ''' <summary>
    ''' Downloads the package of one module version from the deploy server beside serviceUrl into
    ''' localZipFile, while progressLabel shows how much has arrived, and extracts it into that
    ''' file's folder. Returns the local file's path; any failure throws.
    ''' </summary>
    Public Shared Function GetNewVersionFile(ByVal localZipFile As String, ByVal progressLabel As Label, ByVal serviceUrl As String, ByVal name As String, ByVal version As String, ByVal licenseNumber As String, ByVal flag As String) As String
        Dim address As New Uri(New Uri(serviceUrl), "GetNewVersionFile.ashx?Name=" & Uri.EscapeDataString(name) & "&Version=" & Uri.EscapeDataString(version) & "&GUID=" & Uri.EscapeDataString(licenseNumber) & "&Flag=" & Uri.EscapeDataString(flag))
        ' The label's text before the download is the prefix of every progress update and is put
        ' back at the end.
        Dim text As String = progressLabel.Text
        Using response As WebResponse = WebRequest.Create(address).GetResponse()
            Using source As Stream = response.GetResponseStream(), target As FileStream = File.Create(localZipFile)
                Dim buffer(65535) As Byte
                Dim total As Long = 0
                Dim count As Integer = source.Read(buffer, 0, buffer.Length)
                Do While count > 0
                    target.Write(buffer, 0, count)
                    total += count
                    ' Integer division gives whole kilobytes, so 150000 bytes show as " (146 kB)".
                    progressLabel.Text = text & " (" & (total \ 1024) & " kB)"
                    ' Lets the form repaint the label and answer input while this loop blocks the
                    ' calling thread.
                    Application.DoEvents()
                    count = source.Read(buffer, 0, buffer.Length)
                Loop
            End Using
        End Using

        ' The package is unpacked beside the zip file, keeping the relative paths of its entries.
        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(localZipFile))
        Using archive As ZipArchive = ZipFile.OpenRead(localZipFile)
            For Each entry As ZipArchiveEntry In archive.Entries
                Dim destination As String = Path.Combine(folder, entry.FullName)
                ' An entry whose Name is empty is a folder entry (its FullName ends in "/"), so
                ' only the folder is made.
                If entry.Name.Length = 0 Then
                    Directory.CreateDirectory(destination)
                Else
                    ' ExtractToFile needs the parent folder to exist; True overwrites files left
                    ' by an earlier version.
                    Directory.CreateDirectory(Path.GetDirectoryName(destination))
                    entry.ExtractToFile(destination, True)
                End If
            Next
        End Using
        ' Reached only when both the download and the extraction succeed.
        progressLabel.Text = text
        Return localZipFile
    End Function

End Class
