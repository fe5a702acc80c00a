Imports DocsServer_API.API
Imports DocsServer_API.InformationService

Public Class LoginTests

    <Fact>
    Public Sub Service_Login_TellsAKnownUserFromWrongNameAndPassword()
        Using Connect()
            Assert.Equal(EnumAuthenticationResults.Success, Service_Login())
        End Using
        Using Connect("nobody", "sysop")
            Assert.Equal(EnumAuthenticationResults.UserNotFound, Service_Login())
        End Using
        Using Connect("sysop", "wrong")
            Assert.Equal(EnumAuthenticationResults.WrongPassword, Service_Login())
        End Using
    End Sub

End Class
