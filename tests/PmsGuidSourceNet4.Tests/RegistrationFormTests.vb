Imports System.Reflection

''' <summary>
''' Opens the licence-number registration form for a company row with a null name, a short name, and
''' a phone field holding two numbers.
''' </summary>
Public Class RegistrationFormTests
    Inherits StoredKeys

    Private ReadOnly form As JK_FrmRegistration

    Public Sub New()
        Dim con As ADODB.Connection = TestDatabase.Open("INSERT INTO company (name, shortName, phone1) VALUES (NULL, 'Acme', '+91 98765-43210, 022 1234')")
        Call New main().ShowRegistrationForm(con, "admin")
        form = pms.JK_FrmRegistraionJK
        Application.DoEvents()
    End Sub

    Public Overrides Sub Dispose()
        form.Close()
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub OpensFilledFromTheCompanyRowWithTheInternetStatus()
        Assert.True(form.Visible)
        Assert.Equal("Acme", form.txtName.Text)
        ' Only the first of the two phone numbers is expected, stripped to its digits.
        Assert.Equal("919876543210", form.txtMobileNo.Text)
        Assert.False(form.Label6.Visible)
        Assert.False(form.Label7.Visible)
        Assert.Equal("Internet is not connected.", form.lblInternetStatus.Text)
    End Sub

    <Fact>
    Public Sub SubmitChecksTheLicenceNumberThenShowsTheLicenceServicesAnswer()
        Using boxes As New MessageBoxes
            form.cmdVerify.PerformClick()
            form.txtLicenseNo.Text = "L-100"
            form.cmdVerify.PerformClick()
            ' The first click, with no licence number, only prompts; the second reaches the
            ' licence service, whose refusal is shown.
            Assert.Equal({"License Verification: Please Enter License No. !!!", "License Verification: You are invalid user !!!"}, boxes.Seen)
        End Using
        ' Submit is expected to be enabled again after the refused attempt.
        Assert.True(form.cmdVerify.Enabled)
    End Sub

    <Fact>
    Public Sub EscapeMovesToRejectOrSubmitAndRejectCloses()
        ' Escape from the licence box moves to Reject. Once a licence number is entered, Escape
        ' from the mobile box moves to Submit, and Escape from Submit moves to the name box.
        Press(form.txtLicenseNo, Keys.Escape)
        Assert.Same(form.cmdReject, form.ActiveControl)
        form.txtLicenseNo.Text = "L-100"
        Press(form.txtMobileNo, Keys.Escape)
        Assert.Same(form.cmdVerify, form.ActiveControl)
        Press(form.cmdVerify, Keys.Escape)
        Assert.Same(form.txtName, form.ActiveControl)
        form.cmdReject.PerformClick()
        Assert.False(form.Visible)
    End Sub

    Private Shared Sub Press(control As Control, key As Keys)
        ' OnKeyDown is protected, so reflection raises KeyDown directly, without the control
        ' needing focus.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New KeyEventArgs(key)})
    End Sub
End Class
