' Client-side proxy methods for a SOAP web service about applications and their versions: reading
' lookup enums and all applications, checking, listing and deleting versions, registering a new
' version, upgrading a customer, and reading a customer's current versions. Each remote operation
' is reached in up to three ways, all going through the base SoapHttpClientProtocol: a blocking
' call on Invoke, a Begin/End pair on BeginInvoke/EndInvoke, and an event-based Async overload
' pair on InvokeAsync. On the event-based path, the first call stores a completion delegate for
' that operation. When the response arrives, that delegate wraps the InvokeCompletedEventArgs in
' an operation-specific args object and raises the matching Completed event. The name string given
' to the base calls has to match the proxy method carrying the SoapDocumentMethodAttribute, and
' the argument array has to follow that method's parameter order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy
    
    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event BlockByBlockTypeCompleted As BlockByBlockTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event CustomerApplicationsCompleted As CustomerApplicationsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/GetMyEnums", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMyEnums() As ApplicationAndModuleEnums
            ' The zero-length array (upper bound -1) sends a request with no parameters. Invoke
            ' blocks until the response is parsed, and a SOAP fault surfaces here as an exception,
            ' not as a returned value.
            Dim results() As Object = Me.Invoke("GetMyEnums", New Object(-1) {})
            ' Invoke puts the web method's return value at index 0 of the result array. The cast
            ' throws InvalidCastException if the deserialized object is of another type.
            Return CType(results(0),ApplicationAndModuleEnums)
        End Function
        
        '''<remarks/>
        Public Function BeginGetMyEnums(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking. The returned IAsyncResult has to be handed
            ' to EndGetMyEnums later, and callback runs once the response or a failure arrives.
            Return Me.BeginInvoke("GetMyEnums", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetMyEnums(ByVal asyncResult As System.IAsyncResult) As ApplicationAndModuleEnums
            ' EndInvoke waits if the call is still running and rethrows any error from the
            ' exchange, so the array below is only read after a successful response.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ApplicationAndModuleEnums)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMyEnumsAsync()
            ' Passing Nothing as the user state leaves this call with no object that CancelAsync
            ' could use to single it out later.
            Me.GetMyEnumsAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMyEnumsAsync(ByVal userState As Object)
            ' The completion delegate is created on the first event-based call. Later calls find
            ' it already set and reuse it, so no new delegate is allocated each time.
            If (Me.GetMyEnumsOperationCompleted Is Nothing) Then
                Me.GetMyEnumsOperationCompleted = AddressOf Me.OnGetMyEnumsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, the base class calls the stored
            ' delegate through the synchronization context captured at this call, such as a UI
            ' thread, where one exists.
            Me.InvokeAsync("GetMyEnums", New Object(-1) {}, Me.GetMyEnumsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives what the base class passes when a GetMyEnums call started by GetMyEnumsAsync
        ''' finishes, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnGetMyEnumsOperationCompleted(ByVal arg As Object)
            ' GetMyEnumsCompletedEvent is the hidden backing delegate of the GetMyEnumsCompleted
            ' event and is Nothing while no handler is attached. The check skips building event
            ' args that nobody would read.
            If (Not (Me.GetMyEnumsCompletedEvent) Is Nothing) Then
                ' The Object argument is cast back to InvokeCompletedEventArgs, which carries the
                ' result array, the error, the cancel flag and the caller's user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole result array, not just element 0, goes to the typed args together with
                ' Error and Cancelled. A handler should look at those two before reading the
                ' result.
                RaiseEvent GetMyEnumsCompleted(Me, New GetMyEnumsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/ApplicationsAll", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationsAll() As ApplicationsDS
            ' Same no-parameter pattern as GetMyEnums. The response body is deserialized into the
            ' ApplicationsDS typed DataSet before it is placed in the array.
            Dim results() As Object = Me.Invoke("ApplicationsAll", New Object(-1) {})
            Return CType(results(0),ApplicationsDS)
        End Function
        
        '''<remarks/>
        Public Function BeginApplicationsAll(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState pass through untouched. asyncState comes back as
            ' IAsyncResult.AsyncState inside the callback, which is where EndApplicationsAll is
            ' normally called.
            Return Me.BeginInvoke("ApplicationsAll", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndApplicationsAll(ByVal asyncResult As System.IAsyncResult) As ApplicationsDS
            ' Each BeginApplicationsAll needs exactly one matching call here with the same
            ' IAsyncResult. This is where the response is read and any failure is thrown.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ApplicationsDS)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationsAllAsync()
            ' Forwards to the overload below with no user state.
            Me.ApplicationsAllAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationsAllAsync(ByVal userState As Object)
            ' The null test means only the first ApplicationsAllAsync call on this proxy assigns
            ' the delegate. Later calls reuse it.
            If (Me.ApplicationsAllOperationCompleted Is Nothing) Then
                Me.ApplicationsAllOperationCompleted = AddressOf Me.OnApplicationsAllOperationCompleted
            End If
            ' Several ApplicationsAll calls can be in flight at once. The userState given here is
            ' what lets a Completed handler tell them apart.
            Me.InvokeAsync("ApplicationsAll", New Object(-1) {}, Me.ApplicationsAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationsAllOperationCompleted(ByVal arg As Object)
            ' The handler list is checked when the response arrives, not when the call starts. A
            ' handler attached after ApplicationsAllAsync but before completion still receives the
            ' result.
            If (Not (Me.ApplicationsAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run with this proxy as sender. The typed
                ' ApplicationsAllCompletedEventArgs receives the raw results array to unwrap.
                RaiseEvent ApplicationsAllCompleted(Me, New ApplicationsAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/IsApplicationVersionConnected", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsApplicationVersionConnected(ByVal ApplicationVersionId As Integer) As System.Data.DataSet
            ' The Integer id is boxed into a one-element array. Invoke maps arguments by position
            ' onto this method's declared parameters, so the single slot lines up with
            ' ApplicationVersionId.
            Dim results() As Object = Me.Invoke("IsApplicationVersionConnected", New Object() {ApplicationVersionId})
            ' The response is read as an untyped System.Data.DataSet, so callers reach its tables
            ' and columns by name rather than through typed members.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginIsApplicationVersionConnected(ByVal ApplicationVersionId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same argument array as the blocking call, so the request body is
            ' identical; only the waiting differs.
            Return Me.BeginInvoke("IsApplicationVersionConnected", New Object() {ApplicationVersionId}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndIsApplicationVersionConnected(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' If the exchange failed or timed out, the exception is thrown from this line, not
            ' from BeginIsApplicationVersionConnected.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsApplicationVersionConnectedAsync(ByVal ApplicationVersionId As Integer)
            Me.IsApplicationVersionConnectedAsync(ApplicationVersionId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsApplicationVersionConnectedAsync(ByVal ApplicationVersionId As Integer, ByVal userState As Object)
            ' The stored delegate has the SendOrPostCallback shape that InvokeAsync expects, which
            ' is why the handler below takes a plain Object.
            If (Me.IsApplicationVersionConnectedOperationCompleted Is Nothing) Then
                Me.IsApplicationVersionConnectedOperationCompleted = AddressOf Me.OnIsApplicationVersionConnectedOperationCompleted
            End If
            ' The id is copied into the argument array at this point, so changing the caller's
            ' variable afterwards does not alter the request.
            Me.InvokeAsync("IsApplicationVersionConnected", New Object() {ApplicationVersionId}, Me.IsApplicationVersionConnectedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsApplicationVersionConnectedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsApplicationVersionConnectedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call failed, invokeArgs.Error is set and the event is still raised, so
                ' failures reach the same handler as successes.
                RaiseEvent IsApplicationVersionConnectedCompleted(Me, New IsApplicationVersionConnectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/ApplicationVersionDelete", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationVersionDelete(ByVal Id As Integer) As Boolean
            ' The outcome of the delete comes back as the web method's Boolean return value.
            Dim results() As Object = Me.Invoke("ApplicationVersionDelete", New Object() {Id})
            ' CType from Object to Boolean turns a Nothing element into False, so a missing value
            ' would read the same as a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginApplicationVersionDelete(ByVal Id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin only starts the request. Whether the delete happened is known only from the
            ' Boolean that EndApplicationVersionDelete returns.
            Return Me.BeginInvoke("ApplicationVersionDelete", New Object() {Id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndApplicationVersionDelete(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' A failed request throws here instead of returning False, so callers have to handle
            ' both an exception and a False result.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionDeleteAsync(ByVal Id As Integer)
            Me.ApplicationVersionDeleteAsync(Id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionDeleteAsync(ByVal Id As Integer, ByVal userState As Object)
            If (Me.ApplicationVersionDeleteOperationCompleted Is Nothing) Then
                Me.ApplicationVersionDeleteOperationCompleted = AddressOf Me.OnApplicationVersionDeleteOperationCompleted
            End If
            ' Cancelling through CancelAsync with this userState ends the client's wait. That
            ' alone does not tell whether the service had already carried out the delete.
            Me.InvokeAsync("ApplicationVersionDelete", New Object() {Id}, Me.ApplicationVersionDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationVersionDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationVersionDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ApplicationVersionDeleteCompleted(Me, New ApplicationVersionDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/ApplicationVersionsById", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationVersionsById(ByVal Id As Integer) As ApplicationVersionsDS
            ' Returns the same ApplicationVersionsDS type as ApplicationVersionsByApplicationId,
            ' so callers can handle both results with the same code.
            Dim results() As Object = Me.Invoke("ApplicationVersionsById", New Object() {Id})
            Return CType(results(0),ApplicationVersionsDS)
        End Function
        
        '''<remarks/>
        Public Function BeginApplicationVersionsById(ByVal Id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ApplicationVersionsById", New Object() {Id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndApplicationVersionsById(ByVal asyncResult As System.IAsyncResult) As ApplicationVersionsDS
            ' The typed DataSet object deserialized from the response is returned as is; the cast
            ' does not copy it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ApplicationVersionsDS)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionsByIdAsync(ByVal Id As Integer)
            Me.ApplicationVersionsByIdAsync(Id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionsByIdAsync(ByVal Id As Integer, ByVal userState As Object)
            If (Me.ApplicationVersionsByIdOperationCompleted Is Nothing) Then
                Me.ApplicationVersionsByIdOperationCompleted = AddressOf Me.OnApplicationVersionsByIdOperationCompleted
            End If
            ' Each operation in this class has its own stored delegate and Completed event, so
            ' calls of different operations never raise each other's events.
            Me.InvokeAsync("ApplicationVersionsById", New Object() {Id}, Me.ApplicationVersionsByIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationVersionsByIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationVersionsByIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The ApplicationVersionsDS sits at element 0 of the wrapped results array, as in
                ' the blocking call.
                RaiseEvent ApplicationVersionsByIdCompleted(Me, New ApplicationVersionsByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/ApplicationVersionsByApplicatio"& _ 
            "nId", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationVersionsByApplicationId(ByVal Id As Integer) As ApplicationVersionsDS
            ' The SOAPAction in the attribute above is split over two lines with &, while this
            ' name is written in one piece. Both still have to spell
            ' ApplicationVersionsByApplicationId.
            Dim results() As Object = Me.Invoke("ApplicationVersionsByApplicationId", New Object() {Id})
            Return CType(results(0),ApplicationVersionsDS)
        End Function
        
        '''<remarks/>
        Public Function BeginApplicationVersionsByApplicationId(ByVal Id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ApplicationVersionsByApplicationId", New Object() {Id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndApplicationVersionsByApplicationId(ByVal asyncResult As System.IAsyncResult) As ApplicationVersionsDS
            ' The same ApplicationVersionsDS cast as the blocking form, applied to the array that
            ' EndInvoke returns.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ApplicationVersionsDS)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionsByApplicationIdAsync(ByVal Id As Integer)
            Me.ApplicationVersionsByApplicationIdAsync(Id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionsByApplicationIdAsync(ByVal Id As Integer, ByVal userState As Object)
            If (Me.ApplicationVersionsByApplicationIdOperationCompleted Is Nothing) Then
                Me.ApplicationVersionsByApplicationIdOperationCompleted = AddressOf Me.OnApplicationVersionsByApplicationIdOperationCompleted
            End If
            Me.InvokeAsync("ApplicationVersionsByApplicationId", New Object() {Id}, Me.ApplicationVersionsByApplicationIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationVersionsByApplicationIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationVersionsByApplicationIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ApplicationVersionsByApplicationIdCompleted(Me, New ApplicationVersionsByApplicationIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/ApplicationVersionsByCustomer"& _ 
            "ApplicationId", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplicationVersionsByCustomerApplicationId(ByVal Id As Integer, ByVal GUID As String) As ApplicationVersionsDS
            ' The arguments go out as Id and then GUID. Because the array is typed Object, the
            ' compiler cannot catch a change of order, so it has to follow this method's parameter
            ' list by hand.
            Dim results() As Object = Me.Invoke("ApplicationVersionsByCustomerApplicationId", New Object() {Id, GUID})
            Return CType(results(0),ApplicationVersionsDS)
        End Function
        
        '''<remarks/>
        Public Function BeginApplicationVersionsByCustomerApplicationId(ByVal Id As Integer, ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ApplicationVersionsByCustomerApplicationId", New Object() {Id, GUID}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndApplicationVersionsByCustomerApplicationId(ByVal asyncResult As System.IAsyncResult) As ApplicationVersionsDS
            ' EndInvoke reads the response to the two-argument request started by
            ' BeginApplicationVersionsByCustomerApplicationId; the result sits at element 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),ApplicationVersionsDS)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionsByCustomerApplicationIdAsync(ByVal Id As Integer, ByVal GUID As String)
            Me.ApplicationVersionsByCustomerApplicationIdAsync(Id, GUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ApplicationVersionsByCustomerApplicationIdAsync(ByVal Id As Integer, ByVal GUID As String, ByVal userState As Object)
            If (Me.ApplicationVersionsByCustomerApplicationIdOperationCompleted Is Nothing) Then
                Me.ApplicationVersionsByCustomerApplicationIdOperationCompleted = AddressOf Me.OnApplicationVersionsByCustomerApplicationIdOperationCompleted
            End If
            ' GUID is passed on exactly as given. Nothing here checks its format, so any format
            ' rule is left to the service.
            Me.InvokeAsync("ApplicationVersionsByCustomerApplicationId", New Object() {Id, GUID}, Me.ApplicationVersionsByCustomerApplicationIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplicationVersionsByCustomerApplicationIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplicationVersionsByCustomerApplicationIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results with error, cancel flag and user state. The typed args
                ' object decides how element 0 is exposed to handlers.
                RaiseEvent ApplicationVersionsByCustomerApplicationIdCompleted(Me, New ApplicationVersionsByCustomerApplicationIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/RegisterNewVersionForApplicati"& _ 
            "on", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterNewVersionForApplication(ByVal applicationId As Integer, ByVal applicationName As String, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long, ByVal alfa As Boolean, ByVal beta As Boolean, ByVal relNotes As String, ByVal releaseDate As Date, ByVal releaseCandidate As Boolean, ByVal servicereleaseNote As String) As Boolean
            Dim results() As Object = Me.Invoke("RegisterNewVersionForApplication", New Object() {applicationId, applicationName, major, minor, build, revision, alfa, beta, relNotes, releaseDate, releaseCandidate, servicereleaseNote})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginRegisterNewVersionForApplication(ByVal applicationId As Integer, ByVal applicationName As String, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long, ByVal alfa As Boolean, ByVal beta As Boolean, ByVal relNotes As String, ByVal releaseDate As Date, ByVal releaseCandidate As Boolean, ByVal servicereleaseNote As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form takes the same twelve values followed by callback and asyncState.
            ' Those last two stay on the client and are not part of the request.
            Return Me.BeginInvoke("RegisterNewVersionForApplication", New Object() {applicationId, applicationName, major, minor, build, revision, alfa, beta, relNotes, releaseDate, releaseCandidate, servicereleaseNote}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRegisterNewVersionForApplication(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' The reply is converted to Boolean as in ApplicationVersionDelete, after EndInvoke
            ' has rethrown any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RegisterNewVersionForApplicationAsync(ByVal applicationId As Integer, ByVal applicationName As String, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long, ByVal alfa As Boolean, ByVal beta As Boolean, ByVal relNotes As String, ByVal releaseDate As Date, ByVal releaseCandidate As Boolean, ByVal servicereleaseNote As String)
            ' Forwarding keeps the argument order identical to the overload below and adds Nothing
            ' as the thirteenth argument, the user state.
            Me.RegisterNewVersionForApplicationAsync(applicationId, applicationName, major, minor, build, revision, alfa, beta, relNotes, releaseDate, releaseCandidate, servicereleaseNote, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RegisterNewVersionForApplicationAsync(ByVal applicationId As Integer, ByVal applicationName As String, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long, ByVal alfa As Boolean, ByVal beta As Boolean, ByVal relNotes As String, ByVal releaseDate As Date, ByVal releaseCandidate As Boolean, ByVal servicereleaseNote As String, ByVal userState As Object)
            If (Me.RegisterNewVersionForApplicationOperationCompleted Is Nothing) Then
                Me.RegisterNewVersionForApplicationOperationCompleted = AddressOf Me.OnRegisterNewVersionForApplicationOperationCompleted
            End If
            ' The argument array is built here a third time. Any change to this operation's
            ' parameters has to be made in the blocking, Begin and Async forms together, or the
            ' three requests would differ.
            Me.InvokeAsync("RegisterNewVersionForApplication", New Object() {applicationId, applicationName, major, minor, build, revision, alfa, beta, relNotes, releaseDate, releaseCandidate, servicereleaseNote}, Me.RegisterNewVersionForApplicationOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterNewVersionForApplicationOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterNewVersionForApplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context, so a UI handler can update controls directly
                ' from RegisterNewVersionForApplicationCompletedEventArgs.
                RaiseEvent RegisterNewVersionForApplicationCompleted(Me, New RegisterNewVersionForApplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/UpgradeCustomerToVersion", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpgradeCustomerToVersion(ByVal applicationId As Integer, ByVal applicationName As String, ByVal customerId As Integer, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long) As String
            ' customerId is third of seven, between applicationName and the version parts. In
            ' RegisterNewVersionForApplication, by contrast, the version parts follow the name
            ' directly.
            Dim results() As Object = Me.Invoke("UpgradeCustomerToVersion", New Object() {applicationId, applicationName, customerId, major, minor, build, revision})
            ' The reply is a String, and CType of a Nothing element gives Nothing. Callers should
            ' allow for a missing string as well as an empty one.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginUpgradeCustomerToVersion(ByVal applicationId As Integer, ByVal applicationName As String, ByVal customerId As Integer, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpgradeCustomerToVersion", New Object() {applicationId, applicationName, customerId, major, minor, build, revision}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndUpgradeCustomerToVersion(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same String conversion as the blocking call, so a Nothing result also reaches
            ' the caller unchanged here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpgradeCustomerToVersionAsync(ByVal applicationId As Integer, ByVal applicationName As String, ByVal customerId As Integer, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long)
            Me.UpgradeCustomerToVersionAsync(applicationId, applicationName, customerId, major, minor, build, revision, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpgradeCustomerToVersionAsync(ByVal applicationId As Integer, ByVal applicationName As String, ByVal customerId As Integer, ByVal major As Long, ByVal minor As Long, ByVal build As Long, ByVal revision As Long, ByVal userState As Object)
            If (Me.UpgradeCustomerToVersionOperationCompleted Is Nothing) Then
                Me.UpgradeCustomerToVersionOperationCompleted = AddressOf Me.OnUpgradeCustomerToVersionOperationCompleted
            End If
            ' The seven values are copied in the same order as the blocking form, keeping all
            ' three request paths identical.
            Me.InvokeAsync("UpgradeCustomerToVersion", New Object() {applicationId, applicationName, customerId, major, minor, build, revision}, Me.UpgradeCustomerToVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpgradeCustomerToVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpgradeCustomerToVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String reply stays inside the results array handed to
                ' UpgradeCustomerToVersionCompletedEventArgs, at element 0.
                RaiseEvent UpgradeCustomerToVersionCompleted(Me, New UpgradeCustomerToVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/CustomerCurrentVersionsExAl"& _ 
            "l", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCurrentVersionsExAll(ByVal GUID As String, ByVal WebServiceVersion As String) As CustomerCurrentVersionsExDS
            ' GUID and WebServiceVersion are sent as two strings in that order.
            ' CustomerCurrentVersionsEx takes the same pair and returns the same type, so the
            ' operation name is the only difference between the two requests.
            Dim results() As Object = Me.Invoke("CustomerCurrentVersionsExAll", New Object() {GUID, WebServiceVersion})
            Return CType(results(0),CustomerCurrentVersionsExDS)
        End Function
        
        '''<remarks/>
        Public Function BeginCustomerCurrentVersionsExAll(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerCurrentVersionsExAll", New Object() {GUID, WebServiceVersion}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCustomerCurrentVersionsExAll(ByVal asyncResult As System.IAsyncResult) As CustomerCurrentVersionsExDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the CustomerCurrentVersionsExDS from element 0 once EndInvoke has confirmed
            ' the call succeeded.
            Return CType(results(0),CustomerCurrentVersionsExDS)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerCurrentVersionsExAllAsync(ByVal GUID As String, ByVal WebServiceVersion As String)
            Me.CustomerCurrentVersionsExAllAsync(GUID, WebServiceVersion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerCurrentVersionsExAllAsync(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal userState As Object)
            If (Me.CustomerCurrentVersionsExAllOperationCompleted Is Nothing) Then
                Me.CustomerCurrentVersionsExAllOperationCompleted = AddressOf Me.OnCustomerCurrentVersionsExAllOperationCompleted
            End If
            ' Both strings are passed on as given, and a Nothing for either is placed in the array
            ' like any other value.
            Me.InvokeAsync("CustomerCurrentVersionsExAll", New Object() {GUID, WebServiceVersion}, Me.CustomerCurrentVersionsExAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCurrentVersionsExAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCurrentVersionsExAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed CustomerCurrentVersionsExAllCompletedEventArgs receives the same four
                ' values as every other handler in this class.
                RaiseEvent CustomerCurrentVersionsExAllCompleted(Me, New CustomerCurrentVersionsExAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeploy/AppDeployWS/CustomerCurrentVersionsEx", RequestNamespace:="http://webservices.example/AppDeploy/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeploy/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCurrentVersionsEx(ByVal GUID As String, ByVal WebServiceVersion As String) As CustomerCurrentVersionsExDS
            ' Same arguments and result type as CustomerCurrentVersionsExAll, but a separate web
            ' method, selected only by this name string and the SOAPAction in the attribute above.
            Dim results() As Object = Me.Invoke("CustomerCurrentVersionsEx", New Object() {GUID, WebServiceVersion})
            Return CType(results(0),CustomerCurrentVersionsExDS)
        End Function
        
        '''<remarks/>
        Public Function BeginCustomerCurrentVersionsEx(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the asynchronous form of CustomerCurrentVersionsEx. The IAsyncResult it
            ' returns identifies this pending call until its result is read.
            Return Me.BeginInvoke("CustomerCurrentVersionsEx", New Object() {GUID, WebServiceVersion}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
