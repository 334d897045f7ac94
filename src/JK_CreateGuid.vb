''' <summary>
''' Builds a machine GUID string by joining strText and the colon-free disk signature with "::",
''' passing the result through En.encryption and logging it; errors are logged and execution
''' resumes.
''' </summary>
Public Module JK_CreateGuid
    Private En As New Encrypt
    Public Function CreateGuidNo(ByVal strText As String, ByVal Hdsign As String) As String
        On Error GoTo L0

        Dim SysGuidNo, tempstr As String
        tempstr = Replace(Hdsign, ":", "")
        tempstr = strText & "::" & tempstr
        SysGuidNo = En.encryption(tempstr)
        CreateGuidNo = SysGuidNo
        pms.JK_ApplicationLogWritterText("sys GuidNo : " & CreateGuidNo)
        Exit Function
L0:
        pms.JK_ApplicationLogWritter(Err.GetException)
        Resume Next
    End Function
End Module
