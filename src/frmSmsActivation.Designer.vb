<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSmsActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmsActivation))
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblMainTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblHamraheAval = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblIrancell = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.OliveDrab
        Me.pnlBottom.Controls.Add(Me.lblVersion)
        Me.pnlBottom.Controls.Add(Me.lblTitle)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 365)
        Me.pnlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(591, 35)
        Me.pnlBottom.TabIndex = 4
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblVersion.ForeColor = System.Drawing.Color.White
        Me.lblVersion.Location = New System.Drawing.Point(365, 0)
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
        Me.lblTitle.Location = New System.Drawing.Point(515, 0)
        Me.lblTitle.MinimumSize = New System.Drawing.Size(0, 35)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(76, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "هجره بازار"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMainTitle
        '
        Me.lblMainTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMainTitle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainTitle.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblMainTitle.Image = Global.appControler.My.Resources.Resources.help26
        Me.lblMainTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMainTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(591, 37)
        Me.lblMainTitle.TabIndex = 5
        Me.lblMainTitle.Text = "         راهنمای فعال یا غیر فعال سازی دریافت پیامک تبلیغاتی"
        Me.lblMainTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(591, 111)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'lblHamraheAval
        '
        Me.lblHamraheAval.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHamraheAval.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblHamraheAval.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblHamraheAval.Location = New System.Drawing.Point(0, 94)
        Me.lblHamraheAval.Name = "lblHamraheAval"
        Me.lblHamraheAval.Size = New System.Drawing.Size(591, 27)
        Me.lblHamraheAval.TabIndex = 7
        Me.lblHamraheAval.Text = "همراه اول :"
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(0, 259)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(591, 106)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'lblIrancell
        '
        Me.lblIrancell.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblIrancell.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblIrancell.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblIrancell.Location = New System.Drawing.Point(0, 232)
        Me.lblIrancell.Name = "lblIrancell"
        Me.lblIrancell.Size = New System.Drawing.Size(591, 27)
        Me.lblIrancell.TabIndex = 9
        Me.lblIrancell.Text = "ایرانسل :"
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Location = New System.Drawing.Point(0, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(591, 57)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "   برای دریافت کدهای فعال سازی نرم افزار شما باید دریافت پیامک تبلیغاتی سیم کار" &
    "ت خود را فعال نمایید، برای فعال و یا غیر فعال سازی دریافت پیامک تبلیغاتی مطاب" &
    "ق راهنمای زیر عمل نمایید :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSmsActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(591, 400)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblIrancell)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHamraheAval)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblMainTitle)
        Me.Controls.Add(Me.pnlBottom)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSmsActivation"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "راهنمای فعال یا غیر فعال سازی دریافت پیامک تبلیغاتی"
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBottom As Panel
    Friend WithEvents lblVersion As Label
    Friend WithEvents lblTitle As Label
    Friend WithEvents lblMainTitle As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblHamraheAval As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblIrancell As Label
    Friend WithEvents Label6 As Label
End Class
