<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Ver_Movimiento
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Ver_Movimiento))
        Me.Pnl_Titulo = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Btn_Salir = New System.Windows.Forms.Button
        Me.Lbl_titulo = New System.Windows.Forms.Label
        Me.dgv_data = New Klik.Windows.Forms.v1.EntryLib.ELDataGridView
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Bt_VerTodoDelDia = New System.Windows.Forms.ToolStripMenuItem
        Me.BT_FiltrarMovimientoXFecha = New System.Windows.Forms.ToolStripMenuItem
        Me.Bt_VerTodos = New System.Windows.Forms.ToolStripMenuItem
        Me.dtp_fecha = New System.Windows.Forms.DateTimePicker
        Me.Dtp_fecha2 = New System.Windows.Forms.DateTimePicker
        Me.Btn_Delete = New System.Windows.Forms.Button
        Me.Pnl_Titulo.SuspendLayout()
        CType(Me.dgv_data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_Titulo
        '
        Me.Pnl_Titulo.BackColor = System.Drawing.Color.DimGray
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Delete)
        Me.Pnl_Titulo.Controls.Add(Me.Label1)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Salir)
        Me.Pnl_Titulo.Controls.Add(Me.Lbl_titulo)
        Me.Pnl_Titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Titulo.Name = "Pnl_Titulo"
        Me.Pnl_Titulo.Size = New System.Drawing.Size(855, 45)
        Me.Pnl_Titulo.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(855, 3)
        Me.Label1.TabIndex = 17
        '
        'Btn_Salir
        '
        Me.Btn_Salir.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Salir.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn_Salir.FlatAppearance.BorderSize = 0
        Me.Btn_Salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Salir.ForeColor = System.Drawing.Color.White
        Me.Btn_Salir.Image = CType(resources.GetObject("Btn_Salir.Image"), System.Drawing.Image)
        Me.Btn_Salir.Location = New System.Drawing.Point(4, 11)
        Me.Btn_Salir.Name = "Btn_Salir"
        Me.Btn_Salir.Size = New System.Drawing.Size(35, 30)
        Me.Btn_Salir.TabIndex = 14
        Me.Btn_Salir.UseVisualStyleBackColor = False
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.AutoSize = True
        Me.Lbl_titulo.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_titulo.Location = New System.Drawing.Point(45, 16)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(214, 18)
        Me.Lbl_titulo.TabIndex = 1
        Me.Lbl_titulo.Text = "Movimiento de Caja del Dia"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgv_data
        '
        Me.dgv_data.BackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.dgv_data.BackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.dgv_data.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_data.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_data.GridColor = System.Drawing.Color.LightGray
        Me.dgv_data.Location = New System.Drawing.Point(5, 50)
        Me.dgv_data.Name = "dgv_data"
        Me.dgv_data.Size = New System.Drawing.Size(842, 384)
        Me.dgv_data.TabIndex = 18
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bt_VerTodoDelDia, Me.BT_FiltrarMovimientoXFecha, Me.Bt_VerTodos})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(227, 70)
        '
        'Bt_VerTodoDelDia
        '
        Me.Bt_VerTodoDelDia.Name = "Bt_VerTodoDelDia"
        Me.Bt_VerTodoDelDia.Size = New System.Drawing.Size(226, 22)
        Me.Bt_VerTodoDelDia.Text = "Ver todo Movimiento del Dia"
        '
        'BT_FiltrarMovimientoXFecha
        '
        Me.BT_FiltrarMovimientoXFecha.Name = "BT_FiltrarMovimientoXFecha"
        Me.BT_FiltrarMovimientoXFecha.Size = New System.Drawing.Size(226, 22)
        Me.BT_FiltrarMovimientoXFecha.Text = "Filtrar Movimiento x Fecha"
        '
        'Bt_VerTodos
        '
        Me.Bt_VerTodos.Name = "Bt_VerTodos"
        Me.Bt_VerTodos.Size = New System.Drawing.Size(226, 22)
        Me.Bt_VerTodos.Text = "Ver Todos Movimiento Caja"
        '
        'dtp_fecha
        '
        Me.dtp_fecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_fecha.Location = New System.Drawing.Point(306, 415)
        Me.dtp_fecha.Name = "dtp_fecha"
        Me.dtp_fecha.Size = New System.Drawing.Size(104, 20)
        Me.dtp_fecha.TabIndex = 19
        '
        'Dtp_fecha2
        '
        Me.Dtp_fecha2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_fecha2.Location = New System.Drawing.Point(455, 417)
        Me.Dtp_fecha2.Name = "Dtp_fecha2"
        Me.Dtp_fecha2.Size = New System.Drawing.Size(104, 20)
        Me.Dtp_fecha2.TabIndex = 20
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
        Me.Btn_Delete.Location = New System.Drawing.Point(808, 11)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(35, 25)
        Me.Btn_Delete.TabIndex = 19
        Me.Btn_Delete.UseVisualStyleBackColor = False
        '
        'Frm_Ver_Movimiento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(855, 444)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.dgv_data)
        Me.Controls.Add(Me.Pnl_Titulo)
        Me.Controls.Add(Me.dtp_fecha)
        Me.Controls.Add(Me.Dtp_fecha2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_Ver_Movimiento"
        Me.Text = "Ver Movimiento de Caja"
        Me.Pnl_Titulo.ResumeLayout(False)
        Me.Pnl_Titulo.PerformLayout()
        CType(Me.dgv_data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pnl_Titulo As System.Windows.Forms.Panel
    Friend WithEvents Btn_Salir As System.Windows.Forms.Button
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgv_data As Klik.Windows.Forms.v1.EntryLib.ELDataGridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Bt_VerTodoDelDia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_VerTodos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BT_FiltrarMovimientoXFecha As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dtp_fecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents Dtp_fecha2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Delete As System.Windows.Forms.Button
End Class
