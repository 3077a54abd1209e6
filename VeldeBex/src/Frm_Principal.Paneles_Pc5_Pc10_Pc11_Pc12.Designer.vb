Partial Class Frm_Principal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Principal))
        Dim ELListBoxSelectionStyles8 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem36 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem37 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem38 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem39 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem40 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem41 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles9 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem42 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem43 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem44 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem45 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem46 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem47 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles10 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem48 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem49 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem50 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem51 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem52 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem53 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxSelectionStyles5 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles
        Dim ELListBoxItem30 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem31 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem32 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem33 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem34 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Dim ELListBoxItem35 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem
        Me.chk_canldopc6.UseVisualStyleBackColor = True
        Me.Lbl_idreg_pc6.AutoSize = True
        Me.Lbl_idreg_pc6.Location = New System.Drawing.Point(826, 12)
        Me.Lbl_idreg_pc6.Name = "Lbl_idreg_pc6"
        Me.Lbl_idreg_pc6.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc6.TabIndex = 42
        Me.Lbl_idreg_pc6.Text = "000000"
        Me.Lbl_HI_pc6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc6.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc6.Name = "Lbl_HI_pc6"
        Me.Lbl_HI_pc6.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc6.TabIndex = 32
        Me.Lbl_HI_pc6.Text = "00:00:00"
        Me.Lbl_HI_pc6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_cro_pc6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc6.Location = New System.Drawing.Point(682, 5)
        Me.Lbl_cro_pc6.Name = "Lbl_cro_pc6"
        Me.Lbl_cro_pc6.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc6.TabIndex = 33
        Me.Lbl_cro_pc6.Text = "00:00:00"
        Me.Lbl_cro_pc6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_pc6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc6.Location = New System.Drawing.Point(4, 5)
        Me.Lbl_pc6.Name = "Lbl_pc6"
        Me.Lbl_pc6.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc6.TabIndex = 30
        Me.Lbl_pc6.Text = "PC-06"
        Me.Panelpc11.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc11.Controls.Add(Me.lbl_Pc11_TotalMinuto)
        Me.Panelpc11.Controls.Add(Me.Cantidad11)
        Me.Panelpc11.Controls.Add(Me.Btn_VerConsumopc11)
        Me.Panelpc11.Controls.Add(Me.Btn_MasIngresopc11)
        Me.Panelpc11.Controls.Add(Me.Btn_Anulrpc11)
        Me.Panelpc11.Controls.Add(Me.Btn_Stoppc11)
        Me.Panelpc11.Controls.Add(Me.Btn_startpc11)
        Me.Panelpc11.Controls.Add(Me.chk_canldopc11)
        Me.Panelpc11.Controls.Add(Me.Lbl_idreg_pc11)
        Me.Panelpc11.Controls.Add(Me.Lbl_cro_pc11)
        Me.Panelpc11.Controls.Add(Me.Lbl_HI_pc11)
        Me.Panelpc11.Controls.Add(Me.Lbl_pc11)
        Me.Panelpc11.Enabled = False
        Me.Panelpc11.Location = New System.Drawing.Point(6, 403)
        Me.Panelpc11.Name = "Panelpc11"
        Me.Panelpc11.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc11.TabIndex = 55
        Me.lbl_Pc11_TotalMinuto.AutoSize = True
        Me.lbl_Pc11_TotalMinuto.Location = New System.Drawing.Point(895, 11)
        Me.lbl_Pc11_TotalMinuto.Name = "lbl_Pc11_TotalMinuto"
        Me.lbl_Pc11_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc11_TotalMinuto.TabIndex = 82
        Me.lbl_Pc11_TotalMinuto.Text = "00"
        Me.Cantidad11.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad11.CaptionStyle.CaptionSize = 0
        Me.Cantidad11.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad11.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad11.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad11.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad11.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad11.DropDownBackgroundStyle.GradientAngle = 45
        Me.Cantidad11.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad11.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad11.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad11.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles8.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles8.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad11.DropDownItemSelectionStyle = ELListBoxSelectionStyles8
        Me.Cantidad11.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.OneColor
        Me.Cantidad11.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad11.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad11.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem36.Description = "Tiempo Tolerancia"
        ELListBoxItem36.Value = "2"
        ELListBoxItem37.Value = "15"
        ELListBoxItem38.Description = "Media hora"
        ELListBoxItem38.Value = "30"
        ELListBoxItem39.Value = "45"
        ELListBoxItem40.Description = "Una hora"
        ELListBoxItem40.Value = "60"
        ELListBoxItem41.Description = "Tiempo Libre"
        ELListBoxItem41.Value = "0"
        Me.Cantidad11.Items.Add(ELListBoxItem36)
        Me.Cantidad11.Items.Add(ELListBoxItem37)
        Me.Cantidad11.Items.Add(ELListBoxItem38)
        Me.Cantidad11.Items.Add(ELListBoxItem39)
        Me.Cantidad11.Items.Add(ELListBoxItem40)
        Me.Cantidad11.Items.Add(ELListBoxItem41)
        Me.Cantidad11.Location = New System.Drawing.Point(69, 4)
        Me.Cantidad11.Name = "Cantidad11"
        Me.Cantidad11.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad11.TabIndex = 81
        Me.Btn_VerConsumopc11.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc11.Image = CType(resources.GetObject("Btn_VerConsumopc11.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc11.Location = New System.Drawing.Point(476, 3)
        Me.Btn_VerConsumopc11.Name = "Btn_VerConsumopc11"
        Me.Btn_VerConsumopc11.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc11.TabIndex = 65
        Me.Btn_VerConsumopc11.UseVisualStyleBackColor = True
        Me.Btn_MasIngresopc11.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc11.Image = CType(resources.GetObject("Btn_MasIngresopc11.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc11.Location = New System.Drawing.Point(428, 3)
        Me.Btn_MasIngresopc11.Name = "Btn_MasIngresopc11"
        Me.Btn_MasIngresopc11.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc11.TabIndex = 64
        Me.Btn_MasIngresopc11.UseVisualStyleBackColor = True
        Me.Btn_Anulrpc11.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc11.Image = Global.VeldeBex.My.Resources.Resources.Delete_20
        Me.Btn_Anulrpc11.Location = New System.Drawing.Point(380, 4)
        Me.Btn_Anulrpc11.Name = "Btn_Anulrpc11"
        Me.Btn_Anulrpc11.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc11.TabIndex = 63
        Me.Btn_Anulrpc11.UseVisualStyleBackColor = True
        Me.Btn_Stoppc11.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc11.Image = Global.VeldeBex.My.Resources.Resources.Pause_20
        Me.Btn_Stoppc11.Location = New System.Drawing.Point(332, 3)
        Me.Btn_Stoppc11.Name = "Btn_Stoppc11"
        Me.Btn_Stoppc11.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc11.TabIndex = 62
        Me.Btn_Stoppc11.UseVisualStyleBackColor = True
        Me.Btn_startpc11.FlatAppearance.BorderSize = 0
        Me.Btn_startpc11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc11.Image = Global.VeldeBex.My.Resources.Resources.play_20
        Me.Btn_startpc11.Location = New System.Drawing.Point(284, 4)
        Me.Btn_startpc11.Name = "Btn_startpc11"
        Me.Btn_startpc11.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc11.TabIndex = 61
        Me.Btn_startpc11.UseVisualStyleBackColor = True
        Me.chk_canldopc11.AutoSize = True
        Me.chk_canldopc11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc11.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc11.Name = "chk_canldopc11"
        Me.chk_canldopc11.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc11.TabIndex = 60
        Me.chk_canldopc11.Text = "Cancelado"
        Me.chk_canldopc11.UseVisualStyleBackColor = True
        Me.Lbl_idreg_pc11.AutoSize = True
        Me.Lbl_idreg_pc11.Location = New System.Drawing.Point(826, 12)
        Me.Lbl_idreg_pc11.Name = "Lbl_idreg_pc11"
        Me.Lbl_idreg_pc11.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc11.TabIndex = 42
        Me.Lbl_idreg_pc11.Text = "000000"
        Me.Lbl_cro_pc11.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc11.Location = New System.Drawing.Point(682, 5)
        Me.Lbl_cro_pc11.Name = "Lbl_cro_pc11"
        Me.Lbl_cro_pc11.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc11.TabIndex = 33
        Me.Lbl_cro_pc11.Text = "00:00:00"
        Me.Lbl_cro_pc11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_HI_pc11.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc11.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_pc11.Name = "Lbl_HI_pc11"
        Me.Lbl_HI_pc11.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc11.TabIndex = 32
        Me.Lbl_HI_pc11.Text = "00:00:00"
        Me.Lbl_HI_pc11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_pc11.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc11.Location = New System.Drawing.Point(4, 5)
        Me.Lbl_pc11.Name = "Lbl_pc11"
        Me.Lbl_pc11.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc11.TabIndex = 30
        Me.Lbl_pc11.Text = "PC-11"
        Me.Lbl_idreg_pc4.AutoSize = True
        Me.Lbl_idreg_pc4.Location = New System.Drawing.Point(826, 11)
        Me.Lbl_idreg_pc4.Name = "Lbl_idreg_pc4"
        Me.Lbl_idreg_pc4.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc4.TabIndex = 42
        Me.Lbl_idreg_pc4.Text = "000000"
        Me.Panelpc12.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc12.Controls.Add(Me.lbl_Pc12_TotalMinuto)
        Me.Panelpc12.Controls.Add(Me.Cantidad12)
        Me.Panelpc12.Controls.Add(Me.Btn_VerConsumopc12)
        Me.Panelpc12.Controls.Add(Me.Btn_MasIngresopc12)
        Me.Panelpc12.Controls.Add(Me.Btn_Anulrpc12)
        Me.Panelpc12.Controls.Add(Me.Btn_Stoppc12)
        Me.Panelpc12.Controls.Add(Me.Btn_startpc12)
        Me.Panelpc12.Controls.Add(Me.chk_canldopc12)
        Me.Panelpc12.Controls.Add(Me.Lbl_idreg_pc12)
        Me.Panelpc12.Controls.Add(Me.Lbl_cro_pc12)
        Me.Panelpc12.Controls.Add(Me.Lbl_HI_pc12)
        Me.Panelpc12.Controls.Add(Me.Lbl_pc12)
        Me.Panelpc12.Enabled = False
        Me.Panelpc12.Location = New System.Drawing.Point(6, 442)
        Me.Panelpc12.Name = "Panelpc12"
        Me.Panelpc12.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc12.TabIndex = 56
        Me.lbl_Pc12_TotalMinuto.AutoSize = True
        Me.lbl_Pc12_TotalMinuto.Location = New System.Drawing.Point(896, 12)
        Me.lbl_Pc12_TotalMinuto.Name = "lbl_Pc12_TotalMinuto"
        Me.lbl_Pc12_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc12_TotalMinuto.TabIndex = 83
        Me.lbl_Pc12_TotalMinuto.Text = "00"
        Me.Cantidad12.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad12.CaptionStyle.CaptionSize = 0
        Me.Cantidad12.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad12.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad12.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad12.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad12.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad12.DropDownBackgroundStyle.GradientAngle = 45
        Me.Cantidad12.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad12.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad12.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad12.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles9.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles9.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad12.DropDownItemSelectionStyle = ELListBoxSelectionStyles9
        Me.Cantidad12.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.OneColor
        Me.Cantidad12.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad12.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad12.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem42.Description = "Tiempo Tolerancia"
        ELListBoxItem42.Value = "2"
        ELListBoxItem43.Value = "15"
        ELListBoxItem44.Description = "Media hora"
        ELListBoxItem44.Value = "30"
        ELListBoxItem45.Value = "45"
        ELListBoxItem46.Description = "Una hora"
        ELListBoxItem46.Value = "60"
        ELListBoxItem47.Description = "Tiempo Libre"
        ELListBoxItem47.Value = "0"
        Me.Cantidad12.Items.Add(ELListBoxItem42)
        Me.Cantidad12.Items.Add(ELListBoxItem43)
        Me.Cantidad12.Items.Add(ELListBoxItem44)
        Me.Cantidad12.Items.Add(ELListBoxItem45)
        Me.Cantidad12.Items.Add(ELListBoxItem46)
        Me.Cantidad12.Items.Add(ELListBoxItem47)
        Me.Cantidad12.Location = New System.Drawing.Point(68, 3)
        Me.Cantidad12.Name = "Cantidad12"
        Me.Cantidad12.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad12.TabIndex = 82
        Me.Btn_VerConsumopc12.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc12.Image = CType(resources.GetObject("Btn_VerConsumopc12.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc12.Location = New System.Drawing.Point(476, 2)
        Me.Btn_VerConsumopc12.Name = "Btn_VerConsumopc12"
        Me.Btn_VerConsumopc12.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc12.TabIndex = 67
        Me.Btn_VerConsumopc12.UseVisualStyleBackColor = True
        Me.Btn_MasIngresopc12.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc12.Image = Global.VeldeBex.My.Resources.Resources.mas_20
        Me.Btn_MasIngresopc12.Location = New System.Drawing.Point(428, 2)
        Me.Btn_MasIngresopc12.Name = "Btn_MasIngresopc12"
        Me.Btn_MasIngresopc12.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc12.TabIndex = 66
        Me.Btn_MasIngresopc12.UseVisualStyleBackColor = True
        Me.Btn_Anulrpc12.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc12.Image = Global.VeldeBex.My.Resources.Resources.Delete_20
        Me.Btn_Anulrpc12.Location = New System.Drawing.Point(380, 3)
        Me.Btn_Anulrpc12.Name = "Btn_Anulrpc12"
        Me.Btn_Anulrpc12.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc12.TabIndex = 65
        Me.Btn_Anulrpc12.UseVisualStyleBackColor = True
        Me.Btn_Stoppc12.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc12.Image = Global.VeldeBex.My.Resources.Resources.Pause_20
        Me.Btn_Stoppc12.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc12.Name = "Btn_Stoppc12"
        Me.Btn_Stoppc12.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc12.TabIndex = 64
        Me.Btn_Stoppc12.UseVisualStyleBackColor = True
        Me.Btn_startpc12.FlatAppearance.BorderSize = 0
        Me.Btn_startpc12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc12.Image = Global.VeldeBex.My.Resources.Resources.play_20
        Me.Btn_startpc12.Location = New System.Drawing.Point(284, 3)
        Me.Btn_startpc12.Name = "Btn_startpc12"
        Me.Btn_startpc12.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc12.TabIndex = 63
        Me.Btn_startpc12.UseVisualStyleBackColor = True
        Me.chk_canldopc12.AutoSize = True
        Me.chk_canldopc12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc12.Location = New System.Drawing.Point(184, 8)
        Me.chk_canldopc12.Name = "chk_canldopc12"
        Me.chk_canldopc12.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc12.TabIndex = 62
        Me.chk_canldopc12.Text = "Cancelado"
        Me.chk_canldopc12.UseVisualStyleBackColor = True
        Me.Lbl_idreg_pc12.AutoSize = True
        Me.Lbl_idreg_pc12.Location = New System.Drawing.Point(826, 10)
        Me.Lbl_idreg_pc12.Name = "Lbl_idreg_pc12"
        Me.Lbl_idreg_pc12.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc12.TabIndex = 42
        Me.Lbl_idreg_pc12.Text = "000000"
        Me.Lbl_cro_pc12.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc12.Location = New System.Drawing.Point(682, 4)
        Me.Lbl_cro_pc12.Name = "Lbl_cro_pc12"
        Me.Lbl_cro_pc12.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc12.TabIndex = 33
        Me.Lbl_cro_pc12.Text = "00:00:00"
        Me.Lbl_cro_pc12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_HI_pc12.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc12.Location = New System.Drawing.Point(552, 6)
        Me.Lbl_HI_pc12.Name = "Lbl_HI_pc12"
        Me.Lbl_HI_pc12.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc12.TabIndex = 32
        Me.Lbl_HI_pc12.Text = "00:00:00"
        Me.Lbl_HI_pc12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_pc12.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc12.Location = New System.Drawing.Point(4, 5)
        Me.Lbl_pc12.Name = "Lbl_pc12"
        Me.Lbl_pc12.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc12.TabIndex = 30
        Me.Lbl_pc12.Text = "PC-12"
        Me.Panelpc10.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc10.Controls.Add(Me.lbl_Pc10_TotalMinuto)
        Me.Panelpc10.Controls.Add(Me.Cantidad10)
        Me.Panelpc10.Controls.Add(Me.Btn_VerConsumopc10)
        Me.Panelpc10.Controls.Add(Me.Btn_MasIngresopc10)
        Me.Panelpc10.Controls.Add(Me.Btn_Anulrpc10)
        Me.Panelpc10.Controls.Add(Me.Btn_Stoppc10)
        Me.Panelpc10.Controls.Add(Me.Btn_startpc10)
        Me.Panelpc10.Controls.Add(Me.chk_canldopc10)
        Me.Panelpc10.Controls.Add(Me.Lbl_idreg_pc10)
        Me.Panelpc10.Controls.Add(Me.Lbl_cro_pc10)
        Me.Panelpc10.Controls.Add(Me.Lbl_HI_pc10)
        Me.Panelpc10.Controls.Add(Me.Lbl_pc10)
        Me.Panelpc10.Enabled = False
        Me.Panelpc10.Location = New System.Drawing.Point(6, 363)
        Me.Panelpc10.Name = "Panelpc10"
        Me.Panelpc10.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc10.TabIndex = 54
        Me.lbl_Pc10_TotalMinuto.AutoSize = True
        Me.lbl_Pc10_TotalMinuto.Location = New System.Drawing.Point(895, 11)
        Me.lbl_Pc10_TotalMinuto.Name = "lbl_Pc10_TotalMinuto"
        Me.lbl_Pc10_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc10_TotalMinuto.TabIndex = 81
        Me.lbl_Pc10_TotalMinuto.Text = "00"
        Me.Cantidad10.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad10.CaptionStyle.CaptionSize = 0
        Me.Cantidad10.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad10.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad10.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad10.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad10.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad10.DropDownBackgroundStyle.GradientAngle = 45
        Me.Cantidad10.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad10.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad10.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad10.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles10.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles10.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad10.DropDownItemSelectionStyle = ELListBoxSelectionStyles10
        Me.Cantidad10.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.OneColor
        Me.Cantidad10.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad10.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad10.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem48.Description = "Tiempo Tolerancia"
        ELListBoxItem48.Value = "2"
        ELListBoxItem49.Value = "15"
        ELListBoxItem50.Description = "Media hora"
        ELListBoxItem50.Value = "30"
        ELListBoxItem51.Value = "45"
        ELListBoxItem52.Description = "Una hora"
        ELListBoxItem52.Value = "60"
        ELListBoxItem53.Description = "Tiempo Libre"
        ELListBoxItem53.Value = "0"
        Me.Cantidad10.Items.Add(ELListBoxItem48)
        Me.Cantidad10.Items.Add(ELListBoxItem49)
        Me.Cantidad10.Items.Add(ELListBoxItem50)
        Me.Cantidad10.Items.Add(ELListBoxItem51)
        Me.Cantidad10.Items.Add(ELListBoxItem52)
        Me.Cantidad10.Items.Add(ELListBoxItem53)
        Me.Cantidad10.Location = New System.Drawing.Point(68, 3)
        Me.Cantidad10.Name = "Cantidad10"
        Me.Cantidad10.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad10.TabIndex = 80
        Me.Btn_VerConsumopc10.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc10.Image = CType(resources.GetObject("Btn_VerConsumopc10.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc10.Location = New System.Drawing.Point(476, 2)
        Me.Btn_VerConsumopc10.Name = "Btn_VerConsumopc10"
        Me.Btn_VerConsumopc10.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc10.TabIndex = 63
        Me.Btn_VerConsumopc10.UseVisualStyleBackColor = True
        Me.Btn_MasIngresopc10.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc10.Image = Global.VeldeBex.My.Resources.Resources.mas_20
        Me.Btn_MasIngresopc10.Location = New System.Drawing.Point(428, 2)
        Me.Btn_MasIngresopc10.Name = "Btn_MasIngresopc10"
        Me.Btn_MasIngresopc10.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc10.TabIndex = 62
        Me.Btn_MasIngresopc10.UseVisualStyleBackColor = True
        Me.Btn_Anulrpc10.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc10.Image = CType(resources.GetObject("Btn_Anulrpc10.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc10.Location = New System.Drawing.Point(380, 3)
        Me.Btn_Anulrpc10.Name = "Btn_Anulrpc10"
        Me.Btn_Anulrpc10.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc10.TabIndex = 61
        Me.Btn_Anulrpc10.UseVisualStyleBackColor = True
        Me.Btn_Stoppc10.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc10.Image = CType(resources.GetObject("Btn_Stoppc10.Image"), System.Drawing.Image)
        Me.Btn_Stoppc10.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc10.Name = "Btn_Stoppc10"
        Me.Btn_Stoppc10.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc10.TabIndex = 60
        Me.Btn_Stoppc10.UseVisualStyleBackColor = True
        Me.Btn_startpc10.FlatAppearance.BorderSize = 0
        Me.Btn_startpc10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc10.Image = CType(resources.GetObject("Btn_startpc10.Image"), System.Drawing.Image)
        Me.Btn_startpc10.Location = New System.Drawing.Point(284, 3)
        Me.Btn_startpc10.Name = "Btn_startpc10"
        Me.Btn_startpc10.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc10.TabIndex = 59
        Me.Btn_startpc10.UseVisualStyleBackColor = True
        Me.chk_canldopc10.AutoSize = True
        Me.chk_canldopc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc10.Location = New System.Drawing.Point(184, 9)
        Me.chk_canldopc10.Name = "chk_canldopc10"
        Me.chk_canldopc10.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc10.TabIndex = 58
        Me.chk_canldopc10.Text = "Cancelado"
        Me.chk_canldopc10.UseVisualStyleBackColor = True
        Me.Lbl_idreg_pc10.AutoSize = True
        Me.Lbl_idreg_pc10.Location = New System.Drawing.Point(826, 14)
        Me.Lbl_idreg_pc10.Name = "Lbl_idreg_pc10"
        Me.Lbl_idreg_pc10.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc10.TabIndex = 42
        Me.Lbl_idreg_pc10.Text = "000000"
        Me.Lbl_cro_pc10.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc10.Location = New System.Drawing.Point(682, 7)
        Me.Lbl_cro_pc10.Name = "Lbl_cro_pc10"
        Me.Lbl_cro_pc10.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc10.TabIndex = 33
        Me.Lbl_cro_pc10.Text = "00:00:00"
        Me.Lbl_cro_pc10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_HI_pc10.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_pc10.Location = New System.Drawing.Point(552, 7)
        Me.Lbl_HI_pc10.Name = "Lbl_HI_pc10"
        Me.Lbl_HI_pc10.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_pc10.TabIndex = 32
        Me.Lbl_HI_pc10.Text = "00:00:00"
        Me.Lbl_HI_pc10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_pc10.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc10.Location = New System.Drawing.Point(3, 5)
        Me.Lbl_pc10.Name = "Lbl_pc10"
        Me.Lbl_pc10.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc10.TabIndex = 30
        Me.Lbl_pc10.Text = "PC-10"
        Me.Panelpc5.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc5.Controls.Add(Me.lbl_Pc05_TotalMinuto)
        Me.Panelpc5.Controls.Add(Me.Cantidad5)
        Me.Panelpc5.Controls.Add(Me.Btn_VerConsumopc5)
        Me.Panelpc5.Controls.Add(Me.Btn_MasIngresopc5)
        Me.Panelpc5.Controls.Add(Me.Btn_Anulrpc5)
        Me.Panelpc5.Controls.Add(Me.Btn_Stoppc5)
        Me.Panelpc5.Controls.Add(Me.Btn_startpc5)
        Me.Panelpc5.Controls.Add(Me.chk_canldopc5)
        Me.Panelpc5.Controls.Add(Me.Lbl_HI_Pc5)
        Me.Panelpc5.Controls.Add(Me.Lbl_idreg_pc5)
        Me.Panelpc5.Controls.Add(Me.Lbl_cro_pc5)
        Me.Panelpc5.Controls.Add(Me.Lbl_pc5)
        Me.Panelpc5.Location = New System.Drawing.Point(6, 165)
        Me.Panelpc5.Name = "Panelpc5"
        Me.Panelpc5.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc5.TabIndex = 49
        Me.lbl_Pc05_TotalMinuto.AutoSize = True
        Me.lbl_Pc05_TotalMinuto.Location = New System.Drawing.Point(895, 12)
        Me.lbl_Pc05_TotalMinuto.Name = "lbl_Pc05_TotalMinuto"
        Me.lbl_Pc05_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc05_TotalMinuto.TabIndex = 76
        Me.lbl_Pc05_TotalMinuto.Text = "00"
        Me.Cantidad5.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad5.CaptionStyle.CaptionSize = 0
        Me.Cantidad5.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad5.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad5.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        Me.Cantidad5.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad5.CheckedDisplaySeparator = Global.Microsoft.VisualBasic.ChrW(44)
        Me.Cantidad5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cantidad5.DropDownBackgroundStyle.GradientAngle = 45
        Me.Cantidad5.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.SolidColor
        Me.Cantidad5.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad5.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad5.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxSelectionStyles5.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles5.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad5.DropDownItemSelectionStyle = ELListBoxSelectionStyles5
        Me.Cantidad5.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.OneColor
        Me.Cantidad5.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad5.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad5.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.Silver
        ELListBoxItem30.Description = "Tiempo Tolerancia"
        ELListBoxItem30.Value = "2"
        ELListBoxItem31.Value = "15"
        ELListBoxItem32.Description = "Media hora"
        ELListBoxItem32.Value = "30"
        ELListBoxItem33.Value = "45"
        ELListBoxItem34.Description = "Una hora"
        ELListBoxItem34.Value = "60"
        ELListBoxItem35.Description = "Tiempo Libre"
        ELListBoxItem35.Value = "0"
        Me.Cantidad5.Items.Add(ELListBoxItem30)
        Me.Cantidad5.Items.Add(ELListBoxItem31)
        Me.Cantidad5.Items.Add(ELListBoxItem32)
        Me.Cantidad5.Items.Add(ELListBoxItem33)
        Me.Cantidad5.Items.Add(ELListBoxItem34)
        Me.Cantidad5.Items.Add(ELListBoxItem35)
        Me.Cantidad5.Location = New System.Drawing.Point(68, 5)
        Me.Cantidad5.Name = "Cantidad5"
        Me.Cantidad5.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad5.TabIndex = 75
        Me.Btn_VerConsumopc5.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc5.Image = CType(resources.GetObject("Btn_VerConsumopc5.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc5.Location = New System.Drawing.Point(476, 2)
        Me.Btn_VerConsumopc5.Name = "Btn_VerConsumopc5"
        Me.Btn_VerConsumopc5.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc5.TabIndex = 52
        Me.Btn_VerConsumopc5.UseVisualStyleBackColor = True
        Me.Btn_MasIngresopc5.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_MasIngresopc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_MasIngresopc5.Image = CType(resources.GetObject("Btn_MasIngresopc5.Image"), System.Drawing.Image)
        Me.Btn_MasIngresopc5.Location = New System.Drawing.Point(428, 2)
        Me.Btn_MasIngresopc5.Name = "Btn_MasIngresopc5"
        Me.Btn_MasIngresopc5.Size = New System.Drawing.Size(42, 29)
        Me.Btn_MasIngresopc5.TabIndex = 51
        Me.Btn_MasIngresopc5.UseVisualStyleBackColor = True
        Me.Btn_Anulrpc5.FlatAppearance.BorderSize = 0
        Me.Btn_Anulrpc5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Anulrpc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Anulrpc5.Image = CType(resources.GetObject("Btn_Anulrpc5.Image"), System.Drawing.Image)
        Me.Btn_Anulrpc5.Location = New System.Drawing.Point(380, 3)
        Me.Btn_Anulrpc5.Name = "Btn_Anulrpc5"
        Me.Btn_Anulrpc5.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Anulrpc5.TabIndex = 50
        Me.Btn_Anulrpc5.UseVisualStyleBackColor = True
        Me.Btn_Stoppc5.FlatAppearance.BorderSize = 0
        Me.Btn_Stoppc5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Stoppc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Stoppc5.Image = CType(resources.GetObject("Btn_Stoppc5.Image"), System.Drawing.Image)
        Me.Btn_Stoppc5.Location = New System.Drawing.Point(332, 2)
        Me.Btn_Stoppc5.Name = "Btn_Stoppc5"
        Me.Btn_Stoppc5.Size = New System.Drawing.Size(42, 29)
        Me.Btn_Stoppc5.TabIndex = 49
        Me.Btn_Stoppc5.UseVisualStyleBackColor = True
        Me.Btn_startpc5.FlatAppearance.BorderSize = 0
        Me.Btn_startpc5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_startpc5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_startpc5.Image = CType(resources.GetObject("Btn_startpc5.Image"), System.Drawing.Image)
        Me.Btn_startpc5.Location = New System.Drawing.Point(284, 3)
        Me.Btn_startpc5.Name = "Btn_startpc5"
        Me.Btn_startpc5.Size = New System.Drawing.Size(42, 29)
        Me.Btn_startpc5.TabIndex = 48
        Me.Btn_startpc5.UseVisualStyleBackColor = True
        Me.chk_canldopc5.AutoSize = True
        Me.chk_canldopc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_canldopc5.Location = New System.Drawing.Point(184, 8)
        Me.chk_canldopc5.Name = "chk_canldopc5"
        Me.chk_canldopc5.Size = New System.Drawing.Size(94, 19)
        Me.chk_canldopc5.TabIndex = 45
        Me.chk_canldopc5.Text = "Cancelado"
        Me.chk_canldopc5.UseVisualStyleBackColor = True
        Me.Lbl_HI_Pc5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HI_Pc5.Location = New System.Drawing.Point(552, 5)
        Me.Lbl_HI_Pc5.Name = "Lbl_HI_Pc5"
        Me.Lbl_HI_Pc5.Size = New System.Drawing.Size(107, 23)
        Me.Lbl_HI_Pc5.TabIndex = 32
        Me.Lbl_HI_Pc5.Text = "00:00:00"
        Me.Lbl_HI_Pc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_idreg_pc5.AutoSize = True
        Me.Lbl_idreg_pc5.Location = New System.Drawing.Point(826, 11)
        Me.Lbl_idreg_pc5.Name = "Lbl_idreg_pc5"
        Me.Lbl_idreg_pc5.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_idreg_pc5.TabIndex = 42
        Me.Lbl_idreg_pc5.Text = "000000"
        Me.Lbl_cro_pc5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_cro_pc5.Location = New System.Drawing.Point(682, 3)
        Me.Lbl_cro_pc5.Name = "Lbl_cro_pc5"
        Me.Lbl_cro_pc5.Size = New System.Drawing.Size(121, 23)
        Me.Lbl_cro_pc5.TabIndex = 33
        Me.Lbl_cro_pc5.Text = "00:00:00"
        Me.Lbl_cro_pc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_pc5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_pc5.Location = New System.Drawing.Point(4, 5)
        Me.Lbl_pc5.Name = "Lbl_pc5"
        Me.Lbl_pc5.Size = New System.Drawing.Size(56, 23)
        Me.Lbl_pc5.TabIndex = 30
        Me.Lbl_pc5.Text = "PC-05"
        Me.Panelpc4.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc4.Controls.Add(Me.lbl_Pc04_TotalMinuto)
        Me.Panelpc4.Controls.Add(Me.Cantidad4)
        Me.Panelpc4.Controls.Add(Me.Btn_VerConsumopc4)
        Me.Panelpc4.Controls.Add(Me.Btn_MasIngresopc4)
        Me.Panelpc4.Controls.Add(Me.Btn_Anulrpc4)
        Me.Panelpc4.Controls.Add(Me.Btn_Stoppc4)
        Me.Panelpc4.Controls.Add(Me.Btn_startpc4)
        Me.Panelpc4.Controls.Add(Me.Lbl_cro_pc4)
        Me.Panelpc4.Controls.Add(Me.Lbl_HI_pc4)
        Me.Panelpc4.Controls.Add(Me.chk_canldopc4)
    End Sub

End Class
