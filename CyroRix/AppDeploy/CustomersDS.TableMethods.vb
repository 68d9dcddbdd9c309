Namespace AppDeploy
Partial Public Class CustomersDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the table's whole schema in one pass: each column is created, kept in its field
        ''' and added to Columns, then the key and the per-column rules are applied. The order of
        ''' the Add calls fixes each column's ordinal. ItemArray and any load by position follow
        ''' that order, so moving or inserting a column here shifts every later ordinal. Each field
        ''' must hold the same DataColumn object that was added, because the typed accessors read
        ''' values through these fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Id is an Integer column. It carries no rules at this point; the auto-increment,
            ' read-only and unique settings further down make it the row key.
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            ' Boolean columns get no default value here, so a new row holds DBNull in them until
            ' set. Alfatester and Betatester are later made non-nullable, so they must be assigned
            ' before the row is added. SMS stays nullable.
            Me.columnAlfatester = New Global.System.Data.DataColumn("Alfatester", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlfatester)
            Me.columnBetatester = New Global.System.Data.DataColumn("Betatester", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetatester)
            Me.columnSMS = New Global.System.Data.DataColumn("SMS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMS)
            Me.columnContact1Name = New Global.System.Data.DataColumn("Contact1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact1Name)
            Me.columnContact1Mail = New Global.System.Data.DataColumn("Contact1Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact1Mail)
            Me.columnContact2Name = New Global.System.Data.DataColumn("Contact2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact2Name)
            Me.columnContact2Mail = New Global.System.Data.DataColumn("Contact2Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact2Mail)
            ' JeevesId is an Integer with no AllowDBNull rule below, so DBNull is a valid stored
            ' value and readers must test for it before reading it as a number.
            Me.columnJeevesId = New Global.System.Data.DataColumn("JeevesId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJeevesId)
            Me.columnIsInternal = New Global.System.Data.DataColumn("IsInternal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInternal)
            ' ESS200License is typed as Integer, not String like License further down. A value
            ' that cannot be converted to Int32 is rejected when it is assigned.
            Me.columnESS200License = New Global.System.Data.DataColumn("ESS200License", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESS200License)
            ' CompanyId is one of the columns made non-nullable below, so every row needs a
            ' company number before Rows.Add succeeds.
            Me.columnCompanyId = New Global.System.Data.DataColumn("CompanyId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyId)
            Me.columnDocumentSystemUsername = New Global.System.Data.DataColumn("DocumentSystemUsername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentSystemUsername)
            Me.columnDocumentSystemPassword = New Global.System.Data.DataColumn("DocumentSystemPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentSystemPassword)
            Me.columnDBServer = New Global.System.Data.DataColumn("DBServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBServer)
            Me.columnDBName = New Global.System.Data.DataColumn("DBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBName)
            Me.columnWSFServer = New Global.System.Data.DataColumn("WSFServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSFServer)
            Me.columnWSFSite = New Global.System.Data.DataColumn("WSFSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSFSite)
            Me.columnWSFUrl = New Global.System.Data.DataColumn("WSFUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWSFUrl)
            Me.columnMobileServer = New Global.System.Data.DataColumn("MobileServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileServer)
            Me.columnMobileSite = New Global.System.Data.DataColumn("MobileSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileSite)
            Me.columnMobileUrl = New Global.System.Data.DataColumn("MobileUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileUrl)
            Me.columnWebFelanServer = New Global.System.Data.DataColumn("WebFelanServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebFelanServer)
            Me.columnWebFelanSite = New Global.System.Data.DataColumn("WebFelanSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebFelanSite)
            Me.columnWebFelanUrl = New Global.System.Data.DataColumn("WebFelanUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebFelanUrl)
            Me.columnRedimoServer = New Global.System.Data.DataColumn("RedimoServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedimoServer)
            Me.columnRedimoSite = New Global.System.Data.DataColumn("RedimoSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedimoSite)
            Me.columnRedimoUrl = New Global.System.Data.DataColumn("RedimoUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedimoUrl)
            Me.columnDokArkPath = New Global.System.Data.DataColumn("DokArkPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDokArkPath)
            Me.columnContactFstghSys = New Global.System.Data.DataColumn("ContactFstghSys", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFstghSys)
            Me.columnConnectionFstghSys = New Global.System.Data.DataColumn("ConnectionFstghSys", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConnectionFstghSys)
            Me.columnDBServerEnergy = New Global.System.Data.DataColumn("DBServerEnergy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBServerEnergy)
            Me.columnAppServerEnergy = New Global.System.Data.DataColumn("AppServerEnergy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppServerEnergy)
            Me.columnLockmanager = New Global.System.Data.DataColumn("Lockmanager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLockmanager)
            ' License is a String column. It is one of the columns capped at 128 characters below.
            Me.columnLicense = New Global.System.Data.DataColumn("License", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicense)
            Me.columnWebEssServer = New Global.System.Data.DataColumn("WebEssServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebEssServer)
            Me.columnWebEssSite = New Global.System.Data.DataColumn("WebEssSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebEssSite)
            Me.columnWebEssUrl = New Global.System.Data.DataColumn("WebEssUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebEssUrl)
            Me.columnContactMediaSys = New Global.System.Data.DataColumn("ContactMediaSys", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactMediaSys)
            Me.columnConnectionMediaSys = New Global.System.Data.DataColumn("ConnectionMediaSys", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConnectionMediaSys)
            Me.columnDBVersion = New Global.System.Data.DataColumn("DBVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBVersion)
            Me.columnOSWSF = New Global.System.Data.DataColumn("OSWSF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSWSF)
            Me.columnOSMobile = New Global.System.Data.DataColumn("OSMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSMobile)
            Me.columnOSWebFelan = New Global.System.Data.DataColumn("OSWebFelan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSWebFelan)
            Me.columnOSRedimo = New Global.System.Data.DataColumn("OSRedimo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSRedimo)
            Me.columnMobileServerProtocol = New Global.System.Data.DataColumn("MobileServerProtocol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileServerProtocol)
            Me.columnMobileServerServerName = New Global.System.Data.DataColumn("MobileServerServerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileServerServerName)
            Me.columnMobileServerPath = New Global.System.Data.DataColumn("MobileServerPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileServerPath)
            Me.columnMobileServerUser = New Global.System.Data.DataColumn("MobileServerUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileServerUser)
            Me.columnMobileServerPwd = New Global.System.Data.DataColumn("MobileServerPwd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileServerPwd)
            Me.columnMobileServerUserDomain = New Global.System.Data.DataColumn("MobileServerUserDomain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileServerUserDomain)
            Me.columnDocumentSystemBariumApiKey = New Global.System.Data.DataColumn("DocumentSystemBariumApiKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentSystemBariumApiKey)
            Me.columnPhoneNumberString = New Global.System.Data.DataColumn("PhoneNumberString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNumberString)
            Me.columnEnergiWebUrl = New Global.System.Data.DataColumn("EnergiWebUrl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiWebUrl)
            Me.columnEnergiWebServer = New Global.System.Data.DataColumn("EnergiWebServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiWebServer)
            Me.columnEnergiWebDisk = New Global.System.Data.DataColumn("EnergiWebDisk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergiWebDisk)
            ' IsCloudCustomer is a nullable Boolean, so code reading it has three states to
            ' handle: True, False and DBNull.
            Me.columnIsCloudCustomer = New Global.System.Data.DataColumn("IsCloudCustomer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCloudCustomer)
            Me.columnMarknadServer = New Global.System.Data.DataColumn("MarknadServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarknadServer)
            Me.columnMarknadPath = New Global.System.Data.DataColumn("MarknadPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarknadPath)
            Me.columnMarknadURL = New Global.System.Data.DataColumn("MarknadURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarknadURL)
            Me.columnIsTestCustomer = New Global.System.Data.DataColumn("IsTestCustomer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTestCustomer)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            ' CloudCategory is typed as Short (Int16), so only values from -32768 to 32767 fit.
            ' For example, assigning 40000 fails on conversion instead of being stored.
            Me.columnCloudCategory = New Global.System.Data.DataColumn("CloudCategory", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudCategory)
            Me.columnVEKServer = New Global.System.Data.DataColumn("VEKServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEKServer)
            Me.columnVEKDatabase = New Global.System.Data.DataColumn("VEKDatabase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEKDatabase)
            Me.columnVEKDatabaseServer = New Global.System.Data.DataColumn("VEKDatabaseServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEKDatabaseServer)
            Me.columnPortalServer = New Global.System.Data.DataColumn("PortalServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortalServer)
            Me.columnPortalDatabase = New Global.System.Data.DataColumn("PortalDatabase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortalDatabase)
            Me.columnPortalDatabaseServer = New Global.System.Data.DataColumn("PortalDatabaseServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortalDatabaseServer)
            Me.columnArenaDBServer = New Global.System.Data.DataColumn("ArenaDBServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArenaDBServer)
            Me.columnArenaDBName = New Global.System.Data.DataColumn("ArenaDBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArenaDBName)
            Me.columnArenaDatabaseServer = New Global.System.Data.DataColumn("ArenaDatabaseServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArenaDatabaseServer)
            Me.columnIntegrationsServer = New Global.System.Data.DataColumn("IntegrationsServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegrationsServer)
            Me.columnIntegrationsPath = New Global.System.Data.DataColumn("IntegrationsPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegrationsPath)
            Me.columnVEKServicesServer = New Global.System.Data.DataColumn("VEKServicesServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEKServicesServer)
            Me.columnVEKServicesSite = New Global.System.Data.DataColumn("VEKServicesSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEKServicesSite)
            Me.columnVEKServicesURL = New Global.System.Data.DataColumn("VEKServicesURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEKServicesURL)
            Me.columnVEKServicesInfo = New Global.System.Data.DataColumn("VEKServicesInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVEKServicesInfo)
            Me.columnCalvavioEkonomiServer = New Global.System.Data.DataColumn("CalvavioEkonomiServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalvavioEkonomiServer)
            Me.columnCalvavioEkonomiSite = New Global.System.Data.DataColumn("CalvavioEkonomiSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalvavioEkonomiSite)
            Me.columnCalvavioEkonomiURL = New Global.System.Data.DataColumn("CalvavioEkonomiURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalvavioEkonomiURL)
            Me.columnPCService = New Global.System.Data.DataColumn("PCService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCService)
            Me.columnPCPort = New Global.System.Data.DataColumn("PCPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCPort)
            Me.columnPCServer = New Global.System.Data.DataColumn("PCServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCServer)
            Me.columnCloudArena = New Global.System.Data.DataColumn("CloudArena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudArena)
            Me.columnCloudPortal = New Global.System.Data.DataColumn("CloudPortal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudPortal)
            Me.columnCloudFastighet = New Global.System.Data.DataColumn("CloudFastighet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudFastighet)
            Me.columnCloud3L = New Global.System.Data.DataColumn("Cloud3L", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloud3L)
            Me.columnNotify2Path = New Global.System.Data.DataColumn("Notify2Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotify2Path)
            Me.columnNotify2Service = New Global.System.Data.DataColumn("Notify2Service", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotify2Service)
            Me.columnNotify2Server = New Global.System.Data.DataColumn("Notify2Server", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotify2Server)
            Me.columnPortalSite = New Global.System.Data.DataColumn("PortalSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortalSite)
            Me.columnPortalAppServer = New Global.System.Data.DataColumn("PortalAppServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortalAppServer)
            Me.columnTreLTimeURL = New Global.System.Data.DataColumn("TreLTimeURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreLTimeURL)
            Me.columnTreLTimeSite = New Global.System.Data.DataColumn("TreLTimeSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreLTimeSite)
            Me.columnTreLTimeServer = New Global.System.Data.DataColumn("TreLTimeServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTreLTimeServer)
            Me.columnWCFURL = New Global.System.Data.DataColumn("WCFURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCFURL)
            Me.columnWCFPath = New Global.System.Data.DataColumn("WCFPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCFPath)
            Me.columnWCFSite = New Global.System.Data.DataColumn("WCFSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCFSite)
            Me.columnWCFServer = New Global.System.Data.DataColumn("WCFServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWCFServer)
            Me.columnFstghSite = New Global.System.Data.DataColumn("FstghSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFstghSite)
            Me.columnNotifyServer = New Global.System.Data.DataColumn("NotifyServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotifyServer)
            Me.columnNotifyService = New Global.System.Data.DataColumn("NotifyService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotifyService)
            Me.columnNotifyPath = New Global.System.Data.DataColumn("NotifyPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotifyPath)
            Me.columnCalvavioIdentityDatabase = New Global.System.Data.DataColumn("CalvavioIdentityDatabase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalvavioIdentityDatabase)
            Me.columnCalvavioIdentityName = New Global.System.Data.DataColumn("CalvavioIdentityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalvavioIdentityName)
            Me.columnPP7MasterDatabase = New Global.System.Data.DataColumn("PP7MasterDatabase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP7MasterDatabase)
            Me.columnPP7DbServer = New Global.System.Data.DataColumn("PP7DbServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP7DbServer)
            Me.columnPP7WebServer = New Global.System.Data.DataColumn("PP7WebServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP7WebServer)
            Me.columnCalvavioIdentityURL = New Global.System.Data.DataColumn("CalvavioIdentityURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalvavioIdentityURL)
            Me.columnTFAppCustName = New Global.System.Data.DataColumn("TFAppCustName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTFAppCustName)
            Me.columnTFAppFirebaseConfig = New Global.System.Data.DataColumn("TFAppFirebaseConfig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTFAppFirebaseConfig)
            Me.columnIntegrationsService = New Global.System.Data.DataColumn("IntegrationsService", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntegrationsService)
            ' IsTerminated is another nullable Boolean. A row with no value set holds DBNull,
            ' which is neither True nor False.
            Me.columnIsTerminated = New Global.System.Data.DataColumn("IsTerminated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTerminated)
            Me.columnPwaURL = New Global.System.Data.DataColumn("PwaURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwaURL)
            Me.columnPP7SubDomains = New Global.System.Data.DataColumn("PP7SubDomains", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP7SubDomains)
            Me.columnPP7Config = New Global.System.Data.DataColumn("PP7Config", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPP7Config)
            ' The final True marks this constraint as the primary key, so PrimaryKey becomes Id
            ' and Rows.Find can look rows up by Id. Adding a second row with an Id already present
            ' throws ConstraintException. The constraint name is the one serialized with the
            ' schema, so renaming it changes what schema comparisons and merges see.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CustomersDSKey1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            ' With the default seed 0 and step 1, rows created here get Ids 0, 1, 2 and so on in
            ' creation order. Explicit Ids that are loaded raise the next value handed out, so the
            ' sequence continues above the largest Id seen.
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            ' ReadOnly blocks assigning Id once the row belongs to the table, which throws
            ' ReadOnlyException. Loading and merging still set it, so the key changes only through
            ' data that comes in.
            Me.columnId.ReadOnly = true
            Me.columnId.Unique = true
            ' GUID, Name, Description, Alfatester, Betatester and CompanyId reject DBNull. A new
            ' row starts with DBNull in all six, so each must be assigned before Rows.Add or
            ' EndEdit, or NoNullAllowedException is thrown.
            Me.columnGUID.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnAlfatester.AllowDBNull = false
            Me.columnBetatester.AllowDBNull = false
            ' The two second-contact columns default to a single space rather than DBNull. On a
            ' new row their IsNull test is False and the stored text is " ", so a check for "no
            ' second contact" must allow for the space.
            Me.columnContact2Name.DefaultValue = " "
            Me.columnContact2Mail.DefaultValue = " "
            Me.columnCompanyId.AllowDBNull = false
            ' MaxLength 128 applies only to the string columns listed from here down. Assigning a
            ' 129-character string to one of them throws ArgumentException, while exactly 128
            ' characters is accepted. String columns not listed keep MaxLength -1, which means no
            ' limit.
            Me.columnDBServer.MaxLength = 128
            Me.columnDBName.MaxLength = 128
            Me.columnWSFServer.MaxLength = 128
            Me.columnWSFSite.MaxLength = 128
            Me.columnWSFUrl.MaxLength = 128
            Me.columnMobileServer.MaxLength = 128
            Me.columnMobileSite.MaxLength = 128
            Me.columnMobileUrl.MaxLength = 128
            Me.columnWebFelanServer.MaxLength = 128
            Me.columnWebFelanSite.MaxLength = 128
            Me.columnWebFelanUrl.MaxLength = 128
            Me.columnRedimoServer.MaxLength = 128
            Me.columnRedimoSite.MaxLength = 128
            Me.columnRedimoUrl.MaxLength = 128
            Me.columnDokArkPath.MaxLength = 128
            ' ContactFstghSys, declared just before ConnectionFstghSys, is left out of the list,
            ' so it takes text of any length while its sibling is capped.
            Me.columnConnectionFstghSys.MaxLength = 128
            Me.columnDBServerEnergy.MaxLength = 128
            Me.columnAppServerEnergy.MaxLength = 128
            Me.columnLockmanager.MaxLength = 128
            Me.columnLicense.MaxLength = 128
            Me.columnWebEssServer.MaxLength = 128
            Me.columnWebEssSite.MaxLength = 128
            Me.columnWebEssUrl.MaxLength = 128
            Me.columnContactMediaSys.MaxLength = 128
            ' ConnectionMediaSys is the last capped column. DBVersion and every column declared
            ' after it, along with GUID, Name, Description and the contact columns, accept strings
            ' of any length.
            Me.columnConnectionMediaSys.MaxLength = 128
        End Sub
        
        ''' <summary>
        ''' Returns a row that is not yet in Rows. Column defaults such as the space in the
        ''' second-contact columns are already filled, but the row only becomes part of the table,
        ''' and is only checked against the key and the null rules, once it is passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCustomersRow() As CustomersRow
            ' NewRow builds its row through NewRowFromBuilder below, so the object is always a
            ' CustomersRow and the cast cannot fail for rows created by this table.
            Return CType(Me.NewRow,CustomersRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every row it creates, whether through NewRow, loading,
        ''' importing or merging. Returning CustomersRow here is what lets the event handlers and
        ''' other code cast any row of this table to CustomersRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomersRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the element type to use when it builds row arrays, so arrays such
        ''' as those from Select hold CustomersRow items. It must stay in step with
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomersRow)
        End Function
        
        ''' <summary>
        ''' Calling the base first lets the untyped RowChanged handlers run before the typed
        ''' CustomersRowChanged event. The backing delegate field that Visual Basic creates for the
        ''' event is Nothing when no handler is attached, so the typed event argument is only
        ''' allocated when someone is listening. e.Action tells handlers whether the change was an
        ''' add, change, commit or rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustomersRowChangedEvent) Is Nothing) Then
                RaiseEvent CustomersRowChanged(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied. A handler of either the untyped or the typed event
        ''' can throw to abort the add or edit, and the row then keeps its earlier values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustomersRowChangingEvent) Is Nothing) Then
                RaiseEvent CustomersRowChanging(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted. Reading the row's current values at this
        ''' point throws DeletedRowInaccessibleException, so handlers needing the data must use the
        ''' Original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustomersRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustomersRowDeleted(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete is applied, while the row's values are still readable. Throwing
        ''' from a handler stops the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustomersRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustomersRowDeleting(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges. The row is dropped from the
        ''' collection with no Deleted state kept, so a later update pass sees nothing to delete.
        ''' Use the row's Delete method when the removal has to be sent on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCustomersRow(ByVal row As CustomersRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table alone, for serializers that ask a type for its
        ''' schema. The type's content is two wildcards: any number of XML Schema elements (the
        ''' inline schema), then exactly one diffgram element. Two fixed attributes identify the
        ''' table. The method also makes sure the whole DataSet's schema is in xs, adding it at most
        ''' once when an identical copy is already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema. No rows pass through it.
            Dim ds As CustomersDS = New CustomersDS()
            ' The first wildcard admits zero or more elements from the XML Schema namespace, which
            ' is where an inline schema written ahead of the data lives. Lax processing validates
            ' those elements only when their declarations can be found.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires the diffgram element. MinOccurs is 1 and MaxOccurs is
            ' left at its default of 1, so exactly one must follow the optional schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed namespace and tableTypeName attributes carry the DataSet namespace and the
            ' table's class name into the schema, so a reader of that schema can map the content
            ' back to this table type.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Fetched before the check so the same schema object is either matched against xs or
            ' added to it below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is only needed when xs already holds some schema for this target
            ' namespace. Otherwise the code goes straight to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1, and each candidate already in
                    ' xs is serialized into s2 and compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused across candidates. Truncating it to zero length keeps bytes
                        ' from an earlier, longer schema from being left at the tail.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop only
                        ' runs for equal lengths. Because the lengths match, s2 never runs out
                        ' before s1 does.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time and stops at the end of s1
                            ' or at the first unequal pair. For example, a mismatch in the third
                            ' byte leaves s1.Position at 3, which is less than the length, so that
                            ' candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered. The type is returned without adding a
                            ' duplicate to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path, including the
                    ' early Return inside the loop and any exception thrown while writing a
                    ' schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte. A
            ' schema with the same namespace but different content therefore ends up in xs
            ' alongside the one added here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor from the base Table
        ''' property. Column accessors can then reach the typed column fields without casting on
        ''' every call.
        ''' </summary>
        Private tableCustomers As CustomersDataTable
        
        ''' <summary>
        ''' Friend scope keeps the constructor inside the assembly. Rows are meant to come from the
        ''' table's NewRowFromBuilder, which supplies the builder tying the row to its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already bound the row to the table that supplied the
            ' builder. The cast therefore holds whenever that table is a CustomersDataTable, which
            ' is always the case for rows built through NewRowFromBuilder.
            Me.tableCustomers = CType(Me.Table,CustomersDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
