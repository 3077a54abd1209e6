<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Caja_Fecha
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
        Me.Pnl_Titulo = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Btn_Cerrar = New System.Windows.Forms.Button
        Me.Lbl_Titulo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtp_fecha1 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.Dtp_fecha2 = New System.Windows.Forms.DateTimePicker
        Me.Btn_Aceptar = New System.Windows.Forms.Button
        Me.Pnl_Titulo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_Titulo
        '
        Me.Pnl_Titulo.BackColor = System.Drawing.Color.Gray
        Me.Pnl_Titulo.Controls.Add(Me.Label2)
        Me.Pnl_Titulo.Controls.Add(Me.Btn_Cerrar)
        Me.Pnl_Titulo.Controls.Add(Me.Lbl_Titulo)
        Me.Pnl_Titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Titulo.Name = "Pnl_Titulo"
        Me.Pnl_Titulo.Size = New System.Drawing.Size(310, 50)
        Me.Pnl_Titulo.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(310, 5)
        Me.Label2.TabIndex = 1
        '
        'Btn_Cerrar
        '
        Me.Btn_Cerrar.FlatAppearance.BorderSize = 0
        Me.Btn_Cerrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cerrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Cerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Cerrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cerrar.ForeColor = System.Drawing.Color.White
        Me.Btn_Cerrar.Location = New System.Drawing.Point(3, 12)
        Me.Btn_Cerrar.Name = "Btn_Cerrar"
        Me.Btn_Cerrar.Size = New System.Drawing.Size(35, 33)
        Me.Btn_Cerrar.TabIndex = 1
        Me.Btn_Cerrar.Text = "X"
        Me.Btn_Cerrar.UseVisualStyleBackColor = True
        '
        'Lbl_Titulo
        '
        Me.Lbl_Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_Titulo.Location = New System.Drawing.Point(39, 10)
        Me.Lbl_Titulo.Name = "Lbl_Titulo"
        Me.Lbl_Titulo.Size = New System.Drawing.Size(264, 36)
        Me.Lbl_Titulo.TabIndex = 0
        Me.Lbl_Titulo.Text = "Movimiento de Caja por Fechas"
        Me.Lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(18, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Desde:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtp_fecha1
        '
        Me.dtp_fecha1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp_fecha1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_fecha1.Location = New System.Drawing.Point(141, 68)
        Me.dtp_fecha1.Name = "dtp_fecha1"
        Me.dtp_fecha1.Size = New System.Drawing.Size(121, 22)
        Me.dtp_fecha1.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(18, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Hasta:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dtp_fecha2
        '
        Me.Dtp_fecha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtp_fecha2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Dtp_fecha2.Location = New System.Drawing.Point(141, 98)
        Me.Dtp_fecha2.Name = "Dtp_fecha2"
        Me.Dtp_fecha2.Size = New System.Drawing.Size(121, 22)
        Me.Dtp_fecha2.TabIndex = 8
        '
        'Btn_Aceptar
        '
        Me.Btn_Aceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Aceptar.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Btn_Aceptar.Location = New System.Drawing.Point(97, 134)
        Me.Btn_Aceptar.Name = "Btn_Aceptar"
        Me.Btn_Aceptar.Size = New System.Drawing.Size(115, 36)
        Me.Btn_Aceptar.TabIndex = 9
        Me.Btn_Aceptar.Text = "Aceptar"
        Me.Btn_Aceptar.UseVisualStyleBackColor = True
        '
        'Frm_Caja_Fecha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(310, 184)
        Me.Controls.Add(Me.Btn_Aceptar)
        Me.Controls.Add(Me.Dtp_fecha2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtp_fecha1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pnl_Titulo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Frm_Caja_Fecha"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Caja por Fechas"
        Me.Pnl_Titulo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pnl_Titulo As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Cerrar As System.Windows.Forms.Button
    Friend WithEvents Lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtp_fecha1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Dtp_fecha2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_Aceptar As System.Windows.Forms.Button
End Class
