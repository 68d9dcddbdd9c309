' Client-side proxy operations for a SOAP web service. Each remote operation is offered in three
' styles: a blocking call, a Begin/End pair driven by an IAsyncResult, and an event-based Async
' overload that reports through a Completed event. All three styles hand the base
' SoapHttpClientProtocol the operation name and an object array of arguments, then cast the first
' element of the returned array to the typed result. The event-based path keeps one callback
' delegate field per operation, filled on first use and reused afterwards. CancelAsync stops
' pending event-based calls by their user state, and a serializable class of integer properties is
' declared in the service's XML namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy
    
    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute binds this method to its SOAP action and to the request and response
        ''' namespaces. It uses literal, wrapped document style, so the request body is one element
        ''' named after the operation, holding one child per parameter. If these strings differ from
        ''' the server's contract, the server cannot match the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/CreateCalvavioDocumentTemplate", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateCalvavioDocumentTemplate() As String
            ' The empty argument array matches the operation's lack of parameters. Invoke throws
            ' on a SOAP fault or transport error, so no value reaches the return in that case.
            Dim results() As Object = Me.Invoke("CreateCalvavioDocumentTemplate", New Object(-1) {})
            ' Invoke puts the return value at index 0, followed by any out parameters. With Option
            ' Strict Off, CType turns a missing return value into Nothing rather than failing.
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Start the call without blocking. Pass the returned IAsyncResult to
        ''' EndCreateCalvavioDocumentTemplate to get the result.
        ''' </summary>
        Public Function BeginCreateCalvavioDocumentTemplate(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' An empty argument array is passed as in the blocking call. The callback runs when
            ' the response arrives, and asyncState comes back on the IAsyncResult for the caller's
            ' own use.
            Return Me.BeginInvoke("CreateCalvavioDocumentTemplate", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndCreateCalvavioDocumentTemplate(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any fault raised during
            ' it. The IAsyncResult must be the one returned by the matching Begin method on this
            ' instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as user state means handlers and CancelAsync cannot tell this call apart
        ''' from others by its state.
        ''' </summary>
        Public Overloads Sub CreateCalvavioDocumentTemplateAsync()
            Me.CreateCalvavioDocumentTemplateAsync(Nothing)
        End Sub
        
        Public Overloads Sub CreateCalvavioDocumentTemplateAsync(ByVal userState As Object)
            ' The delegate is created on the first call and stored, so later calls reuse the same
            ' instance instead of allocating a new one each time.
            If (Me.CreateCalvavioDocumentTemplateOperationCompleted Is Nothing) Then
                Me.CreateCalvavioDocumentTemplateOperationCompleted = AddressOf Me.OnCreateCalvavioDocumentTemplateOperationCompleted
            End If
            ' This returns at once. The outcome comes back through the stored delegate, which
            ' raises the public Completed event.
            Me.InvokeAsync("CreateCalvavioDocumentTemplate", New Object(-1) {}, Me.CreateCalvavioDocumentTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateCalvavioDocumentTemplateOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to CreateCalvavioDocumentTemplateCompleted when the call
            ' finishes, the result and any error are dropped without notice, so attach handlers
            ' before starting the call.
            If (Not (Me.CreateCalvavioDocumentTemplateCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands its completion callback an
                ' InvokeCompletedEventArgs. Its results, error, cancel flag and user state are
                ' copied into the typed event args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateCalvavioDocumentTemplateCompleted(Me, New CreateCalvavioDocumentTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses the same document/literal wrapped binding as the other operations. The
        ''' response is read back by the XML serializer into a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/ServerStatus", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServerStatus() As System.Data.DataSet
            ' This operation takes no arguments, so an empty array is sent.
            Dim results() As Object = Me.Invoke("ServerStatus", New Object(-1) {})
            ' A response with no return value gives Nothing, not an empty DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        Public Function BeginServerStatus(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Any fault from this call only surfaces when EndServerStatus is called with the
            ' returned IAsyncResult.
            Return Me.BeginInvoke("ServerStatus", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndServerStatus(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        Public Overloads Sub ServerStatusAsync()
            Me.ServerStatusAsync(Nothing)
        End Sub
        
        Public Overloads Sub ServerStatusAsync(ByVal userState As Object)
            ' The delegate is created once per proxy instance, as with the other operations.
            If (Me.ServerStatusOperationCompleted Is Nothing) Then
                Me.ServerStatusOperationCompleted = AddressOf Me.OnServerStatusOperationCompleted
            End If
            Me.InvokeAsync("ServerStatus", New Object(-1) {}, Me.ServerStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnServerStatusOperationCompleted(ByVal arg As Object)
            ' As with the document-template callback, the outcome is dropped when no handler is
            ' attached.
            If (Not (Me.ServerStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServerStatusCompleted(Me, New ServerStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/AllowedCultures", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowedCultures(ByVal GUID As String) As CultureDS
            ' The GUID string is sent as the only request element. It is not checked here, so
            ' Nothing or a malformed value goes to the server as is.
            Dim results() As Object = Me.Invoke("AllowedCultures", New Object() {GUID})
            ' The response element must deserialize as CultureDS. Otherwise the serializer or the
            ' cast fails, and the blocking call throws.
            Return CType(results(0), CultureDS)
        End Function
        
        Public Function BeginAllowedCultures(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must match the order of AllowedCultures' parameters, because the
            ' base class maps it by position to that method's metadata.
            Return Me.BeginInvoke("AllowedCultures", New Object() {GUID}, callback, asyncState)
        End Function
        
        Public Function EndAllowedCultures(ByVal asyncResult As System.IAsyncResult) As CultureDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), CultureDS)
        End Function
        
        Public Overloads Sub AllowedCulturesAsync(ByVal GUID As String)
            Me.AllowedCulturesAsync(GUID, Nothing)
        End Sub
        
        Public Overloads Sub AllowedCulturesAsync(ByVal GUID As String, ByVal userState As Object)
            ' The delegate is created lazily and kept for later calls.
            If (Me.AllowedCulturesOperationCompleted Is Nothing) Then
                Me.AllowedCulturesOperationCompleted = AddressOf Me.OnAllowedCulturesOperationCompleted
            End If
            ' userState is passed through unchanged and returns in AllowedCulturesCompleted, so
            ' overlapping calls can be told apart.
            Me.InvokeAsync("AllowedCultures", New Object() {GUID}, Me.AllowedCulturesOperationCompleted, userState)
        End Sub
        
        Private Sub OnAllowedCulturesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AllowedCulturesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AllowedCulturesCompleted(Me, New AllowedCulturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/BlockTypesAll", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BlockTypesAll(ByVal Guid As String) As BlockTypeDS
            ' In wrapped style, the child element takes its name from the parameter, so this one
            ' is written as Guid in this casing. Renaming the parameter changes the request XML.
            Dim results() As Object = Me.Invoke("BlockTypesAll", New Object() {Guid})
            ' The result is cast to BlockTypeDS, and Nothing passes through when the response has
            ' no value.
            Return CType(results(0), BlockTypeDS)
        End Function
        
        Public Function BeginBlockTypesAll(ByVal Guid As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Guid is packed the same way as in the blocking call, so both paths send an
            ' identical request body.
            Return Me.BeginInvoke("BlockTypesAll", New Object() {Guid}, callback, asyncState)
        End Function
        
        Public Function EndBlockTypesAll(ByVal asyncResult As System.IAsyncResult) As BlockTypeDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke rethrows a fault here, not in BeginBlockTypesAll.
            Return CType(results(0), BlockTypeDS)
        End Function
        
        Public Overloads Sub BlockTypesAllAsync(ByVal Guid As String)
            Me.BlockTypesAllAsync(Guid, Nothing)
        End Sub
        
        Public Overloads Sub BlockTypesAllAsync(ByVal Guid As String, ByVal userState As Object)
            If (Me.BlockTypesAllOperationCompleted Is Nothing) Then
                Me.BlockTypesAllOperationCompleted = AddressOf Me.OnBlockTypesAllOperationCompleted
            End If
            Me.InvokeAsync("BlockTypesAll", New Object() {Guid}, Me.BlockTypesAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnBlockTypesAllOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached; otherwise the
            ' outcome is discarded.
            If (Not (Me.BlockTypesAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BlockTypesAllCompleted(Me, New BlockTypesAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/BlockByBlockType", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BlockByBlockType(ByVal Guid As String, ByVal blockTypeId As Integer) As ApplicationsDS
            ' The arguments go in parameter order, Guid then blockTypeId, because Invoke matches
            ' them by position. blockTypeId is boxed into the Object array and written as an
            ' integer element.
            Dim results() As Object = Me.Invoke("BlockByBlockType", New Object() {Guid, blockTypeId})
            Return CType(results(0), ApplicationsDS)
        End Function
        
        Public Function BeginBlockByBlockType(ByVal Guid As String, ByVal blockTypeId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay Guid, blockTypeId, as in the blocking call, or the
            ' values land in the wrong request elements.
            Return Me.BeginInvoke("BlockByBlockType", New Object() {Guid, blockTypeId}, callback, asyncState)
        End Function
        
        Public Function EndBlockByBlockType(ByVal asyncResult As System.IAsyncResult) As ApplicationsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is read as ApplicationsDS even though the operation is about block types;
            ' the cast follows the declared return type.
            Return CType(results(0), ApplicationsDS)
        End Function
        
        Public Overloads Sub BlockByBlockTypeAsync(ByVal Guid As String, ByVal blockTypeId As Integer)
            ' This overload adds Nothing as user state and forwards to the full overload.
            Me.BlockByBlockTypeAsync(Guid, blockTypeId, Nothing)
        End Sub
        
        Public Overloads Sub BlockByBlockTypeAsync(ByVal Guid As String, ByVal blockTypeId As Integer, ByVal userState As Object)
            If (Me.BlockByBlockTypeOperationCompleted Is Nothing) Then
                Me.BlockByBlockTypeOperationCompleted = AddressOf Me.OnBlockByBlockTypeOperationCompleted
            End If
            ' userState comes back in BlockByBlockTypeCompleted, which lets a handler match
            ' results to overlapping calls made with different blockTypeId values.
            Me.InvokeAsync("BlockByBlockType", New Object() {Guid, blockTypeId}, Me.BlockByBlockTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnBlockByBlockTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.BlockByBlockTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args receive the raw results array, error, cancel flag and state
                ' unchanged.
                RaiseEvent BlockByBlockTypeCompleted(Me, New BlockByBlockTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/CustomerApplications", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerApplications(ByVal GUID As String) As CustomerApplicationDS
            ' The parameter is named GUID in capitals, so the request child element uses that
            ' exact name. Element names in the XML are case-sensitive.
            Dim results() As Object = Me.Invoke("CustomerApplications", New Object() {GUID})
            Return CType(results(0), CustomerApplicationDS)
        End Function
        
        Public Function BeginCustomerApplications(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin and End must be paired on the same proxy instance; the returned IAsyncResult
            ' carries the pending call.
            Return Me.BeginInvoke("CustomerApplications", New Object() {GUID}, callback, asyncState)
        End Function
        
        Public Function EndCustomerApplications(ByVal asyncResult As System.IAsyncResult) As CustomerApplicationDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The first element of the returned array is cast to CustomerApplicationDS.
            Return CType(results(0), CustomerApplicationDS)
        End Function
        
        Public Overloads Sub CustomerApplicationsAsync(ByVal GUID As String)
            Me.CustomerApplicationsAsync(GUID, Nothing)
        End Sub
        
        Public Overloads Sub CustomerApplicationsAsync(ByVal GUID As String, ByVal userState As Object)
            ' The delegate is built lazily and reused for each later call on this instance.
            If (Me.CustomerApplicationsOperationCompleted Is Nothing) Then
                Me.CustomerApplicationsOperationCompleted = AddressOf Me.OnCustomerApplicationsOperationCompleted
            End If
            ' This returns immediately, and the result arrives later through
            ' CustomerApplicationsCompleted.
            Me.InvokeAsync("CustomerApplications", New Object() {GUID}, Me.CustomerApplicationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerApplicationsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error from this call are dropped.
            If (Not (Me.CustomerApplicationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerApplicationsCompleted(Me, New CustomerApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member with the same signature. The body only forwards to the
        ''' base class, which cancels the pending event-based call started with an equal userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Only a localhost URL on a port of 1024 or higher counts as local. For example, host
        ''' localhost with port 8080 gives True. The same host on default port 80 gives False, and
        ''' any other host on port 8080 also gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and empty input are caught before the Uri is built, so they return False
            ' instead of throwing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a relative or malformed string, so such input raises
            ' an exception rather than returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host compares case-insensitively, so LOCALHOST matches. A numeric loopback
            ' address does not match, because only the host name is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' XmlType puts this type in the service namespace, so the XML serializer reads and writes its
    ''' elements there. Serializable also allows runtime serialization of the private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.example/CalvavioAppDeploy/AppDeployWS")>  _
    Public Class ApplicationAndModuleEnums
        
        ''' <summary>
        ''' Each backing field starts at 0, and it stays 0 when a response omits the matching
        ''' element.
        ''' </summary>
        Private module_UsePlannedMaintenanceField As Integer
        
        Private module_UseServiceMaintenanceField As Integer
        
        Private module_UseMoveOutInspectionField As Integer
        
        Private module_UseGroupedMeasuresField As Integer
        
        Private module_UseWorkordersField As Integer
        
        Private module_UseAnalysisByNodeField As Integer
        
        Private module_UseControlsField As Integer
        
        Private module_UseHLUField As Integer
        
        Private module_UseAgreementsField As Integer
        
        Private module_UseDetailRegisterField As Integer
        
        Private module_UseMeasuresField As Integer
        
        ''' <summary>
        ''' This field follows the same pattern as the module fields: it is a plain Integer with no
        ''' range limit.
        ''' </summary>
        Private application_TFField As Integer
        
        ''' <summary>
        ''' The public read/write property is what the XML serializer maps to an element named
        ''' Module_UsePlannedMaintenance. Renaming it breaks the match with the service's XML.
        ''' </summary>
        Public Property Module_UsePlannedMaintenance() As Integer
            Get
                Return Me.module_UsePlannedMaintenanceField
            End Get
            Set
                ' Any Integer is stored as given, with no validation or change notification.
                Me.module_UsePlannedMaintenanceField = value
            End Set
        End Property
        
        Public Property Module_UseServiceMaintenance() As Integer
            Get
                Return Me.module_UseServiceMaintenanceField
            End Get
            Set
                Me.module_UseServiceMaintenanceField = value
            End Set
        End Property
        
        Public Property Module_UseMoveOutInspection() As Integer
            Get
                Return Me.module_UseMoveOutInspectionField
            End Get
            Set
                Me.module_UseMoveOutInspectionField = value
            End Set
        End Property
        
        Public Property Module_UseGroupedMeasures() As Integer
            Get
                Return Me.module_UseGroupedMeasuresField
            End Get
            Set
                Me.module_UseGroupedMeasuresField = value
            End Set
        End Property
        
        Public Property Module_UseWorkorders() As Integer
            Get
                Return Me.module_UseWorkordersField
            End Get
            Set
                Me.module_UseWorkordersField = value
            End Set
        End Property
        
        Public Property Module_UseAnalysisByNode() As Integer
            Get
                Return Me.module_UseAnalysisByNodeField
            End Get
            Set
                Me.module_UseAnalysisByNodeField = value
            End Set
        End Property
        
        Public Property Module_UseControls() As Integer
            Get
                Return Me.module_UseControlsField
            End Get
            Set
                Me.module_UseControlsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is kept exactly as written because the serializer uses it as the XML element
        ''' name.
        ''' </summary>
        Public Property Module_UseHLU() As Integer
            Get
                Return Me.module_UseHLUField
            End Get
            Set
                Me.module_UseHLUField = value
            End Set
        End Property
        
        Public Property Module_UseAgreements() As Integer
            Get
                Return Me.module_UseAgreementsField
            End Get
            Set
                Me.module_UseAgreementsField = value
            End Set
        End Property
        
        Public Property Module_UseDetailRegister() As Integer
            Get
                Return Me.module_UseDetailRegisterField
            End Get
            Set
                Me.module_UseDetailRegisterField = value
            End Set
        End Property
        
        Public Property Module_UseMeasures() As Integer
            Get
                Return Me.module_UseMeasuresField
            End Get
            Set
                Me.module_UseMeasuresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a plain pass-through like the module properties above: it accepts any Integer
        ''' and reads back exactly what was set or deserialized.
        ''' </summary>
        Public Property Application_TF() As Integer
            Get
                Return Me.application_TFField
            End Get
            Set
                Me.application_TFField = value
            End Set
        End Property
    End Class
    
End Namespace
