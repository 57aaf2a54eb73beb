<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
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
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox84
        '
        Me.TextBox84.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox84.Location = New System.Drawing.Point(892, 180)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(271, 23)
        Me.TextBox84.TabIndex = 300
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label61.Location = New System.Drawing.Point(432, 400)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(48, 15)
        Me.Label61.TabIndex = 299
        Me.Label61.Text = "Gender:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label95.Location = New System.Drawing.Point(432, 239)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(93, 15)
        Me.Label95.TabIndex = 298
        Me.Label95.Text = "Cost per Month:"
        '
        'TextBox78
        '
        Me.TextBox78.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox78.Location = New System.Drawing.Point(602, 237)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(230, 23)
        Me.TextBox78.TabIndex = 261
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(602, 342)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(230, 23)
        Me.ComboBox8.TabIndex = 266
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label93.Location = New System.Drawing.Point(432, 342)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(115, 15)
        Me.Label93.TabIndex = 297
        Me.Label93.Text = "Full Time/Part Time:"
        '
        'TextBox75
        '
        Me.TextBox75.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox75.Location = New System.Drawing.Point(602, 530)
        Me.TextBox75.Multiline = True
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(230, 39)
        Me.TextBox75.TabIndex = 272
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox76.Location = New System.Drawing.Point(602, 481)
        Me.TextBox76.Multiline = True
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(230, 38)
        Me.TextBox76.TabIndex = 271
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label92.Location = New System.Drawing.Point(432, 528)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(142, 15)
        Me.Label92.TabIndex = 296
        Me.Label92.Text = "Correspondence Address:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label91.Location = New System.Drawing.Point(430, 481)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(113, 15)
        Me.Label91.TabIndex = 295
        Me.Label91.Text = "Pernament Address:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label90.Location = New System.Drawing.Point(432, 455)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(133, 15)
        Me.Label90.TabIndex = 294
        Me.Label90.Text = "Social Security Number:"
        '
        'TextBox74
        '
        Me.TextBox74.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox74.Location = New System.Drawing.Point(602, 453)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(230, 23)
        Me.TextBox74.TabIndex = 270
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(432, 267)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(98, 15)
        Me.Label89.TabIndex = 293
        Me.Label89.Text = "Manager's name:"
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox73.Location = New System.Drawing.Point(602, 265)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(230, 23)
        Me.TextBox73.TabIndex = 262
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label86.Location = New System.Drawing.Point(432, 425)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(127, 15)
        Me.Label86.TabIndex = 292
        Me.Label86.Text = "Bank account number:"
        '
        'TextBox71
        '
        Me.TextBox71.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox71.Location = New System.Drawing.Point(602, 425)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(230, 23)
        Me.TextBox71.TabIndex = 269
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(602, 398)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(230, 23)
        Me.ComboBox7.TabIndex = 268
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label94.Location = New System.Drawing.Point(432, 290)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 15)
        Me.Label94.TabIndex = 291
        Me.Label94.Text = "Location:"
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox77.Location = New System.Drawing.Point(602, 290)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(230, 23)
        Me.TextBox77.TabIndex = 263
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(602, 371)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(230, 23)
        Me.ComboBox6.TabIndex = 267
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label87.Location = New System.Drawing.Point(432, 319)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(73, 15)
        Me.Label87.TabIndex = 290
        Me.Label87.Text = "Department:"
        '
        'TextBox72
        '
        Me.TextBox72.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox72.Location = New System.Drawing.Point(602, 316)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(230, 23)
        Me.TextBox72.TabIndex = 264
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(1169, 176)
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
        Me.Label107.Location = New System.Drawing.Point(838, 179)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(47, 15)
        Me.Label107.TabIndex = 288
        Me.Label107.Text = "Picture:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label102.Location = New System.Drawing.Point(432, 371)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(82, 15)
        Me.Label102.TabIndex = 287
        Me.Label102.Text = "Marital Status:"
        '
        'TextBox82
        '
        Me.TextBox82.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox82.Location = New System.Drawing.Point(155, 405)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(255, 23)
        Me.TextBox82.TabIndex = 255
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label101.Location = New System.Drawing.Point(24, 405)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(125, 32)
        Me.Label101.TabIndex = 286
        Me.Label101.Text = "Business Telephone number:"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(154, 500)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(257, 23)
        Me.ComboBox5.TabIndex = 258
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label106.Location = New System.Drawing.Point(23, 501)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(126, 34)
        Me.Label106.TabIndex = 285
        Me.Label106.Text = "Contract of Indefinite Duration"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(154, 474)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(257, 23)
        Me.ComboBox4.TabIndex = 257
        '
        'DateTimePicker12
        '
        Me.DateTimePicker12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker12.Location = New System.Drawing.Point(602, 179)
        Me.DateTimePicker12.Name = "DateTimePicker12"
        Me.DateTimePicker12.Size = New System.Drawing.Size(230, 23)
        Me.DateTimePicker12.TabIndex = 259
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label104.Location = New System.Drawing.Point(430, 183)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(93, 15)
        Me.Label104.TabIndex = 284
        Me.Label104.Text = "End of Contract:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label105.Location = New System.Drawing.Point(24, 446)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(86, 15)
        Me.Label105.TabIndex = 283
        Me.Label105.Text = "Contract since:"
        '
        'DateTimePicker11
        '
        Me.DateTimePicker11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DateTimePicker11.Location = New System.Drawing.Point(154, 446)
        Me.DateTimePicker11.Name = "DateTimePicker11"
        Me.DateTimePicker11.Size = New System.Drawing.Size(258, 23)
        Me.DateTimePicker11.TabIndex = 256
        '
        'TextBox108
        '
        Me.TextBox108.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox108.Location = New System.Drawing.Point(156, 343)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(255, 23)
        Me.TextBox108.TabIndex = 253
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label128.Location = New System.Drawing.Point(24, 343)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(53, 15)
        Me.Label128.TabIndex = 282
        Me.Label128.Text = "Country:"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label129.Location = New System.Drawing.Point(24, 318)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(39, 15)
        Me.Label129.TabIndex = 281
        Me.Label129.Text = "Email:"
        '
        'TextBox109
        '
        Me.TextBox109.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox109.Location = New System.Drawing.Point(156, 318)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(255, 23)
        Me.TextBox109.TabIndex = 252
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label130.Location = New System.Drawing.Point(24, 292)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(74, 15)
        Me.Label130.TabIndex = 280
        Me.Label130.Text = "Job Position:"
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox110.Location = New System.Drawing.Point(156, 292)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(255, 23)
        Me.TextBox110.TabIndex = 251
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label99.Location = New System.Drawing.Point(25, 474)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(51, 15)
        Me.Label99.TabIndex = 279
        Me.Label99.Text = "Is Active"
        '
        'TextBox83
        '
        Me.TextBox83.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox83.Location = New System.Drawing.Point(155, 369)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(255, 23)
        Me.TextBox83.TabIndex = 254
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label100.Location = New System.Drawing.Point(24, 369)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(125, 32)
        Me.Label100.TabIndex = 278
        Me.Label100.Text = "Personal Telephone number:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label103.Location = New System.Drawing.Point(432, 211)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(86, 15)
        Me.Label103.TabIndex = 277
        Me.Label103.Text = "Brutto Income:"
        '
        'TextBox86
        '
        Me.TextBox86.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox86.Location = New System.Drawing.Point(602, 209)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(230, 23)
        Me.TextBox86.TabIndex = 260
        '
        'TextBox90
        '
        Me.TextBox90.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox90.Location = New System.Drawing.Point(156, 261)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(256, 23)
        Me.TextBox90.TabIndex = 250
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label108.Location = New System.Drawing.Point(24, 183)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(76, 15)
        Me.Label108.TabIndex = 276
        Me.Label108.Text = "Employee ID:"
        '
        'TextBox91
        '
        Me.TextBox91.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox91.Location = New System.Drawing.Point(157, 235)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(255, 23)
        Me.TextBox91.TabIndex = 249
        '
        'TextBox92
        '
        Me.TextBox92.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox92.Location = New System.Drawing.Point(157, 209)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(255, 23)
        Me.TextBox92.TabIndex = 248
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label110.Location = New System.Drawing.Point(24, 267)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(57, 15)
        Me.Label110.TabIndex = 275
        Me.Label110.Text = "Surname:"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label111.Location = New System.Drawing.Point(24, 241)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(80, 15)
        Me.Label111.TabIndex = 274
        Me.Label111.Text = "Middle name:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label112.Location = New System.Drawing.Point(24, 212)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(65, 15)
        Me.Label112.TabIndex = 273
        Me.Label112.Text = "First name:"
        '
        'TextBox93
        '
        Me.TextBox93.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TextBox93.Location = New System.Drawing.Point(156, 183)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(256, 23)
        Me.TextBox93.TabIndex = 247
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
        Me.Ribbon1.Size = New System.Drawing.Size(1264, 170)
        Me.Ribbon1.TabIndex = 301
        Me.Ribbon1.Tabs.Add(Me.RibbonTab1)
        Me.Ribbon1.TabsMargin = New System.Windows.Forms.Padding(12, 26, 20, 0)
        Me.Ribbon1.Text = "Ribbon1"
        Me.Ribbon1.ThemeColor = System.Windows.Forms.RibbonTheme.Blue
        '
        'RibbonTab1
        '
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel1)
        Me.RibbonTab1.Panels.Add(Me.RibbonPanel2)
        Me.RibbonTab1.Text = "Employees"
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
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Gray
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(892, 205)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(271, 211)
        Me.PictureBox4.TabIndex = 289
        Me.PictureBox4.TabStop = False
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
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 595)
        Me.Controls.Add(Me.Ribbon1)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.DateTimePicker12)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.DateTimePicker11)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.PictureBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Employees"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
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
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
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
