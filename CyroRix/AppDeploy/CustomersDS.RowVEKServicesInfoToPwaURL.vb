Option Strict Off
Option Explicit On


Namespace AppDeploy
Partial Public Class CustomersDS
    Inherits DataSet
    
    Partial Public Class CustomersRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode lets the debugger step over these accessors when only user code is
        ''' shown. GeneratedCode names the typed dataset generator, and hand edits to this file are
        ''' lost when that generator writes it again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VEKServicesInfo() As String
            Get
                ' Only the read is guarded. The setter below has no Try, so a failure while
                ' writing is never wrapped in StrongTypingException.
                Try 
                    ' A DBNull cell makes this CType to String raise InvalidCastException, which
                    ' the catch below turns into StrongTypingException. An empty string is a real
                    ' stored value and comes back as "" with no error. So the only case that fails
                    ' here is DBNull, not a zero-length text.
                    Return CType(Me(Me.tableCustomers.VEKServicesInfoColumn),String)
                Catch e As InvalidCastException
                    ' Every InvalidCastException from the cast is rewrapped with a message naming
                    ' DBNull. The original exception is passed as the inner exception, so look at
                    ' InnerException for the underlying conversion error. Exceptions of other
                    ' types, such as those from reading a deleted row, are not caught and reach
                    ' the caller as they are.
                    Throw New StrongTypingException("The value for column 'VEKServicesInfo' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is written through the DataRow indexer. The column's constraints and
                ' the table's ColumnChanging and ColumnChanged events therefore apply, and any
                ' exception they raise reaches the caller, since the setter catches nothing. The
                ' write changes the row's current version only; the original version stays until
                ' AcceptChanges runs on the row, table or dataset.
                Me(Me.tableCustomers.VEKServicesInfoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every property from here to the end of this part keeps the shape set out for
        ''' VEKServicesInfo: the getter casts the cell and turns an InvalidCastException into
        ''' StrongTypingException, and the setter writes straight through the row indexer. The notes
        ''' below add only what a caller must know beyond that rule.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CalvavioEkonomiServer() As String
            Get
                ' The indexer is given the DataColumn object from CalvavioEkonomiServerColumn
                ' rather than the column name, so each read goes straight to that column with no
                ' search of the table's Columns by name.
                Try 
                    ' The indexer returns the row's default version. While an edit opened with
                    ' BeginEdit is pending, that is the proposed value; otherwise it is the
                    ' current one. A value set inside an open edit is therefore what this read
                    ' returns, before EndEdit commits it.
                    Return CType(Me(Me.tableCustomers.CalvavioEkonomiServerColumn),String)
                Catch e As InvalidCastException
                    ' StrongTypingException derives from DataException in System.Data, so a
                    ' handler for DataException also catches this one. The properties differ only
                    ' in the message text, each naming its own column, which is how a log shows
                    ' which getter failed.
                    Throw New StrongTypingException("The value for column 'CalvavioEkonomiServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' If BeginEdit is open on the row, this write sets only the proposed value;
                ' EndEdit makes it current and CancelEdit drops it. With no edit open, the write
                ' is committed at once and the table raises RowChanging and RowChanged with the
                ' Change action.
                Me(Me.tableCustomers.CalvavioEkonomiServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CalvavioEkonomiSite() As String
            Get
                Try 
                    ' A row that was deleted but not yet accepted makes the indexer throw
                    ' DeletedRowInaccessibleException before the cast runs, and the
                    ' InvalidCastException handler lets it pass. Check RowState first when Rows
                    ' may hold such rows, because the table's Count and enumerator still include
                    ' them.
                    Return CType(Me(Me.tableCustomers.CalvavioEkonomiSiteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CalvavioEkonomiSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row whose RowState is Unchanged, this write moves it to Modified, so
                ' GetChanges on the table or the data set includes the row from then on. A row
                ' that was made but not yet added to Rows stays Detached whatever is written.
                Me(Me.tableCustomers.CalvavioEkonomiSiteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CalvavioEkonomiURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.CalvavioEkonomiURLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CalvavioEkonomiURL' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing to a deleted row throws DeletedRowInaccessibleException from the
                ' indexer, just as reading does. The setter adds no check of its own, so the
                ' caller sees that exception directly.
                Me(Me.tableCustomers.CalvavioEkonomiURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PCService, PCPort and PCServer each read and write only their own cell. Nothing here
        ''' checks that the three are set together, so a row can hold a server name while its port
        ''' cell is DBNull, and only reading PCPort then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PCService() As String
            Get
                Try 
                    ' Trace for a row whose PCService cell is DBNull: the indexer returns
                    ' DBNull.Value, the CType to String raises InvalidCastException, and the catch
                    ' below throws StrongTypingException with the message "The value for column
                    ' 'PCService' in table 'Customers' is DBNull." and the cast error as its inner
                    ' exception.
                    Return CType(Me(Me.tableCustomers.PCServiceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PCService' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a cell that holds DBNull works like any other write, because only reads
                ' are blocked by DBNull. A row can therefore be filled in through the setters even
                ' while its getters would still throw.
                Me(Me.tableCustomers.PCServiceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PCPort() As String
            Get
                Try 
                    ' The port is stored and returned as text, so a stored "8080" comes back as
                    ' the string "8080", not a number. Any range check or numeric conversion falls
                    ' to the caller.
                    Return CType(Me(Me.tableCustomers.PCPortColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PCPort' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a String, so a caller that holds the port as a number passes
                ' its text, for example "8080" for 8080. The getter then gives back "8080"
                ' unchanged.
                Me(Me.tableCustomers.PCPortColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PCServer() As String
            Get
                Try 
                    ' Every getter in this part throws on DBNull, so a loop that reads PCServer
                    ' for each row stops at the first row whose cell is DBNull, after the rows
                    ' before it have already been handled. Test the cell with IsNull inside the
                    ' loop when some rows may lack a value.
                    Return CType(Me(Me.tableCustomers.PCServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PCServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PCServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloudArena() As String
            Get
                Try 
                    ' The getter always hands back a String. A caller that treats CloudArena,
                    ' CloudPortal, CloudFastighet or Cloud3L as a flag or a number must parse the
                    ' returned text, because no conversion of that kind happens here.
                    Return CType(Me(Me.tableCustomers.CloudArenaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CloudArena' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row that was Unchanged before this write, RejectChanges restores the
                ' earlier value, as long as no AcceptChanges has run in between. After
                ' AcceptChanges the new value becomes the original and can no longer be rolled
                ' back that way.
                Me(Me.tableCustomers.CloudArenaColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloudPortal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.CloudPortalColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CloudPortal' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' When no edit is open, the written value becomes current at once. A DataView over
                ' the table that sorts or filters on this column therefore reflects the change
                ' without any further call.
                Me(Me.tableCustomers.CloudPortalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CloudFastighet() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.CloudFastighetColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CloudFastighet' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.CloudFastighetColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Cloud3L() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.Cloud3LColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cloud3L' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.Cloud3LColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notify2Path() As String
            Get
                Try 
                    ' The Notify2Path, Notify2Service and Notify2Server cells are separate from
                    ' NotifyPath, NotifyService and NotifyServer further down. Writing one set
                    ' leaves the other unchanged, and neither set's properties read the other
                    ' set's cells.
                    Return CType(Me(Me.tableCustomers.Notify2PathColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Notify2Path' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.Notify2PathColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notify2Service() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.Notify2ServiceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Notify2Service' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each setter call on its own raises the row change events once. To make several
                ' writes, such as Notify2Path, Notify2Service and Notify2Server, count as a single
                ' change, call BeginEdit on the row first and EndEdit after the last write.
                Me(Me.tableCustomers.Notify2ServiceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Notify2Server() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.Notify2ServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Notify2Server' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.Notify2ServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PortalSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PortalSiteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PortalSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' To clear this cell back to DBNull, assign DBNull.Value through the row indexer
                ' with PortalSiteColumn. Passing DBNull.Value to this String setter fails in the
                ' conversion to String before the setter runs.
                Me(Me.tableCustomers.PortalSiteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PortalAppServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PortalAppServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PortalAppServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PortalAppServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TreLTimeURL() As String
            Get
                Try 
                    ' An empty string and DBNull lead to different outcomes here: "" is returned,
                    ' while DBNull throws. A caller that treats both as not set must catch
                    ' StrongTypingException or test IsNull, and must also compare the result with
                    ' "".
                    Return CType(Me(Me.tableCustomers.TreLTimeURLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TreLTimeURL' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.TreLTimeURLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TreLTimeSite() As String
            Get
                Try 
                    ' The cast is a VB CType to String, so a cell that holds a value of another
                    ' type is converted to text; a stored number 5, for example, comes back as
                    ' "5".
                    Return CType(Me(Me.tableCustomers.TreLTimeSiteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TreLTimeSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.TreLTimeSiteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TreLTimeServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.TreLTimeServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TreLTimeServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.TreLTimeServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WCFURL() As String
            Get
                Try 
                    ' WCFURL is a stored cell of its own and is not built from WCFServer, WCFSite
                    ' and WCFPath. Changing those three leaves this value as it was, so keeping
                    ' the four in step is left to whoever writes them.
                    Return CType(Me(Me.tableCustomers.WCFURLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WCFURL' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WCFURLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WCFPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.WCFPathColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WCFPath' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WCFPathColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WCFSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.WCFSiteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WCFSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' If this column is part of a unique constraint and the data set enforces
                ' constraints, the write is checked at once, and a duplicate value throws
                ' ConstraintException to the caller.
                Me(Me.tableCustomers.WCFSiteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WCFServer() As String
            Get
                Try 
                    ' Nothing is cached: each read goes back to the cell, so the next read sees a
                    ' write made through the indexer or through another reference to this row.
                    Return CType(Me(Me.tableCustomers.WCFServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WCFServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WCFServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FstghSite() As String
            Get
                Try 
                    ' This property reads only the default version. To see the value a row held
                    ' before its latest changes, or the value on a deleted row, use the indexer
                    ' with FstghSiteColumn and DataRowVersion.Original, provided the row has an
                    ' original version.
                    Return CType(Me(Me.tableCustomers.FstghSiteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FstghSite' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.FstghSiteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotifyServer() As String
            Get
                Try 
                    ' A server name is returned exactly as stored. The row does not trim it, check
                    ' that the host exists, or join it with the matching service or path column;
                    ' any such work falls to the caller.
                    Return CType(Me(Me.tableCustomers.NotifyServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NotifyServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.NotifyServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotifyService() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.NotifyServiceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NotifyService' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.NotifyServiceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NotifyPath() As String
            Get
                Try 
                    ' Path columns are plain text as well. No separator is added or removed, so
                    ' callers that join a path to a server or site name must handle slashes
                    ' themselves.
                    Return CType(Me(Me.tableCustomers.NotifyPathColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NotifyPath' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.NotifyPathColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CalvavioIdentityDatabase() As String
            Get
                Try 
                    ' CalvavioIdentityDatabase and CalvavioIdentityName are read separately, and
                    ' either cell can be DBNull while the other holds text. Code that needs both
                    ' must be ready for StrongTypingException from each read, not only the first.
                    Return CType(Me(Me.tableCustomers.CalvavioIdentityDatabaseColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CalvavioIdentityDatabase' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.CalvavioIdentityDatabaseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CalvavioIdentityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.CalvavioIdentityNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CalvavioIdentityName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.CalvavioIdentityNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PP7MasterDatabase() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PP7MasterDatabaseColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PP7MasterDatabase' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PP7MasterDatabaseColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PP7DbServer() As String
            Get
                Try 
                    ' Strings are immutable, so nothing a caller does with the returned value
                    ' alters the row. Only this property's setter or the row indexer changes the
                    ' stored value.
                    Return CType(Me(Me.tableCustomers.PP7DbServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PP7DbServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PP7DbServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PP7WebServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PP7WebServerColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PP7WebServer' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' For a row that is in its table, after this write the data set's HasChanges
                ' returns True until AcceptChanges or RejectChanges runs, as with any cell change
                ' in one of its rows.
                Me(Me.tableCustomers.PP7WebServerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CalvavioIdentityURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.CalvavioIdentityURLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CalvavioIdentityURL' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler sees this value as ProposedValue on its event arguments
                ' and may replace it. The stored value is whatever ProposedValue holds when the
                ' handler returns, so a read after the write can differ from what was passed.
                Me(Me.tableCustomers.CalvavioIdentityURLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TFAppCustName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.TFAppCustNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TFAppCustName' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.TFAppCustNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TFAppFirebaseConfig() As String
            Get
                Try 
                    ' The configuration is returned exactly as the stored string. Nothing here
                    ' parses or checks any structure inside it.
                    Return CType(Me(Me.tableCustomers.TFAppFirebaseConfigColumn),String)
                Catch e As InvalidCastException
                    ' The message is split only for line length; the two pieces join into the same
                    ' wording the other columns use.
                    Throw New StrongTypingException("The value for column 'TFAppFirebaseConfig' in table 'Customers' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' The whole string is stored as passed. If the column has a MaxLength, a longer
                ' value makes the indexer throw ArgumentException.
                Me(Me.tableCustomers.TFAppFirebaseConfigColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IntegrationsService() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.IntegrationsServiceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IntegrationsService' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.IntegrationsServiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsTerminated is the only property in this part whose type is not String, so its setter
        ''' accepts a Boolean and its getter converts the cell to Boolean rather than to text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTerminated() As Boolean
            Get
                Try 
                    ' Unlike the String columns, a Boolean has no empty value to fall back on, so
                    ' a DBNull IsTerminated is never read as False. The cast throws and the catch
                    ' below raises StrongTypingException as for the text columns. Callers who want
                    ' a default must test the cell with the row's IsNull method before reading
                    ' this property.
                    Return CType(Me(Me.tableCustomers.IsTerminatedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsTerminated' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here replaces any DBNull in the cell. After one successful write, the
                ' getter above no longer throws for this row.
                Me(Me.tableCustomers.IsTerminatedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PwaURL() As String
            Get
                Try 
                    ' This URL column follows the same read rule as every text column in the row:
                    ' DBNull throws, while an empty or malformed address is returned unchanged and
                    ' unchecked.
                    Return CType(Me(Me.tableCustomers.PwaURLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PwaURL' in table 'Customers' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every setter here, this one returns nothing and does not report whether the
                ' cell really changed. A caller that needs to know compares the row's Original and
                ' Current versions for PwaURLColumn afterwards.
                Me(Me.tableCustomers.PwaURLColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
