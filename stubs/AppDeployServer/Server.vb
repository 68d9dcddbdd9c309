' Serves one request at a time on the Main loop: a GET of GetNewVersionFile.ashx goes to
' SendPackage, any POST goes to Answer, and anything else gets 404. Any exception is printed and
' turns into a 500, and then the response is closed. Answer takes the first element of the SOAP
' body as the operation and reads the data files again for each request. It returns the data set's
' schema followed by a DiffGram inside an element named after the operation plus "Result", or a
' SOAP Client fault for an operation it does not know. Its console lines are what the test sandbox
' waits for and collects.
Imports System.Data
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Xml

''' <summary>
''' Stand-in for the deploy server behind AppDeployWS, for CyroRix's runs and tests. It listens on
''' 127.0.0.1 at the port its first argument gives, and answers from the data folder its second
''' argument names: the SOAP 1.1 operations CustomerCurrentVersionsEx and GetCustomer, from
''' customers.xml and versions.xml, in the namespace of each request; and the HTTP GET of
''' GetNewVersionFile.ashx with the package of a module version, zipped from
''' packages\Name\Version, or 404.
''' </summary>
Module Server

    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private m_Data As String

    Sub Main(ByVal args() As String)
        m_Data = args(1)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("AppDeployServer listening on 127.0.0.1:" & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                If context.Request.HttpMethod = "GET" AndAlso context.Request.Url.AbsolutePath.EndsWith("/GetNewVersionFile.ashx") Then
                    SendPackage(context)
                ElseIf context.Request.HttpMethod = "POST" Then
                    Answer(context)
                Else
                    context.Response.StatusCode = 404
                End If
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Function ReadTable(ByVal fileName As String, ByVal tableName As String) As DataTable
        Dim data As New DataSet()
        data.ReadXml(Path.Combine(m_Data, fileName))
        Return data.Tables(tableName)
    End Function

    ' The rows of a data file whose key column holds the customer's GUID, as a table of the given
    ' column types; a CustomerGUID column stays behind.
    Private Function CustomerRows(ByVal fileName As String, ByVal tableName As String, ByVal keyColumn As String, ByVal guid As String, ByVal types As Dictionary(Of String, Type)) As DataTable
        Dim source As DataTable = ReadTable(fileName, tableName)
        Dim result As New DataTable(tableName)
        For Each column As DataColumn In source.Columns
            If column.ColumnName <> "CustomerGUID" Then
                result.Columns.Add(column.ColumnName, If(types.ContainsKey(column.ColumnName), types(column.ColumnName), GetType(String)))
            End If
        Next
        For Each row As DataRow In source.Select(keyColumn & " = '" & guid.Replace("'", "''") & "'")
            Dim copy As DataRow = result.NewRow()
            For Each column As DataColumn In result.Columns
                copy(column.ColumnName) = row(column.ColumnName)
            Next
            result.Rows.Add(copy)
        Next
        Return result
    End Function

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As New XmlDocument()
        request.Load(context.Request.InputStream)
        Dim manager As New XmlNamespaceManager(request.NameTable)
        manager.AddNamespace("soap", SoapNamespace)
        Dim operation As XmlElement = CType(request.SelectSingleNode("/soap:Envelope/soap:Body/*", manager), XmlElement)
        Dim ns As String = operation.NamespaceURI
        Dim guidElement As XmlNode = operation.Item("GUID", ns)
        Dim guid As String = If(guidElement Is Nothing, "", guidElement.InnerText)

        Dim result As DataSet = Nothing
        Select Case operation.LocalName
            Case "CustomerCurrentVersionsEx"
                ' A GUID the server does not know gets no data set at all.
                If ReadTable("customers.xml", "Customers").Select("GUID = '" & guid.Replace("'", "''") & "'").Length > 0 Then
                    Dim types As New Dictionary(Of String, Type)
                    For Each name As String In New String() {"Major", "Minor", "Build", "Revision"}
                        types(name) = GetType(Integer)
                    Next
                    result = New DataSet("CustomerCurrentVersionsExDS")
                    result.Tables.Add(CustomerRows("versions.xml", "CustomerCurrentVersions", "CustomerGUID", guid, types))
                End If
            Case "GetCustomer"
                Dim types As New Dictionary(Of String, Type)
                types("Id") = GetType(Integer)
                types("CompanyId") = GetType(Integer)
                types("Alfatester") = GetType(Boolean)
                types("Betatester") = GetType(Boolean)
                result = New DataSet("CustomersDS")
                result.Tables.Add(CustomerRows("customers.xml", "Customers", "GUID", guid, types))
            Case Else
                SendFault(context, "Unknown operation " & operation.LocalName)
                Return
        End Select

        If result IsNot Nothing Then
            result.AcceptChanges()
        End If
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer As XmlWriter = XmlWriter.Create(context.Response.OutputStream, New XmlWriterSettings() With {.Encoding = New Text.UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("Body", SoapNamespace)
            writer.WriteStartElement(operation.LocalName & "Response", ns)
            If result IsNot Nothing Then
                writer.WriteStartElement(operation.LocalName & "Result", ns)
                result.WriteXmlSchema(writer)
                result.WriteXml(writer, XmlWriteMode.DiffGram)
                writer.WriteEndElement()
            End If
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
    End Sub

    Private Sub SendFault(ByVal context As HttpListenerContext, ByVal message As String)
        context.Response.StatusCode = 500
        context.Response.ContentType = "text/xml; charset=utf-8"
        Dim fault As String = "<soap:Envelope xmlns:soap=""" & SoapNamespace & """><soap:Body><soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & Global.System.Security.SecurityElement.Escape(message) & "</faultstring></soap:Fault></soap:Body></soap:Envelope>"
        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(fault)
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

    ' Zips packages\Name\Version of the data folder and sends it; 404 when there is none.
    Private Sub SendPackage(ByVal context As HttpListenerContext)
        Dim query As Specialized.NameValueCollection = context.Request.QueryString
        Console.WriteLine("GET " & query("Name") & " " & query("Version"))
        Dim folder As String = Path.Combine(m_Data, "packages", query("Name"), query("Version"))
        If Not Directory.Exists(folder) Then
            context.Response.StatusCode = 404
            Return
        End If
        Using buffer As New MemoryStream()
            Using archive As New ZipArchive(buffer, ZipArchiveMode.Create, True)
                For Each file As String In Directory.GetFiles(folder, "*", SearchOption.AllDirectories)
                    Dim entry As ZipArchiveEntry = archive.CreateEntry(file.Substring(folder.Length + 1).Replace(Path.DirectorySeparatorChar, "/"c))
                    Using target As Stream = entry.Open(), source As Stream = IO.File.OpenRead(file)
                        source.CopyTo(target)
                    End Using
                Next
            End Using
            context.Response.ContentType = "application/zip"
            context.Response.ContentLength64 = buffer.Length
            buffer.Position = 0
            buffer.CopyTo(context.Response.OutputStream)
        End Using
    End Sub

End Module
