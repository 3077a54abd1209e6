<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Cierre_Caja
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Cierre_Caja))
        Me.Pnl_Titulo = New System.Windows.Forms.Panel()
        Me.Btn_Imprimir = New System.Windows.Forms.Button()
        Me.Btn_Buscar = New System.Windows.Forms.Button()
        Me.Btn_Guardar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_Cerrar = New System.Windows.Forms.Button()
        Me.Lbl_Titulo = New System.Windows.Forms.Label()
        Me.Gru_Ingreso = New System.Windows.Forms.GroupBox()
        Me.Dtp_Fecha_cierre = New System.Windows.Forms.DateTimePicker()
        Me.Lbl_Mensaje = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Txt_Total_Venta = New System.Windows.Forms.TextBox()
        Me.ElDivider1 = New Klik.Windows.Forms.v1.EntryLib.ELDivider()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_Egreso = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_Efectivo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Saldo_Acumulado = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_Apertua = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_idCaja = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Lsv_Caja = New System.Windows.Forms.ListView()
        Me.Pnl_Titulo.SuspendLayout()
        Me.Gru_Ingreso.SuspendLayout()
        CType(Me.ElDivider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pnl_Titulo
        '
        Me.Pnl_Titulo.BackColor = System.Drawing.Color.Gray
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Imprimir)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Buscar)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Guardar)
        Me.Pnl_Titulo.Controls.Add(Me.Label2)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Cerrar)
        Me.Pnl_Titulo.Controls.Add(Me.Lbl_Titulo)
        Me.Pnl_Titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Titulo.Name = "Pnl_Titulo"
        Me.Pnl_Titulo.Size = New System.Drawing.Size(956, 50)
        Me.Pnl_Titulo.TabIndex = 7
        '
        'Btn_Imprimir
        '
        Me.Btn_Imprimir.Enabled = False
        Me.Btn_Imprimir.FlatAppearance.BorderSize = 0
        Me.Btn_Imprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Imprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Imprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Imprimir.Image = CType(resources.GetObject("Btn_Imprimir.Image"), System.Drawing.Image)
        Me.Btn_Imprimir.Location = New System.Drawing.Point(858, 12)
        Me.Btn_Imprimir.Name = "Btn_Imprimir"
        Me.Btn_Imprimir.Size = New System.Drawing.Size(32, 32)
        Me.Btn_Imprimir.TabIndex = 32
        Me.Btn_Imprimir.UseVisualStyleBackColor = True
        '
        'Btn_Buscar
        '
        Me.Btn_Buscar.FlatAppearance.BorderSize = 0
        Me.Btn_Buscar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Buscar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Buscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Buscar.Image = CType(resources.GetObject("Btn_Buscar.Image"), System.Drawing.Image)
        Me.Btn_Buscar.Location = New System.Drawing.Point(809, 13)
        Me.Btn_Buscar.Name = "Btn_Buscar"
        Me.Btn_Buscar.Size = New System.Drawing.Size(32, 32)
        Me.Btn_Buscar.TabIndex = 30
        Me.Btn_Buscar.UseVisualStyleBackColor = True
        '
        'Btn_Guardar
        '
        Me.Btn_Guardar.Enabled = False
        Me.Btn_Guardar.FlatAppearance.BorderSize = 0
        Me.Btn_Guardar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Guardar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Guardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Guardar.Image = CType(resources.GetObject("Btn_Guardar.Image"), System.Drawing.Image)
        Me.Btn_Guardar.Location = New System.Drawing.Point(904, 12)
        Me.Btn_Guardar.Name = "Btn_Guardar"
        Me.Btn_Guardar.Size = New System.Drawing.Size(32, 32)
        Me.Btn_Guardar.TabIndex = 29
        Me.Btn_Guardar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(956, 3)
        Me.Label2.TabIndex = 1
        '
        'Btn_Cerrar
        '
        Me.Btn_Cerrar.FlatAppearance.BorderSize = 0
        Me.Btn_Cerrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cerrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cerrar.Image = CType(resources.GetObject("Btn_Cerrar.Image"), System.Drawing.Image)
        Me.Btn_Cerrar.Location = New System.Drawing.Point(3, 11)
        Me.Btn_Cerrar.Name = "Btn_Cerrar"
        Me.Btn_Cerrar.Size = New System.Drawing.Size(35, 33)
        Me.Btn_Cerrar.TabIndex = 1
        Me.Btn_Cerrar.UseVisualStyleBackColor = True
        '
        'Lbl_Titulo
        '
        Me.Lbl_Titulo.AutoSize = True
        Me.Lbl_Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_Titulo.Location = New System.Drawing.Point(44, 17)
        Me.Lbl_Titulo.Name = "Lbl_Titulo"
        Me.Lbl_Titulo.Size = New System.Drawing.Size(204, 18)
        Me.Lbl_Titulo.TabIndex = 0
        Me.Lbl_Titulo.Text = "Ventana de Cierre de Caja"
        Me.Lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Gru_Ingreso
        '
        Me.Gru_Ingreso.BackColor = System.Drawing.Color.Transparent
        Me.Gru_Ingreso.Controls.Add(Me.Dtp_Fecha_cierre)
        Me.Gru_Ingreso.Controls.Add(Me.Label8)
        Me.Gru_Ingreso.Controls.Add(Me.Txt_Total_Venta)
        Me.Gru_Ingreso.Controls.Add(Me.ElDivider1)
        Me.Gru_Ingreso.Controls.Add(Me.Label7)
        Me.Gru_Ingreso.Controls.Add(Me.Txt_Egreso)
        Me.Gru_Ingreso.Controls.Add(Me.Label6)
        Me.Gru_Ingreso.Controls.Add(Me.Txt_Efectivo)
        Me.Gru_Ingreso.Controls.Add(Me.Label5)
        Me.Gru_Ingreso.Controls.Add(Me.Label4)
        Me.Gru_Ingreso.Controls.Add(Me.Txt_Saldo_Acumulado)
        Me.Gru_Ingreso.Controls.Add(Me.Label3)
        Me.Gru_Ingreso.Controls.Add(Me.Txt_Apertua)
        Me.Gru_Ingreso.Controls.Add(Me.Label1)
        Me.Gru_Ingreso.Controls.Add(Me.Txt_idCaja)
        Me.Gru_Ingreso.Controls.Add(Me.Label9)
        Me.Gru_Ingreso.Location = New System.Drawing.Point(9, 55)
        Me.Gru_Ingreso.Name = "Gru_Ingreso"
        Me.Gru_Ingreso.Size = New System.Drawing.Size(436, 336)
        Me.Gru_Ingreso.TabIndex = 8
        Me.Gru_Ingreso.TabStop = False
        Me.Gru_Ingreso.Text = "Ingresos"
        '
        'Dtp_Fecha_cierre
        '
        Me.Dtp_Fecha_cierre.Enabled = False
        Me.Dtp_Fecha_cierre.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Fecha_cierre.Location = New System.Drawing.Point(203, 55)
        Me.Dtp_Fecha_cierre.Name = "Dtp_Fecha_cierre"
        Me.Dtp_Fecha_cierre.Size = New System.Drawing.Size(95, 20)
        Me.Dtp_Fecha_cierre.TabIndex = 17
        '
        'Lbl_Mensaje
        '
        Me.Lbl_Mensaje.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Mensaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Mensaje.Location = New System.Drawing.Point(6, 394)
        Me.Lbl_Mensaje.Name = "Lbl_Mensaje"
        Me.Lbl_Mensaje.Size = New System.Drawing.Size(999, 24)
        Me.Lbl_Mensaje.TabIndex = 14
        Me.Lbl_Mensaje.Text = "-"
        Me.Lbl_Mensaje.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(96, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 18)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Total Venta|"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Total_Venta
        '
        Me.Txt_Total_Venta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Total_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Venta.ForeColor = System.Drawing.Color.Black
        Me.Txt_Total_Venta.Location = New System.Drawing.Point(189, 271)
        Me.Txt_Total_Venta.Name = "Txt_Total_Venta"
        Me.Txt_Total_Venta.ReadOnly = True
        Me.Txt_Total_Venta.Size = New System.Drawing.Size(100, 19)
        Me.Txt_Total_Venta.TabIndex = 12
        Me.Txt_Total_Venta.Text = "0"
        '
        'ElDivider1
        '
        Me.ElDivider1.FadeStyle = Klik.Windows.Forms.v1.EntryLib.DividerFadeStyles.Both
        Me.ElDivider1.Location = New System.Drawing.Point(179, 253)
        Me.ElDivider1.Name = "ElDivider1"
        Me.ElDivider1.Size = New System.Drawing.Size(119, 2)
        Me.ElDivider1.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(68, 229)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 18)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Egresos en Gnrl|"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Egreso
        '
        Me.Txt_Egreso.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Egreso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Egreso.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Txt_Egreso.Location = New System.Drawing.Point(196, 232)
        Me.Txt_Egreso.Name = "Txt_Egreso"
        Me.Txt_Egreso.Size = New System.Drawing.Size(100, 15)
        Me.Txt_Egreso.TabIndex = 9
        Me.Txt_Egreso.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(68, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(122, 18)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Ingresos en Gnrl|"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Efectivo
        '
        Me.Txt_Efectivo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Efectivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Efectivo.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Txt_Efectivo.Location = New System.Drawing.Point(196, 197)
        Me.Txt_Efectivo.Name = "Txt_Efectivo"
        Me.Txt_Efectivo.Size = New System.Drawing.Size(100, 15)
        Me.Txt_Efectivo.TabIndex = 7
        Me.Txt_Efectivo.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(35, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(350, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "*********************************************************"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(68, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Saldo Acumulado|"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Saldo_Acumulado
        '
        Me.Txt_Saldo_Acumulado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Saldo_Acumulado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Saldo_Acumulado.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Txt_Saldo_Acumulado.Location = New System.Drawing.Point(198, 132)
        Me.Txt_Saldo_Acumulado.Name = "Txt_Saldo_Acumulado"
        Me.Txt_Saldo_Acumulado.Size = New System.Drawing.Size(100, 15)
        Me.Txt_Saldo_Acumulado.TabIndex = 4
        Me.Txt_Saldo_Acumulado.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(95, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Apertura Caja|"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Apertua
        '
        Me.Txt_Apertua.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_Apertua.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Apertua.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Txt_Apertua.Location = New System.Drawing.Point(198, 96)
        Me.Txt_Apertua.Name = "Txt_Apertua"
        Me.Txt_Apertua.Size = New System.Drawing.Size(100, 15)
        Me.Txt_Apertua.TabIndex = 2
        Me.Txt_Apertua.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(106, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Id Ingreso --|"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_idCaja
        '
        Me.Txt_idCaja.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_idCaja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_idCaja.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Txt_idCaja.Location = New System.Drawing.Point(198, 28)
        Me.Txt_idCaja.Name = "Txt_idCaja"
        Me.Txt_idCaja.Size = New System.Drawing.Size(100, 15)
        Me.Txt_idCaja.TabIndex = 0
        Me.Txt_idCaja.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(99, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Fecha Cierre|"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lsv_Caja
        '
        Me.Lsv_Caja.Location = New System.Drawing.Point(451, 62)
        Me.Lsv_Caja.Name = "Lsv_Caja"
        Me.Lsv_Caja.Size = New System.Drawing.Size(499, 329)
        Me.Lsv_Caja.TabIndex = 9
        Me.Lsv_Caja.UseCompatibleStateImageBehavior = False
        '
        'Frm_Cierre_Caja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(956, 427)
        Me.Controls.Add(Me.Lsv_Caja)
        Me.Controls.Add(Me.Lbl_Mensaje)
        Me.Controls.Add(Me.Gru_Ingreso)
        Me.Controls.Add(Me.Pnl_Titulo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_Cierre_Caja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hacer Cierre de Caja"
        Me.Pnl_Titulo.ResumeLayout(False)
        Me.Pnl_Titulo.PerformLayout()
        Me.Gru_Ingreso.ResumeLayout(False)
        Me.Gru_Ingreso.PerformLayout()
        CType(Me.ElDivider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pnl_Titulo As System.Windows.Forms.Panel
    Friend WithEvents Btn_Imprimir As System.Windows.Forms.Button
    Friend WithEvents Btn_Buscar As System.Windows.Forms.Button
    Friend WithEvents Btn_Guardar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Cerrar As System.Windows.Forms.Button
    Friend WithEvents Lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents Gru_Ingreso As System.Windows.Forms.GroupBox
    Friend WithEvents Txt_idCaja As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Apertua As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Saldo_Acumulado As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Txt_Total_Venta As System.Windows.Forms.TextBox
    Friend WithEvents ElDivider1 As Global.Klik.Windows.Forms.v1.EntryLib.ELDivider
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_Egreso As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_Efectivo As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Mensaje As System.Windows.Forms.Label
    Friend WithEvents Lsv_Caja As System.Windows.Forms.ListView
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Dtp_Fecha_cierre As System.Windows.Forms.DateTimePicker
End Class
