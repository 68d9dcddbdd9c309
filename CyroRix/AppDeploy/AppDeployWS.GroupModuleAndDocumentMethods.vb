' Exposes operations of a remote deployment service (customer groups, modules, module types,
' companies, printed-document records and document templates) as SOAP client calls on a
' SoapHttpClientProtocol subclass. Each operation comes in up to three forms: a blocking call
' through Invoke, a Begin/End pair on the IAsyncResult pattern, and an ...Async overload pair that
' calls InvokeAsync and later raises a ...Completed event from a private handler. Every form
' passes the synchronous method's name as a string, because that method's attribute and parameter
' list describe the message. Each operation creates one completion delegate on first use and keeps
' it in a field that its later async calls reuse.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy
    
    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts UpdateCustomerGroups without blocking and returns the IAsyncResult that must
        ''' later be handed to EndUpdateCustomerGroups. The callback runs when the response arrives,
        ''' and asyncState is carried through untouched for the caller. Groups goes into a
        ''' one-element array because the request has a single parameter, described by the
        ''' UpdateCustomerGroups signature the string names.
        ''' </summary>
        Public Function BeginUpdateCustomerGroups(ByVal Groups As CustomerGroupsDS, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateCustomerGroups", New Object() {Groups}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by BeginUpdateCustomerGroups. EndInvoke waits if the response has
        ''' not yet arrived, and it rethrows any SOAP fault or transport error from the call, so
        ''' failures surface here rather than in the Begin method. Element zero of the returned
        ''' array holds the return value, and a null reply stays Nothing after the cast.
        ''' </summary>
        Public Function EndUpdateCustomerGroups(ByVal asyncResult As System.IAsyncResult) As CustomerGroupsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomerGroupsDS)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a completion handler cannot tell this call apart from
        ''' other calls started the same way.
        ''' </summary>
        Public Overloads Sub UpdateCustomerGroupsAsync(ByVal Groups As CustomerGroupsDS)
            Me.UpdateCustomerGroupsAsync(Groups, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call on the event-based pattern. The completion delegate is built only when
        ''' the field is still Nothing, so every later call reuses that one delegate instead of
        ''' allocating a new one. userState comes back on the Completed event's arguments, and
        ''' CancelAsync takes the same object to cancel this particular pending call.
        ''' </summary>
        Public Overloads Sub UpdateCustomerGroupsAsync(ByVal Groups As CustomerGroupsDS, ByVal userState As Object)
            If (Me.UpdateCustomerGroupsOperationCompleted Is Nothing) Then
                Me.UpdateCustomerGroupsOperationCompleted = AddressOf Me.OnUpdateCustomerGroupsOperationCompleted
            End If
            Me.InvokeAsync("UpdateCustomerGroups", New Object() {Groups}, Me.UpdateCustomerGroupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, posted through the synchronization context captured when
        ''' the call started (in a Windows Forms app, the UI thread). VB keeps the event's handler
        ''' list in the hidden ...Event field, so the Nothing test skips building arguments when no
        ''' one subscribed. In that case the result and any error are dropped without notice.
        ''' </summary>
        Private Sub OnUpdateCustomerGroupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateCustomerGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancel flag and user state from the base-class arguments
                ' into this operation's own event-arguments type before raising the event.
                RaiseEvent UpdateCustomerGroupsCompleted(Me, New UpdateCustomerGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces must match what the service
        ''' expects. Literal use with Wrapped style means the body is one element named after the
        ''' operation, with one child per parameter named after that parameter, so renaming
        ''' CustomerGUID changes the message on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/CustomerGroupApplicationsDeleteInvalid", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CustomerGroupApplicationsDeleteInvalid(ByVal CustomerGUID As String)
            ' The operation returns nothing, so the result array is ignored. Invoke still blocks
            ' until the reply arrives and throws a SoapException if the service answers with a
            ' fault.
            Me.Invoke("CustomerGroupApplicationsDeleteInvalid", New Object() {CustomerGUID})
        End Sub
        
        ''' <summary>
        ''' Builds the same one-element argument array as the blocking form, so the serialized
        ''' request is identical whichever form is used.
        ''' </summary>
        Public Function BeginCustomerGroupApplicationsDeleteInvalid(ByVal CustomerGUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerGroupApplicationsDeleteInvalid", New Object() {CustomerGUID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke must still be called even though nothing is returned. It is where the call's
        ''' exception, if any, is rethrown, and it waits for the call to finish.
        ''' </summary>
        Public Sub EndCustomerGroupApplicationsDeleteInvalid(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub CustomerGroupApplicationsDeleteInvalidAsync(ByVal CustomerGUID As String)
            Me.CustomerGroupApplicationsDeleteInvalidAsync(CustomerGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached delegate field, separate from the other operations, so completions
        ''' of different operations never share a handler.
        ''' </summary>
        Public Overloads Sub CustomerGroupApplicationsDeleteInvalidAsync(ByVal CustomerGUID As String, ByVal userState As Object)
            If (Me.CustomerGroupApplicationsDeleteInvalidOperationCompleted Is Nothing) Then
                Me.CustomerGroupApplicationsDeleteInvalidOperationCompleted = AddressOf Me.OnCustomerGroupApplicationsDeleteInvalidOperationCompleted
            End If
            Me.InvokeAsync("CustomerGroupApplicationsDeleteInvalid", New Object() {CustomerGUID}, Me.CustomerGroupApplicationsDeleteInvalidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The operation has no return value, so the plain AsyncCompletedEventArgs is used and
        ''' invokeArgs.Results is discarded. Handlers can inspect only Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Private Sub OnCustomerGroupApplicationsDeleteInvalidOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerGroupApplicationsDeleteInvalidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerGroupApplicationsDeleteInvalidCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same namespaces and binding style as the other operations; only the SOAP action differs,
        ''' and it must equal the service-side operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/CustomerGroupApplicationsInvalidByCustomerGUID", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerGroupApplicationsInvalidByCustomerGUID(ByVal CustomerGUID As String) As CustomerGroupsDS
            ' Sends the customer's GUID string and reads back a CustomerGroupsDS, the same
            ' data-set type that UpdateCustomerGroups sends. If the reply's element zero does not
            ' deserialize to that type, the cast throws InvalidCastException.
            Dim results() As Object = Me.Invoke("CustomerGroupApplicationsInvalidByCustomerGUID", New Object() {CustomerGUID})
            Return CType(results(0),CustomerGroupsDS)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair. The method-name string refers to the synchronous
        ''' CustomerGroupApplicationsInvalidByCustomerGUID above, whose attribute drives
        ''' serialization for this call too.
        ''' </summary>
        Public Function BeginCustomerGroupApplicationsInvalidByCustomerGUID(ByVal CustomerGUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerGroupApplicationsInvalidByCustomerGUID", New Object() {CustomerGUID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure from the call, then casts element zero exactly as the blocking form
        ''' does.
        ''' </summary>
        Public Function EndCustomerGroupApplicationsInvalidByCustomerGUID(ByVal asyncResult As System.IAsyncResult) As CustomerGroupsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomerGroupsDS)
        End Function
        
        Public Overloads Sub CustomerGroupApplicationsInvalidByCustomerGUIDAsync(ByVal CustomerGUID As String)
            Me.CustomerGroupApplicationsInvalidByCustomerGUIDAsync(CustomerGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is assigned once and then reused. Overlapping calls should pass
        ''' distinct userState objects so each completion can be matched to its request.
        ''' </summary>
        Public Overloads Sub CustomerGroupApplicationsInvalidByCustomerGUIDAsync(ByVal CustomerGUID As String, ByVal userState As Object)
            If (Me.CustomerGroupApplicationsInvalidByCustomerGUIDOperationCompleted Is Nothing) Then
                Me.CustomerGroupApplicationsInvalidByCustomerGUIDOperationCompleted = AddressOf Me.OnCustomerGroupApplicationsInvalidByCustomerGUIDOperationCompleted
            End If
            Me.InvokeAsync("CustomerGroupApplicationsInvalidByCustomerGUID", New Object() {CustomerGUID}, Me.CustomerGroupApplicationsInvalidByCustomerGUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the results array to the operation's own event-arguments type, so the
        ''' CustomerGroupsDS reply reaches handlers with the error, cancel flag and user state.
        ''' </summary>
        Private Sub OnCustomerGroupApplicationsInvalidByCustomerGUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerGroupApplicationsInvalidByCustomerGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerGroupApplicationsInvalidByCustomerGUIDCompleted(Me, New CustomerGroupApplicationsInvalidByCustomerGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is named GUID here, so the request's child element is named GUID, not
        ''' CustomerGUID as in the group operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/AllowedModules", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowedModules(ByVal GUID As String) As AllowedModulesDS
            ' The single GUID string is the request's only parameter. The reply is deserialized
            ' into AllowedModulesDS, read from element zero.
            Dim results() As Object = Me.Invoke("AllowedModules", New Object() {GUID})
            Return CType(results(0),AllowedModulesDS)
        End Function
        
        ''' <summary>
        ''' Packs GUID the same way as the blocking AllowedModules, so both forms send identical
        ''' requests.
        ''' </summary>
        Public Function BeginAllowedModules(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AllowedModules", New Object() {GUID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion if needed, rethrows any call failure, then casts element zero to
        ''' AllowedModulesDS.
        ''' </summary>
        Public Function EndAllowedModules(ByVal asyncResult As System.IAsyncResult) As AllowedModulesDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AllowedModulesDS)
        End Function
        
        Public Overloads Sub AllowedModulesAsync(ByVal GUID As String)
            Me.AllowedModulesAsync(GUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created once and kept in its field. InvokeAsync returns at
        ''' once, and the reply arrives through OnAllowedModulesOperationCompleted.
        ''' </summary>
        Public Overloads Sub AllowedModulesAsync(ByVal GUID As String, ByVal userState As Object)
            If (Me.AllowedModulesOperationCompleted Is Nothing) Then
                Me.AllowedModulesOperationCompleted = AddressOf Me.OnAllowedModulesOperationCompleted
            End If
            Me.InvokeAsync("AllowedModules", New Object() {GUID}, Me.AllowedModulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When no handler is attached to AllowedModulesCompleted, the finished call's data and any
        ''' error are silently discarded.
        ''' </summary>
        Private Sub OnAllowedModulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AllowedModulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AllowedModulesCompleted(Me, New AllowedModulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters make three child elements, named GUID, iApplicationId and bIsAllowed,
        ''' inside the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/ApplicationModulesByGUIDAndApplicationId", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationModulesByGUIDAndApplicationId(ByVal GUID As String, ByVal iApplicationId As Integer, ByVal bIsAllowed As Boolean) As ApplicationModulesDS
            ' The array order GUID, iApplicationId, bIsAllowed must match the declared parameter
            ' order. The Integer and Boolean are boxed into the Object array and serialized as XML
            ' schema int and boolean; for example, 42 and True go out as 42 and true.
            Dim results() As Object = Me.Invoke("ApplicationModulesByGUIDAndApplicationId", New Object() {GUID, iApplicationId, bIsAllowed})
            Return CType(results(0),ApplicationModulesDS)
        End Function
        
        ''' <summary>
        ''' Builds the same three-element array in the same order as the blocking form. Reordering
        ''' it here alone would send values under the wrong element names.
        ''' </summary>
        Public Function BeginApplicationModulesByGUIDAndApplicationId(ByVal GUID As String, ByVal iApplicationId As Integer, ByVal bIsAllowed As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ApplicationModulesByGUIDAndApplicationId", New Object() {GUID, iApplicationId, bIsAllowed}, callback, asyncState)
        End Function
        
        Public Function EndApplicationModulesByGUIDAndApplicationId(ByVal asyncResult As System.IAsyncResult) As ApplicationModulesDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ApplicationModulesDS)
        End Function
        
        ''' <summary>
        ''' Forwards all three values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ApplicationModulesByGUIDAndApplicationIdAsync(ByVal GUID As String, ByVal iApplicationId As Integer, ByVal bIsAllowed As Boolean)
            Me.ApplicationModulesByGUIDAndApplicationIdAsync(GUID, iApplicationId, bIsAllowed, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three-element array again; any change to the operation's parameters must be made in
        ''' the blocking, Begin and Async forms together.
        ''' </summary>
        Public Overloads Sub ApplicationModulesByGUIDAndApplicationIdAsync(ByVal GUID As String, ByVal iApplicationId As Integer, ByVal bIsAllowed As Boolean, ByVal userState As Object)
            If (Me.ApplicationModulesByGUIDAndApplicationIdOperationCompleted Is Nothing) Then
                Me.ApplicationModulesByGUIDAndApplicationIdOperationCompleted = AddressOf Me.OnApplicationModulesByGUIDAndApplicationIdOperationCompleted
            End If
            Me.InvokeAsync("ApplicationModulesByGUIDAndApplicationId", New Object() {GUID, iApplicationId, bIsAllowed}, Me.ApplicationModulesByGUIDAndApplicationIdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the ApplicationModulesDS reply, still inside the results array, in the operation's
        ''' event-arguments type.
        ''' </summary>
        Private Sub OnApplicationModulesByGUIDAndApplicationIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationModulesByGUIDAndApplicationIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ApplicationModulesByGUIDAndApplicationIdCompleted(Me, New ApplicationModulesByGUIDAndApplicationIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A parameterless operation: the wrapped request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/ModuleTypes", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModuleTypes() As ModuleTypeDS
            ' New Object(-1) {} declares an array whose upper bound is -1, which means zero
            ' elements, matching the method's empty parameter list.
            Dim results() As Object = Me.Invoke("ModuleTypes", New Object(-1) {})
            Return CType(results(0),ModuleTypeDS)
        End Function
        
        Public Function BeginModuleTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same empty argument array as the blocking form.
            Return Me.BeginInvoke("ModuleTypes", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndModuleTypes(ByVal asyncResult As System.IAsyncResult) As ModuleTypeDS
            ' Casts element zero of the reply to ModuleTypeDS after EndInvoke has rethrown any
            ' failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ModuleTypeDS)
        End Function
        
        ''' <summary>
        ''' Without arguments there is nothing to forward except a Nothing userState.
        ''' </summary>
        Public Overloads Sub ModuleTypesAsync()
            Me.ModuleTypesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate on first use, then starts the call with an empty argument array.
        ''' </summary>
        Public Overloads Sub ModuleTypesAsync(ByVal userState As Object)
            If (Me.ModuleTypesOperationCompleted Is Nothing) Then
                Me.ModuleTypesOperationCompleted = AddressOf Me.OnModuleTypesOperationCompleted
            End If
            Me.InvokeAsync("ModuleTypes", New Object(-1) {}, Me.ModuleTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ModuleTypesCompleted only when a handler is attached; otherwise the reply is
        ''' dropped.
        ''' </summary>
        Private Sub OnModuleTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModuleTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ModuleTypesCompleted(Me, New ModuleTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request carries a single CustomerGUID element, under the same namespaces as every
        ''' other operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetCompaniesByCustomerGUID", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompaniesByCustomerGUID(ByVal CustomerGUID As String) As CompaniesDS
            ' Sends the customer GUID and reads the reply as CompaniesDS from element zero of the
            ' result array.
            Dim results() As Object = Me.Invoke("GetCompaniesByCustomerGUID", New Object() {CustomerGUID})
            Return CType(results(0),CompaniesDS)
        End Function
        
        Public Function BeginGetCompaniesByCustomerGUID(ByVal CustomerGUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCompaniesByCustomerGUID", New Object() {CustomerGUID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any call failure before casting element zero to CompaniesDS.
        ''' </summary>
        Public Function EndGetCompaniesByCustomerGUID(ByVal asyncResult As System.IAsyncResult) As CompaniesDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CompaniesDS)
        End Function
        
        Public Overloads Sub GetCompaniesByCustomerGUIDAsync(ByVal CustomerGUID As String)
            Me.GetCompaniesByCustomerGUIDAsync(CustomerGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and reuses the cached delegate, creating it only if the field is still
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub GetCompaniesByCustomerGUIDAsync(ByVal CustomerGUID As String, ByVal userState As Object)
            If (Me.GetCompaniesByCustomerGUIDOperationCompleted Is Nothing) Then
                Me.GetCompaniesByCustomerGUIDOperationCompleted = AddressOf Me.OnGetCompaniesByCustomerGUIDOperationCompleted
            End If
            Me.InvokeAsync("GetCompaniesByCustomerGUID", New Object() {CustomerGUID}, Me.GetCompaniesByCustomerGUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the base-class completion data into GetCompaniesByCustomerGUIDCompletedEventArgs
        ''' before raising the event.
        ''' </summary>
        Private Sub OnGetCompaniesByCustomerGUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCompaniesByCustomerGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCompaniesByCustomerGUIDCompleted(Me, New GetCompaniesByCustomerGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two parameters, customerId and objectNumber, become two child elements in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetPrintedDocumentsEx", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrintedDocumentsEx(ByVal customerId As Integer, ByVal objectNumber As String) As DocumentSystemPrintDS
            ' customerId is boxed as an Integer and objectNumber stays a String. The reply is a
            ' DocumentSystemPrintDS, the same type GetPrintedDocuments and GetPrintedDocumentsSum
            ' return; they differ only in operation name and the arguments sent.
            Dim results() As Object = Me.Invoke("GetPrintedDocumentsEx", New Object() {customerId, objectNumber})
            Return CType(results(0),DocumentSystemPrintDS)
        End Function
        
        ''' <summary>
        ''' Sends the same two-element array, in the same order, as the blocking form.
        ''' </summary>
        Public Function BeginGetPrintedDocumentsEx(ByVal customerId As Integer, ByVal objectNumber As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPrintedDocumentsEx", New Object() {customerId, objectNumber}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any call failure, then casts element zero to DocumentSystemPrintDS.
        ''' </summary>
        Public Function EndGetPrintedDocumentsEx(ByVal asyncResult As System.IAsyncResult) As DocumentSystemPrintDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DocumentSystemPrintDS)
        End Function
        
        Public Overloads Sub GetPrintedDocumentsExAsync(ByVal customerId As Integer, ByVal objectNumber As String)
            Me.GetPrintedDocumentsExAsync(customerId, objectNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps a separate cached delegate from GetPrintedDocuments, so completions of the two
        ''' operations raise different events.
        ''' </summary>
        Public Overloads Sub GetPrintedDocumentsExAsync(ByVal customerId As Integer, ByVal objectNumber As String, ByVal userState As Object)
            If (Me.GetPrintedDocumentsExOperationCompleted Is Nothing) Then
                Me.GetPrintedDocumentsExOperationCompleted = AddressOf Me.OnGetPrintedDocumentsExOperationCompleted
            End If
            Me.InvokeAsync("GetPrintedDocumentsEx", New Object() {customerId, objectNumber}, Me.GetPrintedDocumentsExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetPrintedDocumentsExCompleted with the reply data set, error, cancel flag and
        ''' user state.
        ''' </summary>
        Private Sub OnGetPrintedDocumentsExOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPrintedDocumentsExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPrintedDocumentsExCompleted(Me, New GetPrintedDocumentsExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same message shape as GetPrintedDocumentsEx but with only customerId, so no objectNumber
        ''' element is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetPrintedDocuments", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrintedDocuments(ByVal customerId As Integer) As DocumentSystemPrintDS
            ' The Integer customerId is the sole argument; the reply is cast to
            ' DocumentSystemPrintDS from element zero.
            Dim results() As Object = Me.Invoke("GetPrintedDocuments", New Object() {customerId})
            Return CType(results(0),DocumentSystemPrintDS)
        End Function
        
        Public Function BeginGetPrintedDocuments(ByVal customerId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPrintedDocuments", New Object() {customerId}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows failures from the call before reading element zero.
        ''' </summary>
        Public Function EndGetPrintedDocuments(ByVal asyncResult As System.IAsyncResult) As DocumentSystemPrintDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DocumentSystemPrintDS)
        End Function
        
        Public Overloads Sub GetPrintedDocumentsAsync(ByVal customerId As Integer)
            Me.GetPrintedDocumentsAsync(customerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and sets the delegate field on first use only.
        ''' </summary>
        Public Overloads Sub GetPrintedDocumentsAsync(ByVal customerId As Integer, ByVal userState As Object)
            If (Me.GetPrintedDocumentsOperationCompleted Is Nothing) Then
                Me.GetPrintedDocumentsOperationCompleted = AddressOf Me.OnGetPrintedDocumentsOperationCompleted
            End If
            Me.InvokeAsync("GetPrintedDocuments", New Object() {customerId}, Me.GetPrintedDocumentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds GetPrintedDocumentsCompletedEventArgs from the base-class arguments when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnGetPrintedDocumentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPrintedDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPrintedDocumentsCompleted(Me, New GetPrintedDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same single customerId as GetPrintedDocuments and returns the same data-set
        ''' type; only the SOAP action and operation name tell the service which result to build.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetPrintedDocumentsSum", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrintedDocumentsSum(ByVal customerId As Integer) As DocumentSystemPrintDS
            ' Reads the reply from element zero as a DocumentSystemPrintDS, like the other
            ' printed-document reads.
            Dim results() As Object = Me.Invoke("GetPrintedDocumentsSum", New Object() {customerId})
            Return CType(results(0),DocumentSystemPrintDS)
        End Function
        
        Public Function BeginGetPrintedDocumentsSum(ByVal customerId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPrintedDocumentsSum", New Object() {customerId}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any call failure, then casts element zero to DocumentSystemPrintDS.
        ''' </summary>
        Public Function EndGetPrintedDocumentsSum(ByVal asyncResult As System.IAsyncResult) As DocumentSystemPrintDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DocumentSystemPrintDS)
        End Function
        
        Public Overloads Sub GetPrintedDocumentsSumAsync(ByVal customerId As Integer)
            Me.GetPrintedDocumentsSumAsync(customerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the cached completion delegate for every asynchronous call to this operation.
        ''' </summary>
        Public Overloads Sub GetPrintedDocumentsSumAsync(ByVal customerId As Integer, ByVal userState As Object)
            If (Me.GetPrintedDocumentsSumOperationCompleted Is Nothing) Then
                Me.GetPrintedDocumentsSumOperationCompleted = AddressOf Me.OnGetPrintedDocumentsSumOperationCompleted
            End If
            Me.InvokeAsync("GetPrintedDocumentsSum", New Object() {customerId}, Me.GetPrintedDocumentsSumOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When no handler is attached, the summed result is dropped along with any error.
        ''' </summary>
        Private Sub OnGetPrintedDocumentsSumOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPrintedDocumentsSumCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPrintedDocumentsSumCompleted(Me, New GetPrintedDocumentsSumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that sends a DocumentSystemPrintDS to the service; the wrapped
        ''' request carries it in a child element named ds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/AddPrintedDocuments", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPrintedDocuments(ByVal ds As DocumentSystemPrintDS) As Boolean
            Dim results() As Object = Me.Invoke("AddPrintedDocuments", New Object() {ds})
            ' CType of a Nothing element to Boolean gives False, so a False return does not by
            ' itself show that the service answered False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends the same data set as the blocking form. The request is serialized from ds, so how
        ''' later changes to it by the caller affect what is sent is not settled here.
        ''' </summary>
        Public Function BeginAddPrintedDocuments(ByVal ds As DocumentSystemPrintDS, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddPrintedDocuments", New Object() {ds}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any call failure; otherwise element zero is converted to Boolean as
        ''' in the blocking form.
        ''' </summary>
        Public Function EndAddPrintedDocuments(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AddPrintedDocumentsAsync(ByVal ds As DocumentSystemPrintDS)
            Me.AddPrintedDocumentsAsync(ds, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and sets the delegate on first use. The Boolean outcome arrives through
        ''' AddPrintedDocumentsCompleted.
        ''' </summary>
        Public Overloads Sub AddPrintedDocumentsAsync(ByVal ds As DocumentSystemPrintDS, ByVal userState As Object)
            If (Me.AddPrintedDocumentsOperationCompleted Is Nothing) Then
                Me.AddPrintedDocumentsOperationCompleted = AddressOf Me.OnAddPrintedDocumentsOperationCompleted
            End If
            Me.InvokeAsync("AddPrintedDocuments", New Object() {ds}, Me.AddPrintedDocumentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the results array into AddPrintedDocumentsCompletedEventArgs, so handlers can
        ''' read the Boolean outcome together with any error.
        ''' </summary>
        Private Sub OnAddPrintedDocumentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddPrintedDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPrintedDocumentsCompleted(Me, New AddPrintedDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the printed-document operations, customerId is declared as String here, so it is
        ''' serialized as element text rather than as an int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetCustomerDocumentTemplates", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerDocumentTemplates(ByVal customerId As String) As String
            ' The reply is a single string, returned as is. CType leaves a null element as
            ' Nothing, so callers should allow for Nothing as well as an empty string.
            Dim results() As Object = Me.Invoke("GetCustomerDocumentTemplates", New Object() {customerId})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Packs the String customerId exactly as the blocking form does.
        ''' </summary>
        Public Function BeginGetCustomerDocumentTemplates(ByVal customerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustomerDocumentTemplates", New Object() {customerId}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure from the call, then converts element zero to String.
        ''' </summary>
        Public Function EndGetCustomerDocumentTemplates(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustomerDocumentTemplatesAsync(ByVal customerId As String)
            Me.GetCustomerDocumentTemplatesAsync(customerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate is created once; later calls pass it straight to InvokeAsync with
        ''' the caller's userState.
        ''' </summary>
        Public Overloads Sub GetCustomerDocumentTemplatesAsync(ByVal customerId As String, ByVal userState As Object)
            If (Me.GetCustomerDocumentTemplatesOperationCompleted Is Nothing) Then
                Me.GetCustomerDocumentTemplatesOperationCompleted = AddressOf Me.OnGetCustomerDocumentTemplatesOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerDocumentTemplates", New Object() {customerId}, Me.GetCustomerDocumentTemplatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCustomerDocumentTemplatesCompleted only when subscribed, passing the results
        ''' array so handlers receive the returned string.
        ''' </summary>
        Private Sub OnGetCustomerDocumentTemplatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerDocumentTemplatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCustomerDocumentTemplatesCompleted(Me, New GetCustomerDocumentTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
