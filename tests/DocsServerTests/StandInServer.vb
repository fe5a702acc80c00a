Imports System.IO
Imports DocsServer_API.API

' Tests share the API's one connection, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the stand-in document server with its seed data and connects the API to it as user.
''' </summary>
Public Module StandInServer
    Public Const Port As Integer = 8751
    Public ReadOnly DataFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DocsServerData.xml")

    Public Function Connect(Optional ByVal user As String = "sysop", Optional ByVal password As String = "sysop") As IDisposable
        Dim server = DocsServer.StandIn.Start(Port, DataFile)
        Common.InitServices("127.0.0.1:" & Port, user, password, False, eNumServices.All, 400)
        Return server
    End Function
End Module
