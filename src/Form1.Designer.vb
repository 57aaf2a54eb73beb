Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents NaviBand27 As Guifreaks.NavigationBar.NaviBand
    Private WithEvents NaviBand28 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Private WithEvents Label38 As System.Windows.Forms.Label
    Private WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Private WithEvents NaviBar8 As Guifreaks.NavigationBar.NaviBar
    Private WithEvents NaviBand29 As Guifreaks.NavigationBar.NaviBand
    Private WithEvents NaviGroup19 As Guifreaks.NavigationBar.NaviGroup
    Private WithEvents NaviGroup20 As Guifreaks.NavigationBar.NaviGroup
    Private WithEvents CheckedListBox8 As System.Windows.Forms.CheckedListBox
    Private WithEvents NaviBand30 As Guifreaks.NavigationBar.NaviBand
    Private WithEvents NaviBand31 As Guifreaks.NavigationBar.NaviBand
    Private WithEvents NaviBand32 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TreeView6 As System.Windows.Forms.TreeView
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker9 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customers")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Invoices")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inventory")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Graphs")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Employees")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Expenses")
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministratívnaZónaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoznamUžívateľovToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgrameToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ribbon1 = New System.Windows.Forms.Ribbon()
        Me.RibbonOrbMenuItem1 = New System.Windows.Forms.RibbonOrbMenuItem()
        Me.RibbonTab8 = New System.Windows.Forms.RibbonTab()
        Me.RibbonTab1 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel1 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton2 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton5 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab2 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel3 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton10 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton13 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab3 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel5 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton14 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton17 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab9 = New System.Windows.Forms.RibbonTab()
        Me.RibbonTab4 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel6 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton18 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton21 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab10 = New System.Windows.Forms.RibbonTab()
        Me.RibbonTab6 = New System.Windows.Forms.RibbonTab()
        Me.RibbonTab5 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel7 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton22 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton25 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab11 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel2 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton26 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton27 = New System.Windows.Forms.RibbonButton()
        Me.RibbonTab7 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel9 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton39 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton40 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton41 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton42 = New System.Windows.Forms.RibbonButton()
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.NaviBar9 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand33 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup3 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView9 = New System.Windows.Forms.TreeView()
        Me.NaviGroup4 = New Guifreaks.NavigationBar.NaviGroup()
        Me.CheckedListBox9 = New System.Windows.Forms.CheckedListBox()
        Me.NaviBand34 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviBand35 = New Guifreaks.NavigationBar.NaviBand()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.NaviBar2 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand5 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup5 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.NaviBar3 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand9 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup9 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.NaviBar4 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand13 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup11 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView3 = New System.Windows.Forms.TreeView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.NaviBar5 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand17 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup13 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView4 = New System.Windows.Forms.TreeView()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Chart11 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.NaviBar6 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand21 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup15 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView5 = New System.Windows.Forms.TreeView()
        Me.NaviGroup16 = New Guifreaks.NavigationBar.NaviGroup()
        Me.CheckedListBox6 = New System.Windows.Forms.CheckedListBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.NaviBar7 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand25 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup17 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView6 = New System.Windows.Forms.TreeView()
        Me.BindingNavigator6 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton67 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton68 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton69 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton70 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton57 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton58 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton59 = New System.Windows.Forms.ToolStripButton()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.NaviBar1 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand1 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup1 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView8 = New System.Windows.Forms.TreeView()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.NaviBar8 = New Guifreaks.NavigationBar.NaviBar()
        Me.NaviBand29 = New Guifreaks.NavigationBar.NaviBand()
        Me.NaviGroup19 = New Guifreaks.NavigationBar.NaviGroup()
        Me.TreeView7 = New System.Windows.Forms.TreeView()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.DatabaseDataSet1 = New WindowsApplication5.DatabaseDataSet1()
        Me.InvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoicesTableAdapter = New WindowsApplication5.DatabaseDataSet1TableAdapters.InvoicesTableAdapter()
        Me.DatabaseDataSet2 = New WindowsApplication5.DatabaseDataSet2()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersTableAdapter = New WindowsApplication5.DatabaseDataSet2TableAdapters.CustomersTableAdapter()
        Me.DatabaseDataSet5 = New WindowsApplication5.DatabaseDataSet5()
        Me.EmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmployeesTableAdapter = New WindowsApplication5.DatabaseDataSet5TableAdapters.EmployeesTableAdapter()
        Me.DatabaseDataSet6 = New WindowsApplication5.DatabaseDataSet6()
        Me.ExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpensesTableAdapter = New WindowsApplication5.DatabaseDataSet6TableAdapters.ExpensesTableAdapter()
        Me.DatabaseDataSet7 = New WindowsApplication5.DatabaseDataSet7()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryTableAdapter = New WindowsApplication5.DatabaseDataSet7TableAdapters.InventoryTableAdapter()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DateTimePicker9 = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.ItemidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameinventoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InternaldescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManufacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseunitpriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarginDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SellingpriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfitmarginDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatemodifiedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SellingPriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SearchtheinventoryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndofwarrantyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryoforiginDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WarehouseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubmitedbyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker12 = New System.Windows.Forms.DateTimePicker()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.DateTimePicker11 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.BindingNavigator5 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton43 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton44 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton45 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton53 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton54 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton55 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton56 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.BindingNavigator4 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton39 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton40 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton41 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton42 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.NaviBar9.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.NaviBar2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.NaviBar3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.NaviBar4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.NaviBar5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.NaviBar6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.NaviBar7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.NaviBar1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.NaviBar8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator6.SuspendLayout()
        CType(Me.DatabaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator5.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator4.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AdministratívnaZónaToolStripMenuItem, Me.OProgrameToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1280, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowSettingsToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ShowSettingsToolStripMenuItem
        '
        Me.ShowSettingsToolStripMenuItem.Name = "ShowSettingsToolStripMenuItem"
        Me.ShowSettingsToolStripMenuItem.Text = "Show settings"
        '
        'AdministratívnaZónaToolStripMenuItem
        '
        Me.AdministratívnaZónaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoznamUžívateľovToolStripMenuItem})
        Me.AdministratívnaZónaToolStripMenuItem.Name = "AdministratívnaZónaToolStripMenuItem"
        Me.AdministratívnaZónaToolStripMenuItem.Text = "Administratívna zóna"
        '
        'ZoznamUžívateľovToolStripMenuItem
        '
        Me.ZoznamUžívateľovToolStripMenuItem.Name = "ZoznamUžívateľovToolStripMenuItem"
        Me.ZoznamUžívateľovToolStripMenuItem.Text = "Zoznam užívateľov"
        '
        'OProgrameToolStripMenuItem
        '
        Me.OProgrameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OProgrameToolStripMenuItem1})
        Me.OProgrameToolStripMenuItem.Name = "OProgrameToolStripMenuItem"
        Me.OProgrameToolStripMenuItem.Text = "Nápoveda"
        '
        'OProgrameToolStripMenuItem1
        '
        Me.OProgrameToolStripMenuItem1.Name = "OProgrameToolStripMenuItem1"
        Me.OProgrameToolStripMenuItem1.Text = "O programe"
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.tabControl1.Controls.Add(Me.TabPage2)
        Me.tabControl1.Controls.Add(Me.TabPage3)
        Me.tabControl1.Controls.Add(Me.TabPage4)
        Me.tabControl1.Controls.Add(Me.TabPage5)
        Me.tabControl1.Controls.Add(Me.TabPage6)
        Me.tabControl1.Controls.Add(Me.TabPage7)
        Me.tabControl1.Controls.Add(Me.TabPage8)
        Me.tabControl1.Controls.Add(Me.TabPage9)
        Me.tabControl1.Controls.Add(Me.TabPage10)
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl1.Location = New System.Drawing.Point(0, 174)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(1280, 726)
        Me.tabControl1.TabIndex = 2
        '
        'tabPage1
        '
        Me.tabPage1.AutoScroll = True
        Me.tabPage1.Controls.Add(Me.Label147)
        Me.tabPage1.Controls.Add(Me.TextBox79)
        Me.tabPage1.Controls.Add(Me.Button2)
        Me.tabPage1.Controls.Add(Me.Button29)
        Me.tabPage1.Controls.Add(Me.Button1)
        Me.tabPage1.Controls.Add(Me.PictureBox1)
        Me.tabPage1.Controls.Add(Me.TextBox57)
        Me.tabPage1.Controls.Add(Me.Button11)
        Me.tabPage1.Controls.Add(Me.PictureBox2)
        Me.tabPage1.Controls.Add(Me.Button47)
        Me.tabPage1.Controls.Add(Me.NaviBar9)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(1272, 700)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "Main"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'NaviBar9
        '
        Me.NaviBar9.ActiveBand = Me.NaviBand33
        Me.NaviBar9.Controls.Add(Me.NaviBand33)
        Me.NaviBar9.Controls.Add(Me.NaviBand34)
        Me.NaviBar9.Controls.Add(Me.NaviBand35)
        Me.NaviBar9.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar9.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar9.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar9.Name = "NaviBar9"
        Me.NaviBar9.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar9.TabIndex = 0
        '
        'NaviBand33
        '
        Me.NaviBand33.Controls.Add(Me.NaviGroup4)
        Me.NaviBand33.Controls.Add(Me.NaviGroup3)
        Me.NaviBand33.Name = "NaviBand33"
        Me.NaviBand33.Text = "Navigation"
        '
        'NaviGroup3
        '
        Me.NaviGroup3.Controls.Add(Me.TreeView9)
        Me.NaviGroup3.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup3.Name = "NaviGroup3"
        Me.NaviGroup3.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup3.Text = "Sections"
        '
        'TreeView9
        '
        Me.TreeView9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView9.Name = "TreeView9"
        Me.TreeView9.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Me.TreeView9.TabIndex = 0
        '
        'NaviGroup4
        '
        Me.NaviGroup4.Controls.Add(Me.CheckedListBox9)
        Me.NaviGroup4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NaviGroup4.Name = "NaviGroup4"
        Me.NaviGroup4.Text = "Personal tasks"
        '
        'CheckedListBox9
        '
        Me.CheckedListBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckedListBox9.FormattingEnabled = True
        Me.CheckedListBox9.Name = "CheckedListBox9"
        Me.CheckedListBox9.TabIndex = 1
        '
        'NaviBand34
        '
        Me.NaviBand34.Name = "NaviBand34"
        Me.NaviBand34.Text = "Expenses"
        '
        'NaviBand35
        '
        Me.NaviBand35.Name = "NaviBand35"
        Me.NaviBand35.Text = "Tasks"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(220, 23)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(130, 13)
        Me.Label147.TabIndex = 1
        Me.Label147.Text = "New task:"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(300, 20)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(300, 20)
        Me.TextBox79.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(610, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 24)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Add task"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(720, 18)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(100, 24)
        Me.Button29.TabIndex = 4
        Me.Button29.Text = "Remove task"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(830, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 24)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Save tasks"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(220, 60)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 200)
        Me.PictureBox1.TabIndex = 6
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(220, 270)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(300, 20)
        Me.TextBox57.TabIndex = 7
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(530, 268)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 24)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Load picture"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Location = New System.Drawing.Point(560, 60)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox2.TabIndex = 9
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(220, 310)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(100, 24)
        Me.Button47.TabIndex = 10
        Me.Button47.Text = "More functions"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.NaviBar2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Customers"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NaviBar2
        '
        Me.NaviBar2.ActiveBand = Me.NaviBand5
        Me.NaviBar2.Controls.Add(Me.NaviBand5)
        Me.NaviBar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar2.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar2.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar2.Name = "NaviBar2"
        Me.NaviBar2.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar2.TabIndex = 0
        '
        'NaviBand5
        '
        Me.NaviBand5.Controls.Add(Me.NaviGroup5)
        Me.NaviBand5.Name = "NaviBand5"
        Me.NaviBand5.Text = "Navigation"
        '
        'NaviGroup5
        '
        Me.NaviGroup5.Controls.Add(Me.TreeView1)
        Me.NaviGroup5.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup5.Name = "NaviGroup5"
        Me.NaviGroup5.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup5.Text = "Sections"
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14})
        Me.TreeView1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.NaviBar3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Invoices"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'NaviBar3
        '
        Me.NaviBar3.ActiveBand = Me.NaviBand9
        Me.NaviBar3.Controls.Add(Me.NaviBand9)
        Me.NaviBar3.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar3.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar3.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar3.Name = "NaviBar3"
        Me.NaviBar3.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar3.TabIndex = 0
        '
        'NaviBand9
        '
        Me.NaviBand9.Controls.Add(Me.NaviGroup9)
        Me.NaviBand9.Name = "NaviBand9"
        Me.NaviBand9.Text = "Navigation"
        '
        'NaviGroup9
        '
        Me.NaviGroup9.Controls.Add(Me.TreeView2)
        Me.NaviGroup9.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup9.Name = "NaviGroup9"
        Me.NaviGroup9.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup9.Text = "Sections"
        '
        'TreeView2
        '
        Me.TreeView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView2.Name = "TreeView2"
        Me.TreeView2.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20, TreeNode21})
        Me.TreeView2.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.NaviBar4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Inventory"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'NaviBar4
        '
        Me.NaviBar4.ActiveBand = Me.NaviBand13
        Me.NaviBar4.Controls.Add(Me.NaviBand13)
        Me.NaviBar4.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar4.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar4.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar4.Name = "NaviBar4"
        Me.NaviBar4.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar4.TabIndex = 0
        '
        'NaviBand13
        '
        Me.NaviBand13.Controls.Add(Me.NaviGroup11)
        Me.NaviBand13.Name = "NaviBand13"
        Me.NaviBand13.Text = "Navigation"
        '
        'NaviGroup11
        '
        Me.NaviGroup11.Controls.Add(Me.TreeView3)
        Me.NaviGroup11.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup11.Name = "NaviGroup11"
        Me.NaviGroup11.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup11.Text = "Sections"
        '
        'TreeView3
        '
        Me.TreeView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView3.Name = "TreeView3"
        Me.TreeView3.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28})
        Me.TreeView3.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.Label131)
        Me.TabPage5.Controls.Add(Me.Chart1)
        Me.TabPage5.Controls.Add(Me.Label132)
        Me.TabPage5.Controls.Add(Me.Chart2)
        Me.TabPage5.Controls.Add(Me.Label133)
        Me.TabPage5.Controls.Add(Me.Chart11)
        Me.TabPage5.Controls.Add(Me.NaviBar5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Graphs"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'NaviBar5
        '
        Me.NaviBar5.ActiveBand = Me.NaviBand17
        Me.NaviBar5.Controls.Add(Me.NaviBand17)
        Me.NaviBar5.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar5.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar5.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar5.Name = "NaviBar5"
        Me.NaviBar5.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar5.TabIndex = 0
        '
        'NaviBand17
        '
        Me.NaviBand17.Controls.Add(Me.NaviGroup13)
        Me.NaviBand17.Name = "NaviBand17"
        Me.NaviBand17.Text = "Navigation"
        '
        'NaviGroup13
        '
        Me.NaviGroup13.Controls.Add(Me.TreeView4)
        Me.NaviGroup13.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup13.Name = "NaviGroup13"
        Me.NaviGroup13.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup13.Text = "Sections"
        '
        'TreeView4
        '
        Me.TreeView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView4.Name = "TreeView4"
        Me.TreeView4.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35})
        Me.TreeView4.TabIndex = 0
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(220, 20)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(130, 13)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "Invoices: total amounts"
        '
        'Chart1
        '
        Me.Chart1.DataSource = Me.InvoicesBindingSource
        Me.Chart1.Location = New System.Drawing.Point(220, 40)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Size = New System.Drawing.Size(500, 300)
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "Chart1"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(750, 20)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(130, 13)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "Expenses: amounts"
        '
        'Chart2
        '
        Me.Chart2.DataSource = Me.ExpensesBindingSource
        Me.Chart2.Location = New System.Drawing.Point(750, 40)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Size = New System.Drawing.Size(500, 300)
        Me.Chart2.TabIndex = 1
        Me.Chart2.Text = "Chart2"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(220, 360)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(130, 13)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "Inventory: quantities"
        '
        'Chart11
        '
        Me.Chart11.DataSource = Me.InventoryBindingSource
        Me.Chart11.Location = New System.Drawing.Point(220, 380)
        Me.Chart11.Name = "Chart11"
        Me.Chart11.Size = New System.Drawing.Size(500, 300)
        Me.Chart11.TabIndex = 1
        Me.Chart11.Text = "Chart11"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.NaviBar6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Employees"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'NaviBar6
        '
        Me.NaviBar6.ActiveBand = Me.NaviBand21
        Me.NaviBar6.Controls.Add(Me.NaviBand21)
        Me.NaviBar6.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar6.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar6.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar6.Name = "NaviBar6"
        Me.NaviBar6.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar6.TabIndex = 0
        '
        'NaviBand21
        '
        Me.NaviBand21.Controls.Add(Me.NaviGroup16)
        Me.NaviBand21.Controls.Add(Me.NaviGroup15)
        Me.NaviBand21.Name = "NaviBand21"
        Me.NaviBand21.Text = "Navigation"
        '
        'NaviGroup15
        '
        Me.NaviGroup15.Controls.Add(Me.TreeView5)
        Me.NaviGroup15.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup15.Name = "NaviGroup15"
        Me.NaviGroup15.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup15.Text = "Sections"
        '
        'TreeView5
        '
        Me.TreeView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView5.Name = "TreeView5"
        Me.TreeView5.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42})
        Me.TreeView5.TabIndex = 0
        '
        'NaviGroup16
        '
        Me.NaviGroup16.Controls.Add(Me.CheckedListBox6)
        Me.NaviGroup16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NaviGroup16.Name = "NaviGroup16"
        Me.NaviGroup16.Text = "Go to"
        '
        'CheckedListBox6
        '
        Me.CheckedListBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckedListBox6.FormattingEnabled = True
        Me.CheckedListBox6.Items.AddRange(New Object() {"Main", "Customers", "Invoices", "Inventory", "Graphs", "Employees", "Expenses"})
        Me.CheckedListBox6.Name = "CheckedListBox6"
        Me.CheckedListBox6.TabIndex = 1
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.BindingNavigator6)
        Me.TabPage7.Controls.Add(Me.Button67)
        Me.TabPage7.Controls.Add(Me.TextBox87)
        Me.TabPage7.Controls.Add(Me.Button31)
        Me.TabPage7.Controls.Add(Me.DataGridView6)
        Me.TabPage7.Controls.Add(Me.Label88)
        Me.TabPage7.Controls.Add(Me.TextBox63)
        Me.TabPage7.Controls.Add(Me.Label65)
        Me.TabPage7.Controls.Add(Me.TextBox49)
        Me.TabPage7.Controls.Add(Me.Label64)
        Me.TabPage7.Controls.Add(Me.TextBox48)
        Me.TabPage7.Controls.Add(Me.Label34)
        Me.TabPage7.Controls.Add(Me.TextBox47)
        Me.TabPage7.Controls.Add(Me.Label83)
        Me.TabPage7.Controls.Add(Me.TextBox44)
        Me.TabPage7.Controls.Add(Me.Label96)
        Me.TabPage7.Controls.Add(Me.ComboBox13)
        Me.TabPage7.Controls.Add(Me.Label97)
        Me.TabPage7.Controls.Add(Me.TextBox66)
        Me.TabPage7.Controls.Add(Me.Label98)
        Me.TabPage7.Controls.Add(Me.TextBox67)
        Me.TabPage7.Controls.Add(Me.NaviBar7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Admin zone"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'NaviBar7
        '
        Me.NaviBar7.ActiveBand = Me.NaviBand25
        Me.NaviBar7.Controls.Add(Me.NaviBand25)
        Me.NaviBar7.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar7.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar7.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar7.Name = "NaviBar7"
        Me.NaviBar7.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar7.TabIndex = 0
        '
        'NaviBand25
        '
        Me.NaviBand25.Controls.Add(Me.NaviGroup17)
        Me.NaviBand25.Name = "NaviBand25"
        Me.NaviBand25.Text = "Navigation"
        '
        'NaviGroup17
        '
        Me.NaviGroup17.Controls.Add(Me.TreeView6)
        Me.NaviGroup17.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup17.Name = "NaviGroup17"
        Me.NaviGroup17.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup17.Text = "Sections"
        '
        'TreeView6
        '
        Me.TreeView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView6.Name = "TreeView6"
        Me.TreeView6.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49})
        Me.TreeView6.TabIndex = 0
        '
        'BindingNavigator6
        '
        Me.BindingNavigator6.AddNewItem = Me.ToolStripButton57
        Me.BindingNavigator6.BindingSource = Me.EmployeesBindingSource
        Me.BindingNavigator6.CountItem = Me.ToolStripLabel5
        Me.BindingNavigator6.DeleteItem = Me.ToolStripButton58
        Me.BindingNavigator6.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton67, Me.ToolStripButton68, Me.ToolStripSeparator18, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator19, Me.ToolStripButton69, Me.ToolStripButton70, Me.ToolStripSeparator20, Me.ToolStripButton57, Me.ToolStripButton58, Me.ToolStripButton59})
        Me.BindingNavigator6.Location = New System.Drawing.Point(210, 3)
        Me.BindingNavigator6.MoveFirstItem = Me.ToolStripButton67
        Me.BindingNavigator6.MoveLastItem = Me.ToolStripButton70
        Me.BindingNavigator6.MoveNextItem = Me.ToolStripButton69
        Me.BindingNavigator6.MovePreviousItem = Me.ToolStripButton68
        Me.BindingNavigator6.Name = "BindingNavigator6"
        Me.BindingNavigator6.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigator6.Size = New System.Drawing.Size(420, 25)
        Me.BindingNavigator6.TabIndex = 1
        Me.BindingNavigator6.Text = "BindingNavigator6"
        '
        'ToolStripButton67
        '
        Me.ToolStripButton67.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton67.Name = "ToolStripButton67"
        Me.ToolStripButton67.Text = "First"
        '
        'ToolStripButton68
        '
        Me.ToolStripButton68.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton68.Name = "ToolStripButton68"
        Me.ToolStripButton68.Text = "Previous"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.AccessibleName = "Position"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 25)
        Me.ToolStripTextBox5.Text = "0"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Text = "of {0}"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        '
        'ToolStripButton69
        '
        Me.ToolStripButton69.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton69.Name = "ToolStripButton69"
        Me.ToolStripButton69.Text = "Next"
        '
        'ToolStripButton70
        '
        Me.ToolStripButton70.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton70.Name = "ToolStripButton70"
        Me.ToolStripButton70.Text = "Last"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        '
        'ToolStripButton57
        '
        Me.ToolStripButton57.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton57.Name = "ToolStripButton57"
        Me.ToolStripButton57.Text = "Add"
        '
        'ToolStripButton58
        '
        Me.ToolStripButton58.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton58.Name = "ToolStripButton58"
        Me.ToolStripButton58.Text = "Delete"
        '
        'ToolStripButton59
        '
        Me.ToolStripButton59.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton59.Name = "ToolStripButton59"
        Me.ToolStripButton59.Text = "Save"
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(700, 3)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(120, 24)
        Me.Button67.TabIndex = 2
        Me.Button67.Text = "Load employees"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(840, 5)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(200, 20)
        Me.TextBox87.TabIndex = 3
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(1050, 3)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(100, 24)
        Me.Button31.TabIndex = 4
        Me.Button31.Text = "Search"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(210, 40)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(1040, 300)
        Me.DataGridView6.TabIndex = 5
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(220, 363)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(130, 13)
        Me.Label88.TabIndex = 10
        Me.Label88.Text = "Employee ID:"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(330, 360)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(250, 20)
        Me.TextBox63.TabIndex = 11
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(220, 393)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(130, 13)
        Me.Label65.TabIndex = 12
        Me.Label65.Text = "First name:"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(330, 390)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(250, 20)
        Me.TextBox49.TabIndex = 13
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(220, 423)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(130, 13)
        Me.Label64.TabIndex = 14
        Me.Label64.Text = "Middle name:"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(330, 420)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(250, 20)
        Me.TextBox48.TabIndex = 15
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(220, 453)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(130, 13)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Surname:"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(330, 450)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(250, 20)
        Me.TextBox47.TabIndex = 17
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(220, 483)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(130, 13)
        Me.Label83.TabIndex = 18
        Me.Label83.Text = "Job position:"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(330, 480)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(250, 20)
        Me.TextBox44.TabIndex = 19
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(640, 363)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(130, 13)
        Me.Label96.TabIndex = 20
        Me.Label96.Text = "Access rights:"
        '
        'ComboBox13
        '
        Me.ComboBox13.Location = New System.Drawing.Point(750, 360)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(250, 20)
        Me.ComboBox13.TabIndex = 21
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(640, 393)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(130, 13)
        Me.Label97.TabIndex = 22
        Me.Label97.Text = "User name:"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(750, 390)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(250, 20)
        Me.TextBox66.TabIndex = 23
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(640, 423)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(130, 13)
        Me.Label98.TabIndex = 24
        Me.Label98.Text = "Password:"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(750, 420)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(250, 20)
        Me.TextBox67.TabIndex = 25
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.Label148)
        Me.TabPage8.Controls.Add(Me.TextBox85)
        Me.TabPage8.Controls.Add(Me.Button58)
        Me.TabPage8.Controls.Add(Me.Label149)
        Me.TabPage8.Controls.Add(Me.ComboBox1)
        Me.TabPage8.Controls.Add(Me.NaviBar1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Settings"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'NaviBar1
        '
        Me.NaviBar1.ActiveBand = Me.NaviBand1
        Me.NaviBar1.Controls.Add(Me.NaviBand1)
        Me.NaviBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar1.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar1.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar1.Name = "NaviBar1"
        Me.NaviBar1.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar1.TabIndex = 0
        '
        'NaviBand1
        '
        Me.NaviBand1.Controls.Add(Me.NaviGroup1)
        Me.NaviBand1.Name = "NaviBand1"
        Me.NaviBand1.Text = "Navigation"
        '
        'NaviGroup1
        '
        Me.NaviGroup1.Controls.Add(Me.TreeView8)
        Me.NaviGroup1.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup1.Name = "NaviGroup1"
        Me.NaviGroup1.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup1.Text = "Sections"
        '
        'TreeView8
        '
        Me.TreeView8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView8.Name = "TreeView8"
        Me.TreeView8.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54, TreeNode55, TreeNode56})
        Me.TreeView8.TabIndex = 0
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(220, 23)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(130, 13)
        Me.Label148.TabIndex = 1
        Me.Label148.Text = "Database file:"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(350, 20)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(500, 20)
        Me.TextBox85.TabIndex = 2
        Me.TextBox85.Text = "|DataDirectory|\Database.accdb"
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(860, 18)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(100, 24)
        Me.Button58.TabIndex = 3
        Me.Button58.Text = "Browse..."
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(220, 63)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(130, 13)
        Me.Label149.TabIndex = 4
        Me.Label149.Text = "Navigation bar style:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Office 2003 Blue", "Office 2003 Green", "Office 2003 Silver", "Office 2007 Blue", "Office 2007 Black", "Office 2007 Silver", "Office 2010", "Office Guifreaks"})
        Me.ComboBox1.Location = New System.Drawing.Point(350, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.Add(Me.NaviBar8)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Expenses"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'NaviBar8
        '
        Me.NaviBar8.ActiveBand = Me.NaviBand29
        Me.NaviBar8.Controls.Add(Me.NaviBand29)
        Me.NaviBar8.Dock = System.Windows.Forms.DockStyle.Left
        Me.NaviBar8.LayoutStyle = Guifreaks.NavigationBar.NaviLayoutStyle.Office2007Blue
        Me.NaviBar8.Location = New System.Drawing.Point(3, 3)
        Me.NaviBar8.Name = "NaviBar8"
        Me.NaviBar8.Size = New System.Drawing.Size(200, 694)
        Me.NaviBar8.TabIndex = 0
        '
        'NaviBand29
        '
        Me.NaviBand29.Controls.Add(Me.NaviGroup19)
        Me.NaviBand29.Name = "NaviBand29"
        Me.NaviBand29.Text = "Navigation"
        '
        'NaviGroup19
        '
        Me.NaviGroup19.Controls.Add(Me.TreeView7)
        Me.NaviGroup19.Dock = System.Windows.Forms.DockStyle.Top
        Me.NaviGroup19.Name = "NaviGroup19"
        Me.NaviGroup19.Size = New System.Drawing.Size(196, 170)
        Me.NaviGroup19.Text = "Sections"
        '
        'TreeView7
        '
        Me.TreeView7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView7.Name = "TreeView7"
        Me.TreeView7.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62, TreeNode63})
        Me.TreeView7.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Controls.Add(Me.PictureBox7)
        Me.TabPage10.Controls.Add(Me.Label150)
        Me.TabPage10.Controls.Add(Me.Label151)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1272, 700)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Help"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Location = New System.Drawing.Point(20, 20)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox7.TabIndex = 0
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(240, 20)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(130, 13)
        Me.Label150.TabIndex = 1
        Me.Label150.Text = "Help and support are on the vendor's web site:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label151.ForeColor = System.Drawing.Color.Blue
        Me.Label151.Location = New System.Drawing.Point(240, 45)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(130, 13)
        Me.Label151.TabIndex = 2
        Me.Label151.Text = "http://www.vendor.example"
        '
        'DatabaseDataSet1
        '
        Me.DatabaseDataSet1.DataSetName = "DatabaseDataSet1"
        Me.DatabaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InvoicesBindingSource
        '
        Me.InvoicesBindingSource.DataMember = "Invoices"
        Me.InvoicesBindingSource.DataSource = Me.DatabaseDataSet1
        '
        'DatabaseDataSet2
        '
        Me.DatabaseDataSet2.DataSetName = "DatabaseDataSet2"
        Me.DatabaseDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.DatabaseDataSet2
        '
        'DatabaseDataSet5
        '
        Me.DatabaseDataSet5.DataSetName = "DatabaseDataSet5"
        Me.DatabaseDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmployeesBindingSource
        '
        Me.EmployeesBindingSource.DataMember = "Employees"
        Me.EmployeesBindingSource.DataSource = Me.DatabaseDataSet5
        '
        'DatabaseDataSet6
        '
        Me.DatabaseDataSet6.DataSetName = "DatabaseDataSet6"
        Me.DatabaseDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpensesBindingSource
        '
        Me.ExpensesBindingSource.DataMember = "Expenses"
        Me.ExpensesBindingSource.DataSource = Me.DatabaseDataSet6
        '
        'DatabaseDataSet7
        '
        Me.DatabaseDataSet7.DataSetName = "DatabaseDataSet7"
        Me.DatabaseDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.DatabaseDataSet7
        '
        'Ribbon1
        '
        Me.Ribbon1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Ribbon1.Location = New System.Drawing.Point(0, 24)
        Me.Ribbon1.Minimized = False
        Me.Ribbon1.Name = "Ribbon1"
        Me.Ribbon1.OrbDropDown.MenuItems.Add(Me.RibbonOrbMenuItem1)
        Me.Ribbon1.OrbStyle = System.Windows.Forms.RibbonOrbStyle.Office_2010
        Me.Ribbon1.OrbVisible = True
        Me.Ribbon1.QuickAcessToolbar.DropDownButtonVisible = False
        Me.Ribbon1.RibbonTabFont = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.Ribbon1.Size = New System.Drawing.Size(1280, 150)
        Me.Ribbon1.TabIndex = 1
        Me.Ribbon1.Tabs.Add(Me.RibbonTab8)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab1)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab2)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab3)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab9)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab4)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab10)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab6)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab5)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab11)
        Me.Ribbon1.Tabs.Add(Me.RibbonTab7)
        Me.Ribbon1.TabsMargin = New System.Windows.Forms.Padding(12, 26, 20, 0)
        Me.Ribbon1.Text = "Ribbon1"
        Me.Ribbon1.ThemeColor = System.Windows.Forms.RibbonTheme.Blue
        '
        'RibbonOrbMenuItem1
        '
        Me.RibbonOrbMenuItem1.Text = "Exit"
        '
        'RibbonTab8
        '
        Me.RibbonTab8.Text = "Main"
        '
        'RibbonTab1
        '
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel1)
        Me.RibbonTab1.Text = "Customers"
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.Items.Add(Me.RibbonButton2)
        Me.RibbonPanel1.Items.Add(Me.RibbonButton5)
        Me.RibbonPanel1.Text = "Customers"
        '
        'RibbonButton2
        '
        Me.RibbonButton2.Image = My.Resources.Resources.prepare32
        Me.RibbonButton2.Text = "New customer"
        '
        'RibbonButton5
        '
        Me.RibbonButton5.Image = My.Resources.Resources.close32
        Me.RibbonButton5.Text = "Delete customer"
        '
        'RibbonTab2
        '
        Me.RibbonTab2.Panels.Add(Me.RibbonPanel3)
        Me.RibbonTab2.Text = "Invoices"
        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.Items.Add(Me.RibbonButton10)
        Me.RibbonPanel3.Items.Add(Me.RibbonButton13)
        Me.RibbonPanel3.Text = "Invoices"
        '
        'RibbonButton10
        '
        Me.RibbonButton10.Image = My.Resources.Resources.prepare32
        Me.RibbonButton10.Text = "New invoice"
        '
        'RibbonButton13
        '
        Me.RibbonButton13.Image = My.Resources.Resources.close32
        Me.RibbonButton13.Text = "Delete invoice"
        '
        'RibbonTab3
        '
        Me.RibbonTab3.Panels.Add(Me.RibbonPanel5)
        Me.RibbonTab3.Text = "Inventory"
        '
        'RibbonPanel5
        '
        Me.RibbonPanel5.Items.Add(Me.RibbonButton14)
        Me.RibbonPanel5.Items.Add(Me.RibbonButton17)
        Me.RibbonPanel5.Text = "Inventory"
        '
        'RibbonButton14
        '
        Me.RibbonButton14.Image = My.Resources.Resources.prepare32
        Me.RibbonButton14.Text = "New item"
        '
        'RibbonButton17
        '
        Me.RibbonButton17.Image = My.Resources.Resources.close32
        Me.RibbonButton17.Text = "Delete item"
        '
        'RibbonTab9
        '
        Me.RibbonTab9.Text = "Graphs"
        '
        'RibbonTab4
        '
        Me.RibbonTab4.Panels.Add(Me.RibbonPanel6)
        Me.RibbonTab4.Text = "Employees"
        '
        'RibbonPanel6
        '
        Me.RibbonPanel6.Items.Add(Me.RibbonButton18)
        Me.RibbonPanel6.Items.Add(Me.RibbonButton21)
        Me.RibbonPanel6.Text = "Employees"
        '
        'RibbonButton18
        '
        Me.RibbonButton18.Image = My.Resources.Resources.prepare32
        Me.RibbonButton18.Text = "New employee"
        '
        'RibbonButton21
        '
        Me.RibbonButton21.Image = My.Resources.Resources.close32
        Me.RibbonButton21.Text = "Delete employee"
        '
        'RibbonTab10
        '
        Me.RibbonTab10.Text = "Admin zone"
        '
        'RibbonTab6
        '
        Me.RibbonTab6.Text = "Settings"
        '
        'RibbonTab5
        '
        Me.RibbonTab5.Panels.Add(Me.RibbonPanel7)
        Me.RibbonTab5.Text = "Expenses"
        '
        'RibbonPanel7
        '
        Me.RibbonPanel7.Items.Add(Me.RibbonButton22)
        Me.RibbonPanel7.Items.Add(Me.RibbonButton25)
        Me.RibbonPanel7.Text = "Expenses"
        '
        'RibbonButton22
        '
        Me.RibbonButton22.Image = My.Resources.Resources.prepare32
        Me.RibbonButton22.Text = "New expense"
        '
        'RibbonButton25
        '
        Me.RibbonButton25.Image = My.Resources.Resources.close32
        Me.RibbonButton25.Text = "Delete expense"
        '
        'RibbonTab11
        '
        Me.RibbonTab11.Panels.Add(Me.RibbonPanel2)
        Me.RibbonTab11.Text = "Help"
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.Items.Add(Me.RibbonButton26)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton27)
        Me.RibbonPanel2.Text = "Help"
        '
        'RibbonButton26
        '
        Me.RibbonButton26.Text = "Support"
        '
        'RibbonButton27
        '
        Me.RibbonButton27.Text = "About"
        '
        'RibbonTab7
        '
        Me.RibbonTab7.Panels.Add(Me.RibbonPanel9)
        Me.RibbonTab7.Text = "Buy"
        '
        'RibbonPanel9
        '
        Me.RibbonPanel9.Items.Add(Me.RibbonButton39)
        Me.RibbonPanel9.Items.Add(Me.RibbonButton40)
        Me.RibbonPanel9.Items.Add(Me.RibbonButton41)
        Me.RibbonPanel9.Items.Add(Me.RibbonButton42)
        Me.RibbonPanel9.Text = "Buy"
        '
        'RibbonButton39
        '
        Me.RibbonButton39.Text = "Buy now"
        '
        'RibbonButton40
        '
        Me.RibbonButton40.Text = "Order"
        '
        'RibbonButton41
        '
        Me.RibbonButton41.Text = "Prices"
        '
        'RibbonButton42
        '
        Me.RibbonButton42.Text = "Licences"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox20)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.TextBox98)
        Me.GroupBox8.Controls.Add(Me.TextBox99)
        Me.GroupBox8.Controls.Add(Me.Label116)
        Me.GroupBox8.Controls.Add(Me.Label117)
        Me.GroupBox8.Controls.Add(Me.TextBox96)
        Me.GroupBox8.Controls.Add(Me.TextBox97)
        Me.GroupBox8.Controls.Add(Me.Label114)
        Me.GroupBox8.Controls.Add(Me.Label115)
        Me.GroupBox8.Controls.Add(Me.TextBox94)
        Me.GroupBox8.Controls.Add(Me.TextBox26)
        Me.GroupBox8.Controls.Add(Me.TextBox5)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.TextBox6)
        Me.GroupBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox8.Location = New System.Drawing.Point(222, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(327, 260)
        Me.GroupBox8.TabIndex = 229
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Customer information"
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox20.Location = New System.Drawing.Point(126, 17)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(190, 23)
        Me.TextBox20.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(7, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 15)
        Me.Label32.TabIndex = 177
        Me.Label32.Text = "Company ID:"
        '
        'TextBox98
        '
        Me.TextBox98.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox98.Location = New System.Drawing.Point(127, 150)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(190, 23)
        Me.TextBox98.TabIndex = 9
        '
        'TextBox99
        '
        Me.TextBox99.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox99.Location = New System.Drawing.Point(127, 124)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(190, 23)
        Me.TextBox99.TabIndex = 8
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label116.Location = New System.Drawing.Point(7, 153)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(53, 15)
        Me.Label116.TabIndex = 174
        Me.Label116.Text = "Country:"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label117.Location = New System.Drawing.Point(7, 127)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(58, 15)
        Me.Label117.TabIndex = 173
        Me.Label117.Text = "ZIP Code:"
        '
        'TextBox96
        '
        Me.TextBox96.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox96.Location = New System.Drawing.Point(127, 203)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(190, 23)
        Me.TextBox96.TabIndex = 11
        '
        'TextBox97
        '
        Me.TextBox97.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox97.Location = New System.Drawing.Point(127, 177)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(190, 23)
        Me.TextBox97.TabIndex = 10
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label114.Location = New System.Drawing.Point(7, 206)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(47, 15)
        Me.Label114.TabIndex = 170
        Me.Label114.Text = "Mobile:"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label115.Location = New System.Drawing.Point(7, 180)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(66, 15)
        Me.Label115.TabIndex = 169
        Me.Label115.Text = "Telephone:"
        '
        'TextBox94
        '
        Me.TextBox94.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox94.Location = New System.Drawing.Point(127, 226)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(190, 23)
        Me.TextBox94.TabIndex = 12
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox26.Location = New System.Drawing.Point(127, 100)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(190, 23)
        Me.TextBox26.TabIndex = 7
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox5.Location = New System.Drawing.Point(127, 74)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(190, 23)
        Me.TextBox5.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(7, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "City:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(7, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 15)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Street:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(8, 233)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Website:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(6, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 15)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Company name:"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox6.Location = New System.Drawing.Point(126, 43)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(191, 23)
        Me.TextBox6.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox11)
        Me.GroupBox10.Controls.Add(Me.ComboBox12)
        Me.GroupBox10.Controls.Add(Me.TextBox95)
        Me.GroupBox10.Controls.Add(Me.Label113)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.Label82)
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Controls.Add(Me.TextBox4)
        Me.GroupBox10.Controls.Add(Me.Label6)
        Me.GroupBox10.Controls.Add(Me.TextBox3)
        Me.GroupBox10.Controls.Add(Me.TextBox2)
        Me.GroupBox10.Controls.Add(Me.Label2)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox10.Location = New System.Drawing.Point(555, 10)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(324, 201)
        Me.GroupBox10.TabIndex = 231
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Representative"
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Married", "Single"})
        Me.ComboBox11.Location = New System.Drawing.Point(125, 170)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(191, 23)
        Me.ComboBox11.TabIndex = 16
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Male", "Female"})
        Me.ComboBox12.Location = New System.Drawing.Point(125, 143)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(191, 23)
        Me.ComboBox12.TabIndex = 15
        '
        'TextBox95
        '
        Me.TextBox95.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox95.Location = New System.Drawing.Point(126, 43)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(190, 23)
        Me.TextBox95.TabIndex = 2
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(6, 43)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(33, 15)
        Me.Label113.TabIndex = 167
        Me.Label113.Text = "Title:"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label81.Location = New System.Drawing.Point(5, 177)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 15)
        Me.Label81.TabIndex = 157
        Me.Label81.Text = "Marital Status:"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label82.Location = New System.Drawing.Point(5, 151)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(48, 15)
        Me.Label82.TabIndex = 154
        Me.Label82.Text = "Gender:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(6, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 15)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Representative name:"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox4.Location = New System.Drawing.Point(126, 114)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(190, 23)
        Me.TextBox4.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(6, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 15)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Surname:"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox3.Location = New System.Drawing.Point(126, 91)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(190, 23)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox2.Location = New System.Drawing.Point(126, 69)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(190, 23)
        Me.TextBox2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(6, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Middle name:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(6, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 15)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "First name:"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox62)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.Label76)
        Me.GroupBox9.Controls.Add(Me.TextBox64)
        Me.GroupBox9.Controls.Add(Me.TextBox65)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.TextBox69)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox9.Location = New System.Drawing.Point(885, 10)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(448, 303)
        Me.GroupBox9.TabIndex = 230
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Additional information"
        '
        'TextBox62
        '
        Me.TextBox62.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox62.Location = New System.Drawing.Point(113, 212)
        Me.TextBox62.Multiline = True
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(326, 82)
        Me.TextBox62.TabIndex = 13
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label74.Location = New System.Drawing.Point(5, 212)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(74, 29)
        Me.Label74.TabIndex = 164
        Me.Label74.Text = "Details:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label76.Location = New System.Drawing.Point(5, 85)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(45, 15)
        Me.Label76.TabIndex = 161
        Me.Label76.Text = "Orders:"
        '
        'TextBox64
        '
        Me.TextBox64.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox64.Location = New System.Drawing.Point(114, 82)
        Me.TextBox64.Multiline = True
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(323, 119)
        Me.TextBox64.TabIndex = 18
        '
        'TextBox65
        '
        Me.TextBox65.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox65.Location = New System.Drawing.Point(114, 43)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(320, 23)
        Me.TextBox65.TabIndex = 17
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label80.Location = New System.Drawing.Point(5, 43)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(100, 15)
        Me.Label80.TabIndex = 158
        Me.Label80.Text = "No. of Employees"
        '
        'TextBox69
        '
        Me.TextBox69.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox69.Location = New System.Drawing.Point(113, 17)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(320, 23)
        Me.TextBox69.TabIndex = 14
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label84.Location = New System.Drawing.Point(5, 20)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(89, 15)
        Me.Label84.TabIndex = 150
        Me.Label84.Text = "Billing account:"
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(222, 323)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(90, 25)
        Me.Button59.TabIndex = 301
        Me.Button59.Text = "Load"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(318, 323)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(90, 25)
        Me.Button50.TabIndex = 302
        Me.Button50.Text = "New"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(414, 323)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(90, 25)
        Me.Button36.TabIndex = 303
        Me.Button36.Text = "Save new"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(510, 323)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(90, 25)
        Me.Button37.TabIndex = 304
        Me.Button37.Text = "Update"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(606, 323)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(90, 25)
        Me.Button51.TabIndex = 305
        Me.Button51.Text = "Delete"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(702, 323)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(120, 25)
        Me.Button34.TabIndex = 306
        Me.Button34.Text = "Customer window"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(828, 328)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(45, 15)
        Me.Label58.TabIndex = 307
        Me.Label58.Text = "Search:"
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox41.Location = New System.Drawing.Point(878, 324)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(200, 23)
        Me.TextBox41.TabIndex = 308
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(1084, 323)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(90, 25)
        Me.Button60.TabIndex = 309
        Me.Button60.Text = "Search"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.CustomersBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SaveToolStripButton})
        Me.BindingNavigator1.Location = New System.Drawing.Point(222, 355)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.TabIndex = 310
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "First"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "Save"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(222, 387)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1030, 300)
        Me.DataGridView1.TabIndex = 314
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.BindingNavigator1)
        Me.TabPage2.Controls.Add(Me.Button59)
        Me.TabPage2.Controls.Add(Me.Button50)
        Me.TabPage2.Controls.Add(Me.Button36)
        Me.TabPage2.Controls.Add(Me.Button37)
        Me.TabPage2.Controls.Add(Me.Button51)
        Me.TabPage2.Controls.Add(Me.Button34)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.TextBox41)
        Me.TabPage2.Controls.Add(Me.Button60)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox58)
        Me.GroupBox6.Controls.Add(Me.Label77)
        Me.GroupBox6.Controls.Add(Me.TextBox59)
        Me.GroupBox6.Controls.Add(Me.Label78)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.TextBox17)
        Me.GroupBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox6.Location = New System.Drawing.Point(222, 10)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(462, 103)
        Me.GroupBox6.TabIndex = 206
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Invoice number"
        '
        'TextBox58
        '
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(133, 17)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(320, 21)
        Me.TextBox58.TabIndex = 1
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label77.Location = New System.Drawing.Point(13, 20)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(76, 15)
        Me.Label77.TabIndex = 140
        Me.Label77.Text = "Customer ID:"
        '
        'TextBox59
        '
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(134, 69)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(320, 21)
        Me.TextBox59.TabIndex = 15
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label78.Location = New System.Drawing.Point(15, 72)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(79, 15)
        Me.Label78.TabIndex = 98
        Me.Label78.Text = "P.O. Number:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(13, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 15)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Invoice number:"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(133, 43)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(320, 21)
        Me.TextBox17.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(225, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(459, 128)
        Me.GroupBox3.TabIndex = 203
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Bill To Party"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(134, 98)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(320, 21)
        Me.TextBox13.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(14, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 15)
        Me.Label20.TabIndex = 67
        Me.Label20.Text = "Country:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(14, 73)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 15)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "City:"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(134, 73)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(320, 21)
        Me.TextBox14.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(14, 47)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 15)
        Me.Label22.TabIndex = 64
        Me.Label22.Text = "Address:"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(134, 47)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(320, 21)
        Me.TextBox15.TabIndex = 3
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(134, 21)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(320, 21)
        Me.TextBox16.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(14, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 15)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Bill to Party:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker9)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(222, 250)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 71)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dates"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(13, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 15)
        Me.Label18.TabIndex = 125
        Me.Label18.Text = "Due Date:"
        '
        'DateTimePicker9
        '
        Me.DateTimePicker9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker9.Location = New System.Drawing.Point(133, 42)
        Me.DateTimePicker9.Name = "DateTimePicker9"
        Me.DateTimePicker9.Size = New System.Drawing.Size(320, 21)
        Me.DateTimePicker9.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(13, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 15)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "Date:"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(133, 19)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(320, 21)
        Me.DateTimePicker2.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label160)
        Me.GroupBox2.Controls.Add(Me.TextBox55)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Controls.Add(Me.TextBox52)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.TextBox53)
        Me.GroupBox2.Controls.Add(Me.TextBox54)
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(222, 327)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 125)
        Me.GroupBox2.TabIndex = 202
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ship-to Party"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label160.Location = New System.Drawing.Point(8, 77)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(31, 15)
        Me.Label160.TabIndex = 139
        Me.Label160.Text = "City:"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(128, 96)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(320, 21)
        Me.TextBox55.TabIndex = 11
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label70.Location = New System.Drawing.Point(8, 99)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(53, 15)
        Me.Label70.TabIndex = 138
        Me.Label70.Text = "Country:"
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(128, 71)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(320, 21)
        Me.TextBox52.TabIndex = 10
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label68.Location = New System.Drawing.Point(8, 48)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(52, 15)
        Me.Label68.TabIndex = 135
        Me.Label68.Text = "Address:"
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(128, 45)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(320, 21)
        Me.TextBox53.TabIndex = 9
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(128, 19)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(320, 21)
        Me.TextBox54.TabIndex = 8
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label69.Location = New System.Drawing.Point(8, 22)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 15)
        Me.Label69.TabIndex = 132
        Me.Label69.Text = "Ship to Party:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox50)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Controls.Add(Me.TextBox51)
        Me.GroupBox4.Controls.Add(Me.TextBox12)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.TextBox60)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.TextBox10)
        Me.GroupBox4.Controls.Add(Me.TextBox11)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(699, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(466, 196)
        Me.GroupBox4.TabIndex = 204
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Product information"
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(129, 141)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(320, 21)
        Me.TextBox50.TabIndex = 18
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(10, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 15)
        Me.Label24.TabIndex = 130
        Me.Label24.Text = "Tax Percentage:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label66.Location = New System.Drawing.Point(10, 115)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(88, 15)
        Me.Label66.TabIndex = 129
        Me.Label66.Text = "Unit ammount:"
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(129, 115)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(320, 21)
        Me.TextBox51.TabIndex = 17
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(129, 89)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(320, 21)
        Me.TextBox12.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(10, 92)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 15)
        Me.Label19.TabIndex = 126
        Me.Label19.Text = "Quantity:"
        '
        'TextBox60
        '
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(129, 167)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(320, 21)
        Me.TextBox60.TabIndex = 19
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label79.Location = New System.Drawing.Point(9, 170)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(93, 15)
        Me.Label79.TabIndex = 100
        Me.Label79.Text = "Total ammount:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(10, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 15)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Description:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(9, 18)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 15)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = "Name of the product:"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(129, 42)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(320, 46)
        Me.TextBox10.TabIndex = 13
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(129, 14)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(319, 26)
        Me.TextBox11.TabIndex = 12
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button33)
        Me.GroupBox5.Controls.Add(Me.TextBox61)
        Me.GroupBox5.Controls.Add(Me.Label72)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.Controls.Add(Me.TextBox56)
        Me.GroupBox5.Controls.Add(Me.PictureBox5)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox5.Location = New System.Drawing.Point(699, 217)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(555, 257)
        Me.GroupBox5.TabIndex = 205
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Additional information"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(454, 81)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(88, 25)
        Me.Button33.TabIndex = 188
        Me.Button33.Text = "Add"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'TextBox61
        '
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(125, 81)
        Me.TextBox61.Multiline = True
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(323, 25)
        Me.TextBox61.TabIndex = 23
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label72.Location = New System.Drawing.Point(9, 82)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(59, 15)
        Me.Label72.TabIndex = 145
        Me.Label72.Text = "Add scan:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label71.Location = New System.Drawing.Point(8, 34)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(89, 15)
        Me.Label71.TabIndex = 143
        Me.Label71.Text = "Additional info:"
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(125, 22)
        Me.TextBox56.Multiline = True
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(323, 53)
        Me.TextBox56.TabIndex = 21
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Gray
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(125, 112)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(324, 134)
        Me.PictureBox5.TabIndex = 187
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Tag = ""
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox10)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.Label127)
        Me.GroupBox7.Controls.Add(Me.TextBox70)
        Me.GroupBox7.Controls.Add(Me.Label85)
        Me.GroupBox7.Location = New System.Drawing.Point(1178, 14)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(249, 132)
        Me.GroupBox7.TabIndex = 207
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Status"
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"YES", "NO"})
        Me.ComboBox10.Location = New System.Drawing.Point(95, 59)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(139, 23)
        Me.ComboBox10.TabIndex = 20
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(6, 63)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(76, 15)
        Me.Label59.TabIndex = 157
        Me.Label59.Text = "Already paid:"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Sent", "Draft"})
        Me.ComboBox3.Location = New System.Drawing.Point(95, 21)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(139, 23)
        Me.ComboBox3.TabIndex = 24
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label127.Location = New System.Drawing.Point(6, 25)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(33, 15)
        Me.Label127.TabIndex = 155
        Me.Label127.Text = "Sent:"
        '
        'TextBox70
        '
        Me.TextBox70.Enabled = False
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(95, 98)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(139, 21)
        Me.TextBox70.TabIndex = 14
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label85.Location = New System.Drawing.Point(6, 102)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(67, 15)
        Me.Label85.TabIndex = 150
        Me.Label85.Text = "Created by:"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(454, 112)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 25)
        Me.Button5.TabIndex = 189
        Me.Button5.Text = "Reload"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(222, 484)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(90, 25)
        Me.Button62.TabIndex = 301
        Me.Button62.Text = "Load"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(318, 484)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(90, 25)
        Me.Button53.TabIndex = 302
        Me.Button53.Text = "New"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(414, 484)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(90, 25)
        Me.Button38.TabIndex = 303
        Me.Button38.Text = "Save new"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(510, 484)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(90, 25)
        Me.Button39.TabIndex = 304
        Me.Button39.Text = "Update"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(606, 484)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(90, 25)
        Me.Button52.TabIndex = 305
        Me.Button52.Text = "Delete"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(702, 489)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(45, 15)
        Me.Label60.TabIndex = 306
        Me.Label60.Text = "Search:"
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox42.Location = New System.Drawing.Point(752, 485)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(200, 23)
        Me.TextBox42.TabIndex = 307
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(958, 484)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(90, 25)
        Me.Button61.TabIndex = 308
        Me.Button61.Text = "Search"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.ToolStripButton1
        Me.BindingNavigator2.BindingSource = Me.InvoicesBindingSource
        Me.BindingNavigator2.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator2.DeleteItem = Me.ToolStripButton2
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator2, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.BindingNavigator2.Location = New System.Drawing.Point(222, 516)
        Me.BindingNavigator2.MoveFirstItem = Me.ToolStripButton11
        Me.BindingNavigator2.MoveLastItem = Me.ToolStripButton14
        Me.BindingNavigator2.MoveNextItem = Me.ToolStripButton13
        Me.BindingNavigator2.MovePreviousItem = Me.ToolStripButton12
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator2.TabIndex = 309
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "First"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "Previous"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "Next"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "Last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Add new"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "Save"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(760, 516)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(90, 25)
        Me.Button14.TabIndex = 310
        Me.Button14.Text = "Add new"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(856, 516)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(90, 25)
        Me.Button13.TabIndex = 311
        Me.Button13.Text = "Save"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(222, 548)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(1030, 250)
        Me.DataGridView2.TabIndex = 315
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Controls.Add(Me.BindingNavigator2)
        Me.TabPage3.Controls.Add(Me.Button62)
        Me.TabPage3.Controls.Add(Me.Button53)
        Me.TabPage3.Controls.Add(Me.Button38)
        Me.TabPage3.Controls.Add(Me.Button39)
        Me.TabPage3.Controls.Add(Me.Button52)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.TextBox42)
        Me.TabPage3.Controls.Add(Me.Button61)
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox107)
        Me.GroupBox14.Controls.Add(Me.Label126)
        Me.GroupBox14.Controls.Add(Me.TextBox106)
        Me.GroupBox14.Controls.Add(Me.Label125)
        Me.GroupBox14.Controls.Add(Me.TextBox9)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.TextBox8)
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.TextBox7)
        Me.GroupBox14.Controls.Add(Me.Label13)
        Me.GroupBox14.Controls.Add(Me.TextBox21)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox14.Location = New System.Drawing.Point(222, 238)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(422, 178)
        Me.GroupBox14.TabIndex = 226
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Pricing"
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        '
        'TextBox107
        '
        Me.TextBox107.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox107.Location = New System.Drawing.Point(167, 124)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(241, 23)
        Me.TextBox107.TabIndex = 10
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label126.Location = New System.Drawing.Point(14, 130)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(41, 15)
        Me.Label126.TabIndex = 203
        Me.Label126.Text = "Tax %:"
        '
        'TextBox106
        '
        Me.TextBox106.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox106.Location = New System.Drawing.Point(167, 153)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(241, 23)
        Me.TextBox106.TabIndex = 11
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label125.Location = New System.Drawing.Point(12, 153)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(58, 15)
        Me.Label125.TabIndex = 201
        Me.Label125.Text = "Currency:"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox9.Location = New System.Drawing.Point(167, 96)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(241, 23)
        Me.TextBox9.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(13, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 15)
        Me.Label15.TabIndex = 162
        Me.Label15.Text = "Profit margin:"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox8.Location = New System.Drawing.Point(167, 66)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(241, 23)
        Me.TextBox8.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(13, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 15)
        Me.Label14.TabIndex = 160
        Me.Label14.Text = "Selling price:"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox7.Location = New System.Drawing.Point(167, 39)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(241, 23)
        Me.TextBox7.TabIndex = 7
        Me.TextBox7.Text = "1,35"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(13, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 15)
        Me.Label13.TabIndex = 158
        Me.Label13.Text = "Margin:"
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox21.Location = New System.Drawing.Point(167, 13)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(241, 23)
        Me.TextBox21.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(13, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(111, 15)
        Me.Label31.TabIndex = 67
        Me.Label31.Text = "Purchase unit price:"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox103)
        Me.GroupBox13.Controls.Add(Me.Label122)
        Me.GroupBox13.Controls.Add(Me.ComboBox2)
        Me.GroupBox13.Controls.Add(Me.Label121)
        Me.GroupBox13.Controls.Add(Me.TextBox102)
        Me.GroupBox13.Controls.Add(Me.Label120)
        Me.GroupBox13.Controls.Add(Me.TextBox101)
        Me.GroupBox13.Controls.Add(Me.Label119)
        Me.GroupBox13.Controls.Add(Me.TextBox22)
        Me.GroupBox13.Controls.Add(Me.Label33)
        Me.GroupBox13.Controls.Add(Me.TextBox23)
        Me.GroupBox13.Controls.Add(Me.TextBox24)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.TextBox25)
        Me.GroupBox13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox13.Location = New System.Drawing.Point(222, 14)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(420, 222)
        Me.GroupBox13.TabIndex = 225
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Main Info"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        '
        'TextBox103
        '
        Me.TextBox103.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox103.Location = New System.Drawing.Point(166, 195)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(241, 23)
        Me.TextBox103.TabIndex = 18
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label122.Location = New System.Drawing.Point(10, 195)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(101, 15)
        Me.Label122.TabIndex = 194
        Me.Label122.Text = "Country of origin:"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Product", "Service"})
        Me.ComboBox2.Location = New System.Drawing.Point(166, 147)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(241, 23)
        Me.ComboBox2.TabIndex = 5
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label121.Location = New System.Drawing.Point(10, 151)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(58, 15)
        Me.Label121.TabIndex = 192
        Me.Label121.Text = "Category:"
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox102.Location = New System.Drawing.Point(166, 123)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(241, 23)
        Me.TextBox102.TabIndex = 4
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label120.Location = New System.Drawing.Point(11, 127)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(82, 15)
        Me.Label120.TabIndex = 190
        Me.Label120.Text = "Manufacturer:"
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox101.Location = New System.Drawing.Point(166, 170)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(241, 23)
        Me.TextBox101.TabIndex = 12
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label119.Location = New System.Drawing.Point(12, 170)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(56, 15)
        Me.Label119.TabIndex = 185
        Me.Label119.Text = "Quantity:"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox22.Location = New System.Drawing.Point(165, 97)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(241, 23)
        Me.TextBox22.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(10, 97)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 15)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "Code:"
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox23.Location = New System.Drawing.Point(165, 71)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(241, 23)
        Me.TextBox23.TabIndex = 2
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox24.Location = New System.Drawing.Point(165, 45)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(241, 23)
        Me.TextBox24.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(11, 71)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 15)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Internal description:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(12, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(42, 15)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "Name:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label37.Location = New System.Drawing.Point(10, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 15)
        Me.Label37.TabIndex = 57
        Me.Label37.Text = "Item ID:"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox25.Location = New System.Drawing.Point(164, 19)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(241, 23)
        Me.TextBox25.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox12.Controls.Add(Me.Label75)
        Me.GroupBox12.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox12.Location = New System.Drawing.Point(674, 257)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(484, 71)
        Me.GroupBox12.TabIndex = 224
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Dates"
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker3.Location = New System.Drawing.Point(125, 19)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(343, 23)
        Me.DateTimePicker3.TabIndex = 13
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label75.Location = New System.Drawing.Point(5, 49)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(93, 15)
        Me.Label75.TabIndex = 179
        Me.Label75.Text = "End of warranty:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker1.Location = New System.Drawing.Point(125, 45)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(343, 23)
        Me.DateTimePicker1.TabIndex = 17
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(5, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 15)
        Me.Label29.TabIndex = 170
        Me.Label29.Text = "Date modified:"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox105)
        Me.GroupBox11.Controls.Add(Me.Label124)
        Me.GroupBox11.Controls.Add(Me.TextBox104)
        Me.GroupBox11.Controls.Add(Me.Label123)
        Me.GroupBox11.Controls.Add(Me.TextBox18)
        Me.GroupBox11.Controls.Add(Me.Label118)
        Me.GroupBox11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox11.Location = New System.Drawing.Point(674, 340)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(484, 115)
        Me.GroupBox11.TabIndex = 223
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Location"
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox105.Location = New System.Drawing.Point(125, 45)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(342, 23)
        Me.TextBox105.TabIndex = 20
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label124.Location = New System.Drawing.Point(6, 42)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(56, 15)
        Me.Label124.TabIndex = 199
        Me.Label124.Text = "Location:"
        '
        'TextBox104
        '
        Me.TextBox104.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox104.Location = New System.Drawing.Point(126, 16)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(342, 23)
        Me.TextBox104.TabIndex = 19
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label123.Location = New System.Drawing.Point(6, 19)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(69, 15)
        Me.Label123.TabIndex = 197
        Me.Label123.Text = "Warehouse:"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox18.Location = New System.Drawing.Point(125, 71)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(342, 23)
        Me.TextBox18.TabIndex = 21
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label118.Location = New System.Drawing.Point(6, 74)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(77, 15)
        Me.Label118.TabIndex = 183
        Me.Label118.Text = "Submited by:"
        '
        'TextBox81
        '
        Me.TextBox81.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox81.Location = New System.Drawing.Point(770, 34)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(342, 23)
        Me.TextBox81.TabIndex = 222
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(1131, 34)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(70, 24)
        Me.Button24.TabIndex = 219
        Me.Button24.Text = "Add"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(671, 34)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 15)
        Me.Label27.TabIndex = 220
        Me.Label27.Text = "Picture:"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Gray
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(770, 61)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(343, 190)
        Me.PictureBox3.TabIndex = 221
        Me.PictureBox3.TabStop = False
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(222, 467)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(90, 25)
        Me.Button63.TabIndex = 401
        Me.Button63.Text = "Load"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(322, 472)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 13)
        Me.Label28.TabIndex = 402
        Me.Label28.Text = "Search:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(372, 469)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(160, 20)
        Me.TextBox19.TabIndex = 403
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(538, 467)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(90, 25)
        Me.Button25.TabIndex = 404
        Me.Button25.Text = "Search"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(648, 467)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(90, 25)
        Me.Button55.TabIndex = 405
        Me.Button55.Text = "New"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(748, 467)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(90, 25)
        Me.Button40.TabIndex = 406
        Me.Button40.Text = "Save new"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(848, 467)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(90, 25)
        Me.Button41.TabIndex = 407
        Me.Button41.Text = "Update"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(948, 467)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(90, 25)
        Me.Button54.TabIndex = 408
        Me.Button54.Text = "Delete"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(222, 502)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(1020, 200)
        Me.DataGridView3.TabIndex = 409
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Me.ToolStripButton15
        Me.BindingNavigator3.BindingSource = Me.InventoryBindingSource
        Me.BindingNavigator3.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator3.DeleteItem = Me.ToolStripButton16
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton15, Me.ToolStripLabel2, Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripSeparator8, Me.ToolStripButton25, Me.ToolStripButton26, Me.ToolStripTextBox2, Me.ToolStripButton27, Me.ToolStripButton28, Me.ToolStripSeparator9})
        Me.BindingNavigator3.Location = New System.Drawing.Point(222, 712)
        Me.BindingNavigator3.MoveFirstItem = Me.ToolStripButton25
        Me.BindingNavigator3.MoveLastItem = Me.ToolStripButton28
        Me.BindingNavigator3.MoveNextItem = Me.ToolStripButton27
        Me.BindingNavigator3.MovePreviousItem = Me.ToolStripButton26
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.ToolStripTextBox2
        Me.BindingNavigator3.Size = New System.Drawing.Size(420, 25)
        Me.BindingNavigator3.TabIndex = 410
        Me.BindingNavigator3.Text = "BindingNavigator3"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "Add new"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "Delete"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "Save"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Text = "First"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Text = "Previous"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Text = "Next"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Text = "Last"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Total number of items"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Current position"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemidDataGridViewTextBoxColumn, Me.NameinventoryDataGridViewTextBoxColumn, Me.InternaldescriptionDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.ManufacturerDataGridViewTextBoxColumn, Me.CategoryDataGridViewTextBoxColumn, Me.PurchaseunitpriceDataGridViewTextBoxColumn, Me.MarginDataGridViewTextBoxColumn, Me.SellingpriceDataGridViewTextBoxColumn, Me.ProfitmarginDataGridViewTextBoxColumn, Me.TaxDataGridViewTextBoxColumn, Me.CurrencyDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn1, Me.DatemodifiedDataGridViewTextBoxColumn, Me.SellingPriceDataGridViewTextBoxColumn1, Me.SearchtheinventoryDataGridViewTextBoxColumn, Me.EndofwarrantyDataGridViewTextBoxColumn, Me.CountryoforiginDataGridViewTextBoxColumn, Me.WarehouseDataGridViewTextBoxColumn, Me.SubmitedbyDataGridViewTextBoxColumn})
        Me.DataGridView7.DataSource = Me.InventoryBindingSource
        Me.DataGridView7.Location = New System.Drawing.Point(222, 742)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(1020, 200)
        Me.DataGridView7.TabIndex = 411
        '
        'ItemidDataGridViewTextBoxColumn
        '
        Me.ItemidDataGridViewTextBoxColumn.DataPropertyName = "itemid"
        Me.ItemidDataGridViewTextBoxColumn.HeaderText = "itemid"
        Me.ItemidDataGridViewTextBoxColumn.Name = "ItemidDataGridViewTextBoxColumn"
        '
        'NameinventoryDataGridViewTextBoxColumn
        '
        Me.NameinventoryDataGridViewTextBoxColumn.DataPropertyName = "nameinventory"
        Me.NameinventoryDataGridViewTextBoxColumn.HeaderText = "nameinventory"
        Me.NameinventoryDataGridViewTextBoxColumn.Name = "NameinventoryDataGridViewTextBoxColumn"
        '
        'InternaldescriptionDataGridViewTextBoxColumn
        '
        Me.InternaldescriptionDataGridViewTextBoxColumn.DataPropertyName = "internaldescription"
        Me.InternaldescriptionDataGridViewTextBoxColumn.HeaderText = "internaldescription"
        Me.InternaldescriptionDataGridViewTextBoxColumn.Name = "InternaldescriptionDataGridViewTextBoxColumn"
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        '
        'ManufacturerDataGridViewTextBoxColumn
        '
        Me.ManufacturerDataGridViewTextBoxColumn.DataPropertyName = "manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.HeaderText = "manufacturer"
        Me.ManufacturerDataGridViewTextBoxColumn.Name = "ManufacturerDataGridViewTextBoxColumn"
        '
        'CategoryDataGridViewTextBoxColumn
        '
        Me.CategoryDataGridViewTextBoxColumn.DataPropertyName = "category"
        Me.CategoryDataGridViewTextBoxColumn.HeaderText = "category"
        Me.CategoryDataGridViewTextBoxColumn.Name = "CategoryDataGridViewTextBoxColumn"
        '
        'PurchaseunitpriceDataGridViewTextBoxColumn
        '
        Me.PurchaseunitpriceDataGridViewTextBoxColumn.DataPropertyName = "purchaseunitprice"
        Me.PurchaseunitpriceDataGridViewTextBoxColumn.HeaderText = "purchaseunitprice"
        Me.PurchaseunitpriceDataGridViewTextBoxColumn.Name = "PurchaseunitpriceDataGridViewTextBoxColumn"
        '
        'MarginDataGridViewTextBoxColumn
        '
        Me.MarginDataGridViewTextBoxColumn.DataPropertyName = "margin"
        Me.MarginDataGridViewTextBoxColumn.HeaderText = "margin"
        Me.MarginDataGridViewTextBoxColumn.Name = "MarginDataGridViewTextBoxColumn"
        '
        'SellingpriceDataGridViewTextBoxColumn
        '
        Me.SellingpriceDataGridViewTextBoxColumn.DataPropertyName = "sellingprice"
        Me.SellingpriceDataGridViewTextBoxColumn.HeaderText = "sellingprice"
        Me.SellingpriceDataGridViewTextBoxColumn.Name = "SellingpriceDataGridViewTextBoxColumn"
        '
        'ProfitmarginDataGridViewTextBoxColumn
        '
        Me.ProfitmarginDataGridViewTextBoxColumn.DataPropertyName = "profitmargin"
        Me.ProfitmarginDataGridViewTextBoxColumn.HeaderText = "profitmargin"
        Me.ProfitmarginDataGridViewTextBoxColumn.Name = "ProfitmarginDataGridViewTextBoxColumn"
        '
        'TaxDataGridViewTextBoxColumn
        '
        Me.TaxDataGridViewTextBoxColumn.DataPropertyName = "tax"
        Me.TaxDataGridViewTextBoxColumn.HeaderText = "tax"
        Me.TaxDataGridViewTextBoxColumn.Name = "TaxDataGridViewTextBoxColumn"
        '
        'CurrencyDataGridViewTextBoxColumn
        '
        Me.CurrencyDataGridViewTextBoxColumn.DataPropertyName = "currency"
        Me.CurrencyDataGridViewTextBoxColumn.HeaderText = "currency"
        Me.CurrencyDataGridViewTextBoxColumn.Name = "CurrencyDataGridViewTextBoxColumn"
        '
        'QuantityDataGridViewTextBoxColumn1
        '
        Me.QuantityDataGridViewTextBoxColumn1.DataPropertyName = "quantity"
        Me.QuantityDataGridViewTextBoxColumn1.HeaderText = "quantity"
        Me.QuantityDataGridViewTextBoxColumn1.Name = "QuantityDataGridViewTextBoxColumn1"
        '
        'DatemodifiedDataGridViewTextBoxColumn
        '
        Me.DatemodifiedDataGridViewTextBoxColumn.DataPropertyName = "datemodified"
        Me.DatemodifiedDataGridViewTextBoxColumn.HeaderText = "datemodified"
        Me.DatemodifiedDataGridViewTextBoxColumn.Name = "DatemodifiedDataGridViewTextBoxColumn"
        '
        'SellingPriceDataGridViewTextBoxColumn1
        '
        Me.SellingPriceDataGridViewTextBoxColumn1.DataPropertyName = "selling price"
        Me.SellingPriceDataGridViewTextBoxColumn1.HeaderText = "selling price"
        Me.SellingPriceDataGridViewTextBoxColumn1.Name = "SellingPriceDataGridViewTextBoxColumn1"
        '
        'SearchtheinventoryDataGridViewTextBoxColumn
        '
        Me.SearchtheinventoryDataGridViewTextBoxColumn.DataPropertyName = "searchtheinventory"
        Me.SearchtheinventoryDataGridViewTextBoxColumn.HeaderText = "searchtheinventory"
        Me.SearchtheinventoryDataGridViewTextBoxColumn.Name = "SearchtheinventoryDataGridViewTextBoxColumn"
        '
        'EndofwarrantyDataGridViewTextBoxColumn
        '
        Me.EndofwarrantyDataGridViewTextBoxColumn.DataPropertyName = "endofwarranty"
        Me.EndofwarrantyDataGridViewTextBoxColumn.HeaderText = "endofwarranty"
        Me.EndofwarrantyDataGridViewTextBoxColumn.Name = "EndofwarrantyDataGridViewTextBoxColumn"
        '
        'CountryoforiginDataGridViewTextBoxColumn
        '
        Me.CountryoforiginDataGridViewTextBoxColumn.DataPropertyName = "countryoforigin"
        Me.CountryoforiginDataGridViewTextBoxColumn.HeaderText = "countryoforigin"
        Me.CountryoforiginDataGridViewTextBoxColumn.Name = "CountryoforiginDataGridViewTextBoxColumn"
        '
        'WarehouseDataGridViewTextBoxColumn
        '
        Me.WarehouseDataGridViewTextBoxColumn.DataPropertyName = "warehouse"
        Me.WarehouseDataGridViewTextBoxColumn.HeaderText = "warehouse"
        Me.WarehouseDataGridViewTextBoxColumn.Name = "WarehouseDataGridViewTextBoxColumn"
        '
        'SubmitedbyDataGridViewTextBoxColumn
        '
        Me.SubmitedbyDataGridViewTextBoxColumn.DataPropertyName = "submitedby"
        Me.SubmitedbyDataGridViewTextBoxColumn.HeaderText = "submitedby"
        Me.SubmitedbyDataGridViewTextBoxColumn.Name = "SubmitedbyDataGridViewTextBoxColumn"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.TextBox81)
        Me.TabPage4.Controls.Add(Me.Button24)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.PictureBox3)
        Me.TabPage4.Controls.Add(Me.Button63)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.TextBox19)
        Me.TabPage4.Controls.Add(Me.Button25)
        Me.TabPage4.Controls.Add(Me.Button55)
        Me.TabPage4.Controls.Add(Me.Button40)
        Me.TabPage4.Controls.Add(Me.Button41)
        Me.TabPage4.Controls.Add(Me.Button54)
        Me.TabPage4.Controls.Add(Me.DataGridView3)
        Me.TabPage4.Controls.Add(Me.BindingNavigator3)
        Me.TabPage4.Controls.Add(Me.DataGridView7)
        '
        'TextBox84
        '
        Me.TextBox84.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox84.Location = New System.Drawing.Point(1102, 15)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(271, 23)
        Me.TextBox84.TabIndex = 300
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(642, 235)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(48, 15)
        Me.Label61.TabIndex = 299
        Me.Label61.Text = "Gender:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label95.Location = New System.Drawing.Point(642, 74)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(93, 15)
        Me.Label95.TabIndex = 298
        Me.Label95.Text = "Cost per Month:"
        '
        'TextBox78
        '
        Me.TextBox78.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox78.Location = New System.Drawing.Point(812, 72)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(230, 23)
        Me.TextBox78.TabIndex = 261
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Full Time", "Part Time"})
        Me.ComboBox8.Location = New System.Drawing.Point(812, 177)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(230, 23)
        Me.ComboBox8.TabIndex = 266
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label93.Location = New System.Drawing.Point(642, 177)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(115, 15)
        Me.Label93.TabIndex = 297
        Me.Label93.Text = "Full Time/Part Time:"
        '
        'TextBox75
        '
        Me.TextBox75.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox75.Location = New System.Drawing.Point(812, 365)
        Me.TextBox75.Multiline = True
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(230, 39)
        Me.TextBox75.TabIndex = 272
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox76.Location = New System.Drawing.Point(812, 316)
        Me.TextBox76.Multiline = True
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(230, 38)
        Me.TextBox76.TabIndex = 271
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label92.Location = New System.Drawing.Point(642, 363)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(142, 15)
        Me.Label92.TabIndex = 296
        Me.Label92.Text = "Correspondence Address:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label91.Location = New System.Drawing.Point(640, 316)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(113, 15)
        Me.Label91.TabIndex = 295
        Me.Label91.Text = "Pernament Address:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label90.Location = New System.Drawing.Point(642, 290)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(133, 15)
        Me.Label90.TabIndex = 294
        Me.Label90.Text = "Social Security Number:"
        '
        'TextBox74
        '
        Me.TextBox74.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox74.Location = New System.Drawing.Point(812, 288)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(230, 23)
        Me.TextBox74.TabIndex = 270
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(642, 102)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(98, 15)
        Me.Label89.TabIndex = 293
        Me.Label89.Text = "Manager's name:"
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox73.Location = New System.Drawing.Point(812, 100)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(230, 23)
        Me.TextBox73.TabIndex = 262
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label86.Location = New System.Drawing.Point(642, 260)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(127, 15)
        Me.Label86.TabIndex = 292
        Me.Label86.Text = "Bank account number:"
        '
        'TextBox71
        '
        Me.TextBox71.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox71.Location = New System.Drawing.Point(812, 260)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(230, 23)
        Me.TextBox71.TabIndex = 269
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Male", "Female"})
        Me.ComboBox7.Location = New System.Drawing.Point(812, 233)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(230, 23)
        Me.ComboBox7.TabIndex = 268
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label94.Location = New System.Drawing.Point(642, 125)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 15)
        Me.Label94.TabIndex = 291
        Me.Label94.Text = "Location:"
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox77.Location = New System.Drawing.Point(812, 125)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(230, 23)
        Me.TextBox77.TabIndex = 263
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Married", "Single"})
        Me.ComboBox6.Location = New System.Drawing.Point(812, 206)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(230, 23)
        Me.ComboBox6.TabIndex = 267
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label87.Location = New System.Drawing.Point(642, 154)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(73, 15)
        Me.Label87.TabIndex = 290
        Me.Label87.Text = "Department:"
        '
        'TextBox72
        '
        Me.TextBox72.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox72.Location = New System.Drawing.Point(812, 151)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(230, 23)
        Me.TextBox72.TabIndex = 264
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(1379, 11)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(70, 24)
        Me.Button12.TabIndex = 265
        Me.Button12.Text = "Add"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label107.Location = New System.Drawing.Point(1048, 14)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(47, 15)
        Me.Label107.TabIndex = 288
        Me.Label107.Text = "Picture:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label102.Location = New System.Drawing.Point(642, 206)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(82, 15)
        Me.Label102.TabIndex = 287
        Me.Label102.Text = "Marital Status:"
        '
        'TextBox82
        '
        Me.TextBox82.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox82.Location = New System.Drawing.Point(365, 240)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(255, 23)
        Me.TextBox82.TabIndex = 255
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label101.Location = New System.Drawing.Point(234, 240)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(125, 32)
        Me.Label101.TabIndex = 286
        Me.Label101.Text = "Business Telephone number:"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"YES", "NO"})
        Me.ComboBox5.Location = New System.Drawing.Point(364, 335)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(257, 23)
        Me.ComboBox5.TabIndex = 258
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label106.Location = New System.Drawing.Point(233, 336)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(126, 34)
        Me.Label106.TabIndex = 285
        Me.Label106.Text = "Contract of Indefinite Duration"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Active", "Not Active"})
        Me.ComboBox4.Location = New System.Drawing.Point(364, 309)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(257, 23)
        Me.ComboBox4.TabIndex = 257
        '
        'DateTimePicker12
        '
        Me.DateTimePicker12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker12.Location = New System.Drawing.Point(812, 14)
        Me.DateTimePicker12.Name = "DateTimePicker12"
        Me.DateTimePicker12.Size = New System.Drawing.Size(230, 23)
        Me.DateTimePicker12.TabIndex = 259
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label104.Location = New System.Drawing.Point(640, 18)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(93, 15)
        Me.Label104.TabIndex = 284
        Me.Label104.Text = "End of Contract:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label105.Location = New System.Drawing.Point(234, 281)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(86, 15)
        Me.Label105.TabIndex = 283
        Me.Label105.Text = "Contract since:"
        '
        'DateTimePicker11
        '
        Me.DateTimePicker11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker11.Location = New System.Drawing.Point(364, 281)
        Me.DateTimePicker11.Name = "DateTimePicker11"
        Me.DateTimePicker11.Size = New System.Drawing.Size(258, 23)
        Me.DateTimePicker11.TabIndex = 256
        '
        'TextBox108
        '
        Me.TextBox108.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox108.Location = New System.Drawing.Point(366, 178)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(255, 23)
        Me.TextBox108.TabIndex = 253
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label128.Location = New System.Drawing.Point(234, 178)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(53, 15)
        Me.Label128.TabIndex = 282
        Me.Label128.Text = "Country:"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label129.Location = New System.Drawing.Point(234, 153)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(39, 15)
        Me.Label129.TabIndex = 281
        Me.Label129.Text = "Email:"
        '
        'TextBox109
        '
        Me.TextBox109.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox109.Location = New System.Drawing.Point(366, 153)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(255, 23)
        Me.TextBox109.TabIndex = 252
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label130.Location = New System.Drawing.Point(234, 127)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(74, 15)
        Me.Label130.TabIndex = 280
        Me.Label130.Text = "Job Position:"
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox110.Location = New System.Drawing.Point(366, 127)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(255, 23)
        Me.TextBox110.TabIndex = 251
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label99.Location = New System.Drawing.Point(235, 309)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(51, 15)
        Me.Label99.TabIndex = 279
        Me.Label99.Text = "Is Active"
        '
        'TextBox83
        '
        Me.TextBox83.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox83.Location = New System.Drawing.Point(365, 204)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(255, 23)
        Me.TextBox83.TabIndex = 254
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label100.Location = New System.Drawing.Point(234, 204)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(125, 32)
        Me.Label100.TabIndex = 278
        Me.Label100.Text = "Personal Telephone number:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label103.Location = New System.Drawing.Point(642, 46)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(86, 15)
        Me.Label103.TabIndex = 277
        Me.Label103.Text = "Brutto Income:"
        '
        'TextBox86
        '
        Me.TextBox86.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox86.Location = New System.Drawing.Point(812, 44)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(230, 23)
        Me.TextBox86.TabIndex = 260
        '
        'TextBox90
        '
        Me.TextBox90.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox90.Location = New System.Drawing.Point(366, 96)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(256, 23)
        Me.TextBox90.TabIndex = 250
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label108.Location = New System.Drawing.Point(234, 18)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(76, 15)
        Me.Label108.TabIndex = 276
        Me.Label108.Text = "Employee ID:"
        '
        'TextBox91
        '
        Me.TextBox91.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox91.Location = New System.Drawing.Point(367, 70)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(255, 23)
        Me.TextBox91.TabIndex = 249
        '
        'TextBox92
        '
        Me.TextBox92.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox92.Location = New System.Drawing.Point(367, 44)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(255, 23)
        Me.TextBox92.TabIndex = 248
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label110.Location = New System.Drawing.Point(234, 102)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(57, 15)
        Me.Label110.TabIndex = 275
        Me.Label110.Text = "Surname:"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label111.Location = New System.Drawing.Point(234, 76)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(80, 15)
        Me.Label111.TabIndex = 274
        Me.Label111.Text = "Middle name:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label112.Location = New System.Drawing.Point(234, 47)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(65, 15)
        Me.Label112.TabIndex = 273
        Me.Label112.Text = "First name:"
        '
        'TextBox93
        '
        Me.TextBox93.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox93.Location = New System.Drawing.Point(366, 18)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(256, 23)
        Me.TextBox93.TabIndex = 247
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Gray
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(1102, 40)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(271, 211)
        Me.PictureBox4.TabIndex = 289
        Me.PictureBox4.TabStop = False
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(222, 416)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(90, 25)
        Me.Button65.TabIndex = 412
        Me.Button65.Text = "Load"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(322, 421)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(44, 13)
        Me.Label62.TabIndex = 413
        Me.Label62.Text = "Search:"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(372, 418)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(160, 20)
        Me.TextBox45.TabIndex = 414
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(538, 416)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(90, 25)
        Me.Button64.TabIndex = 415
        Me.Button64.Text = "Search"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(648, 416)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(90, 25)
        Me.Button57.TabIndex = 416
        Me.Button57.Text = "New"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(748, 416)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(90, 25)
        Me.Button42.TabIndex = 417
        Me.Button42.Text = "Save new"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(848, 416)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(90, 25)
        Me.Button43.TabIndex = 418
        Me.Button43.Text = "Update"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(948, 416)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(90, 25)
        Me.Button56.TabIndex = 419
        Me.Button56.Text = "Delete"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(222, 451)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(1020, 200)
        Me.DataGridView4.TabIndex = 420
        '
        'BindingNavigator5
        '
        Me.BindingNavigator5.AddNewItem = Me.ToolStripButton43
        Me.BindingNavigator5.BindingSource = Me.EmployeesBindingSource
        Me.BindingNavigator5.CountItem = Me.ToolStripLabel4
        Me.BindingNavigator5.DeleteItem = Me.ToolStripButton44
        Me.BindingNavigator5.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton43, Me.ToolStripLabel4, Me.ToolStripButton44, Me.ToolStripButton45, Me.ToolStripSeparator16, Me.ToolStripButton53, Me.ToolStripButton54, Me.ToolStripTextBox4, Me.ToolStripButton55, Me.ToolStripButton56, Me.ToolStripSeparator17})
        Me.BindingNavigator5.Location = New System.Drawing.Point(222, 661)
        Me.BindingNavigator5.MoveFirstItem = Me.ToolStripButton53
        Me.BindingNavigator5.MoveLastItem = Me.ToolStripButton56
        Me.BindingNavigator5.MoveNextItem = Me.ToolStripButton55
        Me.BindingNavigator5.MovePreviousItem = Me.ToolStripButton54
        Me.BindingNavigator5.Name = "BindingNavigator5"
        Me.BindingNavigator5.PositionItem = Me.ToolStripTextBox4
        Me.BindingNavigator5.Size = New System.Drawing.Size(420, 25)
        Me.BindingNavigator5.TabIndex = 421
        Me.BindingNavigator5.Text = "BindingNavigator5"
        '
        'ToolStripButton43
        '
        Me.ToolStripButton43.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton43.Name = "ToolStripButton43"
        Me.ToolStripButton43.Text = "Add new"
        '
        'ToolStripButton44
        '
        Me.ToolStripButton44.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton44.Name = "ToolStripButton44"
        Me.ToolStripButton44.Text = "Delete"
        '
        'ToolStripButton45
        '
        Me.ToolStripButton45.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton45.Name = "ToolStripButton45"
        Me.ToolStripButton45.Text = "Save"
        '
        'ToolStripButton53
        '
        Me.ToolStripButton53.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton53.Name = "ToolStripButton53"
        Me.ToolStripButton53.Text = "First"
        '
        'ToolStripButton54
        '
        Me.ToolStripButton54.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton54.Name = "ToolStripButton54"
        Me.ToolStripButton54.Text = "Previous"
        '
        'ToolStripButton55
        '
        Me.ToolStripButton55.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton55.Name = "ToolStripButton55"
        Me.ToolStripButton55.Text = "Next"
        '
        'ToolStripButton56
        '
        Me.ToolStripButton56.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton56.Name = "ToolStripButton56"
        Me.ToolStripButton56.Text = "Last"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Text = "of {0}"
        Me.ToolStripLabel4.ToolTipText = "Total number of items"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.AccessibleName = "Position"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox4.Text = "0"
        Me.ToolStripTextBox4.ToolTipText = "Current position"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBox84)
        Me.TabPage6.Controls.Add(Me.Label61)
        Me.TabPage6.Controls.Add(Me.Label95)
        Me.TabPage6.Controls.Add(Me.TextBox78)
        Me.TabPage6.Controls.Add(Me.ComboBox8)
        Me.TabPage6.Controls.Add(Me.Label93)
        Me.TabPage6.Controls.Add(Me.TextBox75)
        Me.TabPage6.Controls.Add(Me.TextBox76)
        Me.TabPage6.Controls.Add(Me.Label92)
        Me.TabPage6.Controls.Add(Me.Label91)
        Me.TabPage6.Controls.Add(Me.Label90)
        Me.TabPage6.Controls.Add(Me.TextBox74)
        Me.TabPage6.Controls.Add(Me.Label89)
        Me.TabPage6.Controls.Add(Me.TextBox73)
        Me.TabPage6.Controls.Add(Me.Label86)
        Me.TabPage6.Controls.Add(Me.TextBox71)
        Me.TabPage6.Controls.Add(Me.ComboBox7)
        Me.TabPage6.Controls.Add(Me.Label94)
        Me.TabPage6.Controls.Add(Me.TextBox77)
        Me.TabPage6.Controls.Add(Me.ComboBox6)
        Me.TabPage6.Controls.Add(Me.Label87)
        Me.TabPage6.Controls.Add(Me.TextBox72)
        Me.TabPage6.Controls.Add(Me.Button12)
        Me.TabPage6.Controls.Add(Me.Label107)
        Me.TabPage6.Controls.Add(Me.Label102)
        Me.TabPage6.Controls.Add(Me.TextBox82)
        Me.TabPage6.Controls.Add(Me.Label101)
        Me.TabPage6.Controls.Add(Me.ComboBox5)
        Me.TabPage6.Controls.Add(Me.Label106)
        Me.TabPage6.Controls.Add(Me.ComboBox4)
        Me.TabPage6.Controls.Add(Me.DateTimePicker12)
        Me.TabPage6.Controls.Add(Me.Label104)
        Me.TabPage6.Controls.Add(Me.Label105)
        Me.TabPage6.Controls.Add(Me.DateTimePicker11)
        Me.TabPage6.Controls.Add(Me.TextBox108)
        Me.TabPage6.Controls.Add(Me.Label128)
        Me.TabPage6.Controls.Add(Me.Label129)
        Me.TabPage6.Controls.Add(Me.TextBox109)
        Me.TabPage6.Controls.Add(Me.Label130)
        Me.TabPage6.Controls.Add(Me.TextBox110)
        Me.TabPage6.Controls.Add(Me.Label99)
        Me.TabPage6.Controls.Add(Me.TextBox83)
        Me.TabPage6.Controls.Add(Me.Label100)
        Me.TabPage6.Controls.Add(Me.Label103)
        Me.TabPage6.Controls.Add(Me.TextBox86)
        Me.TabPage6.Controls.Add(Me.TextBox90)
        Me.TabPage6.Controls.Add(Me.Label108)
        Me.TabPage6.Controls.Add(Me.TextBox91)
        Me.TabPage6.Controls.Add(Me.TextBox92)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.TextBox93)
        Me.TabPage6.Controls.Add(Me.PictureBox4)
        Me.TabPage6.Controls.Add(Me.Button65)
        Me.TabPage6.Controls.Add(Me.Label62)
        Me.TabPage6.Controls.Add(Me.TextBox45)
        Me.TabPage6.Controls.Add(Me.Button64)
        Me.TabPage6.Controls.Add(Me.Button57)
        Me.TabPage6.Controls.Add(Me.Button42)
        Me.TabPage6.Controls.Add(Me.Button43)
        Me.TabPage6.Controls.Add(Me.Button56)
        Me.TabPage6.Controls.Add(Me.DataGridView4)
        Me.TabPage6.Controls.Add(Me.BindingNavigator5)
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox40)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.TextBox36)
        Me.GroupBox17.Controls.Add(Me.TextBox1)
        Me.GroupBox17.Controls.Add(Me.Label40)
        Me.GroupBox17.Controls.Add(Me.Label41)
        Me.GroupBox17.Controls.Add(Me.TextBox27)
        Me.GroupBox17.Controls.Add(Me.Label42)
        Me.GroupBox17.Controls.Add(Me.TextBox28)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox17.Location = New System.Drawing.Point(646, 22)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(483, 155)
        Me.GroupBox17.TabIndex = 283
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Paid To Party"
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox40.Location = New System.Drawing.Point(189, 48)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(255, 23)
        Me.TextBox40.TabIndex = 7
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label56.Location = New System.Drawing.Point(4, 51)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(179, 18)
        Me.Label56.TabIndex = 238
        Me.Label56.Text = "Paid To Party Account Number:"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox36.Location = New System.Drawing.Point(189, 22)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(255, 23)
        Me.TextBox36.TabIndex = 6
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox1.Location = New System.Drawing.Point(189, 129)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(255, 23)
        Me.TextBox1.TabIndex = 10
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label40.Location = New System.Drawing.Point(7, 132)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 15)
        Me.Label40.TabIndex = 163
        Me.Label40.Text = "Country:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(7, 108)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 15)
        Me.Label41.TabIndex = 162
        Me.Label41.Text = "City:"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox27.Location = New System.Drawing.Point(189, 102)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(255, 23)
        Me.TextBox27.TabIndex = 9
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(4, 78)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 15)
        Me.Label42.TabIndex = 160
        Me.Label42.Text = "Address:"
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox28.Location = New System.Drawing.Point(189, 75)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(255, 23)
        Me.TextBox28.TabIndex = 8
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(4, 25)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 15)
        Me.Label44.TabIndex = 86
        Me.Label44.Text = "Paid to:"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label51)
        Me.GroupBox16.Controls.Add(Me.TextBox35)
        Me.GroupBox16.Controls.Add(Me.Label50)
        Me.GroupBox16.Controls.Add(Me.Label52)
        Me.GroupBox16.Controls.Add(Me.TextBox37)
        Me.GroupBox16.Controls.Add(Me.DateTimePicker5)
        Me.GroupBox16.Controls.Add(Me.Label39)
        Me.GroupBox16.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox16.Controls.Add(Me.Label43)
        Me.GroupBox16.Controls.Add(Me.TextBox30)
        Me.GroupBox16.Controls.Add(Me.TextBox31)
        Me.GroupBox16.Controls.Add(Me.Label45)
        Me.GroupBox16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox16.Location = New System.Drawing.Point(227, 187)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(412, 211)
        Me.GroupBox16.TabIndex = 282
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Ammount"
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label51.Location = New System.Drawing.Point(12, 42)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 15)
        Me.Label51.TabIndex = 205
        Me.Label51.Text = "Tax %:"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox35.Location = New System.Drawing.Point(145, 179)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(256, 23)
        Me.TextBox35.TabIndex = 14
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label50.Location = New System.Drawing.Point(14, 179)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(67, 15)
        Me.Label50.TabIndex = 174
        Me.Label50.Text = "Created by:"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label52.Location = New System.Drawing.Point(12, 119)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(107, 34)
        Me.Label52.TabIndex = 172
        Me.Label52.Text = "Name of the product/service:"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox37.Location = New System.Drawing.Point(145, 123)
        Me.TextBox37.Multiline = True
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(255, 50)
        Me.TextBox37.TabIndex = 13
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker5.Location = New System.Drawing.Point(144, 67)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(256, 23)
        Me.DateTimePicker5.TabIndex = 11
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(13, 95)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(58, 15)
        Me.Label39.TabIndex = 166
        Me.Label39.Text = "Due Date:"
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker4.Location = New System.Drawing.Point(145, 95)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(255, 23)
        Me.DateTimePicker4.TabIndex = 12
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label43.Location = New System.Drawing.Point(13, 72)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(81, 15)
        Me.Label43.TabIndex = 159
        Me.Label43.Text = "Date received:"
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox30.Location = New System.Drawing.Point(146, 39)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(255, 23)
        Me.TextBox30.TabIndex = 5
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox31.Location = New System.Drawing.Point(145, 13)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(256, 23)
        Me.TextBox31.TabIndex = 4
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(15, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 15)
        Me.Label45.TabIndex = 84
        Me.Label45.Text = "Ammount:"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label46)
        Me.GroupBox15.Controls.Add(Me.TextBox29)
        Me.GroupBox15.Controls.Add(Me.Label57)
        Me.GroupBox15.Controls.Add(Me.TextBox43)
        Me.GroupBox15.Controls.Add(Me.TextBox32)
        Me.GroupBox15.Controls.Add(Me.TextBox33)
        Me.GroupBox15.Controls.Add(Me.Label47)
        Me.GroupBox15.Controls.Add(Me.Label48)
        Me.GroupBox15.Controls.Add(Me.Label49)
        Me.GroupBox15.Controls.Add(Me.TextBox34)
        Me.GroupBox15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBox15.Location = New System.Drawing.Point(235, 18)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(405, 159)
        Me.GroupBox15.TabIndex = 281
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Expense information"
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(7, 49)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(52, 15)
        Me.Label46.TabIndex = 169
        Me.Label46.Text = "Expense:"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox29.Location = New System.Drawing.Point(137, 46)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(256, 23)
        Me.TextBox29.TabIndex = 1
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(6, 126)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(96, 15)
        Me.Label57.TabIndex = 112
        Me.Label57.Text = " Invoice number:"
        '
        'TextBox43
        '
        Me.TextBox43.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox43.Location = New System.Drawing.Point(137, 127)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(256, 23)
        Me.TextBox43.TabIndex = 15
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox32.Location = New System.Drawing.Point(138, 98)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(255, 23)
        Me.TextBox32.TabIndex = 3
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox33.Location = New System.Drawing.Point(138, 72)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(255, 23)
        Me.TextBox33.TabIndex = 2
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(7, 101)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(95, 15)
        Me.Label47.TabIndex = 79
        Me.Label47.Text = "Type of expense:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(7, 75)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(56, 15)
        Me.Label48.TabIndex = 78
        Me.Label48.Text = "Quantity:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(6, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(66, 15)
        Me.Label49.TabIndex = 77
        Me.Label49.Text = "Expense ID:"
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox34.Location = New System.Drawing.Point(137, 20)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(256, 23)
        Me.TextBox34.TabIndex = 0
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Regular", "Ad Hoc"})
        Me.ComboBox9.Location = New System.Drawing.Point(835, 408)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(294, 23)
        Me.ComboBox9.TabIndex = 275
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label55.Location = New System.Drawing.Point(649, 412)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(140, 15)
        Me.Label55.TabIndex = 279
        Me.Label55.Text = "Regular/Ad Hoc expense:"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(649, 216)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(147, 32)
        Me.Label53.TabIndex = 278
        Me.Label53.Text = "Scan preview (double click to open):"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(1043, 191)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(86, 23)
        Me.Button10.TabIndex = 277
        Me.Button10.Text = "Add"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox39.Location = New System.Drawing.Point(835, 191)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(199, 23)
        Me.TextBox39.TabIndex = 274
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(649, 190)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(59, 15)
        Me.Label54.TabIndex = 276
        Me.Label54.Text = "Add scan:"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Gray
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(835, 220)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(294, 179)
        Me.PictureBox6.TabIndex = 280
        Me.PictureBox6.TabStop = False
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(222, 443)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(90, 25)
        Me.Button66.TabIndex = 422
        Me.Button66.Text = "Load"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(322, 448)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(44, 13)
        Me.Label63.TabIndex = 423
        Me.Label63.Text = "Search:"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(372, 445)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(160, 20)
        Me.TextBox46.TabIndex = 424
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(538, 443)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(90, 25)
        Me.Button30.TabIndex = 425
        Me.Button30.Text = "Search"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(648, 443)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(90, 25)
        Me.Button27.TabIndex = 426
        Me.Button27.Text = "New"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(748, 443)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(90, 25)
        Me.Button44.TabIndex = 427
        Me.Button44.Text = "Save new"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(848, 443)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(90, 25)
        Me.Button45.TabIndex = 428
        Me.Button45.Text = "Update"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(948, 443)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(90, 25)
        Me.Button48.TabIndex = 429
        Me.Button48.Text = "Delete"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Location = New System.Drawing.Point(222, 478)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(1020, 200)
        Me.DataGridView5.TabIndex = 430
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.AddNewItem = Me.ToolStripButton29
        Me.BindingNavigator4.BindingSource = Me.ExpensesBindingSource
        Me.BindingNavigator4.CountItem = Me.ToolStripLabel3
        Me.BindingNavigator4.DeleteItem = Me.ToolStripButton30
        Me.BindingNavigator4.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton29, Me.ToolStripLabel3, Me.ToolStripButton30, Me.ToolStripButton31, Me.ToolStripSeparator12, Me.ToolStripButton39, Me.ToolStripButton40, Me.ToolStripTextBox3, Me.ToolStripButton41, Me.ToolStripButton42, Me.ToolStripSeparator13})
        Me.BindingNavigator4.Location = New System.Drawing.Point(222, 688)
        Me.BindingNavigator4.MoveFirstItem = Me.ToolStripButton39
        Me.BindingNavigator4.MoveLastItem = Me.ToolStripButton42
        Me.BindingNavigator4.MoveNextItem = Me.ToolStripButton41
        Me.BindingNavigator4.MovePreviousItem = Me.ToolStripButton40
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.PositionItem = Me.ToolStripTextBox3
        Me.BindingNavigator4.Size = New System.Drawing.Size(420, 25)
        Me.BindingNavigator4.TabIndex = 431
        Me.BindingNavigator4.Text = "BindingNavigator4"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Text = "Add new"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Text = "Delete"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.Text = "Save"
        '
        'ToolStripButton39
        '
        Me.ToolStripButton39.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton39.Name = "ToolStripButton39"
        Me.ToolStripButton39.Text = "First"
        '
        'ToolStripButton40
        '
        Me.ToolStripButton40.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton40.Name = "ToolStripButton40"
        Me.ToolStripButton40.Text = "Previous"
        '
        'ToolStripButton41
        '
        Me.ToolStripButton41.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton41.Name = "ToolStripButton41"
        Me.ToolStripButton41.Text = "Next"
        '
        'ToolStripButton42
        '
        Me.ToolStripButton42.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton42.Name = "ToolStripButton42"
        Me.ToolStripButton42.Text = "Last"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "of {0}"
        Me.ToolStripLabel3.ToolTipText = "Total number of items"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.AccessibleName = "Position"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Current position"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox17)
        Me.TabPage9.Controls.Add(Me.GroupBox16)
        Me.TabPage9.Controls.Add(Me.GroupBox15)
        Me.TabPage9.Controls.Add(Me.ComboBox9)
        Me.TabPage9.Controls.Add(Me.Label55)
        Me.TabPage9.Controls.Add(Me.Label53)
        Me.TabPage9.Controls.Add(Me.Button10)
        Me.TabPage9.Controls.Add(Me.TextBox39)
        Me.TabPage9.Controls.Add(Me.Label54)
        Me.TabPage9.Controls.Add(Me.PictureBox6)
        Me.TabPage9.Controls.Add(Me.Button66)
        Me.TabPage9.Controls.Add(Me.Label63)
        Me.TabPage9.Controls.Add(Me.TextBox46)
        Me.TabPage9.Controls.Add(Me.Button30)
        Me.TabPage9.Controls.Add(Me.Button27)
        Me.TabPage9.Controls.Add(Me.Button44)
        Me.TabPage9.Controls.Add(Me.Button45)
        Me.TabPage9.Controls.Add(Me.Button48)
        Me.TabPage9.Controls.Add(Me.DataGridView5)
        Me.TabPage9.Controls.Add(Me.BindingNavigator4)
        CType(Me.DatabaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator6.ResumeLayout(False)
        Me.BindingNavigator6.PerformLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NaviBar9.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage1.PerformLayout()
        Me.NaviBar2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.NaviBar3.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.NaviBar4.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.NaviBar5.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.NaviBar6.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.NaviBar7.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.NaviBar1.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.NaviBar8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.tabControl1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator5.ResumeLayout(False)
        Me.BindingNavigator5.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator4.ResumeLayout(False)
        Me.BindingNavigator4.PerformLayout()
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1280, 900)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.Ribbon1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Management"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
