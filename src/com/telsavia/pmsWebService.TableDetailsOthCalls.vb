' Client-side SOAP calls to six remote web-service operations, each offered as a blocking function
' and as a pair of event-based asynchronous overloads. A blocking function passes its arguments,
' in signature order, to the base protocol's Invoke under the operation name and returns the first
' result as a String. An async overload creates and caches a completion callback in a private
' field on first use, then hands it with the caller's userState to InvokeAsync. When the response
' arrives, the matching On...Completed handler wraps the outcome in typed event arguments and
' raises the completion event only when a handler is attached. Handlers therefore have to be
' attached before the async call finishes.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion callback for the sales-operator call; it stays Nothing until the first
        ''' async request, then is reused for every later one.
        ''' </summary>
        Private mpReturnTableDetailsSalesOperatorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for the download-move call, filled lazily by its async overload.
        ''' </summary>
        Private mpMoveFileToProcessAfterDlndOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for the Ordapp download-move call, filled lazily by its async overload.
        ''' </summary>
        Private mpMoveFileToProcessAfterDlndOrdappOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for the company-details call, filled lazily by its async overload.
        ''' </summary>
        Private mpReturnCompanyDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for the StockOth call, filled lazily by its async overload.
        ''' </summary>
        Private mpReturnTableDetailsStockOthOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for the ProductOth call, filled lazily by its async overload.
        ''' </summary>
        Private mpReturnTableDetailsProductOthOperationCompleted As System.Threading.SendOrPostCallback
        
        Public Event mpReturnTableDetailsDebitCompleted As mpReturnTableDetailsDebitCompletedEventHandler
        
        Public Event mpReturnTableDetailsStockCompleted As mpReturnTableDetailsStockCompletedEventHandler
        
        Public Event mpReturnTableDetailsPartyCompleted As mpReturnTableDetailsPartyCompletedEventHandler
        
        Public Event mpReturnTableDetailsProductCompleted As mpReturnTableDetailsProductCompletedEventHandler
        
        Public Event mpReturnTableDetailsOperatorCompleted As mpReturnTableDetailsOperatorCompletedEventHandler
        
        Public Event mpMoveFileToProcessAfterDownloadCompleted As mpMoveFileToProcessAfterDownloadCompletedEventHandler
        
        Public Event mpGetAdminAppPermissionCompleted As mpGetAdminAppPermissionCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named after the operation
        ''' with one child per parameter, and the first argument becomes the SOAPAction header;
        ''' renaming a parameter renames the XML element the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsSalesOperator", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsSalesOperator(ByVal licno As String, ByVal tablename As String, ByVal filename As String) As String
            ' Invoke looks this method up by the name string to read its SOAP attribute and
            ' parameters, so the string must equal the function name and the array must follow the
            ' signature order; it blocks until the reply arrives and surfaces a SOAP fault as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsSalesOperator", New Object() {licno, tablename, filename})
            ' Index 0 holds the unwrapped return value; CType gives Nothing when the server sent a
            ' nil element.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsSalesOperatorAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String)
            ' Passes Nothing as userState, so this particular call cannot later be picked out by
            ' CancelAsync.
            Me.mpReturnTableDetailsSalesOperatorAsync(licno, tablename, filename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsSalesOperatorAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal userState As Object)
            ' The delegate is built only once, so all pending sales-operator calls share one
            ' callback instance.
            If (Me.mpReturnTableDetailsSalesOperatorOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsSalesOperatorOperationCompleted = AddressOf Me.OnmpReturnTableDetailsSalesOperatorOperationCompleted
            End If
            ' Returns at once; InvokeAsync captures the current synchronization context, so the
            ' callback later runs there, for example on the UI thread of a forms application.
            Me.InvokeAsync("mpReturnTableDetailsSalesOperator", New Object() {licno, tablename, filename}, Me.mpReturnTableDetailsSalesOperatorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs produced by InvokeAsync; the subscriber test avoids
        ''' building event arguments when nobody listens.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsSalesOperatorOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsSalesOperatorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a handler
                ' must check Error and Cancelled before using the result.
                RaiseEvent mpReturnTableDetailsSalesOperatorCompleted(Me, New mpReturnTableDetailsSalesOperatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding; fxfilename is serialized as an integer element rather than
        ''' text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpMoveFileToProcessAfterDlnd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpMoveFileToProcessAfterDlnd(ByVal licno As String, ByVal filename As String, ByVal fxfilename As Integer) As String
            ' Argument order licno, filename, fxfilename must match the signature because Invoke
            ' maps the array by position.
            Dim results() As Object = Me.Invoke("mpMoveFileToProcessAfterDlnd", New Object() {licno, filename, fxfilename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpMoveFileToProcessAfterDlndAsync(ByVal licno As String, ByVal filename As String, ByVal fxfilename As Integer)
            ' Nothing as userState leaves this call without a key for CancelAsync.
            Me.mpMoveFileToProcessAfterDlndAsync(licno, filename, fxfilename, Nothing)
        End Sub
        
        Public Overloads Sub mpMoveFileToProcessAfterDlndAsync(ByVal licno As String, ByVal filename As String, ByVal fxfilename As Integer, ByVal userState As Object)
            ' Lazily binds the shared callback the first time any async move is started.
            If (Me.mpMoveFileToProcessAfterDlndOperationCompleted Is Nothing) Then
                Me.mpMoveFileToProcessAfterDlndOperationCompleted = AddressOf Me.OnmpMoveFileToProcessAfterDlndOperationCompleted
            End If
            ' The callback is posted back through the captured context when the reply or an error
            ' arrives.
            Me.InvokeAsync("mpMoveFileToProcessAfterDlnd", New Object() {licno, filename, fxfilename}, Me.mpMoveFileToProcessAfterDlndOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpMoveFileToProcessAfterDlndOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the event when no handler is attached, so a result arriving with
            ' no subscriber is simply dropped.
            If (Not (Me.mpMoveFileToProcessAfterDlndCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and cancellation details travel inside the event arguments instead of
                ' being thrown here.
                RaiseEvent mpMoveFileToProcessAfterDlndCompleted(Me, New mpMoveFileToProcessAfterDlndCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Separate SOAPAction from the plain move call, though the parameter list is identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpMoveFileToProcessAfterDlndOrdapp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpMoveFileToProcessAfterDlndOrdapp(ByVal licno As String, ByVal filename As String, ByVal fxfilename As Integer) As String
            ' Same three positional arguments as the plain move call; only the operation name sent
            ' to the server differs.
            Dim results() As Object = Me.Invoke("mpMoveFileToProcessAfterDlndOrdapp", New Object() {licno, filename, fxfilename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpMoveFileToProcessAfterDlndOrdappAsync(ByVal licno As String, ByVal filename As String, ByVal fxfilename As Integer)
            ' Delegates with Nothing as userState.
            Me.mpMoveFileToProcessAfterDlndOrdappAsync(licno, filename, fxfilename, Nothing)
        End Sub
        
        Public Overloads Sub mpMoveFileToProcessAfterDlndOrdappAsync(ByVal licno As String, ByVal filename As String, ByVal fxfilename As Integer, ByVal userState As Object)
            ' Its callback field is distinct from the plain move call's, so completions of the two
            ' operations never cross.
            If (Me.mpMoveFileToProcessAfterDlndOrdappOperationCompleted Is Nothing) Then
                Me.mpMoveFileToProcessAfterDlndOrdappOperationCompleted = AddressOf Me.OnmpMoveFileToProcessAfterDlndOrdappOperationCompleted
            End If
            ' Each completion is routed to its own On...Completed handler through the cached
            ' delegate.
            Me.InvokeAsync("mpMoveFileToProcessAfterDlndOrdapp", New Object() {licno, filename, fxfilename}, Me.mpMoveFileToProcessAfterDlndOrdappOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpMoveFileToProcessAfterDlndOrdappOperationCompleted(ByVal arg As Object)
            ' Raises nothing if no handler is subscribed.
            If (Not (Me.mpMoveFileToProcessAfterDlndOrdappCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpMoveFileToProcessAfterDlndOrdappCompleted(Me, New mpMoveFileToProcessAfterDlndOrdappCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped binding with a single child element for licno.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnCompanyDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnCompanyDetails(ByVal licno As String) As String
            ' A one-element array because the operation takes only licno.
            Dim results() As Object = Me.Invoke("mpReturnCompanyDetails", New Object() {licno})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnCompanyDetailsAsync(ByVal licno As String)
            ' Delegates with Nothing as userState.
            Me.mpReturnCompanyDetailsAsync(licno, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnCompanyDetailsAsync(ByVal licno As String, ByVal userState As Object)
            ' Caches the callback on first async use.
            If (Me.mpReturnCompanyDetailsOperationCompleted Is Nothing) Then
                Me.mpReturnCompanyDetailsOperationCompleted = AddressOf Me.OnmpReturnCompanyDetailsOperationCompleted
            End If
            ' Returns immediately; the result arrives through the company-details completion
            ' event.
            Me.InvokeAsync("mpReturnCompanyDetails", New Object() {licno}, Me.mpReturnCompanyDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnCompanyDetailsOperationCompleted(ByVal arg As Object)
            ' The subscriber check lets the reply be ignored safely when nothing is attached.
            If (Not (Me.mpReturnCompanyDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result stays inside Results; the typed event arguments expose it to
                ' handlers.
                RaiseEvent mpReturnCompanyDetailsCompleted(Me, New mpReturnCompanyDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' stind travels as an integer element next to licno and tablename.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsStockOth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsStockOth(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer) As String
            ' Positional order licno, tablename, stind must match the signature.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsStockOth", New Object() {licno, tablename, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsStockOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer)
            ' Delegates with Nothing as userState.
            Me.mpReturnTableDetailsStockOthAsync(licno, tablename, stind, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsStockOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer, ByVal userState As Object)
            ' Caches the StockOth callback on first async use.
            If (Me.mpReturnTableDetailsStockOthOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsStockOthOperationCompleted = AddressOf Me.OnmpReturnTableDetailsStockOthOperationCompleted
            End If
            ' Non-blocking; the outcome is delivered through the StockOth completion event.
            Me.InvokeAsync("mpReturnTableDetailsStockOth", New Object() {licno, tablename, stind}, Me.mpReturnTableDetailsStockOthOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsStockOthOperationCompleted(ByVal arg As Object)
            ' Event arguments are built only when a handler exists.
            If (Not (Me.mpReturnTableDetailsStockOthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged for the handler to
                ' inspect.
                RaiseEvent mpReturnTableDetailsStockOthCompleted(Me, New mpReturnTableDetailsStockOthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the StockOth operation, with a different SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsProductOth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsProductOth(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer) As String
            ' Positional order licno, tablename, stind, as in the StockOth call.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsProductOth", New Object() {licno, tablename, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsProductOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer)
            ' Delegates with Nothing as userState.
            Me.mpReturnTableDetailsProductOthAsync(licno, tablename, stind, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsProductOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer, ByVal userState As Object)
            ' Caches the ProductOth callback on first async use.
            If (Me.mpReturnTableDetailsProductOthOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsProductOthOperationCompleted = AddressOf Me.OnmpReturnTableDetailsProductOthOperationCompleted
            End If
            ' Non-blocking; completion is reported through the ProductOth event.
            Me.InvokeAsync("mpReturnTableDetailsProductOth", New Object() {licno, tablename, stind}, Me.mpReturnTableDetailsProductOthOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsProductOthOperationCompleted(ByVal arg As Object)
            ' No handler means no event arguments are created and the reply is discarded.
            If (Not (Me.mpReturnTableDetailsProductOthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error before reading the returned string from these
                ' arguments.
                RaiseEvent mpReturnTableDetailsProductOthCompleted(Me, New mpReturnTableDetailsProductOthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
