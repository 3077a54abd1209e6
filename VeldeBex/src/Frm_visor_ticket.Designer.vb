<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_visor_ticket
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
        Me.Lbl_Empresa = New System.Windows.Forms.Label
        Me.Lbl_Ruc = New System.Windows.Forms.Label
        Me.Lbl_Celular = New System.Windows.Forms.Label
        Me.Lbl_Cod = New System.Windows.Forms.Label
        Me.Lbl_Fecha = New System.Windows.Forms.Label
        Me.Lbl_Cliente = New System.Windows.Forms.Label
        Me.Lsv_Ticket = New System.Windows.Forms.ListView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lbl_total = New System.Windows.Forms.Label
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
        Me.Pnl_Titulo.Size = New System.Drawing.Size(360, 50)
        Me.Pnl_Titulo.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 5)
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
        Me.Btn_Cerrar.TabIndex = 2
        Me.Btn_Cerrar.Text = "X"
        Me.Btn_Cerrar.UseVisualStyleBackColor = True
        '
        'Lbl_Titulo
        '
        Me.Lbl_Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_Titulo.Location = New System.Drawing.Point(39, 10)
        Me.Lbl_Titulo.Name = "Lbl_Titulo"
        Me.Lbl_Titulo.Size = New System.Drawing.Size(315, 36)
        Me.Lbl_Titulo.TabIndex = 0
        Me.Lbl_Titulo.Text = "Ticket de Venta"
        Me.Lbl_Titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Empresa
        '
        Me.Lbl_Empresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Empresa.Location = New System.Drawing.Point(10, 60)
        Me.Lbl_Empresa.Name = "Lbl_Empresa"
        Me.Lbl_Empresa.Size = New System.Drawing.Size(340, 24)
        Me.Lbl_Empresa.TabIndex = 5
        Me.Lbl_Empresa.Text = ""
        Me.Lbl_Empresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Ruc
        '
        Me.Lbl_Ruc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ruc.Location = New System.Drawing.Point(10, 84)
        Me.Lbl_Ruc.Name = "Lbl_Ruc"
        Me.Lbl_Ruc.Size = New System.Drawing.Size(340, 18)
        Me.Lbl_Ruc.TabIndex = 6
        Me.Lbl_Ruc.Text = ""
        Me.Lbl_Ruc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Celular
        '
        Me.Lbl_Celular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Celular.Location = New System.Drawing.Point(10, 102)
        Me.Lbl_Celular.Name = "Lbl_Celular"
        Me.Lbl_Celular.Size = New System.Drawing.Size(340, 18)
        Me.Lbl_Celular.TabIndex = 7
        Me.Lbl_Celular.Text = ""
        Me.Lbl_Celular.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Cod
        '
        Me.Lbl_Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cod.Location = New System.Drawing.Point(10, 130)
        Me.Lbl_Cod.Name = "Lbl_Cod"
        Me.Lbl_Cod.Size = New System.Drawing.Size(340, 18)
        Me.Lbl_Cod.TabIndex = 8
        Me.Lbl_Cod.Text = ""
        Me.Lbl_Cod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Fecha
        '
        Me.Lbl_Fecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Fecha.Location = New System.Drawing.Point(10, 148)
        Me.Lbl_Fecha.Name = "Lbl_Fecha"
        Me.Lbl_Fecha.Size = New System.Drawing.Size(340, 18)
        Me.Lbl_Fecha.TabIndex = 9
        Me.Lbl_Fecha.Text = ""
        Me.Lbl_Fecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Cliente
        '
        Me.Lbl_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cliente.Location = New System.Drawing.Point(10, 166)
        Me.Lbl_Cliente.Name = "Lbl_Cliente"
        Me.Lbl_Cliente.Size = New System.Drawing.Size(340, 18)
        Me.Lbl_Cliente.TabIndex = 10
        Me.Lbl_Cliente.Text = ""
        Me.Lbl_Cliente.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lsv_Ticket
        '
        Me.Lsv_Ticket.Location = New System.Drawing.Point(10, 190)
        Me.Lsv_Ticket.Name = "Lsv_Ticket"
        Me.Lsv_Ticket.Size = New System.Drawing.Size(340, 200)
        Me.Lsv_Ticket.TabIndex = 11
        Me.Lsv_Ticket.UseCompatibleStateImageBehavior = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(170, 398)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 26)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "TOTAL:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl_total
        '
        Me.Lbl_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_total.Location = New System.Drawing.Point(250, 398)
        Me.Lbl_total.Name = "Lbl_total"
        Me.Lbl_total.Size = New System.Drawing.Size(100, 26)
        Me.Lbl_total.TabIndex = 13
        Me.Lbl_total.Text = ""
        Me.Lbl_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lbl_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Frm_visor_ticket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(360, 436)
        Me.Controls.Add(Me.Lbl_total)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lsv_Ticket)
        Me.Controls.Add(Me.Lbl_Cliente)
        Me.Controls.Add(Me.Lbl_Fecha)
        Me.Controls.Add(Me.Lbl_Cod)
        Me.Controls.Add(Me.Lbl_Celular)
        Me.Controls.Add(Me.Lbl_Ruc)
        Me.Controls.Add(Me.Lbl_Empresa)
        Me.Controls.Add(Me.Pnl_Titulo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_visor_ticket"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ticket"
        Me.Pnl_Titulo.ResumeLayout(False)
        Me.Pnl_Titulo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pnl_Titulo As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Cerrar As System.Windows.Forms.Button
    Friend WithEvents Lbl_Titulo As System.Windows.Forms.Label
    Friend WithEvents Lbl_Empresa As System.Windows.Forms.Label
    Friend WithEvents Lbl_Ruc As System.Windows.Forms.Label
    Friend WithEvents Lbl_Celular As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cod As System.Windows.Forms.Label
    Friend WithEvents Lbl_Fecha As System.Windows.Forms.Label
    Friend WithEvents Lbl_Cliente As System.Windows.Forms.Label
    Friend WithEvents Lsv_Ticket As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_total As System.Windows.Forms.Label
End Class
