<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Acerca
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Acerca))
        Me.Btn_Website = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Btn_youtube = New System.Windows.Forms.Button
        Me.Btn_Facebook = New System.Windows.Forms.Button
        Me.Pnl_titulo = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Btn_Salir = New System.Windows.Forms.Button
        Me.Lbl_titulo = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_Serie_Disc = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_Calve_Activacion = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Btn_Activar = New System.Windows.Forms.Button
        Me.txt_modelo = New System.Windows.Forms.TextBox
        Me.txt_tipo = New System.Windows.Forms.TextBox
        Me.txt_Serial_Gener_xProgram = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        CType(Me.Btn_Website, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_titulo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Website
        '
        Me.Btn_Website.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Website.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Website.Image = CType(resources.GetObject("Btn_Website.Image"), System.Drawing.Image)
        Me.Btn_Website.Location = New System.Drawing.Point(236, 294)
        Me.Btn_Website.Name = "Btn_Website"
        Me.Btn_Website.Size = New System.Drawing.Size(55, 46)
        Me.Btn_Website.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Btn_Website.TabIndex = 22
        Me.Btn_Website.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(91, 269)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(214, 18)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "| Visitame en mi Redes Sociales"
        '
        'Btn_youtube
        '
        Me.Btn_youtube.BackColor = System.Drawing.Color.Transparent
        Me.Btn_youtube.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_youtube.FlatAppearance.BorderSize = 0
        Me.Btn_youtube.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_youtube.Image = CType(resources.GetObject("Btn_youtube.Image"), System.Drawing.Image)
        Me.Btn_youtube.Location = New System.Drawing.Point(158, 298)
        Me.Btn_youtube.Name = "Btn_youtube"
        Me.Btn_youtube.Size = New System.Drawing.Size(51, 41)
        Me.Btn_youtube.TabIndex = 21
        Me.Btn_youtube.UseVisualStyleBackColor = False
        '
        'Btn_Facebook
        '
        Me.Btn_Facebook.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Facebook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Facebook.FlatAppearance.BorderSize = 0
        Me.Btn_Facebook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Facebook.Image = CType(resources.GetObject("Btn_Facebook.Image"), System.Drawing.Image)
        Me.Btn_Facebook.Location = New System.Drawing.Point(94, 299)
        Me.Btn_Facebook.Name = "Btn_Facebook"
        Me.Btn_Facebook.Size = New System.Drawing.Size(51, 41)
        Me.Btn_Facebook.TabIndex = 20
        Me.Btn_Facebook.UseVisualStyleBackColor = False
        '
        'Pnl_titulo
        '
        Me.Pnl_titulo.BackColor = System.Drawing.Color.DimGray
        Me.Pnl_titulo.Controls.Add(Me.Label1)
        Me.Pnl_titulo.Controls.Add(Me.Btn_Salir)
        Me.Pnl_titulo.Controls.Add(Me.Lbl_titulo)
        Me.Pnl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_titulo.Name = "Pnl_titulo"
        Me.Pnl_titulo.Size = New System.Drawing.Size(377, 36)
        Me.Pnl_titulo.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(377, 3)
        Me.Label1.TabIndex = 25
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
        Me.Btn_Salir.UseVisualStyleBackColor = False
        '
        'Lbl_titulo
        '
        Me.Lbl_titulo.AutoSize = True
        Me.Lbl_titulo.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.Lbl_titulo.Location = New System.Drawing.Point(43, 8)
        Me.Lbl_titulo.Name = "Lbl_titulo"
        Me.Lbl_titulo.Size = New System.Drawing.Size(88, 18)
        Me.Lbl_titulo.TabIndex = 1
        Me.Lbl_titulo.Text = "Acerca de:"
        Me.Lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(81, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(149, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 23)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Micro Cyber"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(262, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 23)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Blue"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Nro de Activacion"
        '
        'txt_Serie_Disc
        '
        Me.txt_Serie_Disc.BackColor = System.Drawing.Color.White
        Me.txt_Serie_Disc.Location = New System.Drawing.Point(117, 174)
        Me.txt_Serie_Disc.Name = "txt_Serie_Disc"
        Me.txt_Serie_Disc.ReadOnly = True
        Me.txt_Serie_Disc.Size = New System.Drawing.Size(213, 20)
        Me.txt_Serie_Disc.TabIndex = 29
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(65, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(293, 39)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "MCB  es una Apliacion que te permite Controlar y administrar " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "un negocio de cyber.. cuenta " & _
            "con las opciones mas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "importantes que un cyber nesecita."
        '
        'txt_Calve_Activacion
        '
        Me.txt_Calve_Activacion.Location = New System.Drawing.Point(117, 209)
        Me.txt_Calve_Activacion.Name = "txt_Calve_Activacion"
        Me.txt_Calve_Activacion.Size = New System.Drawing.Size(213, 20)
        Me.txt_Calve_Activacion.TabIndex = 32
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(39, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Serial Premiun"
        '
        'Btn_Activar
        '
        Me.Btn_Activar.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Activar.Enabled = False
        Me.Btn_Activar.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Btn_Activar.FlatAppearance.BorderSize = 0
        Me.Btn_Activar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Activar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Activar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Activar.ForeColor = System.Drawing.Color.Black
        Me.Btn_Activar.Image = CType(resources.GetObject("Btn_Activar.Image"), System.Drawing.Image)
        Me.Btn_Activar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Activar.Location = New System.Drawing.Point(154, 235)
        Me.Btn_Activar.Name = "Btn_Activar"
        Me.Btn_Activar.Size = New System.Drawing.Size(117, 24)
        Me.Btn_Activar.TabIndex = 33
        Me.Btn_Activar.Text = "Activar Ahora"
        Me.Btn_Activar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Activar.UseVisualStyleBackColor = False
        '
        'txt_modelo
        '
        Me.txt_modelo.BackColor = System.Drawing.Color.White
        Me.txt_modelo.Location = New System.Drawing.Point(337, 319)
        Me.txt_modelo.Name = "txt_modelo"
        Me.txt_modelo.ReadOnly = True
        Me.txt_modelo.Size = New System.Drawing.Size(65, 20)
        Me.txt_modelo.TabIndex = 34
        '
        'txt_tipo
        '
        Me.txt_tipo.BackColor = System.Drawing.Color.White
        Me.txt_tipo.Location = New System.Drawing.Point(337, 293)
        Me.txt_tipo.Name = "txt_tipo"
        Me.txt_tipo.ReadOnly = True
        Me.txt_tipo.Size = New System.Drawing.Size(65, 20)
        Me.txt_tipo.TabIndex = 35
        '
        'txt_Serial_Gener_xProgram
        '
        Me.txt_Serial_Gener_xProgram.Location = New System.Drawing.Point(12, 362)
        Me.txt_Serial_Gener_xProgram.Name = "txt_Serial_Gener_xProgram"
        Me.txt_Serial_Gener_xProgram.Size = New System.Drawing.Size(353, 20)
        Me.txt_Serial_Gener_xProgram.TabIndex = 37
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 346)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Serial Generado por el Programa"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(12, 244)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 24)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "Generar"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 401)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(346, 20)
        Me.TextBox1.TabIndex = 40
        '
        'Frm_Acerca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(377, 271)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_Serial_Gener_xProgram)
        Me.Controls.Add(Me.txt_tipo)
        Me.Controls.Add(Me.txt_modelo)
        Me.Controls.Add(Me.Btn_Activar)
        Me.Controls.Add(Me.txt_Calve_Activacion)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_Serie_Disc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Pnl_titulo)
        Me.Controls.Add(Me.Btn_Website)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Btn_youtube)
        Me.Controls.Add(Me.Btn_Facebook)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm_Acerca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acerca de"
        CType(Me.Btn_Website, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_titulo.ResumeLayout(False)
        Me.Pnl_titulo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_Website As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Btn_youtube As System.Windows.Forms.Button
    Friend WithEvents Btn_Facebook As System.Windows.Forms.Button
    Friend WithEvents Pnl_titulo As System.Windows.Forms.Panel
    Friend WithEvents Btn_Salir As System.Windows.Forms.Button
    Friend WithEvents Lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_Serie_Disc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_Calve_Activacion As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Btn_Activar As System.Windows.Forms.Button
    Friend WithEvents txt_modelo As System.Windows.Forms.TextBox
    Friend WithEvents txt_tipo As System.Windows.Forms.TextBox
    Friend WithEvents txt_Serial_Gener_xProgram As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
