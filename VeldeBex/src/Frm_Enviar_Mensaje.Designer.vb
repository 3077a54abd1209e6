<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Enviar_Mensaje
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btn_salir = New System.Windows.Forms.Button
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbo_nros_Pc = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txt_Mensaje = New System.Windows.Forms.TextBox
        Me.btn_Enviar = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_Num_PC = New System.Windows.Forms.Label
        Me.lbl_quienInicia = New System.Windows.Forms.Label
        Me.lbl_Nro_Msm = New System.Windows.Forms.Label
        Me.lbl_mensaje_Cliente = New System.Windows.Forms.Label
        Me.Txt_Respuesta = New System.Windows.Forms.TextBox
        Me.btn_Responder = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btn_salir)
        Me.Panel1.Controls.Add(Me.lbl_titulo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(420, 50)
        Me.Panel1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 5)
        Me.Label2.TabIndex = 1
        '
        'btn_salir
        '
        Me.btn_salir.FlatAppearance.BorderSize = 0
        Me.btn_salir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_salir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_salir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_salir.ForeColor = System.Drawing.Color.White
        Me.btn_salir.Location = New System.Drawing.Point(3, 12)
        Me.btn_salir.Name = "btn_salir"
        Me.btn_salir.Size = New System.Drawing.Size(35, 33)
        Me.btn_salir.TabIndex = 2
        Me.btn_salir.Text = "X"
        Me.btn_salir.UseVisualStyleBackColor = True
        '
        'lbl_titulo
        '
        Me.lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.Location = New System.Drawing.Point(39, 10)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(375, 36)
        Me.lbl_titulo.TabIndex = 0
        Me.lbl_titulo.Text = "ENVIAR MENSAJE A PC CLIENTE"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(5, 56)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(410, 270)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.cbo_nros_Pc)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Txt_Mensaje)
        Me.TabPage1.Controls.Add(Me.btn_Enviar)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(402, 241)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Enviar Mensaje"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Elige Pc:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbo_nros_Pc
        '
        Me.cbo_nros_Pc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_nros_Pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_nros_Pc.FormattingEnabled = True
        Me.cbo_nros_Pc.Items.AddRange(New Object() {"Uno", "Dos", "Tres", "Cuatro", "Cinco", "Seis", "Siete", "Ocho", "Nueve", "Diez", "Once", "Doce", "Trece", "Catorce", "Quince", "Dieciseis"})
        Me.cbo_nros_Pc.Location = New System.Drawing.Point(95, 9)
        Me.cbo_nros_Pc.Name = "cbo_nros_Pc"
        Me.cbo_nros_Pc.Size = New System.Drawing.Size(130, 26)
        Me.cbo_nros_Pc.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Mensaje:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Mensaje
        '
        Me.Txt_Mensaje.Multiline = True
        Me.Txt_Mensaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Mensaje.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Mensaje.Location = New System.Drawing.Point(10, 68)
        Me.Txt_Mensaje.Name = "Txt_Mensaje"
        Me.Txt_Mensaje.Size = New System.Drawing.Size(380, 110)
        Me.Txt_Mensaje.TabIndex = 3
        '
        'btn_Enviar
        '
        Me.btn_Enviar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Enviar.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btn_Enviar.Location = New System.Drawing.Point(275, 188)
        Me.btn_Enviar.Name = "btn_Enviar"
        Me.btn_Enviar.Size = New System.Drawing.Size(115, 40)
        Me.btn_Enviar.TabIndex = 4
        Me.btn_Enviar.Text = "Enviar"
        Me.btn_Enviar.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.lbl_Num_PC)
        Me.TabPage2.Controls.Add(Me.lbl_quienInicia)
        Me.TabPage2.Controls.Add(Me.lbl_Nro_Msm)
        Me.TabPage2.Controls.Add(Me.lbl_mensaje_Cliente)
        Me.TabPage2.Controls.Add(Me.Txt_Respuesta)
        Me.TabPage2.Controls.Add(Me.btn_Responder)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(402, 241)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Chat"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 22)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Pc:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Num_PC
        '
        Me.lbl_Num_PC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Num_PC.Location = New System.Drawing.Point(50, 8)
        Me.lbl_Num_PC.Name = "lbl_Num_PC"
        Me.lbl_Num_PC.Size = New System.Drawing.Size(130, 22)
        Me.lbl_Num_PC.TabIndex = 1
        Me.lbl_Num_PC.Text = ""
        Me.lbl_Num_PC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_quienInicia
        '
        Me.lbl_quienInicia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_quienInicia.Location = New System.Drawing.Point(250, 8)
        Me.lbl_quienInicia.Name = "lbl_quienInicia"
        Me.lbl_quienInicia.Size = New System.Drawing.Size(70, 22)
        Me.lbl_quienInicia.TabIndex = 2
        Me.lbl_quienInicia.Text = ""
        Me.lbl_quienInicia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_quienInicia.Visible = False
        '
        'lbl_Nro_Msm
        '
        Me.lbl_Nro_Msm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Nro_Msm.Location = New System.Drawing.Point(330, 8)
        Me.lbl_Nro_Msm.Name = "lbl_Nro_Msm"
        Me.lbl_Nro_Msm.Size = New System.Drawing.Size(60, 22)
        Me.lbl_Nro_Msm.TabIndex = 3
        Me.lbl_Nro_Msm.Text = "0"
        Me.lbl_Nro_Msm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_Nro_Msm.Visible = False
        '
        'lbl_mensaje_Cliente
        '
        Me.lbl_mensaje_Cliente.BackColor = System.Drawing.Color.White
        Me.lbl_mensaje_Cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mensaje_Cliente.Location = New System.Drawing.Point(10, 36)
        Me.lbl_mensaje_Cliente.Name = "lbl_mensaje_Cliente"
        Me.lbl_mensaje_Cliente.Size = New System.Drawing.Size(380, 110)
        Me.lbl_mensaje_Cliente.TabIndex = 4
        Me.lbl_mensaje_Cliente.Text = ""
        Me.lbl_mensaje_Cliente.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lbl_mensaje_Cliente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_mensaje_Cliente.Visible = False
        '
        'Txt_Respuesta
        '
        Me.Txt_Respuesta.Multiline = True
        Me.Txt_Respuesta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Respuesta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Txt_Respuesta.Location = New System.Drawing.Point(10, 152)
        Me.Txt_Respuesta.Name = "Txt_Respuesta"
        Me.Txt_Respuesta.Size = New System.Drawing.Size(380, 40)
        Me.Txt_Respuesta.TabIndex = 5
        '
        'btn_Responder
        '
        Me.btn_Responder.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Responder.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btn_Responder.Location = New System.Drawing.Point(275, 198)
        Me.btn_Responder.Name = "btn_Responder"
        Me.btn_Responder.Size = New System.Drawing.Size(115, 38)
        Me.btn_Responder.TabIndex = 6
        Me.btn_Responder.Text = "Responder"
        Me.btn_Responder.UseVisualStyleBackColor = True
        '
        'Frm_Enviar_Mensaje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 332)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_Enviar_Mensaje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enviar Mensaje"
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_salir As System.Windows.Forms.Button
    Friend WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbo_nros_Pc As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Mensaje As System.Windows.Forms.TextBox
    Friend WithEvents btn_Enviar As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Num_PC As System.Windows.Forms.Label
    Friend WithEvents lbl_quienInicia As System.Windows.Forms.Label
    Friend WithEvents lbl_Nro_Msm As System.Windows.Forms.Label
    Friend WithEvents lbl_mensaje_Cliente As System.Windows.Forms.Label
    Friend WithEvents Txt_Respuesta As System.Windows.Forms.TextBox
    Friend WithEvents btn_Responder As System.Windows.Forms.Button
End Class
