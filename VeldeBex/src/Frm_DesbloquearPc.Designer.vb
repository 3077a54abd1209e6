<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_DesbloquearPc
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
        Dim ELListBoxItem1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem4 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem5 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem6 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem7 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem8 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem9 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem10 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem11 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem2 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem3 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem12 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem13 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem14 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem15 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem16 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_DesbloquearPc))
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbo_nros_Pc = New Klik.Windows.Forms.v1.EntryLib.ELComboBox
        Me.Pnl_titulo = New System.Windows.Forms.Panel
        Me.btn_salir = New System.Windows.Forms.Button
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btn_Aceptar = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.cbo_nros_Pc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_titulo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(110, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 18)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Elige Pc:"
        '
        'cbo_nros_Pc
        '
        Me.cbo_nros_Pc.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.cbo_nros_Pc.CaptionStyle.CaptionSize = 0
        Me.cbo_nros_Pc.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.cbo_nros_Pc.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.cbo_nros_Pc.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.cbo_nros_Pc.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.cbo_nros_Pc.CaptionStyle.TextStyle.Text = "ElComboBox1"
        Me.cbo_nros_Pc.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbo_nros_Pc.DropDownBackgroundStyle.GradientAngle = 45
        Me.cbo_nros_Pc.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.cbo_nros_Pc.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.cbo_nros_Pc.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.cbo_nros_Pc.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles1.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles1.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.cbo_nros_Pc.DropDownItemSelectionStyle = ELListBoxSelectionStyles1
        Me.cbo_nros_Pc.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.None
        Me.cbo_nros_Pc.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_nros_Pc.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_nros_Pc.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem1.Value = "Uno"
        ELListBoxItem4.Value = "Dos"
        ELListBoxItem5.Value = "Tres"
        ELListBoxItem6.Value = "Cuatro"
        ELListBoxItem7.Value = "Cinco"
        ELListBoxItem8.Value = "Seis"
        ELListBoxItem9.Value = "Siete"
        ELListBoxItem10.Value = "Ocho"
        ELListBoxItem11.Value = "Nueve"
        ELListBoxItem2.Value = "Diez"
        ELListBoxItem3.Value = "Once"
        ELListBoxItem12.Value = "Doce"
        ELListBoxItem13.Value = "Trece"
        ELListBoxItem14.Value = "Catorce"
        ELListBoxItem15.Value = "Quince"
        ELListBoxItem16.Value = "Dieciseis"
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem1)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem4)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem5)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem6)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem7)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem8)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem9)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem10)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem11)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem2)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem3)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem12)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem13)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem14)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem15)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem16)
        Me.cbo_nros_Pc.Location = New System.Drawing.Point(182, 61)
        Me.cbo_nros_Pc.Name = "cbo_nros_Pc"
        Me.cbo_nros_Pc.Size = New System.Drawing.Size(115, 29)
        Me.cbo_nros_Pc.TabIndex = 76
        '
        'Pnl_titulo
        '
        Me.Pnl_titulo.BackColor = System.Drawing.Color.DimGray
        Me.Pnl_titulo.Controls.Add(Me.btn_salir)
        Me.Pnl_titulo.Controls.Add(Me.lbl_titulo)
        Me.Pnl_titulo.Controls.Add(Me.Label1)
        Me.Pnl_titulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_titulo.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_titulo.Name = "Pnl_titulo"
        Me.Pnl_titulo.Size = New System.Drawing.Size(306, 37)
        Me.Pnl_titulo.TabIndex = 77
        '
        'btn_salir
        '
        Me.btn_salir.FlatAppearance.BorderSize = 0
        Me.btn_salir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_salir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_salir.Image = CType(resources.GetObject("btn_salir.Image"), System.Drawing.Image)
        Me.btn_salir.Location = New System.Drawing.Point(0, 3)
        Me.btn_salir.Name = "btn_salir"
        Me.btn_salir.Size = New System.Drawing.Size(32, 32)
        Me.btn_salir.TabIndex = 77
        Me.btn_salir.UseVisualStyleBackColor = True
        '
        'lbl_titulo
        '
        Me.lbl_titulo.AutoSize = True
        Me.lbl_titulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.Location = New System.Drawing.Point(35, 11)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(134, 19)
        Me.lbl_titulo.TabIndex = 1
        Me.lbl_titulo.Text = "Desbloquear PC"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 3)
        Me.Label1.TabIndex = 0
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_Aceptar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_Aceptar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Aceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.White
        Me.btn_Aceptar.Image = CType(resources.GetObject("btn_Aceptar.Image"), System.Drawing.Image)
        Me.btn_Aceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Aceptar.Location = New System.Drawing.Point(182, 96)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(115, 34)
        Me.btn_Aceptar.TabIndex = 79
        Me.btn_Aceptar.Text = "Aceptar"
        Me.btn_Aceptar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Aceptar.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 81
        Me.PictureBox1.TabStop = False
        '
        'Frm_DesbloquearPc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(306, 143)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_Aceptar)
        Me.Controls.Add(Me.Pnl_titulo)
        Me.Controls.Add(Me.cbo_nros_Pc)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Frm_DesbloquearPc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desbloquear Pc"
        CType(Me.cbo_nros_Pc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_titulo.ResumeLayout(False)
        Me.Pnl_titulo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbo_nros_Pc As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Pnl_titulo As System.Windows.Forms.Panel
    Friend WithEvents btn_salir As System.Windows.Forms.Button
    Friend WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
