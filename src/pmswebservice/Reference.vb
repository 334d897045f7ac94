Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace pmswebservice
    
    ''' <summary>
    ''' This is the client proxy for the service's SOAP endpoint. Each operation has a blocking
    ''' method, two async overloads and a completion event, and the debugger steps over all of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one completion delegate per operation, created on first use by the matching
        ''' async method.
        ''' </summary>
        Private CheckAndSetGuidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckAndSetGuidMultiUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckAndSetGuidMultiUserWithGstnoPatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckAndSetGuidMultiUserWithGstnoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReNewGuidNoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AcceptGuidDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerifySoftwareUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GateServerDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GateServerMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GateServerErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private jkUploadFileOnServerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerifyLICnoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private JKUpdateExtraInfoByLicnoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private JKGetExtraInfoByLicnoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is false only while the constructor has turned on default credentials for a
        ''' localhost address. Any other starting address, or any call to the UseDefaultCredentials
        ''' setter, makes it true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The address comes from application settings. Change it there, or through Url after
        ''' construction.
        ''' </summary>
        Public Sub New()
            ' When the base constructor returns, useDefaultCredentialsSetExplicitly still holds
            ' its default False. The Url assignment below therefore reaches the shadowed setter
            ' with the flag unset, and the constructor decides the flag only afterwards.
            MyBase.New
            ' Assigning Me.Url runs the shadowed setter, which tests the old base address before
            ' it stores this value. The setter parses the new value only when the old address is
            ' already a localhost one, because AndAlso stops at the first false test.
            Me.Url = My.MySettings.Default.PmsGuidSourceNet4_pmswebservice_Service
            ' Default credentials are switched on automatically only for a localhost address. For
            ' any other starting address the flag is set to true, so the Url setter never changes
            ' the credential setting on its own.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Setting the shadowed property also marks the flag True, so the next line has to
                ' come after it to put the flag back to False. Swapping the two lines would make
                ' the automatic choice look explicit, and the Url setter would then never turn it
                ' off.
                Me.UseDefaultCredentials = true
                ' Leaving the flag False is what later lets the Url setter turn default
                ' credentials off when the address moves away from localhost.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For example, a settings address on a remote host, or on localhost with port 80,
                ' lands here, because IsLocalFileSystemWebService needs port 1024 or above as well
                ' as the localhost name.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property shadows the base one rather than overriding it. Setting Url through a
        ''' SoapHttpClientProtocol reference skips the credential reset below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reading returns the base value directly, so it also reflects changes made
                ' through a SoapHttpClientProtocol reference that bypassed this property.
                Return MyBase.Url
            End Get
            Set
                ' This runs before the base URL is replaced, so it tests the old address. Default
                ' credentials are turned off only when they were switched on automatically for a
                ' localhost address and the new address is not local. A value the caller set
                ' through UseDefaultCredentials is kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' If this assignment moved above the test, MyBase.Url would already hold the new
                ' value, and the check could never see that a localhost address is being left.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This also shadows the base property. Setting the value through a base-class reference
        ''' does not mark it as explicit, so a later Url change may still clear it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Setting False also counts as explicit. After that, the Url setter leaves the
                ' value alone, even where it had first been turned on automatically for localhost.
                MyBase.UseDefaultCredentials = value
                ' Marking the choice as explicit stops the Url setter from changing it later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event carries the results, error, cancelled flag and userState of one async call.
        ''' </summary>
        Public Event CheckAndSetGuidCompleted As CheckAndSetGuidCompletedEventHandler
        
        ''' <summary>
        ''' Raised only from OnCheckAndSetGuidMultiUserOperationCompleted, and only when a handler
        ''' is attached at the moment that callback runs.
        ''' </summary>
        Public Event CheckAndSetGuidMultiUserCompleted As CheckAndSetGuidMultiUserCompletedEventHandler
        
        Public Event CheckAndSetGuidMultiUserWithGstnoPatchCompleted As CheckAndSetGuidMultiUserWithGstnoPatchCompletedEventHandler
        
        Public Event CheckAndSetGuidMultiUserWithGstnoCompleted As CheckAndSetGuidMultiUserWithGstnoCompletedEventHandler
        
        Public Event ReNewGuidNoCompleted As ReNewGuidNoCompletedEventHandler
        
        Public Event AcceptGuidDetailCompleted As AcceptGuidDetailCompletedEventHandler
        
        Public Event VerifySoftwareUpdateCompleted As VerifySoftwareUpdateCompletedEventHandler
        
        Public Event GateServerDateCompleted As GateServerDateCompletedEventHandler
        
        Public Event GateServerMsgCompleted As GateServerMsgCompletedEventHandler
        
        Public Event GateServerErrorCompleted As GateServerErrorCompletedEventHandler
        
        ''' <summary>
        ''' Its handler receives the upload's status string in the results, not the bytes that were
        ''' sent.
        ''' </summary>
        Public Event jkUploadFileOnServerCompleted As jkUploadFileOnServerCompletedEventHandler
        
        Public Event VerifyLICnoCompleted As VerifyLICnoCompletedEventHandler
        
        Public Event JKUpdateExtraInfoByLicnoCompleted As JKUpdateExtraInfoByLicnoCompletedEventHandler
        
        ''' <summary>
        ''' Its results carry the returned string at index 0 and the ten returned fields at indexes
        ''' 1 to 10, in the order of the blocking method's ByRef parameters.
        ''' </summary>
        Public Event JKGetExtraInfoByLicnoCompleted As JKGetExtraInfoByLicnoCompletedEventHandler
        
        ''' <summary>
        ''' The action URI, the namespaces and the Literal/Wrapped style must match the service
        ''' binding. Parameters travel as child elements of a wrapper named after the operation, so
        ''' renaming or reordering a parameter changes the request the server sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckAndSetGuid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckAndSetGuid(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByRef check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean) As String
            ' Invoke finds this method by its .NET name through reflection to read its SOAP
            ' metadata, so the string must match the method name. The array must list arguments in
            ' the signature's order, and that includes the ByRef check value, which is sent as
            ' well as returned.
            Dim results() As Object = Me.Invoke("CheckAndSetGuid", New Object() {RegNo, HdSign, MobNo, EmailID, check, OperatorN, CreatGid})
            ' The response array holds the return value at index 0, followed by each ByRef
            ' parameter in signature order, so check is at index 1.
            check = CType(results(1),String)
            ' If the reply leaves the result empty, results(0) can be Nothing, and CType passes it
            ' on as Nothing instead of throwing, so callers should test for Nothing as well as for
            ' text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This async form takes check by value. The caller's variable is never updated, and the
        ''' returned check value reaches only the results of the completion event.
        ''' </summary>
        Public Overloads Sub CheckAndSetGuidAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean)
            ' This passes Nothing as userState, so concurrent calls made through this overload
            ' can't be told apart by UserState in their completion events.
            Me.CheckAndSetGuidAsync(RegNo, HdSign, MobNo, EmailID, check, OperatorN, CreatGid, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is carried to the completion event and is the key CancelAsync matches on. Give
        ''' each concurrent call its own object so the calls can be told apart.
        ''' </summary>
        Public Overloads Sub CheckAndSetGuidAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal userState As Object)
            ' The callback delegate is created on first use and reused by every later call of this
            ' operation.
            If (Me.CheckAndSetGuidOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so the cached delegate always calls back into
                ' this proxy. The Is Nothing test only avoids building a new delegate on every
                ' call.
                Me.CheckAndSetGuidOperationCompleted = AddressOf Me.OnCheckAndSetGuidOperationCompleted
            End If
            ' This returns at once. The outcome, including any exception, is delivered only
            ' through CheckAndSetGuidCompleted.
            Me.InvokeAsync("CheckAndSetGuid", New Object() {RegNo, HdSign, MobNo, EmailID, check, OperatorN, CreatGid}, Me.CheckAndSetGuidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' SendOrPostCallback takes an Object, so InvokeAsync hands over its
        ''' InvokeCompletedEventArgs as Object. The cast below depends on that.
        ''' </summary>
        Private Sub OnCheckAndSetGuidOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result and any error are dropped without notice. The
            ' callback runs on the synchronization context captured when InvokeAsync was called,
            ' which is the UI thread when the call starts from a Windows Forms thread.
            If (Not (Me.CheckAndSetGuidCompletedEvent) Is Nothing) Then
                ' The cast fails only if this method is called with something other than what
                ' InvokeAsync supplies. It is private and reached only through the cached
                ' delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on: index 0 is the returned string and index 1
                ' the check value, the same layout the blocking method unpacks. When Error is set
                ' or Cancelled is true, those values do not describe a successful reply.
                RaiseEvent CheckAndSetGuidCompleted(Me, New CheckAndSetGuidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same wire shape as CheckAndSetGuid, with one extra Multiuser element after
        ''' CreatGid. Its own action URI makes the server treat it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckAndSetGuidMultiUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckAndSetGuidMultiUser(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByRef check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean) As String
            ' Multiuser goes last in the array, after CreatGid, to match the signature order that
            ' the wrapped request relies on.
            Dim results() As Object = Me.Invoke("CheckAndSetGuidMultiUser", New Object() {RegNo, HdSign, MobNo, EmailID, check, OperatorN, CreatGid, Multiuser})
            ' check is the only ByRef parameter, so it is the only value after the return value in
            ' the response array.
            check = CType(results(1),String)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' check is taken ByVal here. The check value the server returns is reachable only through
        ''' the completion event's results.
        ''' </summary>
        Public Overloads Sub CheckAndSetGuidMultiUserAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean)
            Me.CheckAndSetGuidMultiUserAsync(RegNo, HdSign, MobNo, EmailID, check, OperatorN, CreatGid, Multiuser, Nothing)
        End Sub
        
        Public Overloads Sub CheckAndSetGuidMultiUserAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean, ByVal userState As Object)
            ' The delegate is built once per proxy instance and reused for every later async call
            ' of this operation.
            If (Me.CheckAndSetGuidMultiUserOperationCompleted Is Nothing) Then
                Me.CheckAndSetGuidMultiUserOperationCompleted = AddressOf Me.OnCheckAndSetGuidMultiUserOperationCompleted
            End If
            ' This returns at once. Any fault from the server appears in the completion event's
            ' Error rather than being thrown here.
            Me.InvokeAsync("CheckAndSetGuidMultiUser", New Object() {RegNo, HdSign, MobNo, EmailID, check, OperatorN, CreatGid, Multiuser}, Me.CheckAndSetGuidMultiUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckAndSetGuidMultiUserOperationCompleted(ByVal arg As Object)
            ' CheckAndSetGuidMultiUserCompletedEvent is the hidden field Visual Basic creates
            ' behind the event. It is Nothing while no handler is attached.
            If (Not (Me.CheckAndSetGuidMultiUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckAndSetGuidMultiUserCompleted(Me, New CheckAndSetGuidMultiUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Gstno comes fifth, before check, and GuidVal comes last, so the argument order differs
        ''' from CheckAndSetGuidMultiUser even where the names match.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckAndSetGuidMultiUserWithGstnoPatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckAndSetGuidMultiUserWithGstnoPatch(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByRef check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean, ByVal GuidVal As String) As String
            ' check is the sixth element sent, but it still comes back at index 1, because
            ' response indexes count only the return value and the ByRef parameters.
            Dim results() As Object = Me.Invoke("CheckAndSetGuidMultiUserWithGstnoPatch", New Object() {RegNo, HdSign, MobNo, EmailID, Gstno, check, OperatorN, CreatGid, Multiuser, GuidVal})
            ' This overwrites the caller's check variable with the server's value, even when the
            ' server returns Nothing.
            check = CType(results(1),String)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Patch async form also takes check ByVal, and it sends GuidVal in the last position,
        ''' as the blocking form does.
        ''' </summary>
        Public Overloads Sub CheckAndSetGuidMultiUserWithGstnoPatchAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean, ByVal GuidVal As String)
            Me.CheckAndSetGuidMultiUserWithGstnoPatchAsync(RegNo, HdSign, MobNo, EmailID, Gstno, check, OperatorN, CreatGid, Multiuser, GuidVal, Nothing)
        End Sub
        
        Public Overloads Sub CheckAndSetGuidMultiUserWithGstnoPatchAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean, ByVal GuidVal As String, ByVal userState As Object)
            If (Me.CheckAndSetGuidMultiUserWithGstnoPatchOperationCompleted Is Nothing) Then
                Me.CheckAndSetGuidMultiUserWithGstnoPatchOperationCompleted = AddressOf Me.OnCheckAndSetGuidMultiUserWithGstnoPatchOperationCompleted
            End If
            ' The array order must stay identical to the blocking method's, because InvokeAsync
            ' reads the parameter metadata from the method named by this string.
            Me.InvokeAsync("CheckAndSetGuidMultiUserWithGstnoPatch", New Object() {RegNo, HdSign, MobNo, EmailID, Gstno, check, OperatorN, CreatGid, Multiuser, GuidVal}, Me.CheckAndSetGuidMultiUserWithGstnoPatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckAndSetGuidMultiUserWithGstnoPatchOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completed call leaves no trace on the proxy.
            If (Not (Me.CheckAndSetGuidMultiUserWithGstnoPatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckAndSetGuidMultiUserWithGstnoPatchCompleted(Me, New CheckAndSetGuidMultiUserWithGstnoPatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same parameters as the Patch operation without GuidVal, and check again
        ''' sits between Gstno and OperatorN.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckAndSetGuidMultiUserWithGstno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckAndSetGuidMultiUserWithGstno(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByRef check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean) As String
            ' Nine elements are sent, and Multiuser is the last one.
            Dim results() As Object = Me.Invoke("CheckAndSetGuidMultiUserWithGstno", New Object() {RegNo, HdSign, MobNo, EmailID, Gstno, check, OperatorN, CreatGid, Multiuser})
            ' index 1 again, because check is still the only ByRef parameter.
            check = CType(results(1),String)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CheckAndSetGuidMultiUserWithGstnoAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean)
            Me.CheckAndSetGuidMultiUserWithGstnoAsync(RegNo, HdSign, MobNo, EmailID, Gstno, check, OperatorN, CreatGid, Multiuser, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is not part of the request. It stays on the client and is returned in the
        ''' event.
        ''' </summary>
        Public Overloads Sub CheckAndSetGuidMultiUserWithGstnoAsync(ByVal RegNo As String, ByVal HdSign As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByVal check As String, ByVal OperatorN As Integer, ByVal CreatGid As Boolean, ByVal Multiuser As Boolean, ByVal userState As Object)
            If (Me.CheckAndSetGuidMultiUserWithGstnoOperationCompleted Is Nothing) Then
                Me.CheckAndSetGuidMultiUserWithGstnoOperationCompleted = AddressOf Me.OnCheckAndSetGuidMultiUserWithGstnoOperationCompleted
            End If
            Me.InvokeAsync("CheckAndSetGuidMultiUserWithGstno", New Object() {RegNo, HdSign, MobNo, EmailID, Gstno, check, OperatorN, CreatGid, Multiuser}, Me.CheckAndSetGuidMultiUserWithGstnoOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckAndSetGuidMultiUserWithGstnoOperationCompleted(ByVal arg As Object)
            ' The test and the raise read the event field separately. A handler removed on another
            ' thread between them could be missed or still called.
            If (Not (Me.CheckAndSetGuidMultiUserWithGstnoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckAndSetGuidMultiUserWithGstnoCompleted(Me, New CheckAndSetGuidMultiUserWithGstnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' guidNo is sent second, between RegNo and HdSign, and check comes fourth.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReNewGuidNo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReNewGuidNo(ByVal RegNo As String, ByVal guidNo As String, ByVal HdSign As String, ByRef check As String, ByVal OperatorN As Integer) As String
            ' check is the fourth element sent but is read back from index 1.
            Dim results() As Object = Me.Invoke("ReNewGuidNo", New Object() {RegNo, guidNo, HdSign, check, OperatorN})
            check = CType(results(1),String)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The check sent here is a plain input. The updated value appears only in the completion
        ''' event's results.
        ''' </summary>
        Public Overloads Sub ReNewGuidNoAsync(ByVal RegNo As String, ByVal guidNo As String, ByVal HdSign As String, ByVal check As String, ByVal OperatorN As Integer)
            Me.ReNewGuidNoAsync(RegNo, guidNo, HdSign, check, OperatorN, Nothing)
        End Sub
        
        Public Overloads Sub ReNewGuidNoAsync(ByVal RegNo As String, ByVal guidNo As String, ByVal HdSign As String, ByVal check As String, ByVal OperatorN As Integer, ByVal userState As Object)
            If (Me.ReNewGuidNoOperationCompleted Is Nothing) Then
                Me.ReNewGuidNoOperationCompleted = AddressOf Me.OnReNewGuidNoOperationCompleted
            End If
            ' Five elements are sent, with OperatorN last, matching the blocking ReNewGuidNo.
            Me.InvokeAsync("ReNewGuidNo", New Object() {RegNo, guidNo, HdSign, check, OperatorN}, Me.ReNewGuidNoOperationCompleted, userState)
        End Sub
        
        Private Sub OnReNewGuidNoOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so a fire-and-forget call never
            ' reports an error.
            If (Not (Me.ReNewGuidNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReNewGuidNoCompleted(Me, New ReNewGuidNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has no ByRef parameters, so the response array holds only the Integer at
        ''' index 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AcceptGuidDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceptGuidDetail(ByVal Info() As String) As Integer
            ' The whole string array is sent as a single parameter, and the reply is converted to
            ' Integer.
            Dim results() As Object = Me.Invoke("AcceptGuidDetail", New Object() {Info})
            ' If results(0) were Nothing, CType would give 0 here instead of throwing, so 0 can't
            ' be told apart from an empty reply.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Without a userState this call has no key that CancelAsync can match later.
        ''' </summary>
        Public Overloads Sub AcceptGuidDetailAsync(ByVal Info() As String)
            Me.AcceptGuidDetailAsync(Info, Nothing)
        End Sub
        
        Public Overloads Sub AcceptGuidDetailAsync(ByVal Info() As String, ByVal userState As Object)
            If (Me.AcceptGuidDetailOperationCompleted Is Nothing) Then
                Me.AcceptGuidDetailOperationCompleted = AddressOf Me.OnAcceptGuidDetailOperationCompleted
            End If
            ' The whole array is wrapped as one element of the argument list, the same as in the
            ' blocking form.
            Me.InvokeAsync("AcceptGuidDetail", New Object() {Info}, Me.AcceptGuidDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnAcceptGuidDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.AcceptGuidDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AcceptGuidDetailCompleted(Me, New AcceptGuidDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter named Guid hides the System.Guid type inside this method, so Guid in the
        ''' body means this string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifySoftwareUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifySoftwareUpdate(ByVal Guid As String) As String
            ' A single string is sent, and only the string result is returned.
            Dim results() As Object = Me.Invoke("VerifySoftwareUpdate", New Object() {Guid})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub VerifySoftwareUpdateAsync(ByVal Guid As String)
            Me.VerifySoftwareUpdateAsync(Guid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form keeps the Guid parameter name too, so the element name on the wire stays
        ''' the same.
        ''' </summary>
        Public Overloads Sub VerifySoftwareUpdateAsync(ByVal Guid As String, ByVal userState As Object)
            If (Me.VerifySoftwareUpdateOperationCompleted Is Nothing) Then
                Me.VerifySoftwareUpdateOperationCompleted = AddressOf Me.OnVerifySoftwareUpdateOperationCompleted
            End If
            Me.InvokeAsync("VerifySoftwareUpdate", New Object() {Guid}, Me.VerifySoftwareUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This callback runs after the request ends, whether it succeeded, faulted or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnVerifySoftwareUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.VerifySoftwareUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerifySoftwareUpdateCompleted(Me, New VerifySoftwareUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The server date comes back as a string, and parsing it is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GateServerDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GateServerDate() As String
            ' New Object(-1) {} is an empty array, because -1 is the upper bound. The operation
            ' takes no parameters.
            Dim results() As Object = Me.Invoke("GateServerDate", New Object(-1) {})
            ' The date text is returned exactly as the server formats it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Because userState is Nothing here, this overload gives CancelAsync no distinct key to
        ''' match.
        ''' </summary>
        Public Overloads Sub GateServerDateAsync()
            Me.GateServerDateAsync(Nothing)
        End Sub
        
        Public Overloads Sub GateServerDateAsync(ByVal userState As Object)
            If (Me.GateServerDateOperationCompleted Is Nothing) Then
                Me.GateServerDateOperationCompleted = AddressOf Me.OnGateServerDateOperationCompleted
            End If
            ' A new empty array is built on each call, since the operation takes no arguments.
            Me.InvokeAsync("GateServerDate", New Object(-1) {}, Me.GateServerDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGateServerDateOperationCompleted(ByVal arg As Object)
            ' The date arrives in the event's results at index 0, as the same unparsed string the
            ' blocking form returns.
            If (Not (Me.GateServerDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GateServerDateCompleted(Me, New GateServerDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like GateServerDate, this sends an empty wrapper element and reads back one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GateServerMsg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GateServerMsg() As String
            ' An empty argument array still produces a request that contains the GateServerMsg
            ' wrapper element.
            Dim results() As Object = Me.Invoke("GateServerMsg", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GateServerMsgAsync()
            Me.GateServerMsgAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The message comes back only through GateServerMsgCompleted, at results index 0.
        ''' </summary>
        Public Overloads Sub GateServerMsgAsync(ByVal userState As Object)
            If (Me.GateServerMsgOperationCompleted Is Nothing) Then
                Me.GateServerMsgOperationCompleted = AddressOf Me.OnGateServerMsgOperationCompleted
            End If
            Me.InvokeAsync("GateServerMsg", New Object(-1) {}, Me.GateServerMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnGateServerMsgOperationCompleted(ByVal arg As Object)
            If (Not (Me.GateServerMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GateServerMsgCompleted(Me, New GateServerMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Any text this operation returns is an ordinary result. A SOAP fault instead makes Invoke
        ''' throw a SoapException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GateServerError", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GateServerError() As String
            ' No arguments are sent, and the string result is at index 0.
            Dim results() As Object = Me.Invoke("GateServerError", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GateServerErrorAsync()
            Me.GateServerErrorAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome appears only in GateServerErrorCompleted, through its Error or its results.
        ''' </summary>
        Public Overloads Sub GateServerErrorAsync(ByVal userState As Object)
            If (Me.GateServerErrorOperationCompleted Is Nothing) Then
                Me.GateServerErrorOperationCompleted = AddressOf Me.OnGateServerErrorOperationCompleted
            End If
            Me.InvokeAsync("GateServerError", New Object(-1) {}, Me.GateServerErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGateServerErrorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GateServerErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GateServerErrorCompleted(Me, New GateServerErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The bytes are sent base64-encoded inside the SOAP body, so the whole file is held in
        ''' memory and the message grows by about a third. For example, a 3 MB file becomes roughly
        ''' 4 MB of text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/jkUploadFileOnServer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function jkUploadFileOnServer(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileInBinaryFormat() As Byte, ByVal FileName As String, ByVal createDirforCurDate As Boolean, ByVal dirpath As String) As String
            ' The byte array is sent first, followed by FileName, createDirforCurDate and dirpath,
            ' in signature order.
            Dim results() As Object = Me.Invoke("jkUploadFileOnServer", New Object() {FileInBinaryFormat, FileName, createDirforCurDate, dirpath})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload has no base64Binary attribute of its own. InvokeAsync takes its metadata
        ''' from the blocking jkUploadFileOnServer named by the string, so the encoding stays the
        ''' same.
        ''' </summary>
        Public Overloads Sub jkUploadFileOnServerAsync(ByVal FileInBinaryFormat() As Byte, ByVal FileName As String, ByVal createDirforCurDate As Boolean, ByVal dirpath As String)
            Me.jkUploadFileOnServerAsync(FileInBinaryFormat, FileName, createDirforCurDate, dirpath, Nothing)
        End Sub
        
        Public Overloads Sub jkUploadFileOnServerAsync(ByVal FileInBinaryFormat() As Byte, ByVal FileName As String, ByVal createDirforCurDate As Boolean, ByVal dirpath As String, ByVal userState As Object)
            If (Me.jkUploadFileOnServerOperationCompleted Is Nothing) Then
                Me.jkUploadFileOnServerOperationCompleted = AddressOf Me.OnjkUploadFileOnServerOperationCompleted
            End If
            ' The object array keeps a reference to the bytes until the request is written, so the
            ' file stays in memory until the call finishes.
            Me.InvokeAsync("jkUploadFileOnServer", New Object() {FileInBinaryFormat, FileName, createDirforCurDate, dirpath}, Me.jkUploadFileOnServerOperationCompleted, userState)
        End Sub
        
        Private Sub OnjkUploadFileOnServerOperationCompleted(ByVal arg As Object)
            ' A large upload can end with Cancelled set when CancelAsync is called with its
            ' userState, and the event then reports that flag.
            If (Not (Me.jkUploadFileOnServerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent jkUploadFileOnServerCompleted(Me, New jkUploadFileOnServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' licno is input only, while mobileno and email are ByRef, so the response array holds
        ''' three values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyLICno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifyLICno(ByVal licno As String, ByRef mobileno As String, ByRef email As String) As String
            ' mobileno and email are sent as well as returned. After the call they hold the
            ' server's values from indexes 1 and 2, replacing what the caller passed.
            Dim results() As Object = Me.Invoke("VerifyLICno", New Object() {licno, mobileno, email})
            ' Index 1 belongs to mobileno, the first ByRef parameter.
            mobileno = CType(results(1),String)
            ' Index 2 belongs to email, the second ByRef parameter. Reordering the two in the
            ' signature would swap these indexes.
            email = CType(results(2),String)
            ' The string returned from index 0 is the operation's own result, separate from the
            ' two updated fields.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' mobileno and email are ByVal here. The server's values for them are found in the event
        ''' results at indexes 1 and 2.
        ''' </summary>
        Public Overloads Sub VerifyLICnoAsync(ByVal licno As String, ByVal mobileno As String, ByVal email As String)
            Me.VerifyLICnoAsync(licno, mobileno, email, Nothing)
        End Sub
        
        Public Overloads Sub VerifyLICnoAsync(ByVal licno As String, ByVal mobileno As String, ByVal email As String, ByVal userState As Object)
            If (Me.VerifyLICnoOperationCompleted Is Nothing) Then
                Me.VerifyLICnoOperationCompleted = AddressOf Me.OnVerifyLICnoOperationCompleted
            End If
            ' The same three values are sent as in the blocking form, in the same order.
            Me.InvokeAsync("VerifyLICno", New Object() {licno, mobileno, email}, Me.VerifyLICnoOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerifyLICnoOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached at the time the call completes.
            If (Not (Me.VerifyLICnoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerifyLICnoCompleted(Me, New VerifyLICnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eleven string parameters are sent, and all of them are ByVal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JKUpdateExtraInfoByLicno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JKUpdateExtraInfoByLicno(ByVal licno As String, ByVal company As String, ByVal mobile As String, ByVal email As String, ByVal state As String, ByVal city As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String) As String
            ' Only the status string comes back, and none of the sent fields are updated.
            Dim results() As Object = Me.Invoke("JKUpdateExtraInfoByLicno", New Object() {licno, company, mobile, email, state, city, othmobile, othemail, whatsappno, facebooklink, twitterlink})
            ' The status string is the only feedback about whether the update was applied.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing for userState makes concurrent updates indistinguishable in their
        ''' completion events.
        ''' </summary>
        Public Overloads Sub JKUpdateExtraInfoByLicnoAsync(ByVal licno As String, ByVal company As String, ByVal mobile As String, ByVal email As String, ByVal state As String, ByVal city As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String)
            Me.JKUpdateExtraInfoByLicnoAsync(licno, company, mobile, email, state, city, othmobile, othemail, whatsappno, facebooklink, twitterlink, Nothing)
        End Sub
        
        Public Overloads Sub JKUpdateExtraInfoByLicnoAsync(ByVal licno As String, ByVal company As String, ByVal mobile As String, ByVal email As String, ByVal state As String, ByVal city As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String, ByVal userState As Object)
            If (Me.JKUpdateExtraInfoByLicnoOperationCompleted Is Nothing) Then
                Me.JKUpdateExtraInfoByLicnoOperationCompleted = AddressOf Me.OnJKUpdateExtraInfoByLicnoOperationCompleted
            End If
            ' The eleven values are sent in signature order. Moving one in the array but not in
            ' the signature would send it under the wrong element.
            Me.InvokeAsync("JKUpdateExtraInfoByLicno", New Object() {licno, company, mobile, email, state, city, othmobile, othemail, whatsappno, facebooklink, twitterlink}, Me.JKUpdateExtraInfoByLicnoOperationCompleted, userState)
        End Sub
        
        Private Sub OnJKUpdateExtraInfoByLicnoOperationCompleted(ByVal arg As Object)
            ' The status string reaches the handler in the results at index 0.
            If (Not (Me.JKUpdateExtraInfoByLicnoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent JKUpdateExtraInfoByLicnoCompleted(Me, New JKUpdateExtraInfoByLicnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' licno is the only ByVal input, and each of the other ten parameters is both sent and
        ''' replaced.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/JKGetExtraInfoByLicno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JKGetExtraInfoByLicno(ByVal licno As String, ByRef company As String, ByRef mobile As String, ByRef email As String, ByRef state As String, ByRef city As String, ByRef othmobile As String, ByRef othemail As String, ByRef whatsappno As String, ByRef facebooklink As String, ByRef twitterlink As String) As String
            ' All ten ByRef values are sent along with licno, then overwritten from indexes 1 to
            ' 10 in signature order. Adding or moving a parameter shifts every index below.
            Dim results() As Object = Me.Invoke("JKGetExtraInfoByLicno", New Object() {licno, company, mobile, email, state, city, othmobile, othemail, whatsappno, facebooklink, twitterlink})
            ' company is the first ByRef parameter, so it reads index 1.
            company = CType(results(1),String)
            mobile = CType(results(2),String)
            email = CType(results(3),String)
            state = CType(results(4),String)
            city = CType(results(5),String)
            ' othmobile is the sixth ByRef parameter, so it reads index 6.
            othmobile = CType(results(6),String)
            othemail = CType(results(7),String)
            whatsappno = CType(results(8),String)
            facebooklink = CType(results(9),String)
            ' twitterlink is the tenth ByRef parameter, so results must hold at least 11 elements
            ' for this line.
            twitterlink = CType(results(10),String)
            ' The return value is read last, but it comes from index 0 like every other
            ' operation's result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' All ten fields are ByVal here. The values the server returns stay in the event results
        ''' at indexes 1 to 10.
        ''' </summary>
        Public Overloads Sub JKGetExtraInfoByLicnoAsync(ByVal licno As String, ByVal company As String, ByVal mobile As String, ByVal email As String, ByVal state As String, ByVal city As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String)
            Me.JKGetExtraInfoByLicnoAsync(licno, company, mobile, email, state, city, othmobile, othemail, whatsappno, facebooklink, twitterlink, Nothing)
        End Sub
        
        Public Overloads Sub JKGetExtraInfoByLicnoAsync(ByVal licno As String, ByVal company As String, ByVal mobile As String, ByVal email As String, ByVal state As String, ByVal city As String, ByVal othmobile As String, ByVal othemail As String, ByVal whatsappno As String, ByVal facebooklink As String, ByVal twitterlink As String, ByVal userState As Object)
            If (Me.JKGetExtraInfoByLicnoOperationCompleted Is Nothing) Then
                Me.JKGetExtraInfoByLicnoOperationCompleted = AddressOf Me.OnJKGetExtraInfoByLicnoOperationCompleted
            End If
            ' Eleven elements are sent, in the same order as the blocking form.
            Me.InvokeAsync("JKGetExtraInfoByLicno", New Object() {licno, company, mobile, email, state, city, othmobile, othemail, whatsappno, facebooklink, twitterlink}, Me.JKGetExtraInfoByLicnoOperationCompleted, userState)
        End Sub
        
        Private Sub OnJKGetExtraInfoByLicnoOperationCompleted(ByVal arg As Object)
            ' The handler must read each field by its index in the results, because nothing here
            ' unpacks them.
            If (Not (Me.JKGetExtraInfoByLicnoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent JKGetExtraInfoByLicnoCompleted(Me, New JKGetExtraInfoByLicnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This cancels only the outstanding call that was started with the same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This forwards unchanged to the base method. Shadows only hides the base signature,
            ' so a call through a base reference reaches the same code.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' An address of Nothing or empty counts as not local. In the Url setter that makes the
            ' first test fail, so credentials are left alone.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw UriFormatException.
            ' That exception escapes from the constructor or from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme's default, so an https address without a
            ' port is on 443 and fails the 1024 test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions must hold, so a high port on another host or localhost on a low
                ' port both fall through.
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
