Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace InformationService
    
    ''' <summary>
    ''' State of a ValidateQueue request, as ValidateExternalData answers it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum EnumStatus
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Pending = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Processing = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Completed = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failed = 4
    End Enum
    
    ''' <summary>
    ''' The audit that PerformImageAudit records for an image.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ImageAuditType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Business")>  _
    Public Enum ImageAuditType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        View = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Import = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Delete = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Move = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Copy = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Export = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Print = 7
        
    End Enum
End Namespace
