Imports appControler.RalnonorService
Class frmRegistaration
    'There is :
    'Images : imgWelcomeStatus
    'Labels : lblWelcomeStatus, lblWelcome, lblVersion, lblTitle, lblAvailabltyStatus, 
    '          lblVerifyStatus, lblGetPropertyStatus
    'Links : lnkCheckInternet, lnkResend
    'Panels :pnlBottom, pnlMain, pnlWelcome, pnlTop, pnlCheckAvailablty, pnlSerials, pnlVerifyCode, pnlVerify,
    '        pnlSetProfile, pnlInformation
    'Buttons : btnNext
    'TxtBoxes : txtSerail1, txtSerial2,txtVerifyCode

    Private CurrentPage As Integer = 0
    ''' <summary>
    ''' Single controller instance shared by every UI handler and worker thread below; all network
    ''' and registration calls (internet check, serial check, verification, user creation, trial) go
    ''' through it.
    ''' </summary>
    Dim app As New appControler
    ''' <summary>
    ''' Result of the last serial check, written by checkAvalaiblty on a worker thread and later
    ''' read by checkVerifyCode, doVerifyDelegate and btnNext_Click page 3 to tell the change-system
    ''' path from the normal verify path.
    ''' </summary>
    Dim appType As appControler.Availablty = appControler.Availablty.NotAvailable
    ''' <summary>
    ''' Gates two things: DoFirstLoad only closes the form when this is True, and FormClosing only
    ''' asks the exit question while it is False, so it must be set before DoFirstLoad is called.
    ''' </summary>
    Dim isRegisterd As Boolean = False
    Friend isTrial As Boolean = True
    ''' <summary>
    ''' Set to True only when the user confirms leaving from the FormClosing prompt, so a caller can
    ''' tell an abandoned registration from a finished one.
    ''' </summary>
    Friend ToEnd As Boolean = False
    ''' <summary>
    ''' Accent colour applied in Load and by setTitle; assign it before the form loads, because Load
    ''' copies it into the controls once.
    ''' </summary>
    Friend AppColor As Color = Color.OliveDrab
    Friend appDarkColor As Color = Color.DarkOliveGreen
    ''' <summary>
    ''' Set to True just before the form closes after a successful registration path, through
    ''' DoFirstLoad.
    ''' </summary>
    Friend FinishRegistarition As Boolean = False
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Runs on a worker thread started by Load or by the check-internet link; the network call
    ''' blocks here, then the result is handed to the UI-thread handler.
    ''' </summary>
    Private Sub CheckInternet()
        DoInternetDelegate(app.CheckInternetConnection())
    End Sub
    ''' <summary>
    ''' When called from the worker thread, InvokeRequired is True, so the method re-invokes itself
    ''' on the UI thread with the same status; the Else branch then changes controls only on the UI
    ''' thread.
    ''' </summary>
    Private Sub DoInternetDelegate(status As Boolean)
        If btnNext.InvokeRequired Then
            Dim d As New DoDelegateBool(AddressOf DoInternetDelegate)
            Me.Invoke(d, New Object() {status})
        Else
            ' Connected: Next is enabled and the retry link hidden. Not connected: Next stays
            ' disabled and the retry link appears so the user can start another check.
            If status Then
                btnNext.Enabled = True
                lnkCheckInternet.Visible = False
                lblWelcomeStatus.Text = "شما به اینترنت متصل هستید، بر روی ادامه کلیک کنید."
                imgWelcomeStatus.Image = My.Resources.network48

                btnNext.Focus()
            Else
                btnNext.Enabled = False
                lnkCheckInternet.Visible = True
                lblWelcomeStatus.Text = "لطفا به اینترنت متصل شده و بر روی بررسی اتصال کلیک نمایید."
                imgWelcomeStatus.Image = My.Resources.network_cable_48
            End If
        End If
    End Sub
    ''' <summary>
    ''' Worker-thread step for page 1. Dashes are removed from the first serial before the call, so
    ''' "1234-5678-9012-3456" is sent as 16 characters; the result is stored in appType for the
    ''' UI-thread handler.
    ''' </summary>
    Private Sub checkAvalaiblty()
        appType = app.checkAvailablty(txtSerail1.Text.Replace("-", ""), txtSerial2.Text, 0)
        DoAvailabltyDelegate()
    End Sub
    ''' <summary>
    ''' Marshals to the UI thread through DoDelegates, then moves the wizard to the page that
    ''' matches appType and sets CurrentPage so the next Next click runs the right step.
    ''' </summary>
    Private Sub DoAvailabltyDelegate()
        If btnNext.InvokeRequired Then
            Dim d As New DoDelegates(AddressOf DoAvailabltyDelegate)
            Me.Invoke(d)
        Else
            Select Case appType
                ' Unknown system needing a profile: mark the serial step done, prefill the system
                ' name and go to the profile page (page 2); Next stays disabled until
                ' txtFName_TextChanged finds the required fields filled.
                Case appControler.Availablty.NeedFirstRegistration
                    isRegisterd = False
                    setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                    txtSystemName.Text = app.GetSystemName()

                    pnlCheckAvailablty.Visible = False
                    pnlSetProfile.Visible = True

                    btnNext.Enabled = False
                    CurrentPage = 2
                    txtFName.Focus()
                ' Marks two steps done at once, because setTitle only styles the two labels it
                ' receives. app.newRegistration runs here on the UI thread before the verify page
                ' (page 3) is shown.
                Case appControler.Availablty.NeedNewRegistration
                    setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                    setTitle(lblVerifyTitle, lblGetProfileTitle)
                    txtSystemName.Text = app.GetSystemName()

                    app.newRegistration()
                    MsgBox("نرم افزار شما قبلاً ثبت شده است و نیازمند کد فعال سازی است.")
                    pnlVerifyCode.Enabled = True
                    pnlVerify.Visible = True
                    pnlCheckAvailablty.Visible = False

                    txtVerifyCode.Enabled = True
                    txtVerifyCode.Focus()
                    CurrentPage = 3

                ' Same as the previous case but without calling app.newRegistration: the code is
                ' only asked for on the verify page.
                Case appControler.Availablty.NeedVerifyCode
                    setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                    setTitle(lblVerifyTitle, lblGetProfileTitle)
                    txtSystemName.Text = app.GetSystemName()
                    MsgBox("نرم افزار شما قبلاً ثبت شده است و نیازمند کد فعال سازی است.")
                    pnlVerifyCode.Enabled = True
                    pnlVerify.Visible = True
                    pnlCheckAvailablty.Visible = False
                    txtVerifyCode.Enabled = True
                    txtVerifyCode.Focus()
                    CurrentPage = 3

                ' Invalid serial: show the error, clear both serial boxes and re-enable the serial
                ' panel so the user can retype; Next stays disabled until txtSerial2 again holds 8
                ' characters.
                Case appControler.Availablty.NotAvailable
                    imgAvailabltyStatus.Image = My.Resources.error48
                    lblAvailabltyStatus.Text = "سریال و کد وارد شده معتبر نمی‌باشد..."
                    isRegisterd = False
                    pnlSerials.Enabled = True
                    txtSerail1.Clear()
                    txtSerial2.Clear()
                    btnNext.Enabled = False
                    txtSerail1.Focus()
                ' Already registered. If the admin password is required, jump to the password page
                ' (page 4) with three steps marked done, focusing the username box only when a
                ' username is required; otherwise finish at once through DoFirstLoad.
                Case appControler.Availablty.Registerd


                    If GetAdminPassword Then
                        MsgBox("نرم افزار شما پیش از این ثبت شده است؛ شما می‌توانید هم اکنون با تعیین کلمه عبور از نرم افزار لذت ببرید..", vbInformation)
                        setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                        setTitle(lblVerifyTitle, lblGetProfileTitle)
                        setTitle(lblPasswordTitle, lblVerifyTitle)
                        pnlGetPassword.Visible = True
                        pnlCheckAvailablty.Visible = False
                        btnNext.Enabled = False
                        If GetAdminUsername Then
                            txtUsername.Focus()
                        Else
                            txtPassword.Focus()
                        End If

                        CurrentPage = 4
                    Else
                        MsgBox("نرم افزار شما پیش از این ثبت شده است؛ می‌توانید از نرم افزار لذت ببرید.", vbInformation)
                        isRegisterd = True
                        isTrial = False
                        DoFirstLoad()
                    End If

                ' Moving the licence to another system: the change-system panel is shown, but its
                ' code panel stays disabled until btnChangeSystem_Click requests a code and fills
                ' the system list.
                Case appControler.Availablty.ChangeSystem
                    setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                    setTitle(lblVerifyTitle, lblGetProfileTitle)
                    lblVerifyTitle.Text = "تغییر سیستم"

                    btnChangeSystem.Enabled = True
                    pnlChangeSystemVerifyCode.Enabled = False

                    pnlChangeSystem.Visible = True
                    pnlCheckAvailablty.Visible = False

                    txtChangeSystemVerify.Focus()
                    CurrentPage = 3
                ' Expired, Blocked and HardErorr reset the serial inputs the same way as
                ' NotAvailable and differ only in the message.
                Case appControler.Availablty.Expired
                    imgAvailabltyStatus.Image = My.Resources.error48
                    lblAvailabltyStatus.Text = "تاریخ اعتبار نرم افزار شما به پایان رسیده است..."
                    isRegisterd = False
                    pnlSerials.Enabled = True
                    txtSerail1.Clear()
                    txtSerial2.Clear()
                    btnNext.Enabled = False
                    txtSerail1.Focus()

                Case appControler.Availablty.Blocked
                    imgAvailabltyStatus.Image = My.Resources.error48
                    lblAvailabltyStatus.Text = "نرم افزار شما بلاک شده است..."
                    isRegisterd = False
                    pnlSerials.Enabled = True
                    txtSerail1.Clear()
                    txtSerial2.Clear()
                    btnNext.Enabled = False
                    txtSerail1.Focus()

                Case appControler.Availablty.HardErorr
                    imgAvailabltyStatus.Image = My.Resources.error48
                    lblAvailabltyStatus.Text = "خطایی در بررسی اصالت نرم افزار شما رخ داد..." & vbCr & "لطفاً دوباره امتحان نمایید."
                    isRegisterd = False
                    pnlSerials.Enabled = True
                    txtSerail1.Clear()
                    txtSerial2.Clear()
                    btnNext.Enabled = False
                    txtSerail1.Focus()

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Worker-thread step for page 3. On the change-system path the code is checked with
    ''' ChangeMySystem; otherwise with checkVerifyCode. Both receive txtSystemName, which
    ''' btnNext_Click fills from the combo box on the change-system path.
    ''' </summary>
    Private Sub checkVerifyCode()
        If appType = appControler.Availablty.ChangeSystem Then
            doVerifyDelegate(app.ChangeMySystem(txtChangeSystemVerify.Text, txtSystemName.Text))
        Else
            doVerifyDelegate(app.checkVerifyCode(txtVerifyCode.Text, txtSystemName.Text))
        End If
    End Sub
    ''' <summary>
    ''' UI-thread handler for the verification result, reached through DoDelegateBool when called
    ''' from the worker.
    ''' </summary>
    Private Sub doVerifyDelegate(status As Boolean)
        If btnNext.InvokeRequired Then
            Dim d As New DoDelegateBool(AddressOf doVerifyDelegate)
            Me.Invoke(d, New Object() {status})
        Else
            If status Then
                ' The visibility of the password-step label decides whether a password page
                ' follows; when it does, the profile email and mobile are copied into the password
                ' form as defaults.
                If lblPasswordTitle.Visible Then
                    isTrial = False
                    setTitle(lblPasswordTitle, lblVerifyTitle)
                    txtPasswordEmail.Text = txtEmail.Text
                    txtPasswordMobile.Text = txtMobile.Text
                    pnlVerify.Visible = False
                    pnlChangeSystem.Visible = False
                    pnlGetPassword.Visible = True
                    btnNext.Enabled = False
                    CurrentPage = 4
                Else
                    MsgBox("نرم افزار شما با موفقیت ثبت شد.", vbInformation)
                    isRegisterd = True
                    isTrial = False
                    DoFirstLoad()
                End If
            Else
                ' On failure only the panel of the active path is reset, chosen by appType, so the
                ' user can type the code again; Next is disabled until the code box again holds 7
                ' characters.
                If appType = appControler.Availablty.ChangeSystem Then
                    imgChangeSystem.Image = My.Resources.error48
                    imgChangeSystem.Visible = True
                    lblChangeSystemStatus.Text = "کد تأیید معتبر نمی باشد!"
                    lblChangeSystemStatus.Visible = True
                    pnlChangeSystemVerifyCode.Enabled = True
                    txtChangeSystemVerify.Clear()
                    txtChangeSystemVerify.Focus()
                Else
                    imgVerifyStatus.Image = My.Resources.error48
                    imgAvailabltyStatus.Visible = True
                    lblVerifyStatus.Text = "کد تأیید معتبر نمی باشد!"
                    lblVerifyStatus.Visible = True
                    pnlVerifyCode.Enabled = True
                    txtVerifyCode.Clear()
                    txtVerifyCode.Focus()
                End If
                btnNext.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Final step of every success path: closes the form only when isRegisterd is True, and because
    ''' it is True, FormClosing lets the close go through without asking.
    ''' </summary>
    Private Sub DoFirstLoad()
        If isRegisterd Then
            FinishRegistarition = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Worker-thread step for page 2. Builds the person record from the profile boxes, removing
    ''' dashes from the mobile and phone numbers, and sends it through app.RegisterMe.
    ''' </summary>
    Private Sub RegisterMyInfo()
        Dim info As RalnonorService.IRalnonorServicePeople
        info.Firstname = txtFName.Text
        info.Lastname = txtLName.Text
        info.Email = txtEmail.Text
        info.Mobile = txtMobile.Text.Replace("-", "")
        info.Phone = txtPhone.Text.Replace("-", "")
        info.NatCode = txtnatCode.Text

        DoRegisterMe(app.RegisterMe(info))
    End Sub
    ''' <summary>
    ''' UI-thread handler for the profile answer. Success moves to the verify page (page 3); each
    ''' listed failure re-enables the profile panel and Next and names the missing field. Any other
    ''' answer changes nothing, so the panel stays disabled.
    ''' </summary>
    Private Sub DoRegisterMe(answer As IRalnonorServicePepoleRegistrationAnswer)
        If btnNext.InvokeRequired Then
            Dim d As New DoDelegatesAnswer(AddressOf DoRegisterMe)
            Me.Invoke(d, New Object() {answer})
        Else
            If answer = IRalnonorServicePepoleRegistrationAnswer.succeed Then
                setTitle(lblVerifyTitle, lblGetProfileTitle)
                pnlVerify.Visible = True
                pnlSetProfile.Visible = False
                btnNext.Enabled = False
                txtVerifyCode.Enabled = True
                CurrentPage = 3
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.Failed Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "در ثبت اطلاعات شما خطایی رخ داد..." & vbCr & "لطفاً بعداً تلاش نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.AddressIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات آدرس را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.Doc1IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات تصویر اول را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.Doc2IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات تصویر دوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.Doc3IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات تصویر سوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.MobileIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات تلفن همراه را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.NameIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات نام خود را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.NatCodeIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات کد ملی را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.Other1IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات اطلاعات تکمیلی اول را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.Other2IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات اطلاعات تکمیلی دوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.Other3IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات اطلاعات تکمیلی سوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.PhoneIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات تلفن ثابت را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = IRalnonorServicePepoleRegistrationAnswer.PostalCodeIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & vbCr & "برای ثبت اطلاعات کد پستی را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            End If
        End If
    End Sub
    ''' <summary>
    ''' While unregistered, closing asks for confirmation: No cancels the close, Yes sets ToEnd.
    ''' Once registered, the form closes with no question.
    ''' </summary>
    Private Sub frmRegistaration_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If isRegisterd = False Then
            If MsgBox("تا پیش از ثبت نرم افزار نمی‌توانید از آن استفاده نمایید؛ آیا مایل به خروج از برنامه هستید؟", vbQuestion + vbYesNo) = vbNo Then
                e.Cancel = True
            Else
                ToEnd = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies AppColor to the bar, links and Next button, shows the version, resets the wizard to
    ''' the welcome page (page 0) and starts the internet check on a background thread so the form
    ''' appears while the check runs.
    ''' </summary>
    Private Sub frmRegistaration_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ColorBar1.BackColor = AppColor
        pnlBottom.BackColor = AppColor
        lnkChangeSystemVerifyCodeResend.LinkColor = AppColor
        lnkCheckInternet.LinkColor = AppColor
        lnkImg1.LinkColor = AppColor
        lnkImg2.LinkColor = AppColor
        lnkImg3.LinkColor = AppColor
        lnkResend.LinkColor = AppColor
        lnkSMSactivation.LinkColor = AppColor
        lnkSMSactive.LinkColor = AppColor
        lnkTrial.LinkColor = AppColor
        btnNext.BackColor = AppColor
        btnNext.InnerBorderColor = appDarkColor
        btnNext.ShineColor = appDarkColor
        lblVersion.Text = "(" & My.Application.Info.Version.ToString & ")"
        isRegisterd = False
        CurrentPage = 0
        pnlWelcome.Visible = True
        pnlCheckAvailablty.Visible = False
        btnNext.Enabled = False
        lblWelcomeStatus.Text = "درحال بررسی اتصال به اینترنت..."
        imgWelcomeStatus.Image = My.Resources.loading
        lnkCheckInternet.Visible = False
        lblWelcomeTitle.BackColor = AppColor
        lblWelcomeTitle.ForeColor = Color.White
        lblWelcomeTitle.TextAlign = ContentAlignment.MiddleCenter
        lblWelcomeTitle.Image = Nothing
        Dim checkThread As New System.Threading.Thread(AddressOf CheckInternet)
        checkThread.Start()
    End Sub
    ''' <summary>
    ''' Retry: starts a new background check; the same handler updates the welcome page when it
    ''' finishes.
    ''' </summary>
    Private Sub lnkCheckInternet_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCheckInternet.LinkClicked
        Dim checkThread As New System.Threading.Thread(AddressOf CheckInternet)
        checkThread.Start()
    End Sub
    ''' <summary>
    ''' Styles lbl as the current step (accent colour, white bold text) and OLDlbl as completed
    ''' (white, check image on the left, regular text). Calling it in a chain, as with profile then
    ''' verify then password, marks several steps done at once.
    ''' </summary>
    Private Sub setTitle(lbl As Label, OLDlbl As Label)
        lbl.BackColor = AppColor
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
    ''' <summary>
    ''' Next dispatches on CurrentPage: 0 welcome, 1 serial check, 2 profile, 3 verify code or
    ''' change system, 4 admin password. Pages 1 to 4 show a loading status, disable the inputs and
    ''' Next, and run the network step on a new thread; the thread's UI handler re-enables what is
    ''' needed.
    ''' </summary>
    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        Select Case CurrentPage
            ' The welcome page only switches panels and needs no network call.
            Case 0
                pnlCheckAvailablty.Visible = True
                pnlWelcome.Visible = False
                btnNext.Enabled = False
                setTitle(lblCheckAvailabltyTitle, lblWelcomeTitle)
                CurrentPage = 1
                txtSerail1.Focus()
            Case 1
                lblAvailabltyStatus.Text = "در حال بررسی..." & vbCr & "لطفاً صبور باشید..."
                lblAvailabltyStatus.Visible = True
                imgAvailabltyStatus.Image = My.Resources.loading
                imgAvailabltyStatus.Visible = True
                pnlSerials.Enabled = False
                btnNext.Enabled = False
                Dim checkThread As New System.Threading.Thread(AddressOf checkAvalaiblty)
                checkThread.Start()
            Case 2

                lblGetPropertyStatus.Text = "در حال بررسی..." & vbCr & "لطفاً صبور باشید..."
                lblGetPropertyStatus.Visible = True
                imgGetPropertyStatus.Image = My.Resources.loading
                imgGetPropertyStatus.Visible = True

                pnlInformation.Enabled = False
                btnNext.Enabled = False
                Dim checkThread As New System.Threading.Thread(AddressOf RegisterMyInfo)
                checkThread.Start()
            Case 3
                lblVerifyStatus.Text = "در حال بررسی..." & vbCr & "لطفاً صبور باشید..."
                lblVerifyStatus.Visible = True
                imgVerifyStatus.Image = My.Resources.loading
                imgVerifyStatus.Visible = True
                ' Both the verify panel and the change-system panel get the loading status,
                ' because only one of them is visible and the same page number serves both paths.
                pnlVerifyCode.Enabled = False

                lblChangeSystemStatus.Text = "در حال بررسی..." & vbCr & "لطفاً صبور باشید..."
                lblChangeSystemStatus.Visible = True
                imgChangeSystem.Image = My.Resources.loading
                imgChangeSystem.Visible = True
                pnlChangeSystemVerifyCode.Enabled = False


                btnNext.Enabled = False
                ' On the change-system path the system chosen in the combo box becomes the name
                ' sent with the code.
                If appType = appControler.Availablty.ChangeSystem Then
                    txtSystemName.Text = cmbSystemName.Text
                End If
                Dim checkThread As New System.Threading.Thread(AddressOf checkVerifyCode)
                checkThread.Start()
            Case 4
                lblPasswordStatus.Text = "در حال بررسی..." & vbCr & "لطفاً صبور باشید..."
                lblPasswordStatus.Visible = True
                imgPasswordStatus.Image = My.Resources.loading
                imgPasswordStatus.Visible = True
                pnlPassword.Enabled = False
                Dim checkThread As New System.Threading.Thread(AddressOf CheckPassword)
                checkThread.Start()

        End Select
    End Sub
    ''' <summary>
    ''' These flags choose which fields the password page asks for and whether it is shown; all
    ''' default to True and are set by the caller before the form is shown.
    ''' </summary>
    Friend Property GetAdminPassword As Boolean = True
    Friend Property GetAdminUsername As Boolean = True
    Friend Property GetAdminEmail As Boolean = True
    Friend Property GetAdminMobile As Boolean = True
    Friend Property GetAdminPasswordAfterTrial As Boolean = True
    ''' <summary>
    ''' List of abilities granted to the new admin user: each one is copied with Value set to True.
    ''' It must be assigned before CheckPassword reaches its user-creation branch.
    ''' </summary>
    Friend ApplicationAbilities() As UserAbility
    ''' <summary>
    ''' Runs on a worker thread. The checks run in order, and the first one that fails sends its
    ''' code to DoPasswordDelegate: "1" password shorter than 6 characters or containing a single
    ''' quote, "2" invalid email, "3" empty username, "4" empty mobile. Otherwise the user is
    ''' created and "5" or "6" reports the outcome.
    ''' </summary>
    Private Sub CheckPassword()
        If txtPassword.Text.Length < 6 Or InStr(txtPassword.Text, "'") > 0 Then
            DoPasswordDelegate("1")
        ElseIf GetAdminEmail And Not IsValidEmail(txtPasswordEmail.Text) Then
            DoPasswordDelegate("2")
        ElseIf GetAdminUsername And txtUsername.Text = "" Then
            DoPasswordDelegate("3")
        ElseIf GetAdminMobile And txtMobile.Text = "" Then
            DoPasswordDelegate("4")
        Else
            Dim Newuser As New User
            If GetAdminUsername Then
                Newuser.Username = txtUsername.Text
            Else
                ' When no username is asked for, a fixed default name is used instead.
                Newuser.Username = "مدیر"
            End If
            ' The password is stored as the text of String.GetHashCode, not as the typed value.
            Newuser.Password = txtPassword.Text.GetHashCode.ToString
            Newuser.Email = txtPasswordEmail.Text
            Newuser.Mobile = txtPasswordMobile.Text
            Newuser.Abilities = ApplicationAbilities.Select(Function(p) New UserAbility With {.Id = p.Id, .Value = True}).ToList
            If app.AddUser(Newuser) Then
                DoPasswordDelegate("5")
            Else
                DoPasswordDelegate("6")
            End If
        End If
    End Sub
    ''' <summary>
    ''' UI-thread handler that maps CheckPassword's codes to a message and focuses the field to
    ''' correct; code "5" finishes registration through DoFirstLoad.
    ''' </summary>
    Private Sub DoPasswordDelegate(Erorr As String)
        If btnNext.InvokeRequired Then
            Dim d As New DoStringDelegates(AddressOf DoPasswordDelegate)
            Me.Invoke(d, New Object() {Erorr})
        Else
            Select Case Erorr
                Case "1"
                    lblPasswordStatus.Text = "کلمه عبور را به درستی وارد نمایید."
                    txtPassword.Focus()
                    txtPassword.SelectAll()
                Case "2"
                    lblPasswordStatus.Text = "Email را به درستی وارد نمایید."
                    txtPasswordEmail.Focus()
                    txtPasswordEmail.SelectAll()
                Case "3"
                    lblPasswordStatus.Text = "نام کاربری را به درستی وارد نمایید."
                    txtUsername.Focus()
                    txtUsername.SelectAll()
                Case "4"
                    lblPasswordStatus.Text = "تلفن همراه را به درستی وارد نمایید."
                    txtPasswordMobile.Focus()
                    txtPasswordMobile.SelectAll()
                Case "5"
                    MsgBox("نرم افزار شما به طور کامل ثبت شده است؛ اکنون میتوانید از نرم افزار لذت ببرید.", vbQuestion)
                    isRegisterd = True
                    DoFirstLoad()
                Case "6"
                    lblPasswordStatus.Text = "ثبت کاربر با خطا همراه بود!" & vbCr & "لطفاً بعداً تلاش نمایید..."

            End Select
            ' These three lines run after every code, including "5", so each non-success code
            ' leaves the panel editable and Next disabled until the password inputs change.
            imgPasswordStatus.Image = My.Resources.error48
            pnlPassword.Enabled = True
            btnNext.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Enter moves to the second serial box only when the first holds 16 characters after removing
    ''' dashes; any other key disables the second box.
    ''' </summary>
    Private Sub txtSerail1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSerail1.KeyDown
        If e.KeyCode = Keys.Enter And txtSerail1.Text.Replace("-", "").Length = 16 Then
            txtSerial2.Enabled = True
            txtSerial2.Focus()
        Else
            txtSerial2.Enabled = False
        End If
    End Sub
    Private Sub txtSerail1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSerail1.TextChanged
        ' The masked box counts both dashes and its prompt characters, so both are removed before
        ' counting; only a fully typed 16-character serial unlocks the second box.
        If txtSerail1.Text.Replace("-", "").Replace(txtSerail1.PromptChar, "").Length = 16 Then
            txtSerial2.Enabled = True
            txtSerial2.Focus()
        Else
            txtSerial2.Enabled = False
            btnNext.Enabled = False
        End If
    End Sub
    Private Sub txtSerial2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSerial2.TextChanged
        ' The second serial enables Next at exactly 8 characters; at 7 or 9 Next is disabled.
        If txtSerial2.Text.Length = 8 Then
            btnNext.Enabled = True
            btnNext.Focus()
        Else
            btnNext.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Asks for a new verification code; any exception text is shown to the user in a message box.
    ''' </summary>
    Private Sub lnkResend_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkResend.LinkClicked
        Try
            app.VerifyCodeResend()
            MsgBox("درخواست شما ارسال شد.", vbInformation)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' A verification code is taken as complete at exactly 7 characters, which enables Next for
    ''' page 3.
    ''' </summary>
    Private Sub txtVerifyCode_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtVerifyCode.TextChanged
        If txtVerifyCode.Text.Length = 7 Then
            btnNext.Enabled = True
            btnNext.Focus()
        Else
            btnNext.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Requests the change-system code, then fills the combo box from the comma-separated system
    ''' list, one item per name, and selects the first item. After that the code panel is enabled,
    ''' and the button is disabled so the request is sent once.
    ''' </summary>
    Private Sub btnChangeSystem_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeSystem.Click
        app.ChangeMySystemRequest()
        cmbSystemName.Items.Clear()
        For Each sys As String In Split(app.GetListOfSystems(), ",")
            cmbSystemName.Items.Add(sys)
        Next
        cmbSystemName.SelectedIndex = 0
        btnChangeSystem.Enabled = False
        btnNext.Enabled = False

        pnlChangeSystemVerifyCode.Enabled = True
        txtChangeSystemVerify.Enabled = True
    End Sub
    ''' <summary>
    ''' The same 7-character rule as txtVerifyCode, for the change-system code.
    ''' </summary>
    Private Sub txtChangeSystemVerify_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtChangeSystemVerify.TextChanged
        If txtChangeSystemVerify.Text.Length = 7 Then
            btnNext.Enabled = True
            btnNext.Focus()
        Else
            btnNext.Enabled = False
        End If
    End Sub
    Private Sub lnkChangeSystemVerifyCodeResend_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkChangeSystemVerifyCodeResend.LinkClicked
        app.ChangeSystemVerifyCodeResend()
        MsgBox("درخواست شما ارسال شد.", vbInformation)
    End Sub
    ''' <summary>
    ''' Enter moves focus to the next control; every character that IsNumeric rejects, other than
    ''' Back and Delete, is suppressed, so '5' is typed and 'a' is dropped.
    ''' </summary>
    Private Sub NumberText_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMobile.KeyPress, txtPasswordMobile.KeyPress
        If e.KeyChar = vbCr Then
            SendKeys.Send("{Tab}")
        End If
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Convert.ToChar(Keys.Back) And _
                e.KeyChar <> Convert.ToChar(Keys.Delete) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Enter acts as Tab in the listed text boxes, moving through the form without the mouse.
    ''' </summary>
    Private Sub txtName_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtLName.KeyDown, txtFName.KeyDown, txtEmail.KeyDown, txtnatCode.KeyDown, txtPassword.KeyDown, txtPasswordEmail.KeyDown, txtUsername.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    ''' <summary>
    ''' Enter in the phone or email box presses Next when it is enabled, so the profile can be sent
    ''' from the keyboard.
    ''' </summary>
    Private Sub txtPhone_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPhone.KeyDown, txtEmail.KeyDown
        If btnNext.Enabled And e.KeyCode = Keys.Enter Then
            btnNext_Click(New Object(), New EventArgs())

        End If
    End Sub
    ''' <summary>
    ''' Warns about an invalid email when focus leaves the box; the check comes from
    ''' app.IsValidEmail.
    ''' </summary>
    Private Sub txtEmail_LostFocus(sender As Object, e As System.EventArgs) Handles txtEmail.LostFocus
        If Not app.IsValidEmail(txtEmail.Text) Then
            MsgBox("رایانامه وارد شده معتبر نیست")
        End If
    End Sub
    ''' <summary>
    ''' Next on the profile page is enabled only when first name, last name, national code and phone
    ''' are non-empty and the email is valid; RegisterMyInfo then sends the values.
    ''' </summary>
    Private Sub txtFName_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFName.TextChanged, txtLName.TextChanged, txtnatCode.TextChanged, txtMobile.TextChanged, txtEmail.TextChanged
        If txtFName.Text <> "" And txtLName.Text <> "" And txtnatCode.Text <> "" And app.IsValidEmail(txtEmail.Text) And txtPhone.Text <> "" Then
            btnNext.Enabled = True

        Else
            btnNext.Enabled = False
        End If
    End Sub
    Private Sub txtMobile_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtMobile.TextChanged
        ' An 11-digit mobile number, counted without dashes, moves focus to the next control on
        ' its own.
        If txtMobile.Text.Replace("-", "").Length = 11 Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub txtPhone_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPhone.TextChanged
        ' The same automatic move for the phone box at 11 digits without dashes.
        If txtPhone.Text.Replace("-", "").Length = 11 Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    Private Sub txtnatCode_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtnatCode.TextChanged
        ' The national code moves focus on at exactly 10 characters.
        If txtnatCode.Text.Length = 10 Then
            SendKeys.Send("{Tab}")
        End If
    End Sub
    ''' <summary>
    ''' Opens the SMS activation form without blocking this one, passing the title, version text and
    ''' accent colour so it looks the same.
    ''' </summary>
    Private Sub lnkSMSactivation_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSMSactivation.LinkClicked
        Dim sActive As New frmSmsActivation
        sActive.lblTitle.Text = lblTitle.Text
        sActive.lblVersion.Text = lblVersion.Text
        sActive.AppColor = AppColor
        sActive.Show()
    End Sub
    ''' <summary>
    ''' Starts trial registration on a worker thread and locks the serial panel, Next and this link
    ''' until TrialDelegate reports the result.
    ''' </summary>
    Private Sub lnkTrial_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTrial.LinkClicked
        pnlSerials.Enabled = False
        btnNext.Enabled = False
        lnkTrial.Enabled = False
        lblAvailabltyStatus.Text = "در حال بررسی..." & vbCr & "لطفاً صبور باشید..."
        lblAvailabltyStatus.Visible = True
        imgAvailabltyStatus.Image = My.Resources.loading
        imgAvailabltyStatus.Visible = True
        Dim checkThread As New System.Threading.Thread(AddressOf RegisterMeTrial)
        checkThread.Start()
    End Sub
    Private Sub RegisterMeTrial()
        TrialDelegate(app.RegisterMeAsTrial())
    End Sub
    ''' <summary>
    ''' UI-thread handler for the trial result. The three error statuses re-enable the serial panel
    ''' and trial link with a message. Any other status counts as success and either goes to the
    ''' password page (page 4) or finishes at once, as GetAdminPasswordAfterTrial decides.
    ''' </summary>
    Private Sub TrialDelegate(status As IRalnonorServiceTrialRegistration)
        If btnNext.InvokeRequired Then
            Dim d As New DoDelegateTrial(AddressOf TrialDelegate)
            Me.Invoke(d, New Object() {status})
        Else

            If status = IRalnonorServiceTrialRegistration.AppIsNotAvailable Then

                lblAvailabltyStatus.Text = "نرم افزار شما قادر به ثبت آزمایشی نیست."
                lblAvailabltyStatus.Visible = True
                imgAvailabltyStatus.Image = My.Resources.error48
                imgAvailabltyStatus.Visible = True
                lnkTrial.Enabled = True
                pnlSerials.Enabled = True
            ElseIf status = IRalnonorServiceTrialRegistration.HardErorr Then
                lblAvailabltyStatus.Text = "در هنگام ثبت خطایی رخ داد،" & vbCr & "لطفا مجدداً امتحان کنید."
                lblAvailabltyStatus.Visible = True
                imgAvailabltyStatus.Image = My.Resources.error48
                imgAvailabltyStatus.Visible = True
                lnkTrial.Enabled = True
                pnlSerials.Enabled = True

            ElseIf status = IRalnonorServiceTrialRegistration.Expired Then
                lblAvailabltyStatus.Text = "اعتبار نرم افزار شما به پایان رسیده است،" & vbCr & "امکان ثبت آزمایشی موجود نیست."
                lblAvailabltyStatus.Visible = True
                imgAvailabltyStatus.Image = My.Resources.error48
                imgAvailabltyStatus.Visible = True
                lnkTrial.Enabled = True
                pnlSerials.Enabled = True
            Else
                ' On success isTrial stays True, unlike the serial paths, which set it to False.
                If GetAdminPasswordAfterTrial Then
                    isTrial = True
                    setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                    setTitle(lblVerifyTitle, lblGetProfileTitle)
                    setTitle(lblPasswordTitle, lblVerifyTitle)
                    txtPasswordEmail.Text = txtEmail.Text
                    txtPasswordMobile.Text = txtMobile.Text
                    pnlVerify.Visible = False
                    pnlCheckAvailablty.Visible = False
                    pnlChangeSystem.Visible = False
                    pnlGetPassword.Visible = True
                    btnNext.Enabled = False
                    CurrentPage = 4
                Else
                    MsgBox("نرم افزار شما با موفقیت ثبت شد.", vbInformation)
                    isRegisterd = True
                    isTrial = True
                    DoFirstLoad()
                End If

            End If

        End If
    End Sub


    ''' <summary>
    ''' Same as lnkSMSactivation: opens the SMS activation form with this form's title, version and
    ''' colour.
    ''' </summary>
    Private Sub lnkSMSactive_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSMSactive.LinkClicked
        Dim sActive As New frmSmsActivation
        sActive.lblTitle.Text = lblTitle.Text
        sActive.lblVersion.Text = lblVersion.Text
        sActive.AppColor = AppColor
        sActive.Show()
    End Sub

    ''' <summary>
    ''' Runs when any of the four password-page boxes changes, checking the inputs against the
    ''' GetAdmin flags before Next is set.
    ''' </summary>
    Private Sub txtUsername_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtUsername.TextChanged, txtPassword.TextChanged, txtPasswordEmail.TextChanged, txtPasswordMobile.TextChanged
        Dim IsEmailValid As Boolean = True
        Dim IsMobileValid As Boolean = True
        Dim IsUsernameValid As Boolean = True
        Dim IsPasswordValid As Boolean = True
        If GetAdminEmail And Not IsValidEmail(txtPasswordEmail.Text) Then IsEmailValid = False
        If GetAdminMobile And txtPasswordEmail.Text.Replace("-", "").Length <> 10 Then IsMobileValid = False
        If GetAdminUsername And txtUsername.Text = "" Then IsUsernameValid = False
        If GetAdminPassword And (txtPassword.Text.Length < 5 Or InStr(txtPassword.Text, "'") = -1) Then
            IsUsernameValid = False
        End If
        If IsEmailValid And IsMobileValid And IsUsernameValid And IsPasswordValid Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = True
        End If
    End Sub

    Private Sub txtSerail1_MaskInputRejected(sender As System.Object, e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtSerail1.MaskInputRejected

    End Sub

    Private Sub pnlCheckAvailablty_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles pnlCheckAvailablty.Paint

    End Sub


    ''' <summary>
    ''' Delegate types used with Me.Invoke to call the result handlers back on the UI thread; each
    ''' matches the parameter list of the handler it wraps.
    ''' </summary>
    Public Delegate Sub DoDelegateBool(status As Boolean)
    Public Delegate Sub DoDelegateTrial(answer As IRalnonorServiceTrialRegistration)

    Public Delegate Sub DoDelegates()
    Public Delegate Sub DoDelegatesAnswer(Answer As IRalnonorServicePepoleRegistrationAnswer)

    Public Delegate Sub DoStringDelegates(str As String)
End Class
