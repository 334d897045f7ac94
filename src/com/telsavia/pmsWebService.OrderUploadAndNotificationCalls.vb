' Exposes remote SOAP operations as ordinary methods on the pmsWebService client, each in three
' forms: a blocking function, a pair of Async subs, and a private completion handler. The blocking
' form passes its arguments, in declared order, to Invoke. Invoke sends a document-literal wrapped
' request and returns the response values with the operation's result at index 0, cast here to
' String or DataTable. The Async form lazily caches a callback delegate in a per-operation field
' and hands it to InvokeAsync with the caller's userState; that callback later wraps the outcome
' in typed event args and raises the matching Completed event. Option Strict Off allows implicit
' narrowing conversions and late binding anywhere in this file, so type mistakes around these
' calls surface at run time rather than at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action URI and the two namespaces in this attribute set the SOAPAction header and
        ''' the namespace of the request and response wrapper elements, so they must match what the
        ''' service publishes. Literal use with Wrapped style means the body is one element named
        ''' after the operation, whose child elements are the parameters under their parameter
        ''' names; renaming licno, tablename or stind changes the element names the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsPartyOth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTableDetailsPartyOth(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer) As String
            ' Invoke finds this method's metadata by the name passed as a string, so the string
            ' must equal the method name exactly. The object array is matched to the parameters by
            ' position, so its order must follow the signature. A SOAP fault from the server
            ' surfaces here as a SoapException, and transport failures surface as a WebException,
            ' both thrown to the caller.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsPartyOth", New Object() {licno, tablename, stind})
            ' Index 0 of the results array holds the operation's return value. If the response
            ' carries no value, results(0) is Nothing and CType passes Nothing through instead of
            ' throwing, so callers must allow for a Nothing string as well as an empty one.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This convenience overload passes Nothing as userState, so a handler serving several
        ''' outstanding calls to this operation cannot tell their completions apart; use the
        ''' four-argument overload when calls overlap.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsPartyOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsPartyOthAsync(licno, tablename, stind, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsPartyOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer, ByVal userState As Object)
            ' The callback delegate is built only on the first asynchronous call per proxy
            ' instance and then reused, so repeated calls do not allocate a new delegate each
            ' time.
            If (Me.mpReturnTableDetailsPartyOthOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsPartyOthOperationCompleted = AddressOf Me.OnmpReturnTableDetailsPartyOthOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is delivered through the
            ' synchronization context that was current when this sub ran, so a caller on a UI
            ' thread receives the Completed event back on that thread. userState travels untouched
            ' to the event args.
            Me.InvokeAsync("mpReturnTableDetailsPartyOth", New Object() {licno, tablename, stind}, Me.mpReturnTableDetailsPartyOthOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion object from InvokeAsync and converts it into this operation's
        ''' own event args type so that subscribers get a typed result.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsPartyOthOperationCompleted(ByVal arg As Object)
            ' The Completed event's backing field is Nothing when no handler is attached. In that
            ' case no args are built, and the outcome is dropped, including any error the call
            ' produced.
            If (Not (Me.mpReturnTableDetailsPartyOthCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies an InvokeCompletedEventArgs here, so the cast from Object
                ' is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as received. Handlers should test them before
                ' using the result, because Results does not hold a valid return value after a
                ' failed or cancelled call.
                RaiseEvent mpReturnTableDetailsPartyOthCompleted(Me, New mpReturnTableDetailsPartyOthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same action namespace, binding and wrapped style as the Party variant; only the
        ''' operation name differs, and that name selects a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsGroupOth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTableDetailsGroupOth(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer) As String
            ' The arguments are the same three as in the Party call and in the same order; a
            ' different operation name is the only thing that routes the request elsewhere.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsGroupOth", New Object() {licno, tablename, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsGroupOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsGroupOthAsync(licno, tablename, stind, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the Party variant, but this operation uses its own field,
        ''' so completions of the two operations never share a handler.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsGroupOthAsync(ByVal licno As String, ByVal tablename As String, ByVal stind As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsGroupOthOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsGroupOthOperationCompleted = AddressOf Me.OnmpReturnTableDetailsGroupOthOperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsGroupOth", New Object() {licno, tablename, stind}, Me.mpReturnTableDetailsGroupOthOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsGroupOthOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, a failed Group call goes unreported.
            If (Not (Me.mpReturnTableDetailsGroupOthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsGroupOthCompleted(Me, New mpReturnTableDetailsGroupOthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The upload takes two separate string payloads besides licno, and they are sent as two
        ''' distinct elements in this order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadOrderToXMLWithBatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpUploadOrderToXMLWithBatch(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String) As String
            ' orddetail and orddetail_ are both String, so swapping them still compiles but
            ' silently exchanges the two payloads on the server.
            Dim results() As Object = Me.Invoke("mpUploadOrderToXMLWithBatch", New Object() {licno, orddetail, orddetail_})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpUploadOrderToXMLWithBatchAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String)
            Me.mpUploadOrderToXMLWithBatchAsync(licno, orddetail, orddetail_, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate is specific to this upload operation and is set at most once per
        ''' proxy instance.
        ''' </summary>
        Public Overloads Sub mpUploadOrderToXMLWithBatchAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal userState As Object)
            If (Me.mpUploadOrderToXMLWithBatchOperationCompleted Is Nothing) Then
                Me.mpUploadOrderToXMLWithBatchOperationCompleted = AddressOf Me.OnmpUploadOrderToXMLWithBatchOperationCompleted
            End If
            Me.InvokeAsync("mpUploadOrderToXMLWithBatch", New Object() {licno, orddetail, orddetail_}, Me.mpUploadOrderToXMLWithBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUploadOrderToXMLWithBatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpUploadOrderToXMLWithBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For an upload, the result string reaches handlers only through these args; a
                ' caller with no subscriber gets no confirmation from the Async form.
                RaiseEvent mpUploadOrderToXMLWithBatchCompleted(Me, New mpUploadOrderToXMLWithBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four parameters in the order licno, tablename, filename, stind; the wrapped request
        ''' element names follow these parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsFromXMlWithName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTableDetailsFromXMlWithName(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer) As String
            ' tablename comes before filename here. Compare mpReturnTableDetailsAllOth, which
            ' takes the same two strings in the opposite order.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsFromXMlWithName", New Object() {licno, tablename, filename, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsFromXMlWithNameAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsFromXMlWithNameAsync(licno, tablename, filename, stind, Nothing)
        End Sub
        
        ''' <summary>
        ''' The five-argument overload keeps the same parameter order as the blocking call and only
        ''' adds userState at the end.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsFromXMlWithNameAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsFromXMlWithNameOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsFromXMlWithNameOperationCompleted = AddressOf Me.OnmpReturnTableDetailsFromXMlWithNameOperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsFromXMlWithName", New Object() {licno, tablename, filename, stind}, Me.mpReturnTableDetailsFromXMlWithNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsFromXMlWithNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsFromXMlWithNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsFromXMlWithNameCompleted(Me, New mpReturnTableDetailsFromXMlWithNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes filename before tablename, the reverse of
        ''' mpReturnTableDetailsFromXMlWithName, and the attribute binds the element names to these
        ''' parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsAllOth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTableDetailsAllOth(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal stind As Integer) As String
            ' Both strings have the same type, so passing them in the order used by the other
            ' table calls compiles but sends a table name where a file name is expected.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsAllOth", New Object() {licno, filename, tablename, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsAllOthAsync(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsAllOthAsync(licno, filename, tablename, stind, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order of the blocking form is kept here: filename first, then tablename.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsAllOthAsync(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal stind As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsAllOthOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsAllOthOperationCompleted = AddressOf Me.OnmpReturnTableDetailsAllOthOperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsAllOth", New Object() {licno, filename, tablename, stind}, Me.mpReturnTableDetailsAllOthOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsAllOthOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsAllOthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsAllOthCompleted(Me, New mpReturnTableDetailsAllOthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single notification payload alongside licno, two elements in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpAdminNotificationToXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpAdminNotificationToXML(ByVal licno As String, ByVal notificationdetail As String) As String
            ' Each call is a separate request; nothing in the proxy queues or merges
            ' notifications, so calling it twice sends two requests.
            Dim results() As Object = Me.Invoke("mpAdminNotificationToXML", New Object() {licno, notificationdetail})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpAdminNotificationToXMLAsync(ByVal licno As String, ByVal notificationdetail As String)
            Me.mpAdminNotificationToXMLAsync(licno, notificationdetail, Nothing)
        End Sub
        
        Public Overloads Sub mpAdminNotificationToXMLAsync(ByVal licno As String, ByVal notificationdetail As String, ByVal userState As Object)
            If (Me.mpAdminNotificationToXMLOperationCompleted Is Nothing) Then
                Me.mpAdminNotificationToXMLOperationCompleted = AddressOf Me.OnmpAdminNotificationToXMLOperationCompleted
            End If
            Me.InvokeAsync("mpAdminNotificationToXML", New Object() {licno, notificationdetail}, Me.mpAdminNotificationToXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpAdminNotificationToXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpAdminNotificationToXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpAdminNotificationToXMLCompleted(Me, New mpAdminNotificationToXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The signature matches mpUploadOrderToXMLWithBatch exactly. Only the operation name and
        ''' action decide which server routine handles the same pair of order strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpOrderNotificationToXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpOrderNotificationToXML(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String) As String
            ' orddetail and orddetail_ keep the same positional order as in the upload call, and
            ' the same positional rule applies.
            Dim results() As Object = Me.Invoke("mpOrderNotificationToXML", New Object() {licno, orddetail, orddetail_})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpOrderNotificationToXMLAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String)
            Me.mpOrderNotificationToXMLAsync(licno, orddetail, orddetail_, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion for this notification is reported through its own Completed event, separate
        ''' from the order upload's event.
        ''' </summary>
        Public Overloads Sub mpOrderNotificationToXMLAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal userState As Object)
            If (Me.mpOrderNotificationToXMLOperationCompleted Is Nothing) Then
                Me.mpOrderNotificationToXMLOperationCompleted = AddressOf Me.OnmpOrderNotificationToXMLOperationCompleted
            End If
            Me.InvokeAsync("mpOrderNotificationToXML", New Object() {licno, orddetail, orddetail_}, Me.mpOrderNotificationToXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpOrderNotificationToXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpOrderNotificationToXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpOrderNotificationToXMLCompleted(Me, New mpOrderNotificationToXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters, so the wrapped request element is empty, and the response is a
        ''' DataTable rather than a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmFetchUpdateInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function dmFetchUpdateInfo() As System.Data.DataTable
            ' New Object(-1) {} is an array with upper bound -1, that is zero elements, matching
            ' the zero-parameter signature.
            Dim results() As Object = Me.Invoke("dmFetchUpdateInfo", New Object(-1) {})
            ' The DataTable is rebuilt from the XML schema and data in the response. If the
            ' response carries no table, results(0) is Nothing and the function returns Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub dmFetchUpdateInfoAsync()
            Me.dmFetchUpdateInfoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Without arguments, userState is the only value passed through to the completion handler.
        ''' </summary>
        Public Overloads Sub dmFetchUpdateInfoAsync(ByVal userState As Object)
            If (Me.dmFetchUpdateInfoOperationCompleted Is Nothing) Then
                Me.dmFetchUpdateInfoOperationCompleted = AddressOf Me.OndmFetchUpdateInfoOperationCompleted
            End If
            ' The empty argument array must match the blocking call; sending any element here
            ' would not match the operation's metadata.
            Me.InvokeAsync("dmFetchUpdateInfo", New Object(-1) {}, Me.dmFetchUpdateInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OndmFetchUpdateInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.dmFetchUpdateInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataTable through the typed args built from Results, so
                ' they should check Error before reading it.
                RaiseEvent dmFetchUpdateInfoCompleted(Me, New dmFetchUpdateInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataTable parameter is serialized with its schema into the request element named dt.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmSetUpdateInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function dmSetUpdateInfo(ByVal dt As System.Data.DataTable) As String
            ' The table must have a TableName set; serializing a DataTable whose name is empty
            ' throws an InvalidOperationException before any request is sent.
            Dim results() As Object = Me.Invoke("dmSetUpdateInfo", New Object() {dt})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub dmSetUpdateInfoAsync(ByVal dt As System.Data.DataTable)
            Me.dmSetUpdateInfoAsync(dt, Nothing)
        End Sub
        
        ''' <summary>
        ''' The table reference is captured in the argument array when this sub runs, but
        ''' serialization happens later on the request path. Changing the table before the request
        ''' is sent can therefore change what is transmitted.
        ''' </summary>
        Public Overloads Sub dmSetUpdateInfoAsync(ByVal dt As System.Data.DataTable, ByVal userState As Object)
            If (Me.dmSetUpdateInfoOperationCompleted Is Nothing) Then
                Me.dmSetUpdateInfoOperationCompleted = AddressOf Me.OndmSetUpdateInfoOperationCompleted
            End If
            Me.InvokeAsync("dmSetUpdateInfo", New Object() {dt}, Me.dmSetUpdateInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OndmSetUpdateInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.dmSetUpdateInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent dmSetUpdateInfoCompleted(Me, New dmSetUpdateInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five parameters, with two Integer values at the end: stind, then rtfilename. The wrapped
        ''' element order follows this list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsFromAllOth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTableDetailsFromAllOth(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer, ByVal rtfilename As Integer) As String
            ' stind and rtfilename are both Integer, so swapping them compiles without warning.
            ' The server receives them by element name and position, as listed here.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsFromAllOth", New Object() {licno, tablename, filename, stind, rtfilename})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsFromAllOthAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer, ByVal rtfilename As Integer)
            Me.mpReturnTableDetailsFromAllOthAsync(licno, tablename, filename, stind, rtfilename, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the only table call with six parameters in its Async form; userState still comes
        ''' last.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsFromAllOthAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer, ByVal rtfilename As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsFromAllOthOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsFromAllOthOperationCompleted = AddressOf Me.OnmpReturnTableDetailsFromAllOthOperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsFromAllOth", New Object() {licno, tablename, filename, stind, rtfilename}, Me.mpReturnTableDetailsFromAllOthOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnTableDetailsFromAllOthOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsFromAllOthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsFromAllOthCompleted(Me, New mpReturnTableDetailsFromAllOthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a receipt payload with licno and returns the server's response string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadMoneyreciptToXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpUploadMoneyreciptToXML(ByVal licno As String, ByVal moneydetail As String) As String
            Dim results() As Object = Me.Invoke("mpUploadMoneyreciptToXML", New Object() {licno, moneydetail})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpUploadMoneyreciptToXMLAsync(ByVal licno As String, ByVal moneydetail As String)
            Me.mpUploadMoneyreciptToXMLAsync(licno, moneydetail, Nothing)
        End Sub
        
        Public Overloads Sub mpUploadMoneyreciptToXMLAsync(ByVal licno As String, ByVal moneydetail As String, ByVal userState As Object)
            If (Me.mpUploadMoneyreciptToXMLOperationCompleted Is Nothing) Then
                Me.mpUploadMoneyreciptToXMLOperationCompleted = AddressOf Me.OnmpUploadMoneyreciptToXMLOperationCompleted
            End If
            Me.InvokeAsync("mpUploadMoneyreciptToXML", New Object() {licno, moneydetail}, Me.mpUploadMoneyreciptToXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUploadMoneyreciptToXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpUploadMoneyreciptToXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpUploadMoneyreciptToXMLCompleted(Me, New mpUploadMoneyreciptToXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The suffix in the operation name is part of the action URI and the method lookup key, so
        ''' it must be kept exactly as written.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadMoneyreciptToXML_051116", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpUploadMoneyreciptToXML_051116(ByVal licno As String, ByVal moneydetail As String) As String
            ' The signature is identical to mpUploadMoneyreciptToXML; only the operation name
            ' string decides which server routine runs.
            Dim results() As Object = Me.Invoke("mpUploadMoneyreciptToXML_051116", New Object() {licno, moneydetail})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpUploadMoneyreciptToXML_051116Async(ByVal licno As String, ByVal moneydetail As String)
            Me.mpUploadMoneyreciptToXML_051116Async(licno, moneydetail, Nothing)
        End Sub
        
        ''' <summary>
        ''' This delegate field is separate from the unsuffixed receipt operation's field, so each
        ''' keeps its own completion route.
        ''' </summary>
        Public Overloads Sub mpUploadMoneyreciptToXML_051116Async(ByVal licno As String, ByVal moneydetail As String, ByVal userState As Object)
            If (Me.mpUploadMoneyreciptToXML_051116OperationCompleted Is Nothing) Then
                Me.mpUploadMoneyreciptToXML_051116OperationCompleted = AddressOf Me.OnmpUploadMoneyreciptToXML_051116OperationCompleted
            End If
            Me.InvokeAsync("mpUploadMoneyreciptToXML_051116", New Object() {licno, moneydetail}, Me.mpUploadMoneyreciptToXML_051116OperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUploadMoneyreciptToXML_051116OperationCompleted(ByVal arg As Object)
            If (Not (Me.mpUploadMoneyreciptToXML_051116CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpUploadMoneyreciptToXML_051116Completed(Me, New mpUploadMoneyreciptToXML_051116CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-payload shape as the other order upload calls, sent under a third operation
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadOrderToXMLWithBatchAndTaxdiscount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpUploadOrderToXMLWithBatchAndTaxdiscount(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String) As String
            ' The three arguments keep the licno, orddetail, orddetail_ order shared with
            ' mpUploadOrderToXMLWithBatch, and the same swap risk applies.
            Dim results() As Object = Me.Invoke("mpUploadOrderToXMLWithBatchAndTaxdiscount", New Object() {licno, orddetail, orddetail_})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpUploadOrderToXMLWithBatchAndTaxdiscountAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String)
            Me.mpUploadOrderToXMLWithBatchAndTaxdiscountAsync(licno, orddetail, orddetail_, Nothing)
        End Sub
        
        ''' <summary>
        ''' As in the other upload calls, a distinct userState per call lets a single handler match
        ''' each completion to its order.
        ''' </summary>
        Public Overloads Sub mpUploadOrderToXMLWithBatchAndTaxdiscountAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal userState As Object)
            If (Me.mpUploadOrderToXMLWithBatchAndTaxdiscountOperationCompleted Is Nothing) Then
                Me.mpUploadOrderToXMLWithBatchAndTaxdiscountOperationCompleted = AddressOf Me.OnmpUploadOrderToXMLWithBatchAndTaxdiscountOperationCompleted
            End If
            Me.InvokeAsync("mpUploadOrderToXMLWithBatchAndTaxdiscount", New Object() {licno, orddetail, orddetail_}, Me.mpUploadOrderToXMLWithBatchAndTaxdiscountOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUploadOrderToXMLWithBatchAndTaxdiscountOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpUploadOrderToXMLWithBatchAndTaxdiscountCompleted(Me, New mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only licno, so the request carries a single child element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmSaveGstr1Data", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function dmSaveGstr1Data(ByVal licno As String) As String
            ' The server's reply comes back as one string at index 0; any further meaning is up to
            ' the caller.
            Dim results() As Object = Me.Invoke("dmSaveGstr1Data", New Object() {licno})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub dmSaveGstr1DataAsync(ByVal licno As String)
            Me.dmSaveGstr1DataAsync(licno, Nothing)
        End Sub
        
        ''' <summary>
        ''' With one data argument, the array passed to InvokeAsync has exactly one element,
        ''' matching the blocking call.
        ''' </summary>
        Public Overloads Sub dmSaveGstr1DataAsync(ByVal licno As String, ByVal userState As Object)
            If (Me.dmSaveGstr1DataOperationCompleted Is Nothing) Then
                Me.dmSaveGstr1DataOperationCompleted = AddressOf Me.OndmSaveGstr1DataOperationCompleted
            End If
            Me.InvokeAsync("dmSaveGstr1Data", New Object() {licno}, Me.dmSaveGstr1DataOperationCompleted, userState)
        End Sub
        
        Private Sub OndmSaveGstr1DataOperationCompleted(ByVal arg As Object)
            If (Not (Me.dmSaveGstr1DataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent dmSaveGstr1DataCompleted(Me, New dmSaveGstr1DataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fileByte is marked base64Binary, so the bytes travel as base64 text inside one element
        ''' and grow by about a third; for example, 3,000 bytes become 4,000 characters. Unlike the
        ''' other operations, licNo comes last here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmUploadGSTFileToWeb", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function dmUploadGSTFileToWeb(ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fileByte() As Byte, ByVal licNo As String) As String
            ' The array order fileName, fileByte, licNo must follow this signature rather than the
            ' licno-first order used by the other operations.
            Dim results() As Object = Me.Invoke("dmUploadGSTFileToWeb", New Object() {fileName, fileByte, licNo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Async overload has no XmlElement attribute of its own. InvokeAsync resolves metadata
        ''' from the blocking method by name, so the bytes are still base64-encoded.
        ''' </summary>
        Public Overloads Sub dmUploadGSTFileToWebAsync(ByVal fileName As String, ByVal fileByte() As Byte, ByVal licNo As String)
            Me.dmUploadGSTFileToWebAsync(fileName, fileByte, licNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The whole byte array is held in the argument array until the request is written, so
        ''' large files stay in memory for the duration of the call.
        ''' </summary>
        Public Overloads Sub dmUploadGSTFileToWebAsync(ByVal fileName As String, ByVal fileByte() As Byte, ByVal licNo As String, ByVal userState As Object)
            If (Me.dmUploadGSTFileToWebOperationCompleted Is Nothing) Then
                Me.dmUploadGSTFileToWebOperationCompleted = AddressOf Me.OndmUploadGSTFileToWebOperationCompleted
            End If
            ' Completion is routed through OndmUploadGSTFileToWebOperationCompleted, using the
            ' same cached-delegate pattern as the other operations.
            Me.InvokeAsync("dmUploadGSTFileToWeb", New Object() {fileName, fileByte, licNo}, Me.dmUploadGSTFileToWebOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
