' Reads the deployment environment from the application settings and builds the relative addresses
' of the server's service endpoints. Each path property fills its constant template with the
' shared SubFolder value each time it is read, so a change to SubFolder affects every path read
' afterwards.
Imports System.Configuration

Public Class AppConfigManager

#Region "Service Paths"
    Private Const mManagementServicePath As String = "{0}Services/ManagementService.svc"
    Private Const mInformationServicePath As String = "{0}Services/InformationService.svc"
    Private Const mActionServicePath As String = "{0}Services/ActionService.svc"
    Private Const mRemoteMoverServicePath As String = "{0}Services/RemoteMoverService.svc"
    Private Const mTokenServicePath As String = "{0}Services/TokenService.svc"
#End Region

    Public Enum EnumDeploymentEnvironment
        Live
        Local
    End Enum

    Public Shared Function DeploymentEnvironment() As EnumDeploymentEnvironment
        Try
            ' Any setting that does not compare equal to "Live" gives Local. A missing key makes
            ' this call fail on Nothing, and the Catch turns that into Local too.
            If ConfigurationManager.AppSettings("DeploymentEnvironment").CompareTo("Live") = 0 Then
                Return EnumDeploymentEnvironment.Live
            Else
                Return EnumDeploymentEnvironment.Local
            End If
        Catch ex As Exception
            Return EnumDeploymentEnvironment.Local
        End Try
    End Function

    ''' <summary>
    ''' The default "/" gives "/Services/ActionService.svc", and "/docs/" gives
    ''' "/docs/Services/ActionService.svc". The templates add no slash of their own, so the value
    ''' supplies both the leading and the trailing slash.
    ''' </summary>
    Private Shared mSubFolder As String = "/"
    Public Shared Property SubFolder As String
        Get
            Return mSubFolder
        End Get
        Set(value As String)
            mSubFolder = value
        End Set
    End Property

    Public Shared ReadOnly Property RemoteMoverServicePath As String
        Get
            Return String.Format(mRemoteMoverServicePath, SubFolder)
        End Get
    End Property


    Public Shared ReadOnly Property ManagementServicePath As String
        Get
            Return String.Format(mManagementServicePath, SubFolder)
        End Get
    End Property

    Public Shared ReadOnly Property InformationServicePath As String
        Get
            Return String.Format(mInformationServicePath, SubFolder)
        End Get
    End Property

    Public Shared ReadOnly Property ActionServicePath As String
        Get
            Return String.Format(mActionServicePath, SubFolder)
        End Get
    End Property

End Class
