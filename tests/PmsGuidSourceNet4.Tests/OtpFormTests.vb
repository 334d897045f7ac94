Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' Drives the OTP registration form against StubServer. The constructor files three licences, two
''' of them sharing one mobile and email. It then adds a company row and opens the form through
''' ShowAutoRegistrationForm. Each test checks the stub's outbox and data files for what the form
''' sent.
''' </summary>
Public Class OtpFormTests
    Inherits StoredKeys

    Private ReadOnly form As JK_FrmRegistrationWithMnEid
    ''' <summary>
    ''' Created before any click, so its timer closes each message box the tests trigger; Dispose
    ''' stops it before closing the form.
    ''' </summary>
    Private ReadOnly boxes As New MessageBoxes

    Public Sub New()
        StubServer.FileLicences("L-100" & vbTab & "9876543210" & vbTab & "a@b.c" & vbTab & "Acme Traders", "L-101" & vbTab & "9876543210" & vbTab & "a@b.c" & vbTab & "Acme Branch", "L-200" & vbTab & "5555555555" & vbTab & "x@y.z" & vbTab & "Other")
        Dim con As ADODB.Connection = TestDatabase.Open("INSERT INTO company (name, city, state) VALUES ('Acme Traders', 'Pune', 'MH')")
        Call New main().ShowAutoRegistrationForm(con, "admin")
        form = pms.JK_FrmRegistraionWithMnEidJK
        ' DoEvents lets the shown form finish loading before a test clicks it.
        Application.DoEvents()
    End Sub

    Public Overrides Sub Dispose()
        boxes.Dispose()
        form.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>Requests an OTP for the mobile number and returns the one that the stub server's outbox holds.</summary>
    Private Function RequestOtp(mobile As String) As String
        form.txtMobileNo.Text = mobile
        form.btnotprequest.PerformClick()
        ' Each SMS is filed as SMS, tab, number, tab, an empty subject, tab, text. The pattern
        ' therefore takes the digits after "OTP : " in the last SMS to this number. Last matters
        ' when a test requests more than once.
        Return Regex.Matches(StubServer.Outbox(), "SMS\t" & mobile & "\t\t.*OTP : ([0-9]+)").Cast(Of Match).Last().Groups(1).Value
    End Function

    Private Sub Verify(otp As String)
        form.txtfillotp.Text = otp
        form.btnverify.PerformClick()
    End Sub

    Private Shared Function Wrong(otp As String) As String
        ' Gives a four-digit code that always differs: 1234 becomes 1235 and 9999 wraps to 0000.
        Return ((CInt(otp) + 1) Mod 10000).ToString("0000")
    End Function

    <Fact>
    Public Sub OtpBySmsListsTheNumbersLicencesAndRegisterAsksTheLicenceService()
        ' This first click has neither mobile nor email, which brings the first expected message.
        form.btnotprequest.PerformClick()
        Dim otp As String = RequestOtp("9876543210")
        Assert.Matches("^[0-9]{4}$", otp)
        Verify(Wrong(otp))
        Assert.False(form.GroupBox3.Visible)
        Verify(otp)
        Assert.True(form.GroupBox3.Visible)
        ' Column 1 holds the licence number; only the two licences of 9876543210 are expected, not
        ' L-200.
        Assert.Equal({"L-100", "L-101"}, form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
        form.DataGridView1.Rows(1).Cells(0).Value = True
        ' Register is expected to reach the licence service and show its invalid-user answer as
        ' the last message.
        form.btnregister.PerformClick()
        Assert.Equal({"PMS: Either Mobile No or Email Adress Required",
                      "PMS: PMS has sent a SMS with 4 digit OTP to verify in your mobile.",
                      "PMS: Either OTP Invalid or Expired.",
                      "License Verification: You are invalid user !!!"}, boxes.Seen)
    End Sub

    <Fact>
    Public Sub BothRegisterLaterButtonsSendTheCompanysDetailsBySmsAndMailAndClose()
        ' A number with no licence on file is expected to reveal the outer register-later button.
        form.txtMobileNo.Text = "1111111111"
        form.btnotprequest.PerformClick()
        Assert.True(form.btnouterreglater.Visible)
        form.btnouterreglater.PerformClick()
        Assert.False(form.Visible)
        ' A fresh form tests the inner button, with GroupBox3 shown by hand instead of through OTP
        ' verification.
        Dim later As New JK_FrmRegistrationWithMnEid
        later.Show()
        later.txtMobileNo.Text = "1111111111"
        later.GroupBox3.Visible = True
        later.btnreglater.PerformClick()
        Assert.False(later.Visible)
        Dim outbox As String = StubServer.Outbox()
        ' Both buttons are expected to send the same SMS and mail, hence two matches each; the SMS
        ' carries the company row's name and city and the entered mobile.
        Assert.Equal(2, Regex.Matches(outbox, "SMS\t5550100100\t\tRegistration Required For .*Company Name : Acme Traders.*city : Pune.*Mob No. or Email : 1111111111").Count)
        Assert.Equal(2, Regex.Matches(outbox, "MAIL\tregistration@vendor.example\tFor Register Later\tRegistration Required For ").Count)
        Assert.Equal("PMS: PMS has sent an SMS and an email successfully.", boxes.Seen.Last())
    End Sub

    <Fact>
    Public Sub RegistrationRequestChecksEachFieldThenSendsTheRequest()
        form.TabControl1.SelectedIndex = 1
        Application.DoEvents()
        ' Submit is clicked before each field is filled, so each click is expected to stop at the
        ' next empty field in this order; the final click, with all eight filled, sends the
        ' request.
        Dim fields As TextBox() = {form.txtname, form.txtmno, form.txtemailx, form.txtorgname, form.txtproprietor, form.txtpuryear, form.txtplace, form.txtstate}
        Dim values As String() = {"Ravi", "9000000002", "ravi@x.in", "Ravi Stores", "Ravi K", "2024", "Pune", "MH"}
        For i As Integer = 0 To fields.Length - 1
            form.btnsubmit.PerformClick()
            fields(i).Text = values(i)
        Next
        form.btnsubmit.PerformClick()
        ' Substring(5) drops the five-character title prefix of each message.
        Assert.Equal({"Enter User Name.", "Enter Mobile No.", "Enter Mail.", "Enter Company Name.", "Enter Proprietor.", "Enter Purchase Year.", "Enter Place.", "Enter State Name.", "Your Information submission Successful."}, boxes.Seen.Select(Function(s) s.Substring(5)))
        ' The expected line follows the stub's argument order: name, mobile, organisation, email,
        ' state, place, then the proprietor and purchase year in the licno and query slots.
        Assert.Equal("Ravi" & vbTab & "9000000002" & vbTab & "Ravi Stores" & vbTab & "ravi@x.in" & vbTab & "MH" & vbTab & "Pune" & vbTab & "Ravi K" & vbTab & "2024", System.IO.File.ReadAllLines(Path.Combine(StubServer.Data, "requests.txt")).Last())
        Assert.Matches("SMS\t9000000002\t\tRegistration request has been sent", StubServer.Outbox())
        Assert.Matches("MAIL\travi@x.in\tRegistration Response\t", StubServer.Outbox())
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub ExtraInfoIsStoredAgainstTheLicencesOfThatMobile()
        Verify(RequestOtp("9876543210"))
        form.txtothermno.Text = "9000000003"
        form.txtotheremail.Text = "other@b.c"
        form.txtwhatsapp.Text = "9000000004"
        form.txtfacebook.Text = "fb/acme"
        form.txttwitter.Text = "@acme"
        form.Button1.PerformClick()
        Dim lines As String() = System.IO.File.ReadAllLines(Path.Combine(StubServer.Data, "licences.txt"))
        For Each line As String In {lines(1), lines(2)}
            Assert.EndsWith(vbTab & "9000000003" & vbTab & "other@b.c" & vbTab & "9000000004" & vbTab & "fb/acme" & vbTab & "@acme", line)
        Next
        Assert.DoesNotContain("9000000003", lines(3))
        Assert.Equal("PMS: Updation For Extra Information Successful.", boxes.Seen.Last())
    End Sub

    <Fact>
    Public Sub MoreThanThreeVerifyAttemptsClearTheOtp()
        Dim otp As String = RequestOtp("9876543210")
        ' Four wrong codes pass the limit of three, after which the form clears its OTP, so even
        ' the right code is then refused.
        For attempt As Integer = 1 To 4
            Verify(Wrong(otp))
        Next
        Assert.Equal("", form.txtotp.Text)
        Verify(otp)
        Assert.False(form.GroupBox3.Visible)
        Assert.StartsWith("PMS: Request for OTP First.", boxes.Seen.Last())
    End Sub

    <Fact>
    Public Sub LicenceGridKeepsOneTickedRowAtMost()
        Verify(RequestOtp("9876543210"))
        Dim grid As DataGridView = form.DataGridView1
        ' OnCellClick is protected, so reflection raises a click on column 0 of the given row as a
        ' user's click would.
        Dim click = Sub(row As Integer) GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
        click(0)
        click(1)
        Assert.Equal({False, True}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CBool(r.Cells(0).Value)))
        ' Clicking the ticked row again unticks it, leaving none ticked.
        click(1)
        Assert.Equal({False, False}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CBool(r.Cells(0).Value)))
    End Sub
End Class
