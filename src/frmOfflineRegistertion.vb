''' <summary>
''' Runs a two-step offline registration dialog, and which step a Next press performs depends on
''' which panel is visible. In the first step the user enters a masked 16-digit serial and an
''' 8-character second serial. These are saved to AppSecurity, and a request string is shown, built
''' from appControler.MakeFakeSerial and clsComputerInfo.GetMySystemSerial joined by a dot. In the
''' second step the typed activation code goes to RegisterMeOffline along with the stored
''' credentials and serials. Closing before success asks whether to quit, and the outcome is left in
''' isRegisterd and ToEnd.
''' </summary>
Public Class frmOfflineRegistertion

    ''' <summary>
    ''' Set True only after RegisterMeOffline succeeds, and FormClosing closes without prompting
    ''' only when it is True.
    ''' </summary>
    Friend isRegisterd As Boolean = False
    ''' <summary>
    ''' Set True when the user confirms quitting unregistered, and this form never reads it.
    ''' </summary>
    Friend ToEnd As Boolean = False

    Private Sub frmOfflineRegistertion_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not isRegisterd Then
            If MsgBox("تا پیش از ثبت نرم افزار نمی‌توانید از آن استفاده نمایید؛ آیا مایل به خروج از برنامه هستید؟", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                ' Answering No cancels the close, so the dialog stays open.
                e.Cancel = True
            Else
                ToEnd = True
            End If
        End If
    End Sub

    Private Sub frmOfflineRegistertion_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        lblCheckAvailabltyTitle.BackColor = ColorBar1.BackColor
        ' Reset on every load so the form always starts unregistered at the serial step.
        isRegisterd = False
        pnlCheckAviliblty.Visible = True
        pnlVerify.Visible = False
        txtSerail1.Focus()
    End Sub

    ''' <summary>
    ''' Styles lbl as the current step's title and restyles OLDlbl as a finished step marked with
    ''' the check image.
    ''' </summary>
    Private Sub setTitle(lbl As Label, OLDlbl As Label)
        lbl.BackColor = ColorBar1.BackColor
        lbl.ForeColor = Color.White
        lbl.TextAlign = ContentAlignment.MiddleCenter
        lbl.Image = Nothing
        lbl.Font = New Font("Tahoma", 10, FontStyle.Bold)

        OLDlbl.BackColor = Color.White
        OLDlbl.ForeColor = Color.Black
        OLDlbl.Image = My.Resources.Check
        OLDlbl.ImageAlign = ContentAlignment.MiddleLeft
        OLDlbl.TextAlign = ContentAlignment.MiddleRight
        OLDlbl.Font = New Font("Tahoma", 10, FontStyle.Regular)
    End Sub

    Private Sub txtSerail1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSerail1.KeyDown
        ' Any key other than Enter on a complete serial disables txtSerial2, and TextChanged
        ' enables it again when the serial is full.
        If e.KeyCode = Keys.Enter And txtSerail1.Text.Replace("-", "").Length = 16 Then
            txtSerial2.Enabled = True
            txtSerial2.Focus()
        Else
            txtSerial2.Enabled = False
        End If
    End Sub

    Private Sub txtSerail1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSerail1.KeyPress, txtSerial2.KeyPress, txtVerifyCode.KeyPress
        ' Shared by all three inputs, this swallows every character except digits and the
        ' Keys.Back and Keys.Delete codes.
        If Not IsNumeric(e.KeyChar) And Not (e.KeyChar = Convert.ToChar(Keys.Back)) And Not e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.Handled = True
        End If

        ' Enter acts as a Next click only while Next is enabled, so it obeys the same length
        ' rules.
        If e.KeyChar = Chr(Keys.Enter) And btnNext.Enabled = True Then
            btnNext_Click(New Object, New EventArgs)
        End If
    End Sub

    Private Sub txtSerail1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSerail1.TextChanged
        ' Removing the mask's dashes and prompt characters leaves 16 characters only when all four groups are filled.
        If txtSerail1.Text.Replace("-", "").Replace(txtSerail1.PromptChar, "").Length = 16 Then
            txtSerial2.Enabled = True
            txtSerial2.Focus()
        Else
            txtSerial2.Enabled = False
            ' Next is also disabled so an edited first serial cannot be submitted alongside a
            ' still-valid second serial.
            btnNext.Enabled = False
        End If

    End Sub

    Private Sub txtSerial2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSerial2.TextChanged
        If txtSerial2.Text.Length = 8 Then
            btnNext.Enabled = True
            btnNext.Focus()
        Else
            btnNext.Enabled = False
        End If
    End Sub

    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        If pnlCheckAviliblty.Visible Then
            ' The dashes are stripped, so a masked "1111-2222-3333-4444" is stored as
            ' "1111222233334444".
            AppSecurity.Serial1 = txtSerail1.Text.Replace("-", "")
            AppSecurity.Serial2 = txtSerial2.Text
            Dim PrimeKey As New appControler
            ' MakeFakeSerial receives the masked text with its dashes, while GetMySystemSerial
            ' receives the stripped digits.
            txtVerifyTxt.Text = PrimeKey.MakeFakeSerial(txtSerail1.Text, txtSerial2.Text) & "." & clsComputerInfo.GetMySystemSerial(txtSerail1.Text.Replace("-", ""), txtSerial2.Text)
            pnlVerify.Visible = True
            pnlCheckAviliblty.Visible = False
            btnNext.Enabled = False
            setTitle(lblVerifyTitle, lblCheckAvailabltyTitle)
            txtVerifyCode.Focus()
        Else

            Dim PrimeKey As New appControler
            ' Uses the serials saved in AppSecurity during the first step, not the current text
            ' boxes.
            If PrimeKey.RegisterMeOffline(AppSecurity.ApplicationUsername, AppSecurity.ApplicationPassword, AppSecurity.Serial1, AppSecurity.Serial2, txtVerifyCode.Text) Then
                MsgBox("نرم افزار شما با موفقیت ثبت شد.", MsgBoxStyle.Information)
                isRegisterd = True
                ' isRegisterd is set before Close so that FormClosing skips the exit prompt.
                Me.Close()
            Else
                MsgBox("کد فعال سازی معتبر نمی باشد.", MsgBoxStyle.Exclamation)
                ' Clearing the code fires TextChanged, which disables Next again.
                txtVerifyCode.Text = ""
                isRegisterd = False
                txtVerifyCode.Focus()
            End If
        End If
    End Sub

    Private Sub txtVerifyCode_TextChanged(sender As Object, e As System.EventArgs) Handles txtVerifyCode.TextChanged
        ' The activation code needs at least 8 characters, and no upper limit is checked here.
        If txtVerifyCode.Text.Length >= 8 Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub

End Class
