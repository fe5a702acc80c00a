Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace IntegrationService
    
    ''' <summary>
    ''' What a published DocsIntegratorImage or DocsIntegratorIndex stands for.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IntegrationService.PublishType", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum IntegrationServicePublishType
        
        ''' <summary>
        ''' Index is sent by name because EnumMember sets no Value. Being 0, it is also what an
        ''' unset field of this type holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Index = 0
        
        ''' <summary>
        ''' Renaming Image stops it matching the server's PublishType member of the same name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Image = 1
    End Enum
End Namespace
