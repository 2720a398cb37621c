<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOfflineRegistertion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOfflineRegistertion))
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.btnNext = New Glass.GlassButton()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.lblVerifyTitle = New System.Windows.Forms.Label()
        Me.lblCheckAvailabltyTitle = New System.Windows.Forms.Label()
        Me.ColorBar1 = New System.Windows.Forms.Panel()
        Me.lblWellcome = New System.Windows.Forms.Label()
        Me.pnlSerials = New System.Windows.Forms.Panel()
        Me.txtSerail1 = New System.Windows.Forms.MaskedTextBox()
        Me.txtSerial2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlCheckAviliblty = New System.Windows.Forms.Panel()
        Me.pnlVerify = New System.Windows.Forms.Panel()
        Me.pnlVerifyCode = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtVerifyCode = New System.Windows.Forms.TextBox()
        Me.txtVerifyTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblVerify = New System.Windows.Forms.Label()
        Me.pnlBottom.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.pnlSerials.SuspendLayout()
        Me.pnlCheckAviliblty.SuspendLayout()
        Me.pnlVerify.SuspendLayout()
        Me.pnlVerifyCode.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.OliveDrab
        Me.pnlBottom.Controls.Add(Me.lblVersion)
        Me.pnlBottom.Controls.Add(Me.btnNext)
        Me.pnlBottom.Controls.Add(Me.lblTitle)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 327)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(589, 35)
        Me.pnlBottom.TabIndex = 1
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(363, 0)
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
        Me.btnNext.Font = New System.Drawing.Font("Tahoma", 10.0!)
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
        Me.lblTitle.Font = New System.Drawing.Font("Dast Nevis", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(513, 0)
        Me.lblTitle.MinimumSize = New System.Drawing.Size(0, 35)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(76, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "هجره بازار"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblVerifyTitle)
        Me.pnlTop.Controls.Add(Me.lblCheckAvailabltyTitle)
        Me.pnlTop.Controls.Add(Me.ColorBar1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(589, 37)
        Me.pnlTop.TabIndex = 2
        '
        'lblVerifyTitle
        '
        Me.lblVerifyTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblVerifyTitle.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblVerifyTitle.ForeColor = System.Drawing.Color.DimGray
        Me.lblVerifyTitle.Image = Global.appControler.My.Resources.Resources.BlackCyrcle
        Me.lblVerifyTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVerifyTitle.Location = New System.Drawing.Point(354, 0)
        Me.lblVerifyTitle.MinimumSize = New System.Drawing.Size(0, 32)
        Me.lblVerifyTitle.Name = "lblVerifyTitle"
        Me.lblVerifyTitle.Size = New System.Drawing.Size(127, 34)
        Me.lblVerifyTitle.TabIndex = 3
        Me.lblVerifyTitle.Text = "تایید ثبت نرم افزار"
        Me.lblVerifyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCheckAvailabltyTitle
        '
        Me.lblCheckAvailabltyTitle.BackColor = System.Drawing.Color.OliveDrab
        Me.lblCheckAvailabltyTitle.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblCheckAvailabltyTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblCheckAvailabltyTitle.ForeColor = System.Drawing.Color.White
        Me.lblCheckAvailabltyTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCheckAvailabltyTitle.Location = New System.Drawing.Point(481, 0)
        Me.lblCheckAvailabltyTitle.MinimumSize = New System.Drawing.Size(0, 32)
        Me.lblCheckAvailabltyTitle.Name = "lblCheckAvailabltyTitle"
        Me.lblCheckAvailabltyTitle.Size = New System.Drawing.Size(108, 34)
        Me.lblCheckAvailabltyTitle.TabIndex = 4
        Me.lblCheckAvailabltyTitle.Text = "بررسی اصالت"
        Me.lblCheckAvailabltyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColorBar1
        '
        Me.ColorBar1.BackColor = System.Drawing.Color.OliveDrab
        Me.ColorBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ColorBar1.Location = New System.Drawing.Point(0, 34)
        Me.ColorBar1.Name = "ColorBar1"
        Me.ColorBar1.Size = New System.Drawing.Size(589, 3)
        Me.ColorBar1.TabIndex = 0
        '
        'lblWellcome
        '
        Me.lblWellcome.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblWellcome.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblWellcome.Location = New System.Drawing.Point(0, 0)
        Me.lblWellcome.Name = "lblWellcome"
        Me.lblWellcome.Size = New System.Drawing.Size(589, 89)
        Me.lblWellcome.TabIndex = 3
        Me.lblWellcome.Text = resources.GetString("lblWellcome.Text")
        '
        'pnlSerials
        '
        Me.pnlSerials.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSerials.Controls.Add(Me.txtSerail1)
        Me.pnlSerials.Controls.Add(Me.txtSerial2)
        Me.pnlSerials.Controls.Add(Me.Label2)
        Me.pnlSerials.Controls.Add(Me.Label3)
        Me.pnlSerials.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnlSerials.Location = New System.Drawing.Point(125, 123)
        Me.pnlSerials.Name = "pnlSerials"
        Me.pnlSerials.Size = New System.Drawing.Size(338, 94)
        Me.pnlSerials.TabIndex = 7
        '
        'txtSerail1
        '
        Me.txtSerail1.Location = New System.Drawing.Point(21, 17)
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
        Me.txtSerial2.Location = New System.Drawing.Point(21, 50)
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
        Me.Label2.Location = New System.Drawing.Point(204, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "سریال 16 رقمی :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(234, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "کد 8 رقمی :"
        '
        'pnlCheckAviliblty
        '
        Me.pnlCheckAviliblty.Controls.Add(Me.pnlSerials)
        Me.pnlCheckAviliblty.Controls.Add(Me.lblWellcome)
        Me.pnlCheckAviliblty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCheckAviliblty.Location = New System.Drawing.Point(0, 37)
        Me.pnlCheckAviliblty.Name = "pnlCheckAviliblty"
        Me.pnlCheckAviliblty.Size = New System.Drawing.Size(589, 290)
        Me.pnlCheckAviliblty.TabIndex = 8
        '
        'pnlVerify
        '
        Me.pnlVerify.Controls.Add(Me.pnlVerifyCode)
        Me.pnlVerify.Controls.Add(Me.lblVerify)
        Me.pnlVerify.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlVerify.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pnlVerify.Location = New System.Drawing.Point(0, 37)
        Me.pnlVerify.Name = "pnlVerify"
        Me.pnlVerify.Size = New System.Drawing.Size(589, 290)
        Me.pnlVerify.TabIndex = 9
        '
        'pnlVerifyCode
        '
        Me.pnlVerifyCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVerifyCode.Controls.Add(Me.Label4)
        Me.pnlVerifyCode.Controls.Add(Me.txtVerifyCode)
        Me.pnlVerifyCode.Controls.Add(Me.txtVerifyTxt)
        Me.pnlVerifyCode.Controls.Add(Me.Label1)
        Me.pnlVerifyCode.Location = New System.Drawing.Point(81, 152)
        Me.pnlVerifyCode.Name = "pnlVerifyCode"
        Me.pnlVerifyCode.Size = New System.Drawing.Size(426, 100)
        Me.pnlVerifyCode.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "کد فعال سازی :"
        '
        'txtVerifyCode
        '
        Me.txtVerifyCode.Location = New System.Drawing.Point(22, 49)
        Me.txtVerifyCode.MaxLength = 12
        Me.txtVerifyCode.Name = "txtVerifyCode"
        Me.txtVerifyCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVerifyCode.Size = New System.Drawing.Size(266, 24)
        Me.txtVerifyCode.TabIndex = 3
        Me.txtVerifyCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVerifyTxt
        '
        Me.txtVerifyTxt.Location = New System.Drawing.Point(22, 19)
        Me.txtVerifyTxt.Name = "txtVerifyTxt"
        Me.txtVerifyTxt.ReadOnly = True
        Me.txtVerifyTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVerifyTxt.Size = New System.Drawing.Size(266, 24)
        Me.txtVerifyTxt.TabIndex = 2
        Me.txtVerifyTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(323, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "متن پیامک :"
        '
        'lblVerify
        '
        Me.lblVerify.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVerify.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblVerify.Location = New System.Drawing.Point(0, 0)
        Me.lblVerify.Name = "lblVerify"
        Me.lblVerify.Size = New System.Drawing.Size(589, 138)
        Me.lblVerify.TabIndex = 0
        Me.lblVerify.Text = resources.GetString("lblVerify.Text")
        '
        'frmOfflineRegistertion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(589, 362)
        Me.Controls.Add(Me.pnlVerify)
        Me.Controls.Add(Me.pnlCheckAviliblty)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.pnlBottom)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOfflineRegistertion"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت نرم افزار"
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlSerials.ResumeLayout(False)
        Me.pnlSerials.PerformLayout()
        Me.pnlCheckAviliblty.ResumeLayout(False)
        Me.pnlVerify.ResumeLayout(False)
        Me.pnlVerifyCode.ResumeLayout(False)
        Me.pnlVerifyCode.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnNext As Glass.GlassButton
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents lblVerifyTitle As System.Windows.Forms.Label
    Friend WithEvents lblCheckAvailabltyTitle As System.Windows.Forms.Label
    Friend WithEvents ColorBar1 As System.Windows.Forms.Panel
    Friend WithEvents lblWellcome As System.Windows.Forms.Label
    Friend WithEvents pnlSerials As System.Windows.Forms.Panel
    Friend WithEvents txtSerail1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSerial2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlCheckAviliblty As System.Windows.Forms.Panel
    Friend WithEvents pnlVerify As System.Windows.Forms.Panel
    Friend WithEvents pnlVerifyCode As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtVerifyCode As System.Windows.Forms.TextBox
    Friend WithEvents txtVerifyTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblVerify As System.Windows.Forms.Label
End Class
