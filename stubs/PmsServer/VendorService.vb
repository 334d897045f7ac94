' Stand-in for the vendor's service (pmsWebService.asmx). Its data folder holds licences.txt (a
' tab-separated table with a header line), outbox.txt (each SMS and mail sent), requests.txt (each
' registration request) and backups\<registration number>\ (the files kept for restoring).
Imports System.Data

<ServiceContract(Namespace:="http://tempuri.org/")>
Public Class VendorService
    Private Shared ReadOnly Columns As String() = {"licno", "mobileno", "emailid", "companyname", "licensevalidupto", "multiuser", "cnode", "othermobile", "otheremail", "whatsapp", "facebook", "twitter"}
    Private Shared ReadOnly Lock As New Object

    Private Shared Function DataFile(name As String) As String
        Return Path.Combine(Program.DataFolder, name)
    End Function

    ''' <summary>The licences on file, each a row of Columns.</summary>
    Private Shared Function ReadLicences() As List(Of String())
        Dim rows As New List(Of String())
        If Not File.Exists(DataFile("licences.txt")) Then Return rows
        Dim lines As String() = File.ReadAllLines(DataFile("licences.txt"))
        If lines.Length = 0 Then Return rows
        Dim header As String() = lines(0).Split(ControlChars.Tab)
        Dim positions As Integer() = Columns.Select(Function(c) Array.IndexOf(header, c)).ToArray()
        For Each line As String In lines.Skip(1).Where(Function(l) l.Trim() <> "")
            Dim cells As String() = line.Split(ControlChars.Tab)
            rows.Add(positions.Select(Function(i) If(i >= 0 AndAlso i < cells.Length, cells(i), "")).ToArray())
        Next
        Return rows
    End Function

    Private Shared Function Matching(rows As List(Of String()), column As String, value As String) As List(Of String())
        Dim index As Integer = Array.IndexOf(Columns, column)
        Return rows.Where(Function(r) value <> "" AndAlso String.Equals(r(index), value, StringComparison.OrdinalIgnoreCase)).ToList()
    End Function

    Private Shared Sub Append(name As String, ParamArray cells As String())
        SyncLock Lock
            File.AppendAllText(DataFile(name), String.Join(ControlChars.Tab, cells.Select(Function(c) If(c, "").Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(ControlChars.Tab, " "))) & vbLf)
        End SyncLock
    End Sub

    ''' <summary>Type 15: is a licence on file for this mobile number; type 16: for this email.</summary>
    <OperationContract>
    Public Function asWSCheckServices(asServiceType As Integer, asPartyReg As String, asCurrentDate As String, asCheckRegistrationValidity As Boolean) As String
        Dim column As String = If(asServiceType = 15, "mobileno", If(asServiceType = 16, "emailid", Nothing))
        If column IsNot Nothing AndAlso Matching(ReadLicences(), column, If(asPartyReg, "").Trim()).Count > 0 Then Return "OK"
        Return "FAILED"
    End Function

    <OperationContract>
    Public Function mpSendSMS(mobile As String, smstext As String) As String
        Append("outbox.txt", "SMS", mobile, "", smstext)
        Return "OK"
    End Function

    <OperationContract>
    Public Function SendMail(email As String, Subject As String, Matter As String) As String
        Append("outbox.txt", "MAIL", email, Subject, Matter)
        Return "OK"
    End Function

    ''' <summary>The licences of this mobile number (or, when it is empty, of this email) for the OTP form's grid.</summary>
    <OperationContract>
    Public Function pmsGetLicInformation(mobileno As String, emailid As String) As DataTable
        Dim table As New DataTable("LicInformation")
        For Each c As String In Columns.Take(7)
            table.Columns.Add(c)
        Next
        Dim rows = If(If(mobileno, "") <> "", Matching(ReadLicences(), "mobileno", mobileno), Matching(ReadLicences(), "emailid", If(emailid, "")))
        For Each r As String() In rows
            table.Rows.Add(r.Take(7).ToArray())
        Next
        Return table
    End Function

    <OperationContract>
    Public Function mpPerformNewRequest(name As String, mobile As String, orgname As String, email As String, state As String, place As String, licno As String, query As String) As String
        Append("requests.txt", name, mobile, orgname, email, state, place, licno, query)
        Return "OK"
    End Function

    <OperationContract>
    Public Function mpUpdateExtraInfoMob(mobile As String, othmobile As String, othemail As String, whatsappno As String, facebooklink As String, twitterlink As String) As String
        Return UpdateExtraInfo("mobileno", mobile, {othmobile, othemail, whatsappno, facebooklink, twitterlink})
    End Function

    <OperationContract>
    Public Function mpUpdateExtraInfoEmail(emailid As String, othmobile As String, othemail As String, whatsappno As String, facebooklink As String, twitterlink As String) As String
        Return UpdateExtraInfo("emailid", emailid, {othmobile, othemail, whatsappno, facebooklink, twitterlink})
    End Function

    ''' <summary>Stores the other mobile, email, WhatsApp, Facebook and Twitter values on the licences that match.</summary>
    Private Shared Function UpdateExtraInfo(column As String, value As String, extra As String()) As String
        SyncLock Lock
            Dim rows As List(Of String()) = ReadLicences()
            Dim updated As List(Of String()) = Matching(rows, column, If(value, ""))
            For Each r As String() In updated
                Array.Copy(extra.Select(Function(e) If(e, "")).ToArray(), 0, r, 7, 5)
            Next
            File.WriteAllLines(DataFile("licences.txt"), {String.Join(ControlChars.Tab, Columns)}.Concat(rows.Select(Function(r) String.Join(ControlChars.Tab, r))))
            Return If(updated.Count > 0, "OK", "FAILED")
        End SyncLock
    End Function

    ''' <summary>The names of the files kept for this registration that begin with the prefix, separated by commas.</summary>
    <OperationContract>
    Public Function asReturnListOfFileToRestore_MultiReg(asRegNo As String, asFilePrefix As String) As String
        Dim folder As String = Path.Combine(Program.DataFolder, "backups", If(asRegNo, ""))
        If If(asRegNo, "") = "" OrElse Not Directory.Exists(folder) Then Return ""
        Return String.Join(",", Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).Where(Function(n) n.StartsWith(If(asFilePrefix, ""), StringComparison.OrdinalIgnoreCase)).OrderBy(Function(n) n))
    End Function
End Class
