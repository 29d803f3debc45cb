' What the tests share: a fresh stand-in service on the test port that the test config names, and
' the program's own MainForm, shown and logged in as the program does it.
Imports System.Reflection

Public Module Support

    Private server As AccountingService.SoapServer

    ''' <summary>
    ''' Under the test host there is no entry assembly, and Mono's settings provider then reads
    ''' the program's settings from System.dll's config. It is pointed at this test project's
    ''' config, which names the test port, before the program reads a setting.
    ''' </summary>
    Sub New()
        Dim settings As Configuration.ApplicationSettingsBase = GetType(MainForm).Assembly.GetType("ObleVik.My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing)
        Dim provider As Object = settings.Providers("LocalFileSettingsProvider")
        Dim impl As Object = provider.GetType().GetField("impl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(provider)
        Dim user As String = IO.Path.Combine(IO.Path.GetTempPath(), "ObleVik.Tests.user.config")
        impl.GetType().GetField("exeMapCurrent", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(impl, New Configuration.ExeConfigurationFileMap With {
            .ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile,
            .LocalUserConfigFilename = user, .RoamingUserConfigFilename = user})
    End Sub

    ''' <summary>Starts a stand-in service that holds only what a new company starts with.</summary>
    Public Function FreshService() As Service
        StopService()
        server = AccountingService.Program.StartServer(New Service().Url)
        Return New Service()
    End Function

    Public Sub StopService()
        If server IsNot Nothing Then server.Stop()
        server = Nothing
    End Sub

    ''' <summary>Runs the action on the first open form that matches, once it shows.</summary>
    Public Sub WhenShown(ByVal matches As Func(Of Form, Boolean), ByVal action As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim form As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso matches(f))
                                   If form Is Nothing Then Return
                                   timer.Stop()
                                   timer.Dispose()
                                   Try
                                       action(form)
                                   Catch ex As Exception
                                       Console.WriteLine(ex)
                                       Throw
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Answers the login dialog and returns its error text, after closing it if it stayed open.</summary>
    Public Function AnswerLogin(ByVal user As String, ByVal password As String) As Func(Of String)
        Dim message As String = Nothing
        WhenShown(Function(f) TypeOf f Is LoginForm,
                  Sub(login)
                      Control(login, "UsernameTextBox").Text = user
                      Control(login, "PasswordTextBox").Text = password
                      Console.WriteLine("pressing " & Control(login, "UsernameTextBox").Text)
                      Press(Control(login, "OK"))
                      Console.WriteLine("after " & Control(login, "ErrorLabel").Text & Control(login, "ErrorLabel").Visible)
                      If Control(login, "ErrorLabel").Visible Then message = Control(login, "ErrorLabel").Text
                      login.Close()
                  End Sub)
        Return Function() message
    End Function

    ''' <summary>Runs the action, answering any message box it shows, and returns that box's text.</summary>
    Public Function MessageOf(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   message = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                   box.DialogResult = DialogResult.OK
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function

    ''' <summary>The program's main window, shown and logged in with the seeded user.</summary>
    Public Function LoggedInMain() As MainForm
        Dim main As New MainForm
        AnswerLogin("admin", "admin")
        main.Show()
        Pump(Function() Not Application.OpenForms.OfType(Of LoginForm)().Any() AndAlso UserShown(main) <> "")
        Return main
    End Function

    Public Function UserShown(ByVal main As MainForm) As String
        Return CType(Control(main, "StatusStrip"), StatusBar).Panels("sbpUser").Text
    End Function

    ''' <summary>Lets the program handle its messages until the condition holds, or five seconds pass.</summary>
    Public Sub Pump(Optional ByVal until As Func(Of Boolean) = Nothing)
        Dim ends As Date = Date.Now.AddSeconds(5)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop Until (until IsNot Nothing AndAlso until()) OrElse Date.Now > ends
    End Sub

    ''' <summary>Clicks a button as the user does.</summary>
    Public Sub Press(ByVal button As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    ''' <summary>Types into a field and leaves it, so its binding takes the value as it does for the user.</summary>
    Public Sub Enter(ByVal form As Form, ByVal name As String, ByVal text As String)
        Dim field As Control = Control(form, name)
        field.Text = text
        For Each binding As Binding In field.DataBindings
            binding.WriteValue()
        Next
    End Sub

    ''' <summary>Double-clicks a row of a grid, as the user does to open it.</summary>
    Public Sub DoubleClick(ByVal grid As DataGridView, ByVal row As Integer)
        grid.Rows(row).Selected = True
        GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Pump(Function() True)
    End Sub

    ''' <summary>The validation error a form shows beside a field.</summary>
    Public Function ErrorOf(ByVal form As Form, ByVal field As String) As String
        Dim provider As ErrorProvider = form.GetType().GetProperty("ErrorProvider", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form, Nothing)
        Return provider.GetError(Control(form, field))
    End Function

    Public Function Control(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Clicks a toolbar button of the main window, as the user does.</summary>
    Public Sub ClickTool(ByVal main As MainForm, ByVal name As String)
        CType(Control(main, "ToolStrip"), ToolStrip).Items(name).PerformClick()
        Pump(Function() True)
    End Sub

    ''' <summary>Clicks a menu item of the main window, as the user does.</summary>
    Public Sub ClickMenu(ByVal main As MainForm, ByVal name As String)
        Dim menu As MenuStrip = Control(main, "MenuStrip")
        Items(menu.Items).First(Function(i) i.Name = name).PerformClick()
        Pump(Function() True)
    End Sub

    Private Function Items(ByVal list As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return list.Cast(Of ToolStripItem)().SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripMenuItem, Items(CType(i, ToolStripMenuItem).DropDownItems), {})))
    End Function

    ''' <summary>Opens the screen of a tree node, as a click on the node does, and returns it.</summary>
    Public Function OpenNode(ByVal main As MainForm, ByVal tag As String) As Form
        Dim tree As TreeView = Control(main, "MainTreeView")
        Dim node As TreeNode = Nodes(tree.Nodes).First(Function(n) Equals(n.Tag, tag))
        GetType(MainForm).GetMethod("MainTreeView_NodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {tree, New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
        Pump(Function() True)
        Return main.ActiveMdiChild
    End Function

    ''' <summary>Opens an account's register as a click on its name in the chart of accounts does.</summary>
    Public Function OpenRegister(ByVal main As MainForm, ByVal account As String) As DataGridView
        Dim grid As DataGridView = Control(OpenNode(main, "Accounts"), "AccountsDataGridView")
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = account)
        row.Selected = True
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, row.Index)})
        Pump(Function() True)
        Return Control(main.ActiveMdiChild, "TransfersDataGridView")
    End Function

    ''' <summary>Ticks the box in a row's first column as a click does, leaving the grid in its edit.</summary>
    Public Sub Tick(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        grid.BeginEdit(False)
        CType(grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
        grid.NotifyCurrentCellDirty(True)
    End Sub

    Private Function Nodes(ByVal list As TreeNodeCollection) As IEnumerable(Of TreeNode)
        Return list.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(Nodes(n.Nodes)))
    End Function

End Module
