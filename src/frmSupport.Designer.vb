<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupport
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSupport))
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.btnNewTopic = New System.Windows.Forms.Label()
        Me.btnTopics = New System.Windows.Forms.Label()
        Me.ColorBar1 = New System.Windows.Forms.Panel()
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlNewTopic = New System.Windows.Forms.Panel()
        Me.btnCancelTopic = New Glass.GlassButton()
        Me.btnMakeTopic = New Glass.GlassButton()
        Me.txtNewTopicMessage = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTopicTitle = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDepartment = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNewTopicTitle = New System.Windows.Forms.Label()
        Me.pnlTopics = New System.Windows.Forms.Panel()
        Me.dgvTopics = New System.Windows.Forms.DataGridView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.btnSearch = New System.Windows.Forms.ToolStripButton()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.lblTopicsCount = New System.Windows.Forms.ToolStripLabel()
        Me.pnlTopic = New System.Windows.Forms.Panel()
        Me.pnlMessages = New System.Windows.Forms.Panel()
        Me.pnlControls = New System.Windows.Forms.Panel()
        Me.btnTopicRefresh = New Glass.GlassButton()
        Me.btnDeleteTopic = New Glass.GlassButton()
        Me.btnMakeAnswer = New Glass.GlassButton()
        Me.btnBackToTopics = New Glass.GlassButton()
        Me.pnlAnswer = New System.Windows.Forms.Panel()
        Me.btnAnswerCancel = New Glass.GlassButton()
        Me.btnSendAnswer = New Glass.GlassButton()
        Me.txtAnswer = New System.Windows.Forms.RichTextBox()
        Me.lblTopicTitle = New System.Windows.Forms.Label()
        Me.pnlTop.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlNewTopic.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTopics.SuspendLayout()
        CType(Me.dgvTopics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlTopic.SuspendLayout()
        Me.pnlControls.SuspendLayout()
        Me.pnlAnswer.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.btnNewTopic)
        Me.pnlTop.Controls.Add(Me.btnTopics)
        Me.pnlTop.Controls.Add(Me.ColorBar1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(623, 37)
        Me.pnlTop.TabIndex = 1
        '
        'btnNewTopic
        '
        Me.btnNewTopic.BackColor = System.Drawing.Color.White
        Me.btnNewTopic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnNewTopic.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNewTopic.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btnNewTopic.ForeColor = System.Drawing.Color.Black
        Me.btnNewTopic.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNewTopic.Location = New System.Drawing.Point(390, 0)
        Me.btnNewTopic.MinimumSize = New System.Drawing.Size(2, 32)
        Me.btnNewTopic.Name = "btnNewTopic"
        Me.btnNewTopic.Size = New System.Drawing.Size(108, 34)
        Me.btnNewTopic.TabIndex = 4
        Me.btnNewTopic.Text = "تاپیک جدید"
        Me.btnNewTopic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTopics
        '
        Me.btnTopics.BackColor = System.Drawing.Color.OliveDrab
        Me.btnTopics.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnTopics.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnTopics.ForeColor = System.Drawing.Color.White
        Me.btnTopics.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTopics.Location = New System.Drawing.Point(498, 0)
        Me.btnTopics.MinimumSize = New System.Drawing.Size(0, 32)
        Me.btnTopics.Name = "btnTopics"
        Me.btnTopics.Size = New System.Drawing.Size(125, 34)
        Me.btnTopics.TabIndex = 1
        Me.btnTopics.Text = "فهرست تاپیک ها"
        Me.btnTopics.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColorBar1
        '
        Me.ColorBar1.BackColor = System.Drawing.Color.OliveDrab
        Me.ColorBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ColorBar1.Location = New System.Drawing.Point(0, 34)
        Me.ColorBar1.Name = "ColorBar1"
        Me.ColorBar1.Size = New System.Drawing.Size(623, 3)
        Me.ColorBar1.TabIndex = 0
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.OliveDrab
        Me.pnlBottom.Controls.Add(Me.lblVersion)
        Me.pnlBottom.Controls.Add(Me.lblTitle)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 498)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(623, 35)
        Me.pnlBottom.TabIndex = 2
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(397, 0)
        Me.lblVersion.MinimumSize = New System.Drawing.Size(0, 35)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(150, 35)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "(نسخه آزمایشی ورژن 1.0.0.1)"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTitle.Font = New System.Drawing.Font("Dast Nevis", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(547, 0)
        Me.lblTitle.MinimumSize = New System.Drawing.Size(0, 35)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(76, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "فروشگاه نمونه"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlTopics)
        Me.pnlMain.Controls.Add(Me.pnlNewTopic)
        Me.pnlMain.Controls.Add(Me.pnlTopic)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 37)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(623, 461)
        Me.pnlMain.TabIndex = 3
        '
        'pnlNewTopic
        '
        Me.pnlNewTopic.Controls.Add(Me.btnCancelTopic)
        Me.pnlNewTopic.Controls.Add(Me.btnMakeTopic)
        Me.pnlNewTopic.Controls.Add(Me.txtNewTopicMessage)
        Me.pnlNewTopic.Controls.Add(Me.Label5)
        Me.pnlNewTopic.Controls.Add(Me.PictureBox1)
        Me.pnlNewTopic.Controls.Add(Me.Label4)
        Me.pnlNewTopic.Controls.Add(Me.txtTopicTitle)
        Me.pnlNewTopic.Controls.Add(Me.Label2)
        Me.pnlNewTopic.Controls.Add(Me.cmbDepartment)
        Me.pnlNewTopic.Controls.Add(Me.Label1)
        Me.pnlNewTopic.Controls.Add(Me.lblNewTopicTitle)
        Me.pnlNewTopic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNewTopic.Location = New System.Drawing.Point(0, 0)
        Me.pnlNewTopic.Name = "pnlNewTopic"
        Me.pnlNewTopic.Size = New System.Drawing.Size(623, 461)
        Me.pnlNewTopic.TabIndex = 0
        Me.pnlNewTopic.Visible = False
        '
        'btnCancelTopic
        '
        Me.btnCancelTopic.BackColor = System.Drawing.Color.White
        Me.btnCancelTopic.ForeColor = System.Drawing.Color.Black
        Me.btnCancelTopic.Location = New System.Drawing.Point(141, 365)
        Me.btnCancelTopic.Name = "btnCancelTopic"
        Me.btnCancelTopic.Size = New System.Drawing.Size(123, 31)
        Me.btnCancelTopic.TabIndex = 13
        Me.btnCancelTopic.Text = "انصراف"
        '
        'btnMakeTopic
        '
        Me.btnMakeTopic.BackColor = System.Drawing.Color.White
        Me.btnMakeTopic.ForeColor = System.Drawing.Color.Black
        Me.btnMakeTopic.Location = New System.Drawing.Point(12, 365)
        Me.btnMakeTopic.Name = "btnMakeTopic"
        Me.btnMakeTopic.Size = New System.Drawing.Size(123, 31)
        Me.btnMakeTopic.TabIndex = 12
        Me.btnMakeTopic.Text = "ایجاد مکالمه"
        '
        'txtNewTopicMessage
        '
        Me.txtNewTopicMessage.Location = New System.Drawing.Point(12, 151)
        Me.txtNewTopicMessage.Name = "txtNewTopicMessage"
        Me.txtNewTopicMessage.Size = New System.Drawing.Size(596, 208)
        Me.txtNewTopicMessage.TabIndex = 11
        Me.txtNewTopicMessage.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(528, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 17)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "متن مکالمه :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.warning_shield32
        Me.PictureBox1.Location = New System.Drawing.Point(250, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 58)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(232, 58)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "برای رسیدن به بهترین پاسخ همواره سعی نمایید که دپارتمان مربوطه را به درستی انتخاب نمایید" & _
    "."
        '
        'txtTopicTitle
        '
        Me.txtTopicTitle.Location = New System.Drawing.Point(301, 89)
        Me.txtTopicTitle.Name = "txtTopicTitle"
        Me.txtTopicTitle.Size = New System.Drawing.Size(181, 24)
        Me.txtTopicTitle.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(513, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "موضوع مکالمه :"
        '
        'cmbDepartment
        '
        Me.cmbDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDepartment.FormattingEnabled = True
        Me.cmbDepartment.Location = New System.Drawing.Point(301, 55)
        Me.cmbDepartment.Name = "cmbDepartment"
        Me.cmbDepartment.Size = New System.Drawing.Size(181, 24)
        Me.cmbDepartment.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(488, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "دپارتمان پشتیبانی :"
        '
        'lblNewTopicTitle
        '
        Me.lblNewTopicTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblNewTopicTitle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewTopicTitle.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblNewTopicTitle.Image = My.Resources.Resources.topic32
        Me.lblNewTopicTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNewTopicTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblNewTopicTitle.Name = "lblNewTopicTitle"
        Me.lblNewTopicTitle.Size = New System.Drawing.Size(623, 37)
        Me.lblNewTopicTitle.TabIndex = 3
        Me.lblNewTopicTitle.Text = "           ایجاد تاپیک جدید"
        Me.lblNewTopicTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTopics
        '
        Me.pnlTopics.Controls.Add(Me.dgvTopics)
        Me.pnlTopics.Controls.Add(Me.ToolStrip1)
        Me.pnlTopics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTopics.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopics.Name = "pnlTopics"
        Me.pnlTopics.Size = New System.Drawing.Size(623, 461)
        Me.pnlTopics.TabIndex = 2
        '
        'dgvTopics
        '
        Me.dgvTopics.AllowUserToAddRows = False
        Me.dgvTopics.AllowUserToDeleteRows = False
        Me.dgvTopics.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(223, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.OliveDrab
        Me.dgvTopics.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTopics.BackgroundColor = System.Drawing.Color.White
        Me.dgvTopics.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTopics.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvTopics.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTopics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTopics.Location = New System.Drawing.Point(0, 25)
        Me.dgvTopics.MultiSelect = False
        Me.dgvTopics.Name = "dgvTopics"
        Me.dgvTopics.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvTopics.RowTemplate.Height = 28
        Me.dgvTopics.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTopics.Size = New System.Drawing.Size(623, 436)
        Me.dgvTopics.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.txtSearch, Me.btnSearch, Me.btnRefresh, Me.lblTopicsCount})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(623, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'txtSearch
        '
        Me.txtSearch.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtSearch.ForeColor = System.Drawing.Color.DimGray
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(150, 25)
        Me.txtSearch.Text = "جستجو..."
        '
        'btnSearch
        '
        Me.btnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSearch.Image = My.Resources.Resources.search_32
        Me.btnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(23, 22)
        Me.btnSearch.Text = "جستجو"
        '
        'btnRefresh
        '
        Me.btnRefresh.Image = My.Resources.Resources.refresh32
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(141, 22)
        Me.btnRefresh.Text = "تازه کردن (Refresh)"
        '
        'lblTopicsCount
        '
        Me.lblTopicsCount.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lblTopicsCount.Name = "lblTopicsCount"
        Me.lblTopicsCount.Size = New System.Drawing.Size(131, 22)
        Me.lblTopicsCount.Text = "تعداد کل تاپیک ها : 0"
        '
        'pnlTopic
        '
        Me.pnlTopic.Controls.Add(Me.pnlMessages)
        Me.pnlTopic.Controls.Add(Me.pnlControls)
        Me.pnlTopic.Controls.Add(Me.pnlAnswer)
        Me.pnlTopic.Controls.Add(Me.lblTopicTitle)
        Me.pnlTopic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTopic.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopic.Name = "pnlTopic"
        Me.pnlTopic.Size = New System.Drawing.Size(623, 461)
        Me.pnlTopic.TabIndex = 1
        Me.pnlTopic.Visible = False
        '
        'pnlMessages
        '
        Me.pnlMessages.AutoScroll = True
        Me.pnlMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMessages.Location = New System.Drawing.Point(0, 37)
        Me.pnlMessages.Name = "pnlMessages"
        Me.pnlMessages.Size = New System.Drawing.Size(623, 278)
        Me.pnlMessages.TabIndex = 7
        '
        'pnlControls
        '
        Me.pnlControls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlControls.Controls.Add(Me.btnTopicRefresh)
        Me.pnlControls.Controls.Add(Me.btnDeleteTopic)
        Me.pnlControls.Controls.Add(Me.btnMakeAnswer)
        Me.pnlControls.Controls.Add(Me.btnBackToTopics)
        Me.pnlControls.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlControls.Location = New System.Drawing.Point(0, 315)
        Me.pnlControls.Name = "pnlControls"
        Me.pnlControls.Size = New System.Drawing.Size(623, 34)
        Me.pnlControls.TabIndex = 6
        '
        'btnTopicRefresh
        '
        Me.btnTopicRefresh.BackColor = System.Drawing.Color.White
        Me.btnTopicRefresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnTopicRefresh.ForeColor = System.Drawing.Color.Black
        Me.btnTopicRefresh.Image = My.Resources.Resources.refresh26
        Me.btnTopicRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTopicRefresh.InnerBorderColor = System.Drawing.Color.White
        Me.btnTopicRefresh.Location = New System.Drawing.Point(319, 0)
        Me.btnTopicRefresh.Name = "btnTopicRefresh"
        Me.btnTopicRefresh.Size = New System.Drawing.Size(99, 32)
        Me.btnTopicRefresh.TabIndex = 16
        Me.btnTopicRefresh.Text = "تازه کردن"
        Me.btnTopicRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDeleteTopic
        '
        Me.btnDeleteTopic.BackColor = System.Drawing.Color.White
        Me.btnDeleteTopic.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnDeleteTopic.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteTopic.Image = My.Resources.Resources.delete_message26
        Me.btnDeleteTopic.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDeleteTopic.InnerBorderColor = System.Drawing.Color.White
        Me.btnDeleteTopic.Location = New System.Drawing.Point(204, 0)
        Me.btnDeleteTopic.Name = "btnDeleteTopic"
        Me.btnDeleteTopic.Size = New System.Drawing.Size(115, 32)
        Me.btnDeleteTopic.TabIndex = 15
        Me.btnDeleteTopic.Text = "حذف تاپیک"
        Me.btnDeleteTopic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMakeAnswer
        '
        Me.btnMakeAnswer.BackColor = System.Drawing.Color.White
        Me.btnMakeAnswer.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnMakeAnswer.ForeColor = System.Drawing.Color.Black
        Me.btnMakeAnswer.Image = My.Resources.Resources.new_post26
        Me.btnMakeAnswer.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMakeAnswer.InnerBorderColor = System.Drawing.Color.White
        Me.btnMakeAnswer.Location = New System.Drawing.Point(97, 0)
        Me.btnMakeAnswer.Name = "btnMakeAnswer"
        Me.btnMakeAnswer.Size = New System.Drawing.Size(107, 32)
        Me.btnMakeAnswer.TabIndex = 13
        Me.btnMakeAnswer.Text = "درج پاسخ"
        Me.btnMakeAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBackToTopics
        '
        Me.btnBackToTopics.BackColor = System.Drawing.Color.White
        Me.btnBackToTopics.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnBackToTopics.ForeColor = System.Drawing.Color.Black
        Me.btnBackToTopics.Image = My.Resources.Resources.backspace26
        Me.btnBackToTopics.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBackToTopics.InnerBorderColor = System.Drawing.Color.White
        Me.btnBackToTopics.Location = New System.Drawing.Point(0, 0)
        Me.btnBackToTopics.Name = "btnBackToTopics"
        Me.btnBackToTopics.Size = New System.Drawing.Size(97, 32)
        Me.btnBackToTopics.TabIndex = 14
        Me.btnBackToTopics.Text = "بازگشت"
        Me.btnBackToTopics.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAnswer
        '
        Me.pnlAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAnswer.Controls.Add(Me.btnAnswerCancel)
        Me.pnlAnswer.Controls.Add(Me.btnSendAnswer)
        Me.pnlAnswer.Controls.Add(Me.txtAnswer)
        Me.pnlAnswer.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlAnswer.Location = New System.Drawing.Point(0, 349)
        Me.pnlAnswer.Name = "pnlAnswer"
        Me.pnlAnswer.Size = New System.Drawing.Size(623, 112)
        Me.pnlAnswer.TabIndex = 5
        Me.pnlAnswer.Visible = False
        '
        'btnAnswerCancel
        '
        Me.btnAnswerCancel.BackColor = System.Drawing.Color.White
        Me.btnAnswerCancel.ForeColor = System.Drawing.Color.Black
        Me.btnAnswerCancel.Image = My.Resources.Resources.cancel26
        Me.btnAnswerCancel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAnswerCancel.InnerBorderColor = System.Drawing.Color.White
        Me.btnAnswerCancel.Location = New System.Drawing.Point(7, 52)
        Me.btnAnswerCancel.Name = "btnAnswerCancel"
        Me.btnAnswerCancel.Size = New System.Drawing.Size(75, 52)
        Me.btnAnswerCancel.TabIndex = 15
        Me.btnAnswerCancel.Text = "انصراف"
        Me.btnAnswerCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnSendAnswer
        '
        Me.btnSendAnswer.BackColor = System.Drawing.Color.White
        Me.btnSendAnswer.ForeColor = System.Drawing.Color.Black
        Me.btnSendAnswer.Image = My.Resources.Resources.new_post26
        Me.btnSendAnswer.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSendAnswer.InnerBorderColor = System.Drawing.Color.White
        Me.btnSendAnswer.Location = New System.Drawing.Point(7, 3)
        Me.btnSendAnswer.Name = "btnSendAnswer"
        Me.btnSendAnswer.Size = New System.Drawing.Size(75, 48)
        Me.btnSendAnswer.TabIndex = 14
        Me.btnSendAnswer.Text = "درج پاسخ"
        Me.btnSendAnswer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtAnswer
        '
        Me.txtAnswer.Location = New System.Drawing.Point(88, 3)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.Size = New System.Drawing.Size(526, 101)
        Me.txtAnswer.TabIndex = 0
        Me.txtAnswer.Text = ""
        '
        'lblTopicTitle
        '
        Me.lblTopicTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTopicTitle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopicTitle.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblTopicTitle.Image = My.Resources.Resources.topic32
        Me.lblTopicTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTopicTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTopicTitle.Name = "lblTopicTitle"
        Me.lblTopicTitle.Size = New System.Drawing.Size(623, 37)
        Me.lblTopicTitle.TabIndex = 4
        Me.lblTopicTitle.Text = "           عنوان تاپیک"
        Me.lblTopicTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSupport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(623, 533)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSupport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پشتیبانی"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlNewTopic.ResumeLayout(False)
        Me.pnlNewTopic.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTopics.ResumeLayout(False)
        Me.pnlTopics.PerformLayout()
        CType(Me.dgvTopics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlTopic.ResumeLayout(False)
        Me.pnlControls.ResumeLayout(False)
        Me.pnlAnswer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents btnNewTopic As System.Windows.Forms.Label
    Friend WithEvents btnTopics As System.Windows.Forms.Label
    Friend WithEvents ColorBar1 As System.Windows.Forms.Panel
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlNewTopic As System.Windows.Forms.Panel
    Friend WithEvents lblNewTopicTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTopicTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancelTopic As Glass.GlassButton
    Friend WithEvents btnMakeTopic As Glass.GlassButton
    Friend WithEvents txtNewTopicMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnlTopic As System.Windows.Forms.Panel
    Friend WithEvents pnlControls As System.Windows.Forms.Panel
    Friend WithEvents btnMakeAnswer As Glass.GlassButton
    Friend WithEvents btnBackToTopics As Glass.GlassButton
    Friend WithEvents pnlAnswer As System.Windows.Forms.Panel
    Friend WithEvents txtAnswer As System.Windows.Forms.RichTextBox
    Friend WithEvents lblTopicTitle As System.Windows.Forms.Label
    Friend WithEvents btnAnswerCancel As Glass.GlassButton
    Friend WithEvents btnSendAnswer As Glass.GlassButton
    Friend WithEvents btnDeleteTopic As Glass.GlassButton
    Friend WithEvents pnlTopics As System.Windows.Forms.Panel
    Friend WithEvents dgvTopics As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents txtSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTopicsCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pnlMessages As System.Windows.Forms.Panel
    Friend WithEvents btnTopicRefresh As Glass.GlassButton
End Class
