<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ApagarPc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_ApagarPc))
        Dim ELListBoxSelectionStyles1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem8 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem9 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem10 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem11 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem12 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem13 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem14 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem2 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem3 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem4 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem5 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem6 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem7 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem15 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem16 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_salir = New System.Windows.Forms.Button
        Me.lbl_titulo = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbo_nros_Pc = New Klik.Windows.Forms.v1.EntryLib.ELComboBox
        Me.btn_Aceptar = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.cbo_nros_Pc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Panel1.Controls.Add(Me.btn_salir)
        Me.Panel1.Controls.Add(Me.lbl_titulo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(299, 68)
        Me.Panel1.TabIndex = 2
        '
        'btn_salir
        '
        Me.btn_salir.FlatAppearance.BorderSize = 0
        Me.btn_salir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_salir.Image = CType(resources.GetObject("btn_salir.Image"), System.Drawing.Image)
        Me.btn_salir.Location = New System.Drawing.Point(0, 13)
        Me.btn_salir.Name = "btn_salir"
        Me.btn_salir.Size = New System.Drawing.Size(45, 55)
        Me.btn_salir.TabIndex = 77
        Me.btn_salir.UseVisualStyleBackColor = True
        '
        'lbl_titulo
        '
        Me.lbl_titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_titulo.ForeColor = System.Drawing.Color.White
        Me.lbl_titulo.Location = New System.Drawing.Point(40, 10)
        Me.lbl_titulo.Name = "lbl_titulo"
        Me.lbl_titulo.Size = New System.Drawing.Size(256, 58)
        Me.lbl_titulo.TabIndex = 1
        Me.lbl_titulo.Text = "APAGAR PC CLIENTE"
        Me.lbl_titulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(299, 10)
        Me.Label1.TabIndex = 0
        '
        'cbo_nros_Pc
        '
        Me.cbo_nros_Pc.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Custom
        Me.cbo_nros_Pc.CaptionStyle.CaptionSize = 0
        Me.cbo_nros_Pc.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.cbo_nros_Pc.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.cbo_nros_Pc.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Custom
        Me.cbo_nros_Pc.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.cbo_nros_Pc.CaptionStyle.TextStyle.Text = "ElComboBox1"
        Me.cbo_nros_Pc.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbo_nros_Pc.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.cbo_nros_Pc.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.cbo_nros_Pc.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.cbo_nros_Pc.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.cbo_nros_Pc.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Custom
        ELListBoxSelectionStyles1.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles1.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.cbo_nros_Pc.DropDownItemSelectionStyle = ELListBoxSelectionStyles1
        Me.cbo_nros_Pc.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.None
        Me.cbo_nros_Pc.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_nros_Pc.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbo_nros_Pc.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Custom
        ELListBoxItem1.Value = "Uno"
        ELListBoxItem8.Value = "Dos"
        ELListBoxItem9.Value = "Tres"
        ELListBoxItem10.Value = "Cuatro"
        ELListBoxItem11.Value = "Cinco"
        ELListBoxItem12.Value = "Seis"
        ELListBoxItem13.Value = "Siete"
        ELListBoxItem14.Value = "Ocho"
        ELListBoxItem2.Value = "Nueve"
        ELListBoxItem3.Value = "Diez"
        ELListBoxItem4.Value = "Once"
        ELListBoxItem5.Value = "Doce"
        ELListBoxItem6.Value = "Trece"
        ELListBoxItem7.Value = "Catorce"
        ELListBoxItem15.Value = "Quince"
        ELListBoxItem16.Value = "Dieciseis"
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem1)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem8)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem9)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem10)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem11)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem12)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem13)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem14)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem2)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem3)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem4)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem5)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem6)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem7)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem15)
        Me.cbo_nros_Pc.Items.Add(ELListBoxItem16)
        Me.cbo_nros_Pc.Location = New System.Drawing.Point(107, 84)
        Me.cbo_nros_Pc.Name = "cbo_nros_Pc"
        Me.cbo_nros_Pc.Size = New System.Drawing.Size(115, 29)
        Me.cbo_nros_Pc.TabIndex = 82
        '
        'btn_Aceptar
        '
        Me.btn_Aceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Aceptar.ForeColor = System.Drawing.Color.DodgerBlue
        Me.btn_Aceptar.Image = CType(resources.GetObject("btn_Aceptar.Image"), System.Drawing.Image)
        Me.btn_Aceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Aceptar.Location = New System.Drawing.Point(96, 129)
        Me.btn_Aceptar.Name = "btn_Aceptar"
        Me.btn_Aceptar.Size = New System.Drawing.Size(115, 44)
        Me.btn_Aceptar.TabIndex = 81
        Me.btn_Aceptar.Text = "Aceptar"
        Me.btn_Aceptar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Aceptar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 18)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Elige Pc:"
        '
        'Frm_ApagarPc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(299, 185)
        Me.Controls.Add(Me.cbo_nros_Pc)
        Me.Controls.Add(Me.btn_Aceptar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Frm_ApagarPc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apagar Pc"
        Me.Panel1.ResumeLayout(False)
        CType(Me.cbo_nros_Pc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_salir As System.Windows.Forms.Button
    Friend WithEvents lbl_titulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbo_nros_Pc As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents btn_Aceptar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
