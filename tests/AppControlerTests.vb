''' <summary>
''' Exercises appControler's service-facing methods with no service answering, its offline code
''' check, its fake-serial generator and its user store. Each test builds its own controller, and
''' the checks read MainModule.AppSecurity directly because the controller writes into that shared
''' state.
''' </summary>
Public Class AppControlerTests
    <Fact>
    Public Sub WhenNoServiceAnswersTheWizardsGetTheirFailureValues()
        StopStandIn()
        Dim app As New appControler
        ' The check fails with HardErorr, yet the next two asserts expect Serial1 and HardSerial
        ' to be stored in AppSecurity anyway.
        Assert.Equal(appControler.Availablty.HardErorr, app.checkAvailablty("1234567812345678", "87654321", ""))
        Assert.Equal("1234567812345678", MainModule.AppSecurity.Serial1)
        Assert.Equal(clsComputerInfo.GetMySystemSerial("1234567812345678", "87654321"), MainModule.AppSecurity.HardSerial)
        Assert.Equal(RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Failed, app.RegisterMe(New RalnonorService.IRalnonorServicePeople))
        Assert.False(app.checkVerifyCode("1234567", "PC"))
        Assert.False(app.ChangeMySystem("1234567", "PC"))
        Assert.Equal(RalnonorService.IRalnonorServiceTrialRegistration.HardErorr, app.RegisterMeAsTrial())
        ' This is the one call here expected to throw rather than return a failure value.
        Assert.ThrowsAny(Of Exception)(Sub() app.VerifyCodeResend())
    End Sub

    <Fact>
    Public Sub AWrongOfflineCodeIsRefused()
        Dim app As New appControler
        ' Both a wrong eight-digit code and an empty code must be refused.
        Assert.False(app.RegisterMeOffline("user", "pass", "1234567812345678", "87654321", "12345678"))
        Assert.False(app.RegisterMeOffline("user", "pass", "1234567812345678", "87654321", ""))
    End Sub

    <Fact>
    Public Sub MakeFakeSerialIsDigitsOnlyAndDiffersForOtherSerials()
        Dim app As New appControler
        ' The dashed serial is given here. The 24-digit result must not contain the undashed
        ' serial and must change when either input changes by one digit.
        Dim fake As String = app.MakeFakeSerial("1234-5678-1234-5678", "87654321")
        Assert.Matches("^[0-9]{24}$", fake)
        Assert.DoesNotContain("1234567812345678", fake)
        Assert.NotEqual(fake, app.MakeFakeSerial("1234-5678-1234-5679", "87654321"))
        Assert.NotEqual(fake, app.MakeFakeSerial("1234-5678-1234-5678", "87654320"))
    End Sub

    <Fact>
    Public Sub AddUserIsFalseWhenTheDatabaseCannotBeOpened()
        ' The data source is a file name in the temp folder that the test assumes does not exist,
        ' so opening the database fails.
        Dim app As New appControler("user", "pass", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Path.Combine(Path.GetTempPath(), "missing.accdb"))
        Dim admin As New User With {.Username = "مدیر", .Password = "123456", .Email = "a@b.ir", .Mobile = "09120000000"}
        admin.Abilities.Add(New UserAbility With {.Id = 1, .Value = True})
        Assert.False(app.AddUser(admin))
    End Sub
End Class
