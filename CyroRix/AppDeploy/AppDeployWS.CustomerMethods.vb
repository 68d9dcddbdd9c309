' Calls customer-related operations of a remote SOAP web service as a client proxy built on
' SoapHttpClientProtocol. Most operations come in three forms: a blocking call through Invoke, a
' Begin/End pair through BeginInvoke and EndInvoke, and an event-based call through InvokeAsync
' whose completion handler raises a matching Completed event. Every form names the operation by
' the same string, packs the arguments into an Object array in parameter order, and reads the
' single return value from element 0 of the result array. The event-based form keeps a delegate
' field for each operation, created on first use and reused by later calls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy

    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' The action URI is sent as the SOAPAction header. With Literal use and Wrapped style, Id
        ''' is serialized as a child element of a GetCustomerById wrapper element in the request
        ''' namespace, and the reply is read from a matching response wrapper. The action and
        ''' namespaces must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetCustomerById", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetCustomerById(ByVal Id As Integer) As CustomersDS
            ' Invoke sends the request and blocks until the response arrives or the call fails. A
            ' SOAP fault surfaces as a SoapException and a transport failure as a WebException, so
            ' errors reach the caller as exceptions, not as a Nothing result. The string must
            ' equal this method's own name, because the base class finds the attribute above by
            ' that name.
            Dim results() As Object = Me.Invoke("GetCustomerById", New Object() {Id})
            ' Element 0 holds the deserialized return value. CType throws InvalidCastException if
            ' it is some other type, and passes Nothing through unchanged.
            Return CType(results(0), CustomersDS)
        End Function

        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the response is ready,
        ''' and asyncState comes back as AsyncState on the returned IAsyncResult. Each call should
        ''' be paired with EndGetCustomerById.
        ''' </summary>
        Public Function BeginGetCustomerById(ByVal Id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustomerById", New Object() {Id}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Needs the IAsyncResult returned by BeginGetCustomerById. EndInvoke waits if the call is
        ''' still running and rethrows any fault or transport error, so failures appear here rather
        ''' than in the Begin call.
        ''' </summary>
        Public Function EndGetCustomerById(ByVal asyncResult As System.IAsyncResult) As CustomersDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacked the same way as the blocking form, so both paths return identical results
            ' for the same response.
            Return CType(results(0), CustomersDS)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState, so this call's completion carries no state that tells it
        ''' apart from other GetCustomerByIdAsync calls.
        ''' </summary>
        Public Overloads Sub GetCustomerByIdAsync(ByVal Id As Integer)
            Me.GetCustomerByIdAsync(Id, Nothing)
        End Sub

        Public Overloads Sub GetCustomerByIdAsync(ByVal Id As Integer, ByVal userState As Object)
            ' The completion delegate is built once and stored, so later calls reuse the same
            ' instance instead of allocating a new one each time.
            If (Me.GetCustomerByIdOperationCompleted Is Nothing) Then
                Me.GetCustomerByIdOperationCompleted = AddressOf Me.OnGetCustomerByIdOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the stored delegate is posted
            ' through the synchronization context captured at this call, so from a UI thread the
            ' Completed event fires back on that thread. userState is carried into the event args
            ' and is the key that CancelAsync accepts to cancel this request.
            Me.InvokeAsync("GetCustomerById", New Object() {Id}, Me.GetCustomerByIdOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Receives the base class's completion data typed as Object and turns it into the typed
        ''' event for subscribers.
        ''' </summary>
        Private Sub OnGetCustomerByIdOperationCompleted(ByVal arg As Object)
            ' GetCustomerByIdCompletedEvent is the hidden backing delegate that VB creates for the
            ' GetCustomerByIdCompleted event. Testing it skips building event args when nobody has
            ' subscribed.
            If (Not (Me.GetCustomerByIdCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync passes its completion callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is true, the call produced no usable result, so handlers should
                ' check those first.
                RaiseEvent GetCustomerByIdCompleted(Me, New GetCustomerByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' GetAllCustomer takes no parameters, so its request wrapper element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetAllCustomer", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetAllCustomer() As CustomersDS
            ' New Object(-1) {} is an array with upper bound -1, that is length 0, matching the
            ' zero parameters of this operation.
            Dim results() As Object = Me.Invoke("GetAllCustomer", New Object(-1) {})
            ' The whole customer set comes back as one CustomersDS, read from element 0 like every
            ' other operation here.
            Return CType(results(0), CustomersDS)
        End Function

        Public Function BeginGetAllCustomer(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same empty argument array as the blocking form. asyncState here is independent of
            ' the userState used by GetAllCustomerAsync.
            Return Me.BeginInvoke("GetAllCustomer", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetAllCustomer(ByVal asyncResult As System.IAsyncResult) As CustomersDS
            ' EndInvoke rethrows any error from the remote call before results are read, so
            ' element 0 is read only after a successful call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), CustomersDS)
        End Function

        Public Overloads Sub GetAllCustomerAsync()
            ' Passes Nothing as userState.
            Me.GetAllCustomerAsync(Nothing)
        End Sub

        Public Overloads Sub GetAllCustomerAsync(ByVal userState As Object)
            ' Same lazily cached delegate as the other operations. The field belongs to this
            ' operation alone, so each operation completes through its own handler.
            If (Me.GetAllCustomerOperationCompleted Is Nothing) Then
                Me.GetAllCustomerOperationCompleted = AddressOf Me.OnGetAllCustomerOperationCompleted
            End If
            ' The empty parameter array must stay in step with the blocking and Begin forms, since
            ' all three describe the same remote signature.
            Me.InvokeAsync("GetAllCustomer", New Object(-1) {}, Me.GetAllCustomerOperationCompleted, userState)
        End Sub

        Private Sub OnGetAllCustomerOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached to GetAllCustomerCompleted.
            If (Not (Me.GetAllCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw Results array; the CustomersDS sits in its first
                ' element.
                RaiseEvent GetAllCustomerCompleted(Me, New GetAllCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' GetCustomer sends its single argument as a String under the element name GUID. It is not
        ''' checked or parsed here, so any text reaches the serializer unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetCustomer", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetCustomer(ByVal GUID As String) As CustomersDS
            ' The parameter-array form mirrors the method signature, with one element for one
            ' parameter.
            Dim results() As Object = Me.Invoke("GetCustomer", New Object() {GUID})
            ' A CustomersDS result, like GetCustomerById, but selected by a string key instead of
            ' an integer.
            Return CType(results(0), CustomersDS)
        End Function

        Public Function BeginGetCustomer(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must send the same argument as the blocking call for the results to
            ' match.
            Return Me.BeginInvoke("GetCustomer", New Object() {GUID}, callback, asyncState)
        End Function

        Public Function EndGetCustomer(ByVal asyncResult As System.IAsyncResult) As CustomersDS
            ' Call only with the IAsyncResult from BeginGetCustomer; a result from another Begin
            ' method belongs to another operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), CustomersDS)
        End Function

        Public Overloads Sub GetCustomerAsync(ByVal GUID As String)
            ' Passes Nothing as userState.
            Me.GetCustomerAsync(GUID, Nothing)
        End Sub

        Public Overloads Sub GetCustomerAsync(ByVal GUID As String, ByVal userState As Object)
            ' Created on the first GetCustomerAsync call and reused afterwards.
            If (Me.GetCustomerOperationCompleted Is Nothing) Then
                Me.GetCustomerOperationCompleted = AddressOf Me.OnGetCustomerOperationCompleted
            End If
            ' Returns before the server replies; the outcome arrives only through
            ' GetCustomerCompleted.
            Me.InvokeAsync("GetCustomer", New Object() {GUID}, Me.GetCustomerOperationCompleted, userState)
        End Sub

        Private Sub OnGetCustomerOperationCompleted(ByVal arg As Object)
            ' No subscribers means the completion is dropped silently, including any error it
            ' carried.
            If (Not (Me.GetCustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base results unchanged to GetCustomerCompleted subscribers.
                RaiseEvent GetCustomerCompleted(Me, New GetCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' GetCustomerSlim takes the same GUID argument as GetCustomer but returns a String instead
        ''' of a dataset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetCustomerSlim", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetCustomerSlim(ByVal GUID As String) As String
            ' The blocking call follows the same Invoke-and-unpack pattern; only the operation
            ' name and return type differ.
            Dim results() As Object = Me.Invoke("GetCustomerSlim", New Object() {GUID})
            ' CType to String accepts Nothing, so an absent value comes back as Nothing rather
            ' than raising an exception.
            Return CType(results(0), String)
        End Function

        Public Function BeginGetCustomerSlim(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts GetCustomerSlim without blocking; EndGetCustomerSlim yields the string.
            Return Me.BeginInvoke("GetCustomerSlim", New Object() {GUID}, callback, asyncState)
        End Function

        Public Function EndGetCustomerSlim(ByVal asyncResult As System.IAsyncResult) As String
            ' Any remote error is rethrown here rather than returned as a string.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetCustomerSlimAsync(ByVal GUID As String)
            ' Passes Nothing as userState.
            Me.GetCustomerSlimAsync(GUID, Nothing)
        End Sub

        Public Overloads Sub GetCustomerSlimAsync(ByVal GUID As String, ByVal userState As Object)
            ' Same lazily created completion delegate as the other operations.
            If (Me.GetCustomerSlimOperationCompleted Is Nothing) Then
                Me.GetCustomerSlimOperationCompleted = AddressOf Me.OnGetCustomerSlimOperationCompleted
            End If
            ' The completion is delivered through GetCustomerSlimCompleted.
            Me.InvokeAsync("GetCustomerSlim", New Object() {GUID}, Me.GetCustomerSlimOperationCompleted, userState)
        End Sub

        Private Sub OnGetCustomerSlimOperationCompleted(ByVal arg As Object)
            ' Skips building args when nobody listens.
            If (Not (Me.GetCustomerSlimCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result stays inside Results until a handler reads it.
                RaiseEvent GetCustomerSlimCompleted(Me, New GetCustomerSlimCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another String-returning lookup keyed by GUID, with its own action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/GetCustomerNameByGUID", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetCustomerNameByGUID(ByVal GUID As String) As String
            ' The operation name string must match this method's name for the base class to find
            ' the attribute above.
            Dim results() As Object = Me.Invoke("GetCustomerNameByGUID", New Object() {GUID})
            ' Nothing passes through CType to String unchanged.
            Return CType(results(0), String)
        End Function

        Public Function BeginGetCustomerNameByGUID(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument array as the blocking form.
            Return Me.BeginInvoke("GetCustomerNameByGUID", New Object() {GUID}, callback, asyncState)
        End Function

        Public Function EndGetCustomerNameByGUID(ByVal asyncResult As System.IAsyncResult) As String
            ' Errors from the remote call surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetCustomerNameByGUIDAsync(ByVal GUID As String)
            ' Passes Nothing as userState.
            Me.GetCustomerNameByGUIDAsync(GUID, Nothing)
        End Sub

        Public Overloads Sub GetCustomerNameByGUIDAsync(ByVal GUID As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.GetCustomerNameByGUIDOperationCompleted Is Nothing) Then
                Me.GetCustomerNameByGUIDOperationCompleted = AddressOf Me.OnGetCustomerNameByGUIDOperationCompleted
            End If
            ' Result delivered through GetCustomerNameByGUIDCompleted.
            Me.InvokeAsync("GetCustomerNameByGUID", New Object() {GUID}, Me.GetCustomerNameByGUIDOperationCompleted, userState)
        End Sub

        Private Sub OnGetCustomerNameByGUIDOperationCompleted(ByVal arg As Object)
            ' The event fires only when a handler is attached.
            If (Not (Me.GetCustomerNameByGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged.
                RaiseEvent GetCustomerNameByGUIDCompleted(Me, New GetCustomerNameByGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' CustomersByGUID returns a CustomersDS for a GUID string. It is a separate remote
        ''' operation from GetCustomer, with its own action URI, even though the signature is the
        ''' same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/CustomersByGUID", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomersByGUID(ByVal GUID As String) As CustomersDS
            ' The blocking call sends the one GUID argument.
            Dim results() As Object = Me.Invoke("CustomersByGUID", New Object() {GUID})
            ' The result is unpacked from element 0, as everywhere else here.
            Return CType(results(0), CustomersDS)
        End Function

        Public Function BeginCustomersByGUID(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of CustomersByGUID.
            Return Me.BeginInvoke("CustomersByGUID", New Object() {GUID}, callback, asyncState)
        End Function

        Public Function EndCustomersByGUID(ByVal asyncResult As System.IAsyncResult) As CustomersDS
            ' Must be given the IAsyncResult returned by BeginCustomersByGUID.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), CustomersDS)
        End Function

        Public Overloads Sub CustomersByGUIDAsync(ByVal GUID As String)
            ' Passes Nothing as userState.
            Me.CustomersByGUIDAsync(GUID, Nothing)
        End Sub

        Public Overloads Sub CustomersByGUIDAsync(ByVal GUID As String, ByVal userState As Object)
            ' Lazily creates this operation's completion delegate.
            If (Me.CustomersByGUIDOperationCompleted Is Nothing) Then
                Me.CustomersByGUIDOperationCompleted = AddressOf Me.OnCustomersByGUIDOperationCompleted
            End If
            ' The outcome arrives through CustomersByGUIDCompleted.
            Me.InvokeAsync("CustomersByGUID", New Object() {GUID}, Me.CustomersByGUIDOperationCompleted, userState)
        End Sub

        Private Sub OnCustomersByGUIDOperationCompleted(ByVal arg As Object)
            ' Skips building args when nobody listens.
            If (Not (Me.CustomersByGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base completion data in the typed event args.
                RaiseEvent CustomersByGUIDCompleted(Me, New CustomersByGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action URI is split across two literals joined with &amp;. The compiler folds them
        ''' into one constant, so the attribute still gets a single string ending in
        ''' CustomerLastUsedMobileDeviceString.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/CustomerLastUsedMobileDeviceS" & _
            "tring", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerLastUsedMobileDeviceString(ByVal GUID As String) As String
            ' Sends the GUID and reads back one string value.
            Dim results() As Object = Me.Invoke("CustomerLastUsedMobileDeviceString", New Object() {GUID})
            ' CType to String passes Nothing through, so a missing stored value returns Nothing.
            Return CType(results(0), String)
        End Function

        Public Function BeginCustomerLastUsedMobileDeviceString(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the same read.
            Return Me.BeginInvoke("CustomerLastUsedMobileDeviceString", New Object() {GUID}, callback, asyncState)
        End Function

        Public Function EndCustomerLastUsedMobileDeviceString(ByVal asyncResult As System.IAsyncResult) As String
            ' Remote failures are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        Public Overloads Sub CustomerLastUsedMobileDeviceStringAsync(ByVal GUID As String)
            ' Passes Nothing as userState.
            Me.CustomerLastUsedMobileDeviceStringAsync(GUID, Nothing)
        End Sub

        Public Overloads Sub CustomerLastUsedMobileDeviceStringAsync(ByVal GUID As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.CustomerLastUsedMobileDeviceStringOperationCompleted Is Nothing) Then
                Me.CustomerLastUsedMobileDeviceStringOperationCompleted = AddressOf Me.OnCustomerLastUsedMobileDeviceStringOperationCompleted
            End If
            ' The outcome arrives through CustomerLastUsedMobileDeviceStringCompleted.
            Me.InvokeAsync("CustomerLastUsedMobileDeviceString", New Object() {GUID}, Me.CustomerLastUsedMobileDeviceStringOperationCompleted, userState)
        End Sub

        Private Sub OnCustomerLastUsedMobileDeviceStringOperationCompleted(ByVal arg As Object)
            ' The event is raised only when subscribed.
            If (Not (Me.CustomerLastUsedMobileDeviceStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base completion values unchanged.
                RaiseEvent CustomerLastUsedMobileDeviceStringCompleted(Me, New CustomerLastUsedMobileDeviceStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action string is also split across two literals; together they must spell the full
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/SetCustomerLastUsedMobileDevi" & _
            "ceString", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SetCustomerLastUsedMobileDeviceString(ByVal GUID As String, ByVal str As String) As Boolean
            ' The array order {GUID, str} maps positionally onto the method parameters. GUID is
            ' element 0 and str element 1; swapping them would send each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("SetCustomerLastUsedMobileDeviceString", New Object() {GUID, str})
            ' CType from Object to Boolean turns Nothing into False, so a missing return value
            ' reads the same as an explicit False.
            Return CType(results(0), Boolean)
        End Function

        Public Function BeginSetCustomerLastUsedMobileDeviceString(ByVal GUID As String, ByVal str As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must keep the same two-element order as the blocking call.
            Return Me.BeginInvoke("SetCustomerLastUsedMobileDeviceString", New Object() {GUID, str}, callback, asyncState)
        End Function

        Public Function EndSetCustomerLastUsedMobileDeviceString(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Yields the same Boolean conversion as the blocking form, after EndInvoke has
            ' rethrown any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub SetCustomerLastUsedMobileDeviceStringAsync(ByVal GUID As String, ByVal str As String)
            ' Passes Nothing as userState while keeping both data arguments.
            Me.SetCustomerLastUsedMobileDeviceStringAsync(GUID, str, Nothing)
        End Sub

        Public Overloads Sub SetCustomerLastUsedMobileDeviceStringAsync(ByVal GUID As String, ByVal str As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.SetCustomerLastUsedMobileDeviceStringOperationCompleted Is Nothing) Then
                Me.SetCustomerLastUsedMobileDeviceStringOperationCompleted = AddressOf Me.OnSetCustomerLastUsedMobileDeviceStringOperationCompleted
            End If
            ' The Boolean outcome arrives through SetCustomerLastUsedMobileDeviceStringCompleted.
            Me.InvokeAsync("SetCustomerLastUsedMobileDeviceString", New Object() {GUID, str}, Me.SetCustomerLastUsedMobileDeviceStringOperationCompleted, userState)
        End Sub

        Private Sub OnSetCustomerLastUsedMobileDeviceStringOperationCompleted(ByVal arg As Object)
            ' Skips raising the event without subscribers.
            If (Not (Me.SetCustomerLastUsedMobileDeviceStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values unchanged.
                RaiseEvent SetCustomerLastUsedMobileDeviceStringCompleted(Me, New SetCustomerLastUsedMobileDeviceStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' A setter with the same two-string shape as SetCustomerLastUsedMobileDeviceString, but a
        ''' different operation name and action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/SetCustomerTFAppCustName", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SetCustomerTFAppCustName(ByVal GUID As String, ByVal str As String) As Boolean
            ' Argument order GUID then str, matching the parameter list.
            Dim results() As Object = Me.Invoke("SetCustomerTFAppCustName", New Object() {GUID, str})
            ' A missing result converts to False.
            Return CType(results(0), Boolean)
        End Function

        Public Function BeginSetCustomerTFAppCustName(ByVal GUID As String, ByVal str As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the blocking call.
            Return Me.BeginInvoke("SetCustomerTFAppCustName", New Object() {GUID, str}, callback, asyncState)
        End Function

        Public Function EndSetCustomerTFAppCustName(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Errors are rethrown before the Boolean is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub SetCustomerTFAppCustNameAsync(ByVal GUID As String, ByVal str As String)
            ' Passes Nothing as userState.
            Me.SetCustomerTFAppCustNameAsync(GUID, str, Nothing)
        End Sub

        Public Overloads Sub SetCustomerTFAppCustNameAsync(ByVal GUID As String, ByVal str As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.SetCustomerTFAppCustNameOperationCompleted Is Nothing) Then
                Me.SetCustomerTFAppCustNameOperationCompleted = AddressOf Me.OnSetCustomerTFAppCustNameOperationCompleted
            End If
            ' Result delivered through SetCustomerTFAppCustNameCompleted.
            Me.InvokeAsync("SetCustomerTFAppCustName", New Object() {GUID, str}, Me.SetCustomerTFAppCustNameOperationCompleted, userState)
        End Sub

        Private Sub OnSetCustomerTFAppCustNameOperationCompleted(ByVal arg As Object)
            ' Raised only when subscribed.
            If (Not (Me.SetCustomerTFAppCustNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged.
                RaiseEvent SetCustomerTFAppCustNameCompleted(Me, New SetCustomerTFAppCustNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action is split across two literals that form one constant ending in
        ''' SetCustomerTFAppFirebaseConfig.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/SetCustomerTFAppFirebaseConfi" & _
            "g", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SetCustomerTFAppFirebaseConfig(ByVal GUID As String, ByVal str As String) As Boolean
            ' str is sent as plain text; no structure is checked on this side.
            Dim results() As Object = Me.Invoke("SetCustomerTFAppFirebaseConfig", New Object() {GUID, str})
            ' A missing result converts to False.
            Return CType(results(0), Boolean)
        End Function

        Public Function BeginSetCustomerTFAppFirebaseConfig(ByVal GUID As String, ByVal str As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same two-element argument array as the blocking call.
            Return Me.BeginInvoke("SetCustomerTFAppFirebaseConfig", New Object() {GUID, str}, callback, asyncState)
        End Function

        Public Function EndSetCustomerTFAppFirebaseConfig(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Remote errors are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub SetCustomerTFAppFirebaseConfigAsync(ByVal GUID As String, ByVal str As String)
            ' Passes Nothing as userState.
            Me.SetCustomerTFAppFirebaseConfigAsync(GUID, str, Nothing)
        End Sub

        Public Overloads Sub SetCustomerTFAppFirebaseConfigAsync(ByVal GUID As String, ByVal str As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.SetCustomerTFAppFirebaseConfigOperationCompleted Is Nothing) Then
                Me.SetCustomerTFAppFirebaseConfigOperationCompleted = AddressOf Me.OnSetCustomerTFAppFirebaseConfigOperationCompleted
            End If
            ' Result delivered through SetCustomerTFAppFirebaseConfigCompleted.
            Me.InvokeAsync("SetCustomerTFAppFirebaseConfig", New Object() {GUID, str}, Me.SetCustomerTFAppFirebaseConfigOperationCompleted, userState)
        End Sub

        Private Sub OnSetCustomerTFAppFirebaseConfigOperationCompleted(ByVal arg As Object)
            ' Raised only when subscribed.
            If (Not (Me.SetCustomerTFAppFirebaseConfigCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged.
                RaiseEvent SetCustomerTFAppFirebaseConfigCompleted(Me, New SetCustomerTFAppFirebaseConfigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another two-string setter returning Boolean, sent under its own action URI.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/SetCustomerPwaURL", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function SetCustomerPwaURL(ByVal GUID As String, ByVal str As String) As Boolean
            ' Arguments go in GUID, str order.
            Dim results() As Object = Me.Invoke("SetCustomerPwaURL", New Object() {GUID, str})
            ' Nothing converts to False.
            Return CType(results(0), Boolean)
        End Function

        Public Function BeginSetCustomerPwaURL(ByVal GUID As String, ByVal str As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the blocking form.
            Return Me.BeginInvoke("SetCustomerPwaURL", New Object() {GUID, str}, callback, asyncState)
        End Function

        Public Function EndSetCustomerPwaURL(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Errors are rethrown before the conversion.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub SetCustomerPwaURLAsync(ByVal GUID As String, ByVal str As String)
            ' Passes Nothing as userState.
            Me.SetCustomerPwaURLAsync(GUID, str, Nothing)
        End Sub

        Public Overloads Sub SetCustomerPwaURLAsync(ByVal GUID As String, ByVal str As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.SetCustomerPwaURLOperationCompleted Is Nothing) Then
                Me.SetCustomerPwaURLOperationCompleted = AddressOf Me.OnSetCustomerPwaURLOperationCompleted
            End If
            ' Result delivered through SetCustomerPwaURLCompleted.
            Me.InvokeAsync("SetCustomerPwaURL", New Object() {GUID, str}, Me.SetCustomerPwaURLOperationCompleted, userState)
        End Sub

        Private Sub OnSetCustomerPwaURLOperationCompleted(ByVal arg As Object)
            ' Raised only when subscribed.
            If (Not (Me.SetCustomerPwaURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged.
                RaiseEvent SetCustomerPwaURLCompleted(Me, New SetCustomerPwaURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The trailing &amp; "" adds nothing; the action is the same as if written as one literal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/CustomerGroupsByCustomerGUID" & _
            "", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CustomerGroupsByCustomerGUID(ByVal CustomerGUID As String) As CustomerGroupsDS
            ' The wire parameter is named CustomerGUID, matching this method's parameter name
            ' under Wrapped style.
            Dim results() As Object = Me.Invoke("CustomerGroupsByCustomerGUID", New Object() {CustomerGUID})
            ' Returns a CustomerGroupsDS dataset rather than CustomersDS.
            Return CType(results(0), CustomerGroupsDS)
        End Function

        Public Function BeginCustomerGroupsByCustomerGUID(ByVal CustomerGUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same single argument.
            Return Me.BeginInvoke("CustomerGroupsByCustomerGUID", New Object() {CustomerGUID}, callback, asyncState)
        End Function

        Public Function EndCustomerGroupsByCustomerGUID(ByVal asyncResult As System.IAsyncResult) As CustomerGroupsDS
            ' Rethrows remote errors before the dataset is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), CustomerGroupsDS)
        End Function

        Public Overloads Sub CustomerGroupsByCustomerGUIDAsync(ByVal CustomerGUID As String)
            ' Passes Nothing as userState.
            Me.CustomerGroupsByCustomerGUIDAsync(CustomerGUID, Nothing)
        End Sub

        Public Overloads Sub CustomerGroupsByCustomerGUIDAsync(ByVal CustomerGUID As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.CustomerGroupsByCustomerGUIDOperationCompleted Is Nothing) Then
                Me.CustomerGroupsByCustomerGUIDOperationCompleted = AddressOf Me.OnCustomerGroupsByCustomerGUIDOperationCompleted
            End If
            ' Result delivered through CustomerGroupsByCustomerGUIDCompleted.
            Me.InvokeAsync("CustomerGroupsByCustomerGUID", New Object() {CustomerGUID}, Me.CustomerGroupsByCustomerGUIDOperationCompleted, userState)
        End Sub

        Private Sub OnCustomerGroupsByCustomerGUIDOperationCompleted(ByVal arg As Object)
            ' Raised only when subscribed.
            If (Not (Me.CustomerGroupsByCustomerGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values unchanged.
                RaiseEvent CustomerGroupsByCustomerGUIDCompleted(Me, New CustomerGroupsByCustomerGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends a whole CustomerGroupsDS, serialized as XML, and receives a dataset of the same
        ''' type back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/CalvavioAppDeploy/AppDeployWS/UpdateCustomerGroups", RequestNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/CalvavioAppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateCustomerGroups(ByVal Groups As CustomerGroupsDS) As CustomerGroupsDS
            ' The dataset is serialized into the request as is; it is not copied or checked on
            ' this side first.
            Dim results() As Object = Me.Invoke("UpdateCustomerGroups", New Object() {Groups})
            ' The returned dataset is a new object deserialized from the response, separate from
            ' the Groups instance passed in, so callers wanting the server's view should use the
            ' return value.
            Return CType(results(0), CustomerGroupsDS)
        End Function

    End Class

End Namespace
