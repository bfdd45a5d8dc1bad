<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.gkodtb = New System.Windows.Forms.TextBox()
        Me.previewpb = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.finishbtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualPositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddPointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.xpostb = New System.Windows.Forms.TextBox()
        Me.ypostb = New System.Windows.Forms.TextBox()
        Me.addshapebtn = New System.Windows.Forms.Button()
        Me.addlinebtn = New System.Windows.Forms.Button()
        Me.pointpositionbtn = New System.Windows.Forms.Button()
        Me.addpointbtn = New System.Windows.Forms.Button()
        Me.shapenametb = New System.Windows.Forms.TextBox()
        Me.lineidtb = New System.Windows.Forms.TextBox()
        Me.pointerposlabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.safeheighttb = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pointpanel = New System.Windows.Forms.Panel()
        Me.drildepthtb = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.parameterspanel = New System.Windows.Forms.Panel()
        Me.spindspeednud = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.feedratetb = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.engravingtabbtn = New System.Windows.Forms.Button()
        Me.drillingtabbtn = New System.Windows.Forms.Button()
        Me.shapelinesettingspanel = New System.Windows.Forms.Panel()
        CType(Me.previewpb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pointpanel.SuspendLayout()
        Me.parameterspanel.SuspendLayout()
        CType(Me.spindspeednud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.shapelinesettingspanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'gkodtb
        '
        Me.gkodtb.BackColor = System.Drawing.Color.White
        Me.gkodtb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.gkodtb.Font = New System.Drawing.Font("Mulish", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gkodtb.Location = New System.Drawing.Point(8, 30)
        Me.gkodtb.Multiline = True
        Me.gkodtb.Name = "gkodtb"
        Me.gkodtb.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.gkodtb.Size = New System.Drawing.Size(433, 696)
        Me.gkodtb.TabIndex = 0
        '
        'previewpb
        '
        Me.previewpb.BackColor = System.Drawing.Color.White
        Me.previewpb.BackgroundImage = CType(resources.GetObject("previewpb.BackgroundImage"), System.Drawing.Image)
        Me.previewpb.Dock = System.Windows.Forms.DockStyle.Right
        Me.previewpb.Location = New System.Drawing.Point(818, 25)
        Me.previewpb.Name = "previewpb"
        Me.previewpb.Size = New System.Drawing.Size(532, 704)
        Me.previewpb.TabIndex = 1
        Me.previewpb.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.finishbtn)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.gkodtb)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(449, 704)
        Me.Panel1.TabIndex = 2
        '
        'finishbtn
        '
        Me.finishbtn.BackColor = System.Drawing.SystemColors.Control
        Me.finishbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.finishbtn.FlatAppearance.BorderSize = 0
        Me.finishbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.finishbtn.Font = New System.Drawing.Font("Mulish", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.finishbtn.Location = New System.Drawing.Point(328, 645)
        Me.finishbtn.Name = "finishbtn"
        Me.finishbtn.Size = New System.Drawing.Size(90, 28)
        Me.finishbtn.TabIndex = 17
        Me.finishbtn.Text = "Finish"
        Me.finishbtn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(104, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(241, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "(Sadrzaj izlaznog G-koda ce se pojaviti ovde)"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1350, 25)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Mulish", 9.0!)
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 21)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.NewToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NewToolStripMenuItem.Font = New System.Drawing.Font("Mulish", 9.0!)
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.OpenToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OpenToolStripMenuItem.Font = New System.Drawing.Font("Mulish", 9.0!)
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.SaveToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveToolStripMenuItem.Font = New System.Drawing.Font("Mulish", 9.0!)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ExitToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Mulish", 9.0!)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.EditToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualPositionToolStripMenuItem, Me.AddPointToolStripMenuItem})
        Me.EditToolStripMenuItem.Font = New System.Drawing.Font("Mulish", 9.0!)
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(41, 21)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ManualPositionToolStripMenuItem
        '
        Me.ManualPositionToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ManualPositionToolStripMenuItem.Image = CType(resources.GetObject("ManualPositionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ManualPositionToolStripMenuItem.Name = "ManualPositionToolStripMenuItem"
        Me.ManualPositionToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ManualPositionToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.ManualPositionToolStripMenuItem.Text = "Manual Position"
        '
        'AddPointToolStripMenuItem
        '
        Me.AddPointToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.AddPointToolStripMenuItem.Name = "AddPointToolStripMenuItem"
        Me.AddPointToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.AddPointToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.AddPointToolStripMenuItem.Text = "Add Point"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Mulish", 9.0!)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(46, 21)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.AboutToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Mulish", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 22)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Current Shape"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Mulish", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Line ID"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Mulish", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(-4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Point"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Mulish", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(214, 22)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Enter position for new point"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(38, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 15)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "x position"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(38, 153)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 15)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "y position"
        '
        'xpostb
        '
        Me.xpostb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xpostb.Font = New System.Drawing.Font("Mulish", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.xpostb.Location = New System.Drawing.Point(154, 107)
        Me.xpostb.MaxLength = 6
        Me.xpostb.Name = "xpostb"
        Me.xpostb.Size = New System.Drawing.Size(72, 16)
        Me.xpostb.TabIndex = 11
        Me.xpostb.Text = "0"
        Me.xpostb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ypostb
        '
        Me.ypostb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ypostb.Font = New System.Drawing.Font("Mulish", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ypostb.Location = New System.Drawing.Point(154, 152)
        Me.ypostb.MaxLength = 6
        Me.ypostb.Name = "ypostb"
        Me.ypostb.Size = New System.Drawing.Size(72, 16)
        Me.ypostb.TabIndex = 12
        Me.ypostb.Text = "0"
        Me.ypostb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'addshapebtn
        '
        Me.addshapebtn.BackColor = System.Drawing.Color.Transparent
        Me.addshapebtn.BackgroundImage = CType(resources.GetObject("addshapebtn.BackgroundImage"), System.Drawing.Image)
        Me.addshapebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.addshapebtn.FlatAppearance.BorderSize = 0
        Me.addshapebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addshapebtn.Location = New System.Drawing.Point(230, -1)
        Me.addshapebtn.Name = "addshapebtn"
        Me.addshapebtn.Size = New System.Drawing.Size(22, 22)
        Me.addshapebtn.TabIndex = 13
        Me.addshapebtn.UseVisualStyleBackColor = False
        '
        'addlinebtn
        '
        Me.addlinebtn.BackColor = System.Drawing.Color.Transparent
        Me.addlinebtn.BackgroundImage = CType(resources.GetObject("addlinebtn.BackgroundImage"), System.Drawing.Image)
        Me.addlinebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.addlinebtn.FlatAppearance.BorderSize = 0
        Me.addlinebtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addlinebtn.Location = New System.Drawing.Point(129, 53)
        Me.addlinebtn.Name = "addlinebtn"
        Me.addlinebtn.Size = New System.Drawing.Size(22, 22)
        Me.addlinebtn.TabIndex = 14
        Me.addlinebtn.UseVisualStyleBackColor = False
        '
        'pointpositionbtn
        '
        Me.pointpositionbtn.BackColor = System.Drawing.Color.Transparent
        Me.pointpositionbtn.BackgroundImage = CType(resources.GetObject("pointpositionbtn.BackgroundImage"), System.Drawing.Image)
        Me.pointpositionbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pointpositionbtn.FlatAppearance.BorderSize = 0
        Me.pointpositionbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pointpositionbtn.Location = New System.Drawing.Point(243, 128)
        Me.pointpositionbtn.Name = "pointpositionbtn"
        Me.pointpositionbtn.Size = New System.Drawing.Size(22, 22)
        Me.pointpositionbtn.TabIndex = 15
        Me.pointpositionbtn.UseVisualStyleBackColor = False
        '
        'addpointbtn
        '
        Me.addpointbtn.BackColor = System.Drawing.Color.White
        Me.addpointbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.addpointbtn.FlatAppearance.BorderSize = 0
        Me.addpointbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addpointbtn.Font = New System.Drawing.Font("Mulish", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.addpointbtn.Location = New System.Drawing.Point(178, 219)
        Me.addpointbtn.Name = "addpointbtn"
        Me.addpointbtn.Size = New System.Drawing.Size(90, 28)
        Me.addpointbtn.TabIndex = 16
        Me.addpointbtn.Text = "Add Point"
        Me.addpointbtn.UseVisualStyleBackColor = False
        '
        'shapenametb
        '
        Me.shapenametb.BackColor = System.Drawing.SystemColors.Control
        Me.shapenametb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.shapenametb.Font = New System.Drawing.Font("Mulish", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.shapenametb.Location = New System.Drawing.Point(140, 0)
        Me.shapenametb.MaxLength = 9
        Me.shapenametb.Name = "shapenametb"
        Me.shapenametb.Size = New System.Drawing.Size(84, 21)
        Me.shapenametb.TabIndex = 17
        Me.shapenametb.Text = "Default"
        '
        'lineidtb
        '
        Me.lineidtb.BackColor = System.Drawing.SystemColors.Control
        Me.lineidtb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lineidtb.Font = New System.Drawing.Font("Mulish", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lineidtb.Location = New System.Drawing.Point(80, 52)
        Me.lineidtb.MaxLength = 4
        Me.lineidtb.Name = "lineidtb"
        Me.lineidtb.Size = New System.Drawing.Size(43, 21)
        Me.lineidtb.TabIndex = 19
        Me.lineidtb.Text = "1"
        '
        'pointerposlabel
        '
        Me.pointerposlabel.AutoSize = True
        Me.pointerposlabel.BackColor = System.Drawing.Color.White
        Me.pointerposlabel.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.pointerposlabel.Location = New System.Drawing.Point(1252, 705)
        Me.pointerposlabel.Name = "pointerposlabel"
        Me.pointerposlabel.Size = New System.Drawing.Size(24, 15)
        Me.pointerposlabel.TabIndex = 2
        Me.pointerposlabel.Text = "0,0"
        Me.pointerposlabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(12, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 15)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Safe Height"
        '
        'safeheighttb
        '
        Me.safeheighttb.BackColor = System.Drawing.SystemColors.Control
        Me.safeheighttb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.safeheighttb.Font = New System.Drawing.Font("Mulish", 8.25!, System.Drawing.FontStyle.Bold)
        Me.safeheighttb.Location = New System.Drawing.Point(139, 56)
        Me.safeheighttb.MaxLength = 3
        Me.safeheighttb.Name = "safeheighttb"
        Me.safeheighttb.Size = New System.Drawing.Size(23, 14)
        Me.safeheighttb.TabIndex = 21
        Me.safeheighttb.Text = "1.2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(168, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 15)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "mm"
        '
        'pointpanel
        '
        Me.pointpanel.Controls.Add(Me.addpointbtn)
        Me.pointpanel.Controls.Add(Me.Label9)
        Me.pointpanel.Controls.Add(Me.pointpositionbtn)
        Me.pointpanel.Controls.Add(Me.Label8)
        Me.pointpanel.Controls.Add(Me.ypostb)
        Me.pointpanel.Controls.Add(Me.xpostb)
        Me.pointpanel.Controls.Add(Me.Label7)
        Me.pointpanel.Controls.Add(Me.Label6)
        Me.pointpanel.Location = New System.Drawing.Point(485, 451)
        Me.pointpanel.Name = "pointpanel"
        Me.pointpanel.Size = New System.Drawing.Size(268, 247)
        Me.pointpanel.TabIndex = 23
        '
        'drildepthtb
        '
        Me.drildepthtb.BackColor = System.Drawing.SystemColors.Control
        Me.drildepthtb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.drildepthtb.Font = New System.Drawing.Font("Mulish", 8.25!, System.Drawing.FontStyle.Bold)
        Me.drildepthtb.Location = New System.Drawing.Point(156, 110)
        Me.drildepthtb.MaxLength = 3
        Me.drildepthtb.Name = "drildepthtb"
        Me.drildepthtb.Size = New System.Drawing.Size(23, 14)
        Me.drildepthtb.TabIndex = 26
        Me.drildepthtb.Text = "0.15"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(12, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 15)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Drilling Depth"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(185, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 15)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "mm"
        '
        'parameterspanel
        '
        Me.parameterspanel.Controls.Add(Me.spindspeednud)
        Me.parameterspanel.Controls.Add(Me.Label15)
        Me.parameterspanel.Controls.Add(Me.Label13)
        Me.parameterspanel.Controls.Add(Me.feedratetb)
        Me.parameterspanel.Controls.Add(Me.Label14)
        Me.parameterspanel.Controls.Add(Me.Label12)
        Me.parameterspanel.Controls.Add(Me.Label5)
        Me.parameterspanel.Controls.Add(Me.Label11)
        Me.parameterspanel.Controls.Add(Me.safeheighttb)
        Me.parameterspanel.Controls.Add(Me.drildepthtb)
        Me.parameterspanel.Controls.Add(Me.Label3)
        Me.parameterspanel.Controls.Add(Me.Label10)
        Me.parameterspanel.Location = New System.Drawing.Point(485, 204)
        Me.parameterspanel.Name = "parameterspanel"
        Me.parameterspanel.Size = New System.Drawing.Size(268, 241)
        Me.parameterspanel.TabIndex = 24
        '
        'spindspeednud
        '
        Me.spindspeednud.BackColor = System.Drawing.SystemColors.Control
        Me.spindspeednud.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.spindspeednud.Font = New System.Drawing.Font("Mulish", 8.25!, System.Drawing.FontStyle.Bold)
        Me.spindspeednud.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spindspeednud.Location = New System.Drawing.Point(129, 212)
        Me.spindspeednud.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.spindspeednud.Minimum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.spindspeednud.Name = "spindspeednud"
        Me.spindspeednud.Size = New System.Drawing.Size(49, 17)
        Me.spindspeednud.TabIndex = 17
        Me.spindspeednud.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label15.Location = New System.Drawing.Point(12, 211)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 15)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Spindle Speed"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(12, 164)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 15)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Feed Rate"
        '
        'feedratetb
        '
        Me.feedratetb.BackColor = System.Drawing.SystemColors.Control
        Me.feedratetb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.feedratetb.Font = New System.Drawing.Font("Mulish", 8.25!, System.Drawing.FontStyle.Bold)
        Me.feedratetb.Location = New System.Drawing.Point(134, 164)
        Me.feedratetb.MaxLength = 6
        Me.feedratetb.Name = "feedratetb"
        Me.feedratetb.Size = New System.Drawing.Size(45, 14)
        Me.feedratetb.TabIndex = 29
        Me.feedratetb.Text = "50"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Mulish", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(185, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 15)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "mm/min"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Mulish", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(-4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 24)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Parameters"
        '
        'engravingtabbtn
        '
        Me.engravingtabbtn.BackColor = System.Drawing.SystemColors.Control
        Me.engravingtabbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.engravingtabbtn.FlatAppearance.BorderSize = 0
        Me.engravingtabbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.engravingtabbtn.Font = New System.Drawing.Font("Mulish", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.engravingtabbtn.Location = New System.Drawing.Point(449, 1)
        Me.engravingtabbtn.Name = "engravingtabbtn"
        Me.engravingtabbtn.Size = New System.Drawing.Size(90, 25)
        Me.engravingtabbtn.TabIndex = 17
        Me.engravingtabbtn.Text = "Engraving"
        Me.engravingtabbtn.UseVisualStyleBackColor = False
        '
        'drillingtabbtn
        '
        Me.drillingtabbtn.BackColor = System.Drawing.Color.White
        Me.drillingtabbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.drillingtabbtn.FlatAppearance.BorderSize = 0
        Me.drillingtabbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.drillingtabbtn.Font = New System.Drawing.Font("Mulish", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.drillingtabbtn.Location = New System.Drawing.Point(539, 0)
        Me.drillingtabbtn.Name = "drillingtabbtn"
        Me.drillingtabbtn.Size = New System.Drawing.Size(90, 25)
        Me.drillingtabbtn.TabIndex = 25
        Me.drillingtabbtn.Text = "Drilling"
        Me.drillingtabbtn.UseVisualStyleBackColor = False
        '
        'shapelinesettingspanel
        '
        Me.shapelinesettingspanel.Controls.Add(Me.Label2)
        Me.shapelinesettingspanel.Controls.Add(Me.Label4)
        Me.shapelinesettingspanel.Controls.Add(Me.lineidtb)
        Me.shapelinesettingspanel.Controls.Add(Me.addshapebtn)
        Me.shapelinesettingspanel.Controls.Add(Me.shapenametb)
        Me.shapelinesettingspanel.Controls.Add(Me.addlinebtn)
        Me.shapelinesettingspanel.Location = New System.Drawing.Point(480, 68)
        Me.shapelinesettingspanel.Name = "shapelinesettingspanel"
        Me.shapelinesettingspanel.Size = New System.Drawing.Size(252, 73)
        Me.shapelinesettingspanel.TabIndex = 26
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.drillingtabbtn)
        Me.Controls.Add(Me.engravingtabbtn)
        Me.Controls.Add(Me.pointerposlabel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.previewpb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pointpanel)
        Me.Controls.Add(Me.parameterspanel)
        Me.Controls.Add(Me.shapelinesettingspanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Glodalica Generator"
        CType(Me.previewpb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pointpanel.ResumeLayout(False)
        Me.pointpanel.PerformLayout()
        Me.parameterspanel.ResumeLayout(False)
        Me.parameterspanel.PerformLayout()
        CType(Me.spindspeednud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.shapelinesettingspanel.ResumeLayout(False)
        Me.shapelinesettingspanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gkodtb As TextBox
    Friend WithEvents previewpb As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents xpostb As TextBox
    Friend WithEvents ypostb As TextBox
    Friend WithEvents addshapebtn As Button
    Friend WithEvents addlinebtn As Button
    Friend WithEvents pointpositionbtn As Button
    Friend WithEvents addpointbtn As Button
    Friend WithEvents shapenametb As TextBox
    Friend WithEvents lineidtb As TextBox
    Friend WithEvents pointerposlabel As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents safeheighttb As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents pointpanel As Panel
    Friend WithEvents drildepthtb As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents parameterspanel As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents feedratetb As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents spindspeednud As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ManualPositionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddPointToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents finishbtn As Button
    Friend WithEvents engravingtabbtn As Button
    Friend WithEvents drillingtabbtn As Button
    Friend WithEvents shapelinesettingspanel As Panel
End Class
