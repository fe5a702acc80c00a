''' <summary>
''' A login form that collects the server name, user name, password and Windows-login choice, then
''' initialises the service clients and asks the server to authenticate. The Load handler copies
''' values set on the properties beforehand into the text boxes, so callers set them before showing
''' the form and read them back afterwards. The form closes with OK only once Connected becomes
''' True. Failures show a message and leave the form open for another try.
''' </summary>
Public Class DocsServerLogin
    Private mUserName As String
    Public Property UserName() As String
        Get
            Return mUserName
        End Get
        Set(ByVal value As String)
            mUserName = value
        End Set
    End Property

    Private mPassword As String
    Public Property Password() As String
        Get
            Return mPassword
        End Get
        Set(ByVal value As String)
            mPassword = value
        End Set
    End Property

    Private mServerName As String
    Public Property ServerName() As String
        Get
            Return mServerName
        End Get
        Set(ByVal value As String)
            mServerName = value
        End Set
    End Property

    Private mUseWindows As Boolean
    Public Property UseWindows() As Boolean
        Get
            Return mUseWindows

        End Get
        Set(ByVal value As Boolean)
            mUseWindows = value

        End Set
    End Property

    Private mConnected As Boolean

    Public Connected As Boolean

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        UserName = UsernameTextBox.Text
        Password = PasswordTextBox.Text
        UseWindows = WindowsLoginCheckBox.Checked
        ServerName = ServerNameTextBox.Text


        ' InitServices has to succeed before Service_Login is called. When it returns False,
        ' nothing is shown here and the form stays open.
        If API.InitServices(ServerName, UserName, Password, UseWindows, CType(15, API.eNumServices), 400) = True Then
            Try
                ' Each known authentication result maps to a message, and any other value is shown
                ' as it is. Only Success sets Connected. ChangePassword shows nothing, so the form
                ' stays open.
                Select Case API.Service_Login
                    Case InformationService.EnumAuthenticationResults.Success
                        Connected = True
                    Case InformationService.EnumAuthenticationResults.Failure
                        MsgBox("Login failed.")
                    Case InformationService.EnumAuthenticationResults.UserNotFound
                        MsgBox("Username not found.")
                    Case InformationService.EnumAuthenticationResults.WrongPassword
                        MsgBox("Wrong Password")
                    Case InformationService.EnumAuthenticationResults.ChangePassword
                    Case Else
                        MsgBox(API.Service_Login)
                End Select
            Catch ex As Exception
                ' Exceptions from the login call are shown as their message text rather than
                ' passed on, so the dialog never closes on an error.
                MsgBox(ex.Message)
            End Try
        End If

        If Connected = True Then
            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        DialogResult = DialogResult.Cancel
        Close()

    End Sub

    Private Sub DocsServerLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ServerNameTextBox.Text = ServerName
        UsernameTextBox.Text = UserName
        PasswordTextBox.Text = Password
    End Sub


End Class
