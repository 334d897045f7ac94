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
        ''' Wraps operations of a SOAP web service as methods on this client, each offered two ways:
        ''' a blocking method that calls Invoke and casts the first returned value to the declared
        ''' type, and a pair of Async overloads that start the same call through InvokeAsync. On the
        ''' async path, each operation keeps one completion delegate in a field that is created on
        ''' first use. When a call ends, the base class hands an InvokeCompletedEventArgs to that
        ''' delegate, which copies its results, error, cancelled flag and userState into an event
        ''' args object for that operation and raises the matching Completed event. The operation
        ''' name passed as a string must equal the name of the method carrying the
        ''' SoapDocumentMethodAttribute, because Invoke finds the call's SOAP metadata by that name,
        ''' and every argument array must list values in the signature's order. Results come back as
        ''' strings, a DataTable, or byte arrays carried as base64 text.
        ''' </summary>
        Private Sub OnasValidateGUIDFromSeverWithClientEndOperationCompleted(ByVal arg As Object)
            If (Not (Me.asValidateGUIDFromSeverWithClientEndCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asValidateGUIDFromSeverWithClientEndCompleted(Me, New asValidateGUIDFromSeverWithClientEndCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters: the request body is one element named after
        ''' the operation, with the three parameters as child elements in signature order, and the
        ''' reply is unwrapped the same way. The action string must match the one the server
        ''' expects, or the call is not dispatched.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asReturnValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asReturnValues(ByVal asLicenseNoORGUIDNo As String, ByVal asType As Integer, ByVal asWhatToReturn As Integer) As String
            ' Invoke blocks until the reply arrives. A SOAP fault from the server is thrown here
            ' as an exception instead of being returned, so callers of this blocking form need
            ' their own error handling.
            Dim results() As Object = Me.Invoke("asReturnValues", New Object() {asLicenseNoORGUIDNo, asType, asWhatToReturn})
            ' results(0) holds the operation's single return value; CType passes Nothing through
            ' for String, so a reply with no value reaches the caller as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so handlers cannot tell apart two completions started
        ''' through this overload by their state.
        ''' </summary>
        Public Overloads Sub asReturnValuesAsync(ByVal asLicenseNoORGUIDNo As String, ByVal asType As Integer, ByVal asWhatToReturn As Integer)
            Me.asReturnValuesAsync(asLicenseNoORGUIDNo, asType, asWhatToReturn, Nothing)
        End Sub
        
        Public Overloads Sub asReturnValuesAsync(ByVal asLicenseNoORGUIDNo As String, ByVal asType As Integer, ByVal asWhatToReturn As Integer, ByVal userState As Object)
            ' The delegate is built once and reused by every later call, so all completions of
            ' this operation pass through OnasReturnValuesOperationCompleted. Assigning it here,
            ' before InvokeAsync, ensures the callback exists when the call ends.
            If (Me.asReturnValuesOperationCompleted Is Nothing) Then
                Me.asReturnValuesOperationCompleted = AddressOf Me.OnasReturnValuesOperationCompleted
            End If
            ' Returns at once. On completion the base class posts to the delegate through the
            ' synchronization context captured when the call began, so in a UI application the
            ' handler runs on the UI thread. A non-null userState must be unique among calls still
            ' pending on this client, and CancelAsync takes that same object.
            Me.InvokeAsync("asReturnValues", New Object() {asLicenseNoORGUIDNo, asType, asWhatToReturn}, Me.asReturnValuesOperationCompleted, userState)
        End Sub
        
        Private Sub OnasReturnValuesOperationCompleted(ByVal arg As Object)
            ' The hidden asReturnValuesCompletedEvent field holds the event's subscribers; testing
            ' it first skips building event args when no handler is attached.
            If (Not (Me.asReturnValuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on with Results. On the async path a failure is
                ' reported through Error rather than thrown, so handlers should check Error and
                ' Cancelled before reading the result.
                RaiseEvent asReturnValuesCompleted(Me, New asReturnValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type is a DataTable, so the reply carries the table in its XML form and the
        ''' serializer rebuilds it on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnLinkAndFileNameAccordintToPrjType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnLinkAndFileNameAccordintToPrjType(ByVal prjtype As String) As System.Data.DataTable
            ' One-element argument array; its order and count must match the parameters declared
            ' on this method.
            Dim results() As Object = Me.Invoke("mpReturnLinkAndFileNameAccordintToPrjType", New Object() {prjtype})
            ' CType raises InvalidCastException if results(0) holds anything other than a
            ' DataTable; Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the overload that starts the call.
        ''' </summary>
        Public Overloads Sub mpReturnLinkAndFileNameAccordintToPrjTypeAsync(ByVal prjtype As String)
            Me.mpReturnLinkAndFileNameAccordintToPrjTypeAsync(prjtype, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnLinkAndFileNameAccordintToPrjTypeAsync(ByVal prjtype As String, ByVal userState As Object)
            ' The delegate is created lazily on the first async call and shared by all later ones.
            If (Me.mpReturnLinkAndFileNameAccordintToPrjTypeOperationCompleted Is Nothing) Then
                Me.mpReturnLinkAndFileNameAccordintToPrjTypeOperationCompleted = AddressOf Me.OnmpReturnLinkAndFileNameAccordintToPrjTypeOperationCompleted
            End If
            ' The call runs in the background; its outcome arrives only through
            ' mpReturnLinkAndFileNameAccordintToPrjTypeCompleted, never as a return value.
            Me.InvokeAsync("mpReturnLinkAndFileNameAccordintToPrjType", New Object() {prjtype}, Me.mpReturnLinkAndFileNameAccordintToPrjTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnLinkAndFileNameAccordintToPrjTypeOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed result is dropped.
            If (Not (Me.mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args take Results as an array; the operation's value sits at index 0,
                ' as in the blocking form.
                RaiseEvent mpReturnLinkAndFileNameAccordintToPrjTypeCompleted(Me, New mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations; only the action string and the
        ''' single licno parameter differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpCheckLicenceAndReturnPRjType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpCheckLicenceAndReturnPRjType(ByVal licno As String) As String
            ' The name string passed to Invoke must match this method's name exactly, including
            ' its mixed case.
            Dim results() As Object = Me.Invoke("mpCheckLicenceAndReturnPRjType", New Object() {licno})
            ' A Nothing reply reaches the caller as Nothing, so callers comparing the string
            ' should allow for that.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub mpCheckLicenceAndReturnPRjTypeAsync(ByVal licno As String)
            Me.mpCheckLicenceAndReturnPRjTypeAsync(licno, Nothing)
        End Sub
        
        Public Overloads Sub mpCheckLicenceAndReturnPRjTypeAsync(ByVal licno As String, ByVal userState As Object)
            ' First-use creation of the shared completion delegate for this operation.
            If (Me.mpCheckLicenceAndReturnPRjTypeOperationCompleted Is Nothing) Then
                Me.mpCheckLicenceAndReturnPRjTypeOperationCompleted = AddressOf Me.OnmpCheckLicenceAndReturnPRjTypeOperationCompleted
            End If
            ' licno is the only value sent; the userState stays on the client and is handed back
            ' unchanged in the completed event args.
            Me.InvokeAsync("mpCheckLicenceAndReturnPRjType", New Object() {licno}, Me.mpCheckLicenceAndReturnPRjTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpCheckLicenceAndReturnPRjTypeOperationCompleted(ByVal arg As Object)
            ' Skips the work when nothing is listening.
            If (Not (Me.mpCheckLicenceAndReturnPRjTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cast to InvokeCompletedEventArgs holds because the base class passes that
                ' type to every completion delegate given to InvokeAsync.
                RaiseEvent mpCheckLicenceAndReturnPRjTypeCompleted(Me, New mpCheckLicenceAndReturnPRjTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding with a single clientsno element in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnSMSAllot", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnSMSAllot(ByVal clientsno As String) As String
            ' Blocks the calling thread for the whole round trip; use the Async overloads to keep
            ' a UI responsive.
            Dim results() As Object = Me.Invoke("mpReturnSMSAllot", New Object() {clientsno})
            ' The reply is a string; any numeric meaning has to be parsed by the caller, and no
            ' conversion happens here.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub mpReturnSMSAllotAsync(ByVal clientsno As String)
            Me.mpReturnSMSAllotAsync(clientsno, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnSMSAllotAsync(ByVal clientsno As String, ByVal userState As Object)
            ' Lazily builds the delegate once per client instance.
            If (Me.mpReturnSMSAllotOperationCompleted Is Nothing) Then
                Me.mpReturnSMSAllotOperationCompleted = AddressOf Me.OnmpReturnSMSAllotOperationCompleted
            End If
            ' Starts the background call; the result is delivered through
            ' mpReturnSMSAllotCompleted.
            Me.InvokeAsync("mpReturnSMSAllot", New Object() {clientsno}, Me.mpReturnSMSAllotOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnSMSAllotOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args are built and the result is discarded.
            If (Not (Me.mpReturnSMSAllotCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the event args as they
                ' came from the base class.
                RaiseEvent mpReturnSMSAllotCompleted(Me, New mpReturnSMSAllotCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding; the request holds one mpLicenseNoORGUIDNo element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnEcomWebsite", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnEcomWebsite(ByVal mpLicenseNoORGUIDNo As String) As String
            ' Blocking call; a fault is thrown as an exception here.
            Dim results() As Object = Me.Invoke("mpReturnEcomWebsite", New Object() {mpLicenseNoORGUIDNo})
            ' Returns results(0) cast to String, Nothing included.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub mpReturnEcomWebsiteAsync(ByVal mpLicenseNoORGUIDNo As String)
            Me.mpReturnEcomWebsiteAsync(mpLicenseNoORGUIDNo, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnEcomWebsiteAsync(ByVal mpLicenseNoORGUIDNo As String, ByVal userState As Object)
            ' The completion delegate is created once and reused.
            If (Me.mpReturnEcomWebsiteOperationCompleted Is Nothing) Then
                Me.mpReturnEcomWebsiteOperationCompleted = AddressOf Me.OnmpReturnEcomWebsiteOperationCompleted
            End If
            ' Returns immediately; completion is reported through mpReturnEcomWebsiteCompleted on
            ' the captured synchronization context.
            Me.InvokeAsync("mpReturnEcomWebsite", New Object() {mpLicenseNoORGUIDNo}, Me.mpReturnEcomWebsiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnEcomWebsiteOperationCompleted(ByVal arg As Object)
            ' Checked so that event args are built only when a handler exists.
            If (Not (Me.mpReturnEcomWebsiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnEcomWebsiteCompleted(Me, New mpReturnEcomWebsiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five string parameters go out as five child elements of the request element, in the
        ''' order listed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asGetOTP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asGetOTP(ByVal asPartyReg As String, ByVal asVerificationCode As String, ByVal asSituationForOTP As String, ByVal asComputerName As String, ByVal asSourceOperator As String) As String
            ' The array order must follow the signature: swapping two entries would send each
            ' value under the other's element name without any error on this side.
            Dim results() As Object = Me.Invoke("asGetOTP", New Object() {asPartyReg, asVerificationCode, asSituationForOTP, asComputerName, asSourceOperator})
            ' The single string reply is returned as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all five values plus a Nothing userState.
        ''' </summary>
        Public Overloads Sub asGetOTPAsync(ByVal asPartyReg As String, ByVal asVerificationCode As String, ByVal asSituationForOTP As String, ByVal asComputerName As String, ByVal asSourceOperator As String)
            Me.asGetOTPAsync(asPartyReg, asVerificationCode, asSituationForOTP, asComputerName, asSourceOperator, Nothing)
        End Sub
        
        Public Overloads Sub asGetOTPAsync(ByVal asPartyReg As String, ByVal asVerificationCode As String, ByVal asSituationForOTP As String, ByVal asComputerName As String, ByVal asSourceOperator As String, ByVal userState As Object)
            ' Lazily creates the shared completion delegate.
            If (Me.asGetOTPOperationCompleted Is Nothing) Then
                Me.asGetOTPOperationCompleted = AddressOf Me.OnasGetOTPOperationCompleted
            End If
            ' Same five-value array as the blocking form; keep the two in step when parameters
            ' change.
            Me.InvokeAsync("asGetOTP", New Object() {asPartyReg, asVerificationCode, asSituationForOTP, asComputerName, asSourceOperator}, Me.asGetOTPOperationCompleted, userState)
        End Sub
        
        Private Sub OnasGetOTPOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.asGetOTPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args carry the reply at Results(0), next to Error and Cancelled.
                RaiseEvent asGetOTPCompleted(Me, New asGetOTPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight string parameters; verdatetime is sent as a string, so its date format is whatever
        ''' the caller builds, with no conversion here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asSaveOTPLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asSaveOTPLog(ByVal UserName As String, ByVal FirmName As String, ByVal LICNo As String, ByVal asVerificationCode As String, ByVal GeneratedOTP As String, ByVal ComputerName As String, ByVal RequestSource As String, ByVal verdatetime As String) As String
            ' Eight-element array in signature order; a missing or extra entry would no longer
            ' line up with the parameters declared on this method.
            Dim results() As Object = Me.Invoke("asSaveOTPLog", New Object() {UserName, FirmName, LICNo, asVerificationCode, GeneratedOTP, ComputerName, RequestSource, verdatetime})
            ' Returns the string reply, or Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the eight values with a Nothing userState.
        ''' </summary>
        Public Overloads Sub asSaveOTPLogAsync(ByVal UserName As String, ByVal FirmName As String, ByVal LICNo As String, ByVal asVerificationCode As String, ByVal GeneratedOTP As String, ByVal ComputerName As String, ByVal RequestSource As String, ByVal verdatetime As String)
            Me.asSaveOTPLogAsync(UserName, FirmName, LICNo, asVerificationCode, GeneratedOTP, ComputerName, RequestSource, verdatetime, Nothing)
        End Sub
        
        Public Overloads Sub asSaveOTPLogAsync(ByVal UserName As String, ByVal FirmName As String, ByVal LICNo As String, ByVal asVerificationCode As String, ByVal GeneratedOTP As String, ByVal ComputerName As String, ByVal RequestSource As String, ByVal verdatetime As String, ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.asSaveOTPLogOperationCompleted Is Nothing) Then
                Me.asSaveOTPLogOperationCompleted = AddressOf Me.OnasSaveOTPLogOperationCompleted
            End If
            ' Starts the call in the background; the eight values must stay in the same order as
            ' in the blocking form.
            Me.InvokeAsync("asSaveOTPLog", New Object() {UserName, FirmName, LICNo, asVerificationCode, GeneratedOTP, ComputerName, RequestSource, verdatetime}, Me.asSaveOTPLogOperationCompleted, userState)
        End Sub
        
        Private Sub OnasSaveOTPLogOperationCompleted(ByVal arg As Object)
            ' Checked to avoid building event args when no one has subscribed.
            If (Not (Me.asSaveOTPLogCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged.
                RaiseEvent asSaveOTPLogCompleted(Me, New asSaveOTPLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fileByte is marked base64Binary, so the bytes travel as base64 text, which is about a
        ''' third larger: every 3 bytes become 4 characters, so a 3,000-byte file is sent as 4,000
        ''' characters inside the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmUploadXMLFileToWeb", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmUploadXMLFileToWeb(ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fileByte() As Byte, ByVal licNo As String) As String
            ' The whole byte array is part of this one request, so the message grows with the file
            ' and the call blocks until the upload and the reply finish.
            Dim results() As Object = Me.Invoke("dmUploadXMLFileToWeb", New Object() {fileName, fileByte, licNo})
            ' The string reply is returned as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub dmUploadXMLFileToWebAsync(ByVal fileName As String, ByVal fileByte() As Byte, ByVal licNo As String)
            Me.dmUploadXMLFileToWebAsync(fileName, fileByte, licNo, Nothing)
        End Sub
        
        Public Overloads Sub dmUploadXMLFileToWebAsync(ByVal fileName As String, ByVal fileByte() As Byte, ByVal licNo As String, ByVal userState As Object)
            ' Lazily creates the completion delegate.
            If (Me.dmUploadXMLFileToWebOperationCompleted Is Nothing) Then
                Me.dmUploadXMLFileToWebOperationCompleted = AddressOf Me.OndmUploadXMLFileToWebOperationCompleted
            End If
            ' The byte array is passed by reference into the argument array, so changing it before
            ' the request is serialized could change what is sent.
            Me.InvokeAsync("dmUploadXMLFileToWeb", New Object() {fileName, fileByte, licNo}, Me.dmUploadXMLFileToWebOperationCompleted, userState)
        End Sub
        
        Private Sub OndmUploadXMLFileToWebOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.dmUploadXMLFileToWebCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The upload's reply arrives at Results(0) of the event args.
                RaiseEvent dmUploadXMLFileToWebCompleted(Me, New dmUploadXMLFileToWebCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding with three string parameters: flName, tableName and licNo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmSaveStockXmlToDBfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmSaveStockXmlToDBfile(ByVal flName As String, ByVal tableName As String, ByVal licNo As String) As String
            ' Values are sent in signature order.
            Dim results() As Object = Me.Invoke("dmSaveStockXmlToDBfile", New Object() {flName, tableName, licNo})
            ' Returns the string reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub dmSaveStockXmlToDBfileAsync(ByVal flName As String, ByVal tableName As String, ByVal licNo As String)
            Me.dmSaveStockXmlToDBfileAsync(flName, tableName, licNo, Nothing)
        End Sub
        
        Public Overloads Sub dmSaveStockXmlToDBfileAsync(ByVal flName As String, ByVal tableName As String, ByVal licNo As String, ByVal userState As Object)
            ' Lazily creates the shared delegate.
            If (Me.dmSaveStockXmlToDBfileOperationCompleted Is Nothing) Then
                Me.dmSaveStockXmlToDBfileOperationCompleted = AddressOf Me.OndmSaveStockXmlToDBfileOperationCompleted
            End If
            ' Starts the background call; the outcome comes through
            ' dmSaveStockXmlToDBfileCompleted.
            Me.InvokeAsync("dmSaveStockXmlToDBfile", New Object() {flName, tableName, licNo}, Me.dmSaveStockXmlToDBfileOperationCompleted, userState)
        End Sub
        
        Private Sub OndmSaveStockXmlToDBfileOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.dmSaveStockXmlToDBfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cast holds because InvokeAsync always reports through
                ' InvokeCompletedEventArgs.
                RaiseEvent dmSaveStockXmlToDBfileCompleted(Me, New dmSaveStockXmlToDBfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two string parameters, filename and licNo, wrapped in the request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmChangeFlagForDeletedInvoices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmChangeFlagForDeletedInvoices(ByVal filename As String, ByVal licNo As String) As String
            ' Blocking call; faults are thrown as exceptions.
            Dim results() As Object = Me.Invoke("dmChangeFlagForDeletedInvoices", New Object() {filename, licNo})
            ' The string reply is returned as is.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub dmChangeFlagForDeletedInvoicesAsync(ByVal filename As String, ByVal licNo As String)
            Me.dmChangeFlagForDeletedInvoicesAsync(filename, licNo, Nothing)
        End Sub
        
        Public Overloads Sub dmChangeFlagForDeletedInvoicesAsync(ByVal filename As String, ByVal licNo As String, ByVal userState As Object)
            ' Creates the completion delegate once.
            If (Me.dmChangeFlagForDeletedInvoicesOperationCompleted Is Nothing) Then
                Me.dmChangeFlagForDeletedInvoicesOperationCompleted = AddressOf Me.OndmChangeFlagForDeletedInvoicesOperationCompleted
            End If
            ' Background call; completion goes to
            ' OndmChangeFlagForDeletedInvoicesOperationCompleted.
            Me.InvokeAsync("dmChangeFlagForDeletedInvoices", New Object() {filename, licNo}, Me.dmChangeFlagForDeletedInvoicesOperationCompleted, userState)
        End Sub
        
        Private Sub OndmChangeFlagForDeletedInvoicesOperationCompleted(ByVal arg As Object)
            ' Skipped when no one listens.
            If (Not (Me.dmChangeFlagForDeletedInvoicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion data into the operation-specific event args.
                RaiseEvent dmChangeFlagForDeletedInvoicesCompleted(Me, New dmChangeFlagForDeletedInvoicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single licno parameter, wrapped literal binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmGetBillSetName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmGetBillSetName(ByVal licno As String) As String
            ' Blocks for the round trip.
            Dim results() As Object = Me.Invoke("dmGetBillSetName", New Object() {licno})
            ' Returns results(0) as String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub dmGetBillSetNameAsync(ByVal licno As String)
            Me.dmGetBillSetNameAsync(licno, Nothing)
        End Sub
        
        Public Overloads Sub dmGetBillSetNameAsync(ByVal licno As String, ByVal userState As Object)
            ' Lazily creates the shared delegate.
            If (Me.dmGetBillSetNameOperationCompleted Is Nothing) Then
                Me.dmGetBillSetNameOperationCompleted = AddressOf Me.OndmGetBillSetNameOperationCompleted
            End If
            ' Starts the call; the reply is delivered through dmGetBillSetNameCompleted.
            Me.InvokeAsync("dmGetBillSetName", New Object() {licno}, Me.dmGetBillSetNameOperationCompleted, userState)
        End Sub
        
        Private Sub OndmGetBillSetNameOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler exists.
            If (Not (Me.dmGetBillSetNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) of the event args holds the reply.
                RaiseEvent dmGetBillSetNameCompleted(Me, New dmGetBillSetNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is marked base64Binary, so the server's base64 text is decoded back into bytes
        ''' on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmDownloadBillSettingPmsw", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmDownloadBillSettingPmsw() As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' New Object(-1) {} declares an upper bound of -1, which gives a zero-length array,
            ' matching an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("dmDownloadBillSettingPmsw", New Object(-1) {})
            ' CType to Byte() passes Nothing through, so callers should allow for a Nothing array
            ' as well as an empty one.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub dmDownloadBillSettingPmswAsync()
            Me.dmDownloadBillSettingPmswAsync(Nothing)
        End Sub
        
        Public Overloads Sub dmDownloadBillSettingPmswAsync(ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.dmDownloadBillSettingPmswOperationCompleted Is Nothing) Then
                Me.dmDownloadBillSettingPmswOperationCompleted = AddressOf Me.OndmDownloadBillSettingPmswOperationCompleted
            End If
            ' The async form also sends an empty argument array, since the operation takes no
            ' parameters.
            Me.InvokeAsync("dmDownloadBillSettingPmsw", New Object(-1) {}, Me.dmDownloadBillSettingPmswOperationCompleted, userState)
        End Sub
        
        Private Sub OndmDownloadBillSettingPmswOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing is subscribed.
            If (Not (Me.dmDownloadBillSettingPmswCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The decoded byte array sits at Results(0) of the event args.
                RaiseEvent dmDownloadBillSettingPmswCompleted(Me, New dmDownloadBillSettingPmswCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One licno parameter; the reply is a byte array carried as base64 text and decoded on
        ''' arrival.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmAutoDownloadXmlFileToWnd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmAutoDownloadXmlFileToWnd(ByVal licno As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks until the whole byte array has been received.
            Dim results() As Object = Me.Invoke("dmAutoDownloadXmlFileToWnd", New Object() {licno})
            ' Cast to Byte(); an invalid cast throws, and Nothing passes through.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub dmAutoDownloadXmlFileToWndAsync(ByVal licno As String)
            Me.dmAutoDownloadXmlFileToWndAsync(licno, Nothing)
        End Sub
        
        Public Overloads Sub dmAutoDownloadXmlFileToWndAsync(ByVal licno As String, ByVal userState As Object)
            ' Lazily creates the shared delegate.
            If (Me.dmAutoDownloadXmlFileToWndOperationCompleted Is Nothing) Then
                Me.dmAutoDownloadXmlFileToWndOperationCompleted = AddressOf Me.OndmAutoDownloadXmlFileToWndOperationCompleted
            End If
            ' Background call; the bytes arrive through dmAutoDownloadXmlFileToWndCompleted.
            Me.InvokeAsync("dmAutoDownloadXmlFileToWnd", New Object() {licno}, Me.dmAutoDownloadXmlFileToWndOperationCompleted, userState)
        End Sub
        
        Private Sub OndmAutoDownloadXmlFileToWndOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.dmAutoDownloadXmlFileToWndCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the byte result along at Results(0).
                RaiseEvent dmAutoDownloadXmlFileToWndCompleted(Me, New dmAutoDownloadXmlFileToWndCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Separate operation from dmAutoDownloadXmlFileToWnd: the underscore and suffix are part
        ''' of the action and name strings, which must match exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmAutoDownloadXmlFileToWnd_Money", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmAutoDownloadXmlFileToWnd_Money(ByVal licno As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The operation name string includes the _Money suffix; dropping it would call the
            ' other operation's metadata name and fail.
            Dim results() As Object = Me.Invoke("dmAutoDownloadXmlFileToWnd_Money", New Object() {licno})
            ' Returns the decoded bytes cast to Byte().
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub dmAutoDownloadXmlFileToWnd_MoneyAsync(ByVal licno As String)
            Me.dmAutoDownloadXmlFileToWnd_MoneyAsync(licno, Nothing)
        End Sub
        
        Public Overloads Sub dmAutoDownloadXmlFileToWnd_MoneyAsync(ByVal licno As String, ByVal userState As Object)
            ' Creates the completion delegate once per client.
            If (Me.dmAutoDownloadXmlFileToWnd_MoneyOperationCompleted Is Nothing) Then
                Me.dmAutoDownloadXmlFileToWnd_MoneyOperationCompleted = AddressOf Me.OndmAutoDownloadXmlFileToWnd_MoneyOperationCompleted
            End If
            ' Starts the call in the background.
            Me.InvokeAsync("dmAutoDownloadXmlFileToWnd_Money", New Object() {licno}, Me.dmAutoDownloadXmlFileToWnd_MoneyOperationCompleted, userState)
        End Sub
        
        Private Sub OndmAutoDownloadXmlFileToWnd_MoneyOperationCompleted(ByVal arg As Object)
            ' Skipped when no one listens.
            If (Not (Me.dmAutoDownloadXmlFileToWnd_MoneyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The decoded bytes arrive at Results(0) of the event args.
                RaiseEvent dmAutoDownloadXmlFileToWnd_MoneyCompleted(Me, New dmAutoDownloadXmlFileToWnd_MoneyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two string parameters, licno then tablename, each sent as its own child element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetails(ByVal licno As String, ByVal tablename As String) As String
            ' The order licno, tablename must match the signature.
            Dim results() As Object = Me.Invoke("mpReturnTableDetails", New Object() {licno, tablename})
            ' Returns the string reply, or Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload for callers that do not need to tell completions apart.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsAsync(ByVal licno As String, ByVal tablename As String)
            ' Forwards both values with a Nothing userState to the overload that starts the
            ' background call.
            Me.mpReturnTableDetailsAsync(licno, tablename, Nothing)
        End Sub
        
    End Class
    
End Namespace
