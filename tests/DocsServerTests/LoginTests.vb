Imports System.Windows.Forms
Imports DocsServer_API.API
Imports DocsServer_API.InformationService

Public Class LoginTests

    <Fact>
    Public Sub DocsServerLogin_OK_ConnectsAKnownUserAndCloses()
        Using server = DocsServer.StandIn.Start(Port, DataFile)
            Using login As New DocsServerLogin With {.ServerName = "127.0.0.1:" & Port, .UserName = "clerk", .Password = "clerk"}
                ' The handler clicks the dialog's OK button as soon as it is shown, so ShowDialog
                ' returns without user input; Single throws unless exactly one control named OK
                ' exists.
                AddHandler login.Shown, Sub() CType(login.Controls.Find("OK", True).Single(), Button).PerformClick()
                Assert.Equal(DialogResult.OK, login.ShowDialog())
                Assert.True(login.Connected)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Service_Login_TellsAKnownUserFromWrongNameAndPassword()
        ' With no arguments, Connect logs in as sysop with password sysop, the known user.
        Using Connect()
            Assert.Equal(EnumAuthenticationResults.Success, Service_Login())
        End Using
        ' Only the name differs from the successful login, so the result isolates the unknown-user
        ' case.
        Using Connect("nobody", "sysop")
            Assert.Equal(EnumAuthenticationResults.UserNotFound, Service_Login())
        End Using
        ' Only the password differs from the successful login.
        Using Connect("sysop", "wrong")
            Assert.Equal(EnumAuthenticationResults.WrongPassword, Service_Login())
            ' The server refuses every other call from a user whose login fails.
            Assert.Null(service_Cabinets_Get())
        End Using
    End Sub

End Class
