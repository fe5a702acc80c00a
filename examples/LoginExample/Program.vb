' Example: shows the login dialog with the server preset to the stand-in on this machine, and
' after a login lists the cabinets that the server returns. Start the stand-in first (README.md).
Imports DocsServer_API
Imports DSAPI = DocsServer_API.API

Module Program

    <STAThread>
    Sub Main()
        Using login As New DocsServerLogin With {.ServerName = "127.0.0.1:8731"}
            If DialogUtil.Show(login) <> DialogResult.OK Then
                Return
            End If
        End Using

        Dim cabinets = DSAPI.service_Cabinets_Get()
        DialogUtil.ShowInfo("Cabinets:" & vbCrLf & String.Join(vbCrLf, cabinets.Select(Function(c) c.Name)))
    End Sub

End Module
