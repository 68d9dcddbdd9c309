Namespace AppDeploy
Partial Public Class CustomersDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed accessors over one row of the Customers table: each property maps one column,
        ''' reading and writing through the DataRow indexer with the DataColumn object held by the
        ''' owning Customers table, so no access looks a column up by name. Getters turn the stored
        ''' Object into the property type with CType. Seven of them (Id, GUID, Name, Description,
        ''' Alfatester, Betatester, CompanyId) let a DBNull cell fail with a plain
        ''' InvalidCastException, while the rest catch that failure and rethrow it as a
        ''' StrongTypingException naming the column. Setters hand the value straight to the indexer,
        ''' so type checks, change events and RowState updates come from DataRow itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Id() As Integer
            Get
                ' The indexer returns the Current version of the cell as Object and CType unboxes
                ' it to Integer. No Try surrounds this, so a DBNull cell reaches the caller as a
                ' raw InvalidCastException instead of the StrongTypingException the later
                ' nullable-style getters raise. On a deleted row the indexer throws
                ' DeletedRowInaccessibleException before any cast happens.
                Return CType(Me(Me.tableCustomers.IdColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and passed to DataRow, which checks it against the column's
                ' DataType, raises ColumnChanging and ColumnChanged, and marks an attached
                ' Unchanged row as Modified when no BeginEdit is open.
                Me(Me.tableCustomers.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GUID() As String
            Get
                ' In Visual Basic, CType from Object to String on DBNull throws
                ' InvalidCastException. That exception is not wrapped here, matching Id.
                Return CType(Me(Me.tableCustomers.GUIDColumn),String)
            End Get
            Set
                ' The text is stored exactly as given. This accessor does no format or length
                ' check, so any limit comes only from the column definition.
                Me(Me.tableCustomers.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Name() As String
            Get
                ' Name belongs to the group whose getters have no Try. A caller that catches only
                ' StrongTypingException will not catch a DBNull failure here.
                Return CType(Me(Me.tableCustomers.NameColumn),String)
            End Get
            Set
                ' The new text becomes the Current version, while the Original version stays until
                ' AcceptChanges. RejectChanges on the row can therefore bring the previous name
                ' back.
                Me(Me.tableCustomers.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Description() As String
            Get
                ' Reading by column object always yields the Current version. Code that needs the
                ' value before an edit must call the indexer with DataRowVersion.Original instead
                ' of using this property.
                Return CType(Me(Me.tableCustomers.DescriptionColumn),String)
            End Get
            Set
                ' Writing inside a BeginEdit block only sets the Proposed version until EndEdit.
                ' Until then, reads through this property still see the Current text.
                Me(Me.tableCustomers.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Alfatester() As Boolean
            Get
                ' CType to Boolean on the boxed cell. A DBNull cell fails with
                ' InvalidCastException that is not wrapped, the same as the other getters without
                ' a Try.
                Return CType(Me(Me.tableCustomers.AlfatesterColumn),Boolean)
            End Get
            Set
                ' On a Detached row, for example one from NewRow that has not been added yet, the
                ' assignment changes the stored value but RowState stays Detached.
                Me(Me.tableCustomers.AlfatesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Betatester() As Boolean
            Get
                ' Betatester is read from its own column, independent of Alfatester. Nothing in
                ' this row stops both flags from being True at once.
                Return CType(Me(Me.tableCustomers.BetatesterColumn),Boolean)
            End Get
            Set
                ' Setting this flag does not touch Alfatester or any other column. Each setter
                ' writes exactly one cell.
                Me(Me.tableCustomers.BetatesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SMS() As Boolean
            Get
                ' From here on, each getter except CompanyId wraps its read in Try so that a cast
                ' failure on a DBNull cell is reported as a typed-data error.
                Try 
                    ' If the cell holds DBNull.Value, this CType throws InvalidCastException,
                    ' which is caught just below.
                    Return CType(Me(Me.tableCustomers.SMSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' The rethrow keeps the original exception as InnerException and names both
                    ' column and table in the message. To avoid the exception, test DataRow.IsNull
                    ' with the same column object before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMS' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is Boolean, so this property can only store True or False.
                ' Returning the cell to DBNull takes assigning DBNull.Value through the row
                ' indexer directly.
                Me(Me.tableCustomers.SMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contact1Name() As String
            Get
                Try 
                    ' Same guarded pattern as SMS: a string read that fails the cast on DBNull
                    ' turns into a StrongTypingException for Contact1Name.
                    Return CType(Me(Me.tableCustomers.Contact1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact1Name' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Only the Contact1Name cell changes. The matching Contact1Mail cell is a separate
                ' column and is not cleared or checked here.
                Me(Me.tableCustomers.Contact1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contact1Mail() As String
            Get
                Try 
                    ' The address text comes back exactly as stored. No mail-format check is made
                    ' on read.
                    Return CType(Me(Me.tableCustomers.Contact1MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact1Mail' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' No mail-format validation happens on write either. Any string the column accepts
                ' is stored.
                Me(Me.tableCustomers.Contact1MailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contact2Name() As String
            Get
                Try 
                    ' The second contact uses its own columns. An empty first contact does not
                    ' move data into these, and reads here fail only on this column's own DBNull.
                    Return CType(Me(Me.tableCustomers.Contact2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact2Name' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing Contact2Name leaves the Contact1 columns untouched. Both contact pairs
                ' can be filled, empty, or mixed.
                Me(Me.tableCustomers.Contact2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contact2Mail() As String
            Get
                Try 
                    ' Guarded read of the second contact's mail. A null Contact2Mail still throws
                    ' even when Contact2Name holds text.
                    Return CType(Me(Me.tableCustomers.Contact2MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact2Mail' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' A plain indexer assignment, so ColumnChanging handlers on the table still see
                ' and can reject the value.
                Me(Me.tableCustomers.Contact2MailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property JeevesId() As Integer
            Get
                Try 
                    ' JeevesId is Integer, but the column may hold DBNull. A row loaded with NULL
                    ' throws StrongTypingException on this read rather than returning 0.
                    Return CType(Me(Me.tableCustomers.JeevesIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JeevesId' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores the number 0, not DBNull, so IsNull on this column is False
                ' afterwards.
                Me(Me.tableCustomers.JeevesIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsInternal() As Boolean
            Get
                Try 
                    ' At the data level the cell has three states: True, False or DBNull. Only the
                    ' first two can be read through this property; the third throws.
                    Return CType(Me(Me.tableCustomers.IsInternalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsInternal' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through here can only choose True or False. Once set this way, the DBNull
                ' state can be restored only through the indexer.
                Me(Me.tableCustomers.IsInternalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ESS200License() As Integer
            Get
                Try 
                    ' Integer read with the DBNull guard. This is a separate column from the
                    ' String License property further down, and the two are read independently.
                    Return CType(Me(Me.tableCustomers.ESS200LicenseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESS200License' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.ESS200LicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompanyId() As Integer
            Get
                ' CompanyId has no Try even though it sits among guarded getters. A DBNull here
                ' throws InvalidCastException, so a caller reading many columns has to catch both
                ' exception kinds.
                Return CType(Me(Me.tableCustomers.CompanyIdColumn),Integer)
            End Get
            Set
                ' The boxed Integer goes through the same DataRow checks as Id. Any key or
                ' uniqueness constraints on the table apply when they are enforced.
                Me(Me.tableCustomers.CompanyIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentSystemUsername() As String
            Get
                Try 
                    ' Guarded string read. DBNull becomes a StrongTypingException naming
                    ' DocumentSystemUsername.
                    Return CType(Me(Me.tableCustomers.DocumentSystemUsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentSystemUsername' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the username text in the Current version of the row.
                Me(Me.tableCustomers.DocumentSystemUsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DocumentSystemPassword() As String
            Get
                Try 
                    ' Returns the cell's text unchanged. This accessor does no transformation in
                    ' either direction.
                    Return CType(Me(Me.tableCustomers.DocumentSystemPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentSystemPassword' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment is not encoded or altered here; the given string becomes the cell
                ' value.
                Me(Me.tableCustomers.DocumentSystemPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DBServer() As String
            Get
                Try 
                    ' DBServer and DBName sit in separate columns and are never combined by this
                    ' row. Each can be DBNull on its own.
                    Return CType(Me(Me.tableCustomers.DBServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.DBServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DBName() As String
            Get
                Try 
                    ' A null DBName throws even when DBServer is set, so code that uses both
                    ' should test each column with IsNull.
                    Return CType(Me(Me.tableCustomers.DBNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing DBName leaves DBServer as it was. Keeping the two consistent is up to
                ' the caller.
                Me(Me.tableCustomers.DBNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSFServer() As String
            Get
                Try 
                    ' Start of a server, site and URL trio. The row stores the URL as its own
                    ' column rather than building it from server and site.
                    Return CType(Me(Me.tableCustomers.WSFServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSFServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WSFServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSFSite() As String
            Get
                Try 
                    ' Site is read independently of server. A row may have a server and a null
                    ' site, and this getter then throws.
                    Return CType(Me(Me.tableCustomers.WSFSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSFSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WSFSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSFUrl() As String
            Get
                Try 
                    ' Returns the stored URL string as is. It does not have to match the WSFServer
                    ' and WSFSite values.
                    Return CType(Me(Me.tableCustomers.WSFUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSFUrl' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Updating the URL does not update server or site, and the reverse holds for their
                ' setters too.
                Me(Me.tableCustomers.WSFUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileServer() As String
            Get
                Try 
                    ' Same three-column layout as the WSF group. Each Mobile column is guarded
                    ' separately against DBNull.
                    Return CType(Me(Me.tableCustomers.MobileServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobileSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MobileUrl() As String
            Get
                Try 
                    ' Read of the stored Mobile URL text. It is not derived from MobileServer or
                    ' MobileSite.
                    Return CType(Me(Me.tableCustomers.MobileUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileUrl' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobileUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WebFelanServer() As String
            Get
                Try 
                    ' The WebFelan trio repeats the layout: three independent nullable string
                    ' columns, each with its own StrongTypingException message.
                    Return CType(Me(Me.tableCustomers.WebFelanServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebFelanServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WebFelanServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WebFelanSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.WebFelanSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebFelanSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WebFelanSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WebFelanUrl() As String
            Get
                Try 
                    ' Read of the stored WebFelan URL string.
                    Return CType(Me(Me.tableCustomers.WebFelanUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebFelanUrl' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WebFelanUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RedimoServer() As String
            Get
                Try 
                    ' The Redimo trio follows the same pattern of server, site and URL columns.
                    Return CType(Me(Me.tableCustomers.RedimoServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedimoServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.RedimoServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RedimoSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.RedimoSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedimoSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.RedimoSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RedimoUrl() As String
            Get
                Try 
                    ' Read of the stored Redimo URL, independent of the other two Redimo columns.
                    Return CType(Me(Me.tableCustomers.RedimoUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedimoUrl' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.RedimoUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DokArkPath() As String
            Get
                Try 
                    ' The path comes back as stored. The row does not normalise separators or
                    ' check that the path exists.
                    Return CType(Me(Me.tableCustomers.DokArkPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokArkPath' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.DokArkPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContactFstghSys() As String
            Get
                Try 
                    ' Guarded read of ContactFstghSys. This column and ConnectionFstghSys are
                    ' separate and are read independently.
                    Return CType(Me(Me.tableCustomers.ContactFstghSysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFstghSys' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.ContactFstghSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ConnectionFstghSys() As String
            Get
                Try 
                    ' A DBNull in ConnectionFstghSys throws here even when ContactFstghSys is
                    ' filled.
                    Return CType(Me(Me.tableCustomers.ConnectionFstghSysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConnectionFstghSys' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.ConnectionFstghSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DBServerEnergy() As String
            Get
                Try 
                    ' DBServerEnergy is a separate column from DBServer. Reading one never falls
                    ' back to the other when it is null.
                    Return CType(Me(Me.tableCustomers.DBServerEnergyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBServerEnergy' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.DBServerEnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AppServerEnergy() As String
            Get
                Try 
                    ' Guarded read of AppServerEnergy. DBNull gives a StrongTypingException naming
                    ' this column.
                    Return CType(Me(Me.tableCustomers.AppServerEnergyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppServerEnergy' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.AppServerEnergyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Lockmanager() As String
            Get
                Try 
                    ' Guarded string read of Lockmanager with the usual
                    ' DBNull-to-StrongTypingException conversion.
                    Return CType(Me(Me.tableCustomers.LockmanagerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lockmanager' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.LockmanagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property License() As String
            Get
                Try 
                    ' License is text, unlike the Integer ESS200License. The two columns are
                    ' stored and read separately.
                    Return CType(Me(Me.tableCustomers.LicenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'License' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.LicenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WebEssServer() As String
            Get
                Try 
                    ' The WebEss trio repeats the server, site and URL layout with independent
                    ' nullable columns.
                    Return CType(Me(Me.tableCustomers.WebEssServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebEssServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WebEssServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WebEssSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.WebEssSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebEssSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WebEssSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WebEssUrl() As String
            Get
                Try 
                    ' Read of the stored WebEss URL, unrelated by code to WebEssServer or
                    ' WebEssSite.
                    Return CType(Me(Me.tableCustomers.WebEssUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WebEssUrl' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WebEssUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContactMediaSys() As String
            Get
                Try 
                    ' The last accessor, with the same pattern: the cast on DBNull is caught and
                    ' rethrown as a StrongTypingException naming ContactMediaSys.
                    Return CType(Me(Me.tableCustomers.ContactMediaSysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMediaSys' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every setter here, this writes only its own cell, so DataRow events fire
                ' once for this column.
                Me(Me.tableCustomers.ContactMediaSysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
