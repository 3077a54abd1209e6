<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_tipo_Pago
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_tipo_Pago))
        Me.Pnl_titulo = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_Cobrar = New System.Windows.Forms.Button()
        Me.Btn_Salir = New System.Windows.Forms.Button()
        Me.Lbl_titulo = New System.Windows.Forms.Label()
        Me.ElDivider1 = New Klik.Windows.Forms.v1.EntryLib.ELDivider()
        Me.Rb_Efectivo = New System.Windows.Forms.RadioButton()
        Me.Rdb_Convale = New System.Windows.Forms.RadioButton()
        Me.Lbl_tipo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl_Total_Cobrar = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lbl_Total_Vale = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lbl_Nuevo_total = New System.Windows.Forms.Label()
        Me.Btn_Calcular = New System.Windows.Forms.Button()
        Me.Pnl_vale = New System.Windows.Forms.Panel()
        Me.Lbl_nuevo_Vale = New System.Windows.Forms.Label()
        Me.Pnl_titulo.SuspendLayout()
        CType(Me.ElDivider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_vale.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_titulo
        '
        Me.Pnl_titulo.BackColor = System.Drawing.Color.DimGray
        Me.Pnl_titulo.Controls.Add(Me.Label1)
        Me.Pnl_titulo.Controls.Add(Me.Btn_Cobrar)
        Me.Pnl_titulo.Controls.Add(Me.Btn_Salir)
        Me.Pnl_titulo.Controls.Add(Me.Lbl_titulo)
        Me.Pnl_titulo.Controls.Add(Me.ElDivider1)
        Me.Pnl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_titulo.Name = "Pnl_titulo"
        Me.Pnl_titulo.Size = New System.Drawing.Size(448, 44)
        Me.Pnl_titulo.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(448, 3)
        Me.Label1.TabIndex = 31
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Btn_Cobrar
        '
        Me.Btn_Cobrar.FlatAppearance.BorderSize = 0
        Me.Btn_Cobrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cobrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cobrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cobrar.Image = CType(resources.GetObject("Btn_Cobrar.Image"), System.Drawing.Image)
        Me.Btn_Cobrar.Location = New System.Drawing.Point(338, 7)
        Me.Btn_Cobrar.Name = "Btn_Cobrar"
        Me.Btn_Cobrar.Size = New System.Drawing.Size(106, 35)
        Me.Btn_Cobrar.TabIndex = 28
        Me.Btn_Cobrar.UseVisualStyleBackColor = True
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
        Me.Btn_Salir.Location = New System.Drawing.Point(2, 8)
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
        Me.Lbl_titulo.Location = New System.Drawing.Point(42, 14)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(201, 18)
        Me.Lbl_titulo.TabIndex = 1
        Me.Lbl_titulo.Text = "Eleccion de Tipo de Pago"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElDivider1
        '
        Me.ElDivider1.FadeStyle = Klik.Windows.Forms.v1.EntryLib.DividerFadeStyles.Middle
        Me.ElDivider1.LineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ElDivider1.Location = New System.Drawing.Point(311, 8)
        Me.ElDivider1.Name = "ElDivider1"
        Me.ElDivider1.Orientation = Klik.Windows.Forms.v1.EntryLib.DividerOrientations.Vertical
        Me.ElDivider1.Size = New System.Drawing.Size(10, 35)
        Me.ElDivider1.TabIndex = 30
        Me.ElDivider1.VisualStyle = Klik.Windows.Forms.v1.Common.ControlVisualStyles.Classic
        '
        'Rb_Efectivo
        '
        Me.Rb_Efectivo.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rb_Efectivo.BackColor = System.Drawing.Color.Transparent
        Me.Rb_Efectivo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rb_Efectivo.FlatAppearance.BorderSize = 0
        Me.Rb_Efectivo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rb_Efectivo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rb_Efectivo.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Rb_Efectivo.Image = Global.VeldeBex.My.Resources.Resources.Rdb_off
        Me.Rb_Efectivo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rb_Efectivo.Location = New System.Drawing.Point(12, 50)
        Me.Rb_Efectivo.Name = "Rb_Efectivo"
        Me.Rb_Efectivo.Size = New System.Drawing.Size(175, 37)
        Me.Rb_Efectivo.TabIndex = 442
        Me.Rb_Efectivo.Text = "EN  EFECTIVO"
        Me.Rb_Efectivo.UseVisualStyleBackColor = False
        '
        'Rdb_Convale
        '
        Me.Rdb_Convale.Appearance = System.Windows.Forms.Appearance.Button
        Me.Rdb_Convale.BackColor = System.Drawing.Color.Transparent
        Me.Rdb_Convale.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rdb_Convale.FlatAppearance.BorderSize = 0
        Me.Rdb_Convale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Rdb_Convale.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rdb_Convale.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Rdb_Convale.Image = Global.VeldeBex.My.Resources.Resources.Rdb_off
        Me.Rdb_Convale.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Rdb_Convale.Location = New System.Drawing.Point(272, 50)
        Me.Rdb_Convale.Name = "Rdb_Convale"
        Me.Rdb_Convale.Size = New System.Drawing.Size(148, 37)
        Me.Rdb_Convale.TabIndex = 443
        Me.Rdb_Convale.Text = "CON VALE"
        Me.Rdb_Convale.UseVisualStyleBackColor = False
        '
        'Lbl_tipo
        '
        Me.Lbl_tipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_tipo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_tipo.Location = New System.Drawing.Point(182, 102)
        Me.Lbl_tipo.Name = "Lbl_tipo"
        Me.Lbl_tipo.Size = New System.Drawing.Size(139, 23)
        Me.Lbl_tipo.TabIndex = 445
        Me.Lbl_tipo.Text = "x"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(53, 137)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 36)
        Me.Label4.TabIndex = 447
        Me.Label4.Text = "TOTAL A COBRAR"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Total_Cobrar
        '
        Me.Lbl_Total_Cobrar.BackColor = System.Drawing.Color.MistyRose
        Me.Lbl_Total_Cobrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Total_Cobrar.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_Cobrar.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Total_Cobrar.Location = New System.Drawing.Point(182, 137)
        Me.Lbl_Total_Cobrar.Name = "Lbl_Total_Cobrar"
        Me.Lbl_Total_Cobrar.Size = New System.Drawing.Size(139, 36)
        Me.Lbl_Total_Cobrar.TabIndex = 446
        Me.Lbl_Total_Cobrar.Text = "0"
        Me.Lbl_Total_Cobrar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(27, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 36)
        Me.Label2.TabIndex = 449
        Me.Label2.Text = "IMPORTE VALE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Total_Vale
        '
        Me.Lbl_Total_Vale.BackColor = System.Drawing.Color.MistyRose
        Me.Lbl_Total_Vale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Total_Vale.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_Vale.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Total_Vale.Location = New System.Drawing.Point(156, 14)
        Me.Lbl_Total_Vale.Name = "Lbl_Total_Vale"
        Me.Lbl_Total_Vale.Size = New System.Drawing.Size(139, 36)
        Me.Lbl_Total_Vale.TabIndex = 448
        Me.Lbl_Total_Vale.Text = "0"
        Me.Lbl_Total_Vale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Location = New System.Drawing.Point(27, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 36)
        Me.Label5.TabIndex = 451
        Me.Label5.Text = "NUEVO TOTAL"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_Nuevo_total
        '
        Me.Lbl_Nuevo_total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_Nuevo_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Nuevo_total.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nuevo_total.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Nuevo_total.Location = New System.Drawing.Point(156, 60)
        Me.Lbl_Nuevo_total.Name = "Lbl_Nuevo_total"
        Me.Lbl_Nuevo_total.Size = New System.Drawing.Size(139, 36)
        Me.Lbl_Nuevo_total.TabIndex = 450
        Me.Lbl_Nuevo_total.Text = "0"
        Me.Lbl_Nuevo_total.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_Calcular
        '
        Me.Btn_Calcular.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Calcular.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn_Calcular.FlatAppearance.BorderSize = 0
        Me.Btn_Calcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Calcular.ForeColor = System.Drawing.Color.White
        Me.Btn_Calcular.Image = CType(resources.GetObject("Btn_Calcular.Image"), System.Drawing.Image)
        Me.Btn_Calcular.Location = New System.Drawing.Point(301, 14)
        Me.Btn_Calcular.Name = "Btn_Calcular"
        Me.Btn_Calcular.Size = New System.Drawing.Size(48, 34)
        Me.Btn_Calcular.TabIndex = 452
        Me.Btn_Calcular.UseVisualStyleBackColor = False
        '
        'Pnl_vale
        '
        Me.Pnl_vale.BackColor = System.Drawing.Color.Transparent
        Me.Pnl_vale.Controls.Add(Me.Lbl_nuevo_Vale)
        Me.Pnl_vale.Controls.Add(Me.Lbl_Total_Vale)
        Me.Pnl_vale.Controls.Add(Me.Btn_Calcular)
        Me.Pnl_vale.Controls.Add(Me.Label2)
        Me.Pnl_vale.Controls.Add(Me.Label5)
        Me.Pnl_vale.Controls.Add(Me.Lbl_Nuevo_total)
        Me.Pnl_vale.Location = New System.Drawing.Point(25, 176)
        Me.Pnl_vale.Name = "Pnl_vale"
        Me.Pnl_vale.Size = New System.Drawing.Size(412, 106)
        Me.Pnl_vale.TabIndex = 453
        Me.Pnl_vale.Visible = False
        '
        'Lbl_nuevo_Vale
        '
        Me.Lbl_nuevo_Vale.AutoSize = True
        Me.Lbl_nuevo_Vale.Location = New System.Drawing.Point(310, 79)
        Me.Lbl_nuevo_Vale.Name = "Lbl_nuevo_Vale"
        Me.Lbl_nuevo_Vale.Size = New System.Drawing.Size(13, 13)
        Me.Lbl_nuevo_Vale.TabIndex = 453
        Me.Lbl_nuevo_Vale.Text = "0"
        '
        'Frm_tipo_Pago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(448, 291)
        Me.Controls.Add(Me.Pnl_vale)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Lbl_Total_Cobrar)
        Me.Controls.Add(Me.Lbl_tipo)
        Me.Controls.Add(Me.Rdb_Convale)
        Me.Controls.Add(Me.Rb_Efectivo)
        Me.Controls.Add(Me.Pnl_titulo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Frm_tipo_Pago"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tipo de Pago"
        Me.Pnl_titulo.ResumeLayout(False)
        Me.Pnl_titulo.PerformLayout()
        CType(Me.ElDivider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_vale.ResumeLayout(False)
        Me.Pnl_vale.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pnl_titulo As System.Windows.Forms.Panel
    Friend WithEvents Btn_Cobrar As System.Windows.Forms.Button
    Friend WithEvents Btn_Salir As System.Windows.Forms.Button
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents ElDivider1 As Klik.Windows.Forms.v1.EntryLib.ELDivider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Rb_Efectivo As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_Convale As System.Windows.Forms.RadioButton
    Friend WithEvents Lbl_tipo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Total_Cobrar As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Total_Vale As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Nuevo_total As System.Windows.Forms.Label
    Friend WithEvents Btn_Calcular As System.Windows.Forms.Button
    Friend WithEvents Pnl_vale As System.Windows.Forms.Panel
    Friend WithEvents Lbl_nuevo_Vale As System.Windows.Forms.Label


End Class
