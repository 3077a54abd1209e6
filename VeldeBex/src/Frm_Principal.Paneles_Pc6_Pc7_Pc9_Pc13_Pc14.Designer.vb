Partial Class Frm_Principal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Principal))
        Dim ELListBoxSelectionStyles2 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem2 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem6 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem7 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem8 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem9 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles6 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem11 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem12 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem13 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem14 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem15 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem16 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles7 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem17 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem18 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem19 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem20 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem21 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem22 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles8 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem23 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem24 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem25 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem26 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem27 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem28 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        '
        'Btn_MasIngresopc14
        '
        Me.Btn_MasIngresopc14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc14.Image = My.Resources.Resources.mas_20
        Me.Btn_MasIngresopc14.Location = New System.Drawing.Point(428, 2)
        Me.Btn_MasIngresopc14.Name = "Btn_MasIngresopc14"
        Me.Btn_MasIngresopc14.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc14.TabIndex = 66
        Me.Btn_MasIngresopc14.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc14
        '
        Me.Btn_Anulrpc14.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc14.Image = My.Resources.Resources.Delete_20
        Me.Btn_Anulrpc14.Location = New System.Drawing.Point(380, 3)
        Me.Btn_Anulrpc14.Name = "Btn_Anulrpc14"
        Me.Btn_Anulrpc14.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc14.TabIndex = 65
        Me.Btn_Anulrpc14.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc14
        '
        Me.Btn_Stoppc14.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc14.Image = My.Resources.Resources.Pause_20
        Me.Btn_Stoppc14.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc14.Name = "Btn_Stoppc14"
        Me.Btn_Stoppc14.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc14.TabIndex = 64
        Me.Btn_Stoppc14.UseVisualStyleBackColor = True
        '
        'Btn_startpc14
        '
        Me.Btn_startpc14.FlatAppearance.BorderSize = 0
        Me.Btn_startpc14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc14.Image = My.Resources.Resources.play_20
        Me.Btn_startpc14.Location = New System.Drawing.Point(284, 3)
        Me.Btn_startpc14.Name = "Btn_startpc14"
        Me.Btn_startpc14.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc14.TabIndex = 63
        Me.Btn_startpc14.UseVisualStyleBackColor = True
        '
        'chk_canldopc14
        '
        Me.chk_canldopc14.AutoSize = True
        Me.chk_canldopc14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc14.Location = New System.Drawing.Point(184, 8)
        Me.chk_canldopc14.Name = "chk_canldopc14"
        Me.chk_canldopc14.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc14.TabIndex = 62
        Me.chk_canldopc14.Text = "Cancelado"
        Me.chk_canldopc14.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc14
        '
        Me.Lbl_idreg_pc14.AutoSize = True
        Me.Lbl_idreg_pc14.Location = New System.Drawing.Point(826, 10)
        Me.Lbl_idreg_pc14.Name = "Lbl_idreg_pc14"
        Me.Lbl_idreg_pc14.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc14.TabIndex = 42
        Me.Lbl_idreg_pc14.Text = "000000"
        '
        'Lbl_cro_pc14
        '
        Me.Lbl_cro_pc14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc14.Location = New System.Drawing.Point(682, 4)
        Me.Lbl_cro_pc14.Name = "Lbl_cro_pc14"
        Me.Lbl_cro_pc14.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc14.TabIndex = 33
        Me.Lbl_cro_pc14.Text = "00:00:00"
        Me.Lbl_cro_pc14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc14
        '
        Me.Lbl_HI_pc14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc14.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc14.Name = "Lbl_HI_pc14"
        Me.Lbl_HI_pc14.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc14.TabIndex = 32
        Me.Lbl_HI_pc14.Text = "00:00:00"
        Me.Lbl_HI_pc14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(4, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 23)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "PC-14"
        '
        'Panelpc13
        '
        Me.Panelpc13.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc13.Controls.Add(Me.lbl_Pc13_TotalMinuto)
        Me.Panelpc13.Controls.Add(Me.Cantidad13)
        Me.Panelpc13.Controls.Add(Me.Btn_VerConsumopc13)
        Me.Panelpc13.Controls.Add(Me.Btn_MasIngresopc13)
        Me.Panelpc13.Controls.Add(Me.Btn_Anulrpc13)
        Me.Panelpc13.Controls.Add(Me.Btn_Stoppc13)
        Me.Panelpc13.Controls.Add(Me.Btn_startpc13)
        Me.Panelpc13.Controls.Add(Me.chk_canldopc13)
        Me.Panelpc13.Controls.Add(Me.Lbl_idreg_pc13)
        Me.Panelpc13.Controls.Add(Me.Lbl_cro_pc13)
        Me.Panelpc13.Controls.Add(Me.Lbl_HI_pc13)
        Me.Panelpc13.Controls.Add(Me.Label13)
        Me.Panelpc13.Enabled = False
        Me.Panelpc13.Location = New System.Drawing.Point(6, 480)
        Me.Panelpc13.Name = "Panelpc13"
        Me.Panelpc13.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc13.TabIndex = 57
        '
        'lbl_Pc13_TotalMinuto
        '
        Me.lbl_Pc13_TotalMinuto.AutoSize = True
        Me.lbl_Pc13_TotalMinuto.Location = New System.Drawing.Point(896, 12)
        Me.lbl_Pc13_TotalMinuto.Name = "lbl_Pc13_TotalMinuto"
        Me.lbl_Pc13_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc13_TotalMinuto.TabIndex = 84
        Me.lbl_Pc13_TotalMinuto.Text = "00"
        '
        'Cantidad13
        '
        Me.Cantidad13.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad13.CaptionStyle.CaptionSize = 0
        Me.Cantidad13.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad13.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad13.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad13.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad13.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad13.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad13.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad13.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad13.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad13.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles2.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles2.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad13.DropDownItemSelectionStyle = ELListBoxSelectionStyles2
        Me.Cantidad13.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Solid
        Me.Cantidad13.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad13.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad13.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem1.Description = "Tiempo Tolerancia"
        ELListBoxItem1.Value = "2"
        ELListBoxItem2.Value = "15"
        ELListBoxItem6.Description = "Media hora"
        ELListBoxItem6.Value = "30"
        ELListBoxItem7.Value = "45"
        ELListBoxItem8.Description = "Una hora"
        ELListBoxItem8.Value = "60"
        ELListBoxItem9.Description = "Tiempo Libre"
        ELListBoxItem9.Value = "0"
        Me.Cantidad13.Items.Add(ELListBoxItem1)
        Me.Cantidad13.Items.Add(ELListBoxItem2)
        Me.Cantidad13.Items.Add(ELListBoxItem6)
        Me.Cantidad13.Items.Add(ELListBoxItem7)
        Me.Cantidad13.Items.Add(ELListBoxItem8)
        Me.Cantidad13.Items.Add(ELListBoxItem9)
        Me.Cantidad13.Location = New System.Drawing.Point(69, 4)
        Me.Cantidad13.Name = "Cantidad13"
        Me.Cantidad13.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad13.TabIndex = 83
        '
        'Btn_VerConsumopc13
        '
        Me.Btn_VerConsumopc13.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc13.Image = CType(resources.GetObject("Btn_VerConsumopc13.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc13.Location = New System.Drawing.Point(476, 1)
        Me.Btn_VerConsumopc13.Name = "Btn_VerConsumopc13"
        Me.Btn_VerConsumopc13.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc13.TabIndex = 67
        Me.Btn_VerConsumopc13.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc13
        '
        Me.Btn_MasIngresopc13.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc13.Image = My.Resources.Resources.mas_20
        Me.Btn_MasIngresopc13.Location = New System.Drawing.Point(428, 1)
        Me.Btn_MasIngresopc13.Name = "Btn_MasIngresopc13"
        Me.Btn_MasIngresopc13.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc13.TabIndex = 66
        Me.Btn_MasIngresopc13.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc13
        '
        Me.Btn_Anulrpc13.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc13.Image = My.Resources.Resources.Delete_20
        Me.Btn_Anulrpc13.Location = New System.Drawing.Point(380, 2)
        Me.Btn_Anulrpc13.Name = "Btn_Anulrpc13"
        Me.Btn_Anulrpc13.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc13.TabIndex = 65
        Me.Btn_Anulrpc13.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc13
        '
        Me.Btn_Stoppc13.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc13.Image = My.Resources.Resources.Pause_20
        Me.Btn_Stoppc13.Location = New System.Drawing.Point(332, 1)
        Me.Btn_Stoppc13.Name = "Btn_Stoppc13"
        Me.Btn_Stoppc13.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc13.TabIndex = 64
        Me.Btn_Stoppc13.UseVisualStyleBackColor = True
        '
        'Btn_startpc13
        '
        Me.Btn_startpc13.FlatAppearance.BorderSize = 0
        Me.Btn_startpc13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc13.Image = My.Resources.Resources.play_20
        Me.Btn_startpc13.Location = New System.Drawing.Point(284, 2)
        Me.Btn_startpc13.Name = "Btn_startpc13"
        Me.Btn_startpc13.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc13.TabIndex = 63
        Me.Btn_startpc13.UseVisualStyleBackColor = True
        '
        'chk_canldopc13
        '
        Me.chk_canldopc13.AutoSize = True
        Me.chk_canldopc13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc13.Location = New System.Drawing.Point(184, 8)
        Me.chk_canldopc13.Name = "chk_canldopc13"
        Me.chk_canldopc13.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc13.TabIndex = 62
        Me.chk_canldopc13.Text = "Cancelado"
        Me.chk_canldopc13.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc13
        '
        Me.Lbl_idreg_pc13.AutoSize = True
        Me.Lbl_idreg_pc13.Location = New System.Drawing.Point(826, 10)
        Me.Lbl_idreg_pc13.Name = "Lbl_idreg_pc13"
        Me.Lbl_idreg_pc13.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc13.TabIndex = 42
        Me.Lbl_idreg_pc13.Text = "000000"
        '
        'Lbl_cro_pc13
        '
        Me.Lbl_cro_pc13.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc13.Location = New System.Drawing.Point(682, 4)
        Me.Lbl_cro_pc13.Name = "Lbl_cro_pc13"
        Me.Lbl_cro_pc13.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc13.TabIndex = 33
        Me.Lbl_cro_pc13.Text = "00:00:00"
        Me.Lbl_cro_pc13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc13
        '
        Me.Lbl_HI_pc13.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc13.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc13.Name = "Lbl_HI_pc13"
        Me.Lbl_HI_pc13.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc13.TabIndex = 32
        Me.Lbl_HI_pc13.Text = "00:00:00"
        Me.Lbl_HI_pc13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 23)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "PC-13"
        '
        'Panelpc9
        '
        Me.Panelpc9.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc9.Controls.Add(Me.lbl_Pc09_TotalMinuto)
        Me.Panelpc9.Controls.Add(Me.Cantidad9)
        Me.Panelpc9.Controls.Add(Me.Btn_VerConsumopc9)
        Me.Panelpc9.Controls.Add(Me.Btn_MasIngresopc9)
        Me.Panelpc9.Controls.Add(Me.Btn_Anulrpc9)
        Me.Panelpc9.Controls.Add(Me.Btn_Stoppc9)
        Me.Panelpc9.Controls.Add(Me.Btn_startpc9)
        Me.Panelpc9.Controls.Add(Me.chk_canldopc9)
        Me.Panelpc9.Controls.Add(Me.Lbl_idreg_pc9)
        Me.Panelpc9.Controls.Add(Me.Lbl_cro_pc9)
        Me.Panelpc9.Controls.Add(Me.Lbl_HI_pc9)
        Me.Panelpc9.Controls.Add(Me.Lbl_pc9)
        Me.Panelpc9.Enabled = False
        Me.Panelpc9.Location = New System.Drawing.Point(6, 324)
        Me.Panelpc9.Name = "Panelpc9"
        Me.Panelpc9.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc9.TabIndex = 53
        '
        'lbl_Pc09_TotalMinuto
        '
        Me.lbl_Pc09_TotalMinuto.AutoSize = True
        Me.lbl_Pc09_TotalMinuto.Location = New System.Drawing.Point(895, 12)
        Me.lbl_Pc09_TotalMinuto.Name = "lbl_Pc09_TotalMinuto"
        Me.lbl_Pc09_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc09_TotalMinuto.TabIndex = 80
        Me.lbl_Pc09_TotalMinuto.Text = "00"
        '
        'Cantidad9
        '
        Me.Cantidad9.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad9.CaptionStyle.CaptionSize = 0
        Me.Cantidad9.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad9.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad9.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad9.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad9.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cantidad9.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad9.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad9.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad9.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad9.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles6.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles6.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad9.DropDownItemSelectionStyle = ELListBoxSelectionStyles6
        Me.Cantidad9.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Solid
        Me.Cantidad9.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad9.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad9.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem11.Description = "Tiempo Tolerancia"
        ELListBoxItem11.Value = "2"
        ELListBoxItem12.Value = "15"
        ELListBoxItem13.Description = "Media hora"
        ELListBoxItem13.Value = "30"
        ELListBoxItem14.Value = "45"
        ELListBoxItem15.Description = "Una hora"
        ELListBoxItem15.Value = "60"
        ELListBoxItem16.Description = "Tiempo Libre"
        ELListBoxItem16.Value = "0"
        Me.Cantidad9.Items.Add(ELListBoxItem11)
        Me.Cantidad9.Items.Add(ELListBoxItem12)
        Me.Cantidad9.Items.Add(ELListBoxItem13)
        Me.Cantidad9.Items.Add(ELListBoxItem14)
        Me.Cantidad9.Items.Add(ELListBoxItem15)
        Me.Cantidad9.Items.Add(ELListBoxItem16)
        Me.Cantidad9.Location = New System.Drawing.Point(68, 2)
        Me.Cantidad9.Name = "Cantidad9"
        Me.Cantidad9.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad9.TabIndex = 79
        '
        'Btn_VerConsumopc9
        '
        Me.Btn_VerConsumopc9.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc9.Image = CType(resources.GetObject("Btn_VerConsumopc9.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc9.Location = New System.Drawing.Point(476, 3)
        Me.Btn_VerConsumopc9.Name = "Btn_VerConsumopc9"
        Me.Btn_VerConsumopc9.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc9.TabIndex = 61
        Me.Btn_VerConsumopc9.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc9
        '
        Me.Btn_MasIngresopc9.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc9.Image = CType(resources.GetObject("Btn_MasIngresopc9.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc9.Location = New System.Drawing.Point(428, 3)
        Me.Btn_MasIngresopc9.Name = "Btn_MasIngresopc9"
        Me.Btn_MasIngresopc9.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc9.TabIndex = 60
        Me.Btn_MasIngresopc9.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc9
        '
        Me.Btn_Anulrpc9.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc9.Image = CType(resources.GetObject("Btn_Anulrpc9.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc9.Location = New System.Drawing.Point(380, 4)
        Me.Btn_Anulrpc9.Name = "Btn_Anulrpc9"
        Me.Btn_Anulrpc9.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc9.TabIndex = 59
        Me.Btn_Anulrpc9.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc9
        '
        Me.Btn_Stoppc9.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc9.Image = CType(resources.GetObject("Btn_Stoppc9.Image"), System.Drawing.Image)
        Me.Btn_Stoppc9.Location = New System.Drawing.Point(332, 3)
        Me.Btn_Stoppc9.Name = "Btn_Stoppc9"
        Me.Btn_Stoppc9.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc9.TabIndex = 58
        Me.Btn_Stoppc9.UseVisualStyleBackColor = True
        '
        'Btn_startpc9
        '
        Me.Btn_startpc9.FlatAppearance.BorderSize = 0
        Me.Btn_startpc9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc9.Image = My.Resources.Resources.play_20
        Me.Btn_startpc9.Location = New System.Drawing.Point(284, 4)
        Me.Btn_startpc9.Name = "Btn_startpc9"
        Me.Btn_startpc9.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc9.TabIndex = 57
        Me.Btn_startpc9.UseVisualStyleBackColor = True
        '
        'chk_canldopc9
        '
        Me.chk_canldopc9.AutoSize = True
        Me.chk_canldopc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc9.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc9.Name = "chk_canldopc9"
        Me.chk_canldopc9.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc9.TabIndex = 56
        Me.chk_canldopc9.Text = "Cancelado"
        Me.chk_canldopc9.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc9
        '
        Me.Lbl_idreg_pc9.AutoSize = True
        Me.Lbl_idreg_pc9.Location = New System.Drawing.Point(826, 12)
        Me.Lbl_idreg_pc9.Name = "Lbl_idreg_pc9"
        Me.Lbl_idreg_pc9.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc9.TabIndex = 42
        Me.Lbl_idreg_pc9.Text = "000000"
        '
        'Lbl_cro_pc9
        '
        Me.Lbl_cro_pc9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc9.Location = New System.Drawing.Point(682, 5)
        Me.Lbl_cro_pc9.Name = "Lbl_cro_pc9"
        Me.Lbl_cro_pc9.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc9.TabIndex = 33
        Me.Lbl_cro_pc9.Text = "00:00:00"
        Me.Lbl_cro_pc9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc9
        '
        Me.Lbl_HI_pc9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc9.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc9.Name = "Lbl_HI_pc9"
        Me.Lbl_HI_pc9.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc9.TabIndex = 32
        Me.Lbl_HI_pc9.Text = "00:00:00"
        Me.Lbl_HI_pc9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_pc9
        '
        Me.Lbl_pc9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc9.Location = New System.Drawing.Point(3, 5)
        Me.Lbl_pc9.Name = "Lbl_pc9"
        Me.Lbl_pc9.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc9.TabIndex = 30
        Me.Lbl_pc9.Text = "PC-09"
        '
        'Panelpc7
        '
        Me.Panelpc7.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc7.Controls.Add(Me.lbl_Pc07_TotalMinuto)
        Me.Panelpc7.Controls.Add(Me.Cantidad7)
        Me.Panelpc7.Controls.Add(Me.Btn_VerConsumopc7)
        Me.Panelpc7.Controls.Add(Me.Btn_MasIngresopc7)
        Me.Panelpc7.Controls.Add(Me.Btn_Anulrpc7)
        Me.Panelpc7.Controls.Add(Me.Btn_Stoppc7)
        Me.Panelpc7.Controls.Add(Me.Btn_startpc7)
        Me.Panelpc7.Controls.Add(Me.chk_canldopc7)
        Me.Panelpc7.Controls.Add(Me.Lbl_idreg_pc7)
        Me.Panelpc7.Controls.Add(Me.Lbl_cro_pc7)
        Me.Panelpc7.Controls.Add(Me.Lbl_HI_pc7)
        Me.Panelpc7.Controls.Add(Me.Lbl_pc7)
        Me.Panelpc7.Enabled = False
        Me.Panelpc7.Location = New System.Drawing.Point(6, 245)
        Me.Panelpc7.Name = "Panelpc7"
        Me.Panelpc7.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc7.TabIndex = 51
        '
        'lbl_Pc07_TotalMinuto
        '
        Me.lbl_Pc07_TotalMinuto.AutoSize = True
        Me.lbl_Pc07_TotalMinuto.Location = New System.Drawing.Point(895, 14)
        Me.lbl_Pc07_TotalMinuto.Name = "lbl_Pc07_TotalMinuto"
        Me.lbl_Pc07_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc07_TotalMinuto.TabIndex = 78
        Me.lbl_Pc07_TotalMinuto.Text = "00"
        '
        'Cantidad7
        '
        Me.Cantidad7.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad7.CaptionStyle.CaptionSize = 0
        Me.Cantidad7.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad7.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad7.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad7.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad7.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad7.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad7.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad7.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad7.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad7.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles7.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles7.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad7.DropDownItemSelectionStyle = ELListBoxSelectionStyles7
        Me.Cantidad7.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Solid
        Me.Cantidad7.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad7.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad7.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem17.Description = "Tiempo Tolerancia"
        ELListBoxItem17.Value = "2"
        ELListBoxItem18.Value = "15"
        ELListBoxItem19.Description = "Media hora"
        ELListBoxItem19.Value = "30"
        ELListBoxItem20.Value = "45"
        ELListBoxItem21.Description = "Una hora"
        ELListBoxItem21.Value = "60"
        ELListBoxItem22.Description = "Tiempo Libre"
        ELListBoxItem22.Value = "0"
        Me.Cantidad7.Items.Add(ELListBoxItem17)
        Me.Cantidad7.Items.Add(ELListBoxItem18)
        Me.Cantidad7.Items.Add(ELListBoxItem19)
        Me.Cantidad7.Items.Add(ELListBoxItem20)
        Me.Cantidad7.Items.Add(ELListBoxItem21)
        Me.Cantidad7.Items.Add(ELListBoxItem22)
        Me.Cantidad7.Location = New System.Drawing.Point(69, 5)
        Me.Cantidad7.Name = "Cantidad7"
        Me.Cantidad7.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad7.TabIndex = 77
        '
        'Btn_VerConsumopc7
        '
        Me.Btn_VerConsumopc7.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc7.Image = CType(resources.GetObject("Btn_VerConsumopc7.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc7.Location = New System.Drawing.Point(476, 2)
        Me.Btn_VerConsumopc7.Name = "Btn_VerConsumopc7"
        Me.Btn_VerConsumopc7.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc7.TabIndex = 57
        Me.Btn_VerConsumopc7.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc7
        '
        Me.Btn_MasIngresopc7.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc7.Image = CType(resources.GetObject("Btn_MasIngresopc7.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc7.Location = New System.Drawing.Point(428, 2)
        Me.Btn_MasIngresopc7.Name = "Btn_MasIngresopc7"
        Me.Btn_MasIngresopc7.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc7.TabIndex = 56
        Me.Btn_MasIngresopc7.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc7
        '
        Me.Btn_Anulrpc7.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc7.Image = CType(resources.GetObject("Btn_Anulrpc7.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc7.Location = New System.Drawing.Point(380, 3)
        Me.Btn_Anulrpc7.Name = "Btn_Anulrpc7"
        Me.Btn_Anulrpc7.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc7.TabIndex = 55
        Me.Btn_Anulrpc7.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc7
        '
        Me.Btn_Stoppc7.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc7.Image = CType(resources.GetObject("Btn_Stoppc7.Image"), System.Drawing.Image)
        Me.Btn_Stoppc7.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc7.Name = "Btn_Stoppc7"
        Me.Btn_Stoppc7.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc7.TabIndex = 54
        Me.Btn_Stoppc7.UseVisualStyleBackColor = True
        '
        'Btn_startpc7
        '
        Me.Btn_startpc7.FlatAppearance.BorderSize = 0
        Me.Btn_startpc7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc7.Image = CType(resources.GetObject("Btn_startpc7.Image"), System.Drawing.Image)
        Me.Btn_startpc7.Location = New System.Drawing.Point(284, 3)
        Me.Btn_startpc7.Name = "Btn_startpc7"
        Me.Btn_startpc7.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc7.TabIndex = 53
        Me.Btn_startpc7.UseVisualStyleBackColor = True
        '
        'chk_canldopc7
        '
        Me.chk_canldopc7.AutoSize = True
        Me.chk_canldopc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc7.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc7.Name = "chk_canldopc7"
        Me.chk_canldopc7.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc7.TabIndex = 52
        Me.chk_canldopc7.Text = "Cancelado"
        Me.chk_canldopc7.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc7
        '
        Me.Lbl_idreg_pc7.AutoSize = True
        Me.Lbl_idreg_pc7.Location = New System.Drawing.Point(826, 12)
        Me.Lbl_idreg_pc7.Name = "Lbl_idreg_pc7"
        Me.Lbl_idreg_pc7.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc7.TabIndex = 42
        Me.Lbl_idreg_pc7.Text = "000000"
        '
        'Lbl_cro_pc7
        '
        Me.Lbl_cro_pc7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc7.Location = New System.Drawing.Point(682, 5)
        Me.Lbl_cro_pc7.Name = "Lbl_cro_pc7"
        Me.Lbl_cro_pc7.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc7.TabIndex = 33
        Me.Lbl_cro_pc7.Text = "00:00:00"
        Me.Lbl_cro_pc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc7
        '
        Me.Lbl_HI_pc7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc7.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc7.Name = "Lbl_HI_pc7"
        Me.Lbl_HI_pc7.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc7.TabIndex = 32
        Me.Lbl_HI_pc7.Text = "00:00:00"
        Me.Lbl_HI_pc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_pc7
        '
        Me.Lbl_pc7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc7.Location = New System.Drawing.Point(4, 5)
        Me.Lbl_pc7.Name = "Lbl_pc7"
        Me.Lbl_pc7.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc7.TabIndex = 30
        Me.Lbl_pc7.Text = "PC-07"
        '
        'Panelpc6
        '
        Me.Panelpc6.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc6.Controls.Add(Me.lbl_Pc06_TotalMinuto)
        Me.Panelpc6.Controls.Add(Me.Cantidad6)
        Me.Panelpc6.Controls.Add(Me.Btn_VerConsumopc6)
        Me.Panelpc6.Controls.Add(Me.Btn_MasIngresopc6)
        Me.Panelpc6.Controls.Add(Me.Btn_Anulrpc6)
        Me.Panelpc6.Controls.Add(Me.Btn_Stoppc6)
        Me.Panelpc6.Controls.Add(Me.Btn_startpc6)
        Me.Panelpc6.Controls.Add(Me.chk_canldopc6)
        Me.Panelpc6.Controls.Add(Me.Lbl_idreg_pc6)
        Me.Panelpc6.Controls.Add(Me.Lbl_HI_pc6)
        Me.Panelpc6.Controls.Add(Me.Lbl_cro_pc6)
        Me.Panelpc6.Controls.Add(Me.Lbl_pc6)
        Me.Panelpc6.Enabled = False
        Me.Panelpc6.Location = New System.Drawing.Point(6, 205)
        Me.Panelpc6.Name = "Panelpc6"
        Me.Panelpc6.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc6.TabIndex = 50
        '
        'lbl_Pc06_TotalMinuto
        '
        Me.lbl_Pc06_TotalMinuto.AutoSize = True
        Me.lbl_Pc06_TotalMinuto.Location = New System.Drawing.Point(895, 12)
        Me.lbl_Pc06_TotalMinuto.Name = "lbl_Pc06_TotalMinuto"
        Me.lbl_Pc06_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc06_TotalMinuto.TabIndex = 77
        Me.lbl_Pc06_TotalMinuto.Text = "00"
        '
        'Cantidad6
        '
        Me.Cantidad6.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad6.CaptionStyle.CaptionSize = 0
        Me.Cantidad6.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad6.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad6.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad6.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad6.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad6.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad6.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad6.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad6.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad6.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles8.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles8.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad6.DropDownItemSelectionStyle = ELListBoxSelectionStyles8
        Me.Cantidad6.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Solid
        Me.Cantidad6.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad6.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad6.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem23.Description = "Tiempo Tolerancia"
        ELListBoxItem23.Value = "2"
        ELListBoxItem24.Value = "15"
        ELListBoxItem25.Description = "Media hora"
        ELListBoxItem25.Value = "30"
        ELListBoxItem26.Value = "45"
        ELListBoxItem27.Description = "Una hora"
        ELListBoxItem27.Value = "60"
        ELListBoxItem28.Description = "Tiempo Libre"
        ELListBoxItem28.Value = "0"
        Me.Cantidad6.Items.Add(ELListBoxItem23)
        Me.Cantidad6.Items.Add(ELListBoxItem24)
        Me.Cantidad6.Items.Add(ELListBoxItem25)
        Me.Cantidad6.Items.Add(ELListBoxItem26)
        Me.Cantidad6.Items.Add(ELListBoxItem27)
        Me.Cantidad6.Items.Add(ELListBoxItem28)
        Me.Cantidad6.Location = New System.Drawing.Point(68, 4)
        Me.Cantidad6.Name = "Cantidad6"
        Me.Cantidad6.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad6.TabIndex = 76
        '
        'Btn_VerConsumopc6
        '
        Me.Btn_VerConsumopc6.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc6.Image = CType(resources.GetObject("Btn_VerConsumopc6.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc6.Location = New System.Drawing.Point(476, 3)
        Me.Btn_VerConsumopc6.Name = "Btn_VerConsumopc6"
        Me.Btn_VerConsumopc6.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc6.TabIndex = 55
        Me.Btn_VerConsumopc6.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc6
        '
        Me.Btn_MasIngresopc6.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc6.Image = CType(resources.GetObject("Btn_MasIngresopc6.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc6.Location = New System.Drawing.Point(428, 3)
        Me.Btn_MasIngresopc6.Name = "Btn_MasIngresopc6"
        Me.Btn_MasIngresopc6.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc6.TabIndex = 54
        Me.Btn_MasIngresopc6.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc6
        '
        Me.Btn_Anulrpc6.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc6.Image = CType(resources.GetObject("Btn_Anulrpc6.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc6.Location = New System.Drawing.Point(380, 4)
        Me.Btn_Anulrpc6.Name = "Btn_Anulrpc6"
        Me.Btn_Anulrpc6.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc6.TabIndex = 53
        Me.Btn_Anulrpc6.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc6
        '
        Me.Btn_Stoppc6.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc6.Image = CType(resources.GetObject("Btn_Stoppc6.Image"), System.Drawing.Image)
        Me.Btn_Stoppc6.Location = New System.Drawing.Point(332, 3)
        Me.Btn_Stoppc6.Name = "Btn_Stoppc6"
        Me.Btn_Stoppc6.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc6.TabIndex = 52
        Me.Btn_Stoppc6.UseVisualStyleBackColor = True
        '
        'Btn_startpc6
        '
        Me.Btn_startpc6.FlatAppearance.BorderSize = 0
        Me.Btn_startpc6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc6.Image = CType(resources.GetObject("Btn_startpc6.Image"), System.Drawing.Image)
        Me.Btn_startpc6.Location = New System.Drawing.Point(284, 4)
        Me.Btn_startpc6.Name = "Btn_startpc6"
        Me.Btn_startpc6.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc6.TabIndex = 51
        Me.Btn_startpc6.UseVisualStyleBackColor = True
        '
        'chk_canldopc6
        '
        Me.chk_canldopc6.AutoSize = True
        Me.chk_canldopc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc6.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc6.Name = "chk_canldopc6"
        Me.chk_canldopc6.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc6.TabIndex = 50
        Me.chk_canldopc6.Text = "Cancelado"
    End Sub

End Class
