Option Strict On
Option Explicit On


Namespace ManagementService
    
    ''' <summary>
    ''' Members travel by name. The numbers matter only to client code that converts these values to
    ''' or from Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumAuthenticationResults", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum EnumAuthenticationResults
        
        ''' <summary>
        ''' Success is 0, so a result field that was never filled in reads as Success, the same as a
        ''' real success.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Success = 0
        
        ''' <summary>
        ''' Failure is sent as its name, so code that compares results must match this exact member
        ''' and not a range of numbers.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failure = 1
        
        ''' <summary>
        ''' UserNotFound and WrongPassword are separate members, 2 and 3, so a check for one does
        ''' not cover the other.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UserNotFound = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WrongPassword = 3
        
        ''' <summary>
        ''' ChangePassword is its own member, 4, apart from Success, so a test for Success alone
        ''' does not match it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangePassword = 4
        
        ''' <summary>
        ''' Cancel is the highest member, 5. An Integer above it cast to this type has no member
        ''' name, and the serializer will not write it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Cancel = 5
    End Enum
    
    ''' <summary>
    ''' The contract namespace ends in Business, unlike EnumAuthenticationResults above, so both
    ''' Name and namespace must match the server's type for values to resolve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumFieldType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Business")>  _
    Public Enum EnumFieldType
        
        ''' <summary>
        ''' None is 0, so it is what an unset field of this type holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        ''' <summary>
        ''' Brackets only escape VB keywords. The member names on the wire are Boolean, Integer,
        ''' Decimal and Date.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Boolean] = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Integer] = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Decimal] = 3
        
        ''' <summary>
        ''' Text and MultiLineText (14) are separate members, so a Select Case on Text does not
        ''' cover MultiLineText.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Text = 4
        
        ''' <summary>
        ''' Currency (5) is its own member apart from Decimal (3), and numbers here carry no shared
        ''' meaning between the two.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Currency = 5
        
        ''' <summary>
        ''' Date (6) and Time (16) are separate members, so a test for Date does not catch Time.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Date] = 6
        
        ''' <summary>
        ''' Enumeration (7) and EnumerationCode (15) are distinct values, and each one must be
        ''' tested on its own.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Enumeration = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Link = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FullTextSearch = 9
        
        ''' <summary>
        ''' TabScore through TypeAverage are the four values 10 to 13. The enum has no Flags
        ''' attribute, so test them by equality, not by bit masks.
        ''' </summary>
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
        
        ''' <summary>
        ''' Time is the top value, 16. An Integer outside 0 to 16 cast to this type has no member
        ''' name and cannot be serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Time = 16
    End Enum
    
    ''' <summary>
    ''' These numbers overlap EnumImageAuditType's: Delete is 2 here and 3 there. Converting between
    ''' the two through Integer lands on the wrong member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumIndexAuditType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Business")>  _
    Public Enum EnumIndexAuditType
        
        ''' <summary>
        ''' None = 0 is what an unset index audit field holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Create = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Delete = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Edit = 3
        
        ''' <summary>
        ''' Undelete is 4 here but 10 in EnumImageAuditType.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Undelete = 4
    End Enum
    
    ''' <summary>
    ''' Eleven members with contiguous values 0 to 10. Any Integer in that range casts to a named
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EnumImageAuditType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer.Business")>  _
    Public Enum EnumImageAuditType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 0
        
        ''' <summary>
        ''' View is 1 here, while 1 in EnumIndexAuditType is Create.
        ''' </summary>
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
        
        ''' <summary>
        ''' AddStamp (8) and RemoveStamp (9) are separate values, so each needs its own check.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        AddStamp = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RemoveStamp = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Undelete = 10
    End Enum
    
    ''' <summary>
    ''' What UndeleteIndexAudit restores besides the index itself. Members are sent by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UndeleteIndexAuditOption", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum UndeleteIndexAuditOption
        
        ''' <summary>
        ''' Being 0, RestoreJustIndex is what an option field left unset asks for.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RestoreJustIndex = 0
        
        ''' <summary>
        ''' RestoreIndexWithAllImages is 1 here but 2 in UndeleteImageAuditOption. The names match
        ''' but the numbers do not, so convert by name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RestoreIndexWithAllImages = 1
    End Enum
    
    ''' <summary>
    ''' How UndeleteImageAuditWithOption restores an image whose index may be deleted too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UndeleteImageAuditOption", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum UndeleteImageAuditOption
        
        ''' <summary>
        ''' RestoreJustImage is 0, the value of an option field left unset.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RestoreJustImage = 0
        
        ''' <summary>
        ''' RestoreIndexWithImage is 1 here, while 1 in UndeleteIndexAuditOption means
        ''' RestoreIndexWithAllImages.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RestoreIndexWithImage = 1
        
        ''' <summary>
        ''' Same name as the member in UndeleteIndexAuditOption, with a different number (2), so
        ''' Integer conversion between the two enums mismatches.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RestoreIndexWithAllImages = 2
    End Enum
    
End Namespace
