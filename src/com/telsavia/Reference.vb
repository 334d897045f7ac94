' Wraps a remote SOAP web service in the client proxy pmsWebService, which extends
' SoapHttpClientProtocol, and adds a set of typed completion-argument classes. Each operation has
' a blocking function that sends its arguments through Invoke and casts the first returned value.
' It also has a pair of Async methods that start the same call through InvokeAsync. When a call
' finishes, the base class runs a cached SendOrPostCallback, which wraps the
' InvokeCompletedEventArgs in a typed event-args object and raises the matching Completed event.
' Attach handlers before calling an Async method, because a completion that finds no handler is
' silently dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for mpUploadOrderToDatabaseAsync, created on the first async call
        ''' and reused afterwards, so each call does not build a new delegate.
        ''' </summary>
        Private mpUploadOrderToDatabaseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for mpConstrAsync; it stays Nothing until that method first
        ''' runs.
        ''' </summary>
        Private mpConstrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for mpReturnTableDetailsGroupAsync, set lazily by that
        ''' method.
        ''' </summary>
        Private mpReturnTableDetailsGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion callback for mpReturnTableDetailsFromXMlAsync, set lazily by that
        ''' method.
        ''' </summary>
        Private mpReturnTableDetailsFromXMlOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised through OnmpUploadOrderToXMLOperationCompleted. Like the other Completed events,
        ''' it fires on the context InvokeAsync captured when the call started, so a handler on a UI
        ''' thread can touch controls directly.
        ''' </summary>
        Public Event mpUploadOrderToXMLCompleted As mpUploadOrderToXMLCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per finished mpUploadOrderToDatabaseAsync call, whether it succeeded, failed
        ''' or was cancelled. Handlers must check Error and Cancelled.
        ''' </summary>
        Public Event mpUploadOrderToDatabaseCompleted As mpUploadOrderToDatabaseCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per finished mpConstrAsync call. The handler gets the caller's userState
        ''' back, which lets it tell concurrent calls apart.
        ''' </summary>
        Public Event mpConstrCompleted As mpConstrCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an mpReturnTableDetailsGroupAsync call ends. Nothing is raised for the
        ''' blocking mpReturnTableDetailsGroup function.
        ''' </summary>
        Public Event mpReturnTableDetailsGroupCompleted As mpReturnTableDetailsGroupCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an mpReturnTableDetailsFromXMlAsync call ends. Read Result only after
        ''' checking Error and Cancelled, or it throws.
        ''' </summary>
        Public Event mpReturnTableDetailsFromXMlCompleted As mpReturnTableDetailsFromXMlCompletedEventHandler
        
        ''' <summary>
        ''' Bridges the untyped completion callback to the typed mpUploadOrderToXMLCompleted event.
        ''' arg is the InvokeCompletedEventArgs that the base class passes to the callback.
        ''' </summary>
        Private Sub OnmpUploadOrderToXMLOperationCompleted(ByVal arg As Object)
            ' mpUploadOrderToXMLCompletedEvent is the hidden delegate field that Visual Basic
            ' creates for the event. It is Nothing when no handler is attached, and then the
            ' result is discarded.
            If (Not (Me.mpUploadOrderToXMLCompletedEvent) Is Nothing) Then
                ' The cast cannot fail when InvokeAsync is the caller, because it always passes
                ' InvokeCompletedEventArgs; any other caller of this method would get an
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through unchanged, so the event args' Result reads element 0
                ' of the response values. Error, Cancelled and UserState carry the outcome and the
                ' caller's token.
                RaiseEvent mpUploadOrderToXMLCompleted(Me, New mpUploadOrderToXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the four parameters are sent as child elements of one
        ''' element named after the method. The action and namespaces must match the service
        ''' contract exactly, or the server rejects or misroutes the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadOrderToDatabase", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUploadOrderToDatabase(ByVal licno As String, ByVal constr As String, ByVal orddetail As String, ByVal orddetail_ As String) As String
            ' Invoke finds this method by the given name to read its SOAP attribute and parameter
            ' names. The string must match the function name, and the array must list the values
            ' in the same order as the parameters.
            Dim results() As Object = Me.Invoke("mpUploadOrderToDatabase", New Object() {licno, constr, orddetail, orddetail_})
            ' Element 0 holds the return value. A SOAP fault from the server surfaces as a
            ' SoapException thrown by Invoke, so this line is reached only on success.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with no userState. Such a call cannot be
        ''' singled out later through CancelAsync.
        ''' </summary>
        Public Overloads Sub mpUploadOrderToDatabaseAsync(ByVal licno As String, ByVal constr As String, ByVal orddetail As String, ByVal orddetail_ As String)
            Me.mpUploadOrderToDatabaseAsync(licno, constr, orddetail, orddetail_, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; the outcome arrives later through
        ''' mpUploadOrderToDatabaseCompleted. Give concurrent calls distinct userState objects,
        ''' since CancelAsync and the handler rely on that object to tell them apart.
        ''' </summary>
        Public Overloads Sub mpUploadOrderToDatabaseAsync(ByVal licno As String, ByVal constr As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal userState As Object)
            ' Lazy creation: the delegate is built on the first async call and then reused for
            ' every later one on this proxy instance.
            If (Me.mpUploadOrderToDatabaseOperationCompleted Is Nothing) Then
                Me.mpUploadOrderToDatabaseOperationCompleted = AddressOf Me.OnmpUploadOrderToDatabaseOperationCompleted
            End If
            ' The operation name and argument order mirror the blocking mpUploadOrderToDatabase.
            ' The base class returns at once and later invokes the cached callback.
            Me.InvokeAsync("mpUploadOrderToDatabase", New Object() {licno, constr, orddetail, orddetail_}, Me.mpUploadOrderToDatabaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an mpUploadOrderToDatabase async call finishes, and turns the base completion
        ''' data into mpUploadOrderToDatabaseCompletedEventArgs.
        ''' </summary>
        Private Sub OnmpUploadOrderToDatabaseOperationCompleted(ByVal arg As Object)
            ' Skips all work when nothing subscribes to mpUploadOrderToDatabaseCompleted, so the
            ' result of an unobserved call is lost.
            If (Not (Me.mpUploadOrderToDatabaseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args keep Results so their Result property can rethrow Error or report
                ' cancellation before handing back the string.
                RaiseEvent mpUploadOrderToDatabaseCompleted(Me, New mpUploadOrderToDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document/literal wrapped binding as the other operations, but with licno as the
        ''' only request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpConstr", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpConstr(ByVal licno As String) As String
            ' A one-element argument array, because mpConstr takes only licno; Invoke maps it by
            ' position to that parameter.
            Dim results() As Object = Me.Invoke("mpConstr", New Object() {licno})
            ' Returns the first response value as a String. Under Option Strict Off the CType is
            ' checked only at run time.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts mpConstr asynchronously with userState Nothing. The result comes only through
        ''' mpConstrCompleted.
        ''' </summary>
        Public Overloads Sub mpConstrAsync(ByVal licno As String)
            Me.mpConstrAsync(licno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of mpConstr. userState is passed through to mpConstrCompleted and is also the
        ''' key CancelAsync uses to cancel this call.
        ''' </summary>
        Public Overloads Sub mpConstrAsync(ByVal licno As String, ByVal userState As Object)
            ' Creates the mpConstr completion delegate once per proxy instance; later calls reuse
            ' it.
            If (Me.mpConstrOperationCompleted Is Nothing) Then
                Me.mpConstrOperationCompleted = AddressOf Me.OnmpConstrOperationCompleted
            End If
            Me.InvokeAsync("mpConstr", New Object() {licno}, Me.mpConstrOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for mpConstr calls; it runs on the context captured by InvokeAsync.
        ''' </summary>
        Private Sub OnmpConstrOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no work.
            If (Not (Me.mpConstrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpConstrCompleted(Me, New mpConstrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two request elements, licno then tablename, inside one wrapper element named
        ''' mpReturnTableDetailsGroup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsGroup(ByVal licno As String, ByVal tablename As String) As String
            ' Argument order must follow the parameter list, licno then tablename, because Invoke
            ' pairs values with parameters by position.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsGroup", New Object() {licno, tablename})
            ' The server's reply is taken as a single String in element 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts mpReturnTableDetailsGroup without a userState token.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsGroupAsync(ByVal licno As String, ByVal tablename As String)
            Me.mpReturnTableDetailsGroupAsync(licno, tablename, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of mpReturnTableDetailsGroup. It returns at once, and
        ''' mpReturnTableDetailsGroupCompleted later carries the string or the error.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsGroupAsync(ByVal licno As String, ByVal tablename As String, ByVal userState As Object)
            ' Sets the cached completion callback on first use only.
            If (Me.mpReturnTableDetailsGroupOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsGroupOperationCompleted = AddressOf Me.OnmpReturnTableDetailsGroupOperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsGroup", New Object() {licno, tablename}, Me.mpReturnTableDetailsGroupOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion data into mpReturnTableDetailsGroupCompletedEventArgs and
        ''' raises the event.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsGroupOperationCompleted(ByVal arg As Object)
            ' Drops the completion when no handler is attached.
            If (Not (Me.mpReturnTableDetailsGroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsGroupCompleted(Me, New mpReturnTableDetailsGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three request elements, licno, tablename and filename, in that order, under the wrapper
        ''' element for mpReturnTableDetailsFromXMl.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsFromXMl", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsFromXMl(ByVal licno As String, ByVal tablename As String, ByVal filename As String) As String
            ' A three-element argument array. Reordering the parameters without reordering this
            ' array would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsFromXMl", New Object() {licno, tablename, filename})
            ' The first response value is returned as the result string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts mpReturnTableDetailsFromXMl with no userState.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsFromXMlAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String)
            Me.mpReturnTableDetailsFromXMlAsync(licno, tablename, filename, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of mpReturnTableDetailsFromXMl. Completion, failure or cancellation all
        ''' arrive through mpReturnTableDetailsFromXMlCompleted.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsFromXMlAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal userState As Object)
            ' Builds the completion delegate only on the first async call.
            If (Me.mpReturnTableDetailsFromXMlOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsFromXMlOperationCompleted = AddressOf Me.OnmpReturnTableDetailsFromXMlOperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsFromXMl", New Object() {licno, tablename, filename}, Me.mpReturnTableDetailsFromXMlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished mpReturnTableDetailsFromXMl call to its typed event.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsFromXMlOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is discarded.
            If (Not (Me.mpReturnTableDetailsFromXMlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsFromXMlCompleted(Me, New mpReturnTableDetailsFromXMlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base CancelAsync is not public, so Shadows re-exposes it for callers. It cancels the
        ''' pending async call started with this same userState, and that call's Completed event
        ''' then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Reports whether url names this machine's localhost on a port of 1024 or above. For
        ''' example, a localhost URL on port 8080 gives True, while the same host on the default
        ''' HTTP port 80 gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or empty input returns False before parsing, so System.Uri is never built
            ' from those values.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed url throws UriFormatException here rather than returning
            ' False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must hold. The host must equal localhost ignoring case, so a loopback
            ' address written as a number gives False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Carries the outcome of the mpReturnTableDetailsSalesOperator operation to a handler. The
    ''' base class holds Error, Cancelled and UserState, and this class holds the response values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsSalesOperatorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values in the order Invoke returned them; element 0 is the operation's return
        ''' value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these objects. exception and cancelled feed
        ''' the base checks that Result runs first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled. So results(0) is read only
                ' after a successful call.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing rather than an error; any non-string value fails
                ' the cast at run time.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for mpMoveFileToProcessAfterDlnd. As in every class below, Result
    ''' rethrows a failure or cancellation before returning element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpMoveFileToProcessAfterDlndCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read this only inside the Completed handler after checking Error and Cancelled, if an
        ''' exception there is unwanted.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for mpMoveFileToProcessAfterDlndOrdapp; Result is the first response
    ''' value as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpMoveFileToProcessAfterDlndOrdappCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnCompanyDetails. It has the same stored results array and guarded
    ''' Result as its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnCompanyDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read: a failed or cancelled call never reaches the cast below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsStockOth, returning a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsStockOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsProductOth. Its separate type lets each event
    ''' handler take strongly typed args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsProductOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsPartyOth; Result is element 0 cast to String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsPartyOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsGroupOth, with the same guarded String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsGroupOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpUploadOrderToXMLWithBatch; the upload reply is exposed as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadOrderToXMLWithBatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsFromXMlWithName; Result is the first response value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsFromXMlWithNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsAllOth, with a String Result guarded by
    ''' RaiseExceptionIfNecessary.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsAllOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpAdminNotificationToXML; Result throws instead of returning when the
    ''' call did not succeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpAdminNotificationToXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpOrderNotificationToXML, returning a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpOrderNotificationToXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for dmFetchUpdateInfo. Unlike most siblings, its Result is a
    ''' System.Data.DataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class dmFetchUpdateInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The table is the object the XML serializer rebuilt from the response. Any other
                ' type in element 0 makes this cast throw InvalidCastException.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for dmSetUpdateInfo; the reply comes back as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class dmSetUpdateInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsFromAllOth, with a guarded String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsFromAllOthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpUploadMoneyreciptToXML; Result is the first response value as a
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadMoneyreciptToXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the class above, but a distinct type so its own Completed event gets its own
    ''' args class; Result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadMoneyreciptToXML_051116CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpUploadOrderToXMLWithBatchAndTaxdiscount, returning a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for dmSaveGstr1Data; the save reply is exposed through a guarded String
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class dmSaveGstr1DataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for dmUploadGSTFileToWeb; Result is element 0 cast to String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class dmUploadGSTFileToWebCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for dmSaveGstr2Data, with the same guarded String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class dmSaveGstr2DataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for asGetDetailsOfFirmByUniqueNoTag; Result is a DataTable, as in
    ''' dmFetchUpdateInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class asGetDetailsOfFirmByUniqueNoTagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to DataTable. A Nothing element gives Nothing, so callers should
                ' test for it before reading rows.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for pmsGetSizeInformationForCloud, whose Result is an Object array rather
    ''' than a single value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class pmsGetSizeInformationForCloudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object()
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is itself an array, so Result returns that inner array. The type of
                ' each item depends on how the serializer read the response, so callers must cast
                ' each one.
                Return CType(Me.results(0),Object())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpUploadOrderToXMLWithBatchAndTaxdiscountScheme, returning a String
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpUploadPOrderToXMLWithBatchAndTaxdiscountScheme; Result is a guarded
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for mpReturnTableDetailsMasterAutoRefresh. As in every class in this
    ''' namespace, reading Result after a failed or cancelled call throws instead of returning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mpReturnTableDetailsMasterAutoRefreshCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the reply string only after the guard above has passed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
