' Declares two enum types that the DataContractSerializer reads and writes under the
' RalnonorService contract namespace. One lists status codes for sending, and the other lists
' status codes for trial registration.
Option Strict On
Option Explicit On

Imports System

Namespace RalnonorService
    
    ''' <summary>
    ''' The contract Name IRalnonorService.Send_Erorr and the Namespace, not the .NET enum name,
    ''' must match the other side, or values will not deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.Send_Erorr", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService")>  _
    Public Enum IRalnonorServiceSend_Erorr
        
        ''' <summary>
        ''' EnumMember without a Value puts the member name on the wire, not -1, so renaming any
        ''' member changes the serialized form.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        notAlowed = -1
        
        ''' <summary>
        ''' Successful is 0, so an unset field of this type reads as Successful.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Successful = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Not_Enough_Credit = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Account_is_Limited = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SenderIsNotValid = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HardErorr = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AplicationInfoIsWrong = 5
        
        ''' <summary>
        ''' Values jump from 5 to 11, but the serializer ignores the numbers; only integer casts
        ''' depend on them.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        lotsof_Numbers = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Service_is_Not_valid = 12
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IRalnonorService.TrialRegistration", [Namespace]:="http://schemas.datacontract.org/2004/07/RalnonorService")>  _
    Public Enum IRalnonorServiceTrialRegistration
        
        ''' <summary>
        ''' Registerd is 0, the default for an unassigned value of this type.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Registerd = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AppIsNotAvailable = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        HardErorr = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Expired = 3
    End Enum
    
End Namespace
