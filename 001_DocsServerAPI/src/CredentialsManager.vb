Imports System.ServiceModel
Imports System.ServiceModel.Channels

''' <summary>
''' Holds the user name and password that API.InitServices was given, and puts them on each
''' outgoing message as the headers UserName and Password (namespace http://tempuri.org/), where
''' the server reads them. SetUserNamePassword must run inside an OperationContextScope, as
''' ChangeScope does.
''' </summary>
Public Class CredentialsManager
    Public Const HeaderNamespace As String = "http://tempuri.org/"

    Public Shared ReadOnly Property Instance As New CredentialsManager()

    Public Property UserName As String
    Public Property Password As String

    Public Sub SetUserNamePassword()
        Dim headers = OperationContext.Current.OutgoingMessageHeaders
        headers.Add(MessageHeader.CreateHeader("UserName", HeaderNamespace, UserName))
        headers.Add(MessageHeader.CreateHeader("Password", HeaderNamespace, Password))
    End Sub
End Class
