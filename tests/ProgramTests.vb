' The start and the login, through the program's own MainForm and LoginForm.
Public Class ProgramTests

    ''' <summary>
    ''' With the service stopped before the window opens, the login that follows has no web service
    ''' to reach, and the expected text is the program's message for that case.
    ''' </summary>
    <Fact>
    Public Sub LoginWithoutTheServiceSaysItCannotConnect()
        StopService()
        Dim main As New MainForm
        Dim message = AnswerLogin("admin", "admin")
        ' The answer to the login is arranged before Show, and the message is read only once Pump
        ' sees one given, so the assertion does not run ahead of the dialog.
        main.Show()
        Pump(Function() message() IsNot Nothing)
        Assert.Equal("Cannot connect to webservice.", message())
        ' After the failed connection, no user name is shown.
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

    ''' <summary>
    ''' The name of three spaces expects no message at all (Nothing), while the wrong password
    ''' expects the refusal text; both cases leave the shown user empty.
    ''' </summary>
    <Theory>
    <InlineData("admin", "wrong", "The user name or the password is not valid.")>
    <InlineData("   ", "admin", Nothing)>
    Public Sub LoginRefusesAWrongPasswordAndIgnoresABlankName(ByVal user As String, ByVal password As String, ByVal expected As String)
        FreshService()
        Dim main As New MainForm
        Dim message = AnswerLogin(user, password)
        main.Show()
        ' Pump waits for every LoginForm to close rather than for a message, since the blank-name
        ' case never gives one.
        Pump(Function() Not Application.OpenForms.OfType(Of LoginForm)().Any())
        Assert.Equal(expected, message())
        Assert.Equal("", UserShown(main))
        main.Close()
    End Sub

    <Fact>
    Public Sub ReLoginClosesTheWindowsAndAsksAgain()
        FreshService()
        Dim main As MainForm = LoggedInMain()
        OpenNode(main, "Accounts")
        OpenNode(main, "Users")
        ' The wrong answer is set before the menu click, so the second login fails after both open
        ' windows have been closed.
        Dim message = AnswerLogin("admin", "wrong")
        ClickMenu(main, "ReLoginToolStripMenuItem")
        Assert.Empty(main.MdiChildren)
        Assert.Equal("The user name or the password is not valid.", message())
        Assert.Equal("", UserShown(main))
        main.Close()
    End Sub

    ' The window and view menus.
    <Fact>
    Public Sub WindowAndViewMenusArrangeCloseAndHide()
        FreshService()
        Dim main As MainForm = LoggedInMain()
        Dim first As Form = OpenNode(main, "Accounts")
        Dim second As Form = OpenNode(main, "Users")
        ' Tiling vertically sets the two windows side by side, so their Left values differ;
        ' cascading then steps each window down, so their Top values differ.
        ClickMenu(main, "TileVerticalToolStripMenuItem")
        Assert.NotEqual(first.Left, second.Left)
        ClickMenu(main, "CascadeToolStripMenuItem")
        Assert.NotEqual(first.Top, second.Top)
        ClickMenu(main, "CloseAllToolStripMenuItem")
        Assert.Empty(main.MdiChildren)
        ' One click of each item is enough to leave ToolStrip and StatusStrip hidden.
        ClickMenu(main, "ToolBarToolStripMenuItem")
        ClickMenu(main, "StatusBarToolStripMenuItem")
        Assert.False(Control(main, "ToolStrip").Visible)
        Assert.False(Control(main, "StatusStrip").Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub EditMenuReachesTheSameDispatchAsTheToolbar()
        Dim service As Service = FreshService()
        Dim main As MainForm = LoggedInMain()
        Dim list As GLAccountsForm = OpenNode(main, "Accounts")
        ' The account is added through the service after the list opened, so only a refresh can
        ' show it; the Edit menu's Refresh must reach the list as the toolbar's would.
        service.NewAccount(New AccountItem With {.AccountName = "Till", .AccountType = "Bank", .AccountNumber = "1030"})
        ClickMenu(main, "RefreshToolStripMenuItem")
        Dim grid As DataGridView = Control(list, "AccountsDataGridView")
        ' Column 1 of the accounts grid holds the account name.
        Assert.Contains("Till", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
        main.Close()
    End Sub

    ' Help > About shows the config's texts; Help > Help starts the help viewer with the help file.
    <Fact>
    Public Sub HelpMenuShowsAboutAndStartsTheHelpViewer()
        FreshService()
        Dim main As MainForm = LoggedInMain()
        ClickMenu(main, "AboutToolStripMenuItem")
        Dim about As AboutForm = main.ActiveMdiChild
        Assert.Equal("Accounting Client", Control(about, "LabelProductName").Text)
        Assert.Equal("A Windows Forms client for an accounting web service.", Control(about, "TextBoxDescription").Text)
        ' Putting the test's directory first on PATH makes an hh.exe placed there the one the Help
        ' item starts.
        Environment.SetEnvironmentVariable("PATH", AppDomain.CurrentDomain.BaseDirectory & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        ClickMenu(main, "HelpToolStripMenuItem")
        ' The viewer is the process this test's program started: its parent is this process.
        Dim parent As String = "PPid:" & vbTab & Diagnostics.Process.GetCurrentProcess().Id & vbLf
        ' Pump repeats the /proc scan until such a process exists; viewer keeps its /proc
        ' directory for the checks below.
        Dim viewer As String = Nothing
        Pump(Function()
                 viewer = IO.Directory.GetDirectories("/proc").FirstOrDefault(Function(d) IO.File.Exists(d & "/status") AndAlso
                     IO.File.ReadAllText(d & "/status").Contains(parent) AndAlso IO.File.ReadAllText(d & "/cmdline").Contains("hh.exe"))
                 Return viewer IsNot Nothing
             End Function)
        ' /proc cmdline separates arguments with NUL characters, which are turned into spaces
        ' here; the help file's path joins StartupPath with a backslash.
        Assert.EndsWith("hh.exe " & Application.StartupPath & "\Melvato Accounting OnLine.chm ", IO.File.ReadAllText(viewer & "/cmdline").Replace(ChrW(0), " "))
        ' A process's directory under /proc is named by its id, so the viewer can be killed and
        ' does not outlive the test.
        Diagnostics.Process.GetProcessById(CInt(IO.Path.GetFileName(viewer))).Kill()
        main.Close()
    End Sub

End Class
