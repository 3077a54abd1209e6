Partial Class Frm_Principal
    Inherits System.Windows.Forms.Form

    Friend WithEvents Pnl_Top As System.Windows.Forms.Panel
    Friend WithEvents Pnl_Button As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Btn_menu As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PuntoDeVentaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_VerMovimientoDeCaja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_VerPedidosDelDia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_EmitirTicket As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_MantenimientoCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_OperacionEnCaja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeccionAlmacenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_RegistroDeProducto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_BloquearPcCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_DeBloquearPcCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReportesYConsultasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_ImprimirMovimientoCajaDelDia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_ConfiguracionSistema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_CambiarNombreEmpresa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Pic_logo As System.Windows.Forms.PictureBox
    Friend WithEvents Bt_CerrarCaja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_Iniciar_Caja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Ticket As System.Windows.Forms.Button
    Friend WithEvents Btn_Marcador As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Bt_ReiniciarPcCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_CerrarSecionPcCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_ApagarPcCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_EnviarMensajePcClient As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_ActivarVeldeBex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_ImprimirMovimientoCaja As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panelpc14 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc14_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad14 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc14 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc14 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc14 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc14 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc14 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc14 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc14 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc14 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panelpc13 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc13_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad13 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc13 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc13 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc13 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc13 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc13 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc13 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc13 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc13 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panelpc9 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc09_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad9 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc9 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc9 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc9 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc9 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc9 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc9 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc9 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc9 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc9 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc9 As System.Windows.Forms.Label
    Friend WithEvents Panelpc7 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc07_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad7 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc7 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc7 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc7 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc7 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc7 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc7 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc7 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc7 As System.Windows.Forms.Label
    Friend WithEvents Panelpc6 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc06_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad6 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc6 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc6 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc6 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc6 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc6 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc6 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc6 As System.Windows.Forms.Label
    Friend WithEvents Panelpc11 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc11_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad11 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc11 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc11 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc11 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc11 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc11 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc11 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc11 As System.Windows.Forms.Label
    Friend WithEvents Lbl_idreg_pc4 As System.Windows.Forms.Label
    Friend WithEvents Panelpc12 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc12_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad12 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc12 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc12 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc12 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc12 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc12 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc12 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc12 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc12 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc12 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc12 As System.Windows.Forms.Label
    Friend WithEvents Panelpc10 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc10_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad10 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc10 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc10 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc10 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc10 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc10 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc10 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc10 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc10 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc10 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc10 As System.Windows.Forms.Label
    Friend WithEvents Panelpc5 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc05_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad5 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc5 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc5 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc5 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc5 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc5 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc5 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_HI_Pc5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_idreg_pc5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc5 As System.Windows.Forms.Label
    Friend WithEvents Panelpc4 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc04_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad4 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc4 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc4 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc4 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc4 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc4 As System.Windows.Forms.Button
    Friend WithEvents Lbl_cro_pc4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc4 As System.Windows.Forms.Label
    Friend WithEvents chk_canldopc4 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_pc4 As System.Windows.Forms.Label
    Friend WithEvents Panelpc3 As System.Windows.Forms.Panel
    Friend WithEvents Cantidad3 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents lbl_Pc03_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Btn_VerConsumopc3 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc3 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc3 As System.Windows.Forms.Button
    Friend WithEvents Lbl_cro_pc3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc3 As System.Windows.Forms.Label
    Friend WithEvents chk_canldopc3 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc3 As System.Windows.Forms.Label
    Friend WithEvents Panelpc2 As System.Windows.Forms.Panel
    Friend WithEvents cantidad2 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents lbl_Pc02_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Btn_VerConsumopc2 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc2 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc2 As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cro_pc2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc2 As System.Windows.Forms.Label
    Friend WithEvents chk_canldopc2 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc2 As System.Windows.Forms.Label
    Friend WithEvents Panelpc1 As System.Windows.Forms.Panel
    Friend WithEvents cantidad1 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents lbl_Pc01_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Btn_VerConsumopc1 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc1 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc1 As System.Windows.Forms.Button
    Friend WithEvents Lbl_Cro_pc1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc1 As System.Windows.Forms.Label
    Friend WithEvents chk_canldopc1 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc1 As System.Windows.Forms.Label
    Friend WithEvents lbl_pc1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_id_Prod As System.Windows.Forms.Label
    Friend WithEvents Panelpc16 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc16_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad16 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc16 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc16 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc16 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc16 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc16 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc16 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc16 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc16 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc16 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panelpc15 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc15_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad15 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc15 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc15 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc15 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc15 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc15 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc15 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc15 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc15 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc15 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panelpc8 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Pc08_TotalMinuto As System.Windows.Forms.Label
    Friend WithEvents Cantidad8 As Klik.Windows.Forms.v1.EntryLib.ELComboBox
    Friend WithEvents Btn_VerConsumopc8 As System.Windows.Forms.Button
    Friend WithEvents Btn_MasIngresopc8 As System.Windows.Forms.Button
    Friend WithEvents Btn_Anulrpc8 As System.Windows.Forms.Button
    Friend WithEvents Btn_Stoppc8 As System.Windows.Forms.Button
    Friend WithEvents Btn_startpc8 As System.Windows.Forms.Button
    Friend WithEvents chk_canldopc8 As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_idreg_pc8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_cro_pc8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_HI_pc8 As System.Windows.Forms.Label
    Friend WithEvents Lbl_pc8 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents ToolBoton As System.Windows.Forms.ToolTip
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents Tmr_Hora_Sys As System.Windows.Forms.Timer
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Lbl_reloj_sys As System.Windows.Forms.Label
    Friend WithEvents labelsora As System.Windows.Forms.Label
    Friend WithEvents Lbl_Precioxhora As System.Windows.Forms.Label
    Friend WithEvents lbl_limite_espera As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tool_infos As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tmr_leer_Msm As System.Windows.Forms.Timer
    Friend WithEvents lbl_leerMens As System.Windows.Forms.Label
    Friend WithEvents lbl_ruta_desvio As System.Windows.Forms.Label
    Friend WithEvents Tmr_Leer_Status As System.Windows.Forms.Timer
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_statusPc As System.Windows.Forms.Label
    Friend WithEvents Lbl_Precio_xMinto As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents dtp_Fecha_2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Fecha_1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_fecha_validar As System.Windows.Forms.DateTimePicker
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents dtp_Fecha_Ped As System.Windows.Forms.DateTimePicker
    Friend WithEvents Btn_bloquear As System.Windows.Forms.Button
    Friend WithEvents btn_Desbloquera As System.Windows.Forms.Button
    Friend WithEvents Btn_Mensaje As System.Windows.Forms.Button
    Friend WithEvents Lbl_Msm_1 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Principal))
        Dim ELListBoxSelectionStyles1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles = New Klik.Windows.Forms.v1.EntryLib.ELListBoxSelectionStyles()
        Dim ELListBoxItem1 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem2 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem3 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem4 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem5 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Dim ELListBoxItem6 As Klik.Windows.Forms.v1.EntryLib.ELListBoxItem = New Klik.Windows.Forms.v1.EntryLib.ELListBoxItem()
        Me.Pnl_Top = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_Marcador = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_Ticket = New System.Windows.Forms.Button()
        Me.Pic_logo = New System.Windows.Forms.PictureBox()
        Me.Btn_Mensaje = New System.Windows.Forms.Button()
        Me.btn_Desbloquera = New System.Windows.Forms.Button()
        Me.Btn_bloquear = New System.Windows.Forms.Button()
        Me.Lbl_Msm_1 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Btn_menu = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PuntoDeVentaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_VerMovimientoDeCaja = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_VerPedidosDelDia = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_EmitirTicket = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_MantenimientoCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_OperacionEnCaja = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_CerrarCaja = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_Iniciar_Caja = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeccionAlmacenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_RegistroDeProducto = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AcToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_BloquearPcCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_DeBloquearPcCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_ReiniciarPcCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_CerrarSecionPcCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_ApagarPcCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_EnviarMensajePcClient = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReportesYConsultasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_ImprimirMovimientoCaja = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_ImprimirMovimientoCajaDelDia = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_ConfiguracionSistema = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_CambiarNombreEmpresa = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bt_ActivarVeldeBex = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pnl_Button = New System.Windows.Forms.Panel()
        Me.Panelpc14 = New System.Windows.Forms.Panel()
        Me.lbl_Pc14_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad14 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc14 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc14 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc14 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc14 = New System.Windows.Forms.Button()
        Me.Btn_startpc14 = New System.Windows.Forms.Button()
        Me.chk_canldopc14 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc14 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc14 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panelpc13 = New System.Windows.Forms.Panel()
        Me.lbl_Pc13_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad13 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc13 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc13 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc13 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc13 = New System.Windows.Forms.Button()
        Me.Btn_startpc13 = New System.Windows.Forms.Button()
        Me.chk_canldopc13 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc13 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc13 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc13 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panelpc9 = New System.Windows.Forms.Panel()
        Me.lbl_Pc09_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad9 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc9 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc9 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc9 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc9 = New System.Windows.Forms.Button()
        Me.Btn_startpc9 = New System.Windows.Forms.Button()
        Me.chk_canldopc9 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc9 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc9 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc9 = New System.Windows.Forms.Label()
        Me.Lbl_pc9 = New System.Windows.Forms.Label()
        Me.Panelpc7 = New System.Windows.Forms.Panel()
        Me.lbl_Pc07_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad7 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc7 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc7 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc7 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc7 = New System.Windows.Forms.Button()
        Me.Btn_startpc7 = New System.Windows.Forms.Button()
        Me.chk_canldopc7 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc7 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc7 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc7 = New System.Windows.Forms.Label()
        Me.Lbl_pc7 = New System.Windows.Forms.Label()
        Me.Panelpc6 = New System.Windows.Forms.Panel()
        Me.lbl_Pc06_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad6 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc6 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc6 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc6 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc6 = New System.Windows.Forms.Button()
        Me.Btn_startpc6 = New System.Windows.Forms.Button()
        Me.chk_canldopc6 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc6 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc6 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc6 = New System.Windows.Forms.Label()
        Me.Lbl_pc6 = New System.Windows.Forms.Label()
        Me.Panelpc11 = New System.Windows.Forms.Panel()
        Me.lbl_Pc11_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad11 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc11 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc11 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc11 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc11 = New System.Windows.Forms.Button()
        Me.Btn_startpc11 = New System.Windows.Forms.Button()
        Me.chk_canldopc11 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc11 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc11 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc11 = New System.Windows.Forms.Label()
        Me.Lbl_pc11 = New System.Windows.Forms.Label()
        Me.Lbl_idreg_pc4 = New System.Windows.Forms.Label()
        Me.Panelpc12 = New System.Windows.Forms.Panel()
        Me.lbl_Pc12_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad12 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc12 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc12 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc12 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc12 = New System.Windows.Forms.Button()
        Me.Btn_startpc12 = New System.Windows.Forms.Button()
        Me.chk_canldopc12 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc12 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc12 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc12 = New System.Windows.Forms.Label()
        Me.Lbl_pc12 = New System.Windows.Forms.Label()
        Me.Panelpc10 = New System.Windows.Forms.Panel()
        Me.lbl_Pc10_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad10 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc10 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc10 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc10 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc10 = New System.Windows.Forms.Button()
        Me.Btn_startpc10 = New System.Windows.Forms.Button()
        Me.chk_canldopc10 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc10 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc10 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc10 = New System.Windows.Forms.Label()
        Me.Lbl_pc10 = New System.Windows.Forms.Label()
        Me.Panelpc5 = New System.Windows.Forms.Panel()
        Me.lbl_Pc05_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad5 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc5 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc5 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc5 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc5 = New System.Windows.Forms.Button()
        Me.Btn_startpc5 = New System.Windows.Forms.Button()
        Me.chk_canldopc5 = New System.Windows.Forms.CheckBox()
        Me.Lbl_HI_Pc5 = New System.Windows.Forms.Label()
        Me.Lbl_idreg_pc5 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc5 = New System.Windows.Forms.Label()
        Me.Lbl_pc5 = New System.Windows.Forms.Label()
        Me.Panelpc4 = New System.Windows.Forms.Panel()
        Me.lbl_Pc04_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad4 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc4 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc4 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc4 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc4 = New System.Windows.Forms.Button()
        Me.Btn_startpc4 = New System.Windows.Forms.Button()
        Me.Lbl_cro_pc4 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc4 = New System.Windows.Forms.Label()
        Me.chk_canldopc4 = New System.Windows.Forms.CheckBox()
        Me.Lbl_pc4 = New System.Windows.Forms.Label()
        Me.Panelpc3 = New System.Windows.Forms.Panel()
        Me.Cantidad3 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.lbl_Pc03_TotalMinuto = New System.Windows.Forms.Label()
        Me.Btn_VerConsumopc3 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc3 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc3 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc3 = New System.Windows.Forms.Button()
        Me.Btn_startpc3 = New System.Windows.Forms.Button()
        Me.Lbl_cro_pc3 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc3 = New System.Windows.Forms.Label()
        Me.chk_canldopc3 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc3 = New System.Windows.Forms.Label()
        Me.Lbl_pc3 = New System.Windows.Forms.Label()
        Me.Panelpc2 = New System.Windows.Forms.Panel()
        Me.cantidad2 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.lbl_Pc02_TotalMinuto = New System.Windows.Forms.Label()
        Me.Btn_VerConsumopc2 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc2 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc2 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc2 = New System.Windows.Forms.Button()
        Me.Btn_startpc2 = New System.Windows.Forms.Button()
        Me.Lbl_Cro_pc2 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc2 = New System.Windows.Forms.Label()
        Me.chk_canldopc2 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc2 = New System.Windows.Forms.Label()
        Me.Lbl_pc2 = New System.Windows.Forms.Label()
        Me.Panelpc1 = New System.Windows.Forms.Panel()
        Me.cantidad1 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.lbl_Pc01_TotalMinuto = New System.Windows.Forms.Label()
        Me.Btn_VerConsumopc1 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc1 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc1 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc1 = New System.Windows.Forms.Button()
        Me.Btn_startpc1 = New System.Windows.Forms.Button()
        Me.Lbl_Cro_pc1 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc1 = New System.Windows.Forms.Label()
        Me.chk_canldopc1 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc1 = New System.Windows.Forms.Label()
        Me.lbl_pc1 = New System.Windows.Forms.Label()
        Me.Lbl_id_Prod = New System.Windows.Forms.Label()
        Me.Panelpc16 = New System.Windows.Forms.Panel()
        Me.lbl_Pc16_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad16 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc16 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc16 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc16 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc16 = New System.Windows.Forms.Button()
        Me.Btn_startpc16 = New System.Windows.Forms.Button()
        Me.chk_canldopc16 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc16 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc16 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc16 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panelpc15 = New System.Windows.Forms.Panel()
        Me.lbl_Pc15_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad15 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc15 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc15 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc15 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc15 = New System.Windows.Forms.Button()
        Me.Btn_startpc15 = New System.Windows.Forms.Button()
        Me.chk_canldopc15 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc15 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc15 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc15 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panelpc8 = New System.Windows.Forms.Panel()
        Me.lbl_Pc08_TotalMinuto = New System.Windows.Forms.Label()
        Me.Cantidad8 = New Klik.Windows.Forms.v1.EntryLib.ELComboBox()
        Me.Btn_VerConsumopc8 = New System.Windows.Forms.Button()
        Me.Btn_MasIngresopc8 = New System.Windows.Forms.Button()
        Me.Btn_Anulrpc8 = New System.Windows.Forms.Button()
        Me.Btn_Stoppc8 = New System.Windows.Forms.Button()
        Me.Btn_startpc8 = New System.Windows.Forms.Button()
        Me.chk_canldopc8 = New System.Windows.Forms.CheckBox()
        Me.Lbl_idreg_pc8 = New System.Windows.Forms.Label()
        Me.Lbl_cro_pc8 = New System.Windows.Forms.Label()
        Me.Lbl_HI_pc8 = New System.Windows.Forms.Label()
        Me.Lbl_pc8 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolBoton = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Tmr_Hora_Sys = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.Lbl_reloj_sys = New System.Windows.Forms.Label()
        Me.labelsora = New System.Windows.Forms.Label()
        Me.Lbl_Precioxhora = New System.Windows.Forms.Label()
        Me.lbl_limite_espera = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tool_infos = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tmr_leer_Msm = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_leerMens = New System.Windows.Forms.Label()
        Me.lbl_ruta_desvio = New System.Windows.Forms.Label()
        Me.Tmr_Leer_Status = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.lbl_statusPc = New System.Windows.Forms.Label()
        Me.Lbl_Precio_xMinto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dtp_Fecha_2 = New System.Windows.Forms.DateTimePicker()
        Me.dtp_Fecha_1 = New System.Windows.Forms.DateTimePicker()
        Me.dtp_fecha_validar = New System.Windows.Forms.DateTimePicker()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.dtp_Fecha_Ped = New System.Windows.Forms.DateTimePicker()
        Me.Pnl_Top.SuspendLayout()
        CType(Me.Pic_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Panelpc14.SuspendLayout()
        CType(Me.Cantidad14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc13.SuspendLayout()
        CType(Me.Cantidad13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc9.SuspendLayout()
        CType(Me.Cantidad9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc7.SuspendLayout()
        CType(Me.Cantidad7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc6.SuspendLayout()
        CType(Me.Cantidad6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc11.SuspendLayout()
        CType(Me.Cantidad11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc12.SuspendLayout()
        CType(Me.Cantidad12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc10.SuspendLayout()
        CType(Me.Cantidad10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc5.SuspendLayout()
        CType(Me.Cantidad5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc4.SuspendLayout()
        CType(Me.Cantidad4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc3.SuspendLayout()
        CType(Me.Cantidad3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc2.SuspendLayout()
        CType(Me.cantidad2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc1.SuspendLayout()
        CType(Me.cantidad1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc16.SuspendLayout()
        CType(Me.Cantidad16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc15.SuspendLayout()
        CType(Me.Cantidad15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelpc8.SuspendLayout()
        CType(Me.Cantidad8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pnl_Top
        '
        Me.Pnl_Top.BackColor = System.Drawing.Color.DimGray
        Me.Pnl_Top.Controls.Add(Me.Label3)
        Me.Pnl_Top.Controls.Add(Me.Btn_Marcador)
        Me.Pnl_Top.Controls.Add(Me.Label5)
        Me.Pnl_Top.Controls.Add(Me.Btn_Ticket)
        Me.Pnl_Top.Controls.Add(Me.Pic_logo)
        Me.Pnl_Top.Controls.Add(Me.Btn_Mensaje)
        Me.Pnl_Top.Controls.Add(Me.btn_Desbloquera)
        Me.Pnl_Top.Controls.Add(Me.Btn_bloquear)
        Me.Pnl_Top.Controls.Add(Me.Lbl_Msm_1)
        Me.Pnl_Top.Controls.Add(Me.ToolStrip1)
        Me.Pnl_Top.Controls.Add(Me.Label1)
        Me.Pnl_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pnl_Top.Location = New System.Drawing.Point(0, 0)
        Me.Pnl_Top.Name = "Pnl_Top"
        Me.Pnl_Top.Size = New System.Drawing.Size(1296, 64)
        Me.Pnl_Top.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(1239, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 23)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Blue"
        '
        'Btn_Marcador
        '
        Me.Btn_Marcador.FlatAppearance.BorderSize = 0
        Me.Btn_Marcador.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Marcador.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Marcador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Marcador.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Marcador.ForeColor = System.Drawing.Color.White
        Me.Btn_Marcador.Image = CType(resources.GetObject("Btn_Marcador.Image"), System.Drawing.Image)
        Me.Btn_Marcador.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_Marcador.Location = New System.Drawing.Point(64, 8)
        Me.Btn_Marcador.Name = "Btn_Marcador"
        Me.Btn_Marcador.Size = New System.Drawing.Size(68, 51)
        Me.Btn_Marcador.TabIndex = 106
        Me.Btn_Marcador.Text = "Tablero"
        Me.Btn_Marcador.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Btn_Marcador.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(1126, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 23)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Micro Cyber"
        '
        'Btn_Ticket
        '
        Me.Btn_Ticket.FlatAppearance.BorderSize = 0
        Me.Btn_Ticket.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Ticket.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Ticket.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Ticket.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ticket.ForeColor = System.Drawing.Color.White
        Me.Btn_Ticket.Image = CType(resources.GetObject("Btn_Ticket.Image"), System.Drawing.Image)
        Me.Btn_Ticket.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_Ticket.Location = New System.Drawing.Point(138, 8)
        Me.Btn_Ticket.Name = "Btn_Ticket"
        Me.Btn_Ticket.Size = New System.Drawing.Size(81, 51)
        Me.Btn_Ticket.TabIndex = 105
        Me.Btn_Ticket.Text = "Hacer venta"
        Me.Btn_Ticket.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Btn_Ticket.UseVisualStyleBackColor = True
        '
        'Pic_logo
        '
        Me.Pic_logo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic_logo.BackColor = System.Drawing.Color.Transparent
        Me.Pic_logo.Image = CType(resources.GetObject("Pic_logo.Image"), System.Drawing.Image)
        Me.Pic_logo.Location = New System.Drawing.Point(1077, 8)
        Me.Pic_logo.Name = "Pic_logo"
        Me.Pic_logo.Size = New System.Drawing.Size(48, 48)
        Me.Pic_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_logo.TabIndex = 63
        Me.Pic_logo.TabStop = False
        '
        'Btn_Mensaje
        '
        Me.Btn_Mensaje.FlatAppearance.BorderSize = 0
        Me.Btn_Mensaje.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Mensaje.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_Mensaje.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Mensaje.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Mensaje.ForeColor = System.Drawing.Color.White
        Me.Btn_Mensaje.Image = CType(resources.GetObject("Btn_Mensaje.Image"), System.Drawing.Image)
        Me.Btn_Mensaje.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_Mensaje.Location = New System.Drawing.Point(225, 8)
        Me.Btn_Mensaje.Name = "Btn_Mensaje"
        Me.Btn_Mensaje.Size = New System.Drawing.Size(81, 51)
        Me.Btn_Mensaje.TabIndex = 104
        Me.Btn_Mensaje.Text = "Mensajes"
        Me.Btn_Mensaje.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Btn_Mensaje.UseVisualStyleBackColor = True
        '
        'btn_Desbloquera
        '
        Me.btn_Desbloquera.FlatAppearance.BorderSize = 0
        Me.btn_Desbloquera.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_Desbloquera.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_Desbloquera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Desbloquera.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Desbloquera.ForeColor = System.Drawing.Color.White
        Me.btn_Desbloquera.Image = CType(resources.GetObject("btn_Desbloquera.Image"), System.Drawing.Image)
        Me.btn_Desbloquera.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_Desbloquera.Location = New System.Drawing.Point(412, 8)
        Me.btn_Desbloquera.Name = "btn_Desbloquera"
        Me.btn_Desbloquera.Size = New System.Drawing.Size(81, 51)
        Me.btn_Desbloquera.TabIndex = 103
        Me.btn_Desbloquera.Text = "Desbloquear"
        Me.btn_Desbloquera.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Desbloquera.UseVisualStyleBackColor = True
        '
        'Btn_bloquear
        '
        Me.Btn_bloquear.FlatAppearance.BorderSize = 0
        Me.Btn_bloquear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_bloquear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DeepSkyBlue
        Me.Btn_bloquear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_bloquear.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_bloquear.ForeColor = System.Drawing.Color.White
        Me.Btn_bloquear.Image = CType(resources.GetObject("Btn_bloquear.Image"), System.Drawing.Image)
        Me.Btn_bloquear.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_bloquear.Location = New System.Drawing.Point(312, 8)
        Me.Btn_bloquear.Name = "Btn_bloquear"
        Me.Btn_bloquear.Size = New System.Drawing.Size(81, 51)
        Me.Btn_bloquear.TabIndex = 102
        Me.Btn_bloquear.Text = "Bloquear Pc"
        Me.Btn_bloquear.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Btn_bloquear.UseVisualStyleBackColor = True
        '
        'Lbl_Msm_1
        '
        Me.Lbl_Msm_1.BackColor = System.Drawing.Color.MistyRose
        Me.Lbl_Msm_1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Msm_1.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Msm_1.Image = My.Resources.Resources.info24_red
        Me.Lbl_Msm_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Msm_1.Location = New System.Drawing.Point(513, 20)
        Me.Lbl_Msm_1.Name = "Lbl_Msm_1"
        Me.Lbl_Msm_1.Size = New System.Drawing.Size(443, 30)
        Me.Lbl_Msm_1.TabIndex = 101
        Me.Lbl_Msm_1.Text = "      Se Aplicó Corrrectamente"
        Me.Lbl_Msm_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl_Msm_1.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_menu})
        Me.ToolStrip1.Location = New System.Drawing.Point(10, 19)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(40, 31)
        Me.ToolStrip1.TabIndex = 72
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Btn_menu
        '
        Me.Btn_menu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Btn_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PuntoDeVentaToolStripMenuItem, Me.ToolStripSeparator1, Me.SeccionAlmacenToolStripMenuItem, Me.ToolStripSeparator2, Me.AcToolStripMenuItem, Me.ToolStripSeparator3, Me.ReportesYConsultasToolStripMenuItem, Me.ToolStripSeparator4, Me.AyudaToolStripMenuItem})
        Me.Btn_menu.Image = CType(resources.GetObject("Btn_menu.Image"), System.Drawing.Image)
        Me.Btn_menu.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_menu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_menu.Name = "Btn_menu"
        Me.Btn_menu.Size = New System.Drawing.Size(37, 28)
        Me.Btn_menu.Text = "Menu Principal"
        '
        'PuntoDeVentaToolStripMenuItem
        '
        Me.PuntoDeVentaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bt_VerMovimientoDeCaja, Me.Bt_VerPedidosDelDia, Me.Bt_EmitirTicket, Me.Bt_MantenimientoCliente, Me.Bt_OperacionEnCaja, Me.Bt_CerrarCaja, Me.Bt_Iniciar_Caja})
        Me.PuntoDeVentaToolStripMenuItem.Image = CType(resources.GetObject("PuntoDeVentaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PuntoDeVentaToolStripMenuItem.Name = "PuntoDeVentaToolStripMenuItem"
        Me.PuntoDeVentaToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.PuntoDeVentaToolStripMenuItem.Text = "Punto de Venta"
        '
        'Bt_VerMovimientoDeCaja
        '
        Me.Bt_VerMovimientoDeCaja.Image = CType(resources.GetObject("Bt_VerMovimientoDeCaja.Image"), System.Drawing.Image)
        Me.Bt_VerMovimientoDeCaja.Name = "Bt_VerMovimientoDeCaja"
        Me.Bt_VerMovimientoDeCaja.Size = New System.Drawing.Size(201, 22)
        Me.Bt_VerMovimientoDeCaja.Text = "Ver Movimiento de Caja"
        '
        'Bt_VerPedidosDelDia
        '
        Me.Bt_VerPedidosDelDia.Image = CType(resources.GetObject("Bt_VerPedidosDelDia.Image"), System.Drawing.Image)
        Me.Bt_VerPedidosDelDia.Name = "Bt_VerPedidosDelDia"
        Me.Bt_VerPedidosDelDia.Size = New System.Drawing.Size(201, 22)
        Me.Bt_VerPedidosDelDia.Text = "Ver Pedidos del Dia"
        '
        'Bt_EmitirTicket
        '
        Me.Bt_EmitirTicket.Image = CType(resources.GetObject("Bt_EmitirTicket.Image"), System.Drawing.Image)
        Me.Bt_EmitirTicket.Name = "Bt_EmitirTicket"
        Me.Bt_EmitirTicket.Size = New System.Drawing.Size(201, 22)
        Me.Bt_EmitirTicket.Text = "Emitir Ticket"
        '
        'Bt_MantenimientoCliente
        '
        Me.Bt_MantenimientoCliente.Image = CType(resources.GetObject("Bt_MantenimientoCliente.Image"), System.Drawing.Image)
        Me.Bt_MantenimientoCliente.Name = "Bt_MantenimientoCliente"
        Me.Bt_MantenimientoCliente.Size = New System.Drawing.Size(201, 22)
        Me.Bt_MantenimientoCliente.Text = "Mantenimiento Cliente"
        '
        'Bt_OperacionEnCaja
        '
        Me.Bt_OperacionEnCaja.Image = CType(resources.GetObject("Bt_OperacionEnCaja.Image"), System.Drawing.Image)
        Me.Bt_OperacionEnCaja.Name = "Bt_OperacionEnCaja"
        Me.Bt_OperacionEnCaja.Size = New System.Drawing.Size(201, 22)
        Me.Bt_OperacionEnCaja.Text = "Operacion en Caja"
        '
        'Bt_CerrarCaja
        '
        Me.Bt_CerrarCaja.Image = CType(resources.GetObject("Bt_CerrarCaja.Image"), System.Drawing.Image)
        Me.Bt_CerrarCaja.Name = "Bt_CerrarCaja"
        Me.Bt_CerrarCaja.Size = New System.Drawing.Size(201, 22)
        Me.Bt_CerrarCaja.Text = "Cerrar Caja"
        '
        'Bt_Iniciar_Caja
        '
        Me.Bt_Iniciar_Caja.Image = CType(resources.GetObject("Bt_Iniciar_Caja.Image"), System.Drawing.Image)
        Me.Bt_Iniciar_Caja.Name = "Bt_Iniciar_Caja"
        Me.Bt_Iniciar_Caja.Size = New System.Drawing.Size(201, 22)
        Me.Bt_Iniciar_Caja.Text = "Iniciar Caja"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        'SeccionAlmacenToolStripMenuItem
        '
        Me.SeccionAlmacenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bt_RegistroDeProducto})
        Me.SeccionAlmacenToolStripMenuItem.Image = CType(resources.GetObject("SeccionAlmacenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SeccionAlmacenToolStripMenuItem.Name = "SeccionAlmacenToolStripMenuItem"
        Me.SeccionAlmacenToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SeccionAlmacenToolStripMenuItem.Text = "Seccion Almacen"
        '
        'Bt_RegistroDeProducto
        '
        Me.Bt_RegistroDeProducto.Image = CType(resources.GetObject("Bt_RegistroDeProducto.Image"), System.Drawing.Image)
        Me.Bt_RegistroDeProducto.Name = "Bt_RegistroDeProducto"
        Me.Bt_RegistroDeProducto.Size = New System.Drawing.Size(185, 22)
        Me.Bt_RegistroDeProducto.Text = "Registro de Producto"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(181, 6)
        '
        'AcToolStripMenuItem
        '
        Me.AcToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bt_BloquearPcCliente, Me.Bt_DeBloquearPcCliente, Me.Bt_ReiniciarPcCliente, Me.Bt_CerrarSecionPcCliente, Me.Bt_ApagarPcCliente, Me.Bt_EnviarMensajePcClient})
        Me.AcToolStripMenuItem.Image = CType(resources.GetObject("AcToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AcToolStripMenuItem.Name = "AcToolStripMenuItem"
        Me.AcToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AcToolStripMenuItem.Text = "Seccion PC cliente"
        '
        'Bt_BloquearPcCliente
        '
        Me.Bt_BloquearPcCliente.Image = CType(resources.GetObject("Bt_BloquearPcCliente.Image"), System.Drawing.Image)
        Me.Bt_BloquearPcCliente.Name = "Bt_BloquearPcCliente"
        Me.Bt_BloquearPcCliente.Size = New System.Drawing.Size(209, 22)
        Me.Bt_BloquearPcCliente.Text = "Bloquear Pc Cliente"
        '
        'Bt_DeBloquearPcCliente
        '
        Me.Bt_DeBloquearPcCliente.Image = CType(resources.GetObject("Bt_DeBloquearPcCliente.Image"), System.Drawing.Image)
        Me.Bt_DeBloquearPcCliente.Name = "Bt_DeBloquearPcCliente"
        Me.Bt_DeBloquearPcCliente.Size = New System.Drawing.Size(209, 22)
        Me.Bt_DeBloquearPcCliente.Text = "Des-Bloquear Pc Cliente"
        '
        'Bt_ReiniciarPcCliente
        '
        Me.Bt_ReiniciarPcCliente.Image = CType(resources.GetObject("Bt_ReiniciarPcCliente.Image"), System.Drawing.Image)
        Me.Bt_ReiniciarPcCliente.Name = "Bt_ReiniciarPcCliente"
        Me.Bt_ReiniciarPcCliente.Size = New System.Drawing.Size(209, 22)
        Me.Bt_ReiniciarPcCliente.Text = "Reiniciar Pc Cliente"
        '
        'Bt_CerrarSecionPcCliente
        '
        Me.Bt_CerrarSecionPcCliente.Image = CType(resources.GetObject("Bt_CerrarSecionPcCliente.Image"), System.Drawing.Image)
        Me.Bt_CerrarSecionPcCliente.Name = "Bt_CerrarSecionPcCliente"
        Me.Bt_CerrarSecionPcCliente.Size = New System.Drawing.Size(209, 22)
        Me.Bt_CerrarSecionPcCliente.Text = "Cerrar Secion Pc Cliente"
        '
        'Bt_ApagarPcCliente
        '
        Me.Bt_ApagarPcCliente.Image = CType(resources.GetObject("Bt_ApagarPcCliente.Image"), System.Drawing.Image)
        Me.Bt_ApagarPcCliente.Name = "Bt_ApagarPcCliente"
        Me.Bt_ApagarPcCliente.Size = New System.Drawing.Size(209, 22)
        Me.Bt_ApagarPcCliente.Text = "Apagar Pc Cliente"
        '
        'Bt_EnviarMensajePcClient
        '
        Me.Bt_EnviarMensajePcClient.Image = CType(resources.GetObject("Bt_EnviarMensajePcClient.Image"), System.Drawing.Image)
        Me.Bt_EnviarMensajePcClient.Name = "Bt_EnviarMensajePcClient"
        Me.Bt_EnviarMensajePcClient.Size = New System.Drawing.Size(209, 22)
        Me.Bt_EnviarMensajePcClient.Text = "Enviar Mensaje Pc Cliente"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(181, 6)
        '
        'ReportesYConsultasToolStripMenuItem
        '
        Me.ReportesYConsultasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bt_ImprimirMovimientoCaja, Me.Bt_ImprimirMovimientoCajaDelDia})
        Me.ReportesYConsultasToolStripMenuItem.Image = CType(resources.GetObject("ReportesYConsultasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReportesYConsultasToolStripMenuItem.Name = "ReportesYConsultasToolStripMenuItem"
        Me.ReportesYConsultasToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ReportesYConsultasToolStripMenuItem.Text = "Reportes y Consultas"
        '
        'Bt_ImprimirMovimientoCaja
        '
        Me.Bt_ImprimirMovimientoCaja.Image = CType(resources.GetObject("Bt_ImprimirMovimientoCaja.Image"), System.Drawing.Image)
        Me.Bt_ImprimirMovimientoCaja.Name = "Bt_ImprimirMovimientoCaja"
        Me.Bt_ImprimirMovimientoCaja.Size = New System.Drawing.Size(253, 22)
        Me.Bt_ImprimirMovimientoCaja.Text = "Imprimir Movimiento Caja"
        '
        'Bt_ImprimirMovimientoCajaDelDia
        '
        Me.Bt_ImprimirMovimientoCajaDelDia.Image = CType(resources.GetObject("Bt_ImprimirMovimientoCajaDelDia.Image"), System.Drawing.Image)
        Me.Bt_ImprimirMovimientoCajaDelDia.Name = "Bt_ImprimirMovimientoCajaDelDia"
        Me.Bt_ImprimirMovimientoCajaDelDia.Size = New System.Drawing.Size(253, 22)
        Me.Bt_ImprimirMovimientoCajaDelDia.Text = "Imprimir Movimiento Caja del Dia"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(181, 6)
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Bt_ConfiguracionSistema, Me.Bt_CambiarNombreEmpresa, Me.Bt_ActivarVeldeBex})
        Me.AyudaToolStripMenuItem.Image = CType(resources.GetObject("AyudaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AyudaToolStripMenuItem.Text = "Configuracion"
        '
        'Bt_ConfiguracionSistema
        '
        Me.Bt_ConfiguracionSistema.Image = CType(resources.GetObject("Bt_ConfiguracionSistema.Image"), System.Drawing.Image)
        Me.Bt_ConfiguracionSistema.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Bt_ConfiguracionSistema.Name = "Bt_ConfiguracionSistema"
        Me.Bt_ConfiguracionSistema.Size = New System.Drawing.Size(214, 22)
        Me.Bt_ConfiguracionSistema.Text = "Cambiar Costo Internet"
        '
        'Bt_CambiarNombreEmpresa
        '
        Me.Bt_CambiarNombreEmpresa.Image = CType(resources.GetObject("Bt_CambiarNombreEmpresa.Image"), System.Drawing.Image)
        Me.Bt_CambiarNombreEmpresa.Name = "Bt_CambiarNombreEmpresa"
        Me.Bt_CambiarNombreEmpresa.Size = New System.Drawing.Size(214, 22)
        Me.Bt_CambiarNombreEmpresa.Text = "Cambiar Nombre Empresa"
        '
        'Bt_ActivarVeldeBex
        '
        Me.Bt_ActivarVeldeBex.Image = CType(resources.GetObject("Bt_ActivarVeldeBex.Image"), System.Drawing.Image)
        Me.Bt_ActivarVeldeBex.Name = "Bt_ActivarVeldeBex"
        Me.Bt_ActivarVeldeBex.Size = New System.Drawing.Size(214, 22)
        Me.Bt_ActivarVeldeBex.Text = "Activar VeldeBex"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1296, 5)
        Me.Label1.TabIndex = 71
        '
        'Pnl_Button
        '
        Me.Pnl_Button.BackColor = System.Drawing.SystemColors.Highlight
        Me.Pnl_Button.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pnl_Button.Location = New System.Drawing.Point(0, 724)
        Me.Pnl_Button.Name = "Pnl_Button"
        Me.Pnl_Button.Size = New System.Drawing.Size(1296, 5)
        Me.Pnl_Button.TabIndex = 1
        '
        'Panelpc14
        '
        Me.Panelpc14.BackColor = System.Drawing.Color.Transparent
        Me.Panelpc14.Controls.Add(Me.lbl_Pc14_TotalMinuto)
        Me.Panelpc14.Controls.Add(Me.Cantidad14)
        Me.Panelpc14.Controls.Add(Me.Btn_VerConsumopc14)
        Me.Panelpc14.Controls.Add(Me.Btn_MasIngresopc14)
        Me.Panelpc14.Controls.Add(Me.Btn_Anulrpc14)
        Me.Panelpc14.Controls.Add(Me.Btn_Stoppc14)
        Me.Panelpc14.Controls.Add(Me.Btn_startpc14)
        Me.Panelpc14.Controls.Add(Me.chk_canldopc14)
        Me.Panelpc14.Controls.Add(Me.Lbl_idreg_pc14)
        Me.Panelpc14.Controls.Add(Me.Lbl_cro_pc14)
        Me.Panelpc14.Controls.Add(Me.Lbl_HI_pc14)
        Me.Panelpc14.Controls.Add(Me.Label20)
        Me.Panelpc14.Enabled = False
        Me.Panelpc14.Location = New System.Drawing.Point(6, 518)
        Me.Panelpc14.Name = "Panelpc14"
        Me.Panelpc14.Size = New System.Drawing.Size(938, 35)
        Me.Panelpc14.TabIndex = 58
        '
        'lbl_Pc14_TotalMinuto
        '
        Me.lbl_Pc14_TotalMinuto.AutoSize = True
        Me.lbl_Pc14_TotalMinuto.Location = New System.Drawing.Point(900, 11)
        Me.lbl_Pc14_TotalMinuto.Name = "lbl_Pc14_TotalMinuto"
        Me.lbl_Pc14_TotalMinuto.Size = New System.Drawing.Size(19, 13)
        Me.lbl_Pc14_TotalMinuto.TabIndex = 85
        Me.lbl_Pc14_TotalMinuto.Text = "00"
        '
        'Cantidad14
        '
        Me.Cantidad14.ButtonStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ACD
        Me.Cantidad14.CaptionStyle.CaptionSize = 0
        Me.Cantidad14.CaptionStyle.FlashStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad14.CaptionStyle.FlashStyle.SolidColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Cantidad14.CaptionStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ACD
        Me.Cantidad14.CaptionStyle.TextStyle.ForeColor = System.Drawing.Color.White
        Me.Cantidad14.CheckedDisplaySeparator = ","c
        Me.Cantidad14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cantidad14.DropDownBackgroundStyle.GradientAngle = 45.0!
        Me.Cantidad14.DropDownBackgroundStyle.PaintType = Klik.Windows.Forms.v1.Common.PaintTypes.Solid
        Me.Cantidad14.DropDownBackgroundStyle.SolidColor = System.Drawing.SystemColors.Window
        Me.Cantidad14.DropDownBorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Cantidad14.DropDownItemOffice2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ACD
        ELListBoxSelectionStyles1.HotTrackStyle.BorderStyle.EdgeRadius = 4
        ELListBoxSelectionStyles1.SelectedStyle.BorderStyle.EdgeRadius = 4
        Me.Cantidad14.DropDownItemSelectionStyle = ELListBoxSelectionStyles1
        Me.Cantidad14.EditBoxStyle.BorderStyle.BorderType = Klik.Windows.Forms.v1.Common.BorderTypes.Rectangle
        Me.Cantidad14.EditBoxStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cantidad14.EditBoxStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cantidad14.EditBoxStyle.Office2007Scheme = Klik.Windows.Forms.v1.Common.Office2007Schemes.ACD
        ELListBoxItem1.Description = "Tiempo Tolerancia"
        ELListBoxItem1.Value = "2"
        ELListBoxItem2.Value = "15"
        ELListBoxItem3.Description = "Media hora"
        ELListBoxItem3.Value = "30"
        ELListBoxItem4.Value = "45"
        ELListBoxItem5.Description = "Una hora"
        ELListBoxItem5.Value = "60"
        ELListBoxItem6.Description = "Tiempo Libre"
        ELListBoxItem6.Value = "0"
        Me.Cantidad14.Items.Add(ELListBoxItem1)
        Me.Cantidad14.Items.Add(ELListBoxItem2)
        Me.Cantidad14.Items.Add(ELListBoxItem3)
        Me.Cantidad14.Items.Add(ELListBoxItem4)
        Me.Cantidad14.Items.Add(ELListBoxItem5)
        Me.Cantidad14.Items.Add(ELListBoxItem6)
        Me.Cantidad14.Location = New System.Drawing.Point(68, 4)
        Me.Cantidad14.Name = "Cantidad14"
        Me.Cantidad14.Size = New System.Drawing.Size(99, 27)
        Me.Cantidad14.TabIndex = 84
        '
        'Btn_VerConsumopc14
        '
        Me.Btn_VerConsumopc14.FlatAppearance.BorderSize = 0
        Me.Btn_VerConsumopc14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_VerConsumopc14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_VerConsumopc14.Image = CType(resources.GetObject("Btn_VerConsumopc14.Image"), System.Drawing.Image)
        Me.Btn_VerConsumopc14.Location = New System.Drawing.Point(476, 2)
        Me.Btn_VerConsumopc14.Name = "Btn_VerConsumopc14"
        Me.Btn_VerConsumopc14.Size = New System.Drawing.Size(42, 29)
        Me.Btn_VerConsumopc14.TabIndex = 67
        Me.Btn_VerConsumopc14.UseVisualStyleBackColor = True
        '
        'Btn_MasIngresopc14
        '
        Me.Btn_MasIngresopc14.FlatAppearance.BorderSize = 0
        Me.Btn_MasIngresopc14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
