<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class administrador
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(administrador))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lb_finCad = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lb_inicioCad = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lb_Fecha = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gpo_semaforo = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btn_semCaducidad = New System.Windows.Forms.Button()
        Me.btn_semInventario = New System.Windows.Forms.Button()
        Me.chkbox_na = New System.Windows.Forms.CheckBox()
        Me.dtp_caducidad = New System.Windows.Forms.DateTimePicker()
        Me.lbl_limite = New System.Windows.Forms.Label()
        Me.btn_cancelar = New System.Windows.Forms.Button()
        Me.txt_limite = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tb_Provedor = New System.Windows.Forms.TextBox()
        Me.dgv_almacen_ing_alm = New System.Windows.Forms.DataGridView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_caducidad_adm_alm = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btm_actualizar_adm_alm = New System.Windows.Forms.Button()
        Me.tb_descripcion_adm = New System.Windows.Forms.TextBox()
        Me.btm_aliminar_adm_alm = New System.Windows.Forms.Button()
        Me.tb_compra_adm_alm = New System.Windows.Forms.TextBox()
        Me.btm_agregar_adm_alm = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cb_por_ing_alm = New System.Windows.Forms.ComboBox()
        Me.tb_precio_ing_alm = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tb_codigo_ing_alm = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tb_cantidad_ing_alm = New System.Windows.Forms.TextBox()
        Me.tb_producto_ing_alm = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Calendario_Cortes = New System.Windows.Forms.MonthCalendar()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_excel_ventas = New System.Windows.Forms.Button()
        Me.lb_Compras = New System.Windows.Forms.Label()
        Me.lb_Ganancias = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lb_Ventas = New System.Windows.Forms.Label()
        Me.DGV_CORTE_VENTAS = New System.Windows.Forms.DataGridView()
        Me.DGV_CORTE_COMPRAS = New System.Windows.Forms.DataGridView()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dgv_Provedores = New System.Windows.Forms.DataGridView()
        Me.cb_Provedor = New System.Windows.Forms.ComboBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpo_semaforo.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_almacen_ing_alm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_CORTE_VENTAS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_CORTE_COMPRAS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgv_Provedores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lb_finCad)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.lb_inicioCad)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.lb_Fecha)
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(109, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1187, 50)
        Me.Panel1.TabIndex = 107
        '
        'lb_finCad
        '
        Me.lb_finCad.AutoSize = True
        Me.lb_finCad.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_finCad.ForeColor = System.Drawing.Color.White
        Me.lb_finCad.Location = New System.Drawing.Point(831, 28)
        Me.lb_finCad.Name = "lb_finCad"
        Me.lb_finCad.Size = New System.Drawing.Size(13, 17)
        Me.lb_finCad.TabIndex = 39
        Me.lb_finCad.Text = "-"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(652, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(173, 17)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "LA PRUEBA CADUCARA EL:"
        '
        'lb_inicioCad
        '
        Me.lb_inicioCad.AutoSize = True
        Me.lb_inicioCad.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_inicioCad.ForeColor = System.Drawing.Color.White
        Me.lb_inicioCad.Location = New System.Drawing.Point(1125, 28)
        Me.lb_inicioCad.Name = "lb_inicioCad"
        Me.lb_inicioCad.Size = New System.Drawing.Size(13, 17)
        Me.lb_inicioCad.TabIndex = 37
        Me.lb_inicioCad.Text = "-"
        Me.lb_inicioCad.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(887, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(232, 17)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "LA PRUEBA DE 30 DIAS EMPEZO EL: "
        Me.Label15.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Ebrima", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(19, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(404, 37)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "¡BIENVENIDO A TU ALMACEN!"
        '
        'lb_Fecha
        '
        Me.lb_Fecha.AutoSize = True
        Me.lb_Fecha.BackColor = System.Drawing.Color.Transparent
        Me.lb_Fecha.Font = New System.Drawing.Font("Ebrima", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Fecha.ForeColor = System.Drawing.Color.White
        Me.lb_Fecha.Location = New System.Drawing.Point(483, 8)
        Me.lb_Fecha.Name = "lb_Fecha"
        Me.lb_Fecha.Size = New System.Drawing.Size(57, 32)
        Me.lb_Fecha.TabIndex = 35
        Me.lb_Fecha.Text = "DIA"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 70)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1284, 697)
        Me.TabControl1.TabIndex = 108
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1276, 671)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ALMACEN"
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.gpo_semaforo)
        Me.GroupBox2.Controls.Add(Me.chkbox_na)
        Me.GroupBox2.Controls.Add(Me.dtp_caducidad)
        Me.GroupBox2.Controls.Add(Me.lbl_limite)
        Me.GroupBox2.Controls.Add(Me.btn_cancelar)
        Me.GroupBox2.Controls.Add(Me.txt_limite)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.tb_Provedor)
        Me.GroupBox2.Controls.Add(Me.dgv_almacen_ing_alm)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.tb_caducidad_adm_alm)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.btm_actualizar_adm_alm)
        Me.GroupBox2.Controls.Add(Me.tb_descripcion_adm)
        Me.GroupBox2.Controls.Add(Me.btm_aliminar_adm_alm)
        Me.GroupBox2.Controls.Add(Me.tb_compra_adm_alm)
        Me.GroupBox2.Controls.Add(Me.btm_agregar_adm_alm)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.cb_por_ing_alm)
        Me.GroupBox2.Controls.Add(Me.tb_precio_ing_alm)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.tb_codigo_ing_alm)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.tb_cantidad_ing_alm)
        Me.GroupBox2.Controls.Add(Me.tb_producto_ing_alm)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(18, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1262, 649)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ALMACEN"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(940, 19)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(241, 193)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 42
        Me.PictureBox7.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(560, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 17)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "LIMITE:"
        '
        'gpo_semaforo
        '
        Me.gpo_semaforo.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.gpo_semaforo.Controls.Add(Me.PictureBox3)
        Me.gpo_semaforo.Controls.Add(Me.PictureBox2)
        Me.gpo_semaforo.Controls.Add(Me.btn_semCaducidad)
        Me.gpo_semaforo.Controls.Add(Me.btn_semInventario)
        Me.gpo_semaforo.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpo_semaforo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.gpo_semaforo.Location = New System.Drawing.Point(884, 349)
        Me.gpo_semaforo.Name = "gpo_semaforo"
        Me.gpo_semaforo.Size = New System.Drawing.Size(349, 274)
        Me.gpo_semaforo.TabIndex = 38
        Me.gpo_semaforo.TabStop = False
        Me.gpo_semaforo.Text = "SEMAFORIZACIÓN"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(169, 23)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(171, 180)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(9, 54)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(146, 119)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'btn_semCaducidad
        '
        Me.btn_semCaducidad.BackColor = System.Drawing.Color.DarkRed
        Me.btn_semCaducidad.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_semCaducidad.Location = New System.Drawing.Point(201, 226)
        Me.btn_semCaducidad.Name = "btn_semCaducidad"
        Me.btn_semCaducidad.Size = New System.Drawing.Size(120, 30)
        Me.btn_semCaducidad.TabIndex = 1
        Me.btn_semCaducidad.Text = "CADUCIDAD"
        Me.btn_semCaducidad.UseVisualStyleBackColor = False
        '
        'btn_semInventario
        '
        Me.btn_semInventario.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.btn_semInventario.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_semInventario.Location = New System.Drawing.Point(28, 226)
        Me.btn_semInventario.Name = "btn_semInventario"
        Me.btn_semInventario.Size = New System.Drawing.Size(120, 30)
        Me.btn_semInventario.TabIndex = 0
        Me.btn_semInventario.Text = "INVENTARIO"
        Me.btn_semInventario.UseVisualStyleBackColor = False
        '
        'chkbox_na
        '
        Me.chkbox_na.AutoSize = True
        Me.chkbox_na.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkbox_na.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbox_na.Location = New System.Drawing.Point(763, 188)
        Me.chkbox_na.Name = "chkbox_na"
        Me.chkbox_na.Size = New System.Drawing.Size(43, 21)
        Me.chkbox_na.TabIndex = 37
        Me.chkbox_na.Text = "NA"
        Me.chkbox_na.UseVisualStyleBackColor = True
        '
        'dtp_caducidad
        '
        Me.dtp_caducidad.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp_caducidad.Location = New System.Drawing.Point(596, 139)
        Me.dtp_caducidad.Name = "dtp_caducidad"
        Me.dtp_caducidad.Size = New System.Drawing.Size(270, 24)
        Me.dtp_caducidad.TabIndex = 3
        '
        'lbl_limite
        '
        Me.lbl_limite.AutoSize = True
        Me.lbl_limite.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_limite.Location = New System.Drawing.Point(274, 165)
        Me.lbl_limite.Name = "lbl_limite"
        Me.lbl_limite.Size = New System.Drawing.Size(54, 17)
        Me.lbl_limite.TabIndex = 0
        Me.lbl_limite.Text = "LIMITE:"
        '
        'btn_cancelar
        '
        Me.btn_cancelar.BackColor = System.Drawing.Color.DarkOrange
        Me.btn_cancelar.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancelar.Location = New System.Drawing.Point(921, 292)
        Me.btn_cancelar.Name = "btn_cancelar"
        Me.btn_cancelar.Size = New System.Drawing.Size(120, 32)
        Me.btn_cancelar.TabIndex = 13
        Me.btn_cancelar.Text = "CANCELAR"
        Me.btn_cancelar.UseVisualStyleBackColor = False
        '
        'txt_limite
        '
        Me.txt_limite.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.txt_limite.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_limite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.txt_limite.Location = New System.Drawing.Point(164, 188)
        Me.txt_limite.Name = "txt_limite"
        Me.txt_limite.Size = New System.Drawing.Size(270, 24)
        Me.txt_limite.TabIndex = 9
        Me.txt_limite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(404, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "PROVEDOR"
        '
        'tb_Provedor
        '
        Me.tb_Provedor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tb_Provedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.tb_Provedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_Provedor.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_Provedor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_Provedor.Location = New System.Drawing.Point(309, 139)
        Me.tb_Provedor.Name = "tb_Provedor"
        Me.tb_Provedor.Size = New System.Drawing.Size(270, 24)
        Me.tb_Provedor.TabIndex = 6
        Me.tb_Provedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgv_almacen_ing_alm
        '
        Me.dgv_almacen_ing_alm.AllowUserToAddRows = False
        Me.dgv_almacen_ing_alm.AllowUserToDeleteRows = False
        Me.dgv_almacen_ing_alm.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_almacen_ing_alm.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.dgv_almacen_ing_alm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgv_almacen_ing_alm.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_almacen_ing_alm.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_almacen_ing_alm.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(61, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_almacen_ing_alm.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_almacen_ing_alm.EnableHeadersVisualStyles = False
        Me.dgv_almacen_ing_alm.GridColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.dgv_almacen_ing_alm.Location = New System.Drawing.Point(19, 218)
        Me.dgv_almacen_ing_alm.Name = "dgv_almacen_ing_alm"
        Me.dgv_almacen_ing_alm.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_almacen_ing_alm.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_almacen_ing_alm.RowHeadersVisible = False
        Me.dgv_almacen_ing_alm.RowHeadersWidth = 20
        Me.dgv_almacen_ing_alm.RowTemplate.Height = 28
        Me.dgv_almacen_ing_alm.Size = New System.Drawing.Size(843, 404)
        Me.dgv_almacen_ing_alm.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(692, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 17)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "CADUCIDAD"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(684, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "DESCRIPCIÓN"
        '
        'tb_caducidad_adm_alm
        '
        Me.tb_caducidad_adm_alm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tb_caducidad_adm_alm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.tb_caducidad_adm_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_caducidad_adm_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_caducidad_adm_alm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_caducidad_adm_alm.Location = New System.Drawing.Point(450, 188)
        Me.tb_caducidad_adm_alm.Name = "tb_caducidad_adm_alm"
        Me.tb_caducidad_adm_alm.Size = New System.Drawing.Size(270, 24)
        Me.tb_caducidad_adm_alm.TabIndex = 3
        Me.tb_caducidad_adm_alm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tb_caducidad_adm_alm.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(363, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "PRECIO DE COMPRA"
        '
        'btm_actualizar_adm_alm
        '
        Me.btm_actualizar_adm_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.btm_actualizar_adm_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btm_actualizar_adm_alm.Location = New System.Drawing.Point(1074, 244)
        Me.btm_actualizar_adm_alm.Name = "btm_actualizar_adm_alm"
        Me.btm_actualizar_adm_alm.Size = New System.Drawing.Size(120, 32)
        Me.btm_actualizar_adm_alm.TabIndex = 11
        Me.btm_actualizar_adm_alm.Text = "ACTUALIZAR"
        Me.btm_actualizar_adm_alm.UseVisualStyleBackColor = False
        '
        'tb_descripcion_adm
        '
        Me.tb_descripcion_adm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tb_descripcion_adm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.tb_descripcion_adm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_descripcion_adm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_descripcion_adm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_descripcion_adm.Location = New System.Drawing.Point(596, 40)
        Me.tb_descripcion_adm.Name = "tb_descripcion_adm"
        Me.tb_descripcion_adm.Size = New System.Drawing.Size(270, 24)
        Me.tb_descripcion_adm.TabIndex = 4
        Me.tb_descripcion_adm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btm_aliminar_adm_alm
        '
        Me.btm_aliminar_adm_alm.BackColor = System.Drawing.Color.DarkRed
        Me.btm_aliminar_adm_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btm_aliminar_adm_alm.Location = New System.Drawing.Point(1074, 292)
        Me.btm_aliminar_adm_alm.Name = "btm_aliminar_adm_alm"
        Me.btm_aliminar_adm_alm.Size = New System.Drawing.Size(120, 32)
        Me.btm_aliminar_adm_alm.TabIndex = 12
        Me.btm_aliminar_adm_alm.Text = "ELIMINAR"
        Me.btm_aliminar_adm_alm.UseVisualStyleBackColor = False
        '
        'tb_compra_adm_alm
        '
        Me.tb_compra_adm_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_compra_adm_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_compra_adm_alm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_compra_adm_alm.Location = New System.Drawing.Point(309, 89)
        Me.tb_compra_adm_alm.Name = "tb_compra_adm_alm"
        Me.tb_compra_adm_alm.Size = New System.Drawing.Size(270, 24)
        Me.tb_compra_adm_alm.TabIndex = 8
        Me.tb_compra_adm_alm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btm_agregar_adm_alm
        '
        Me.btm_agregar_adm_alm.BackColor = System.Drawing.Color.DarkGreen
        Me.btm_agregar_adm_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btm_agregar_adm_alm.Location = New System.Drawing.Point(921, 244)
        Me.btm_agregar_adm_alm.Name = "btm_agregar_adm_alm"
        Me.btm_agregar_adm_alm.Size = New System.Drawing.Size(120, 32)
        Me.btm_agregar_adm_alm.TabIndex = 10
        Me.btm_agregar_adm_alm.Text = "AGREGAR"
        Me.btm_agregar_adm_alm.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(97, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "PUNTO DE VENTA"
        '
        'cb_por_ing_alm
        '
        Me.cb_por_ing_alm.AutoCompleteCustomSource.AddRange(New String() {"PAQUETE", "PIEZA"})
        Me.cb_por_ing_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.cb_por_ing_alm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cb_por_ing_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_por_ing_alm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.cb_por_ing_alm.FormattingEnabled = True
        Me.cb_por_ing_alm.Items.AddRange(New Object() {"PAQUETE", "PIEZA"})
        Me.cb_por_ing_alm.Location = New System.Drawing.Point(23, 138)
        Me.cb_por_ing_alm.Name = "cb_por_ing_alm"
        Me.cb_por_ing_alm.Size = New System.Drawing.Size(270, 25)
        Me.cb_por_ing_alm.TabIndex = 5
        '
        'tb_precio_ing_alm
        '
        Me.tb_precio_ing_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_precio_ing_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_precio_ing_alm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_precio_ing_alm.Location = New System.Drawing.Point(23, 89)
        Me.tb_precio_ing_alm.Name = "tb_precio_ing_alm"
        Me.tb_precio_ing_alm.Size = New System.Drawing.Size(270, 24)
        Me.tb_precio_ing_alm.TabIndex = 7
        Me.tb_precio_ing_alm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(133, 116)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "FORMA"
        '
        'tb_codigo_ing_alm
        '
        Me.tb_codigo_ing_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_codigo_ing_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_codigo_ing_alm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_codigo_ing_alm.Location = New System.Drawing.Point(23, 40)
        Me.tb_codigo_ing_alm.Name = "tb_codigo_ing_alm"
        Me.tb_codigo_ing_alm.Size = New System.Drawing.Size(270, 24)
        Me.tb_codigo_ing_alm.TabIndex = 0
        Me.tb_codigo_ing_alm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(129, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "CODIGO"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(693, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "CANTIDAD"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(403, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "PRODUCTO"
        '
        'tb_cantidad_ing_alm
        '
        Me.tb_cantidad_ing_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_cantidad_ing_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_cantidad_ing_alm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_cantidad_ing_alm.Location = New System.Drawing.Point(596, 89)
        Me.tb_cantidad_ing_alm.Name = "tb_cantidad_ing_alm"
        Me.tb_cantidad_ing_alm.Size = New System.Drawing.Size(270, 24)
        Me.tb_cantidad_ing_alm.TabIndex = 2
        Me.tb_cantidad_ing_alm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb_producto_ing_alm
        '
        Me.tb_producto_ing_alm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.tb_producto_ing_alm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.tb_producto_ing_alm.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_producto_ing_alm.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_producto_ing_alm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.tb_producto_ing_alm.Location = New System.Drawing.Point(309, 40)
        Me.tb_producto_ing_alm.Name = "tb_producto_ing_alm"
        Me.tb_producto_ing_alm.Size = New System.Drawing.Size(270, 24)
        Me.tb_producto_ing_alm.TabIndex = 1
        Me.tb_producto_ing_alm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(888, 209)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(340, 155)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 39
        Me.PictureBox5.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1276, 671)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "CORTE"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Calendario_Cortes)
        Me.GroupBox3.Controls.Add(Me.PictureBox6)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.btn_excel_ventas)
        Me.GroupBox3.Controls.Add(Me.lb_Compras)
        Me.GroupBox3.Controls.Add(Me.lb_Ganancias)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.lb_Ventas)
        Me.GroupBox3.Controls.Add(Me.DGV_CORTE_VENTAS)
        Me.GroupBox3.Controls.Add(Me.DGV_CORTE_COMPRAS)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(18, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1262, 632)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CORTE"
        '
        'Calendario_Cortes
        '
        Me.Calendario_Cortes.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.Calendario_Cortes.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendario_Cortes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Calendario_Cortes.Location = New System.Drawing.Point(45, 335)
        Me.Calendario_Cortes.MaxSelectionCount = 31
        Me.Calendario_Cortes.Name = "Calendario_Cortes"
        Me.Calendario_Cortes.ShowTodayCircle = False
        Me.Calendario_Cortes.ShowWeekNumbers = True
        Me.Calendario_Cortes.TabIndex = 38
        Me.Calendario_Cortes.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Calendario_Cortes.TitleForeColor = System.Drawing.Color.White
        Me.Calendario_Cortes.TrailingForeColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(97, Byte), Integer))
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(26, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(270, 221)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 37
        Me.PictureBox6.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1200, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'btn_excel_ventas
        '
        Me.btn_excel_ventas.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_excel_ventas.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_excel_ventas.Location = New System.Drawing.Point(121, 530)
        Me.btn_excel_ventas.Name = "btn_excel_ventas"
        Me.btn_excel_ventas.Size = New System.Drawing.Size(100, 30)
        Me.btn_excel_ventas.TabIndex = 34
        Me.btn_excel_ventas.Text = "Excel"
        Me.btn_excel_ventas.UseVisualStyleBackColor = False
        Me.btn_excel_ventas.Visible = False
        '
        'lb_Compras
        '
        Me.lb_Compras.AutoSize = True
        Me.lb_Compras.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Compras.ForeColor = System.Drawing.Color.White
        Me.lb_Compras.Location = New System.Drawing.Point(799, 338)
        Me.lb_Compras.Name = "lb_Compras"
        Me.lb_Compras.Size = New System.Drawing.Size(275, 21)
        Me.lb_Compras.TabIndex = 33
        Me.lb_Compras.Text = "- Ventas hechas a lo largo del dia. -"
        '
        'lb_Ganancias
        '
        Me.lb_Ganancias.AutoSize = True
        Me.lb_Ganancias.Font = New System.Drawing.Font("Ebrima", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Ganancias.Location = New System.Drawing.Point(21, 577)
        Me.lb_Ganancias.Name = "lb_Ganancias"
        Me.lb_Ganancias.Size = New System.Drawing.Size(320, 25)
        Me.lb_Ganancias.TabIndex = 32
        Me.lb_Ganancias.Text = "- Ventas hechas a lo largo del dia. -"
        Me.lb_Ganancias.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 739)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(269, 20)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "- Compras hechas a lo largo del dia. -"
        '
        'lb_Ventas
        '
        Me.lb_Ventas.AutoSize = True
        Me.lb_Ventas.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_Ventas.ForeColor = System.Drawing.Color.White
        Me.lb_Ventas.Location = New System.Drawing.Point(799, 50)
        Me.lb_Ventas.Name = "lb_Ventas"
        Me.lb_Ventas.Size = New System.Drawing.Size(275, 21)
        Me.lb_Ventas.TabIndex = 30
        Me.lb_Ventas.Text = "- Ventas hechas a lo largo del dia. -"
        '
        'DGV_CORTE_VENTAS
        '
        Me.DGV_CORTE_VENTAS.AllowUserToAddRows = False
        Me.DGV_CORTE_VENTAS.AllowUserToDeleteRows = False
        Me.DGV_CORTE_VENTAS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_CORTE_VENTAS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DGV_CORTE_VENTAS.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CORTE_VENTAS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_CORTE_VENTAS.ColumnHeadersHeight = 25
        Me.DGV_CORTE_VENTAS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(61, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CORTE_VENTAS.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGV_CORTE_VENTAS.EnableHeadersVisualStyles = False
        Me.DGV_CORTE_VENTAS.GridColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DGV_CORTE_VENTAS.Location = New System.Drawing.Point(371, 78)
        Me.DGV_CORTE_VENTAS.Name = "DGV_CORTE_VENTAS"
        Me.DGV_CORTE_VENTAS.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CORTE_VENTAS.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGV_CORTE_VENTAS.RowHeadersVisible = False
        Me.DGV_CORTE_VENTAS.RowHeadersWidth = 20
        Me.DGV_CORTE_VENTAS.RowTemplate.Height = 28
        Me.DGV_CORTE_VENTAS.Size = New System.Drawing.Size(871, 189)
        Me.DGV_CORTE_VENTAS.TabIndex = 29
        '
        'DGV_CORTE_COMPRAS
        '
        Me.DGV_CORTE_COMPRAS.AllowUserToAddRows = False
        Me.DGV_CORTE_COMPRAS.AllowUserToDeleteRows = False
        Me.DGV_CORTE_COMPRAS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV_CORTE_COMPRAS.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DGV_CORTE_COMPRAS.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CORTE_COMPRAS.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DGV_CORTE_COMPRAS.ColumnHeadersHeight = 25
        Me.DGV_CORTE_COMPRAS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(61, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_CORTE_COMPRAS.DefaultCellStyle = DataGridViewCellStyle15
        Me.DGV_CORTE_COMPRAS.EnableHeadersVisualStyles = False
        Me.DGV_CORTE_COMPRAS.GridColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DGV_CORTE_COMPRAS.Location = New System.Drawing.Point(371, 371)
        Me.DGV_CORTE_COMPRAS.Name = "DGV_CORTE_COMPRAS"
        Me.DGV_CORTE_COMPRAS.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Ebrima", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_CORTE_COMPRAS.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_CORTE_COMPRAS.RowHeadersVisible = False
        Me.DGV_CORTE_COMPRAS.RowHeadersWidth = 20
        Me.DGV_CORTE_COMPRAS.RowTemplate.Height = 28
        Me.DGV_CORTE_COMPRAS.Size = New System.Drawing.Size(871, 189)
        Me.DGV_CORTE_COMPRAS.TabIndex = 27
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Ebrima", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(366, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(178, 25)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "VENTAS EN EL DÍA"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Ebrima", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(366, 335)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(197, 25)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "COMPRAS EN EL DÍA"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1276, 671)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "PROVEDORES"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.dgv_Provedores)
        Me.GroupBox1.Controls.Add(Me.cb_Provedor)
        Me.GroupBox1.Font = New System.Drawing.Font("Ebrima", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1224, 512)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PROVEDORES"
        '
        'dgv_Provedores
        '
        Me.dgv_Provedores.AllowUserToAddRows = False
        Me.dgv_Provedores.AllowUserToDeleteRows = False
        Me.dgv_Provedores.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_Provedores.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.dgv_Provedores.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Ebrima", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Provedores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_Provedores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Ebrima", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(199, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(61, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_Provedores.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_Provedores.EnableHeadersVisualStyles = False
        Me.dgv_Provedores.GridColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.dgv_Provedores.Location = New System.Drawing.Point(155, 112)
        Me.dgv_Provedores.Name = "dgv_Provedores"
        Me.dgv_Provedores.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(35, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Ebrima", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(30, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Provedores.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_Provedores.RowHeadersVisible = False
        Me.dgv_Provedores.RowHeadersWidth = 20
        Me.dgv_Provedores.RowTemplate.Height = 28
        Me.dgv_Provedores.Size = New System.Drawing.Size(910, 337)
        Me.dgv_Provedores.TabIndex = 1
        '
        'cb_Provedor
        '
        Me.cb_Provedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cb_Provedor.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.cb_Provedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_Provedor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cb_Provedor.Font = New System.Drawing.Font("Ebrima", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb_Provedor.ForeColor = System.Drawing.Color.White
        Me.cb_Provedor.FormattingEnabled = True
        Me.cb_Provedor.Location = New System.Drawing.Point(315, 55)
        Me.cb_Provedor.Name = "cb_Provedor"
        Me.cb_Provedor.Size = New System.Drawing.Size(619, 25)
        Me.cb_Provedor.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(12, 17)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(98, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 40
        Me.PictureBox4.TabStop = False
        '
        'SaveFileDialog1
        '
        '
        'Timer1
        '
        '
        'administrador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(2, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1330, 749)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "administrador"
        Me.Text = "ADMINISTRADOR"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpo_semaforo.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_almacen_ing_alm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_CORTE_VENTAS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_CORTE_COMPRAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgv_Provedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents lb_Fecha As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents gpo_semaforo As GroupBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents btn_semCaducidad As Button
    Friend WithEvents btn_semInventario As Button
    Friend WithEvents chkbox_na As CheckBox
    Friend WithEvents dtp_caducidad As DateTimePicker
    Friend WithEvents lbl_limite As Label
    Friend WithEvents btn_cancelar As Button
    Friend WithEvents txt_limite As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents tb_Provedor As TextBox
    Friend WithEvents dgv_almacen_ing_alm As DataGridView
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents tb_caducidad_adm_alm As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents btm_actualizar_adm_alm As Button
    Friend WithEvents tb_descripcion_adm As TextBox
    Friend WithEvents btm_aliminar_adm_alm As Button
    Friend WithEvents tb_compra_adm_alm As TextBox
    Friend WithEvents btm_agregar_adm_alm As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents cb_por_ing_alm As ComboBox
    Friend WithEvents tb_precio_ing_alm As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents tb_codigo_ing_alm As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents tb_cantidad_ing_alm As TextBox
    Friend WithEvents tb_producto_ing_alm As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_excel_ventas As Button
    Friend WithEvents lb_Compras As Label
    Friend WithEvents lb_Ganancias As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lb_Ventas As Label
    Friend WithEvents DGV_CORTE_VENTAS As DataGridView
    Friend WithEvents DGV_CORTE_COMPRAS As DataGridView
    Friend WithEvents Label26 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents dgv_Provedores As DataGridView
    Friend WithEvents cb_Provedor As ComboBox
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents lb_finCad As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents lb_inicioCad As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Calendario_Cortes As MonthCalendar
End Class
