Partial Class Form10
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.CP19_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP19_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP18_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP18_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP17_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP17_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP16_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP16_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP15_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP15_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP14_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP14_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP13_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP13_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP12_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP12_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP11_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP11_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP10_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP10_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP9_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP9_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP8_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP8_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP7_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP7_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP6_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP6_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP5_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP5_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP4_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP4_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP3_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP3_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP2_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP2_2 = New System.Windows.Forms.NumericUpDown()
        Me.CP1_3 = New System.Windows.Forms.NumericUpDown()
        Me.CP1_2 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.CP1_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP2_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP3_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP4_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP5_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP6_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP7_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP8_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP9_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP10_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP11_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP12_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP13_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP14_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP16_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP15_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP17_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP18_1 = New System.Windows.Forms.NumericUpDown()
        Me.CP19_1 = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.CP19_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP19_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP18_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP18_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP17_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP17_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP16_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP16_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP15_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP15_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP14_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP14_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP13_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP13_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP12_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP12_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP11_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP11_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP10_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP10_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP9_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP9_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP8_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP8_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP7_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP8_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP9_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP10_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP11_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP12_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP13_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP14_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP16_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP15_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP17_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP18_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CP19_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.CP19_3, 4, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.CP19_2, 3, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.CP18_3, 4, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.CP18_2, 3, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.CP17_3, 4, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.CP17_2, 3, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.CP16_3, 4, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.CP16_2, 3, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.CP15_3, 4, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.CP15_2, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.CP14_3, 4, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.CP14_2, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.CP13_3, 4, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CP13_2, 3, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CP12_3, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CP12_2, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CP11_3, 4, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CP11_2, 3, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CP10_3, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CP10_2, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CP9_3, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CP9_2, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CP8_3, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CP8_2, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CP7_3, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.CP7_2, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.CP6_3, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CP6_2, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CP5_3, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CP5_2, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CP4_3, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CP4_2, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CP3_3, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CP3_2, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CP2_3, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CP2_2, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CP1_3, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CP1_2, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 2, 0)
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
        Me.TableLayoutPanel2.Controls.Add(Me.CP1_1, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.CP2_1, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.CP3_1, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.CP4_1, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.CP5_1, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.CP6_1, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.CP7_1, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.CP8_1, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.CP9_1, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.CP10_1, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.CP11_1, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.CP12_1, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.CP13_1, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.CP14_1, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.CP16_1, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.CP15_1, 2, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.CP17_1, 2, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.CP18_1, 2, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.CP19_1, 2, 19)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 20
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1254, 649)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'CP19_3
        '
        Me.CP19_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP19_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP19_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP19_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP19_3.Location = New System.Drawing.Point(1027, 841)
        Me.CP19_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP19_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP19_3.Name = "CP19_3"
        Me.CP19_3.Size = New System.Drawing.Size(187, 36)
        Me.CP19_3.TabIndex = 149
        Me.CP19_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP19_3.ThousandsSeparator = True
        '
        'CP19_2
        '
        Me.CP19_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP19_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP19_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP19_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP19_2.Location = New System.Drawing.Point(832, 841)
        Me.CP19_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP19_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP19_2.Name = "CP19_2"
        Me.CP19_2.Size = New System.Drawing.Size(185, 36)
        Me.CP19_2.TabIndex = 148
        Me.CP19_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP19_2.ThousandsSeparator = True
        '
        'CP18_3
        '
        Me.CP18_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP18_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP18_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP18_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP18_3.Location = New System.Drawing.Point(1027, 797)
        Me.CP18_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP18_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP18_3.Name = "CP18_3"
        Me.CP18_3.Size = New System.Drawing.Size(187, 36)
        Me.CP18_3.TabIndex = 147
        Me.CP18_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP18_3.ThousandsSeparator = True
        '
        'CP18_2
        '
        Me.CP18_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP18_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP18_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP18_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP18_2.Location = New System.Drawing.Point(832, 797)
        Me.CP18_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP18_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP18_2.Name = "CP18_2"
        Me.CP18_2.Size = New System.Drawing.Size(185, 36)
        Me.CP18_2.TabIndex = 146
        Me.CP18_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP18_2.ThousandsSeparator = True
        '
        'CP17_3
        '
        Me.CP17_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP17_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP17_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP17_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP17_3.Location = New System.Drawing.Point(1027, 753)
        Me.CP17_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP17_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP17_3.Name = "CP17_3"
        Me.CP17_3.Size = New System.Drawing.Size(187, 36)
        Me.CP17_3.TabIndex = 145
        Me.CP17_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP17_3.ThousandsSeparator = True
        '
        'CP17_2
        '
        Me.CP17_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP17_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP17_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP17_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP17_2.Location = New System.Drawing.Point(832, 753)
        Me.CP17_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP17_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP17_2.Name = "CP17_2"
        Me.CP17_2.Size = New System.Drawing.Size(185, 36)
        Me.CP17_2.TabIndex = 144
        Me.CP17_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP17_2.ThousandsSeparator = True
        '
        'CP16_3
        '
        Me.CP16_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP16_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP16_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP16_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP16_3.Location = New System.Drawing.Point(1027, 709)
        Me.CP16_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP16_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP16_3.Name = "CP16_3"
        Me.CP16_3.Size = New System.Drawing.Size(187, 36)
        Me.CP16_3.TabIndex = 143
        Me.CP16_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP16_3.ThousandsSeparator = True
        '
        'CP16_2
        '
        Me.CP16_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP16_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP16_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP16_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP16_2.Location = New System.Drawing.Point(832, 709)
        Me.CP16_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP16_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP16_2.Name = "CP16_2"
        Me.CP16_2.Size = New System.Drawing.Size(185, 36)
        Me.CP16_2.TabIndex = 142
        Me.CP16_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP16_2.ThousandsSeparator = True
        '
        'CP15_3
        '
        Me.CP15_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP15_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP15_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP15_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP15_3.Location = New System.Drawing.Point(1027, 665)
        Me.CP15_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP15_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP15_3.Name = "CP15_3"
        Me.CP15_3.Size = New System.Drawing.Size(187, 36)
        Me.CP15_3.TabIndex = 141
        Me.CP15_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP15_3.ThousandsSeparator = True
        '
        'CP15_2
        '
        Me.CP15_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP15_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP15_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP15_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP15_2.Location = New System.Drawing.Point(832, 665)
        Me.CP15_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP15_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP15_2.Name = "CP15_2"
        Me.CP15_2.Size = New System.Drawing.Size(185, 36)
        Me.CP15_2.TabIndex = 140
        Me.CP15_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP15_2.ThousandsSeparator = True
        '
        'CP14_3
        '
        Me.CP14_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP14_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP14_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP14_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP14_3.Location = New System.Drawing.Point(1027, 621)
        Me.CP14_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP14_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP14_3.Name = "CP14_3"
        Me.CP14_3.Size = New System.Drawing.Size(187, 36)
        Me.CP14_3.TabIndex = 139
        Me.CP14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP14_3.ThousandsSeparator = True
        '
        'CP14_2
        '
        Me.CP14_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP14_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP14_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP14_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP14_2.Location = New System.Drawing.Point(832, 621)
        Me.CP14_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP14_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP14_2.Name = "CP14_2"
        Me.CP14_2.Size = New System.Drawing.Size(185, 36)
        Me.CP14_2.TabIndex = 138
        Me.CP14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP14_2.ThousandsSeparator = True
        '
        'CP13_3
        '
        Me.CP13_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP13_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP13_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP13_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP13_3.Location = New System.Drawing.Point(1027, 577)
        Me.CP13_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP13_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP13_3.Name = "CP13_3"
        Me.CP13_3.Size = New System.Drawing.Size(187, 36)
        Me.CP13_3.TabIndex = 137
        Me.CP13_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP13_3.ThousandsSeparator = True
        '
        'CP13_2
        '
        Me.CP13_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP13_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP13_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP13_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP13_2.Location = New System.Drawing.Point(832, 577)
        Me.CP13_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP13_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP13_2.Name = "CP13_2"
        Me.CP13_2.Size = New System.Drawing.Size(185, 36)
        Me.CP13_2.TabIndex = 136
        Me.CP13_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP13_2.ThousandsSeparator = True
        '
        'CP12_3
        '
        Me.CP12_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP12_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP12_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP12_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP12_3.Location = New System.Drawing.Point(1027, 533)
        Me.CP12_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP12_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP12_3.Name = "CP12_3"
        Me.CP12_3.Size = New System.Drawing.Size(187, 36)
        Me.CP12_3.TabIndex = 135
        Me.CP12_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP12_3.ThousandsSeparator = True
        '
        'CP12_2
        '
        Me.CP12_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP12_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP12_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP12_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP12_2.Location = New System.Drawing.Point(832, 533)
        Me.CP12_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP12_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP12_2.Name = "CP12_2"
        Me.CP12_2.Size = New System.Drawing.Size(185, 36)
        Me.CP12_2.TabIndex = 134
        Me.CP12_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP12_2.ThousandsSeparator = True
        '
        'CP11_3
        '
        Me.CP11_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP11_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP11_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP11_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP11_3.Location = New System.Drawing.Point(1027, 489)
        Me.CP11_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP11_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP11_3.Name = "CP11_3"
        Me.CP11_3.Size = New System.Drawing.Size(187, 36)
        Me.CP11_3.TabIndex = 133
        Me.CP11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP11_3.ThousandsSeparator = True
        '
        'CP11_2
        '
        Me.CP11_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP11_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP11_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP11_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP11_2.Location = New System.Drawing.Point(832, 489)
        Me.CP11_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP11_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP11_2.Name = "CP11_2"
        Me.CP11_2.Size = New System.Drawing.Size(185, 36)
        Me.CP11_2.TabIndex = 132
        Me.CP11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP11_2.ThousandsSeparator = True
        '
        'CP10_3
        '
        Me.CP10_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP10_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP10_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP10_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP10_3.Location = New System.Drawing.Point(1027, 445)
        Me.CP10_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP10_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP10_3.Name = "CP10_3"
        Me.CP10_3.Size = New System.Drawing.Size(187, 36)
        Me.CP10_3.TabIndex = 131
        Me.CP10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP10_3.ThousandsSeparator = True
        '
        'CP10_2
        '
        Me.CP10_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP10_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP10_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP10_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP10_2.Location = New System.Drawing.Point(832, 445)
        Me.CP10_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP10_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP10_2.Name = "CP10_2"
        Me.CP10_2.Size = New System.Drawing.Size(185, 36)
        Me.CP10_2.TabIndex = 130
        Me.CP10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP10_2.ThousandsSeparator = True
        '
        'CP9_3
        '
        Me.CP9_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP9_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP9_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP9_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP9_3.Location = New System.Drawing.Point(1027, 401)
        Me.CP9_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP9_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP9_3.Name = "CP9_3"
        Me.CP9_3.Size = New System.Drawing.Size(187, 36)
        Me.CP9_3.TabIndex = 129
        Me.CP9_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP9_3.ThousandsSeparator = True
        '
        'CP9_2
        '
        Me.CP9_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP9_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP9_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP9_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP9_2.Location = New System.Drawing.Point(832, 401)
        Me.CP9_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP9_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP9_2.Name = "CP9_2"
        Me.CP9_2.Size = New System.Drawing.Size(185, 36)
        Me.CP9_2.TabIndex = 128
        Me.CP9_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP9_2.ThousandsSeparator = True
        '
        'CP8_3
        '
        Me.CP8_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP8_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP8_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP8_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP8_3.Location = New System.Drawing.Point(1027, 357)
        Me.CP8_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP8_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP8_3.Name = "CP8_3"
        Me.CP8_3.Size = New System.Drawing.Size(187, 36)
        Me.CP8_3.TabIndex = 127
        Me.CP8_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP8_3.ThousandsSeparator = True
        '
        'CP8_2
        '
        Me.CP8_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP8_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP8_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP8_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP8_2.Location = New System.Drawing.Point(832, 357)
        Me.CP8_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP8_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP8_2.Name = "CP8_2"
        Me.CP8_2.Size = New System.Drawing.Size(185, 36)
        Me.CP8_2.TabIndex = 126
        Me.CP8_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP8_2.ThousandsSeparator = True
        '
        'CP7_3
        '
        Me.CP7_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP7_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP7_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP7_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP7_3.Location = New System.Drawing.Point(1027, 313)
        Me.CP7_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP7_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP7_3.Name = "CP7_3"
        Me.CP7_3.Size = New System.Drawing.Size(187, 36)
        Me.CP7_3.TabIndex = 125
        Me.CP7_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP7_3.ThousandsSeparator = True
        '
        'CP7_2
        '
        Me.CP7_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP7_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP7_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP7_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP7_2.Location = New System.Drawing.Point(832, 313)
        Me.CP7_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP7_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP7_2.Name = "CP7_2"
        Me.CP7_2.Size = New System.Drawing.Size(185, 36)
        Me.CP7_2.TabIndex = 124
        Me.CP7_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP7_2.ThousandsSeparator = True
        '
        'CP6_3
        '
        Me.CP6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP6_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP6_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP6_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP6_3.Location = New System.Drawing.Point(1027, 269)
        Me.CP6_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP6_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP6_3.Name = "CP6_3"
        Me.CP6_3.Size = New System.Drawing.Size(187, 36)
        Me.CP6_3.TabIndex = 123
        Me.CP6_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP6_3.ThousandsSeparator = True
        '
        'CP6_2
        '
        Me.CP6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP6_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP6_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP6_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP6_2.Location = New System.Drawing.Point(832, 269)
        Me.CP6_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP6_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP6_2.Name = "CP6_2"
        Me.CP6_2.Size = New System.Drawing.Size(185, 36)
        Me.CP6_2.TabIndex = 122
        Me.CP6_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP6_2.ThousandsSeparator = True
        '
        'CP5_3
        '
        Me.CP5_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP5_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP5_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP5_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP5_3.Location = New System.Drawing.Point(1027, 225)
        Me.CP5_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP5_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP5_3.Name = "CP5_3"
        Me.CP5_3.Size = New System.Drawing.Size(187, 36)
        Me.CP5_3.TabIndex = 121
        Me.CP5_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP5_3.ThousandsSeparator = True
        '
        'CP5_2
        '
        Me.CP5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP5_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP5_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP5_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP5_2.Location = New System.Drawing.Point(832, 225)
        Me.CP5_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP5_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP5_2.Name = "CP5_2"
        Me.CP5_2.Size = New System.Drawing.Size(185, 36)
        Me.CP5_2.TabIndex = 120
        Me.CP5_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP5_2.ThousandsSeparator = True
        '
        'CP4_3
        '
        Me.CP4_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP4_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP4_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP4_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP4_3.Location = New System.Drawing.Point(1027, 181)
        Me.CP4_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP4_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP4_3.Name = "CP4_3"
        Me.CP4_3.Size = New System.Drawing.Size(187, 36)
        Me.CP4_3.TabIndex = 119
        Me.CP4_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP4_3.ThousandsSeparator = True
        '
        'CP4_2
        '
        Me.CP4_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP4_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP4_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP4_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP4_2.Location = New System.Drawing.Point(832, 181)
        Me.CP4_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP4_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP4_2.Name = "CP4_2"
        Me.CP4_2.Size = New System.Drawing.Size(185, 36)
        Me.CP4_2.TabIndex = 118
        Me.CP4_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP4_2.ThousandsSeparator = True
        '
        'CP3_3
        '
        Me.CP3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP3_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP3_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP3_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP3_3.Location = New System.Drawing.Point(1027, 137)
        Me.CP3_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP3_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP3_3.Name = "CP3_3"
        Me.CP3_3.Size = New System.Drawing.Size(187, 36)
        Me.CP3_3.TabIndex = 117
        Me.CP3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP3_3.ThousandsSeparator = True
        '
        'CP3_2
        '
        Me.CP3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP3_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP3_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP3_2.Location = New System.Drawing.Point(832, 137)
        Me.CP3_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP3_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP3_2.Name = "CP3_2"
        Me.CP3_2.Size = New System.Drawing.Size(185, 36)
        Me.CP3_2.TabIndex = 116
        Me.CP3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP3_2.ThousandsSeparator = True
        '
        'CP2_3
        '
        Me.CP2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP2_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP2_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP2_3.Location = New System.Drawing.Point(1027, 93)
        Me.CP2_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP2_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP2_3.Name = "CP2_3"
        Me.CP2_3.Size = New System.Drawing.Size(187, 36)
        Me.CP2_3.TabIndex = 115
        Me.CP2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP2_3.ThousandsSeparator = True
        '
        'CP2_2
        '
        Me.CP2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP2_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP2_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP2_2.Location = New System.Drawing.Point(832, 93)
        Me.CP2_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP2_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP2_2.Name = "CP2_2"
        Me.CP2_2.Size = New System.Drawing.Size(185, 36)
        Me.CP2_2.TabIndex = 114
        Me.CP2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP2_2.ThousandsSeparator = True
        '
        'CP1_3
        '
        Me.CP1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP1_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP1_3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP1_3.Location = New System.Drawing.Point(1027, 49)
        Me.CP1_3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP1_3.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP1_3.Name = "CP1_3"
        Me.CP1_3.Size = New System.Drawing.Size(187, 36)
        Me.CP1_3.TabIndex = 113
        Me.CP1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP1_3.ThousandsSeparator = True
        '
        'CP1_2
        '
        Me.CP1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP1_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP1_2.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP1_2.Location = New System.Drawing.Point(832, 49)
        Me.CP1_2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP1_2.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP1_2.Name = "CP1_2"
        Me.CP1_2.Size = New System.Drawing.Size(185, 36)
        Me.CP1_2.TabIndex = 112
        Me.CP1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP1_2.ThousandsSeparator = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(1027, 2)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(187, 42)
        Me.Label26.TabIndex = 111
        Me.Label26.Text = "Selec. Dir. 3"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(637, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 42)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "Selec. Dir. 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(832, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 42)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Selec. Dir. 2"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Producto19
        '
        Me.Producto19.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto19.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto19.ForeColor = System.Drawing.Color.Black
        Me.Producto19.Location = New System.Drawing.Point(68, 841)
        Me.Producto19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto19.MaxLength = 40
        Me.Producto19.Name = "Producto19"
        Me.Producto19.ReadOnly = True
        Me.Producto19.Size = New System.Drawing.Size(559, 36)
        Me.Producto19.TabIndex = 56
        '
        'Producto18
        '
        Me.Producto18.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto18.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto18.ForeColor = System.Drawing.Color.Black
        Me.Producto18.Location = New System.Drawing.Point(68, 797)
        Me.Producto18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto18.MaxLength = 40
        Me.Producto18.Name = "Producto18"
        Me.Producto18.ReadOnly = True
        Me.Producto18.Size = New System.Drawing.Size(559, 36)
        Me.Producto18.TabIndex = 53
        '
        'Producto17
        '
        Me.Producto17.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto17.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto17.ForeColor = System.Drawing.Color.Black
        Me.Producto17.Location = New System.Drawing.Point(68, 753)
        Me.Producto17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto17.MaxLength = 40
        Me.Producto17.Name = "Producto17"
        Me.Producto17.ReadOnly = True
        Me.Producto17.Size = New System.Drawing.Size(559, 36)
        Me.Producto17.TabIndex = 50
        '
        'Producto16
        '
        Me.Producto16.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto16.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto16.ForeColor = System.Drawing.Color.Black
        Me.Producto16.Location = New System.Drawing.Point(68, 709)
        Me.Producto16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto16.MaxLength = 40
        Me.Producto16.Name = "Producto16"
        Me.Producto16.ReadOnly = True
        Me.Producto16.Size = New System.Drawing.Size(559, 36)
        Me.Producto16.TabIndex = 47
        '
        'Producto15
        '
        Me.Producto15.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto15.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto15.ForeColor = System.Drawing.Color.Black
        Me.Producto15.Location = New System.Drawing.Point(68, 665)
        Me.Producto15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto15.MaxLength = 40
        Me.Producto15.Name = "Producto15"
        Me.Producto15.ReadOnly = True
        Me.Producto15.Size = New System.Drawing.Size(559, 36)
        Me.Producto15.TabIndex = 44
        '
        'Producto14
        '
        Me.Producto14.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto14.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto14.ForeColor = System.Drawing.Color.Black
        Me.Producto14.Location = New System.Drawing.Point(68, 621)
        Me.Producto14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto14.MaxLength = 40
        Me.Producto14.Name = "Producto14"
        Me.Producto14.ReadOnly = True
        Me.Producto14.Size = New System.Drawing.Size(559, 36)
        Me.Producto14.TabIndex = 41
        '
        'Producto13
        '
        Me.Producto13.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto13.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto13.ForeColor = System.Drawing.Color.Black
        Me.Producto13.Location = New System.Drawing.Point(68, 577)
        Me.Producto13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto13.MaxLength = 40
        Me.Producto13.Name = "Producto13"
        Me.Producto13.ReadOnly = True
        Me.Producto13.Size = New System.Drawing.Size(559, 36)
        Me.Producto13.TabIndex = 38
        '
        'Producto12
        '
        Me.Producto12.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto12.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto12.ForeColor = System.Drawing.Color.Black
        Me.Producto12.Location = New System.Drawing.Point(68, 533)
        Me.Producto12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto12.MaxLength = 40
        Me.Producto12.Name = "Producto12"
        Me.Producto12.ReadOnly = True
        Me.Producto12.Size = New System.Drawing.Size(559, 36)
        Me.Producto12.TabIndex = 35
        '
        'Producto11
        '
        Me.Producto11.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto11.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto11.ForeColor = System.Drawing.Color.Black
        Me.Producto11.Location = New System.Drawing.Point(68, 489)
        Me.Producto11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto11.MaxLength = 40
        Me.Producto11.Name = "Producto11"
        Me.Producto11.ReadOnly = True
        Me.Producto11.Size = New System.Drawing.Size(559, 36)
        Me.Producto11.TabIndex = 32
        '
        'Producto10
        '
        Me.Producto10.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto10.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto10.ForeColor = System.Drawing.Color.Black
        Me.Producto10.Location = New System.Drawing.Point(68, 445)
        Me.Producto10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto10.MaxLength = 40
        Me.Producto10.Name = "Producto10"
        Me.Producto10.ReadOnly = True
        Me.Producto10.Size = New System.Drawing.Size(559, 36)
        Me.Producto10.TabIndex = 29
        '
        'Producto9
        '
        Me.Producto9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto9.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto9.ForeColor = System.Drawing.Color.Black
        Me.Producto9.Location = New System.Drawing.Point(68, 401)
        Me.Producto9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto9.MaxLength = 40
        Me.Producto9.Name = "Producto9"
        Me.Producto9.ReadOnly = True
        Me.Producto9.Size = New System.Drawing.Size(559, 36)
        Me.Producto9.TabIndex = 26
        '
        'Producto8
        '
        Me.Producto8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto8.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto8.ForeColor = System.Drawing.Color.Black
        Me.Producto8.Location = New System.Drawing.Point(68, 357)
        Me.Producto8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto8.MaxLength = 40
        Me.Producto8.Name = "Producto8"
        Me.Producto8.ReadOnly = True
        Me.Producto8.Size = New System.Drawing.Size(559, 36)
        Me.Producto8.TabIndex = 22
        '
        'Producto7
        '
        Me.Producto7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto7.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto7.ForeColor = System.Drawing.Color.Black
        Me.Producto7.Location = New System.Drawing.Point(68, 313)
        Me.Producto7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto7.MaxLength = 40
        Me.Producto7.Name = "Producto7"
        Me.Producto7.ReadOnly = True
        Me.Producto7.Size = New System.Drawing.Size(559, 36)
        Me.Producto7.TabIndex = 19
        '
        'Producto6
        '
        Me.Producto6.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto6.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto6.ForeColor = System.Drawing.Color.Black
        Me.Producto6.Location = New System.Drawing.Point(68, 269)
        Me.Producto6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto6.MaxLength = 40
        Me.Producto6.Name = "Producto6"
        Me.Producto6.ReadOnly = True
        Me.Producto6.Size = New System.Drawing.Size(559, 36)
        Me.Producto6.TabIndex = 16
        '
        'Producto5
        '
        Me.Producto5.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto5.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto5.ForeColor = System.Drawing.Color.Black
        Me.Producto5.Location = New System.Drawing.Point(68, 225)
        Me.Producto5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto5.MaxLength = 40
        Me.Producto5.Name = "Producto5"
        Me.Producto5.ReadOnly = True
        Me.Producto5.Size = New System.Drawing.Size(559, 36)
        Me.Producto5.TabIndex = 13
        '
        'Producto4
        '
        Me.Producto4.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto4.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto4.ForeColor = System.Drawing.Color.Black
        Me.Producto4.Location = New System.Drawing.Point(68, 181)
        Me.Producto4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto4.MaxLength = 40
        Me.Producto4.Name = "Producto4"
        Me.Producto4.ReadOnly = True
        Me.Producto4.Size = New System.Drawing.Size(559, 36)
        Me.Producto4.TabIndex = 10
        '
        'Producto3
        '
        Me.Producto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto3.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto3.ForeColor = System.Drawing.Color.Black
        Me.Producto3.Location = New System.Drawing.Point(68, 137)
        Me.Producto3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto3.MaxLength = 40
        Me.Producto3.Name = "Producto3"
        Me.Producto3.ReadOnly = True
        Me.Producto3.Size = New System.Drawing.Size(559, 36)
        Me.Producto3.TabIndex = 7
        '
        'Producto2
        '
        Me.Producto2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Producto2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Producto2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Producto2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Producto2.ForeColor = System.Drawing.Color.Black
        Me.Producto2.Location = New System.Drawing.Point(68, 93)
        Me.Producto2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto2.MaxLength = 40
        Me.Producto2.Name = "Producto2"
        Me.Producto2.ReadOnly = True
        Me.Producto2.Size = New System.Drawing.Size(559, 36)
        Me.Producto2.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(68, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(559, 42)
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
        Me.ID1.Size = New System.Drawing.Size(52, 42)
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
        Me.Label6.Size = New System.Drawing.Size(52, 42)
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
        Me.ID2.Size = New System.Drawing.Size(52, 42)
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
        Me.Label7.Size = New System.Drawing.Size(52, 42)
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
        Me.Label8.Size = New System.Drawing.Size(52, 42)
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
        Me.Label12.Size = New System.Drawing.Size(52, 42)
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
        Me.Label9.Size = New System.Drawing.Size(52, 42)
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
        Me.Label13.Size = New System.Drawing.Size(52, 42)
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
        Me.Label10.Size = New System.Drawing.Size(52, 42)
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
        Me.Label14.Size = New System.Drawing.Size(52, 42)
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
        Me.Label11.Size = New System.Drawing.Size(52, 42)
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
        Me.Label15.Size = New System.Drawing.Size(52, 42)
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
        Me.Label21.Size = New System.Drawing.Size(52, 42)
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
        Me.Label16.Size = New System.Drawing.Size(52, 42)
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
        Me.Label17.Size = New System.Drawing.Size(52, 42)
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
        Me.Label18.Size = New System.Drawing.Size(52, 42)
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
        Me.Label22.Size = New System.Drawing.Size(52, 42)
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
        Me.Label20.Size = New System.Drawing.Size(52, 42)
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
        Me.Label23.Size = New System.Drawing.Size(52, 42)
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
        Me.Label19.Size = New System.Drawing.Size(52, 42)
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
        Me.Producto1.Location = New System.Drawing.Point(68, 49)
        Me.Producto1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Producto1.MaxLength = 40
        Me.Producto1.Name = "Producto1"
        Me.Producto1.ReadOnly = True
        Me.Producto1.Size = New System.Drawing.Size(559, 36)
        Me.Producto1.TabIndex = 1
        '
        'CP1_1
        '
        Me.CP1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP1_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP1_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP1_1.Location = New System.Drawing.Point(637, 49)
        Me.CP1_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP1_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP1_1.Name = "CP1_1"
        Me.CP1_1.Size = New System.Drawing.Size(185, 36)
        Me.CP1_1.TabIndex = 87
        Me.CP1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP1_1.ThousandsSeparator = True
        '
        'CP2_1
        '
        Me.CP2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP2_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP2_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP2_1.Location = New System.Drawing.Point(637, 93)
        Me.CP2_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP2_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP2_1.Name = "CP2_1"
        Me.CP2_1.Size = New System.Drawing.Size(185, 36)
        Me.CP2_1.TabIndex = 88
        Me.CP2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP2_1.ThousandsSeparator = True
        '
        'CP3_1
        '
        Me.CP3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP3_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP3_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP3_1.Location = New System.Drawing.Point(637, 137)
        Me.CP3_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP3_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP3_1.Name = "CP3_1"
        Me.CP3_1.Size = New System.Drawing.Size(185, 36)
        Me.CP3_1.TabIndex = 89
        Me.CP3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP3_1.ThousandsSeparator = True
        '
        'CP4_1
        '
        Me.CP4_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP4_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP4_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP4_1.Location = New System.Drawing.Point(637, 181)
        Me.CP4_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP4_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP4_1.Name = "CP4_1"
        Me.CP4_1.Size = New System.Drawing.Size(185, 36)
        Me.CP4_1.TabIndex = 90
        Me.CP4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP4_1.ThousandsSeparator = True
        '
        'CP5_1
        '
        Me.CP5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP5_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP5_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP5_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP5_1.Location = New System.Drawing.Point(637, 225)
        Me.CP5_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP5_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP5_1.Name = "CP5_1"
        Me.CP5_1.Size = New System.Drawing.Size(185, 36)
        Me.CP5_1.TabIndex = 91
        Me.CP5_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP5_1.ThousandsSeparator = True
        '
        'CP6_1
        '
        Me.CP6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP6_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP6_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP6_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP6_1.Location = New System.Drawing.Point(637, 269)
        Me.CP6_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP6_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP6_1.Name = "CP6_1"
        Me.CP6_1.Size = New System.Drawing.Size(185, 36)
        Me.CP6_1.TabIndex = 92
        Me.CP6_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP6_1.ThousandsSeparator = True
        '
        'CP7_1
        '
        Me.CP7_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP7_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP7_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP7_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP7_1.Location = New System.Drawing.Point(637, 313)
        Me.CP7_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP7_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP7_1.Name = "CP7_1"
        Me.CP7_1.Size = New System.Drawing.Size(185, 36)
        Me.CP7_1.TabIndex = 93
        Me.CP7_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP7_1.ThousandsSeparator = True
        '
        'CP8_1
        '
        Me.CP8_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP8_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP8_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP8_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP8_1.Location = New System.Drawing.Point(637, 357)
        Me.CP8_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP8_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP8_1.Name = "CP8_1"
        Me.CP8_1.Size = New System.Drawing.Size(185, 36)
        Me.CP8_1.TabIndex = 94
        Me.CP8_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP8_1.ThousandsSeparator = True
        '
        'CP9_1
        '
        Me.CP9_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP9_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP9_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP9_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP9_1.Location = New System.Drawing.Point(637, 401)
        Me.CP9_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP9_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP9_1.Name = "CP9_1"
        Me.CP9_1.Size = New System.Drawing.Size(185, 36)
        Me.CP9_1.TabIndex = 95
        Me.CP9_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP9_1.ThousandsSeparator = True
        '
        'CP10_1
        '
        Me.CP10_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP10_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP10_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP10_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP10_1.Location = New System.Drawing.Point(637, 445)
        Me.CP10_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP10_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP10_1.Name = "CP10_1"
        Me.CP10_1.Size = New System.Drawing.Size(185, 36)
        Me.CP10_1.TabIndex = 96
        Me.CP10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP10_1.ThousandsSeparator = True
        '
        'CP11_1
        '
        Me.CP11_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP11_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP11_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP11_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP11_1.Location = New System.Drawing.Point(637, 489)
        Me.CP11_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP11_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP11_1.Name = "CP11_1"
        Me.CP11_1.Size = New System.Drawing.Size(185, 36)
        Me.CP11_1.TabIndex = 97
        Me.CP11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP11_1.ThousandsSeparator = True
        '
        'CP12_1
        '
        Me.CP12_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP12_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP12_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP12_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP12_1.Location = New System.Drawing.Point(637, 533)
        Me.CP12_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP12_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP12_1.Name = "CP12_1"
        Me.CP12_1.Size = New System.Drawing.Size(185, 36)
        Me.CP12_1.TabIndex = 103
        Me.CP12_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP12_1.ThousandsSeparator = True
        '
        'CP13_1
        '
        Me.CP13_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP13_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP13_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP13_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP13_1.Location = New System.Drawing.Point(637, 577)
        Me.CP13_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP13_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP13_1.Name = "CP13_1"
        Me.CP13_1.Size = New System.Drawing.Size(185, 36)
        Me.CP13_1.TabIndex = 102
        Me.CP13_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP13_1.ThousandsSeparator = True
        '
        'CP14_1
        '
        Me.CP14_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP14_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP14_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP14_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP14_1.Location = New System.Drawing.Point(637, 621)
        Me.CP14_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP14_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP14_1.Name = "CP14_1"
        Me.CP14_1.Size = New System.Drawing.Size(185, 36)
        Me.CP14_1.TabIndex = 101
        Me.CP14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP14_1.ThousandsSeparator = True
        '
        'CP16_1
        '
        Me.CP16_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP16_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP16_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP16_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP16_1.Location = New System.Drawing.Point(637, 709)
        Me.CP16_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP16_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP16_1.Name = "CP16_1"
        Me.CP16_1.Size = New System.Drawing.Size(185, 36)
        Me.CP16_1.TabIndex = 99
        Me.CP16_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP16_1.ThousandsSeparator = True
        '
        'CP15_1
        '
        Me.CP15_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP15_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP15_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP15_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP15_1.Location = New System.Drawing.Point(637, 665)
        Me.CP15_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP15_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP15_1.Name = "CP15_1"
        Me.CP15_1.Size = New System.Drawing.Size(185, 36)
        Me.CP15_1.TabIndex = 100
        Me.CP15_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP15_1.ThousandsSeparator = True
        '
        'CP17_1
        '
        Me.CP17_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP17_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP17_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP17_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP17_1.Location = New System.Drawing.Point(637, 753)
        Me.CP17_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP17_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP17_1.Name = "CP17_1"
        Me.CP17_1.Size = New System.Drawing.Size(185, 36)
        Me.CP17_1.TabIndex = 98
        Me.CP17_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP17_1.ThousandsSeparator = True
        '
        'CP18_1
        '
        Me.CP18_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP18_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP18_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP18_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP18_1.Location = New System.Drawing.Point(637, 797)
        Me.CP18_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP18_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP18_1.Name = "CP18_1"
        Me.CP18_1.Size = New System.Drawing.Size(185, 36)
        Me.CP18_1.TabIndex = 104
        Me.CP18_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP18_1.ThousandsSeparator = True
        '
        'CP19_1
        '
        Me.CP19_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.CP19_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CP19_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CP19_1.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold)
        Me.CP19_1.Location = New System.Drawing.Point(637, 841)
        Me.CP19_1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CP19_1.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.CP19_1.Name = "CP19_1"
        Me.CP19_1.Size = New System.Drawing.Size(185, 36)
        Me.CP19_1.TabIndex = 105
        Me.CP19_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CP19_1.ThousandsSeparator = True
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 30.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1254, 649)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 7.875!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form10"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editor de Selección Directa de Productos"
        Me.TopMost = True
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.CP19_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP19_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP18_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP18_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP17_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP17_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP16_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP16_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP15_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP15_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP14_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP14_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP13_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP13_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP12_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP12_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP11_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP11_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP10_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP10_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP9_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP9_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP8_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP8_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP7_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP6_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP8_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP9_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP10_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP11_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP12_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP13_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP14_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP16_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP15_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP17_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP18_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CP19_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
