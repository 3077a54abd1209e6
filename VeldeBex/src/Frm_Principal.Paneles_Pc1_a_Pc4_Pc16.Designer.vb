Partial Class Frm_Principal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Principal))
        Dim ELListBoxSelectionStyles23 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles()
        Dim ELListBoxItem133 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem134 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem135 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem136 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem137 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem138 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxSelectionStyles26 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles()
        Dim ELListBoxItem152 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem153 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem154 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem155 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem156 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem157 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxSelectionStyles29 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles()
        Dim ELListBoxItem158 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem159 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem160 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem161 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem162 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem163 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxSelectionStyles32 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles()
        Dim ELListBoxItem164 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem165 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem166 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem167 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem168 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem169 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        '
        'Panelpc4
        '
        Me.Panelpc4.Controls.Add(Me.Lbl_idreg_pc4)
        Me.Panelpc4.Controls.Add(Me.Lbl_pc4)
        Me.Panelpc4.Location = New System.Drawing.Point(6, 125)
        Me.Panelpc4.Name = "Panelpc4"
        Me.Panelpc4.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc4.TabIndex = 48
        '
        'lbl_Pc04_TotalMinuto
        '
        Me.lbl_Pc04_TotalMinuto.AutoSize = True
        Me.lbl_Pc04_TotalMinuto.Location = New System.Drawing.Point(895, 13)
        Me.lbl_Pc04_TotalMinuto.Name = "lbl_Pc04_TotalMinuto"
        Me.lbl_Pc04_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc04_TotalMinuto.TabIndex = 72
        Me.lbl_Pc04_TotalMinuto.Text = "00"
        '
        'Cantidad4
        '
        Me.Cantidad4.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.Cantidad4.CaptionStyle.CaptionSize = 0
        Me.Cantidad4.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad4.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad4.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.Cantidad4.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad4.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cantidad4.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad4.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad4.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad4.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad4.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxSelectionStyles23.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles23.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad4.DropDownItemSelectionStyle = ELListBoxSelectionStyles23
        Me.Cantidad4.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Flat
        Me.Cantidad4.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad4.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad4.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxItem133.Description = "Tiempo Tolerancia"
        ELListBoxItem133.Value = "2"
        ELListBoxItem134.Value = "15"
        ELListBoxItem135.Description = "Media hora"
        ELListBoxItem135.Value = "30"
        ELListBoxItem136.Value = "45"
        ELListBoxItem137.Description = "Una hora"
        ELListBoxItem137.Value = "60"
        ELListBoxItem138.Description = "Tiempo Libre"
        ELListBoxItem138.Value = "0"
        Me.Cantidad4.Items.Add(ELListBoxItem133)
        Me.Cantidad4.Items.Add(ELListBoxItem134)
        Me.Cantidad4.Items.Add(ELListBoxItem135)
        Me.Cantidad4.Items.Add(ELListBoxItem136)
        Me.Cantidad4.Items.Add(ELListBoxItem137)
        Me.Cantidad4.Items.Add(ELListBoxItem138)
        Me.Cantidad4.Location = New System.Drawing.Point(69, 3)
        Me.Cantidad4.Name = "Cantidad4"
        Me.Cantidad4.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad4.TabIndex = 74
        '
        'Btn_VerConsumopc4
        '
        Me.Btn_VerConsumopc4.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc4.Image = CType(resources.GetObject("Btn_VerConsumopc4.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc4.Location = New System.Drawing.Point(476, 1)
        Me.Btn_VerConsumopc4.Name = "Btn_VerConsumopc4"
        Me.Btn_VerConsumopc4.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc4.TabIndex = 52
        Me.Btn_VerConsumopc4.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc4
        '
        Me.Btn_MasIngresopc4.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc4.Image = CType(resources.GetObject("Btn_MasIngresopc4.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc4.Location = New System.Drawing.Point(428, 1)
        Me.Btn_MasIngresopc4.Name = "Btn_MasIngresopc4"
        Me.Btn_MasIngresopc4.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc4.TabIndex = 51
        Me.Btn_MasIngresopc4.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc4
        '
        Me.Btn_Anulrpc4.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc4.Image = CType(resources.GetObject("Btn_Anulrpc4.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc4.Location = New System.Drawing.Point(380, 2)
        Me.Btn_Anulrpc4.Name = "Btn_Anulrpc4"
        Me.Btn_Anulrpc4.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc4.TabIndex = 50
        Me.Btn_Anulrpc4.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc4
        '
        Me.Btn_Stoppc4.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc4.Image = CType(resources.GetObject("Btn_Stoppc4.Image"), System.Drawing.Image)
        Me.Btn_Stoppc4.Location = New System.Drawing.Point(332, 1)
        Me.Btn_Stoppc4.Name = "Btn_Stoppc4"
        Me.Btn_Stoppc4.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc4.TabIndex = 49
        Me.Btn_Stoppc4.UseVisualStyleBackColor = True
        '
        'Btn_startpc4
        '
        Me.Btn_startpc4.FlatAppearance.BorderSize = 0
        Me.Btn_startpc4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc4.Image = CType(resources.GetObject("Btn_startpc4.Image"), System.Drawing.Image)
        Me.Btn_startpc4.Location = New System.Drawing.Point(284, 2)
        Me.Btn_startpc4.Name = "Btn_startpc4"
        Me.Btn_startpc4.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc4.TabIndex = 48
        Me.Btn_startpc4.UseVisualStyleBackColor = True
        '
        'Lbl_cro_pc4
        '
        Me.Lbl_cro_pc4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc4.Location = New System.Drawing.Point(682, 3)
        Me.Lbl_cro_pc4.Name = "Lbl_cro_pc4"
        Me.Lbl_cro_pc4.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc4.TabIndex = 33
        Me.Lbl_cro_pc4.Text = "00:00:00"
        Me.Lbl_cro_pc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc4
        '
        Me.Lbl_HI_pc4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc4.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc4.Name = "Lbl_HI_pc4"
        Me.Lbl_HI_pc4.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc4.TabIndex = 32
        Me.Lbl_HI_pc4.Text = "00:00:00"
        Me.Lbl_HI_pc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chk_canldopc4
        '
        Me.chk_canldopc4.AutoSize = True
        Me.chk_canldopc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc4.Location = New System.Drawing.Point(184, 8)
        Me.chk_canldopc4.Name = "chk_canldopc4"
        Me.chk_canldopc4.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc4.TabIndex = 45
        Me.chk_canldopc4.Text = "Cancelado"
        Me.chk_canldopc4.UseVisualStyleBackColor = True
        '
        'Lbl_pc4
        '
        Me.Lbl_pc4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc4.Location = New System.Drawing.Point(5, 5)
        Me.Lbl_pc4.Name = "Lbl_pc4"
        Me.Lbl_pc4.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc4.TabIndex = 30
        Me.Lbl_pc4.Text = "PC-04"
        '
        'Panelpc3
        '
        Me.Panelpc3.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc3.Controls.Add(Me.Cantidad3)
        Me.Panelpc3.Controls.Add(Me.lbl_Pc03_TotalMinuto)
        Me.Panelpc3.Controls.Add(Me.Btn_VerConsumopc3)
        Me.Panelpc3.Controls.Add(Me.Btn_MasIngresopc3)
        Me.Panelpc3.Controls.Add(Me.Btn_Anulrpc3)
        Me.Panelpc3.Controls.Add(Me.Btn_Stoppc3)
        Me.Panelpc3.Controls.Add(Me.Btn_startpc3)
        Me.Panelpc3.Controls.Add(Me.Lbl_cro_pc3)
        Me.Panelpc3.Controls.Add(Me.Lbl_HI_pc3)
        Me.Panelpc3.Controls.Add(Me.chk_canldopc3)
        Me.Panelpc3.Controls.Add(Me.Lbl_idreg_pc3)
        Me.Panelpc3.Controls.Add(Me.Lbl_pc3)
        Me.Panelpc3.Location = New System.Drawing.Point(6, 83)
        Me.Panelpc3.Name = "Panelpc3"
        Me.Panelpc3.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc3.TabIndex = 47
        '
        'Cantidad3
        '
        Me.Cantidad3.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.Cantidad3.CaptionStyle.CaptionSize = 0
        Me.Cantidad3.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad3.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad3.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.Cantidad3.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad3.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad3.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad3.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad3.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad3.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad3.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxSelectionStyles26.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles26.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad3.DropDownItemSelectionStyle = ELListBoxSelectionStyles26
        Me.Cantidad3.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Flat
        Me.Cantidad3.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad3.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad3.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxItem152.Description = "Tiempo Tolerancia"
        ELListBoxItem152.Value = "2"
        ELListBoxItem153.Value = "15"
        ELListBoxItem154.Description = "Media hora"
        ELListBoxItem154.Value = "30"
        ELListBoxItem155.Value = "45"
        ELListBoxItem156.Description = "Una hora"
        ELListBoxItem156.Value = "60"
        ELListBoxItem157.Description = "Tiempo Libre"
        ELListBoxItem157.Value = "0"
        Me.Cantidad3.Items.Add(ELListBoxItem152)
        Me.Cantidad3.Items.Add(ELListBoxItem153)
        Me.Cantidad3.Items.Add(ELListBoxItem154)
        Me.Cantidad3.Items.Add(ELListBoxItem155)
        Me.Cantidad3.Items.Add(ELListBoxItem156)
        Me.Cantidad3.Items.Add(ELListBoxItem157)
        Me.Cantidad3.Location = New System.Drawing.Point(69, 3)
        Me.Cantidad3.Name = "Cantidad3"
        Me.Cantidad3.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad3.TabIndex = 73
        '
        'lbl_Pc03_TotalMinuto
        '
        Me.lbl_Pc03_TotalMinuto.AutoSize = True
        Me.lbl_Pc03_TotalMinuto.Location = New System.Drawing.Point(895, 12)
        Me.lbl_Pc03_TotalMinuto.Name = "lbl_Pc03_TotalMinuto"
        Me.lbl_Pc03_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc03_TotalMinuto.TabIndex = 71
        Me.lbl_Pc03_TotalMinuto.Text = "00"
        '
        'Btn_VerConsumopc3
        '
        Me.Btn_VerConsumopc3.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc3.Image = CType(resources.GetObject("Btn_VerConsumopc3.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc3.Location = New System.Drawing.Point(476, 3)
        Me.Btn_VerConsumopc3.Name = "Btn_VerConsumopc3"
        Me.Btn_VerConsumopc3.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc3.TabIndex = 52
        Me.Btn_VerConsumopc3.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc3
        '
        Me.Btn_MasIngresopc3.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc3.Image = CType(resources.GetObject("Btn_MasIngresopc3.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc3.Location = New System.Drawing.Point(428, 3)
        Me.Btn_MasIngresopc3.Name = "Btn_MasIngresopc3"
        Me.Btn_MasIngresopc3.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc3.TabIndex = 51
        Me.Btn_MasIngresopc3.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc3
        '
        Me.Btn_Anulrpc3.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc3.Image = CType(resources.GetObject("Btn_Anulrpc3.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc3.Location = New System.Drawing.Point(380, 4)
        Me.Btn_Anulrpc3.Name = "Btn_Anulrpc3"
        Me.Btn_Anulrpc3.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc3.TabIndex = 50
        Me.Btn_Anulrpc3.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc3
        '
        Me.Btn_Stoppc3.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc3.Image = CType(resources.GetObject("Btn_Stoppc3.Image"), System.Drawing.Image)
        Me.Btn_Stoppc3.Location = New System.Drawing.Point(332, 3)
        Me.Btn_Stoppc3.Name = "Btn_Stoppc3"
        Me.Btn_Stoppc3.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc3.TabIndex = 49
        Me.Btn_Stoppc3.UseVisualStyleBackColor = True
        '
        'Btn_startpc3
        '
        Me.Btn_startpc3.FlatAppearance.BorderSize = 0
        Me.Btn_startpc3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc3.Image = CType(resources.GetObject("Btn_startpc3.Image"), System.Drawing.Image)
        Me.Btn_startpc3.Location = New System.Drawing.Point(284, 4)
        Me.Btn_startpc3.Name = "Btn_startpc3"
        Me.Btn_startpc3.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc3.TabIndex = 48
        Me.Btn_startpc3.UseVisualStyleBackColor = True
        '
        'Lbl_cro_pc3
        '
        Me.Lbl_cro_pc3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc3.Location = New System.Drawing.Point(682, 5)
        Me.Lbl_cro_pc3.Name = "Lbl_cro_pc3"
        Me.Lbl_cro_pc3.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc3.TabIndex = 33
        Me.Lbl_cro_pc3.Text = "00:00:00"
        Me.Lbl_cro_pc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc3
        '
        Me.Lbl_HI_pc3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc3.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc3.Name = "Lbl_HI_pc3"
        Me.Lbl_HI_pc3.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc3.TabIndex = 32
        Me.Lbl_HI_pc3.Text = "00:00:00"
        Me.Lbl_HI_pc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chk_canldopc3
        '
        Me.chk_canldopc3.AutoSize = True
        Me.chk_canldopc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc3.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc3.Name = "chk_canldopc3"
        Me.chk_canldopc3.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc3.TabIndex = 44
        Me.chk_canldopc3.Text = "Cancelado"
        Me.chk_canldopc3.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc3
        '
        Me.Lbl_idreg_pc3.AutoSize = True
        Me.Lbl_idreg_pc3.Location = New System.Drawing.Point(826, 11)
        Me.Lbl_idreg_pc3.Name = "Lbl_idreg_pc3"
        Me.Lbl_idreg_pc3.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc3.TabIndex = 42
        Me.Lbl_idreg_pc3.Text = "000000"
        '
        'Lbl_pc3
        '
        Me.Lbl_pc3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc3.Location = New System.Drawing.Point(5, 5)
        Me.Lbl_pc3.Name = "Lbl_pc3"
        Me.Lbl_pc3.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc3.TabIndex = 30
        Me.Lbl_pc3.Text = "PC-03"
        '
        'Panelpc2
        '
        Me.Panelpc2.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc2.Controls.Add(Me.cantidad2)
        Me.Panelpc2.Controls.Add(Me.lbl_Pc02_TotalMinuto)
        Me.Panelpc2.Controls.Add(Me.Btn_VerConsumopc2)
        Me.Panelpc2.Controls.Add(Me.Btn_MasIngresopc2)
        Me.Panelpc2.Controls.Add(Me.Btn_Anulrpc2)
        Me.Panelpc2.Controls.Add(Me.Btn_Stoppc2)
        Me.Panelpc2.Controls.Add(Me.Btn_startpc2)
        Me.Panelpc2.Controls.Add(Me.Lbl_Cro_pc2)
        Me.Panelpc2.Controls.Add(Me.Lbl_HI_pc2)
        Me.Panelpc2.Controls.Add(Me.chk_canldopc2)
        Me.Panelpc2.Controls.Add(Me.Lbl_idreg_pc2)
        Me.Panelpc2.Controls.Add(Me.Lbl_pc2)
        Me.Panelpc2.Location = New System.Drawing.Point(6, 43)
        Me.Panelpc2.Name = "Panelpc2"
        Me.Panelpc2.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc2.TabIndex = 46
        '
        'cantidad2
        '
        Me.cantidad2.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.cantidad2.CaptionStyle.CaptionSize = 0
        Me.cantidad2.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.cantidad2.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.cantidad2.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.cantidad2.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.cantidad2.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cantidad2.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.cantidad2.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.cantidad2.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.cantidad2.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.cantidad2.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxSelectionStyles29.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles29.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.cantidad2.DropDownItemSelectionStyle = ELListBoxSelectionStyles29
        Me.cantidad2.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Flat
        Me.cantidad2.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cantidad2.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cantidad2.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxItem158.Description = "Tiempo Tolerancia"
        ELListBoxItem158.Value = "2"
        ELListBoxItem159.Value = "15"
        ELListBoxItem160.Description = "Media hora"
        ELListBoxItem160.Value = "30"
        ELListBoxItem161.Value = "45"
        ELListBoxItem162.Description = "Una hora"
        ELListBoxItem162.Value = "60"
        ELListBoxItem163.Description = "Tiempo Libre"
        ELListBoxItem163.Value = "0"
        Me.cantidad2.Items.Add(ELListBoxItem158)
        Me.cantidad2.Items.Add(ELListBoxItem159)
        Me.cantidad2.Items.Add(ELListBoxItem160)
        Me.cantidad2.Items.Add(ELListBoxItem161)
        Me.cantidad2.Items.Add(ELListBoxItem162)
        Me.cantidad2.Items.Add(ELListBoxItem163)
        Me.cantidad2.Location = New System.Drawing.Point(69, 3)
        Me.cantidad2.Name = "cantidad2"
        Me.cantidad2.Size = New System.Drawing.Size(99, 27)
        Me.cantidad2.TabIndex = 72
        '
        'lbl_Pc02_TotalMinuto
        '
        Me.lbl_Pc02_TotalMinuto.AutoSize = True
        Me.lbl_Pc02_TotalMinuto.Location = New System.Drawing.Point(895, 9)
        Me.lbl_Pc02_TotalMinuto.Name = "lbl_Pc02_TotalMinuto"
        Me.lbl_Pc02_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc02_TotalMinuto.TabIndex = 70
        Me.lbl_Pc02_TotalMinuto.Text = "00"
        '
        'Btn_VerConsumopc2
        '
        Me.Btn_VerConsumopc2.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc2.Image = CType(resources.GetObject("Btn_VerConsumopc2.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc2.Location = New System.Drawing.Point(476, 3)
        Me.Btn_VerConsumopc2.Name = "Btn_VerConsumopc2"
        Me.Btn_VerConsumopc2.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc2.TabIndex = 52
        Me.Btn_VerConsumopc2.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc2
        '
        Me.Btn_MasIngresopc2.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc2.Image = CType(resources.GetObject("Btn_MasIngresopc2.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc2.Location = New System.Drawing.Point(428, 3)
        Me.Btn_MasIngresopc2.Name = "Btn_MasIngresopc2"
        Me.Btn_MasIngresopc2.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc2.TabIndex = 51
        Me.Btn_MasIngresopc2.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc2
        '
        Me.Btn_Anulrpc2.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc2.Image = CType(resources.GetObject("Btn_Anulrpc2.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc2.Location = New System.Drawing.Point(380, 1)
        Me.Btn_Anulrpc2.Name = "Btn_Anulrpc2"
        Me.Btn_Anulrpc2.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc2.TabIndex = 50
        Me.Btn_Anulrpc2.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc2
        '
        Me.Btn_Stoppc2.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc2.Image = CType(resources.GetObject("Btn_Stoppc2.Image"), System.Drawing.Image)
        Me.Btn_Stoppc2.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc2.Name = "Btn_Stoppc2"
        Me.Btn_Stoppc2.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc2.TabIndex = 49
        Me.Btn_Stoppc2.UseVisualStyleBackColor = True
        '
        'Btn_startpc2
        '
        Me.Btn_startpc2.FlatAppearance.BorderSize = 0
        Me.Btn_startpc2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc2.Image = CType(resources.GetObject("Btn_startpc2.Image"), System.Drawing.Image)
        Me.Btn_startpc2.Location = New System.Drawing.Point(284, 1)
        Me.Btn_startpc2.Name = "Btn_startpc2"
        Me.Btn_startpc2.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc2.TabIndex = 48
        Me.Btn_startpc2.UseVisualStyleBackColor = True
        '
        'Lbl_Cro_pc2
        '
        Me.Lbl_Cro_pc2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cro_pc2.Location = New System.Drawing.Point(682, 5)
        Me.Lbl_Cro_pc2.Name = "Lbl_Cro_pc2"
        Me.Lbl_Cro_pc2.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_Cro_pc2.TabIndex = 33
        Me.Lbl_Cro_pc2.Text = "00:00:00"
        Me.Lbl_Cro_pc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc2
        '
        Me.Lbl_HI_pc2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc2.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc2.Name = "Lbl_HI_pc2"
        Me.Lbl_HI_pc2.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc2.TabIndex = 32
        Me.Lbl_HI_pc2.Text = "00:00:00"
        Me.Lbl_HI_pc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chk_canldopc2
        '
        Me.chk_canldopc2.AutoSize = True
        Me.chk_canldopc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc2.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc2.Name = "chk_canldopc2"
        Me.chk_canldopc2.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc2.TabIndex = 43
        Me.chk_canldopc2.Text = "Cancelado"
        Me.chk_canldopc2.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc2
        '
        Me.Lbl_idreg_pc2.AutoSize = True
        Me.Lbl_idreg_pc2.Location = New System.Drawing.Point(826, 9)
        Me.Lbl_idreg_pc2.Name = "Lbl_idreg_pc2"
        Me.Lbl_idreg_pc2.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc2.TabIndex = 42
        Me.Lbl_idreg_pc2.Text = "000000"
        '
        'Lbl_pc2
        '
        Me.Lbl_pc2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc2.Location = New System.Drawing.Point(5, 5)
        Me.Lbl_pc2.Name = "Lbl_pc2"
        Me.Lbl_pc2.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc2.TabIndex = 30
        Me.Lbl_pc2.Text = "PC-02"
        '
        'Panelpc1
        '
        Me.Panelpc1.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc1.Controls.Add(Me.cantidad1)
        Me.Panelpc1.Controls.Add(Me.lbl_Pc01_TotalMinuto)
        Me.Panelpc1.Controls.Add(Me.Btn_VerConsumopc1)
        Me.Panelpc1.Controls.Add(Me.Btn_MasIngresopc1)
        Me.Panelpc1.Controls.Add(Me.Btn_Anulrpc1)
        Me.Panelpc1.Controls.Add(Me.Btn_Stoppc1)
        Me.Panelpc1.Controls.Add(Me.Btn_startpc1)
        Me.Panelpc1.Controls.Add(Me.Lbl_Cro_pc1)
        Me.Panelpc1.Controls.Add(Me.Lbl_HI_pc1)
        Me.Panelpc1.Controls.Add(Me.chk_canldopc1)
        Me.Panelpc1.Controls.Add(Me.Lbl_idreg_pc1)
        Me.Panelpc1.Controls.Add(Me.lbl_pc1)
        Me.Panelpc1.Location = New System.Drawing.Point(6, 3)
        Me.Panelpc1.Name = "Panelpc1"
        Me.Panelpc1.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc1.TabIndex = 45
        '
        'cantidad1
        '
        Me.cantidad1.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.cantidad1.CaptionStyle.CaptionSize = 0
        Me.cantidad1.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.cantidad1.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.cantidad1.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.cantidad1.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.cantidad1.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cantidad1.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.cantidad1.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.cantidad1.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.cantidad1.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.cantidad1.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxSelectionStyles32.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles32.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.cantidad1.DropDownItemSelectionStyle = ELListBoxSelectionStyles32
        Me.cantidad1.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Flat
        Me.cantidad1.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cantidad1.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cantidad1.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        ELListBoxItem164.Description = "Tiempo Tolerancia"
        ELListBoxItem164.Value = "2"
        ELListBoxItem165.Value = "15"
        ELListBoxItem166.Description = "Media hora"
        ELListBoxItem166.Value = "30"
        ELListBoxItem167.Value = "45"
        ELListBoxItem168.Description = "Una hora"
        ELListBoxItem168.Value = "60"
        ELListBoxItem169.Description = "Tiempo Libre"
        ELListBoxItem169.Value = "0"
        Me.cantidad1.Items.Add(ELListBoxItem164)
        Me.cantidad1.Items.Add(ELListBoxItem165)
        Me.cantidad1.Items.Add(ELListBoxItem166)
        Me.cantidad1.Items.Add(ELListBoxItem167)
        Me.cantidad1.Items.Add(ELListBoxItem168)
        Me.cantidad1.Items.Add(ELListBoxItem169)
        Me.cantidad1.Location = New System.Drawing.Point(68, 4)
        Me.cantidad1.Name = "cantidad1"
        Me.cantidad1.Size = New System.Drawing.Size(99, 27)
        Me.cantidad1.TabIndex = 71
        Me.Tool_infos.SetToolTip(Me.cantidad1, "Ingrese la cantidad de Tiempo a alquilar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Puedes ingresar de 2 - 60 mi" & _
                "nutos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "En caso sea tiempo Libre; Sólo ingresa Cero [0]")
        '
        'lbl_Pc01_TotalMinuto
        '
        Me.lbl_Pc01_TotalMinuto.AutoSize = True
        Me.lbl_Pc01_TotalMinuto.Location = New System.Drawing.Point(895, 11)
        Me.lbl_Pc01_TotalMinuto.Name = "lbl_Pc01_TotalMinuto"
        Me.lbl_Pc01_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc01_TotalMinuto.TabIndex = 69
        Me.lbl_Pc01_TotalMinuto.Text = "00"
        Me.Tool_infos.SetToolTip(Me.lbl_Pc01_TotalMinuto, "Cantidad en Minutos Transcurridos")
        '
        'Btn_VerConsumopc1
        '
        Me.Btn_VerConsumopc1.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc1.Image = CType(resources.GetObject("Btn_VerConsumopc1.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc1.Location = New System.Drawing.Point(476, 2)
        Me.Btn_VerConsumopc1.Name = "Btn_VerConsumopc1"
        Me.Btn_VerConsumopc1.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc1.TabIndex = 47
        Me.Tool_infos.SetToolTip(Me.Btn_VerConsumopc1, "Sirve para ver el consumo actual del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cliente. y para cobrar y finaliz" & _
                "ar todo.")
        Me.Btn_VerConsumopc1.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc1
        '
        Me.Btn_MasIngresopc1.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc1.Image = CType(resources.GetObject("Btn_MasIngresopc1.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc1.Location = New System.Drawing.Point(428, 2)
        Me.Btn_MasIngresopc1.Name = "Btn_MasIngresopc1"
        Me.Btn_MasIngresopc1.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc1.TabIndex = 46
        Me.Tool_infos.SetToolTip(Me.Btn_MasIngresopc1, "Agrega un consumo extra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del usuario." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pue" & _
                "de que pida una galleta, impresion " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o lo que sea que ofrescas" & _
                " en tu cyber." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Btn_MasIngresopc1.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc1
        '
        Me.Btn_Anulrpc1.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc1.Image = CType(resources.GetObject("Btn_Anulrpc1.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc1.Location = New System.Drawing.Point(380, 3)
        Me.Btn_Anulrpc1.Name = "Btn_Anulrpc1"
        Me.Btn_Anulrpc1.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc1.TabIndex = 45
        Me.Tool_infos.SetToolTip(Me.Btn_Anulrpc1, "Anula, limpia y libera todo")
        Me.Btn_Anulrpc1.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc1
        '
        Me.Btn_Stoppc1.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc1.Image = CType(resources.GetObject("Btn_Stoppc1.Image"), System.Drawing.Image)
        Me.Btn_Stoppc1.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc1.Name = "Btn_Stoppc1"
        Me.Btn_Stoppc1.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc1.TabIndex = 44
        Me.Tool_infos.SetToolTip(Me.Btn_Stoppc1, "Pausa de forma temporal al cronometro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Btn_Stoppc1.UseVisualStyleBackColor = True
        '
        'Btn_startpc1
        '
        Me.Btn_startpc1.FlatAppearance.BorderSize = 0
        Me.Btn_startpc1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc1.Image = CType(resources.GetObject("Btn_startpc1.Image"), System.Drawing.Image)
        Me.Btn_startpc1.Location = New System.Drawing.Point(284, 3)
        Me.Btn_startpc1.Name = "Btn_startpc1"
        Me.Btn_startpc1.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc1.TabIndex = 43
        Me.Tool_infos.SetToolTip(Me.Btn_startpc1, "Clic para poner en Marcha el cronometro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o para reiniciar el cronometro paus" & _
                "ado")
        Me.Btn_startpc1.UseVisualStyleBackColor = True
        '
        'Lbl_Cro_pc1
        '
        Me.Lbl_Cro_pc1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cro_pc1.Location = New System.Drawing.Point(682, 4)
        Me.Lbl_Cro_pc1.Name = "Lbl_Cro_pc1"
        Me.Lbl_Cro_pc1.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_Cro_pc1.TabIndex = 26
        Me.Lbl_Cro_pc1.Text = "00:00:00"
        Me.Lbl_Cro_pc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tool_infos.SetToolTip(Me.Lbl_Cro_pc1, "Cronometro " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esto es el tiempo en ejecucion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del cliente")
        '
        'Lbl_HI_pc1
        '
        Me.Lbl_HI_pc1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc1.Location = New System.Drawing.Point(552, 4)
        Me.Lbl_HI_pc1.Name = "Lbl_HI_pc1"
        Me.Lbl_HI_pc1.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc1.TabIndex = 25
        Me.Lbl_HI_pc1.Text = "00:00:00"
        Me.Lbl_HI_pc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tool_infos.SetToolTip(Me.Lbl_HI_pc1, "Esto es la hora en que el  usuario empezó.")
        '
        'chk_canldopc1
        '
        Me.chk_canldopc1.AutoSize = True
        Me.chk_canldopc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc1.Location = New System.Drawing.Point(184, 7)
        Me.chk_canldopc1.Name = "chk_canldopc1"
        Me.chk_canldopc1.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc1.TabIndex = 42
        Me.chk_canldopc1.Text = "Cancelado"
        Me.Tool_infos.SetToolTip(Me.chk_canldopc1, "Marca esta opcion cuando el Cliente," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "paga por adelantado")
        Me.chk_canldopc1.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc1
        '
        Me.Lbl_idreg_pc1.AutoSize = True
        Me.Lbl_idreg_pc1.Location = New System.Drawing.Point(826, 10)
        Me.Lbl_idreg_pc1.Name = "Lbl_idreg_pc1"
        Me.Lbl_idreg_pc1.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc1.TabIndex = 41
        Me.Lbl_idreg_pc1.Text = "000000"
        Me.Tool_infos.SetToolTip(Me.Lbl_idreg_pc1, "Codigo del registro")
        '
        'lbl_pc1
        '
        Me.lbl_pc1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pc1.Location = New System.Drawing.Point(4, 5)
        Me.lbl_pc1.Name = "lbl_pc1"
        Me.lbl_pc1.Size = New System.Drawing.Size(56, 23)
        Me.lbl_pc1.TabIndex = 23
        Me.lbl_pc1.Text = "PC-01"
        '
        'Lbl_id_Prod
        '
        Me.Lbl_id_Prod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_id_Prod.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_id_Prod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_id_Prod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_id_Prod.Location = New System.Drawing.Point(1175, 268)
        Me.Lbl_id_Prod.Name = "Lbl_id_Prod"
        Me.Lbl_id_Prod.Size = New System.Drawing.Size(81, 28)
        Me.Lbl_id_Prod.TabIndex = 67
        Me.Lbl_id_Prod.Text = "001"
        Me.Lbl_id_Prod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panelpc16
        '
        Me.Panelpc16.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc16.Controls.Add(Me.lbl_Pc16_TotalMinuto)
        Me.Panelpc16.Controls.Add(Me.Cantidad16)
        Me.Panelpc16.Controls.Add(Me.Btn_VerConsumopc16)
        Me.Panelpc16.Controls.Add(Me.Btn_MasIngresopc16)
        Me.Panelpc16.Controls.Add(Me.Btn_Anulrpc16)
        Me.Panelpc16.Controls.Add(Me.Btn_Stoppc16)
        Me.Panelpc16.Controls.Add(Me.Btn_startpc16)
        Me.Panelpc16.Controls.Add(Me.chk_canldopc16)
        Me.Panelpc16.Controls.Add(Me.Lbl_idreg_pc16)
        Me.Panelpc16.Controls.Add(Me.Lbl_cro_pc16)
        Me.Panelpc16.Controls.Add(Me.Lbl_HI_pc16)
        Me.Panelpc16.Controls.Add(Me.Label36)
        Me.Panelpc16.Enabled = False
        Me.Panelpc16.Location = New System.Drawing.Point(7, 595)
        Me.Panelpc16.Name = "Panelpc16"
        Me.Panelpc16.Size = New System.Drawing.Size(937, 35)
        Me.Panelpc16.TabIndex = 60
        '
        'lbl_Pc16_TotalMinuto
        '
        Me.lbl_Pc16_TotalMinuto.AutoSize = True
        Me.lbl_Pc16_TotalMinuto.Location = New System.Drawing.Point(903, 10)
        Me.lbl_Pc16_TotalMinuto.Name = "lbl_Pc16_TotalMinuto"
        Me.lbl_Pc16_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc16_TotalMinuto.TabIndex = 87
        Me.lbl_Pc16_TotalMinuto.Text = "00"
        '
        'Cantidad16
        '
        Me.Cantidad16.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.Cantidad16.CaptionStyle.CaptionSize = 0
        Me.Cantidad16.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad16.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad16.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ColorTable2k714
        Me.Cantidad16.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad16.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad16.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad16.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad16.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
    End Sub

End Class
