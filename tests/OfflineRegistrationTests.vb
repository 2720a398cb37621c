''' <summary>
''' Drives the offline registration form through Screens' helpers. WhenShown queues the actions
''' before ShowOfflineRegistration opens the modal form, and the helper closes the form when the
''' actions finish. Check then rethrows any failure, and the asserts compare the recorded values.
''' </summary>
Public Class OfflineRegistrationTests
    <Fact>
    Public Sub OfflineEntryShowsTheSmsTextAndRefusesAWrongCode()
        StartScreens()
        Dim sms As String = "", codeLeft As String = Nothing, codeOff As Boolean
        WhenShown(Of frmOfflineRegistertion)(Sub(frm)
                                                 ' A 15-digit first serial is one digit short, which
                                                 ' must leave the second serial box disabled.
                                                 frm.txtSerail1.Text = "123456781234567"
                                                 codeOff = Not frm.txtSerial2.Enabled
                                                 frm.txtSerail1.Text = "1234567812345678"
                                                 frm.txtSerial2.Text = "87654321"
                                                 frm.btnNext.PerformClick()
                                                 ' After the first Next, the box holds the SMS text
                                                 ' the user must send, which is checked after the
                                                 ' form closes.
                                                 sms = frm.txtVerifyTxt.Text
                                                 frm.txtVerifyCode.Text = "12345678"
                                                 ' A wrong code on the second Next must empty the
                                                 ' code box and raise the refusal message that
                                                 ' StartScreens' timer captures.
                                                 frm.btnNext.PerformClick()
                                                 codeLeft = frm.txtVerifyCode.Text
                                             End Sub)
        Dim app As New appControler("user", "pass", "")
        ' The result is False because the helper closed the form without completing the
        ' registration.
        Assert.False(app.ShowOfflineRegistration())
        Check()
        Assert.True(codeOff)
        ' The expected SMS text is the fake serial of the dashed first serial, then a dot, then
        ' the system serial.
        Assert.Equal(app.MakeFakeSerial("1234-5678-1234-5678", "87654321") & "." & clsComputerInfo.GetMySystemSerial("1234567812345678", "87654321"), sms)
        Assert.Equal("", codeLeft)
        Assert.Contains("کد فعال سازی معتبر نمی باشد.", Messages)
    End Sub
End Class
