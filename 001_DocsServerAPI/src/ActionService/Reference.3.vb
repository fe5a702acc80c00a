Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace ActionService
    
    ''' <summary>
    ''' Intermediate contract between BusinessObject and BusinessObjectWithIdOfImageanyTypeoUHnjZHu;
    ''' it adds no members. The contract Name encodes the server's type arguments and must match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectOfImageanyTypeoUHnjZHu", [Namespace]:="http://schemas.datacontract.org/2004/07/BusinessObjects"),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.BusinessObjectWithIdOfImageanyTypeoUHnjZHu)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DocsServer_API.ActionService.Image))>  _
    Public Class BusinessObjectOfImageanyTypeoUHnjZHu
        Inherits Global.DocsServer_API.ActionService.BusinessObject
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="IActionService.eNumExplode", [Namespace]:="http://schemas.datacontract.org/2004/07/DocumentServer")>  _
    Public Enum IActionServiceeNumExplode
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Success = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Failed = 1
    End Enum
End Namespace
