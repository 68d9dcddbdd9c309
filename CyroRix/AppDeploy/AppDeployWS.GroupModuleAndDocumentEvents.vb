' Declares the completion events that code using this SOAP client can subscribe to, covering
' customer app settings, customer groups and their applications, modules, companies, printed
' documents, document templates, server status, cultures and block types.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy

    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Visual Basic lets only code inside AppDeployWS raise these events with RaiseEvent, and
        ''' that includes its other partial parts; outside code can only attach or detach handlers.
        ''' Each event's signature comes from its own delegate type.
        ''' </summary>
        Public Event SetCustomerTFAppCustNameCompleted As SetCustomerTFAppCustNameCompletedEventHandler

        Public Event SetCustomerTFAppFirebaseConfigCompleted As SetCustomerTFAppFirebaseConfigCompletedEventHandler

        Public Event SetCustomerPwaURLCompleted As SetCustomerPwaURLCompletedEventHandler

        Public Event CustomerGroupsByCustomerGUIDCompleted As CustomerGroupsByCustomerGUIDCompletedEventHandler

        Public Event UpdateCustomerGroupsCompleted As UpdateCustomerGroupsCompletedEventHandler

        Public Event CustomerGroupApplicationsDeleteInvalidCompleted As CustomerGroupApplicationsDeleteInvalidCompletedEventHandler

        Public Event CustomerGroupApplicationsInvalidByCustomerGUIDCompleted As CustomerGroupApplicationsInvalidByCustomerGUIDCompletedEventHandler

        Public Event AllowedModulesCompleted As AllowedModulesCompletedEventHandler

        Public Event ApplicationModulesByGUIDAndApplicationIdCompleted As ApplicationModulesByGUIDAndApplicationIdCompletedEventHandler

        Public Event ModuleTypesCompleted As ModuleTypesCompletedEventHandler

        Public Event GetCompaniesByCustomerGUIDCompleted As GetCompaniesByCustomerGUIDCompletedEventHandler

        ''' <summary>
        ''' These three printed-document events are separate, so a handler attached to one is not
        ''' called when another is raised.
        ''' </summary>
        Public Event GetPrintedDocumentsExCompleted As GetPrintedDocumentsExCompletedEventHandler

        Public Event GetPrintedDocumentsCompleted As GetPrintedDocumentsCompletedEventHandler

        Public Event GetPrintedDocumentsSumCompleted As GetPrintedDocumentsSumCompletedEventHandler

        Public Event AddPrintedDocumentsCompleted As AddPrintedDocumentsCompletedEventHandler

        Public Event GetCustomerDocumentTemplatesCompleted As GetCustomerDocumentTemplatesCompletedEventHandler

        Public Event CreateCalvavioDocumentTemplateCompleted As CreateCalvavioDocumentTemplateCompletedEventHandler

        ''' <summary>
        ''' An event with no handlers attached is simply skipped when raised, so subscribing to this
        ''' one is optional.
        ''' </summary>
        Public Event ServerStatusCompleted As ServerStatusCompletedEventHandler

        Public Event AllowedCulturesCompleted As AllowedCulturesCompletedEventHandler

        Public Event BlockTypesAllCompleted As BlockTypesAllCompletedEventHandler

    End Class

End Namespace
