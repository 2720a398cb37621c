''' <summary>
''' Paints the bottom panel, title background and three labels' text in AppColor on load, so set
''' AppColor before showing the form.
''' </summary>
Friend Class frmSmsActivation
    Friend AppColor As Color = Color.OliveDrab
    Private Sub frmSmsActivation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pnlBottom.BackColor = AppColor
        lblHamraheAval.ForeColor = AppColor
        lblIrancell.ForeColor = AppColor
        lblMainTitle.ForeColor = AppColor
        lblTitle.BackColor = AppColor
    End Sub
End Class
