Partial Class Frm_Principal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Principal))
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(1170, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "Precio por Minuto"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 23)
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(1, 1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1296, 660)
        Me.TabControl1.TabIndex = 101
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.dtp_Fecha_2)
        Me.TabPage1.Controls.Add(Me.dtp_Fecha_1)
        Me.TabPage1.Controls.Add(Me.dtp_fecha_validar)
        Me.TabPage1.Controls.Add(Me.Panelpc1)
        Me.TabPage1.Controls.Add(Me.Panelpc8)
        Me.TabPage1.Controls.Add(Me.Panelpc15)
        Me.TabPage1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.TabPage1.Controls.Add(Me.Lbl_Precio_xMinto)
        Me.TabPage1.Controls.Add(Me.Panelpc16)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Panelpc2)
        Me.TabPage1.Controls.Add(Me.lbl_statusPc)
        Me.TabPage1.Controls.Add(Me.Panelpc3)
        Me.TabPage1.Controls.Add(Me.lbl_limite_espera)
        Me.TabPage1.Controls.Add(Me.PictureBox16)
        Me.TabPage1.Controls.Add(Me.lbl_leerMens)
        Me.TabPage1.Controls.Add(Me.Panelpc4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.PictureBox15)
        Me.TabPage1.Controls.Add(Me.lbl_ruta_desvio)
        Me.TabPage1.Controls.Add(Me.Panelpc5)
        Me.TabPage1.Controls.Add(Me.Lbl_Precioxhora)
        Me.TabPage1.Controls.Add(Me.PictureBox14)
        Me.TabPage1.Controls.Add(Me.labelsora)
        Me.TabPage1.Controls.Add(Me.Panelpc10)
        Me.TabPage1.Controls.Add(Me.PictureBox13)
        Me.TabPage1.Controls.Add(Me.Panelpc12)
        Me.TabPage1.Controls.Add(Me.Lbl_id_Prod)
        Me.TabPage1.Controls.Add(Me.PictureBox12)
        Me.TabPage1.Controls.Add(Me.Panelpc11)
        Me.TabPage1.Controls.Add(Me.Lbl_reloj_sys)
        Me.TabPage1.Controls.Add(Me.PictureBox11)
        Me.TabPage1.Controls.Add(Me.Panelpc6)
        Me.TabPage1.Controls.Add(Me.PictureBox10)
        Me.TabPage1.Controls.Add(Me.Panelpc7)
        Me.TabPage1.Controls.Add(Me.PictureBox9)
        Me.TabPage1.Controls.Add(Me.Panelpc9)
        Me.TabPage1.Controls.Add(Me.PictureBox8)
        Me.TabPage1.Controls.Add(Me.Panelpc13)
        Me.TabPage1.Controls.Add(Me.PictureBox7)
        Me.TabPage1.Controls.Add(Me.Panelpc14)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.dtp_Fecha_Ped)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1288, 651)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.dtp_Fecha_2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Fecha_2.Location = New System.Drawing.Point(1015, 390)
        Me.dtp_Fecha_2.Name = "dtp_Fecha_2"
        Me.dtp_Fecha_2.Size = New System.Drawing.Size(89, 20)
        Me.dtp_Fecha_2.TabIndex = 102
        Me.dtp_Fecha_2.Visible = False
        Me.dtp_Fecha_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtp_Fecha_1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Fecha_1.Location = New System.Drawing.Point(1017, 359)
        Me.dtp_Fecha_1.Name = "dtp_Fecha_1"
        Me.dtp_Fecha_1.Size = New System.Drawing.Size(85, 20)
        Me.dtp_Fecha_1.TabIndex = 101
        Me.dtp_Fecha_1.Visible = False
        Me.dtp_fecha_validar.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_fecha_validar.Location = New System.Drawing.Point(1171, 449)
        Me.dtp_fecha_validar.Name = "dtp_fecha_validar"
        Me.dtp_fecha_validar.Size = New System.Drawing.Size(89, 20)
        Me.dtp_fecha_validar.TabIndex = 100
        Me.dtp_fecha_validar.Visible = False
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(986, 418)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(170, 57)
        Me.AxWindowsMediaPlayer1.TabIndex = 66
        Me.AxWindowsMediaPlayer1.Visible = False
        Me.dtp_Fecha_Ped.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtp_Fecha_Ped.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Fecha_Ped.Location = New System.Drawing.Point(1173, 418)
        Me.dtp_Fecha_Ped.Name = "dtp_Fecha_Ped"
        Me.dtp_Fecha_Ped.Size = New System.Drawing.Size(85, 20)
        Me.dtp_Fecha_Ped.TabIndex = 99
        Me.dtp_Fecha_Ped.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1296, 729)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Pnl_Button)
        Me.Controls.Add(Me.Pnl_Top)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "Frm_Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VELDEBEX 2017"
        Me.Pnl_Top.ResumeLayout(False)
        Me.Pnl_Top.PerformLayout()
        CType(Me.Pic_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panelpc14.ResumeLayout(False)
        Me.Panelpc14.PerformLayout()
        CType(Me.Cantidad14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc13.ResumeLayout(False)
        Me.Panelpc13.PerformLayout()
        CType(Me.Cantidad13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc9.ResumeLayout(False)
        Me.Panelpc9.PerformLayout()
        CType(Me.Cantidad9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc7.ResumeLayout(False)
        Me.Panelpc7.PerformLayout()
        CType(Me.Cantidad7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc6.ResumeLayout(False)
        Me.Panelpc6.PerformLayout()
        CType(Me.Cantidad6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc11.ResumeLayout(False)
        Me.Panelpc11.PerformLayout()
        CType(Me.Cantidad11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc12.ResumeLayout(False)
        Me.Panelpc12.PerformLayout()
        CType(Me.Cantidad12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc10.ResumeLayout(False)
        Me.Panelpc10.PerformLayout()
        CType(Me.Cantidad10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc5.ResumeLayout(False)
        Me.Panelpc5.PerformLayout()
        CType(Me.Cantidad5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc4.ResumeLayout(False)
        Me.Panelpc4.PerformLayout()
        CType(Me.Cantidad4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc3.ResumeLayout(False)
        Me.Panelpc3.PerformLayout()
        CType(Me.Cantidad3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc2.ResumeLayout(False)
        Me.Panelpc2.PerformLayout()
        CType(Me.cantidad2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc1.ResumeLayout(False)
        Me.Panelpc1.PerformLayout()
        CType(Me.cantidad1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc16.ResumeLayout(False)
        Me.Panelpc16.PerformLayout()
        CType(Me.Cantidad16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc15.ResumeLayout(False)
        Me.Panelpc15.PerformLayout()
        CType(Me.Cantidad15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelpc8.ResumeLayout(False)
        Me.Panelpc8.PerformLayout()
        CType(Me.Cantidad8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
