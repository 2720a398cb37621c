Public Class RegistrationTests
    Implements IDisposable
    ''' <summary>
    ''' Status text shown while a check is running. The tests wait until the label changes away from
    ''' it.
    ''' </summary>
    Private Const Checking As String = "در حال بررسی..." & vbCr & "لطفاً صبور باشید..."
    Private ReadOnly Abilities As UserAbility() = {New UserAbility With {.Id = 1, .AbibilityTitle = "فروش"}}

    Public Sub Dispose() Implements IDisposable.Dispose
        StopStandIn()
    End Sub

    <Fact>
    Public Sub RegistrationEntryChecksTheSerialsAndShowsTheRefusal()
        StartStandIn()
        StartScreens()
        Dim title As String = "", nextOff, codeOff As Boolean, status As String = ""
        WhenShown(Of frmRegistaration)(Sub(frm)
                                           title = frm.lblTitle.Text
                                           ' Next stays disabled until the welcome page finishes
                                           ' reaching the service.
                                           WaitFor(Function() frm.btnNext.Enabled)
                                           frm.btnNext.PerformClick()
                                           ' A 15-digit first serial must disable both Next and
                                           ' the second serial box.
                                           frm.txtSerail1.Text = "123456781234567"
                                           nextOff = Not frm.btnNext.Enabled
                                           codeOff = Not frm.txtSerial2.Enabled
                                           frm.txtSerail1.Text = "1234567812345678"
                                           frm.txtSerial2.Text = "87654321"
                                           frm.btnNext.PerformClick()
                                           WaitFor(Function() frm.lblAvailabltyStatus.Text <> Checking)
                                           status = frm.lblAvailabltyStatus.Text
                                       End Sub)
        Dim isTrial As Boolean = False
        ' The application title passed here is expected as the form's title.
        Dim finished As Boolean = New appControler("user", "pass", "").ShowRegistration("حسابداری", Abilities, isTrial)
        Check()
        Assert.False(finished)
        Assert.Equal("حسابداری", title)
        Assert.True(nextOff)
        Assert.True(codeOff)
        Assert.Equal("سریال و کد وارد شده معتبر نمی‌باشد...", status)
        ' Even after refusal, AppSecurity keeps the username given to the controller and the
        ' entered first serial.
        Assert.Equal("user", MainModule.AppSecurity.ApplicationUsername)
        Assert.Equal("1234567812345678", MainModule.AppSecurity.Serial1)
    End Sub

    <Fact>
    Public Sub TrialIsRefused()
        StartStandIn()
        StartScreens()
        ' The form is shown non-modally here, so the test can drive it without WhenShown.
        Using frm As New frmRegistaration
            frm.Show()
            WaitFor(Function() frm.btnNext.Enabled)
            frm.btnNext.PerformClick()
            ' LinkLabel has no PerformClick, so the click is raised through OnLinkClicked.
            ClickLink(frm.lnkTrial)
            ' The link is re-enabled only once the trial request has returned.
            WaitFor(Function() frm.lnkTrial.Enabled)
            Assert.Equal("نرم افزار شما قادر به ثبت آزمایشی نیست.", frm.lblAvailabltyStatus.Text)
            ' After the refusal, the serial panel must be usable again.
            Assert.True(frm.pnlSerials.Enabled)
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WelcomePageAsksToConnectWhenTheSiteCannotBeReached()
        StopStandIn()
        StartScreens()
        Using frm As New frmRegistaration
            frm.Show()
            WaitFor(Function() frm.lnkCheckInternet.Visible)
            Assert.False(frm.btnNext.Enabled)
            Assert.Equal("لطفا به اینترنت متصل شده و بر روی بررسی اتصال کلیک نمایید.", frm.lblWelcomeStatus.Text)
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SmsActivationHelpOpensWithTheAppsTitleVersionAndColour()
        StartScreens()
        Using frm As New frmRegistaration_Pezeshkyar
            frm.lblTitle.Text = "مطب"
            frm.AppColor = Color.Teal
            frm.Show()
            ClickLink(frm.lnkSMSactivation)
            ' Single also asserts that exactly one help form was opened.
            Dim help As frmSmsActivation = Application.OpenForms.OfType(Of frmSmsActivation).Single()
            Assert.Equal("مطب", help.lblTitle.Text)
            ' The help form copies the version label, title and colour from the form that opened
            ' it.
            Assert.Equal(frm.lblVersion.Text, help.lblVersion.Text)
            Assert.Equal(Color.Teal, help.pnlBottom.BackColor)
            Assert.Equal(Color.Teal, help.lblIrancell.ForeColor)
            help.Close()
            frm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PezeshkyarEntryRefusesTheSerialsAndTheTrial()
        StartStandIn()
        StartScreens()
        Dim status As String = "", trialStatus As String = ""
        WhenShown(Of frmRegistaration_Pezeshkyar)(Sub(frm)
                                                      WaitFor(Function() frm.btnNext.Enabled)
                                                      frm.btnNext.PerformClick()
                                                      frm.txtSerail1.Text = "1234567812345678"
                                                      frm.txtSerial2.Text = "87654321"
                                                      frm.btnNext.PerformClick()
                                                      WaitFor(Function() frm.lblAvailabltyStatus.Text <> Checking)
                                                      status = frm.lblAvailabltyStatus.Text
                                                      ' The trial button's click is raised through its
                                                      ' OnClick method.
                                                      Raise(frm.btnTrialUse, "OnClick", EventArgs.Empty)
                                                      ' Waiting for the button to be re-enabled ensures
                                                      ' the trial answer is in the label.
                                                      WaitFor(Function() frm.btnTrialUse.Enabled)
                                                      trialStatus = frm.lblAvailabltyStatus.Text
                                                  End Sub)
        Dim isTrial As Boolean = False
        ' This uses the parameterless constructor, unlike the other entry test.
        Assert.False(New appControler().ShowPezeshkyarRegistration("مطب", Abilities, isTrial))
        Check()
        Assert.Equal("سریال و کد وارد شده معتبر نمی‌باشد...", status)
        Assert.Equal("نرم افزار شما قادر به ثبت آزمایشی نیست.", trialStatus)
    End Sub
End Class
