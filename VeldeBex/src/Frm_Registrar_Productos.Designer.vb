<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Registrar_Productos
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Registrar_Productos))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Btn_Nuevo = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Btn_Guardar = New System.Windows.Forms.Button
        Me.Btn_Salir = New System.Windows.Forms.Button
        Me.Lbl_titulo = New System.Windows.Forms.Label
        Me.ElDivider1 = New Klik.Windows.Forms.v1.EntryLib.ELDivider
        Me.Txt_Id_Prodcto = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txt_DEscripcion = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txt_Precio_compra = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Txt_Precio_Venta = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txt_Stock_Actual = New System.Windows.Forms.TextBox
        Me.Lsv_Productos = New System.Windows.Forms.ListView
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Pic_foto = New System.Windows.Forms.PictureBox
        Me.Pnl_Fondo = New System.Windows.Forms.Panel
        Me.Txt_Estado = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Txt_cant_emapque = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel2.SuspendLayout()
        CType(Me.ElDivider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Fondo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel2.Controls.Add(Me.Btn_Nuevo)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Btn_Guardar)
        Me.Panel2.Controls.Add(Me.Btn_Salir)
        Me.Panel2.Controls.Add(Me.Lbl_titulo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(695, 44)
        Me.Panel2.TabIndex = 17
        '
        'Btn_Nuevo
        '
        Me.Btn_Nuevo.FlatAppearance.BorderSize = 0
        Me.Btn_Nuevo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Nuevo.Image = CType(resources.GetObject("Btn_Nuevo.Image"), System.Drawing.Image)
        Me.Btn_Nuevo.Location = New System.Drawing.Point(602, 7)
        Me.Btn_Nuevo.Name = "Btn_Nuevo"
        Me.Btn_Nuevo.Size = New System.Drawing.Size(40, 35)
        Me.Btn_Nuevo.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.Btn_Nuevo, "Agregar un Nuevo Producto")
        Me.Btn_Nuevo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(695, 5)
        Me.Label1.TabIndex = 31
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Btn_Guardar
        '
        Me.Btn_Guardar.Enabled = False
        Me.Btn_Guardar.FlatAppearance.BorderSize = 0
        Me.Btn_Guardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Guardar.Image = CType(resources.GetObject("Btn_Guardar.Image"), System.Drawing.Image)
        Me.Btn_Guardar.Location = New System.Drawing.Point(648, 6)
        Me.Btn_Guardar.Name = "Btn_Guardar"
        Me.Btn_Guardar.Size = New System.Drawing.Size(44, 35)
        Me.Btn_Guardar.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.Btn_Guardar, "Guadar Un producto")
        Me.Btn_Guardar.UseVisualStyleBackColor = True
        '
        'Btn_Salir
        '
        Me.Btn_Salir.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Salir.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn_Salir.FlatAppearance.BorderSize = 0
        Me.Btn_Salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Salir.ForeColor = System.Drawing.Color.White
        Me.Btn_Salir.Image = CType(resources.GetObject("Btn_Salir.Image"), System.Drawing.Image)
        Me.Btn_Salir.Location = New System.Drawing.Point(2, 8)
        Me.Btn_Salir.Name = "Btn_Salir"
        Me.Btn_Salir.Size = New System.Drawing.Size(35, 30)
        Me.Btn_Salir.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Btn_Salir, "Cerrar Ventana")
        Me.Btn_Salir.UseVisualStyleBackColor = False
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_titulo.Location = New System.Drawing.Point(43, 9)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(529, 31)
        Me.Lbl_titulo.TabIndex = 1
        Me.Lbl_titulo.Text = "Mantenimiento de Productos"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElDivider1
        '
        Me.ElDivider1.FadeStyle = Klik.Windows.Forms.v1.EntryLib.DividerFadeStyles.Normal
        Me.ElDivider1.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ElDivider1.Location = New System.Drawing.Point(310, 69)
        Me.ElDivider1.Name = "ElDivider1"
        Me.ElDivider1.Orientation = Klik.Windows.Forms.v1.EntryLib.DividerOrientations.Vertical
        Me.ElDivider1.Size = New System.Drawing.Size(10, 35)
        Me.ElDivider1.TabIndex = 30
        Me.ElDivider1.VisualStyle = Klik.Windows.Forms.v1.Common.ControlVisualStyles.Transparent
        '
        'Txt_Id_Prodcto
        '
        Me.Txt_Id_Prodcto.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Id_Prodcto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Id_Prodcto.Location = New System.Drawing.Point(180, 9)
        Me.Txt_Id_Prodcto.Name = "Txt_Id_Prodcto"
        Me.Txt_Id_Prodcto.Size = New System.Drawing.Size(100, 24)
        Me.Txt_Id_Prodcto.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 24)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Id Producto"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(16, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(164, 24)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Descripcion Producto"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_DEscripcion
        '
        Me.Txt_DEscripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Txt_DEscripcion.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DEscripcion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_DEscripcion.Location = New System.Drawing.Point(180, 39)
        Me.Txt_DEscripcion.Name = "Txt_DEscripcion"
        Me.Txt_DEscripcion.Size = New System.Drawing.Size(342, 24)
        Me.Txt_DEscripcion.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 24)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Precio Compra"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Precio_compra
        '
        Me.Txt_Precio_compra.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Precio_compra.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Precio_compra.Location = New System.Drawing.Point(180, 69)
        Me.Txt_Precio_compra.Name = "Txt_Precio_compra"
        Me.Txt_Precio_compra.Size = New System.Drawing.Size(100, 24)
        Me.Txt_Precio_compra.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(16, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 24)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Precio Venta"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Precio_Venta
        '
        Me.Txt_Precio_Venta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Precio_Venta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Precio_Venta.Location = New System.Drawing.Point(180, 99)
        Me.Txt_Precio_Venta.Name = "Txt_Precio_Venta"
        Me.Txt_Precio_Venta.Size = New System.Drawing.Size(100, 24)
        Me.Txt_Precio_Venta.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(16, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 24)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Stock Actual"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_Stock_Actual
        '
        Me.Txt_Stock_Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Stock_Actual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Stock_Actual.Location = New System.Drawing.Point(180, 129)
        Me.Txt_Stock_Actual.Name = "Txt_Stock_Actual"
        Me.Txt_Stock_Actual.Size = New System.Drawing.Size(100, 24)
        Me.Txt_Stock_Actual.TabIndex = 26
        '
        'Lsv_Productos
        '
        Me.Lsv_Productos.Location = New System.Drawing.Point(9, 216)
        Me.Lsv_Productos.Name = "Lsv_Productos"
        Me.Lsv_Productos.Size = New System.Drawing.Size(676, 242)
        Me.Lsv_Productos.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.Lsv_Productos, "Doble Clic sobre un Producto para Editarlo")
        Me.Lsv_Productos.UseCompatibleStateImageBehavior = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Que es esto?"
        '
        'Pic_foto
        '
        Me.Pic_foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_foto.Location = New System.Drawing.Point(531, 5)
        Me.Pic_foto.Name = "Pic_foto"
        Me.Pic_foto.Size = New System.Drawing.Size(148, 129)
        Me.Pic_foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic_foto.TabIndex = 33
        Me.Pic_foto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic_foto, "Clicl para Buscar una Foto del Producto")
        '
        'Pnl_Fondo
        '
        Me.Pnl_Fondo.BackColor = System.Drawing.Color.Transparent
        Me.Pnl_Fondo.Controls.Add(Me.Txt_Estado)
        Me.Pnl_Fondo.Controls.Add(Me.Label8)
        Me.Pnl_Fondo.Controls.Add(Me.Pic_foto)
        Me.Pnl_Fondo.Controls.Add(Me.Txt_cant_emapque)
        Me.Pnl_Fondo.Controls.Add(Me.Label7)
        Me.Pnl_Fondo.Controls.Add(Me.Txt_Id_Prodcto)
        Me.Pnl_Fondo.Controls.Add(Me.Label2)
        Me.Pnl_Fondo.Controls.Add(Me.Label6)
        Me.Pnl_Fondo.Controls.Add(Me.Txt_DEscripcion)
        Me.Pnl_Fondo.Controls.Add(Me.Txt_Stock_Actual)
        Me.Pnl_Fondo.Controls.Add(Me.Label3)
        Me.Pnl_Fondo.Controls.Add(Me.Label5)
        Me.Pnl_Fondo.Controls.Add(Me.Txt_Precio_compra)
        Me.Pnl_Fondo.Controls.Add(Me.ElDivider1)
        Me.Pnl_Fondo.Controls.Add(Me.Label4)
        Me.Pnl_Fondo.Controls.Add(Me.Txt_Precio_Venta)
        Me.Pnl_Fondo.Enabled = False
        Me.Pnl_Fondo.Location = New System.Drawing.Point(4, 48)
        Me.Pnl_Fondo.Name = "Pnl_Fondo"
        Me.Pnl_Fondo.Size = New System.Drawing.Size(682, 163)
        Me.Pnl_Fondo.TabIndex = 31
        '
        'Txt_Estado
        '
        Me.Txt_Estado.Enabled = False
        Me.Txt_Estado.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Estado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Estado.Location = New System.Drawing.Point(354, 129)
        Me.Txt_Estado.Name = "Txt_Estado"
        Me.Txt_Estado.Size = New System.Drawing.Size(123, 24)
        Me.Txt_Estado.TabIndex = 34
        Me.Txt_Estado.Text = "Activo"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(287, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 24)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Estado"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Txt_cant_emapque
        '
        Me.Txt_cant_emapque.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_cant_emapque.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_cant_emapque.Location = New System.Drawing.Point(457, 69)
        Me.Txt_cant_emapque.Name = "Txt_cant_emapque"
        Me.Txt_cant_emapque.Size = New System.Drawing.Size(65, 24)
        Me.Txt_cant_emapque.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(335, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 24)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Cant x Empaque"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Frm_Registrar_Productos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(695, 462)
        Me.Controls.Add(Me.Pnl_Fondo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Lsv_Productos)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_Registrar_Productos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrar Productos"
        Me.Panel2.ResumeLayout(False)
        CType(Me.ElDivider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Fondo.ResumeLayout(False)
        Me.Pnl_Fondo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Guardar As System.Windows.Forms.Button
    Friend WithEvents Btn_Salir As System.Windows.Forms.Button
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents ElDivider1 As Klik.Windows.Forms.v1.EntryLib.ELDivider
    Friend WithEvents Txt_Id_Prodcto As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_DEscripcion As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txt_Precio_compra As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_Precio_Venta As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_Stock_Actual As System.Windows.Forms.TextBox
    Friend WithEvents Lsv_Productos As System.Windows.Forms.ListView
    Friend WithEvents Btn_Nuevo As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Pnl_Fondo As System.Windows.Forms.Panel
    Friend WithEvents Txt_cant_emapque As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Pic_foto As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Txt_Estado As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
