' Declares the controls of a Windows Forms main window: a menu strip, a tab control with several
' pages, Guifreaks navigation bars, a ribbon, binding navigators, grids, a chart and a status bar
' per business area, plus data-binding components for a user table. The controls are Friend
' WithEvents fields, so handlers in the class can attach through Handles clauses that name them.
' When the form loads, five table adapters each fill one table in a separate typed dataset
' (customers, invoices, inventory, employees, expenses), so bound controls have rows before the
' user acts. Two public strings hold database location text that other code can set or read, and a
' class-level DataRow field keeps a row across handler calls.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Menu strip and its items; a Click handler binds to an item through a Handles clause naming
    ''' the field, so renaming a field here without renaming it in the Handles clause breaks that
    ''' binding.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministratívnaZónaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoznamUžívateľovToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveniaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktualizáciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgrameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktualizáciaProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The trailing 1 only keeps this field distinct from OProgrameToolStripMenuItem; they are
    ''' separate items, and a handler on one does not fire for the other.
    ''' </summary>
    Friend WithEvents OProgrameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' VB identifiers are case-insensitive, so a new field named TabPage1 would collide with
    ''' tabPage1 even though the casing differs.
    ''' </summary>
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button numbers here and below follow creation order in the designer, not screen order or
    ''' function, so a button's role comes only from the handler attached to it.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A BindingSource sits between a dataset table and bound controls and tracks a current row, so
    ''' controls bound to the same source move together when its Position changes.
    ''' </summary>
    Friend WithEvents DatabaseDataSetBindingSource As BindingSource
    Friend WithEvents DatabaseDataSet As DatabaseDataSet
    Friend WithEvents TbluserBindingSource As BindingSource
    ''' <summary>
    ''' The generated table adapter moves rows between the database and DatabaseDataSet only when
    ''' its Fill or Update is called; the dataset holds no rows from it until then.
    ''' </summary>
    Friend WithEvents Tbl_userTableAdapter As DatabaseDataSetTableAdapters.tbl_userTableAdapter
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    ''' <summary>
    ''' Each NaviBar holds NaviBands, and a band holds NaviGroups. Checked lists and other content
    ''' sit inside the groups, and this band-and-group layout repeats on the later tab pages.
    ''' </summary>
    Friend WithEvents NaviBar2 As Guifreaks.NavigationBar.NaviBar
    Friend WithEvents NaviBand5 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviGroup5 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents NaviGroup6 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents CheckedListBox2 As CheckedListBox
    Friend WithEvents NaviBand6 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviGroup7 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents NaviGroup8 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents NaviBand7 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviBand8 As Guifreaks.NavigationBar.NaviBand
    ''' <summary>
    ''' The legacy StatusBar shows its StatusBarPanel items only when ShowPanels is true; otherwise
    ''' it shows its single Text value.
    ''' </summary>
    Friend WithEvents StatusBarCustomers As StatusBar
    Friend WithEvents StatusBarPanel1 As StatusBarPanel
    Friend WithEvents StatusBarPanel2 As StatusBarPanel
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents NaviBar3 As Guifreaks.NavigationBar.NaviBar
    Friend WithEvents NaviBand9 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviGroup9 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents NaviGroup10 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents CheckedListBox3 As CheckedListBox
    Friend WithEvents NaviBand10 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviBand11 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviBand12 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents NaviBar4 As Guifreaks.NavigationBar.NaviBar
    Friend WithEvents NaviBand13 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviGroup11 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents NaviGroup12 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents CheckedListBox4 As CheckedListBox
    Friend WithEvents NaviBand14 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviBand15 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviBand16 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents NaviBar5 As Guifreaks.NavigationBar.NaviBar
    Friend WithEvents NaviBand17 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviGroup13 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents NaviGroup14 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents CheckedListBox5 As CheckedListBox
    Friend WithEvents NaviBand18 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviBand19 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviBand20 As Guifreaks.NavigationBar.NaviBand
    ''' <summary>
    ''' Chart11 draws whatever points are in its Series collection. It shows nothing until series
    ''' are added or bound.
    ''' </summary>
    Friend WithEvents Chart11 As DataVisualization.Charting.Chart
    ''' <summary>
    ''' Several binding sources over the user table each keep their own position, filter and sort,
    ''' so moving one does not move controls bound to another.
    ''' </summary>
    Friend WithEvents TbluserBindingSource2 As BindingSource
    Friend WithEvents TbluserBindingSource1 As BindingSource
    Friend WithEvents TbluserBindingSource5 As BindingSource
    Friend WithEvents TbluserBindingSource3 As BindingSource
    Friend WithEvents TbluserBindingSource4 As BindingSource
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents PictureBox2 As PictureBox
    ''' <summary>
    ''' The navigator's move, add and delete buttons act on whatever BindingSource is assigned to
    ''' its BindingSource property. The count label and position box refresh from that source.
    ''' </summary>
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    ''' <summary>
    ''' These standard New, Open, Print, Cut, Copy, Paste, Help and Save buttons are plain
    ''' ToolStripButtons with no built-in action; they only do something through a Click handler.
    ''' </summary>
    Friend WithEvents NewToolStripButton As ToolStripButton
    Friend WithEvents OpenToolStripButton As ToolStripButton
    Friend WithEvents PrintToolStripButton As ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As ToolStripButton
    Friend WithEvents CopyToolStripButton As ToolStripButton
    Friend WithEvents PasteToolStripButton As ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    ''' <summary>
    ''' The position box shows a 1-based position. With the source at index 2 it shows 3, and typing
    ''' 5 moves the source to index 4.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents SaveToolStripButton As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TbluserBindingSource6 As BindingSource
    ''' <summary>
    ''' Labels, text boxes and DateTimePicker2 for editing record details; DateTimePicker2 always
    ''' holds a date value, while the text boxes hold free text.
    ''' </summary>
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox26 As TextBox
    ''' <summary>
    ''' The last tab page repeats the navigation-bar pattern with NaviBar7.
    ''' </summary>
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents NaviBar7 As Guifreaks.NavigationBar.NaviBar
    Friend WithEvents NaviBand25 As Guifreaks.NavigationBar.NaviBand
    Friend WithEvents NaviGroup17 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents NaviGroup18 As Guifreaks.NavigationBar.NaviGroup
    Friend WithEvents CheckedListBox7 As CheckedListBox
    Friend WithEvents NaviBand26 As Guifreaks.NavigationBar.NaviBand
    ''' <summary>
    ''' Text boxes are paired with labels and buttons on this page; the pairing comes from designer
    ''' placement, not from anything in the field names.
    ''' </summary>
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents Label58 As Label
    Friend WithEvents Button61 As Button
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents Label60 As Label
    Friend WithEvents Button64 As Button
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents Label62 As Label
    Friend WithEvents Button30 As Button
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents Label63 As Label
    ''' <summary>
    ''' The second navigator uses generic ToolStripButton names, so which button moves next or
    ''' deletes is set by the navigator's MoveNextItem, DeleteItem and similar properties, not by
    ''' the field number.
    ''' </summary>
    Friend WithEvents BindingNavigator2 As BindingNavigator
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton4 As ToolStripButton
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton6 As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As ToolStripButton
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton10 As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As ToolStripButton
    Friend WithEvents ToolStripButton12 As ToolStripButton
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripButton13 As ToolStripButton
    Friend WithEvents ToolStripButton14 As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Each area has its own status bar. Invoices has one panel, and inventory, employees and
    ''' expenses have two each, so each can show its own record counts or messages.
    ''' </summary>
    Friend WithEvents StatusBarInvoices As StatusBar
    Friend WithEvents InvoicesStatusBarPanel As StatusBarPanel
    Friend WithEvents StatusBarInventory As StatusBar
    Friend WithEvents InventoryStatusBarPanel As StatusBarPanel
    Friend WithEvents InventoryStatusBarPanel1 As StatusBarPanel
    Friend WithEvents StatusBarEmployees As StatusBar
    Friend WithEvents EmployeesStatusBarPanel As StatusBarPanel
    Friend WithEvents EmployeesStatusBarPanel1 As StatusBarPanel
    Friend WithEvents StatusBarExpenses As StatusBar
    Friend WithEvents ExpensesStatusBarPanel As StatusBarPanel
    Friend WithEvents ExpensesStatusBarPanel1 As StatusBarPanel
    ''' <summary>
    ''' The third navigator follows the same scheme as the second, with items numbered from
    ''' ToolStripButton15 onward.
    ''' </summary>
    Friend WithEvents BindingNavigator3 As BindingNavigator
    Friend WithEvents ToolStripButton15 As ToolStripButton
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripButton16 As ToolStripButton
    Friend WithEvents ToolStripButton17 As ToolStripButton
    Friend WithEvents ToolStripButton18 As ToolStripButton
    Friend WithEvents ToolStripButton19 As ToolStripButton
    Friend WithEvents ToolStripButton20 As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton21 As ToolStripButton
    Friend WithEvents ToolStripButton22 As ToolStripButton
    Friend WithEvents ToolStripButton23 As ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton24 As ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton25 As ToolStripButton
    Friend WithEvents ToolStripButton26 As ToolStripButton
    Friend WithEvents ToolStripTextBox2 As ToolStripTextBox
    Friend WithEvents ToolStripButton27 As ToolStripButton
    Friend WithEvents ToolStripButton28 As ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These grid columns take their data from the bound table column named in each one's
    ''' DataPropertyName; if that property does not match a column in the table, its cells stay
    ''' empty.
    ''' </summary>
    Friend WithEvents ItemidDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameinventoryDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents InternaldescriptionDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ManufacturerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CategoryDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Buttons and text boxes added to the pages.
    ''' </summary>
    Friend WithEvents Button31 As Button
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents Button50 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button62 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Label150 As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents PictureBox7 As PictureBox
    ''' <summary>
    ''' Ribbon1 holds RibbonTabs, a tab holds RibbonPanels, and a panel holds items such as
    ''' RibbonButton. RibbonOrbMenuItem1 belongs to the ribbon's orb drop-down rather than to a tab.
    ''' </summary>
    Friend WithEvents Ribbon1 As Ribbon
    Friend WithEvents RibbonTab1 As RibbonTab
    Friend WithEvents RibbonPanel1 As RibbonPanel
    Friend WithEvents RibbonTab2 As RibbonTab
    Friend WithEvents RibbonTab3 As RibbonTab
    Friend WithEvents RibbonTab4 As RibbonTab
    Friend WithEvents RibbonTab5 As RibbonTab
    Friend WithEvents RibbonTab6 As RibbonTab
    Friend WithEvents RibbonTab7 As RibbonTab
    Friend WithEvents RibbonOrbMenuItem1 As RibbonOrbMenuItem
    Friend WithEvents RibbonButton1 As RibbonButton
    Friend WithEvents RibbonButton2 As RibbonButton
    Friend WithEvents RibbonButton3 As RibbonButton
    Friend WithEvents RibbonButton4 As RibbonButton
    Friend WithEvents RibbonButton5 As RibbonButton
    ''' <summary>
    ''' Group boxes only frame and group child controls. Disabling one also disables everything
    ''' inside it.
    ''' </summary>
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    ''' <summary>
    ''' FontDialog1's Font property only reflects the user's choice when ShowDialog returns
    ''' DialogResult.OK.
    ''' </summary>
    Friend WithEvents FontDialog1 As FontDialog
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label160 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents RibbonTab9 As RibbonTab
    Friend WithEvents RibbonTab10 As RibbonTab

    ''' <summary>
    ''' Public so other forms or modules can assign them; like any String field they are Nothing
    ''' until something sets them.
    ''' </summary>
    Public dblocation As String
    Public dblocationfull As String

    ''' <summary>
    ''' Dim at class level makes this a Private field that keeps its DataRow between event handler
    ''' calls; it is Nothing until assigned.
    ''' </summary>
    Dim LastDataRow As DataRow

    ''' <summary>
    ''' Runs once before the form is first shown. The Fill calls run one after another, so an
    ''' exception from one stops the rest and leaves the later tables empty.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each table lives in its own dataset instance. A DataRelation can only link tables in the
        ' same DataSet, so relations between customers and invoices are not available across these
        ' instances.
        Me.CustomersTableAdapter.Fill(Me.DatabaseDataSet2.Customers)
        Me.InvoicesTableAdapter.Fill(Me.DatabaseDataSet1.Invoices)
        Me.InventoryTableAdapter.Fill(Me.DatabaseDataSet7.Inventory)
        Me.EmployeesTableAdapter.Fill(Me.DatabaseDataSet5.Employees)
        ' Expenses is filled last, so it is the first table left empty if an earlier Fill throws.
        Me.ExpensesTableAdapter.Fill(Me.DatabaseDataSet6.Expenses)
    End Sub
End Class
