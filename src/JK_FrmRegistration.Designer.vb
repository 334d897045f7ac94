<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JK_FrmRegistration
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
	Public WithEvents lblProcessesing As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Shape1 As System.Windows.Forms.Label
	Public WithEvents frmLoading As System.Windows.Forms.Panel
	Public WithEvents cbInternetState As System.Windows.Forms.CheckBox
	Public WithEvents cmdVerify As System.Windows.Forms.Button
    Public WithEvents txtMobileNo As System.Windows.Forms.TextBox
    Public WithEvents txtEmail As System.Windows.Forms.TextBox
    Public WithEvents txtLicenseNo As System.Windows.Forms.TextBox
    Public WithEvents txtName As System.Windows.Forms.TextBox
	Public WithEvents Picture2 As System.Windows.Forms.PictureBox
	Public WithEvents cmdReject As System.Windows.Forms.Button
	Public WithEvents LblMess As System.Windows.Forms.Label
	Public WithEvents lblInternetStatus As System.Windows.Forms.Label
	Public WithEvents sCircle As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JK_FrmRegistration))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
Me.Frame1 = New System.Windows.Forms.GroupBox
Me.txtGstno = New System.Windows.Forms.TextBox
Me.Label8 = New System.Windows.Forms.Label
Me.frmLoading = New System.Windows.Forms.Panel
Me.lblProcessesing = New System.Windows.Forms.Label
Me.Label5 = New System.Windows.Forms.Label
Me.Shape1 = New System.Windows.Forms.Label
Me.cbInternetState = New System.Windows.Forms.CheckBox
Me.cmdVerify = New System.Windows.Forms.Button
Me.txtMobileNo = New System.Windows.Forms.TextBox
Me.txtEmail = New System.Windows.Forms.TextBox
Me.txtLicenseNo = New System.Windows.Forms.TextBox
Me.txtName = New System.Windows.Forms.TextBox
Me.Picture2 = New System.Windows.Forms.PictureBox
Me.cmdReject = New System.Windows.Forms.Button
Me.LblMess = New System.Windows.Forms.Label
Me.lblInternetStatus = New System.Windows.Forms.Label
Me.sCircle = New System.Windows.Forms.Label
Me.Label4 = New System.Windows.Forms.Label
Me.Label3 = New System.Windows.Forms.Label
Me.Label2 = New System.Windows.Forms.Label
Me.Label1 = New System.Windows.Forms.Label
Me.Picture1 = New System.Windows.Forms.PictureBox
Me.PictureBox1 = New System.Windows.Forms.PictureBox
Me.Label6 = New System.Windows.Forms.Label
Me.Label7 = New System.Windows.Forms.Label
Me.Frame1.SuspendLayout()
Me.frmLoading.SuspendLayout()
CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'Frame1
'
Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Frame1.Controls.Add(Me.txtGstno)
Me.Frame1.Controls.Add(Me.Label8)
Me.Frame1.Controls.Add(Me.frmLoading)
Me.Frame1.Controls.Add(Me.cbInternetState)
Me.Frame1.Controls.Add(Me.cmdVerify)
Me.Frame1.Controls.Add(Me.txtMobileNo)
Me.Frame1.Controls.Add(Me.txtEmail)
Me.Frame1.Controls.Add(Me.txtLicenseNo)
Me.Frame1.Controls.Add(Me.txtName)
Me.Frame1.Controls.Add(Me.Picture2)
Me.Frame1.Controls.Add(Me.cmdReject)
Me.Frame1.Controls.Add(Me.LblMess)
Me.Frame1.Controls.Add(Me.lblInternetStatus)
Me.Frame1.Controls.Add(Me.sCircle)
Me.Frame1.Controls.Add(Me.Label4)
Me.Frame1.Controls.Add(Me.Label3)
Me.Frame1.Controls.Add(Me.Label2)
Me.Frame1.Controls.Add(Me.Label1)
Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Frame1.Location = New System.Drawing.Point(3, 92)
Me.Frame1.Name = "Frame1"
Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame1.Size = New System.Drawing.Size(463, 193)
Me.Frame1.TabIndex = 0
Me.Frame1.TabStop = False
'
'txtGstno
'
Me.txtGstno.AcceptsReturn = True
Me.txtGstno.BackColor = System.Drawing.SystemColors.Window
Me.txtGstno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtGstno.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtGstno.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtGstno.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtGstno.Location = New System.Drawing.Point(237, 133)
Me.txtGstno.MaxLength = 20
Me.txtGstno.Name = "txtGstno"
Me.txtGstno.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtGstno.Size = New System.Drawing.Size(220, 22)
Me.txtGstno.TabIndex = 4
'
'Label8
'
Me.Label8.AutoSize = True
Me.Label8.BackColor = System.Drawing.Color.Transparent
Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label8.Location = New System.Drawing.Point(138, 133)
Me.Label8.Name = "Label8"
Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label8.Size = New System.Drawing.Size(51, 17)
Me.Label8.TabIndex = 20
Me.Label8.Text = "GSTIN"
'
'frmLoading
'
Me.frmLoading.BackColor = System.Drawing.Color.Yellow
Me.frmLoading.Controls.Add(Me.lblProcessesing)
Me.frmLoading.Controls.Add(Me.Label5)
Me.frmLoading.Controls.Add(Me.Shape1)
Me.frmLoading.Cursor = System.Windows.Forms.Cursors.Default
Me.frmLoading.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.frmLoading.ForeColor = System.Drawing.SystemColors.ControlText
Me.frmLoading.Location = New System.Drawing.Point(141, 69)
Me.frmLoading.Name = "frmLoading"
Me.frmLoading.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.frmLoading.Size = New System.Drawing.Size(154, 31)
Me.frmLoading.TabIndex = 14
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
'cbInternetState
'
Me.cbInternetState.BackColor = System.Drawing.SystemColors.Control
Me.cbInternetState.Cursor = System.Windows.Forms.Cursors.Default
Me.cbInternetState.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cbInternetState.ForeColor = System.Drawing.SystemColors.ControlText
Me.cbInternetState.Location = New System.Drawing.Point(6, 147)
Me.cbInternetState.Name = "cbInternetState"
Me.cbInternetState.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cbInternetState.Size = New System.Drawing.Size(94, 19)
Me.cbInternetState.TabIndex = 14
Me.cbInternetState.Text = "Is Connected"
Me.cbInternetState.UseVisualStyleBackColor = False
Me.cbInternetState.Visible = False
'
'cmdVerify
'
Me.cmdVerify.BackColor = System.Drawing.SystemColors.Control
Me.cmdVerify.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdVerify.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdVerify.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdVerify.Location = New System.Drawing.Point(237, 163)
Me.cmdVerify.Name = "cmdVerify"
Me.cmdVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdVerify.Size = New System.Drawing.Size(91, 25)
Me.cmdVerify.TabIndex = 5
Me.cmdVerify.Text = "&Submit"
Me.cmdVerify.UseVisualStyleBackColor = False
'
'txtMobileNo
'
Me.txtMobileNo.AcceptsReturn = True
Me.txtMobileNo.BackColor = System.Drawing.SystemColors.Window
Me.txtMobileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtMobileNo.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtMobileNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtMobileNo.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtMobileNo.Location = New System.Drawing.Point(237, 105)
Me.txtMobileNo.MaxLength = 13
Me.txtMobileNo.Name = "txtMobileNo"
Me.txtMobileNo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtMobileNo.Size = New System.Drawing.Size(220, 22)
Me.txtMobileNo.TabIndex = 3
'
'txtEmail
'
Me.txtEmail.AcceptsReturn = True
Me.txtEmail.BackColor = System.Drawing.SystemColors.Window
Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtEmail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtEmail.Location = New System.Drawing.Point(237, 78)
Me.txtEmail.MaxLength = 100
Me.txtEmail.Name = "txtEmail"
Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtEmail.Size = New System.Drawing.Size(220, 22)
Me.txtEmail.TabIndex = 2
'
'txtLicenseNo
'
Me.txtLicenseNo.AcceptsReturn = True
Me.txtLicenseNo.BackColor = System.Drawing.SystemColors.Window
Me.txtLicenseNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtLicenseNo.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtLicenseNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtLicenseNo.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtLicenseNo.Location = New System.Drawing.Point(237, 51)
Me.txtLicenseNo.MaxLength = 15
Me.txtLicenseNo.Name = "txtLicenseNo"
Me.txtLicenseNo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtLicenseNo.Size = New System.Drawing.Size(220, 22)
Me.txtLicenseNo.TabIndex = 1
'
'txtName
'
Me.txtName.AcceptsReturn = True
Me.txtName.BackColor = System.Drawing.SystemColors.Window
Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtName.Location = New System.Drawing.Point(237, 24)
Me.txtName.MaxLength = 50
Me.txtName.Name = "txtName"
Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtName.Size = New System.Drawing.Size(220, 22)
Me.txtName.TabIndex = 0
'
'Picture2
'
Me.Picture2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
Me.Picture2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Picture2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
Me.Picture2.Location = New System.Drawing.Point(6, 15)
Me.Picture2.Name = "Picture2"
Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Picture2.Size = New System.Drawing.Size(124, 130)
Me.Picture2.TabIndex = 2
Me.Picture2.TabStop = False
'
'cmdReject
'
Me.cmdReject.BackColor = System.Drawing.SystemColors.Control
Me.cmdReject.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdReject.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdReject.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdReject.Location = New System.Drawing.Point(368, 163)
Me.cmdReject.Name = "cmdReject"
Me.cmdReject.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdReject.Size = New System.Drawing.Size(91, 25)
Me.cmdReject.TabIndex = 6
Me.cmdReject.Text = "&Reject"
Me.cmdReject.UseVisualStyleBackColor = False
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
'lblInternetStatus
'
Me.lblInternetStatus.AutoSize = True
Me.lblInternetStatus.BackColor = System.Drawing.Color.Transparent
Me.lblInternetStatus.Cursor = System.Windows.Forms.Cursors.Default
Me.lblInternetStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblInternetStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
Me.lblInternetStatus.Location = New System.Drawing.Point(24, 174)
Me.lblInternetStatus.Name = "lblInternetStatus"
Me.lblInternetStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblInternetStatus.Size = New System.Drawing.Size(22, 14)
Me.lblInternetStatus.TabIndex = 17
Me.lblInternetStatus.Text = "     "
'
'sCircle
'
Me.sCircle.BackColor = System.Drawing.Color.Red
Me.sCircle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.sCircle.ForeColor = System.Drawing.Color.Black
Me.sCircle.Location = New System.Drawing.Point(6, 174)
Me.sCircle.Name = "sCircle"
Me.sCircle.Size = New System.Drawing.Size(13, 13)
Me.sCircle.TabIndex = 19
Me.sCircle.Text = "sCircle"
Me.sCircle.Visible = False
'
'Label4
'
Me.Label4.AutoSize = True
Me.Label4.BackColor = System.Drawing.Color.Transparent
Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label4.Location = New System.Drawing.Point(138, 105)
Me.Label4.Name = "Label4"
Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label4.Size = New System.Drawing.Size(71, 17)
Me.Label4.TabIndex = 6
Me.Label4.Text = "Mobile No"
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.BackColor = System.Drawing.Color.Transparent
Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label3.Location = New System.Drawing.Point(138, 78)
Me.Label3.Name = "Label3"
Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label3.Size = New System.Drawing.Size(102, 17)
Me.Label3.TabIndex = 5
Me.Label3.Text = "Email Address"
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.BackColor = System.Drawing.Color.Transparent
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Location = New System.Drawing.Point(138, 51)
Me.Label2.Name = "Label2"
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.Size = New System.Drawing.Size(81, 17)
Me.Label2.TabIndex = 4
Me.Label2.Text = "License No"
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.BackColor = System.Drawing.Color.Transparent
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Location = New System.Drawing.Point(138, 24)
Me.Label1.Name = "Label1"
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.Size = New System.Drawing.Size(81, 17)
Me.Label1.TabIndex = 3
Me.Label1.Text = "Firm Name"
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
Me.Picture1.Size = New System.Drawing.Size(469, 70)
Me.Picture1.TabIndex = 0
Me.Picture1.TabStop = False
'
'PictureBox1
'
Me.PictureBox1.BackgroundImage = My.Resources.Resources.Labbg
Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.PictureBox1.Location = New System.Drawing.Point(-1, 68)
Me.PictureBox1.Name = "PictureBox1"
Me.PictureBox1.Size = New System.Drawing.Size(473, 23)
Me.PictureBox1.TabIndex = 20
Me.PictureBox1.TabStop = False
'
'Label6
'
Me.Label6.AutoSize = True
Me.Label6.BackColor = System.Drawing.Color.Transparent
Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
Me.Label6.Image = My.Resources.Resources.Labbg
Me.Label6.Location = New System.Drawing.Point(12, 73)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(102, 16)
Me.Label6.TabIndex = 21
Me.Label6.Text = "License No.  :  "
Me.Label6.Visible = False
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.BackColor = System.Drawing.Color.Transparent
Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
Me.Label7.Image = My.Resources.Resources.Labbg
Me.Label7.Location = New System.Drawing.Point(283, 73)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(84, 16)
Me.Label7.TabIndex = 22
Me.Label7.Text = "Till Valid  :  "
Me.Label7.Visible = False
'
'JK_FrmRegistration
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
Me.ClientSize = New System.Drawing.Size(469, 288)
Me.ControlBox = False
Me.Controls.Add(Me.Label7)
Me.Controls.Add(Me.Label6)
Me.Controls.Add(Me.PictureBox1)
Me.Controls.Add(Me.Frame1)
Me.Controls.Add(Me.Picture1)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
Me.KeyPreview = True
Me.Location = New System.Drawing.Point(3, 29)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "JK_FrmRegistration"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.ShowInTaskbar = False
Me.Text = "License Verification"
Me.TopMost = True
Me.Frame1.ResumeLayout(False)
Me.Frame1.PerformLayout()
Me.frmLoading.ResumeLayout(False)
Me.frmLoading.PerformLayout()
CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents txtGstno As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
#End Region
End Class
