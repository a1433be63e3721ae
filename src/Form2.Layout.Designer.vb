Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Rent19 = New System.Windows.Forms.Label()
        Me.Rent18 = New System.Windows.Forms.Label()
        Me.Rent17 = New System.Windows.Forms.Label()
        Me.Rent16 = New System.Windows.Forms.Label()
        Me.Rent15 = New System.Windows.Forms.Label()
        Me.Rent14 = New System.Windows.Forms.Label()
        Me.Rent13 = New System.Windows.Forms.Label()
        Me.Rent12 = New System.Windows.Forms.Label()
        Me.Rent11 = New System.Windows.Forms.Label()
        Me.Rent10 = New System.Windows.Forms.Label()
        Me.Rent9 = New System.Windows.Forms.Label()
        Me.Rent8 = New System.Windows.Forms.Label()
        Me.Rent7 = New System.Windows.Forms.Label()
        Me.Rent6 = New System.Windows.Forms.Label()
        Me.Rent5 = New System.Windows.Forms.Label()
        Me.Rent4 = New System.Windows.Forms.Label()
        Me.Rent1 = New System.Windows.Forms.Label()
        Me.Producto1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ID2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ID1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Producto2 = New System.Windows.Forms.TextBox()
        Me.Rent2 = New System.Windows.Forms.Label()
        Me.Rent3 = New System.Windows.Forms.Label()
        Me.Producto3 = New System.Windows.Forms.TextBox()
        Me.Producto4 = New System.Windows.Forms.TextBox()
        Me.Producto5 = New System.Windows.Forms.TextBox()
        Me.Producto6 = New System.Windows.Forms.TextBox()
        Me.Producto7 = New System.Windows.Forms.TextBox()
        Me.Producto8 = New System.Windows.Forms.TextBox()
        Me.Producto9 = New System.Windows.Forms.TextBox()
        Me.Producto10 = New System.Windows.Forms.TextBox()
        Me.Producto11 = New System.Windows.Forms.TextBox()
        Me.Producto12 = New System.Windows.Forms.TextBox()
        Me.Producto13 = New System.Windows.Forms.TextBox()
        Me.Producto14 = New System.Windows.Forms.TextBox()
        Me.Producto15 = New System.Windows.Forms.TextBox()
        Me.Producto16 = New System.Windows.Forms.TextBox()
        Me.Producto17 = New System.Windows.Forms.TextBox()
        Me.Producto18 = New System.Windows.Forms.TextBox()
        Me.Producto19 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PC11 = New System.Windows.Forms.NumericUpDown()
        Me.PV11 = New System.Windows.Forms.NumericUpDown()
        Me.PC12 = New System.Windows.Forms.NumericUpDown()
        Me.PV12 = New System.Windows.Forms.NumericUpDown()
        Me.PC13 = New System.Windows.Forms.NumericUpDown()
        Me.PV13 = New System.Windows.Forms.NumericUpDown()
        Me.PC14 = New System.Windows.Forms.NumericUpDown()
        Me.PV14 = New System.Windows.Forms.NumericUpDown()
        Me.PC15 = New System.Windows.Forms.NumericUpDown()
        Me.PV15 = New System.Windows.Forms.NumericUpDown()
        Me.PC16 = New System.Windows.Forms.NumericUpDown()
        Me.PV16 = New System.Windows.Forms.NumericUpDown()
        Me.PC17 = New System.Windows.Forms.NumericUpDown()
        Me.PV17 = New System.Windows.Forms.NumericUpDown()
        Me.PC18 = New System.Windows.Forms.NumericUpDown()
        Me.PV18 = New System.Windows.Forms.NumericUpDown()
        Me.PC19 = New System.Windows.Forms.NumericUpDown()
        Me.PV19 = New System.Windows.Forms.NumericUpDown()
        Me.PC6 = New System.Windows.Forms.NumericUpDown()
        Me.PV6 = New System.Windows.Forms.NumericUpDown()
        Me.PC7 = New System.Windows.Forms.NumericUpDown()
        Me.PV7 = New System.Windows.Forms.NumericUpDown()
        Me.PC8 = New System.Windows.Forms.NumericUpDown()
        Me.PV8 = New System.Windows.Forms.NumericUpDown()
        Me.PC9 = New System.Windows.Forms.NumericUpDown()
        Me.PV9 = New System.Windows.Forms.NumericUpDown()
        Me.PC10 = New System.Windows.Forms.NumericUpDown()
        Me.PV10 = New System.Windows.Forms.NumericUpDown()
        Me.PV5 = New System.Windows.Forms.NumericUpDown()
        Me.PC5 = New System.Windows.Forms.NumericUpDown()
        Me.PV4 = New System.Windows.Forms.NumericUpDown()
        Me.PC4 = New System.Windows.Forms.NumericUpDown()
        Me.PV3 = New System.Windows.Forms.NumericUpDown()
        Me.PC3 = New System.Windows.Forms.NumericUpDown()
        Me.PV2 = New System.Windows.Forms.NumericUpDown()
        Me.PC2 = New System.Windows.Forms.NumericUpDown()
        Me.PV1 = New System.Windows.Forms.NumericUpDown()
        Me.PC1 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PC11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 77.94118!))
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(15, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(766, 93)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(1020, 22)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 63)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Guardar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox1.Image = My.Resources.Resources.lista_de_quehaceres
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(796, 31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(191, 44)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Rentabilizar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semilight", 11.125!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(73, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(281, 41)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Gestor de Productos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Rent19
        '
        Me.Rent19.AutoSize = True
        Me.Rent19.Location = New System.Drawing.Point(979, 780)
        Me.Rent19.Name = "Rent19"
        Me.Rent19.Size = New System.Drawing.Size(24, 36)
        Me.Rent19.TabIndex = 89
        Me.Rent19.Text = "-"
        '
        'Rent18
        '
        Me.Rent18.AutoSize = True
        Me.Rent18.Location = New System.Drawing.Point(979, 739)
        Me.Rent18.Name = "Rent18"
        Me.Rent18.Size = New System.Drawing.Size(24, 36)
        Me.Rent18.TabIndex = 82
        Me.Rent18.Text = "-"
        '
        'Rent17
        '
        Me.Rent17.AutoSize = True
        Me.Rent17.Location = New System.Drawing.Point(979, 698)
        Me.Rent17.Name = "Rent17"
        Me.Rent17.Size = New System.Drawing.Size(24, 36)
        Me.Rent17.TabIndex = 85
        Me.Rent17.Text = "-"
        '
        'Rent16
        '
        Me.Rent16.AutoSize = True
        Me.Rent16.Location = New System.Drawing.Point(979, 657)
        Me.Rent16.Name = "Rent16"
        Me.Rent16.Size = New System.Drawing.Size(24, 36)
        Me.Rent16.TabIndex = 83
        Me.Rent16.Text = "-"
        '
        'Rent15
        '
        Me.Rent15.AutoSize = True
        Me.Rent15.Location = New System.Drawing.Point(979, 616)
        Me.Rent15.Name = "Rent15"
        Me.Rent15.Size = New System.Drawing.Size(24, 36)
        Me.Rent15.TabIndex = 88
        Me.Rent15.Text = "-"
        '
        'Rent14
        '
        Me.Rent14.AutoSize = True
        Me.Rent14.Location = New System.Drawing.Point(979, 575)
        Me.Rent14.Name = "Rent14"
        Me.Rent14.Size = New System.Drawing.Size(24, 36)
        Me.Rent14.TabIndex = 86
        Me.Rent14.Text = "-"
        '
        'Rent13
        '
        Me.Rent13.AutoSize = True
        Me.Rent13.Location = New System.Drawing.Point(979, 534)
        Me.Rent13.Name = "Rent13"
        Me.Rent13.Size = New System.Drawing.Size(24, 36)
        Me.Rent13.TabIndex = 84
        Me.Rent13.Text = "-"
        '
        'Rent12
        '
        Me.Rent12.AutoSize = True
        Me.Rent12.Location = New System.Drawing.Point(979, 493)
        Me.Rent12.Name = "Rent12"
        Me.Rent12.Size = New System.Drawing.Size(24, 36)
        Me.Rent12.TabIndex = 87
        Me.Rent12.Text = "-"
        '
        'Rent11
        '
        Me.Rent11.AutoSize = True
        Me.Rent11.Location = New System.Drawing.Point(979, 452)
        Me.Rent11.Name = "Rent11"
        Me.Rent11.Size = New System.Drawing.Size(24, 36)
        Me.Rent11.TabIndex = 81
        Me.Rent11.Text = "-"
        '
        'Rent10
        '
        Me.Rent10.AutoSize = True
        Me.Rent10.Location = New System.Drawing.Point(979, 411)
        Me.Rent10.Name = "Rent10"
        Me.Rent10.Size = New System.Drawing.Size(24, 36)
        Me.Rent10.TabIndex = 74
        Me.Rent10.Text = "-"
        '
        'Rent9
        '
        Me.Rent9.AutoSize = True
        Me.Rent9.Location = New System.Drawing.Point(979, 370)
        Me.Rent9.Name = "Rent9"
        Me.Rent9.Size = New System.Drawing.Size(24, 36)
        Me.Rent9.TabIndex = 78
        Me.Rent9.Text = "-"
        '
        'Rent8
        '
        Me.Rent8.AutoSize = True
        Me.Rent8.Location = New System.Drawing.Point(979, 329)
        Me.Rent8.Name = "Rent8"
        Me.Rent8.Size = New System.Drawing.Size(24, 36)
        Me.Rent8.TabIndex = 79
        Me.Rent8.Text = "-"
        '
        'Rent7
        '
        Me.Rent7.AutoSize = True
        Me.Rent7.Location = New System.Drawing.Point(979, 288)
        Me.Rent7.Name = "Rent7"
        Me.Rent7.Size = New System.Drawing.Size(24, 36)
        Me.Rent7.TabIndex = 75
        Me.Rent7.Text = "-"
        '
        'Rent6
        '
        Me.Rent6.AutoSize = True
        Me.Rent6.Location = New System.Drawing.Point(979, 247)
        Me.Rent6.Name = "Rent6"
        Me.Rent6.Size = New System.Drawing.Size(24, 36)
        Me.Rent6.TabIndex = 72
        Me.Rent6.Text = "-"
        '
        'Rent5
        '
        Me.Rent5.AutoSize = True
        Me.Rent5.Location = New System.Drawing.Point(979, 206)
        Me.Rent5.Name = "Rent5"
        Me.Rent5.Size = New System.Drawing.Size(24, 36)
        Me.Rent5.TabIndex = 80
        Me.Rent5.Text = "-"
        '
        'Rent4
        '
        Me.Rent4.AutoSize = True
        Me.Rent4.Location = New System.Drawing.Point(979, 165)
        Me.Rent4.Name = "Rent4"
        Me.Rent4.Size = New System.Drawing.Size(24, 36)
        Me.Rent4.TabIndex = 76
        Me.Rent4.Text = "-"
        '
        'Rent1
        '
        Me.Rent1.AutoSize = True
        Me.Rent1.Location = New System.Drawing.Point(979, 42)
        Me.Rent1.Name = "Rent1"
        Me.Rent1.Size = New System.Drawing.Size(24, 36)
        Me.Rent1.TabIndex = 71
        Me.Rent1.Text = "-"
        '
        'Producto1
        '
        Me.Producto1.BackColor = System.Drawing.Color.White
        Me.Producto1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto1.Location = New System.Drawing.Point(52, 45)
        Me.Producto1.MaxLength = 40
        Me.Producto1.Name = "Producto1"
        Me.Producto1.Size = New System.Drawing.Size(350, 33)
        Me.Producto1.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoEllipsis = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(4, 780)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 40)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoEllipsis = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(4, 739)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 40)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "18"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoEllipsis = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 698)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 40)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "17"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoEllipsis = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 657)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 40)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "16"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoEllipsis = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 616)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 40)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "15"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoEllipsis = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 575)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 40)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "14"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoEllipsis = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 534)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 40)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "13"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoEllipsis = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(4, 493)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 40)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "12"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoEllipsis = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 452)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 40)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "11"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoEllipsis = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 411)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 40)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "10"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoEllipsis = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 370)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 40)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "9"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoEllipsis = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 329)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 40)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "8"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 288)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 40)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "7"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 247)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 40)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoEllipsis = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 206)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 40)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "5"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 40)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 40)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ID2
        '
        Me.ID2.AutoEllipsis = True
        Me.ID2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ID2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ID2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID2.Location = New System.Drawing.Point(4, 83)
        Me.ID2.Name = "ID2"
        Me.ID2.Size = New System.Drawing.Size(41, 40)
        Me.ID2.TabIndex = 47
        Me.ID2.Text = "2"
        Me.ID2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(4, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 40)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "ID"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ID1
        '
        Me.ID1.AutoEllipsis = True
        Me.ID1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.ID1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ID1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID1.Location = New System.Drawing.Point(4, 42)
        Me.ID1.Name = "ID1"
        Me.ID1.Size = New System.Drawing.Size(41, 40)
        Me.ID1.TabIndex = 46
        Me.ID1.Text = "1"
        Me.ID1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(979, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 40)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Rentabilidad"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(694, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(278, 40)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Precio de Venta"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(52, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(350, 40)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Producto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(409, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(278, 40)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Precio de Compra"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Producto2
        '
        Me.Producto2.BackColor = System.Drawing.Color.White
        Me.Producto2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto2.Location = New System.Drawing.Point(52, 86)
        Me.Producto2.MaxLength = 40
        Me.Producto2.Name = "Producto2"
        Me.Producto2.Size = New System.Drawing.Size(350, 33)
        Me.Producto2.TabIndex = 4
        '
        'Rent2
        '
        Me.Rent2.AutoSize = True
        Me.Rent2.Location = New System.Drawing.Point(979, 83)
        Me.Rent2.Name = "Rent2"
        Me.Rent2.Size = New System.Drawing.Size(24, 36)
        Me.Rent2.TabIndex = 73
        Me.Rent2.Text = "-"
        '
        'Rent3
        '
        Me.Rent3.AutoSize = True
        Me.Rent3.Location = New System.Drawing.Point(979, 124)
        Me.Rent3.Name = "Rent3"
        Me.Rent3.Size = New System.Drawing.Size(24, 36)
        Me.Rent3.TabIndex = 77
        Me.Rent3.Text = "-"
        '
        'Producto3
        '
        Me.Producto3.BackColor = System.Drawing.Color.White
        Me.Producto3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto3.Location = New System.Drawing.Point(52, 127)
        Me.Producto3.MaxLength = 40
        Me.Producto3.Name = "Producto3"
        Me.Producto3.Size = New System.Drawing.Size(350, 33)
        Me.Producto3.TabIndex = 7
        '
        'Producto4
        '
        Me.Producto4.BackColor = System.Drawing.Color.White
        Me.Producto4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto4.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto4.Location = New System.Drawing.Point(52, 168)
        Me.Producto4.MaxLength = 40
        Me.Producto4.Name = "Producto4"
        Me.Producto4.Size = New System.Drawing.Size(350, 33)
        Me.Producto4.TabIndex = 10
        '
        'Producto5
        '
        Me.Producto5.BackColor = System.Drawing.Color.White
        Me.Producto5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto5.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto5.Location = New System.Drawing.Point(52, 209)
        Me.Producto5.MaxLength = 40
        Me.Producto5.Name = "Producto5"
        Me.Producto5.Size = New System.Drawing.Size(350, 33)
        Me.Producto5.TabIndex = 13
        '
        'Producto6
        '
        Me.Producto6.BackColor = System.Drawing.Color.White
        Me.Producto6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto6.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto6.Location = New System.Drawing.Point(52, 250)
        Me.Producto6.MaxLength = 40
        Me.Producto6.Name = "Producto6"
        Me.Producto6.Size = New System.Drawing.Size(350, 33)
        Me.Producto6.TabIndex = 16
        '
        'Producto7
        '
        Me.Producto7.BackColor = System.Drawing.Color.White
        Me.Producto7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto7.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto7.Location = New System.Drawing.Point(52, 291)
        Me.Producto7.MaxLength = 40
        Me.Producto7.Name = "Producto7"
        Me.Producto7.Size = New System.Drawing.Size(350, 33)
        Me.Producto7.TabIndex = 19
        '
        'Producto8
        '
        Me.Producto8.BackColor = System.Drawing.Color.White
        Me.Producto8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto8.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto8.Location = New System.Drawing.Point(52, 332)
        Me.Producto8.MaxLength = 40
        Me.Producto8.Name = "Producto8"
        Me.Producto8.Size = New System.Drawing.Size(350, 33)
        Me.Producto8.TabIndex = 22
        '
        'Producto9
        '
        Me.Producto9.BackColor = System.Drawing.Color.White
        Me.Producto9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto9.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto9.Location = New System.Drawing.Point(52, 373)
        Me.Producto9.MaxLength = 40
        Me.Producto9.Name = "Producto9"
        Me.Producto9.Size = New System.Drawing.Size(350, 33)
        Me.Producto9.TabIndex = 26
        '
        'Producto10
        '
        Me.Producto10.BackColor = System.Drawing.Color.White
        Me.Producto10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto10.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto10.Location = New System.Drawing.Point(52, 414)
        Me.Producto10.MaxLength = 40
        Me.Producto10.Name = "Producto10"
        Me.Producto10.Size = New System.Drawing.Size(350, 33)
        Me.Producto10.TabIndex = 29
        '
        'Producto11
        '
        Me.Producto11.BackColor = System.Drawing.Color.White
        Me.Producto11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto11.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto11.Location = New System.Drawing.Point(52, 455)
        Me.Producto11.MaxLength = 40
        Me.Producto11.Name = "Producto11"
        Me.Producto11.Size = New System.Drawing.Size(350, 33)
        Me.Producto11.TabIndex = 32
        '
        'Producto12
        '
        Me.Producto12.BackColor = System.Drawing.Color.White
        Me.Producto12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto12.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto12.Location = New System.Drawing.Point(52, 496)
        Me.Producto12.MaxLength = 40
        Me.Producto12.Name = "Producto12"
        Me.Producto12.Size = New System.Drawing.Size(350, 33)
        Me.Producto12.TabIndex = 35
        '
        'Producto13
        '
        Me.Producto13.BackColor = System.Drawing.Color.White
        Me.Producto13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto13.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto13.Location = New System.Drawing.Point(52, 537)
        Me.Producto13.MaxLength = 40
        Me.Producto13.Name = "Producto13"
        Me.Producto13.Size = New System.Drawing.Size(350, 33)
        Me.Producto13.TabIndex = 38
        '
        'Producto14
        '
        Me.Producto14.BackColor = System.Drawing.Color.White
        Me.Producto14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto14.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto14.Location = New System.Drawing.Point(52, 578)
        Me.Producto14.MaxLength = 40
        Me.Producto14.Name = "Producto14"
        Me.Producto14.Size = New System.Drawing.Size(350, 33)
        Me.Producto14.TabIndex = 41
        '
        'Producto15
        '
        Me.Producto15.BackColor = System.Drawing.Color.White
        Me.Producto15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto15.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto15.Location = New System.Drawing.Point(52, 619)
        Me.Producto15.MaxLength = 40
        Me.Producto15.Name = "Producto15"
        Me.Producto15.Size = New System.Drawing.Size(350, 33)
        Me.Producto15.TabIndex = 44
        '
        'Producto16
        '
        Me.Producto16.BackColor = System.Drawing.Color.White
        Me.Producto16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto16.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto16.Location = New System.Drawing.Point(52, 660)
        Me.Producto16.MaxLength = 40
        Me.Producto16.Name = "Producto16"
        Me.Producto16.Size = New System.Drawing.Size(350, 33)
        Me.Producto16.TabIndex = 47
        '
        'Producto17
        '
        Me.Producto17.BackColor = System.Drawing.Color.White
        Me.Producto17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto17.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto17.Location = New System.Drawing.Point(52, 701)
        Me.Producto17.MaxLength = 40
        Me.Producto17.Name = "Producto17"
        Me.Producto17.Size = New System.Drawing.Size(350, 33)
        Me.Producto17.TabIndex = 50
        '
        'Producto18
        '
        Me.Producto18.BackColor = System.Drawing.Color.White
        Me.Producto18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto18.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto18.Location = New System.Drawing.Point(52, 742)
        Me.Producto18.MaxLength = 40
        Me.Producto18.Name = "Producto18"
        Me.Producto18.Size = New System.Drawing.Size(350, 33)
        Me.Producto18.TabIndex = 53
        '
        'Producto19
        '
        Me.Producto19.BackColor = System.Drawing.Color.White
        Me.Producto19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto19.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Producto19.Location = New System.Drawing.Point(52, 783)
        Me.Producto19.MaxLength = 40
        Me.Producto19.Name = "Producto19"
        Me.Producto19.Size = New System.Drawing.Size(350, 33)
        Me.Producto19.TabIndex = 56
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PC11, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.PV11, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.PC12, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.PV12, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.PC13, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.PV13, 3, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.PC14, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.PV14, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.PC15, 2, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.PV15, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.PC16, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.PV16, 3, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.PC17, 2, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.PV17, 3, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.PC18, 2, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.PV18, 3, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.PC19, 2, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.PV19, 3, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.PC6, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.PV6, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.PC7, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.PV7, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.PC8, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.PV8, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.PC9, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.PV9, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.PC10, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.PV10, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.PV5, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.PC5, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.PV4, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PC4, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.PV3, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PC3, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PV2, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.PC2, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.PV1, 3, 1)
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
        Me.TableLayoutPanel2.Controls.Add(Me.Rent3, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent2, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Producto2, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 4, 0)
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
        Me.TableLayoutPanel2.Controls.Add(Me.Rent1, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent4, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent5, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent6, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent7, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent8, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent9, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent10, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent11, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent12, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent13, 4, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent14, 4, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent15, 4, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent16, 4, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent17, 4, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent18, 4, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Rent19, 4, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.PC1, 2, 1)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(15, 111)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 20
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1227, 526)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'PC11
        '
        Me.PC11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC11.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC11.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC11.Location = New System.Drawing.Point(409, 455)
        Me.PC11.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC11.Name = "PC11"
        Me.PC11.Size = New System.Drawing.Size(278, 36)
        Me.PC11.TabIndex = 33
        Me.PC11.ThousandsSeparator = True
        '
        'PV11
        '
        Me.PV11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV11.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV11.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV11.Location = New System.Drawing.Point(694, 455)
        Me.PV11.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV11.Name = "PV11"
        Me.PV11.Size = New System.Drawing.Size(278, 36)
        Me.PV11.TabIndex = 34
        Me.PV11.ThousandsSeparator = True
        '
        'PC12
        '
        Me.PC12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC12.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC12.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC12.Location = New System.Drawing.Point(409, 496)
        Me.PC12.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC12.Name = "PC12"
        Me.PC12.Size = New System.Drawing.Size(278, 36)
        Me.PC12.TabIndex = 36
        Me.PC12.ThousandsSeparator = True
        '
        'PV12
        '
        Me.PV12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV12.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV12.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV12.Location = New System.Drawing.Point(694, 496)
        Me.PV12.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV12.Name = "PV12"
        Me.PV12.Size = New System.Drawing.Size(278, 36)
        Me.PV12.TabIndex = 37
        Me.PV12.ThousandsSeparator = True
        '
        'PC13
        '
        Me.PC13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC13.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC13.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC13.Location = New System.Drawing.Point(409, 537)
        Me.PC13.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC13.Name = "PC13"
        Me.PC13.Size = New System.Drawing.Size(278, 36)
        Me.PC13.TabIndex = 39
        Me.PC13.ThousandsSeparator = True
        '
        'PV13
        '
        Me.PV13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV13.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV13.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV13.Location = New System.Drawing.Point(694, 537)
        Me.PV13.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV13.Name = "PV13"
        Me.PV13.Size = New System.Drawing.Size(278, 36)
        Me.PV13.TabIndex = 40
        Me.PV13.ThousandsSeparator = True
        '
        'PC14
        '
        Me.PC14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC14.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC14.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC14.Location = New System.Drawing.Point(409, 578)
        Me.PC14.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC14.Name = "PC14"
        Me.PC14.Size = New System.Drawing.Size(278, 36)
        Me.PC14.TabIndex = 42
        Me.PC14.ThousandsSeparator = True
        '
        'PV14
        '
        Me.PV14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV14.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV14.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV14.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV14.Location = New System.Drawing.Point(694, 578)
        Me.PV14.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV14.Name = "PV14"
        Me.PV14.Size = New System.Drawing.Size(278, 36)
        Me.PV14.TabIndex = 43
        Me.PV14.ThousandsSeparator = True
        '
        'PC15
        '
        Me.PC15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC15.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC15.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC15.Location = New System.Drawing.Point(409, 619)
        Me.PC15.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC15.Name = "PC15"
        Me.PC15.Size = New System.Drawing.Size(278, 36)
        Me.PC15.TabIndex = 45
        Me.PC15.ThousandsSeparator = True
        '
        'PV15
        '
        Me.PV15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV15.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV15.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV15.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV15.Location = New System.Drawing.Point(694, 619)
        Me.PV15.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV15.Name = "PV15"
        Me.PV15.Size = New System.Drawing.Size(278, 36)
        Me.PV15.TabIndex = 46
        Me.PV15.ThousandsSeparator = True
        '
        'PC16
        '
        Me.PC16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC16.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC16.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC16.Location = New System.Drawing.Point(409, 660)
        Me.PC16.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC16.Name = "PC16"
        Me.PC16.Size = New System.Drawing.Size(278, 36)
        Me.PC16.TabIndex = 48
        Me.PC16.ThousandsSeparator = True
        '
        'PV16
        '
        Me.PV16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV16.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV16.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV16.Location = New System.Drawing.Point(694, 660)
        Me.PV16.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV16.Name = "PV16"
        Me.PV16.Size = New System.Drawing.Size(278, 36)
        Me.PV16.TabIndex = 49
        Me.PV16.ThousandsSeparator = True
        '
        'PC17
        '
        Me.PC17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC17.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC17.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC17.Location = New System.Drawing.Point(409, 701)
        Me.PC17.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC17.Name = "PC17"
        Me.PC17.Size = New System.Drawing.Size(278, 36)
        Me.PC17.TabIndex = 51
        Me.PC17.ThousandsSeparator = True
        '
        'PV17
        '
        Me.PV17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV17.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV17.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV17.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV17.Location = New System.Drawing.Point(694, 701)
        Me.PV17.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV17.Name = "PV17"
        Me.PV17.Size = New System.Drawing.Size(278, 36)
        Me.PV17.TabIndex = 52
        Me.PV17.ThousandsSeparator = True
        '
        'PC18
        '
        Me.PC18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC18.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC18.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC18.Location = New System.Drawing.Point(409, 742)
        Me.PC18.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC18.Name = "PC18"
        Me.PC18.Size = New System.Drawing.Size(278, 36)
        Me.PC18.TabIndex = 54
        Me.PC18.ThousandsSeparator = True
        '
        'PV18
        '
        Me.PV18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV18.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV18.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV18.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV18.Location = New System.Drawing.Point(694, 742)
        Me.PV18.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV18.Name = "PV18"
        Me.PV18.Size = New System.Drawing.Size(278, 36)
        Me.PV18.TabIndex = 55
        Me.PV18.ThousandsSeparator = True
        '
        'PC19
        '
        Me.PC19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC19.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC19.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC19.Location = New System.Drawing.Point(409, 783)
        Me.PC19.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC19.Name = "PC19"
        Me.PC19.Size = New System.Drawing.Size(278, 36)
        Me.PC19.TabIndex = 57
        Me.PC19.ThousandsSeparator = True
        '
        'PV19
        '
        Me.PV19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV19.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV19.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV19.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV19.Location = New System.Drawing.Point(694, 783)
        Me.PV19.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV19.Name = "PV19"
        Me.PV19.Size = New System.Drawing.Size(278, 36)
        Me.PV19.TabIndex = 58
        Me.PV19.ThousandsSeparator = True
        '
        'PC6
        '
        Me.PC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC6.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC6.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC6.Location = New System.Drawing.Point(409, 250)
        Me.PC6.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC6.Name = "PC6"
        Me.PC6.Size = New System.Drawing.Size(278, 36)
        Me.PC6.TabIndex = 17
        Me.PC6.ThousandsSeparator = True
        '
        'PV6
        '
        Me.PV6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV6.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV6.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV6.Location = New System.Drawing.Point(694, 250)
        Me.PV6.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV6.Name = "PV6"
        Me.PV6.Size = New System.Drawing.Size(278, 36)
        Me.PV6.TabIndex = 18
        Me.PV6.ThousandsSeparator = True
        '
        'PC7
        '
        Me.PC7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC7.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC7.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC7.Location = New System.Drawing.Point(409, 291)
        Me.PC7.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC7.Name = "PC7"
        Me.PC7.Size = New System.Drawing.Size(278, 36)
        Me.PC7.TabIndex = 20
        Me.PC7.ThousandsSeparator = True
        '
        'PV7
        '
        Me.PV7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV7.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV7.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV7.Location = New System.Drawing.Point(694, 291)
        Me.PV7.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV7.Name = "PV7"
        Me.PV7.Size = New System.Drawing.Size(278, 36)
        Me.PV7.TabIndex = 21
        Me.PV7.ThousandsSeparator = True
        '
        'PC8
        '
        Me.PC8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC8.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC8.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC8.Location = New System.Drawing.Point(409, 332)
        Me.PC8.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC8.Name = "PC8"
        Me.PC8.Size = New System.Drawing.Size(278, 36)
        Me.PC8.TabIndex = 24
        Me.PC8.ThousandsSeparator = True
        '
        'PV8
        '
        Me.PV8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV8.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV8.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV8.Location = New System.Drawing.Point(694, 332)
        Me.PV8.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV8.Name = "PV8"
        Me.PV8.Size = New System.Drawing.Size(278, 36)
        Me.PV8.TabIndex = 25
        Me.PV8.ThousandsSeparator = True
        '
        'PC9
        '
        Me.PC9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC9.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC9.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC9.Location = New System.Drawing.Point(409, 373)
        Me.PC9.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC9.Name = "PC9"
        Me.PC9.Size = New System.Drawing.Size(278, 36)
        Me.PC9.TabIndex = 27
        Me.PC9.ThousandsSeparator = True
        '
        'PV9
        '
        Me.PV9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV9.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV9.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV9.Location = New System.Drawing.Point(694, 373)
        Me.PV9.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV9.Name = "PV9"
        Me.PV9.Size = New System.Drawing.Size(278, 36)
        Me.PV9.TabIndex = 28
        Me.PV9.ThousandsSeparator = True
        '
        'PC10
        '
        Me.PC10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC10.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC10.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC10.Location = New System.Drawing.Point(409, 414)
        Me.PC10.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC10.Name = "PC10"
        Me.PC10.Size = New System.Drawing.Size(278, 36)
        Me.PC10.TabIndex = 30
        Me.PC10.ThousandsSeparator = True
        '
        'PV10
        '
        Me.PV10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV10.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV10.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV10.Location = New System.Drawing.Point(694, 414)
        Me.PV10.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV10.Name = "PV10"
        Me.PV10.Size = New System.Drawing.Size(278, 36)
        Me.PV10.TabIndex = 31
        Me.PV10.ThousandsSeparator = True
        '
        'PV5
        '
        Me.PV5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV5.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV5.Location = New System.Drawing.Point(694, 209)
        Me.PV5.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV5.Name = "PV5"
        Me.PV5.Size = New System.Drawing.Size(278, 36)
        Me.PV5.TabIndex = 15
        Me.PV5.ThousandsSeparator = True
        '
        'PC5
        '
        Me.PC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC5.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC5.Location = New System.Drawing.Point(409, 209)
        Me.PC5.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC5.Name = "PC5"
        Me.PC5.Size = New System.Drawing.Size(278, 36)
        Me.PC5.TabIndex = 14
        Me.PC5.ThousandsSeparator = True
        '
        'PV4
        '
        Me.PV4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV4.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV4.Location = New System.Drawing.Point(694, 168)
        Me.PV4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV4.Name = "PV4"
        Me.PV4.Size = New System.Drawing.Size(278, 36)
        Me.PV4.TabIndex = 12
        Me.PV4.ThousandsSeparator = True
        '
        'PC4
        '
        Me.PC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC4.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC4.Location = New System.Drawing.Point(409, 168)
        Me.PC4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC4.Name = "PC4"
        Me.PC4.Size = New System.Drawing.Size(278, 36)
        Me.PC4.TabIndex = 11
        Me.PC4.ThousandsSeparator = True
        '
        'PV3
        '
        Me.PV3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV3.Location = New System.Drawing.Point(694, 127)
        Me.PV3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV3.Name = "PV3"
        Me.PV3.Size = New System.Drawing.Size(278, 36)
        Me.PV3.TabIndex = 9
        Me.PV3.ThousandsSeparator = True
        '
        'PC3
        '
        Me.PC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC3.Location = New System.Drawing.Point(409, 127)
        Me.PC3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC3.Name = "PC3"
        Me.PC3.Size = New System.Drawing.Size(278, 36)
        Me.PC3.TabIndex = 8
        Me.PC3.ThousandsSeparator = True
        '
        'PV2
        '
        Me.PV2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV2.Location = New System.Drawing.Point(694, 86)
        Me.PV2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV2.Name = "PV2"
        Me.PV2.Size = New System.Drawing.Size(278, 36)
        Me.PV2.TabIndex = 6
        Me.PV2.ThousandsSeparator = True
        '
        'PC2
        '
        Me.PC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC2.Location = New System.Drawing.Point(409, 86)
        Me.PC2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC2.Name = "PC2"
        Me.PC2.Size = New System.Drawing.Size(278, 36)
        Me.PC2.TabIndex = 5
        Me.PC2.ThousandsSeparator = True
        '
        'PV1
        '
        Me.PV1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PV1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PV1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PV1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PV1.Location = New System.Drawing.Point(694, 45)
        Me.PV1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PV1.Name = "PV1"
        Me.PV1.Size = New System.Drawing.Size(278, 36)
        Me.PV1.TabIndex = 3
        Me.PV1.ThousandsSeparator = True
        '
        'PC1
        '
        Me.PC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PC1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PC1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.PC1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PC1.Location = New System.Drawing.Point(409, 45)
        Me.PC1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.PC1.Name = "PC1"
        Me.PC1.Size = New System.Drawing.Size(278, 36)
        Me.PC1.TabIndex = 2
        Me.PC1.ThousandsSeparator = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Semilight", 7.125!)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(73, 54)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Label24.Size = New System.Drawing.Size(625, 35)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Tip: Para eliminar un producto deja su nombre en blanco y sus precios en 0."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 33.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1254, 649)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1280, 720)
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestor de Productos del Badulaque"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PC11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
