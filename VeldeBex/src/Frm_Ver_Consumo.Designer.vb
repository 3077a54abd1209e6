<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Ver_Consumo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PaintStyle11 As Klik.Windows.Forms.v1.Common.PaintStyle = New Klik.Windows.Forms.v1.Common.PaintStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Ver_Consumo))
        Dim PaintStyle1 As Klik.Windows.Forms.v1.Common.PaintStyle = New Klik.Windows.Forms.v1.Common.PaintStyle()
        Dim PaintStyle3 As Klik.Windows.Forms.v1.Common.PaintStyle = New Klik.Windows.Forms.v1.Common.PaintStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Lbl_titulo = New System.Windows.Forms.Label()
        Me.Lbl_total = New System.Windows.Forms.Label()
        Me.ElLabel5 = New Klik.Windows.Forms.v1.EntryLib.ELLabel()
        Me.Btn_Salir = New System.Windows.Forms.Button()
        Me.Pnl_titulo = New System.Windows.Forms.Panel()
        Me.Btn_Cobrar = New System.Windows.Forms.Button()
        Me.Btn_Mas_Consumo = New System.Windows.Forms.Button()
        Me.Lbl_Fecha = New System.Windows.Forms.Label()
        Me.Lbl_Cod = New System.Windows.Forms.Label()
        Me.Lbl_hora_Ingre = New System.Windows.Forms.Label()
        Me.Lbl_estado_ped = New System.Windows.Forms.Label()
        Me.ElLabel6 = New Klik.Windows.Forms.v1.EntryLib.ELLabel()
        Me.Lsv_detalle = New System.Windows.Forms.ListView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_editar_importe_libre = New System.Windows.Forms.Button()
        Me.Btn_Agregar_Cliente = New System.Windows.Forms.Button()
        Me.Btn_Editar_Precio = New System.Windows.Forms.Button()
        Me.Lbl_Pdnte_acobrar = New System.Windows.Forms.Label()
        Me.ElLabel3 = New Klik.Windows.Forms.v1.EntryLib.ELLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Lbl_IdCaja = New System.Windows.Forms.Label()
        Me.Lbl_Nuevo_vale = New System.Windows.Forms.Label()
        Me.Lbl_Nuevo_Total = New System.Windows.Forms.Label()
        Me.Lbl_tipoPago = New System.Windows.Forms.Label()
        Me.lbl_costo_Internet = New System.Windows.Forms.Label()
        Me.lbl_Cant_Mnts_Libre = New System.Windows.Forms.Label()
        Me.Lbl_Import_Vale = New System.Windows.Forms.Label()
        Me.lbl_nroPc = New System.Windows.Forms.Label()
        Me.Cbo_Cliente = New System.Windows.Forms.ComboBox()
        Me.ElGroupBox1 = New Klik.Windows.Forms.v1.EntryLib.ELGroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.ElLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_titulo.SuspendLayout()
        CType(Me.ElLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ElGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(740, 5)
        Me.Panel1.TabIndex = 0
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.AutoSize = True
        Me.Lbl_titulo.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_titulo.Location = New System.Drawing.Point(43, 8)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(244, 18)
        Me.Lbl_titulo.TabIndex = 1
        Me.Lbl_titulo.Text = "Ventana de Cobranza al Cliente"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_total
        '
        Me.Lbl_total.BackColor = System.Drawing.Color.Black
        Me.Lbl_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_total.ForeColor = System.Drawing.Color.Yellow
        Me.Lbl_total.Location = New System.Drawing.Point(614, 56)
        Me.Lbl_total.Name = "Lbl_total"
        Me.Lbl_total.Size = New System.Drawing.Size(102, 34)
        Me.Lbl_total.TabIndex = 12
        Me.Lbl_total.Text = "000,00"
        Me.Lbl_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ElLabel5
        '
        Me.ElLabel5.BorderStyle.BorderShape.BottomLeft = Klik.Windows.Forms.v1.Common.BorderShapes.Square
        Me.ElLabel5.BorderStyle.BorderShape.BottomRight = Klik.Windows.Forms.v1.Common.BorderShapes.Square
        Me.ElLabel5.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.HighQuality
        PaintStyle11.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        PaintStyle11.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ElLabel5.FlashStyle = PaintStyle11
        Me.ElLabel5.ForegroundImageStyle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ElLabel5.Location = New System.Drawing.Point(614, 29)
        Me.ElLabel5.Name = "ElLabel5"
        Me.ElLabel5.Size = New System.Drawing.Size(102, 61)
        Me.ElLabel5.TabIndex = 11
        Me.ElLabel5.TabStop = False
        Me.ElLabel5.TextStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ElLabel5.TextStyle.Text = "Total a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cobrar"
        Me.ElLabel5.TextStyle.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.Btn_Salir.Location = New System.Drawing.Point(3, 2)
        Me.Btn_Salir.Name = "Btn_Salir"
        Me.Btn_Salir.Size = New System.Drawing.Size(35, 30)
        Me.Btn_Salir.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Btn_Salir, "Cerrar Ventana [Esc]")
        Me.Btn_Salir.UseVisualStyleBackColor = False
        '
        'Pnl_titulo
        '
        Me.Pnl_titulo.BackColor = System.Drawing.Color.DimGray
        Me.Pnl_titulo.Controls.Add(Me.Btn_Cobrar)
        Me.Pnl_titulo.Controls.Add(Me.Btn_Salir)
        Me.Pnl_titulo.Controls.Add(Me.Lbl_titulo)
        Me.Pnl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_titulo.Location = New System.Drawing.Point(0, 5)
        Me.Pnl_titulo.Name = "Pnl_titulo"
        Me.Pnl_titulo.Size = New System.Drawing.Size(740, 36)
        Me.Pnl_titulo.TabIndex = 15
        '
        'Btn_Cobrar
        '
        Me.Btn_Cobrar.FlatAppearance.BorderSize = 0
        Me.Btn_Cobrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cobrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cobrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cobrar.Image = CType(resources.GetObject("Btn_Cobrar.Image"), System.Drawing.Image)
        Me.Btn_Cobrar.Location = New System.Drawing.Point(632, 2)
        Me.Btn_Cobrar.Name = "Btn_Cobrar"
        Me.Btn_Cobrar.Size = New System.Drawing.Size(106, 35)
        Me.Btn_Cobrar.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.Btn_Cobrar, "Cobrar el consumo del cliente [F5]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esto hace que se limpie to" & _
                "do y dar por finalizado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "al alquiler del cliente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "antes de dar a cobrar asegurate de que el " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cliente ya no va a continuar.")
        Me.Btn_Cobrar.UseVisualStyleBackColor = True
        '
        'Btn_Mas_Consumo
        '
        Me.Btn_Mas_Consumo.FlatAppearance.BorderSize = 0
        Me.Btn_Mas_Consumo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Mas_Consumo.Image = CType(resources.GetObject("Btn_Mas_Consumo.Image"), System.Drawing.Image)
        Me.Btn_Mas_Consumo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Mas_Consumo.Location = New System.Drawing.Point(6, 49)
        Me.Btn_Mas_Consumo.Name = "Btn_Mas_Consumo"
        Me.Btn_Mas_Consumo.Size = New System.Drawing.Size(106, 46)
        Me.Btn_Mas_Consumo.TabIndex = 29
        Me.Btn_Mas_Consumo.Text = "Otro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Consumo"
        Me.Btn_Mas_Consumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Btn_Mas_Consumo, "Agregar mas Consumo a esta Cuenta [F1]")
        Me.Btn_Mas_Consumo.UseVisualStyleBackColor = True
        '
        'Lbl_Fecha
        '
        Me.Lbl_Fecha.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Fecha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Fecha.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_Fecha.Location = New System.Drawing.Point(112, 110)
        Me.Lbl_Fecha.Name = "Lbl_Fecha"
        Me.Lbl_Fecha.Size = New System.Drawing.Size(82, 23)
        Me.Lbl_Fecha.TabIndex = 18
        Me.Lbl_Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Cod
        '
        Me.Lbl_Cod.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Cod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Cod.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_Cod.Location = New System.Drawing.Point(112, 29)
        Me.Lbl_Cod.Name = "Lbl_Cod"
        Me.Lbl_Cod.Size = New System.Drawing.Size(82, 23)
        Me.Lbl_Cod.TabIndex = 20
        Me.Lbl_Cod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_hora_Ingre
        '
        Me.Lbl_hora_Ingre.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_hora_Ingre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_hora_Ingre.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_hora_Ingre.Location = New System.Drawing.Point(112, 83)
        Me.Lbl_hora_Ingre.Name = "Lbl_hora_Ingre"
        Me.Lbl_hora_Ingre.Size = New System.Drawing.Size(82, 23)
        Me.Lbl_hora_Ingre.TabIndex = 24
        Me.Lbl_hora_Ingre.Text = "00:00:00"
        Me.Lbl_hora_Ingre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_estado_ped
        '
        Me.Lbl_estado_ped.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_estado_ped.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_estado_ped.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_estado_ped.Location = New System.Drawing.Point(200, 110)
        Me.Lbl_estado_ped.Name = "Lbl_estado_ped"
        Me.Lbl_estado_ped.Size = New System.Drawing.Size(110, 23)
        Me.Lbl_estado_ped.TabIndex = 26
        Me.Lbl_estado_ped.Text = "-"
        Me.Lbl_estado_ped.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElLabel6
        '
        Me.ElLabel6.BorderStyle.BorderShape.BottomLeft = Klik.Windows.Forms.v1.Common.BorderShapes.Square
        Me.ElLabel6.BorderStyle.BorderShape.BottomRight = Klik.Windows.Forms.v1.Common.BorderShapes.Square
        Me.ElLabel6.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.HighQuality
        Me.ElLabel6.Cursor = System.Windows.Forms.Cursors.Default
        PaintStyle1.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        PaintStyle1.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ElLabel6.FlashStyle = PaintStyle1
        Me.ElLabel6.ForegroundImageStyle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ElLabel6.Location = New System.Drawing.Point(200, 83)
        Me.ElLabel6.Name = "ElLabel6"
        Me.ElLabel6.Size = New System.Drawing.Size(110, 23)
        Me.ElLabel6.TabIndex = 25
        Me.ElLabel6.TabStop = False
        Me.ElLabel6.TextStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ElLabel6.TextStyle.Text = "Estado Pedido"
        '
        'Lsv_detalle
        '
        Me.Lsv_detalle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lsv_detalle.Location = New System.Drawing.Point(118, 45)
        Me.Lsv_detalle.Name = "Lsv_detalle"
        Me.Lsv_detalle.Size = New System.Drawing.Size(611, 195)
        Me.Lsv_detalle.TabIndex = 27
        Me.Lsv_detalle.UseCompatibleStateImageBehavior = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Consumo del Cliente"
        '
        'btn_editar_importe_libre
        '
        Me.btn_editar_importe_libre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_editar_importe_libre.Image = CType(resources.GetObject("btn_editar_importe_libre.Image"), System.Drawing.Image)
        Me.btn_editar_importe_libre.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_editar_importe_libre.Location = New System.Drawing.Point(6, 149)
        Me.btn_editar_importe_libre.Name = "btn_editar_importe_libre"
        Me.btn_editar_importe_libre.Size = New System.Drawing.Size(106, 42)
        Me.btn_editar_importe_libre.TabIndex = 35
        Me.btn_editar_importe_libre.Text = "Editar " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Importe Libre"
        Me.btn_editar_importe_libre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btn_editar_importe_libre, "Permite calcular el total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a cobrar de acuerdo a la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cantidad de minutos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "consumidos")
        Me.btn_editar_importe_libre.UseVisualStyleBackColor = True
        '
        'Btn_Agregar_Cliente
        '
        Me.Btn_Agregar_Cliente.FlatAppearance.BorderSize = 0
        Me.Btn_Agregar_Cliente.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Agregar_Cliente.Image = CType(resources.GetObject("Btn_Agregar_Cliente.Image"), System.Drawing.Image)
        Me.Btn_Agregar_Cliente.Location = New System.Drawing.Point(440, 50)
        Me.Btn_Agregar_Cliente.Name = "Btn_Agregar_Cliente"
        Me.Btn_Agregar_Cliente.Size = New System.Drawing.Size(42, 34)
        Me.Btn_Agregar_Cliente.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.Btn_Agregar_Cliente, "Agregar un Nuevo Cliente")
        Me.Btn_Agregar_Cliente.UseVisualStyleBackColor = True
        '
        'Btn_Editar_Precio
        '
        Me.Btn_Editar_Precio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Editar_Precio.Image = CType(resources.GetObject("Btn_Editar_Precio.Image"), System.Drawing.Image)
        Me.Btn_Editar_Precio.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Editar_Precio.Location = New System.Drawing.Point(6, 101)
        Me.Btn_Editar_Precio.Name = "Btn_Editar_Precio"
        Me.Btn_Editar_Precio.Size = New System.Drawing.Size(106, 42)
        Me.Btn_Editar_Precio.TabIndex = 36
        Me.Btn_Editar_Precio.Text = "Editar " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Precio"
        Me.Btn_Editar_Precio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Btn_Editar_Precio, "Cambie el Importe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a cobrar del internet")
        Me.Btn_Editar_Precio.UseVisualStyleBackColor = True
        '
        'Lbl_Pdnte_acobrar
        '
        Me.Lbl_Pdnte_acobrar.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Pdnte_acobrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Pdnte_acobrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pdnte_acobrar.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Pdnte_acobrar.Location = New System.Drawing.Point(506, 56)
        Me.Lbl_Pdnte_acobrar.Name = "Lbl_Pdnte_acobrar"
        Me.Lbl_Pdnte_acobrar.Size = New System.Drawing.Size(102, 34)
        Me.Lbl_Pdnte_acobrar.TabIndex = 30
        Me.Lbl_Pdnte_acobrar.Text = "000,00"
        Me.Lbl_Pdnte_acobrar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ElLabel3
        '
        Me.ElLabel3.BorderStyle.BorderShape.BottomLeft = Klik.Windows.Forms.v1.Common.BorderShapes.Square
        Me.ElLabel3.BorderStyle.BorderShape.BottomRight = Klik.Windows.Forms.v1.Common.BorderShapes.Square
        Me.ElLabel3.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.HighQuality
        PaintStyle3.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        PaintStyle3.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ElLabel3.FlashStyle = PaintStyle3
        Me.ElLabel3.ForegroundImageStyle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ElLabel3.Location = New System.Drawing.Point(506, 29)
        Me.ElLabel3.Name = "ElLabel3"
        Me.ElLabel3.Size = New System.Drawing.Size(102, 61)
        Me.ElLabel3.TabIndex = 29
        Me.ElLabel3.TabStop = False
        Me.ElLabel3.TextStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ElLabel3.TextStyle.Text = "Pendiente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a Cobrar"
        Me.ElLabel3.TextStyle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Lbl_IdCaja)
        Me.Panel3.Controls.Add(Me.Lbl_Nuevo_vale)
        Me.Panel3.Controls.Add(Me.Lbl_Nuevo_Total)
        Me.Panel3.Controls.Add(Me.Lbl_tipoPago)
        Me.Panel3.Controls.Add(Me.lbl_costo_Internet)
        Me.Panel3.Controls.Add(Me.lbl_Cant_Mnts_Libre)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 391)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(740, 31)
        Me.Panel3.TabIndex = 31
        '
        'Lbl_IdCaja
        '
        Me.Lbl_IdCaja.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_IdCaja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_IdCaja.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_IdCaja.Location = New System.Drawing.Point(260, 4)
        Me.Lbl_IdCaja.Name = "Lbl_IdCaja"
        Me.Lbl_IdCaja.Size = New System.Drawing.Size(19, 20)
        Me.Lbl_IdCaja.TabIndex = 40
        Me.Lbl_IdCaja.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_IdCaja.Visible = False
        '
        'Lbl_Nuevo_vale
        '
        Me.Lbl_Nuevo_vale.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Nuevo_vale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Nuevo_vale.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_Nuevo_vale.Location = New System.Drawing.Point(399, 3)
        Me.Lbl_Nuevo_vale.Name = "Lbl_Nuevo_vale"
        Me.Lbl_Nuevo_vale.Size = New System.Drawing.Size(19, 20)
        Me.Lbl_Nuevo_vale.TabIndex = 39
        Me.Lbl_Nuevo_vale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Nuevo_vale.Visible = False
        '
        'Lbl_Nuevo_Total
        '
        Me.Lbl_Nuevo_Total.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Nuevo_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Nuevo_Total.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_Nuevo_Total.Location = New System.Drawing.Point(297, 4)
        Me.Lbl_Nuevo_Total.Name = "Lbl_Nuevo_Total"
        Me.Lbl_Nuevo_Total.Size = New System.Drawing.Size(19, 20)
        Me.Lbl_Nuevo_Total.TabIndex = 38
        Me.Lbl_Nuevo_Total.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Nuevo_Total.Visible = False
        '
        'Lbl_tipoPago
        '
        Me.Lbl_tipoPago.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_tipoPago.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_tipoPago.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_tipoPago.Location = New System.Drawing.Point(361, 5)
        Me.Lbl_tipoPago.Name = "Lbl_tipoPago"
        Me.Lbl_tipoPago.Size = New System.Drawing.Size(19, 20)
        Me.Lbl_tipoPago.TabIndex = 37
        Me.Lbl_tipoPago.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_tipoPago.Visible = False
        '
        'lbl_costo_Internet
        '
        Me.lbl_costo_Internet.BackColor = System.Drawing.Color.Transparent
        Me.lbl_costo_Internet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_costo_Internet.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lbl_costo_Internet.Location = New System.Drawing.Point(519, 5)
        Me.lbl_costo_Internet.Name = "lbl_costo_Internet"
        Me.lbl_costo_Internet.Size = New System.Drawing.Size(19, 20)
        Me.lbl_costo_Internet.TabIndex = 34
        Me.lbl_costo_Internet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_costo_Internet.Visible = False
        '
        'lbl_Cant_Mnts_Libre
        '
        Me.lbl_Cant_Mnts_Libre.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Cant_Mnts_Libre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Cant_Mnts_Libre.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lbl_Cant_Mnts_Libre.Location = New System.Drawing.Point(577, 5)
        Me.lbl_Cant_Mnts_Libre.Name = "lbl_Cant_Mnts_Libre"
        Me.lbl_Cant_Mnts_Libre.Size = New System.Drawing.Size(19, 20)
        Me.lbl_Cant_Mnts_Libre.TabIndex = 33
        Me.lbl_Cant_Mnts_Libre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Cant_Mnts_Libre.Visible = False
        '
        'Lbl_Import_Vale
        '
        Me.Lbl_Import_Vale.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Import_Vale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Import_Vale.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_Import_Vale.Location = New System.Drawing.Point(427, 112)
        Me.Lbl_Import_Vale.Name = "Lbl_Import_Vale"
        Me.Lbl_Import_Vale.Size = New System.Drawing.Size(55, 20)
        Me.Lbl_Import_Vale.TabIndex = 36
        Me.Lbl_Import_Vale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_nroPc
        '
        Me.lbl_nroPc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_nroPc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nroPc.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lbl_nroPc.Location = New System.Drawing.Point(315, 29)
        Me.lbl_nroPc.Name = "lbl_nroPc"
        Me.lbl_nroPc.Size = New System.Drawing.Size(118, 23)
        Me.lbl_nroPc.TabIndex = 32
        Me.lbl_nroPc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cbo_Cliente
        '
        Me.Cbo_Cliente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Cbo_Cliente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cbo_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbo_Cliente.FormattingEnabled = True
        Me.Cbo_Cliente.Location = New System.Drawing.Point(112, 57)
        Me.Cbo_Cliente.Name = "Cbo_Cliente"
        Me.Cbo_Cliente.Size = New System.Drawing.Size(327, 23)
        Me.Cbo_Cliente.TabIndex = 32
        '
        'ElGroupBox1
        '
        Me.ElGroupBox1.BackgroundStyle.GradientAngle = 45.0!
        Me.ElGroupBox1.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.HighQuality
        Me.ElGroupBox1.CaptionStyle.BackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.ElGroupBox1.CaptionStyle.BackgroundStyle.SolidColor = System.Drawing.SystemColors.ActiveCaption
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.BottomLeft = Klik.Windows.Forms.v1.Common.BorderShapes.Curve
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.BottomRight = Klik.Windows.Forms.v1.Common.BorderShapes.Curve
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.TopLeft = Klik.Windows.Forms.v1.Common.BorderShapes.Curve
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.TopRight = Klik.Windows.Forms.v1.Common.BorderShapes.Curve
        Me.ElGroupBox1.CaptionStyle.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.HighQuality
        Me.ElGroupBox1.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.ElGroupBox1.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ElGroupBox1.CaptionStyle.ForegroundImageStyle.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElGroupBox1.CaptionStyle.Size = New System.Drawing.Size(150, 24)
        Me.ElGroupBox1.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ElGroupBox1.CaptionStyle.TextStyle.Text = "Detalle del Ticket"
        Me.ElGroupBox1.CaptionStyle.TextStyle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElGroupBox1.Controls.Add(Me.Label6)
        Me.ElGroupBox1.Controls.Add(Me.Label5)
        Me.ElGroupBox1.Controls.Add(Me.Btn_Agregar_Cliente)
        Me.ElGroupBox1.Controls.Add(Me.Label4)
        Me.ElGroupBox1.Controls.Add(Me.Label3)
        Me.ElGroupBox1.Controls.Add(Me.Label2)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_Import_Vale)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_Pdnte_acobrar)
        Me.ElGroupBox1.Controls.Add(Me.lbl_nroPc)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_Fecha)
        Me.ElGroupBox1.Controls.Add(Me.Cbo_Cliente)
        Me.ElGroupBox1.Controls.Add(Me.ElLabel3)
        Me.ElGroupBox1.Controls.Add(Me.Label1)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_Cod)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_estado_ped)
        Me.ElGroupBox1.Controls.Add(Me.ElLabel6)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_total)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_hora_Ingre)
        Me.ElGroupBox1.Controls.Add(Me.ElLabel5)
        Me.ElGroupBox1.Location = New System.Drawing.Point(6, 246)
        Me.ElGroupBox1.Name = "ElGroupBox1"
        Me.ElGroupBox1.Padding = New System.Windows.Forms.Padding(4, 27, 4, 3)
        Me.ElGroupBox1.Size = New System.Drawing.Size(723, 139)
        Me.ElGroupBox1.TabIndex = 33
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(355, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Importe Vale |"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(206, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 23)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Nº PC:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(3, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 23)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "FECHA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Location = New System.Drawing.Point(3, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 23)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "HORO INGRESO"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(3, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 23)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "CLIENTE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(3, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "CODIGO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frm_Ver_Consumo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(740, 422)
        Me.Controls.Add(Me.Btn_Editar_Precio)
        Me.Controls.Add(Me.Btn_Mas_Consumo)
        Me.Controls.Add(Me.ElGroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Lsv_detalle)
        Me.Controls.Add(Me.Pnl_titulo)
        Me.Controls.Add(Me.btn_editar_importe_libre)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Frm_Ver_Consumo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vista de Consumo del Cliente"
        CType(Me.ElLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_titulo.ResumeLayout(False)
        Me.Pnl_titulo.PerformLayout()
        CType(Me.ElLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.ElGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElGroupBox1.ResumeLayout(False)
        Me.ElGroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Lbl_total As System.Windows.Forms.Label
    Friend WithEvents ElLabel5 As Klik.Windows.Forms.v1.EntryLib.ELLabel
    Friend WithEvents Btn_Salir As System.Windows.Forms.Button
    Friend WithEvents Pnl_titulo As System.Windows.Forms.Panel
    Friend WithEvents Lbl_Fecha As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cod As System.Windows.Forms.Label
    Friend WithEvents Lbl_hora_Ingre As System.Windows.Forms.Label
    Friend WithEvents Lbl_estado_ped As System.Windows.Forms.Label
    Friend WithEvents ElLabel6 As Klik.Windows.Forms.v1.EntryLib.ELLabel
    Friend WithEvents Lsv_detalle As System.Windows.Forms.ListView
    Friend WithEvents Btn_Cobrar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Mas_Consumo As System.Windows.Forms.Button
    Friend WithEvents Lbl_Pdnte_acobrar As System.Windows.Forms.Label
    Friend WithEvents ElLabel3 As Klik.Windows.Forms.v1.EntryLib.ELLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lbl_nroPc As System.Windows.Forms.Label
    Friend WithEvents lbl_Cant_Mnts_Libre As System.Windows.Forms.Label
    Friend WithEvents lbl_costo_Internet As System.Windows.Forms.Label
    Friend WithEvents btn_editar_importe_libre As System.Windows.Forms.Button
    Friend WithEvents Cbo_Cliente As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Import_Vale As System.Windows.Forms.Label
    Friend WithEvents Lbl_tipoPago As System.Windows.Forms.Label
    Friend WithEvents Lbl_Nuevo_Total As System.Windows.Forms.Label
    Friend WithEvents Lbl_Nuevo_vale As System.Windows.Forms.Label
    Friend WithEvents ElGroupBox1 As Klik.Windows.Forms.v1.EntryLib.ELGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Btn_Agregar_Cliente As System.Windows.Forms.Button
    Friend WithEvents Btn_Editar_Precio As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_IdCaja As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
