''' <summary>
''' Gives the host program one object for licence checks, registration dialogs, backups and user
''' setup. The constructor puts the credentials and connection string in shared module state.
''' checkAvailablty stores the serials and machine serial in AppSecurity, and every later service
''' call sends that same AppSecurity, so those calls carry whatever checkAvailablty last stored,
''' since nothing else in this class sets them. Each service call uses a new client; some turn
''' exceptions into failure values, the rest let them through.
''' </summary>
Public Class appControler
    ''' <summary>
    ''' checkAvailablty converts the service's answer into this enum by its number, so each value
    ''' must keep the number the service uses for the same state; HardErorr is also returned when
    ''' the call throws.
    ''' </summary>
    Public Enum Availablty
        Registerd = 0
        NotAvailable = 1
        NeedVerifyCode = 2
        NeedFirstRegistration = 3
        NeedNewRegistration = 4
        ChangeSystem = 5
        Expired = 6
        Blocked = 7
        HardErorr = 8
        UserOrPassIsWrong = 9
        Trial = 10
        NeddTrialRegistration = 11
    End Enum

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Writes to AppSecurity and MainModule rather than to this instance, so the values outlive it
    ''' and the last instance built sets them for all.
    ''' </summary>
    Public Sub New(ByVal ApplicationUsername As String, ByVal ApplicationPassword As String, ByVal ConnectionString As String)
        AppSecurity.ApplicationUsername = ApplicationUsername
        AppSecurity.ApplicationPassword = ApplicationPassword
        MainModule.ConnectionString = ConnectionString
    End Sub

    ''' <summary>
    ''' Blocks until the dialog closes. Both the trial flag and the finished flag are read before
    ''' the Using block disposes the form.
    ''' </summary>
    Public Function ShowRegistration(ByVal AppTitle As String, ByVal Abilities() As UserAbility, ByRef isTrial As Boolean) As Boolean
        Using frm As New frmRegistaration
            frm.lblTitle.Text = AppTitle
            frm.ApplicationAbilities = Abilities
            frm.ShowDialog()
            isTrial = frm.isTrial
            Return frm.FinishRegistarition
        End Using
    End Function

    Public Function ShowPezeshkyarRegistration(ByVal AppTitle As String, ByVal Abilities() As UserAbility, ByRef isTrial As Boolean) As Boolean
        Using frm As New frmRegistaration_Pezeshkyar
            frm.lblTitle.Text = AppTitle
            frm.ApplicationAbilities = Abilities
            frm.ShowDialog()
            isTrial = frm.isTrial
            Return frm.FinishRegistarition
        End Using
    End Function

    Public Function ShowOfflineRegistration() As Boolean
        Using frm As New frmOfflineRegistertion
            frm.ShowDialog()
            Return frm.isRegisterd
        End Using
    End Function

    Public Sub ShowSupport()
        Using frm As New frmSupport
            frm.ShowDialog()
        End Using
    End Sub

    Public Function get_backup(ByVal Address As String, ByVal outPut_Address As String, ByVal ChangePass As Byte) As Boolean
        Return MainModule.get_backup(Address, outPut_Address, ChangePass)
    End Function

    Public Function UseBackUp(ByVal Address As String, ByVal outPutdb As String, ByVal ChangePass As Byte) As Boolean
        Return MainModule.UseBackUp(Address, outPutdb, ChangePass)
    End Function

    ''' <summary>
    ''' Used without parentheses, as Ralnonor.X, so each service call below builds its own client
    ''' for that one call.
    ''' </summary>
    Private Function Ralnonor() As RalnonorService.RalnonorServiceClient
        Return New RalnonorService.RalnonorServiceClient
    End Function

    Public Function CheckInternetConnection() As Boolean
        Return InternetConnectionIsEstablished()
    End Function

    Public Function IsValidEmail(ByVal strEmail As String) As Boolean
        Return MainModule.IsValidEmail(strEmail)
    End Function

    ''' <summary>
    ''' Any exception, whether from GetMySystemSerial or from the service, comes back as HardErorr
    ''' instead of being thrown.
    ''' </summary>
    Public Function checkAvailablty(ByVal Serial1 As String, ByVal Serial2 As String, ByRef Dates As String) As Availablty
        Try
            AppSecurity.Serial1 = Serial1
            AppSecurity.Serial2 = Serial2
            AppSecurity.HardSerial = GetMySystemSerial(Serial1, Serial2)
            Return CType(Ralnonor.CheckAvaliblty(AppSecurity, Dates), Availablty)
        Catch ex As Exception
            Return Availablty.HardErorr
        End Try
    End Function

    Public Function RegisterMe(ByVal People As RalnonorService.IRalnonorServicePeople) As RalnonorService.IRalnonorServicePepoleRegistrationAnswer
        Try
            Return Ralnonor.RegisterPeople(AppSecurity, People)
        Catch ex As Exception
            Return RalnonorService.IRalnonorServicePepoleRegistrationAnswer.Failed
        End Try
    End Function

    ''' <summary>
    ''' Sends the code through the service's RegisterMe. A rejected code and an exception both give
    ''' False, so the caller cannot tell them apart.
    ''' </summary>
    Public Function checkVerifyCode(ByVal VerifyCode As String, ByVal SystemName As String) As Boolean
        Try
            Return Ralnonor.RegisterMe(AppSecurity, VerifyCode, SystemName)
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function ChangeMySystem(ByVal VerifyCode As String, ByVal SystemName As String) As Boolean
        Try
            Return Ralnonor.ChangeMySystem(AppSecurity, VerifyCode, SystemName)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Passes the current time for both date arguments. An exception gives HardErorr from the
    ''' service's trial enum.
    ''' </summary>
    Public Function RegisterMeAsTrial() As RalnonorService.IRalnonorServiceTrialRegistration
        Try
            Return Ralnonor.RegisterAsTrial(AppSecurity, Now, Now)
        Catch ex As Exception
            Return RalnonorService.IRalnonorServiceTrialRegistration.HardErorr
        End Try
    End Function

    ''' <summary>
    ''' Unlike the calls above, this one and the five after it have no Try block, so a service or
    ''' network error reaches the caller.
    ''' </summary>
    Public Function GetSystemName() As String
        Return Ralnonor.GetSystemName(AppSecurity)
    End Function

    Public Function GetListOfSystems() As String
        Return Ralnonor.GetListOfSystems(AppSecurity)
    End Function

    Public Function newRegistration() As Boolean
        Return Ralnonor.NewSystemRegistration(AppSecurity)
    End Function

    Public Sub VerifyCodeResend()
        Ralnonor.VerifyCodeResend(AppSecurity)
    End Sub

    Public Sub ChangeMySystemRequest()
        Ralnonor.ChangeMySystemRequest(AppSecurity)
    End Sub

    Public Sub ChangeSystemVerifyCodeResend()
        Ralnonor.ChangeSystemVerifyCodeResend(AppSecurity)
    End Sub

    ''' <summary>
    ''' The SMS form of the serials: the digits of Serial1 (dashes dropped) and then Serial2; the
    ''' digit d at place i (from 0) is written as (d + 3 * i + 7) Mod 10, and the digits are then
    ''' written in reverse order.
    ''' </summary>
    Public Function MakeFakeSerial(ByVal Serial1 As String, ByVal Serial2 As String) As String
        ' Example: Serial1 "1-2" and Serial2 "3" give "123". The digits become (1+0+7) Mod 10 = 8,
        ' (2+3+7) Mod 10 = 2 and (3+6+7) Mod 10 = 6. Each one is put in front of the string so
        ' far, so the result is "628". Val reads a non-digit character as 0, and empty serials
        ' give an empty string.
        Dim Serials As String = Serial1.Replace("-", "") & Serial2
        Dim FakeSerial As String = ""
        For i As Integer = 0 To Serials.Length - 1
            FakeSerial = ((CInt(Val(Serials(i))) + 3 * i + 7) Mod 10) & FakeSerial
        Next
        Return FakeSerial
    End Function

    Public Function RegisterMeOffline(ByVal ApplicationUsername As String, ByVal ApplicationPassword As String, ByVal Serial1 As String, ByVal Serial2 As String, ByVal VerifyCode As String) As Boolean
        ' The expected code is built locally. The hash of username plus password, the hash of both
        ' serials and the machine serial are joined, and every dash, including a negative hash's
        ' minus sign, becomes 0. The first 50 characters, or all if fewer, are hashed again and
        ' that sign also becomes 0, so a final hash of -4567 expects "04567".
        Dim ActiveCode As String = Left(((ApplicationUsername & ApplicationPassword).GetHashCode & (Serial1 & Serial2).GetHashCode & GetMySystemSerial(Serial1, Serial2)).Replace("-", "0"), 50).GetHashCode().ToString().Replace("-", "0")
        Return VerifyCode = ActiveCode
    End Function

    ''' <summary>
    ''' Creates the Users and UserAbilities tables when missing, then adds one user row and one row
    ''' per ability. Any exception returns False, and no transaction wraps the inserts, so rows
    ''' written before a failure stay.
    ''' </summary>
    Public Function AddUser(ByVal NewUser As User) As Boolean
        Try
            Dim hasUsers As Boolean = DoesTableExist("Users", ConnectionString)
            Dim hasAbilities As Boolean = DoesTableExist("UserAbilities", ConnectionString)
            Using cnn As New OleDb.OleDbConnection(ConnectionString)
                cnn.Open()
                If Not hasUsers Then
                    Call New OleDb.OleDbCommand("CREATE TABLE Users (Username TEXT(50), [Password] TEXT(50), Email TEXT(50), Mobile TEXT(20))", cnn).ExecuteNonQuery()
                End If
                If Not hasAbilities Then
                    Call New OleDb.OleDbCommand("CREATE TABLE UserAbilities (Username TEXT(50), AbilityId INTEGER, AbilityValue BIT)", cnn).ExecuteNonQuery()
                End If
                ' OleDb binds the ? placeholders by position and ignores the parameter names, so
                ' the AddWithValue calls must follow the column order of the INSERT.
                Dim cmd As New OleDb.OleDbCommand("INSERT INTO Users (Username, [Password], Email, Mobile) VALUES (?, ?, ?, ?)", cnn)
                cmd.Parameters.AddWithValue("@Username", NewUser.Username)
                cmd.Parameters.AddWithValue("@Password", NewUser.Password)
                cmd.Parameters.AddWithValue("@Email", NewUser.Email)
                cmd.Parameters.AddWithValue("@Mobile", NewUser.Mobile)
                cmd.ExecuteNonQuery()
                ' An empty Abilities array adds no rows. If Abilities is Nothing, this line throws
                ' after the Users row is written, and AddUser returns False.
                For Each Ability As UserAbility In NewUser.Abilities
                    cmd = New OleDb.OleDbCommand("INSERT INTO UserAbilities (Username, AbilityId, AbilityValue) VALUES (?, ?, ?)", cnn)
                    cmd.Parameters.AddWithValue("@Username", NewUser.Username)
                    cmd.Parameters.AddWithValue("@AbilityId", Ability.Id)
                    cmd.Parameters.AddWithValue("@AbilityValue", Ability.Value)
                    cmd.ExecuteNonQuery()
                Next
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
