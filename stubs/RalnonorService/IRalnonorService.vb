' Stand-in for the vendor's Ralnonor service: the operations of its contract that appControler
' calls, with the Action strings of src/RalnonorService/IRalnonorService.vb.
<ServiceContract(Name:="IRalnonorService", [Namespace]:="http://tempuri.org/")>
Public Interface IRalnonorService
    <OperationContract(Action:="http://tempuri.org/IRalnonorService/CheckAvaliblty", ReplyAction:="http://tempuri.org/IRalnonorService/CheckAvalibltyResponse")>
    Function CheckAvaliblty(ByVal request As CheckAvalibltyRequest) As CheckAvalibltyResponse

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/RegisterPeople", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterPeopleResponse")>
    Function RegisterPeople(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal People As IRalnonorServicePeople) As IRalnonorServicePepoleRegistrationAnswer

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/RegisterMe", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterMeResponse")>
    Function RegisterMe(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/GetSystemName", ReplyAction:="http://tempuri.org/IRalnonorService/GetSystemNameResponse")>
    Function GetSystemName(ByVal SecurityProperty As IRalnonorServiceAppSecurity) As String

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/GetListOfSystems", ReplyAction:="http://tempuri.org/IRalnonorService/GetListOfSystemsResponse")>
    Function GetListOfSystems(ByVal SecurityProperty As IRalnonorServiceAppSecurity) As String

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/ChangeMySystemRequest", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeMySystemRequestResponse")>
    Sub ChangeMySystemRequest(ByVal SecurityProperty As IRalnonorServiceAppSecurity)

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/ChangeMySystem", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeMySystemResponse")>
    Function ChangeMySystem(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/NewSystemRegistration", ReplyAction:="http://tempuri.org/IRalnonorService/NewSystemRegistrationResponse")>
    Function NewSystemRegistration(ByVal SecurityProperty As IRalnonorServiceAppSecurity) As Boolean

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/VerifyCodeResend", ReplyAction:="http://tempuri.org/IRalnonorService/VerifyCodeResendResponse")>
    Sub VerifyCodeResend(ByVal SecurityProperty As IRalnonorServiceAppSecurity)

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/ChangeSystemVerifyCodeResend", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeSystemVerifyCodeResendResponse")>
    Sub ChangeSystemVerifyCodeResend(ByVal SecurityProperty As IRalnonorServiceAppSecurity)

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/RegisterAsTrial", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterAsTrialResponse")>
    Function RegisterAsTrial(ByVal request As RegisterAsTrialRequest) As RegisterAsTrialResponse

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/GetSupportInfo", ReplyAction:="http://tempuri.org/IRalnonorService/GetSupportInfoResponse")>
    Function GetSupportInfo(ByVal request As GetSupportInfoRequest) As GetSupportInfoResponse

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/StartNewTopic", ReplyAction:="http://tempuri.org/IRalnonorService/StartNewTopicResponse")>
    Function StartNewTopic(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal NewTopic As IRalnonorServiceTopic) As Boolean

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/AnswerToTopic", ReplyAction:="http://tempuri.org/IRalnonorService/AnswerToTopicResponse")>
    Function AnswerToTopic(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal NewMessage As IRalnonorServiceMessage) As Boolean

    <OperationContract(Action:="http://tempuri.org/IRalnonorService/DeleteTopic", ReplyAction:="http://tempuri.org/IRalnonorService/DeleteTopicResponse")>
    Function DeleteTopic(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal TopicId As String) As Boolean
End Interface
