' Declares the public events that callers of the AppDeployWS SOAP client proxy can subscribe to,
' grouped around customer version queries, mobile device app logs and customer lookups. Each event
' is typed by its own delegate, so a handler's signature must match that delegate exactly. The
' class inherits SoapHttpClientProtocol, which supplies the HTTP transport, and this part adds
' only event members to the shared partial class.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy
    
    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Events are declared with explicit delegate types rather than parameter lists, so
        ''' changing a handler signature means changing the delegate, not this line. Subscribers
        ''' attach through AddHandler or through WithEvents with Handles.
        ''' </summary>
        Public Event CustomerCurrentVersionsExCompleted As CustomerCurrentVersionsExCompletedEventHandler
        
        Public Event CustomerCurrentVersionsCompleted As CustomerCurrentVersionsCompletedEventHandler
        
        Public Event CustomerCurrentVersionsAllCompleted As CustomerCurrentVersionsAllCompletedEventHandler
        
        Public Event CustomerCurrentVersionsReportsCompleted As CustomerCurrentVersionsReportsCompletedEventHandler
        
        Public Event CustomerCurrentVersionsDatabaseCompleted As CustomerCurrentVersionsDatabaseCompletedEventHandler
        
        Public Event CustomerCurrentVersionsWidgetsCompleted As CustomerCurrentVersionsWidgetsCompletedEventHandler
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent on any of these events when no handler is attached does
        ''' nothing, so no null check is needed before raising.
        ''' </summary>
        Public Event MobileDeviceAppLogReportCompleted As MobileDeviceAppLogReportCompletedEventHandler
        
        Public Event MobileDeviceAppLogsAllCompleted As MobileDeviceAppLogsAllCompletedEventHandler
        
        Public Event MobileDeviceAppLogsByCustomerIdCompleted As MobileDeviceAppLogsByCustomerIdCompletedEventHandler
        
        Public Event MobileDeviceLogAppStartCompleted As MobileDeviceLogAppStartCompletedEventHandler
        
        Public Event GetCustomerMobileServerSettingsCompleted As GetCustomerMobileServerSettingsCompletedEventHandler
        
        Public Event GetCustomerByShortIdCompleted As GetCustomerByShortIdCompletedEventHandler
        
        Public Event GetCustomerByIdCompleted As GetCustomerByIdCompletedEventHandler
        
        Public Event GetAllCustomerCompleted As GetAllCustomerCompletedEventHandler
        
        Public Event GetCustomerCompleted As GetCustomerCompletedEventHandler
        
        Public Event GetCustomerSlimCompleted As GetCustomerSlimCompletedEventHandler
        
        Public Event GetCustomerNameByGUIDCompleted As GetCustomerNameByGUIDCompletedEventHandler
        
        Public Event CustomersByGUIDCompleted As CustomersByGUIDCompletedEventHandler
        
        Public Event CustomerLastUsedMobileDeviceStringCompleted As CustomerLastUsedMobileDeviceStringCompletedEventHandler
        
        Public Event SetCustomerLastUsedMobileDeviceStringCompleted As SetCustomerLastUsedMobileDeviceStringCompletedEventHandler
        
    End Class
    
End Namespace
