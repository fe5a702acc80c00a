Imports System.ServiceModel.Channels

''' <summary>
''' Makes the client's channel the current operation context for this thread until Dispose, and sets
''' the current credentials for calls made inside that scope.
''' </summary>
Public Class ChangeScope(Of T As Class)
    Implements IDisposable

    Private mScope As ServiceModel.OperationContextScope

    Public Sub New(ByRef client As System.ServiceModel.ClientBase(Of T))

        Try
            ' A client that is already open is reused as is.
            If client.State <> ServiceModel.CommunicationState.Opened Then client.Open()
            mScope = New ServiceModel.OperationContextScope(client.InnerChannel)
            ' Runs after the scope is created, so it executes inside it.
            CredentialsManager.Instance.SetUserNamePassword()
        Catch ex As Exception
            ' Errors are logged and rethrown, so no call goes out without the scope and credentials.
            XLoggerMethods.WriteError(ex, False)
            Throw
        End Try

    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Only the first call disposes the scope.
        If Not Me.disposedValue Then
            If disposing Then
                mScope?.Dispose()
            End If

        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
