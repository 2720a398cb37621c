' Defines the SOAP message shapes that a WCF client uses to call the service. It holds one
' data-contract structure for an outgoing text message, one collection contract for a list of
' 64-bit integers, and a request/response pair of wrapped message contracts for each of ten
' operations. Every request class carries a SecurityProperty plus the operation's inputs. Every
' response member other than the result repeats a request member by name, so a caller builds the
' request with its parameterised constructor, sends it, and reads both the result and the returned
' copies from the response. The SMS structure travels inside SendSMSRequest and SendSMSResponse,
' and its recID property is an ArrayOfLong. Every body member sets the tempuri namespace and an
' explicit Order, and these fix the element names and sequence on the wire.
Imports System.ComponentModel
Imports System.Runtime.Serialization

Namespace RalnonorService
    
    ''' <summary>
    ''' DataContractSerializer writes this type under the Name and Namespace given here, so renaming
    ''' the Structure leaves the wire name unchanged but editing either attribute value does not. As
    ''' a Structure, assigning it to another variable or field copies every field. The array fields
    ''' and recIDField are references, so those copies share the same arrays and list. Serializable
    ''' is only for binary serialization; DataContractSerializer follows the DataContract and
    ''' DataMember attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.SMS", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService"),  _
     System.SerializableAttribute()>  _
    Public Structure IRalnonorServiceSMS
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds elements found during deserialization that match no data member, so they can be
        ''' written back out unchanged. NonSerialized keeps it out of binary serialization, while
        ''' DataContractSerializer reaches it through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on this and every later backing field lets binary deserialization accept
        ''' an older stream that lacks the field. The field then stays at its default: False for
        ''' Flash and Nothing for the others.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FlashField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReciversField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SMSTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SenderNumberField As String
        
        ''' <summary>
        ''' DataContractSerializer writes a Byte array as one base64 text element rather than one
        ''' element per byte.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsernameField As String
        
        ''' <summary>
        ''' This is a class reference inside a Structure. Copies of the structure therefore point at
        ''' one ArrayOfLong, and adding an item through one copy is visible through every other
        ''' copy.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private recIDField As ArrayOfLong
        
        ''' <summary>
        ''' Plain get and set with no change notification. The serializer fills this while reading
        ''' and reads it back while writing, so it must not be cleared between a receive and a
        ''' resend if unknown elements should survive.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean is compared by value through Equals, so re-assigning the current value raises
        ''' nothing. With Flash False, setting False does nothing, and setting True stores True and
        ''' raises PropertyChanged with "Flash".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Flash() As Boolean
            Get
                Return Me.FlashField
            End Get
            Set
                If (Me.FlashField.Equals(value) <> true) Then
                    Me.FlashField = value
                    Me.RaisePropertyChanged("Flash")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' String setters here compare references, not text. Assigning the stored instance, or
        ''' Nothing over Nothing, raises no event. A separately built string with the same
        ''' characters fails ReferenceEquals, so the field is replaced and PropertyChanged fires
        ''' even though the text is unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Password() As String
            Get
                Return Me.PasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PasswordField, value) <> true) Then
                    Me.PasswordField = value
                    Me.RaisePropertyChanged("Password")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, so writing into its elements changes this
        ''' structure's data without any notification. Only assigning a different array reference,
        ''' including Nothing over a non-empty array, raises "Recivers".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Recivers() As String()
            Get
                Return Me.ReciversField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReciversField, value) <> true) Then
                    Me.ReciversField = value
                    Me.RaisePropertyChanged("Recivers")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same reference test as Password. Assigning the same text built anew still raises
        ''' "SMSText".
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SMSText() As String
            Get
                Return Me.SMSTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SMSTextField, value) <> true) Then
                    Me.SMSTextField = value
                    Me.RaisePropertyChanged("SMSText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SenderNumber() As String
            Get
                Return Me.SenderNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SenderNumberField, value) <> true) Then
                    Me.SenderNumberField = value
                    Me.RaisePropertyChanged("SenderNumber")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Notification depends only on whether a different array object is assigned. Rewriting
        ''' bytes inside the current array raises nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As Byte()
            Get
                Return Me.StatusField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StatusField, value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Username() As String
            Get
                Return Me.UsernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UsernameField, value) <> true) Then
                    Me.UsernameField = value
                    Me.RaisePropertyChanged("Username")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No DataMember here sets Order or Name, so DataContractSerializer writes them
        ''' alphabetically by ordinal comparison: Flash, Password, Recivers, SMSText, SenderNumber,
        ''' Status, Username, recID. Lowercase r sorts after every capital, which puts recID last,
        ''' and SMSText precedes SenderNumber because capital M sorts before lowercase e.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property recID() As ArrayOfLong
            Get
                Return Me.recIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.recIDField, value) <> true) Then
                    Me.recIDField = value
                    Me.RaisePropertyChanged("recID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The delegate list behind this event is a field of the Structure. Copying an instance
        ''' after handlers are attached makes both copies raise to the same handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public, so code outside the setters can raise a notification by name. Passing Me from a
        ''' Structure boxes it, so handlers receive a boxed copy as sender, and changing that sender
        ''' does not change the caller's value. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    ''' <summary>
    ''' A List(Of Long) that serializes as an element named ArrayOfLong in the "Send" namespace,
    ''' with each entry written as a child element named long in list order. For example, a list
    ''' holding 5 then 9 yields two long elements, 5 first. Its namespace differs from the SMS
    ''' contract's, so each must match what the service declares.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfLong", [Namespace]:="Send", ItemName:="long"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfLong
        Inherits System.Collections.Generic.List(Of Long)
        
    End Class
    
    ''' <summary>
    ''' IsWrapped makes WCF put the body members inside one element named after WrapperName in the
    ''' tempuri namespace. Inside that wrapper, Order 0 then 1 places SecurityProperty before Dates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckAvaliblty", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckAvalibltyRequest
        
        ''' <summary>
        ''' SecurityProperty opens the body at Order 0 in every request except
        ''' addApplicationRequest, where it sits at Order 1 behind erorrtxt.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        ''' <summary>
        ''' Sent as plain text. This class does no parsing or format checking, so its format is
        ''' whatever the caller and the service agree on.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Dates As String
        
        ''' <summary>
        ''' Leaves both members Nothing, for callers that prefer to set the public fields one at a
        ''' time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the arguments directly with no checks. A Nothing argument stays Nothing in the
        ''' outgoing message.
        ''' </summary>
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal Dates As String)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.Dates = Dates
        End Sub
    End Class
    
    ''' <summary>
    ''' The result comes at Order 0 and Dates at Order 1. Dates here is read from the service's
    ''' reply, so after the call this copy, not the request's, holds the value the service returned.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckAvalibltyResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckAvalibltyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckAvalibltyResult As IRalnonorServiceAvailablty
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Dates As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckAvalibltyResult As IRalnonorServiceAvailablty, ByVal Dates As String)
            MyBase.New
            Me.CheckAvalibltyResult = CheckAvalibltyResult
            Me.Dates = Dates
        End Sub
    End Class
    
    ''' <summary>
    ''' listOfFiles goes to the service and comes back under the same name in
    ''' CheckForUpdateResponse. The returned array is built from the reply message, so it is a
    ''' different array from the one sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckForUpdate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckForUpdateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public listOfFiles() As IRalnonorServiceUpdateFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal listOfFiles() As IRalnonorServiceUpdateFile)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.listOfFiles = listOfFiles
        End Sub
    End Class
    
    ''' <summary>
    ''' CheckForUpdateResult is a Boolean, so it is never Nothing and reads False in an instance
    ''' made with the parameterless constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckForUpdateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class CheckForUpdateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckForUpdateResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public listOfFiles() As IRalnonorServiceUpdateFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckForUpdateResult As Boolean, ByVal listOfFiles() As IRalnonorServiceUpdateFile)
            MyBase.New
            Me.CheckForUpdateResult = CheckForUpdateResult
            Me.listOfFiles = listOfFiles
        End Sub
    End Class
    
    ''' <summary>
    ''' SupportInfoDS travels as a DataSet, which serializes its tables through its own XML form.
    ''' The same member name returns in GetSupportInfoResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSupportInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSupportInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public SupportInfoDS As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal SupportInfoDS As System.Data.DataSet)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.SupportInfoDS = SupportInfoDS
        End Sub
    End Class
    
    ''' <summary>
    ''' The Boolean result precedes the returned DataSet. The DataSet read here is the one
    ''' deserialized from the reply, distinct from the one sent in the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetSupportInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetSupportInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSupportInfoResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public SupportInfoDS As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetSupportInfoResult As Boolean, ByVal SupportInfoDS As System.Data.DataSet)
            MyBase.New
            Me.GetSupportInfoResult = GetSupportInfoResult
            Me.SupportInfoDS = SupportInfoDS
        End Sub
    End Class
    
    ''' <summary>
    ''' StartDate and EpireDate are Date values, a value type. They can never be Nothing, and if
    ''' never assigned they carry Date's default value rather than being left out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RegisterAsTrial", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RegisterAsTrialRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public StartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public EpireDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal StartDate As Date, ByVal EpireDate As Date)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.StartDate = StartDate
            Me.EpireDate = EpireDate
        End Sub
    End Class
    
    ''' <summary>
    ''' Both dates return next to the registration result, so after the call the values to use are
    ''' these, which may differ from those sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RegisterAsTrialResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RegisterAsTrialResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public RegisterAsTrialResult As IRalnonorServiceTrialRegistration
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public StartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public EpireDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RegisterAsTrialResult As IRalnonorServiceTrialRegistration, ByVal StartDate As Date, ByVal EpireDate As Date)
            MyBase.New
            Me.RegisterAsTrialResult = RegisterAsTrialResult
            Me.StartDate = StartDate
            Me.EpireDate = EpireDate
        End Sub
    End Class
    
    ''' <summary>
    ''' IRalnonorServiceSMS is a Structure, so SMSs stores a copy when assigned. Changing the
    ''' caller's variable afterwards does not change what is sent, except through the arrays and the
    ''' ArrayOfLong that both copies share.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendSMSRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public SMSs As IRalnonorServiceSMS
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal SMSs As IRalnonorServiceSMS)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.SMSs = SMSs
        End Sub
    End Class
    
    ''' <summary>
    ''' SMSs in the reply is a fresh structure deserialized from the message, and its arrays are new
    ''' as well. Handlers attached to the caller's original are not attached to it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SendSMSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SendSMSResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendSMSResult As IRalnonorServiceSend_Erorr
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public SMSs As IRalnonorServiceSMS
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendSMSResult As IRalnonorServiceSend_Erorr, ByVal SMSs As IRalnonorServiceSMS)
            MyBase.New
            Me.SendSMSResult = SendSMSResult
            Me.SMSs = SMSs
        End Sub
    End Class
    
    ''' <summary>
    ''' lastModified is a Date value sent at Order 1 and returned in GetCalanderInfoResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCalanderInfo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCalanderInfoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public lastModified As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal lastModified As Date)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.lastModified = lastModified
        End Sub
    End Class
    
    ''' <summary>
    ''' The result here is a DataSet rather than a Boolean, so an empty or missing reply shows up as
    ''' Nothing or an empty DataSet, and callers must check before reading tables.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCalanderInfoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetCalanderInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCalanderInfoResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public lastModified As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetCalanderInfoResult As System.Data.DataSet, ByVal lastModified As Date)
            MyBase.New
            Me.GetCalanderInfoResult = GetCalanderInfoResult
            Me.lastModified = lastModified
        End Sub
    End Class
    
    ''' <summary>
    ''' Five body members in Order 0 to 4. numberOfSerials is an Integer and defaults to 0 when set
    ''' through the parameterless constructor. Only the two serial lists come back in the response;
    ''' appName and numberOfSerials do not.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakeSerials", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakeSerialsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public appName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public numberOfSerials As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public ListOfSerial1() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public ListOfSerial2() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal appName As String, ByVal numberOfSerials As Integer, ByVal ListOfSerial1() As String, ByVal ListOfSerial2() As String)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.appName = appName
            Me.numberOfSerials = numberOfSerials
            Me.ListOfSerial1 = ListOfSerial1
            Me.ListOfSerial2 = ListOfSerial2
        End Sub
    End Class
    
    ''' <summary>
    ''' ListOfSerial1 and ListOfSerial2 keep the same names and relative order as in the request,
    ''' shifted one place back to make room for MakeSerialsResult at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MakeSerialsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class MakeSerialsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MakeSerialsResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public ListOfSerial1() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public ListOfSerial2() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal MakeSerialsResult As Boolean, ByVal ListOfSerial1() As String, ByVal ListOfSerial2() As String)
            MyBase.New
            Me.MakeSerialsResult = MakeSerialsResult
            Me.ListOfSerial1 = ListOfSerial1
            Me.ListOfSerial2 = ListOfSerial2
        End Sub
    End Class
    
    ''' <summary>
    ''' Numbers is a String array sent at Order 1 and returned under the same name in
    ''' getSMSnumbersResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSMSnumbers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getSMSnumbersRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Numbers() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal Numbers() As String)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.Numbers = Numbers
        End Sub
    End Class
    
    ''' <summary>
    ''' The Boolean result comes first, then the returned Numbers array. A missing array reads as
    ''' Nothing, not as an empty array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSMSnumbersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class getSMSnumbersResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getSMSnumbersResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Numbers() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal getSMSnumbersResult As Boolean, ByVal Numbers() As String)
            MyBase.New
            Me.getSMSnumbersResult = getSMSnumbersResult
            Me.Numbers = Numbers
        End Sub
    End Class
    
    ''' <summary>
    ''' list is a String array passed out and returned under the same name in the response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetListofUserApps", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetListofUserAppsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public list() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal list() As String)
            MyBase.New
            Me.SecurityProperty = SecurityProperty
            Me.list = list
        End Sub
    End Class
    
    ''' <summary>
    ''' After the call, read list from this response. The request's array is not updated in place.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetListofUserAppsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetListofUserAppsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetListofUserAppsResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public list() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetListofUserAppsResult As Boolean, ByVal list() As String)
            MyBase.New
            Me.GetListofUserAppsResult = GetListofUserAppsResult
            Me.list = list
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries 32 body members with Order 0 through 31. Unlike every other request here, erorrtxt
    ''' comes first and SecurityProperty second, so moving either changes the element sequence the
    ''' service reads.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addApplication", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class addApplicationRequest
        
        ''' <summary>
        ''' Also returned in addApplicationResponse. The value to inspect after the call is that
        ''' response field, not this one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public erorrtxt As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public SecurityProperty As IRalnonorServiceAppSecurity
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Fname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public EName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public Description As String
        
        ''' <summary>
        ''' Price and Discount are Strings, so no numeric conversion or range check happens in this
        ''' class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public Price As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public Discount As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public UseSMS As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public SendSMS As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
        Public SMSUsername As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
        Public SMSPassword As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=11)>  _
        Public SMSNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=12)>  _
        Public PCcount As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=13)>  _
        Public SendEmail As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=14)>  _
        Public Email As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=15)>  _
        Public EmailPass As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=16)>  _
        Public SMTPaddress As String
        
        ''' <summary>
        ''' An Integer that defaults to 0 when the parameterless constructor is used and the field
        ''' is never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=17)>  _
        Public SMTPport As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=18)>  _
        Public SMTPssl As Boolean
        
        ''' <summary>
        ''' getName through getDoc3 are twelve Booleans in Order 19 to 30, followed by isNetwork at
        ''' 31. Each defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=19)>  _
        Public getName As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=20)>  _
        Public getMobile As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=21)>  _
        Public getPhone As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=22)>  _
        Public getNatCode As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=23)>  _
        Public getAddress As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=24)>  _
        Public getPostalCode As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=25)>  _
        Public getOther1 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=26)>  _
        Public getOther2 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=27)>  _
        Public getOther3 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=28)>  _
        Public getDoc1 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=29)>  _
        Public getDoc2 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=30)>  _
        Public getDoc3 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=31)>  _
        Public isNetwork As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence exactly, 32 in all, with long runs of adjacent
        ''' Strings and Booleans. Swapping two of the same type compiles without complaint, so named
        ''' arguments such as getPhone:=True help keep values in the right slots.
        ''' </summary>
        Public Sub New(ByVal erorrtxt As String, ByVal SecurityProperty As IRalnonorServiceAppSecurity, ByVal Fname As String, ByVal EName As String, ByVal Description As String, ByVal Price As String, ByVal Discount As String, ByVal UseSMS As Boolean, ByVal SendSMS As Boolean, ByVal SMSUsername As String, ByVal SMSPassword As String, ByVal SMSNumber As String, ByVal PCcount As Integer, ByVal SendEmail As Boolean, ByVal Email As String, ByVal EmailPass As String, ByVal SMTPaddress As String, ByVal SMTPport As Integer, ByVal SMTPssl As Boolean, ByVal getName As Boolean, ByVal getMobile As Boolean, ByVal getPhone As Boolean, ByVal getNatCode As Boolean, ByVal getAddress As Boolean, ByVal getPostalCode As Boolean, ByVal getOther1 As Boolean, ByVal getOther2 As Boolean, ByVal getOther3 As Boolean, ByVal getDoc1 As Boolean, ByVal getDoc2 As Boolean, ByVal getDoc3 As Boolean, ByVal isNetwork As Boolean)
            MyBase.New
            Me.erorrtxt = erorrtxt
            Me.SecurityProperty = SecurityProperty
            Me.Fname = Fname
            Me.EName = EName
            Me.Description = Description
            Me.Price = Price
            Me.Discount = Discount
            Me.UseSMS = UseSMS
            Me.SendSMS = SendSMS
            Me.SMSUsername = SMSUsername
            Me.SMSPassword = SMSPassword
            Me.SMSNumber = SMSNumber
            Me.PCcount = PCcount
            Me.SendEmail = SendEmail
            Me.Email = Email
            Me.EmailPass = EmailPass
            Me.SMTPaddress = SMTPaddress
            Me.SMTPport = SMTPport
            Me.SMTPssl = SMTPssl
            Me.getName = getName
            Me.getMobile = getMobile
            Me.getPhone = getPhone
            Me.getNatCode = getNatCode
            Me.getAddress = getAddress
            Me.getPostalCode = getPostalCode
            Me.getOther1 = getOther1
            Me.getOther2 = getOther2
            Me.getOther3 = getOther3
            Me.getDoc1 = getDoc1
            Me.getDoc2 = getDoc2
            Me.getDoc3 = getDoc3
            Me.isNetwork = isNetwork
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the operation result at Order 0 and erorrtxt at Order 1. erorrtxt is the only
    ''' request member that comes back for this operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="addApplicationResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class addApplicationResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public addApplicationResult As IRalnonorServiceFunctionResult
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public erorrtxt As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal addApplicationResult As IRalnonorServiceFunctionResult, ByVal erorrtxt As String)
            MyBase.New
            Me.addApplicationResult = addApplicationResult
            Me.erorrtxt = erorrtxt
        End Sub
    End Class
    
End Namespace
