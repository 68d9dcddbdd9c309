Option Strict Off
Option Explicit On

Namespace AppDeploy

    ' The handler types of AppDeployWS's completion events; each takes the event args that its
    ' On...OperationCompleted raises.

    Public Delegate Sub CustomerCurrentVersionsExCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCurrentVersionsExCompletedEventArgs)

    ''' <summary>
    ''' The handler receives CustomerCurrentVersionsCompletedEventArgs, whose Result carries the
    ''' typed value. The sender is whatever object raised the event.
    ''' </summary>
    Public Delegate Sub CustomerCurrentVersionsCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCurrentVersionsCompletedEventArgs)

    ''' <summary>
    ''' This has the same shape as the other handlers. Only the event args type differs, and it
    ''' fixes which cast Result performs.
    ''' </summary>
    Public Delegate Sub CustomerCurrentVersionsAllCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCurrentVersionsAllCompletedEventArgs)

    Public Delegate Sub CustomerCurrentVersionsReportsCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCurrentVersionsReportsCompletedEventArgs)

    Public Delegate Sub CustomerCurrentVersionsDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCurrentVersionsDatabaseCompletedEventArgs)

    Public Delegate Sub CustomerCurrentVersionsWidgetsCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCurrentVersionsWidgetsCompletedEventArgs)

    ''' <summary>
    ''' The MobileDeviceAppLog handlers each take their own args type, so a handler for one
    ''' operation cannot be attached to another's event without a compile error.
    ''' </summary>
    Public Delegate Sub MobileDeviceAppLogReportCompletedEventHandler(ByVal sender As Object, ByVal e As MobileDeviceAppLogReportCompletedEventArgs)

    Public Delegate Sub MobileDeviceAppLogsAllCompletedEventHandler(ByVal sender As Object, ByVal e As MobileDeviceAppLogsAllCompletedEventArgs)

    Public Delegate Sub MobileDeviceAppLogsByCustomerIdCompletedEventHandler(ByVal sender As Object, ByVal e As MobileDeviceAppLogsByCustomerIdCompletedEventArgs)

    ''' <summary>
    ''' This takes plain AsyncCompletedEventArgs, so the handler gets no Result property at all. It
    ''' can read only Error, Cancelled and UserState.
    ''' </summary>
    Public Delegate Sub MobileDeviceLogAppStartCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    Public Delegate Sub GetCustomerMobileServerSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerMobileServerSettingsCompletedEventArgs)

    Public Delegate Sub GetCustomerByShortIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerByShortIdCompletedEventArgs)

    ''' <summary>
    ''' GetMyEnums is declared here among the handlers of the events that AppDeployWS lists first.
    ''' Its args type carries the result.
    ''' </summary>
    Public Delegate Sub GetMyEnumsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyEnumsCompletedEventArgs)

    Public Delegate Sub ApplicationsAllCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationsAllCompletedEventArgs)

    Public Delegate Sub IsApplicationVersionConnectedCompletedEventHandler(ByVal sender As Object, ByVal e As IsApplicationVersionConnectedCompletedEventArgs)

    Public Delegate Sub ApplicationVersionDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationVersionDeleteCompletedEventArgs)

    Public Delegate Sub ApplicationVersionsByIdCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationVersionsByIdCompletedEventArgs)

    Public Delegate Sub ApplicationVersionsByApplicationIdCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationVersionsByApplicationIdCompletedEventArgs)

    Public Delegate Sub ApplicationVersionsByCustomerApplicationIdCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationVersionsByCustomerApplicationIdCompletedEventArgs)

    Public Delegate Sub RegisterNewVersionForApplicationCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterNewVersionForApplicationCompletedEventArgs)

    Public Delegate Sub UpgradeCustomerToVersionCompletedEventHandler(ByVal sender As Object, ByVal e As UpgradeCustomerToVersionCompletedEventArgs)

    ''' <summary>
    ''' CustomerCurrentVersionsExAll uses its own args type, separate from the one that
    ''' CustomerCurrentVersionsEx uses.
    ''' </summary>
    Public Delegate Sub CustomerCurrentVersionsExAllCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerCurrentVersionsExAllCompletedEventArgs)

    Public Delegate Sub UpdateCustomerGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerGroupsCompletedEventArgs)

    ''' <summary>
    ''' Like MobileDeviceLogAppStart, this uses the base AsyncCompletedEventArgs, so success is
    ''' judged only by Error being Nothing and Cancelled being false.
    ''' </summary>
    Public Delegate Sub CustomerGroupApplicationsDeleteInvalidCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    Public Delegate Sub CustomerGroupApplicationsInvalidByCustomerGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerGroupApplicationsInvalidByCustomerGUIDCompletedEventArgs)

    Public Delegate Sub AllowedModulesCompletedEventHandler(ByVal sender As Object, ByVal e As AllowedModulesCompletedEventArgs)

    Public Delegate Sub ApplicationModulesByGUIDAndApplicationIdCompletedEventHandler(ByVal sender As Object, ByVal e As ApplicationModulesByGUIDAndApplicationIdCompletedEventArgs)

    Public Delegate Sub ModuleTypesCompletedEventHandler(ByVal sender As Object, ByVal e As ModuleTypesCompletedEventArgs)

    Public Delegate Sub GetCompaniesByCustomerGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompaniesByCustomerGUIDCompletedEventArgs)

    Public Delegate Sub GetPrintedDocumentsExCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrintedDocumentsExCompletedEventArgs)

    ''' <summary>
    ''' GetPrintedDocuments and GetPrintedDocumentsSum have separate handler and args types, even
    ''' though both Result properties cast to DocumentSystemPrintDS.
    ''' </summary>
    Public Delegate Sub GetPrintedDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrintedDocumentsCompletedEventArgs)

    Public Delegate Sub GetPrintedDocumentsSumCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrintedDocumentsSumCompletedEventArgs)

    Public Delegate Sub AddPrintedDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As AddPrintedDocumentsCompletedEventArgs)

    Public Delegate Sub GetCustomerDocumentTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerDocumentTemplatesCompletedEventArgs)

    Public Delegate Sub GetCustomerByIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerByIdCompletedEventArgs)

    Public Delegate Sub GetAllCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllCustomerCompletedEventArgs)

    Public Delegate Sub GetCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerCompletedEventArgs)

    Public Delegate Sub GetCustomerSlimCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerSlimCompletedEventArgs)

    Public Delegate Sub GetCustomerNameByGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerNameByGUIDCompletedEventArgs)

    Public Delegate Sub CustomersByGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As CustomersByGUIDCompletedEventArgs)

    Public Delegate Sub CustomerLastUsedMobileDeviceStringCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerLastUsedMobileDeviceStringCompletedEventArgs)

    Public Delegate Sub SetCustomerLastUsedMobileDeviceStringCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerLastUsedMobileDeviceStringCompletedEventArgs)

    Public Delegate Sub SetCustomerTFAppCustNameCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerTFAppCustNameCompletedEventArgs)

    Public Delegate Sub SetCustomerTFAppFirebaseConfigCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerTFAppFirebaseConfigCompletedEventArgs)

    Public Delegate Sub SetCustomerPwaURLCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomerPwaURLCompletedEventArgs)

    Public Delegate Sub CustomerGroupsByCustomerGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerGroupsByCustomerGUIDCompletedEventArgs)

    Public Delegate Sub CreateCalvavioDocumentTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCalvavioDocumentTemplateCompletedEventArgs)

    ''' <summary>
    ''' ServerStatus has its own args type, whose Result is an untyped System.Data.DataSet.
    ''' </summary>
    Public Delegate Sub ServerStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ServerStatusCompletedEventArgs)

    Public Delegate Sub AllowedCulturesCompletedEventHandler(ByVal sender As Object, ByVal e As AllowedCulturesCompletedEventArgs)

    Public Delegate Sub BlockTypesAllCompletedEventHandler(ByVal sender As Object, ByVal e As BlockTypesAllCompletedEventArgs)

    Public Delegate Sub BlockByBlockTypeCompletedEventHandler(ByVal sender As Object, ByVal e As BlockByBlockTypeCompletedEventArgs)

    Public Delegate Sub CustomerApplicationsCompletedEventHandler(ByVal sender As Object, ByVal e As CustomerApplicationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddPrintedDocumentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This holds the values taken from the response. Result reads only element 0, so any
        ''' further elements are never exposed by this class.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend means only code in this assembly builds these args. The exception and cancelled
        ''' flags go to the base class, and Result checks them before it touches results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException when Cancelled is
                ' true, or a TargetInvocationException wrapping Error when Error is set. So in a
                ' handler, read Error and Cancelled first and read Result only when both show
                ' success.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to Boolean yields False, so an empty element 0 reads as False,
                ' the same as a real False. An element of another type is converted at run time
                ' under Option Strict Off, and may throw.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AllowedCulturesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This has the same single-slot layout as in AddPrintedDocumentsCompletedEventArgs. Only
        ''' the element 0 cast in Result differs between these classes.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored as passed, with no copy made here.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As CultureDS
            Get
                ' The same guard as the other Result getters, so a failed or cancelled call throws
                ' here instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to CultureDS stays Nothing. An object of an unrelated type
                ' throws InvalidCastException. CultureDS defines no tables, so whatever the
                ' returned set contains comes from its content.
                Return CType(Me.results(0),CultureDS)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BlockByBlockTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As ApplicationsDS
            Get
                ' The guard runs on every read of Result, so reading it twice after a failure
                ' throws twice.
                Me.RaiseExceptionIfNecessary
                ' The result type is ApplicationsDS, not BlockTypeDS, so a handler expecting block
                ' types must treat this value as an ApplicationsDS.
                Return CType(Me.results(0),ApplicationsDS)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BlockTypesAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As BlockTypeDS
            Get
                ' Cancellation is checked before Error inside the guard, so a cancelled call
                ' throws InvalidOperationException even if an error is also present.
                Me.RaiseExceptionIfNecessary
                ' This is the same cast pattern with BlockTypeDS. A Nothing in element 0 passes
                ' through as Nothing, so handlers should test for it before using the set.
                Return CType(Me.results(0),BlockTypeDS)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCalvavioDocumentTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Only exception, cancelled and userState are passed on. The base class stores them
            ' for Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' This is the guard for the String result below. A failed call never reaches the
                ' cast.
                Me.RaiseExceptionIfNecessary
                ' CType to String leaves Nothing as Nothing, so an empty element 0 gives Nothing
                ' rather than an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerApplicationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As CustomerApplicationDS
            Get
                Me.RaiseExceptionIfNecessary
                ' This casts to CustomerApplicationDS. As with every data set in DataSets.vb, the
                ' class adds no tables, so the content comes from the returned set.
                Return CType(Me.results(0),CustomerApplicationDS)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerDocumentTemplatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the same string result handling as CreateCalvavioDocumentTemplate:
                ' Nothing stays Nothing, and other types are converted at run time.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPrintedDocumentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As DocumentSystemPrintDS
            Get
                Me.RaiseExceptionIfNecessary
                ' Both this and GetPrintedDocumentsSum return DocumentSystemPrintDS, so the type
                ' alone does not tell a document list from a sum. The handler that receives it
                ' decides which one it has.
                Return CType(Me.results(0),DocumentSystemPrintDS)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPrintedDocumentsSumCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As DocumentSystemPrintDS
            Get
                Me.RaiseExceptionIfNecessary
                ' The Sum operation uses the same cast as GetPrintedDocuments. Any difference lies
                ' only in the tables inside the returned set.
                Return CType(Me.results(0),DocumentSystemPrintDS)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ServerStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' This casts to the untyped System.Data.DataSet, so a typed subclass such as one
                ' from DataSets.vb also passes, and Nothing stays Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

End Namespace
