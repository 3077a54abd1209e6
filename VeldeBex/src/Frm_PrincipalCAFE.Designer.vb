Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Principal))
        Dim ELListBoxSelectionStyles1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem10 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem11 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem12 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem13 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem14 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem15 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles6 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem16 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem17 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem18 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem19 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem20 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem21 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles4 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem22 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem23 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem24 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem25 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem26 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem27 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Me.Cantidad16.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad16.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        ELListBoxSelectionStyles1.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles1.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad16.DropDownItemSelectionStyle = ELListBoxSelectionStyles1
        Me.Cantidad16.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.DefaultBorder
        Me.Cantidad16.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad16.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad16.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        ELListBoxItem10.Description = "Tiempo Tolerancia"
        ELListBoxItem10.Value = "2"
        ELListBoxItem11.Value = "15"
        ELListBoxItem12.Description = "Media hora"
        ELListBoxItem12.Value = "30"
        ELListBoxItem13.Value = "45"
        ELListBoxItem14.Description = "Una hora"
        ELListBoxItem14.Value = "60"
        ELListBoxItem15.Description = "Tiempo Libre"
        ELListBoxItem15.Value = "0"
        Me.Cantidad16.Items.Add(ELListBoxItem10)
        Me.Cantidad16.Items.Add(ELListBoxItem11)
        Me.Cantidad16.Items.Add(ELListBoxItem12)
        Me.Cantidad16.Items.Add(ELListBoxItem13)
        Me.Cantidad16.Items.Add(ELListBoxItem14)
        Me.Cantidad16.Items.Add(ELListBoxItem15)
        Me.Cantidad16.Location = New System.Drawing.Point(68, 3)
        Me.Cantidad16.Name = "Cantidad16"
        Me.Cantidad16.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad16.TabIndex = 86
        '
        'Btn_VerConsumopc16
        '
        Me.Btn_VerConsumopc16.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc16.Image = CType(resources.GetObject("Btn_VerConsumopc16.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc16.Location = New System.Drawing.Point(475, 3)
        Me.Btn_VerConsumopc16.Name = "Btn_VerConsumopc16"
        Me.Btn_VerConsumopc16.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc16.TabIndex = 67
        Me.Btn_VerConsumopc16.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc16
        '
        Me.Btn_MasIngresopc16.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc16.Image = My.Resources.Resources.mas_20
        Me.Btn_MasIngresopc16.Location = New System.Drawing.Point(427, 3)
        Me.Btn_MasIngresopc16.Name = "Btn_MasIngresopc16"
        Me.Btn_MasIngresopc16.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc16.TabIndex = 66
        Me.Btn_MasIngresopc16.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc16
        '
        Me.Btn_Anulrpc16.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc16.Image = My.Resources.Resources.Delete_20
        Me.Btn_Anulrpc16.Location = New System.Drawing.Point(379, 4)
        Me.Btn_Anulrpc16.Name = "Btn_Anulrpc16"
        Me.Btn_Anulrpc16.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc16.TabIndex = 65
        Me.Btn_Anulrpc16.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc16
        '
        Me.Btn_Stoppc16.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc16.Image = My.Resources.Resources.Pause_20
        Me.Btn_Stoppc16.Location = New System.Drawing.Point(331, 3)
        Me.Btn_Stoppc16.Name = "Btn_Stoppc16"
        Me.Btn_Stoppc16.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc16.TabIndex = 64
        Me.Btn_Stoppc16.UseVisualStyleBackColor = True
        '
        'Btn_startpc16
        '
        Me.Btn_startpc16.FlatAppearance.BorderSize = 0
        Me.Btn_startpc16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc16.Image = My.Resources.Resources.play_20
        Me.Btn_startpc16.Location = New System.Drawing.Point(283, 4)
        Me.Btn_startpc16.Name = "Btn_startpc16"
        Me.Btn_startpc16.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc16.TabIndex = 63
        Me.Btn_startpc16.UseVisualStyleBackColor = True
        '
        'chk_canldopc16
        '
        Me.chk_canldopc16.AutoSize = True
        Me.chk_canldopc16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc16.Location = New System.Drawing.Point(184, 8)
        Me.chk_canldopc16.Name = "chk_canldopc16"
        Me.chk_canldopc16.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc16.TabIndex = 62
        Me.chk_canldopc16.Text = "Cancelado"
        Me.chk_canldopc16.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc16
        '
        Me.Lbl_idreg_pc16.AutoSize = True
        Me.Lbl_idreg_pc16.Location = New System.Drawing.Point(826, 10)
        Me.Lbl_idreg_pc16.Name = "Lbl_idreg_pc16"
        Me.Lbl_idreg_pc16.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc16.TabIndex = 42
        Me.Lbl_idreg_pc16.Text = "000000"
        '
        'Lbl_cro_pc16
        '
        Me.Lbl_cro_pc16.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc16.Location = New System.Drawing.Point(682, 6)
        Me.Lbl_cro_pc16.Name = "Lbl_cro_pc16"
        Me.Lbl_cro_pc16.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc16.TabIndex = 33
        Me.Lbl_cro_pc16.Text = "00:00:00"
        Me.Lbl_cro_pc16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc16
        '
        Me.Lbl_HI_pc16.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc16.Location = New System.Drawing.Point(552, 6)
        Me.Lbl_HI_pc16.Name = "Lbl_HI_pc16"
        Me.Lbl_HI_pc16.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc16.TabIndex = 32
        Me.Lbl_HI_pc16.Text = "00:00:00"
        Me.Lbl_HI_pc16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(4, 5)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 23)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "PC-16"
        '
        'Panelpc15
        '
        Me.Panelpc15.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc15.Controls.Add(Me.lbl_Pc15_TotalMinuto)
        Me.Panelpc15.Controls.Add(Me.Cantidad15)
        Me.Panelpc15.Controls.Add(Me.Btn_VerConsumopc15)
        Me.Panelpc15.Controls.Add(Me.Btn_MasIngresopc15)
        Me.Panelpc15.Controls.Add(Me.Btn_Anulrpc15)
        Me.Panelpc15.Controls.Add(Me.Btn_Stoppc15)
        Me.Panelpc15.Controls.Add(Me.Btn_startpc15)
        Me.Panelpc15.Controls.Add(Me.chk_canldopc15)
        Me.Panelpc15.Controls.Add(Me.Lbl_idreg_pc15)
        Me.Panelpc15.Controls.Add(Me.Lbl_cro_pc15)
        Me.Panelpc15.Controls.Add(Me.Lbl_HI_pc15)
        Me.Panelpc15.Controls.Add(Me.Label32)
        Me.Panelpc15.Enabled = False
        Me.Panelpc15.Location = New System.Drawing.Point(6, 557)
        Me.Panelpc15.Name = "Panelpc15"
        Me.Panelpc15.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc15.TabIndex = 59
        '
        'lbl_Pc15_TotalMinuto
        '
        Me.lbl_Pc15_TotalMinuto.AutoSize = True
        Me.lbl_Pc15_TotalMinuto.Location = New System.Drawing.Point(900, 12)
        Me.lbl_Pc15_TotalMinuto.Name = "lbl_Pc15_TotalMinuto"
        Me.lbl_Pc15_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc15_TotalMinuto.TabIndex = 86
        Me.lbl_Pc15_TotalMinuto.Text = "00"
        '
        'Cantidad15
        '
        Me.Cantidad15.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        Me.Cantidad15.CaptionStyle.CaptionSize = 0
        Me.Cantidad15.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad15.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad15.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        Me.Cantidad15.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad15.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad15.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad15.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad15.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad15.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad15.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        ELListBoxSelectionStyles6.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles6.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad15.DropDownItemSelectionStyle = ELListBoxSelectionStyles6
        Me.Cantidad15.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.DefaultBorder
        Me.Cantidad15.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad15.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad15.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        ELListBoxItem16.Description = "Tiempo Tolerancia"
        ELListBoxItem16.Value = "2"
        ELListBoxItem17.Value = "15"
        ELListBoxItem18.Description = "Media hora"
        ELListBoxItem18.Value = "30"
        ELListBoxItem19.Value = "45"
        ELListBoxItem20.Description = "Una hora"
        ELListBoxItem20.Value = "60"
        ELListBoxItem21.Description = "Tiempo Libre"
        ELListBoxItem21.Value = "0"
        Me.Cantidad15.Items.Add(ELListBoxItem16)
        Me.Cantidad15.Items.Add(ELListBoxItem17)
        Me.Cantidad15.Items.Add(ELListBoxItem18)
        Me.Cantidad15.Items.Add(ELListBoxItem19)
        Me.Cantidad15.Items.Add(ELListBoxItem20)
        Me.Cantidad15.Items.Add(ELListBoxItem21)
        Me.Cantidad15.Location = New System.Drawing.Point(69, 5)
        Me.Cantidad15.Name = "Cantidad15"
        Me.Cantidad15.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad15.TabIndex = 85
        '
        'Btn_VerConsumopc15
        '
        Me.Btn_VerConsumopc15.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc15.Image = CType(resources.GetObject("Btn_VerConsumopc15.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc15.Location = New System.Drawing.Point(476, 2)
        Me.Btn_VerConsumopc15.Name = "Btn_VerConsumopc15"
        Me.Btn_VerConsumopc15.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc15.TabIndex = 67
        Me.Btn_VerConsumopc15.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc15
        '
        Me.Btn_MasIngresopc15.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc15.Image = My.Resources.Resources.mas_20
        Me.Btn_MasIngresopc15.Location = New System.Drawing.Point(428, 2)
        Me.Btn_MasIngresopc15.Name = "Btn_MasIngresopc15"
        Me.Btn_MasIngresopc15.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc15.TabIndex = 66
        Me.Btn_MasIngresopc15.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc15
        '
        Me.Btn_Anulrpc15.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc15.Image = My.Resources.Resources.Delete_20
        Me.Btn_Anulrpc15.Location = New System.Drawing.Point(380, 3)
        Me.Btn_Anulrpc15.Name = "Btn_Anulrpc15"
        Me.Btn_Anulrpc15.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc15.TabIndex = 65
        Me.Btn_Anulrpc15.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc15
        '
        Me.Btn_Stoppc15.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc15.Image = My.Resources.Resources.Pause_20
        Me.Btn_Stoppc15.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc15.Name = "Btn_Stoppc15"
        Me.Btn_Stoppc15.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc15.TabIndex = 64
        Me.Btn_Stoppc15.UseVisualStyleBackColor = True
        '
        'Btn_startpc15
        '
        Me.Btn_startpc15.FlatAppearance.BorderSize = 0
        Me.Btn_startpc15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc15.Image = My.Resources.Resources.play_20
        Me.Btn_startpc15.Location = New System.Drawing.Point(284, 3)
        Me.Btn_startpc15.Name = "Btn_startpc15"
        Me.Btn_startpc15.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc15.TabIndex = 63
        Me.Btn_startpc15.UseVisualStyleBackColor = True
        '
        'chk_canldopc15
        '
        Me.chk_canldopc15.AutoSize = True
        Me.chk_canldopc15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc15.Location = New System.Drawing.Point(184, 8)
        Me.chk_canldopc15.Name = "chk_canldopc15"
        Me.chk_canldopc15.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc15.TabIndex = 62
        Me.chk_canldopc15.Text = "Cancelado"
        Me.chk_canldopc15.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc15
        '
        Me.Lbl_idreg_pc15.AutoSize = True
        Me.Lbl_idreg_pc15.Location = New System.Drawing.Point(826, 10)
        Me.Lbl_idreg_pc15.Name = "Lbl_idreg_pc15"
        Me.Lbl_idreg_pc15.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc15.TabIndex = 42
        Me.Lbl_idreg_pc15.Text = "000000"
        '
        'Lbl_cro_pc15
        '
        Me.Lbl_cro_pc15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc15.Location = New System.Drawing.Point(682, 6)
        Me.Lbl_cro_pc15.Name = "Lbl_cro_pc15"
        Me.Lbl_cro_pc15.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc15.TabIndex = 33
        Me.Lbl_cro_pc15.Text = "00:00:00"
        Me.Lbl_cro_pc15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc15
        '
        Me.Lbl_HI_pc15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc15.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc15.Name = "Lbl_HI_pc15"
        Me.Lbl_HI_pc15.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc15.TabIndex = 32
        Me.Lbl_HI_pc15.Text = "00:00:00"
        Me.Lbl_HI_pc15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(4, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 23)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "PC-15"
        '
        'Panelpc8
        '
        Me.Panelpc8.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc8.Controls.Add(Me.lbl_Pc08_TotalMinuto)
        Me.Panelpc8.Controls.Add(Me.Cantidad8)
        Me.Panelpc8.Controls.Add(Me.Btn_VerConsumopc8)
        Me.Panelpc8.Controls.Add(Me.Btn_MasIngresopc8)
        Me.Panelpc8.Controls.Add(Me.Btn_Anulrpc8)
        Me.Panelpc8.Controls.Add(Me.Btn_Stoppc8)
        Me.Panelpc8.Controls.Add(Me.Btn_startpc8)
        Me.Panelpc8.Controls.Add(Me.chk_canldopc8)
        Me.Panelpc8.Controls.Add(Me.Lbl_idreg_pc8)
        Me.Panelpc8.Controls.Add(Me.Lbl_cro_pc8)
        Me.Panelpc8.Controls.Add(Me.Lbl_HI_pc8)
        Me.Panelpc8.Controls.Add(Me.Lbl_pc8)
        Me.Panelpc8.Enabled = False
        Me.Panelpc8.Location = New System.Drawing.Point(6, 284)
        Me.Panelpc8.Name = "Panelpc8"
        Me.Panelpc8.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc8.TabIndex = 52
        '
        'lbl_Pc08_TotalMinuto
        '
        Me.lbl_Pc08_TotalMinuto.AutoSize = True
        Me.lbl_Pc08_TotalMinuto.Location = New System.Drawing.Point(895, 12)
        Me.lbl_Pc08_TotalMinuto.Name = "lbl_Pc08_TotalMinuto"
        Me.lbl_Pc08_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc08_TotalMinuto.TabIndex = 79
        Me.lbl_Pc08_TotalMinuto.Text = "00"
        '
        'Cantidad8
        '
        Me.Cantidad8.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        Me.Cantidad8.CaptionStyle.CaptionSize = 0
        Me.Cantidad8.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad8.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad8.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        Me.Cantidad8.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad8.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad8.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad8.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad8.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad8.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad8.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        ELListBoxSelectionStyles4.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles4.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad8.DropDownItemSelectionStyle = ELListBoxSelectionStyles4
        Me.Cantidad8.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.DefaultBorder
        Me.Cantidad8.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad8.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad8.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Blue
        ELListBoxItem22.Description = "Tiempo Tolerancia"
        ELListBoxItem22.Value = "2"
        ELListBoxItem23.Value = "15"
        ELListBoxItem24.Description = "Media hora"
        ELListBoxItem24.Value = "30"
        ELListBoxItem25.Value = "45"
        ELListBoxItem26.Description = "Una hora"
        ELListBoxItem26.Value = "60"
        ELListBoxItem27.Description = "Tiempo Libre"
        ELListBoxItem27.Value = "0"
        Me.Cantidad8.Items.Add(ELListBoxItem22)
        Me.Cantidad8.Items.Add(ELListBoxItem23)
        Me.Cantidad8.Items.Add(ELListBoxItem24)
        Me.Cantidad8.Items.Add(ELListBoxItem25)
        Me.Cantidad8.Items.Add(ELListBoxItem26)
        Me.Cantidad8.Items.Add(ELListBoxItem27)
        Me.Cantidad8.Location = New System.Drawing.Point(69, 5)
        Me.Cantidad8.Name = "Cantidad8"
        Me.Cantidad8.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad8.TabIndex = 78
        '
        'Btn_VerConsumopc8
        '
        Me.Btn_VerConsumopc8.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc8.Image = CType(resources.GetObject("Btn_VerConsumopc8.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc8.Location = New System.Drawing.Point(476, 3)
        Me.Btn_VerConsumopc8.Name = "Btn_VerConsumopc8"
        Me.Btn_VerConsumopc8.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc8.TabIndex = 59
        Me.Btn_VerConsumopc8.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc8
        '
        Me.Btn_MasIngresopc8.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc8.Image = CType(resources.GetObject("Btn_MasIngresopc8.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc8.Location = New System.Drawing.Point(428, 3)
        Me.Btn_MasIngresopc8.Name = "Btn_MasIngresopc8"
        Me.Btn_MasIngresopc8.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc8.TabIndex = 58
        Me.Btn_MasIngresopc8.UseVisualStyleBackColor = True
        '
        'Btn_Anulrpc8
        '
        Me.Btn_Anulrpc8.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc8.Image = CType(resources.GetObject("Btn_Anulrpc8.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc8.Location = New System.Drawing.Point(380, 4)
        Me.Btn_Anulrpc8.Name = "Btn_Anulrpc8"
        Me.Btn_Anulrpc8.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc8.TabIndex = 57
        Me.Btn_Anulrpc8.UseVisualStyleBackColor = True
        '
        'Btn_Stoppc8
        '
        Me.Btn_Stoppc8.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc8.Image = CType(resources.GetObject("Btn_Stoppc8.Image"), System.Drawing.Image)
        Me.Btn_Stoppc8.Location = New System.Drawing.Point(332, 3)
        Me.Btn_Stoppc8.Name = "Btn_Stoppc8"
        Me.Btn_Stoppc8.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc8.TabIndex = 56
        Me.Btn_Stoppc8.UseVisualStyleBackColor = True
        '
        'Btn_startpc8
        '
        Me.Btn_startpc8.FlatAppearance.BorderSize = 0
        Me.Btn_startpc8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc8.Image = CType(resources.GetObject("Btn_startpc8.Image"), System.Drawing.Image)
        Me.Btn_startpc8.Location = New System.Drawing.Point(284, 4)
        Me.Btn_startpc8.Name = "Btn_startpc8"
        Me.Btn_startpc8.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc8.TabIndex = 55
        Me.Btn_startpc8.UseVisualStyleBackColor = True
        '
        'chk_canldopc8
        '
        Me.chk_canldopc8.AutoSize = True
        Me.chk_canldopc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc8.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc8.Name = "chk_canldopc8"
        Me.chk_canldopc8.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc8.TabIndex = 54
        Me.chk_canldopc8.Text = "Cancelado"
        Me.chk_canldopc8.UseVisualStyleBackColor = True
        '
        'Lbl_idreg_pc8
        '
        Me.Lbl_idreg_pc8.AutoSize = True
        Me.Lbl_idreg_pc8.Location = New System.Drawing.Point(826, 12)
        Me.Lbl_idreg_pc8.Name = "Lbl_idreg_pc8"
        Me.Lbl_idreg_pc8.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc8.TabIndex = 42
        Me.Lbl_idreg_pc8.Text = "000000"
        '
        'Lbl_cro_pc8
        '
        Me.Lbl_cro_pc8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc8.Location = New System.Drawing.Point(682, 5)
        Me.Lbl_cro_pc8.Name = "Lbl_cro_pc8"
        Me.Lbl_cro_pc8.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc8.TabIndex = 33
        Me.Lbl_cro_pc8.Text = "00:00:00"
        Me.Lbl_cro_pc8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_HI_pc8
        '
        Me.Lbl_HI_pc8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc8.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc8.Name = "Lbl_HI_pc8"
        Me.Lbl_HI_pc8.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc8.TabIndex = 32
        Me.Lbl_HI_pc8.Text = "00:00:00"
        Me.Lbl_HI_pc8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_pc8
        '
        Me.Lbl_pc8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc8.Location = New System.Drawing.Point(4, 5)
        Me.Lbl_pc8.Name = "Lbl_pc8"
        Me.Lbl_pc8.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc8.TabIndex = 30
        Me.Lbl_pc8.Text = "PC-08"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'Timer9
        '
        Me.Timer9.Interval = 1000
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'ToolBoton
        '
        Me.ToolBoton.IsBalloon = True
        Me.ToolBoton.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolBoton.ToolTipTitle = "Sabias Que?"
        '
        'Timer11
        '
        Me.Timer11.Interval = 1000
        '
        'Timer12
        '
        Me.Timer12.Interval = 1000
        '
        'Tmr_Hora_Sys
        '
        Me.Tmr_Hora_Sys.Enabled = True
        Me.Tmr_Hora_Sys.Interval = 1000
        '
        'Timer13
        '
        Me.Timer13.Interval = 1000
        '
        'Timer14
        '
        Me.Timer14.Interval = 1000
        '
        'Timer15
        '
        Me.Timer15.Interval = 1000
        '
        'Timer16
        '
        Me.Timer16.Interval = 1000
        '
        'Lbl_reloj_sys
        '
        Me.Lbl_reloj_sys.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_reloj_sys.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_reloj_sys.Font = New System.Drawing.Font("Franklin Gothic Medium", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_reloj_sys.ForeColor = System.Drawing.Color.Black
        Me.Lbl_reloj_sys.Location = New System.Drawing.Point(1139, 10)
        Me.Lbl_reloj_sys.Name = "Lbl_reloj_sys"
        Me.Lbl_reloj_sys.Size = New System.Drawing.Size(141, 38)
        Me.Lbl_reloj_sys.TabIndex = 62
        Me.Lbl_reloj_sys.Text = "Label1"
        Me.Lbl_reloj_sys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelsora
        '
        Me.labelsora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.labelsora.AutoSize = True
        Me.labelsora.BackColor = System.Drawing.Color.Transparent
        Me.labelsora.Location = New System.Drawing.Point(1169, 102)
        Me.labelsora.Name = "labelsora"
        Me.labelsora.Size = New System.Drawing.Size(81, 13)
        Me.labelsora.TabIndex = 64
        Me.labelsora.Text = "Precio por Hora"
        '
        'Lbl_Precioxhora
        '
        Me.Lbl_Precioxhora.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Precioxhora.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Precioxhora.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Precioxhora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Precioxhora.Location = New System.Drawing.Point(1169, 118)
        Me.Lbl_Precioxhora.Name = "Lbl_Precioxhora"
        Me.Lbl_Precioxhora.Size = New System.Drawing.Size(81, 28)
        Me.Lbl_Precioxhora.TabIndex = 65
        Me.Lbl_Precioxhora.Text = "0"
        Me.Lbl_Precioxhora.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_limite_espera
        '
        Me.lbl_limite_espera.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_limite_espera.BackColor = System.Drawing.Color.Transparent
        Me.lbl_limite_espera.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_limite_espera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_limite_espera.Location = New System.Drawing.Point(1172, 223)
        Me.lbl_limite_espera.Name = "lbl_limite_espera"
        Me.lbl_limite_espera.Size = New System.Drawing.Size(81, 28)
        Me.lbl_limite_espera.TabIndex = 70
        Me.lbl_limite_espera.Text = "2"
        Me.lbl_limite_espera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(1172, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Minuto sin Cobrar"
        '
        'Tool_infos
        '
        Me.Tool_infos.IsBalloon = True
        Me.Tool_infos.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.Tool_infos.ToolTipTitle = "Que es esto?"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(950, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 79
        Me.PictureBox1.TabStop = False
        Me.Tool_infos.SetToolTip(Me.PictureBox1, "Estado de Pc Cliente")
        '
        'tmr_leer_Msm
        '
        Me.tmr_leer_Msm.Enabled = True
        '
        'lbl_leerMens
        '
        Me.lbl_leerMens.AutoSize = True
        Me.lbl_leerMens.BackColor = System.Drawing.Color.Transparent
        Me.lbl_leerMens.Location = New System.Drawing.Point(1212, 344)
        Me.lbl_leerMens.Name = "lbl_leerMens"
        Me.lbl_leerMens.Size = New System.Drawing.Size(13, 13)
        Me.lbl_leerMens.TabIndex = 71
        Me.lbl_leerMens.Text = "0"
        Me.lbl_leerMens.Visible = False
        '
        'lbl_ruta_desvio
        '
        Me.lbl_ruta_desvio.AutoSize = True
        Me.lbl_ruta_desvio.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ruta_desvio.Location = New System.Drawing.Point(1213, 308)
        Me.lbl_ruta_desvio.Name = "lbl_ruta_desvio"
        Me.lbl_ruta_desvio.Size = New System.Drawing.Size(12, 13)
        Me.lbl_ruta_desvio.TabIndex = 72
        Me.lbl_ruta_desvio.Text = "x"
        Me.lbl_ruta_desvio.Visible = False
        '
        'Tmr_Leer_Status
        '
        Me.Tmr_Leer_Status.Enabled = True
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(950, 286)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 86
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(950, 247)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 85
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(950, 207)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 84
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(950, 168)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 83
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(950, 127)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 82
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(950, 86)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 81
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(950, 45)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 80
        Me.PictureBox2.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(950, 597)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 94
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(950, 562)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 93
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(950, 521)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 92
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(950, 483)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 91
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(950, 444)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 90
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(950, 406)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 89
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = My.Resources.Resources.MiCyberOffline24
        Me.PictureBox10.Location = New System.Drawing.Point(950, 366)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 88
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = My.Resources.Resources.MiCyberOffline24
        Me.PictureBox9.Location = New System.Drawing.Point(950, 328)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 87
        Me.PictureBox9.TabStop = False
        '
        'lbl_statusPc
        '
        Me.lbl_statusPc.AutoSize = True
        Me.lbl_statusPc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_statusPc.Location = New System.Drawing.Point(1212, 366)
        Me.lbl_statusPc.Name = "lbl_statusPc"
        Me.lbl_statusPc.Size = New System.Drawing.Size(13, 13)
        Me.lbl_statusPc.TabIndex = 95
        Me.lbl_statusPc.Text = "0"
        Me.lbl_statusPc.Visible = False
        '
        'Lbl_Precio_xMinto
        '
        Me.Lbl_Precio_xMinto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Precio_xMinto.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Precio_xMinto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_Precio_xMinto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Precio_xMinto.Location = New System.Drawing.Point(1172, 172)
        Me.Lbl_Precio_xMinto.Name = "Lbl_Precio_xMinto"
        Me.Lbl_Precio_xMinto.Size = New System.Drawing.Size(81, 28)
        Me.Lbl_Precio_xMinto.TabIndex = 98
        Me.Lbl_Precio_xMinto.Text = "0"
        Me.Lbl_Precio_xMinto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
