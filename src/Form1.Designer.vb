Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Utilidades = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColaboraAZenlafenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CP19 = New System.Windows.Forms.NumericUpDown()
        Me.CP18 = New System.Windows.Forms.NumericUpDown()
        Me.CP12 = New System.Windows.Forms.NumericUpDown()
        Me.CP13 = New System.Windows.Forms.NumericUpDown()
        Me.CP14 = New System.Windows.Forms.NumericUpDown()
        Me.CP15 = New System.Windows.Forms.NumericUpDown()
        Me.CP16 = New System.Windows.Forms.NumericUpDown()
        Me.CP17 = New System.Windows.Forms.NumericUpDown()
        Me.CP11 = New System.Windows.Forms.NumericUpDown()
        Me.CP10 = New System.Windows.Forms.NumericUpDown()
        Me.CP9 = New System.Windows.Forms.NumericUpDown()
        Me.CP8 = New System.Windows.Forms.NumericUpDown()
        Me.CP7 = New System.Windows.Forms.NumericUpDown()
        Me.CP6 = New System.Windows.Forms.NumericUpDown()
        Me.CP5 = New System.Windows.Forms.NumericUpDown()
        Me.CP4 = New System.Windows.Forms.NumericUpDown()
        Me.CP3 = New System.Windows.Forms.NumericUpDown()
        Me.CP2 = New System.Windows.Forms.NumericUpDown()
        Me.CP1 = New System.Windows.Forms.NumericUpDown()
        Me.PP10 = New System.Windows.Forms.Label()
        Me.PP9 = New System.Windows.Forms.Label()
        Me.PP8 = New System.Windows.Forms.Label()
        Me.PP7 = New System.Windows.Forms.Label()
        Me.PP6 = New System.Windows.Forms.Label()
        Me.PP5 = New System.Windows.Forms.Label()
        Me.PP4 = New System.Windows.Forms.Label()
        Me.PP3 = New System.Windows.Forms.Label()
        Me.PP2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Producto19 = New System.Windows.Forms.TextBox()
        Me.Producto18 = New System.Windows.Forms.TextBox()
        Me.Producto17 = New System.Windows.Forms.TextBox()
        Me.Producto16 = New System.Windows.Forms.TextBox()
        Me.Producto15 = New System.Windows.Forms.TextBox()
        Me.Producto14 = New System.Windows.Forms.TextBox()
        Me.Producto13 = New System.Windows.Forms.TextBox()
        Me.Producto12 = New System.Windows.Forms.TextBox()
        Me.Producto11 = New System.Windows.Forms.TextBox()
        Me.Producto10 = New System.Windows.Forms.TextBox()
        Me.Producto9 = New System.Windows.Forms.TextBox()
        Me.Producto8 = New System.Windows.Forms.TextBox()
        Me.Producto7 = New System.Windows.Forms.TextBox()
        Me.Producto6 = New System.Windows.Forms.TextBox()
        Me.Producto5 = New System.Windows.Forms.TextBox()
        Me.Producto4 = New System.Windows.Forms.TextBox()
        Me.Producto3 = New System.Windows.Forms.TextBox()
        Me.Producto2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ID1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ID2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Producto1 = New System.Windows.Forms.TextBox()
        Me.PP1 = New System.Windows.Forms.Label()
        Me.PP11 = New System.Windows.Forms.Label()
        Me.PP12 = New System.Windows.Forms.Label()
        Me.PP13 = New System.Windows.Forms.Label()
        Me.PP14 = New System.Windows.Forms.Label()
        Me.PP15 = New System.Windows.Forms.Label()
        Me.PP16 = New System.Windows.Forms.Label()
        Me.PP17 = New System.Windows.Forms.Label()
        Me.PP18 = New System.Windows.Forms.Label()
        Me.PP19 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel = New System.Windows.Forms.TableLayoutPanel()
        Me.pagar = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.veractual = New System.Windows.Forms.Label()
        Me.testmode = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.CP19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Utilidades, Me.Menu, Me.AyudaToolStripMenuItem, Me.ColaboraAZenlafenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(13, 5, 0, 5)
        Me.MenuStrip1.Size = New System.Drawing.Size(1280, 51)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Utilidades
        '
        Me.Utilidades.BackColor = System.Drawing.Color.Transparent
        Me.Utilidades.CheckOnClick = True
        Me.Utilidades.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Utilidades.ForeColor = System.Drawing.SystemColors.Control
        Me.Utilidades.Image = CType(resources.GetObject("Utilidades.Image"), System.Drawing.Image)
        Me.Utilidades.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Utilidades.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Utilidades.Name = "Utilidades"
        Me.Utilidades.Size = New System.Drawing.Size(191, 41)
        Me.Utilidades.Text = "Utilidades"
        '
        'Menu
        '
        Me.Menu.BackColor = System.Drawing.Color.Transparent
        Me.Menu.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Menu.ForeColor = System.Drawing.Color.White
        Me.Menu.Image = CType(resources.GetObject("Menu.Image"), System.Drawing.Image)
        Me.Menu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Menu.Name = "Menu"
        Me.Menu.Size = New System.Drawing.Size(194, 41)
        Me.Menu.Text = "Inventario"
        Me.Menu.ToolTipText = "Ofrece distintas utilidades para controlar tus productos."
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AyudaToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AyudaToolStripMenuItem.Image = My.Resources.Resources.shop
        Me.AyudaToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(443, 41)
        Me.AyudaToolStripMenuItem.Text = "Conoce LanterioCalculator™ NEO."
        '
        'ColaboraAZenlafenToolStripMenuItem
        '
        Me.ColaboraAZenlafenToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ColaboraAZenlafenToolStripMenuItem.ForeColor = System.Drawing.Color.AliceBlue
        Me.ColaboraAZenlafenToolStripMenuItem.Image = CType(resources.GetObject("ColaboraAZenlafenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ColaboraAZenlafenToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ColaboraAZenlafenToolStripMenuItem.Name = "ColaboraAZenlafenToolStripMenuItem"
        Me.ColaboraAZenlafenToolStripMenuItem.Size = New System.Drawing.Size(202, 41)
        Me.ColaboraAZenlafenToolStripMenuItem.Text = "Colabora :)"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.463844!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 66.34528!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.19088!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 329.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 3, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 2, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 1, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.CP19, 3, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.CP18, 3, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.CP12, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CP13, 3, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CP14, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.CP15, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.CP16, 3, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.CP17, 3, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.CP11, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CP10, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CP9, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CP8, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CP7, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.CP6, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CP5, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CP4, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CP3, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CP2, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CP1, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PP10, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.PP9, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.PP8, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.PP7, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.PP6, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.PP5, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.PP4, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PP3, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PP2, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto19, 1, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto18, 1, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto17, 1, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto16, 1, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto15, 1, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto14, 1, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto13, 1, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto12, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto11, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto10, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto9, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto8, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto7, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto6, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto5, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto4, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto3, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto2, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ID1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ID2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 0, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 0, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Label20, 0, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Label23, 0, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 0, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto1, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PP1, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PP11, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.PP12, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.PP13, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.PP14, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.PP15, 2, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.PP16, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.PP17, 2, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.PP18, 2, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.PP19, 2, 19)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 51)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 21
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1100, 669)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoEllipsis = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(738, 882)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(322, 1)
        Me.Label25.TabIndex = 109
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoEllipsis = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(546, 882)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(182, 1)
        Me.Label24.TabIndex = 108
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(62, 882)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(474, 1)
        Me.Label5.TabIndex = 107
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoEllipsis = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 882)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 1)
        Me.Label3.TabIndex = 106
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CP19
        '
        Me.CP19.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP19.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP19.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP19.Location = New System.Drawing.Point(738, 841)
        Me.CP19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP19.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP19.Name = "CP19"
        Me.CP19.Size = New System.Drawing.Size(322, 36)
        Me.CP19.TabIndex = 105
        Me.CP19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP19.ThousandsSeparator = True
        '
        'CP18
        '
        Me.CP18.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP18.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP18.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP18.Location = New System.Drawing.Point(738, 797)
        Me.CP18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP18.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP18.Name = "CP18"
        Me.CP18.Size = New System.Drawing.Size(322, 36)
        Me.CP18.TabIndex = 104
        Me.CP18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP18.ThousandsSeparator = True
        '
        'CP12
        '
        Me.CP12.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP12.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP12.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP12.Location = New System.Drawing.Point(738, 533)
        Me.CP12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP12.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP12.Name = "CP12"
        Me.CP12.Size = New System.Drawing.Size(322, 36)
        Me.CP12.TabIndex = 103
        Me.CP12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP12.ThousandsSeparator = True
        '
        'CP13
        '
        Me.CP13.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP13.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP13.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP13.Location = New System.Drawing.Point(738, 577)
        Me.CP13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP13.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP13.Name = "CP13"
        Me.CP13.Size = New System.Drawing.Size(322, 36)
        Me.CP13.TabIndex = 102
        Me.CP13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP13.ThousandsSeparator = True
        '
        'CP14
        '
        Me.CP14.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP14.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP14.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP14.Location = New System.Drawing.Point(738, 621)
        Me.CP14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP14.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP14.Name = "CP14"
        Me.CP14.Size = New System.Drawing.Size(322, 36)
        Me.CP14.TabIndex = 101
        Me.CP14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP14.ThousandsSeparator = True
        '
        'CP15
        '
        Me.CP15.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP15.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP15.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP15.Location = New System.Drawing.Point(738, 665)
        Me.CP15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP15.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP15.Name = "CP15"
        Me.CP15.Size = New System.Drawing.Size(322, 36)
        Me.CP15.TabIndex = 100
        Me.CP15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP15.ThousandsSeparator = True
        '
        'CP16
        '
        Me.CP16.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP16.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP16.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP16.Location = New System.Drawing.Point(738, 709)
        Me.CP16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP16.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP16.Name = "CP16"
        Me.CP16.Size = New System.Drawing.Size(322, 36)
        Me.CP16.TabIndex = 99
        Me.CP16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP16.ThousandsSeparator = True
        '
        'CP17
        '
        Me.CP17.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP17.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP17.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP17.Location = New System.Drawing.Point(738, 753)
        Me.CP17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP17.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP17.Name = "CP17"
        Me.CP17.Size = New System.Drawing.Size(322, 36)
        Me.CP17.TabIndex = 98
        Me.CP17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP17.ThousandsSeparator = True
        '
        'CP11
        '
        Me.CP11.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP11.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP11.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP11.Location = New System.Drawing.Point(738, 489)
        Me.CP11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP11.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP11.Name = "CP11"
        Me.CP11.Size = New System.Drawing.Size(322, 36)
        Me.CP11.TabIndex = 97
        Me.CP11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP11.ThousandsSeparator = True
        '
        'CP10
        '
        Me.CP10.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP10.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP10.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP10.Location = New System.Drawing.Point(738, 445)
        Me.CP10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP10.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP10.Name = "CP10"
        Me.CP10.Size = New System.Drawing.Size(322, 36)
        Me.CP10.TabIndex = 96
        Me.CP10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP10.ThousandsSeparator = True
        '
        'CP9
        '
        Me.CP9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP9.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP9.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP9.Location = New System.Drawing.Point(738, 401)
        Me.CP9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP9.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP9.Name = "CP9"
        Me.CP9.Size = New System.Drawing.Size(322, 36)
        Me.CP9.TabIndex = 95
        Me.CP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP9.ThousandsSeparator = True
        '
        'CP8
        '
        Me.CP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP8.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP8.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP8.Location = New System.Drawing.Point(738, 357)
        Me.CP8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP8.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP8.Name = "CP8"
        Me.CP8.Size = New System.Drawing.Size(322, 36)
        Me.CP8.TabIndex = 94
        Me.CP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP8.ThousandsSeparator = True
        '
        'CP7
        '
        Me.CP7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP7.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP7.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP7.Location = New System.Drawing.Point(738, 313)
        Me.CP7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP7.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP7.Name = "CP7"
        Me.CP7.Size = New System.Drawing.Size(322, 36)
        Me.CP7.TabIndex = 93
        Me.CP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP7.ThousandsSeparator = True
        '
        'CP6
        '
        Me.CP6.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP6.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP6.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP6.Location = New System.Drawing.Point(738, 269)
        Me.CP6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP6.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP6.Name = "CP6"
        Me.CP6.Size = New System.Drawing.Size(322, 36)
        Me.CP6.TabIndex = 92
        Me.CP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP6.ThousandsSeparator = True
        '
        'CP5
        '
        Me.CP5.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP5.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP5.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP5.Location = New System.Drawing.Point(738, 225)
        Me.CP5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP5.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP5.Name = "CP5"
        Me.CP5.Size = New System.Drawing.Size(322, 36)
        Me.CP5.TabIndex = 91
        Me.CP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP5.ThousandsSeparator = True
        '
        'CP4
        '
        Me.CP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP4.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP4.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP4.Location = New System.Drawing.Point(738, 181)
        Me.CP4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP4.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP4.Name = "CP4"
        Me.CP4.Size = New System.Drawing.Size(322, 36)
        Me.CP4.TabIndex = 90
        Me.CP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP4.ThousandsSeparator = True
        '
        'CP3
        '
        Me.CP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP3.Location = New System.Drawing.Point(738, 137)
        Me.CP3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP3.Name = "CP3"
        Me.CP3.Size = New System.Drawing.Size(322, 36)
        Me.CP3.TabIndex = 89
        Me.CP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP3.ThousandsSeparator = True
        '
        'CP2
        '
        Me.CP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP2.Location = New System.Drawing.Point(738, 93)
        Me.CP2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP2.Name = "CP2"
        Me.CP2.Size = New System.Drawing.Size(322, 36)
        Me.CP2.TabIndex = 88
        Me.CP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP2.ThousandsSeparator = True
        '
        'CP1
        '
        Me.CP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP1.Location = New System.Drawing.Point(738, 49)
        Me.CP1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP1.Name = "CP1"
        Me.CP1.Size = New System.Drawing.Size(322, 36)
        Me.CP1.TabIndex = 87
        Me.CP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP1.ThousandsSeparator = True
        '
        'PP10
        '
        Me.PP10.AutoSize = True
        Me.PP10.Location = New System.Drawing.Point(546, 442)
        Me.PP10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP10.Name = "PP10"
        Me.PP10.Size = New System.Drawing.Size(24, 36)
        Me.PP10.TabIndex = 85
        Me.PP10.Text = "-"
        '
        'PP9
        '
        Me.PP9.AutoSize = True
        Me.PP9.Location = New System.Drawing.Point(546, 398)
        Me.PP9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP9.Name = "PP9"
        Me.PP9.Size = New System.Drawing.Size(24, 36)
        Me.PP9.TabIndex = 83
        Me.PP9.Text = "-"
        '
        'PP8
        '
        Me.PP8.AutoSize = True
        Me.PP8.Location = New System.Drawing.Point(546, 354)
        Me.PP8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP8.Name = "PP8"
        Me.PP8.Size = New System.Drawing.Size(24, 36)
        Me.PP8.TabIndex = 81
        Me.PP8.Text = "-"
        '
        'PP7
        '
        Me.PP7.AutoSize = True
        Me.PP7.Location = New System.Drawing.Point(546, 310)
        Me.PP7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP7.Name = "PP7"
        Me.PP7.Size = New System.Drawing.Size(24, 36)
        Me.PP7.TabIndex = 79
        Me.PP7.Text = "-"
        '
        'PP6
        '
        Me.PP6.AutoSize = True
        Me.PP6.Location = New System.Drawing.Point(546, 266)
        Me.PP6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP6.Name = "PP6"
        Me.PP6.Size = New System.Drawing.Size(24, 36)
        Me.PP6.TabIndex = 77
        Me.PP6.Text = "-"
        '
        'PP5
        '
        Me.PP5.AutoSize = True
        Me.PP5.Location = New System.Drawing.Point(546, 222)
        Me.PP5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP5.Name = "PP5"
        Me.PP5.Size = New System.Drawing.Size(24, 36)
        Me.PP5.TabIndex = 75
        Me.PP5.Text = "-"
        '
        'PP4
        '
        Me.PP4.AutoSize = True
        Me.PP4.Location = New System.Drawing.Point(546, 178)
        Me.PP4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP4.Name = "PP4"
        Me.PP4.Size = New System.Drawing.Size(24, 36)
        Me.PP4.TabIndex = 73
        Me.PP4.Text = "-"
        '
        'PP3
        '
        Me.PP3.AutoSize = True
        Me.PP3.Location = New System.Drawing.Point(546, 134)
        Me.PP3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP3.Name = "PP3"
        Me.PP3.Size = New System.Drawing.Size(24, 36)
        Me.PP3.TabIndex = 71
        Me.PP3.Text = "-"
        '
        'PP2
        '
        Me.PP2.AutoSize = True
        Me.PP2.Location = New System.Drawing.Point(546, 90)
        Me.PP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP2.Name = "PP2"
        Me.PP2.Size = New System.Drawing.Size(24, 36)
        Me.PP2.TabIndex = 69
        Me.PP2.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(738, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(322, 42)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Cantidad"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Producto19
        '
        Me.Producto19.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto19.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto19.ForeColor = System.Drawing.Color.Black
        Me.Producto19.Location = New System.Drawing.Point(62, 841)
        Me.Producto19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto19.MaxLength = 40
        Me.Producto19.Name = "Producto19"
        Me.Producto19.ReadOnly = True
        Me.Producto19.Size = New System.Drawing.Size(474, 36)
        Me.Producto19.TabIndex = 56
        '
        'Producto18
        '
        Me.Producto18.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto18.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto18.ForeColor = System.Drawing.Color.Black
        Me.Producto18.Location = New System.Drawing.Point(62, 797)
        Me.Producto18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto18.MaxLength = 40
        Me.Producto18.Name = "Producto18"
        Me.Producto18.ReadOnly = True
        Me.Producto18.Size = New System.Drawing.Size(474, 36)
        Me.Producto18.TabIndex = 53
        '
        'Producto17
        '
        Me.Producto17.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto17.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto17.ForeColor = System.Drawing.Color.Black
        Me.Producto17.Location = New System.Drawing.Point(62, 753)
        Me.Producto17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto17.MaxLength = 40
        Me.Producto17.Name = "Producto17"
        Me.Producto17.ReadOnly = True
        Me.Producto17.Size = New System.Drawing.Size(474, 36)
        Me.Producto17.TabIndex = 50
        '
        'Producto16
        '
        Me.Producto16.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto16.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto16.ForeColor = System.Drawing.Color.Black
        Me.Producto16.Location = New System.Drawing.Point(62, 709)
        Me.Producto16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto16.MaxLength = 40
        Me.Producto16.Name = "Producto16"
        Me.Producto16.ReadOnly = True
        Me.Producto16.Size = New System.Drawing.Size(474, 36)
        Me.Producto16.TabIndex = 47
        '
        'Producto15
        '
        Me.Producto15.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto15.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto15.ForeColor = System.Drawing.Color.Black
        Me.Producto15.Location = New System.Drawing.Point(62, 665)
        Me.Producto15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto15.MaxLength = 40
        Me.Producto15.Name = "Producto15"
        Me.Producto15.ReadOnly = True
        Me.Producto15.Size = New System.Drawing.Size(474, 36)
        Me.Producto15.TabIndex = 44
        '
        'Producto14
        '
        Me.Producto14.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto14.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto14.ForeColor = System.Drawing.Color.Black
        Me.Producto14.Location = New System.Drawing.Point(62, 621)
        Me.Producto14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto14.MaxLength = 40
        Me.Producto14.Name = "Producto14"
        Me.Producto14.ReadOnly = True
        Me.Producto14.Size = New System.Drawing.Size(474, 36)
        Me.Producto14.TabIndex = 41
        '
        'Producto13
        '
        Me.Producto13.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto13.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto13.ForeColor = System.Drawing.Color.Black
        Me.Producto13.Location = New System.Drawing.Point(62, 577)
        Me.Producto13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto13.MaxLength = 40
        Me.Producto13.Name = "Producto13"
        Me.Producto13.ReadOnly = True
        Me.Producto13.Size = New System.Drawing.Size(474, 36)
        Me.Producto13.TabIndex = 38
        '
        'Producto12
        '
        Me.Producto12.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto12.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto12.ForeColor = System.Drawing.Color.Black
        Me.Producto12.Location = New System.Drawing.Point(62, 533)
        Me.Producto12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto12.MaxLength = 40
        Me.Producto12.Name = "Producto12"
        Me.Producto12.ReadOnly = True
        Me.Producto12.Size = New System.Drawing.Size(474, 36)
        Me.Producto12.TabIndex = 35
        '
        'Producto11
        '
        Me.Producto11.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto11.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto11.ForeColor = System.Drawing.Color.Black
        Me.Producto11.Location = New System.Drawing.Point(62, 489)
        Me.Producto11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto11.MaxLength = 40
        Me.Producto11.Name = "Producto11"
        Me.Producto11.ReadOnly = True
        Me.Producto11.Size = New System.Drawing.Size(474, 36)
        Me.Producto11.TabIndex = 32
        '
        'Producto10
        '
        Me.Producto10.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto10.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto10.ForeColor = System.Drawing.Color.Black
        Me.Producto10.Location = New System.Drawing.Point(62, 445)
        Me.Producto10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto10.MaxLength = 40
        Me.Producto10.Name = "Producto10"
        Me.Producto10.ReadOnly = True
        Me.Producto10.Size = New System.Drawing.Size(474, 36)
        Me.Producto10.TabIndex = 29
        '
        'Producto9
        '
        Me.Producto9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto9.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto9.ForeColor = System.Drawing.Color.Black
        Me.Producto9.Location = New System.Drawing.Point(62, 401)
        Me.Producto9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto9.MaxLength = 40
        Me.Producto9.Name = "Producto9"
        Me.Producto9.ReadOnly = True
        Me.Producto9.Size = New System.Drawing.Size(474, 36)
        Me.Producto9.TabIndex = 26
        '
        'Producto8
        '
        Me.Producto8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto8.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto8.ForeColor = System.Drawing.Color.Black
        Me.Producto8.Location = New System.Drawing.Point(62, 357)
        Me.Producto8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto8.MaxLength = 40
        Me.Producto8.Name = "Producto8"
        Me.Producto8.ReadOnly = True
        Me.Producto8.Size = New System.Drawing.Size(474, 36)
        Me.Producto8.TabIndex = 22
        '
        'Producto7
        '
        Me.Producto7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto7.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto7.ForeColor = System.Drawing.Color.Black
        Me.Producto7.Location = New System.Drawing.Point(62, 313)
        Me.Producto7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto7.MaxLength = 40
        Me.Producto7.Name = "Producto7"
        Me.Producto7.ReadOnly = True
        Me.Producto7.Size = New System.Drawing.Size(474, 36)
        Me.Producto7.TabIndex = 19
        '
        'Producto6
        '
        Me.Producto6.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto6.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto6.ForeColor = System.Drawing.Color.Black
        Me.Producto6.Location = New System.Drawing.Point(62, 269)
        Me.Producto6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto6.MaxLength = 40
        Me.Producto6.Name = "Producto6"
        Me.Producto6.ReadOnly = True
        Me.Producto6.Size = New System.Drawing.Size(474, 36)
        Me.Producto6.TabIndex = 16
        '
        'Producto5
        '
        Me.Producto5.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto5.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto5.ForeColor = System.Drawing.Color.Black
        Me.Producto5.Location = New System.Drawing.Point(62, 225)
        Me.Producto5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto5.MaxLength = 40
        Me.Producto5.Name = "Producto5"
        Me.Producto5.ReadOnly = True
        Me.Producto5.Size = New System.Drawing.Size(474, 36)
        Me.Producto5.TabIndex = 13
        '
        'Producto4
        '
        Me.Producto4.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto4.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto4.ForeColor = System.Drawing.Color.Black
        Me.Producto4.Location = New System.Drawing.Point(62, 181)
        Me.Producto4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto4.MaxLength = 40
        Me.Producto4.Name = "Producto4"
        Me.Producto4.ReadOnly = True
        Me.Producto4.Size = New System.Drawing.Size(474, 36)
        Me.Producto4.TabIndex = 10
        '
        'Producto3
        '
        Me.Producto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto3.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto3.ForeColor = System.Drawing.Color.Black
        Me.Producto3.Location = New System.Drawing.Point(62, 137)
        Me.Producto3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto3.MaxLength = 40
        Me.Producto3.Name = "Producto3"
        Me.Producto3.ReadOnly = True
        Me.Producto3.Size = New System.Drawing.Size(474, 36)
        Me.Producto3.TabIndex = 7
        '
        'Producto2
        '
        Me.Producto2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto2.ForeColor = System.Drawing.Color.Black
        Me.Producto2.Location = New System.Drawing.Point(62, 93)
        Me.Producto2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto2.MaxLength = 40
        Me.Producto2.Name = "Producto2"
        Me.Producto2.ReadOnly = True
        Me.Producto2.Size = New System.Drawing.Size(474, 36)
        Me.Producto2.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(546, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 42)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Precio Unit."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(62, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(474, 42)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Producto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ID1
        '
        Me.ID1.AutoEllipsis = True
        Me.ID1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ID1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ID1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ID1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID1.Location = New System.Drawing.Point(6, 46)
        Me.ID1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ID1.Name = "ID1"
        Me.ID1.Size = New System.Drawing.Size(46, 42)
        Me.ID1.TabIndex = 46
        Me.ID1.Text = "1"
        Me.ID1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 42)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "ID"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ID2
        '
        Me.ID2.AutoEllipsis = True
        Me.ID2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ID2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ID2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ID2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID2.Location = New System.Drawing.Point(6, 90)
        Me.ID2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ID2.Name = "ID2"
        Me.ID2.Size = New System.Drawing.Size(46, 42)
        Me.ID2.TabIndex = 47
        Me.ID2.Text = "2"
        Me.ID2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 134)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 42)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 178)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 42)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 222)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 42)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "5"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 266)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 42)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 310)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 42)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "7"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 354)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 42)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "8"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 398)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 42)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "9"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 442)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 42)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "10"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 486)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 42)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "11"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 530)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 42)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "12"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 574)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 42)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "13"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 618)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 42)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "14"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 662)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 42)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "15"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 706)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 42)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "16"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 750)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 42)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "17"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 794)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 42)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "18"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 838)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 42)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Producto1
        '
        Me.Producto1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto1.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto1.ForeColor = System.Drawing.Color.Black
        Me.Producto1.Location = New System.Drawing.Point(62, 49)
        Me.Producto1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto1.MaxLength = 40
        Me.Producto1.Name = "Producto1"
        Me.Producto1.ReadOnly = True
        Me.Producto1.Size = New System.Drawing.Size(474, 36)
        Me.Producto1.TabIndex = 1
        '
        'PP1
        '
        Me.PP1.AutoSize = True
        Me.PP1.Location = New System.Drawing.Point(546, 46)
        Me.PP1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP1.Name = "PP1"
        Me.PP1.Size = New System.Drawing.Size(24, 36)
        Me.PP1.TabIndex = 66
        Me.PP1.Text = "-"
        '
        'PP11
        '
        Me.PP11.AutoSize = True
        Me.PP11.Location = New System.Drawing.Point(546, 486)
        Me.PP11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP11.Name = "PP11"
        Me.PP11.Size = New System.Drawing.Size(24, 36)
        Me.PP11.TabIndex = 84
        Me.PP11.Text = "-"
        '
        'PP12
        '
        Me.PP12.AutoSize = True
        Me.PP12.Location = New System.Drawing.Point(546, 530)
        Me.PP12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP12.Name = "PP12"
        Me.PP12.Size = New System.Drawing.Size(24, 36)
        Me.PP12.TabIndex = 82
        Me.PP12.Text = "-"
        '
        'PP13
        '
        Me.PP13.AutoSize = True
        Me.PP13.Location = New System.Drawing.Point(546, 574)
        Me.PP13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP13.Name = "PP13"
        Me.PP13.Size = New System.Drawing.Size(24, 36)
        Me.PP13.TabIndex = 80
        Me.PP13.Text = "-"
        '
        'PP14
        '
        Me.PP14.AutoSize = True
        Me.PP14.Location = New System.Drawing.Point(546, 618)
        Me.PP14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP14.Name = "PP14"
        Me.PP14.Size = New System.Drawing.Size(24, 36)
        Me.PP14.TabIndex = 78
        Me.PP14.Text = "-"
        '
        'PP15
        '
        Me.PP15.AutoSize = True
        Me.PP15.Location = New System.Drawing.Point(546, 662)
        Me.PP15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP15.Name = "PP15"
        Me.PP15.Size = New System.Drawing.Size(24, 36)
        Me.PP15.TabIndex = 76
        Me.PP15.Text = "-"
        '
        'PP16
        '
        Me.PP16.AutoSize = True
        Me.PP16.Location = New System.Drawing.Point(546, 706)
        Me.PP16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP16.Name = "PP16"
        Me.PP16.Size = New System.Drawing.Size(24, 36)
        Me.PP16.TabIndex = 74
        Me.PP16.Text = "-"
        '
        'PP17
        '
        Me.PP17.AutoSize = True
        Me.PP17.Location = New System.Drawing.Point(546, 750)
        Me.PP17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP17.Name = "PP17"
        Me.PP17.Size = New System.Drawing.Size(24, 36)
        Me.PP17.TabIndex = 72
        Me.PP17.Text = "-"
        '
        'PP18
        '
        Me.PP18.AutoSize = True
        Me.PP18.Location = New System.Drawing.Point(546, 794)
        Me.PP18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP18.Name = "PP18"
        Me.PP18.Size = New System.Drawing.Size(24, 36)
        Me.PP18.TabIndex = 70
        Me.PP18.Text = "-"
        '
        'PP19
        '
        Me.PP19.AutoSize = True
        Me.PP19.Location = New System.Drawing.Point(546, 838)
        Me.PP19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PP19.Name = "PP19"
        Me.PP19.Size = New System.Drawing.Size(24, 36)
        Me.PP19.TabIndex = 86
        Me.PP19.Text = "-"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI Semilight", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(1100, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 147)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Facturar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(1100, 198)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 91)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Siguiente Cliente"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel
        '
        Me.Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Panel.ColumnCount = 1
        Me.Panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.Panel.Controls.Add(Me.pagar, 0, 1)
        Me.Panel.Controls.Add(Me.Label26, 0, 0)
        Me.Panel.Location = New System.Drawing.Point(3, 3)
        Me.Panel.Name = "Panel"
        Me.Panel.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.Panel.RowCount = 2
        Me.Panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.71429!))
        Me.Panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.28571!))
        Me.Panel.Size = New System.Drawing.Size(174, 95)
        Me.Panel.TabIndex = 8
        Me.Panel.Visible = False
        '
        'pagar
        '
        Me.pagar.AutoSize = True
        Me.pagar.Font = New System.Drawing.Font("Segoe UI Semibold", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagar.ForeColor = System.Drawing.SystemColors.Control
        Me.pagar.Location = New System.Drawing.Point(3, 48)
        Me.pagar.Name = "pagar"
        Me.pagar.Size = New System.Drawing.Size(28, 37)
        Me.pagar.TabIndex = 2
        Me.pagar.Text = "-"
        Me.pagar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.Control
        Me.Label26.Location = New System.Drawing.Point(3, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(145, 30)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Total a pagar:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.veractual, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1100, 511)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 87.2093!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.7907!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(180, 209)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label28.Font = New System.Drawing.Font("Segoe UI Semibold", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.Control
        Me.Label28.Location = New System.Drawing.Point(3, 157)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(174, 21)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Versión del programa"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'veractual
        '
        Me.veractual.AutoSize = True
        Me.veractual.Dock = System.Windows.Forms.DockStyle.Top
        Me.veractual.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold)
        Me.veractual.ForeColor = System.Drawing.SystemColors.Control
        Me.veractual.Location = New System.Drawing.Point(3, 178)
        Me.veractual.Name = "veractual"
        Me.veractual.Size = New System.Drawing.Size(174, 25)
        Me.veractual.TabIndex = 2
        Me.veractual.Text = "1.31"
        Me.veractual.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'testmode
        '
        Me.testmode.AutoSize = True
        Me.testmode.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.testmode.Location = New System.Drawing.Point(1123, 386)
        Me.testmode.Name = "testmode"
        Me.testmode.Size = New System.Drawing.Size(128, 30)
        Me.testmode.TabIndex = 8
        Me.testmode.Text = "TEST MODE"
        Me.testmode.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 5000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 30.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1280, 720)
        Me.Controls.Add(Me.testmode)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1280, 720)
        Me.Name = "Form1"
        Me.Opacity = 0.9840000000000001R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanterioCalculator™ NEO"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.CP19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel.ResumeLayout(False)
        Me.Panel.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
