<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Editar_Precio_Cantidad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Editar_Precio_Cantidad))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_Aceptar = New System.Windows.Forms.Button
        Me.btn_salir = New System.Windows.Forms.Button
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_Total_mintos = New System.Windows.Forms.TextBox
        Me.txt_Costo_hora = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_importeTotal = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btn_calcular = New System.Windows.Forms.Button
        Me.lbl_Precio_xMinto = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel1.Controls.Add(Me.btn_Aceptar)
        Me.Panel1.Controls.Add(Me.btn_salir)
        Me.Panel1.Controls.Add(Me.lbl_titulo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(484, 68)
        Me.Panel1.TabIndex = 2
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.FlatAppearance.BorderSize = 0
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Image = CType(resources.GetObject("btn_Aceptar.Image"), System.Drawing.Image)
        Me.btn_Aceptar.Location = New System.Drawing.Point(436, 13)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(45, 52)
        Me.btn_Aceptar.TabIndex = 78
        Me.btn_Aceptar.UseVisualStyleBackColor = True
        '
        'btn_salir
        '
        Me.btn_salir.FlatAppearance.BorderSize = 0
        Me.btn_salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_salir.Image = CType(resources.GetObject("btn_salir.Image"), System.Drawing.Image)
        Me.btn_salir.Location = New System.Drawing.Point(0, 13)
        Me.btn_salir.Name = "btn_salir"
        Me.btn_salir.Size = New System.Drawing.Size(45, 52)
        Me.btn_salir.TabIndex = 77
        Me.btn_salir.UseVisualStyleBackColor = True
        '
        'lbl_titulo
        '
        Me.lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.Location = New System.Drawing.Point(40, 10)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(390, 58)
        Me.lbl_titulo.TabIndex = 1
        Me.lbl_titulo.Text = "Calcular Tiempo Libre"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(484, 10)
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(198, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Total Minutos Transcurridos:"
        '
        'txt_Total_mintos
        '
        Me.txt_Total_mintos.Enabled = False
        Me.txt_Total_mintos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_mintos.Location = New System.Drawing.Point(234, 74)
        Me.txt_Total_mintos.Name = "txt_Total_mintos"
        Me.txt_Total_mintos.Size = New System.Drawing.Size(83, 24)
        Me.txt_Total_mintos.TabIndex = 5
        Me.txt_Total_mintos.Text = "0"
        '
        'txt_Costo_hora
        '
        Me.txt_Costo_hora.Enabled = False
        Me.txt_Costo_hora.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Costo_hora.Location = New System.Drawing.Point(183, 113)
        Me.txt_Costo_hora.Name = "txt_Costo_hora"
        Me.txt_Costo_hora.Size = New System.Drawing.Size(47, 24)
        Me.txt_Costo_hora.TabIndex = 8
        Me.txt_Costo_hora.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(61, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Costo por Hora:"
        '
        'txt_importeTotal
        '
        Me.txt_importeTotal.BackColor = System.Drawing.Color.MistyRose
        Me.txt_importeTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_importeTotal.ForeColor = System.Drawing.Color.Red
        Me.txt_importeTotal.Location = New System.Drawing.Point(183, 156)
        Me.txt_importeTotal.Name = "txt_importeTotal"
        Me.txt_importeTotal.Size = New System.Drawing.Size(111, 38)
        Me.txt_importeTotal.TabIndex = 10
        Me.txt_importeTotal.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(78, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 18)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Importe Total:"
        '
        'btn_calcular
        '
        Me.btn_calcular.FlatAppearance.BorderSize = 0
        Me.btn_calcular.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_calcular.Image = CType(resources.GetObject("btn_calcular.Image"), System.Drawing.Image)
        Me.btn_calcular.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_calcular.Location = New System.Drawing.Point(300, 158)
        Me.btn_calcular.Name = "btn_calcular"
        Me.btn_calcular.Size = New System.Drawing.Size(118, 34)
        Me.btn_calcular.TabIndex = 79
        Me.btn_calcular.Text = "Calcular"
        Me.btn_calcular.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_calcular.UseVisualStyleBackColor = True
        '
        'lbl_Precio_xMinto
        '
        Me.lbl_Precio_xMinto.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Precio_xMinto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Precio_xMinto.Location = New System.Drawing.Point(368, 113)
        Me.lbl_Precio_xMinto.Name = "lbl_Precio_xMinto"
        Me.lbl_Precio_xMinto.Size = New System.Drawing.Size(50, 24)
        Me.lbl_Precio_xMinto.TabIndex = 80
        Me.lbl_Precio_xMinto.Text = "0"
        Me.lbl_Precio_xMinto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(238, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 18)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Costo por Minuto"
        '
        'Frm_Editar_Precio_Cantidad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(484, 209)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_Precio_xMinto)
        Me.Controls.Add(Me.btn_calcular)
        Me.Controls.Add(Me.txt_importeTotal)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_Costo_hora)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_Total_mintos)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Editar_Precio_Cantidad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Precio y Cantidad"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_salir As System.Windows.Forms.Button
    Friend WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_Total_mintos As System.Windows.Forms.TextBox
    Friend WithEvents txt_Costo_hora As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_importeTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents btn_calcular As System.Windows.Forms.Button
    Friend WithEvents lbl_Precio_xMinto As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
