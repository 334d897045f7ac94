' Runs a license registration form: it shows whether the machine is online, collects license
' number, email, mobile and GST number, and sends them to JK_ClassSyManager for verification. The
' form's Shown event runs the internet check behind a loading panel, so the check happens only
' after the window is visible. The Verify button checks the inputs, calls the web service, and
' branches on the returned code. After a successful registration it closes the application and
' relaunches it through ReStartExe. The key handlers on each field share one Escape rule that
' moves focus to a button.
Option Strict Off
Option Explicit On
Friend Class JK_FrmRegistration
    Inherits System.Windows.Forms.Form
    '------------ CHECK IS CONNECTED TO INTERNET OR NOT -----------------------------------------
    Private Function asCheckInterNetConnect() As Boolean
        On Error Resume Next
        asCheckInterNetConnect = False
        ' The label is cleared before the test so that text from an earlier check is never left
        ' showing next to a new circle colour.
        lblInternetStatus.Text = ""
        If pms.InternetCheckConnectionjk() = 0 Then
            cbInternetState.CheckState = System.Windows.Forms.CheckState.Unchecked
            sCircle.BackColor = System.Drawing.Color.Red
            lblInternetStatus.Text = "Internet is not connected."
            asCheckInterNetConnect = False
        Else
            cbInternetState.CheckState = System.Windows.Forms.CheckState.Checked
            sCircle.BackColor = System.Drawing.Color.Lime
            lblInternetStatus.Text = "Connected!"
            asCheckInterNetConnect = True
        End If
        sCircle.Visible = True
        Exit Function
    End Function
    Private Sub cmdReject_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReject.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Checks the inputs, calls the license web service, then turns the returned status code into
    ''' messages. Only the two success codes end the program; every other path turns the Verify
    ''' button back on before leaving.
    ''' </summary>
    Private Sub cmdVerify_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVerify.Click
        On Error Resume Next
        ' Disabling the button and pumping messages lets the disabled state show before the
        ' blocking service call, and stops a second click from starting another request.
        cmdVerify.Enabled = False
        System.Windows.Forms.Application.DoEvents()
        Dim ClassSyManagerJK As New JK_ClassSyManager
        ' KeyReturn starts at "6". If the service call leaves it unchanged, for example when an
        ' error is skipped, the "unable to connect server" branch runs.
        Dim KeyReturn As String = "6"
        ' The license number is required. For email and mobile, at least one is enough: an email
        ' of "" with a mobile of "  " trims both to empty and is rejected, but an email alone
        ' passes.
        If LTrim(RTrim(txtLicenseNo.Text)) = "" Then
            MsgBox("Please Enter License No. !!!", MsgBoxStyle.Information, "License Verification")
            cmdVerify.Enabled = True
            txtLicenseNo.Focus()
            Exit Sub
        ElseIf LTrim(RTrim(txtEmail.Text)) = "" And LTrim(RTrim(txtMobileNo.Text)) = "" Then
            MsgBox("Please Enter Either Email OR Mobile No !!!", MsgBoxStyle.Information, "License Verification")
            cmdVerify.Enabled = True
            txtEmail.Focus()
            Exit Sub
        End If
        ' The GST number is sent without any check. The last argument comes from property index 7
        ' of pms.G_con.
        ClassSyManagerJK.JK_LoadWebserviceForGuidCreation(txtLicenseNo.Text, txtMobileNo.Text, txtEmail.Text, txtGstno.Text, KeyReturn, True, True, pms.G_con.Properties(7).Value.ToString())
        ' Codes "2" and "1" are handled the same way. Even on a success code, a non-empty
        ' ServerErrorMsg is reported as a failure and the button is turned back on.
        If KeyReturn = "2" Then 'Active
            If ClassSyManagerJK.ServerErrorMsg.Trim = "" Then
            Else
                MsgBox("Registration Not SuccessFull !!!", MsgBoxStyle.Information, "License Verification")
                MsgBox(ClassSyManagerJK.ServerErrorMsg.Trim, MsgBoxStyle.Information, "License Verification")
                cmdVerify.Enabled = True
                Exit Sub
            End If
            MsgBox("Registration SuccessFull !!!", MsgBoxStyle.Information, "License Verification")
            If ClassSyManagerJK.ServerMsg.Trim = "" Then
            Else
                MsgBox(ClassSyManagerJK.ServerMsg.Trim, MsgBoxStyle.Information, "License Verification")
            End If
            ' Restart order: close the form, ask the message loop to end, then launch a new copy
            ' through ReStartExe.
            Dim closemsg As String = "After successfull registration, It is required to restart The Programme." & vbCr & "Click OK to Close The Programme."
            MsgBox(closemsg, MsgBoxStyle.Information, "License Verification")
            Me.Close()
            System.Windows.Forms.Application.Exit()
            System.Windows.Forms.Application.ExitThread()
            ReStartExe()
        ElseIf KeyReturn = "1" Then 'RE-ACTIVE
            If ClassSyManagerJK.ServerErrorMsg.Trim = "" Then
            Else
                MsgBox("Registration Not SuccessFull !!!", MsgBoxStyle.Information, "License Verification")
                MsgBox(ClassSyManagerJK.ServerErrorMsg.Trim, MsgBoxStyle.Information, "License Verification")
                cmdVerify.Enabled = True
                Exit Sub
            End If
            MsgBox("Registration SuccessFull !!!", MsgBoxStyle.Information, "License Verification")
            If ClassSyManagerJK.ServerMsg.Trim = "" Then
            Else
                MsgBox(ClassSyManagerJK.ServerMsg.Trim, MsgBoxStyle.Information, "License Verification")
            End If
            Dim closemsg As String = "After successfull registration, It is required to restart The Programme." & vbCr & "Click OK to Close The Programme."
            MsgBox(closemsg, MsgBoxStyle.Information, "License Verification")
            Me.Close()
            System.Windows.Forms.Application.Exit()
            System.Windows.Forms.Application.ExitThread()
            ReStartExe()
        ElseIf KeyReturn = "3" Then   'Less Parameters : Not Valid
            MsgBox("You are not Registered !!!" & vbCr & "OR" & vbCr & "Either Email OR MobileNo is Required !!!", MsgBoxStyle.Information, "License Verification")
        ElseIf KeyReturn = "4" Then   'TILL DATE OVER : Suspend User  
            MsgBox("Your License Period Has Been Expired !!!", MsgBoxStyle.Exclamation, "License Verification")
        ElseIf KeyReturn = "5" Then   'NO OF LAPTOP EXCEED
            MsgBox("Number Of Working Computer is Exceed !!!", MsgBoxStyle.Exclamation, "License Verification")
        ElseIf KeyReturn = "6" Then
            MsgBox("Unable to connect server !!!" & vbCrLf & "Please try again later.", MsgBoxStyle.Exclamation, "License Verification")
            If ClassSyManagerJK.ServerErrorMsg.Trim = "" Then
            Else
                MsgBox(ClassSyManagerJK.ServerErrorMsg.Trim, MsgBoxStyle.Information, "License Verification")
            End If
            GoTo ExitHere
        Else
            If ClassSyManagerJK.ServerErrorMsg.Trim = "" Then
            Else
                MsgBox("Server temporarily unavailable !!!" & vbCrLf & "Please try after sometime.", MsgBoxStyle.Exclamation, "License Verification")
                cmdVerify.Enabled = True
                Exit Sub
            End If
            MsgBox("You are invalid user !!!", MsgBoxStyle.Information, "License Verification")
        End If
' Common exit for the failure codes. It turns Verify back on so the user can try again.
ExitHere:
        cmdVerify.Enabled = True
        Exit Sub
        pms.JK_ApplicationLogWritter(Err.GetException())
        Resume Next
    End Sub
    Private Sub asFrmRegistraion_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        On Error Resume Next
    End Sub
    ''' <summary>
    ''' Wraps the internet check in the loading panel: the panel is shown with its own heading, the
    ''' check runs, then the panel is hidden.
    ''' </summary>
    Private Sub asFormLoading()
        On Error Resume Next
        asShowLoading("SHOW", "Checking Internet...")
        asCheckInterNetConnect()
        asShowLoading("HIDE", "Processing...")
        Exit Sub
    End Sub
    '*************** SHOW THE LOADING MESSAGE AND SO.... ***************
    Private Sub asShowLoading(ByRef WhatToDo As String, Optional ByRef Heading As String = "Processing...")
        On Error Resume Next
        If WhatToDo = "SHOW" Then
            ' DoEvents after the panel is made visible lets it paint before the caller starts
            ' blocking work.
            frmLoading.Visible = True
            lblProcessesing.Text = Heading
            System.Windows.Forms.Application.DoEvents()
        ElseIf WhatToDo = "HIDE" Then
            ' DoEvents runs before the panel is hidden so that pending updates from the finished
            ' work are processed first.
            System.Windows.Forms.Application.DoEvents()
            frmLoading.Visible = False
        ElseIf WhatToDo = "CHANGEVALUE" Then
            lblProcessesing.Text = Heading
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
    Private Sub asFrmRegistraion_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Escape moves focus to Verify once a license number has been typed, otherwise to Reject. The
    ''' mobile, license and GST fields use the same rule.
    ''' </summary>
    Private Sub txtEmail_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtEmail.KeyDown
        On Error Resume Next
        pms.Keyb(e)
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            If txtLicenseNo.Text.Trim = "" Then
                cmdReject.Focus()
            Else
                cmdVerify.Focus()
            End If
        End If
        Exit Sub
    End Sub
    Private Sub txtEmail_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEmail.KeyPress
        On Error Resume Next
        pms.KeyF(eventArgs)
        Exit Sub
    End Sub
    Private Sub txtLicenseNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLicenseNo.KeyDown
        On Error Resume Next
        pms.Keyb(e)
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            If txtLicenseNo.Text.Trim = "" Then
                cmdReject.Focus()
            Else
                cmdVerify.Focus()
            End If
        End If
        Exit Sub

    End Sub
    Private Sub txtLicenseNo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLicenseNo.KeyPress
        On Error Resume Next
        pms.KeyF(eventArgs)
        Exit Sub
    End Sub
    Private Sub txtMobileNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMobileNo.KeyDown
        On Error Resume Next
        pms.Keyb(e)
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            If txtLicenseNo.Text.Trim = "" Then
                cmdReject.Focus()
            Else
                cmdVerify.Focus()
            End If
        End If
        Exit Sub
    End Sub
    Private Sub txtMobileNo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMobileNo.KeyPress
        On Error Resume Next
        pms.KeyF(eventArgs)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Unlike the other text fields, this KeyDown handler does not call pms.Keyb. It only applies
    ''' the Escape focus rule.
    ''' </summary>
    Private Sub txtName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtName.KeyDown
        On Error Resume Next
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            If txtLicenseNo.Text.Trim = "" Then
                cmdReject.Focus()
            Else
                cmdVerify.Focus()
            End If
        End If
        Exit Sub
    End Sub
    Private Sub txtName_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtName.KeyPress
        On Error Resume Next
        pms.KeyF(eventArgs)
        Exit Sub
    End Sub
    ''' <summary>
    ''' The check runs in Shown rather than Load so the form and its loading panel are already on
    ''' screen while it runs.
    ''' </summary>
    Private Sub JK_FrmRegistration_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        On Error Resume Next
        asFormLoading()

    End Sub
    Private Sub txtGstno_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGstno.KeyDown
        On Error Resume Next
        pms.Keyb(e)
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            If txtLicenseNo.Text.Trim = "" Then
                cmdReject.Focus()
            Else
                cmdVerify.Focus()
            End If
        End If
        Exit Sub
    End Sub
    Private Sub txtGstno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGstno.KeyPress
        On Error Resume Next
        pms.KeyF(e)
        Exit Sub
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Exit Sub
    End Sub
    Private Sub txtLicenseNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLicenseNo.TextChanged
        Exit Sub
    End Sub
    Private Sub txtEmail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged
        Exit Sub
    End Sub
    Private Sub txtMobileNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMobileNo.TextChanged
        Exit Sub
    End Sub
    Private Sub txtGstno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGstno.TextChanged
        Exit Sub
    End Sub
    ''' <summary>
    ''' Escape on either button sends focus back to txtName, which completes the loop started by the
    ''' Escape rule in the text fields.
    ''' </summary>
    Private Sub cmdReject_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmdReject.KeyDown
        On Error Resume Next
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            txtName.Focus()
        End If
        Exit Sub
    End Sub
    Private Sub cmdVerify_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmdVerify.KeyDown
        On Error Resume Next
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            txtName.Focus()
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Launches the running assembly again through the shell, using the application directory as
    ''' the working directory.
    ''' </summary>
    Private Sub ReStartExe()
        On Error Resume Next
        Dim objProcess As New System.Diagnostics.Process()
        objProcess.StartInfo.UseShellExecute = True
        objProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        objProcess.StartInfo.WorkingDirectory = My.Application.Info.DirectoryPath
        objProcess.StartInfo.FileName = My.Application.Info.AssemblyName
        ' With UseShellExecute set to True, the "runas" verb asks Windows to start the new process
        ' with administrator rights, so a consent prompt may appear. Because errors are skipped,
        ' declining the prompt still lets the exit calls below run.
        objProcess.StartInfo.Verb = "runas"
        objProcess.StartInfo.Arguments = ""
        objProcess.Start()
        System.Windows.Forms.Application.ExitThread()
        System.Windows.Forms.Application.Exit()
    End Sub
    ''' <summary>
    ''' Forces a garbage collection as the form closes, including the close that is part of the
    ''' restart path.
    ''' </summary>
    Private Sub JK_FrmRegistration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        System.GC.Collect()
    End Sub

End Class
