<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JK_FrmRegistrationWithMnEid
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtMobileNo As System.Windows.Forms.TextBox
    Public WithEvents LblMess As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JK_FrmRegistrationWithMnEid))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnverify = New System.Windows.Forms.Button
        Me.btnotprequest = New System.Windows.Forms.Button
        Me.txtMobileNo = New System.Windows.Forms.TextBox
        Me.txtfillotp = New System.Windows.Forms.TextBox
        Me.cmdReject = New System.Windows.Forms.Button
        Me.txtstate = New System.Windows.Forms.TextBox
        Me.txtplace = New System.Windows.Forms.TextBox
        Me.txtpuryear = New System.Windows.Forms.TextBox
        Me.txtproprietor = New System.Windows.Forms.TextBox
        Me.txtorgname = New System.Windows.Forms.TextBox
        Me.txtemailx = New System.Windows.Forms.TextBox
        Me.txtmno = New System.Windows.Forms.TextBox
        Me.txtname = New System.Windows.Forms.TextBox
        Me.btnsubmit = New System.Windows.Forms.Button
        Me.btnouterreglater = New System.Windows.Forms.Button
        Me.btnreglater = New System.Windows.Forms.Button
        Me.btnregister = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.frmLoading = New System.Windows.Forms.Panel
        Me.lblProcessesing = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Shape1 = New System.Windows.Forms.Label
        Me.LblMess = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtotp = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbInternetState = New System.Windows.Forms.CheckBox
        Me.lblInternetStatus = New System.Windows.Forms.Label
        Me.sCircle = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.txttwitter = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtfacebook = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtwhatsapp = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtotheremail = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtothermno = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.toselect = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.licno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mobileno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.emailid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.zcompanyname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.licensevalidupto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.multiuser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cnode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Frame1.SuspendLayout()
        Me.frmLoading.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnverify
        '
        Me.btnverify.BackColor = System.Drawing.SystemColors.Control
        Me.btnverify.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnverify.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnverify.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnverify.Location = New System.Drawing.Point(186, 41)
        Me.btnverify.Name = "btnverify"
        Me.btnverify.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnverify.Size = New System.Drawing.Size(67, 24)
        Me.btnverify.TabIndex = 6
        Me.btnverify.Text = "&Verify"
        Me.ToolTip1.SetToolTip(Me.btnverify, "Enter OTP that is sended by PMS in your email or mobile." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "After that cl" & _
                "ick on Verify button.")
        Me.btnverify.UseVisualStyleBackColor = False
        '
        'btnotprequest
        '
        Me.btnotprequest.BackColor = System.Drawing.SystemColors.Control
        Me.btnotprequest.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnotprequest.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnotprequest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnotprequest.Location = New System.Drawing.Point(84, 64)
        Me.btnotprequest.Name = "btnotprequest"
        Me.btnotprequest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnotprequest.Size = New System.Drawing.Size(218, 25)
        Me.btnotprequest.TabIndex = 3
        Me.btnotprequest.Text = "Request for &OTP"
        Me.ToolTip1.SetToolTip(Me.btnotprequest, "Click after enter registered email or mobile no.")
        Me.btnotprequest.UseVisualStyleBackColor = False
        '
        'txtMobileNo
        '
        Me.txtMobileNo.AcceptsReturn = True
        Me.txtMobileNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtMobileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMobileNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMobileNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMobileNo.Location = New System.Drawing.Point(84, 38)
        Me.txtMobileNo.MaxLength = 100
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMobileNo.Size = New System.Drawing.Size(218, 22)
        Me.txtMobileNo.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtMobileNo, "Enter the mobile no or email given during at the time of purchasing.")
        '
        'txtfillotp
        '
        Me.txtfillotp.AcceptsReturn = True
        Me.txtfillotp.BackColor = System.Drawing.SystemColors.Window
        Me.txtfillotp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfillotp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtfillotp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfillotp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtfillotp.Location = New System.Drawing.Point(160, 18)
        Me.txtfillotp.MaxLength = 10
        Me.txtfillotp.Name = "txtfillotp"
        Me.txtfillotp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtfillotp.Size = New System.Drawing.Size(129, 22)
        Me.txtfillotp.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtfillotp, "Enter an 4 digit OTP sended by PMS in your email or mobile.")
        '
        'cmdReject
        '
        Me.cmdReject.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReject.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReject.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReject.Location = New System.Drawing.Point(371, 458)
        Me.cmdReject.Name = "cmdReject"
        Me.cmdReject.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReject.Size = New System.Drawing.Size(91, 25)
        Me.cmdReject.TabIndex = 26
        Me.cmdReject.Text = "&Close"
        Me.ToolTip1.SetToolTip(Me.cmdReject, "To close the window.")
        Me.cmdReject.UseVisualStyleBackColor = False
        '
        'txtstate
        '
        Me.txtstate.AcceptsReturn = True
        Me.txtstate.BackColor = System.Drawing.SystemColors.Window
        Me.txtstate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtstate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtstate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtstate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtstate.Location = New System.Drawing.Point(163, 204)
        Me.txtstate.MaxLength = 50
        Me.txtstate.Name = "txtstate"
        Me.txtstate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtstate.Size = New System.Drawing.Size(220, 22)
        Me.txtstate.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.txtstate, "Enter State Name.")
        '
        'txtplace
        '
        Me.txtplace.AcceptsReturn = True
        Me.txtplace.BackColor = System.Drawing.SystemColors.Window
        Me.txtplace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtplace.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtplace.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtplace.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtplace.Location = New System.Drawing.Point(163, 178)
        Me.txtplace.MaxLength = 50
        Me.txtplace.Name = "txtplace"
        Me.txtplace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtplace.Size = New System.Drawing.Size(220, 22)
        Me.txtplace.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.txtplace, "Enter Place.")
        '
        'txtpuryear
        '
        Me.txtpuryear.AcceptsReturn = True
        Me.txtpuryear.BackColor = System.Drawing.SystemColors.Window
        Me.txtpuryear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtpuryear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtpuryear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpuryear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtpuryear.Location = New System.Drawing.Point(163, 152)
        Me.txtpuryear.MaxLength = 20
        Me.txtpuryear.Name = "txtpuryear"
        Me.txtpuryear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtpuryear.Size = New System.Drawing.Size(220, 22)
        Me.txtpuryear.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.txtpuryear, "Enter Date Of Purchasing Year.")
        '
        'txtproprietor
        '
        Me.txtproprietor.AcceptsReturn = True
        Me.txtproprietor.BackColor = System.Drawing.SystemColors.Window
        Me.txtproprietor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtproprietor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtproprietor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtproprietor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtproprietor.Location = New System.Drawing.Point(163, 126)
        Me.txtproprietor.MaxLength = 50
        Me.txtproprietor.Name = "txtproprietor"
        Me.txtproprietor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtproprietor.Size = New System.Drawing.Size(220, 22)
        Me.txtproprietor.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.txtproprietor, "Enter Proprietor.")
        '
        'txtorgname
        '
        Me.txtorgname.AcceptsReturn = True
        Me.txtorgname.BackColor = System.Drawing.SystemColors.Window
        Me.txtorgname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtorgname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtorgname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtorgname.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtorgname.Location = New System.Drawing.Point(163, 100)
        Me.txtorgname.MaxLength = 50
        Me.txtorgname.Name = "txtorgname"
        Me.txtorgname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtorgname.Size = New System.Drawing.Size(220, 22)
        Me.txtorgname.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.txtorgname, "Enter Company Name.")
        '
        'txtemailx
        '
        Me.txtemailx.AcceptsReturn = True
        Me.txtemailx.BackColor = System.Drawing.SystemColors.Window
        Me.txtemailx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtemailx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtemailx.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtemailx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtemailx.Location = New System.Drawing.Point(163, 74)
        Me.txtemailx.MaxLength = 50
        Me.txtemailx.Name = "txtemailx"
        Me.txtemailx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtemailx.Size = New System.Drawing.Size(220, 22)
        Me.txtemailx.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txtemailx, "Enter Email Address.")
        '
        'txtmno
        '
        Me.txtmno.AcceptsReturn = True
        Me.txtmno.BackColor = System.Drawing.SystemColors.Window
        Me.txtmno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtmno.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtmno.Location = New System.Drawing.Point(163, 47)
        Me.txtmno.MaxLength = 15
        Me.txtmno.Name = "txtmno"
        Me.txtmno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtmno.Size = New System.Drawing.Size(220, 22)
        Me.txtmno.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.txtmno, "Enter Mobile Number.")
        '
        'txtname
        '
        Me.txtname.AcceptsReturn = True
        Me.txtname.BackColor = System.Drawing.SystemColors.Window
        Me.txtname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtname.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtname.Location = New System.Drawing.Point(163, 20)
        Me.txtname.MaxLength = 50
        Me.txtname.Name = "txtname"
        Me.txtname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtname.Size = New System.Drawing.Size(220, 22)
        Me.txtname.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.txtname, "Enter User Name.")
        '
        'btnsubmit
        '
        Me.btnsubmit.BackColor = System.Drawing.SystemColors.Control
        Me.btnsubmit.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnsubmit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsubmit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnsubmit.Location = New System.Drawing.Point(292, 232)
        Me.btnsubmit.Name = "btnsubmit"
        Me.btnsubmit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnsubmit.Size = New System.Drawing.Size(91, 23)
        Me.btnsubmit.TabIndex = 25
        Me.btnsubmit.Text = "&Sumbit"
        Me.ToolTip1.SetToolTip(Me.btnsubmit, "Click to send above information to the PMS.")
        Me.btnsubmit.UseVisualStyleBackColor = False
        '
        'btnouterreglater
        '
        Me.btnouterreglater.BackColor = System.Drawing.SystemColors.Control
        Me.btnouterreglater.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnouterreglater.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnouterreglater.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnouterreglater.Location = New System.Drawing.Point(339, 357)
        Me.btnouterreglater.Name = "btnouterreglater"
        Me.btnouterreglater.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnouterreglater.Size = New System.Drawing.Size(109, 23)
        Me.btnouterreglater.TabIndex = 7
        Me.btnouterreglater.Text = "Register &Later"
        Me.ToolTip1.SetToolTip(Me.btnouterreglater, "If you have not registered email or mobile number," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "click on Register later " & _
                "button after filling email or mobile number above.")
        Me.btnouterreglater.UseVisualStyleBackColor = False
        Me.btnouterreglater.Visible = False
        '
        'btnreglater
        '
        Me.btnreglater.BackColor = System.Drawing.SystemColors.Control
        Me.btnreglater.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnreglater.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreglater.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnreglater.Location = New System.Drawing.Point(349, 195)
        Me.btnreglater.Name = "btnreglater"
        Me.btnreglater.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnreglater.Size = New System.Drawing.Size(98, 23)
        Me.btnreglater.TabIndex = 11
        Me.btnreglater.Text = "Register &Later"
        Me.ToolTip1.SetToolTip(Me.btnreglater, "If you want to register later then click this button.")
        Me.btnreglater.UseVisualStyleBackColor = False
        '
        'btnregister
        '
        Me.btnregister.BackColor = System.Drawing.SystemColors.Control
        Me.btnregister.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnregister.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnregister.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnregister.Location = New System.Drawing.Point(252, 195)
        Me.btnregister.Name = "btnregister"
        Me.btnregister.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnregister.Size = New System.Drawing.Size(91, 23)
        Me.btnregister.TabIndex = 10
        Me.btnregister.Text = "&Register"
        Me.ToolTip1.SetToolTip(Me.btnregister, "Select any  available LIC No in grid and click Register button to activate licenc" & _
                "e.")
        Me.btnregister.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.btnouterreglater)
        Me.Frame1.Controls.Add(Me.frmLoading)
        Me.Frame1.Controls.Add(Me.btnotprequest)
        Me.Frame1.Controls.Add(Me.txtMobileNo)
        Me.Frame1.Controls.Add(Me.LblMess)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.GroupBox1)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(1, 1)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(453, 386)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Registration In PMS"
        '
        'frmLoading
        '
        Me.frmLoading.BackColor = System.Drawing.Color.Yellow
        Me.frmLoading.Controls.Add(Me.lblProcessesing)
        Me.frmLoading.Controls.Add(Me.Label5)
        Me.frmLoading.Controls.Add(Me.Shape1)
        Me.frmLoading.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmLoading.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLoading.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLoading.Location = New System.Drawing.Point(152, 175)
        Me.frmLoading.Name = "frmLoading"
        Me.frmLoading.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLoading.Size = New System.Drawing.Size(154, 31)
        Me.frmLoading.TabIndex = 33
        Me.frmLoading.Visible = False
        '
        'lblProcessesing
        '
        Me.lblProcessesing.AutoSize = True
        Me.lblProcessesing.BackColor = System.Drawing.Color.Transparent
        Me.lblProcessesing.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProcessesing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessesing.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblProcessesing.Location = New System.Drawing.Point(3, 15)
        Me.lblProcessesing.Name = "lblProcessesing"
        Me.lblProcessesing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProcessesing.Size = New System.Drawing.Size(70, 14)
        Me.lblProcessesing.TabIndex = 16
        Me.lblProcessesing.Text = "Preparing..."
        Me.lblProcessesing.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(39, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Wait..."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Transparent
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(0, 0)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(154, 31)
        Me.Shape1.TabIndex = 17
        '
        'LblMess
        '
        Me.LblMess.AutoSize = True
        Me.LblMess.BackColor = System.Drawing.Color.Transparent
        Me.LblMess.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblMess.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMess.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblMess.Location = New System.Drawing.Point(237, 128)
        Me.LblMess.Name = "LblMess"
        Me.LblMess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblMess.Size = New System.Drawing.Size(0, 14)
        Me.LblMess.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(43, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(326, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Your Rrgistered Mobile Number Or Email  In PMS"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtotp)
        Me.GroupBox1.Controls.Add(Me.btnverify)
        Me.GroupBox1.Controls.Add(Me.txtfillotp)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 195)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(453, 196)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "OTP Verification"
        Me.GroupBox1.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(297, 105)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'txtotp
        '
        Me.txtotp.Location = New System.Drawing.Point(362, 19)
        Me.txtotp.Name = "txtotp"
        Me.txtotp.Size = New System.Drawing.Size(75, 22)
        Me.txtotp.TabIndex = 34
        Me.txtotp.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(68, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(78, 17)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Enter OTP"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(43, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 60)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "We will send an 4 digit OTP to your registered email or mobile using which you wil" & _
            "l be able to create a new registration by given licence no."
        '
        'cbInternetState
        '
        Me.cbInternetState.BackColor = System.Drawing.SystemColors.Control
        Me.cbInternetState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbInternetState.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInternetState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbInternetState.Location = New System.Drawing.Point(80, 464)
        Me.cbInternetState.Name = "cbInternetState"
        Me.cbInternetState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbInternetState.Size = New System.Drawing.Size(94, 19)
        Me.cbInternetState.TabIndex = 20
        Me.cbInternetState.TabStop = False
        Me.cbInternetState.Text = "Is Connected"
        Me.cbInternetState.UseVisualStyleBackColor = False
        Me.cbInternetState.Visible = False
        '
        'lblInternetStatus
        '
        Me.lblInternetStatus.AutoSize = True
        Me.lblInternetStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblInternetStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInternetStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInternetStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblInternetStatus.Location = New System.Drawing.Point(21, 469)
        Me.lblInternetStatus.Name = "lblInternetStatus"
        Me.lblInternetStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInternetStatus.Size = New System.Drawing.Size(19, 14)
        Me.lblInternetStatus.TabIndex = 21
        Me.lblInternetStatus.Text = ">>"
        '
        'sCircle
        '
        Me.sCircle.BackColor = System.Drawing.Color.Red
        Me.sCircle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sCircle.ForeColor = System.Drawing.Color.Black
        Me.sCircle.Location = New System.Drawing.Point(3, 469)
        Me.sCircle.Name = "sCircle"
        Me.sCircle.Size = New System.Drawing.Size(13, 13)
        Me.sCircle.TabIndex = 22
        Me.sCircle.Text = "sCircle"
        Me.sCircle.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(3, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(459, 415)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Frame1)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(451, 388)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Registration"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.btnreglater)
        Me.GroupBox3.Controls.Add(Me.DataGridView1)
        Me.GroupBox3.Controls.Add(Me.btnregister)
        Me.GroupBox3.Location = New System.Drawing.Point(461, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(453, 386)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "LIC Registration"
        Me.GroupBox3.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 175)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(436, 15)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Select any  available LIC No in grid and click Register button to activate licenc" & _
            "e."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.txttwitter)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.txtfacebook)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.txtwhatsapp)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.txtotheremail)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.txtothermno)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 220)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(447, 160)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Update Other Information"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(346, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "&Update"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txttwitter
        '
        Me.txttwitter.AcceptsReturn = True
        Me.txttwitter.BackColor = System.Drawing.SystemColors.Window
        Me.txttwitter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttwitter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txttwitter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttwitter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txttwitter.Location = New System.Drawing.Point(97, 132)
        Me.txttwitter.MaxLength = 100
        Me.txttwitter.Name = "txttwitter"
        Me.txttwitter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txttwitter.Size = New System.Drawing.Size(113, 22)
        Me.txttwitter.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 133)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(47, 17)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "twitter"
        '
        'txtfacebook
        '
        Me.txtfacebook.AcceptsReturn = True
        Me.txtfacebook.BackColor = System.Drawing.SystemColors.Window
        Me.txtfacebook.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtfacebook.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtfacebook.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtfacebook.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtfacebook.Location = New System.Drawing.Point(290, 109)
        Me.txtfacebook.MaxLength = 100
        Me.txtfacebook.Name = "txtfacebook"
        Me.txtfacebook.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtfacebook.Size = New System.Drawing.Size(154, 22)
        Me.txtfacebook.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(212, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(74, 17)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "FaceBook"
        '
        'txtwhatsapp
        '
        Me.txtwhatsapp.AcceptsReturn = True
        Me.txtwhatsapp.BackColor = System.Drawing.SystemColors.Window
        Me.txtwhatsapp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtwhatsapp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtwhatsapp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwhatsapp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtwhatsapp.Location = New System.Drawing.Point(290, 86)
        Me.txtwhatsapp.MaxLength = 13
        Me.txtwhatsapp.Name = "txtwhatsapp"
        Me.txtwhatsapp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtwhatsapp.Size = New System.Drawing.Size(154, 22)
        Me.txtwhatsapp.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(212, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(72, 17)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "whatsApp"
        '
        'txtotheremail
        '
        Me.txtotheremail.AcceptsReturn = True
        Me.txtotheremail.BackColor = System.Drawing.SystemColors.Window
        Me.txtotheremail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtotheremail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtotheremail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtotheremail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtotheremail.Location = New System.Drawing.Point(98, 109)
        Me.txtotheremail.MaxLength = 100
        Me.txtotheremail.Name = "txtotheremail"
        Me.txtotheremail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtotheremail.Size = New System.Drawing.Size(112, 22)
        Me.txtotheremail.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(5, 110)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(86, 17)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Other Email"
        '
        'txtothermno
        '
        Me.txtothermno.AcceptsReturn = True
        Me.txtothermno.BackColor = System.Drawing.SystemColors.Window
        Me.txtothermno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtothermno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtothermno.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtothermno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtothermno.Location = New System.Drawing.Point(98, 86)
        Me.txtothermno.MaxLength = 13
        Me.txtothermno.Name = "txtothermno"
        Me.txtothermno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtothermno.Size = New System.Drawing.Size(112, 22)
        Me.txtothermno.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(5, 87)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(90, 17)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Other Mobile"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(438, 52)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = resources.GetString("Label19.Text")
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.toselect, Me.licno, Me.mobileno, Me.emailid, Me.zcompanyname, Me.licensevalidupto, Me.multiuser, Me.cnode})
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(2, 18)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 20
        Me.DataGridView1.Size = New System.Drawing.Size(448, 147)
        Me.DataGridView1.TabIndex = 9
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(451, 388)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Registration Request"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtstate)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtplace)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtpuryear)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtproprietor)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtorgname)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtemailx)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtmno)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtname)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.btnsubmit)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(453, 386)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "My Information"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(59, 284)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(297, 60)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Sumbit after fulfil above required information to request PMS for new registratio" & _
            "n." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The PMS give response wi" & _
            "thin 24 hours."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(35, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(42, 17)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "State"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(35, 179)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(45, 17)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Place"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(35, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(104, 17)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Purchase Year"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(35, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(72, 17)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Proprietor"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(35, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(80, 17)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Org. Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(35, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(60, 17)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Email Id"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(35, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(71, 17)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Mobile No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(35, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(77, 17)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "User Nane"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(0, 0)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(469, 37)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = False
        '
        'toselect
        '
        Me.toselect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.toselect.HeaderText = "SELECT"
        Me.toselect.Name = "toselect"
        Me.toselect.ReadOnly = True
        Me.toselect.ToolTipText = "Select only one of all LIC No to proceed registration process."
        Me.toselect.Width = 64
        '
        'licno
        '
        Me.licno.DataPropertyName = "licno"
        Me.licno.HeaderText = "LIC NO"
        Me.licno.Name = "licno"
        Me.licno.ReadOnly = True
        Me.licno.Width = 75
        '
        'mobileno
        '
        Me.mobileno.DataPropertyName = "mobileno"
        Me.mobileno.HeaderText = "MOBILE NO"
        Me.mobileno.Name = "mobileno"
        Me.mobileno.ReadOnly = True
        Me.mobileno.Width = 105
        '
        'emailid
        '
        Me.emailid.DataPropertyName = "emailid"
        Me.emailid.HeaderText = "EMAIL ID"
        Me.emailid.Name = "emailid"
        Me.emailid.ReadOnly = True
        Me.emailid.Width = 88
        '
        'zcompanyname
        '
        Me.zcompanyname.DataPropertyName = "companyname"
        Me.zcompanyname.HeaderText = "ORG NAME"
        Me.zcompanyname.Name = "zcompanyname"
        Me.zcompanyname.ReadOnly = True
        Me.zcompanyname.Width = 104
        '
        'licensevalidupto
        '
        Me.licensevalidupto.DataPropertyName = "licensevalidupto"
        Me.licensevalidupto.HeaderText = "VDATE"
        Me.licensevalidupto.Name = "licensevalidupto"
        Me.licensevalidupto.ReadOnly = True
        Me.licensevalidupto.Width = 75
        '
        'multiuser
        '
        Me.multiuser.DataPropertyName = "multiuser"
        Me.multiuser.HeaderText = "MULTIUSER"
        Me.multiuser.Name = "multiuser"
        Me.multiuser.ReadOnly = True
        Me.multiuser.Width = 105
        '
        'cnode
        '
        Me.cnode.DataPropertyName = "cnode"
        Me.cnode.HeaderText = "NODE"
        Me.cnode.Name = "cnode"
        Me.cnode.ReadOnly = True
        Me.cnode.Width = 70
        '
        'JK_FrmRegistrationWithMnEid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(463, 485)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cmdReject)
        Me.Controls.Add(Me.cbInternetState)
        Me.Controls.Add(Me.lblInternetStatus)
        Me.Controls.Add(Me.sCircle)
        Me.Controls.Add(Me.Picture1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JK_FrmRegistrationWithMnEid"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "License Registration"
        Me.TopMost = True
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.frmLoading.ResumeLayout(False)
        Me.frmLoading.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnotprequest As System.Windows.Forms.Button
    Public WithEvents cbInternetState As System.Windows.Forms.CheckBox
    Public WithEvents lblInternetStatus As System.Windows.Forms.Label
    Public WithEvents sCircle As System.Windows.Forms.Label
    Public WithEvents cmdReject As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents btnverify As System.Windows.Forms.Button
    Public WithEvents txtfillotp As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents btnsubmit As System.Windows.Forms.Button
    Public WithEvents txtstate As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents txtplace As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents txtpuryear As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents txtproprietor As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents txtorgname As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents txtemailx As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtmno As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtname As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents frmLoading As System.Windows.Forms.Panel
    Public WithEvents lblProcessesing As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Shape1 As System.Windows.Forms.Label
    Friend WithEvents txtotp As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents txttwitter As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents txtfacebook As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents txtwhatsapp As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents txtotheremail As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents txtothermno As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents btnreglater As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Public WithEvents btnregister As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents btnouterreglater As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents toselect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents licno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mobileno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents emailid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents zcompanyname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents licensevalidupto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents multiuser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cnode As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region
End Class
