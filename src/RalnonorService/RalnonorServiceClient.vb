' Exposes every operation of a remote IRalnonorService endpoint as an ordinary method, and each
' call goes to the WCF channel that ClientBase builds from the constructor the caller chose. Most
' operations come in two forms, a blocking one and a Task-returning one, and both pass their
' arguments to MyBase.Channel unchanged. Operations whose contract uses request and response
' message objects also get a friendlier overload. That overload packs loose arguments into a new
' request, sends it through the class's own interface implementation, then writes the response
' fields back into the caller's ByRef variables. All calls on one instance share that instance's
' single channel, which ClientBase opens on first use; if that channel ever enters the Faulted
' state, the instance cannot carry further calls and must be aborted and replaced.
Namespace RalnonorService
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every body in this class, so stepping into
    ''' a service call from caller code does not stop inside these one-line forwarders. Set
    ''' breakpoints here explicitly when tracing what is actually sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RalnonorServiceClient
        Inherits System.ServiceModel.ClientBase(Of Global.appControler.RalnonorService.IRalnonorService)
        Implements Global.appControler.RalnonorService.IRalnonorService
        
        ''' <summary>
        ''' Uses the single client endpoint in the application configuration whose contract is
        ''' IRalnonorService. ClientBase throws at construction if there is no such endpoint or more
        ''' than one, so once a second endpoint for this contract is configured, callers must switch
        ''' to the named-endpoint constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint element by its name attribute, which lets one
        ''' configuration file hold several endpoints for the same contract. The string must match a
        ''' configured name exactly, otherwise construction fails before any call is attempted.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviour settings from the named endpoint but swaps in remoteAddress
        ''' as the target. The string is parsed as a URI when the client is built, so a malformed
        ''' address fails here rather than at the first service call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form above, except the address arrives already built as an
        ''' EndpointAddress, so any identity or headers attached to that object go along with it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry at all: binding and address both come from code. Every
        ''' binding setting, such as message size limits, timeouts or security mode, must therefore
        ''' be set on the binding object before it is passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Low-level form that sends a ready-made CheckAvalibltyRequest down the channel and
        ''' returns the whole response. It is the interface member, and the ByRef overload below
        ''' reaches the service only through it. The Advanced browsable state hides it from ordinary
        ''' code completion, steering callers toward that overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckAvaliblty(ByVal request As Global.appControler.RalnonorService.CheckAvalibltyRequest) As Global.appControler.RalnonorService.CheckAvalibltyResponse Implements Global.appControler.RalnonorService.IRalnonorService.CheckAvaliblty
            Return MyBase.Channel.CheckAvaliblty(request)
        End Function
        
        ''' <summary>
        ''' Dates is both input and output: its current value goes out in the request and is
        ''' overwritten from the response afterwards. If the service call throws, the write-back
        ''' below never runs, so Dates still holds exactly what the caller passed in.
        ''' </summary>
        Public Function CheckAvaliblty(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef Dates As String) As Global.appControler.RalnonorService.IRalnonorServiceAvailablty
            ' A fresh request object is built on every call and never stored on the instance, so
            ' two calls do not share or overwrite each other's arguments at this step.
            Dim inValue As Global.appControler.RalnonorService.CheckAvalibltyRequest = New Global.appControler.RalnonorService.CheckAvalibltyRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.Dates = Dates
            ' Casting Me to IRalnonorService routes the call through the interface implementation
            ' above, which is the request-object overload. The friendly overload and the request
            ' overload therefore share one path to the channel.
            Dim retVal As Global.appControler.RalnonorService.CheckAvalibltyResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).CheckAvaliblty(inValue)
            ' The write-back runs only after a response has arrived. Example: a caller passes
            ' Dates = "a", and the response carries Dates = "b" and some result R. The caller's
            ' variable then reads "b" and the method returns R. If the response's Dates is
            ' Nothing, the caller's "a" is replaced by Nothing.
            Dates = retVal.Dates
            ' The availability answer is a separate response field from the echoed Dates, so
            ' callers need both the return value and the updated Dates to see everything the
            ' service sent back.
            Return retVal.CheckAvalibltyResult
        End Function
        
        ''' <summary>
        ''' Async callers build the CheckAvalibltyRequest themselves and read Dates and
        ''' CheckAvalibltyResult from the awaited response, because only the blocking path has a
        ''' ByRef wrapper that does that unpacking.
        ''' </summary>
        Public Function CheckAvalibltyAsync(ByVal request As Global.appControler.RalnonorService.CheckAvalibltyRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.CheckAvalibltyResponse) Implements Global.appControler.RalnonorService.IRalnonorService.CheckAvalibltyAsync
            Return MyBase.Channel.CheckAvalibltyAsync(request)
        End Function
        
        ''' <summary>
        ''' The request and the reply are each a single string, and this class never looks inside
        ''' either one. Their format is set entirely by the service, and any parsing or validation
        ''' belongs to the caller. The same holds for every other operation below that takes a
        ''' Properties string.
        ''' </summary>
        Public Function CheckMyAvaliblty(ByVal Properties As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.CheckMyAvaliblty
            Return MyBase.Channel.CheckMyAvaliblty(Properties)
        End Function
        
        ''' <summary>
        ''' The channel's task is returned directly and not awaited here, so this method adds no
        ''' handling of its own. Errors reach the caller exactly as the channel reports them through
        ''' that task.
        ''' </summary>
        Public Function CheckMyAvalibltyAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.CheckMyAvalibltyAsync
            Return MyBase.Channel.CheckMyAvalibltyAsync(Properties)
        End Function
        
        ''' <summary>
        ''' People travels as one object, and the outcome comes back as a dedicated answer type
        ''' rather than a Boolean. Success or failure therefore has to be read from that answer's
        ''' members, not from whether the call returned.
        ''' </summary>
        Public Function RegisterPeople(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal People As Global.appControler.RalnonorService.IRalnonorServicePeople) As Global.appControler.RalnonorService.IRalnonorServicePepoleRegistrationAnswer Implements Global.appControler.RalnonorService.IRalnonorService.RegisterPeople
            Return MyBase.Channel.RegisterPeople(SecurityProperty, People)
        End Function
        
        ''' <summary>
        ''' Async twin of RegisterPeople with the same argument order, completing with the same
        ''' answer type.
        ''' </summary>
        Public Function RegisterPeopleAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal People As Global.appControler.RalnonorService.IRalnonorServicePeople) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServicePepoleRegistrationAnswer) Implements Global.appControler.RalnonorService.IRalnonorService.RegisterPeopleAsync
            Return MyBase.Channel.RegisterPeopleAsync(SecurityProperty, People)
        End Function
        
        ''' <summary>
        ''' The security object, the verification code and the system name go out together, and a
        ''' Boolean comes back. Nothing here checks the code or retries, so False is the service's
        ''' answer passed through unchanged.
        ''' </summary>
        Public Function RegisterMe(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.RegisterMe
            Return MyBase.Channel.RegisterMe(SecurityProperty, VerifyCode, SystemName)
        End Function
        
        Public Function RegisterMeAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.RegisterMeAsync
            Return MyBase.Channel.RegisterMeAsync(SecurityProperty, VerifyCode, SystemName)
        End Function
        
        ''' <summary>
        ''' The duration comes back as a plain Integer. This class attaches no unit to it, so any
        ''' conversion to a span of time happens in the caller.
        ''' </summary>
        Public Function ExpireDuration(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Integer Implements Global.appControler.RalnonorService.IRalnonorService.ExpireDuration
            Return MyBase.Channel.ExpireDuration(SecurityProperty)
        End Function
        
        Public Function ExpireDurationAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Integer) Implements Global.appControler.RalnonorService.IRalnonorService.ExpireDurationAsync
            Return MyBase.Channel.ExpireDurationAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Returns a single string that is handed over exactly as the service sent it.
        ''' </summary>
        Public Function GetSystemName(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As String Implements Global.appControler.RalnonorService.IRalnonorService.GetSystemName
            Return MyBase.Channel.GetSystemName(SecurityProperty)
        End Function
        
        Public Function GetSystemNameAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.GetSystemNameAsync
            Return MyBase.Channel.GetSystemNameAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' The list of systems arrives as one String rather than an array, so splitting it into
        ''' entries is up to the caller and depends on the format the service uses.
        ''' </summary>
        Public Function GetListOfSystems(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As String Implements Global.appControler.RalnonorService.IRalnonorService.GetListOfSystems
            Return MyBase.Channel.GetListOfSystems(SecurityProperty)
        End Function
        
        Public Function GetListOfSystemsAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.GetListOfSystemsAsync
            Return MyBase.Channel.GetListOfSystemsAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the outcome the service reaches is not reported here. The caller
        ''' learns of trouble only if the channel raises an exception.
        ''' </summary>
        Public Sub ChangeMySystemRequest(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) Implements Global.appControler.RalnonorService.IRalnonorService.ChangeMySystemRequest
            MyBase.Channel.ChangeMySystemRequest(SecurityProperty)
        End Sub
        
        ''' <summary>
        ''' The non-generic Task completes without a value, matching the Sub above. Awaiting it is
        ''' still the only way to observe a failure.
        ''' </summary>
        Public Function ChangeMySystemRequestAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task Implements Global.appControler.RalnonorService.IRalnonorService.ChangeMySystemRequestAsync
            Return MyBase.Channel.ChangeMySystemRequestAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Same parameter shape and order as RegisterMe: security object, VerifyCode, then
        ''' SystemName. Since the last two are both String, swapping them still compiles and
        ''' silently sends the wrong values.
        ''' </summary>
        Public Function ChangeMySystem(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.ChangeMySystem
            Return MyBase.Channel.ChangeMySystem(SecurityProperty, VerifyCode, SystemName)
        End Function
        
        Public Function ChangeMySystemAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal VerifyCode As String, ByVal SystemName As String) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.ChangeMySystemAsync
            Return MyBase.Channel.ChangeMySystemAsync(SecurityProperty, VerifyCode, SystemName)
        End Function
        
        ''' <summary>
        ''' Date is a value type, so the result can never be Nothing. Callers cannot tell "no date"
        ''' apart from a real date by testing for Nothing, and must compare against whatever value
        ''' the service uses for that case.
        ''' </summary>
        Public Function GetStartDate(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Date Implements Global.appControler.RalnonorService.IRalnonorService.GetStartDate
            Return MyBase.Channel.GetStartDate(SecurityProperty)
        End Function
        
        Public Function GetStartDateAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Date) Implements Global.appControler.RalnonorService.IRalnonorService.GetStartDateAsync
            Return MyBase.Channel.GetStartDateAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Same Date caveat as GetStartDate. The two dates are fetched by separate round trips, so
        ''' they are not read as one consistent snapshot.
        ''' </summary>
        Public Function GetExpireDate(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Date Implements Global.appControler.RalnonorService.IRalnonorService.GetExpireDate
            Return MyBase.Channel.GetExpireDate(SecurityProperty)
        End Function
        
        Public Function GetExpireDateAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Date) Implements Global.appControler.RalnonorService.IRalnonorService.GetExpireDateAsync
            Return MyBase.Channel.GetExpireDateAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Takes only the security object and returns the service's Boolean unchanged.
        ''' </summary>
        Public Function NewSystemRegistration(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.NewSystemRegistration
            Return MyBase.Channel.NewSystemRegistration(SecurityProperty)
        End Function
        
        Public Function NewSystemRegistrationAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.NewSystemRegistrationAsync
            Return MyBase.Channel.NewSystemRegistrationAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Sub with no result, like ChangeMySystemRequest. A normal return means only that the
        ''' channel raised no exception.
        ''' </summary>
        Public Sub VerifyCodeResend(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) Implements Global.appControler.RalnonorService.IRalnonorService.VerifyCodeResend
            MyBase.Channel.VerifyCodeResend(SecurityProperty)
        End Sub
        
        Public Function VerifyCodeResendAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task Implements Global.appControler.RalnonorService.IRalnonorService.VerifyCodeResendAsync
            Return MyBase.Channel.VerifyCodeResendAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Separate resend operation with the same single security argument and no result. It is a
        ''' distinct service call, not an alias of VerifyCodeResend.
        ''' </summary>
        Public Sub ChangeSystemVerifyCodeResend(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) Implements Global.appControler.RalnonorService.IRalnonorService.ChangeSystemVerifyCodeResend
            MyBase.Channel.ChangeSystemVerifyCodeResend(SecurityProperty)
        End Sub
        
        Public Function ChangeSystemVerifyCodeResendAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task Implements Global.appControler.RalnonorService.IRalnonorService.ChangeSystemVerifyCodeResendAsync
            Return MyBase.Channel.ChangeSystemVerifyCodeResendAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Request-object form of the update check, hidden from ordinary code completion in favour
        ''' of the ByRef overload that follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckForUpdate(ByVal request As Global.appControler.RalnonorService.CheckForUpdateRequest) As Global.appControler.RalnonorService.CheckForUpdateResponse Implements Global.appControler.RalnonorService.IRalnonorService.CheckForUpdate
            Return MyBase.Channel.CheckForUpdate(request)
        End Function
        
        ''' <summary>
        ''' listOfFiles is sent as-is and the caller's variable is then pointed at the response's
        ''' array. Example: a caller passes a 2-element array and the response holds 5 elements.
        ''' Afterwards the variable refers to the 5-element array, while the 2-element array the
        ''' caller built is not touched by this method.
        ''' </summary>
        Public Function CheckForUpdate(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef listOfFiles() As Global.appControler.RalnonorService.IRalnonorServiceUpdateFile) As Boolean
            Dim inValue As Global.appControler.RalnonorService.CheckForUpdateRequest = New Global.appControler.RalnonorService.CheckForUpdateRequest
            inValue.SecurityProperty = SecurityProperty
            ' The array reference goes into the request as it stands, and a Nothing array is sent
            ' as Nothing; the method applies no length or null check.
            inValue.listOfFiles = listOfFiles
            Dim retVal As Global.appControler.RalnonorService.CheckForUpdateResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).CheckForUpdate(inValue)
            ' This replaces the caller's reference rather than filling the old array. Any other
            ' variable still holding the original array will not see the service's list.
            listOfFiles = retVal.listOfFiles
            ' The Boolean result and the file list are separate response fields, so a True result
            ' says nothing by itself about how many files came back.
            Return retVal.CheckForUpdateResult
        End Function
        
        Public Function CheckForUpdateAsync(ByVal request As Global.appControler.RalnonorService.CheckForUpdateRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.CheckForUpdateResponse) Implements Global.appControler.RalnonorService.IRalnonorService.CheckForUpdateAsync
            Return MyBase.Channel.CheckForUpdateAsync(request)
        End Function
        
        ''' <summary>
        ''' Properties-string operation: one string in, one string out, with the content left
        ''' entirely to the service and the caller.
        ''' </summary>
        Public Function CheckUpdate(ByVal Properties As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.CheckUpdate
            Return MyBase.Channel.CheckUpdate(Properties)
        End Function
        
        Public Function CheckUpdateAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.CheckUpdateAsync
            Return MyBase.Channel.CheckUpdateAsync(Properties)
        End Function
        
        ''' <summary>
        ''' Request-object form of GetSupportInfo, kept behind the Advanced browsable state so
        ''' callers reach it through the ByRef overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSupportInfo(ByVal request As Global.appControler.RalnonorService.GetSupportInfoRequest) As Global.appControler.RalnonorService.GetSupportInfoResponse Implements Global.appControler.RalnonorService.IRalnonorService.GetSupportInfo
            Return MyBase.Channel.GetSupportInfo(request)
        End Function
        
        ''' <summary>
        ''' SupportInfoDS goes out with the request and is then reassigned to whatever DataSet the
        ''' response carries. Code that kept its own reference to the DataSet it passed in should
        ''' read the variable again after the call. The Boolean return is a separate response field.
        ''' </summary>
        Public Function GetSupportInfo(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef SupportInfoDS As System.Data.DataSet) As Boolean
            Dim inValue As Global.appControler.RalnonorService.GetSupportInfoRequest = New Global.appControler.RalnonorService.GetSupportInfoRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.SupportInfoDS = SupportInfoDS
            ' As with the other wrappers, the call goes through the interface member rather than
            ' the channel directly, so both overloads share one path.
            Dim retVal As Global.appControler.RalnonorService.GetSupportInfoResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).GetSupportInfo(inValue)
            SupportInfoDS = retVal.SupportInfoDS
            Return retVal.GetSupportInfoResult
        End Function
        
        ''' <summary>
        ''' Async callers unpack SupportInfoDS and GetSupportInfoResult from the response
        ''' themselves.
        ''' </summary>
        Public Function GetSupportInfoAsync(ByVal request As Global.appControler.RalnonorService.GetSupportInfoRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.GetSupportInfoResponse) Implements Global.appControler.RalnonorService.IRalnonorService.GetSupportInfoAsync
            Return MyBase.Channel.GetSupportInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' The new topic travels as one object, and the service's Boolean is returned unchanged.
        ''' </summary>
        Public Function StartNewTopic(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewTopic As Global.appControler.RalnonorService.IRalnonorServiceTopic) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.StartNewTopic
            Return MyBase.Channel.StartNewTopic(SecurityProperty, NewTopic)
        End Function
        
        Public Function StartNewTopicAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewTopic As Global.appControler.RalnonorService.IRalnonorServiceTopic) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.StartNewTopicAsync
            Return MyBase.Channel.StartNewTopicAsync(SecurityProperty, NewTopic)
        End Function
        
        ''' <summary>
        ''' The reply goes out as a message object; which topic it belongs to is whatever that
        ''' object carries, since this method passes no separate topic id.
        ''' </summary>
        Public Function AnswerToTopic(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewMessage As Global.appControler.RalnonorService.IRalnonorServiceMessage) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.AnswerToTopic
            Return MyBase.Channel.AnswerToTopic(SecurityProperty, NewMessage)
        End Function
        
        Public Function AnswerToTopicAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal NewMessage As Global.appControler.RalnonorService.IRalnonorServiceMessage) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.AnswerToTopicAsync
            Return MyBase.Channel.AnswerToTopicAsync(SecurityProperty, NewMessage)
        End Function
        
        ''' <summary>
        ''' TopicId is a String, so no numeric parsing or range check happens in this layer.
        ''' </summary>
        Public Function DeleteTopic(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal TopicId As String) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.DeleteTopic
            Return MyBase.Channel.DeleteTopic(SecurityProperty, TopicId)
        End Function
        
        Public Function DeleteTopicAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal TopicId As String) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.DeleteTopicAsync
            Return MyBase.Channel.DeleteTopicAsync(SecurityProperty, TopicId)
        End Function
        
        ''' <summary>
        ''' Request-object form of trial registration, hidden in favour of the ByRef overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RegisterAsTrial(ByVal request As Global.appControler.RalnonorService.RegisterAsTrialRequest) As Global.appControler.RalnonorService.RegisterAsTrialResponse Implements Global.appControler.RalnonorService.IRalnonorService.RegisterAsTrial
            Return MyBase.Channel.RegisterAsTrial(request)
        End Function
        
        ''' <summary>
        ''' StartDate and EpireDate both go out in the request and are both replaced from the
        ''' response. The IRalnonorServiceTrialRegistration result is returned separately from the
        ''' two dates.
        ''' </summary>
        Public Function RegisterAsTrial(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef StartDate As Date, ByRef EpireDate As Date) As Global.appControler.RalnonorService.IRalnonorServiceTrialRegistration
            ' The request is built fresh for each call, so the two dates passed in are sent
            ' exactly as the caller's variables held them.
            Dim inValue As Global.appControler.RalnonorService.RegisterAsTrialRequest = New Global.appControler.RalnonorService.RegisterAsTrialRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.StartDate = StartDate
            inValue.EpireDate = EpireDate
            Dim retVal As Global.appControler.RalnonorService.RegisterAsTrialResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).RegisterAsTrial(inValue)
            ' Both dates are written back only after the service call has returned. If it throws,
            ' StartDate and EpireDate keep the caller's original values. Because Date is a value
            ' type, the caller's variables always end up holding some Date, never Nothing.
            StartDate = retVal.StartDate
            EpireDate = retVal.EpireDate
            Return retVal.RegisterAsTrialResult
        End Function
        
        ''' <summary>
        ''' Async callers read StartDate, EpireDate and RegisterAsTrialResult from the awaited
        ''' response themselves.
        ''' </summary>
        Public Function RegisterAsTrialAsync(ByVal request As Global.appControler.RalnonorService.RegisterAsTrialRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.RegisterAsTrialResponse) Implements Global.appControler.RalnonorService.IRalnonorService.RegisterAsTrialAsync
            Return MyBase.Channel.RegisterAsTrialAsync(request)
        End Function
        
        ''' <summary>
        ''' Request-object form of SendSMS, hidden from ordinary code completion.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendSMS(ByVal request As Global.appControler.RalnonorService.SendSMSRequest) As Global.appControler.RalnonorService.SendSMSResponse Implements Global.appControler.RalnonorService.IRalnonorService.SendSMS
            Return MyBase.Channel.SendSMS(request)
        End Function
        
        ''' <summary>
        ''' SMSs is a single IRalnonorServiceSMS object, not an array. It is sent and then replaced
        ''' by the object in the response. Errors come back as the IRalnonorServiceSend_Erorr return
        ''' value.
        ''' </summary>
        Public Function SendSMS(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef SMSs As Global.appControler.RalnonorService.IRalnonorServiceSMS) As Global.appControler.RalnonorService.IRalnonorServiceSend_Erorr
            Dim inValue As Global.appControler.RalnonorService.SendSMSRequest = New Global.appControler.RalnonorService.SendSMSRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.SMSs = SMSs
            Dim retVal As Global.appControler.RalnonorService.SendSMSResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).SendSMS(inValue)
            ' The caller's SMSs variable is replaced only after a response arrives. If the call
            ' throws, it still refers to the object the caller sent.
            SMSs = retVal.SMSs
            ' The caller should check this returned value together with the updated SMSs object,
            ' since the two come back as separate response fields.
            Return retVal.SendSMSResult
        End Function
        
        ''' <summary>
        ''' Async callers unpack SMSs and SendSMSResult from the awaited response themselves.
        ''' </summary>
        Public Function SendSMSAsync(ByVal request As Global.appControler.RalnonorService.SendSMSRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.SendSMSResponse) Implements Global.appControler.RalnonorService.IRalnonorService.SendSMSAsync
            Return MyBase.Channel.SendSMSAsync(request)
        End Function
        
        ''' <summary>
        ''' Username and Password go out as separate String arguments alongside the security object.
        ''' The credit comes back as a Double, so compare it with a tolerance rather than exact
        ''' equality.
        ''' </summary>
        Public Function SMSCredit(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Username As String, ByVal Password As String) As Double Implements Global.appControler.RalnonorService.IRalnonorService.SMSCredit
            Return MyBase.Channel.SMSCredit(SecurityProperty, Username, Password)
        End Function
        
        Public Function SMSCreditAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Username As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Double) Implements Global.appControler.RalnonorService.IRalnonorService.SMSCreditAsync
            Return MyBase.Channel.SMSCreditAsync(SecurityProperty, Username, Password)
        End Function
        
        ''' <summary>
        ''' Takes only a numeric RecId and no security argument. Because RecId is a Long, ids beyond
        ''' the Integer range pass through intact.
        ''' </summary>
        Public Function GetDelivery(ByVal RecId As Long) As Global.appControler.RalnonorService.IRalnonorServiceSMSDeliveryStatus Implements Global.appControler.RalnonorService.IRalnonorService.GetDelivery
            Return MyBase.Channel.GetDelivery(RecId)
        End Function
        
        Public Function GetDeliveryAsync(ByVal RecId As Long) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServiceSMSDeliveryStatus) Implements Global.appControler.RalnonorService.IRalnonorService.GetDeliveryAsync
            Return MyBase.Channel.GetDeliveryAsync(RecId)
        End Function
        
        ''' <summary>
        ''' Here SecurityProperty is a String, unlike the IRalnonorServiceAppSecurity object most
        ''' other operations take. A security object cannot be passed to it.
        ''' </summary>
        Public Function GetReceivedMessages(ByVal SecurityProperty As String, ByVal DateLimitation As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.GetReceivedMessages
            ' DateLimitation is also a String, so no date formatting happens here. The caller must
            ' format it the way the service expects.
            Return MyBase.Channel.GetReceivedMessages(SecurityProperty, DateLimitation)
        End Function
        
        Public Function GetReceivedMessagesAsync(ByVal SecurityProperty As String, ByVal DateLimitation As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.GetReceivedMessagesAsync
            Return MyBase.Channel.GetReceivedMessagesAsync(SecurityProperty, DateLimitation)
        End Function
        
        ''' <summary>
        ''' Properties-string operation; the content and format of both strings are left to the
        ''' service.
        ''' </summary>
        Public Function GetSabaDelivery(ByVal Properties As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.GetSabaDelivery
            Return MyBase.Channel.GetSabaDelivery(Properties)
        End Function
        
        Public Function GetSabaDeliveryAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.GetSabaDeliveryAsync
            Return MyBase.Channel.GetSabaDeliveryAsync(Properties)
        End Function
        
        ''' <summary>
        ''' Sending here uses the Properties-string contract, unlike SendSMS, which takes a security
        ''' object and a structured SMS object.
        ''' </summary>
        Public Function SendMessage(ByVal Properties As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.SendMessage
            Return MyBase.Channel.SendMessage(Properties)
        End Function
        
        Public Function SendMessageAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.SendMessageAsync
            Return MyBase.Channel.SendMessageAsync(Properties)
        End Function
        
        ''' <summary>
        ''' Received messages come back as a single string, which the caller parses.
        ''' </summary>
        Public Function GetMyReceivedMessages(ByVal Properties As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.GetMyReceivedMessages
            Return MyBase.Channel.GetMyReceivedMessages(Properties)
        End Function
        
        Public Function GetMyReceivedMessagesAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.GetMyReceivedMessagesAsync
            Return MyBase.Channel.GetMyReceivedMessagesAsync(Properties)
        End Function
        
        ''' <summary>
        ''' Removal is also string in, string out. The reply is whatever the service reports, and
        ''' this method does not interpret it.
        ''' </summary>
        Public Function RemoveReceivedMessages(ByVal Properties As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.RemoveReceivedMessages
            Return MyBase.Channel.RemoveReceivedMessages(Properties)
        End Function
        
        Public Function RemoveReceivedMessagesAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.RemoveReceivedMessagesAsync
            Return MyBase.Channel.RemoveReceivedMessagesAsync(Properties)
        End Function
        
        ''' <summary>
        ''' Same Properties-string pattern: nothing is parsed or checked before the string reaches
        ''' the channel.
        ''' </summary>
        Public Function CheckForReceivedMessages(ByVal Properties As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.CheckForReceivedMessages
            Return MyBase.Channel.CheckForReceivedMessages(Properties)
        End Function
        
        Public Function CheckForReceivedMessagesAsync(ByVal Properties As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.CheckForReceivedMessagesAsync
            Return MyBase.Channel.CheckForReceivedMessagesAsync(Properties)
        End Function
        
        ''' <summary>
        ''' Mobile, Email and Password are forwarded as given, with no format checks, and the
        ''' service's Boolean is returned unchanged.
        ''' </summary>
        Public Function RecoverMyPassword(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Mobile As String, ByVal Email As String, ByVal Password As String) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.RecoverMyPassword
            Return MyBase.Channel.RecoverMyPassword(SecurityProperty, Mobile, Email, Password)
        End Function
        
        Public Function RecoverMyPasswordAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Mobile As String, ByVal Email As String, ByVal Password As String) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.RecoverMyPasswordAsync
            Return MyBase.Channel.RecoverMyPasswordAsync(SecurityProperty, Mobile, Email, Password)
        End Function
        
        ''' <summary>
        ''' ReceiptAmount and ReceiptCode are Strings, so this layer does no numeric parsing or
        ''' rounding. ReceiptDate is a real Date, serialized by the channel.
        ''' </summary>
        Public Function ReceiptRegistration(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal ReceiptAmount As String, ByVal ReceiptCode As String, ByVal ReceiptDate As Date, ByVal Details As String) As String Implements Global.appControler.RalnonorService.IRalnonorService.ReceiptRegistration
            Return MyBase.Channel.ReceiptRegistration(SecurityProperty, ReceiptAmount, ReceiptCode, ReceiptDate, Details)
        End Function
        
        Public Function ReceiptRegistrationAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal ReceiptAmount As String, ByVal ReceiptCode As String, ByVal ReceiptDate As Date, ByVal Details As String) As System.Threading.Tasks.Task(Of String) Implements Global.appControler.RalnonorService.IRalnonorService.ReceiptRegistrationAsync
            Return MyBase.Channel.ReceiptRegistrationAsync(SecurityProperty, ReceiptAmount, ReceiptCode, ReceiptDate, Details)
        End Function
        
        ''' <summary>
        ''' Returns the same IRalnonorServicePeople type that RegisterPeople sends, so the two can
        ''' round-trip one object shape.
        ''' </summary>
        Public Function GetPeopleInfo(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Global.appControler.RalnonorService.IRalnonorServicePeople Implements Global.appControler.RalnonorService.IRalnonorService.GetPeopleInfo
            Return MyBase.Channel.GetPeopleInfo(SecurityProperty)
        End Function
        
        Public Function GetPeopleInfoAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServicePeople) Implements Global.appControler.RalnonorService.IRalnonorService.GetPeopleInfoAsync
            Return MyBase.Channel.GetPeopleInfoAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' The result is a DataSet whose tables and columns are defined by the service. This class
        ''' reads none of it.
        ''' </summary>
        Public Function GetLearningSMSs(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Data.DataSet Implements Global.appControler.RalnonorService.IRalnonorService.GetLearningSMSs
            Return MyBase.Channel.GetLearningSMSs(SecurityProperty)
        End Function
        
        Public Function GetLearningSMSsAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements Global.appControler.RalnonorService.IRalnonorService.GetLearningSMSsAsync
            Return MyBase.Channel.GetLearningSMSsAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Request-object form of GetCalanderInfo, hidden in favour of the ByRef overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCalanderInfo(ByVal request As Global.appControler.RalnonorService.GetCalanderInfoRequest) As Global.appControler.RalnonorService.GetCalanderInfoResponse Implements Global.appControler.RalnonorService.IRalnonorService.GetCalanderInfo
            Return MyBase.Channel.GetCalanderInfo(request)
        End Function
        
        ''' <summary>
        ''' lastModified is sent with the request and then overwritten with the response's value.
        ''' The DataSet comes back as the return value. Reusing the returned lastModified as the
        ''' input of the next call keeps the caller in step with the service's last answer. If the
        ''' call throws, the caller's value is left unchanged.
        ''' </summary>
        Public Function GetCalanderInfo(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef lastModified As Date) As System.Data.DataSet
            Dim inValue As Global.appControler.RalnonorService.GetCalanderInfoRequest = New Global.appControler.RalnonorService.GetCalanderInfoRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.lastModified = lastModified
            Dim retVal As Global.appControler.RalnonorService.GetCalanderInfoResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).GetCalanderInfo(inValue)
            lastModified = retVal.lastModified
            Return retVal.GetCalanderInfoResult
        End Function
        
        Public Function GetCalanderInfoAsync(ByVal request As Global.appControler.RalnonorService.GetCalanderInfoRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.GetCalanderInfoResponse) Implements Global.appControler.RalnonorService.IRalnonorService.GetCalanderInfoAsync
            Return MyBase.Channel.GetCalanderInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' Request-object form of MakeSerials, hidden from ordinary code completion.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MakeSerials(ByVal request As Global.appControler.RalnonorService.MakeSerialsRequest) As Global.appControler.RalnonorService.MakeSerialsResponse Implements Global.appControler.RalnonorService.IRalnonorService.MakeSerials
            Return MyBase.Channel.MakeSerials(request)
        End Function
        
        ''' <summary>
        ''' Example: with numberOfSerials = 3, the request carries 3, appName and both arrays as
        ''' passed. Afterwards ListOfSerial1 and ListOfSerial2 each point at whatever arrays the
        ''' response holds. Nothing here checks that either array really has 3 entries or that the
        ''' two match in length.
        ''' </summary>
        Public Function MakeSerials(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal appName As String, ByVal numberOfSerials As Integer, ByRef ListOfSerial1() As String, ByRef ListOfSerial2() As String) As Boolean
            Dim inValue As Global.appControler.RalnonorService.MakeSerialsRequest = New Global.appControler.RalnonorService.MakeSerialsRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.appName = appName
            inValue.numberOfSerials = numberOfSerials
            inValue.ListOfSerial1 = ListOfSerial1
            inValue.ListOfSerial2 = ListOfSerial2
            ' Routed through the interface member like every other wrapper, so any change made to
            ' the request-object form applies here too.
            Dim retVal As Global.appControler.RalnonorService.MakeSerialsResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).MakeSerials(inValue)
            ' The two lists are reassigned one after the other from the same response, so they
            ' always come from a single reply and never from two different calls.
            ListOfSerial1 = retVal.ListOfSerial1
            ListOfSerial2 = retVal.ListOfSerial2
            Return retVal.MakeSerialsResult
        End Function
        
        Public Function MakeSerialsAsync(ByVal request As Global.appControler.RalnonorService.MakeSerialsRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.MakeSerialsResponse) Implements Global.appControler.RalnonorService.IRalnonorService.MakeSerialsAsync
            Return MyBase.Channel.MakeSerialsAsync(request)
        End Function
        
        ''' <summary>
        ''' appName goes out as given, and the Boolean answer is the service's, unchanged.
        ''' </summary>
        Public Function isAppNameAvalible(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal appName As String) As Boolean Implements Global.appControler.RalnonorService.IRalnonorService.isAppNameAvalible
            Return MyBase.Channel.isAppNameAvalible(SecurityProperty, appName)
        End Function
        
        Public Function isAppNameAvalibleAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal appName As String) As System.Threading.Tasks.Task(Of Boolean) Implements Global.appControler.RalnonorService.IRalnonorService.isAppNameAvalibleAsync
            Return MyBase.Channel.isAppNameAvalibleAsync(SecurityProperty, appName)
        End Function
        
        ''' <summary>
        ''' Request-object form of getSMSnumbers, hidden in favour of the ByRef overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getSMSnumbers(ByVal request As Global.appControler.RalnonorService.getSMSnumbersRequest) As Global.appControler.RalnonorService.getSMSnumbersResponse Implements Global.appControler.RalnonorService.IRalnonorService.getSMSnumbers
            Return MyBase.Channel.getSMSnumbers(request)
        End Function
        
        ''' <summary>
        ''' Numbers is sent as-is and then replaced by the response's array, so the caller's
        ''' variable may end up Nothing or a different length. The Boolean return is a separate
        ''' field and must be checked on its own.
        ''' </summary>
        Public Function getSMSnumbers(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef Numbers() As String) As Boolean
            Dim inValue As Global.appControler.RalnonorService.getSMSnumbersRequest = New Global.appControler.RalnonorService.getSMSnumbersRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.Numbers = Numbers
            Dim retVal As Global.appControler.RalnonorService.getSMSnumbersResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).getSMSnumbers(inValue)
            Numbers = retVal.Numbers
            Return retVal.getSMSnumbersResult
        End Function
        
        Public Function getSMSnumbersAsync(ByVal request As Global.appControler.RalnonorService.getSMSnumbersRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.getSMSnumbersResponse) Implements Global.appControler.RalnonorService.IRalnonorService.getSMSnumbersAsync
            Return MyBase.Channel.getSMSnumbersAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a dedicated status object rather than a Boolean, so each piece of panel status
        ''' has to be read from its members.
        ''' </summary>
        Public Function CheckMySMSPanelStatus(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As Global.appControler.RalnonorService.IRalnonorServiceSMSpanelStatus Implements Global.appControler.RalnonorService.IRalnonorService.CheckMySMSPanelStatus
            Return MyBase.Channel.CheckMySMSPanelStatus(SecurityProperty)
        End Function
        
        Public Function CheckMySMSPanelStatusAsync(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.IRalnonorServiceSMSpanelStatus) Implements Global.appControler.RalnonorService.IRalnonorService.CheckMySMSPanelStatusAsync
            Return MyBase.Channel.CheckMySMSPanelStatusAsync(SecurityProperty)
        End Function
        
        ''' <summary>
        ''' Request-object form of GetListofUserApps, hidden from ordinary code completion.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetListofUserApps(ByVal request As Global.appControler.RalnonorService.GetListofUserAppsRequest) As Global.appControler.RalnonorService.GetListofUserAppsResponse Implements Global.appControler.RalnonorService.IRalnonorService.GetListofUserApps
            Return MyBase.Channel.GetListofUserApps(request)
        End Function
        
        ''' <summary>
        ''' The list of apps is exchanged the same way as Numbers in getSMSnumbers: the caller's
        ''' array reference is sent and then replaced by the response's, with the Boolean result
        ''' returned separately.
        ''' </summary>
        Public Function GetListofUserApps(ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByRef list() As String) As Boolean
            Dim inValue As Global.appControler.RalnonorService.GetListofUserAppsRequest = New Global.appControler.RalnonorService.GetListofUserAppsRequest
            inValue.SecurityProperty = SecurityProperty
            inValue.list = list
            Dim retVal As Global.appControler.RalnonorService.GetListofUserAppsResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).GetListofUserApps(inValue)
            list = retVal.list
            Return retVal.GetListofUserAppsResult
        End Function
        
        Public Function GetListofUserAppsAsync(ByVal request As Global.appControler.RalnonorService.GetListofUserAppsRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.GetListofUserAppsResponse) Implements Global.appControler.RalnonorService.IRalnonorService.GetListofUserAppsAsync
            Return MyBase.Channel.GetListofUserAppsAsync(request)
        End Function
        
        ''' <summary>
        ''' Request-object form of addApplication, hidden in favour of the long ByRef overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function addApplication(ByVal request As Global.appControler.RalnonorService.addApplicationRequest) As Global.appControler.RalnonorService.addApplicationResponse Implements Global.appControler.RalnonorService.IRalnonorService.addApplication
            Return MyBase.Channel.addApplication(request)
        End Function
        
        ''' <summary>
        ''' Callers should use this overload rather than the request-object one. erorrtxt is the
        ''' only ByRef parameter and comes first, ahead of SecurityProperty. Its incoming value is
        ''' sent to the service. After the call it is replaced with the erorrtxt field of the
        ''' response. Every other argument is input only. The outcome comes back as the returned
        ''' IRalnonorServiceFunctionResult, so callers should check both it and erorrtxt.
        ''' </summary>
        Public Function addApplication(ByRef erorrtxt As String, ByVal SecurityProperty As Global.appControler.RalnonorService.IRalnonorServiceAppSecurity, ByVal Fname As String, ByVal EName As String, ByVal Description As String, ByVal Price As String, ByVal Discount As String, ByVal UseSMS As Boolean, ByVal SendSMS As Boolean, ByVal SMSUsername As String, ByVal SMSPassword As String, ByVal SMSNumber As String, ByVal PCcount As Integer, ByVal SendEmail As Boolean, ByVal Email As String, ByVal EmailPass As String, ByVal SMTPaddress As String, ByVal SMTPport As Integer, ByVal SMTPssl As Boolean, ByVal getName As Boolean, ByVal getMobile As Boolean, ByVal getPhone As Boolean, ByVal getNatCode As Boolean, ByVal getAddress As Boolean, ByVal getPostalCode As Boolean, ByVal getOther1 As Boolean, ByVal getOther2 As Boolean, ByVal getOther3 As Boolean, ByVal getDoc1 As Boolean, ByVal getDoc2 As Boolean, ByVal getDoc3 As Boolean, ByVal isNetwork As Boolean) As Global.appControler.RalnonorService.IRalnonorServiceFunctionResult
            Dim inValue As Global.appControler.RalnonorService.addApplicationRequest = New Global.appControler.RalnonorService.addApplicationRequest
            ' Each argument is copied one-to-one into the request field of the same name. A
            ' parameter added to the signature but not assigned here would be sent with its type's
            ' default value, so the signature and this block must change together.
            inValue.erorrtxt = erorrtxt
            inValue.SecurityProperty = SecurityProperty
            inValue.Fname = Fname
            inValue.EName = EName
            inValue.Description = Description
            inValue.Price = Price
            inValue.Discount = Discount
            inValue.UseSMS = UseSMS
            inValue.SendSMS = SendSMS
            inValue.SMSUsername = SMSUsername
            inValue.SMSPassword = SMSPassword
            inValue.SMSNumber = SMSNumber
            ' PCcount is an Integer and is forwarded without any range check.
            inValue.PCcount = PCcount
            inValue.SendEmail = SendEmail
            inValue.Email = Email
            inValue.EmailPass = EmailPass
            inValue.SMTPaddress = SMTPaddress
            ' SMTPport is an Integer, and no check that it fits a valid port range happens in this
            ' layer.
            inValue.SMTPport = SMTPport
            inValue.SMTPssl = SMTPssl
            ' The run of get* flags from here down to getDoc3 is copied in declaration order.
            ' Adjacent Booleans are easy to transpose at the call site, so callers should pass
            ' them by name.
            inValue.getName = getName
            inValue.getMobile = getMobile
            inValue.getPhone = getPhone
            inValue.getNatCode = getNatCode
            inValue.getAddress = getAddress
            inValue.getPostalCode = getPostalCode
            inValue.getOther1 = getOther1
            inValue.getOther2 = getOther2
            inValue.getOther3 = getOther3
            inValue.getDoc1 = getDoc1
            inValue.getDoc2 = getDoc2
            inValue.getDoc3 = getDoc3
            ' isNetwork is the last field set before sending; every field is filled before the
            ' single service call below.
            inValue.isNetwork = isNetwork
            Dim retVal As Global.appControler.RalnonorService.addApplicationResponse = CType(Me,Global.appControler.RalnonorService.IRalnonorService).addApplication(inValue)
            ' Only erorrtxt is written back. The other response data reaches the caller solely
            ' through the returned result object.
            erorrtxt = retVal.erorrtxt
            Return retVal.addApplicationResult
        End Function
        
        ''' <summary>
        ''' Async callers get no ByRef unpacking, so they must read erorrtxt and
        ''' addApplicationResult from the awaited response themselves.
        ''' </summary>
        Public Function addApplicationAsync(ByVal request As Global.appControler.RalnonorService.addApplicationRequest) As System.Threading.Tasks.Task(Of Global.appControler.RalnonorService.addApplicationResponse) Implements Global.appControler.RalnonorService.IRalnonorService.addApplicationAsync
            Return MyBase.Channel.addApplicationAsync(request)
        End Function
    End Class
End Namespace
