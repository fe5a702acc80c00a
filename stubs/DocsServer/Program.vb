' Stand-in for the document server, which can't be had here: a small program that hosts the
' Information, Management and Action services on 127.0.0.1 with BasicHttpBinding, at the paths
' that AppConfigManager gives, and keeps its data in memory (Store), seeded from a data file.
'   mono DocsServer.exe [port] [dataFile]     (defaults: 8731 and DocsServerData.xml beside it)
Imports System.ServiceModel.Description
Imports DocsServer_API

''' <summary>
''' The three services, hosted until Dispose.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Private ReadOnly mHosts As New List(Of ServiceHost)

    Public Shared Function Start(ByVal port As Integer, ByVal dataFile As String) As StandIn
        Dim store As New Store(XElement.Load(dataFile))
        Dim result As New StandIn
        result.Host(New InformationServer(store), GetType(IInformationService), port, AppConfigManager.InformationServicePath)
        result.Host(New ManagementServer(store), GetType(IManagementService), port, AppConfigManager.ManagementServicePath)
        result.Host(New ActionServer(store), GetType(IActionService), port, AppConfigManager.ActionServicePath)
        Return result
    End Function

    Private Sub Host(ByVal service As Object, ByVal contract As Type, ByVal port As Integer, ByVal path As String)
        Dim serviceHost As New ServiceHost(service, New Uri(String.Format("http://127.0.0.1:{0}{1}", port, path)))
        serviceHost.AddServiceEndpoint(contract, New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue}, "")
        serviceHost.Description.Behaviors.Find(Of ServiceDebugBehavior)().IncludeExceptionDetailInFaults = True
        serviceHost.Open()
        mHosts.Add(serviceHost)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each serviceHost In mHosts
            serviceHost.Close()
        Next
    End Sub

End Class

Public Module Program

    Public Sub Main(ByVal args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 8731)
        Dim dataFile = If(args.Length > 1, args(1), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DocsServerData.xml"))
        StandIn.Start(port, dataFile)
        Console.WriteLine("DocsServer listening on http://127.0.0.1:{0}/", port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
