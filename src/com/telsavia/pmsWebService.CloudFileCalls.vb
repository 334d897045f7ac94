' Gives the client typed calls to remote SOAP operations: saving and sending SMS, reading SMS
' details, checking for duplicate licences and users, reading a client allowance, uploading files
' whole or in slices, listing registrations and restorable files, and validating a GUID. Each
' operation has up to four members. A blocking function passes its arguments to Invoke and casts
' the first result. A short Async overload forwards a Nothing user state to a full Async overload,
' which lazily creates a cached completion delegate and calls InvokeAsync. A private handler then
' turns the framework's completion arguments into that operation's own Completed event. Each
' delegate field is filled once per proxy instance and then shared by every later call of that
' operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts asSaveSMSHistory without blocking: the six values are packed and the method
        ''' returns at once, with the outcome arriving later through asSaveSMSHistoryCompleted.
        ''' userState comes back unchanged in the event arguments, so a caller running several saves
        ''' at once can tell which one finished; it is also the key CancelAsync takes.
        ''' </summary>
        Public Overloads Sub asSaveSMSHistoryAsync(ByVal RegNo As String, ByVal MobileNo As String, ByVal SMSText As String, ByVal SMSFrom As String, ByVal FromComputer As String, ByVal OperatorName As String, ByVal userState As Object)
            ' The delegate is built on the first call only and kept in the field, so later calls
            ' of this operation reuse it rather than allocating a new one each time.
            If (Me.asSaveSMSHistoryOperationCompleted Is Nothing) Then
                Me.asSaveSMSHistoryOperationCompleted = AddressOf Me.OnasSaveSMSHistoryOperationCompleted
            End If
            ' InvokeAsync finds the operation by this name string, so it must match the name of
            ' the method that carries the SOAP attributes. The array order must follow that
            ' method's parameter order, because values are matched by position, not by name.
            Me.InvokeAsync("asSaveSMSHistory", New Object() {RegNo, MobileNo, SMSText, SMSFrom, FromComputer, OperatorName}, Me.asSaveSMSHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends; the framework hands over InvokeCompletedEventArgs
        ''' typed as Object, hence the cast below.
        ''' </summary>
        Private Sub OnasSaveSMSHistoryOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field: with no handler attached, nothing is raised and the
            ' outcome, including any error, is silently dropped.
            If (Not (Me.asSaveSMSHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns no value, so plain AsyncCompletedEventArgs carries only
                ' the error, the cancelled flag and the user state; a handler must look at Error
                ' before treating the save as done.
                RaiseEvent asSaveSMSHistoryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style: the request is one element named after the operation,
        ''' with one child element per parameter. The first attribute value is sent as the
        ''' SOAPAction header, and the Invoke string below must keep matching this function's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpCheckDuplicateLicence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpCheckDuplicateLicence(ByVal licenno As String) As String
            ' Invoke blocks the calling thread until the reply arrives and returns the return
            ' value followed by any out values; a SOAP fault or a transport failure is thrown here
            ' as an exception instead of being returned.
            Dim results() As Object = Me.Invoke("mpCheckDuplicateLicence", New Object() {licenno})
            ' Element 0 holds the return value; if the reply carries no value, CType turns Nothing
            ' into a Nothing string, so callers should allow for that.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state, so completions of overlapping calls made through
        ''' this overload cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub mpCheckDuplicateLicenceAsync(ByVal licenno As String)
            Me.mpCheckDuplicateLicenceAsync(licenno, Nothing)
        End Sub
        
        Public Overloads Sub mpCheckDuplicateLicenceAsync(ByVal licenno As String, ByVal userState As Object)
            If (Me.mpCheckDuplicateLicenceOperationCompleted Is Nothing) Then
                Me.mpCheckDuplicateLicenceOperationCompleted = AddressOf Me.OnmpCheckDuplicateLicenceOperationCompleted
            End If
            ' The single licence number is the only parameter; like every async call here, the
            ' method returns before any network work is done.
            Me.InvokeAsync("mpCheckDuplicateLicence", New Object() {licenno}, Me.mpCheckDuplicateLicenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpCheckDuplicateLicenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpCheckDuplicateLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the SMS history handler, this one passes invokeArgs.Results along, so the
                ' typed event arguments can expose the string the service returned.
                RaiseEvent mpCheckDuplicateLicenceCompleted(Me, New mpCheckDuplicateLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as the licence check, with a user id in place of the licence number and its
        ''' own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpCheckDuplicateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpCheckDuplicateUser(ByVal userid As String) As String
            Dim results() As Object = Me.Invoke("mpCheckDuplicateUser", New Object() {userid})
            ' A reply without a value gives Nothing here, which callers have to tell apart from a
            ' real string answer.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpCheckDuplicateUserAsync(ByVal userid As String)
            Me.mpCheckDuplicateUserAsync(userid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every pending call of this operation completes through the one shared delegate, so when
        ''' several checks overlap, the user state is what links each answer to its request.
        ''' </summary>
        Public Overloads Sub mpCheckDuplicateUserAsync(ByVal userid As String, ByVal userState As Object)
            If (Me.mpCheckDuplicateUserOperationCompleted Is Nothing) Then
                Me.mpCheckDuplicateUserOperationCompleted = AddressOf Me.OnmpCheckDuplicateUserOperationCompleted
            End If
            Me.InvokeAsync("mpCheckDuplicateUser", New Object() {userid}, Me.mpCheckDuplicateUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpCheckDuplicateUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpCheckDuplicateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpCheckDuplicateUserCompleted(Me, New mpCheckDuplicateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable of SMS details. asReturnType and asOrderBy travel as plain integers
        ''' with no range check here, so the service alone decides what each value means.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asGetClientsSMSDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asGetClientsSMSDetails(ByVal id As String, ByVal asReturnType As Integer, ByVal NoOfSMSHistory As Long, ByVal asOrderBy As Integer, ByVal FromDate As Date, ByVal ToDate As Date) As System.Data.DataTable
            ' The six values go out in declaration order: Integer is sent as xs:int, Long as
            ' xs:long and both Date values as xs:dateTime; swapping FromDate and ToDate in the
            ' array would silently swap the range.
            Dim results() As Object = Me.Invoke("asGetClientsSMSDetails", New Object() {id, asReturnType, NoOfSMSHistory, asOrderBy, FromDate, ToDate})
            ' The table is rebuilt from the XML reply; when the reply holds no table, the cast
            ' yields Nothing, so callers should test for it before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Overload without user state; it fills in Nothing and defers to the seven-argument form.
        ''' </summary>
        Public Overloads Sub asGetClientsSMSDetailsAsync(ByVal id As String, ByVal asReturnType As Integer, ByVal NoOfSMSHistory As Long, ByVal asOrderBy As Integer, ByVal FromDate As Date, ByVal ToDate As Date)
            Me.asGetClientsSMSDetailsAsync(id, asReturnType, NoOfSMSHistory, asOrderBy, FromDate, ToDate, Nothing)
        End Sub
        
        Public Overloads Sub asGetClientsSMSDetailsAsync(ByVal id As String, ByVal asReturnType As Integer, ByVal NoOfSMSHistory As Long, ByVal asOrderBy As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal userState As Object)
            If (Me.asGetClientsSMSDetailsOperationCompleted Is Nothing) Then
                Me.asGetClientsSMSDetailsOperationCompleted = AddressOf Me.OnasGetClientsSMSDetailsOperationCompleted
            End If
            ' The same six values are packed in the same order as in the blocking call, so a
            ' change to one array must be made to the other.
            Me.InvokeAsync("asGetClientsSMSDetails", New Object() {id, asReturnType, NoOfSMSHistory, asOrderBy, FromDate, ToDate}, Me.asGetClientsSMSDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnasGetClientsSMSDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.asGetClientsSMSDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed on whole; the typed event arguments pull the
                ' DataTable from it.
                RaiseEvent asGetClientsSMSDetailsCompleted(Me, New asGetClientsSMSDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a client number and returns the answer as a string, with no parsing on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnCurrentAllowment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnCurrentAllowment(ByVal clientsno As String) As String
            Dim results() As Object = Me.Invoke("mpReturnCurrentAllowment", New Object() {clientsno})
            ' Any conversion of the returned text to a number is left to the caller; this only
            ' casts the raw result to String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnCurrentAllowmentAsync(ByVal clientsno As String)
            Me.mpReturnCurrentAllowmentAsync(clientsno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other full overloads, the completion delegate is created lazily on first use
        ''' and reused afterwards.
        ''' </summary>
        Public Overloads Sub mpReturnCurrentAllowmentAsync(ByVal clientsno As String, ByVal userState As Object)
            If (Me.mpReturnCurrentAllowmentOperationCompleted Is Nothing) Then
                Me.mpReturnCurrentAllowmentOperationCompleted = AddressOf Me.OnmpReturnCurrentAllowmentOperationCompleted
            End If
            Me.InvokeAsync("mpReturnCurrentAllowment", New Object() {clientsno}, Me.mpReturnCurrentAllowmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnmpReturnCurrentAllowmentOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnCurrentAllowmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnCurrentAllowmentCompleted(Me, New mpReturnCurrentAllowmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub: the reply carries no value, so success shows only as Invoke returning without
        ''' throwing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asSaveSMSDataIfSMSSent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub asSaveSMSDataIfSMSSent(ByVal asPartyReg As String)
            ' The result array is discarded because a void operation has nothing in it worth
            ' reading.
            Me.Invoke("asSaveSMSDataIfSMSSent", New Object() {asPartyReg})
        End Sub
        
        Public Overloads Sub asSaveSMSDataIfSMSSentAsync(ByVal asPartyReg As String)
            Me.asSaveSMSDataIfSMSSentAsync(asPartyReg, Nothing)
        End Sub
        
        Public Overloads Sub asSaveSMSDataIfSMSSentAsync(ByVal asPartyReg As String, ByVal userState As Object)
            If (Me.asSaveSMSDataIfSMSSentOperationCompleted Is Nothing) Then
                Me.asSaveSMSDataIfSMSSentOperationCompleted = AddressOf Me.OnasSaveSMSDataIfSMSSentOperationCompleted
            End If
            Me.InvokeAsync("asSaveSMSDataIfSMSSent", New Object() {asPartyReg}, Me.asSaveSMSDataIfSMSSentOperationCompleted, userState)
        End Sub
        
        Private Sub OnasSaveSMSDataIfSMSSentOperationCompleted(ByVal arg As Object)
            If (Not (Me.asSaveSMSDataIfSMSSentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to pass on, so the plain AsyncCompletedEventArgs is raised
                ' here as for the SMS history save.
                RaiseEvent asSaveSMSDataIfSMSSentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four strings are sent in this order: party registration, mobile number, message text and
        ''' client URL; the string result is passed back unparsed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asWSSendClientSMS_NEW", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asWSSendClientSMS_NEW(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String) As String
            ' All four arguments are strings, so Option Strict Off is not what makes the call
            ' compile; a wrong order would still compile and only fail on the service side.
            Dim results() As Object = Me.Invoke("asWSSendClientSMS_NEW", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asWSSendClientSMS_NEWAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String)
            Me.asWSSendClientSMS_NEWAsync(asPartyReg, asMobileNo, asMessageToSend, asClientURL, Nothing)
        End Sub
        
        Public Overloads Sub asWSSendClientSMS_NEWAsync(ByVal asPartyReg As String, ByVal asMobileNo As String, ByVal asMessageToSend As String, ByVal asClientURL As String, ByVal userState As Object)
            If (Me.asWSSendClientSMS_NEWOperationCompleted Is Nothing) Then
                Me.asWSSendClientSMS_NEWOperationCompleted = AddressOf Me.OnasWSSendClientSMS_NEWOperationCompleted
            End If
            Me.InvokeAsync("asWSSendClientSMS_NEW", New Object() {asPartyReg, asMobileNo, asMessageToSend, asClientURL}, Me.asWSSendClientSMS_NEWOperationCompleted, userState)
        End Sub
        
        Private Sub OnasWSSendClientSMS_NEWOperationCompleted(ByVal arg As Object)
            If (Not (Me.asWSSendClientSMS_NEWCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The service's string reply reaches handlers through the typed event arguments
                ' built from invokeArgs.Results.
                RaiseEvent asWSSendClientSMS_NEWCompleted(Me, New asWSSendClientSMS_NEWCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute sends the byte array as base64 text, which grows it by a third:
        ''' 3 bytes become 4 characters, so a 3000-byte file is 4000 characters in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asUploadFileOnPMSCLOUD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asUploadFileOnPMSCLOUD(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal asFileInBinaryFormat() As Byte, ByVal asFileName As String, ByVal asRegNo As String) As String
            ' The whole file travels in one request and is held in memory as both bytes and
            ' encoded text until the call returns; the partial upload below sends it in slices
            ' instead.
            Dim results() As Object = Me.Invoke("asUploadFileOnPMSCLOUD", New Object() {asFileInBinaryFormat, asFileName, asRegNo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asUploadFileOnPMSCLOUDAsync(ByVal asFileInBinaryFormat() As Byte, ByVal asFileName As String, ByVal asRegNo As String)
            Me.asUploadFileOnPMSCLOUDAsync(asFileInBinaryFormat, asFileName, asRegNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The byte array is passed by reference in the object array, so changing its contents
        ''' before the request is sent could change what gets uploaded.
        ''' </summary>
        Public Overloads Sub asUploadFileOnPMSCLOUDAsync(ByVal asFileInBinaryFormat() As Byte, ByVal asFileName As String, ByVal asRegNo As String, ByVal userState As Object)
            If (Me.asUploadFileOnPMSCLOUDOperationCompleted Is Nothing) Then
                Me.asUploadFileOnPMSCLOUDOperationCompleted = AddressOf Me.OnasUploadFileOnPMSCLOUDOperationCompleted
            End If
            Me.InvokeAsync("asUploadFileOnPMSCLOUD", New Object() {asFileInBinaryFormat, asFileName, asRegNo}, Me.asUploadFileOnPMSCLOUDOperationCompleted, userState)
        End Sub
        
        Private Sub OnasUploadFileOnPMSCLOUDOperationCompleted(ByVal arg As Object)
            If (Not (Me.asUploadFileOnPMSCLOUDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asUploadFileOnPMSCLOUDCompleted(Me, New asUploadFileOnPMSCLOUDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters and returns the registration list as a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asReturnRegistrationListFromPMSCloud", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asReturnRegistrationListFromPMSCloud() As System.Data.DataTable
            ' New Object(-1) {} is an array with upper bound -1, that is zero elements, which
            ' matches an operation with no parameters.
            Dim results() As Object = Me.Invoke("asReturnRegistrationListFromPMSCloud", New Object(-1) {})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub asReturnRegistrationListFromPMSCloudAsync()
            Me.asReturnRegistrationListFromPMSCloudAsync(Nothing)
        End Sub
        
        Public Overloads Sub asReturnRegistrationListFromPMSCloudAsync(ByVal userState As Object)
            If (Me.asReturnRegistrationListFromPMSCloudOperationCompleted Is Nothing) Then
                Me.asReturnRegistrationListFromPMSCloudOperationCompleted = AddressOf Me.OnasReturnRegistrationListFromPMSCloudOperationCompleted
            End If
            ' The same empty argument array is used for the asynchronous form, so the request body
            ' holds only the wrapper element.
            Me.InvokeAsync("asReturnRegistrationListFromPMSCloud", New Object(-1) {}, Me.asReturnRegistrationListFromPMSCloudOperationCompleted, userState)
        End Sub
        
        Private Sub OnasReturnRegistrationListFromPMSCloudOperationCompleted(ByVal arg As Object)
            If (Not (Me.asReturnRegistrationListFromPMSCloudCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asReturnRegistrationListFromPMSCloudCompleted(Me, New asReturnRegistrationListFromPMSCloudCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asReturnRegistrationWiseFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asReturnRegistrationWiseFiles(ByVal asRegNo As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("asReturnRegistrationWiseFiles", New Object() {asRegNo})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub asReturnRegistrationWiseFilesAsync(ByVal asRegNo As String)
            Me.asReturnRegistrationWiseFilesAsync(asRegNo, Nothing)
        End Sub
        
        Public Overloads Sub asReturnRegistrationWiseFilesAsync(ByVal asRegNo As String, ByVal userState As Object)
            If (Me.asReturnRegistrationWiseFilesOperationCompleted Is Nothing) Then
                Me.asReturnRegistrationWiseFilesOperationCompleted = AddressOf Me.OnasReturnRegistrationWiseFilesOperationCompleted
            End If
            Me.InvokeAsync("asReturnRegistrationWiseFiles", New Object() {asRegNo}, Me.asReturnRegistrationWiseFilesOperationCompleted, userState)
        End Sub
        
        Private Sub OnasReturnRegistrationWiseFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.asReturnRegistrationWiseFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asReturnRegistrationWiseFilesCompleted(Me, New asReturnRegistrationWiseFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asReturnRegistrationAllWiseFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asReturnRegistrationAllWiseFiles() As System.Data.DataTable
            Dim results() As Object = Me.Invoke("asReturnRegistrationAllWiseFiles", New Object(-1) {})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub asReturnRegistrationAllWiseFilesAsync()
            Me.asReturnRegistrationAllWiseFilesAsync(Nothing)
        End Sub
        
        Public Overloads Sub asReturnRegistrationAllWiseFilesAsync(ByVal userState As Object)
            If (Me.asReturnRegistrationAllWiseFilesOperationCompleted Is Nothing) Then
                Me.asReturnRegistrationAllWiseFilesOperationCompleted = AddressOf Me.OnasReturnRegistrationAllWiseFilesOperationCompleted
            End If
            Me.InvokeAsync("asReturnRegistrationAllWiseFiles", New Object(-1) {}, Me.asReturnRegistrationAllWiseFilesOperationCompleted, userState)
        End Sub
        
        Private Sub OnasReturnRegistrationAllWiseFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.asReturnRegistrationAllWiseFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asReturnRegistrationAllWiseFilesCompleted(Me, New asReturnRegistrationAllWiseFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one slice of a file: buffer is base64-encoded like the whole-file upload and
        ''' Offset travels unchanged as xs:long. Nothing here checks that Offset agrees with earlier
        ''' slices or with buffer's length, so the caller must track the position itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asUploadPartialFileOnPMSCLOUD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asUploadPartialFileOnPMSCLOUD(ByVal asFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal buffer() As Byte, ByVal Offset As Long, ByVal asRegNo As String) As String
            ' Argument order differs from the whole-file upload: the file name comes first and the
            ' bytes second, so the two arrays are not interchangeable.
            Dim results() As Object = Me.Invoke("asUploadPartialFileOnPMSCLOUD", New Object() {asFileName, buffer, Offset, asRegNo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asUploadPartialFileOnPMSCLOUDAsync(ByVal asFileName As String, ByVal buffer() As Byte, ByVal Offset As Long, ByVal asRegNo As String)
            Me.asUploadPartialFileOnPMSCLOUDAsync(asFileName, buffer, Offset, asRegNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Slices started through this overload may finish in any order, and all of them complete
        ''' through the same handler; the user state is how a caller ties each completion to its
        ''' slice and offset.
        ''' </summary>
        Public Overloads Sub asUploadPartialFileOnPMSCLOUDAsync(ByVal asFileName As String, ByVal buffer() As Byte, ByVal Offset As Long, ByVal asRegNo As String, ByVal userState As Object)
            If (Me.asUploadPartialFileOnPMSCLOUDOperationCompleted Is Nothing) Then
                Me.asUploadPartialFileOnPMSCLOUDOperationCompleted = AddressOf Me.OnasUploadPartialFileOnPMSCLOUDOperationCompleted
            End If
            Me.InvokeAsync("asUploadPartialFileOnPMSCLOUD", New Object() {asFileName, buffer, Offset, asRegNo}, Me.asUploadPartialFileOnPMSCLOUDOperationCompleted, userState)
        End Sub
        
        Private Sub OnasUploadPartialFileOnPMSCLOUDOperationCompleted(ByVal arg As Object)
            If (Not (Me.asUploadPartialFileOnPMSCLOUDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asUploadPartialFileOnPMSCLOUDCompleted(Me, New asUploadPartialFileOnPMSCLOUDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a registration number and a file prefix and returns the list of files as a single
        ''' string, left unparsed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asReturnListOfFileToRestore", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asReturnListOfFileToRestore(ByVal asRegNo As String, ByVal asFilePrefix As String) As String
            Dim results() As Object = Me.Invoke("asReturnListOfFileToRestore", New Object() {asRegNo, asFilePrefix})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asReturnListOfFileToRestoreAsync(ByVal asRegNo As String, ByVal asFilePrefix As String)
            Me.asReturnListOfFileToRestoreAsync(asRegNo, asFilePrefix, Nothing)
        End Sub
        
        Public Overloads Sub asReturnListOfFileToRestoreAsync(ByVal asRegNo As String, ByVal asFilePrefix As String, ByVal userState As Object)
            If (Me.asReturnListOfFileToRestoreOperationCompleted Is Nothing) Then
                Me.asReturnListOfFileToRestoreOperationCompleted = AddressOf Me.OnasReturnListOfFileToRestoreOperationCompleted
            End If
            Me.InvokeAsync("asReturnListOfFileToRestore", New Object() {asRegNo, asFilePrefix}, Me.asReturnListOfFileToRestoreOperationCompleted, userState)
        End Sub
        
        Private Sub OnasReturnListOfFileToRestoreOperationCompleted(ByVal arg As Object)
            If (Not (Me.asReturnListOfFileToRestoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asReturnListOfFileToRestoreCompleted(Me, New asReturnListOfFileToRestoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter types and order as asReturnListOfFileToRestore, but a separate operation
        ''' with its own SOAPAction and element name; mixing up the two compiles but calls the other
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asReturnListOfFileToRestore_MultiReg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asReturnListOfFileToRestore_MultiReg(ByVal asRegNo As String, ByVal asFilePrefix As String) As String
            Dim results() As Object = Me.Invoke("asReturnListOfFileToRestore_MultiReg", New Object() {asRegNo, asFilePrefix})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub asReturnListOfFileToRestore_MultiRegAsync(ByVal asRegNo As String, ByVal asFilePrefix As String)
            Me.asReturnListOfFileToRestore_MultiRegAsync(asRegNo, asFilePrefix, Nothing)
        End Sub
        
        Public Overloads Sub asReturnListOfFileToRestore_MultiRegAsync(ByVal asRegNo As String, ByVal asFilePrefix As String, ByVal userState As Object)
            If (Me.asReturnListOfFileToRestore_MultiRegOperationCompleted Is Nothing) Then
                Me.asReturnListOfFileToRestore_MultiRegOperationCompleted = AddressOf Me.OnasReturnListOfFileToRestore_MultiRegOperationCompleted
            End If
            ' Two string values, registration and prefix, are packed in the same order as in the
            ' blocking call.
            Me.InvokeAsync("asReturnListOfFileToRestore_MultiReg", New Object() {asRegNo, asFilePrefix}, Me.asReturnListOfFileToRestore_MultiRegOperationCompleted, userState)
        End Sub
        
        Private Sub OnasReturnListOfFileToRestore_MultiRegOperationCompleted(ByVal arg As Object)
            If (Not (Me.asReturnListOfFileToRestore_MultiRegCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asReturnListOfFileToRestore_MultiRegCompleted(Me, New asReturnListOfFileToRestore_MultiRegCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a licence number and a GUID and gets back a Boolean answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asValidateGUIDFromSeverWithClientEnd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asValidateGUIDFromSeverWithClientEnd(ByVal asLicNo As String, ByVal asGUID As String) As Boolean
            Dim results() As Object = Me.Invoke("asValidateGUIDFromSeverWithClientEnd", New Object() {asLicNo, asGUID})
            ' Converting Nothing to Boolean gives False, so a reply with no value reads the same
            ' as a plain False answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub asValidateGUIDFromSeverWithClientEndAsync(ByVal asLicNo As String, ByVal asGUID As String)
            Me.asValidateGUIDFromSeverWithClientEndAsync(asLicNo, asGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the validation without blocking; the delegate is cached on the first call and the
        ''' user state comes back with the completion.
        ''' </summary>
        Public Overloads Sub asValidateGUIDFromSeverWithClientEndAsync(ByVal asLicNo As String, ByVal asGUID As String, ByVal userState As Object)
            If (Me.asValidateGUIDFromSeverWithClientEndOperationCompleted Is Nothing) Then
                Me.asValidateGUIDFromSeverWithClientEndOperationCompleted = AddressOf Me.OnasValidateGUIDFromSeverWithClientEndOperationCompleted
            End If
            ' Both strings go in the same order as in the blocking call, licence number first and
            ' GUID second.
            Me.InvokeAsync("asValidateGUIDFromSeverWithClientEnd", New Object() {asLicNo, asGUID}, Me.asValidateGUIDFromSeverWithClientEndOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
