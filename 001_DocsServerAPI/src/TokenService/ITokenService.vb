' Declares the client contract for a token service with three request-reply operations: generating
' a token string from a value, an e-mail and an IP address, returning the value held for a token,
' and e-mailing a value with a caller-supplied machine name, subject and body. ConfigurationName
' binds this interface to a matching endpoint entry in configuration.
Option Strict Off
Option Explicit On

Imports System.ServiceModel

Namespace TokenService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="TokenService.ITokenService")>  _
    Public Interface ITokenService
        
        ''' <summary>
        ''' The Action and ReplyAction strings must match the service's exactly, or calls are not
        ''' dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITokenService/EmailToken", ReplyAction:="http://tempuri.org/ITokenService/EmailTokenResponse")>  _
        Function EmailToken(ByVal value As String, ByVal eMailAddress As String, ByVal MachineName As String, ByVal Subject As String, ByVal body As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITokenService/GenerateToken", ReplyAction:="http://tempuri.org/ITokenService/GenerateTokenResponse")>  _
        Function GenerateToken(ByVal value As String, ByVal eMail As String, ByVal IPAddress As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ITokenService/GetTokenValue", ReplyAction:="http://tempuri.org/ITokenService/GetTokenValueResponse")>  _
        Function GetTokenValue(ByVal token As String) As String
    End Interface
End Namespace
