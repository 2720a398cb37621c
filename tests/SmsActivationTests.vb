<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SmsActivationTests
    <Fact>
    Public Sub LoadPaintsWithTheColourItIsGiven()
        Using frm As New frmSmsActivation
            frm.AppColor = Color.Teal
            frm.Show()
            Assert.Equal(Color.Teal, frm.pnlBottom.BackColor)
            Assert.Equal(Color.Teal, frm.lblTitle.BackColor)
            Assert.Equal(Color.Teal, frm.lblIrancell.ForeColor)
            Assert.False(String.IsNullOrEmpty(frm.Label1.Text))
        End Using
    End Sub
End Class
