''' <summary>
''' Runs a registration wizard whose panels are chosen by CurrentPage, which btnNext_Click reads on
''' each click. Every network or validation step runs on a new background thread. Its result then
''' goes to a matching handler that re-invokes itself on the UI thread, switches panels, marks
''' finished step titles through setTitle and sets CurrentPage for the next click. The pages are:
''' internet check (0), serial check (1), profile (2), verification or system-change code (3), and
''' user password (4). The serial check and trial registration can skip straight to page 3 or 4. The
''' form closes itself only after isRegisterd becomes True; closing earlier asks the user to
''' confirm.
''' </summary>
Friend Class frmRegistaration_Pezeshkyar
    ''' <summary>
    ''' Wizard page index, 0 to 4. Only the page 0 branch of btnNext_Click advances it itself; every
    ''' later page is set by a result handler once its background work succeeds.
    ''' </summary>
    Dim CurrentPage As Integer = 0
    Dim app As New appControler
    ''' <summary>
    ''' Result of the last serial check. It is written on the worker thread in checkAvalaiblty and
    ''' read later by checkVerifyCode, doVerifyDelegate and btnNext_Click to choose the
    ''' change-system path over the normal verification path.
    ''' </summary>
    Dim appType As appControler.Availablty = appControler.Availablty.NotAvailable
    ''' <summary>
    ''' Only when this is True does DoFirstLoad close the form, and only then does FormClosing skip
    ''' its exit confirmation.
    ''' </summary>
    Private isRegisterd As Boolean = False
    Friend isTrial As Boolean = True
    ''' <summary>
    ''' Set to True only when the user confirms leaving the unregistered form in FormClosing.
    ''' </summary>
    Friend ToEnd As Boolean = False
    ''' <summary>
    ''' Signatures used by the handlers below to pass themselves and their argument to Me.Invoke
    ''' when called from a worker thread.
    ''' </summary>
    Public Delegate Sub DoDelegates()
    Public Delegate Sub DoStringDelegates(ByVal str As String)
    Public Delegate Sub DoDelegatesAnswer(ByVal Answer As RalnonorService.IRalnonorServicePepoleRegistrationAnswer)
    Public Delegate Sub DoDelegateBool(ByVal status As Boolean)
    Public Delegate Sub DoDelegateTrial(ByVal answer As RalnonorService.IRalnonorServiceTrialRegistration)
    ''' <summary>
    ''' Fill color for the current step title, the bottom bar, the links and the Next button. It is
    ''' also handed to frmSmsActivation.
    ''' </summary>
    Friend AppColor As Color = Color.OliveDrab
    Friend appDarkColor As Color = Color.DarkOliveGreen
    ''' <summary>
    ''' Set to True just before DoFirstLoad closes the form after registration.
    ''' </summary>
    Friend FinishRegistarition As Boolean = False
    ''' <summary>
    ''' When False, a serial that is already registered finishes at once instead of opening page 4.
    ''' When True, the password page is shown.
    ''' </summary>
    Friend Property GetAdminPassword As Boolean = True
    ''' <summary>
    ''' When False, the serial-check path hides the username box, and the username check in
    ''' CheckPassword and in the page 4 text handler is skipped.
    ''' </summary>
    Friend Property GetAdminUsername As Boolean = True
    Friend Property GetAdminEmail As Boolean = True
    Friend Property GetAdminMobile As Boolean = True
    ''' <summary>
    ''' When True, CheckPassword adds a second user with the same password, email and mobile but an
    ''' empty ability list, and both AddUser calls must succeed.
    ''' </summary>
    Friend Property GetMonshi As Boolean = True
    ''' <summary>
    ''' Decides whether a successful trial registration leads to page 4 or finishes right away.
    ''' </summary>
    Friend Property GetAdminPasswordAfterTrial As Boolean = True
    ''' <summary>
    ''' Each entry's Id is copied into the first user's abilities with Value True. The LINQ query in
    ''' CheckPassword needs this array to be non-null by the time page 4 is submitted.
    ''' </summary>
    Friend ApplicationAbilities() As UserAbility

    ''' <summary>
    ''' Runs on a thread started by Load or by the retry link, and hands the connection result to
    ''' DoInternetDelegate.
    ''' </summary>
    Private Sub CheckInternet()
        DoInternetDelegate(app.CheckInternetConnection)
    End Sub

    Private Sub DoInternetDelegate(ByVal status As Boolean)
        ' Called from the worker, this re-invokes itself through Me.Invoke with the same status.
        ' Invoke blocks the worker until the UI thread has run the Else branch.
        If Me.btnNext.InvokeRequired Then
            Dim d As New DoDelegateBool(AddressOf DoInternetDelegate)
            Me.Invoke(d, New Object() {status})
        Else
            ' A working connection enables Next, which moves to page 1. A failed one keeps Next
            ' disabled and shows the link that restarts the check.
            If status Then
                Me.btnNext.Enabled = True
                Me.lnkCheckInternet.Visible = False
                Me.lblWelcomeStatus.Text = "شما به اینترنت متصل هستید، بر روی ادامه کلیک کنید."
                Me.imgWelcomeStatus.Image = My.Resources.network48
            Else
                Me.btnNext.Enabled = False
                Me.lnkCheckInternet.Visible = True
                Me.lblWelcomeStatus.Text = "لطفا به اینترنت متصل شده و بر روی بررسی اتصال کلیک نمایید."
                Me.imgWelcomeStatus.Image = My.Resources.network_cable_48
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. Dashes are stripped from the first serial, whose text handler
    ''' requires 16 characters without dashes. appType is stored before the result is marshalled to
    ''' the UI thread.
    ''' </summary>
    Private Sub checkAvalaiblty()
        appType = app.checkAvailablty(txtSerail1.Text.Replace("-", ""), txtSerial2.Text, Nothing)
        DoAvailabltyDelegate()
    End Sub

    Private Sub DoAvailabltyDelegate()
        If Me.btnNext.InvokeRequired Then
            Dim d As New DoDelegates(AddressOf DoAvailabltyDelegate)
            Me.Invoke(d)
        Else
            Try
                ' Each success case hides the check panel and sets CurrentPage for the next step.
                ' Each error case re-enables serial entry and clears both boxes, so Next stays
                ' disabled until the second box again holds 8 characters.
                Select Case appType
                    ' Goes to the profile page (2). Next stays disabled until txtFName_TextChanged
                    ' finds the required fields filled.
                    Case appControler.Availablty.NeedFirstRegistration
                        Me.isRegisterd = False
                        setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                        txtSystemName.Text = app.GetSystemName
                        pnlCheckAvailablty.Visible = False
                        pnlSetProfile.Visible = True
                        btnNext.Enabled = False
                        CurrentPage = 2
                        Me.txtFName.Focus()
                        Exit Select
                    ' Differs from NeedVerifyCode only in calling app.newRegistration first. Both
                    ' skip the profile page by marking its title complete and go to page 3.
                    Case appControler.Availablty.NeedNewRegistration
                        setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                        setTitle(lblVerifyTitle, lblGetProfileTitle)
                        txtSystemName.Text = app.GetSystemName
                        app.newRegistration()
                        MsgBox("نرم افزار شما قبلاً ثبت شده است و نیازمند کد فعال سازی است.")
                        pnlVerifyCode.Enabled = True
                        pnlVerify.Visible = True
                        pnlCheckAvailablty.Visible = False
                        txtVerifyCode.Enabled = True
                        txtVerifyCode.Focus()
                        CurrentPage = 3
                        Exit Select
                    Case appControler.Availablty.NeedVerifyCode
                        setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                        setTitle(lblVerifyTitle, lblGetProfileTitle)
                        txtSystemName.Text = app.GetSystemName
                        MsgBox("نرم افزار شما قبلاً ثبت شده است و نیازمند کد فعال سازی است.")
                        pnlVerifyCode.Enabled = True
                        pnlVerify.Visible = True
                        pnlCheckAvailablty.Visible = False
                        txtVerifyCode.Enabled = True
                        txtVerifyCode.Focus()
                        CurrentPage = 3
                        Exit Select
                    Case appControler.Availablty.NotAvailable
                        Me.imgAvailabltyStatus.Image = My.Resources.error48
                        Me.lblAvailabltyStatus.Text = "سریال و کد وارد شده معتبر نمی‌باشد..."
                        Me.isRegisterd = False
                        Me.pnlSerials.Enabled = True
                        Me.txtSerail1.Clear()
                        Me.txtSerial2.Clear()
                        Me.btnNext.Enabled = False
                        txtSerail1.Focus()
                        Exit Select
                    ' For an already registered serial, GetAdminPassword decides between creating
                    ' users on page 4 and finishing immediately with isTrial False.
                    Case appControler.Availablty.Registerd
                        If GetAdminPassword Then
                            MsgBox("نرم افزار شما پیش از این ثبت شده است؛ شما می‌توانید هم اکنون با تعیین کلمه عبور از نرم افزار لذت ببرید.", MsgBoxStyle.Information)
                            setTitle(lblGetProfileTitle, lblCheckAvailabltyTitle)
                            setTitle(lblVerifyTitle, lblGetProfileTitle)
                            setTitle(lblPasswordTitle, lblVerifyTitle)

                            pnlGetPassword.Visible = True
                            pnlCheckAvailablty.Visible = False
                            btnNext.Enabled = False
                            ' If no username is wanted, its box and label are hidden and focus
                            ' goes to the password box.
                            If GetAdminUsername Then txtUsername.Focus() Else txtUsername.Visible = False : lblUsername.Visible = False : txtPassword.Focus()
                            CurrentPage = 4
                        Else
                            MsgBox("نرم افزار شما پیش از این ثبت شده است؛ می‌توانید از نرم افزار لذت ببرید.", MsgBoxStyle.Information)
                            isRegisterd = True
                            isTrial = False
                            DoFirstLoad()
                        End If
                        Exit Select
                    ' Opens the change-system panel as page 3. Code entry stays disabled until
                    ' btnChangeSystem_Click has requested a code and filled the system list.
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
                        Exit Select
                    ' Expired, Blocked and HardErorr recover exactly as NotAvailable does and
                    ' differ only in the message shown. Visual Basic cases do not fall through, so
                    ' these need no Exit Select.
                    Case appControler.Availablty.Expired
                        Me.imgAvailabltyStatus.Image = My.Resources.error48
                        Me.lblAvailabltyStatus.Text = "تاریخ اعتبار نرم افزار شما به پایان رسیده است..."
                        Me.isRegisterd = False
                        Me.pnlSerials.Enabled = True
                        Me.txtSerail1.Clear()
                        Me.txtSerial2.Clear()
                        Me.btnNext.Enabled = False
                        txtSerail1.Focus()
                    Case appControler.Availablty.Blocked
                        Me.imgAvailabltyStatus.Image = My.Resources.error48
                        Me.lblAvailabltyStatus.Text = "نرم افزار شما بلاک شده است..."
                        Me.isRegisterd = False
                        Me.pnlSerials.Enabled = True
                        Me.txtSerail1.Clear()
                        Me.txtSerial2.Clear()
                        Me.btnNext.Enabled = False
                        txtSerail1.Focus()
                    Case appControler.Availablty.HardErorr
                        Me.imgAvailabltyStatus.Image = My.Resources.error48
                        Me.lblAvailabltyStatus.Text = "خطایی در بررسی اصالت نرم افزار شما رخ داد..." & ControlChars.Cr & "لطفاً دوباره امتحان نمایید."
                        Me.isRegisterd = False
                        Me.pnlSerials.Enabled = True
                        Me.txtSerail1.Clear()
                        Me.txtSerial2.Clear()
                        Me.btnNext.Enabled = False
                        txtSerail1.Focus()
                End Select
            Catch ex As Exception
                ' Any exception raised while switching panels is shown in full in a message box
                ' and not rethrown.
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. The change-system path sends the system name that btnNext_Click
    ''' copied from cmbSystemName before starting this thread. The other path sends the name taken
    ''' from app.GetSystemName.
    ''' </summary>
    Private Sub checkVerifyCode()
        If appType = appControler.Availablty.ChangeSystem Then
            doVerifyDelegate(app.ChangeMySystem(txtChangeSystemVerify.Text, txtSystemName.Text))
        Else
            doVerifyDelegate(app.checkVerifyCode(txtVerifyCode.Text, txtSystemName.Text))

        End If
    End Sub

    Private Sub doVerifyDelegate(ByVal status As Boolean)
        If Me.btnNext.InvokeRequired Then
            Dim d As New DoDelegateBool(AddressOf doVerifyDelegate)
            Me.Invoke(d, New Object() {status})
        Else
            If status Then
                ' Whether the password-step title label is visible decides the route: if it is,
                ' page 4 follows; otherwise registration finishes here.
                If lblPasswordTitle.Visible Then
                    isTrial = False
                    setTitle(lblPasswordTitle, lblVerifyTitle)

                    ' Copies the profile email and mobile into page 4. On paths that skipped the
                    ' profile page these boxes hold whatever they contained before.
                    txtPasswordEmail.Text = txtEmail.Text
                    txtPasswordMobile.Text = txtMobile.Text
                    pnlVerify.Visible = False
                    pnlChangeSystem.Visible = False
                    pnlGetPassword.Visible = True
                    btnNext.Enabled = False
                    CurrentPage = 4
                Else
                    MsgBox("نرم افزار شما با موفقیت ثبت شد.", MsgBoxStyle.Information)
                    isRegisterd = True
                    isTrial = False
                    DoFirstLoad()
                End If

            Else
                ' On failure only the code box of the active path is cleared and re-enabled. Next
                ' stays disabled until its TextChanged handler sees 7 characters again.
                If appType = appControler.Availablty.ChangeSystem Then
                    Me.imgChangeSystem.Image = My.Resources.error48
                    Me.imgChangeSystem.Visible = True
                    Me.lblChangeSystemStatus.Text = "کد تأیید معتبر نمی باشد!"
                    Me.lblChangeSystemStatus.Visible = True
                    Me.pnlChangeSystemVerifyCode.Enabled = True
                    Me.txtChangeSystemVerify.Clear()
                    Me.txtChangeSystemVerify.Focus()
                Else
                    Me.imgVerifyStatus.Image = My.Resources.error48
                    Me.imgAvailabltyStatus.Visible = True
                    Me.lblVerifyStatus.Text = "کد تأیید معتبر نمی باشد!"
                    Me.lblVerifyStatus.Visible = True
                    Me.pnlVerifyCode.Enabled = True
                    Me.txtVerifyCode.Clear()
                    Me.txtVerifyCode.Focus()
                End If
                Me.btnNext.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing until isRegisterd is True. Close then raises FormClosing, which skips the
    ''' confirmation because isRegisterd is already set.
    ''' </summary>
    Private Sub DoFirstLoad()
        If isRegisterd Then
            Me.FinishRegistarition = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and builds the service record straight from the profile boxes.
    ''' Dashes are stripped from mobile and phone, and txtDetils1 fills Other1.
    ''' </summary>
    Private Sub RegisterMyInfo()
        Dim info As New RalnonorService.IRalnonorServicePeople
        info.Firstname = txtFName.Text
        info.Lastname = txtLName.Text
        info.Email = txtEmail.Text
        info.Mobile = txtMobile.Text.Replace("-", "")
        info.Phone = txtPhone.Text.Replace("-", "")
        info.NatCode = txtnatCode.Text
        info.Address = txtAddress.Text
        info.Other1 = txtDetils1.Text
        DoRegisterMe(app.RegisterMe(info))
    End Sub

    Private Sub DoRegisterMe(ByVal answer As RalnonorService.IRalnonorServicePepoleRegistrationAnswer)
        If Me.btnNext.InvokeRequired Then
            Dim d As New DoDelegatesAnswer(AddressOf DoRegisterMe)
            Me.Invoke(d, New Object() {answer})
        Else
            ' Success moves to page 3. Each required-field answer instead re-enables the
            ' information panel and Next with its own message, so the user can correct the form
            ' and resubmit page 2. An answer that matches no branch changes nothing, leaving both
            ' disabled as the click set them.
            If answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.succeed Then
                setTitle(lblVerifyTitle, lblGetProfileTitle)
                pnlVerify.Visible = True
                pnlSetProfile.Visible = False
                btnNext.Enabled = False
                txtVerifyCode.Enabled = True
                CurrentPage = 3
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Failed Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "در ثبت اطلاعات شما خطایی رخ داد..." & ControlChars.Cr & "لطفاً بعداً تلاش نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.AddressIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات آدرس را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Doc1IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات تصویر اول را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Doc2IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات تصویر دوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Doc3IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات تصویر سوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.MobileIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات تلفن همراه را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.NameIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات نام خود را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.NatCodeIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات کد نظام پزشکی را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Other1IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات تخصص خود را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Other2IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات اطلاعات تکمیلی دوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Other3IsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات اطلاعات تکمیلی سوم را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.PhoneIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات تلفن ثابت را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            ElseIf answer = RalnonorService.IRalnonorServicePepoleRegistrationAnswer.PostalCodeIsRequired Then
                pnlInformation.Enabled = True
                btnNext.Enabled = True
                lblGetPropertyStatus.Text = "اطلاعات ناقص است..." & ControlChars.Cr & "برای ثبت اطلاعات کد پستی را وارد نمایید."
                imgGetPropertyStatus.Image = My.Resources.error48
            End If
        End If
    End Sub

    ''' <summary>
    ''' Before registration, answering No cancels the close and Yes records ToEnd. Once isRegisterd
    ''' is True the form closes without asking.
    ''' </summary>
    Private Sub frmRegistaration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If isRegisterd = False Then
            If MsgBox("تا پیش از ثبت نرم افزار نمی‌توانید از آن استفاده نمایید؛ آیا مایل به خروج از برنامه هستید؟", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                e.Cancel = True
            Else
                ToEnd = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies AppColor to the bar, links and Next button. It then resets to page 0 with Next
    ''' disabled and a loading image, and starts the internet check on its own thread so the form
    ''' can paint while it runs.
    ''' </summary>
    Private Sub frmRegistaration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ColorBar1.BackColor = AppColor
        pnlBottom.BackColor = AppColor
        Me.lnkChangeSystemVerifyCodeResend.LinkColor = AppColor
        Me.lnkCheckInternet.LinkColor = AppColor
        Me.lnkImg1.LinkColor = AppColor
        Me.lnkImg2.LinkColor = AppColor
        Me.lnkImg3.LinkColor = AppColor
        Me.lnkResend.LinkColor = AppColor
        lnkSMSactivation.LinkColor = AppColor
        lnkSMSactive.LinkColor = AppColor

        Me.btnNext.BackColor = AppColor
        Me.btnNext.InnerBorderColor = appDarkColor
        Me.btnNext.ShineColor = appDarkColor

        ' Shows the running assembly version in parentheses.
        lblVersion.Text = "(" & My.Application.Info.Version.ToString & ")"
        isRegisterd = False
        CurrentPage = 0
        Me.pnlWelcome.Visible = True
        Me.pnlCheckAvailablty.Visible = False
        Me.btnNext.Enabled = False
        Me.lblWelcomeStatus.Text = "درحال بررسی اتصال به اینترنت..."
        Me.imgWelcomeStatus.Image = My.Resources.loading
        Me.lnkCheckInternet.Visible = False
        Me.lblWelcomeTitle.BackColor = AppColor
        Me.lblWelcomeTitle.ForeColor = Color.White
        Me.lblWelcomeTitle.TextAlign = ContentAlignment.MiddleCenter
        Me.lblWelcomeTitle.Image = Nothing

        Dim thread As New Threading.Thread(AddressOf CheckInternet)
        thread.Start()

    End Sub

    Private Sub lnkCheckInternet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCheckInternet.LinkClicked
        Dim thread As New Threading.Thread(AddressOf CheckInternet)
        thread.Start()
    End Sub

    ''' <summary>
    ''' Styles lbl as the current step (color fill, white bold text) and OLDlbl as a completed step
    ''' (white, regular font, check image). Chained calls mark skipped steps too: for a registered
    ''' serial, the three calls leave check, profile and verify marked done and password as current.
    ''' </summary>
    Private Sub setTitle(ByVal lbl As Label, ByVal OLDlbl As Label)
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
    ''' Page 0 switches to the serial panel right away. Pages 1 to 4 show a loading status, disable
    ''' their inputs and start a worker thread whose handler decides what happens next.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Select Case CurrentPage
            Case 0
                pnlCheckAvailablty.Visible = True
                pnlWelcome.Visible = False
                btnNext.Enabled = False
                setTitle(lblCheckAvailabltyTitle, lblWelcomeTitle)
                CurrentPage = 1
                Me.txtSerail1.Focus()
            Case 1
                lblAvailabltyStatus.Text = "در حال بررسی..." & ControlChars.Cr & "لطفاً صبور باشید..."
                lblAvailabltyStatus.Visible = True
                imgAvailabltyStatus.Image = My.Resources.loading
                imgAvailabltyStatus.Visible = True
                pnlSerials.Enabled = False
                btnNext.Enabled = False
                Dim thread As New Threading.Thread(AddressOf checkAvalaiblty)
                thread.Start()
            Case 2
                lblGetPropertyStatus.Text = "در حال بررسی..." & ControlChars.Cr & "لطفاً صبور باشید..."
                lblGetPropertyStatus.Visible = True
                imgGetPropertyStatus.Image = My.Resources.loading
                imgGetPropertyStatus.Visible = True
                pnlInformation.Enabled = False
                btnNext.Enabled = False
                Dim thread As New Threading.Thread(AddressOf RegisterMyInfo)
                thread.Start()
            Case 3
                lblVerifyStatus.Text = "در حال بررسی..." & ControlChars.Cr & "لطفاً صبور باشید..."
                lblVerifyStatus.Visible = True
                imgVerifyStatus.Image = My.Resources.loading
                imgVerifyStatus.Visible = True
                pnlVerifyCode.Enabled = False
                ' Both the verification and the change-system status controls are set, because
                ' page 3 may be showing either panel.
                lblChangeSystemStatus.Text = "در حال بررسی..." & ControlChars.Cr & "لطفاً صبور باشید..."
                lblChangeSystemStatus.Visible = True
                imgChangeSystem.Image = My.Resources.loading
                imgChangeSystem.Visible = True
                pnlChangeSystemVerifyCode.Enabled = False
                btnNext.Enabled = False
                ' Copies the chosen system name on the UI thread before the worker starts, since
                ' checkVerifyCode reads txtSystemName.
                If appType = appControler.Availablty.ChangeSystem Then txtSystemName.Text = cmbSystemName.Text
                Dim thread As New Threading.Thread(AddressOf checkVerifyCode)
                thread.Start()
            ' Unlike the other pages, this branch does not disable Next before starting the
            ' worker.
            Case 4
                lblPasswordStatus.Text = "در حال بررسی..." & ControlChars.Cr & "لطفاً صبور باشید..."
                lblPasswordStatus.Visible = True
                imgPasswordStatus.Image = My.Resources.loading
                imgPasswordStatus.Visible = True
                pnlPassword.Enabled = False
                Dim thread As New Threading.Thread(AddressOf CheckPassword)
                thread.Start()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and reads the text boxes directly. The checks run in order and the
    ''' first failure sends code "1" to "4". For example, a 5-character password stops at "1" before
    ''' the email is checked. Otherwise the users are added, and "5" reports success while "6"
    ''' reports failure.
    ''' </summary>
    Private Sub CheckPassword()
        ' The password needs at least 6 characters and no single quote.
        If (txtPassword.Text.Length < 6) Or (InStr(txtPassword.Text, "'") > 0) Then
            DoPasswordDelegate("1")

        ElseIf GetAdminEmail And IsValidEmail(txtPasswordEmail.Text) = False Then
            DoPasswordDelegate("2")

        ElseIf GetAdminUsername And txtUsername.Text = "" Then
            DoPasswordDelegate("3")

        ElseIf GetAdminMobile And txtMobile.Text = "" Then
            DoPasswordDelegate("4")

        Else
            Dim admin As New User
            admin.Username = "پزشک"
            ' Stores the password as the text of String.GetHashCode, not as the password itself.
            admin.Password = txtPassword.Text.GetHashCode.ToString
            admin.Email = txtPasswordEmail.Text
            admin.Mobile = txtPasswordMobile.Text
            ' Grants the first user every ability in ApplicationAbilities, each by Id with Value
            ' True.
            admin.Abilities = (From p In ApplicationAbilities Select New UserAbility() With {.Id = p.Id, .Value = True}).ToList

            If GetMonshi Then
                Dim Monshi As New User
                Monshi.Username = "منشی"
                Monshi.Password = txtPassword.Text.GetHashCode.ToString
                Monshi.Email = txtPasswordEmail.Text
                Monshi.Mobile = txtPasswordMobile.Text
                Monshi.Abilities = New List(Of UserAbility)
                ' Because And does not short-circuit, both AddUser calls run even when the first
                ' one fails.
                If app.AddUser(admin) And app.AddUser(Monshi) Then
                    DoPasswordDelegate("5")
                Else
                    DoPasswordDelegate("6")
                End If
            Else
                If app.AddUser(admin) Then
                    DoPasswordDelegate("5")
                Else
                    DoPasswordDelegate("6")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps CheckPassword's codes to messages and focus. Code "5" marks the form registered and
    ''' closes it through DoFirstLoad. The lines after the Select run for every code, re-enabling
    ''' the password panel and leaving Next disabled.
    ''' </summary>
    Private Sub DoPasswordDelegate(ByVal Erorr As String)
        If Me.btnNext.InvokeRequired Then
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
                    MsgBox("نرم افزار شما به طور کامل ثبت شده است؛ اکنون میتوانید از نرم افزار لذت ببرید.", MsgBoxStyle.Question)
                    Me.isRegisterd = True
                    DoFirstLoad()
                Case "6"
                    lblPasswordStatus.Text = "ثبت کاربر با خطا همراه بود!" & ControlChars.Cr & "لطفاً بعداً تلاش نمایید..."
            End Select
            imgPasswordStatus.Image = My.Resources.error48
            pnlPassword.Enabled = True
            btnNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enter with 16 characters (dashes removed) moves to the second serial box. Any other key
    ''' disables that box, but TextChanged fires after KeyDown for typed text and re-enables it once
    ''' 16 is reached.
    ''' </summary>
    Private Sub txtSerail1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerail1.KeyDown
        If e.KeyCode = Keys.Enter And txtSerail1.Text.Replace("-", "").Length = 16 Then
            Me.txtSerial2.Enabled = True
            Me.txtSerial2.Focus()
        Else
            Me.txtSerial2.Enabled = False
        End If
    End Sub

    Private Sub txtSerail1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerail1.TextChanged
        ' Removes dashes and the mask prompt character so only typed characters count. For
        ' example, "1234-5678-____-____" counts 8, so the second box stays disabled and Next is
        ' turned off.
        If txtSerail1.Text.Replace("-", "").Replace(txtSerail1.PromptChar, "").Length = 16 Then
            Me.txtSerial2.Enabled = True
            Me.txtSerial2.Focus()
        Else
            Me.txtSerial2.Enabled = False
            Me.btnNext.Enabled = False
        End If
    End Sub

    Private Sub txtSerial2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSerial2.TextChanged
        ' The second serial must be exactly 8 characters before the check can start.
        If txtSerial2.Text.Length = 8 Then
            Me.btnNext.Enabled = True
            Me.btnNext.Focus()
        Else
            Me.btnNext.Enabled = False
        End If
    End Sub

    Private Sub lnkResend_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkResend.LinkClicked
        Try
            ' Any exception from the resend request is shown in full instead of the confirmation.
            app.VerifyCodeResend()
            MsgBox("درخواست شما ارسال شد.", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub txtVerifyCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVerifyCode.TextChanged
        ' A verification code is accepted for submission only at exactly 7 characters.
        If txtVerifyCode.Text.Length = 7 Then
            Me.btnNext.Enabled = True
            Me.btnNext.Focus()
        Else
            Me.btnNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs its service calls on the UI thread. It then refills the system list from a
    ''' comma-separated string, selects the first entry and unlocks code entry; Next waits for a
    ''' 7-character code.
    ''' </summary>
    Private Sub btnChangeSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeSystem.Click
        app.ChangeMySystemRequest()
        Me.cmbSystemName.Items.Clear()
        For Each x In Split(app.GetListOfSystems, ",")
            Me.cmbSystemName.Items.Add(x)
        Next
        Me.cmbSystemName.SelectedIndex = 0
        Me.btnChangeSystem.Enabled = False
        Me.btnNext.Enabled = False
        Me.pnlChangeSystemVerifyCode.Enabled = True
        Me.txtChangeSystemVerify.Enabled = True
    End Sub

    Private Sub txtChangeSystemVerify_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChangeSystemVerify.TextChanged
        If txtChangeSystemVerify.Text.Length = 7 Then
            Me.btnNext.Enabled = True
            Me.btnNext.Focus()
        Else
            Me.btnNext.Enabled = False
        End If
    End Sub

    Private Sub lnkChangeSystemVerifyCodeResend_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkChangeSystemVerifyCodeResend.LinkClicked
        app.ChangeSystemVerifyCodeResend()
        MsgBox("درخواست شما ارسال شد.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Enter sends a Tab. Then any key that is not numeric, Backspace or the Delete key's character
    ''' is swallowed, and Enter counts as non-numeric, so it is swallowed as well.
    ''' </summary>
    Private Sub NumberText_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPasswordMobile.KeyPress, txtMobile.KeyPress
        If e.KeyChar = vbCr Then SendKeys.Send("{Tab}")
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = Convert.ToChar(Keys.Back) _
        And Not e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control through a simulated Tab.
    ''' </summary>
    Private Sub txtName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLName.KeyDown, txtnatCode.KeyDown, txtFName.KeyDown, txtEmail.KeyDown, txtUsername.KeyDown, txtPasswordEmail.KeyDown, txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{Tab}")
    End Sub

    ''' <summary>
    ''' Enter in the phone or email box submits the page when Next is enabled. Because txtEmail is
    ''' also handled above, Enter there both tabs and clicks.
    ''' </summary>
    Private Sub txtPhone_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPhone.KeyDown, txtEmail.KeyDown
        If btnNext.Enabled = True And e.KeyCode = Keys.Enter Then btnNext_Click(New Object, New EventArgs)
    End Sub

    Private Sub txtEmail_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.LostFocus
        ' Only warns; an invalid email is also what keeps Next disabled in txtFName_TextChanged.
        If Not app.IsValidEmail(txtEmail.Text) Then MsgBox("رایانامه وارد شده معتبر نیست")
    End Sub

    ''' <summary>
    ''' Next is enabled for page 2 only when first name, last name, code and phone are non-empty and
    ''' the email is valid. The check reruns only when one of the listed boxes changes.
    ''' </summary>
    Private Sub txtFName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFName.TextChanged, txtLName.TextChanged, txtnatCode.TextChanged, txtEmail.TextChanged, txtMobile.TextChanged
        If txtFName.Text <> "" And txtLName.Text <> "" And txtnatCode.Text <> "" And _
            app.IsValidEmail(txtEmail.Text) And txtPhone.Text <> "" Then
            Me.btnNext.Enabled = True
        Else
            Me.btnNext.Enabled = False
        End If
    End Sub

    Private Sub txtMobile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMobile.TextChanged
        ' Moves on automatically once 11 digits, not counting dashes, are entered.
        If txtMobile.Text.Replace("-", "").Length = 11 Then SendKeys.Send("{Tab}")
    End Sub

    Private Sub txtPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhone.TextChanged
        If txtPhone.Text.Replace("-", "").Length = 11 Then SendKeys.Send("{Tab}")
    End Sub

    Private Sub txtnatCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtnatCode.TextChanged
        ' Moves on automatically at exactly 10 characters.
        If txtnatCode.Text.Length = 10 Then SendKeys.Send("{Tab}")
    End Sub

    ''' <summary>
    ''' Opens the SMS activation form modelessly, passing this form's title, version text and color.
    ''' </summary>
    Private Sub lnkSMSactivation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSMSactivation.LinkClicked
        Dim frm As New frmSmsActivation
        frm.lblTitle.Text = lblTitle.Text
        frm.lblVersion.Text = lblVersion.Text
        frm.AppColor = AppColor
        frm.Show()
    End Sub

    Private Sub lnkTrial_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Runs on the thread started by btnTrialUse_Click and hands the service answer to
    ''' TrialDelegate.
    ''' </summary>
    Private Sub RegisterMeTrial()
        TrialDelegate(app.RegisterMeAsTrial)
    End Sub

    ''' <summary>
    ''' AppIsNotAvailable, HardErorr and Expired re-enable the trial button and serial entry with a
    ''' message. Any other answer counts as success: it goes to page 4 with every earlier step
    ''' marked done, or finishes at once, keeping isTrial True either way.
    ''' </summary>
    Private Sub TrialDelegate(ByVal status As RalnonorService.IRalnonorServiceTrialRegistration)
        If Me.btnNext.InvokeRequired Then
            Dim d As New DoDelegateTrial(AddressOf TrialDelegate)
            Me.Invoke(d, New Object() {status})
        Else
            If status = RalnonorService.IRalnonorServiceTrialRegistration.AppIsNotAvailable Then
                Me.lblAvailabltyStatus.Text = "نرم افزار شما قادر به ثبت آزمایشی نیست."
                Me.lblAvailabltyStatus.Visible = True
                Me.imgAvailabltyStatus.Image = My.Resources.error48
                Me.imgAvailabltyStatus.Visible = True
                Me.btnTrialUse.Enabled = True
                Me.pnlSerials.Enabled = True
            ElseIf status = RalnonorService.IRalnonorServiceTrialRegistration.HardErorr Then
                Me.lblAvailabltyStatus.Text = "در هنگام ثبت خطایی رخ داد،" & ControlChars.Cr & "لطفا مجدداً امتحان کنید."
                Me.lblAvailabltyStatus.Visible = True
                Me.imgAvailabltyStatus.Image = My.Resources.error48
                Me.imgAvailabltyStatus.Visible = True
                Me.btnTrialUse.Enabled = True
                Me.pnlSerials.Enabled = True
            ElseIf status = RalnonorService.IRalnonorServiceTrialRegistration.Expired Then
                Me.lblAvailabltyStatus.Text = "اعتبار نرم افزار شما به پایان رسیده است،" & ControlChars.Cr & "امکان ثبت آزمایشی موجود نیست."
                Me.lblAvailabltyStatus.Visible = True
                Me.imgAvailabltyStatus.Image = My.Resources.error48
                Me.imgAvailabltyStatus.Visible = True
                Me.btnTrialUse.Enabled = True
                Me.pnlSerials.Enabled = True
            Else
                If GetAdminPasswordAfterTrial Then
                    Me.isTrial = True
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
                    MsgBox("نرم افزار شما با موفقیت ثبت شد.", MsgBoxStyle.Information)
                    isRegisterd = True
                    isTrial = True
                    DoFirstLoad()
                End If
            End If
        End If
    End Sub

    Private Sub lnkSMSactive_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSMSactive.LinkClicked
        Dim frm As New frmSmsActivation
        frm.lblTitle.Text = lblTitle.Text
        frm.lblVersion.Text = lblVersion.Text
        frm.AppColor = AppColor
        frm.Show()
    End Sub

    ''' <summary>
    ''' Re-evaluates the page 4 inputs whenever one of the listed boxes changes. Each flag starts
    ''' True and is cleared by the check for its setting.
    ''' </summary>
    Private Sub txtUsername_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUsername.TextChanged, txtPassword.TextChanged, txtPasswordEmail.TextChanged, txtPasswordMobile.TextChanged
        Dim MAilOk As Boolean = True
        Dim MObileok As Boolean = True
        Dim UsernameOk As Boolean = True
        Dim PasswordOk As Boolean = True


        If GetAdminEmail And IsValidEmail(Me.txtPasswordEmail.Text) = False Then
            MAilOk = False
        End If

        If GetAdminMobile And txtPasswordEmail.Text.Replace("-", "").Length <> 10 Then
            MObileok = False
        End If

        If GetAdminUsername And txtUsername.Text = "" Then
            UsernameOk = False
        End If

        If GetAdminPassword And (txtPassword.Text.Length < 5 Or InStr(txtPassword.Text, "'") = -1) Then
            UsernameOk = False
        End If

        If MAilOk And MObileok And UsernameOk And PasswordOk Then
            Me.btnNext.Enabled = True
        Else
            Me.btnNext.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Locks serial entry, Next and the trial button while the trial request runs. TrialDelegate
    ''' re-enables them on failure.
    ''' </summary>
    Private Sub btnTrialUse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrialUse.Click
        Me.pnlSerials.Enabled = False
        Me.btnNext.Enabled = False
        Me.btnTrialUse.Enabled = False

        Me.lblAvailabltyStatus.Text = "در حال بررسی..." & ControlChars.Cr & "لطفاً صبور باشید..."
        Me.lblAvailabltyStatus.Visible = True
        Me.imgAvailabltyStatus.Image = My.Resources.loading
        Me.imgAvailabltyStatus.Visible = True

        Dim thread As New Threading.Thread(AddressOf RegisterMeTrial)
        thread.Start()
    End Sub

End Class
