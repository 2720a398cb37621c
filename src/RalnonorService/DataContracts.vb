' Defines five data contract structures that carry records for the contracts named
' IRalnonorService.AppSecurity, People, UpdateFile, Topic and Message. All five follow one
' pattern: private backing fields hold the values, public properties marked DataMember expose them
' to the DataContractSerializer, and each data member setter raises PropertyChanged only when the
' stored value changes. An ExtensionData slot on each structure keeps elements the contract does
' not know, so an instance that is deserialized and then serialized again writes them back out. No
' structure validates, trims or parses its values, so strings stay exactly as received or
' assigned.
Imports System.Runtime.Serialization

Namespace RalnonorService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.AppSecurity", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService"),  _
     System.SerializableAttribute()>  _
    Partial Public Structure IRalnonorServiceAppSecurity
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Data contract IRalnonorService.AppSecurity. The wire name and namespace come from the
        ''' attribute, not from the structure name, so renaming the structure leaves messages
        ''' unchanged, while editing Name or Namespace breaks matching with the service. Because
        ''' this is a Structure, every assignment copies it, including the PropertyChanged handlers
        ''' attached at that moment. A setter called on a copy updates and notifies only that copy.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField only affects the formatter driven by the Serializable attribute: a stream
        ''' that lacks this field still deserializes and leaves it Nothing. The
        ''' DataContractSerializer ignores this attribute and reads the DataMember property instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationPasswordField As String
        
        ''' <summary>
        ''' Starts as Nothing in a new structure, not as an empty string, so code that concatenates
        ''' or compares this value must allow for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ApplicationUsernameField As String
        
        ''' <summary>
        ''' Held as a string with no length or format rule at this layer, like its neighbours.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HardSerialField As String
        
        ''' <summary>
        ''' Serial1 and Serial2 are independent members, and nothing here ties them to each other or
        ''' to HardSerial.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Serial1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Serial2Field As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids and designers. The
        ''' DataContractSerializer fills it on read with any elements that match no DataMember and
        ''' writes them back when the same instance is serialized, so setting it to Nothing drops
        ''' those elements from the next message.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Assigning here raises no PropertyChanged, unlike the data member setters.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember with no Name uses the property name as the element name, so renaming this
        ''' property changes the message. With no Order given, members are written in alphabetical
        ''' order, which matches the field order above.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationPassword() As String
            Get
                Return Me.ApplicationPasswordField
            End Get
            Set
                ' ReferenceEquals tests instance identity, not text. If the field holds a string
                ' and a separately built string with the same characters is assigned, the test
                ' sees two objects, so the field is replaced and ApplicationPassword is announced.
                ' Assigning Nothing over Nothing compares equal and raises nothing.
                If (Object.ReferenceEquals(Me.ApplicationPasswordField, value) <> true) Then
                    Me.ApplicationPasswordField = value
                    ' The event is raised after the field is written, so a handler that reads the
                    ' value sees the new one.
                    Me.RaisePropertyChanged("ApplicationPassword")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same identity-based change test as ApplicationPassword, and the element name is
        ''' ApplicationUsername.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ApplicationUsername() As String
            Get
                Return Me.ApplicationUsernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ApplicationUsernameField, value) <> true) Then
                    Me.ApplicationUsernameField = value
                    Me.RaisePropertyChanged("ApplicationUsername")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HardSerial() As String
            Get
                ' Returns the stored reference unchanged, which is Nothing if the message omitted
                ' HardSerial or the value was never set.
                Return Me.HardSerialField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HardSerialField, value) <> true) Then
                    Me.HardSerialField = value
                    Me.RaisePropertyChanged("HardSerial")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No Name is given here, so the wire name Serial1 follows the property name exactly.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Serial1() As String
            Get
                Return Me.Serial1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Serial1Field, value) <> true) Then
                    Me.Serial1Field = value
                    Me.RaisePropertyChanged("Serial1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue stays at its default of True, so a Nothing Serial2 is still written as
        ''' a nil element rather than left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Serial2() As String
            Get
                Return Me.Serial2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Serial2Field, value) <> true) Then
                    Me.Serial2Field = value
                    Me.RaisePropertyChanged("Serial2")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A handler attached through an INotifyPropertyChanged reference is added to the boxed
        ''' copy made by that conversion, so setters called later on the original variable never
        ''' reach it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Public, so any caller can raise a notification for any name, including one that matches
        ''' no property. Passing Me as sender boxes a copy of the structure, so a handler that
        ''' changes the sender changes only that copy. With no handlers attached, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.People", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService"),  _
     System.SerializableAttribute()>  _
    Partial Public Structure IRalnonorServicePeople
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Data contract IRalnonorService.People. All fourteen members are optional strings, and
        ''' any one may be Nothing after a read if the service omits it. The same copy rules apply
        ''' as for the other structures: set properties on the stored variable itself, not on a
        ''' returned copy, or the change and its notification are lost.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Every backing field below follows the same rule: OptionalField lets the formatter driven
        ''' by the Serializable attribute accept data that lacks it, and each field starts as
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As String
        
        ''' <summary>
        ''' Doc1, Doc2 and Doc3 are separate members with no link enforced between them, and each is
        ''' set and announced on its own.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Doc1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Doc2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Doc3Field As String
        
        ''' <summary>
        ''' Stored as given: no format check is made, so any string or Nothing is accepted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirstnameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastnameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MobileField As String
        
        ''' <summary>
        ''' Kept as a string, so leading zeros and any other characters pass through serialization
        ''' unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NatCodeField As String
        
        ''' <summary>
        ''' Other1 to Other3 use the same pattern as the Doc members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Other1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Other2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Other3Field As String
        
        ''' <summary>
        ''' Phone and Mobile are distinct members, and setting one never raises a notification for
        ''' the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PostalCodeField As String
        
        ''' <summary>
        ''' ExtensionDataObject is a class, so copying the structure copies only the reference, and
        ''' both copies then share one set of unknown elements.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Order is given, so People members are written alphabetically: Address, Doc1, Doc2,
        ''' Doc3, Email, Firstname, Lastname, Mobile, NatCode, Other1, Other2, Other3, Phone,
        ''' PostalCode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Address() As String
            Get
                Return Me.AddressField
            End Get
            Set
                ' Reassigning the same string instance is silent, while an equal string taken from
                ' another source raises Address.
                If (Object.ReferenceEquals(Me.AddressField, value) <> true) Then
                    Me.AddressField = value
                    Me.RaisePropertyChanged("Address")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Doc1() As String
            Get
                Return Me.Doc1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Doc1Field, value) <> true) Then
                    Me.Doc1Field = value
                    Me.RaisePropertyChanged("Doc1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Doc2() As String
            Get
                Return Me.Doc2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Doc2Field, value) <> true) Then
                    Me.Doc2Field = value
                    Me.RaisePropertyChanged("Doc2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Doc3() As String
            Get
                Return Me.Doc3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Doc3Field, value) <> true) Then
                    Me.Doc3Field = value
                    Me.RaisePropertyChanged("Doc3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Firstname() As String
            Get
                ' Returns Nothing rather than an empty string when the message had no Firstname
                ' element or it was nil.
                Return Me.FirstnameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirstnameField, value) <> true) Then
                    Me.FirstnameField = value
                    Me.RaisePropertyChanged("Firstname")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Lastname() As String
            Get
                Return Me.LastnameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastnameField, value) <> true) Then
                    Me.LastnameField = value
                    Me.RaisePropertyChanged("Lastname")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Mobile() As String
            Get
                Return Me.MobileField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MobileField, value) <> true) Then
                    Me.MobileField = value
                    Me.RaisePropertyChanged("Mobile")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NatCode() As String
            Get
                Return Me.NatCodeField
            End Get
            Set
                ' Example: with NatCode holding "0012", assigning String.Copy of that value gives
                ' a new instance with the same text, so the field is replaced and NatCode is
                ' raised even though nothing visible changed.
                If (Object.ReferenceEquals(Me.NatCodeField, value) <> true) Then
                    Me.NatCodeField = value
                    Me.RaisePropertyChanged("NatCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Other1() As String
            Get
                Return Me.Other1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Other1Field, value) <> true) Then
                    Me.Other1Field = value
                    Me.RaisePropertyChanged("Other1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Other2() As String
            Get
                Return Me.Other2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Other2Field, value) <> true) Then
                    Me.Other2Field = value
                    Me.RaisePropertyChanged("Other2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Other3() As String
            Get
                Return Me.Other3Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.Other3Field, value) <> true) Then
                    Me.Other3Field = value
                    Me.RaisePropertyChanged("Other3")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Phone() As String
            Get
                Return Me.PhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PhoneField, value) <> true) Then
                    Me.PhoneField = value
                    Me.RaisePropertyChanged("Phone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PostalCode() As String
            Get
                Return Me.PostalCodeField
            End Get
            Set
                ' PostalCode comes last alphabetically, so it is the last element written for
                ' People.
                If (Object.ReferenceEquals(Me.PostalCodeField, value) <> true) Then
                    Me.PostalCodeField = value
                    Me.RaisePropertyChanged("PostalCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Notifications follow the copy a handler was attached to, so editing a People value
        ''' fetched from a collection does not notify handlers on the stored element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The sender is boxed at the moment of raising, so it already holds the value just
        ''' written.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.UpdateFile", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService"),  _
     System.SerializableAttribute()>  _
    Partial Public Structure IRalnonorServiceUpdateFile
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Data contract IRalnonorService.UpdateFile. It mixes string members with one Boolean,
        ''' HasUpdate.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Like the other string fields here, this starts as Nothing and is only replaced through
        ''' its property or by deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FilenameField As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so a message without HasUpdate and one with HasUpdate set
        ''' to false both leave this False, and the two cases cannot be told apart after reading.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HasUpdateField As Boolean
        
        ''' <summary>
        ''' Kept as a string; nothing here parses it or checks it as an address.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private URLField As String
        
        ''' <summary>
        ''' Version is a string. Compared as text, "10" sorts before "9", so ordering versions means
        ''' parsing them first.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private VersionField As String
        
        ''' <summary>
        ''' As with the other structures, elements from an UpdateFile message that match no member
        ''' are kept here and written out again.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Elements are written Description, Filename, HasUpdate, URL, Version, in alphabetical
        ''' order because no Order is given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Filename() As String
            Get
                Return Me.FilenameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FilenameField, value) <> true) Then
                    Me.FilenameField = value
                    Me.RaisePropertyChanged("Filename")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the string properties, this is a value type, so it is written even when False,
        ''' since EmitDefaultValue is left True.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HasUpdate() As Boolean
            Get
                Return Me.HasUpdateField
            End Get
            Set
                ' Equals on a Boolean compares values, so assigning True when True is already
                ' stored raises nothing, and only an actual flip notifies.
                If (Me.HasUpdateField.Equals(value) <> true) Then
                    Me.HasUpdateField = value
                    Me.RaisePropertyChanged("HasUpdate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is URL in upper case, matching the property, and XML names are
        ''' case-sensitive, so a differently cased element would not map here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property URL() As String
            Get
                Return Me.URLField
            End Get
            Set
                If (Object.ReferenceEquals(Me.URLField, value) <> true) Then
                    Me.URLField = value
                    Me.RaisePropertyChanged("URL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Version() As String
            Get
                Return Me.VersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.VersionField, value) <> true) Then
                    Me.VersionField = value
                    Me.RaisePropertyChanged("Version")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same copy behaviour as the other structures: handlers live in this value and are
        ''' duplicated with it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises for whatever name is passed, and the setters above pass their own property names
        ''' as literal strings, so renaming a property without changing the string leaves listeners
        ''' watching the old name.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.Topic", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService"),  _
     System.SerializableAttribute()>  _
    Partial Public Structure IRalnonorServiceTopic
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Data contract IRalnonorService.Topic. DepartmentId is carried as a string, so no numeric
        ''' parsing or range rule applies at this layer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DepartmentIdField As String
        
        ''' <summary>
        ''' A plain string member of Topic; in code it has no link to the separate Message structure
        ''' below.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        ''' <summary>
        ''' Starts as Nothing, like the other optional string fields.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        ''' <summary>
        ''' Holds elements from a Topic message that match no member, for writing back on the next
        ''' serialization.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Topic members are written DepartmentId, Message, Name, in alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DepartmentId() As String
            Get
                Return Me.DepartmentIdField
            End Get
            Set
                ' Identity test, as in the other string setters: an equal department string from
                ' another instance still counts as a change.
                If (Object.ReferenceEquals(Me.DepartmentIdField, value) <> true) Then
                    Me.DepartmentIdField = value
                    Me.RaisePropertyChanged("DepartmentId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This Name is an element name. It does not conflict with the Name argument of the
        ''' DataContract attribute, which sets the wire name of the whole type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A handler added to one Topic value is not seen by copies made before it was added.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Sender is a boxed copy, so changes a handler makes through it do not reach this value.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.Message", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService"),  _
     System.SerializableAttribute()>  _
    Partial Public Structure IRalnonorServiceMessage
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Data contract IRalnonorService.Message. TopicId is a string key, matched by text
        ''' wherever it is used. Type is a Boolean flag.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        ''' <summary>
        ''' Stored as text, so "7" and "07" are different values here and no normalising is done.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TopicIdField As String
        
        ''' <summary>
        ''' Defaults to False, and as with HasUpdate, a missing element also reads as False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TypeField As Boolean
        
        ''' <summary>
        ''' Same role as on the other structures: it keeps elements from the message that match no
        ''' member.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Message structure members are written Message, TopicId, Type, in alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TopicId() As String
            Get
                Return Me.TopicIdField
            End Get
            Set
                ' Assigning a new string instance with the same text as the current TopicId still
                ' replaces it and raises TopicId.
                If (Object.ReferenceEquals(Me.TopicIdField, value) <> true) Then
                    Me.TopicIdField = value
                    Me.RaisePropertyChanged("TopicId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Type() As Boolean
            Get
                Return Me.TypeField
            End Get
            Set
                ' Value comparison: on a new structure Type is already False, so assigning False
                ' raises nothing and only True notifies.
                If (Me.TypeField.Equals(value) <> true) Then
                    Me.TypeField = value
                    Me.RaisePropertyChanged("Type")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The delegate list behind this event is a field of the structure, so it is copied along
        ''' with Message, TopicId and Type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this structure routes through here after writing its field, so the boxed
        ''' sender always carries the updated value.
        ''' </summary>
        Public Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Structure
    
End Namespace
