' Defines the integer-coded outcomes of an undelete request, exchanged as a data contract so that
' the service and its clients share the same member names. Success is zero, and each other member
' names one reason the undelete did not complete, such as a lock failure, a missing index, image,
' project or storage, or a wrong call.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace ManagementService
    
    ''' <summary>
    ''' The contract name and namespace must match the service's declaration, or received values
    ''' will not map onto this enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UndeleteAuditEnum", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum UndeleteAuditEnum As Integer
        
        ''' <summary>
        ''' Only members marked with EnumMember are serialized, so a member added without this
        ''' attribute fails when sent or received.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Success = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IndexAlreadyUndeleted = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ImageAlreadyExists = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IndexCouldNotBeLocked = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IndexNotFound = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ImageNotFoundOnHdd = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProjectNotFound = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProjectStorageNotFound = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProjectDoesNotHaveDocumentTypes = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IndexIsDeleted = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WrongCall = 10
    End Enum
End Namespace
