<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistaration_Pezeshkyar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistaration_Pezeshkyar))
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.btnNext = New Glass.GlassButton()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlCheckAvailablty = New System.Windows.Forms.Panel()
        Me.btnTrialUse = New Glass.GlassButton()
        Me.imgAvailabltyStatus = New System.Windows.Forms.PictureBox()
        Me.lblAvailabltyStatus = New System.Windows.Forms.Label()
        Me.pnlSerials = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtSerail1 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSerial2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCheckAvailablty = New System.Windows.Forms.Label()
        Me.pnlWelcome = New System.Windows.Forms.Panel()
        Me.lnkCheckInternet = New System.Windows.Forms.LinkLabel()
        Me.imgWelcomeStatus = New System.Windows.Forms.PictureBox()
        Me.lblWelcomeStatus = New System.Windows.Forms.Label()
        Me.lblWelcome = New System.Windows.Forms.Label()
        Me.pnlGetPassword = New System.Windows.Forms.Panel()
        Me.imgPasswordStatus = New System.Windows.Forms.PictureBox()
        Me.lblPasswordStatus = New System.Windows.Forms.Label()
        Me.pnlPassword = New System.Windows.Forms.Panel()
        Me.txtPasswordMobile = New System.Windows.Forms.MaskedTextBox()
        Me.txtPasswordEmail = New System.Windows.Forms.TextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblMobile = New System.Windows.Forms.Label()
        Me.txtUsername = New System.Windows.Forms.TextBox()
        Me.lblUsername = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblPasswordDetails = New System.Windows.Forms.Label()
        Me.pnlVerify = New System.Windows.Forms.Panel()
        Me.lnkSMSactivation = New System.Windows.Forms.LinkLabel()
        Me.imgVerifyStatus = New System.Windows.Forms.PictureBox()
        Me.lblVerifyStatus = New System.Windows.Forms.Label()
        Me.pnlVerifyCode = New System.Windows.Forms.Panel()
        Me.txtSystemName = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lnkResend = New System.Windows.Forms.LinkLabel()
        Me.txtVerifyCode = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlSetProfile = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lnkImg3 = New System.Windows.Forms.LinkLabel()
        Me.img3 = New System.Windows.Forms.PictureBox()
        Me.lnkImg2 = New System.Windows.Forms.LinkLabel()
        Me.img2 = New System.Windows.Forms.PictureBox()
        Me.lnkImg1 = New System.Windows.Forms.LinkLabel()
        Me.img1 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlInformation = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtDetils3 = New System.Windows.Forms.TextBox()
        Me.txtDetils2 = New System.Windows.Forms.TextBox()
        Me.txtDetils1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPostalCode = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtLName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.MaskedTextBox()
        Me.txtMobile = New System.Windows.Forms.MaskedTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtnatCode = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtFName = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.imgGetPropertyStatus = New System.Windows.Forms.PictureBox()
        Me.lblGetPropertyStatus = New System.Windows.Forms.Label()
        Me.pnlChangeSystem = New System.Windows.Forms.Panel()
        Me.lnkSMSactive = New System.Windows.Forms.LinkLabel()
        Me.btnChangeSystem = New Glass.GlassButton()
        Me.imgChangeSystem = New System.Windows.Forms.PictureBox()
        Me.lblChangeSystemStatus = New System.Windows.Forms.Label()
        Me.pnlChangeSystemVerifyCode = New System.Windows.Forms.Panel()
        Me.cmbSystemName = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lnkChangeSystemVerifyCodeResend = New System.Windows.Forms.LinkLabel()
        Me.txtChangeSystemVerify = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblChangeSystem = New System.Windows.Forms.Label()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.lblPasswordTitle = New System.Windows.Forms.Label()
        Me.lblVerifyTitle = New System.Windows.Forms.Label()
        Me.lblGetProfileTitle = New System.Windows.Forms.Label()
        Me.lblCheckAvailabltyTitle = New System.Windows.Forms.Label()
        Me.lblWelcomeTitle = New System.Windows.Forms.Label()
        Me.ColorBar1 = New System.Windows.Forms.Panel()
        Me.pnlBottom.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCheckAvailablty.SuspendLayout()
        CType(Me.imgAvailabltyStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSerials.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWelcome.SuspendLayout()
        CType(Me.imgWelcomeStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGetPassword.SuspendLayout()
        CType(Me.imgPasswordStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPassword.SuspendLayout()
        Me.pnlVerify.SuspendLayout()
        CType(Me.imgVerifyStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVerifyCode.SuspendLayout()
        Me.pnlSetProfile.SuspendLayout()
        CType(Me.img3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.img1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInformation.SuspendLayout()
        CType(Me.imgGetPropertyStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChangeSystem.SuspendLayout()
        CType(Me.imgChangeSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChangeSystemVerifyCode.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.OliveDrab
        Me.pnlBottom.Controls.Add(Me.lblVersion)
        Me.pnlBottom.Controls.Add(Me.btnNext)
        Me.pnlBottom.Controls.Add(Me.lblTitle)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 398)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(622, 35)
        Me.pnlBottom.TabIndex = 0
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(393, 0)
        Me.lblVersion.MinimumSize = New System.Drawing.Size(0, 35)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(150, 35)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "(نسخه آزمایشی ورژن 1.0.0.1)"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.OliveDrab
        Me.btnNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNext.InnerBorderColor = System.Drawing.Color.DarkOliveGreen
        Me.btnNext.Location = New System.Drawing.Point(0, 0)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.OuterBorderColor = System.Drawing.Color.Transparent
        Me.btnNext.ShineColor = System.Drawing.Color.DarkOliveGreen
        Me.btnNext.Size = New System.Drawing.Size(109, 35)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "ادامه"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(543, 0)
        Me.lblTitle.MinimumSize = New System.Drawing.Size(0, 35)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(79, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "فروشگاه نمونه"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlCheckAvailablty)
        Me.pnlMain.Controls.Add(Me.pnlWelcome)
        Me.pnlMain.Controls.Add(Me.pnlGetPassword)
        Me.pnlMain.Controls.Add(Me.pnlVerify)
        Me.pnlMain.Controls.Add(Me.pnlSetProfile)
        Me.pnlMain.Controls.Add(Me.pnlChangeSystem)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 37)
        Me.pnlMain.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(622, 361)
        Me.pnlMain.TabIndex = 1
        '
        'pnlCheckAvailablty
        '
        Me.pnlCheckAvailablty.Controls.Add(Me.btnTrialUse)
        Me.pnlCheckAvailablty.Controls.Add(Me.imgAvailabltyStatus)
        Me.pnlCheckAvailablty.Controls.Add(Me.lblAvailabltyStatus)
        Me.pnlCheckAvailablty.Controls.Add(Me.pnlSerials)
        Me.pnlCheckAvailablty.Controls.Add(Me.lblCheckAvailablty)
        Me.pnlCheckAvailablty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCheckAvailablty.Location = New System.Drawing.Point(0, 0)
        Me.pnlCheckAvailablty.Name = "pnlCheckAvailablty"
        Me.pnlCheckAvailablty.Size = New System.Drawing.Size(622, 361)
        Me.pnlCheckAvailablty.TabIndex = 1
        Me.pnlCheckAvailablty.Visible = False
        '
        'btnTrialUse
        '
        Me.btnTrialUse.BackColor = System.Drawing.Color.White
        Me.btnTrialUse.ForeColor = System.Drawing.Color.Black
        Me.btnTrialUse.Image = My.Resources.Resources.Trial60_60
        Me.btnTrialUse.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTrialUse.InnerBorderColor = System.Drawing.Color.DarkOliveGreen
        Me.btnTrialUse.Location = New System.Drawing.Point(555, 185)
        Me.btnTrialUse.Name = "btnTrialUse"
        Me.btnTrialUse.OuterBorderColor = System.Drawing.Color.Transparent
        Me.btnTrialUse.Padding = New System.Windows.Forms.Padding(0, 3, 0, 6)
        Me.btnTrialUse.Size = New System.Drawing.Size(119, 103)
        Me.btnTrialUse.TabIndex = 4
        Me.btnTrialUse.TabStop = False
        Me.btnTrialUse.Text = "استفاده آزمایشی"
        Me.btnTrialUse.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTrialUse.Visible = False
        '
        'imgAvailabltyStatus
        '
        Me.imgAvailabltyStatus.Image = My.Resources.Resources.loading
        Me.imgAvailabltyStatus.Location = New System.Drawing.Point(354, 290)
        Me.imgAvailabltyStatus.Name = "imgAvailabltyStatus"
        Me.imgAvailabltyStatus.Size = New System.Drawing.Size(48, 48)
        Me.imgAvailabltyStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgAvailabltyStatus.TabIndex = 8
        Me.imgAvailabltyStatus.TabStop = False
        Me.imgAvailabltyStatus.Visible = False
        '
        'lblAvailabltyStatus
        '
        Me.lblAvailabltyStatus.Location = New System.Drawing.Point(19, 290)
        Me.lblAvailabltyStatus.Name = "lblAvailabltyStatus"
        Me.lblAvailabltyStatus.Size = New System.Drawing.Size(329, 48)
        Me.lblAvailabltyStatus.TabIndex = 7
        Me.lblAvailabltyStatus.Text = "در حال بررسی..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "لطفاً صبور باشید..."
        Me.lblAvailabltyStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAvailabltyStatus.Visible = False
        '
        'pnlSerials
        '
        Me.pnlSerials.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSerials.Controls.Add(Me.PictureBox1)
        Me.pnlSerials.Controls.Add(Me.txtSerail1)
        Me.pnlSerials.Controls.Add(Me.txtSerial2)
        Me.pnlSerials.Controls.Add(Me.Label2)
        Me.pnlSerials.Controls.Add(Me.Label3)
        Me.pnlSerials.Location = New System.Drawing.Point(119, 185)
        Me.pnlSerials.Name = "pnlSerials"
        Me.pnlSerials.Size = New System.Drawing.Size(384, 103)
        Me.pnlSerials.TabIndex = 6
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Image = My.Resources.Resources.keys6060
        Me.PictureBox1.Location = New System.Drawing.Point(325, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 101)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'txtSerail1
        '
        Me.txtSerail1.Location = New System.Drawing.Point(21, 23)
        Me.txtSerail1.Mask = "####-####-####-####"
        Me.txtSerail1.Name = "txtSerail1"
        Me.txtSerail1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerail1.Size = New System.Drawing.Size(157, 24)
        Me.txtSerail1.TabIndex = 0
        Me.txtSerail1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSerial2
        '
        Me.txtSerial2.Enabled = False
        Me.txtSerial2.Location = New System.Drawing.Point(21, 57)
        Me.txtSerial2.MaxLength = 8
        Me.txtSerial2.Name = "txtSerial2"
        Me.txtSerial2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerial2.Size = New System.Drawing.Size(157, 24)
        Me.txtSerial2.TabIndex = 1
        Me.txtSerial2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(204, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "سریال 16 رقمی :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(234, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "کد 8 رقمی :"
        '
        'lblCheckAvailablty
        '
        Me.lblCheckAvailablty.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCheckAvailablty.Location = New System.Drawing.Point(0, 0)
        Me.lblCheckAvailablty.Name = "lblCheckAvailablty"
        Me.lblCheckAvailablty.Size = New System.Drawing.Size(622, 148)
        Me.lblCheckAvailablty.TabIndex = 1
        Me.lblCheckAvailablty.Text = resources.GetString("lblCheckAvailablty.Text")
        Me.lblCheckAvailablty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlWelcome
        '
        Me.pnlWelcome.Controls.Add(Me.lnkCheckInternet)
        Me.pnlWelcome.Controls.Add(Me.imgWelcomeStatus)
        Me.pnlWelcome.Controls.Add(Me.lblWelcomeStatus)
        Me.pnlWelcome.Controls.Add(Me.lblWelcome)
        Me.pnlWelcome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlWelcome.Location = New System.Drawing.Point(0, 0)
        Me.pnlWelcome.Name = "pnlWelcome"
        Me.pnlWelcome.Size = New System.Drawing.Size(622, 361)
        Me.pnlWelcome.TabIndex = 0
        Me.pnlWelcome.Visible = False
        '
        'lnkCheckInternet
        '
        Me.lnkCheckInternet.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.lnkCheckInternet.AutoSize = True
        Me.lnkCheckInternet.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lnkCheckInternet.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkCheckInternet.LinkColor = System.Drawing.Color.OliveDrab
        Me.lnkCheckInternet.Location = New System.Drawing.Point(262, 311)
        Me.lnkCheckInternet.Name = "lnkCheckInternet"
        Me.lnkCheckInternet.Size = New System.Drawing.Size(99, 17)
        Me.lnkCheckInternet.TabIndex = 3
        Me.lnkCheckInternet.TabStop = True
        Me.lnkCheckInternet.Text = "بررسی اتصال"
        Me.lnkCheckInternet.Visible = False
        '
        'imgWelcomeStatus
        '
        Me.imgWelcomeStatus.Image = My.Resources.Resources.loading
        Me.imgWelcomeStatus.Location = New System.Drawing.Point(287, 257)
        Me.imgWelcomeStatus.Name = "imgWelcomeStatus"
        Me.imgWelcomeStatus.Size = New System.Drawing.Size(48, 48)
        Me.imgWelcomeStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgWelcomeStatus.TabIndex = 2
        Me.imgWelcomeStatus.TabStop = False
        '
        'lblWelcomeStatus
        '
        Me.lblWelcomeStatus.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblWelcomeStatus.Location = New System.Drawing.Point(12, 231)
        Me.lblWelcomeStatus.Name = "lblWelcomeStatus"
        Me.lblWelcomeStatus.Size = New System.Drawing.Size(598, 27)
        Me.lblWelcomeStatus.TabIndex = 1
        Me.lblWelcomeStatus.Text = "درحال بررسی اتصال به اینترنت..."
        Me.lblWelcomeStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWelcome
        '
        Me.lblWelcome.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblWelcome.Location = New System.Drawing.Point(0, 0)
        Me.lblWelcome.Name = "lblWelcome"
        Me.lblWelcome.Size = New System.Drawing.Size(622, 229)
        Me.lblWelcome.TabIndex = 0
        Me.lblWelcome.Text = resources.GetString("lblWelcome.Text")
        Me.lblWelcome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlGetPassword
        '
        Me.pnlGetPassword.Controls.Add(Me.imgPasswordStatus)
        Me.pnlGetPassword.Controls.Add(Me.lblPasswordStatus)
        Me.pnlGetPassword.Controls.Add(Me.pnlPassword)
        Me.pnlGetPassword.Controls.Add(Me.lblPasswordDetails)
        Me.pnlGetPassword.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGetPassword.Location = New System.Drawing.Point(0, 0)
        Me.pnlGetPassword.Name = "pnlGetPassword"
        Me.pnlGetPassword.Size = New System.Drawing.Size(622, 361)
        Me.pnlGetPassword.TabIndex = 5
        Me.pnlGetPassword.Visible = False
        '
        'imgPasswordStatus
        '
        Me.imgPasswordStatus.Image = My.Resources.Resources.loading
        Me.imgPasswordStatus.Location = New System.Drawing.Point(369, 298)
        Me.imgPasswordStatus.Name = "imgPasswordStatus"
        Me.imgPasswordStatus.Size = New System.Drawing.Size(48, 48)
        Me.imgPasswordStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgPasswordStatus.TabIndex = 76
        Me.imgPasswordStatus.TabStop = False
        Me.imgPasswordStatus.Visible = False
        '
        'lblPasswordStatus
        '
        Me.lblPasswordStatus.Location = New System.Drawing.Point(171, 298)
        Me.lblPasswordStatus.Name = "lblPasswordStatus"
        Me.lblPasswordStatus.Size = New System.Drawing.Size(192, 48)
        Me.lblPasswordStatus.TabIndex = 75
        Me.lblPasswordStatus.Text = "در حال بررسی..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "لطفاً صبور باشید..."
        Me.lblPasswordStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPasswordStatus.Visible = False
        '
        'pnlPassword
        '
        Me.pnlPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPassword.Controls.Add(Me.txtPasswordMobile)
        Me.pnlPassword.Controls.Add(Me.txtPasswordEmail)
        Me.pnlPassword.Controls.Add(Me.lblEmail)
        Me.pnlPassword.Controls.Add(Me.lblMobile)
        Me.pnlPassword.Controls.Add(Me.txtUsername)
        Me.pnlPassword.Controls.Add(Me.lblUsername)
        Me.pnlPassword.Controls.Add(Me.txtPassword)
        Me.pnlPassword.Controls.Add(Me.lblPassword)
        Me.pnlPassword.Location = New System.Drawing.Point(161, 126)
        Me.pnlPassword.Name = "pnlPassword"
        Me.pnlPassword.Size = New System.Drawing.Size(317, 168)
        Me.pnlPassword.TabIndex = 74
        '
        'txtPasswordMobile
        '
        Me.txtPasswordMobile.Location = New System.Drawing.Point(18, 87)
        Me.txtPasswordMobile.Mask = "####-###-####"
        Me.txtPasswordMobile.Name = "txtPasswordMobile"
        Me.txtPasswordMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPasswordMobile.Size = New System.Drawing.Size(160, 24)
        Me.txtPasswordMobile.TabIndex = 2
        Me.txtPasswordMobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPasswordEmail
        '
        Me.txtPasswordEmail.Location = New System.Drawing.Point(18, 121)
        Me.txtPasswordEmail.MaxLength = 50
        Me.txtPasswordEmail.Name = "txtPasswordEmail"
        Me.txtPasswordEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPasswordEmail.Size = New System.Drawing.Size(160, 24)
        Me.txtPasswordEmail.TabIndex = 3
        Me.txtPasswordEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblEmail
        '
        Me.lblEmail.Image = My.Resources.Resources.email26
        Me.lblEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEmail.Location = New System.Drawing.Point(215, 116)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(85, 32)
        Me.lblEmail.TabIndex = 6
        Me.lblEmail.Text = "Email :"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMobile
        '
        Me.lblMobile.Image = My.Resources.Resources.cellphone26
        Me.lblMobile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMobile.Location = New System.Drawing.Point(185, 82)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(115, 32)
        Me.lblMobile.TabIndex = 4
        Me.lblMobile.Text = "تلفن همراه :"
        Me.lblMobile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(18, 19)
        Me.txtUsername.MaxLength = 20
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtUsername.Size = New System.Drawing.Size(160, 24)
        Me.txtUsername.TabIndex = 0
        Me.txtUsername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblUsername
        '
        Me.lblUsername.Image = My.Resources.Resources.name26
        Me.lblUsername.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUsername.Location = New System.Drawing.Point(192, 14)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(108, 32)
        Me.lblUsername.TabIndex = 2
        Me.lblUsername.Text = "نام کاربری :"
        Me.lblUsername.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(18, 53)
        Me.txtPassword.MaxLength = 15
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPassword.Size = New System.Drawing.Size(160, 24)
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPassword
        '
        Me.lblPassword.Image = My.Resources.Resources.key261
        Me.lblPassword.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPassword.Location = New System.Drawing.Point(192, 48)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(108, 32)
        Me.lblPassword.TabIndex = 0
        Me.lblPassword.Text = "کلمه عبور :"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPasswordDetails
        '
        Me.lblPasswordDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPasswordDetails.Location = New System.Drawing.Point(0, 0)
        Me.lblPasswordDetails.Name = "lblPasswordDetails"
        Me.lblPasswordDetails.Size = New System.Drawing.Size(622, 108)
        Me.lblPasswordDetails.TabIndex = 73
        Me.lblPasswordDetails.Text = resources.GetString("lblPasswordDetails.Text")
        Me.lblPasswordDetails.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlVerify
        '
        Me.pnlVerify.Controls.Add(Me.lnkSMSactivation)
        Me.pnlVerify.Controls.Add(Me.imgVerifyStatus)
        Me.pnlVerify.Controls.Add(Me.lblVerifyStatus)
        Me.pnlVerify.Controls.Add(Me.pnlVerifyCode)
        Me.pnlVerify.Controls.Add(Me.Label6)
        Me.pnlVerify.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlVerify.Location = New System.Drawing.Point(0, 0)
        Me.pnlVerify.Name = "pnlVerify"
        Me.pnlVerify.Size = New System.Drawing.Size(622, 361)
        Me.pnlVerify.TabIndex = 2
        Me.pnlVerify.Visible = False
        '
        'lnkSMSactivation
        '
        Me.lnkSMSactivation.AutoSize = True
        Me.lnkSMSactivation.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSMSactivation.LinkColor = System.Drawing.Color.OliveDrab
        Me.lnkSMSactivation.Location = New System.Drawing.Point(132, 110)
        Me.lnkSMSactivation.Name = "lnkSMSactivation"
        Me.lnkSMSactivation.Size = New System.Drawing.Size(322, 17)
        Me.lnkSMSactivation.TabIndex = 9
        Me.lnkSMSactivation.TabStop = True
        Me.lnkSMSactivation.Text = "راهنمای فعال یا غیر فعال سازی دریافت پیامک تبلیغاتی"
        '
        'imgVerifyStatus
        '
        Me.imgVerifyStatus.Image = My.Resources.Resources.loading
        Me.imgVerifyStatus.Location = New System.Drawing.Point(352, 283)
        Me.imgVerifyStatus.Name = "imgVerifyStatus"
        Me.imgVerifyStatus.Size = New System.Drawing.Size(48, 48)
        Me.imgVerifyStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgVerifyStatus.TabIndex = 8
        Me.imgVerifyStatus.TabStop = False
        Me.imgVerifyStatus.Visible = False
        '
        'lblVerifyStatus
        '
        Me.lblVerifyStatus.Location = New System.Drawing.Point(154, 283)
        Me.lblVerifyStatus.Name = "lblVerifyStatus"
        Me.lblVerifyStatus.Size = New System.Drawing.Size(192, 48)
        Me.lblVerifyStatus.TabIndex = 7
        Me.lblVerifyStatus.Text = "در حال بررسی..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "لطفاً صبور باشید..."
        Me.lblVerifyStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVerifyStatus.Visible = False
        '
        'pnlVerifyCode
        '
        Me.pnlVerifyCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVerifyCode.Controls.Add(Me.txtSystemName)
        Me.pnlVerifyCode.Controls.Add(Me.Label14)
        Me.pnlVerifyCode.Controls.Add(Me.lnkResend)
        Me.pnlVerifyCode.Controls.Add(Me.txtVerifyCode)
        Me.pnlVerifyCode.Controls.Add(Me.Label5)
        Me.pnlVerifyCode.Location = New System.Drawing.Point(130, 156)
        Me.pnlVerifyCode.Name = "pnlVerifyCode"
        Me.pnlVerifyCode.Size = New System.Drawing.Size(362, 123)
        Me.pnlVerifyCode.TabIndex = 6
        '
        'txtSystemName
        '
        Me.txtSystemName.Enabled = False
        Me.txtSystemName.Location = New System.Drawing.Point(18, 16)
        Me.txtSystemName.Name = "txtSystemName"
        Me.txtSystemName.ReadOnly = True
        Me.txtSystemName.Size = New System.Drawing.Size(157, 24)
        Me.txtSystemName.TabIndex = 7
        Me.txtSystemName.Text = "سیستم شماره 1"
        Me.txtSystemName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(256, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 17)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "نام سیستم :"
        '
        'lnkResend
        '
        Me.lnkResend.ActiveLinkColor = System.Drawing.Color.DimGray
        Me.lnkResend.AutoSize = True
        Me.lnkResend.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkResend.LinkColor = System.Drawing.Color.OliveDrab
        Me.lnkResend.Location = New System.Drawing.Point(95, 86)
        Me.lnkResend.Name = "lnkResend"
        Me.lnkResend.Size = New System.Drawing.Size(167, 17)
        Me.lnkResend.TabIndex = 4
        Me.lnkResend.TabStop = True
        Me.lnkResend.Text = "ارسال مجدد کد فعال سازی"
        '
        'txtVerifyCode
        '
        Me.txtVerifyCode.Enabled = False
        Me.txtVerifyCode.Location = New System.Drawing.Point(18, 48)
        Me.txtVerifyCode.MaxLength = 7
        Me.txtVerifyCode.Name = "txtVerifyCode"
        Me.txtVerifyCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVerifyCode.Size = New System.Drawing.Size(157, 24)
        Me.txtVerifyCode.TabIndex = 0
        Me.txtVerifyCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(191, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 17)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "کد 7 رقمی فعال سازی :"
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(622, 135)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSetProfile
        '
        Me.pnlSetProfile.Controls.Add(Me.Label8)
        Me.pnlSetProfile.Controls.Add(Me.lnkImg3)
        Me.pnlSetProfile.Controls.Add(Me.img3)
        Me.pnlSetProfile.Controls.Add(Me.lnkImg2)
        Me.pnlSetProfile.Controls.Add(Me.img2)
        Me.pnlSetProfile.Controls.Add(Me.lnkImg1)
        Me.pnlSetProfile.Controls.Add(Me.img1)
        Me.pnlSetProfile.Controls.Add(Me.Label13)
        Me.pnlSetProfile.Controls.Add(Me.Label1)
        Me.pnlSetProfile.Controls.Add(Me.pnlInformation)
        Me.pnlSetProfile.Controls.Add(Me.imgGetPropertyStatus)
        Me.pnlSetProfile.Controls.Add(Me.lblGetPropertyStatus)
        Me.pnlSetProfile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSetProfile.Location = New System.Drawing.Point(0, 0)
        Me.pnlSetProfile.Name = "pnlSetProfile"
        Me.pnlSetProfile.Size = New System.Drawing.Size(622, 361)
        Me.pnlSetProfile.TabIndex = 3
        Me.pnlSetProfile.Visible = False
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(622, 45)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "   در این مرحله می بایست نرم افزار خود را ثبت نمایید؛ برای این کار اطلاعات خواسته" & _
    " شده را وارد کرده و در نهایت بر روی ادامه کلیک نمایید."
        '
        'lnkImg3
        '
        Me.lnkImg3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lnkImg3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkImg3.LinkColor = System.Drawing.Color.OliveDrab
        Me.lnkImg3.Location = New System.Drawing.Point(12, 404)
        Me.lnkImg3.Name = "lnkImg3"
        Me.lnkImg3.Size = New System.Drawing.Size(190, 18)
        Me.lnkImg3.TabIndex = 71
        Me.lnkImg3.TabStop = True
        Me.lnkImg3.Text = "تصویر شماره 3"
        Me.lnkImg3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkImg3.Visible = False
        '
        'img3
        '
        Me.img3.BackgroundImage = CType(resources.GetObject("img3.BackgroundImage"), System.Drawing.Image)
        Me.img3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.img3.Image = CType(resources.GetObject("img3.Image"), System.Drawing.Image)
        Me.img3.Location = New System.Drawing.Point(12, 425)
        Me.img3.Name = "img3"
        Me.img3.Size = New System.Drawing.Size(190, 151)
        Me.img3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img3.TabIndex = 70
        Me.img3.TabStop = False
        Me.img3.Visible = False
        '
        'lnkImg2
        '
        Me.lnkImg2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lnkImg2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkImg2.LinkColor = System.Drawing.Color.OliveDrab
        Me.lnkImg2.Location = New System.Drawing.Point(213, 404)
        Me.lnkImg2.Name = "lnkImg2"
        Me.lnkImg2.Size = New System.Drawing.Size(190, 18)
        Me.lnkImg2.TabIndex = 69
        Me.lnkImg2.TabStop = True
        Me.lnkImg2.Text = "تصویر شماره 2"
        Me.lnkImg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkImg2.Visible = False
        '
        'img2
        '
        Me.img2.BackgroundImage = CType(resources.GetObject("img2.BackgroundImage"), System.Drawing.Image)
        Me.img2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.img2.Image = CType(resources.GetObject("img2.Image"), System.Drawing.Image)
        Me.img2.Location = New System.Drawing.Point(213, 425)
        Me.img2.Name = "img2"
        Me.img2.Size = New System.Drawing.Size(190, 151)
        Me.img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img2.TabIndex = 68
        Me.img2.TabStop = False
        Me.img2.Visible = False
        '
        'lnkImg1
        '
        Me.lnkImg1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lnkImg1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkImg1.LinkColor = System.Drawing.Color.OliveDrab
        Me.lnkImg1.Location = New System.Drawing.Point(416, 404)
        Me.lnkImg1.Name = "lnkImg1"
        Me.lnkImg1.Size = New System.Drawing.Size(190, 18)
        Me.lnkImg1.TabIndex = 67
        Me.lnkImg1.TabStop = True
        Me.lnkImg1.Text = "تصویر شماره 1"
        Me.lnkImg1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkImg1.Visible = False
        '
        'img1
        '
        Me.img1.BackgroundImage = CType(resources.GetObject("img1.BackgroundImage"), System.Drawing.Image)
        Me.img1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.img1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.img1.Image = CType(resources.GetObject("img1.Image"), System.Drawing.Image)
        Me.img1.Location = New System.Drawing.Point(416, 425)
        Me.img1.Name = "img1"
        Me.img1.Size = New System.Drawing.Size(190, 151)
        Me.img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img1.TabIndex = 54
        Me.img1.TabStop = False
        Me.img1.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(19, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(237, 143)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'Label1
        '
        Me.Label1.Image = My.Resources.Resources.help_32
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(171, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 35)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "راهنما :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlInformation
        '
        Me.pnlInformation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInformation.Controls.Add(Me.Label29)
        Me.pnlInformation.Controls.Add(Me.Label27)
        Me.pnlInformation.Controls.Add(Me.Label28)
        Me.pnlInformation.Controls.Add(Me.txtDetils3)
        Me.pnlInformation.Controls.Add(Me.txtDetils2)
        Me.pnlInformation.Controls.Add(Me.txtDetils1)
        Me.pnlInformation.Controls.Add(Me.Label26)
        Me.pnlInformation.Controls.Add(Me.Label18)
        Me.pnlInformation.Controls.Add(Me.Label25)
        Me.pnlInformation.Controls.Add(Me.txtAddress)
        Me.pnlInformation.Controls.Add(Me.Label17)
        Me.pnlInformation.Controls.Add(Me.txtPostalCode)
        Me.pnlInformation.Controls.Add(Me.Label16)
        Me.pnlInformation.Controls.Add(Me.Label12)
        Me.pnlInformation.Controls.Add(Me.Label11)
        Me.pnlInformation.Controls.Add(Me.txtLName)
        Me.pnlInformation.Controls.Add(Me.Label4)
        Me.pnlInformation.Controls.Add(Me.txtPhone)
        Me.pnlInformation.Controls.Add(Me.txtMobile)
        Me.pnlInformation.Controls.Add(Me.Label22)
        Me.pnlInformation.Controls.Add(Me.Label23)
        Me.pnlInformation.Controls.Add(Me.Label24)
        Me.pnlInformation.Controls.Add(Me.Label9)
        Me.pnlInformation.Controls.Add(Me.txtnatCode)
        Me.pnlInformation.Controls.Add(Me.Label10)
        Me.pnlInformation.Controls.Add(Me.Label19)
        Me.pnlInformation.Controls.Add(Me.txtEmail)
        Me.pnlInformation.Controls.Add(Me.Label20)
        Me.pnlInformation.Controls.Add(Me.txtFName)
        Me.pnlInformation.Controls.Add(Me.Label21)
        Me.pnlInformation.Location = New System.Drawing.Point(272, 56)
        Me.pnlInformation.Name = "pnlInformation"
        Me.pnlInformation.Size = New System.Drawing.Size(330, 282)
        Me.pnlInformation.TabIndex = 35
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 115)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 17)
        Me.Label29.TabIndex = 68
        Me.Label29.Text = "*"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 213)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 17)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "*"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 244)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 17)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "*"
        '
        'txtDetils3
        '
        Me.txtDetils3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDetils3.Location = New System.Drawing.Point(23, 337)
        Me.txtDetils3.MaxLength = 255
        Me.txtDetils3.Name = "txtDetils3"
        Me.txtDetils3.Size = New System.Drawing.Size(133, 24)
        Me.txtDetils3.TabIndex = 65
        Me.txtDetils3.Visible = False
        '
        'txtDetils2
        '
        Me.txtDetils2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDetils2.Location = New System.Drawing.Point(23, 335)
        Me.txtDetils2.MaxLength = 255
        Me.txtDetils2.Name = "txtDetils2"
        Me.txtDetils2.Size = New System.Drawing.Size(133, 24)
        Me.txtDetils2.TabIndex = 64
        Me.txtDetils2.Visible = False
        '
        'txtDetils1
        '
        Me.txtDetils1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDetils1.Location = New System.Drawing.Point(23, 112)
        Me.txtDetils1.MaxLength = 255
        Me.txtDetils1.Name = "txtDetils1"
        Me.txtDetils1.Size = New System.Drawing.Size(151, 24)
        Me.txtDetils1.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label26.Image = My.Resources.Resources.help26
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(165, 331)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(155, 35)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "مشخصات بیشتر 1 :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Visible = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label18.Image = My.Resources.Resources.doctor26
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(228, 107)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(91, 35)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "تخصص :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label25.Image = My.Resources.Resources.help26
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(165, 329)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(155, 35)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "مشخصات بیشتر 1 :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Visible = False
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAddress.Location = New System.Drawing.Point(23, 241)
        Me.txtAddress.MaxLength = 255
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(151, 24)
        Me.txtAddress.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label17.Image = My.Resources.Resources.gps_device26
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Location = New System.Drawing.Point(201, 235)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(118, 35)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "آدرس مطب :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPostalCode.Location = New System.Drawing.Point(23, 308)
        Me.txtPostalCode.Mask = "#####-#####"
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPostalCode.Size = New System.Drawing.Size(133, 24)
        Me.txtPostalCode.TabIndex = 53
        Me.txtPostalCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPostalCode.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label16.Image = My.Resources.Resources.zip_code512
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(215, 303)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(105, 35)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "کد پستی :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(192, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 35)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "نام خانوادگی :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 17)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "*"
        '
        'txtLName
        '
        Me.txtLName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtLName.Location = New System.Drawing.Point(23, 50)
        Me.txtLName.MaxLength = 50
        Me.txtLName.Name = "txtLName"
        Me.txtLName.Size = New System.Drawing.Size(151, 24)
        Me.txtLName.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 17)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "*"
        '
        'txtPhone
        '
        Me.txtPhone.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPhone.Location = New System.Drawing.Point(23, 209)
        Me.txtPhone.Mask = "####-###-####"
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhone.Size = New System.Drawing.Size(151, 24)
        Me.txtPhone.TabIndex = 6
        Me.txtPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMobile
        '
        Me.txtMobile.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtMobile.Location = New System.Drawing.Point(23, 175)
        Me.txtMobile.Mask = "####-###-####"
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMobile.Size = New System.Drawing.Size(151, 24)
        Me.txtMobile.TabIndex = 5
        Me.txtMobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 178)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 17)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "*"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label23.Image = My.Resources.Resources.Phone26
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(208, 203)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(111, 35)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "تلفن مطب :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label24.Image = My.Resources.Resources.cellphone26
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(204, 170)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 35)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "تلفن همراه :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 17)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "*"
        '
        'txtnatCode
        '
        Me.txtnatCode.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtnatCode.Location = New System.Drawing.Point(23, 83)
        Me.txtnatCode.MaxLength = 10
        Me.txtnatCode.Name = "txtnatCode"
        Me.txtnatCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtnatCode.Size = New System.Drawing.Size(151, 24)
        Me.txtnatCode.TabIndex = 2
        Me.txtnatCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Image = My.Resources.Resources.Serial26
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(175, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 35)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "کد نظام پزشکی :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 17)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "*"
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtEmail.Location = New System.Drawing.Point(23, 144)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(151, 24)
        Me.txtEmail.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label20.Image = My.Resources.Resources.email26
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(185, 138)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(135, 35)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "رایانامه (Email) :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFName
        '
        Me.txtFName.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtFName.Location = New System.Drawing.Point(23, 18)
        Me.txtFName.MaxLength = 50
        Me.txtFName.Name = "txtFName"
        Me.txtFName.Size = New System.Drawing.Size(151, 24)
        Me.txtFName.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label21.Image = My.Resources.Resources.name26
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(249, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 35)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "نام :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imgGetPropertyStatus
        '
        Me.imgGetPropertyStatus.Image = My.Resources.Resources.loading
        Me.imgGetPropertyStatus.Location = New System.Drawing.Point(210, 237)
        Me.imgGetPropertyStatus.Name = "imgGetPropertyStatus"
        Me.imgGetPropertyStatus.Size = New System.Drawing.Size(48, 48)
        Me.imgGetPropertyStatus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgGetPropertyStatus.TabIndex = 8
        Me.imgGetPropertyStatus.TabStop = False
        Me.imgGetPropertyStatus.Visible = False
        '
        'lblGetPropertyStatus
        '
        Me.lblGetPropertyStatus.Location = New System.Drawing.Point(12, 237)
        Me.lblGetPropertyStatus.Name = "lblGetPropertyStatus"
        Me.lblGetPropertyStatus.Size = New System.Drawing.Size(192, 48)
        Me.lblGetPropertyStatus.TabIndex = 7
        Me.lblGetPropertyStatus.Text = "در حال بررسی..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "لطفاً صبور باشید..."
        Me.lblGetPropertyStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGetPropertyStatus.Visible = False
        '
        'pnlChangeSystem
        '
        Me.pnlChangeSystem.Controls.Add(Me.lnkSMSactive)
        Me.pnlChangeSystem.Controls.Add(Me.btnChangeSystem)
        Me.pnlChangeSystem.Controls.Add(Me.imgChangeSystem)
        Me.pnlChangeSystem.Controls.Add(Me.lblChangeSystemStatus)
        Me.pnlChangeSystem.Controls.Add(Me.pnlChangeSystemVerifyCode)
        Me.pnlChangeSystem.Controls.Add(Me.lblChangeSystem)
        Me.pnlChangeSystem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlChangeSystem.Location = New System.Drawing.Point(0, 0)
        Me.pnlChangeSystem.Name = "pnlChangeSystem"
        Me.pnlChangeSystem.Size = New System.Drawing.Size(622, 361)
        Me.pnlChangeSystem.TabIndex = 4
        Me.pnlChangeSystem.Visible = False
        '
        'lnkSMSactive
        '
        Me.lnkSMSactive.AutoSize = True
        Me.lnkSMSactive.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSMSactive.LinkColor = System.Drawing.Color.OliveDrab
        Me.lnkSMSactive.Location = New System.Drawing.Point(150, 157)
        Me.lnkSMSactive.Name = "lnkSMSactive"
        Me.lnkSMSactive.Size = New System.Drawing.Size(322, 17)
        Me.lnkSMSactive.TabIndex = 19
        Me.lnkSMSactive.TabStop = True
        Me.lnkSMSactive.Text = "راهنمای فعال یا غیر فعال سازی دریافت پیامک تبلیغاتی"
        '
        'btnChangeSystem
        '
        Me.btnChangeSystem.BackColor = System.Drawing.Color.White
        Me.btnChangeSystem.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.btnChangeSystem.ForeColor = System.Drawing.Color.Black
        Me.btnChangeSystem.Image = My.Resources.Resources.computer64
        Me.btnChangeSystem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnChangeSystem.Location = New System.Drawing.Point(457, 188)
        Me.btnChangeSystem.Name = "btnChangeSystem"
        Me.btnChangeSystem.Size = New System.Drawing.Size(112, 110)
        Me.btnChangeSystem.TabIndex = 18
        Me.btnChangeSystem.Text = "درخواست تغییر سیستم"
        Me.btnChangeSystem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'imgChangeSystem
        '
        Me.imgChangeSystem.Image = My.Resources.Resources.loading
        Me.imgChangeSystem.Location = New System.Drawing.Point(360, 305)
        Me.imgChangeSystem.Name = "imgChangeSystem"
        Me.imgChangeSystem.Size = New System.Drawing.Size(48, 48)
        Me.imgChangeSystem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgChangeSystem.TabIndex = 8
        Me.imgChangeSystem.TabStop = False
        Me.imgChangeSystem.Visible = False
        '
        'lblChangeSystemStatus
        '
        Me.lblChangeSystemStatus.Location = New System.Drawing.Point(162, 305)
        Me.lblChangeSystemStatus.Name = "lblChangeSystemStatus"
        Me.lblChangeSystemStatus.Size = New System.Drawing.Size(192, 48)
        Me.lblChangeSystemStatus.TabIndex = 7
        Me.lblChangeSystemStatus.Text = "در حال بررسی..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "لطفاً صبور باشید..."
        Me.lblChangeSystemStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChangeSystemStatus.Visible = False
        '
        'pnlChangeSystemVerifyCode
        '
        Me.pnlChangeSystemVerifyCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlChangeSystemVerifyCode.Controls.Add(Me.cmbSystemName)
        Me.pnlChangeSystemVerifyCode.Controls.Add(Me.Label15)
        Me.pnlChangeSystemVerifyCode.Controls.Add(Me.lnkChangeSystemVerifyCodeResend)
        Me.pnlChangeSystemVerifyCode.Controls.Add(Me.txtChangeSystemVerify)
        Me.pnlChangeSystemVerifyCode.Controls.Add(Me.Label7)
        Me.pnlChangeSystemVerifyCode.Enabled = False
        Me.pnlChangeSystemVerifyCode.Location = New System.Drawing.Point(49, 188)
        Me.pnlChangeSystemVerifyCode.Name = "pnlChangeSystemVerifyCode"
        Me.pnlChangeSystemVerifyCode.Size = New System.Drawing.Size(402, 110)
        Me.pnlChangeSystemVerifyCode.TabIndex = 6
        '
        'cmbSystemName
        '
        Me.cmbSystemName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSystemName.FormattingEnabled = True
        Me.cmbSystemName.Location = New System.Drawing.Point(13, 12)
        Me.cmbSystemName.Name = "cmbSystemName"
        Me.cmbSystemName.Size = New System.Drawing.Size(157, 24)
        Me.cmbSystemName.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(185, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(206, 17)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "سیستمی که باید غیر فعال شود :"
        '
        'lnkChangeSystemVerifyCodeResend
        '
        Me.lnkChangeSystemVerifyCodeResend.ActiveLinkColor = System.Drawing.Color.OliveDrab
        Me.lnkChangeSystemVerifyCodeResend.AutoSize = True
        Me.lnkChangeSystemVerifyCodeResend.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkChangeSystemVerifyCodeResend.LinkColor = System.Drawing.Color.DimGray
        Me.lnkChangeSystemVerifyCodeResend.Location = New System.Drawing.Point(131, 77)
        Me.lnkChangeSystemVerifyCodeResend.Name = "lnkChangeSystemVerifyCodeResend"
        Me.lnkChangeSystemVerifyCodeResend.Size = New System.Drawing.Size(167, 17)
        Me.lnkChangeSystemVerifyCodeResend.TabIndex = 4
        Me.lnkChangeSystemVerifyCodeResend.TabStop = True
        Me.lnkChangeSystemVerifyCodeResend.Text = "ارسال مجدد کد فعال سازی"
        '
        'txtChangeSystemVerify
        '
        Me.txtChangeSystemVerify.Enabled = False
        Me.txtChangeSystemVerify.Location = New System.Drawing.Point(13, 45)
        Me.txtChangeSystemVerify.MaxLength = 7
        Me.txtChangeSystemVerify.Name = "txtChangeSystemVerify"
        Me.txtChangeSystemVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtChangeSystemVerify.Size = New System.Drawing.Size(157, 24)
        Me.txtChangeSystemVerify.TabIndex = 0
        Me.txtChangeSystemVerify.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(186, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 17)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "کد 7 رقمی فعال سازی :"
        '
        'lblChangeSystem
        '
        Me.lblChangeSystem.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblChangeSystem.Location = New System.Drawing.Point(0, 0)
        Me.lblChangeSystem.Name = "lblChangeSystem"
        Me.lblChangeSystem.Size = New System.Drawing.Size(622, 170)
        Me.lblChangeSystem.TabIndex = 1
        Me.lblChangeSystem.Text = resources.GetString("lblChangeSystem.Text")
        Me.lblChangeSystem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblPasswordTitle)
        Me.pnlTop.Controls.Add(Me.lblVerifyTitle)
        Me.pnlTop.Controls.Add(Me.lblGetProfileTitle)
        Me.pnlTop.Controls.Add(Me.lblCheckAvailabltyTitle)
        Me.pnlTop.Controls.Add(Me.lblWelcomeTitle)
        Me.pnlTop.Controls.Add(Me.ColorBar1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(622, 37)
        Me.pnlTop.TabIndex = 0
        '
        'lblPasswordTitle
        '
        Me.lblPasswordTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblPasswordTitle.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblPasswordTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblPasswordTitle.Image = My.Resources.Resources.BlackCyrcle
        Me.lblPasswordTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPasswordTitle.Location = New System.Drawing.Point(25, 0)
        Me.lblPasswordTitle.MinimumSize = New System.Drawing.Size(0, 32)
        Me.lblPasswordTitle.Name = "lblPasswordTitle"
        Me.lblPasswordTitle.Size = New System.Drawing.Size(124, 34)
        Me.lblPasswordTitle.TabIndex = 5
        Me.lblPasswordTitle.Text = "مشخصات کاربری"
        Me.lblPasswordTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPasswordTitle.Visible = False
        '
        'lblVerifyTitle
        '
        Me.lblVerifyTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblVerifyTitle.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblVerifyTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblVerifyTitle.Image = My.Resources.Resources.BlackCyrcle
        Me.lblVerifyTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVerifyTitle.Location = New System.Drawing.Point(149, 0)
        Me.lblVerifyTitle.MinimumSize = New System.Drawing.Size(0, 32)
        Me.lblVerifyTitle.Name = "lblVerifyTitle"
        Me.lblVerifyTitle.Size = New System.Drawing.Size(127, 34)
        Me.lblVerifyTitle.TabIndex = 3
        Me.lblVerifyTitle.Text = "تایید ثبت نرم افزار"
        Me.lblVerifyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGetProfileTitle
        '
        Me.lblGetProfileTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblGetProfileTitle.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblGetProfileTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblGetProfileTitle.Image = My.Resources.Resources.BlackCyrcle
        Me.lblGetProfileTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGetProfileTitle.Location = New System.Drawing.Point(276, 0)
        Me.lblGetProfileTitle.MinimumSize = New System.Drawing.Size(0, 32)
        Me.lblGetProfileTitle.Name = "lblGetProfileTitle"
        Me.lblGetProfileTitle.Size = New System.Drawing.Size(113, 34)
        Me.lblGetProfileTitle.TabIndex = 2
        Me.lblGetProfileTitle.Text = "ثبت مشخصات"
        Me.lblGetProfileTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCheckAvailabltyTitle
        '
        Me.lblCheckAvailabltyTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCheckAvailabltyTitle.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblCheckAvailabltyTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblCheckAvailabltyTitle.Image = My.Resources.Resources.BlackCyrcle
        Me.lblCheckAvailabltyTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCheckAvailabltyTitle.Location = New System.Drawing.Point(389, 0)
        Me.lblCheckAvailabltyTitle.MinimumSize = New System.Drawing.Size(0, 32)
        Me.lblCheckAvailabltyTitle.Name = "lblCheckAvailabltyTitle"
        Me.lblCheckAvailabltyTitle.Size = New System.Drawing.Size(108, 34)
        Me.lblCheckAvailabltyTitle.TabIndex = 4
        Me.lblCheckAvailabltyTitle.Text = "بررسی اصالت"
        Me.lblCheckAvailabltyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWelcomeTitle
        '
        Me.lblWelcomeTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblWelcomeTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblWelcomeTitle.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblWelcomeTitle.Image = My.Resources.Resources.GreenCyrcle
        Me.lblWelcomeTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWelcomeTitle.Location = New System.Drawing.Point(497, 0)
        Me.lblWelcomeTitle.MinimumSize = New System.Drawing.Size(0, 32)
        Me.lblWelcomeTitle.Name = "lblWelcomeTitle"
        Me.lblWelcomeTitle.Size = New System.Drawing.Size(125, 34)
        Me.lblWelcomeTitle.TabIndex = 1
        Me.lblWelcomeTitle.Text = "خوش آمد گویی"
        Me.lblWelcomeTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ColorBar1
        '
        Me.ColorBar1.BackColor = System.Drawing.Color.OliveDrab
        Me.ColorBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ColorBar1.Location = New System.Drawing.Point(0, 34)
        Me.ColorBar1.Name = "ColorBar1"
        Me.ColorBar1.Size = New System.Drawing.Size(622, 3)
        Me.ColorBar1.TabIndex = 0
        '
        'frmRegistaration_Pezeshkyar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(622, 433)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlBottom)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegistaration_Pezeshkyar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت نرم افزار"
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlCheckAvailablty.ResumeLayout(False)
        CType(Me.imgAvailabltyStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSerials.ResumeLayout(False)
        Me.pnlSerials.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWelcome.ResumeLayout(False)
        Me.pnlWelcome.PerformLayout()
        CType(Me.imgWelcomeStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGetPassword.ResumeLayout(False)
        CType(Me.imgPasswordStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPassword.ResumeLayout(False)
        Me.pnlPassword.PerformLayout()
        Me.pnlVerify.ResumeLayout(False)
        Me.pnlVerify.PerformLayout()
        CType(Me.imgVerifyStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVerifyCode.ResumeLayout(False)
        Me.pnlVerifyCode.PerformLayout()
        Me.pnlSetProfile.ResumeLayout(False)
        CType(Me.img3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInformation.ResumeLayout(False)
        Me.pnlInformation.PerformLayout()
        CType(Me.imgGetPropertyStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChangeSystem.ResumeLayout(False)
        Me.pnlChangeSystem.PerformLayout()
        CType(Me.imgChangeSystem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChangeSystemVerifyCode.ResumeLayout(False)
        Me.pnlChangeSystemVerifyCode.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents lblWelcomeTitle As System.Windows.Forms.Label
    Friend WithEvents ColorBar1 As System.Windows.Forms.Panel
    Friend WithEvents lblVerifyTitle As System.Windows.Forms.Label
    Friend WithEvents lblGetProfileTitle As System.Windows.Forms.Label
    Friend WithEvents pnlWelcome As System.Windows.Forms.Panel
    Friend WithEvents lblCheckAvailabltyTitle As System.Windows.Forms.Label
    Friend WithEvents btnNext As Glass.GlassButton
    Friend WithEvents lblWelcomeStatus As System.Windows.Forms.Label
    Friend WithEvents imgWelcomeStatus As System.Windows.Forms.PictureBox
    Friend WithEvents lblWelcome As System.Windows.Forms.Label
    Friend WithEvents lnkCheckInternet As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlCheckAvailablty As System.Windows.Forms.Panel
    Friend WithEvents imgAvailabltyStatus As System.Windows.Forms.PictureBox
    Friend WithEvents lblAvailabltyStatus As System.Windows.Forms.Label
    Friend WithEvents pnlSerials As System.Windows.Forms.Panel
    Friend WithEvents txtSerail1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSerial2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCheckAvailablty As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents pnlVerify As System.Windows.Forms.Panel
    Friend WithEvents imgVerifyStatus As System.Windows.Forms.PictureBox
    Friend WithEvents lblVerifyStatus As System.Windows.Forms.Label
    Friend WithEvents pnlVerifyCode As System.Windows.Forms.Panel
    Friend WithEvents lnkResend As System.Windows.Forms.LinkLabel
    Friend WithEvents txtVerifyCode As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlSetProfile As System.Windows.Forms.Panel
    Friend WithEvents imgGetPropertyStatus As System.Windows.Forms.PictureBox
    Friend WithEvents lblGetPropertyStatus As System.Windows.Forms.Label
    Friend WithEvents pnlChangeSystem As System.Windows.Forms.Panel
    Friend WithEvents imgChangeSystem As System.Windows.Forms.PictureBox
    Friend WithEvents lblChangeSystemStatus As System.Windows.Forms.Label
    Friend WithEvents pnlChangeSystemVerifyCode As System.Windows.Forms.Panel
    Friend WithEvents lnkChangeSystemVerifyCodeResend As System.Windows.Forms.LinkLabel
    Friend WithEvents txtChangeSystemVerify As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblChangeSystem As System.Windows.Forms.Label
    Friend WithEvents btnChangeSystem As Glass.GlassButton
    Friend WithEvents pnlInformation As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtMobile As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtnatCode As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtFName As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtLName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtSystemName As System.Windows.Forms.TextBox
    Friend WithEvents cmbSystemName As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPostalCode As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtDetils3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetils2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDetils1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lnkImg3 As System.Windows.Forms.LinkLabel
    Friend WithEvents img3 As System.Windows.Forms.PictureBox
    Friend WithEvents lnkImg2 As System.Windows.Forms.LinkLabel
    Friend WithEvents img2 As System.Windows.Forms.PictureBox
    Friend WithEvents lnkImg1 As System.Windows.Forms.LinkLabel
    Friend WithEvents img1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lnkSMSactivation As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSMSactive As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlGetPassword As System.Windows.Forms.Panel
    Friend WithEvents pnlPassword As System.Windows.Forms.Panel
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblPasswordDetails As System.Windows.Forms.Label
    Friend WithEvents lblPasswordTitle As System.Windows.Forms.Label
    Friend WithEvents txtPasswordEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblMobile As System.Windows.Forms.Label
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents lblUsername As System.Windows.Forms.Label
    Friend WithEvents imgPasswordStatus As System.Windows.Forms.PictureBox
    Friend WithEvents lblPasswordStatus As System.Windows.Forms.Label
    Friend WithEvents txtPasswordMobile As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents btnTrialUse As Glass.GlassButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
