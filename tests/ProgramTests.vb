' Job 1: the start and the login, through the program's own MainForm and LoginForm.
Public Class ProgramTests

    <Fact>
    Public Sub LoginWithoutTheServiceSaysItCannotConnect()
        StopService()
        Dim main As New MainForm
        Dim message = AnswerLogin("admin", "admin")
        main.Show()
        Pump(Function() message() IsNot Nothing)
        Assert.Equal("Cannot connect to webservice.", message())
        Assert.Equal("", UserShown(main))
        main.Close()
    End Sub

    <Fact>
    Public Sub LoginWithTheSeededUserShowsTheUser()
        FreshService()
        Dim main As MainForm = LoggedInMain()
        Assert.Equal("admin", UserShown(main))
        main.Close()
    End Sub

    <Theory>
    <InlineData("admin", "wrong", "The user name or the password is not valid.")>
    <InlineData("   ", "admin", Nothing)>
    Public Sub LoginRefusesAWrongPasswordAndIgnoresABlankName(ByVal user As String, ByVal password As String, ByVal expected As String)
        FreshService()
        Dim main As New MainForm
        Dim message = AnswerLogin(user, password)
        main.Show()
        Pump(Function() Not Application.OpenForms.OfType(Of LoginForm)().Any())
        Assert.Equal(expected, message())
        Assert.Equal("", UserShown(main))
        main.Close()
    End Sub

End Class
