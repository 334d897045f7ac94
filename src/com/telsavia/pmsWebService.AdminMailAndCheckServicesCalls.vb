' Wraps each remote SOAP operation in client methods on a SoapHttpClientProtocol subclass. The
' blocking function packs its arguments into an object array, calls Invoke and casts element 0 of
' the reply. Most operations also get a pair of Async overloads and a private completion handler.
' The Async path passes the same argument array to InvokeAsync with a lazily created callback;
' when the call ends, that handler wraps the base class's results, error, cancel flag and user
' state in an operation-specific args object and raises the matching Completed event. The name
' string given to Invoke or InvokeAsync must equal a method of this class that carries the SOAP
' attribute, because the base class finds the message layout by that name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the SendSMSAdminRegistration exchange without blocking. The three strings go in
        ''' this array order, which must match the parameter order of the SOAP method of that name.
        ''' userState comes back unchanged as UserState in the completion args, so a caller can tell
        ''' overlapping calls apart.
        ''' </summary>
        Public Overloads Sub SendSMSAdminRegistrationAsync(ByVal msg As String, ByVal confmsg As String, ByVal custmobile As String, ByVal userState As Object)
            ' The callback field stays Nothing until the first asynchronous call of this
            ' operation. The delegate is then built once and reused by every later call.
            If (Me.SendSMSAdminRegistrationOperationCompleted Is Nothing) Then
                Me.SendSMSAdminRegistrationOperationCompleted = AddressOf Me.OnSendSMSAdminRegistrationOperationCompleted
            End If
            ' Returns at once. A SOAP fault or transport failure during the exchange is not thrown
            ' here; it arrives later in the Error property of the completion args.
            Me.InvokeAsync("SendSMSAdminRegistration", New Object() {msg, confmsg, custmobile}, Me.SendSMSAdminRegistrationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the exchange ends. The call is posted through the
        ''' synchronization context captured when InvokeAsync started, so a caller on a UI thread
        ''' receives the Completed event on that thread.
        ''' </summary>
        Private Sub OnSendSMSAdminRegistrationOperationCompleted(ByVal arg As Object)
            ' SendSMSAdminRegistrationCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event. With no handler attached it is Nothing, and the outcome is
            ' dropped without building any event args.
            If (Not (Me.SendSMSAdminRegistrationCompletedEvent) Is Nothing) Then
                ' The object InvokeAsync hands its callback is an InvokeCompletedEventArgs, so
                ' this direct cast holds; any other object here would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the decoded reply with its value at index 0. When the call failed,
                ' Error carries the exception, and the results are not a usable reply.
                RaiseEvent SendSMSAdminRegistrationCompleted(Me, New SendSMSAdminRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the five arguments become child elements of one element named
        ''' after the operation, in the request namespace. The reply is read from a wrapping
        ''' response element in the response namespace. The first string is sent as the SOAPAction
        ''' header. If any of these names differs from what the server expects, the call is rejected
        ''' or misread.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendMailAdminRegistration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMailAdminRegistration(ByVal adminsubject As String, ByVal adminmatter As String, ByVal clientemail As String, ByVal clientsub As String, ByVal clientmatter As String) As String
            ' Invoke blocks the calling thread until the reply arrives. A server fault is thrown
            ' from here as a SoapException, and a network failure as a WebException.
            Dim results() As Object = Me.Invoke("SendMailAdminRegistration", New Object() {adminsubject, adminmatter, clientemail, clientsub, clientmatter})
            ' Element 0 is the operation's return value. If the reply carries no value, CType of
            ' Nothing to String yields Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completion args for calls started
        ''' this way all carry Nothing as UserState, so they can't be told apart from one another.
        ''' </summary>
        Public Overloads Sub SendMailAdminRegistrationAsync(ByVal adminsubject As String, ByVal adminmatter As String, ByVal clientemail As String, ByVal clientsub As String, ByVal clientmatter As String)
            Me.SendMailAdminRegistrationAsync(adminsubject, adminmatter, clientemail, clientsub, clientmatter, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the same five-value array, in the same order, as the blocking
        ''' SendMailAdminRegistration, so both paths send an identical request body.
        ''' </summary>
        Public Overloads Sub SendMailAdminRegistrationAsync(ByVal adminsubject As String, ByVal adminmatter As String, ByVal clientemail As String, ByVal clientsub As String, ByVal clientmatter As String, ByVal userState As Object)
            ' Each operation has its own callback field and handler. Pointing two operations at
            ' one delegate would raise the wrong Completed event with the wrong args type.
            If (Me.SendMailAdminRegistrationOperationCompleted Is Nothing) Then
                Me.SendMailAdminRegistrationOperationCompleted = AddressOf Me.OnSendMailAdminRegistrationOperationCompleted
            End If
            Me.InvokeAsync("SendMailAdminRegistration", New Object() {adminsubject, adminmatter, clientemail, clientsub, clientmatter}, Me.SendMailAdminRegistrationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for SendMailAdminRegistration only. It converts the generic args into
        ''' SendMailAdminRegistrationCompletedEventArgs so subscribers get a type tied to this
        ''' operation.
        ''' </summary>
        Private Sub OnSendMailAdminRegistrationOperationCompleted(ByVal arg As Object)
            ' Testing the backing field before casting avoids any work when nobody listens. A
            ' handler attached after the call started still receives the event, because the check
            ' runs at completion time.
            If (Not (Me.SendMailAdminRegistrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMailAdminRegistrationCompleted(Me, New SendMailAdminRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AttFName is a string array, so the serializer writes it as one element holding a child
        ''' element per name. The server receives the whole list of attachment names in a single
        ''' request along with address, subject and body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendMailWithMultiAttachmentjk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMailWithMultiAttachmentjk(ByVal email As String, ByVal Subject As String, ByVal Matter As String, ByVal AttFName() As String) As String
            ' The four values are boxed into the object array positionally. Swapping Subject and
            ' Matter here would compile but send each value under the other's element.
            Dim results() As Object = Me.Invoke("SendMailWithMultiAttachmentjk", New Object() {email, Subject, Matter, AttFName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing so the five-argument version does all
        ''' the work.
        ''' </summary>
        Public Overloads Sub SendMailWithMultiAttachmentjkAsync(ByVal email As String, ByVal Subject As String, ByVal Matter As String, ByVal AttFName() As String)
            Me.SendMailWithMultiAttachmentjkAsync(email, Subject, Matter, AttFName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array passed to the asynchronous call is the same one the blocking call builds, so
        ''' both paths produce identical requests.
        ''' </summary>
        Public Overloads Sub SendMailWithMultiAttachmentjkAsync(ByVal email As String, ByVal Subject As String, ByVal Matter As String, ByVal AttFName() As String, ByVal userState As Object)
            If (Me.SendMailWithMultiAttachmentjkOperationCompleted Is Nothing) Then
                Me.SendMailWithMultiAttachmentjkOperationCompleted = AddressOf Me.OnSendMailWithMultiAttachmentjkOperationCompleted
            End If
            Me.InvokeAsync("SendMailWithMultiAttachmentjk", New Object() {email, Subject, Matter, AttFName}, Me.SendMailWithMultiAttachmentjkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished SendMailWithMultiAttachmentjk call, whether that call succeeded,
        ''' failed or was cancelled; the args tell which.
        ''' </summary>
        Private Sub OnSendMailWithMultiAttachmentjkOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMailWithMultiAttachmentjkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMailWithMultiAttachmentjkCompleted(Me, New SendMailWithMultiAttachmentjkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XmlElementAttribute with DataType base64Binary makes the byte array travel as Base64
        ''' text, growing it by a third. For example, 3,000 bytes become 4,000 characters, and 10
        ''' bytes are padded up to 16 characters because Base64 works in 3-byte groups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadFileOnServerjk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadFileOnServerjk(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileInBinary() As Byte, ByVal FileName As String) As String
            ' Only the byte array and the file name go over the wire. The whole file must already
            ' sit in memory as one array before this call.
            Dim results() As Object = Me.Invoke("UploadFileOnServerjk", New Object() {FileInBinary, FileName})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState; the upload then runs in the background while the
        ''' caller keeps the byte array it passed.
        ''' </summary>
        Public Overloads Sub UploadFileOnServerjkAsync(ByVal FileInBinary() As Byte, ByVal FileName As String)
            Me.UploadFileOnServerjkAsync(FileInBinary, FileName, Nothing)
        End Sub
        
        Public Overloads Sub UploadFileOnServerjkAsync(ByVal FileInBinary() As Byte, ByVal FileName As String, ByVal userState As Object)
            If (Me.UploadFileOnServerjkOperationCompleted Is Nothing) Then
                Me.UploadFileOnServerjkOperationCompleted = AddressOf Me.OnUploadFileOnServerjkOperationCompleted
            End If
            Me.InvokeAsync("UploadFileOnServerjk", New Object() {FileInBinary, FileName}, Me.UploadFileOnServerjkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the upload outcome in UploadFileOnServerjkCompletedEventArgs; the string reply
        ''' sits at index 0 of Results.
        ''' </summary>
        Private Sub OnUploadFileOnServerjkOperationCompleted(ByVal arg As Object)
            If (Not (Me.UploadFileOnServerjkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadFileOnServerjkCompleted(Me, New UploadFileOnServerjkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an array of names, so one request carries every file name to remove instead of one
        ''' request per file.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFileOnServerjk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteFileOnServerjk(ByVal AttFName() As String) As String
            ' Wrapping the array in a one-element object array is required. Passing AttFName
            ' itself would spread its strings over the parameter list and break the positional
            ' match with the single SOAP parameter.
            Dim results() As Object = Me.Invoke("DeleteFileOnServerjk", New Object() {AttFName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteFileOnServerjkAsync(ByVal AttFName() As String)
            Me.DeleteFileOnServerjkAsync(AttFName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same single-element wrapping as the blocking call; userState travels only inside the
        ''' client and is never sent to the server.
        ''' </summary>
        Public Overloads Sub DeleteFileOnServerjkAsync(ByVal AttFName() As String, ByVal userState As Object)
            If (Me.DeleteFileOnServerjkOperationCompleted Is Nothing) Then
                Me.DeleteFileOnServerjkOperationCompleted = AddressOf Me.OnDeleteFileOnServerjkOperationCompleted
            End If
            Me.InvokeAsync("DeleteFileOnServerjk", New Object() {AttFName}, Me.DeleteFileOnServerjkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteFileOnServerjkCompleted with the string reply, or with the exception when
        ''' the delete request failed.
        ''' </summary>
        Private Sub OnDeleteFileOnServerjkOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFileOnServerjkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFileOnServerjkCompleted(Me, New DeleteFileOnServerjkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one returns a string array rather than a single
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mailCredentialjk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mailCredentialjk(ByVal CredentialFileName As String) As String()
            ' The one file-name argument is wrapped in a one-element array to match the single
            ' SOAP parameter.
            Dim results() As Object = Me.Invoke("mailCredentialjk", New Object() {CredentialFileName})
            ' The serializer builds a String() from the reply element, so the cast succeeds. It
            ' yields Nothing when the reply holds no array.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub mailCredentialjkAsync(ByVal CredentialFileName As String)
            Me.mailCredentialjkAsync(CredentialFileName, Nothing)
        End Sub
        
        Public Overloads Sub mailCredentialjkAsync(ByVal CredentialFileName As String, ByVal userState As Object)
            If (Me.mailCredentialjkOperationCompleted Is Nothing) Then
                Me.mailCredentialjkOperationCompleted = AddressOf Me.OnmailCredentialjkOperationCompleted
            End If
            ' Same name string as the blocking call, so both paths are described by the same SOAP
            ' method attributes.
            Me.InvokeAsync("mailCredentialjk", New Object() {CredentialFileName}, Me.mailCredentialjkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds mailCredentialjkCompletedEventArgs, whose reply value at index 0 of Results is
        ''' the string array.
        ''' </summary>
        Private Sub OnmailCredentialjkOperationCompleted(ByVal arg As Object)
            If (Not (Me.mailCredentialjkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mailCredentialjkCompleted(Me, New mailCredentialjkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Operation with no parameters: the request is just the empty wrapper element named after
        ''' it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelloWorld", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' New Object(-1) {} is a zero-length array, since the upper bound is -1. It matches
            ' the empty parameter list.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Zero-argument overload; the state-taking version below does the actual start.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' The empty argument array is rebuilt on each call.
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises HelloWorldCompleted with the single string reply, if any handler is attached.
        ''' </summary>
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the asPartyReg string and returns the server's string reply unchanged; no
        ''' parsing happens on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSGetRemainingSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSGetRemainingSMS(ByVal asPartyReg As String) As String
            ' The returned text is passed back as is, so any conversion of its contents is the
            ' caller's task.
            Dim results() As Object = Me.Invoke("asWSGetRemainingSMS", New Object() {asPartyReg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSGetRemainingSMSAsync(ByVal asPartyReg As String)
            Me.asWSGetRemainingSMSAsync(asPartyReg, Nothing)
        End Sub
        
        Public Overloads Sub asWSGetRemainingSMSAsync(ByVal asPartyReg As String, ByVal userState As Object)
            If (Me.asWSGetRemainingSMSOperationCompleted Is Nothing) Then
                Me.asWSGetRemainingSMSOperationCompleted = AddressOf Me.OnasWSGetRemainingSMSOperationCompleted
            End If
            ' One-element argument array, matching the single parameter of the blocking call.
            Me.InvokeAsync("asWSGetRemainingSMS", New Object() {asPartyReg}, Me.asWSGetRemainingSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the reply through asWSGetRemainingSMSCompletedEventArgs when at least one
        ''' handler is attached.
        ''' </summary>
        Private Sub OnasWSGetRemainingSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSGetRemainingSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSGetRemainingSMSCompleted(Me, New asWSGetRemainingSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' asServiceType and asCheckRegistrationValidity are written as XML integer and boolean
        ''' text, e.g. 2 and true. asCurrentDate is a plain String, so whatever date format the
        ''' caller builds is sent with no conversion here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSCheckServices_G290515", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSCheckServices_G290515(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
            ' The Integer and Boolean are boxed into the object array. Their positions must stay
            ' second-to-none and last to line up with the parameter list.
            Dim results() As Object = Me.Invoke("asWSCheckServices_G290515", New Object() {asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSCheckServices_G290515Async(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean)
            Me.asWSCheckServices_G290515Async(asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity, Nothing)
        End Sub
        
        Public Overloads Sub asWSCheckServices_G290515Async(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean, ByVal userState As Object)
            If (Me.asWSCheckServices_G290515OperationCompleted Is Nothing) Then
                Me.asWSCheckServices_G290515OperationCompleted = AddressOf Me.OnasWSCheckServices_G290515OperationCompleted
            End If
            ' Passes the same four values as the blocking call; the boxed Integer and Boolean are
            ' serialized only when the request is actually written.
            Me.InvokeAsync("asWSCheckServices_G290515", New Object() {asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity}, Me.asWSCheckServices_G290515OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event for the asWSCheckServices_G290515 operation only; the other check
        ''' operations each have their own handler.
        ''' </summary>
        Private Sub OnasWSCheckServices_G290515OperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSCheckServices_G290515CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSCheckServices_G290515Completed(Me, New asWSCheckServices_G290515CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four-parameter signature as asWSCheckServices_G290515 and
        ''' asWSCheckServices_G180914. Only the operation name and SOAPAction differ, so calling the
        ''' wrong one compiles fine and reaches a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSCheckServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSCheckServices(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
            ' The name string must read exactly asWSCheckServices, without a suffix, or the base
            ' class picks up a different method's message layout.
            Dim results() As Object = Me.Invoke("asWSCheckServices", New Object() {asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSCheckServicesAsync(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean)
            Me.asWSCheckServicesAsync(asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity, Nothing)
        End Sub
        
        Public Overloads Sub asWSCheckServicesAsync(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean, ByVal userState As Object)
            If (Me.asWSCheckServicesOperationCompleted Is Nothing) Then
                Me.asWSCheckServicesOperationCompleted = AddressOf Me.OnasWSCheckServicesOperationCompleted
            End If
            ' Shares nothing with the suffixed check operations except the base class; its
            ' callback field and event are separate.
            Me.InvokeAsync("asWSCheckServices", New Object() {asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity}, Me.asWSCheckServicesOperationCompleted, userState)
        End Sub
        
        Private Sub OnasWSCheckServicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSCheckServicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSCheckServicesCompleted(Me, New asWSCheckServicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third variant with the identical signature; the suffix in its name is the only thing
        ''' that selects this server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSCheckServices_G180914", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSCheckServices_G180914(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean) As String
            ' Sends the same four positional values as the other check variants.
            Dim results() As Object = Me.Invoke("asWSCheckServices_G180914", New Object() {asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSCheckServices_G180914Async(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean)
            Me.asWSCheckServices_G180914Async(asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity, Nothing)
        End Sub
        
        Public Overloads Sub asWSCheckServices_G180914Async(ByVal asServiceType As Integer, ByVal asPartyReg As String, ByVal asCurrentDate As String, ByVal asCheckRegistrationValidity As Boolean, ByVal userState As Object)
            If (Me.asWSCheckServices_G180914OperationCompleted Is Nothing) Then
                Me.asWSCheckServices_G180914OperationCompleted = AddressOf Me.OnasWSCheckServices_G180914OperationCompleted
            End If
            ' Any number of calls can be started before earlier ones finish; each result is told
            ' apart only by its userState.
            Me.InvokeAsync("asWSCheckServices_G180914", New Object() {asServiceType, asPartyReg, asCurrentDate, asCheckRegistrationValidity}, Me.asWSCheckServices_G180914OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds asWSCheckServices_G180914CompletedEventArgs from the generic completion data.
        ''' </summary>
        Private Sub OnasWSCheckServices_G180914OperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSCheckServices_G180914CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSCheckServices_G180914Completed(Me, New asWSCheckServices_G180914CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One of three SMS operations with identical four-string signatures: party registration,
        ''' mobile number, message text and a client URL. As with the check operations, the
        ''' operation name alone decides which server routine runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSSendClientSMS_030715", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSSendClientSMS_030715(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
            ' The message text is sent as given. Any length or character limits are applied by the
            ' server, not here.
            Dim results() As Object = Me.Invoke("asWSSendClientSMS_030715", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSSendClientSMS_030715Async(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String)
            Me.asWSSendClientSMS_030715Async(asPartyReg, asMobileNo, asMessageToSend, asClientURL, Nothing)
        End Sub
        
        Public Overloads Sub asWSSendClientSMS_030715Async(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String, ByVal userState As Object)
            If (Me.asWSSendClientSMS_030715OperationCompleted Is Nothing) Then
                Me.asWSSendClientSMS_030715OperationCompleted = AddressOf Me.OnasWSSendClientSMS_030715OperationCompleted
            End If
            ' Argument order in this array must mirror the blocking call. Swapping the mobile
            ' number and message strings would compile and send each under the other's element.
            Me.InvokeAsync("asWSSendClientSMS_030715", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL}, Me.asWSSendClientSMS_030715OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises asWSSendClientSMS_030715Completed carrying the server's string reply or the
        ''' failure.
        ''' </summary>
        Private Sub OnasWSSendClientSMS_030715OperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSSendClientSMS_030715CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSSendClientSMS_030715Completed(Me, New asWSSendClientSMS_030715CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unsuffixed SMS operation; the request layout is the same as the suffixed one, only the
        ''' wrapper element name and SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSSendClientSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSSendClientSMS(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
            Dim results() As Object = Me.Invoke("asWSSendClientSMS", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSSendClientSMSAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String)
            Me.asWSSendClientSMSAsync(asPartyReg, asMobileNo, asMessageToSend, asClientURL, Nothing)
        End Sub
        
        Public Overloads Sub asWSSendClientSMSAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String, ByVal userState As Object)
            If (Me.asWSSendClientSMSOperationCompleted Is Nothing) Then
                Me.asWSSendClientSMSOperationCompleted = AddressOf Me.OnasWSSendClientSMSOperationCompleted
            End If
            ' Reuses this operation's cached callback delegate after the first call.
            Me.InvokeAsync("asWSSendClientSMS", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL}, Me.asWSSendClientSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unsuffixed SMS operation; it is independent of the
        ''' promotional and suffixed variants.
        ''' </summary>
        Private Sub OnasWSSendClientSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSSendClientSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSSendClientSMSCompleted(Me, New asWSSendClientSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Promotional SMS variant with the same four-string signature as the other SMS operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSSendClientSMSPROMOTIONAL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSSendClientSMSPROMOTIONAL(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
            ' Blocks until the server replies; the returned string is the raw reply text.
            Dim results() As Object = Me.Invoke("asWSSendClientSMSPROMOTIONAL", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSSendClientSMSPROMOTIONALAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String)
            Me.asWSSendClientSMSPROMOTIONALAsync(asPartyReg, asMobileNo, asMessageToSend, asClientURL, Nothing)
        End Sub
        
        Public Overloads Sub asWSSendClientSMSPROMOTIONALAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String, ByVal userState As Object)
            If (Me.asWSSendClientSMSPROMOTIONALOperationCompleted Is Nothing) Then
                Me.asWSSendClientSMSPROMOTIONALOperationCompleted = AddressOf Me.OnasWSSendClientSMSPROMOTIONALOperationCompleted
            End If
            ' Same four values in the same positions as the blocking promotional call.
            Me.InvokeAsync("asWSSendClientSMSPROMOTIONAL", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL}, Me.asWSSendClientSMSPROMOTIONALOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises asWSSendClientSMSPROMOTIONALCompleted with the string reply, or with the error
        ''' when the send failed.
        ''' </summary>
        Private Sub OnasWSSendClientSMSPROMOTIONALOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSSendClientSMSPROMOTIONALCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSSendClientSMSPROMOTIONALCompleted(Me, New asWSSendClientSMSPROMOTIONALCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters; the returned string is whatever link text the server supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSGetOnlineSMSLink", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSGetOnlineSMSLink() As String
            ' Zero-length argument array again, because the operation takes nothing.
            Dim results() As Object = Me.Invoke("asWSGetOnlineSMSLink", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSGetOnlineSMSLinkAsync()
            Me.asWSGetOnlineSMSLinkAsync(Nothing)
        End Sub
        
        Public Overloads Sub asWSGetOnlineSMSLinkAsync(ByVal userState As Object)
            If (Me.asWSGetOnlineSMSLinkOperationCompleted Is Nothing) Then
                Me.asWSGetOnlineSMSLinkOperationCompleted = AddressOf Me.OnasWSGetOnlineSMSLinkOperationCompleted
            End If
            ' Starts the no-argument call in the background; the reply comes back through the
            ' completion event.
            Me.InvokeAsync("asWSGetOnlineSMSLink", New Object(-1) {}, Me.asWSGetOnlineSMSLinkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the link string, via asWSGetOnlineSMSLinkCompletedEventArgs, to any attached
        ''' handler.
        ''' </summary>
        Private Sub OnasWSGetOnlineSMSLinkOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSGetOnlineSMSLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asWSGetOnlineSMSLinkCompleted(Me, New asWSGetOnlineSMSLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable. The serializer reads the table's schema and rows from the reply,
        ''' because DataTable reads its own XML through IXmlSerializable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asReturnMessageForClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asReturnMessageForClient(ByVal asProductId As String, ByVal asDate As String) As System.Data.DataTable
            ' Two strings, product id then date, go into the array positionally. The date is sent
            ' as text in whatever format the caller chose.
            Dim results() As Object = Me.Invoke("asReturnMessageForClient", New Object() {asProductId, asDate})
            ' The cast yields Nothing when the reply holds no table, so callers must check for
            ' Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
