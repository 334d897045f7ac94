' Client-side calls to a SOAP web service for sending SMS and mail, reading SMS allotment figures,
' uploading a file, reading a message limit and saving an SMS history entry. An operation usually
' has three parts. A blocking method passes its arguments to the base
' SoapHttpClientProtocol.Invoke and casts the first result. A pair of Async overloads starts the
' same request through InvokeAsync. A private callback turns the completion data into a typed
' event. Each completion delegate is created on first asynchronous use and kept in a field for
' later calls. The event is raised only while a handler is attached.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia

    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Passes Nothing as userState, so handlers of the completed event get UserState Nothing
        ''' and cannot tell overlapping calls of this operation apart by it.
        ''' </summary>
        Public Overloads Sub asReturnMessageForClientAsync(ByVal asProductId As String, ByVal asDate As String)
            Me.asReturnMessageForClientAsync(asProductId, asDate, Nothing)
        End Sub

        ''' <summary>
        ''' userState is carried unchanged to the completed event, and it is the token that
        ''' CancelAsync takes to cancel this particular pending call.
        ''' </summary>
        Public Overloads Sub asReturnMessageForClientAsync(ByVal asProductId As String, ByVal asDate As String, ByVal userState As Object)
            ' The callback delegate is built only when the field is still Nothing. Later calls
            ' reuse it instead of allocating a new AddressOf delegate each time.
            If (Me.asReturnMessageForClientOperationCompleted Is Nothing) Then
                Me.asReturnMessageForClientOperationCompleted = AddressOf Me.OnasReturnMessageForClientOperationCompleted
            End If
            ' InvokeAsync returns at once. The request runs in the background, and the callback is
            ' posted through the synchronization context captured at this call, so in a UI
            ' application the handlers run on the thread that started the call.
            Me.InvokeAsync("asReturnMessageForClient", New Object() {asProductId, asDate}, Me.asReturnMessageForClientOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once for each finished asynchronous call, whether the call succeeded, failed or was
        ''' cancelled. The base class supplies the outcome in arg.
        ''' </summary>
        Private Sub OnasReturnMessageForClientOperationCompleted(ByVal arg As Object)
            ' The Event suffix names the backing field VB creates for the event. When no handler
            ' is attached, the completion is dropped here, including any error it carries.
            If (Not (Me.asReturnMessageForClientCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException if arg is anything other than
                ' InvokeCompletedEventArgs. The base class passes that type to its completion
                ' callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args, so
                ' handlers read the server's answer from the event and not from this proxy.
                RaiseEvent asReturnMessageForClientCompleted(Me, New asReturnMessageForClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Document/literal wrapped binding. The parameter becomes a child element of a request
        ''' wrapper named after the method in the request namespace, and the first attribute string
        ''' is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReadValidSMSGatewayLink", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReadValidSMSGatewayLink(ByVal filename As String) As String
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' match the method name exactly. The call blocks until the reply comes. A SOAP fault
            ' is raised as a SoapException and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("mpReadValidSMSGatewayLink", New Object() {filename})
            ' results(0) is the deserialized return element. If the element is absent or nil it is
            ' Nothing, and the String cast lets Nothing through to the caller.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing userState, so CancelAsync cannot single out this call.
        ''' </summary>
        Public Overloads Sub mpReadValidSMSGatewayLinkAsync(ByVal filename As String)
            Me.mpReadValidSMSGatewayLinkAsync(filename, Nothing)
        End Sub

        ''' <summary>
        ''' The name passed to InvokeAsync refers to the synchronous method above, whose attribute
        ''' supplies the binding for the background request too.
        ''' </summary>
        Public Overloads Sub mpReadValidSMSGatewayLinkAsync(ByVal filename As String, ByVal userState As Object)
            ' Lazy creation keeps one delegate per operation for the life of this proxy instance.
            If (Me.mpReadValidSMSGatewayLinkOperationCompleted Is Nothing) Then
                Me.mpReadValidSMSGatewayLinkOperationCompleted = AddressOf Me.OnmpReadValidSMSGatewayLinkOperationCompleted
            End If
            ' The argument array has one entry, filename, matching the single parameter of the
            ' synchronous method.
            Me.InvokeAsync("mpReadValidSMSGatewayLink", New Object() {filename}, Me.mpReadValidSMSGatewayLinkOperationCompleted, userState)
        End Sub

        Private Sub OnmpReadValidSMSGatewayLinkOperationCompleted(ByVal arg As Object)
            ' Skips event creation when no one listens, so an error from this call is then never
            ' seen.
            If (Not (Me.mpReadValidSMSGatewayLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args keep the untyped Results array, and the server's string sits in
                ' its first slot.
                RaiseEvent mpReadValidSMSGatewayLinkCompleted(Me, New mpReadValidSMSGatewayLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the same three values as mpSendSMSAndMailFromClient but names a different server
        ''' operation with its own action. Which method is called decides only which server
        ''' operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpSendSMSAndMailFromClient_Old", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpSendSMSAndMailFromClient_Old(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer) As String
            ' Array order must follow the parameter list: mobile, smstext, sendSMS. Values are
            ' written by position, so swapped entries would go out under the wrong element names.
            ' sendSMS is serialized as an integer element.
            Dim results() As Object = Me.Invoke("mpSendSMSAndMailFromClient_Old", New Object() {mobile, smstext, sendSMS})
            ' The cast to String passes Nothing through when the reply has no return value.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub mpSendSMSAndMailFromClient_OldAsync(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer)
            Me.mpSendSMSAndMailFromClient_OldAsync(mobile, smstext, sendSMS, Nothing)
        End Sub

        ''' <summary>
        ''' userState lets a caller match this completion to its request when several sends are in
        ''' flight.
        ''' </summary>
        Public Overloads Sub mpSendSMSAndMailFromClient_OldAsync(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer, ByVal userState As Object)
            If (Me.mpSendSMSAndMailFromClient_OldOperationCompleted Is Nothing) Then
                Me.mpSendSMSAndMailFromClient_OldOperationCompleted = AddressOf Me.OnmpSendSMSAndMailFromClient_OldOperationCompleted
            End If
            ' Sends the same positional array as the synchronous call. Only the completion path
            ' differs.
            Me.InvokeAsync("mpSendSMSAndMailFromClient_Old", New Object() {mobile, smstext, sendSMS}, Me.mpSendSMSAndMailFromClient_OldOperationCompleted, userState)
        End Sub

        Private Sub OnmpSendSMSAndMailFromClient_OldOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome of a send started asynchronously is discarded
            ' here.
            If (Not (Me.mpSendSMSAndMailFromClient_OldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpSendSMSAndMailFromClient_OldCompleted(Me, New mpSendSMSAndMailFromClient_OldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same parameters and return type as the _Old variant, bound to its own action and wrapper
        ''' element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpSendSMSAndMailFromClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpSendSMSAndMailFromClient(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer) As String
            ' The three values are sent in declaration order. The server's reply string comes back
            ' as the first entry of the result array.
            Dim results() As Object = Me.Invoke("mpSendSMSAndMailFromClient", New Object() {mobile, smstext, sendSMS})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Convenience overload: no userState, so cancellation by token and request matching are
        ''' not possible for this call.
        ''' </summary>
        Public Overloads Sub mpSendSMSAndMailFromClientAsync(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer)
            Me.mpSendSMSAndMailFromClientAsync(mobile, smstext, sendSMS, Nothing)
        End Sub

        ''' <summary>
        ''' The completion delegate is stored in its own field, separate from the _Old variant's, so
        ''' the two operations never share a callback.
        ''' </summary>
        Public Overloads Sub mpSendSMSAndMailFromClientAsync(ByVal mobile As String, ByVal smstext As String, ByVal sendSMS As Integer, ByVal userState As Object)
            If (Me.mpSendSMSAndMailFromClientOperationCompleted Is Nothing) Then
                Me.mpSendSMSAndMailFromClientOperationCompleted = AddressOf Me.OnmpSendSMSAndMailFromClientOperationCompleted
            End If
            ' Returns before the server has processed the message. The outcome is known only
            ' through mpSendSMSAndMailFromClientCompleted.
            Me.InvokeAsync("mpSendSMSAndMailFromClient", New Object() {mobile, smstext, sendSMS}, Me.mpSendSMSAndMailFromClientOperationCompleted, userState)
        End Sub

        Private Sub OnmpSendSMSAndMailFromClientOperationCompleted(ByVal arg As Object)
            ' No event args are built when mpSendSMSAndMailFromClientCompleted has no handlers.
            If (Not (Me.mpSendSMSAndMailFromClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpSendSMSAndMailFromClientCompleted(Me, New mpSendSMSAndMailFromClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Looks up one entry by id and returns it as a string. The id is sent as a string element
        ''' even when it holds a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnOneSMSAllotmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnOneSMSAllotmentDetail(ByVal id As String) As String
            ' A single-element argument array, matching the one id parameter.
            Dim results() As Object = Me.Invoke("mpReturnOneSMSAllotmentDetail", New Object() {id})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub mpReturnOneSMSAllotmentDetailAsync(ByVal id As String)
            Me.mpReturnOneSMSAllotmentDetailAsync(id, Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy-delegate pattern; the delegate is reused for every later asynchronous lookup.
        ''' </summary>
        Public Overloads Sub mpReturnOneSMSAllotmentDetailAsync(ByVal id As String, ByVal userState As Object)
            If (Me.mpReturnOneSMSAllotmentDetailOperationCompleted Is Nothing) Then
                Me.mpReturnOneSMSAllotmentDetailOperationCompleted = AddressOf Me.OnmpReturnOneSMSAllotmentDetailOperationCompleted
            End If
            ' The background request uses the metadata of mpReturnOneSMSAllotmentDetail found by
            ' this name.
            Me.InvokeAsync("mpReturnOneSMSAllotmentDetail", New Object() {id}, Me.mpReturnOneSMSAllotmentDetailOperationCompleted, userState)
        End Sub

        Private Sub OnmpReturnOneSMSAllotmentDetailOperationCompleted(ByVal arg As Object)
            ' Completions with no attached handler are dropped.
            If (Not (Me.mpReturnOneSMSAllotmentDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnOneSMSAllotmentDetailCompleted(Me, New mpReturnOneSMSAllotmentDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Declared to return Object, so the serializer decides the runtime type of the value from
        ''' how the response element is written.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnAllSMSAllotmentDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnAllSMSAllotmentDetail(ByVal id As String) As Object
            ' Blocks on the request like the other synchronous calls. Faults come out as
            ' exceptions, not as return values.
            Dim results() As Object = Me.Invoke("mpReturnAllSMSAllotmentDetail", New Object() {id})
            ' CType to Object is an identity cast, so no conversion happens. Callers must test the
            ' runtime type before using the value.
            Return CType(results(0), Object)
        End Function

        Public Overloads Sub mpReturnAllSMSAllotmentDetailAsync(ByVal id As String)
            Me.mpReturnAllSMSAllotmentDetailAsync(id, Nothing)
        End Sub

        ''' <summary>
        ''' userState is passed through to the completed event untouched.
        ''' </summary>
        Public Overloads Sub mpReturnAllSMSAllotmentDetailAsync(ByVal id As String, ByVal userState As Object)
            If (Me.mpReturnAllSMSAllotmentDetailOperationCompleted Is Nothing) Then
                Me.mpReturnAllSMSAllotmentDetailOperationCompleted = AddressOf Me.OnmpReturnAllSMSAllotmentDetailOperationCompleted
            End If
            ' The reply's Object value later sits in Results(0) of the event args without any
            ' conversion.
            Me.InvokeAsync("mpReturnAllSMSAllotmentDetail", New Object() {id}, Me.mpReturnAllSMSAllotmentDetailOperationCompleted, userState)
        End Sub

        Private Sub OnmpReturnAllSMSAllotmentDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnAllSMSAllotmentDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnAllSMSAllotmentDetailCompleted(Me, New mpReturnAllSMSAllotmentDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns Object, so a count arrives in whatever form the serializer built. Callers
        ''' convert it themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTotalNoOfSmsRemain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTotalNoOfSmsRemain(ByVal id As String) As Object
            ' If the element arrives typed as a string such as "120", CInt on the returned value
            ' gives 120. A value the serializer could not type this way makes that conversion
            ' throw InvalidCastException.
            Dim results() As Object = Me.Invoke("mpReturnTotalNoOfSmsRemain", New Object() {id})
            Return CType(results(0), Object)
        End Function

        Public Overloads Sub mpReturnTotalNoOfSmsRemainAsync(ByVal id As String)
            Me.mpReturnTotalNoOfSmsRemainAsync(id, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the same lookup in the background; the id is the only argument.
        ''' </summary>
        Public Overloads Sub mpReturnTotalNoOfSmsRemainAsync(ByVal id As String, ByVal userState As Object)
            If (Me.mpReturnTotalNoOfSmsRemainOperationCompleted Is Nothing) Then
                Me.mpReturnTotalNoOfSmsRemainOperationCompleted = AddressOf Me.OnmpReturnTotalNoOfSmsRemainOperationCompleted
            End If
            ' The array must stay in step with the parameter list of mpReturnTotalNoOfSmsRemain.
            Me.InvokeAsync("mpReturnTotalNoOfSmsRemain", New Object() {id}, Me.mpReturnTotalNoOfSmsRemainOperationCompleted, userState)
        End Sub

        Private Sub OnmpReturnTotalNoOfSmsRemainOperationCompleted(ByVal arg As Object)
            ' A missing handler means the remaining-count result is never delivered.
            If (Not (Me.mpReturnTotalNoOfSmsRemainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTotalNoOfSmsRemainCompleted(Me, New mpReturnTotalNoOfSmsRemainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same shape as the other count lookups: one string id in, an untyped Object out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTotalNoOfSmsUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTotalNoOfSmsUsed(ByVal id As String) As Object
            ' The id goes out as the single wrapped child element. The count comes back as
            ' results(0).
            Dim results() As Object = Me.Invoke("mpReturnTotalNoOfSmsUsed", New Object() {id})
            ' No conversion is done, so a Nothing reply stays Nothing.
            Return CType(results(0), Object)
        End Function

        Public Overloads Sub mpReturnTotalNoOfSmsUsedAsync(ByVal id As String)
            Me.mpReturnTotalNoOfSmsUsedAsync(id, Nothing)
        End Sub

        ''' <summary>
        ''' Reuses the stored callback after the first asynchronous call on this instance.
        ''' </summary>
        Public Overloads Sub mpReturnTotalNoOfSmsUsedAsync(ByVal id As String, ByVal userState As Object)
            If (Me.mpReturnTotalNoOfSmsUsedOperationCompleted Is Nothing) Then
                Me.mpReturnTotalNoOfSmsUsedOperationCompleted = AddressOf Me.OnmpReturnTotalNoOfSmsUsedOperationCompleted
            End If
            ' Separate completion field and event per operation, so count lookups of different
            ' kinds can run at once without crossing results.
            Me.InvokeAsync("mpReturnTotalNoOfSmsUsed", New Object() {id}, Me.mpReturnTotalNoOfSmsUsedOperationCompleted, userState)
        End Sub

        Private Sub OnmpReturnTotalNoOfSmsUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTotalNoOfSmsUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTotalNoOfSmsUsedCompleted(Me, New mpReturnTotalNoOfSmsUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another count lookup returning untyped Object. The same conversion care applies as for
        ''' the other totals.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTotalNoOfSmsAllocated", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTotalNoOfSmsAllocated(ByVal id As String) As Object
            ' Blocks until the allocated total is returned or an exception is raised.
            Dim results() As Object = Me.Invoke("mpReturnTotalNoOfSmsAllocated", New Object() {id})
            Return CType(results(0), Object)
        End Function

        Public Overloads Sub mpReturnTotalNoOfSmsAllocatedAsync(ByVal id As String)
            Me.mpReturnTotalNoOfSmsAllocatedAsync(id, Nothing)
        End Sub

        ''' <summary>
        ''' userState can be used to match this reply against other pending total lookups.
        ''' </summary>
        Public Overloads Sub mpReturnTotalNoOfSmsAllocatedAsync(ByVal id As String, ByVal userState As Object)
            If (Me.mpReturnTotalNoOfSmsAllocatedOperationCompleted Is Nothing) Then
                Me.mpReturnTotalNoOfSmsAllocatedOperationCompleted = AddressOf Me.OnmpReturnTotalNoOfSmsAllocatedOperationCompleted
            End If
            ' Queues the background request under the mpReturnTotalNoOfSmsAllocated name.
            Me.InvokeAsync("mpReturnTotalNoOfSmsAllocated", New Object() {id}, Me.mpReturnTotalNoOfSmsAllocatedOperationCompleted, userState)
        End Sub

        Private Sub OnmpReturnTotalNoOfSmsAllocatedOperationCompleted(ByVal arg As Object)
            ' Handlers must be attached before the call finishes, or this completion is dropped.
            If (Not (Me.mpReturnTotalNoOfSmsAllocatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTotalNoOfSmsAllocatedCompleted(Me, New mpReturnTotalNoOfSmsAllocatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Consumed total, returned as Object in the same manner as the other counts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTotalNoOfSmsConsumed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function mpReturnTotalNoOfSmsConsumed(ByVal id As String) As Object
            ' One positional argument, id. Faults come out as SoapException.
            Dim results() As Object = Me.Invoke("mpReturnTotalNoOfSmsConsumed", New Object() {id})
            Return CType(results(0), Object)
        End Function

        Public Overloads Sub mpReturnTotalNoOfSmsConsumedAsync(ByVal id As String)
            Me.mpReturnTotalNoOfSmsConsumedAsync(id, Nothing)
        End Sub

        ''' <summary>
        ''' The delegate is created once, then kept for the life of this proxy instance.
        ''' </summary>
        Public Overloads Sub mpReturnTotalNoOfSmsConsumedAsync(ByVal id As String, ByVal userState As Object)
            If (Me.mpReturnTotalNoOfSmsConsumedOperationCompleted Is Nothing) Then
                Me.mpReturnTotalNoOfSmsConsumedOperationCompleted = AddressOf Me.OnmpReturnTotalNoOfSmsConsumedOperationCompleted
            End If
            ' Runs in the background; the result reaches callers only through
            ' mpReturnTotalNoOfSmsConsumedCompleted.
            Me.InvokeAsync("mpReturnTotalNoOfSmsConsumed", New Object() {id}, Me.mpReturnTotalNoOfSmsConsumedOperationCompleted, userState)
        End Sub

        Private Sub OnmpReturnTotalNoOfSmsConsumedOperationCompleted(ByVal arg As Object)
            ' With no subscriber, nothing is raised and the result is lost.
            If (Not (Me.mpReturnTotalNoOfSmsConsumedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTotalNoOfSmsConsumedCompleted(Me, New mpReturnTotalNoOfSmsConsumedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' An operation without parameters, so the request wrapper element is sent empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asGetFileUploadInformationForDesktop", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function asGetFileUploadInformationForDesktop() As String
            ' New Object(-1) {} is an empty array: a VB array bound is the upper index, so -1
            ' gives zero elements.
            Dim results() As Object = Me.Invoke("asGetFileUploadInformationForDesktop", New Object(-1) {})
            ' The reply is the first and only result, read as a String.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub asGetFileUploadInformationForDesktopAsync()
            Me.asGetFileUploadInformationForDesktopAsync(Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy callback setup as the operations with parameters; only the argument array is
        ''' empty.
        ''' </summary>
        Public Overloads Sub asGetFileUploadInformationForDesktopAsync(ByVal userState As Object)
            If (Me.asGetFileUploadInformationForDesktopOperationCompleted Is Nothing) Then
                Me.asGetFileUploadInformationForDesktopOperationCompleted = AddressOf Me.OnasGetFileUploadInformationForDesktopOperationCompleted
            End If
            ' An empty argument array here too, matching the synchronous signature.
            Me.InvokeAsync("asGetFileUploadInformationForDesktop", New Object(-1) {}, Me.asGetFileUploadInformationForDesktopOperationCompleted, userState)
        End Sub

        Private Sub OnasGetFileUploadInformationForDesktopOperationCompleted(ByVal arg As Object)
            ' Skips event creation when nothing is attached to
            ' asGetFileUploadInformationForDesktopCompleted.
            If (Not (Me.asGetFileUploadInformationForDesktopCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asGetFileUploadInformationForDesktopCompleted(Me, New asGetFileUploadInformationForDesktopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Four string parameters sent as wrapped child elements in this order: Subject, Matter,
        ''' ClientEmailId, PartyName. The return is untyped Object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asSendMailFromClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function asSendMailFromClient(ByVal Subject As String, ByVal Matter As String, ByVal ClientEmailId As String, ByVal PartyName As String) As Object
            ' Positional order matters. Passing Matter before Subject would put the body text
            ' under the subject element.
            Dim results() As Object = Me.Invoke("asSendMailFromClient", New Object() {Subject, Matter, ClientEmailId, PartyName})
            ' An identity cast; callers must find the runtime type of the value themselves.
            Return CType(results(0), Object)
        End Function

        ''' <summary>
        ''' Forwards all four values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub asSendMailFromClientAsync(ByVal Subject As String, ByVal Matter As String, ByVal ClientEmailId As String, ByVal PartyName As String)
            Me.asSendMailFromClientAsync(Subject, Matter, ClientEmailId, PartyName, Nothing)
        End Sub

        ''' <summary>
        ''' The callback field for this operation is set once and then shared by every later
        ''' asynchronous mail request.
        ''' </summary>
        Public Overloads Sub asSendMailFromClientAsync(ByVal Subject As String, ByVal Matter As String, ByVal ClientEmailId As String, ByVal PartyName As String, ByVal userState As Object)
            If (Me.asSendMailFromClientOperationCompleted Is Nothing) Then
                Me.asSendMailFromClientOperationCompleted = AddressOf Me.OnasSendMailFromClientOperationCompleted
            End If
            ' The argument array repeats the synchronous order exactly.
            Me.InvokeAsync("asSendMailFromClient", New Object() {Subject, Matter, ClientEmailId, PartyName}, Me.asSendMailFromClientOperationCompleted, userState)
        End Sub

        Private Sub OnasSendMailFromClientOperationCompleted(ByVal arg As Object)
            ' A mail request with no completed handler gives no report of success or failure.
            If (Not (Me.asSendMailFromClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asSendMailFromClientCompleted(Me, New asSendMailFromClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The DataType attribute serializes the byte array as base64 text inside one element.
        ''' Every 3 bytes become 4 characters, so a 3,000-byte file becomes 4,000 characters. The
        ''' whole file travels in a single request held in memory.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asUploadFileOnServer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function asUploadFileOnServer(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal asFileInBinaryFormat() As Byte, ByVal asFileName As String) As String
            ' The byte array comes first, then the file name, matching the declared parameter
            ' order.
            Dim results() As Object = Me.Invoke("asUploadFileOnServer", New Object() {asFileInBinaryFormat, asFileName})
            ' The server's reply string is returned as-is, or Nothing if none came back.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' No userState, so cancelling this upload by token is not possible.
        ''' </summary>
        Public Overloads Sub asUploadFileOnServerAsync(ByVal asFileInBinaryFormat() As Byte, ByVal asFileName As String)
            Me.asUploadFileOnServerAsync(asFileInBinaryFormat, asFileName, Nothing)
        End Sub

        ''' <summary>
        ''' The same byte array reference is handed to InvokeAsync. Changing its contents before the
        ''' background request is serialized could change what gets sent.
        ''' </summary>
        Public Overloads Sub asUploadFileOnServerAsync(ByVal asFileInBinaryFormat() As Byte, ByVal asFileName As String, ByVal userState As Object)
            If (Me.asUploadFileOnServerOperationCompleted Is Nothing) Then
                Me.asUploadFileOnServerOperationCompleted = AddressOf Me.OnasUploadFileOnServerOperationCompleted
            End If
            ' Returns before the upload is serialized and sent. Completion is reported only
            ' through the event.
            Me.InvokeAsync("asUploadFileOnServer", New Object() {asFileInBinaryFormat, asFileName}, Me.asUploadFileOnServerOperationCompleted, userState)
        End Sub

        Private Sub OnasUploadFileOnServerOperationCompleted(ByVal arg As Object)
            ' Without a handler, the upload's result and any error are discarded.
            If (Not (Me.asUploadFileOnServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asUploadFileOnServerCompleted(Me, New asUploadFileOnServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Two string parameters, mobile then smstext, sent in that order; the reply is a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asSendSMSFromClientInvoices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function asSendSMSFromClientInvoices(ByVal mobile As String, ByVal smstext As String) As String
            ' Blocks until the server answers; exceptions replace a return value on failure.
            Dim results() As Object = Me.Invoke("asSendSMSFromClientInvoices", New Object() {mobile, smstext})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub asSendSMSFromClientInvoicesAsync(ByVal mobile As String, ByVal smstext As String)
            Me.asSendSMSFromClientInvoicesAsync(mobile, smstext, Nothing)
        End Sub

        ''' <summary>
        ''' Creates the callback once for this instance and reuses it afterwards.
        ''' </summary>
        Public Overloads Sub asSendSMSFromClientInvoicesAsync(ByVal mobile As String, ByVal smstext As String, ByVal userState As Object)
            If (Me.asSendSMSFromClientInvoicesOperationCompleted Is Nothing) Then
                Me.asSendSMSFromClientInvoicesOperationCompleted = AddressOf Me.OnasSendSMSFromClientInvoicesOperationCompleted
            End If
            ' The background request uses the same two-element positional array.
            Me.InvokeAsync("asSendSMSFromClientInvoices", New Object() {mobile, smstext}, Me.asSendSMSFromClientInvoicesOperationCompleted, userState)
        End Sub

        Private Sub OnasSendSMSFromClientInvoicesOperationCompleted(ByVal arg As Object)
            ' The completed event is raised only when someone has subscribed.
            If (Not (Me.asSendSMSFromClientInvoicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asSendSMSFromClientInvoicesCompleted(Me, New asSendSMSFromClientInvoicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' No parameters; the reply is converted to Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asGetMaxLimitOFSMSForCPanel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function asGetMaxLimitOFSMSForCPanel() As Integer
            ' An empty argument array for a method without parameters.
            Dim results() As Object = Me.Invoke("asGetMaxLimitOFSMSForCPanel", New Object(-1) {})
            ' CType(Nothing, Integer) gives 0, so an empty result would read as a limit of 0
            ' instead of throwing.
            Return CType(results(0), Integer)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub asGetMaxLimitOFSMSForCPanelAsync()
            Me.asGetMaxLimitOFSMSForCPanelAsync(Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy setup of the per-operation callback field.
        ''' </summary>
        Public Overloads Sub asGetMaxLimitOFSMSForCPanelAsync(ByVal userState As Object)
            If (Me.asGetMaxLimitOFSMSForCPanelOperationCompleted Is Nothing) Then
                Me.asGetMaxLimitOFSMSForCPanelOperationCompleted = AddressOf Me.OnasGetMaxLimitOFSMSForCPanelOperationCompleted
            End If
            ' The integer reply later reaches handlers through Results(0) of the event args.
            Me.InvokeAsync("asGetMaxLimitOFSMSForCPanel", New Object(-1) {}, Me.asGetMaxLimitOFSMSForCPanelOperationCompleted, userState)
        End Sub

        Private Sub OnasGetMaxLimitOFSMSForCPanelOperationCompleted(ByVal arg As Object)
            ' Without a handler, the limit value from an asynchronous call is not delivered.
            If (Not (Me.asGetMaxLimitOFSMSForCPanelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asGetMaxLimitOFSMSForCPanelCompleted(Me, New asGetMaxLimitOFSMSForCPanelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Six string parameters in the order RegNo, MobileNo, SMSText, SMSFrom, FromComputer,
        ''' OperatorName. The operation returns no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asSaveSMSHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub asSaveSMSHistory(ByVal RegNo As String, ByVal MobileNo As String, ByVal SMSText As String, ByVal SMSFrom As String, ByVal FromComputer As String, ByVal OperatorName As String)
            ' The result array is discarded, but Invoke still waits for the reply, so a server
            ' fault is raised here as an exception and not ignored.
            Me.Invoke("asSaveSMSHistory", New Object() {RegNo, MobileNo, SMSText, SMSFrom, FromComputer, OperatorName})
        End Sub

        ''' <summary>
        ''' Forwards all six values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub asSaveSMSHistoryAsync(ByVal RegNo As String, ByVal MobileNo As String, ByVal SMSText As String, ByVal SMSFrom As String, ByVal FromComputer As String, ByVal OperatorName As String)
            Me.asSaveSMSHistoryAsync(RegNo, MobileNo, SMSText, SMSFrom, FromComputer, OperatorName, Nothing)
        End Sub

    End Class

End Namespace
