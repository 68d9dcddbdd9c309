' Calls remote SOAP operations that return customer current-version data sets, mobile device app
' logs, mobile server settings and customer records, and that record an app start from a mobile
' device. Most operations are offered in four ways, and all of them go through the
' SoapHttpClientProtocol base: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and event-based Async overloads through InvokeAsync. The operation
' name string passed to the base must match the attributed method whose SOAP attribute supplies
' the action, namespaces and message style. For each operation the class caches one completion
' delegate. InvokeAsync calls that delegate back into a private handler, which repackages the
' base's results and raises the public Completed event only when someone has subscribed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AppDeploy
    
    Partial Public Class AppDeployWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completes a CustomerCurrentVersionsEx call begun with its Begin method. EndInvoke blocks
        ''' until the response arrives and rethrows any transport error or SOAP fault here, so
        ''' failure handling belongs around this call rather than around the Begin call.
        ''' </summary>
        Public Overloads Function EndCustomerCurrentVersionsEx(ByVal asyncResult As System.IAsyncResult) As CustomerCurrentVersionsExDS
            ' EndInvoke returns the response values already deserialized, in the order of the
            ' return value followed by any ByRef parameters.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast relies on the service returning this data set shape. A nil result comes
            ' back as Nothing rather than as an empty data set, so callers should test for Nothing
            ' before reading tables.
            Return CType(results(0),CustomerCurrentVersionsExDS)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the state object, so the Completed handler sees Nothing
        ''' in UserState and cannot tell this call apart from other stateless calls.
        ''' </summary>
        Public Overloads Sub CustomerCurrentVersionsExAsync(ByVal GUID As String, ByVal WebServiceVersion As String)
            Me.CustomerCurrentVersionsExAsync(GUID, WebServiceVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without blocking. The outcome arrives only through the
        ''' CustomerCurrentVersionsExCompleted event, which the base posts on the synchronization
        ''' context captured when the call starts, so a call made from a UI thread reports back on
        ''' that thread.
        ''' </summary>
        Public Overloads Sub CustomerCurrentVersionsExAsync(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in a field, so later calls
            ' reuse it instead of allocating a new one each time.
            If (Me.CustomerCurrentVersionsExOperationCompleted Is Nothing) Then
                Me.CustomerCurrentVersionsExOperationCompleted = AddressOf Me.OnCustomerCurrentVersionsExOperationCompleted
            End If
            ' The argument array is positional: it must list values in the order of the SOAP
            ' method's parameters, because the base maps them by position onto the message parts
            ' of the operation named in the first argument.
            Me.InvokeAsync("CustomerCurrentVersionsEx", New Object() {GUID, WebServiceVersion}, Me.CustomerCurrentVersionsExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished InvokeAsync call of this operation, whether that call
        ''' succeeded, failed or was cancelled. The base passes its InvokeCompletedEventArgs as arg,
        ''' so the cast below matches that type.
        ''' </summary>
        Private Sub OnCustomerCurrentVersionsExOperationCompleted(ByVal arg As Object)
            ' CustomerCurrentVersionsExCompletedEvent is the hidden delegate field that Visual
            ' Basic creates for the event. Testing it avoids building event arguments when nobody
            ' listens, and in that case the call's result is simply dropped.
            If (Not (Me.CustomerCurrentVersionsExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. When Error is
                ' set or Cancelled is true, the result array holds no usable value, so handlers
                ' should check those two first.
                RaiseEvent CustomerCurrentVersionsExCompleted(Me, New CustomerCurrentVersionsExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With Literal use and the Wrapped parameter style, the parameters are sent as child
        ''' elements of one element named after the operation, in the request namespace. The element
        ''' names are taken from the parameter names, so renaming GUID or WebServiceVersion changes
        ''' the message the service receives. The first argument becomes the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/CustomerCurrentVersions", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCurrentVersions(ByVal GUID As String, ByVal WebServiceVersion As String) As CustomerCurrentVersionsDS
            ' Invoke blocks the calling thread until the HTTP response is read or the proxy's
            ' Timeout elapses. It turns a SOAP fault into a SoapException, so on failure no value
            ' is returned.
            Dim results() As Object = Me.Invoke("CustomerCurrentVersions", New Object() {GUID, WebServiceVersion})
            ' This operation declares no ByRef parameters, so index zero holds the return value
            ' and nothing follows it.
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult returned here is the only handle for collecting the result through
        ''' EndCustomerCurrentVersions. The callback, if one is given, runs when the response is
        ''' ready and usually not on the calling thread.
        ''' </summary>
        Public Function BeginCustomerCurrentVersions(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerCurrentVersions", New Object() {GUID, WebServiceVersion}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If this is called before the response has arrived, it blocks until it does. Errors from
        ''' the exchange surface here and not in the Begin call.
        ''' </summary>
        Public Function EndCustomerCurrentVersions(ByVal asyncResult As System.IAsyncResult) As CustomerCurrentVersionsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Overloads Sub CustomerCurrentVersionsAsync(ByVal GUID As String, ByVal WebServiceVersion As String)
            Me.CustomerCurrentVersionsAsync(GUID, WebServiceVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' All overlapping calls of this operation share one cached completion delegate and one
        ''' event, so they are told apart only by the userState each one passes in.
        ''' </summary>
        Public Overloads Sub CustomerCurrentVersionsAsync(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal userState As Object)
            If (Me.CustomerCurrentVersionsOperationCompleted Is Nothing) Then
                Me.CustomerCurrentVersionsOperationCompleted = AddressOf Me.OnCustomerCurrentVersionsOperationCompleted
            End If
            ' The userState value is handed back unchanged in the Completed event's UserState, and
            ' the same value can be given to CancelAsync to stop this particular call.
            Me.InvokeAsync("CustomerCurrentVersions", New Object() {GUID, WebServiceVersion}, Me.CustomerCurrentVersionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCurrentVersionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCurrentVersionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerCurrentVersionsCompleted(Me, New CustomerCurrentVersionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CustomerCurrentVersionsAll takes the same two arguments and returns the same data set
        ''' type as CustomerCurrentVersions; only the operation name and the SOAPAction differ.
        ''' Edits to the name strings below must keep the two operations apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/CustomerCurrentVersionsAll", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCurrentVersionsAll(ByVal GUID As String, ByVal WebServiceVersion As String) As CustomerCurrentVersionsDS
            ' The name string must equal the attributed method's name, because the base finds the
            ' operation's SOAP metadata by that name. A mismatch fails at run time, not at compile
            ' time.
            Dim results() As Object = Me.Invoke("CustomerCurrentVersionsAll", New Object() {GUID, WebServiceVersion})
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Function BeginCustomerCurrentVersionsAll(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This call reuses the operation name and argument array of the synchronous method, so
            ' the request sent is identical; only the way the result is collected differs.
            Return Me.BeginInvoke("CustomerCurrentVersionsAll", New Object() {GUID, WebServiceVersion}, callback, asyncState)
        End Function
        
        Public Function EndCustomerCurrentVersionsAll(ByVal asyncResult As System.IAsyncResult) As CustomerCurrentVersionsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Overloads Sub CustomerCurrentVersionsAllAsync(ByVal GUID As String, ByVal WebServiceVersion As String)
            Me.CustomerCurrentVersionsAllAsync(GUID, WebServiceVersion, Nothing)
        End Sub
        
        Public Overloads Sub CustomerCurrentVersionsAllAsync(ByVal GUID As String, ByVal WebServiceVersion As String, ByVal userState As Object)
            If (Me.CustomerCurrentVersionsAllOperationCompleted Is Nothing) Then
                Me.CustomerCurrentVersionsAllOperationCompleted = AddressOf Me.OnCustomerCurrentVersionsAllOperationCompleted
            End If
            ' The handler is the operation-specific one cached above. Using another operation's
            ' delegate would raise the wrong Completed event with a result of the wrong type.
            Me.InvokeAsync("CustomerCurrentVersionsAll", New Object() {GUID, WebServiceVersion}, Me.CustomerCurrentVersionsAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCurrentVersionsAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCurrentVersionsAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw object array in the All-specific event arguments, so handlers
                ' receive a typed CustomerCurrentVersionsDS instead of an untyped array.
                RaiseEvent CustomerCurrentVersionsAllCompleted(Me, New CustomerCurrentVersionsAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the earlier version queries, this operation and the next two send only GUID, so
        ''' the wrapped request element has a single child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/CustomerCurrentVersionsReports" _ 
            ,RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCurrentVersionsReports(ByVal GUID As String) As CustomerCurrentVersionsDS
            ' The one-element array matches the single GUID parameter. An extra element would not
            ' correspond to any part of the message defined by the attribute.
            Dim results() As Object = Me.Invoke("CustomerCurrentVersionsReports", New Object() {GUID})
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Function BeginCustomerCurrentVersionsReports(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerCurrentVersionsReports", New Object() {GUID}, callback, asyncState)
        End Function
        
        Public Function EndCustomerCurrentVersionsReports(ByVal asyncResult As System.IAsyncResult) As CustomerCurrentVersionsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Overloads Sub CustomerCurrentVersionsReportsAsync(ByVal GUID As String)
            Me.CustomerCurrentVersionsReportsAsync(GUID, Nothing)
        End Sub
        
        Public Overloads Sub CustomerCurrentVersionsReportsAsync(ByVal GUID As String, ByVal userState As Object)
            If (Me.CustomerCurrentVersionsReportsOperationCompleted Is Nothing) Then
                Me.CustomerCurrentVersionsReportsOperationCompleted = AddressOf Me.OnCustomerCurrentVersionsReportsOperationCompleted
            End If
            ' The name string, the argument array and the cached delegate must all refer to the
            ' Reports operation for the event to fire with the matching result.
            Me.InvokeAsync("CustomerCurrentVersionsReports", New Object() {GUID}, Me.CustomerCurrentVersionsReportsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCurrentVersionsReportsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCurrentVersionsReportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomerCurrentVersionsReportsCompleted(Me, New CustomerCurrentVersionsReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same CustomerCurrentVersionsDS type as the reports query. The proxy does no
        ''' filtering, so which rows the data set holds is decided entirely by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/CustomerCurrentVersionsDatabase" _ 
            ,RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCurrentVersionsDatabase(ByVal GUID As String) As CustomerCurrentVersionsDS
            Dim results() As Object = Me.Invoke("CustomerCurrentVersionsDatabase", New Object() {GUID})
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Function BeginCustomerCurrentVersionsDatabase(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerCurrentVersionsDatabase", New Object() {GUID}, callback, asyncState)
        End Function
        
        Public Function EndCustomerCurrentVersionsDatabase(ByVal asyncResult As System.IAsyncResult) As CustomerCurrentVersionsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Overloads Sub CustomerCurrentVersionsDatabaseAsync(ByVal GUID As String)
            Me.CustomerCurrentVersionsDatabaseAsync(GUID, Nothing)
        End Sub
        
        Public Overloads Sub CustomerCurrentVersionsDatabaseAsync(ByVal GUID As String, ByVal userState As Object)
            If (Me.CustomerCurrentVersionsDatabaseOperationCompleted Is Nothing) Then
                Me.CustomerCurrentVersionsDatabaseOperationCompleted = AddressOf Me.OnCustomerCurrentVersionsDatabaseOperationCompleted
            End If
            ' The cached delegate is passed on every call, so this operation's completion handler
            ' runs for each of its Async calls.
            Me.InvokeAsync("CustomerCurrentVersionsDatabase", New Object() {GUID}, Me.CustomerCurrentVersionsDatabaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCurrentVersionsDatabaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCurrentVersionsDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Database-specific event arguments carry the result, so a handler attached to
                ' another operation's event never sees this data set.
                RaiseEvent CustomerCurrentVersionsDatabaseCompleted(Me, New CustomerCurrentVersionsDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/CustomerCurrentVersionsWidgets" _ 
            ,RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerCurrentVersionsWidgets(ByVal GUID As String) As CustomerCurrentVersionsDS
            Dim results() As Object = Me.Invoke("CustomerCurrentVersionsWidgets", New Object() {GUID})
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        ''' <summary>
        ''' Every Begin method takes callback and asyncState after the operation's own arguments.
        ''' asyncState comes back as IAsyncResult.AsyncState, which lets one callback serve several
        ''' outstanding calls.
        ''' </summary>
        Public Function BeginCustomerCurrentVersionsWidgets(ByVal GUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerCurrentVersionsWidgets", New Object() {GUID}, callback, asyncState)
        End Function
        
        Public Function EndCustomerCurrentVersionsWidgets(ByVal asyncResult As System.IAsyncResult) As CustomerCurrentVersionsDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomerCurrentVersionsDS)
        End Function
        
        Public Overloads Sub CustomerCurrentVersionsWidgetsAsync(ByVal GUID As String)
            Me.CustomerCurrentVersionsWidgetsAsync(GUID, Nothing)
        End Sub
        
        Public Overloads Sub CustomerCurrentVersionsWidgetsAsync(ByVal GUID As String, ByVal userState As Object)
            If (Me.CustomerCurrentVersionsWidgetsOperationCompleted Is Nothing) Then
                Me.CustomerCurrentVersionsWidgetsOperationCompleted = AddressOf Me.OnCustomerCurrentVersionsWidgetsOperationCompleted
            End If
            Me.InvokeAsync("CustomerCurrentVersionsWidgets", New Object() {GUID}, Me.CustomerCurrentVersionsWidgetsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerCurrentVersionsWidgetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomerCurrentVersionsWidgetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached, as the check above ensures. Handlers run
                ' on the context captured when the Async call started.
                RaiseEvent CustomerCurrentVersionsWidgetsCompleted(Me, New CustomerCurrentVersionsWidgetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a plain DataSet rather than a typed one, so callers reach tables and columns by
        ''' name, and a change in the service's schema shows up only at run time. The customer is
        ''' identified by szCustId, which is also the element name sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/MobileDeviceAppLogReport", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MobileDeviceAppLogReport(ByVal szCustId As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("MobileDeviceAppLogReport", New Object() {szCustId})
            ' The cast checks only for the DataSet type, so any table layout the service sends is
            ' accepted without validation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginMobileDeviceAppLogReport(ByVal szCustId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MobileDeviceAppLogReport", New Object() {szCustId}, callback, asyncState)
        End Function
        
        Public Function EndMobileDeviceAppLogReport(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MobileDeviceAppLogReportAsync(ByVal szCustId As String)
            Me.MobileDeviceAppLogReportAsync(szCustId, Nothing)
        End Sub
        
        Public Overloads Sub MobileDeviceAppLogReportAsync(ByVal szCustId As String, ByVal userState As Object)
            If (Me.MobileDeviceAppLogReportOperationCompleted Is Nothing) Then
                Me.MobileDeviceAppLogReportOperationCompleted = AddressOf Me.OnMobileDeviceAppLogReportOperationCompleted
            End If
            Me.InvokeAsync("MobileDeviceAppLogReport", New Object() {szCustId}, Me.MobileDeviceAppLogReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnMobileDeviceAppLogReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.MobileDeviceAppLogReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MobileDeviceAppLogReportCompleted(Me, New MobileDeviceAppLogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters, so the wrapped request element is empty and the whole log set
        ''' returns in a single response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/MobileDeviceAppLogsAll", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MobileDeviceAppLogsAll() As MobileDeviceAppLogDS
            ' New Object(-1) {} declares an array with upper bound -1, that is, with zero
            ' elements. This is how an operation that has no arguments is invoked.
            Dim results() As Object = Me.Invoke("MobileDeviceAppLogsAll", New Object(-1) {})
            Return CType(results(0),MobileDeviceAppLogDS)
        End Function
        
        Public Function BeginMobileDeviceAppLogsAll(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MobileDeviceAppLogsAll", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndMobileDeviceAppLogsAll(ByVal asyncResult As System.IAsyncResult) As MobileDeviceAppLogDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),MobileDeviceAppLogDS)
        End Function
        
        Public Overloads Sub MobileDeviceAppLogsAllAsync()
            Me.MobileDeviceAppLogsAllAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' With no operation arguments, the single parameter of this overload is the state object
        ''' and not a value sent to the service.
        ''' </summary>
        Public Overloads Sub MobileDeviceAppLogsAllAsync(ByVal userState As Object)
            If (Me.MobileDeviceAppLogsAllOperationCompleted Is Nothing) Then
                Me.MobileDeviceAppLogsAllOperationCompleted = AddressOf Me.OnMobileDeviceAppLogsAllOperationCompleted
            End If
            ' The same zero-length argument array is used here as in the blocking and Begin
            ' variants, so all three send the same empty request.
            Me.InvokeAsync("MobileDeviceAppLogsAll", New Object(-1) {}, Me.MobileDeviceAppLogsAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnMobileDeviceAppLogsAllOperationCompleted(ByVal arg As Object)
            If (Not (Me.MobileDeviceAppLogsAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MobileDeviceAppLogsAllCompleted(Me, New MobileDeviceAppLogsAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one szCustId element and returns a MobileDeviceAppLogDS, the same typed data set
        ''' as the parameterless query, with the choice of rows left to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/MobileDeviceAppLogsByCustomerId", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MobileDeviceAppLogsByCustomerId(ByVal szCustId As String) As MobileDeviceAppLogDS
            Dim results() As Object = Me.Invoke("MobileDeviceAppLogsByCustomerId", New Object() {szCustId})
            Return CType(results(0),MobileDeviceAppLogDS)
        End Function
        
        Public Function BeginMobileDeviceAppLogsByCustomerId(ByVal szCustId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MobileDeviceAppLogsByCustomerId", New Object() {szCustId}, callback, asyncState)
        End Function
        
        Public Function EndMobileDeviceAppLogsByCustomerId(ByVal asyncResult As System.IAsyncResult) As MobileDeviceAppLogDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),MobileDeviceAppLogDS)
        End Function
        
        Public Overloads Sub MobileDeviceAppLogsByCustomerIdAsync(ByVal szCustId As String)
            Me.MobileDeviceAppLogsByCustomerIdAsync(szCustId, Nothing)
        End Sub
        
        Public Overloads Sub MobileDeviceAppLogsByCustomerIdAsync(ByVal szCustId As String, ByVal userState As Object)
            If (Me.MobileDeviceAppLogsByCustomerIdOperationCompleted Is Nothing) Then
                Me.MobileDeviceAppLogsByCustomerIdOperationCompleted = AddressOf Me.OnMobileDeviceAppLogsByCustomerIdOperationCompleted
            End If
            ' The customer id is the only argument. The userState is kept locally by the base and
            ' is never sent to the service.
            Me.InvokeAsync("MobileDeviceAppLogsByCustomerId", New Object() {szCustId}, Me.MobileDeviceAppLogsByCustomerIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnMobileDeviceAppLogsByCustomerIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.MobileDeviceAppLogsByCustomerIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MobileDeviceAppLogsByCustomerIdCompleted(Me, New MobileDeviceAppLogsByCustomerIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub with no return value: the response carries no value, and the method reports only
        ''' completion or failure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/MobileDeviceLogAppStart", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MobileDeviceLogAppStart(ByVal szPhoneId As String, ByVal szCustId As String, ByVal szApplication As String)
            ' The results array from Invoke is discarded. A fault still raises SoapException here,
            ' so a caller learns of failure only through an exception.
            Me.Invoke("MobileDeviceLogAppStart", New Object() {szPhoneId, szCustId, szApplication})
        End Sub
        
        Public Function BeginMobileDeviceLogAppStart(ByVal szPhoneId As String, ByVal szCustId As String, ByVal szApplication As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MobileDeviceLogAppStart", New Object() {szPhoneId, szCustId, szApplication}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke is still needed to finish the exchange and to surface any error, even though
        ''' there is no value to return.
        ''' </summary>
        Public Sub EndMobileDeviceLogAppStart(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub
        
        Public Overloads Sub MobileDeviceLogAppStartAsync(ByVal szPhoneId As String, ByVal szCustId As String, ByVal szApplication As String)
            Me.MobileDeviceLogAppStartAsync(szPhoneId, szCustId, szApplication, Nothing)
        End Sub
        
        Public Overloads Sub MobileDeviceLogAppStartAsync(ByVal szPhoneId As String, ByVal szCustId As String, ByVal szApplication As String, ByVal userState As Object)
            If (Me.MobileDeviceLogAppStartOperationCompleted Is Nothing) Then
                Me.MobileDeviceLogAppStartOperationCompleted = AddressOf Me.OnMobileDeviceLogAppStartOperationCompleted
            End If
            ' The three arguments must stay in the order szPhoneId, szCustId, szApplication to
            ' match the parameters of the blocking method.
            Me.InvokeAsync("MobileDeviceLogAppStart", New Object() {szPhoneId, szCustId, szApplication}, Me.MobileDeviceLogAppStartOperationCompleted, userState)
        End Sub
        
        Private Sub OnMobileDeviceLogAppStartOperationCompleted(ByVal arg As Object)
            If (Not (Me.MobileDeviceLogAppStartCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because there is no result, the plain AsyncCompletedEventArgs is used. It
                ' carries only Error, Cancelled and UserState, and invokeArgs.Results is not
                ' passed on.
                RaiseEvent MobileDeviceLogAppStartCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single string rather than a data set; its content and format are defined by
        ''' the service. The parameter is named Id, and that name is also the XML element sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/GetCustomerMobileServerSettings", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerMobileServerSettings(ByVal Id As String) As String
            Dim results() As Object = Me.Invoke("GetCustomerMobileServerSettings", New Object() {Id})
            ' A nil string in the response comes back as Nothing, so callers should test for it
            ' before using the value.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetCustomerMobileServerSettings(ByVal Id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustomerMobileServerSettings", New Object() {Id}, callback, asyncState)
        End Function
        
        Public Function EndGetCustomerMobileServerSettings(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCustomerMobileServerSettingsAsync(ByVal Id As String)
            Me.GetCustomerMobileServerSettingsAsync(Id, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerMobileServerSettingsAsync(ByVal Id As String, ByVal userState As Object)
            If (Me.GetCustomerMobileServerSettingsOperationCompleted Is Nothing) Then
                Me.GetCustomerMobileServerSettingsOperationCompleted = AddressOf Me.OnGetCustomerMobileServerSettingsOperationCompleted
            End If
            Me.InvokeAsync("GetCustomerMobileServerSettings", New Object() {Id}, Me.GetCustomerMobileServerSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerMobileServerSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerMobileServerSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the string result. Handlers should check Error before
                ' reading it, since a failed call has no value.
                RaiseEvent GetCustomerMobileServerSettingsCompleted(Me, New GetCustomerMobileServerSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter name shortId becomes the XML element name in the wrapped request, so it
        ''' must keep this spelling for the service to bind the value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/AppDeployService/AppDeployWS/GetCustomerByShortId", RequestNamespace:="http://webservices.example/AppDeployService/AppDeployWS", ResponseNamespace:="http://webservices.example/AppDeployService/AppDeployWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerByShortId(ByVal shortId As String) As CustomersDS
            Dim results() As Object = Me.Invoke("GetCustomerByShortId", New Object() {shortId})
            ' The result is cast to the typed CustomersDS. A response of another type throws
            ' InvalidCastException instead of returning partial data.
            Return CType(results(0),CustomersDS)
        End Function
        
        Public Function BeginGetCustomerByShortId(ByVal shortId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustomerByShortId", New Object() {shortId}, callback, asyncState)
        End Function
        
        Public Function EndGetCustomerByShortId(ByVal asyncResult As System.IAsyncResult) As CustomersDS
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),CustomersDS)
        End Function
        
        Public Overloads Sub GetCustomerByShortIdAsync(ByVal shortId As String)
            Me.GetCustomerByShortIdAsync(shortId, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerByShortIdAsync(ByVal shortId As String, ByVal userState As Object)
            If (Me.GetCustomerByShortIdOperationCompleted Is Nothing) Then
                Me.GetCustomerByShortIdOperationCompleted = AddressOf Me.OnGetCustomerByShortIdOperationCompleted
            End If
            ' The shortId value and the userState travel separately: only shortId goes into the
            ' request, and userState returns in the Completed event.
            Me.InvokeAsync("GetCustomerByShortId", New Object() {shortId}, Me.GetCustomerByShortIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerByShortIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCustomerByShortIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetCustomerByShortIdCompleted with the typed arguments, which completes
                ' the same pattern followed by every operation above.
                RaiseEvent GetCustomerByShortIdCompleted(Me, New GetCustomerByShortIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
