<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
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
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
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
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Ribbon1.OrbDropDown.Enabled = False
        Me.Ribbon1.OrbDropDown.Location = New System.Drawing.Point(0, 0)
        Me.Ribbon1.OrbDropDown.Name = ""
        Me.Ribbon1.OrbDropDown.Size = New System.Drawing.Size(527, 447)
        Me.Ribbon1.OrbDropDown.TabIndex = 0
        Me.Ribbon1.OrbImage = Nothing
        Me.Ribbon1.OrbStyle = System.Windows.Forms.RibbonOrbStyle.Office_2010
        Me.Ribbon1.OrbVisible = False
        Me.Ribbon1.QuickAcessToolbar.DropDownButtonVisible = False
        Me.Ribbon1.RibbonTabFont = New System.Drawing.Font("Trebuchet MS", 9.0!)
        Me.Ribbon1.Size = New System.Drawing.Size(1154, 165)
        Me.Ribbon1.TabIndex = 228
        Me.Ribbon1.Tabs.Add(Me.RibbonTab1)
        Me.Ribbon1.TabsMargin = New System.Windows.Forms.Padding(12, 26, 20, 0)
        Me.Ribbon1.Text = "Ribbon1"
        Me.Ribbon1.ThemeColor = System.Windows.Forms.RibbonTheme.Blue
        '
        'RibbonTab1
        '
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel1)
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel2)
        Me.RibbonTab1.Text = "Customers"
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
        Me.RibbonButton3.Image = My.Resources.Resources.printquick32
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
        Me.GroupBox8.Location = New System.Drawing.Point(12, 188)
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
        Me.GroupBox9.Location = New System.Drawing.Point(675, 188)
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
        Me.GroupBox10.Location = New System.Drawing.Point(345, 188)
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
        Me.ComboBox11.Location = New System.Drawing.Point(125, 170)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(191, 23)
        Me.ComboBox11.TabIndex = 16
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox12.FormattingEnabled = True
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
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1154, 532)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.Ribbon1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customers"
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Ribbon1 As System.Windows.Forms.Ribbon
    Friend WithEvents RibbonTab1 As System.Windows.Forms.RibbonTab
    Friend WithEvents RibbonPanel1 As System.Windows.Forms.RibbonPanel
    Friend WithEvents RibbonPanel2 As System.Windows.Forms.RibbonPanel
    Friend WithEvents RibbonButton1 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton2 As System.Windows.Forms.RibbonButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RibbonButton3 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton4 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton5 As System.Windows.Forms.RibbonButton
    Friend WithEvents RibbonButton6 As System.Windows.Forms.RibbonButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents RibbonButton7 As System.Windows.Forms.RibbonButton
End Class
