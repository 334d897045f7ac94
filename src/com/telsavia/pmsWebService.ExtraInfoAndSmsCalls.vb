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
        ''' Completion callback for the pmsUpdateDownlm operation, handed to InvokeAsync through its
        ''' delegate field. It runs after the SOAP reply arrives, fails or is cancelled, and turns
        ''' the generic completion data into the operation's own event.
        ''' </summary>
        Private Sub OnpmsUpdateDownlmOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the pmsUpdateDownlmCompleted event is Nothing when no
            ' handler is attached. In that case the result, including any error, is dropped and no
            ' event fires.
            If (Not (Me.pmsUpdateDownlmCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands the callback an InvokeCompletedEventArgs, so this cast
                ' holds for calls started through this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. The caller's
                ' userState comes back here so a handler can tell apart several calls that are in
                ' flight at once.
                RaiseEvent pmsUpdateDownlmCompleted(Me, New pmsUpdateDownlmCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpPerformNewRequest", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpPerformNewRequest(ByVal name As String, ByVal mobile As String, ByVal orgname As String, ByVal email As String, ByVal state As String, ByVal place As String, ByVal licno As String, ByVal query As String) As String
            ' Invoke blocks the calling thread until the SOAP reply arrives. The name must match a
            ' method of this class that carries a SoapDocumentMethodAttribute. The array elements
            ' are matched to that method's parameters by position, so name, mobile and the rest
            ' must stay in signature order. A SOAP fault is raised as a SoapException.
            Dim results() As Object = Me.Invoke("mpPerformNewRequest", New Object() {name, mobile, orgname, email, state, place, licno, query})
            ' With one return value, results holds a single element. CType yields Nothing when the
            ' reply carries no value, so callers should be ready for a Nothing string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpPerformNewRequestAsync(ByVal name As String, ByVal mobile As String, ByVal orgname As String, ByVal email As String, ByVal state As String, ByVal place As String, ByVal licno As String, ByVal query As String)
            ' Passing Nothing as userState means the completion event's UserState will be Nothing,
            ' so this overload gives the handler no way to tell one call from another.
            Me.mpPerformNewRequestAsync(name, mobile, orgname, email, state, place, licno, query, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpPerformNewRequestAsync(ByVal name As String, ByVal mobile As String, ByVal orgname As String, ByVal email As String, ByVal state As String, ByVal place As String, ByVal licno As String, ByVal query As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and kept in this
            ' field, so every later call of this operation passes the same delegate instance
            ' instead of allocating a new one.
            If (Me.mpPerformNewRequestOperationCompleted Is Nothing) Then
                Me.mpPerformNewRequestOperationCompleted = AddressOf Me.OnmpPerformNewRequestOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the reply. When the reply arrives,
            ' or when the call fails or is cancelled, the stored delegate is posted back through
            ' the synchronization context captured at this point. That context can be a UI thread,
            ' which is where the completion handler then runs.
            Me.InvokeAsync("mpPerformNewRequest", New Object() {name, mobile, orgname, email, state, place, licno, query}, Me.mpPerformNewRequestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for mpPerformNewRequest. It runs in the context captured by
        ''' InvokeAsync, not on the thread that received the HTTP reply.
        ''' </summary>
        Private Sub OnmpPerformNewRequestOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached. Otherwise a failed
            ' asynchronous request goes unnoticed.
            If (Not (Me.mpPerformNewRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' mpPerformNewRequestCompletedEventArgs is built from the same four values that
                ' every completion callback in this class forwards: results, error, cancelled flag
                ' and user state.
                RaiseEvent mpPerformNewRequestCompleted(Me, New mpPerformNewRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpSendMailAdmin1All", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpSendMailAdmin1All(ByVal Subject As String, ByVal Matter As String, ByVal Filename As String, ByVal ConfirmationEmailIdToSend As String, ByVal confirmatonSubject As String, ByVal confirmationMatter As String, ByVal mainmailenablehtml As Boolean, ByVal confmailenablehtml As Boolean, ByVal mainmailattFilePath As String, ByVal submailattFilePath As String) As String
            ' The ten values are serialized in this exact order as child elements of the wrapped
            ' request. The two Boolean flags go out as XML booleans between the text fields and
            ' the two path strings. Swapping any of the equally typed String arguments would
            ' compile but send the wrong content.
            Dim results() As Object = Me.Invoke("mpSendMailAdmin1All", New Object() {Subject, Matter, Filename, ConfirmationEmailIdToSend, confirmatonSubject, confirmationMatter, mainmailenablehtml, confmailenablehtml, mainmailattFilePath, submailattFilePath})
            ' results(0) is the single String returned by the mpSendMailAdmin1All operation. It is
            ' Nothing if the reply has no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpSendMailAdmin1AllAsync(ByVal Subject As String, ByVal Matter As String, ByVal Filename As String, ByVal ConfirmationEmailIdToSend As String, ByVal confirmatonSubject As String, ByVal confirmationMatter As String, ByVal mainmailenablehtml As Boolean, ByVal confmailenablehtml As Boolean, ByVal mainmailattFilePath As String, ByVal submailattFilePath As String)
            ' Delegates to the userState overload with Nothing, so the whole argument list is kept
            ' in one place.
            Me.mpSendMailAdmin1AllAsync(Subject, Matter, Filename, ConfirmationEmailIdToSend, confirmatonSubject, confirmationMatter, mainmailenablehtml, confmailenablehtml, mainmailattFilePath, submailattFilePath, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpSendMailAdmin1AllAsync(ByVal Subject As String, ByVal Matter As String, ByVal Filename As String, ByVal ConfirmationEmailIdToSend As String, ByVal confirmatonSubject As String, ByVal confirmationMatter As String, ByVal mainmailenablehtml As Boolean, ByVal confmailenablehtml As Boolean, ByVal mainmailattFilePath As String, ByVal submailattFilePath As String, ByVal userState As Object)
            ' Same lazy, cached delegate as the other operations. Only the first asynchronous
            ' mpSendMailAdmin1All call assigns the field.
            If (Me.mpSendMailAdmin1AllOperationCompleted Is Nothing) Then
                Me.mpSendMailAdmin1AllOperationCompleted = AddressOf Me.OnmpSendMailAdmin1AllOperationCompleted
            End If
            ' The argument array here must match, element for element, the one built in the
            ' synchronous mpSendMailAdmin1All call. Both describe the same operation to the
            ' service.
            Me.InvokeAsync("mpSendMailAdmin1All", New Object() {Subject, Matter, Filename, ConfirmationEmailIdToSend, confirmatonSubject, confirmationMatter, mainmailenablehtml, confmailenablehtml, mainmailattFilePath, submailattFilePath}, Me.mpSendMailAdmin1AllOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpSendMailAdmin1AllOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the mail result and any exception in invokeArgs.Error are
            ' discarded.
            If (Not (Me.mpSendMailAdmin1AllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error and Cancelled before reading the result, because
                ' both are forwarded next to the Results array.
                RaiseEvent mpSendMailAdmin1AllCompleted(Me, New mpSendMailAdmin1AllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpWriteToTextFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpWriteToTextFile(ByVal Filename As String, ByVal text1 As String) As String
            ' Sends Filename and text1 as the two wrapped parameters of mpWriteToTextFile, in that
            ' order, and waits for the service's String reply.
            Dim results() As Object = Me.Invoke("mpWriteToTextFile", New Object() {Filename, text1})
            ' The String returned here comes from the service. This method does not inspect or
            ' change it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpWriteToTextFileAsync(ByVal Filename As String, ByVal text1 As String)
            ' Shorthand for the three-argument overload with no user state.
            Me.mpWriteToTextFileAsync(Filename, text1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpWriteToTextFileAsync(ByVal Filename As String, ByVal text1 As String, ByVal userState As Object)
            ' The delegate is assigned once per client instance and reused by each later
            ' mpWriteToTextFileAsync call.
            If (Me.mpWriteToTextFileOperationCompleted Is Nothing) Then
                Me.mpWriteToTextFileOperationCompleted = AddressOf Me.OnmpWriteToTextFileOperationCompleted
            End If
            ' Each asynchronous call builds its own argument array, so changing the caller's
            ' variables afterwards does not alter a request already queued.
            Me.InvokeAsync("mpWriteToTextFile", New Object() {Filename, text1}, Me.mpWriteToTextFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpWriteToTextFileOperationCompleted(ByVal arg As Object)
            ' The check against the backing field of mpWriteToTextFileCompleted keeps RaiseEvent
            ' from running when nothing listens.
            If (Not (Me.mpWriteToTextFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises mpWriteToTextFileCompleted with this client as sender, so one handler can
                ' serve several client instances.
                RaiseEvent mpWriteToTextFileCompleted(Me, New mpWriteToTextFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUpdateExtraInfoMob", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUpdateExtraInfoMob(ByVal mobile As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String) As String
            ' Six strings go out in the order mobile, othmobile, othemail, whatsappno,
            ' facebooklink, twitterlink. This order is shared with the Email and Lic variants
            ' apart from their first key argument.
            Dim results() As Object = Me.Invoke("mpUpdateExtraInfoMob", New Object() {mobile, othmobile, othemail, whatsappno, facebooklink, twitterlink})
            ' Returns the service's String reply to the caller as is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoMobAsync(ByVal mobile As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String)
            ' Forwards to the seven-argument overload with Nothing for userState.
            Me.mpUpdateExtraInfoMobAsync(mobile, othmobile, othemail, whatsappno, facebooklink, twitterlink, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoMobAsync(ByVal mobile As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String, ByVal userState As Object)
            ' The completion delegate for mpUpdateExtraInfoMob is created lazily, only when the
            ' asynchronous form is first used.
            If (Me.mpUpdateExtraInfoMobOperationCompleted Is Nothing) Then
                Me.mpUpdateExtraInfoMobOperationCompleted = AddressOf Me.OnmpUpdateExtraInfoMobOperationCompleted
            End If
            ' The call is queued and control returns at once. The outcome is reported only through
            ' mpUpdateExtraInfoMobCompleted.
            Me.InvokeAsync("mpUpdateExtraInfoMob", New Object() {mobile, othmobile, othemail, whatsappno, facebooklink, twitterlink}, Me.mpUpdateExtraInfoMobOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUpdateExtraInfoMobOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to mpUpdateExtraInfoMobCompleted, the update's reply is
            ' ignored.
            If (Not (Me.mpUpdateExtraInfoMobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event-args object carries the raw Results array, so its single element
                ' holds the reply String.
                RaiseEvent mpUpdateExtraInfoMobCompleted(Me, New mpUpdateExtraInfoMobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUpdateExtraInfoEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUpdateExtraInfoEmail(ByVal emailid As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String) As String
            ' Differs from mpUpdateExtraInfoMob only in its first wrapped parameter, emailid
            ' instead of mobile. The five trailing values keep the same order.
            Dim results() As Object = Me.Invoke("mpUpdateExtraInfoEmail", New Object() {emailid, othmobile, othemail, whatsappno, facebooklink, twitterlink})
            ' Casts the first and only result element to String. A missing value yields Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoEmailAsync(ByVal emailid As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String)
            ' Supplies Nothing as userState, so the completion event's UserState is Nothing.
            Me.mpUpdateExtraInfoEmailAsync(emailid, othmobile, othemail, whatsappno, facebooklink, twitterlink, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoEmailAsync(ByVal emailid As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String, ByVal userState As Object)
            ' Lazily assigns the callback delegate for this operation. Later calls find it set and
            ' skip the assignment.
            If (Me.mpUpdateExtraInfoEmailOperationCompleted Is Nothing) Then
                Me.mpUpdateExtraInfoEmailOperationCompleted = AddressOf Me.OnmpUpdateExtraInfoEmailOperationCompleted
            End If
            ' The operation name passed here selects the SOAP action declared on the synchronous
            ' mpUpdateExtraInfoEmail method of this class.
            Me.InvokeAsync("mpUpdateExtraInfoEmail", New Object() {emailid, othmobile, othemail, whatsappno, facebooklink, twitterlink}, Me.mpUpdateExtraInfoEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUpdateExtraInfoEmailOperationCompleted(ByVal arg As Object)
            ' The event fires only when subscribed. Otherwise the completed call leaves no trace.
            If (Not (Me.mpUpdateExtraInfoEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data to mpUpdateExtraInfoEmailCompleted with this client
                ' as sender.
                RaiseEvent mpUpdateExtraInfoEmailCompleted(Me, New mpUpdateExtraInfoEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUpdateExtraInfoLic", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUpdateExtraInfoLic(ByVal licno As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String) As String
            ' licno is the first wrapped parameter here. Otherwise the request has the same
            ' six-string layout as the Mob and Email variants.
            Dim results() As Object = Me.Invoke("mpUpdateExtraInfoLic", New Object() {licno, othmobile, othemail, whatsappno, facebooklink, twitterlink})
            ' The String reply from mpUpdateExtraInfoLic is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoLicAsync(ByVal licno As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String)
            ' Forwards to the userState overload with Nothing.
            Me.mpUpdateExtraInfoLicAsync(licno, othmobile, othemail, whatsappno, facebooklink, twitterlink, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoLicAsync(ByVal licno As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String, ByVal userState As Object)
            ' The delegate field stays Nothing until the first asynchronous call, then holds the
            ' callback for this client's lifetime.
            If (Me.mpUpdateExtraInfoLicOperationCompleted Is Nothing) Then
                Me.mpUpdateExtraInfoLicOperationCompleted = AddressOf Me.OnmpUpdateExtraInfoLicOperationCompleted
            End If
            ' Queues the request and returns without waiting. The result arrives through
            ' OnmpUpdateExtraInfoLicOperationCompleted.
            Me.InvokeAsync("mpUpdateExtraInfoLic", New Object() {licno, othmobile, othemail, whatsappno, facebooklink, twitterlink}, Me.mpUpdateExtraInfoLicOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUpdateExtraInfoLicOperationCompleted(ByVal arg As Object)
            ' Without a handler on mpUpdateExtraInfoLicCompleted, the completion is dropped.
            If (Not (Me.mpUpdateExtraInfoLicCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged to subscribers.
                RaiseEvent mpUpdateExtraInfoLicCompleted(Me, New mpUpdateExtraInfoLicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUpdateExtraInfoMobEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUpdateExtraInfoMobEmail(ByVal mobile As String, ByVal emailid As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String) As String
            ' Takes both mobile and emailid ahead of the five shared fields, so seven values are
            ' sent in this fixed order. For example, mobile "A" and emailid "B" go out as the
            ' first two elements, in that order.
            Dim results() As Object = Me.Invoke("mpUpdateExtraInfoMobEmail", New Object() {mobile, emailid, othmobile, othemail, whatsappno, facebooklink, twitterlink})
            ' Returns the String the service sent back for mpUpdateExtraInfoMobEmail.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoMobEmailAsync(ByVal mobile As String, ByVal emailid As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String)
            ' Forwards all seven values plus a Nothing userState.
            Me.mpUpdateExtraInfoMobEmailAsync(mobile, emailid, othmobile, othemail, whatsappno, facebooklink, twitterlink, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpUpdateExtraInfoMobEmailAsync(ByVal mobile As String, ByVal emailid As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String, ByVal userState As Object)
            ' Creates the completion delegate once per instance and reuses it for every later
            ' mpUpdateExtraInfoMobEmailAsync call.
            If (Me.mpUpdateExtraInfoMobEmailOperationCompleted Is Nothing) Then
                Me.mpUpdateExtraInfoMobEmailOperationCompleted = AddressOf Me.OnmpUpdateExtraInfoMobEmailOperationCompleted
            End If
            ' The seven-element array must keep the same order as the synchronous method's
            ' parameters, because the two are matched by position.
            Me.InvokeAsync("mpUpdateExtraInfoMobEmail", New Object() {mobile, emailid, othmobile, othemail, whatsappno, facebooklink, twitterlink}, Me.mpUpdateExtraInfoMobEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpUpdateExtraInfoMobEmailOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is registered.
            If (Not (Me.mpUpdateExtraInfoMobEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the raw completion data and must check Error before reading
                ' the result.
                RaiseEvent mpUpdateExtraInfoMobEmailCompleted(Me, New mpUpdateExtraInfoMobEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMail(ByVal email As String, ByVal Subject As String, ByVal Matter As String) As String
            ' Three wrapped parameters, email, Subject and Matter in that order, are sent to the
            ' SendMail operation, and the call blocks until the service answers.
            Dim results() As Object = Me.Invoke("SendMail", New Object() {email, Subject, Matter})
            ' The single String result is returned as is. Nothing comes back when the reply
            ' carries no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendMailAsync(ByVal email As String, ByVal Subject As String, ByVal Matter As String)
            ' Calls the four-argument overload with no user state.
            Me.SendMailAsync(email, Subject, Matter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendMailAsync(ByVal email As String, ByVal Subject As String, ByVal Matter As String, ByVal userState As Object)
            ' Lazy setup of the SendMail callback delegate. It is assigned only on the first
            ' asynchronous send.
            If (Me.SendMailOperationCompleted Is Nothing) Then
                Me.SendMailOperationCompleted = AddressOf Me.OnSendMailOperationCompleted
            End If
            ' The request is queued and control returns at once. Any failure shows up later in the
            ' event's Error, not as an exception here.
            Me.InvokeAsync("SendMail", New Object() {email, Subject, Matter}, Me.SendMailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMailOperationCompleted(ByVal arg As Object)
            ' With no handler on SendMailCompleted, the outcome is never reported.
            If (Not (Me.SendMailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SendMailCompletedEventArgs carries the same four values as every other
                ' completion in this class.
                RaiseEvent SendMailCompleted(Me, New SendMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpSendSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpSendSMS(ByVal mobile As String, ByVal smstext As String) As String
            ' Sends mobile and smstext as the two parameters of mpSendSMS and waits for the reply.
            Dim results() As Object = Me.Invoke("mpSendSMS", New Object() {mobile, smstext})
            ' The returned String is the service's reply to the SMS request.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpSendSMSAsync(ByVal mobile As String, ByVal smstext As String)
            ' Forwards with Nothing as userState, so the caller cannot match this completion to a
            ' particular call.
            Me.mpSendSMSAsync(mobile, smstext, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpSendSMSAsync(ByVal mobile As String, ByVal smstext As String, ByVal userState As Object)
            ' The delegate for mpSendSMS is cached after its first creation.
            If (Me.mpSendSMSOperationCompleted Is Nothing) Then
                Me.mpSendSMSOperationCompleted = AddressOf Me.OnmpSendSMSOperationCompleted
            End If
            ' The call is started in the background. The result is delivered through
            ' mpSendSMSCompleted on the captured context.
            Me.InvokeAsync("mpSendSMS", New Object() {mobile, smstext}, Me.mpSendSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpSendSMSOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when no handler listens.
            If (Not (Me.mpSendSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw completion data on with this client as sender.
                RaiseEvent mpSendSMSCompleted(Me, New mpSendSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpSendSMSAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpSendSMSAll(ByVal mobile As String, ByVal smstext As String, ByVal sendadmin As Integer, ByVal adminmobpath As String) As String
            ' sendadmin is an Integer and is serialized as a numeric element. For example, a value
            ' of 1 is sent as the text 1, placed between smstext and adminmobpath in the request.
            Dim results() As Object = Me.Invoke("mpSendSMSAll", New Object() {mobile, smstext, sendadmin, adminmobpath})
            ' Returns the String reply to the caller unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpSendSMSAllAsync(ByVal mobile As String, ByVal smstext As String, ByVal sendadmin As Integer, ByVal adminmobpath As String)
            ' Forwards to the five-argument overload with a Nothing userState.
            Me.mpSendSMSAllAsync(mobile, smstext, sendadmin, adminmobpath, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpSendSMSAllAsync(ByVal mobile As String, ByVal smstext As String, ByVal sendadmin As Integer, ByVal adminmobpath As String, ByVal userState As Object)
            ' Same lazy delegate setup as the other operations, keyed to mpSendSMSAll.
            If (Me.mpSendSMSAllOperationCompleted Is Nothing) Then
                Me.mpSendSMSAllOperationCompleted = AddressOf Me.OnmpSendSMSAllOperationCompleted
            End If
            ' The argument order must match the synchronous mpSendSMSAll signature, with the
            ' Integer in third position.
            Me.InvokeAsync("mpSendSMSAll", New Object() {mobile, smstext, sendadmin, adminmobpath}, Me.mpSendSMSAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpSendSMSAllOperationCompleted(ByVal arg As Object)
            ' Without a handler on mpSendSMSAllCompleted, the reply and any error are discarded.
            If (Not (Me.mpSendSMSAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get Results, Error, Cancelled and UserState exactly as InvokeAsync
                ' produced them.
                RaiseEvent mpSendSMSAllCompleted(Me, New mpSendSMSAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpOpActiveAndOtpStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpOpActiveAndOtpStatus(ByVal username As String, ByVal constr As String) As String
            ' username and constr are sent as plain strings to the service. The String reply is
            ' awaited synchronously.
            Dim results() As Object = Me.Invoke("mpOpActiveAndOtpStatus", New Object() {username, constr})
            ' The reply String is passed straight through, without interpretation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpOpActiveAndOtpStatusAsync(ByVal username As String, ByVal constr As String)
            ' Forwards with Nothing as userState.
            Me.mpOpActiveAndOtpStatusAsync(username, constr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpOpActiveAndOtpStatusAsync(ByVal username As String, ByVal constr As String, ByVal userState As Object)
            ' The callback delegate for mpOpActiveAndOtpStatus is created once and reused.
            If (Me.mpOpActiveAndOtpStatusOperationCompleted Is Nothing) Then
                Me.mpOpActiveAndOtpStatusOperationCompleted = AddressOf Me.OnmpOpActiveAndOtpStatusOperationCompleted
            End If
            ' Starts the same request as the synchronous method without blocking. The outcome
            ' arrives through the completion event.
            Me.InvokeAsync("mpOpActiveAndOtpStatus", New Object() {username, constr}, Me.mpOpActiveAndOtpStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpOpActiveAndOtpStatusOperationCompleted(ByVal arg As Object)
            ' The event is raised only when someone has subscribed to it.
            If (Not (Me.mpOpActiveAndOtpStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged.
                RaiseEvent mpOpActiveAndOtpStatusCompleted(Me, New mpOpActiveAndOtpStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpOpActiveStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpOpActiveStatus(ByVal username As String, ByVal constr As String) As String
            ' Same two-string request shape as mpOpActiveAndOtpStatus, but aimed at the separate
            ' mpOpActiveStatus operation.
            Dim results() As Object = Me.Invoke("mpOpActiveStatus", New Object() {username, constr})
            ' Returns the single String result, which may be Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub mpOpActiveStatusAsync(ByVal username As String, ByVal constr As String)
            ' Forwards to the userState overload with Nothing.
            Me.mpOpActiveStatusAsync(username, constr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub mpOpActiveStatusAsync(ByVal username As String, ByVal constr As String, ByVal userState As Object)
            ' The completion delegate is assigned on the first asynchronous use and then kept.
            If (Me.mpOpActiveStatusOperationCompleted Is Nothing) Then
                Me.mpOpActiveStatusOperationCompleted = AddressOf Me.OnmpOpActiveStatusOperationCompleted
            End If
            ' Queues mpOpActiveStatus and returns at once.
            Me.InvokeAsync("mpOpActiveStatus", New Object() {username, constr}, Me.mpOpActiveStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpOpActiveStatusOperationCompleted(ByVal arg As Object)
            ' No handler on mpOpActiveStatusCompleted means no notification.
            If (Not (Me.mpOpActiveStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed event args from the generic completion data and raises the
                ' event.
                RaiseEvent mpOpActiveStatusCompleted(Me, New mpOpActiveStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JK_pmsGetInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JK_pmsGetInformation(ByVal SelectQuery As String) As System.Data.DataTable
            ' SelectQuery is sent as a single string parameter, and the reply is read back as a
            ' serialized DataTable rather than a String.
            Dim results() As Object = Me.Invoke("JK_pmsGetInformation", New Object() {SelectQuery})
            ' The cast to DataTable gives Nothing if the reply holds no table. Callers should test
            ' for Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub JK_pmsGetInformationAsync(ByVal SelectQuery As String)
            ' Forwards with Nothing as userState.
            Me.JK_pmsGetInformationAsync(SelectQuery, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub JK_pmsGetInformationAsync(ByVal SelectQuery As String, ByVal userState As Object)
            ' Lazily creates and caches the callback delegate for JK_pmsGetInformation.
            If (Me.JK_pmsGetInformationOperationCompleted Is Nothing) Then
                Me.JK_pmsGetInformationOperationCompleted = AddressOf Me.OnJK_pmsGetInformationOperationCompleted
            End If
            ' The DataTable is returned only through the completion event's Results array when
            ' this asynchronous form is used.
            Me.InvokeAsync("JK_pmsGetInformation", New Object() {SelectQuery}, Me.JK_pmsGetInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnJK_pmsGetInformationOperationCompleted(ByVal arg As Object)
            ' Without a handler attached, the returned table is discarded.
            If (Not (Me.JK_pmsGetInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) inside the new event args holds the DataTable, or Nothing.
                RaiseEvent JK_pmsGetInformationCompleted(Me, New JK_pmsGetInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSMSAdmin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSMSAdmin(ByVal msg As String, ByVal confmsg As String, ByVal custmobile As String) As String
            ' Sends msg, confmsg and custmobile in that order. Since all three are Strings, a swap
            ' would not be caught at compile time.
            Dim results() As Object = Me.Invoke("SendSMSAdmin", New Object() {msg, confmsg, custmobile})
            ' Returns the service's String reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendSMSAdminAsync(ByVal msg As String, ByVal confmsg As String, ByVal custmobile As String)
            ' Forwards to the four-argument overload with no user state.
            Me.SendSMSAdminAsync(msg, confmsg, custmobile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendSMSAdminAsync(ByVal msg As String, ByVal confmsg As String, ByVal custmobile As String, ByVal userState As Object)
            ' The SendSMSAdmin callback delegate is created once per client instance.
            If (Me.SendSMSAdminOperationCompleted Is Nothing) Then
                Me.SendSMSAdminOperationCompleted = AddressOf Me.OnSendSMSAdminOperationCompleted
            End If
            ' Queues SendSMSAdmin and returns at once. The result comes back through
            ' SendSMSAdminCompleted.
            Me.InvokeAsync("SendSMSAdmin", New Object() {msg, confmsg, custmobile}, Me.SendSMSAdminOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendSMSAdminOperationCompleted(ByVal arg As Object)
            ' The completion is ignored unless a handler is attached.
            If (Not (Me.SendSMSAdminCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion data on unchanged, with this client as sender.
                RaiseEvent SendSMSAdminCompleted(Me, New SendSMSAdminCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSMSAdminRegistration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSMSAdminRegistration(ByVal msg As String, ByVal confmsg As String, ByVal custmobile As String) As String
            ' Has the same three-string request layout as SendSMSAdmin, but targets the separate
            ' SendSMSAdminRegistration operation.
            Dim results() As Object = Me.Invoke("SendSMSAdminRegistration", New Object() {msg, confmsg, custmobile})
            ' Returns the single String result, which may be Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendSMSAdminRegistrationAsync(ByVal msg As String, ByVal confmsg As String, ByVal custmobile As String)
            ' Forwards to the overload that takes a userState, passing Nothing.
            Me.SendSMSAdminRegistrationAsync(msg, confmsg, custmobile, Nothing)
        End Sub
        
    End Class
    
End Namespace
