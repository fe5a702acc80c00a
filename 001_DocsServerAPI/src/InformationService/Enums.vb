' Defines the data-contract enums exchanged with an information service: authentication results,
' retention states, field data types, spool file states, request states and image audit kinds.
' Each enum's DataContract Name and Namespace set its wire identity. The serializer writes every
' member by name, so member names and these attribute values must stay in step with the service,
' while the numbers matter only locally. Some contract names appear twice and are told apart only
' by XML or VB namespace, which makes them separate types that need explicit conversion.
Option Strict On
Option Explicit On


Namespace InformationService
    
    ''' <summary>
    ''' This enum has the same contract name, namespace and numbered members as
    ''' ActionService.EnumAuthenticationResults, yet it is a separate type. Under Option Strict a
    ''' value moves between the two only through an explicit conversion such as CType, which keeps
    ''' the meaning because the numbers 0 to 5 line up one for one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumAuthenticationResults", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum EnumAuthenticationResults
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Success = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failure = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserNotFound = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WrongPassword = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangePassword = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Cancel = 5
    End Enum
    
    ''' <summary>
    ''' Numbering starts at 1, so the zero default of an unassigned variable is not a member. The
    ''' serializer rejects such a value with an exception when sending it, so a real status must be
    ''' set before the value goes out. Its namespace also differs from every other enum in this
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumRetentionStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/SharedLibrary")>  _
    Public Enum EnumRetentionStatus
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Waiting = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Hold = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Suspended = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Approved = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Processed = 5
    End Enum
    
    ''' <summary>
    ''' Boolean, Integer, Decimal and Date are bracketed only because they are VB keywords; on the
    ''' wire they travel under their plain names. None, which is 0, is what an unset field of this
    ''' type reads as.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FieldType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information")>  _
    Public Enum FieldType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Boolean] = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Integer] = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Decimal] = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Text = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Currency = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Date] = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Enumeration = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Link = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FullTextSearch = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TabScore = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TypeScore = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TabAverage = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        TypeAverage = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MultiLineText = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EnumerationCode = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Time = 16
    End Enum
    
    ''' <summary>
    ''' SpoolFileStatus and SpoolFileStatus1 share a contract name and identical members but sit in
    ''' different XML namespaces, so the serializer treats them as unrelated types. The suffix 1
    ''' only gives the second enum a distinct VB name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SpoolFileStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Information")>  _
    Public Enum SpoolFileStatus
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Stored = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProcessingSucceded = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProcessingFailed = 3
    End Enum
    
    ''' <summary>
    ''' This copy uses the namespace without the Information suffix. The compiler keeps it apart
    ''' from SpoolFileStatus, and because the numbers 0 to 3 line up, CType between the two
    ''' preserves the meaning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SpoolFileStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum SpoolFileStatus1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Stored = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProcessingSucceded = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ProcessingFailed = 3
    End Enum
    
    ''' <summary>
    ''' State of a ValidateQueue request, as ValidateExternalData answers it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumStatus", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum EnumStatus
        
        ''' <summary>
        ''' None, at 0, is what an unassigned variable reads as, and it is kept distinct from
        ''' Pending at 1. A status that was never set therefore cannot pass for a queued request.
        ''' </summary>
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
        
        ''' <summary>
        ''' None, at 0, is the default and is distinct from the recorded kinds 1 to 7. Because
        ''' members travel by name, a new kind can only be sent once the service defines the same
        ''' member.
        ''' </summary>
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
        
        ''' <summary>
        ''' Print, at 7, is the highest value. Any number above it is not a member and cannot be
        ''' serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Print = 7
        
    End Enum
    
End Namespace
