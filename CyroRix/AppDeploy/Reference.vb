' Defines a SOAP client for an application-deployment web service: calls go over HTTP through the
' base SoapHttpClientProtocol, which serializes requests and replies as XML. The constructor takes
' the endpoint from the project settings. The shadowed Url and UseDefaultCredentials properties
' share one flag. Together they keep default Windows credentials on while the endpoint is local,
' and drop them when the URL moves to a remote address, unless a caller chose the credential
' setting. Each operation has a SendOrPostCallback field and a matching Completed event with the
' same operation name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AppDeployWSSoap", [Namespace]:="http://webservices.calvavio.se/CalvavioAppDeploy/AppDeployWS")>  _
    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One SendOrPostCallback field exists per service operation, named after that operation.
        ''' None is assigned here, so each starts as Nothing.
        ''' </summary>
        Private GetMyEnumsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationsAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsApplicationVersionConnectedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationVersionDeleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationVersionsByIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationVersionsByApplicationIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationVersionsByCustomerApplicationIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterNewVersionForApplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpgradeCustomerToVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerCurrentVersionsExAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerCurrentVersionsExOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerCurrentVersionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerCurrentVersionsAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerCurrentVersionsReportsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerCurrentVersionsDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerCurrentVersionsWidgetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MobileDeviceAppLogReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MobileDeviceAppLogsAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MobileDeviceAppLogsByCustomerIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MobileDeviceLogAppStartOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerMobileServerSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerByShortIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerByIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerSlimOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerNameByGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomersByGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerLastUsedMobileDeviceStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerLastUsedMobileDeviceStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerTFAppCustNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerTFAppFirebaseConfigOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCustomerPwaURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerGroupsByCustomerGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCustomerGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerGroupApplicationsDeleteInvalidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerGroupApplicationsInvalidByCustomerGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AllowedModulesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ApplicationModulesByGUIDAndApplicationIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModuleTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCompaniesByCustomerGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPrintedDocumentsExOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPrintedDocumentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPrintedDocumentsSumOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddPrintedDocumentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerDocumentTemplatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateCalvavioDocumentTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServerStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AllowedCulturesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BlockTypesAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BlockByBlockTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CustomerApplicationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the current UseDefaultCredentials value was chosen deliberately (True)
        ''' or only defaulted by the constructor for a local endpoint (False). The Url setter reads
        ''' it to decide whether it may switch credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run before Url is assigned, because assigning Url goes
            ' through the base class's storage.
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not the base one. So the
            ' credential check in that setter also applies to this first assignment, while the
            ' flag still holds its default False.
            Me.Url = Global.CyroRix.My.MySettings.Default.CyroRix_AppDeploy_AppDeployWS
            ' A local endpoint gets default credentials automatically. The flag is then forced
            ' back to False because the shadowed UseDefaultCredentials setter on the previous
            ' statement always sets it True. Without this reset, a later switch to a remote URL
            ' would keep sending default credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag is set True. Any later Url change then leaves
                ' UseDefaultCredentials as it is, which is the base default unless a caller
                ' changes it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url only when the object is used through this type. Code holding
        ''' a SoapHttpClientProtocol reference sets the base property directly and skips the
        ''' credential logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is local, the credential choice was
                ' never made by a caller, and the new URL is not local. Example: construct with a
                ' local URL (credentials True, flag False), then assign a remote URL, and
                ' credentials turn off. If a caller had set UseDefaultCredentials first, the flag
                ' is True and nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. A later move to
                    ' another local or remote URL is then still treated as an unchosen setting.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the check, because the check compares the old value
                ' (MyBase.Url) with the incoming one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows this base property so that every assignment made through this type counts as a
        ''' deliberate choice. This happens even when the assigned value equals the current one.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once True, nothing in this class sets the flag back to False except the
                ' constructor's local-URL branch. After a caller sets credentials, Url changes
                ' never alter them.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetMyEnumsCompleted As GetMyEnumsCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationsAllCompleted As ApplicationsAllCompletedEventHandler
        
        '''<remarks/>
        Public Event IsApplicationVersionConnectedCompleted As IsApplicationVersionConnectedCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationVersionDeleteCompleted As ApplicationVersionDeleteCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationVersionsByIdCompleted As ApplicationVersionsByIdCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationVersionsByApplicationIdCompleted As ApplicationVersionsByApplicationIdCompletedEventHandler
        
        '''<remarks/>
        Public Event ApplicationVersionsByCustomerApplicationIdCompleted As ApplicationVersionsByCustomerApplicationIdCompletedEventHandler
        
        '''<remarks/>
        Public Event RegisterNewVersionForApplicationCompleted As RegisterNewVersionForApplicationCompletedEventHandler
        
        '''<remarks/>
        Public Event UpgradeCustomerToVersionCompleted As UpgradeCustomerToVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerCurrentVersionsExAllCompleted As CustomerCurrentVersionsExAllCompletedEventHandler
        
    End Class
    
End Namespace
