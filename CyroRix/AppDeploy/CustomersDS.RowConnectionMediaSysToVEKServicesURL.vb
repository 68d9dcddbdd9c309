Option Strict Off
Option Explicit On

Namespace AppDeploy
Partial Public Class CustomersDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Exposes the ConnectionMediaSys cell of this row as a String. The getter reads the cell
        ''' through the row's DataColumn indexer and converts it, and the setter writes straight
        ''' back into the same cell. Every property below follows the same pattern against a column
        ''' object held by tableCustomers: read, convert, and wrap a failed cast. A change to the
        ''' shape of one accessor usually needs the same change in all the others. The debugger
        ''' attribute lets the debugger step over these accessors instead of stopping inside them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConnectionMediaSys() As String
            Get
                ' Only InvalidCastException is caught here. If tableCustomers is Nothing, the
                ' column lookup fails with an ordinary NullReferenceException rather than the
                ' wrapped exception below.
                Try 
                    ' Indexing by the DataColumn object avoids a lookup by name and returns the
                    ' cell as Object from the Default version. That version is the proposed value
                    ' during BeginEdit and the current value otherwise. CType then turns it into a
                    ' String: a cell holding "abc" returns "abc", an empty string returns ""
                    ' without error, and a DBNull cell makes the conversion throw
                    ' InvalidCastException.
                    Return CType(Me(Me.tableCustomers.ConnectionMediaSysColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows the cast failure as StrongTypingException and keeps the original
                    ' exception as InnerException, so its stack trace survives. Anything else
                    ' raised while reading propagates unchanged, such as
                    ' DeletedRowInaccessibleException for a deleted row. Callers that can meet an
                    ' empty cell should test it first, for example with IsNull on the column,
                    ' rather than relying on this exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionMediaSys' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the DataRow indexer, so the table's ColumnChanging and
                ' ColumnChanged events fire. Outside an edit block, an Unchanged row becomes
                ' Modified; inside BeginEdit the value stays proposed until EndEdit. No check is
                ' made here, so any constraint the column carries is enforced by the row, and its
                ' exception reaches the caller.
                Me(Me.tableCustomers.ConnectionMediaSysColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBVersion uses the same pattern with a String result. The getter returns whatever text
        ''' is stored and does no parsing, so any ordering or comparison of versions is left to the
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DBVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.DBVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBVersion' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment can still be undone: RejectChanges on the row restores the
                ' original version until AcceptChanges is called.
                Me(Me.tableCustomers.DBVersionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OSWSF reads and writes a String cell exactly as ConnectionMediaSys does. The column
        ''' object, not its name, selects the cell, while the error text below names the column as a
        ''' fixed literal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OSWSF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.OSWSFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSWSF' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an empty string stores an empty string. That is distinct from DBNull
                ' and reads back without any exception.
                Me(Me.tableCustomers.OSWSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OSMobile is another String accessor. On a freshly added row, a read returns whatever
        ''' default value the column supplies, and throws StrongTypingException if that default is
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OSMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.OSMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSMobile' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.OSMobileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OSWebFelan follows the same shape. The getter supplies no fallback value, so a missing
        ''' value surfaces only as the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OSWebFelan() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.OSWebFelanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSWebFelan' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.OSWebFelanColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OSRedimo uses the same read, convert and wrap logic. The getter only reads this one
        ''' cell, so reading it has no side effect on the row's state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OSRedimo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.OSRedimoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSRedimo' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.OSRedimoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MobileServerProtocol returns the stored text as is. Nothing here checks it against a set
        ''' of allowed protocols, so any validation belongs to whoever writes the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileServerProtocol() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobileServerProtocolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileServerProtocol' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileServerProtocolColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MobileServerServerName reads one cell of this row, and setting it affects this row
        ''' alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileServerServerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobileServerServerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileServerServerName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileServerServerNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MobileServerPath is held as plain text. The accessor neither normalises separators nor
        ''' trims, so the value read back equals the value written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileServerPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobileServerPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileServerPath' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileServerPathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MobileServerUser behaves like the other String accessors. It is read independently of
        ''' the password and domain accessors that follow, so a caller needing all three must read
        ''' each one and handle a StrongTypingException from any of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileServerUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobileServerUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileServerUser' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileServerUserColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MobileServerPwd returns the cell content unchanged; the accessor applies no
        ''' transformation in either direction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileServerPwd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobileServerPwdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileServerPwd' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileServerPwdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MobileServerUserDomain uses the identical pattern. An empty domain is a valid stored
        ''' value, unlike a DBNull cell, which throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileServerUserDomain() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobileServerUserDomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileServerUserDomain' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileServerUserDomainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DocumentSystemBariumApiKey passes the stored string through untouched in both
        ''' directions, like the other String properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentSystemBariumApiKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.DocumentSystemBariumApiKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentSystemBariumApiKey' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.DocumentSystemBariumApiKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PhoneNumberString is stored as text rather than as a number, so leading zeros and
        ''' characters such as '+' or spaces survive a round trip.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PhoneNumberString() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PhoneNumberStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNumberString' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PhoneNumberStringColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EnergiWebUrl is returned as a raw string. The accessor does not parse it into a Uri, so
        ''' malformed text is only discovered by the code that uses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EnergiWebUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.EnergiWebUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiWebUrl' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.EnergiWebUrlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EnergiWebServer follows the same pattern. Reading it during an open edit on the row
        ''' returns the proposed value rather than the last accepted one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EnergiWebServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.EnergiWebServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiWebServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.EnergiWebServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EnergiWebDisk follows the same String pattern. The setter does not check that the value
        ''' names an existing disk or path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EnergiWebDisk() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.EnergiWebDiskColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnergiWebDisk' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.EnergiWebDiskColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsCloudCustomer converts the cell with CType to Boolean instead of String, but the
        ''' DBNull case still throws and is wrapped. A DBNull flag is never read as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsCloudCustomer() As Boolean
            Get
                Try 
                    ' A cell holding True returns True. With DBNull, the conversion raises
                    ' InvalidCastException, which the Catch below turns into
                    ' StrongTypingException.
                    Return CType(Me(Me.tableCustomers.IsCloudCustomerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCloudCustomer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Boolean is boxed into the Object cell, and the row indexer checks it against
                ' the column's data type before storing it.
                Me(Me.tableCustomers.IsCloudCustomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarknadServer is a String cell, read and written like the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarknadServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MarknadServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarknadServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MarknadServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarknadPath is independent of MarknadServer. The accessors do not combine them, so a
        ''' caller joining server and path must do that itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarknadPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MarknadPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarknadPath' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MarknadPathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarknadURL follows the String pattern. No check ties this URL to the server and path
        ''' values above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MarknadURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MarknadURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarknadURL' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MarknadURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsTestCustomer is a Boolean accessor that matches IsCloudCustomer. True or False comes
        ''' back directly, and DBNull raises StrongTypingException instead of defaulting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTestCustomer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.IsTestCustomerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTestCustomer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.IsTestCustomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SiteName follows the String pattern. Reading it from a row marked Deleted raises
        ''' DeletedRowInaccessibleException, which the Catch does not handle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.SiteNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloudCategory converts the boxed cell to Short with CType. The same translation from
        ''' DBNull to StrongTypingException applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloudCategory() As Short
            Get
                Try 
                    ' A cell holding 2 returns 2, and a DBNull cell fails the conversion with
                    ' InvalidCastException. Any other conversion failure is not caught and reaches
                    ' the caller unwrapped, such as an OverflowException for a value outside the
                    ' Short range of -32768 to 32767.
                    Return CType(Me(Me.tableCustomers.CloudCategoryColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloudCategory' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short is boxed on assignment and handed to the row indexer, which stores it
                ' in the column.
                Me(Me.tableCustomers.CloudCategoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VEKServer is a String accessor that stands apart from VEKDatabase and VEKDatabaseServer.
        ''' None of the three is checked against the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VEKServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.VEKServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEKServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.VEKServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VEKDatabase returns only the stored database name. The accessor does not build a
        ''' connection string from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VEKDatabase() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.VEKDatabaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEKDatabase' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.VEKDatabaseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VEKDatabaseServer shares the pattern. A caller reading server and database together
        ''' performs two separate conversions, and either can throw StrongTypingException on its
        ''' own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VEKDatabaseServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.VEKDatabaseServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEKDatabaseServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.VEKDatabaseServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PortalServer follows the String pattern. Writing it raises the table's column-change
        ''' events, so any handlers attached there run synchronously inside this setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PortalServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PortalServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortalServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PortalServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PortalDatabase has the same getter, which converts the value or wraps the failure, and
        ''' the same setter, which writes straight through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PortalDatabase() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PortalDatabaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortalDatabase' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PortalDatabaseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PortalDatabaseServer follows the same pattern. The message in its Catch names this
        ''' column, so a failure points at the exact empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PortalDatabaseServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PortalDatabaseServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortalDatabaseServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PortalDatabaseServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ArenaDBServer is a String accessor whose getter throws only for a DBNull cell; an empty
        ''' string is returned as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArenaDBServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.ArenaDBServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArenaDBServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.ArenaDBServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ArenaDBName follows the same String pattern. Because it writes through the row, the
        ''' change is visible to GetChanges until AcceptChanges is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArenaDBName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.ArenaDBNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArenaDBName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.ArenaDBNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ArenaDatabaseServer is a separate cell from ArenaDBServer. The two are never read or
        ''' written together here, so they can hold different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArenaDatabaseServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.ArenaDatabaseServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArenaDatabaseServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.ArenaDatabaseServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IntegrationsServer follows the String pattern and supplies no default for an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntegrationsServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.IntegrationsServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntegrationsServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.IntegrationsServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IntegrationsPath is kept apart from IntegrationsServer and is returned verbatim.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntegrationsPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.IntegrationsPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntegrationsPath' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.IntegrationsPathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VEKServicesServer is a String accessor. Like VEKServer, it is read without any check
        ''' against related columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VEKServicesServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.VEKServicesServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEKServicesServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.VEKServicesServerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VEKServicesSite follows the same pattern. During an edit, the value from the setter
        ''' stays proposed, and CancelEdit discards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VEKServicesSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.VEKServicesSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEKServicesSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.VEKServicesSiteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VEKServicesURL repeats the String pattern: the cell is read through its DataColumn and
        ''' converted with CType, and a DBNull value surfaces as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VEKServicesURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.VEKServicesURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The inner InvalidCastException is kept, so a caller logging the failure
                    ' still sees the original conversion error.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VEKServicesURL' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the URL back into the same cell. The row indexer, not this setter,
                ' enforces the column's type and any constraints.
                Me(Me.tableCustomers.VEKServicesURLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
