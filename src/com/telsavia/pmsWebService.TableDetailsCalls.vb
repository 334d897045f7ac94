' Calls a remote SOAP service through the SoapHttpClientProtocol base class. Each remote operation
' comes in three forms: a blocking function, an asynchronous start method with a shorter overload
' that passes no user state, and a private completion handler that turns the base class's generic
' result into a typed Completed event. Every blocking function passes its operation name and an
' argument array to Invoke and casts the first result to String. The async path passes the same
' name and arguments to InvokeAsync, together with a callback delegate cached in a per-operation
' field on first use. Most operations take licno and tablename; mpGetAdminAppPermission takes only
' licno, and mpUploadOrderToXML takes licno plus two order strings.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the mpReturnTableDetails call without blocking. The request runs in the
        ''' background and the outcome arrives later through mpReturnTableDetailsCompleted.
        ''' userState is handed back unchanged in the event args, so a caller with several calls in
        ''' flight can tell which one finished. The base class's CancelAsync takes this same object
        ''' to cancel that particular call.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call. The cached instance
            ' is then reused on every later call, so repeated calls share one delegate instead of
            ' allocating a new one each time.
            If (Me.mpReturnTableDetailsOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsOperationCompleted = AddressOf Me.OnmpReturnTableDetailsOperationCompleted
            End If
            ' The base class finds the request layout by matching this name string against a
            ' method of this client class that carries the SOAP method attribute, so the string
            ' must match that method name exactly. The argument array must list values in that
            ' method's parameter order.
            Me.InvokeAsync("mpReturnTableDetails", New Object() {licno, tablename}, Me.mpReturnTableDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the background request finishes, on the synchronization context captured when
        ''' InvokeAsync was called (for a UI application, its UI thread). It repackages the base
        ''' class's generic completion data into this operation's own event.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsOperationCompleted(ByVal arg As Object)
            ' mpReturnTableDetailsCompletedEvent is the hidden field Visual Basic generates for
            ' the event, and it is Nothing while no handler is attached. In that case the result,
            ' including any error, is discarded without notice. The check happens at completion
            ' time, so a handler attached after the call started but before it finished still
            ' receives the event.
            If (Not (Me.mpReturnTableDetailsCompletedEvent) Is Nothing) Then
                ' arg is typed Object only because the callback has the SendOrPostCallback shape.
                ' The base class supplies an InvokeCompletedEventArgs carrying the results array,
                ' the error, the cancellation flag and the caller's user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array that Invoke returns for a blocking call. A
                ' failed or cancelled call still raises the event, with Error or Cancelled set
                ' instead of a usable result, so handlers need to check those before reading the
                ' result.
                RaiseEvent mpReturnTableDetailsCompleted(Me, New mpReturnTableDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the wire format: the SOAPAction header value, the XML namespace of
        ''' the request and response wrappers, and document/literal wrapped style. In that style the
        ''' request body is one element named after the operation, with one child element per
        ''' parameter, named after the parameter. Renaming licno or tablename therefore changes the
        ''' element names the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsMoney", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsMoney(ByVal licno As String, ByVal tablename As String) As String
            ' Invoke serializes the arguments, posts the request and blocks until the response has
            ' been read. A SOAP fault returned by the service surfaces as a SoapException and a
            ' transport failure as a WebException; neither is caught here, so both reach the
            ' caller.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsMoney", New Object() {licno, tablename})
            ' The operation's return value sits at index 0 of the results array. If the response
            ' carries no value there, results(0) is Nothing and CType passes it through as a
            ' Nothing string, not an empty one, so callers should test for Nothing before using
            ' string members.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsMoneyAsync(ByVal licno As String, ByVal tablename As String)
            ' Convenience overload for callers that do not need to track the call. Completion is
            ' still reported through mpReturnTableDetailsMoneyCompleted, but with UserState
            ' Nothing, so handlers cannot tell overlapping Money calls apart.
            Me.mpReturnTableDetailsMoneyAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsMoneyAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            ' Same lazy caching as the other starters: the field stays Nothing until the first
            ' Money async call and is then reused for all later ones.
            If (Me.mpReturnTableDetailsMoneyOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsMoneyOperationCompleted = AddressOf Me.OnmpReturnTableDetailsMoneyOperationCompleted
            End If
            ' The name string here, the attribute's action name and the name of the
            ' mpReturnTableDetailsMoney function all follow one naming pattern. Renaming the
            ' function without changing this string breaks the base class's method lookup at call
            ' time, not at compile time.
            Me.InvokeAsync("mpReturnTableDetailsMoney", New Object() {licno, tablename}, Me.mpReturnTableDetailsMoneyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own completion handler and delegate field. A Money completion
        ''' therefore raises only mpReturnTableDetailsMoneyCompleted, even if calls to other
        ''' operations are in flight on the same client instance.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsMoneyOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsMoneyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are built from the same four values in the same order as for
                ' every other operation. If a constructor parameter order changes, every one of
                ' these RaiseEvent lines has to change with it.
                RaiseEvent mpReturnTableDetailsMoneyCompleted(Me, New mpReturnTableDetailsMoneyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The last segment of the SOAPAction value repeats the operation name, as for every
        ''' operation in this class. Keep that pattern when adding operations, since the action sent
        ''' is taken directly from this attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsPurchase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsPurchase(ByVal licno As String, ByVal tablename As String) As String
            ' The argument array is rebuilt on each call from the two strings passed in. Nothing
            ' is checked locally, so Nothing or empty values go to the service as they are.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsPurchase", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsPurchaseAsync(ByVal licno As String, ByVal tablename As String)
            ' Delegates to the three-argument overload with Nothing as the user state.
            Me.mpReturnTableDetailsPurchaseAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsPurchaseAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsPurchaseOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsPurchaseOperationCompleted = AddressOf Me.OnmpReturnTableDetailsPurchaseOperationCompleted
            End If
            ' Queues the Purchase request and returns immediately. Any exception from the remote
            ' call is delivered later in the event args instead of being thrown here.
            Me.InvokeAsync("mpReturnTableDetailsPurchase", New Object() {licno, tablename}, Me.mpReturnTableDetailsPurchaseOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsPurchaseOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsPurchaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context, so a UI handler can update controls directly
                ' without marshalling.
                RaiseEvent mpReturnTableDetailsPurchaseCompleted(Me, New mpReturnTableDetailsPurchaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-string request layout as the other table-detail operations. Only the operation
        ''' name and the SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsTransferin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsTransferin(ByVal licno As String, ByVal tablename As String) As String
            ' Blocks the calling thread for the full round trip. On a UI thread, calling the async
            ' starter below avoids freezing the interface while the service responds.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsTransferin", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsTransferinAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsTransferinAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsTransferinAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsTransferinOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsTransferinOperationCompleted = AddressOf Me.OnmpReturnTableDetailsTransferinOperationCompleted
            End If
            ' The arguments go in the declared order, licno and then tablename, matching the child
            ' element order of the wrapped request.
            Me.InvokeAsync("mpReturnTableDetailsTransferin", New Object() {licno, tablename}, Me.mpReturnTableDetailsTransferinOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsTransferinOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsTransferinCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Fires only when a handler is attached. Otherwise a completed or failed
                ' Transferin call leaves no trace.
                RaiseEvent mpReturnTableDetailsTransferinCompleted(Me, New mpReturnTableDetailsTransferinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Action, request namespace and response namespace are all declared explicitly, so
        ''' changing the service namespace means editing this attribute on every operation, not just
        ''' one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsTransferout", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsTransferout(ByVal licno As String, ByVal tablename As String) As String
            ' Any timeout or URL set on this client instance applies to this call, because Invoke
            ' uses the instance's settings for every request.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsTransferout", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsTransferoutAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsTransferoutAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsTransferoutAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsTransferoutOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsTransferoutOperationCompleted = AddressOf Me.OnmpReturnTableDetailsTransferoutOperationCompleted
            End If
            ' The cached delegate points at this instance's handler, so events are raised on the
            ' same client object that started the call.
            Me.InvokeAsync("mpReturnTableDetailsTransferout", New Object() {licno, tablename}, Me.mpReturnTableDetailsTransferoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsTransferoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsTransferoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsTransferoutCompleted(Me, New mpReturnTableDetailsTransferoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another two-string operation with the same wrapped literal layout, returning a single
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsJournal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsJournal(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsJournal", New Object() {licno, tablename})
            ' Index 0 is the only slot read. Any further values in the results array are ignored
            ' here.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsJournalAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsJournalAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsJournalAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsJournalOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsJournalOperationCompleted = AddressOf Me.OnmpReturnTableDetailsJournalOperationCompleted
            End If
            ' If this is called again before an earlier Journal call completes, both completions
            ' come back through the same event. The userState passed here is what tells them
            ' apart.
            Me.InvokeAsync("mpReturnTableDetailsJournal", New Object() {licno, tablename}, Me.mpReturnTableDetailsJournalOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsJournalOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsJournalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsJournalCompleted(Me, New mpReturnTableDetailsJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction for the Voucher operation. It has to change together with the function
        ''' name and the name strings in the methods below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsVoucher", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsVoucher(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsVoucher", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsVoucherAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsVoucherAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsVoucherAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsVoucherOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsVoucherOperationCompleted = AddressOf Me.OnmpReturnTableDetailsVoucherOperationCompleted
            End If
            ' Arguments are boxed into an Object array, the form the base class expects for any
            ' operation.
            Me.InvokeAsync("mpReturnTableDetailsVoucher", New Object() {licno, tablename}, Me.mpReturnTableDetailsVoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsVoucherCompleted(Me, New mpReturnTableDetailsVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Credit operation with the same licno and tablename inputs and a string result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsCredit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsCredit(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsCredit", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsCreditAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsCreditAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsCreditAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsCreditOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsCreditOperationCompleted = AddressOf Me.OnmpReturnTableDetailsCreditOperationCompleted
            End If
            ' Like the other starters, this returns before any network work completes, so the
            ' caller must not assume the result is ready.
            Me.InvokeAsync("mpReturnTableDetailsCredit", New Object() {licno, tablename}, Me.mpReturnTableDetailsCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsCreditCompleted(Me, New mpReturnTableDetailsCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Debit operation, declared in the same document/literal wrapped style.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsDebit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsDebit(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsDebit", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsDebitAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsDebitAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsDebitAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsDebitOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsDebitOperationCompleted = AddressOf Me.OnmpReturnTableDetailsDebitOperationCompleted
            End If
            ' Routed through its own delegate field, so Debit completions are kept apart from
            ' Credit completions even when both are pending.
            Me.InvokeAsync("mpReturnTableDetailsDebit", New Object() {licno, tablename}, Me.mpReturnTableDetailsDebitOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsDebitOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsDebitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsDebitCompleted(Me, New mpReturnTableDetailsDebitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Stock operation; the response string is returned as received, without parsing on the
        ''' client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsStock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsStock(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsStock", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsStockAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsStockAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsStockAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsStockOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsStockOperationCompleted = AddressOf Me.OnmpReturnTableDetailsStockOperationCompleted
            End If
            ' The same tablename argument shape as the other table-detail operations, sent in
            ' parameter order.
            Me.InvokeAsync("mpReturnTableDetailsStock", New Object() {licno, tablename}, Me.mpReturnTableDetailsStockOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsStockOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsStockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsStockCompleted(Me, New mpReturnTableDetailsStockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Party operation with the same two-string request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsParty", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsParty(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsParty", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsPartyAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsPartyAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsPartyAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsPartyOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsPartyOperationCompleted = AddressOf Me.OnmpReturnTableDetailsPartyOperationCompleted
            End If
            ' Queues the Party request with the cached completion delegate.
            Me.InvokeAsync("mpReturnTableDetailsParty", New Object() {licno, tablename}, Me.mpReturnTableDetailsPartyOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsPartyOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsPartyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsPartyCompleted(Me, New mpReturnTableDetailsPartyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Product operation; serialization follows the same wrapped literal rules as every
        ''' operation in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsProduct", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsProduct(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsProduct", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsProductAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsProductAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsProductAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsProductOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsProductOperationCompleted = AddressOf Me.OnmpReturnTableDetailsProductOperationCompleted
            End If
            ' The result is reported through mpReturnTableDetailsProductCompleted once the
            ' response arrives or the call fails.
            Me.InvokeAsync("mpReturnTableDetailsProduct", New Object() {licno, tablename}, Me.mpReturnTableDetailsProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsProductCompleted(Me, New mpReturnTableDetailsProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operator operation with the same licno and tablename inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsOperator", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsOperator(ByVal licno As String, ByVal tablename As String) As String
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsOperator", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsOperatorAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsOperatorAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsOperatorAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsOperatorOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsOperatorOperationCompleted = AddressOf Me.OnmpReturnTableDetailsOperatorOperationCompleted
            End If
            ' Queues the Operator request; completion is routed through
            ' OnmpReturnTableDetailsOperatorOperationCompleted.
            Me.InvokeAsync("mpReturnTableDetailsOperator", New Object() {licno, tablename}, Me.mpReturnTableDetailsOperatorOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsOperatorOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsOperatorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsOperatorCompleted(Me, New mpReturnTableDetailsOperatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same licno and tablename inputs as the table-detail operations, but is a
        ''' separate remote operation with its own action and result string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpMoveFileToProcessAfterDownload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpMoveFileToProcessAfterDownload(ByVal licno As String, ByVal tablename As String) As String
            ' Blocks until the service replies, like every blocking function here. Its string
            ' result is whatever the service sends back, with no client-side interpretation.
            Dim results() As Object = Me.Invoke("mpMoveFileToProcessAfterDownload", New Object() {licno, tablename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpMoveFileToProcessAfterDownloadAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpMoveFileToProcessAfterDownloadAsync(licno, tablename, Nothing)
        End Sub
        
        Public Overloads Sub mpMoveFileToProcessAfterDownloadAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            If (Me.mpMoveFileToProcessAfterDownloadOperationCompleted Is Nothing) Then
                Me.mpMoveFileToProcessAfterDownloadOperationCompleted = AddressOf Me.OnmpMoveFileToProcessAfterDownloadOperationCompleted
            End If
            ' The name string must match mpMoveFileToProcessAfterDownload exactly for the base
            ' class to find the request layout.
            Me.InvokeAsync("mpMoveFileToProcessAfterDownload", New Object() {licno, tablename}, Me.mpMoveFileToProcessAfterDownloadOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpMoveFileToProcessAfterDownloadOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpMoveFileToProcessAfterDownloadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpMoveFileToProcessAfterDownloadCompleted(Me, New mpMoveFileToProcessAfterDownloadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation in this class that takes a single argument, so its wrapped request
        ''' holds one child element, licno.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpGetAdminAppPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpGetAdminAppPermission(ByVal licno As String) As String
            ' The argument array has one element to match the single parameter. Adding a value
            ' here without a matching parameter would no longer fit the request layout the base
            ' class builds from the method's parameters.
            Dim results() As Object = Me.Invoke("mpGetAdminAppPermission", New Object() {licno})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpGetAdminAppPermissionAsync(ByVal licno As String)
            ' Passes Nothing as the user state, so overlapping permission calls cannot be told
            ' apart in the completion event.
            Me.mpGetAdminAppPermissionAsync(licno, Nothing)
        End Sub
        
        Public Overloads Sub mpGetAdminAppPermissionAsync(ByVal licno As String, ByVal userState As Object)
            If (Me.mpGetAdminAppPermissionOperationCompleted Is Nothing) Then
                Me.mpGetAdminAppPermissionOperationCompleted = AddressOf Me.OnmpGetAdminAppPermissionOperationCompleted
            End If
            ' Queues the permission request with the single licno argument and the cached
            ' delegate.
            Me.InvokeAsync("mpGetAdminAppPermission", New Object() {licno}, Me.mpGetAdminAppPermissionOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpGetAdminAppPermissionOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpGetAdminAppPermissionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpGetAdminAppPermissionCompleted(Me, New mpGetAdminAppPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes three strings, each serialized as its own child element named after its parameter.
        ''' orddetail and orddetail_ are two distinct elements, and renaming either parameter
        ''' changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadOrderToXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUploadOrderToXML(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String) As String
            ' Array order must be licno, orddetail, orddetail_. Swapping the two order strings
            ' would still compile but would send each value under the other element.
            Dim results() As Object = Me.Invoke("mpUploadOrderToXML", New Object() {licno, orddetail, orddetail_})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpUploadOrderToXMLAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String)
            ' Short overload that forwards all three strings with no user state.
            Me.mpUploadOrderToXMLAsync(licno, orddetail, orddetail_, Nothing)
        End Sub
        
        Public Overloads Sub mpUploadOrderToXMLAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal userState As Object)
            ' The completion delegate for uploads is cached on first use, like those of every
            ' other operation.
            If (Me.mpUploadOrderToXMLOperationCompleted Is Nothing) Then
                Me.mpUploadOrderToXMLOperationCompleted = AddressOf Me.OnmpUploadOrderToXMLOperationCompleted
            End If
            ' Queues the upload with the three strings in parameter order; the outcome is
            ' delivered through the cached mpUploadOrderToXMLOperationCompleted delegate.
            Me.InvokeAsync("mpUploadOrderToXML", New Object() {licno, orddetail, orddetail_}, Me.mpUploadOrderToXMLOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
