' Handles the main window's menu buttons and its status timer. Buttons open other forms in two
' ways: as MDI children of this window after hiding TabControl1, or modally with Frm_Filtro_Smart
' shown behind the dialog and hidden once it closes. Several handlers first test the shared flag
' Systema_Activado and, when it is False, show Frm_Promocion modally instead of the requested
' form. The timer cycles Seg_Status through 1, 2, 3, 0 and calls Leer_Status_Pc once per cycle.
' The two print handlers hand dates and a report choice to Frm_visor_Caja through its fields
' before showing it.
Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Frm_Promocion is shown here with no Systema_Activado check; ShowDialog blocks, so
    ''' Frm_Filtro_Smart stays visible until the dialog closes and is hidden only afterwards.
    ''' </summary>
    Private Sub Bt_EnviarMensajePcClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_EnviarMensajePcClient.Click
        Frm_Filtro_Smart.Show()
        Frm_Promocion.ShowDialog()
        Frm_Filtro_Smart.Hide()
    End Sub
    Sub Tocar_Audio_Nuevo_Mensaje()
        Dim St_Path1 As String
        St_Path1 = My.Application.Info.DirectoryPath
        ' The sound file is looked up next to the executable, not in the working directory; Play
        ' returns at once and the sound plays on another thread, so the caller is not held up.
        Dim sPlayer1 As Media.SoundPlayer = New Media.SoundPlayer(St_Path1 + "\timbre.wav")
        sPlayer1.Play()
    End Sub

    Private Sub Tmr_Leer_Status_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr_Leer_Status.Tick
        ' Seg_Status counts 1, 2, 3, 0 and repeats, so with a timer interval of n the status is
        ' read once every 4n.
        Seg_Status = Seg_Status + 1
        If Seg_Status = 4 Then
            Seg_Status = 0
        End If

        lbl_statusPc.Text = Seg_Status.ToString.PadLeft(2)
        lbl_statusPc.Refresh()

        ' The padded text, for example " 3", is converted to a number for this comparison, so
        ' Leer_Status_Pc runs on one tick in four, when the counter reaches 3.
        If lbl_statusPc.Text = 3 Then
            Leer_Status_Pc()
        End If
    End Sub

    ''' <summary>
    ''' Neither this handler nor Btn_Minimizar_Click has a Handles clause, so each runs only if
    ''' attached to an event with AddHandler.
    ''' </summary>
    Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Btn_Minimizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Bt_VerMovimientoDeCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_VerMovimientoDeCaja.Click
        If Systema_Activado = True Then
            Frm_Ver_Movimiento.Show()
        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()

            Frm_Filtro_Smart.Hide()
        End If
    End Sub
    Private Sub Bt_RegistroDeProducto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_RegistroDeProducto.Click
        If Systema_Activado = True Then
            ' TabControl1 is hidden whenever an MDI child is opened; Btn_Marcador_Click is the
            ' handler that makes it visible again.
            If TabControl1.Visible = True Then
                TabControl1.Visible = False
            End If
            ' Assigning MdiParent makes the default form instance a child window of this form,
            ' which requires this form to be an MDI container.
            Frm_Registrar_Productos.MdiParent = Me

            Frm_Registrar_Productos.Show()
        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()
            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_VerPedidosDelDia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_VerPedidosDelDia.Click
        If Systema_Activado = True Then
            Frm_ver_Pedidos.Show()
        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()

            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_EmitirTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_EmitirTicket.Click
        If Systema_Activado = True Then
            If TabControl1.Visible = True Then
                TabControl1.Visible = False
            Else

            End If
            Frm_Emitir_Ticket.MdiParent = Me
            Frm_Emitir_Ticket.Show()
        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()

            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_ConfiguracionSistema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ConfiguracionSistema.Click
        ''OCULTO EL TAB CONTROL, POR MOTIVO DE QUE POR AHORA NO ME SIRVE.
        If TabControl1.Visible = True Then
            TabControl1.Visible = False
        End If
        Frm_Cambiar_costo_Internet.MdiParent = Me

        Frm_Cambiar_costo_Internet.Show()
    End Sub

    Private Sub Bt_MantenimientoCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_MantenimientoCliente.Click
        If TabControl1.Visible = True Then
            TabControl1.Visible = False
        End If
        Frm_Reg_Cliente.MdiParent = Me

        Frm_Reg_Cliente.Show()
    End Sub

    Private Sub Btn_Marcador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Marcador.Click
        If TabControl1.Visible = False Then
            TabControl1.Visible = True
        End If
        ' Index 0 is selected every time, so the tab control reopens on its first page whatever
        ' page was last viewed.
        TabControl1.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Btn_Ticket.Click is wired to Btn_Ticket_Click_1, which adds the Systema_Activado check; this
    ''' version opens the ticket form without it.
    ''' </summary>
    Private Sub Btn_Ticket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TabControl1.Visible = True Then
            TabControl1.Visible = False
        End If
        Frm_Emitir_Ticket.MdiParent = Me

        Frm_Emitir_Ticket.Show()
    End Sub

    Private Sub Btn_Mensaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Mensaje.Click
        Frm_Enviar_Mensaje.Show()

    End Sub

    Private Sub btn_Desbloquera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Desbloquera.Click
        Frm_Filtro_Smart.Show()
        Frm_DesbloquearPc.ShowDialog()

        Frm_Filtro_Smart.Hide()
    End Sub

    Private Sub Bt_OperacionEnCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_OperacionEnCaja.Click
        If TabControl1.Visible = True Then
            TabControl1.Visible = False
        End If
        Frm_Operacion_caja.MdiParent = Me
        Frm_Operacion_caja.Show()

    End Sub

    ''' <summary>
    ''' Closing the cash box uses a modal dialog rather than an MDI child, so the main window is
    ''' blocked until Frm_Cierre_Caja closes.
    ''' </summary>
    Private Sub Bt_CerrarCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_CerrarCaja.Click
        If Systema_Activado = True Then
            Frm_Filtro_Smart.Show()
            Frm_Cierre_Caja.ShowDialog()
            Frm_Filtro_Smart.Hide()
        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()

            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_Iniciar_Caja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Iniciar_Caja.Click
        Frm_Inicio_Caja.ShowDialog()
    End Sub

    Private Sub Btn_bloquear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_bloquear.Click
        Frm_Filtro_Smart.Show()

        Frm_BloquearPc.ShowDialog()

        Frm_Filtro_Smart.Hide()
    End Sub

    Private Sub Lbl_reloj_sys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_reloj_sys.Click

        LockWorkStation()
    End Sub

    Private Sub Btn_Ticket_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ticket.Click
        If Systema_Activado = True Then
            If TabControl1.Visible = True Then
                TabControl1.Visible = False
            Else

            End If
            Frm_Emitir_Ticket.MdiParent = Me
            Frm_Emitir_Ticket.Show()
        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()

            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_CambiarNombreEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_CambiarNombreEmpresa.Click
        If Systema_Activado = True Then
            Frm_Filtro_Smart.Show()
            Frm_Cambiar_Nombre_Cyber.ShowDialog()
            Frm_Filtro_Smart.Hide()
        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()

            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_ImprimirMovimientoCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ImprimirMovimientoCaja.Click

        If Systema_Activado = True Then
            Frm_Filtro_Smart.Show()
            Frm_Caja_Fecha.ShowDialog()
            ' An empty Tag after the dialog closes makes the handler hide the backdrop and stop
            ' before touching any dates; a Tag of Nothing also takes this path, because VB
            ' compares Nothing equal to an empty string.
            If Frm_Caja_Fecha.Tag = "" Then
                Frm_Filtro_Smart.Hide()
                Exit Sub
            End If

            Frm_Filtro_Smart.Hide()

            ' The chosen range is copied into this form's own pickers first, so the daily report
            ' handler later reuses the start date picked here.
            dtp_Fecha_1.Value = Frm_Caja_Fecha.dtp_fecha1.Value
            dtp_Fecha_2.Value = Frm_Caja_Fecha.Dtp_fecha2.Value

            Frm_visor_Caja.Fecha1 = dtp_Fecha_1.Value
            Frm_visor_Caja.Fecha2 = dtp_Fecha_2.Value
            ' The report choice and both dates are handed to the viewer through its fields before
            ' it is shown.
            Frm_visor_Caja._Consulta = Frm_visor_Caja.xListaReportes.Reporte_Caja_Mensual

            Frm_visor_Caja.ShowDialog()

        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()

            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_ImprimirMovimientoCajaDelDia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ImprimirMovimientoCajaDelDia.Click
        If Systema_Activado = True Then
            ' Only Fecha1 is set here; Fecha2 keeps whatever value an earlier range report left on
            ' the default instance, and dtp_Fecha_1 holds the start date copied in by that report,
            ' if one ran.
            Frm_visor_Caja.Fecha1 = dtp_Fecha_1.Value
            Frm_visor_Caja._Consulta = Frm_visor_Caja.xListaReportes.Reporte_caja_Diario
            Frm_visor_Caja.ShowDialog()

        Else
            Frm_Filtro_Smart.Show()
            Frm_Promocion.ShowDialog()
            Frm_Filtro_Smart.Hide()
        End If
    End Sub

    Private Sub Bt_ActivarVeldeBex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ActivarVeldeBex.Click
        Frm_Acerca.ShowDialog()
    End Sub

End Class
