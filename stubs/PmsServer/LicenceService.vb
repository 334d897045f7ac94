' Stand-in for the vendor's licence service: it refuses every licence.
<ServiceContract(Namespace:="http://tempuri.org/")>
Public Class LicenceService
    <OperationContract>
    Public Function CheckAndSetGuidMultiUserWithGstno(RegNo As String, HdSign As String, MobNo As String, EmailID As String, Gstno As String, ByRef check As String, OperatorN As Integer, CreatGid As Boolean, Multiuser As Boolean) As String
        check = "0"
        Return ""
    End Function

    <OperationContract>
    Public Function GateServerMsg() As String
        Return ""
    End Function

    <OperationContract>
    Public Function GateServerError() As String
        Return ""
    End Function

    <OperationContract>
    Public Function VerifySoftwareUpdate(Guid As String) As String
        Return ""
    End Function
End Class
