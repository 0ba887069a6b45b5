''' <summary>The login flow through Dorrezo_Login against the stub.</summary>
Public Class LoginTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so Reset here runs before each one.
    ''' </summary>
    Public Sub New()
        Reset()
    End Sub

    ''' <summary>
    ''' Builds the three boxes that the server check and the login read, shows Page, and goes on to
    ''' ThisLoginSistem only when CekServer left ThisReturnCek at "OK"; otherwise Menu is never
    ''' shown.
    ''' </summary>
    Private Sub Login(ByVal Host As String, ByVal User As String, ByVal Pass As String, ByVal Page As Form, ByVal Menu As Form)
        Dim TSERVER As New TextBox With {.Text = Host}, TUSER As New TextBox With {.Text = User}, TPASS As New TextBox With {.Text = Pass}
        Page.Controls.AddRange({TSERVER, TUSER, TPASS})
        Page.Show()
        CekServer(Page, TSERVER, TUSER, TPASS)
        ' The login address is built from ThisServer, not from Host.
        If ThisReturnCek = "OK" Then ThisLoginSistem(Page, "http://" & ThisServer & "/AppPuskesmasli/login.php?aksi=thislogin", Menu, TUSER, TPASS)
    End Sub

    <Fact>
    Public Sub GoodLoginShowsTheMainFormWithTheUsersRole()
        Run(Sub()
                Dim Page As New Form, Menu As New Form
                ' Cleared first so that the role checked below can only come from this login.
                ThisHakAksesParam = ""
                Login(Server, "admin", "admin12345", Page, Menu)
                Assert.Equal("OK", ThisReturnCek)
                Assert.Equal("Administrator", ThisHakAksesParam)
                Assert.Equal("", ThisPoliKlinikParam)
                Assert.True(Menu.Visible)
                Assert.False(Page.Visible)
                Menu.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordKeepsTheLoginPageOpen()
        Run(Sub()
                Dim Page As New Form, Menu As New Form
                ' Cleared first so that an empty role afterwards shows that the refused login set
                ' nothing.
                ThisHakAksesParam = ""
                Login(Server, "admin", "salah", Page, Menu)
                Assert.Equal({"Server terhubung", "Username atau Password salah"}, Messages)
                Assert.Equal("", ThisHakAksesParam)
                Assert.False(Menu.Visible)
                Assert.True(Page.Visible)
                Page.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ServerThatDoesNotAnswerIsReported()
        Run(Sub()
                Dim Page As New Form, Menu As New Form
                Login("127.0.0.1:1", "admin", "admin12345", Page, Menu)
                Assert.NotEqual("OK", ThisReturnCek)
                ' Single() also proves only one message appeared, whereas a reachable server first
                ' reports "Server terhubung".
                Assert.StartsWith("Server tidak dapat dihubungi", Messages.Single())
                Assert.False(Menu.Visible)
                Page.Close()
            End Sub)
        ' Runs after Run so that later tests do not reach the unanswering host this one used.
        ThisServer = Server
    End Sub
End Class
