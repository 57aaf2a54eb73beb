<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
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
        Me.Ribbon1 = New System.Windows.Forms.Ribbon()
        Me.RibbonTab1 = New System.Windows.Forms.RibbonTab()
        Me.RibbonPanel1 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton1 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton7 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton2 = New System.Windows.Forms.RibbonButton()
        Me.RibbonPanel2 = New System.Windows.Forms.RibbonPanel()
        Me.RibbonButton3 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton4 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton5 = New System.Windows.Forms.RibbonButton()
        Me.RibbonButton6 = New System.Windows.Forms.RibbonButton()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GroupBox17.Location = New System.Drawing.Point(436, 187)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(483, 155)
        Me.GroupBox17.TabIndex = 283
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Paid To Party"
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
        Me.GroupBox16.Location = New System.Drawing.Point(17, 352)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(412, 211)
        Me.GroupBox16.TabIndex = 282
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Ammount"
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
        Me.GroupBox15.Location = New System.Drawing.Point(25, 183)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(405, 159)
        Me.GroupBox15.TabIndex = 281
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Expense information"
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
        Me.ComboBox9.Location = New System.Drawing.Point(625, 573)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(294, 23)
        Me.ComboBox9.TabIndex = 275
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label55.Location = New System.Drawing.Point(439, 577)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(140, 15)
        Me.Label55.TabIndex = 279
        Me.Label55.Text = "Regular/Ad Hoc expense:"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(439, 381)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(147, 32)
        Me.Label53.TabIndex = 278
        Me.Label53.Text = "Scan preview (double click to open):"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(833, 356)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(86, 23)
        Me.Button10.TabIndex = 277
        Me.Button10.Text = "Add"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox39.Location = New System.Drawing.Point(625, 356)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(199, 23)
        Me.TextBox39.TabIndex = 274
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(439, 355)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(59, 15)
        Me.Label54.TabIndex = 276
        Me.Label54.Text = "Add scan:"
        '
        'Ribbon1
        '
        Me.Ribbon1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Ribbon1.Location = New System.Drawing.Point(0, 0)
        Me.Ribbon1.Minimized = False
        Me.Ribbon1.Name = "Ribbon1"
        '
        '
        '
        Me.Ribbon1.OrbDropDown.BorderRoundness = 8
        Me.Ribbon1.OrbDropDown.Location = New System.Drawing.Point(0, 0)
        Me.Ribbon1.OrbDropDown.Name = ""
        Me.Ribbon1.OrbDropDown.Size = New System.Drawing.Size(527, 447)
        Me.Ribbon1.OrbDropDown.TabIndex = 0
        Me.Ribbon1.OrbImage = Nothing
        Me.Ribbon1.OrbStyle = System.Windows.Forms.RibbonOrbStyle.Office_2010
        Me.Ribbon1.OrbVisible = False
        Me.Ribbon1.QuickAcessToolbar.Visible = False
        Me.Ribbon1.RibbonTabFont = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.Ribbon1.Size = New System.Drawing.Size(935, 166)
        Me.Ribbon1.TabIndex = 284
        Me.Ribbon1.Tabs.Add(Me.RibbonTab1)
        Me.Ribbon1.TabsMargin = New System.Windows.Forms.Padding(12, 26, 20, 0)
        Me.Ribbon1.Text = "Ribbon1"
        Me.Ribbon1.ThemeColor = System.Windows.Forms.RibbonTheme.Blue
        '
        'RibbonTab1
        '
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel1)
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel2)
        Me.RibbonTab1.Text = "Expenses - Invoices Received"
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.Items.Add(Me.RibbonButton1)
        Me.RibbonPanel1.Items.Add(Me.RibbonButton7)
        Me.RibbonPanel1.Items.Add(Me.RibbonButton2)
        Me.RibbonPanel1.Text = "Save/Close"
        '
        'RibbonButton1
        '
        Me.RibbonButton1.Image = My.Resources.Resources.save32
        Me.RibbonButton1.SmallImage = CType(resources.GetObject("RibbonButton1.SmallImage"), System.Drawing.Image)
        Me.RibbonButton1.Text = "Save"
        '
        'RibbonButton7
        '
        Me.RibbonButton7.Image = My.Resources.Resources.prepare32
        Me.RibbonButton7.SmallImage = CType(resources.GetObject("RibbonButton7.SmallImage"), System.Drawing.Image)
        Me.RibbonButton7.Text = "Update"
        '
        'RibbonButton2
        '
        Me.RibbonButton2.Image = My.Resources.Resources.close32
        Me.RibbonButton2.SmallImage = CType(resources.GetObject("RibbonButton2.SmallImage"), System.Drawing.Image)
        Me.RibbonButton2.Text = "Close"
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.Items.Add(Me.RibbonButton3)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton4)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton5)
        Me.RibbonPanel2.Items.Add(Me.RibbonButton6)
        Me.RibbonPanel2.Text = "Export Document"
        '
        'RibbonButton3
        '
        Me.RibbonButton3.Image = My.Resources.Resources.print32
        Me.RibbonButton3.SmallImage = CType(resources.GetObject("RibbonButton3.SmallImage"), System.Drawing.Image)
        Me.RibbonButton3.Text = "Print"
        '
        'RibbonButton4
        '
        Me.RibbonButton4.Image = My.Resources.Resources.printpreview32
        Me.RibbonButton4.SmallImage = CType(resources.GetObject("RibbonButton4.SmallImage"), System.Drawing.Image)
        Me.RibbonButton4.Text = "Print preview"
        '
        'RibbonButton5
        '
        Me.RibbonButton5.Image = CType(resources.GetObject("RibbonButton5.Image"), System.Drawing.Image)
        Me.RibbonButton5.SmallImage = CType(resources.GetObject("RibbonButton5.SmallImage"), System.Drawing.Image)
        Me.RibbonButton5.Text = "Export to Excel"
        '
        'RibbonButton6
        '
        Me.RibbonButton6.Image = CType(resources.GetObject("RibbonButton6.Image"), System.Drawing.Image)
        Me.RibbonButton6.SmallImage = CType(resources.GetObject("RibbonButton6.SmallImage"), System.Drawing.Image)
        Me.RibbonButton6.Text = "Export to PDF"
        Me.RibbonButton6.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Gray
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Location = New System.Drawing.Point(625, 385)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(294, 179)
        Me.PictureBox6.TabIndex = 280
        Me.PictureBox6.TabStop = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 617)
        Me.Controls.Add(Me.Ribbon1)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.PictureBox6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Expenses - Invoices Received"
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Ribbon1 As System.Windows.Forms.Ribbon
    Friend WithEvents RibbonTab1 As System.Windows.Forms.RibbonTab
    Friend WithEvents RibbonPanel1 As System.Windows.Forms.RibbonPanel
    Friend WithEvents RibbonPanel2 As System.Windows.Forms.RibbonPanel
    Friend WithEvents RibbonButton1 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton2 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton3 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton4 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton5 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton6 As System.Windows.Forms.RibbonButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents RibbonButton7 As System.Windows.Forms.RibbonButton
End Class
