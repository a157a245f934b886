<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cobro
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb_folio = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lb_total = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tb_pago = New System.Windows.Forms.TextBox()
        Me.btn_cobrar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Ebrima", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "FOLIO:"
        '
        'lb_folio
        '
        Me.lb_folio.AutoSize = True
        Me.lb_folio.Font = New System.Drawing.Font("Ebrima", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_folio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.lb_folio.Location = New System.Drawing.Point(130, 20)
        Me.lb_folio.Name = "lb_folio"
        Me.lb_folio.Text = "-"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Ebrima", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(20, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "TOTAL:"
        '
        'lb_total
        '
        Me.lb_total.AutoSize = True
        Me.lb_total.Font = New System.Drawing.Font("Ebrima", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_total.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.lb_total.Location = New System.Drawing.Point(130, 65)
        Me.lb_total.Name = "lb_total"
        Me.lb_total.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Ebrima", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(20, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "PAGO:"
        '
        'tb_pago
        '
        Me.tb_pago.BackColor = System.Drawing.Color.FromArgb(CType(CType(5, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.tb_pago.Font = New System.Drawing.Font("Ebrima", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_pago.ForeColor = System.Drawing.Color.White
        Me.tb_pago.Location = New System.Drawing.Point(130, 107)
        Me.tb_pago.Name = "tb_pago"
        Me.tb_pago.Size = New System.Drawing.Size(150, 36)
        Me.tb_pago.TabIndex = 0
        Me.tb_pago.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_cobrar
        '
        Me.btn_cobrar.BackColor = System.Drawing.Color.DarkGreen
        Me.btn_cobrar.Font = New System.Drawing.Font("Ebrima", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cobrar.ForeColor = System.Drawing.Color.White
        Me.btn_cobrar.Location = New System.Drawing.Point(95, 160)
        Me.btn_cobrar.Name = "btn_cobrar"
        Me.btn_cobrar.Size = New System.Drawing.Size(120, 30)
        Me.btn_cobrar.TabIndex = 1
        Me.btn_cobrar.Text = "COBRAR"
        Me.btn_cobrar.UseVisualStyleBackColor = False
        '
        'cobro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(310, 210)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lb_folio)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lb_total)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb_pago)
        Me.Controls.Add(Me.btn_cobrar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "cobro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "COBRO"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents lb_folio As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lb_total As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents tb_pago As TextBox
    Friend WithEvents btn_cobrar As Button
End Class
