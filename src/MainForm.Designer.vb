Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Orders", 13, 13)
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices", 13, 13)
        Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Payments", 28, 28)
        Dim TreeNode102 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Credits", 29, 29)
        Dim TreeNode117 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pick", 30, 30)
        Dim TreeNode132 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ship", 31, 31)
        Dim TreeNode154 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bill Orders", 32, 32)
        Dim TreeNode169 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billed Not Shipped", 32, 32)
        Dim TreeNode184 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shipped Not Invoiced", 32, 32)
        Dim TreeNode190 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoice Shipped Orders", 32, 32)
        Dim TreeNode209 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Billing Report", 32, 32)
        Dim TreeNode211 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backorders", 32, 32)
        Dim TreeNode213 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Accounts Receiveble", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode58, TreeNode87, TreeNode102, TreeNode117, TreeNode132, TreeNode154, TreeNode169, TreeNode184, TreeNode190, TreeNode209, TreeNode211})
        Dim TreeNode253 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Purchases", 33, 33)
        Dim TreeNode263 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Receive Purchases", 34, 34)
        Dim TreeNode266 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vouchers", 13, 13)
        Dim TreeNode270 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Payments", 35, 35)
        Dim TreeNode272 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pay Multiple Vendors", 35, 35)
        Dim TreeNode275 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Checks", 13, 13)
        Dim TreeNode276 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Print Checks", 13, 13)
        Dim TreeNode277 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pay Employees", 35, 35)
        Dim TreeNode300 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Accounts Payable", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode253, TreeNode263, TreeNode266, TreeNode270, TreeNode272, TreeNode275, TreeNode276, TreeNode277})
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Summary", 9, 9)
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Accounts", 36, 36)
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("G/L Entries", 37, 37)
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transfer", 37, 37)
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adjustments", 13, 13)
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Checks", 13, 13)
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transfer Funds", 37, 37)
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Purchase Orders", 33, 33)
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Purchase Orders", 33, 33)
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vouchers", 13, 13)
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bill Payments", 35, 53)
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Orders", 13, 3)
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backorders", 32, 23)
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Orders Billed but not Shipped", 32, 32)
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Orders Shipped but not Invoiced", 32, 32)
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices", 13, 13)
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Credits", 29, 29)
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Payments", 35, 35)
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory Adjustments", 13, 13)
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Journal Entries", 37, 37)
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Time Tracking", 37, 37)
        Dim TreeNode72 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Find Transaction", 37, 37)
        Dim TreeNode73 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Transactions", 37, 37, New System.Windows.Forms.TreeNode() {TreeNode49, TreeNode50, TreeNode56, TreeNode57, TreeNode60, TreeNode61, TreeNode62, TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68, TreeNode69, TreeNode70, TreeNode71, TreeNode72})
        Dim TreeNode74 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reconcile Statements", 37, 37)
        Dim TreeNode75 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opening Balances", 37, 37)
        Dim TreeNode76 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Ledger", 37, 37, New System.Windows.Forms.TreeNode() {TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode73, TreeNode74, TreeNode75})
        Dim TreeNode77 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Company", 14, 14)
        Dim TreeNode78 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Accounts", 14, 14)
        Dim TreeNode79 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Users", 14, 14)
        Dim TreeNode80 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers", 14, 14)
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Type", 19, 19)
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendors", 14, 14)
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Type", 19, 19)
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Items", 19, 19)
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Non Stock", 19, 19)
        Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Service", 19, 19)
        Dim TreeNode88 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Families", 19, 19)
        Dim TreeNode89 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Categories", 19, 19)
        Dim TreeNode90 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees", 14, 14)
        Dim TreeNode91 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Taxes", 19, 19)
        Dim TreeNode92 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tax Groups", 19, 19)
        Dim TreeNode93 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Terms", 19, 19)
        Dim TreeNode94 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Projects", 19, 19)
        Dim TreeNode95 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Classes", 19, 19)
        Dim TreeNode96 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Message", 19, 19)
        Dim TreeNode97 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pay Types", 19, 19)
        Dim TreeNode98 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ship Types", 19, 19)
        Dim TreeNode99 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Memorized", 19, 19)
        Dim TreeNode100 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Time Tracking", 19, 19)
        Dim TreeNode107 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("System Setup", 19, 19, New System.Windows.Forms.TreeNode() {TreeNode77, TreeNode78, TreeNode79, TreeNode80, TreeNode81, TreeNode82, TreeNode83, TreeNode84, TreeNode85, TreeNode86, TreeNode88, TreeNode89, TreeNode90, TreeNode91, TreeNode92, TreeNode93, TreeNode94, TreeNode95, TreeNode96, TreeNode97, TreeNode98, TreeNode99, TreeNode100})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Income Statement", 7, 7)
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Chart of accounts", 7, 7)
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("G/L By Account", 7, 7)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("G/L By Date", 7, 7)
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Check Register", 7, 7)
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("A/R Aging Detail", 7, 7)
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("A/R Register", 7, 7)
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Item Sales", 7, 7)
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Item Sales Detail", 7, 7)
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Sales", 7, 7)
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Sales Detail", 7, 7)
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Profitability", 7, 7)
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Item Profitability", 7, 7)
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Invoices", 7, 7)
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer List", 7, 7)
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Project List", 7, 7)
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Item List", 7, 7)
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("A/P Aging Detail", 7, 7)
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("A/P Register", 7, 7)
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Item Purchase", 7, 7)
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Item Purchase Detail", 7, 7)
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Purchase", 7, 7)
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor Purchase Detail", 7, 7)
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Vendor List", 7, 7)
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open Purchase Orders", 7, 7)
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tax Authorities", 7, 7)
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tax Groups", 7, 7)
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sales Tax", 7, 7)
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employee List", 7, 7)
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Commission Report", 7, 7)
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Time Detail", 7, 7)
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Time Summary", 7, 7)
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reports", 7, 7, New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36})
        MenuStrip = New System.Windows.Forms.MenuStrip()
        FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        ReLoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        RemoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        ReceiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        VoidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        PostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        MemorizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        ToolStrip = New System.Windows.Forms.ToolStrip()
        NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        RefreshToolStripButton = New System.Windows.Forms.ToolStripButton()
        RemoveToolStripButton = New System.Windows.Forms.ToolStripButton()
        ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        ReceiveToolStripButton = New System.Windows.Forms.ToolStripButton()
        VoidToolStripButton = New System.Windows.Forms.ToolStripButton()
        PostToolStripButton = New System.Windows.Forms.ToolStripButton()
        MemorizeStripButton = New System.Windows.Forms.ToolStripButton()
        ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        StatusStrip = New System.Windows.Forms.StatusBar()
        sbpMain = New System.Windows.Forms.StatusBarPanel()
        sbpUser = New System.Windows.Forms.StatusBarPanel()
        MainTreeView = New System.Windows.Forms.TreeView()
        ImageList = New System.Windows.Forms.ImageList(Me.components)
        Splitter1 = New System.Windows.Forms.Splitter()
        MenuStrip.SuspendLayout()
        ToolStrip.SuspendLayout()
        CType(Me.sbpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.ViewMenu, Me.WindowsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(632, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.ToolStripSeparator5, Me.ReLoginToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(145, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(145, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(145, 6)
        '
        'ReLoginToolStripMenuItem
        '
        Me.ReLoginToolStripMenuItem.Name = "ReLoginToolStripMenuItem"
        Me.ReLoginToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ReLoginToolStripMenuItem.Text = "Re Login"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.RemoveToolStripMenuItem, Me.ToolStripSeparator6, Me.ReceiveToolStripMenuItem, Me.VoidToolStripMenuItem, Me.PostToolStripMenuItem, Me.MemorizeToolStripMenuItem})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(37, 20)
        Me.EditMenu.Text = "&Edit"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Image = CType(resources.GetObject("RefreshToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'RemoveToolStripMenuItem
        '
        Me.RemoveToolStripMenuItem.Image = CType(resources.GetObject("RemoveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.RemoveToolStripMenuItem.Text = "Remove"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(127, 6)
        '
        'ReceiveToolStripMenuItem
        '
        Me.ReceiveToolStripMenuItem.Image = CType(resources.GetObject("ReceiveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReceiveToolStripMenuItem.Name = "ReceiveToolStripMenuItem"
        Me.ReceiveToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ReceiveToolStripMenuItem.Text = "Receive"
        '
        'VoidToolStripMenuItem
        '
        Me.VoidToolStripMenuItem.Image = CType(resources.GetObject("VoidToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VoidToolStripMenuItem.Name = "VoidToolStripMenuItem"
        Me.VoidToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.VoidToolStripMenuItem.Text = "Void"
        '
        'PostToolStripMenuItem
        '
        Me.PostToolStripMenuItem.Image = CType(resources.GetObject("PostToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PostToolStripMenuItem.Name = "PostToolStripMenuItem"
        Me.PostToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.PostToolStripMenuItem.Text = "Post"
        '
        'MemorizeToolStripMenuItem
        '
        Me.MemorizeToolStripMenuItem.Image = CType(resources.GetObject("MemorizeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MemorizeToolStripMenuItem.Name = "MemorizeToolStripMenuItem"
        Me.MemorizeToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.MemorizeToolStripMenuItem.Text = "Memorize"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(41, 20)
        Me.ViewMenu.Text = "&View"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Toolbar"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Status Bar"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(62, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Tile &Vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Tile &Horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "&Arrange Icons"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(40, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.HelpToolStripMenuItem.Text = "&Melvato Accounting On-Line Help"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(254, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator2, Me.RefreshToolStripButton, Me.RemoveToolStripButton, Me.ToolStripSeparator1, Me.ReceiveToolStripButton, Me.VoidToolStripButton, Me.PostToolStripButton, Me.MemorizeStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(632, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Tag = "SetupCompany"
        Me.SaveToolStripButton.Text = "Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "Print"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreviewToolStripButton.Text = "Print Preview"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'RefreshToolStripButton
        '
        Me.RefreshToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RefreshToolStripButton.Image = CType(resources.GetObject("RefreshToolStripButton.Image"), System.Drawing.Image)
        Me.RefreshToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshToolStripButton.Name = "RefreshToolStripButton"
        Me.RefreshToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.RefreshToolStripButton.Text = "Refresh"
        '
        'RemoveToolStripButton
        '
        Me.RemoveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RemoveToolStripButton.Image = CType(resources.GetObject("RemoveToolStripButton.Image"), System.Drawing.Image)
        Me.RemoveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RemoveToolStripButton.Name = "RemoveToolStripButton"
        Me.RemoveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.RemoveToolStripButton.Text = "Remove"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ReceiveToolStripButton
        '
        Me.ReceiveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReceiveToolStripButton.Image = CType(resources.GetObject("ReceiveToolStripButton.Image"), System.Drawing.Image)
        Me.ReceiveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ReceiveToolStripButton.Name = "ReceiveToolStripButton"
        Me.ReceiveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ReceiveToolStripButton.Text = "Receive"
        '
        'VoidToolStripButton
        '
        Me.VoidToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VoidToolStripButton.Image = CType(resources.GetObject("VoidToolStripButton.Image"), System.Drawing.Image)
        Me.VoidToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VoidToolStripButton.Name = "VoidToolStripButton"
        Me.VoidToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.VoidToolStripButton.Text = "Void"
        '
        'PostToolStripButton
        '
        Me.PostToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PostToolStripButton.Image = CType(resources.GetObject("PostToolStripButton.Image"), System.Drawing.Image)
        Me.PostToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PostToolStripButton.Name = "PostToolStripButton"
        Me.PostToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PostToolStripButton.Text = "Post"
        '
        'MemorizeStripButton
        '
        Me.MemorizeStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MemorizeStripButton.Image = CType(resources.GetObject("MemorizeStripButton.Image"), System.Drawing.Image)
        Me.MemorizeStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MemorizeStripButton.Name = "MemorizeStripButton"
        Me.MemorizeStripButton.Size = New System.Drawing.Size(23, 22)
        Me.MemorizeStripButton.Text = "Memorize"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'StatusStrip
        '
        Me.StatusStrip.Location = New System.Drawing.Point(0, 435)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpMain, Me.sbpUser})
        Me.StatusStrip.ShowPanels = True
        Me.StatusStrip.Size = New System.Drawing.Size(632, 18)
        Me.StatusStrip.TabIndex = 12
        '
        'sbpMain
        '
        Me.sbpMain.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.sbpMain.Name = "sbpMain"
        Me.sbpMain.Width = 516
        '
        'sbpUser
        '
        Me.sbpUser.Name = "sbpUser"
        '
        'MainTreeView
        '
        Me.MainTreeView.Dock = System.Windows.Forms.DockStyle.Left
        Me.MainTreeView.ImageIndex = 0
        Me.MainTreeView.ImageList = Me.ImageList
        Me.MainTreeView.Location = New System.Drawing.Point(0, 49)
        Me.MainTreeView.Name = "MainTreeView"
        TreeNode1.ImageIndex = 13
        TreeNode1.Name = "Orders"
        TreeNode1.SelectedImageIndex = 13
        TreeNode1.Tag = "Orders"
        TreeNode1.Text = "Orders"
        TreeNode1.ToolTipText = "Orders"
        TreeNode58.ImageIndex = 13
        TreeNode58.Name = "Invoices"
        TreeNode58.SelectedImageIndex = 13
        TreeNode58.Tag = "Invoices"
        TreeNode58.Text = "Invoices"
        TreeNode58.ToolTipText = "Invoices"
        TreeNode87.ImageIndex = 28
        TreeNode87.Name = "Payments"
        TreeNode87.SelectedImageIndex = 28
        TreeNode87.Tag = "Payments"
        TreeNode87.Text = "Payments"
        TreeNode87.ToolTipText = "Payments"
        TreeNode102.ImageIndex = 29
        TreeNode102.Name = "Credits"
        TreeNode102.SelectedImageIndex = 29
        TreeNode102.Tag = "Credits"
        TreeNode102.Text = "Credits"
        TreeNode102.ToolTipText = "Credits"
        TreeNode117.ImageIndex = 30
        TreeNode117.Name = "Pick"
        TreeNode117.SelectedImageIndex = 30
        TreeNode117.Tag = "Pick"
        TreeNode117.Text = "Pick"
        TreeNode117.ToolTipText = "Pick"
        TreeNode132.ImageIndex = 31
        TreeNode132.Name = "Ship"
        TreeNode132.SelectedImageIndex = 31
        TreeNode132.Tag = "Ship"
        TreeNode132.Text = "Ship"
        TreeNode132.ToolTipText = "Ship"
        TreeNode154.ImageIndex = 32
        TreeNode154.Name = "Bill Orders"
        TreeNode154.SelectedImageIndex = 32
        TreeNode154.Tag = "BillOrders"
        TreeNode154.Text = "Bill Orders"
        TreeNode154.ToolTipText = "Bill Orders"
        TreeNode169.ImageIndex = 32
        TreeNode169.Name = "Billed Not Shipped"
        TreeNode169.SelectedImageIndex = 32
        TreeNode169.Tag = "BilledNotShipped"
        TreeNode169.Text = "Billed Not Shipped"
        TreeNode169.ToolTipText = "Billed Not Shipped"
        TreeNode184.ImageIndex = 32
        TreeNode184.Name = "Shipped Not Invoiced"
        TreeNode184.SelectedImageIndex = 32
        TreeNode184.Tag = "ShippedNotInvoiced"
        TreeNode184.Text = "Shipped Not Invoiced"
        TreeNode184.ToolTipText = "Shipped Not Invoiced"
        TreeNode190.ImageIndex = 32
        TreeNode190.Name = "Invoice Shipped Orders"
        TreeNode190.SelectedImageIndex = 32
        TreeNode190.Tag = "InvoiceShippedOrders"
        TreeNode190.Text = "Invoice Shipped Orders"
        TreeNode190.ToolTipText = "Invoice Shipped Orders"
        TreeNode209.ImageIndex = 32
        TreeNode209.Name = "Billing Report"
        TreeNode209.SelectedImageIndex = 32
        TreeNode209.Tag = "BillingReport"
        TreeNode209.Text = "Billing Report"
        TreeNode209.ToolTipText = "Billing Report"
        TreeNode211.ImageIndex = 32
        TreeNode211.Name = "Backorders"
        TreeNode211.SelectedImageIndex = 32
        TreeNode211.Tag = "Backorders"
        TreeNode211.Text = "Backorders"
        TreeNode211.ToolTipText = "Backorders"
        TreeNode213.ImageIndex = 1
        TreeNode213.Name = "AccountsReceiveble"
        TreeNode213.SelectedImageIndex = 1
        TreeNode213.Text = "Accounts Receiveble"
        TreeNode213.ToolTipText = "Accounts Receiveble"
        TreeNode253.ImageIndex = 33
        TreeNode253.Name = "Purchases"
        TreeNode253.SelectedImageIndex = 33
        TreeNode253.Tag = "Purchases"
        TreeNode253.Text = "Purchases"
        TreeNode253.ToolTipText = "Purchases"
        TreeNode263.ImageIndex = 34
        TreeNode263.Name = "Receive Purchases"
        TreeNode263.SelectedImageIndex = 34
        TreeNode263.Tag = "ReceivePurchases"
        TreeNode263.Text = "Receive Purchases"
        TreeNode263.ToolTipText = "Receive Purchases"
        TreeNode266.ImageIndex = 13
        TreeNode266.Name = "Vouchers"
        TreeNode266.SelectedImageIndex = 13
        TreeNode266.Tag = "Vouchers"
        TreeNode266.Text = "Vouchers"
        TreeNode266.ToolTipText = "Vouchers"
        TreeNode270.ImageIndex = 35
        TreeNode270.Name = "Payments"
        TreeNode270.SelectedImageIndex = 35
        TreeNode270.Tag = "BillPayments"
        TreeNode270.Text = "Payments"
        TreeNode270.ToolTipText = "Payments"
        TreeNode272.ImageIndex = 35
        TreeNode272.Name = "Pay Multiple Vendors"
        TreeNode272.SelectedImageIndex = 35
        TreeNode272.Tag = "PayMultipleVendors"
        TreeNode272.Text = "Pay Multiple Vendors"
        TreeNode272.ToolTipText = "Pay Multiple Vendors"
        TreeNode275.ImageIndex = 13
        TreeNode275.Name = "Checks"
        TreeNode275.SelectedImageIndex = 13
        TreeNode275.Tag = "Checks"
        TreeNode275.Text = "Checks"
        TreeNode275.ToolTipText = "Checks"
        TreeNode276.ImageIndex = 13
        TreeNode276.Name = "Print Checks"
        TreeNode276.SelectedImageIndex = 13
        TreeNode276.Tag = "PrintChecks"
        TreeNode276.Text = "Print Checks"
        TreeNode276.ToolTipText = "Print Checks"
        TreeNode277.ImageIndex = 35
        TreeNode277.Name = "Pay Employees"
        TreeNode277.SelectedImageIndex = 35
        TreeNode277.Tag = "PayEmployees"
        TreeNode277.Text = "Pay Employees"
        TreeNode277.ToolTipText = "Pay Employees"
        TreeNode300.ImageIndex = 0
        TreeNode300.Name = "AccountsPayable"
        TreeNode300.SelectedImageIndex = 0
        TreeNode300.Text = "Accounts Payable"
        TreeNode300.ToolTipText = "Accounts Payable"
        TreeNode44.ImageIndex = 9
        TreeNode44.Name = "Summary"
        TreeNode44.SelectedImageIndex = 9
        TreeNode44.Tag = "Summary"
        TreeNode44.Text = "Summary"
        TreeNode44.ToolTipText = "Summary"
        TreeNode45.ImageIndex = 36
        TreeNode45.Name = "Accounts"
        TreeNode45.SelectedImageIndex = 36
        TreeNode45.Tag = "Accounts"
        TreeNode45.Text = "Accounts"
        TreeNode45.ToolTipText = "Accounts"
        TreeNode46.ImageIndex = 37
        TreeNode46.Name = "G/L Entries"
        TreeNode46.SelectedImageIndex = 37
        TreeNode46.Tag = "GLEntries"
        TreeNode46.Text = "G/L Entries"
        TreeNode46.ToolTipText = "G/L Entries"
        TreeNode47.ImageIndex = 37
        TreeNode47.Name = "Transfer"
        TreeNode47.SelectedImageIndex = 37
        TreeNode47.Tag = "Transfer"
        TreeNode47.Text = "Transfer"
        TreeNode47.ToolTipText = "Transfer"
        TreeNode48.ImageIndex = 13
        TreeNode48.Name = "Adjustments"
        TreeNode48.SelectedImageIndex = 13
        TreeNode48.Tag = "Adjustments"
        TreeNode48.Text = "Adjustments"
        TreeNode48.ToolTipText = "Adjustments"
        TreeNode49.ImageIndex = 13
        TreeNode49.Name = "Checks"
        TreeNode49.SelectedImageIndex = 13
        TreeNode49.Tag = "Checks"
        TreeNode49.Text = "Checks"
        TreeNode49.ToolTipText = "Checks"
        TreeNode50.ImageIndex = 37
        TreeNode50.Name = "Transfer Funds"
        TreeNode50.SelectedImageIndex = 37
        TreeNode50.Tag = "Transfer"
        TreeNode50.Text = "Transfer Funds"
        TreeNode50.ToolTipText = "Transfer Funds"
        TreeNode56.ImageIndex = 33
        TreeNode56.Name = "Purchase Orders"
        TreeNode56.SelectedImageIndex = 33
        TreeNode56.Tag = "ReceivePurchases"
        TreeNode56.Text = "Purchase Orders"
        TreeNode56.ToolTipText = "Purchase Orders"
        TreeNode57.ImageIndex = 33
        TreeNode57.Name = "Open Purchase Orders"
        TreeNode57.SelectedImageIndex = 33
        TreeNode57.Tag = "Purchases"
        TreeNode57.Text = "Open Purchase Orders"
        TreeNode57.ToolTipText = "Open Purchase Orders"
        TreeNode60.ImageIndex = 13
        TreeNode60.Name = "Vouchers"
        TreeNode60.SelectedImageIndex = 13
        TreeNode60.Tag = "Vouchers"
        TreeNode60.Text = "Vouchers"
        TreeNode60.ToolTipText = "Vouchers"
        TreeNode61.ImageIndex = 35
        TreeNode61.Name = "Bill Payments"
        TreeNode61.SelectedImageIndex = 53
        TreeNode61.Tag = "BillPayments"
        TreeNode61.Text = "Bill Payments"
        TreeNode61.ToolTipText = "Bill Payments"
        TreeNode62.ImageIndex = 13
        TreeNode62.Name = "Open Orders"
        TreeNode62.SelectedImageIndex = 3
        TreeNode62.Tag = "Orders"
        TreeNode62.Text = "Open Orders"
        TreeNode62.ToolTipText = "Open Orders"
        TreeNode63.ImageIndex = 32
        TreeNode63.Name = "Backorders"
        TreeNode63.SelectedImageIndex = 23
        TreeNode63.Tag = "Backorders"
        TreeNode63.Text = "Backorders"
        TreeNode63.ToolTipText = "Backorders"
        TreeNode64.ImageIndex = 32
        TreeNode64.Name = "Orders Billed but not Shipped"
        TreeNode64.SelectedImageIndex = 32
        TreeNode64.Tag = "BilledNotShipped"
        TreeNode64.Text = "Orders Billed but not Shipped"
        TreeNode64.ToolTipText = "Orders Billed but not Shipped"
        TreeNode65.ImageIndex = 32
        TreeNode65.Name = "Orders Shipped but not Invoiced"
        TreeNode65.SelectedImageIndex = 32
        TreeNode65.Tag = "ShippedNotInvoiced"
        TreeNode65.Text = "Orders Shipped but not Invoiced"
        TreeNode65.ToolTipText = "Orders Shipped but not Invoiced"
        TreeNode66.ImageIndex = 13
        TreeNode66.Name = "Invoices"
        TreeNode66.SelectedImageIndex = 13
        TreeNode66.Tag = "Invoices"
        TreeNode66.Text = "Invoices"
        TreeNode66.ToolTipText = "Invoices"
        TreeNode67.ImageIndex = 29
        TreeNode67.Name = "Customer Credits"
        TreeNode67.SelectedImageIndex = 29
        TreeNode67.Tag = "Credits"
        TreeNode67.Text = "Customer Credits"
        TreeNode67.ToolTipText = "Customer Credits"
        TreeNode68.ImageIndex = 35
        TreeNode68.Name = "Customer Payments"
        TreeNode68.SelectedImageIndex = 35
        TreeNode68.Tag = "Payments"
        TreeNode68.Text = "Customer Payments"
        TreeNode68.ToolTipText = "Customer Payments"
        TreeNode69.ImageIndex = 13
        TreeNode69.Name = "Inventory Adjustments"
        TreeNode69.SelectedImageIndex = 13
        TreeNode69.Tag = "Adjustments"
        TreeNode69.Text = "Inventory Adjustments"
        TreeNode69.ToolTipText = "Inventory Adjustments"
        TreeNode70.ImageIndex = 37
        TreeNode70.Name = "Journal Entries"
        TreeNode70.SelectedImageIndex = 37
        TreeNode70.Tag = "GLEntries"
        TreeNode70.Text = "Journal Entries"
        TreeNode70.ToolTipText = "Journal Entries"
        TreeNode71.ImageIndex = 37
        TreeNode71.Name = "Time Tracking"
        TreeNode71.SelectedImageIndex = 37
        TreeNode71.Tag = "TimeTracking"
        TreeNode71.Text = "Time Tracking"
        TreeNode71.ToolTipText = "Time Tracking"
        TreeNode72.ImageIndex = 37
        TreeNode72.Name = "Find Transaction"
        TreeNode72.SelectedImageIndex = 37
        TreeNode72.Tag = "FindTransaction"
        TreeNode72.Text = "Find Transaction"
        TreeNode72.ToolTipText = "Find Transaction"
        TreeNode73.ImageIndex = 37
        TreeNode73.Name = "Transactions"
        TreeNode73.SelectedImageIndex = 37
        TreeNode73.Text = "Transactions"
        TreeNode73.ToolTipText = "Transactions"
        TreeNode74.ImageIndex = 37
        TreeNode74.Name = "Reconcile Statements"
        TreeNode74.SelectedImageIndex = 37
        TreeNode74.Tag = "ReconcileStatements"
        TreeNode74.Text = "Reconcile Statements"
        TreeNode74.ToolTipText = "Reconcile Statements"
        TreeNode75.ImageIndex = 37
        TreeNode75.Name = "Opening Balances"
        TreeNode75.SelectedImageIndex = 37
        TreeNode75.Tag = "OpeningBalances"
        TreeNode75.Text = "Opening Balances"
        TreeNode75.ToolTipText = "Opening Balances"
        TreeNode76.ImageIndex = 37
        TreeNode76.Name = "GeneralLedger"
        TreeNode76.SelectedImageIndex = 37
        TreeNode76.Text = "General Ledger"
        TreeNode76.ToolTipText = "General Ledger"
        TreeNode77.ImageIndex = 14
        TreeNode77.Name = "Company"
        TreeNode77.SelectedImageIndex = 14
        TreeNode77.Tag = "SetupCompany"
        TreeNode77.Text = "Company"
        TreeNode77.ToolTipText = "Company"
        TreeNode78.ImageIndex = 14
        TreeNode78.Name = "Accounts"
        TreeNode78.SelectedImageIndex = 14
        TreeNode78.Tag = "Accounts"
        TreeNode78.Text = "Accounts"
        TreeNode78.ToolTipText = "Accounts"
        TreeNode79.ImageIndex = 14
        TreeNode79.Name = "Users"
        TreeNode79.SelectedImageIndex = 14
        TreeNode79.Tag = "Users"
        TreeNode79.Text = "Users"
        TreeNode79.ToolTipText = "Users"
        TreeNode80.ImageIndex = 14
        TreeNode80.Name = "Customers"
        TreeNode80.SelectedImageIndex = 14
        TreeNode80.Tag = "Customers"
        TreeNode80.Text = "Customers"
        TreeNode80.ToolTipText = "Customers"
        TreeNode81.ImageIndex = 19
        TreeNode81.Name = "Customer Type"
        TreeNode81.SelectedImageIndex = 19
        TreeNode81.Tag = "CustomerType"
        TreeNode81.Text = "Customer Type"
        TreeNode81.ToolTipText = "Customer Type"
        TreeNode82.ImageIndex = 14
        TreeNode82.Name = "Vendors"
        TreeNode82.SelectedImageIndex = 14
        TreeNode82.Tag = "Vendors"
        TreeNode82.Text = "Vendors"
        TreeNode82.ToolTipText = "Vendors"
        TreeNode83.ImageIndex = 19
        TreeNode83.Name = "Vendor Type"
        TreeNode83.SelectedImageIndex = 19
        TreeNode83.Tag = "VendorType"
        TreeNode83.Text = "Vendor Type"
        TreeNode83.ToolTipText = "Vendor Type"
        TreeNode84.ImageIndex = 19
        TreeNode84.Name = "Items"
        TreeNode84.SelectedImageIndex = 19
        TreeNode84.Tag = "Items"
        TreeNode84.Text = "Items"
        TreeNode84.ToolTipText = "Items"
        TreeNode85.ImageIndex = 19
        TreeNode85.Name = "Non Stock"
        TreeNode85.SelectedImageIndex = 19
        TreeNode85.Tag = "NonStock"
        TreeNode85.Text = "Non Stock"
        TreeNode85.ToolTipText = "Non Stock"
        TreeNode86.ImageIndex = 19
        TreeNode86.Name = "Service"
        TreeNode86.SelectedImageIndex = 19
        TreeNode86.Tag = "Service"
        TreeNode86.Text = "Service"
        TreeNode86.ToolTipText = "Service"
        TreeNode88.ImageIndex = 19
        TreeNode88.Name = "Families"
        TreeNode88.SelectedImageIndex = 19
        TreeNode88.Tag = "Families"
        TreeNode88.Text = "Families"
        TreeNode88.ToolTipText = "Families"
        TreeNode89.ImageIndex = 19
        TreeNode89.Name = "Categories"
        TreeNode89.SelectedImageIndex = 19
        TreeNode89.Tag = "Categories"
        TreeNode89.Text = "Categories"
        TreeNode89.ToolTipText = "Categories"
        TreeNode90.ImageIndex = 14
        TreeNode90.Name = "Employees"
        TreeNode90.SelectedImageIndex = 14
        TreeNode90.Tag = "Employees"
        TreeNode90.Text = "Employees"
        TreeNode90.ToolTipText = "Employees"
        TreeNode91.ImageIndex = 19
        TreeNode91.Name = "Taxes"
        TreeNode91.SelectedImageIndex = 19
        TreeNode91.Tag = "Taxes"
        TreeNode91.Text = "Taxes"
        TreeNode91.ToolTipText = "Taxes"
        TreeNode92.ImageIndex = 19
        TreeNode92.Name = "Tax Groups"
        TreeNode92.SelectedImageIndex = 19
        TreeNode92.Tag = "TaxGroups"
        TreeNode92.Text = "Tax Groups"
        TreeNode92.ToolTipText = "Tax Groups"
        TreeNode93.ImageIndex = 19
        TreeNode93.Name = "Terms"
        TreeNode93.SelectedImageIndex = 19
        TreeNode93.Tag = "Terms"
        TreeNode93.Text = "Terms"
        TreeNode93.ToolTipText = "Terms"
        TreeNode94.ImageIndex = 19
        TreeNode94.Name = "Projects"
        TreeNode94.SelectedImageIndex = 19
        TreeNode94.Tag = "Projects"
        TreeNode94.Text = "Projects"
        TreeNode94.ToolTipText = "Projects"
        TreeNode95.ImageIndex = 19
        TreeNode95.Name = "Classes"
        TreeNode95.SelectedImageIndex = 19
        TreeNode95.Tag = "Classes"
        TreeNode95.Text = "Classes"
        TreeNode95.ToolTipText = "Classes"
        TreeNode96.ImageIndex = 19
        TreeNode96.Name = "Message"
        TreeNode96.SelectedImageIndex = 19
        TreeNode96.Tag = "Message"
        TreeNode96.Text = "Message"
        TreeNode96.ToolTipText = "Message"
        TreeNode97.ImageIndex = 19
        TreeNode97.Name = "Pay Types"
        TreeNode97.SelectedImageIndex = 19
        TreeNode97.Tag = "PayTypes"
        TreeNode97.Text = "Pay Types"
        TreeNode97.ToolTipText = "Pay Types"
        TreeNode98.ImageIndex = 19
        TreeNode98.Name = "Ship Types"
        TreeNode98.SelectedImageIndex = 19
        TreeNode98.Tag = "ShipTypes"
        TreeNode98.Text = "Ship Types"
        TreeNode98.ToolTipText = "Ship Types"
        TreeNode99.ImageIndex = 19
        TreeNode99.Name = "Memorized"
        TreeNode99.SelectedImageIndex = 19
        TreeNode99.Tag = "Memorized"
        TreeNode99.Text = "Memorized"
        TreeNode99.ToolTipText = "Memorized"
        TreeNode100.ImageIndex = 19
        TreeNode100.Name = "Time Tracking"
        TreeNode100.SelectedImageIndex = 19
        TreeNode100.Tag = "TimeTracking"
        TreeNode100.Text = "Time Tracking"
        TreeNode100.ToolTipText = "Time Tracking"
        TreeNode107.ImageIndex = 19
        TreeNode107.Name = "SystemSetup"
        TreeNode107.SelectedImageIndex = 19
        TreeNode107.Text = "System Setup"
        TreeNode107.ToolTipText = "System Setup"
        TreeNode5.ImageIndex = 7
        TreeNode5.Name = "Income Statement"
        TreeNode5.SelectedImageIndex = 7
        TreeNode5.Tag = "IncomeStatement"
        TreeNode5.Text = "Income Statement"
        TreeNode5.ToolTipText = "Income Statement"
        TreeNode6.ImageIndex = 7
        TreeNode6.Name = "Chart of accounts"
        TreeNode6.SelectedImageIndex = 7
        TreeNode6.Tag = "ChartOfAccounts"
        TreeNode6.Text = "Chart of accounts"
        TreeNode6.ToolTipText = "Chart of accounts"
        TreeNode7.ImageIndex = 7
        TreeNode7.Name = "G/L By Account"
        TreeNode7.SelectedImageIndex = 7
        TreeNode7.Tag = "GLByAccount"
        TreeNode7.Text = "G/L By Account"
        TreeNode7.ToolTipText = "G/L By Account"
        TreeNode8.ImageIndex = 7
        TreeNode8.Name = "G/L By Date"
        TreeNode8.SelectedImageIndex = 7
        TreeNode8.Tag = "GLByDate"
        TreeNode8.Text = "G/L By Date"
        TreeNode8.ToolTipText = "G/L By Date"
        TreeNode9.ImageIndex = 7
        TreeNode9.Name = "Check Register"
        TreeNode9.SelectedImageIndex = 7
        TreeNode9.Tag = "CheckRegister"
        TreeNode9.Text = "Check Register"
        TreeNode9.ToolTipText = "Check Register"
        TreeNode10.ImageIndex = 7
        TreeNode10.Name = "A/R Aging Detail"
        TreeNode10.SelectedImageIndex = 7
        TreeNode10.Tag = "ARAgingDetail"
        TreeNode10.Text = "A/R Aging Detail"
        TreeNode10.ToolTipText = "A/R Aging Detail"
        TreeNode11.ImageIndex = 7
        TreeNode11.Name = "A/R Register"
        TreeNode11.SelectedImageIndex = 7
        TreeNode11.Tag = "ARRegister"
        TreeNode11.Text = "A/R Register"
        TreeNode11.ToolTipText = "A/R Register"
        TreeNode12.ImageIndex = 7
        TreeNode12.Name = "Item Sales"
        TreeNode12.SelectedImageIndex = 7
        TreeNode12.Tag = "ItemSales"
        TreeNode12.Text = "Item Sales"
        TreeNode12.ToolTipText = "Item Sales"
        TreeNode13.ImageIndex = 7
        TreeNode13.Name = "Item Sales Detail"
        TreeNode13.SelectedImageIndex = 7
        TreeNode13.Tag = "ItemSalesDetail"
        TreeNode13.Text = "Item Sales Detail"
        TreeNode13.ToolTipText = "Item Sales Detail"
        TreeNode14.ImageIndex = 7
        TreeNode14.Name = "Customer Sales"
        TreeNode14.SelectedImageIndex = 7
        TreeNode14.Tag = "CustomerSales"
        TreeNode14.Text = "Customer Sales"
        TreeNode14.ToolTipText = "Customer Sales"
        TreeNode15.ImageIndex = 7
        TreeNode15.Name = "Customer Sales Detail"
        TreeNode15.SelectedImageIndex = 7
        TreeNode15.Tag = "CustomerSalesDetail"
        TreeNode15.Text = "Customer Sales Detail"
        TreeNode15.ToolTipText = "Customer Sales Detail"
        TreeNode16.ImageIndex = 7
        TreeNode16.Name = "Customer Profitability"
        TreeNode16.SelectedImageIndex = 7
        TreeNode16.Tag = "CustomerProfitability"
        TreeNode16.Text = "Customer Profitability"
        TreeNode16.ToolTipText = "Customer Profitability"
        TreeNode17.ImageIndex = 7
        TreeNode17.Name = "Item Profitability"
        TreeNode17.SelectedImageIndex = 7
        TreeNode17.Tag = "ItemProfitability"
        TreeNode17.Text = "Item Profitability"
        TreeNode17.ToolTipText = "Item Profitability"
        TreeNode18.ImageIndex = 7
        TreeNode18.Name = "Open Invoices"
        TreeNode18.SelectedImageIndex = 7
        TreeNode18.Tag = "OpenInvoices"
        TreeNode18.Text = "Open Invoices"
        TreeNode18.ToolTipText = "Open Invoices"
        TreeNode19.ImageIndex = 7
        TreeNode19.Name = "Customer List"
        TreeNode19.SelectedImageIndex = 7
        TreeNode19.Tag = "CustomerList"
        TreeNode19.Text = "Customer List"
        TreeNode19.ToolTipText = "Customer List"
        TreeNode20.ImageIndex = 7
        TreeNode20.Name = "Project List"
        TreeNode20.SelectedImageIndex = 7
        TreeNode20.Tag = "ProjectList"
        TreeNode20.Text = "Project List"
        TreeNode20.ToolTipText = "Project List"
        TreeNode21.ImageIndex = 7
        TreeNode21.Name = "Item List"
        TreeNode21.SelectedImageIndex = 7
        TreeNode21.Tag = "ItemList"
        TreeNode21.Text = "Item List"
        TreeNode21.ToolTipText = "Item List"
        TreeNode22.ImageIndex = 7
        TreeNode22.Name = "A/P Aging Detail"
        TreeNode22.SelectedImageIndex = 7
        TreeNode22.Tag = "APAgingDetail"
        TreeNode22.Text = "A/P Aging Detail"
        TreeNode22.ToolTipText = "A/P Aging Detail"
        TreeNode23.ImageIndex = 7
        TreeNode23.Name = "A/P Register"
        TreeNode23.SelectedImageIndex = 7
        TreeNode23.Tag = "APRegister"
        TreeNode23.Text = "A/P Register"
        TreeNode23.ToolTipText = "A/P Register"
        TreeNode24.ImageIndex = 7
        TreeNode24.Name = "Item Purchase"
        TreeNode24.SelectedImageIndex = 7
        TreeNode24.Tag = "ItemPurchase"
        TreeNode24.Text = "Item Purchase"
        TreeNode24.ToolTipText = "Item Purchase"
        TreeNode25.ImageIndex = 7
        TreeNode25.Name = "Item Purchase Detail"
        TreeNode25.SelectedImageIndex = 7
        TreeNode25.Tag = "ItemPurchaseDetail"
        TreeNode25.Text = "Item Purchase Detail"
        TreeNode25.ToolTipText = "Item Purchase Detail"
        TreeNode26.ImageIndex = 7
        TreeNode26.Name = "Vendor Purchase"
        TreeNode26.SelectedImageIndex = 7
        TreeNode26.Tag = "VendorPurchase"
        TreeNode26.Text = "Vendor Purchase"
        TreeNode26.ToolTipText = "Vendor Purchase"
        TreeNode27.ImageIndex = 7
        TreeNode27.Name = "Vendor Purchase Detail"
        TreeNode27.SelectedImageIndex = 7
        TreeNode27.Tag = "VendorPurchaseDetail"
        TreeNode27.Text = "Vendor Purchase Detail"
        TreeNode27.ToolTipText = "Vendor Purchase Detail"
        TreeNode28.ImageIndex = 7
        TreeNode28.Name = "Vendor List"
        TreeNode28.SelectedImageIndex = 7
        TreeNode28.Tag = "VendorList"
        TreeNode28.Text = "Vendor List"
        TreeNode28.ToolTipText = "Vendor List"
        TreeNode29.ImageIndex = 7
        TreeNode29.Name = "Open Purchase Orders"
        TreeNode29.SelectedImageIndex = 7
        TreeNode29.Tag = "OpenPurchaseOrders"
        TreeNode29.Text = "Open Purchase Orders"
        TreeNode29.ToolTipText = "Open Purchase Orders"
        TreeNode30.ImageIndex = 7
        TreeNode30.Name = "Tax Authorities"
        TreeNode30.SelectedImageIndex = 7
        TreeNode30.Tag = "TaxAuthorities"
        TreeNode30.Text = "Tax Authorities"
        TreeNode30.ToolTipText = "Tax Authorities"
        TreeNode31.ImageIndex = 7
        TreeNode31.Name = "Tax Groups"
        TreeNode31.SelectedImageIndex = 7
        TreeNode31.Tag = "TaxGroupsRep"
        TreeNode31.Text = "Tax Groups"
        TreeNode31.ToolTipText = "Tax Groups"
        TreeNode32.ImageIndex = 7
        TreeNode32.Name = "Sales Tax"
        TreeNode32.SelectedImageIndex = 7
        TreeNode32.Tag = "SalesTax"
        TreeNode32.Text = "Sales Tax"
        TreeNode32.ToolTipText = "Sales Tax"
        TreeNode33.ImageIndex = 7
        TreeNode33.Name = "Employee List"
        TreeNode33.SelectedImageIndex = 7
        TreeNode33.Tag = "EmployeeList"
        TreeNode33.Text = "Employee List"
        TreeNode33.ToolTipText = "Employee List"
        TreeNode34.ImageIndex = 7
        TreeNode34.Name = "Commission Report"
        TreeNode34.SelectedImageIndex = 7
        TreeNode34.Tag = "CommissionReport"
        TreeNode34.Text = "Commission Report"
        TreeNode34.ToolTipText = "Commission Report"
        TreeNode35.ImageIndex = 7
        TreeNode35.Name = "Time Detail"
        TreeNode35.SelectedImageIndex = 7
        TreeNode35.Tag = "TimeDetail"
        TreeNode35.Text = "Time Detail"
        TreeNode35.ToolTipText = "Time Detail"
        TreeNode36.ImageIndex = 7
        TreeNode36.Name = "Time Summary"
        TreeNode36.SelectedImageIndex = 7
        TreeNode36.Tag = "TimeSummary"
        TreeNode36.Text = "Time Summary"
        TreeNode36.ToolTipText = "Time Summary"
        TreeNode37.ImageIndex = 7
        TreeNode37.Name = "Reports"
        TreeNode37.SelectedImageIndex = 7
        TreeNode37.Text = "Reports"
        TreeNode37.ToolTipText = "Reports"
        Me.MainTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode213, TreeNode300, TreeNode76, TreeNode107, TreeNode37})
        Me.MainTreeView.SelectedImageIndex = 0
        Me.MainTreeView.Size = New System.Drawing.Size(201, 386)
        Me.MainTreeView.TabIndex = 21
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "accounts_payable.gif")
        Me.ImageList.Images.SetKeyName(1, "accounts_receivable.gif")
        Me.ImageList.Images.SetKeyName(2, "asplogo.gif")
        Me.ImageList.Images.SetKeyName(3, "book.gif")
        Me.ImageList.Images.SetKeyName(4, "customers.gif")
        Me.ImageList.Images.SetKeyName(5, "delete.gif")
        Me.ImageList.Images.SetKeyName(6, "edit.gif")
        Me.ImageList.Images.SetKeyName(7, "financial_reports.gif")
        Me.ImageList.Images.SetKeyName(8, "flags.jpg")
        Me.ImageList.Images.SetKeyName(9, "general_ledger.gif")
        Me.ImageList.Images.SetKeyName(10, "grid-header.gif")
        Me.ImageList.Images.SetKeyName(11, "leads.gif")
        Me.ImageList.Images.SetKeyName(12, "nebulalogoemail.gif")
        Me.ImageList.Images.SetKeyName(13, "order.gif")
        Me.ImageList.Images.SetKeyName(14, "people.gif")
        Me.ImageList.Images.SetKeyName(15, "posted.jpg")
        Me.ImageList.Images.SetKeyName(16, "receive.gif")
        Me.ImageList.Images.SetKeyName(17, "received.jpg")
        Me.ImageList.Images.SetKeyName(18, "schedules.gif")
        Me.ImageList.Images.SetKeyName(19, "setup.gif")
        Me.ImageList.Images.SetKeyName(20, "shipping.gif")
        Me.ImageList.Images.SetKeyName(21, "sqlserverlogo.gif")
        Me.ImageList.Images.SetKeyName(22, "stfbballright.jpg")
        Me.ImageList.Images.SetKeyName(23, "support.gif")
        Me.ImageList.Images.SetKeyName(24, "topics.gif")
        Me.ImageList.Images.SetKeyName(25, "vendors.gif")
        Me.ImageList.Images.SetKeyName(26, "view.gif")
        Me.ImageList.Images.SetKeyName(27, "voided.jpg")
        Me.ImageList.Images.SetKeyName(28, "payment.gif")
        Me.ImageList.Images.SetKeyName(29, "payroll.gif")
        Me.ImageList.Images.SetKeyName(30, "tax_tables.gif")
        Me.ImageList.Images.SetKeyName(31, "packing_slip.gif")
        Me.ImageList.Images.SetKeyName(32, "cash_receipt.gif")
        Me.ImageList.Images.SetKeyName(33, "purchase_order.gif")
        Me.ImageList.Images.SetKeyName(34, "receiving.gif")
        Me.ImageList.Images.SetKeyName(35, "payment.gif")
        Me.ImageList.Images.SetKeyName(36, "chart_of_accounts.gif")
        Me.ImageList.Images.SetKeyName(37, "ledger_transactions.gif")
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(201, 49)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(10, 386)
        Me.Splitter1.TabIndex = 23
        Me.Splitter1.TabStop = False
        '
        'MainForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.MainTreeView)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Melvato Accounting"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.sbpMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
