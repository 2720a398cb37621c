' Stand-in for the vendor's Ralnonor service. As a licence server it refuses every licence
' operation, whatever it is sent; the support desk keeps what it is sent while it runs.
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, UseSynchronizationContext:=False)>
Public Class RalnonorService
    Implements IRalnonorService

    Private ReadOnly SupportInfo As New DataSet

    Public Sub New()
        Dim Departments As DataTable = SupportInfo.Tables.Add("Departments")
        Departments.Columns.Add("Id", GetType(Integer))
        Departments.Columns.Add("DepartmentTitle", GetType(String))
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "departments.txt"))
            Departments.Rows.Add(line.Split(","c))
        Next
        Dim Topics As DataTable = SupportInfo.Tables.Add("Topics")
        Topics.Columns.Add("Id", GetType(Integer))
        Topics.Columns.Add("DepartmentId", GetType(Integer))
        Topics.Columns.Add("DepartmentTitle", GetType(String))
        Topics.Columns.Add("ConversationTitle", GetType(String))
        Topics.Columns.Add("TopicMessage", GetType(String))
        Topics.Columns.Add("LastDate", GetType(Date))
        Topics.Columns.Add("StartDate", GetType(Date))
        Topics.Columns.Add("MessagesCount", GetType(Integer))
        Topics.Columns.Add("Seen", GetType(Boolean))
        Dim Messages As DataTable = SupportInfo.Tables.Add("Messages")
        Messages.Columns.Add("Id", GetType(Integer))
        Messages.Columns.Add("ConversationId", GetType(Integer))
        Messages.Columns.Add("Message", GetType(String))
        Messages.Columns.Add("MessageType", GetType(Boolean))
        Messages.Columns.Add("MessageDateTime", GetType(Date))
    End Sub

    Public Function CheckAvaliblty(ByVal request As CheckAvalibltyRequest) As CheckAvalibltyResponse Implements IRalnonorService.CheckAvaliblty
        Return New CheckAvalibltyResponse(IRalnonorServiceAvailablty.NotAvailable, request.Dates)
    End Function

    Public Function RegisterPeople(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal People As IRalnonorServicePeople) As IRalnonorServicePepoleRegistrationAnswer Implements IRalnonorService.RegisterPeople
        Return IRalnonorServicePepoleRegistrationAnswer.Failed
    End Function

    Public Function RegisterMe(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean Implements IRalnonorService.RegisterMe
        Return False
    End Function

    Public Function GetSystemName(ByVal SecurityProperty As IRalnonorServiceAppSecurity) As String Implements IRalnonorService.GetSystemName
        Return ""
    End Function

    Public Function GetListOfSystems(ByVal SecurityProperty As IRalnonorServiceAppSecurity) As String Implements IRalnonorService.GetListOfSystems
        Return ""
    End Function

    Public Sub ChangeMySystemRequest(ByVal SecurityProperty As IRalnonorServiceAppSecurity) Implements IRalnonorService.ChangeMySystemRequest
    End Sub

    Public Function ChangeMySystem(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean Implements IRalnonorService.ChangeMySystem
        Return False
    End Function

    Public Function NewSystemRegistration(ByVal SecurityProperty As IRalnonorServiceAppSecurity) As Boolean Implements IRalnonorService.NewSystemRegistration
        Return False
    End Function

    Public Sub VerifyCodeResend(ByVal SecurityProperty As IRalnonorServiceAppSecurity) Implements IRalnonorService.VerifyCodeResend
    End Sub

    Public Sub ChangeSystemVerifyCodeResend(ByVal SecurityProperty As IRalnonorServiceAppSecurity) Implements IRalnonorService.ChangeSystemVerifyCodeResend
    End Sub

    Public Function RegisterAsTrial(ByVal request As RegisterAsTrialRequest) As RegisterAsTrialResponse Implements IRalnonorService.RegisterAsTrial
        Return New RegisterAsTrialResponse(IRalnonorServiceTrialRegistration.AppIsNotAvailable, request.StartDate, request.EpireDate)
    End Function

    Public Function GetSupportInfo(ByVal request As GetSupportInfoRequest) As GetSupportInfoResponse Implements IRalnonorService.GetSupportInfo
        SyncLock SupportInfo
            Return New GetSupportInfoResponse(True, SupportInfo.Copy())
        End SyncLock
    End Function

    Public Function StartNewTopic(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal NewTopic As IRalnonorServiceTopic) As Boolean Implements IRalnonorService.StartNewTopic
        SyncLock SupportInfo
            Dim Department As DataRow() = SupportInfo.Tables("Departments").Select("Id=" & Val(NewTopic.DepartmentId))
            If Department.Length = 0 Then Return False
            Dim Topics As DataTable = SupportInfo.Tables("Topics")
            Topics.Rows.Add(NextId(Topics), Department(0)("Id"), Department(0)("DepartmentTitle"), NewTopic.Name, NewTopic.Message, Now, Now, 0, False)
            Return True
        End SyncLock
    End Function

    Public Function AnswerToTopic(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal NewMessage As IRalnonorServiceMessage) As Boolean Implements IRalnonorService.AnswerToTopic
        SyncLock SupportInfo
            Dim Topic As DataRow() = SupportInfo.Tables("Topics").Select("Id=" & Val(NewMessage.TopicId))
            If Topic.Length = 0 Then Return False
            Dim Messages As DataTable = SupportInfo.Tables("Messages")
            Messages.Rows.Add(NextId(Messages), Topic(0)("Id"), NewMessage.Message, NewMessage.Type, Now)
            Topic(0)("LastDate") = Now
            Topic(0)("MessagesCount") = CInt(Topic(0)("MessagesCount")) + 1
            Return True
        End SyncLock
    End Function

    Public Function DeleteTopic(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal TopicId As String) As Boolean Implements IRalnonorService.DeleteTopic
        SyncLock SupportInfo
            Dim Topic As DataRow() = SupportInfo.Tables("Topics").Select("Id=" & Val(TopicId))
            If Topic.Length = 0 Then Return False
            For Each Message As DataRow In SupportInfo.Tables("Messages").Select("ConversationId=" & Val(TopicId))
                Message.Delete()
            Next
            Topic(0).Delete()
            SupportInfo.AcceptChanges()
            Return True
        End SyncLock
    End Function

    Private Function NextId(ByVal Table As DataTable) As Integer
        Return If(Table.Rows.Count = 0, 1, CInt(Table.Compute("MAX(Id)", "")) + 1)
    End Function
End Class
