<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ver_Pedidos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_ver_Pedidos))
        Me.Pnl_titulo = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Salir = New System.Windows.Forms.Button()
        Me.Lbl_titulo = New System.Windows.Forms.Label()
        Me.pnl_menu = New System.Windows.Forms.Panel()
        Me.Pnl_Parametros = New System.Windows.Forms.Panel()
        Me.dtp_fecha1 = New System.Windows.Forms.DateTimePicker()
        Me.Dtp_Fecha2 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rdb_TodoDeldia = New System.Windows.Forms.RadioButton()
        Me.Rdb_Todos = New System.Windows.Forms.RadioButton()
        Me.rdb_porMes = New System.Windows.Forms.RadioButton()
        Me.btn_aceptar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lsv_Pedidos = New System.Windows.Forms.ListView()
        Me.Btn_Delete = New System.Windows.Forms.Button()
        Me.Pnl_titulo.SuspendLayout()
        Me.pnl_menu.SuspendLayout()
        Me.Pnl_Parametros.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_titulo
        '
        Me.Pnl_titulo.BackColor = System.Drawing.Color.DimGray
        Me.Pnl_titulo.Controls.Add(Me.Btn_Delete)
        Me.Pnl_titulo.Controls.Add(Me.Label1)
        Me.Pnl_titulo.Controls.Add(Me.Btn_Salir)
        Me.Pnl_titulo.Controls.Add(Me.Lbl_titulo)
        Me.Pnl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_titulo.Name = "Pnl_titulo"
        Me.Pnl_titulo.Size = New System.Drawing.Size(1004, 40)
        Me.Pnl_titulo.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1004, 3)
        Me.Label1.TabIndex = 17
        '
        'Btn_Salir
        '
        Me.Btn_Salir.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Salir.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn_Salir.FlatAppearance.BorderSize = 0
        Me.Btn_Salir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Salir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Salir.ForeColor = System.Drawing.Color.White
        Me.Btn_Salir.Image = CType(resources.GetObject("Btn_Salir.Image"), System.Drawing.Image)
        Me.Btn_Salir.Location = New System.Drawing.Point(3, 8)
        Me.Btn_Salir.Name = "Btn_Salir"
        Me.Btn_Salir.Size = New System.Drawing.Size(35, 25)
        Me.Btn_Salir.TabIndex = 14
        Me.Btn_Salir.UseVisualStyleBackColor = False
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.AutoSize = True
        Me.Lbl_titulo.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_titulo.Location = New System.Drawing.Point(41, 11)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(272, 18)
        Me.Lbl_titulo.TabIndex = 1
        Me.Lbl_titulo.Text = "Ver Registro de Alquiler - [Pedidos]"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_menu
        '
        Me.pnl_menu.BackColor = System.Drawing.Color.Transparent
        Me.pnl_menu.Controls.Add(Me.Pnl_Parametros)
        Me.pnl_menu.Controls.Add(Me.rdb_TodoDeldia)
        Me.pnl_menu.Controls.Add(Me.Rdb_Todos)
        Me.pnl_menu.Controls.Add(Me.rdb_porMes)
        Me.pnl_menu.Controls.Add(Me.btn_aceptar)
        Me.pnl_menu.Controls.Add(Me.Label2)
        Me.pnl_menu.Controls.Add(Me.Label3)
        Me.pnl_menu.Location = New System.Drawing.Point(816, 54)
        Me.pnl_menu.Name = "pnl_menu"
        Me.pnl_menu.Size = New System.Drawing.Size(181, 386)
        Me.pnl_menu.TabIndex = 19
        '
        'Pnl_Parametros
        '
        Me.Pnl_Parametros.Controls.Add(Me.dtp_fecha1)
        Me.Pnl_Parametros.Controls.Add(Me.Dtp_Fecha2)
        Me.Pnl_Parametros.Controls.Add(Me.Label4)
        Me.Pnl_Parametros.Controls.Add(Me.Label5)
        Me.Pnl_Parametros.Enabled = False
        Me.Pnl_Parametros.Location = New System.Drawing.Point(4, 143)
        Me.Pnl_Parametros.Name = "Pnl_Parametros"
        Me.Pnl_Parametros.Size = New System.Drawing.Size(175, 100)
        Me.Pnl_Parametros.TabIndex = 12
        '
        'dtp_fecha1
        '
        Me.dtp_fecha1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp_fecha1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_fecha1.Location = New System.Drawing.Point(39, 23)
        Me.dtp_fecha1.Name = "dtp_fecha1"
        Me.dtp_fecha1.Size = New System.Drawing.Size(125, 22)
        Me.dtp_fecha1.TabIndex = 1
        '
        'Dtp_Fecha2
        '
        Me.Dtp_Fecha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtp_Fecha2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_Fecha2.Location = New System.Drawing.Point(36, 51)
        Me.Dtp_Fecha2.Name = "Dtp_Fecha2"
        Me.Dtp_Fecha2.Size = New System.Drawing.Size(125, 22)
        Me.Dtp_Fecha2.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-3, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Desde|"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(-3, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Hasta |"
        '
        'rdb_TodoDeldia
        '
        Me.rdb_TodoDeldia.AutoSize = True
        Me.rdb_TodoDeldia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_TodoDeldia.Location = New System.Drawing.Point(19, 117)
        Me.rdb_TodoDeldia.Name = "rdb_TodoDeldia"
        Me.rdb_TodoDeldia.Size = New System.Drawing.Size(105, 20)
        Me.rdb_TodoDeldia.TabIndex = 7
        Me.rdb_TodoDeldia.TabStop = True
        Me.rdb_TodoDeldia.Text = "Filtrar Por dia"
        Me.rdb_TodoDeldia.UseVisualStyleBackColor = True
        '
        'Rdb_Todos
        '
        Me.Rdb_Todos.AutoSize = True
        Me.Rdb_Todos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdb_Todos.Location = New System.Drawing.Point(19, 85)
        Me.Rdb_Todos.Name = "Rdb_Todos"
        Me.Rdb_Todos.Size = New System.Drawing.Size(128, 20)
        Me.Rdb_Todos.TabIndex = 6
        Me.Rdb_Todos.TabStop = True
        Me.Rdb_Todos.Text = "Todo en General"
        Me.Rdb_Todos.UseVisualStyleBackColor = True
        '
        'rdb_porMes
        '
        Me.rdb_porMes.AutoSize = True
        Me.rdb_porMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_porMes.Location = New System.Drawing.Point(19, 49)
        Me.rdb_porMes.Name = "rdb_porMes"
        Me.rdb_porMes.Size = New System.Drawing.Size(132, 20)
        Me.rdb_porMes.TabIndex = 5
        Me.rdb_porMes.TabStop = True
        Me.rdb_porMes.Text = "Por Rango Fecha"
        Me.rdb_porMes.UseVisualStyleBackColor = True
        '
        'btn_aceptar
        '
        Me.btn_aceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_aceptar.Image = CType(resources.GetObject("btn_aceptar.Image"), System.Drawing.Image)
        Me.btn_aceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_aceptar.Location = New System.Drawing.Point(45, 279)
        Me.btn_aceptar.Name = "btn_aceptar"
        Me.btn_aceptar.Size = New System.Drawing.Size(102, 41)
        Me.btn_aceptar.TabIndex = 4
        Me.btn_aceptar.Text = "Aceptar"
        Me.btn_aceptar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Filtros de Buesqueda:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(176, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "_____________________"
        '
        'Lsv_Pedidos
        '
        Me.Lsv_Pedidos.Location = New System.Drawing.Point(6, 54)
        Me.Lsv_Pedidos.Name = "Lsv_Pedidos"
        Me.Lsv_Pedidos.Size = New System.Drawing.Size(804, 386)
        Me.Lsv_Pedidos.TabIndex = 20
        Me.Lsv_Pedidos.UseCompatibleStateImageBehavior = False
        '
        'Btn_Delete
        '
        Me.Btn_Delete.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Delete.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn_Delete.FlatAppearance.BorderSize = 0
        Me.Btn_Delete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Delete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Delete.ForeColor = System.Drawing.Color.White
        Me.Btn_Delete.Image = CType(resources.GetObject("Btn_Delete.Image"), System.Drawing.Image)
        Me.Btn_Delete.Location = New System.Drawing.Point(962, 9)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(35, 25)
        Me.Btn_Delete.TabIndex = 18
        Me.Btn_Delete.UseVisualStyleBackColor = False
        '
        'Frm_ver_Pedidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1004, 449)
        Me.Controls.Add(Me.Lsv_Pedidos)
        Me.Controls.Add(Me.pnl_menu)
        Me.Controls.Add(Me.Pnl_titulo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_ver_Pedidos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ver Registros de Alquiler"
        Me.Pnl_titulo.ResumeLayout(False)
        Me.Pnl_titulo.PerformLayout()
        Me.pnl_menu.ResumeLayout(False)
        Me.pnl_menu.PerformLayout()
        Me.Pnl_Parametros.ResumeLayout(False)
        Me.Pnl_Parametros.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pnl_titulo As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Salir As System.Windows.Forms.Button
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents pnl_menu As System.Windows.Forms.Panel
    Friend WithEvents rdb_TodoDeldia As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_Todos As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_porMes As System.Windows.Forms.RadioButton
    Friend WithEvents btn_aceptar As System.Windows.Forms.Button
    Friend WithEvents dtp_fecha1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lsv_Pedidos As System.Windows.Forms.ListView
    Friend WithEvents Dtp_Fecha2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Pnl_Parametros As System.Windows.Forms.Panel
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
End Class
