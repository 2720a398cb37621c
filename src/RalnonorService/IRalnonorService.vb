Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RalnonorService
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the client endpoint in the
    ''' application configuration, because the channel finds its endpoint by this string. Renaming
    ''' the interface does not affect that lookup, but changing this string does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RalnonorService.IRalnonorService")>  _
    Public Interface IRalnonorService
        
        ''' <summary>
        ''' Action and ReplyAction are the SOAP action headers the service dispatches on. They must
        ''' match the service character for character, including the spelling CheckAvaliblty. The
        ''' argument goes in a request wrapper type rather than as plain parameters, unlike
        ''' CheckMyAvaliblty below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckAvaliblty", ReplyAction:="http://tempuri.org/IRalnonorService/CheckAvalibltyResponse")>  _
        Function CheckAvaliblty(ByVal request As Global.appControler.RalnonorService.CheckAvalibltyRequest) As Global.appControler.RalnonorService.CheckAvalibltyResponse
        
        ''' <summary>
        ''' This method carries the same Action and ReplyAction as CheckAvaliblty, so WCF loads the
        ''' two as one operation. The Task form is the same call without blocking the calling
        ''' thread. If the two Actions differ, the pair no longer loads as one operation. Every sync
        ''' and Async pair below follows this rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckAvaliblty", ReplyAction:="http://tempuri.org/IRalnonorService/CheckAvalibltyResponse")>  _
        Function CheckAvalibltyAsync(ByVal request As Global.appControler.RalnonorService.CheckAvalibltyRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.CheckAvalibltyResponse)
        
        ''' <summary>
        ''' This call, like CheckUpdate, SendMessage and the other Properties calls, passes a single
        ''' String each way. The contract gives that text no structure, so both ends must agree on
        ''' its layout outside this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckMyAvaliblty", ReplyAction:="http://tempuri.org/IRalnonorService/CheckMyAvalibltyResponse")>  _
        Function CheckMyAvaliblty(ByVal Properties As String) As String
        
        ''' <summary>
        ''' The String reply becomes the Task's result, so it can be read only once the Task
        ''' completes. A service fault is stored in the Task and is raised where the Task is
        ''' awaited, not where this method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckMyAvaliblty", ReplyAction:="http://tempuri.org/IRalnonorService/CheckMyAvalibltyResponse")>  _
        Function CheckMyAvalibltyAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The outcome arrives as IRalnonorServicePepoleRegistrationAnswer rather than a Boolean,
        ''' so the caller can branch on a specific member instead of a plain success flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RegisterPeople", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterPeopleResponse")>  _
        Function RegisterPeople(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal People As Global.appControler.RalnonorService.IRalnonorServicePeople) As Global.appControler.RalnonorService.IRalnonorServicePepoleRegistrationAnswer
        
        ''' <summary>
        ''' When the Task completes, its result is the same enum RegisterPeople returns. A reply
        ''' whose member name is not among the members listed below faults the Task instead of
        ''' producing an undefined number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RegisterPeople", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterPeopleResponse")>  _
        Function RegisterPeopleAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal People As Global.appControler.RalnonorService.IRalnonorServicePeople) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServicePepoleRegistrationAnswer)
        
        ''' <summary>
        ''' RegisterMe and ChangeMySystem take the same VerifyCode and SystemName pair and return
        ''' only a Boolean, so a False result carries no reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RegisterMe", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterMeResponse")>  _
        Function RegisterMe(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean
        
        ''' <summary>
        ''' VerifyCode and SystemName are both String and sit side by side, so swapping them still
        ''' compiles and the mistake shows only in how the service answers. Keep the order security,
        ''' VerifyCode, SystemName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RegisterMe", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterMeResponse")>  _
        Function RegisterMeAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The only input is the security object. The Integer reply carries no unit in this
        ''' contract, so whatever a caller does with it rests on the service's meaning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ExpireDuration", ReplyAction:="http://tempuri.org/IRalnonorService/ExpireDurationResponse")>  _
        Function ExpireDuration(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Integer
        
        ''' <summary>
        ''' The Task form of ExpireDuration. Its Integer result is available only after the Task
        ''' completes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ExpireDuration", ReplyAction:="http://tempuri.org/IRalnonorService/ExpireDurationResponse")>  _
        Function ExpireDurationAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Integer)
        
        ''' <summary>
        ''' A String reply can come back as Nothing as well as empty text. Code that concatenates or
        ''' compares the result should handle both cases.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetSystemName", ReplyAction:="http://tempuri.org/IRalnonorService/GetSystemNameResponse")>  _
        Function GetSystemName(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As String
        
        ''' <summary>
        ''' The Task form of GetSystemName, with the same Action. The result String can likewise be
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetSystemName", ReplyAction:="http://tempuri.org/IRalnonorService/GetSystemNameResponse")>  _
        Function GetSystemNameAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The reply is one String, not an array or collection. Any list it holds must be split
        ''' using a layout the two ends agree on outside this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetListOfSystems", ReplyAction:="http://tempuri.org/IRalnonorService/GetListOfSystemsResponse")>  _
        Function GetListOfSystems(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As String
        
        ''' <summary>
        ''' The Task form of GetListOfSystems. Its single String result needs the same agreed
        ''' splitting as the synchronous call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetListOfSystems", ReplyAction:="http://tempuri.org/IRalnonorService/GetListOfSystemsResponse")>  _
        Function GetListOfSystemsAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' A Sub with a ReplyAction is still request-reply, not one-way. The caller waits for the
        ''' empty reply, and a fault from the service is raised here as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ChangeMySystemRequest", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeMySystemRequestResponse")>  _
        Sub ChangeMySystemRequest(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity)
        
        ''' <summary>
        ''' This returns a plain Task because there is no value to return. Awaiting it still
        ''' surfaces a service fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ChangeMySystemRequest", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeMySystemRequestResponse")>  _
        Function ChangeMySystemRequestAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' The Action differs from ChangeMySystemRequest only by the Request suffix. The service
        ''' dispatches on the exact string, so the two names must stay distinct. This call takes the
        ''' same VerifyCode and SystemName order as RegisterMe.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ChangeMySystem", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeMySystemResponse")>  _
        Function ChangeMySystem(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean
        
        ''' <summary>
        ''' The Task form of ChangeMySystem. The Boolean result arrives when the Task completes, and
        ''' a False result still carries no reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ChangeMySystem", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeMySystemResponse")>  _
        Function ChangeMySystemAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The Date travels as xs:dateTime. The Kind of the value read back depends on the offset
        ''' the service writes, so check Kind before comparing the result with Now or UtcNow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetStartDate", ReplyAction:="http://tempuri.org/IRalnonorService/GetStartDateResponse")>  _
        Function GetStartDate(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Date
        
        ''' <summary>
        ''' The Task form of GetStartDate. The Kind caveat applies to its result as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetStartDate", ReplyAction:="http://tempuri.org/IRalnonorService/GetStartDateResponse")>  _
        Function GetStartDateAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' A separate round trip from GetStartDate. The two dates come from two calls, and either
        ''' call can fail on its own, so code that needs both must handle one arriving without the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetExpireDate", ReplyAction:="http://tempuri.org/IRalnonorService/GetExpireDateResponse")>  _
        Function GetExpireDate(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Date
        
        ''' <summary>
        ''' The Task form of GetExpireDate, with the same Action and the same Kind caveat on the
        ''' returned Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetExpireDate", ReplyAction:="http://tempuri.org/IRalnonorService/GetExpireDateResponse")>  _
        Function GetExpireDateAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Date)
        
        ''' <summary>
        ''' Takes only the security object and returns a Boolean. As with RegisterMe, False carries
        ''' no reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/NewSystemRegistration", ReplyAction:="http://tempuri.org/IRalnonorService/NewSystemRegistrationResponse")>  _
        Function NewSystemRegistration(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Boolean
        
        ''' <summary>
        ''' The Task form of NewSystemRegistration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/NewSystemRegistration", ReplyAction:="http://tempuri.org/IRalnonorService/NewSystemRegistrationResponse")>  _
        Function NewSystemRegistrationAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' This has the same request-reply shape as ChangeMySystemRequest. It returns nothing but
        ''' still waits for the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/VerifyCodeResend", ReplyAction:="http://tempuri.org/IRalnonorService/VerifyCodeResendResponse")>  _
        Sub VerifyCodeResend(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity)
        
        ''' <summary>
        ''' The Task form of VerifyCodeResend. It is a plain Task, so the only outcome to observe is
        ''' whether it completes or faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/VerifyCodeResend", ReplyAction:="http://tempuri.org/IRalnonorService/VerifyCodeResendResponse")>  _
        Function VerifyCodeResendAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' This is also request-reply despite being a Sub, so a failure on the service side reaches
        ''' the caller as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ChangeSystemVerifyCodeResend", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeSystemVerifyCodeResendResponse")>  _
        Sub ChangeSystemVerifyCodeResend(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity)
        
        ''' <summary>
        ''' The Task form of ChangeSystemVerifyCodeResend. It is also a plain Task that faults on a
        ''' service error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ChangeSystemVerifyCodeResend", ReplyAction:="http://tempuri.org/IRalnonorService/ChangeSystemVerifyCodeResendResponse")>  _
        Function ChangeSystemVerifyCodeResendAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task
        
        ''' <summary>
        ''' CheckForUpdate uses a request wrapper type, while CheckUpdate below takes a bare String.
        ''' They are separate operations with separate Actions, not two forms of one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckForUpdate", ReplyAction:="http://tempuri.org/IRalnonorService/CheckForUpdateResponse")>  _
        Function CheckForUpdate(ByVal request As Global.appControler.RalnonorService.CheckForUpdateRequest) As Global.appControler.RalnonorService.CheckForUpdateResponse
        
        ''' <summary>
        ''' The Task form of CheckForUpdate. The response wrapper arrives as the Task's result, and
        ''' values are read from that object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckForUpdate", ReplyAction:="http://tempuri.org/IRalnonorService/CheckForUpdateResponse")>  _
        Function CheckForUpdateAsync(ByVal request As Global.appControler.RalnonorService.CheckForUpdateRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.CheckForUpdateResponse)
        
        ''' <summary>
        ''' CheckUpdate takes one Properties String and returns one String. Its layout is agreed
        ''' outside this contract, like the other Properties calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckUpdate", ReplyAction:="http://tempuri.org/IRalnonorService/CheckUpdateResponse")>  _
        Function CheckUpdate(ByVal Properties As String) As String
        
        ''' <summary>
        ''' The Task form of CheckUpdate. Its Action is CheckUpdate, not CheckForUpdate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckUpdate", ReplyAction:="http://tempuri.org/IRalnonorService/CheckUpdateResponse")>  _
        Function CheckUpdateAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Arguments and result travel in GetSupportInfoRequest and GetSupportInfoResponse. Callers
        ''' build the request object and read values off the response object rather than passing
        ''' plain parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetSupportInfo", ReplyAction:="http://tempuri.org/IRalnonorService/GetSupportInfoResponse")>  _
        Function GetSupportInfo(ByVal request As Global.appControler.RalnonorService.GetSupportInfoRequest) As Global.appControler.RalnonorService.GetSupportInfoResponse
        
        ''' <summary>
        ''' The Task form of GetSupportInfo, with the response wrapper as the Task's result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetSupportInfo", ReplyAction:="http://tempuri.org/IRalnonorService/GetSupportInfoResponse")>  _
        Function GetSupportInfoAsync(ByVal request As Global.appControler.RalnonorService.GetSupportInfoRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.GetSupportInfoResponse)
        
        ''' <summary>
        ''' Sends an IRalnonorServiceTopic alongside the security object and gets back only a
        ''' Boolean. A False result does not say which part of the topic was refused.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/StartNewTopic", ReplyAction:="http://tempuri.org/IRalnonorService/StartNewTopicResponse")>  _
        Function StartNewTopic(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewTopic As Global.appControler.RalnonorService.IRalnonorServiceTopic) As Boolean
        
        ''' <summary>
        ''' The Task form of StartNewTopic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/StartNewTopic", ReplyAction:="http://tempuri.org/IRalnonorService/StartNewTopicResponse")>  _
        Function StartNewTopicAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewTopic As Global.appControler.RalnonorService.IRalnonorServiceTopic) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The reply is sent as an IRalnonorServiceMessage, a different type from the
        ''' IRalnonorServiceTopic that StartNewTopic takes. Code that builds one cannot pass it to
        ''' the other call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/AnswerToTopic", ReplyAction:="http://tempuri.org/IRalnonorService/AnswerToTopicResponse")>  _
        Function AnswerToTopic(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewMessage As Global.appControler.RalnonorService.IRalnonorServiceMessage) As Boolean
        
        ''' <summary>
        ''' The Task form of AnswerToTopic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/AnswerToTopic", ReplyAction:="http://tempuri.org/IRalnonorService/AnswerToTopicResponse")>  _
        Function AnswerToTopicAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewMessage As Global.appControler.RalnonorService.IRalnonorServiceMessage) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' TopicId is a String, not a number. Whatever identifier the service uses is passed as
        ''' text, and its format is not checked here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/DeleteTopic", ReplyAction:="http://tempuri.org/IRalnonorService/DeleteTopicResponse")>  _
        Function DeleteTopic(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal TopicId As String) As Boolean
        
        ''' <summary>
        ''' The Task form of DeleteTopic.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/DeleteTopic", ReplyAction:="http://tempuri.org/IRalnonorService/DeleteTopicResponse")>  _
        Function DeleteTopicAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal TopicId As String) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' Uses RegisterAsTrialRequest and RegisterAsTrialResponse wrappers. It is a separate
        ''' operation from RegisterMe and NewSystemRegistration, with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RegisterAsTrial", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterAsTrialResponse")>  _
        Function RegisterAsTrial(ByVal request As Global.appControler.RalnonorService.RegisterAsTrialRequest) As Global.appControler.RalnonorService.RegisterAsTrialResponse
        
        ''' <summary>
        ''' The Task form of RegisterAsTrial.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RegisterAsTrial", ReplyAction:="http://tempuri.org/IRalnonorService/RegisterAsTrialResponse")>  _
        Function RegisterAsTrialAsync(ByVal request As Global.appControler.RalnonorService.RegisterAsTrialRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.RegisterAsTrialResponse)
        
        ''' <summary>
        ''' Uses SendSMSRequest and SendSMSResponse wrappers. It is a separate operation from
        ''' SendMessage, which takes one Properties String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/SendSMS", ReplyAction:="http://tempuri.org/IRalnonorService/SendSMSResponse")>  _
        Function SendSMS(ByVal request As Global.appControler.RalnonorService.SendSMSRequest) As Global.appControler.RalnonorService.SendSMSResponse
        
        ''' <summary>
        ''' The Task form of SendSMS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/SendSMS", ReplyAction:="http://tempuri.org/IRalnonorService/SendSMSResponse")>  _
        Function SendSMSAsync(ByVal request As Global.appControler.RalnonorService.SendSMSRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.SendSMSResponse)
        
        ''' <summary>
        ''' SMSCredit returns a Double, so the balance may carry a fraction, and exact equality
        ''' tests on it can miss.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/SMSCredit", ReplyAction:="http://tempuri.org/IRalnonorService/SMSCreditResponse")>  _
        Function SMSCredit(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Username As String, ByVal Password As String) As Double
        
        ''' <summary>
        ''' The Task form of SMSCredit. Username and Password are two adjacent Strings after the
        ''' security object, so swapping them compiles without warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/SMSCredit", ReplyAction:="http://tempuri.org/IRalnonorService/SMSCreditResponse")>  _
        Function SMSCreditAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Username As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Double)
        
        ''' <summary>
        ''' GetDelivery takes only the Long RecId and no security object. The reply is a single
        ''' IRalnonorServiceSMSDeliveryStatus member rather than a wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetDelivery", ReplyAction:="http://tempuri.org/IRalnonorService/GetDeliveryResponse")>  _
        Function GetDelivery(ByVal RecId As Long) As Global.appControler.RalnonorService.IRalnonorServiceSMSDeliveryStatus
        
        ''' <summary>
        ''' The Task form of GetDelivery. If the reply names a status not listed in
        ''' IRalnonorServiceSMSDeliveryStatus, the Task faults rather than giving an undefined
        ''' value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetDelivery", ReplyAction:="http://tempuri.org/IRalnonorService/GetDeliveryResponse")>  _
        Function GetDeliveryAsync(ByVal RecId As Long) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServiceSMSDeliveryStatus)
        
        ''' <summary>
        ''' Unlike most other calls, SecurityProperty is a String here, not an
        ''' IRalnonorServiceAppSecurity. DateLimitation is also a String rather than a Date. Nothing
        ''' in this contract checks the format of either, so the service must be able to parse
        ''' whatever text is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/GetReceivedMessagesResponse")>  _
        Function GetReceivedMessages(ByVal SecurityProperty As String, ByVal DateLimitation As String) As String
        
        ''' <summary>
        ''' The Task form of GetReceivedMessages. It has the same two String arguments, with the
        ''' security text first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/GetReceivedMessagesResponse")>  _
        Function GetReceivedMessagesAsync(ByVal SecurityProperty As String, ByVal DateLimitation As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Takes and returns one Properties String, with a layout agreed outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetSabaDelivery", ReplyAction:="http://tempuri.org/IRalnonorService/GetSabaDeliveryResponse")>  _
        Function GetSabaDelivery(ByVal Properties As String) As String
        
        ''' <summary>
        ''' The Task form of GetSabaDelivery.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetSabaDelivery", ReplyAction:="http://tempuri.org/IRalnonorService/GetSabaDeliveryResponse")>  _
        Function GetSabaDeliveryAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' SendMessage passes one String each way. SendSMS above uses wrapper types, so the two
        ''' calls are built differently by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/SendMessage", ReplyAction:="http://tempuri.org/IRalnonorService/SendMessageResponse")>  _
        Function SendMessage(ByVal Properties As String) As String
        
        ''' <summary>
        ''' The Task form of SendMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/SendMessage", ReplyAction:="http://tempuri.org/IRalnonorService/SendMessageResponse")>  _
        Function SendMessageAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Takes a single Properties String, whereas GetReceivedMessages takes a security String
        ''' and a date String. The two are separate operations with separate Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetMyReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/GetMyReceivedMessagesResponse")>  _
        Function GetMyReceivedMessages(ByVal Properties As String) As String
        
        ''' <summary>
        ''' The Task form of GetMyReceivedMessages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetMyReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/GetMyReceivedMessagesResponse")>  _
        Function GetMyReceivedMessagesAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The result is a String rather than a Boolean, so success or failure has to be read from
        ''' text whose layout is agreed outside this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RemoveReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/RemoveReceivedMessagesResponse")>  _
        Function RemoveReceivedMessages(ByVal Properties As String) As String
        
        ''' <summary>
        ''' The Task form of RemoveReceivedMessages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RemoveReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/RemoveReceivedMessagesResponse")>  _
        Function RemoveReceivedMessagesAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Another one-String-each-way call. Its Action is CheckForReceivedMessages, separate from
        ''' GetMyReceivedMessages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckForReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/CheckForReceivedMessagesResponse")>  _
        Function CheckForReceivedMessages(ByVal Properties As String) As String
        
        ''' <summary>
        ''' The Task form of CheckForReceivedMessages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckForReceivedMessages", ReplyAction:="http://tempuri.org/IRalnonorService/CheckForReceivedMessagesResponse")>  _
        Function CheckForReceivedMessagesAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Mobile, Email and Password are three adjacent Strings after the security object. Passing
        ''' them in another order compiles, and the Boolean result does not say what went wrong.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RecoverMyPassword", ReplyAction:="http://tempuri.org/IRalnonorService/RecoverMyPasswordResponse")>  _
        Function RecoverMyPassword(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Mobile As String, ByVal Email As String, ByVal Password As String) As Boolean
        
        ''' <summary>
        ''' The Task form of RecoverMyPassword, with the same argument order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/RecoverMyPassword", ReplyAction:="http://tempuri.org/IRalnonorService/RecoverMyPasswordResponse")>  _
        Function RecoverMyPasswordAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Mobile As String, ByVal Email As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' ReceiptAmount is sent as a String while ReceiptDate is a Date, so the amount's format is
        ''' whatever text the caller passes. The result also comes back as a String, not as one of
        ''' the enums in this file.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ReceiptRegistration", ReplyAction:="http://tempuri.org/IRalnonorService/ReceiptRegistrationResponse")>  _
        Function ReceiptRegistration(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal ReceiptAmount As String, ByVal ReceiptCode As String, ByVal ReceiptDate As Date, ByVal Details As String) As String
        
        ''' <summary>
        ''' The Task form of ReceiptRegistration. ReceiptDate is subject to the same Kind handling
        ''' as the other Date values in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/ReceiptRegistration", ReplyAction:="http://tempuri.org/IRalnonorService/ReceiptRegistrationResponse")>  _
        Function ReceiptRegistrationAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal ReceiptAmount As String, ByVal ReceiptCode As String, ByVal ReceiptDate As Date, ByVal Details As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Returns IRalnonorServicePeople, the same type RegisterPeople sends. Data read here can
        ''' therefore be changed and passed back without converting between types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetPeopleInfo", ReplyAction:="http://tempuri.org/IRalnonorService/GetPeopleInfoResponse")>  _
        Function GetPeopleInfo(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Global.appControler.RalnonorService.IRalnonorServicePeople
        
        ''' <summary>
        ''' The Task form of GetPeopleInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetPeopleInfo", ReplyAction:="http://tempuri.org/IRalnonorService/GetPeopleInfoResponse")>  _
        Function GetPeopleInfoAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServicePeople)
        
        ''' <summary>
        ''' The reply is a whole System.Data.DataSet. Its tables and columns come from the service,
        ''' so this contract does not fix their names or types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetLearningSMSs", ReplyAction:="http://tempuri.org/IRalnonorService/GetLearningSMSsResponse")>  _
        Function GetLearningSMSs(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Data.DataSet
        
        ''' <summary>
        ''' The Task form of GetLearningSMSs. The DataSet result still has service-defined tables
        ''' and columns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetLearningSMSs", ReplyAction:="http://tempuri.org/IRalnonorService/GetLearningSMSsResponse")>  _
        Function GetLearningSMSsAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of System.Data.DataSet)
        
        ''' <summary>
        ''' Uses GetCalanderInfoRequest and GetCalanderInfoResponse wrappers. The spelling Calander
        ''' is part of the Action and must not be corrected there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetCalanderInfo", ReplyAction:="http://tempuri.org/IRalnonorService/GetCalanderInfoResponse")>  _
        Function GetCalanderInfo(ByVal request As Global.appControler.RalnonorService.GetCalanderInfoRequest) As Global.appControler.RalnonorService.GetCalanderInfoResponse
        
        ''' <summary>
        ''' The Task form of GetCalanderInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetCalanderInfo", ReplyAction:="http://tempuri.org/IRalnonorService/GetCalanderInfoResponse")>  _
        Function GetCalanderInfoAsync(ByVal request As Global.appControler.RalnonorService.GetCalanderInfoRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.GetCalanderInfoResponse)
        
        ''' <summary>
        ''' Uses MakeSerialsRequest and MakeSerialsResponse wrappers, so the inputs and outputs are
        ''' fields on those objects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/MakeSerials", ReplyAction:="http://tempuri.org/IRalnonorService/MakeSerialsResponse")>  _
        Function MakeSerials(ByVal request As Global.appControler.RalnonorService.MakeSerialsRequest) As Global.appControler.RalnonorService.MakeSerialsResponse
        
        ''' <summary>
        ''' The Task form of MakeSerials.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/MakeSerials", ReplyAction:="http://tempuri.org/IRalnonorService/MakeSerialsResponse")>  _
        Function MakeSerialsAsync(ByVal request As Global.appControler.RalnonorService.MakeSerialsRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.MakeSerialsResponse)
        
        ''' <summary>
        ''' The lowercase first letter of isAppNameAvalible and getSMSnumbers is part of their
        ''' Actions. Recasing the method alone leaves the attribute intact, but recasing the Action
        ''' string breaks dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/isAppNameAvalible", ReplyAction:="http://tempuri.org/IRalnonorService/isAppNameAvalibleResponse")>  _
        Function isAppNameAvalible(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal appName As String) As Boolean
        
        ''' <summary>
        ''' The Task form of isAppNameAvalible. Its Action keeps the lowercase first letter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/isAppNameAvalible", ReplyAction:="http://tempuri.org/IRalnonorService/isAppNameAvalibleResponse")>  _
        Function isAppNameAvalibleAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal appName As String) As System.Threading.Tasks.Task(Of Boolean)
        
        ''' <summary>
        ''' The request and response wrapper types keep the lowercase getSMSnumbers prefix, matching
        ''' the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/getSMSnumbers", ReplyAction:="http://tempuri.org/IRalnonorService/getSMSnumbersResponse")>  _
        Function getSMSnumbers(ByVal request As Global.appControler.RalnonorService.getSMSnumbersRequest) As Global.appControler.RalnonorService.getSMSnumbersResponse
        
        ''' <summary>
        ''' The Task form of getSMSnumbers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/getSMSnumbers", ReplyAction:="http://tempuri.org/IRalnonorService/getSMSnumbersResponse")>  _
        Function getSMSnumbersAsync(ByVal request As Global.appControler.RalnonorService.getSMSnumbersRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.getSMSnumbersResponse)
        
        ''' <summary>
        ''' Returns IRalnonorServiceSMSpanelStatus. A reply naming a status not listed in that enum
        ''' fails to deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckMySMSPanelStatus", ReplyAction:="http://tempuri.org/IRalnonorService/CheckMySMSPanelStatusResponse")>  _
        Function CheckMySMSPanelStatus(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Global.appControler.RalnonorService.IRalnonorServiceSMSpanelStatus
        
        ''' <summary>
        ''' The Task form of CheckMySMSPanelStatus.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/CheckMySMSPanelStatus", ReplyAction:="http://tempuri.org/IRalnonorService/CheckMySMSPanelStatusResponse")>  _
        Function CheckMySMSPanelStatusAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServiceSMSpanelStatus)
        
        ''' <summary>
        ''' The lowercase of in GetListofUserApps is part of the Action, and the wrapper types use
        ''' the same casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetListofUserApps", ReplyAction:="http://tempuri.org/IRalnonorService/GetListofUserAppsResponse")>  _
        Function GetListofUserApps(ByVal request As Global.appControler.RalnonorService.GetListofUserAppsRequest) As Global.appControler.RalnonorService.GetListofUserAppsResponse
        
        ''' <summary>
        ''' The Task form of GetListofUserApps.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/GetListofUserApps", ReplyAction:="http://tempuri.org/IRalnonorService/GetListofUserAppsResponse")>  _
        Function GetListofUserAppsAsync(ByVal request As Global.appControler.RalnonorService.GetListofUserAppsRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.GetListofUserAppsResponse)
        
        ''' <summary>
        ''' addApplication starts with a lowercase letter in both the Action and its wrapper types.
        ''' These strings must match the service exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/addApplication", ReplyAction:="http://tempuri.org/IRalnonorService/addApplicationResponse")>  _
        Function addApplication(ByVal request As Global.appControler.RalnonorService.addApplicationRequest) As Global.appControler.RalnonorService.addApplicationResponse
        
        ''' <summary>
        ''' The Task form of addApplication, the last operation in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRalnonorService/addApplication", ReplyAction:="http://tempuri.org/IRalnonorService/addApplicationResponse")>  _
        Function addApplicationAsync(ByVal request As Global.appControler.RalnonorService.addApplicationRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.addApplicationResponse)
    End Interface
    
    ''' <summary>
    ''' The wire name is "IRalnonorService.FunctionResult" in the service's data contract namespace.
    ''' A dot cannot appear in a VB identifier, so the local type joins the parts as
    ''' IRalnonorServiceFunctionResult. Name and Namespace must stay equal to the service's, or
    ''' replies carrying this type fail to deserialize. If the service sends a member not listed
    ''' here, DataContractSerializer throws while reading the reply rather than returning a raw
    ''' number. Members added on the service side must therefore be added here too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.FunctionResult", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService")>  _
    Public Enum IRalnonorServiceFunctionResult
        
        ''' <summary>
        ''' EnumMemberAttribute with no Value sends the member name as text, not the number, so the
        ''' names in these enums, spelling included, are the wire contract. Renaming Erorr or any
        ''' other member breaks the exchange even if the number stays the same. The numbers matter
        ''' only to code in this program.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Succeeded = 0
        
        ''' <summary>
        ''' Numbered 1. The number is used only inside this program, and the service reads the name
        ''' YouAreNotAllowed.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        YouAreNotAllowed = 1
        
        ''' <summary>
        ''' Erorr is spelled this way on the wire. It is a different member from HardErorr in
        ''' IRalnonorServiceAvailablty, and the two are not interchangeable.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Erorr = 2
        
        ''' <summary>
        ''' The highest member at 3. Casting 4 or more to this enum gives a value that
        ''' [Enum].IsDefined rejects and that fails to serialize.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WrongSystem = 3
    End Enum
    
    ''' <summary>
    ''' The note on FunctionResult applies here too, so NeddTrialRegistration and Registerd keep
    ''' their spelling because that text is what the service sends. The members run from 0 to 11
    ''' without gaps.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.Availablty", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService")>  _
    Public Enum IRalnonorServiceAvailablty
        
        ''' <summary>
        ''' Registerd is 0, the default for this enum. An unassigned field or variable of this type
        ''' therefore reads as Registerd, and code cannot tell that apart from a real reply.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Registerd = 0
        
        ''' <summary>
        ''' NotAvailable here is 1. IRalnonorServiceSMSpanelStatus has a member with the same name
        ''' at 4, so qualify it with the enum name when both are imported.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotAvailable = 1
        
        ''' <summary>
        ''' Numbered 2. Only the name NeedVerifyCode is compared when a reply is read.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NeedVerifyCode = 2
        
        ''' <summary>
        ''' NeedFirstRegistration and NeedNewRegistration are separate members at 3 and 4. Matching
        ''' on a shared prefix would join them.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NeedFirstRegistration = 3
        
        ''' <summary>
        ''' Numbered 4. This is the value CType gives for
        ''' IRalnonorServiceSMSpanelStatus.NotAvailable converted through Integer, so mixing the two
        ''' enums numerically changes the meaning.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NeedNewRegistration = 4
        
        ''' <summary>
        ''' ChangeSystem is only a member name. Nothing in this file links it to the ChangeMySystem
        ''' operations.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangeSystem = 5
        
        ''' <summary>
        ''' Numbered 6. The service sends the name Expired.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Expired = 6
        
        ''' <summary>
        ''' Numbered 7. The service sends the name Blocked.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Blocked = 7
        
        ''' <summary>
        ''' HardErorr keeps its spelling because the text is the wire value. Correcting it would
        ''' make replies carrying it fail to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HardErorr = 8
        
        ''' <summary>
        ''' Numbered 9. The name UserOrPassIsWrong must match the service character for character.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserOrPassIsWrong = 9
        
        ''' <summary>
        ''' Trial is 10. It is distinct from NeddTrialRegistration at 11, so one comparison does not
        ''' cover both.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Trial = 10
        
        ''' <summary>
        ''' The highest member at 11. Casting 12 gives an undefined value that cannot be serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NeddTrialRegistration = 11
    End Enum
    
    ''' <summary>
    ''' The values are -1, 0, 1, 2, 8, 16 and 100, with gaps between them. Code must compare against
    ''' named members, because a numeric range test such as greater than zero would group unrelated
    ''' statuses. As with every enum here, only the names travel on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.SMSDeliveryStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService")>  _
    Public Enum IRalnonorServiceSMSDeliveryStatus
        
        ''' <summary>
        ''' RecIdIsInvalid is the only negative value. Because the default of this enum is 0, an
        ''' unset variable reads as SentToTelecommunications, not RecIdIsInvalid.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RecIdIsInvalid = -1
        
        ''' <summary>
        ''' Numbered 0, the default value for this type. A freshly declared variable reads as this
        ''' member before any reply arrives.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SentToTelecommunications = 0
        
        ''' <summary>
        ''' Deliverd lacks the e that NotDelivered and DeliveredByTelecommunications have. A text
        ''' search for Delivered misses this member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Deliverd = 1
        
        ''' <summary>
        ''' Numbered 2. It is the last member before the gap that runs up to 8.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotDelivered = 2
        
        ''' <summary>
        ''' Numbered 8. The enum has no FlagsAttribute, so members are not combined: 8 Or 16 gives
        ''' 24, which ToString prints as 24 and which fails to serialize.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DeliveredByTelecommunications = 8
        
        ''' <summary>
        ''' Numbered 16. Like 8, it is a single status, not a bit to test with And.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotDeliveredToTelecommunications = 16
        
        ''' <summary>
        ''' Indeterminate at 100 is the largest value. Numbers between 17 and 99 are undefined for
        ''' this enum.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Indeterminate = 100
    End Enum
    
    ''' <summary>
    ''' The lowercase succeed is the serialized text for the first member and must not be
    ''' recapitalised. The other members follow the same naming rule.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.PepoleRegistrationAnswer", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService")>  _
    Public Enum IRalnonorServicePepoleRegistrationAnswer
        
        ''' <summary>
        ''' succeed is 0 and is the default of this enum. An uninitialised result therefore reads as
        ''' success.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        succeed = 0
        
        ''' <summary>
        ''' Failed is 1. It is the only member besides succeed whose name does not end in
        ''' IsRequired.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failed = 1
        
        ''' <summary>
        ''' From here to Doc3IsRequired at 13, the numbers run without gaps. A range check on them
        ''' holds only while no member is inserted or reordered in this file.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NameIsRequired = 2
        
        ''' <summary>
        ''' Numbered 3. The service sends the name MobileIsRequired.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MobileIsRequired = 3
        
        ''' <summary>
        ''' Numbered 4. It is a separate member from MobileIsRequired, so a reply names just one of
        ''' them.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PhoneIsRequired = 4
        
        ''' <summary>
        ''' Numbered 5. NatCodeIsRequired is matched by its exact text.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NatCodeIsRequired = 5
        
        ''' <summary>
        ''' Numbered 6. The service sends the name AddressIsRequired.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AddressIsRequired = 6
        
        ''' <summary>
        ''' Numbered 7. The service sends the name PostalCodeIsRequired.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PostalCodeIsRequired = 7
        
        ''' <summary>
        ''' Other1IsRequired to Other3IsRequired are 8, 9 and 10. Each is its own member and is
        ''' matched by its digit.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Other1IsRequired = 8
        
        ''' <summary>
        ''' Numbered 9, the second of the Other members.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Other2IsRequired = 9
        
        ''' <summary>
        ''' Numbered 10, the last of the Other members.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Other3IsRequired = 10
        
        ''' <summary>
        ''' Doc1IsRequired to Doc3IsRequired are 11, 12 and 13. Each is a separate member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Doc1IsRequired = 11
        
        ''' <summary>
        ''' Numbered 12, the middle Doc member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Doc2IsRequired = 12
        
        ''' <summary>
        ''' The highest member at 13. Casting 14 or more gives an undefined value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Doc3IsRequired = 13
    End Enum
    
    ''' <summary>
    ''' Acctive is spelled as the service sends it. Only the names, not the numbers 0 to 4, are
    ''' matched when a reply is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.SMSpanelStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService")>  _
    Public Enum IRalnonorServiceSMSpanelStatus
        
        ''' <summary>
        ''' WaitingForDocuments is 0, the default for this enum. An unset status reads as this
        ''' member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WaitingForDocuments = 0
        
        ''' <summary>
        ''' Numbered 1. It differs from WaitingForDocuments only by the Approval suffix, so match
        ''' the full name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WaitingForDocumentsApproval = 1
        
        ''' <summary>
        ''' Numbered 2. The spelling Acctive is the wire text.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Acctive = 2
        
        ''' <summary>
        ''' Deactive is 3. It is spelled as the service sends it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Deactive = 3
        
        ''' <summary>
        ''' NotAvailable is 4 here but 1 in IRalnonorServiceAvailablty. The two enums must be
        ''' compared by member, not by number.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotAvailable = 4
    End Enum
    
End Namespace
