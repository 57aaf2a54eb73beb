<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZákazníciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoznamZákazníkovToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TržbyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkladToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpätnéReakcieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrafyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministratívnaZónaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoznamUžívateľovToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NastaveniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MajetokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KnihaJázdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZamestnanciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoznamZamestnancovToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktualizáciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktualizáciaProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgrameToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ZákazníciToolStripMenuItem, Me.AdministratívnaZónaToolStripMenuItem, Me.NastaveniaToolStripMenuItem, Me.MajetokToolStripMenuItem, Me.KnihaJázdToolStripMenuItem, Me.ZamestnanciToolStripMenuItem, Me.AktualizáciaToolStripMenuItem, Me.OProgrameToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(954, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.FileToolStripMenuItem.Text = "Súbor"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save as"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ZákazníciToolStripMenuItem
        '
        Me.ZákazníciToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoznamZákazníkovToolStripMenuItem, Me.TržbyToolStripMenuItem, Me.SkladToolStripMenuItem, Me.SpätnéReakcieToolStripMenuItem, Me.GrafyToolStripMenuItem})
        Me.ZákazníciToolStripMenuItem.Name = "ZákazníciToolStripMenuItem"
        Me.ZákazníciToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.ZákazníciToolStripMenuItem.Text = "Zákazníci"
        '
        'ZoznamZákazníkovToolStripMenuItem
        '
        Me.ZoznamZákazníkovToolStripMenuItem.Name = "ZoznamZákazníkovToolStripMenuItem"
        Me.ZoznamZákazníkovToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ZoznamZákazníkovToolStripMenuItem.Text = "Zoznam zákazníkov"
        '
        'TržbyToolStripMenuItem
        '
        Me.TržbyToolStripMenuItem.Name = "TržbyToolStripMenuItem"
        Me.TržbyToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.TržbyToolStripMenuItem.Text = "Tržby"
        '
        'SkladToolStripMenuItem
        '
        Me.SkladToolStripMenuItem.Name = "SkladToolStripMenuItem"
        Me.SkladToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SkladToolStripMenuItem.Text = "Sklad"
        '
        'SpätnéReakcieToolStripMenuItem
        '
        Me.SpätnéReakcieToolStripMenuItem.Name = "SpätnéReakcieToolStripMenuItem"
        Me.SpätnéReakcieToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SpätnéReakcieToolStripMenuItem.Text = "Spätné reakcie"
        '
        'GrafyToolStripMenuItem
        '
        Me.GrafyToolStripMenuItem.Name = "GrafyToolStripMenuItem"
        Me.GrafyToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.GrafyToolStripMenuItem.Text = "Grafy + štatistiky"
        '
        'AdministratívnaZónaToolStripMenuItem
        '
        Me.AdministratívnaZónaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoznamUžívateľovToolStripMenuItem})
        Me.AdministratívnaZónaToolStripMenuItem.Name = "AdministratívnaZónaToolStripMenuItem"
        Me.AdministratívnaZónaToolStripMenuItem.Size = New System.Drawing.Size(131, 20)
        Me.AdministratívnaZónaToolStripMenuItem.Text = "Administratívna zóna"
        '
        'ZoznamUžívateľovToolStripMenuItem
        '
        Me.ZoznamUžívateľovToolStripMenuItem.Name = "ZoznamUžívateľovToolStripMenuItem"
        Me.ZoznamUžívateľovToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ZoznamUžívateľovToolStripMenuItem.Text = "Zoznam užívateľov"
        '
        'NastaveniaToolStripMenuItem
        '
        Me.NastaveniaToolStripMenuItem.Name = "NastaveniaToolStripMenuItem"
        Me.NastaveniaToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.NastaveniaToolStripMenuItem.Text = "Nastavenia"
        '
        'MajetokToolStripMenuItem
        '
        Me.MajetokToolStripMenuItem.Name = "MajetokToolStripMenuItem"
        Me.MajetokToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.MajetokToolStripMenuItem.Text = "Majetok"
        '
        'KnihaJázdToolStripMenuItem
        '
        Me.KnihaJázdToolStripMenuItem.Name = "KnihaJázdToolStripMenuItem"
        Me.KnihaJázdToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.KnihaJázdToolStripMenuItem.Text = "Kniha jázd"
        '
        'ZamestnanciToolStripMenuItem
        '
        Me.ZamestnanciToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoznamZamestnancovToolStripMenuItem})
        Me.ZamestnanciToolStripMenuItem.Name = "ZamestnanciToolStripMenuItem"
        Me.ZamestnanciToolStripMenuItem.Size = New System.Drawing.Size(87, 20)
        Me.ZamestnanciToolStripMenuItem.Text = "Zamestnanci"
        '
        'ZoznamZamestnancovToolStripMenuItem
        '
        Me.ZoznamZamestnancovToolStripMenuItem.Name = "ZoznamZamestnancovToolStripMenuItem"
        Me.ZoznamZamestnancovToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ZoznamZamestnancovToolStripMenuItem.Text = "Zoznam zamestnancov"
        '
        'AktualizáciaToolStripMenuItem
        '
        Me.AktualizáciaToolStripMenuItem.Name = "AktualizáciaToolStripMenuItem"
        Me.AktualizáciaToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.AktualizáciaToolStripMenuItem.Text = "Aktualizácia"
        '
        'OProgrameToolStripMenuItem
        '
        Me.OProgrameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AktualizáciaProgramuToolStripMenuItem, Me.OProgrameToolStripMenuItem1})
        Me.OProgrameToolStripMenuItem.Name = "OProgrameToolStripMenuItem"
        Me.OProgrameToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.OProgrameToolStripMenuItem.Text = "Nápoveda"
        '
        'AktualizáciaProgramuToolStripMenuItem
        '
        Me.AktualizáciaProgramuToolStripMenuItem.Name = "AktualizáciaProgramuToolStripMenuItem"
        Me.AktualizáciaProgramuToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AktualizáciaProgramuToolStripMenuItem.Text = "Aktualizácia programu"
        '
        'OProgrameToolStripMenuItem1
        '
        Me.OProgrameToolStripMenuItem1.Name = "OProgrameToolStripMenuItem1"
        Me.OProgrameToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.OProgrameToolStripMenuItem1.Text = "O programe"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 21)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Logged in as:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.Label2.Location = New System.Drawing.Point(122, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 21)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Owner of the licence:"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(220, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(635, 287)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(954, 453)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYLATRA Management System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZákazníciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoznamZákazníkovToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TržbyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkladToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpätnéReakcieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrafyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministratívnaZónaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoznamUžívateľovToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveniaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgrameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktualizáciaProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgrameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MajetokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktualizáciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents KnihaJázdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZamestnanciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoznamZamestnancovToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
