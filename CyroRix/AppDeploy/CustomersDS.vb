Option Strict Off
Option Explicit On

Namespace AppDeploy

' The typed data set's own members: its Customers table with the constructor, the columns, the
' row access and the row events that InitClass and the generated rows use.
Partial Public Class CustomersDS
    Inherits DataSet

    ''' <summary>
    ''' Holds the single Customers table of this data set. The constructor creates it and adds it to
    ''' Tables, and the Customers property returns this same object, so rows reached through either
    ''' path are the same rows.
    ''' </summary>
    Private tableCustomers As CustomersDataTable

    ''' <summary>
    ''' After New, the data set is ready with its table in place, and both Customers and
    ''' Tables("Customers") give the same table with no schema to load first.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' DataSetName becomes the root element name when the set is written with WriteXml or
        ' GetXml, so that output starts with a CustomersDS element.
        Me.DataSetName = "CustomersDS"
        ' The table is fully built here, with its name set and InitClass run, before it joins
        ' Tables, so the collection is never given a half-built table by this constructor.
        Me.tableCustomers = New CustomersDataTable()
        ' Add sets the table's DataSet to this object. The collection is new and empty at this
        ' point, so no DuplicateNameException for 'Customers' can arise. The same table object
        ' cannot also be added to a second data set; that attempt raises ArgumentException.
        MyBase.Tables.Add(Me.tableCustomers)
    End Sub

    ''' <summary>
    ''' Returns the stored field rather than looking the name up in Tables. If code later removes
    ''' the table from Tables, this property still returns the removed table, whose DataSet is then
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            ' Each call returns the same object, so a caller may keep the reference instead of
            ' asking again.
            Return Me.tableCustomers
        End Get
    End Property

    ''' <summary>
    ''' One signature serves all four row events of CustomersDataTable. The argument is the typed
    ''' CustomersRowChangeEvent, not the base DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub CustomersRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomersRowChangeEvent)

    Partial Public Class CustomersDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' There is one private DataColumn field per column. Most fields have a Friend accessor
        ''' with the same stem, such as columnId with IdColumn, and the row's typed properties pass
        ''' those column objects to the DataRow indexer.
        ''' </summary>
        Private columnId As DataColumn
        Private columnGUID As DataColumn
        Private columnName As DataColumn
        Private columnDescription As DataColumn
        Private columnAlfatester As DataColumn
        Private columnBetatester As DataColumn
        Private columnSMS As DataColumn
        Private columnContact1Name As DataColumn
        Private columnContact1Mail As DataColumn
        Private columnContact2Name As DataColumn
        Private columnContact2Mail As DataColumn
        Private columnJeevesId As DataColumn
        Private columnIsInternal As DataColumn
        Private columnESS200License As DataColumn
        Private columnCompanyId As DataColumn
        Private columnDocumentSystemUsername As DataColumn
        Private columnDocumentSystemPassword As DataColumn
        Private columnDBServer As DataColumn
        Private columnDBName As DataColumn
        Private columnWSFServer As DataColumn
        Private columnWSFSite As DataColumn
        Private columnWSFUrl As DataColumn
        Private columnMobileServer As DataColumn
        Private columnMobileSite As DataColumn
        Private columnMobileUrl As DataColumn
        Private columnWebFelanServer As DataColumn
        Private columnWebFelanSite As DataColumn
        Private columnWebFelanUrl As DataColumn
        Private columnRedimoServer As DataColumn
        Private columnRedimoSite As DataColumn
        Private columnRedimoUrl As DataColumn
        Private columnDokArkPath As DataColumn
        Private columnContactFstghSys As DataColumn
        Private columnConnectionFstghSys As DataColumn
        Private columnDBServerEnergy As DataColumn
        Private columnAppServerEnergy As DataColumn
        Private columnLockmanager As DataColumn
        Private columnLicense As DataColumn
        Private columnWebEssServer As DataColumn
        Private columnWebEssSite As DataColumn
        Private columnWebEssUrl As DataColumn
        Private columnContactMediaSys As DataColumn
        Private columnConnectionMediaSys As DataColumn
        Private columnDBVersion As DataColumn
        Private columnOSWSF As DataColumn
        Private columnOSMobile As DataColumn
        Private columnOSWebFelan As DataColumn
        Private columnOSRedimo As DataColumn
        Private columnMobileServerProtocol As DataColumn
        Private columnMobileServerServerName As DataColumn
        Private columnMobileServerPath As DataColumn
        Private columnMobileServerUser As DataColumn
        Private columnMobileServerPwd As DataColumn
        Private columnMobileServerUserDomain As DataColumn
        Private columnDocumentSystemBariumApiKey As DataColumn
        Private columnPhoneNumberString As DataColumn
        Private columnEnergiWebUrl As DataColumn
        Private columnEnergiWebServer As DataColumn
        Private columnEnergiWebDisk As DataColumn
        Private columnIsCloudCustomer As DataColumn
        Private columnMarknadServer As DataColumn
        Private columnMarknadPath As DataColumn
        Private columnMarknadURL As DataColumn
        Private columnIsTestCustomer As DataColumn
        Private columnSiteName As DataColumn
        Private columnCloudCategory As DataColumn
        Private columnVEKServer As DataColumn
        Private columnVEKDatabase As DataColumn
        Private columnVEKDatabaseServer As DataColumn
        Private columnPortalServer As DataColumn
        Private columnPortalDatabase As DataColumn
        Private columnPortalDatabaseServer As DataColumn
        Private columnArenaDBServer As DataColumn
        Private columnArenaDBName As DataColumn
        Private columnArenaDatabaseServer As DataColumn
        Private columnIntegrationsServer As DataColumn
        Private columnIntegrationsPath As DataColumn
        Private columnVEKServicesServer As DataColumn
        Private columnVEKServicesSite As DataColumn
        Private columnVEKServicesURL As DataColumn
        ''' <summary>
        ''' columnVEKServicesInfo through columnPwaURL back the row properties of the
        ''' RowVEKServicesInfoToPwaURL part, from VEKServicesInfo to PwaURL, in the same order.
        ''' </summary>
        Private columnVEKServicesInfo As DataColumn
        Private columnCalvavioEkonomiServer As DataColumn
        Private columnCalvavioEkonomiSite As DataColumn
        Private columnCalvavioEkonomiURL As DataColumn
        Private columnPCService As DataColumn
        Private columnPCPort As DataColumn
        Private columnPCServer As DataColumn
        Private columnCloudArena As DataColumn
        Private columnCloudPortal As DataColumn
        Private columnCloudFastighet As DataColumn
        Private columnCloud3L As DataColumn
        Private columnNotify2Path As DataColumn
        Private columnNotify2Service As DataColumn
        Private columnNotify2Server As DataColumn
        Private columnPortalSite As DataColumn
        Private columnPortalAppServer As DataColumn
        Private columnTreLTimeURL As DataColumn
        Private columnTreLTimeSite As DataColumn
        Private columnTreLTimeServer As DataColumn
        Private columnWCFURL As DataColumn
        Private columnWCFPath As DataColumn
        Private columnWCFSite As DataColumn
        Private columnWCFServer As DataColumn
        Private columnFstghSite As DataColumn
        Private columnNotifyServer As DataColumn
        Private columnNotifyService As DataColumn
        Private columnNotifyPath As DataColumn
        Private columnCalvavioIdentityDatabase As DataColumn
        Private columnCalvavioIdentityName As DataColumn
        Private columnPP7MasterDatabase As DataColumn
        Private columnPP7DbServer As DataColumn
        Private columnPP7WebServer As DataColumn
        Private columnCalvavioIdentityURL As DataColumn
        Private columnTFAppCustName As DataColumn
        Private columnTFAppFirebaseConfig As DataColumn
        Private columnIntegrationsService As DataColumn
        ''' <summary>
        ''' The row reads this column back as Boolean; every other column in the range from
        ''' columnVEKServicesInfo to columnPwaURL is read as String.
        ''' </summary>
        Private columnIsTerminated As DataColumn
        Private columnPwaURL As DataColumn
        Private columnPP7SubDomains As DataColumn
        Private columnPP7Config As DataColumn

        ''' <summary>
        ''' Handlers take the CustomersRowChangeEventHandler signature. By name, the four events
        ''' parallel DataTable's own RowChanging, RowChanged, RowDeleting and RowDeleted, but they
        ''' carry the typed event arguments.
        ''' </summary>
        Public Event CustomersRowChanging As CustomersRowChangeEventHandler
        Public Event CustomersRowChanged As CustomersRowChangeEventHandler
        Public Event CustomersRowDeleting As CustomersRowChangeEventHandler
        Public Event CustomersRowDeleted As CustomersRowChangeEventHandler

        ''' <summary>
        ''' MyBase.New("Customers") sets TableName before InitClass runs, so the name is already in
        ''' place for InitClass. It is also the key under which the data set's Tables collection
        ''' finds this table.
        ''' </summary>
        Public Sub New()
            MyBase.New("Customers")
            ' Each new CustomersDataTable runs InitClass as the last step of its construction.
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Count is Rows.Count, so rows marked Deleted but not yet accepted still count. Example:
        ''' with three rows, deleting one leaves Count at 3; after AcceptChanges the deleted row
        ''' leaves Rows and Count is 2.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' The value is read live each time, so it follows rows added or removed since the
                ' last call.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is the Default property, so table(0) returns the first row typed as CustomersRow
        ''' without a cast at the call site.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As CustomersRow
            Get
                ' The index goes straight to Rows, which throws IndexOutOfRangeException outside 0
                ' to Count - 1; with Count 3, index 3 throws. A Deleted row is still returned, but
                ' reading its cells then fails.
                Return CType(Me.Rows(index), CustomersRow)
            End Get
        End Property

        ''' <summary>
        ''' Enumerates Rows directly, so Deleted rows are included. The items come out as Object, so
        ''' a For Each needs a loop variable of type CustomersRow to reach the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' The order is the order of Rows, the same order the Item indexer uses.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Each Friend accessor returns its stored field with no lookup or check, so every call
        ''' gives the same DataColumn object. Friend limits these accessors to this assembly, and
        ''' the row properties use them to index their cells.
        ''' </summary>
        Friend ReadOnly Property IdColumn() As DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Friend ReadOnly Property GUIDColumn() As DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property

        Friend ReadOnly Property NameColumn() As DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Friend ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Friend ReadOnly Property AlfatesterColumn() As DataColumn
            Get
                Return Me.columnAlfatester
            End Get
        End Property

        Friend ReadOnly Property BetatesterColumn() As DataColumn
            Get
                Return Me.columnBetatester
            End Get
        End Property

        Friend ReadOnly Property SMSColumn() As DataColumn
            Get
                Return Me.columnSMS
            End Get
        End Property

        Friend ReadOnly Property Contact1NameColumn() As DataColumn
            Get
                Return Me.columnContact1Name
            End Get
        End Property

        Friend ReadOnly Property Contact1MailColumn() As DataColumn
            Get
                Return Me.columnContact1Mail
            End Get
        End Property

        Friend ReadOnly Property Contact2NameColumn() As DataColumn
            Get
                Return Me.columnContact2Name
            End Get
        End Property

        Friend ReadOnly Property Contact2MailColumn() As DataColumn
            Get
                Return Me.columnContact2Mail
            End Get
        End Property

        ''' <summary>
        ''' A column object from any of these accessors also works with DataRow members that take a
        ''' DataColumn, such as IsNull, or the indexer with a DataRowVersion argument for reading
        ''' the original or proposed value.
        ''' </summary>
        Friend ReadOnly Property JeevesIdColumn() As DataColumn
            Get
                Return Me.columnJeevesId
            End Get
        End Property

        Friend ReadOnly Property IsInternalColumn() As DataColumn
            Get
                Return Me.columnIsInternal
            End Get
        End Property

        Friend ReadOnly Property ESS200LicenseColumn() As DataColumn
            Get
                Return Me.columnESS200License
            End Get
        End Property

        Friend ReadOnly Property CompanyIdColumn() As DataColumn
            Get
                Return Me.columnCompanyId
            End Get
        End Property

        Friend ReadOnly Property DocumentSystemUsernameColumn() As DataColumn
            Get
                Return Me.columnDocumentSystemUsername
            End Get
        End Property

        Friend ReadOnly Property DocumentSystemPasswordColumn() As DataColumn
            Get
                Return Me.columnDocumentSystemPassword
            End Get
        End Property

        ''' <summary>
        ''' The returned column belongs to this table. Using it as the indexer key on a row of
        ''' another table throws ArgumentException, because the row checks that the column belongs
        ''' to its own table.
        ''' </summary>
        Friend ReadOnly Property DBServerColumn() As DataColumn
            Get
                Return Me.columnDBServer
            End Get
        End Property

        Friend ReadOnly Property DBNameColumn() As DataColumn
            Get
                Return Me.columnDBName
            End Get
        End Property

        Friend ReadOnly Property WSFServerColumn() As DataColumn
            Get
                Return Me.columnWSFServer
            End Get
        End Property

        Friend ReadOnly Property WSFSiteColumn() As DataColumn
            Get
                Return Me.columnWSFSite
            End Get
        End Property

        Friend ReadOnly Property WSFUrlColumn() As DataColumn
            Get
                Return Me.columnWSFUrl
            End Get
        End Property

        Friend ReadOnly Property MobileServerColumn() As DataColumn
            Get
                Return Me.columnMobileServer
            End Get
        End Property

        Friend ReadOnly Property MobileSiteColumn() As DataColumn
            Get
                Return Me.columnMobileSite
            End Get
        End Property

        Friend ReadOnly Property MobileUrlColumn() As DataColumn
            Get
                Return Me.columnMobileUrl
            End Get
        End Property

        Friend ReadOnly Property WebFelanServerColumn() As DataColumn
            Get
                Return Me.columnWebFelanServer
            End Get
        End Property

        Friend ReadOnly Property WebFelanSiteColumn() As DataColumn
            Get
                Return Me.columnWebFelanSite
            End Get
        End Property

        Friend ReadOnly Property WebFelanUrlColumn() As DataColumn
            Get
                Return Me.columnWebFelanUrl
            End Get
        End Property

        Friend ReadOnly Property RedimoServerColumn() As DataColumn
            Get
                Return Me.columnRedimoServer
            End Get
        End Property

        Friend ReadOnly Property RedimoSiteColumn() As DataColumn
            Get
                Return Me.columnRedimoSite
            End Get
        End Property

        Friend ReadOnly Property RedimoUrlColumn() As DataColumn
            Get
                Return Me.columnRedimoUrl
            End Get
        End Property

        Friend ReadOnly Property DokArkPathColumn() As DataColumn
            Get
                Return Me.columnDokArkPath
            End Get
        End Property

        Friend ReadOnly Property ContactFstghSysColumn() As DataColumn
            Get
                Return Me.columnContactFstghSys
            End Get
        End Property

        Friend ReadOnly Property ConnectionFstghSysColumn() As DataColumn
            Get
                Return Me.columnConnectionFstghSys
            End Get
        End Property

        Friend ReadOnly Property DBServerEnergyColumn() As DataColumn
            Get
                Return Me.columnDBServerEnergy
            End Get
        End Property

        Friend ReadOnly Property AppServerEnergyColumn() As DataColumn
            Get
                Return Me.columnAppServerEnergy
            End Get
        End Property

        Friend ReadOnly Property LockmanagerColumn() As DataColumn
            Get
                Return Me.columnLockmanager
            End Get
        End Property

        Friend ReadOnly Property LicenseColumn() As DataColumn
            Get
                Return Me.columnLicense
            End Get
        End Property

        Friend ReadOnly Property WebEssServerColumn() As DataColumn
            Get
                Return Me.columnWebEssServer
            End Get
        End Property

        Friend ReadOnly Property WebEssSiteColumn() As DataColumn
            Get
                Return Me.columnWebEssSite
            End Get
        End Property

        Friend ReadOnly Property WebEssUrlColumn() As DataColumn
            Get
                Return Me.columnWebEssUrl
            End Get
        End Property

        Friend ReadOnly Property ContactMediaSysColumn() As DataColumn
            Get
                Return Me.columnContactMediaSys
            End Get
        End Property

        Friend ReadOnly Property ConnectionMediaSysColumn() As DataColumn
            Get
                Return Me.columnConnectionMediaSys
            End Get
        End Property

        Friend ReadOnly Property DBVersionColumn() As DataColumn
            Get
                Return Me.columnDBVersion
            End Get
        End Property

        Friend ReadOnly Property OSWSFColumn() As DataColumn
            Get
                Return Me.columnOSWSF
            End Get
        End Property

        Friend ReadOnly Property OSMobileColumn() As DataColumn
            Get
                Return Me.columnOSMobile
            End Get
        End Property

        Friend ReadOnly Property OSWebFelanColumn() As DataColumn
            Get
                Return Me.columnOSWebFelan
            End Get
        End Property

        Friend ReadOnly Property OSRedimoColumn() As DataColumn
            Get
                Return Me.columnOSRedimo
            End Get
        End Property

        Friend ReadOnly Property MobileServerProtocolColumn() As DataColumn
            Get
                Return Me.columnMobileServerProtocol
            End Get
        End Property

        Friend ReadOnly Property MobileServerServerNameColumn() As DataColumn
            Get
                Return Me.columnMobileServerServerName
            End Get
        End Property

        Friend ReadOnly Property MobileServerPathColumn() As DataColumn
            Get
                Return Me.columnMobileServerPath
            End Get
        End Property

        Friend ReadOnly Property MobileServerUserColumn() As DataColumn
            Get
                Return Me.columnMobileServerUser
            End Get
        End Property

        Friend ReadOnly Property MobileServerPwdColumn() As DataColumn
            Get
                Return Me.columnMobileServerPwd
            End Get
        End Property

        Friend ReadOnly Property MobileServerUserDomainColumn() As DataColumn
            Get
                Return Me.columnMobileServerUserDomain
            End Get
        End Property

        Friend ReadOnly Property DocumentSystemBariumApiKeyColumn() As DataColumn
            Get
                Return Me.columnDocumentSystemBariumApiKey
            End Get
        End Property

        Friend ReadOnly Property PhoneNumberStringColumn() As DataColumn
            Get
                Return Me.columnPhoneNumberString
            End Get
        End Property

        Friend ReadOnly Property EnergiWebUrlColumn() As DataColumn
            Get
                Return Me.columnEnergiWebUrl
            End Get
        End Property

        Friend ReadOnly Property EnergiWebServerColumn() As DataColumn
            Get
                Return Me.columnEnergiWebServer
            End Get
        End Property

        Friend ReadOnly Property EnergiWebDiskColumn() As DataColumn
            Get
                Return Me.columnEnergiWebDisk
            End Get
        End Property

        Friend ReadOnly Property IsCloudCustomerColumn() As DataColumn
            Get
                Return Me.columnIsCloudCustomer
            End Get
        End Property

        Friend ReadOnly Property MarknadServerColumn() As DataColumn
            Get
                Return Me.columnMarknadServer
            End Get
        End Property

        Friend ReadOnly Property MarknadPathColumn() As DataColumn
            Get
                Return Me.columnMarknadPath
            End Get
        End Property

        Friend ReadOnly Property MarknadURLColumn() As DataColumn
            Get
                Return Me.columnMarknadURL
            End Get
        End Property

        Friend ReadOnly Property IsTestCustomerColumn() As DataColumn
            Get
                Return Me.columnIsTestCustomer
            End Get
        End Property

        Friend ReadOnly Property SiteNameColumn() As DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Select and DataView filters take column names as text. The ColumnName of the
        ''' object returned here supplies that name for this column.
        ''' </summary>
        Friend ReadOnly Property CloudCategoryColumn() As DataColumn
            Get
                Return Me.columnCloudCategory
            End Get
        End Property

        Friend ReadOnly Property VEKServerColumn() As DataColumn
            Get
                Return Me.columnVEKServer
            End Get
        End Property

        Friend ReadOnly Property VEKDatabaseColumn() As DataColumn
            Get
                Return Me.columnVEKDatabase
            End Get
        End Property

        Friend ReadOnly Property VEKDatabaseServerColumn() As DataColumn
            Get
                Return Me.columnVEKDatabaseServer
            End Get
        End Property

        Friend ReadOnly Property PortalServerColumn() As DataColumn
            Get
                Return Me.columnPortalServer
            End Get
        End Property

        Friend ReadOnly Property PortalDatabaseColumn() As DataColumn
            Get
                Return Me.columnPortalDatabase
            End Get
        End Property

        Friend ReadOnly Property PortalDatabaseServerColumn() As DataColumn
            Get
                Return Me.columnPortalDatabaseServer
            End Get
        End Property

        Friend ReadOnly Property ArenaDBServerColumn() As DataColumn
            Get
                Return Me.columnArenaDBServer
            End Get
        End Property

        Friend ReadOnly Property ArenaDBNameColumn() As DataColumn
            Get
                Return Me.columnArenaDBName
            End Get
        End Property

        Friend ReadOnly Property ArenaDatabaseServerColumn() As DataColumn
            Get
                Return Me.columnArenaDatabaseServer
            End Get
        End Property

        Friend ReadOnly Property IntegrationsServerColumn() As DataColumn
            Get
                Return Me.columnIntegrationsServer
            End Get
        End Property

        ''' <summary>
        ''' IntegrationsServerColumn and IntegrationsPathColumn sit in this earlier group, while
        ''' IntegrationsServiceColumn comes near the end next to IsTerminatedColumn and
        ''' PwaURLColumn. The order of the accessors has no effect on lookups.
        ''' </summary>
        Friend ReadOnly Property IntegrationsPathColumn() As DataColumn
            Get
                Return Me.columnIntegrationsPath
            End Get
        End Property

        Friend ReadOnly Property VEKServicesServerColumn() As DataColumn
            Get
                Return Me.columnVEKServicesServer
            End Get
        End Property

        Friend ReadOnly Property VEKServicesSiteColumn() As DataColumn
            Get
                Return Me.columnVEKServicesSite
            End Get
        End Property

        Friend ReadOnly Property VEKServicesURLColumn() As DataColumn
            Get
                Return Me.columnVEKServicesURL
            End Get
        End Property

        ''' <summary>
        ''' From here on, each accessor is the one the matching row property passes to the indexer;
        ''' for example, VEKServicesInfo reads Me(Me.tableCustomers.VEKServicesInfoColumn).
        ''' </summary>
        Friend ReadOnly Property VEKServicesInfoColumn() As DataColumn
            Get
                Return Me.columnVEKServicesInfo
            End Get
        End Property

        Friend ReadOnly Property CalvavioEkonomiServerColumn() As DataColumn
            Get
                Return Me.columnCalvavioEkonomiServer
            End Get
        End Property

        Friend ReadOnly Property CalvavioEkonomiSiteColumn() As DataColumn
            Get
                Return Me.columnCalvavioEkonomiSite
            End Get
        End Property

        Friend ReadOnly Property CalvavioEkonomiURLColumn() As DataColumn
            Get
                Return Me.columnCalvavioEkonomiURL
            End Get
        End Property

        Friend ReadOnly Property PCServiceColumn() As DataColumn
            Get
                Return Me.columnPCService
            End Get
        End Property

        ''' <summary>
        ''' The row reads this cell through PCPort with a cast to String, so any value stored here
        ''' reaches callers as text.
        ''' </summary>
        Friend ReadOnly Property PCPortColumn() As DataColumn
            Get
                Return Me.columnPCPort
            End Get
        End Property

        Friend ReadOnly Property PCServerColumn() As DataColumn
            Get
                Return Me.columnPCServer
            End Get
        End Property

        Friend ReadOnly Property CloudArenaColumn() As DataColumn
            Get
                Return Me.columnCloudArena
            End Get
        End Property

        Friend ReadOnly Property CloudPortalColumn() As DataColumn
            Get
                Return Me.columnCloudPortal
            End Get
        End Property

        Friend ReadOnly Property CloudFastighetColumn() As DataColumn
            Get
                Return Me.columnCloudFastighet
            End Get
        End Property

        Friend ReadOnly Property Cloud3LColumn() As DataColumn
            Get
                Return Me.columnCloud3L
            End Get
        End Property

        Friend ReadOnly Property Notify2PathColumn() As DataColumn
            Get
                Return Me.columnNotify2Path
            End Get
        End Property

        Friend ReadOnly Property Notify2ServiceColumn() As DataColumn
            Get
                Return Me.columnNotify2Service
            End Get
        End Property

        Friend ReadOnly Property Notify2ServerColumn() As DataColumn
            Get
                Return Me.columnNotify2Server
            End Get
        End Property

        Friend ReadOnly Property PortalSiteColumn() As DataColumn
            Get
                Return Me.columnPortalSite
            End Get
        End Property

        Friend ReadOnly Property PortalAppServerColumn() As DataColumn
            Get
                Return Me.columnPortalAppServer
            End Get
        End Property

        Friend ReadOnly Property TreLTimeURLColumn() As DataColumn
            Get
                Return Me.columnTreLTimeURL
            End Get
        End Property

        Friend ReadOnly Property TreLTimeSiteColumn() As DataColumn
            Get
                Return Me.columnTreLTimeSite
            End Get
        End Property

        Friend ReadOnly Property TreLTimeServerColumn() As DataColumn
            Get
                Return Me.columnTreLTimeServer
            End Get
        End Property

        ''' <summary>
        ''' The WCF values are split over four columns, with accessors WCFURLColumn, WCFPathColumn,
        ''' WCFSiteColumn and WCFServerColumn. The table keeps no link between them, so each is read
        ''' and written on its own.
        ''' </summary>
        Friend ReadOnly Property WCFURLColumn() As DataColumn
            Get
                Return Me.columnWCFURL
            End Get
        End Property

        Friend ReadOnly Property WCFPathColumn() As DataColumn
            Get
                Return Me.columnWCFPath
            End Get
        End Property

        Friend ReadOnly Property WCFSiteColumn() As DataColumn
            Get
                Return Me.columnWCFSite
            End Get
        End Property

        Friend ReadOnly Property WCFServerColumn() As DataColumn
            Get
                Return Me.columnWCFServer
            End Get
        End Property

        Friend ReadOnly Property FstghSiteColumn() As DataColumn
            Get
                Return Me.columnFstghSite
            End Get
        End Property

        ''' <summary>
        ''' NotifyServer, NotifyService and NotifyPath have columns separate from the Notify2 set
        ''' above, and these accessors do not link the two sets.
        ''' </summary>
        Friend ReadOnly Property NotifyServerColumn() As DataColumn
            Get
                Return Me.columnNotifyServer
            End Get
        End Property

        Friend ReadOnly Property NotifyServiceColumn() As DataColumn
            Get
                Return Me.columnNotifyService
            End Get
        End Property

        Friend ReadOnly Property NotifyPathColumn() As DataColumn
            Get
                Return Me.columnNotifyPath
            End Get
        End Property

        Friend ReadOnly Property CalvavioIdentityDatabaseColumn() As DataColumn
            Get
                Return Me.columnCalvavioIdentityDatabase
            End Get
        End Property

        Friend ReadOnly Property CalvavioIdentityNameColumn() As DataColumn
            Get
                Return Me.columnCalvavioIdentityName
            End Get
        End Property

        Friend ReadOnly Property PP7MasterDatabaseColumn() As DataColumn
            Get
                Return Me.columnPP7MasterDatabase
            End Get
        End Property

        Friend ReadOnly Property PP7DbServerColumn() As DataColumn
            Get
                Return Me.columnPP7DbServer
            End Get
        End Property

        Friend ReadOnly Property PP7WebServerColumn() As DataColumn
            Get
                Return Me.columnPP7WebServer
            End Get
        End Property

        Friend ReadOnly Property CalvavioIdentityURLColumn() As DataColumn
            Get
                Return Me.columnCalvavioIdentityURL
            End Get
        End Property

        Friend ReadOnly Property TFAppCustNameColumn() As DataColumn
            Get
                Return Me.columnTFAppCustName
            End Get
        End Property

        ''' <summary>
        ''' Passing this column to IsNull on a row tests for DBNull before the TFAppFirebaseConfig
        ''' getter would throw.
        ''' </summary>
        Friend ReadOnly Property TFAppFirebaseConfigColumn() As DataColumn
            Get
                Return Me.columnTFAppFirebaseConfig
            End Get
        End Property

        Friend ReadOnly Property IntegrationsServiceColumn() As DataColumn
            Get
                Return Me.columnIntegrationsService
            End Get
        End Property

        ''' <summary>
        ''' Passing this column to IsNull on a row tells whether the IsTerminated property can be
        ''' read, since that property has no default of its own for a DBNull cell.
        ''' </summary>
        Friend ReadOnly Property IsTerminatedColumn() As DataColumn
            Get
                Return Me.columnIsTerminated
            End Get
        End Property

        ''' <summary>
        ''' PwaURL on the row uses this accessor. Like every accessor here, it only gives the column
        ''' object and leaves reading and DBNull handling to the caller.
        ''' </summary>
        Friend ReadOnly Property PwaURLColumn() As DataColumn
            Get
                Return Me.columnPwaURL
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the event data for the row events: the row concerned and the DataRowAction that says
    ''' what happened to it. Both values are fixed by the constructor, and this class has no member
    ''' that changes them later.
    ''' </summary>
    Public Class CustomersRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Holds the typed row rather than a plain DataRow.
        ''' </summary>
        Private eventRow As CustomersRow
        ''' <summary>
        ''' DataRowAction values include Add, Change, Delete, Commit and Rollback, and the stored
        ''' value tells which of these steps the event reports.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Nothing is checked here: a Nothing row or any action value is stored exactly as passed.
        ''' </summary>
        Public Sub New(ByVal row As CustomersRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
End Class

End Namespace
