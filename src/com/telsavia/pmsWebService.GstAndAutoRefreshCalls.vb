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
        ''' Completion callback for the dmUploadGSTFileToWeb async call. The arg parameter is typed
        ''' as Object, so it is cast to InvokeCompletedEventArgs. Its Results, Error, Cancelled and
        ''' UserState are then copied into the operation's own event args and raised to subscribers.
        ''' </summary>
        Private Sub OndmUploadGSTFileToWebOperationCompleted(ByVal arg As Object)
            ' Testing the implicit ...CompletedEvent backing field is how VB asks whether any
            ' handler is attached. With no subscriber, the outcome of the call, including any
            ' error it carried, is silently dropped and no args object is built.
            If (Not (Me.dmUploadGSTFileToWebCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A server fault or transport failure reaches the caller only through the Error
                ' property of these args. Nothing is thrown on this path, so handlers must check
                ' Error and Cancelled before trusting the result.
                RaiseEvent dmUploadGSTFileToWebCompleted(Me, New dmUploadGSTFileToWebCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action header is set to the operation URI. Wrapped style places licno inside a
        ''' request element named after the operation, in the tempuri namespace. Literal use means
        ''' plain schema XML with no SOAP encoding. Renaming the method or its parameters therefore
        ''' changes what goes on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/dmSaveGstr2Data", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dmSaveGstr2Data(ByVal licno As String) As String
            ' Invoke blocks until the response arrives. It finds this method by the name given to
            ' read its attributes and serialize the array. It returns the out values with the
            ' return value at index 0. A SOAP fault from the service surfaces here as an
            ' exception, not as a returned string.
            Dim results() As Object = Me.Invoke("dmSaveGstr2Data", New Object() {licno})
            ' Under Option Strict Off this cast is checked only at run time. An empty or nil
            ' response element comes back as Nothing, so callers comparing against "" must allow
            ' for Nothing too.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Calls made this way cannot be
        ''' told apart in the completion event, and cannot be singled out for cancellation.
        ''' </summary>
        Public Overloads Sub dmSaveGstr2DataAsync(ByVal licno As String)
            Me.dmSaveGstr2DataAsync(licno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async form. userState travels with the request and comes back unchanged in the
        ''' completion args. It is the key that CancelAsync accepts to abandon this particular call.
        ''' </summary>
        Public Overloads Sub dmSaveGstr2DataAsync(ByVal licno As String, ByVal userState As Object)
            ' The callback delegate is created lazily on the first async call and then reused.
            ' Every later call of this operation therefore routes to the same handler without
            ' allocating a new delegate.
            If (Me.dmSaveGstr2DataOperationCompleted Is Nothing) Then
                Me.dmSaveGstr2DataOperationCompleted = AddressOf Me.OndmSaveGstr2DataOperationCompleted
            End If
            ' InvokeAsync returns at once. The handler runs later through the AsyncOperation
            ' captured at this moment, so a call started on a UI thread raises its completion
            ' event back on that thread.
            Me.InvokeAsync("dmSaveGstr2Data", New Object() {licno}, Me.dmSaveGstr2DataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished dmSaveGstr2Data call. It hands the raw Results array to the event
        ''' args, where the string return value sits at index 0, just as in the synchronous path.
        ''' </summary>
        Private Sub OndmSaveGstr2DataOperationCompleted(ByVal arg As Object)
            If (Not (Me.dmSaveGstr2DataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent dmSaveGstr2DataCompleted(Me, New dmSaveGstr2DataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declares the operation that takes an integer service type and a string value to check,
        ''' and returns a DataTable. The table is rebuilt on the client from the XML the service
        ''' sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/asGetDetailsOfFirmByUniqueNoTag", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function asGetDetailsOfFirmByUniqueNoTag(ByVal asServiceType As Integer, ByVal ValueToCheck As String) As System.Data.DataTable
            ' The values in the array must follow the declared parameter order, because Invoke
            ' pairs them with this method's parameters by position. The Integer asServiceType is
            ' boxed here and written out as an int element.
            Dim results() As Object = Me.Invoke("asGetDetailsOfFirmByUniqueNoTag", New Object() {asServiceType, ValueToCheck})
            ' If the service returns no table, the cast yields Nothing. Callers should test for
            ' that before touching Rows or Columns.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing and so shares the limits described for
        ''' the other unkeyed async overloads.
        ''' </summary>
        Public Overloads Sub asGetDetailsOfFirmByUniqueNoTagAsync(ByVal asServiceType As Integer, ByVal ValueToCheck As String)
            Me.asGetDetailsOfFirmByUniqueNoTagAsync(asServiceType, ValueToCheck, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate pattern as the other async operations. The stored delegate field is
        ''' specific to this operation, so completions of different operations never cross.
        ''' </summary>
        Public Overloads Sub asGetDetailsOfFirmByUniqueNoTagAsync(ByVal asServiceType As Integer, ByVal ValueToCheck As String, ByVal userState As Object)
            If (Me.asGetDetailsOfFirmByUniqueNoTagOperationCompleted Is Nothing) Then
                Me.asGetDetailsOfFirmByUniqueNoTagOperationCompleted = AddressOf Me.OnasGetDetailsOfFirmByUniqueNoTagOperationCompleted
            End If
            ' The argument array here must match the synchronous call's array. Both are read
            ' against the same parameter list of the synchronous method that the operation name
            ' points to.
            Me.InvokeAsync("asGetDetailsOfFirmByUniqueNoTag", New Object() {asServiceType, ValueToCheck}, Me.asGetDetailsOfFirmByUniqueNoTagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completed lookup into asGetDetailsOfFirmByUniqueNoTagCompletedEventArgs. The
        ''' DataTable, if any, stays inside Results until the handler reads it.
        ''' </summary>
        Private Sub OnasGetDetailsOfFirmByUniqueNoTagOperationCompleted(ByVal arg As Object)
            If (Not (Me.asGetDetailsOfFirmByUniqueNoTagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent asGetDetailsOfFirmByUniqueNoTagCompleted(Me, New asGetDetailsOfFirmByUniqueNoTagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type is an Object array. The serializer fills each element with whatever type
        ''' it resolves from the response XML, so callers must inspect or cast every element
        ''' themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pmsGetSizeInformationForCloud", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsGetSizeInformationForCloud(ByVal licNo As String) As Object()
            Dim results() As Object = Me.Invoke("pmsGetSizeInformationForCloud", New Object() {licNo})
            ' The first out value is itself the array, so results(0) is cast to Object() rather
            ' than read element by element. A missing array gives Nothing, not an empty array.
            Return CType(results(0),Object())
        End Function
        
        ''' <summary>
        ''' Forwards to the keyed overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub pmsGetSizeInformationForCloudAsync(ByVal licNo As String)
            Me.pmsGetSizeInformationForCloudAsync(licNo, Nothing)
        End Sub
        
        Public Overloads Sub pmsGetSizeInformationForCloudAsync(ByVal licNo As String, ByVal userState As Object)
            ' The delegate is cached in its own field on first use, so concurrent calls of this
            ' operation share one completion handler.
            If (Me.pmsGetSizeInformationForCloudOperationCompleted Is Nothing) Then
                Me.pmsGetSizeInformationForCloudOperationCompleted = AddressOf Me.OnpmsGetSizeInformationForCloudOperationCompleted
            End If
            ' licNo is the only argument. Its spelling differs in case from the licno used by
            ' other operations, which matters only if the parameter names are edited, since they
            ' shape the request element names.
            Me.InvokeAsync("pmsGetSizeInformationForCloud", New Object() {licNo}, Me.pmsGetSizeInformationForCloudOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises pmsGetSizeInformationForCloudCompleted only when a handler is attached. The
        ''' Object array result stays in Results until the handler reads it.
        ''' </summary>
        Private Sub OnpmsGetSizeInformationForCloudOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsGetSizeInformationForCloudCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsGetSizeInformationForCloudCompleted(Me, New pmsGetSizeInformationForCloudCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two separate order strings, orddetail and orddetail_, plus an integer flag
        ''' calonscheme, and returns a string. The two strings are distinct parameters, and swapping
        ''' them changes which element each value is sent in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadOrderToXMLWithBatchAndTaxdiscountScheme", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUploadOrderToXMLWithBatchAndTaxdiscountScheme(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal calonscheme As Integer) As String
            ' Array order is licno, orddetail, orddetail_, calonscheme. This exactly mirrors the
            ' signature, so adding or reordering parameters requires editing this line, the async
            ' overloads and the attribute-bound signature together.
            Dim results() As Object = Me.Invoke("mpUploadOrderToXMLWithBatchAndTaxdiscountScheme", New Object() {licno, orddetail, orddetail_, calonscheme})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The unkeyed overload passes all four arguments straight through and adds Nothing for
        ''' userState.
        ''' </summary>
        Public Overloads Sub mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal calonscheme As Integer)
            Me.mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeAsync(licno, orddetail, orddetail_, calonscheme, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keyed async form; callers running several uploads at once should give each a distinct
        ''' userState so the completion handler can match results to requests.
        ''' </summary>
        Public Overloads Sub mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal calonscheme As Integer, ByVal userState As Object)
            If (Me.mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted Is Nothing) Then
                Me.mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted = AddressOf Me.OnmpUploadOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted
            End If
            ' The argument array repeats the synchronous layout exactly. Any divergence would make
            ' Invoke's positional pairing send values under the wrong parameter names.
            Me.InvokeAsync("mpUploadOrderToXMLWithBatchAndTaxdiscountScheme", New Object() {licno, orddetail, orddetail_, calonscheme}, Me.mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completion event for this upload. The string reply sits at index 0 of
        ''' Results, alongside any Error that ended the call.
        ''' </summary>
        Private Sub OnmpUploadOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompleted(Me, New mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature as the preceding upload operation; only the operation name, the SOAP
        ''' action and the element names derived from them differ. Calling one in place of the other
        ''' reaches a different server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpUploadPOrderToXMLWithBatchAndTaxdiscountScheme", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpUploadPOrderToXMLWithBatchAndTaxdiscountScheme(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal calonscheme As Integer) As String
            ' Uses the same argument order as the preceding upload: licno, orddetail, orddetail_,
            ' calonscheme.
            Dim results() As Object = Me.Invoke("mpUploadPOrderToXMLWithBatchAndTaxdiscountScheme", New Object() {licno, orddetail, orddetail_, calonscheme})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal calonscheme As Integer)
            Me.mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeAsync(licno, orddetail, orddetail_, calonscheme, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keyed async form for this upload. It has its own cached delegate field, so its
        ''' completions are raised on this operation's event, not on the similarly named one above.
        ''' </summary>
        Public Overloads Sub mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeAsync(ByVal licno As String, ByVal orddetail As String, ByVal orddetail_ As String, ByVal calonscheme As Integer, ByVal userState As Object)
            If (Me.mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted Is Nothing) Then
                Me.mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted = AddressOf Me.OnmpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted
            End If
            Me.InvokeAsync("mpUploadPOrderToXMLWithBatchAndTaxdiscountScheme", New Object() {licno, orddetail, orddetail_, calonscheme}, Me.mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the finished call's state into
        ''' mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs and raises the event
        ''' only when it has subscribers.
        ''' </summary>
        Private Sub OnmpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompleted(Me, New mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five-argument operation that returns a string. The parameter order here is licno,
        ''' filename, tablename, moddatetime, stind. moddatetime is sent as a plain string, so its
        ''' format is whatever the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsMasterAutoRefresh", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsMasterAutoRefresh(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer) As String
            ' The array mirrors the declared order, with filename before tablename. The stind
            ' Integer is boxed and serialized as an int element.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsMasterAutoRefresh", New Object() {licno, filename, tablename, moddatetime, stind})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Unkeyed overload that forwards the five values unchanged and Nothing for userState.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsMasterAutoRefreshAsync(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsMasterAutoRefreshAsync(licno, filename, tablename, moddatetime, stind, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsMasterAutoRefreshAsync(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer, ByVal userState As Object)
            ' Lazily stores the delegate for this operation's completion handler on first use.
            If (Me.mpReturnTableDetailsMasterAutoRefreshOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsMasterAutoRefreshOperationCompleted = AddressOf Me.OnmpReturnTableDetailsMasterAutoRefreshOperationCompleted
            End If
            ' Argument order must match the synchronous signature: filename precedes tablename for
            ' this operation.
            Me.InvokeAsync("mpReturnTableDetailsMasterAutoRefresh", New Object() {licno, filename, tablename, moddatetime, stind}, Me.mpReturnTableDetailsMasterAutoRefreshOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises mpReturnTableDetailsMasterAutoRefreshCompleted with the string result and any
        ''' error or cancellation flag from the finished call.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsMasterAutoRefreshOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsMasterAutoRefreshCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsMasterAutoRefreshCompleted(Me, New mpReturnTableDetailsMasterAutoRefreshCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Master variant, this operation declares tablename before filename. Callers
        ''' switching between the two must reorder their arguments, because both are strings and the
        ''' compiler will not catch a swap.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsTransactionAutoRefresh", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsTransactionAutoRefresh(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal moddatetime As String, ByVal stind As Integer) As String
            ' The array follows this method's own order, tablename then filename. Invoke pairs
            ' values with the parameters by position, so the request elements carry the right
            ' names.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsTransactionAutoRefresh", New Object() {licno, tablename, filename, moddatetime, stind})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the arguments in the tablename-then-filename order of this operation, with
        ''' Nothing as the user state.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsTransactionAutoRefreshAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal moddatetime As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsTransactionAutoRefreshAsync(licno, tablename, filename, moddatetime, stind, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsTransactionAutoRefreshAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal moddatetime As String, ByVal stind As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsTransactionAutoRefreshOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsTransactionAutoRefreshOperationCompleted = AddressOf Me.OnmpReturnTableDetailsTransactionAutoRefreshOperationCompleted
            End If
            ' The async array keeps the tablename-then-filename order. Copying the Master
            ' variant's line here would silently swap the two values on the wire.
            Me.InvokeAsync("mpReturnTableDetailsTransactionAutoRefresh", New Object() {licno, tablename, filename, moddatetime, stind}, Me.mpReturnTableDetailsTransactionAutoRefreshOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises the event for the transaction refresh operation only when
        ''' a subscriber exists.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsTransactionAutoRefreshOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsTransactionAutoRefreshCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsTransactionAutoRefreshCompleted(Me, New mpReturnTableDetailsTransactionAutoRefreshCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter order as the Master refresh (filename before tablename) but
        ''' targets its own operation and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsOthMasterAutoRefresh", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsOthMasterAutoRefresh(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer) As String
            ' Sends the five values in declared order; a nil reply element is cast to Nothing.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsOthMasterAutoRefresh", New Object() {licno, filename, tablename, moddatetime, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsOthMasterAutoRefreshAsync(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsOthMasterAutoRefreshAsync(licno, filename, tablename, moddatetime, stind, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keyed async form; the delegate is cached in a field reserved for this operation.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsOthMasterAutoRefreshAsync(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsOthMasterAutoRefreshOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsOthMasterAutoRefreshOperationCompleted = AddressOf Me.OnmpReturnTableDetailsOthMasterAutoRefreshOperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsOthMasterAutoRefresh", New Object() {licno, filename, tablename, moddatetime, stind}, Me.mpReturnTableDetailsOthMasterAutoRefreshOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises mpReturnTableDetailsOthMasterAutoRefreshCompleted, passing through the raw
        ''' Results, Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsOthMasterAutoRefreshOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsOthMasterAutoRefreshCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsOthMasterAutoRefreshCompleted(Me, New mpReturnTableDetailsOthMasterAutoRefreshCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate server operation from mpReturnTableDetailsMasterAutoRefresh. It has an
        ''' identical signature and order, but the trailing 1 in its name also sets a different
        ''' action URI and request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsMasterAutoRefresh1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsMasterAutoRefresh1(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer) As String
            ' Uses filename before tablename, matching the non-suffixed Master refresh.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsMasterAutoRefresh1", New Object() {licno, filename, tablename, moddatetime, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsMasterAutoRefresh1Async(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsMasterAutoRefresh1Async(licno, filename, tablename, moddatetime, stind, Nothing)
        End Sub
        
        ''' <summary>
        ''' The suffixed operation keeps its own delegate field, so its completions never fire the
        ''' non-suffixed event.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsMasterAutoRefresh1Async(ByVal licno As String, ByVal filename As String, ByVal tablename As String, ByVal moddatetime As String, ByVal stind As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsMasterAutoRefresh1OperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsMasterAutoRefresh1OperationCompleted = AddressOf Me.OnmpReturnTableDetailsMasterAutoRefresh1OperationCompleted
            End If
            Me.InvokeAsync("mpReturnTableDetailsMasterAutoRefresh1", New Object() {licno, filename, tablename, moddatetime, stind}, Me.mpReturnTableDetailsMasterAutoRefresh1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the completion event for the suffixed Master refresh when a handler is attached.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsMasterAutoRefresh1OperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsMasterAutoRefresh1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsMasterAutoRefresh1Completed(Me, New mpReturnTableDetailsMasterAutoRefresh1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The suffixed transaction refresh keeps the transaction order, with tablename before
        ''' filename, and otherwise mirrors the non-suffixed version.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsTransactionAutoRefresh1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsTransactionAutoRefresh1(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal moddatetime As String, ByVal stind As Integer) As String
            ' The array order is licno, tablename, filename, moddatetime, stind, in step with the
            ' declared parameters.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsTransactionAutoRefresh1", New Object() {licno, tablename, filename, moddatetime, stind})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub mpReturnTableDetailsTransactionAutoRefresh1Async(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal moddatetime As String, ByVal stind As Integer)
            Me.mpReturnTableDetailsTransactionAutoRefresh1Async(licno, tablename, filename, moddatetime, stind, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsTransactionAutoRefresh1Async(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal moddatetime As String, ByVal stind As Integer, ByVal userState As Object)
            If (Me.mpReturnTableDetailsTransactionAutoRefresh1OperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsTransactionAutoRefresh1OperationCompleted = AddressOf Me.OnmpReturnTableDetailsTransactionAutoRefresh1OperationCompleted
            End If
            ' The async call repeats the tablename-then-filename order of this operation.
            Me.InvokeAsync("mpReturnTableDetailsTransactionAutoRefresh1", New Object() {licno, tablename, filename, moddatetime, stind}, Me.mpReturnTableDetailsTransactionAutoRefresh1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises mpReturnTableDetailsTransactionAutoRefresh1Completed with the finished call's
        ''' state.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsTransactionAutoRefresh1OperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsTransactionAutoRefresh1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsTransactionAutoRefresh1Completed(Me, New mpReturnTableDetailsTransactionAutoRefresh1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six-argument operation with no moddatetime. stind comes fourth, before the column and
        ''' colval strings, and tablename again precedes filename. The string result is returned as
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/mpReturnTableDetailsTransactionDetailAutoRefresh", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function mpReturnTableDetailsTransactionDetailAutoRefresh(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer, ByVal column As String, ByVal colval As String) As String
            ' Positional array: licno, tablename, filename, stind, column, colval. Misordering the
            ' four strings would not fail at compile time.
            Dim results() As Object = Me.Invoke("mpReturnTableDetailsTransactionDetailAutoRefresh", New Object() {licno, tablename, filename, stind, column, colval})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Unkeyed overload passing the six arguments through and Nothing for userState.
        ''' </summary>
        Public Overloads Sub mpReturnTableDetailsTransactionDetailAutoRefreshAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer, ByVal column As String, ByVal colval As String)
            Me.mpReturnTableDetailsTransactionDetailAutoRefreshAsync(licno, tablename, filename, stind, column, colval, Nothing)
        End Sub
        
        Public Overloads Sub mpReturnTableDetailsTransactionDetailAutoRefreshAsync(ByVal licno As String, ByVal tablename As String, ByVal filename As String, ByVal stind As Integer, ByVal column As String, ByVal colval As String, ByVal userState As Object)
            If (Me.mpReturnTableDetailsTransactionDetailAutoRefreshOperationCompleted Is Nothing) Then
                Me.mpReturnTableDetailsTransactionDetailAutoRefreshOperationCompleted = AddressOf Me.OnmpReturnTableDetailsTransactionDetailAutoRefreshOperationCompleted
            End If
            ' The async array must keep stind in fourth place, as in the synchronous call.
            Me.InvokeAsync("mpReturnTableDetailsTransactionDetailAutoRefresh", New Object() {licno, tablename, filename, stind, column, colval}, Me.mpReturnTableDetailsTransactionDetailAutoRefreshOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the detail-refresh completion event only when subscribed; otherwise the reply is
        ''' discarded.
        ''' </summary>
        Private Sub OnmpReturnTableDetailsTransactionDetailAutoRefreshOperationCompleted(ByVal arg As Object)
            If (Not (Me.mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent mpReturnTableDetailsTransactionDetailAutoRefreshCompleted(Me, New mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a mobile number and an email id and returns a DataTable built from the service's
        ''' XML reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pmsGetLicInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsGetLicInformation(ByVal mobileno As String, ByVal emailid As String) As System.Data.DataTable
            ' mobileno goes first and emailid second, following the declared parameters.
            Dim results() As Object = Me.Invoke("pmsGetLicInformation", New Object() {mobileno, emailid})
            ' A missing table comes back as Nothing rather than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub pmsGetLicInformationAsync(ByVal mobileno As String, ByVal emailid As String)
            Me.pmsGetLicInformationAsync(mobileno, emailid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keyed async form; the delegate is created on first use and then shared by later calls.
        ''' </summary>
        Public Overloads Sub pmsGetLicInformationAsync(ByVal mobileno As String, ByVal emailid As String, ByVal userState As Object)
            If (Me.pmsGetLicInformationOperationCompleted Is Nothing) Then
                Me.pmsGetLicInformationOperationCompleted = AddressOf Me.OnpmsGetLicInformationOperationCompleted
            End If
            Me.InvokeAsync("pmsGetLicInformation", New Object() {mobileno, emailid}, Me.pmsGetLicInformationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises pmsGetLicInformationCompleted; the returned DataTable remains inside Results for
        ''' the handler to read.
        ''' </summary>
        Private Sub OnpmsGetLicInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsGetLicInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsGetLicInformationCompleted(Me, New pmsGetLicInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two strings, sqlforinsert and sqlforUpdate, and returns the service's string
        ''' reply. The client passes them through untouched.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pmsUpdateDownlm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsUpdateDownlm(ByVal sqlforinsert As String, ByVal sqlforUpdate As String) As String
            ' The insert string is sent first and the update string second, in declared order.
            Dim results() As Object = Me.Invoke("pmsUpdateDownlm", New Object() {sqlforinsert, sqlforUpdate})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards both strings and Nothing as the user state to the keyed overload.
        ''' </summary>
        Public Overloads Sub pmsUpdateDownlmAsync(ByVal sqlforinsert As String, ByVal sqlforUpdate As String)
            Me.pmsUpdateDownlmAsync(sqlforinsert, sqlforUpdate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keyed async form with the same lazy creation of the delegate as the other operations.
        ''' </summary>
        Public Overloads Sub pmsUpdateDownlmAsync(ByVal sqlforinsert As String, ByVal sqlforUpdate As String, ByVal userState As Object)
            If (Me.pmsUpdateDownlmOperationCompleted Is Nothing) Then
                Me.pmsUpdateDownlmOperationCompleted = AddressOf Me.OnpmsUpdateDownlmOperationCompleted
            End If
            ' Starts the call and returns immediately. Completion is handled by
            ' OnpmsUpdateDownlmOperationCompleted through the cached delegate.
            Me.InvokeAsync("pmsUpdateDownlm", New Object() {sqlforinsert, sqlforUpdate}, Me.pmsUpdateDownlmOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
