<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ventas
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ventas))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lb_articulo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lb_totalA = New System.Windows.Forms.Label()
        Me.tb_codigo = New System.Windows.Forms.TextBox()
        Me.tb_producto = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_Cancelar = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lb_pago = New System.Windows.Forms.TextBox()
        Me.lb_hora_emp = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lb_cambio = New System.Windows.Forms.TextBox()
        Me.lb_total = New System.Windows.Forms.TextBox()
        Me.lb_folio_emp = New System.Windows.Forms.Label()
        Me.dgv_lista_emp = New System.Windows.Forms.DataGridView()
        Me.cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clm_cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tb_Cantidad = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LBL_FIN = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgv_lista_emp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(270, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(718, 165)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Ebrima", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(31, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(651, 86)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "MISCELANEA TALREZA!"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Ebrima", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(93, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(529, 86)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "¡BIENVENIDO A "
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(19, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 166)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.lb_articulo)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.lb_totalA)
        Me.Panel2.Location = New System.Drawing.Point(1003, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 164)
        Me.Panel2.TabIndex = 3
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(152, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(94, 75)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'lb_articulo
        '
        Me.lb_articulo.AutoSize = True
        Me.lb_articulo.Font = New System.Drawing.Font("Ebrima", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_articulo.ForeColor = System.Drawing.Color.White
        Me.lb_articulo.Location = New System.Drawing.Point(140, 107)
        Me.lb_articulo.Name = "lb_articulo"
        Me.lb_articulo.Size = New System.Drawing.Size(128, 30)
        Me.lb_articulo.TabIndex = 2
        Me.lb_articulo.Text = "ARTICULOS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Ebrima", 22.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(5, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 41)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "TOTAL"
        '
        'lb_totalA
        '
        Me.lb_totalA.AutoSize = True
        Me.lb_totalA.Font = New System.Drawing.Font("Ebrima", 22.0!, System.Drawing.FontStyle.Bold)
        Me.lb_totalA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.lb_totalA.Location = New System.Drawing.Point(24, 75)
        Me.lb_totalA.Name = "lb_totalA"
        Me.lb_totalA.Size = New System.Drawing.Size(94, 41)
        Me.lb_totalA.TabIndex = 0
        Me.lb_totalA.Text = "00.00"
        '
        'tb_codigo
        '
        Me.tb_codigo.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_codigo.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_codigo.ForeColor = System.Drawing.Color.White
        Me.tb_codigo.Location = New System.Drawing.Point(268, 187)
        Me.tb_codigo.Name = "tb_codigo"
        Me.tb_codigo.Size = New System.Drawing.Size(354, 27)
        Me.tb_codigo.TabIndex = 2
        '
        'tb_producto
        '
        Me.tb_producto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tb_producto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.tb_producto.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_producto.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_producto.ForeColor = System.Drawing.Color.White
        Me.tb_producto.Location = New System.Drawing.Point(632, 187)
        Me.tb_producto.Name = "tb_producto"
        Me.tb_producto.Size = New System.Drawing.Size(354, 27)
        Me.tb_producto.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.btn_Cancelar)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lb_pago)
        Me.GroupBox1.Controls.Add(Me.lb_hora_emp)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lb_cambio)
        Me.GroupBox1.Controls.Add(Me.lb_total)
        Me.GroupBox1.Controls.Add(Me.lb_folio_emp)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(1003, 188)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(282, 312)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VENTA"
        '
        'btn_Cancelar
        '
        Me.btn_Cancelar.BackColor = System.Drawing.Color.DarkRed
        Me.btn_Cancelar.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancelar.ForeColor = System.Drawing.Color.White
        Me.btn_Cancelar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_Cancelar.Location = New System.Drawing.Point(99, 235)
        Me.btn_Cancelar.Name = "btn_Cancelar"
        Me.btn_Cancelar.Size = New System.Drawing.Size(107, 32)
        Me.btn_Cancelar.TabIndex = 258
        Me.btn_Cancelar.Text = "CANCELAR"
        Me.btn_Cancelar.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Ebrima", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(9, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 28)
        Me.Label5.TabIndex = 270
        Me.Label5.Text = "CAMBIO $"
        '
        'lb_pago
        '
        Me.lb_pago.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lb_pago.Enabled = False
        Me.lb_pago.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_pago.ForeColor = System.Drawing.Color.White
        Me.lb_pago.Location = New System.Drawing.Point(129, 125)
        Me.lb_pago.Name = "lb_pago"
        Me.lb_pago.Size = New System.Drawing.Size(119, 34)
        Me.lb_pago.TabIndex = 1
        Me.lb_pago.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_hora_emp
        '
        Me.lb_hora_emp.AutoSize = True
        Me.lb_hora_emp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_hora_emp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_hora_emp.Location = New System.Drawing.Point(161, 27)
        Me.lb_hora_emp.Name = "lb_hora_emp"
        Me.lb_hora_emp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lb_hora_emp.Size = New System.Drawing.Size(99, 20)
        Me.lb_hora_emp.TabIndex = 241
        Me.lb_hora_emp.Text = "00/00/0000"
        Me.lb_hora_emp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 20)
        Me.Label3.TabIndex = 274
        Me.Label3.Text = "FOLIO:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Ebrima", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(33, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 28)
        Me.Label6.TabIndex = 269
        Me.Label6.Text = "PAGO $"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Ebrima", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(87, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(82, Byte), Integer))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(25, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 28)
        Me.Label9.TabIndex = 206
        Me.Label9.Text = "TOTAL $"
        '
        'lb_cambio
        '
        Me.lb_cambio.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lb_cambio.Enabled = False
        Me.lb_cambio.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cambio.ForeColor = System.Drawing.Color.White
        Me.lb_cambio.Location = New System.Drawing.Point(129, 173)
        Me.lb_cambio.Name = "lb_cambio"
        Me.lb_cambio.Size = New System.Drawing.Size(119, 34)
        Me.lb_cambio.TabIndex = 3
        Me.lb_cambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_total
        '
        Me.lb_total.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.lb_total.Enabled = False
        Me.lb_total.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_total.ForeColor = System.Drawing.Color.White
        Me.lb_total.Location = New System.Drawing.Point(129, 77)
        Me.lb_total.Name = "lb_total"
        Me.lb_total.Size = New System.Drawing.Size(119, 34)
        Me.lb_total.TabIndex = 0
        Me.lb_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb_folio_emp
        '
        Me.lb_folio_emp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.lb_folio_emp.AutoSize = True
        Me.lb_folio_emp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_folio_emp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.lb_folio_emp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lb_folio_emp.Location = New System.Drawing.Point(72, 27)
        Me.lb_folio_emp.Name = "lb_folio_emp"
        Me.lb_folio_emp.Size = New System.Drawing.Size(21, 20)
        Me.lb_folio_emp.TabIndex = 239
        Me.lb_folio_emp.Text = "--"
        '
        'dgv_lista_emp
        '
        Me.dgv_lista_emp.AccessibleDescription = ""
        Me.dgv_lista_emp.AllowUserToAddRows = False
        Me.dgv_lista_emp.AllowUserToOrderColumns = True
        Me.dgv_lista_emp.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.dgv_lista_emp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgv_lista_emp.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.dgv_lista_emp.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Sunken]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_lista_emp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_lista_emp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_lista_emp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod, Me.clm_cantidad, Me.PRO, Me.DES, Me.PRE, Me.DataGridViewCheckBoxColumn1, Me.Column1})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_lista_emp.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_lista_emp.EnableHeadersVisualStyles = False
        Me.dgv_lista_emp.GridColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.dgv_lista_emp.Location = New System.Drawing.Point(268, 222)
        Me.dgv_lista_emp.Name = "dgv_lista_emp"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_lista_emp.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_lista_emp.RowHeadersVisible = False
        Me.dgv_lista_emp.RowHeadersWidth = 20
        Me.dgv_lista_emp.Size = New System.Drawing.Size(718, 277)
        Me.dgv_lista_emp.TabIndex = 277
        '
        'cod
        '
        Me.cod.HeaderText = "CODIGO"
        Me.cod.Name = "cod"
        Me.cod.Visible = False
        Me.cod.Width = 20
        '
        'clm_cantidad
        '
        Me.clm_cantidad.FillWeight = 28.27696!
        Me.clm_cantidad.HeaderText = "CANT."
        Me.clm_cantidad.Name = "clm_cantidad"
        Me.clm_cantidad.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clm_cantidad.Width = 68
        '
        'PRO
        '
        Me.PRO.HeaderText = "PRODUCTO"
        Me.PRO.Name = "PRO"
        Me.PRO.Width = 180
        '
        'DES
        '
        Me.DES.HeaderText = "DESCRIPCION"
        Me.DES.Name = "DES"
        Me.DES.Width = 180
        '
        'PRE
        '
        Me.PRE.HeaderText = "PRECIO UNIT"
        Me.PRE.Name = "PRE"
        Me.PRE.Width = 107
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = ""
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "CODE"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 180
        '
        'tb_Cantidad
        '
        Me.tb_Cantidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_Cantidad.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Cantidad.ForeColor = System.Drawing.Color.White
        Me.tb_Cantidad.Location = New System.Drawing.Point(830, 505)
        Me.tb_Cantidad.Name = "tb_Cantidad"
        Me.tb_Cantidad.Size = New System.Drawing.Size(158, 24)
        Me.tb_Cantidad.TabIndex = 278
        Me.tb_Cantidad.Text = "1"
        Me.tb_Cantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb_Cantidad.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(19, 188)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(238, 235)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 276
        Me.PictureBox4.TabStop = False
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(270, 423)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(261, 22)
        Me.Label7.TabIndex = 279
        Me.Label7.Text = "LA LICENCIA CADUCARA EL: "
        '
        'LBL_FIN
        '
        Me.LBL_FIN.AutoSize = True
        Me.LBL_FIN.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.LBL_FIN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_FIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_FIN.ForeColor = System.Drawing.Color.White
        Me.LBL_FIN.Location = New System.Drawing.Point(270, 467)
        Me.LBL_FIN.Name = "LBL_FIN"
        Me.LBL_FIN.Size = New System.Drawing.Size(17, 22)
        Me.LBL_FIN.TabIndex = 280
        Me.LBL_FIN.Text = "-"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(1091, 506)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 30)
        Me.Button1.TabIndex = 275
        Me.Button1.Text = "COBRAR"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ventas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1304, 544)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tb_Cantidad)
        Me.Controls.Add(Me.dgv_lista_emp)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.tb_producto)
        Me.Controls.Add(Me.tb_codigo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LBL_FIN)
        Me.Controls.Add(Me.Label7)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Name = "ventas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ventas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgv_lista_emp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents lb_articulo As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lb_totalA As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents tb_codigo As TextBox
    Friend WithEvents tb_producto As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btn_Cancelar As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents lb_hora_emp As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents lb_total As TextBox
    Friend WithEvents lb_folio_emp As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents dgv_lista_emp As DataGridView
    Friend WithEvents tb_Cantidad As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lb_pago As TextBox
    Friend WithEvents lb_cambio As TextBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Label7 As Label
    Friend WithEvents LBL_FIN As Label
    Friend WithEvents cod As DataGridViewTextBoxColumn
    Friend WithEvents clm_cantidad As DataGridViewTextBoxColumn
    Friend WithEvents PRO As DataGridViewTextBoxColumn
    Friend WithEvents DES As DataGridViewTextBoxColumn
    Friend WithEvents PRE As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button
End Class
