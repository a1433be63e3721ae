<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.ComienzoFactura = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TerminarFactura = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComandoRapido1 = New System.Windows.Forms.TextBox()
        Me.Tabla = New System.Windows.Forms.TableLayoutPanel()
        Me.PagoTotal = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComandoRapido10 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido9 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido8 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido7 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido6 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido5 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido4 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido3 = New System.Windows.Forms.TextBox()
        Me.ComandoRapido2 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AgregarColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tabla.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComienzoFactura
        '
        Me.ComienzoFactura.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComienzoFactura.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComienzoFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComienzoFactura.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComienzoFactura.ForeColor = System.Drawing.Color.White
        Me.ComienzoFactura.Location = New System.Drawing.Point(496, 95)
        Me.ComienzoFactura.MaxLength = 250
        Me.ComienzoFactura.Name = "ComienzoFactura"
        Me.ComienzoFactura.Size = New System.Drawing.Size(749, 36)
        Me.ComienzoFactura.TabIndex = 3
        Me.ComienzoFactura.Text = "/do En la factura se vería: "
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(4, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(485, 45)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Cuando comienza la Factura..."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Calibri", 13.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(485, 90)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Textos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Calibri", 13.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(496, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(749, 90)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Editar"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(4, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(485, 45)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Cuando termina la Factura..."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TerminarFactura
        '
        Me.TerminarFactura.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.TerminarFactura.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TerminarFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TerminarFactura.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerminarFactura.ForeColor = System.Drawing.Color.White
        Me.TerminarFactura.Location = New System.Drawing.Point(496, 141)
        Me.TerminarFactura.MaxLength = 250
        Me.TerminarFactura.Name = "TerminarFactura"
        Me.TerminarFactura.Size = New System.Drawing.Size(749, 36)
        Me.TerminarFactura.TabIndex = 5
        Me.TerminarFactura.Text = "Favor de abonar el importe al tendero más cercano. Gracias por su compra."
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(4, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(485, 45)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Comando Rápido 1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComandoRapido1
        '
        Me.ComandoRapido1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido1.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido1.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido1.Location = New System.Drawing.Point(496, 233)
        Me.ComandoRapido1.MaxLength = 250
        Me.ComandoRapido1.Name = "ComandoRapido1"
        Me.ComandoRapido1.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido1.TabIndex = 7
        '
        'Tabla
        '
        Me.Tabla.AutoScroll = True
        Me.Tabla.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Tabla.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.Tabla.ColumnCount = 2
        Me.Tabla.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 39.45687!))
        Me.Tabla.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.54313!))
        Me.Tabla.Controls.Add(Me.PagoTotal, 1, 3)
        Me.Tabla.Controls.Add(Me.Label15, 0, 3)
        Me.Tabla.Controls.Add(Me.TerminarFactura, 1, 2)
        Me.Tabla.Controls.Add(Me.Label4, 0, 2)
        Me.Tabla.Controls.Add(Me.Label2, 1, 0)
        Me.Tabla.Controls.Add(Me.Label1, 0, 0)
        Me.Tabla.Controls.Add(Me.Label3, 0, 1)
        Me.Tabla.Controls.Add(Me.ComienzoFactura, 1, 1)
        Me.Tabla.Controls.Add(Me.Label14, 0, 13)
        Me.Tabla.Controls.Add(Me.Label13, 0, 12)
        Me.Tabla.Controls.Add(Me.Label12, 0, 11)
        Me.Tabla.Controls.Add(Me.Label11, 0, 10)
        Me.Tabla.Controls.Add(Me.Label7, 0, 9)
        Me.Tabla.Controls.Add(Me.Label8, 0, 8)
        Me.Tabla.Controls.Add(Me.Label10, 0, 7)
        Me.Tabla.Controls.Add(Me.Label9, 0, 6)
        Me.Tabla.Controls.Add(Me.Label6, 0, 5)
        Me.Tabla.Controls.Add(Me.Label5, 0, 4)
        Me.Tabla.Controls.Add(Me.ComandoRapido10, 1, 13)
        Me.Tabla.Controls.Add(Me.ComandoRapido9, 1, 12)
        Me.Tabla.Controls.Add(Me.ComandoRapido8, 1, 11)
        Me.Tabla.Controls.Add(Me.ComandoRapido7, 1, 10)
        Me.Tabla.Controls.Add(Me.ComandoRapido6, 1, 9)
        Me.Tabla.Controls.Add(Me.ComandoRapido5, 1, 8)
        Me.Tabla.Controls.Add(Me.ComandoRapido4, 1, 7)
        Me.Tabla.Controls.Add(Me.ComandoRapido3, 1, 6)
        Me.Tabla.Controls.Add(Me.ComandoRapido2, 1, 5)
        Me.Tabla.Controls.Add(Me.ComandoRapido1, 1, 4)
        Me.Tabla.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tabla.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.Tabla.Location = New System.Drawing.Point(0, 49)
        Me.Tabla.Name = "Tabla"
        Me.Tabla.RowCount = 14
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.Tabla.Size = New System.Drawing.Size(1254, 600)
        Me.Tabla.TabIndex = 0
        '
        'PagoTotal
        '
        Me.PagoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.PagoTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PagoTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PagoTotal.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PagoTotal.ForeColor = System.Drawing.Color.White
        Me.PagoTotal.Location = New System.Drawing.Point(496, 187)
        Me.PagoTotal.MaxLength = 250
        Me.PagoTotal.Name = "PagoTotal"
        Me.PagoTotal.Size = New System.Drawing.Size(749, 36)
        Me.PagoTotal.TabIndex = 27
        Me.PagoTotal.Text = ">> TOTAL A PAGAR: "
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(4, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(485, 45)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Detalle del Pago total"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(4, 644)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(485, 45)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Comando Rápido 10"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(4, 598)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(485, 45)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Comando Rápido 9"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(4, 552)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(485, 45)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Comando Rápido 8"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(4, 506)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(485, 45)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Comando Rápido 7"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(4, 460)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(485, 45)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Comando Rápido 6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(4, 414)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(485, 45)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Comando Rápido 5"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(4, 368)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(485, 45)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Comando Rápido 4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(4, 322)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(485, 45)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Comando Rápido 3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.125!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(4, 276)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(485, 45)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Comando Rápido 2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComandoRapido10
        '
        Me.ComandoRapido10.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido10.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido10.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido10.Location = New System.Drawing.Point(496, 647)
        Me.ComandoRapido10.MaxLength = 250
        Me.ComandoRapido10.Name = "ComandoRapido10"
        Me.ComandoRapido10.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido10.TabIndex = 8
        '
        'ComandoRapido9
        '
        Me.ComandoRapido9.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido9.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido9.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido9.Location = New System.Drawing.Point(496, 601)
        Me.ComandoRapido9.MaxLength = 250
        Me.ComandoRapido9.Name = "ComandoRapido9"
        Me.ComandoRapido9.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido9.TabIndex = 25
        '
        'ComandoRapido8
        '
        Me.ComandoRapido8.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido8.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido8.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido8.Location = New System.Drawing.Point(496, 555)
        Me.ComandoRapido8.MaxLength = 250
        Me.ComandoRapido8.Name = "ComandoRapido8"
        Me.ComandoRapido8.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido8.TabIndex = 24
        '
        'ComandoRapido7
        '
        Me.ComandoRapido7.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido7.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido7.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido7.Location = New System.Drawing.Point(496, 509)
        Me.ComandoRapido7.MaxLength = 250
        Me.ComandoRapido7.Name = "ComandoRapido7"
        Me.ComandoRapido7.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido7.TabIndex = 23
        '
        'ComandoRapido6
        '
        Me.ComandoRapido6.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido6.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido6.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido6.Location = New System.Drawing.Point(496, 463)
        Me.ComandoRapido6.MaxLength = 250
        Me.ComandoRapido6.Name = "ComandoRapido6"
        Me.ComandoRapido6.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido6.TabIndex = 22
        '
        'ComandoRapido5
        '
        Me.ComandoRapido5.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido5.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido5.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido5.Location = New System.Drawing.Point(496, 417)
        Me.ComandoRapido5.MaxLength = 250
        Me.ComandoRapido5.Name = "ComandoRapido5"
        Me.ComandoRapido5.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido5.TabIndex = 21
        '
        'ComandoRapido4
        '
        Me.ComandoRapido4.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido4.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido4.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido4.Location = New System.Drawing.Point(496, 371)
        Me.ComandoRapido4.MaxLength = 250
        Me.ComandoRapido4.Name = "ComandoRapido4"
        Me.ComandoRapido4.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido4.TabIndex = 20
        '
        'ComandoRapido3
        '
        Me.ComandoRapido3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido3.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido3.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido3.Location = New System.Drawing.Point(496, 325)
        Me.ComandoRapido3.MaxLength = 250
        Me.ComandoRapido3.Name = "ComandoRapido3"
        Me.ComandoRapido3.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido3.TabIndex = 19
        '
        'ComandoRapido2
        '
        Me.ComandoRapido2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.ComandoRapido2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ComandoRapido2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComandoRapido2.Font = New System.Drawing.Font("Calibri", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComandoRapido2.ForeColor = System.Drawing.Color.White
        Me.ComandoRapido2.Location = New System.Drawing.Point(496, 279)
        Me.ComandoRapido2.MaxLength = 250
        Me.ComandoRapido2.Name = "ComandoRapido2"
        Me.ComandoRapido2.Size = New System.Drawing.Size(749, 36)
        Me.ComandoRapido2.TabIndex = 9
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AgregarColorToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1254, 49)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "Agregar Color..."
        '
        'AgregarColorToolStripMenuItem
        '
        Me.AgregarColorToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.AgregarColorToolStripMenuItem.ForeColor = System.Drawing.Color.Gold
        Me.AgregarColorToolStripMenuItem.Image = CType(resources.GetObject("AgregarColorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AgregarColorToolStripMenuItem.Name = "AgregarColorToolStripMenuItem"
        Me.AgregarColorToolStripMenuItem.Size = New System.Drawing.Size(254, 45)
        Me.AgregarColorToolStripMenuItem.Text = "Agregar Color..."
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 29.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1254, 649)
        Me.Controls.Add(Me.Tabla)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1280, 720)
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Personalizador de textos y comandos rápidos."
        Me.TopMost = True
        Me.Tabla.ResumeLayout(False)
        Me.Tabla.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ComienzoFactura As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TerminarFactura As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ComandoRapido1 As TextBox
    Friend WithEvents Tabla As TableLayoutPanel
    Friend WithEvents ComandoRapido9 As TextBox
    Friend WithEvents ComandoRapido8 As TextBox
    Friend WithEvents ComandoRapido7 As TextBox
    Friend WithEvents ComandoRapido6 As TextBox
    Friend WithEvents ComandoRapido5 As TextBox
    Friend WithEvents ComandoRapido4 As TextBox
    Friend WithEvents ComandoRapido3 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ComandoRapido2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents ComandoRapido10 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents PagoTotal As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents AgregarColorToolStripMenuItem As ToolStripMenuItem
End Class
