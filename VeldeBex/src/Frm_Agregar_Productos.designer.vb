<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Agregar_Productos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Agregar_Productos))
        Me.Pnl_Titulo = New System.Windows.Forms.Panel
        Me.Btn_Elegir = New System.Windows.Forms.Button
        Me.Btn_Aceptar = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Btn_Cerrar = New System.Windows.Forms.Button
        Me.Lbl_Titulo = New System.Windows.Forms.Label
        Me.Lsv_Productos = New System.Windows.Forms.ListView
        Me.Pnl_Detalle = New System.Windows.Forms.Panel
        Me.Btn_Calcular = New System.Windows.Forms.Button
        Me.Txt_Stock = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Lbl_Id_Prod = New System.Windows.Forms.Label
        Me.Txt_Importe = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txt_Cantidad = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Txt_Precio = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txt_producto = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Txt_valor = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Pnl_Titulo.SuspendLayout()
        Me.Pnl_Detalle.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pnl_Titulo
        '
        Me.Pnl_Titulo.BackColor = System.Drawing.Color.Gray
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Elegir)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Aceptar)
        Me.Pnl_Titulo.Controls.Add(Me.Label2)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Cerrar)
        Me.Pnl_Titulo.Controls.Add(Me.Lbl_Titulo)
        Me.Pnl_Titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Titulo.Name = "Pnl_Titulo"
        Me.Pnl_Titulo.Size = New System.Drawing.Size(826, 50)
        Me.Pnl_Titulo.TabIndex = 7
        '
        'Btn_Elegir
        '
        Me.Btn_Elegir.FlatAppearance.BorderSize = 0
        Me.Btn_Elegir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Elegir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Elegir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Elegir.Image = CType(resources.GetObject("Btn_Elegir.Image"), System.Drawing.Image)
        Me.Btn_Elegir.Location = New System.Drawing.Point(716, 11)
        Me.Btn_Elegir.Name = "Btn_Elegir"
        Me.Btn_Elegir.Size = New System.Drawing.Size(49, 35)
        Me.Btn_Elegir.TabIndex = 30
        Me.Btn_Elegir.UseVisualStyleBackColor = True
        '
        'Btn_Aceptar
        '
        Me.Btn_Aceptar.FlatAppearance.BorderSize = 0
        Me.Btn_Aceptar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Aceptar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Aceptar.Image = CType(resources.GetObject("Btn_Aceptar.Image"), System.Drawing.Image)
        Me.Btn_Aceptar.Location = New System.Drawing.Point(771, 10)
        Me.Btn_Aceptar.Name = "Btn_Aceptar"
        Me.Btn_Aceptar.Size = New System.Drawing.Size(48, 35)
        Me.Btn_Aceptar.TabIndex = 29
        Me.Btn_Aceptar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(826, 3)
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
        Me.Lbl_Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_Titulo.Location = New System.Drawing.Point(44, 10)
        Me.Lbl_Titulo.Name = "Lbl_Titulo"
        Me.Lbl_Titulo.Size = New System.Drawing.Size(641, 36)
        Me.Lbl_Titulo.TabIndex = 0
        Me.Lbl_Titulo.Text = "Agregar Productos a la Lista"
        Me.Lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lsv_Productos
        '
        Me.Lsv_Productos.Location = New System.Drawing.Point(3, 100)
        Me.Lsv_Productos.Name = "Lsv_Productos"
        Me.Lsv_Productos.Size = New System.Drawing.Size(820, 211)
        Me.Lsv_Productos.TabIndex = 2
        Me.Lsv_Productos.UseCompatibleStateImageBehavior = False
        '
        'Pnl_Detalle
        '
        Me.Pnl_Detalle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Pnl_Detalle.Controls.Add(Me.Btn_Calcular)
        Me.Pnl_Detalle.Controls.Add(Me.Txt_Stock)
        Me.Pnl_Detalle.Controls.Add(Me.Label7)
        Me.Pnl_Detalle.Controls.Add(Me.Lbl_Id_Prod)
        Me.Pnl_Detalle.Controls.Add(Me.Txt_Importe)
        Me.Pnl_Detalle.Controls.Add(Me.Label6)
        Me.Pnl_Detalle.Controls.Add(Me.Txt_Cantidad)
        Me.Pnl_Detalle.Controls.Add(Me.Label5)
        Me.Pnl_Detalle.Controls.Add(Me.Txt_Precio)
        Me.Pnl_Detalle.Controls.Add(Me.Label4)
        Me.Pnl_Detalle.Controls.Add(Me.Txt_producto)
        Me.Pnl_Detalle.Controls.Add(Me.Label3)
        Me.Pnl_Detalle.Controls.Add(Me.PictureBox1)
        Me.Pnl_Detalle.Location = New System.Drawing.Point(3, 317)
        Me.Pnl_Detalle.Name = "Pnl_Detalle"
        Me.Pnl_Detalle.Size = New System.Drawing.Size(820, 134)
        Me.Pnl_Detalle.TabIndex = 9
        '
        'Btn_Calcular
        '
        Me.Btn_Calcular.FlatAppearance.BorderSize = 0
        Me.Btn_Calcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Calcular.Image = CType(resources.GetObject("Btn_Calcular.Image"), System.Drawing.Image)
        Me.Btn_Calcular.Location = New System.Drawing.Point(394, 67)
        Me.Btn_Calcular.Name = "Btn_Calcular"
        Me.Btn_Calcular.Size = New System.Drawing.Size(25, 24)
        Me.Btn_Calcular.TabIndex = 31
        Me.Btn_Calcular.UseVisualStyleBackColor = True
        '
        'Txt_Stock
        '
        Me.Txt_Stock.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Stock.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Stock.Location = New System.Drawing.Point(711, 37)
        Me.Txt_Stock.Name = "Txt_Stock"
        Me.Txt_Stock.Size = New System.Drawing.Size(93, 24)
        Me.Txt_Stock.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(564, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 24)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Stock Actual"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Id_Prod
        '
        Me.Lbl_Id_Prod.AutoSize = True
        Me.Lbl_Id_Prod.Location = New System.Drawing.Point(406, 105)
        Me.Lbl_Id_Prod.Name = "Lbl_Id_Prod"
        Me.Lbl_Id_Prod.Size = New System.Drawing.Size(13, 13)
        Me.Lbl_Id_Prod.TabIndex = 20
        Me.Lbl_Id_Prod.Text = "0"
        '
        'Txt_Importe
        '
        Me.Txt_Importe.Enabled = False
        Me.Txt_Importe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Importe.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Importe.Location = New System.Drawing.Point(298, 94)
        Me.Txt_Importe.Name = "Txt_Importe"
        Me.Txt_Importe.Size = New System.Drawing.Size(93, 24)
        Me.Txt_Importe.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(151, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(147, 24)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Importe"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Cantidad
        '
        Me.Txt_Cantidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cantidad.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Cantidad.Location = New System.Drawing.Point(298, 67)
        Me.Txt_Cantidad.Name = "Txt_Cantidad"
        Me.Txt_Cantidad.Size = New System.Drawing.Size(93, 24)
        Me.Txt_Cantidad.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(151, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 24)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Cantidad"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Precio
        '
        Me.Txt_Precio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Precio.ForeColor = System.Drawing.Color.Gray
        Me.Txt_Precio.Location = New System.Drawing.Point(298, 37)
        Me.Txt_Precio.Name = "Txt_Precio"
        Me.Txt_Precio.Size = New System.Drawing.Size(93, 24)
        Me.Txt_Precio.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(151, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 24)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Precio"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_producto
        '
        Me.Txt_producto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_producto.ForeColor = System.Drawing.Color.Gray
        Me.Txt_producto.Location = New System.Drawing.Point(298, 7)
        Me.Txt_producto.Name = "Txt_producto"
        Me.Txt_producto.Size = New System.Drawing.Size(506, 24)
        Me.Txt_producto.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(151, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 24)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Producto"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(142, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Txt_valor
        '
        Me.Txt_valor.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_valor.Location = New System.Drawing.Point(278, 63)
        Me.Txt_valor.Name = "Txt_valor"
        Me.Txt_valor.Size = New System.Drawing.Size(535, 29)
        Me.Txt_valor.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 29)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Ingrese la Descripcion del Producto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frm_Agregar_Productos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(826, 454)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txt_valor)
        Me.Controls.Add(Me.Pnl_Detalle)
        Me.Controls.Add(Me.Lsv_Productos)
        Me.Controls.Add(Me.Pnl_Titulo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_Agregar_Productos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agregar Productos"
        Me.Pnl_Titulo.ResumeLayout(False)
        Me.Pnl_Detalle.ResumeLayout(False)
        Me.Pnl_Detalle.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pnl_Titulo As System.Windows.Forms.Panel
    Friend WithEvents Btn_Elegir As System.Windows.Forms.Button
    Friend WithEvents Btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Cerrar As System.Windows.Forms.Button
    Friend WithEvents Lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents Lsv_Productos As System.Windows.Forms.ListView
    Friend WithEvents Pnl_Detalle As System.Windows.Forms.Panel
    Friend WithEvents Txt_valor As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Txt_Importe As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_Cantidad As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_Precio As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_producto As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Id_Prod As System.Windows.Forms.Label
    Friend WithEvents Txt_Stock As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Btn_Calcular As System.Windows.Forms.Button
End Class
