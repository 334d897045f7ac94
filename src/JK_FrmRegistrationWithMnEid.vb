Option Strict Off
Option Explicit On
Imports ADODB
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Friend Class JK_FrmRegistrationWithMnEid
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Reports reachability by both returning True or False and updating the status check box,
    ''' indicator colour and label. The caller in asFormLoading ignores the return value, so only
    ''' the on-screen indicator carries the result.
    ''' </summary>
    Private Function asCheckInterNetConnect() As Boolean
        On Error Resume Next
        asCheckInterNetConnect = False
        lblInternetStatus.Text = ""
        ' A zero result from the connection check counts as "not connected". Any non-zero value,
        ' not just 1, takes the connected branch.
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
        ' The indicator is shown only after one of the two branches has coloured it, so it never
        ' appears in its designer colour.
        sCircle.Visible = True
    End Function


    Private Sub cmdReject_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReject.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Wraps the connection check in the loading panel: it shows the panel with a message, runs the
    ''' check, then hides the panel again.
    ''' </summary>
    Private Sub asFormLoading()
        On Error Resume Next
        ' The loading panel is shown before the check because asShowLoading pumps messages, so the
        ' panel is painted before the check runs on the UI thread.
        asShowLoading("SHOW", "Checking Internet...")
        asCheckInterNetConnect()

        asShowLoading("HIDE", "Processing...")
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Drives the loading panel by command word. "SHOW" makes it visible with a heading, "HIDE"
    ''' hides it, and "CHANGEVALUE" only replaces the heading. Any other word, including a different
    ''' letter case, does nothing because the comparisons are exact.
    ''' </summary>
    Private Sub asShowLoading(ByRef WhatToDo As  String, Optional ByRef Heading As  String = "Processing...")
        On Error Resume Next
        If WhatToDo = "SHOW" Then
            Me.frmLoading.Visible = True
            Me.lblProcessesing.Text = Heading
            System.Windows.Forms.Application.DoEvents()
        ElseIf WhatToDo = "HIDE" Then
            ' Pending messages are processed before hiding, so any heading change still queued is
            ' handled before the panel disappears.
            System.Windows.Forms.Application.DoEvents()
            Me.frmLoading.Visible = False
        ElseIf WhatToDo = "CHANGEVALUE" Then
            Me.lblProcessesing.Text = Heading
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' These two txtEmail handlers have no Handles clause, so they run only where they are attached
    ''' elsewhere. Key handling itself is passed to Keyb and KeyF.
    ''' </summary>
    Private Sub txtEmail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        On Error Resume Next
        Keyb(e)
    End Sub
    Private Sub txtEmail_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
        On Error Resume Next
        KeyF(eventArgs)
    End Sub

    Private Sub txtMobileNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMobileNo.KeyDown
        On Error Resume Next
        Keyb(e)
    End Sub
    Private Sub txtMobileNo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMobileNo.KeyPress
        On Error Resume Next
        KeyF(eventArgs)
    End Sub


    ''' <summary>
    ''' The start-up work runs on Shown rather than Load, so the form is already on screen while the
    ''' connection check and its loading panel run.
    ''' </summary>
    Private Sub JK_FrmRegistrationWithMnEid_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        On Error Resume Next

        asFormLoading()
        Me.TabControl1.TabIndex=0
        Me.TabPage1.Focus()
        ' Focus ends on the mobile/email box, which every later button reads as the user's
        ' identifier.
        Me.txtMobileNo.Focus()
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Hides both result panels at start. They appear only after an OTP is requested (GroupBox1) or
    ''' verified (GroupBox3).
    ''' </summary>
    Private Sub JK_FrmRegistrationWithMnEid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Me.GroupBox3.Visible = False
        Me.GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Click and Selected apply the same rule. The first tab focuses the mobile/email box and any
    ''' other tab focuses the name field of the new-registration form.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        On Error Resume Next
        If Me.TabControl1.SelectedIndex = 0 Then
            Me.txtMobileNo.Focus()
        Else
            Me.txtname.Focus()
        End If
    End Sub

    Private Sub TabControl1_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        On Error Resume Next
        If Me.TabControl1.SelectedIndex = 0 Then
            Me.txtMobileNo.Focus()
        Else
            Me.txtname.Focus()
        End If
    End Sub

     ''' <summary>
     ''' First step of the OTP flow. It checks the identifier with the web service, generates a
     ''' code, keeps it in txtotp and sends it by SMS or by mail. btnverify later compares the
     ''' user's entry against txtotp.
     ''' </summary>
     Private Sub btnotprequest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnotprequest.Click
        Try
            ' Hiding both panels and the register-later button resets the screen, so a new request
            ' starts from the entry state.
            Me.GroupBox1.Visible = False
            Me.GroupBox3.Visible = False
            Me.btnouterreglater.Visible= False

            ' Resets the verify-attempt counter that btnverify keeps in the Tag. Each new OTP
            ' request allows a fresh set of attempts.
            Me.txtfillotp.Tag = 0
         If Me.txtMobileNo.Text.Trim = "" Then 
            MsgBox("Either Mobile No or Email Adress Required ", MsgBoxStyle.Information OR MsgBoxStyle.OKOnly , "PMS")
            Me.txtMobileNo.Focus()
            Exit Sub 
         End If 

         Dim mywebservice As New com.telsavia.pmsWebService 
         Dim MobileStatus As String = ""
         Dim EmailStatus As String = ""
         
             ' Both status lookups use the same text box, so one entry is checked as a mobile
             ' number and as an email at once. The results are held in MobileStatus and
             ' EmailStatus.
             If Me.txtMobileNo.Text.Trim <> ""  Then
                 MobileStatus = mywebservice.asWSCheckServices(15, Me.txtMobileNo.Text , Format(Date.Now, "dd/MM/yyyy"), False)
                 EmailStatus = mywebservice.asWSCheckServices(16, Me.txtMobileNo.Text , Format(Date.Now, "dd/MM/yyyy"), False) 
             End If
               
          
         ' Only when both lookups answer "FAILED" is the register-later button offered. A status
         ' that is neither "FAILED" nor "OK" falls through both checks and the method ends
         ' silently.
         If MobileStatus.ToUpper = "FAILED" And EmailStatus.ToUpper = "FAILED" Then
            MsgBox("Enter Registered Mobile No OR Email Adress ", MsgBoxStyle.Information OR MsgBoxStyle.OKOnly , "PMS")
            Me.txtMobileNo.Focus()
            Me.btnouterreglater.Visible= True
            Exit Sub 
         End If 

         If MobileStatus.ToUpper = "OK" Or EmailStatus.ToUpper = "OK" Then 
             Me.txtotp.Text = generateOTP()
             Me.GroupBox1.Visible = True
             ' When both statuses are "OK", the SMS branch wins and no mail is sent.
             If MobileStatus.ToUpper = "OK" Then 
                 mywebservice.mpSendSMS(Me.txtMobileNo.Text.Trim, "Dear Sir/Madam,Your OTP : " & Me.txtotp.Text & " For Registration PMS.")
                 MsgBox("PMS has sent a SMS with 4 digit OTP to verify in your mobile.", MsgBoxStyle.OKOnly OR MsgBoxStyle.MsgBoxHelp, "PMS")
              ElseIf EmailStatus.ToUpper = "OK" Then
                 mywebservice.SendMail(Me.txtMobileNo.Text.Trim,"PMS OTP Response","Dear Sir/Madam,Your OTP : " & Me.txtotp.Text & " For Registration PMS.")
                 MsgBox("PMS has sent a SMS with 4 digit OTP to verify in your email. ", MsgBoxStyle.OKOnly OR MsgBoxStyle.MsgBoxHelp, "PMS")
             End If 
         End If 
        Catch ex AS Exception 
            MsgBox(ex.Message.ToString,MsgBoxStyle.Information OR MsgBoxStyle.OKOnly, "PMS")
        End Try       
        
    End Sub

    ''' <summary>
    ''' Second step of the OTP flow. It re-checks the identifier, counts attempts in txtfillotp.Tag,
    ''' compares the entered code with txtotp and, on a match, loads the license rows into the grid
    ''' for btnregister.
    ''' </summary>
    Private Sub btnverify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnverify.Click
        Try         

            If Me.txtMobileNo.Text.Trim = "" Then 
                MsgBox("Either Mobile No or Email Adress Required ", MsgBoxStyle.Information OR MsgBoxStyle.OKOnly , "PMS")
                Me.txtMobileNo.Focus()
                Exit Sub 
            End If 
            
            If Me.txtfillotp.Text.Trim = "" Then 
                MsgBox("Enter OTP First.", MsgBoxStyle.Information OR MsgBoxStyle.OKOnly , "PMS")
                    Me.txtfillotp.Focus()
                Exit Sub 
            End If

            ' An empty txtotp means no code was generated or it was cleared after too many
            ' attempts, so the user must request a new one.
            If Me.txtotp.Text = "" Then
                MsgBox("Request for OTP First." & vbCr & "Either OTP Invalid or Expired", MsgBoxStyle.Information OR MsgBoxStyle.OKOnly, "PMS")
                Me.txtMobileNo.Focus()
                Exit Sub
            End If

            Me.GroupBox3.Visible = False
            Me.Frame1.Visible = True

            Dim MobileStatus As String = ""
            Dim EmailStatus As String = ""
            Dim mywebservice As New com.telsavia.pmsWebService

            ' The identifier is re-checked on every verify click, so a contact that stopped
            ' matching between request and verify is caught here.
            If Me.txtMobileNo.Text.Trim <> "" Then
                MobileStatus = mywebservice.asWSCheckServices(15, Me.txtMobileNo.Text, Format(Date.Now, "dd/MM/yyyy"), False)
                EmailStatus = mywebservice.asWSCheckServices(16, Me.txtMobileNo.Text, Format(Date.Now, "dd/MM/yyyy"), False)
            End If

            If MobileStatus.ToUpper = "FAILED" And EmailStatus.ToUpper = "FAILED" Then
                MsgBox("Enter Registered Mobile No OR Email Adress ", MsgBoxStyle.Information OR MsgBoxStyle.OKOnly, "PMS")
                Me.Frame1.Visible = True
                Me.GroupBox3.Visible = False
                Me.GroupBox1.Visible = False
                Me.txtfillotp.Text = ""
                Me.txtMobileNo.Focus()
                Me.btnouterreglater.Visible = True
                Exit Sub
            End If

            If MobileStatus.ToUpper = "OK" Or EmailStatus.ToUpper = "OK" Then
                ' Val turns the Tag into a number, so the initial 0 set by btnotprequest, or an
                ' empty Tag, counts as zero.
                Me.txtfillotp.Tag = Val(Me.txtfillotp.Tag) + 1
                ' Example: attempts 1 to 3 compare normally. On the 4th click the Tag becomes 4,
                ' txtotp is cleared and the comparison fails. The next click then stops at the
                ' empty-txtotp check above.
                If Val(Me.txtfillotp.Tag) > 3 Then
                    Me.txtotp.Text = ""
                End If
                ' The comparison is exact and untrimmed, so surrounding spaces in the entered code
                ' make it fail.
                If Me.txtfillotp.Text = Me.txtotp.Text Then
                    Me.Frame1.Visible = False
                    Me.GroupBox3.Visible = True
                    ' The license panel takes the verify frame's position, replacing it on screen.
                    Me.GroupBox3.Location = Me.Frame1.Location
                    If Me.txtMobileNo.Text.Trim <> "" Then
                        ' Looks the licenses up with the text as the first argument. If no rows
                        ' come back, it retries with the text as the second argument, covering
                        ' both kinds of identifier held in the same box.
                        Me.DataGridView1.DataSource = mywebservice.pmsGetLicInformation(Me.txtMobileNo.Text.Trim, "")
                        If (Me.DataGridView1.RowCount = 0) Then                            
                            Me.DataGridView1.DataSource = mywebservice.pmsGetLicInformation("", Me.txtMobileNo.Text.Trim)                            
                        End If
                    End If
                Else
                    MsgBox("Either OTP Invalid or Expired.", MsgBoxStyle.Information OR MsgBoxStyle.OKOnly, "PMS")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information OR MsgBoxStyle.OKOnly, "PMS")
        End Try
    End Sub


    ''' <summary>
    ''' Asks for registration to be arranged later. It reads the first company row from the local
    ''' database and sends its name, city and state together with the entered identifier by SMS and
    ''' mail to fixed recipients, then closes the form.
    ''' </summary>
    Private Sub btnreglater_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnreglater.Click
        Try
            If Me.txtMobileNo.Text.Trim = "" Then
                MsgBox("Either Mobile No or Email Adress Required ", MsgBoxStyle.Information Or MsgBoxStyle.OKOnly, "PMS")
                Me.txtMobileNo.Focus()
                Exit Sub
            End If

            Dim recCompany As New ADODB.Recordset
            ' The static cursor is used so RecordCount gives a real count. The shortname column is
            ' selected but not used in the message.
            recCompany.Open("select name,shortname,city,state from company", pms.G_con, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified, -1)

            Dim mywebservice As New com.telsavia.pmsWebService

            ' With no company row, nothing is sent, but the recordset is still closed and the form
            ' still closes.
            If Val(recCompany.RecordCount) > 0 Then
                Dim MessageTosend As String = "Registration Required For " & vbCrLf & "Company Name : " & recCompany.Fields("name").Value & vbCrLf & "city : " & recCompany.Fields("city").Value & vbCrLf & "state : " & recCompany.Fields("state").Value & vbCrLf & "Mob No. or Email : " & Me.txtMobileNo.Text & vbCrLf
                If Me.txtMobileNo.Text.Trim <> "" Then
                    mywebservice.mpSendSMS("5550100100", MessageTosend)
                    mywebservice.SendMail("registration@vendor.example", "For Register Later", MessageTosend)
                    MsgBox("PMS has sent an SMS and an email successfully. ", MsgBoxStyle.OKOnly Or MsgBoxStyle.MsgBoxHelp, "PMS")
                End If
            End If
            recCompany.Close()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)
        End Try

    End Sub

    ''' <summary>
    ''' Final step of the flow. It takes the license number from the first ticked grid row and
    ''' registers it through JK_ClassSyManager. It then reports the outcome by the code left in
    ''' ReturnValue.
    ''' </summary>
    Private Sub btnregister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnregister.Click
        Try
            Dim mywebservice As com.telsavia.pmsWebService
            Dim ClassSyManagerJK As JK_ClassSyManager
            Dim ReturnValue As String
            Dim EmailStatus As String = ""
            Dim MobileStatus As String = ""
            Dim LicNo As String = ""
            ' Column 0 holds the tick box and column 1 the license number. DataGridView1_CellClick
            ' keeps at most one row ticked.
            With Me.DataGridView1
                If .RowCount = 0 Then Exit Sub
                Dim i As Integer
                For i = 0 To .RowCount - 1
                    If .Rows(i).Cells(0).Value = True Then
                        LicNo = .Rows(i).Cells(1).Value
                        Exit For
                    End If
                Next
            End With
            mywebservice = New com.telsavia.pmsWebService

            If Me.txtMobileNo.Text.Trim <> "" Then
                MobileStatus = mywebservice.asWSCheckServices(15, Me.txtMobileNo.Text, Format(Date.Now, "dd/MM/yyyy"), False)
                EmailStatus = mywebservice.asWSCheckServices(16, Me.txtMobileNo.Text, Format(Date.Now, "dd/MM/yyyy"), False)
            End If          
                      
            ClassSyManagerJK = New JK_ClassSyManager            
            ' Starts as "6" (server access failed). If neither status is "OK", no registration
            ' call is made and that message is shown, unless the call below replaces the value.
            ReturnValue = "6"

            ' With no ticked row, the method exits silently after the status lookups have already
            ' run.
            If Trim(LicNo) = "" Then Exit Sub

            ' Mobile takes precedence. The identifier is passed in the second argument for a
            ' mobile and in the third for an email, and the other slot is left empty.
            If MobileStatus.ToUpper = "OK" Then
                ClassSyManagerJK.JK_LoadWebserviceForGuidCreation(LicNo, Me.txtMobileNo.Text, "", "", ReturnValue, True, False, G_con.Properties(7).Value)
            ElseIf EmailStatus.ToUpper = "OK" Then
                ClassSyManagerJK.JK_LoadWebserviceForGuidCreation(LicNo, "", Me.txtMobileNo.Text, "", ReturnValue, True, False, G_con.Properties(7).Value)
            End If

            If (ReturnValue = "2") Then
                MsgBox("Already Registered User !!! ", vbInformation + vbOKOnly, "License Verification")
                If Not ClassSyManagerJK.ServerMsg.Trim = "" Then
                    MsgBox(ClassSyManagerJK.ServerMsg.Trim, vbInformation + vbOKOnly, "License Verification")
                End If
            ElseIf (ReturnValue = "1") Then
                MsgBox("Registration SuccessFull !!!", vbInformation + vbOKOnly, "License Verification")
                Me.Close()
                If Not ClassSyManagerJK.ServerMsg.Trim = "" Then
                    MsgBox(ClassSyManagerJK.ServerMsg.Trim, vbInformation + vbOKOnly, "License Verification")
                End If
                MsgBox("After successfull registration, It is required to restart The Programme." & vbCr & "Click OK to Close The Programme.", vbInformation + vbOKOnly, "License Verification")
                Application.Exit()
            ElseIf (ReturnValue = "3") Then
                MsgBox("You are not Registered !!!" & vbCr & "OR" & vbCr & "Either Email OR MobileNo is Required !!!", vbInformation + vbOKOnly, "License Verification")
            ElseIf (ReturnValue = "4") Then
                MsgBox("Your License Period Has Been Expired !!!", vbExclamation + vbOKOnly, "License Verification")
            ElseIf (ReturnValue = "5") Then
                MsgBox("Number Of Working Computer is Exceed !!!", vbExclamation + vbOKOnly, "License Verification")
            ElseIf (ReturnValue = "6") Then
                MsgBox("Access Of Server is Fail !!!", vbExclamation + vbOKOnly, "License Verification")
            Else
                MsgBox("You are invalid user !!!", vbInformation + vbOKOnly, "License Verification")
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Takes exactly the same steps as btnreglater_Click. This is the button shown when both status
    ''' lookups fail.
    ''' </summary>
    Private Sub btnouterreglater_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnouterreglater.Click
        Try
            If Me.txtMobileNo.Text.Trim = "" Then
                MsgBox("Either Mobile No or Email Adress Required ", MsgBoxStyle.Information Or MsgBoxStyle.OKOnly, "PMS")
                Me.txtMobileNo.Focus()
                Exit Sub
            End If

            Dim recCompany As New ADODB.Recordset
            recCompany.Open("select name,shortname,city,state from company", pms.G_con, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockUnspecified, -1)

            Dim mywebservice As New com.telsavia.pmsWebService

            If Val(recCompany.RecordCount) > 0 Then
                Dim MessageTosend As String = "Registration Required For " & vbCrLf & "Company Name : " & recCompany.Fields("name").Value & vbCrLf & "city : " & recCompany.Fields("city").Value & vbCrLf & "state : " & recCompany.Fields("state").Value & vbCrLf & "Mob No. or Email : " & Me.txtMobileNo.Text & vbCrLf
                If Me.txtMobileNo.Text.Trim <> "" Then
                    mywebservice.mpSendSMS("5550100100", MessageTosend)
                    mywebservice.SendMail("registration@vendor.example", "For Register Later", MessageTosend)
                    MsgBox("PMS has sent an SMS and an email successfully. ", MsgBoxStyle.OKOnly Or MsgBoxStyle.MsgBoxHelp, "PMS")
                End If
            End If
            recCompany.Close()
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Submits a new-registration request from the second tab. Each field is checked in order and
    ''' the first empty one gets the message and the focus. Only when all fields are filled is the
    ''' request sent and confirmed.
    ''' </summary>
    Private Sub btnsubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsubmit.Click
        Try
            If Me.txtname.Text.Trim = "" Then
                MsgBox("Enter User Name.", vbInformation Or vbOKOnly, "PMS")
                Me.txtname.Focus()
            ElseIf Me.txtmno.Text.Trim = "" Then
                MsgBox("Enter Mobile No.", vbInformation Or vbOKOnly, "PMS")
                Me.txtmno.Focus()
            ElseIf Me.txtemailx.Text.Trim = "" Then
                MsgBox("Enter Mail.", vbInformation Or vbOKOnly, "PMS")
                Me.txtemailx.Focus()
            ElseIf Me.txtorgname.Text.Trim = "" Then
                MsgBox("Enter Company Name.", vbInformation Or vbOKOnly, "PMS")
                Me.txtorgname.Focus()
            ElseIf Me.txtproprietor.Text.Trim = "" Then
                MsgBox("Enter Proprietor.", vbInformation Or vbOKOnly, "PMS")
                Me.txtproprietor.Focus()
            ElseIf Me.txtpuryear.Text.Trim = "" Then
                MsgBox("Enter Purchase Year.", vbInformation Or vbOKOnly, "PMS")
                Me.txtpuryear.Focus()
            ElseIf Me.txtplace.Text.Trim = "" Then
                MsgBox("Enter Place.", vbInformation Or vbOKOnly, "PMS")
                Me.txtplace.Focus()
            ElseIf Me.txtstate.Text.Trim = "" Then
                MsgBox("Enter State Name.", vbInformation Or vbOKOnly, "PMS")
                Me.txtstate.Focus()
            Else
                Dim mywebservice As New com.telsavia.pmsWebService
                ' The argument order differs from the on-screen order: name, mobile, organisation,
                ' email, state, place, proprietor, purchase year.
                mywebservice.mpPerformNewRequest(Me.txtname.Text, Me.txtmno.Text, Me.txtorgname.Text, Me.txtemailx.Text, Me.txtstate.Text, Me.txtplace.Text, Me.txtproprietor.Text, Me.txtpuryear.Text)

                ' The confirmation is sent to the mobile and mail entered on this tab. Any text in
                ' the first tab's identifier box is appended right after "Thank you.".
                Dim sendMsg As String = "Registration request has been sent to PMS " & vbCrLf & " Your Name : " & Me.txtname.Text & vbCrLf & "Mobile No : " & Me.txtmno.Text & vbCrLf & "Mail : " & Me.txtemailx.Text & vbCrLf & "PMS contacts you soon. Thank you." & Me.txtMobileNo.Text & vbCrLf
                mywebservice.mpSendSMS(Me.txtmno.Text, sendMsg)
                mywebservice.SendMail(Me.txtemailx.Text, "Registration Response", sendMsg)
                MsgBox("Your Information submission Successful. ", vbInformation Or vbOKOnly, "PMS")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)
        End Try
    End Sub


    ''' <summary>
    ''' Makes the tick column behave like a single choice. Clicking a row's tick cell flips that row
    ''' and clears every other row. Example with three rows and row 1 unticked: clicking it ticks
    ''' row 1 and unticks rows 0 and 2.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With Me.DataGridView1
            If .RowCount = 0 Then Exit Sub
            If e.ColumnIndex = 0 Then
                Dim i As Integer
                For i = 0 To .RowCount - 1
                    ' A header click has RowIndex -1, which matches no row, so every tick is
                    ' cleared.
                    If e.RowIndex <> i Then
                        .Rows(i).Cells(e.ColumnIndex).Value = False
                    Else
                        ' An empty (Nothing) cell compares equal to False here, so the first click
                        ' on a new row ticks it.
                        If .Rows(i).Cells(e.ColumnIndex).Value = False Then
                            .Rows(i).Cells(e.ColumnIndex).Value = True
                        Else
                            .Rows(i).Cells(e.ColumnIndex).Value = False
                        End If
                    End If
                Next
            End If           
        End With
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Saves the extra contact details: other mobile, other email and three social handles. They
    ''' are sent against the identifier after re-checking it with the web service.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            Dim MobileStatus As String = ""
            Dim EmailStatus As String = ""
            Dim mywebservice As New com.telsavia.pmsWebService

            If Me.txtMobileNo.Text.Trim <> "" Then
                MobileStatus = mywebservice.asWSCheckServices(15, Me.txtMobileNo.Text, Format(Date.Now, "dd/MM/yyyy"), False)
                EmailStatus = mywebservice.asWSCheckServices(16, Me.txtMobileNo.Text, Format(Date.Now, "dd/MM/yyyy"), False)
            End If
            ' When neither status is "OK", nothing is updated and no message is shown.
            If MobileStatus.ToUpper = "OK" Or EmailStatus.ToUpper = "OK" Then
                ' A mobile match takes precedence, so when both match only the mobile-keyed update
                ' runs.
                If (MobileStatus.ToUpper = "OK") Then
                    mywebservice.mpUpdateExtraInfoMob(Me.txtMobileNo.Text.Trim, Me.txtothermno.Text.Trim, Me.txtotheremail.Text.Trim, Me.txtwhatsapp.Text.Trim, Me.txtfacebook.Text.Trim, Me.txttwitter.Text.Trim)
                ElseIf (EmailStatus.ToUpper = "OK") Then
                    mywebservice.mpUpdateExtraInfoEmail(Me.txtMobileNo.Text.Trim, Me.txtothermno.Text.Trim, Me.txtotheremail.Text.Trim, Me.txtwhatsapp.Text.Trim, Me.txtfacebook.Text.Trim, Me.txttwitter.Text.Trim)
                End If

                MsgBox("Updation For Extra Information Successful. ", vbInformation Or vbOKOnly, "PMS")
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly)
        End Try
    End Sub
End Class
