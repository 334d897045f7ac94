' Wraps a SOAP client over HTTP whose endpoint address is read from application settings when an
' instance is built. The class tracks whether UseDefaultCredentials was chosen by a caller or
' turned on automatically. This lets a later change of Url from a local file-system address to
' another address drop credentials that were only enabled automatically. It also declares
' Completed events that callers of the asynchronous operations can subscribe to.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    <System.Web.Services.WebServiceBindingAttribute(Name:="pmsWebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' False only while credentials were enabled by the constructor for a local address; true
        ''' once a caller assigns UseDefaultCredentials or the initial address was not local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through the shadowed Url runs its setter, and the flag is still False at
            ' this point. The local-address check that follows then decides how credentials start.
            Me.Url = My.MySettings.Default.PmsGuidSourceNet4_com_telsavia_pmsWebService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property, so this logic runs only when the object is accessed
        ''' through a pmsWebService-typed reference.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Suppose the settings address is local: the constructor sets credentials True and
                ' the flag False. Assigning a non-local Url then resets credentials to False. If
                ' the caller had set UseDefaultCredentials, the flag is True and their choice is
                ' kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing MyBase directly leaves the flag unchanged.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, counts as explicit and disables the
                ' reset in the Url setter.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event mpReturnTableDetailsSalesOperatorCompleted As mpReturnTableDetailsSalesOperatorCompletedEventHandler
        
        Public Event mpMoveFileToProcessAfterDlndCompleted As mpMoveFileToProcessAfterDlndCompletedEventHandler
        
        Public Event mpMoveFileToProcessAfterDlndOrdappCompleted As mpMoveFileToProcessAfterDlndOrdappCompletedEventHandler
        
        Public Event mpReturnCompanyDetailsCompleted As mpReturnCompanyDetailsCompletedEventHandler
        
        Public Event mpReturnTableDetailsStockOthCompleted As mpReturnTableDetailsStockOthCompletedEventHandler
        
        Public Event mpReturnTableDetailsProductOthCompleted As mpReturnTableDetailsProductOthCompletedEventHandler
        
        Public Event mpReturnTableDetailsPartyOthCompleted As mpReturnTableDetailsPartyOthCompletedEventHandler
        
        Public Event mpReturnTableDetailsGroupOthCompleted As mpReturnTableDetailsGroupOthCompletedEventHandler
        
        Public Event mpUploadOrderToXMLWithBatchCompleted As mpUploadOrderToXMLWithBatchCompletedEventHandler
        
        Public Event mpReturnTableDetailsFromXMlWithNameCompleted As mpReturnTableDetailsFromXMlWithNameCompletedEventHandler
        
        Public Event mpReturnTableDetailsAllOthCompleted As mpReturnTableDetailsAllOthCompletedEventHandler
        
        Public Event mpAdminNotificationToXMLCompleted As mpAdminNotificationToXMLCompletedEventHandler
        
        Public Event mpOrderNotificationToXMLCompleted As mpOrderNotificationToXMLCompletedEventHandler
        
        Public Event dmFetchUpdateInfoCompleted As dmFetchUpdateInfoCompletedEventHandler
        
        Public Event dmSetUpdateInfoCompleted As dmSetUpdateInfoCompletedEventHandler
        
        Public Event mpReturnTableDetailsFromAllOthCompleted As mpReturnTableDetailsFromAllOthCompletedEventHandler
        
        Public Event mpUploadMoneyreciptToXMLCompleted As mpUploadMoneyreciptToXMLCompletedEventHandler
        
        Public Event mpUploadMoneyreciptToXML_051116Completed As mpUploadMoneyreciptToXML_051116CompletedEventHandler
        
    End Class
    
End Namespace
