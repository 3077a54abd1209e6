<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Emitir_Ticket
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Emitir_Ticket))
        Dim Style As Klik.Windows.Forms.v1.Common.PaintStyle = New Klik.Windows.Forms.v1.Common.PaintStyle()
        Dim PaintStyle1 As Klik.Windows.Forms.v1.Common.PaintStyle = New Klik.Windows.Forms.v1.Common.PaintStyle()
        Me.Pnl_Titulo = New System.Windows.Forms.Panel()
        Me.Btn_Imprimir = New System.Windows.Forms.Button()
        Me.Btn_Buscar = New System.Windows.Forms.Button()
        Me.Btn_Nuevo = New System.Windows.Forms.Button()
        Me.Btn_Cobrar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_Cerrar = New System.Windows.Forms.Button()
        Me.Lbl_Titulo = New System.Windows.Forms.Label()
        Me.Lsv_Ticket = New System.Windows.Forms.ListView()
        Me.ElGroupBox1 = New Klik.Windows.Forms.v1.EntryLib.ELGroupBox()
        Me.Dtp_fecha = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_Agregar_Cliente = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_nroPc = New System.Windows.Forms.Label()
        Me.Cbo_Cliente = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Lbl_Cod = New System.Windows.Forms.Label()
        Me.Lbl_estado_ped = New System.Windows.Forms.Label()
        Me.ElLabel6 = New Klik.Windows.Forms.v1.EntryLib.ELLabel()
        Me.Lbl_total = New System.Windows.Forms.Label()
        Me.Lbl_hora_Ingre = New System.Windows.Forms.Label()
        Me.ElLabel5 = New Klik.Windows.Forms.v1.EntryLib.ELLabel()
        Me.Btn_Mas_Consumo = New System.Windows.Forms.Button()
        Me.Btn_Editar = New System.Windows.Forms.Button()
        Me.Btn_Quitar = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Pnl_Fondo = New System.Windows.Forms.Panel()
        Me.Pnl_Titulo.SuspendLayout()
        CType(Me.ElGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ElGroupBox1.SuspendLayout()
        CType(Me.ElLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_Fondo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_Titulo
        '
        Me.Pnl_Titulo.BackColor = System.Drawing.Color.Gray
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Imprimir)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Buscar)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Nuevo)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Cobrar)
        Me.Pnl_Titulo.Controls.Add(Me.Label2)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Cerrar)
        Me.Pnl_Titulo.Controls.Add(Me.Lbl_Titulo)
        Me.Pnl_Titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Titulo.Name = "Pnl_Titulo"
        Me.Pnl_Titulo.Size = New System.Drawing.Size(836, 50)
        Me.Pnl_Titulo.TabIndex = 6
        '
        'Btn_Imprimir
        '
        Me.Btn_Imprimir.Enabled = False
        Me.Btn_Imprimir.FlatAppearance.BorderSize = 0
        Me.Btn_Imprimir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Imprimir.Image = CType(resources.GetObject("Btn_Imprimir.Image"), System.Drawing.Image)
        Me.Btn_Imprimir.Location = New System.Drawing.Point(667, 8)
        Me.Btn_Imprimir.Name = "Btn_Imprimir"
        Me.Btn_Imprimir.Size = New System.Drawing.Size(40, 35)
        Me.Btn_Imprimir.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.Btn_Imprimir, "Permite Reimprimir un Ticket")
        Me.Btn_Imprimir.UseVisualStyleBackColor = True
        '
        'Btn_Buscar
        '
        Me.Btn_Buscar.FlatAppearance.BorderSize = 0
        Me.Btn_Buscar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Buscar.Image = CType(resources.GetObject("Btn_Buscar.Image"), System.Drawing.Image)
        Me.Btn_Buscar.Location = New System.Drawing.Point(559, 10)
        Me.Btn_Buscar.Name = "Btn_Buscar"
        Me.Btn_Buscar.Size = New System.Drawing.Size(49, 35)
        Me.Btn_Buscar.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.Btn_Buscar, "Buscar un Pedido para Editar")
        Me.Btn_Buscar.UseVisualStyleBackColor = True
        '
        'Btn_Nuevo
        '
        Me.Btn_Nuevo.FlatAppearance.BorderSize = 0
        Me.Btn_Nuevo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Nuevo.Image = CType(resources.GetObject("Btn_Nuevo.Image"), System.Drawing.Image)
        Me.Btn_Nuevo.Location = New System.Drawing.Point(616, 9)
        Me.Btn_Nuevo.Name = "Btn_Nuevo"
        Me.Btn_Nuevo.Size = New System.Drawing.Size(41, 35)
        Me.Btn_Nuevo.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.Btn_Nuevo, "habilita nueva Venta")
        Me.Btn_Nuevo.UseVisualStyleBackColor = True
        '
        'Btn_Cobrar
        '
        Me.Btn_Cobrar.Enabled = False
        Me.Btn_Cobrar.FlatAppearance.BorderSize = 0
        Me.Btn_Cobrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cobrar.Image = CType(resources.GetObject("Btn_Cobrar.Image"), System.Drawing.Image)
        Me.Btn_Cobrar.Location = New System.Drawing.Point(714, 9)
        Me.Btn_Cobrar.Name = "Btn_Cobrar"
        Me.Btn_Cobrar.Size = New System.Drawing.Size(105, 38)
        Me.Btn_Cobrar.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.Btn_Cobrar, "Cobrar la Venta")
        Me.Btn_Cobrar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(836, 3)
        Me.Label2.TabIndex = 1
        '
        'Btn_Cerrar
        '
        Me.Btn_Cerrar.FlatAppearance.BorderSize = 0
        Me.Btn_Cerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cerrar.Image = CType(resources.GetObject("Btn_Cerrar.Image"), System.Drawing.Image)
        Me.Btn_Cerrar.Location = New System.Drawing.Point(3, 11)
        Me.Btn_Cerrar.Name = "Btn_Cerrar"
        Me.Btn_Cerrar.Size = New System.Drawing.Size(35, 33)
        Me.Btn_Cerrar.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Btn_Cerrar, "Cerrar Venta")
        Me.Btn_Cerrar.UseVisualStyleBackColor = True
        '
        'Lbl_Titulo
        '
        Me.Lbl_Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_Titulo.Location = New System.Drawing.Point(44, 10)
        Me.Lbl_Titulo.Name = "Lbl_Titulo"
        Me.Lbl_Titulo.Size = New System.Drawing.Size(509, 36)
        Me.Lbl_Titulo.TabIndex = 0
        Me.Lbl_Titulo.Text = "Emision de Ticket - Atencion al Cliente"
        Me.Lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lsv_Ticket
        '
        Me.Lsv_Ticket.Location = New System.Drawing.Point(101, 3)
        Me.Lsv_Ticket.Name = "Lsv_Ticket"
        Me.Lsv_Ticket.Size = New System.Drawing.Size(717, 209)
        Me.Lsv_Ticket.TabIndex = 7
        Me.Lsv_Ticket.UseCompatibleStateImageBehavior = False
        '
        'ElGroupBox1
        '
        Me.ElGroupBox1.BackgroundStyle.GradientAngle = 45.0!
        Me.ElGroupBox1.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.AntiAlias
        Me.ElGroupBox1.CaptionStyle.BackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.ElGroupBox1.CaptionStyle.BackgroundStyle.SolidColor = System.Drawing.SystemColors.ActiveCaption
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.BottomLeft = Klik.Windows.Forms.v1.Common.BorderShapes.None
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.BottomRight = Klik.Windows.Forms.v1.Common.BorderShapes.None
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.TopLeft = Klik.Windows.Forms.v1.Common.BorderShapes.None
        Me.ElGroupBox1.CaptionStyle.BorderStyle.BorderShape.TopRight = Klik.Windows.Forms.v1.Common.BorderShapes.None
        Me.ElGroupBox1.CaptionStyle.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.AntiAlias
        Me.ElGroupBox1.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.ElGroupBox1.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ElGroupBox1.CaptionStyle.ForegroundImageStyle.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElGroupBox1.CaptionStyle.Size = New System.Drawing.Size(150, 24)
        Me.ElGroupBox1.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ElGroupBox1.CaptionStyle.TextStyle.Text = "Detalle del Ticket"
        Me.ElGroupBox1.CaptionStyle.TextStyle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ElGroupBox1.Controls.Add(Me.Dtp_fecha)
        Me.ElGroupBox1.Controls.Add(Me.Label5)
        Me.ElGroupBox1.Controls.Add(Me.Btn_Agregar_Cliente)
        Me.ElGroupBox1.Controls.Add(Me.Label4)
        Me.ElGroupBox1.Controls.Add(Me.Label3)
        Me.ElGroupBox1.Controls.Add(Me.Label1)
        Me.ElGroupBox1.Controls.Add(Me.lbl_nroPc)
        Me.ElGroupBox1.Controls.Add(Me.Cbo_Cliente)
        Me.ElGroupBox1.Controls.Add(Me.Label6)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_Cod)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_estado_ped)
        Me.ElGroupBox1.Controls.Add(Me.ElLabel6)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_total)
        Me.ElGroupBox1.Controls.Add(Me.Lbl_hora_Ingre)
        Me.ElGroupBox1.Controls.Add(Me.ElLabel5)
        Me.ElGroupBox1.Location = New System.Drawing.Point(101, 218)
        Me.ElGroupBox1.Name = "ElGroupBox1"
        Me.ElGroupBox1.Padding = New System.Windows.Forms.Padding(4, 27, 4, 3)
        Me.ElGroupBox1.Size = New System.Drawing.Size(723, 139)
        Me.ElGroupBox1.TabIndex = 34
        '
        'Dtp_fecha
        '
        Me.Dtp_fecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtp_fecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_fecha.Location = New System.Drawing.Point(112, 110)
        Me.Dtp_fecha.Name = "Dtp_fecha"
        Me.Dtp_fecha.Size = New System.Drawing.Size(119, 24)
        Me.Dtp_fecha.TabIndex = 39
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(3, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 23)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "CLIENTE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.lbl_nroPc.Text = "Otro"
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
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Location = New System.Drawing.Point(3, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 23)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "CODIGO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Lbl_estado_ped
        '
        Me.Lbl_estado_ped.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_estado_ped.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_estado_ped.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_estado_ped.Location = New System.Drawing.Point(237, 111)
        Me.Lbl_estado_ped.Name = "Lbl_estado_ped"
        Me.Lbl_estado_ped.Size = New System.Drawing.Size(110, 23)
        Me.Lbl_estado_ped.TabIndex = 26
        Me.Lbl_estado_ped.Text = "-"
        Me.Lbl_estado_ped.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElLabel6
        '
        Me.ElLabel6.BorderStyle.BorderShape.BottomLeft = Klik.Windows.Forms.v1.Common.BorderShapes.Rectangle
        Me.ElLabel6.BorderStyle.BorderShape.BottomRight = Klik.Windows.Forms.v1.Common.BorderShapes.Rectangle
        Me.ElLabel6.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.AntiAlias
        Me.ElLabel6.Cursor = System.Windows.Forms.Cursors.Default
        Style.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Style.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ElLabel6.FlashStyle = Style
        Me.ElLabel6.ForegroundImageStyle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ElLabel6.Location = New System.Drawing.Point(237, 86)
        Me.ElLabel6.Name = "ElLabel6"
        Me.ElLabel6.Size = New System.Drawing.Size(110, 23)
        Me.ElLabel6.TabIndex = 25
        Me.ElLabel6.TabStop = False
        Me.ElLabel6.TextStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ElLabel6.TextStyle.Text = "Estado Pedido"
        '
        'Lbl_total
        '
        Me.Lbl_total.BackColor = System.Drawing.Color.Black
        Me.Lbl_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_total.ForeColor = System.Drawing.Color.Yellow
        Me.Lbl_total.Location = New System.Drawing.Point(609, 66)
        Me.Lbl_total.Name = "Lbl_total"
        Me.Lbl_total.Size = New System.Drawing.Size(102, 34)
        Me.Lbl_total.TabIndex = 12
        Me.Lbl_total.Text = "000,00"
        Me.Lbl_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_hora_Ingre
        '
        Me.Lbl_hora_Ingre.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_hora_Ingre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_hora_Ingre.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Lbl_hora_Ingre.Location = New System.Drawing.Point(112, 83)
        Me.Lbl_hora_Ingre.Name = "Lbl_hora_Ingre"
        Me.Lbl_hora_Ingre.Size = New System.Drawing.Size(119, 23)
        Me.Lbl_hora_Ingre.TabIndex = 24
        Me.Lbl_hora_Ingre.Text = "00:00:00"
        Me.Lbl_hora_Ingre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElLabel5
        '
        Me.ElLabel5.BorderStyle.BorderShape.BottomLeft = Klik.Windows.Forms.v1.Common.BorderShapes.Rectangle
        Me.ElLabel5.BorderStyle.BorderShape.BottomRight = Klik.Windows.Forms.v1.Common.BorderShapes.Rectangle
        Me.ElLabel5.BorderStyle.SmoothingMode = Klik.Windows.Forms.v1.Common.SmoothingModes.AntiAlias
        PaintStyle1.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        PaintStyle1.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.ElLabel5.FlashStyle = PaintStyle1
        Me.ElLabel5.ForegroundImageStyle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ElLabel5.Location = New System.Drawing.Point(597, 29)
        Me.ElLabel5.Name = "ElLabel5"
        Me.ElLabel5.Size = New System.Drawing.Size(119, 77)
        Me.ElLabel5.TabIndex = 11
        Me.ElLabel5.TabStop = False
        Me.ElLabel5.TextStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElLabel5.TextStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.ElLabel5.TextStyle.Text = "Total a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cobrar"
        Me.ElLabel5.TextStyle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Btn_Mas_Consumo
        '
        Me.Btn_Mas_Consumo.FlatAppearance.BorderSize = 0
        Me.Btn_Mas_Consumo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Mas_Consumo.Image = CType(resources.GetObject("Btn_Mas_Consumo.Image"), System.Drawing.Image)
        Me.Btn_Mas_Consumo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Mas_Consumo.Location = New System.Drawing.Point(9, 3)
        Me.Btn_Mas_Consumo.Name = "Btn_Mas_Consumo"
        Me.Btn_Mas_Consumo.Size = New System.Drawing.Size(89, 46)
        Me.Btn_Mas_Consumo.TabIndex = 35
        Me.Btn_Mas_Consumo.Text = "Agregar"
        Me.Btn_Mas_Consumo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Btn_Mas_Consumo, "Agregar Productos a la Lista")
        Me.Btn_Mas_Consumo.UseVisualStyleBackColor = True
        '
        'Btn_Editar
        '
        Me.Btn_Editar.FlatAppearance.BorderSize = 0
        Me.Btn_Editar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Editar.Image = CType(resources.GetObject("Btn_Editar.Image"), System.Drawing.Image)
        Me.Btn_Editar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Editar.Location = New System.Drawing.Point(9, 55)
        Me.Btn_Editar.Name = "Btn_Editar"
        Me.Btn_Editar.Size = New System.Drawing.Size(89, 46)
        Me.Btn_Editar.TabIndex = 36
        Me.Btn_Editar.Text = "Editar"
        Me.Btn_Editar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Btn_Editar, "Editar la Cantidad y Precio")
        Me.Btn_Editar.UseVisualStyleBackColor = True
        '
        'Btn_Quitar
        '
        Me.Btn_Quitar.FlatAppearance.BorderSize = 0
        Me.Btn_Quitar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Quitar.Image = CType(resources.GetObject("Btn_Quitar.Image"), System.Drawing.Image)
        Me.Btn_Quitar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Quitar.Location = New System.Drawing.Point(9, 107)
        Me.Btn_Quitar.Name = "Btn_Quitar"
        Me.Btn_Quitar.Size = New System.Drawing.Size(89, 46)
        Me.Btn_Quitar.TabIndex = 37
        Me.Btn_Quitar.Text = "Quitar"
        Me.Btn_Quitar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Btn_Quitar, "Quitar un Item de la Lista")
        Me.Btn_Quitar.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Que hace Esto?"
        '
        'Pnl_Fondo
        '
        Me.Pnl_Fondo.BackColor = System.Drawing.Color.Transparent
        Me.Pnl_Fondo.Controls.Add(Me.Btn_Quitar)
        Me.Pnl_Fondo.Controls.Add(Me.ElGroupBox1)
        Me.Pnl_Fondo.Controls.Add(Me.Btn_Editar)
        Me.Pnl_Fondo.Controls.Add(Me.Lsv_Ticket)
        Me.Pnl_Fondo.Controls.Add(Me.Btn_Mas_Consumo)
        Me.Pnl_Fondo.Enabled = False
        Me.Pnl_Fondo.Location = New System.Drawing.Point(3, 56)
        Me.Pnl_Fondo.Name = "Pnl_Fondo"
        Me.Pnl_Fondo.Size = New System.Drawing.Size(827, 366)
        Me.Pnl_Fondo.TabIndex = 38
        '
        'Frm_Emitir_Ticket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(836, 428)
        Me.Controls.Add(Me.Pnl_Titulo)
        Me.Controls.Add(Me.Pnl_Fondo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Frm_Emitir_Ticket"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emitir Ticket"
        Me.Pnl_Titulo.ResumeLayout(False)
        CType(Me.ElGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElGroupBox1.ResumeLayout(False)
        CType(Me.ElLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_Fondo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pnl_Titulo As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Cerrar As System.Windows.Forms.Button
    Friend WithEvents Lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents Lsv_Ticket As System.Windows.Forms.ListView
    Friend WithEvents ElGroupBox1 As Klik.Windows.Forms.v1.EntryLib.ELGroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Btn_Agregar_Cliente As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_nroPc As System.Windows.Forms.Label
    Friend WithEvents Cbo_Cliente As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cod As System.Windows.Forms.Label
    Friend WithEvents Lbl_estado_ped As System.Windows.Forms.Label
    Friend WithEvents ElLabel6 As Klik.Windows.Forms.v1.EntryLib.ELLabel
    Friend WithEvents Lbl_total As System.Windows.Forms.Label
    Friend WithEvents Lbl_hora_Ingre As System.Windows.Forms.Label
    Friend WithEvents ElLabel5 As Klik.Windows.Forms.v1.EntryLib.ELLabel
    Friend WithEvents Btn_Mas_Consumo As System.Windows.Forms.Button
    Friend WithEvents Btn_Editar As System.Windows.Forms.Button
    Friend WithEvents Btn_Quitar As System.Windows.Forms.Button
    Friend WithEvents Btn_Buscar As System.Windows.Forms.Button
    Friend WithEvents Btn_Nuevo As System.Windows.Forms.Button
    Friend WithEvents Btn_Cobrar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Btn_Imprimir As System.Windows.Forms.Button
    Friend WithEvents Dtp_fecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents Pnl_Fondo As System.Windows.Forms.Panel
End Class
