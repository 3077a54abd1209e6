' Runs the main form's time-selling workflow for each PC: at load it sizes the form and reads the
' hourly internet price from the first product row, and a start button turns a minute count into a
' charge, starts the timer and tells the client PC. The start handler records the charge as an
' order header plus a detail line. The shared fields xCantidad, importepc, nombrePc,
' xHora_Ingreso, xEstado and xCodigo_Reg must all be set before Registrar_Ingreso or
' Registrar_Detalle_Ingreso runs, and both methods clear them after a successful save.
Imports System.IO
Imports System.Printing
Imports Prj_Capa_Datos


Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the primary screen's working area, which leaves the taskbar visible, before the
        ' price is loaded.
        Me.Location = Screen.PrimaryScreen.WorkingArea.Location
        Me.Size = Screen.PrimaryScreen.WorkingArea.Size
        Leer_Precio_Internet()

    End Sub
#Region "Validadar Sistema"
    ''' <summary>
    ''' Compares the picker's year and month with a fixed cutoff. Past it, the machine panels and
    ''' the main buttons are disabled and Systema_Activado is False. Otherwise they are all enabled
    ''' and the flag is True.
    ''' </summary>
    Private Sub Validar_sistema()
        Dim añoSys As Integer = 0
        Dim mesSys As Integer = 0
        añoSys = dtp_fecha_validar.Value.Year
        mesSys = dtp_fecha_validar.Value.Month
        If añoSys > 2018 Or (añoSys = 2018 And mesSys > 8) Then
            MsgBox("Su licencia ha expirado", MsgBoxStyle.Critical, "comuniquese con su proveedor")
            Activar_desactivar(False)
            Bt_CambiarNombreEmpresa.Enabled = False
            Bt_VerMovimientoDeCaja.Enabled = False
            Bt_VerPedidosDelDia.Enabled = False
            Bt_EmitirTicket.Enabled = False
            Btn_Ticket.Enabled = False
            Bt_RegistroDeProducto.Enabled = False
            Bt_EnviarMensajePcClient.Enabled = False
            Bt_CerrarCaja.Enabled = False
            Systema_Activado = False
        Else
            Activar_desactivar(True)
            Bt_CambiarNombreEmpresa.Enabled = True
            Bt_VerMovimientoDeCaja.Enabled = True
            Bt_VerPedidosDelDia.Enabled = True
            Bt_EmitirTicket.Enabled = True
            Btn_Ticket.Enabled = True
            Bt_RegistroDeProducto.Enabled = True
            Bt_EnviarMensajePcClient.Enabled = True
            Bt_CerrarCaja.Enabled = True
            Systema_Activado = True
        End If
    End Sub
    ''' <summary>
    ''' Only panels 5 to 16 are switched here. The caller switches the buttons itself.
    ''' </summary>
    Private Sub Activar_desactivar(ByVal va As Boolean)
        Panelpc5.Enabled = va
        Panelpc6.Enabled = va
        Panelpc7.Enabled = va
        Panelpc8.Enabled = va
        Panelpc9.Enabled = va
        Panelpc10.Enabled = va
        Panelpc11.Enabled = va
        Panelpc12.Enabled = va
        Panelpc13.Enabled = va
        Panelpc14.Enabled = va
        Panelpc15.Enabled = va
        Panelpc16.Enabled = va
    End Sub
    Private Sub Validar_Tiempo_Prueba()
        MessageBox.Show(Environment.GetFolderPath(Environment.SpecialFolder.Personal))
    End Sub
#End Region

    Public Sub Generar_IdPedido()
        Dim tempData As Object
        Dim nCrear_Id_UI As Crear_Id = New Crear_Id()
        tempData = nCrear_Id_UI.teclado_aleatorio()
        ' The id is "PE-" followed by elements 2, 1, 0, 5, 4 and 8 of the returned object, in that
        ' order, so it must hold at least nine elements. Access is late-bound because the value is
        ' typed Object.
        xCodigo_Reg = "PE-" & tempData(2) & tempData(1) & tempData(0) & tempData(5) & tempData(4) & tempData(8)
    End Sub
#Region "Funciones Para el Cliente 8.1"
    ''' <summary>
    ''' Only the first product row is read, and its PRE_VENTA is taken as the price per hour. If the
    ''' table is empty, both price labels keep their current text.
    ''' </summary>
    Private Sub Leer_Precio_Internet()
        Dim nproducto As New Prj_Capa_Negocio.RN_Producto
        Dim dtproducto As New DataTable
        Dim PrecioPorMinuto As Double = 0.0
        ' When this database file is missing, the form hides its tabs and opens the cost form
        ' instead of reading a price.
        Dim Ruta As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\VeldeBex.accdb"
        Try
            If File.Exists(Ruta) Then
                dtproducto = nproducto.RN_Leer_Productos()
                If dtproducto.Rows.Count > 0 Then
                    Dim drproducto As DataRow
                    drproducto = dtproducto.Rows(0)
                    Dim precio As Double = 0.0
                    precio = drproducto.Item("PRE_VENTA")
                    Lbl_Precioxhora.Text = precio
                    ' The per-minute price is read back from the label's text. For example, an
                    ' hourly price of 3 gives 3 / 60 = 0.05, which is shown as "0.050".
                    PrecioPorMinuto = (Lbl_Precioxhora.Text) / 60
                    Lbl_Precio_xMinto.Text = PrecioPorMinuto.ToString("###0.000")
                    drproducto = Nothing
                End If
            Else
                If TabControl1.Visible = True Then
                    TabControl1.Visible = False
                End If
                ' Uses the form's default instance as an MDI child of this form.
                Frm_Cambiar_costo_Internet.MdiParent = Me
                Frm_Cambiar_costo_Internet.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub
    Private Sub btn_cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
#Region "Logica de negocios para el Ingreso"
    ''' <summary>
    ''' Saves a new order header with client "1", user "1" and the current total, then saves its
    ''' first detail line under the same id. Only when BD_Pedido reports "No" for both errors are
    ''' the shared fields cleared. Btn_startpc1_Click then sees xCodigo_Reg as "" and marks the PC
    ''' as already having an order. On failure nothing is shown and the fields are kept.
    ''' </summary>
    Public Sub Registrar_Ingreso()

        Try
            Dim objbl1 As New Prj_Capa_Negocio.RN_Pedido
            Dim en_pe1 As New Prj_Capa_Entidad.EN_Pedido
            Dim importetatal As Double = 0.0
            ' Formats importepc to two decimals and converts the text back into a Double.
            importetatal = importepc.ToString("###0.00")
            en_pe1.Id_Ped = xCodigo_Reg
            en_pe1.Id_Cliente = "1"
            en_pe1.Hora_Ingreso = xHora_Ingreso
            ' The hidden picker's Value as a short date: under Mono a picker never shown has no Text.
            en_pe1.Fecha_Ped = dtp_Fecha_Ped.Value.ToShortDateString
            en_pe1.Total_Ped = importetatal
            en_pe1.Id_Usu = "1"
            objbl1.RN_Agregar_Pedido(en_pe1)
            'Agregando items al Pedido
            Dim en_det_pe1 As New Prj_Capa_Entidad.EN_Detalle_Pedido
            Dim objbl2 As New Prj_Capa_Negocio.RN_Pedido
            en_det_pe1.Cod_Pedido = xCodigo_Reg
            en_det_pe1.Cod_Prodcto = Lbl_id_Prod.Text
            en_det_pe1.Nombre_Pc = nombrePc
            en_det_pe1.Precio = Lbl_Precio_xMinto.Text
            en_det_pe1.Cantidad = xCantidad
            en_det_pe1.Importe = importetatal
            en_det_pe1.Estado = xEstado
            objbl2.RN_Agregar_Items_Detalle(en_det_pe1)
            'Validamos si se agregaron los resgistros
            If BD_Pedido.Error_Ped = "No" And BD_Pedido.Error_Det_Ped = "No" Then
                'mostramos mensaje de exitosa
                xCodigo_Reg = ""
                importepc = "00"
                nombrePc = ""
                xHora_Ingreso = ""
                xEstado = ""
                xCantidad = "00"
                Mostrar_Mensaje_Bueno("El Tiempo se ha Guardado Exitosamente en la BD")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds another detail line to an order that already exists. The importe is importepc
    ''' unformatted. Success clears the same shared fields as Registrar_Ingreso, and failure shows
    ''' an error message.
    ''' </summary>
    Public Sub Registrar_Detalle_Ingreso(ByVal id_Ped As String)
        Try
            Dim en_det_pe1 As New Prj_Capa_Entidad.EN_Detalle_Pedido
            Dim objbl2 As New Prj_Capa_Negocio.RN_Pedido
            en_det_pe1.Cod_Pedido = id_Ped
            en_det_pe1.Cod_Prodcto = Lbl_id_Prod.Text
            en_det_pe1.Nombre_Pc = nombrePc
            en_det_pe1.Precio = Lbl_Precio_xMinto.Text
            en_det_pe1.Cantidad = xCantidad
            en_det_pe1.Importe = importepc
            en_det_pe1.Estado = xEstado
            objbl2.RN_Agregar_Solo_Items_Detalle(en_det_pe1)
            'Validamos si se agregaron los resgistros
            If BD_Pedido.Error_Ped = "No" And BD_Pedido.Error_Det_Ped = "No" Then
                'mostramos mensaje se agregaron 
                xCodigo_Reg = ""
                importepc = "00"
                nombrePc = ""
                xHora_Ingreso = ""
                xEstado = ""
                xCantidad = "00"
                Mostrar_Mensaje_Bueno("El Tiempo se ha Guardado Exitosamente en la BD")
            Else
                Mostrar_Mensaje_Malo("Problemas al Guardar en la BD")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Funciones de los Botones"


    Private Function Validar_Objetos() As Boolean

        ' Returns True in every case.
        Return True


    End Function
#End Region

    ''' <summary>
    ''' False, after the warning, when the hourly price is not loaded; the caller then starts nothing.
    ''' </summary>
    Private Function Calcular_Importe_Iniciar(ByVal xValor As Integer) As Boolean

        ' The minutes are stored before the price check, so xCantidad is updated even when the
        ' function returns False.
        xCantidad = xValor


        If Lbl_Precioxhora.Text = "0" Or Lbl_Precioxhora.Text = "" Then
            MsgBox("El Precio por Hora del internet no se ha cargado correctamente", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Aviso de Seguridad")
            Return False
        Else
            Dim resul As Double = 0.0
            Dim resultotal As Double = 0.0
            Dim Precio As Double
            Precio = Lbl_Precio_xMinto.Text
            ' Zero minutes, or minutes up to the wait limit in lbl_limite_espera, cost "00". With
            ' a limit of 5, a count of 4 is free.
            If xValor = "0" Then
                importepc = "00"
            ElseIf xValor <= (lbl_limite_espera.Text) Then
                importepc = "00"
            Else
                ' For example, 30 minutes at 0.050 gives 1.5, which is rounded and stored as
                ' "1.50".
                resul = (xValor * Precio)
                resultotal = Math.Round(resul, 2)
                importepc = resultotal.ToString("###0.00")
            End If
        End If
        Return True

    End Function

#End Region

#Region "Botones de Iniciar"

    ''' <summary>
    ''' Checks that the minute count is numeric and between 2 and 60. A paused session is resumed
    ''' without a new charge or record.
    ''' </summary>
    Private Sub Btn_startpc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc1.Click
        Dim Enviar_Comando As New Enviar_Comandos
        If cantidad1.Text = "" Or Not IsNumeric(cantidad1.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            cantidad1.Focus()
            Exit Sub

        ElseIf cantidad1.Text = 1 Or cantidad1.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            cantidad1.Text = ""
            cantidad1.Focus()
            Exit Sub

        ElseIf cantidad1.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            cantidad1.Text = ""
            cantidad1.Focus()
            Exit Sub
        End If


        If Banderita1 = "Pausado" Then
            Timer1.Start()
            Banderita1 = ""
            Mostrar_Mensaje_Bueno("Se Ha Reiniciado el Tiempo")
            Enviar_Comando.Reiniciar_Tiempo("Uno")
        Else
            ' Returns before any counters are reset, so a missing price leaves the PC's display
            ' unchanged.
            If Not Calcular_Importe_Iniciar(cantidad1.Text) Then Exit Sub
            lbl_Pc01_TotalMinuto.Text = "00"
            Lbl_Cro_pc1.Text = "00:00:00"
            Banderita1 = ""
            Minuto1 = "00"
            Segundo1 = "00"
            Hora1 = "00"
            ' The start time comes from the clock label and is also used as the order's entry
            ' time.
            Lbl_HI_pc1.Text = Lbl_reloj_sys.Text
            nombrePc = "Uno"
            'Guaradando Pedido en la BD
            xHora_Ingreso = Lbl_HI_pc1.Text
            Panelpc1.BackColor = Color.LawnGreen
            Enviar_Comando.Enviar_Tiempo(nombrePc, xCantidad)
            Timer1.Enabled = True
            Timer1.Start()
            ' The checkbox decides whether the detail line is saved as already paid ("Cancelado")
            ' or as "Pendiente".
            If chk_canldopc1.Checked = True Then
                xEstado = "Cancelado"
            Else
                xEstado = "Pendiente"
            End If
            ' When band1 is 0, a new order is created and its id is kept in Lbl_idreg_pc1. After a
            ' successful save, band1 becomes 1, and later starts add detail lines to that same
            ' order.
            If band1 = 0 Then
                Generar_IdPedido()
                Lbl_idreg_pc1.Text = xCodigo_Reg
                Registrar_Ingreso()
                If xCodigo_Reg = "" Then band1 = 1
            ElseIf band1 = 1 Then
                Registrar_Detalle_Ingreso(Lbl_idreg_pc1.Text)
            End If
        End If
    End Sub
#End Region
End Class
