''' <summary>
''' Shows cash movements in a grid, loaded for the date in dtp_fecha when the form opens and
''' reloadable for that day, for a date range, or for every record through the RN_Caja business
''' class. The range filter and the monthly print path both open the default Frm_Caja_Fecha instance
''' modally over Frm_Filtro_Smart, then copy its two pickers into dtp_fecha and Dtp_fecha2. Both
''' print paths hand dates and a report choice to Frm_visor_Caja. Deleting asks for a key, deletes
''' by the code in grid column 6 and prunes the bound DataTable in place, so the grid updates
''' without a reload.
''' </summary>
Public Class Frm_Ver_Movimiento

    ''' <summary>
    ''' Dragging the title label with the left button held moves the whole form.
    ''' </summary>
    Private Sub Lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Frm_Ver_Movimiento_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Leer_MovimientoCaja_DelDia()
    End Sub
    ''' <summary>
    ''' Unlike the day and range loaders, an empty result shows no message and leaves the grid bound
    ''' to whatever it showed before.
    ''' </summary>
    Private Sub Leer_Todos_MovimientoCaja()
        Dim ln_Caja As New Prj_Capa_Negocio.RN_Caja
        Dim dt_movimiento As New DataTable

        dt_movimiento = ln_Caja.RN_Leer_Todos_MovimientoCaja
        If dt_movimiento.Rows.Count > 0 Then
            dgv_data.DataSource = dt_movimiento
        End If
    End Sub
    Private Sub Leer_MovimientoCaja_DelDia()
        Dim ln_Caja As New Prj_Capa_Negocio.RN_Caja
        Dim dt_movimiento As New DataTable

        ' The picker's display text, not its Value, is sent as the date, so the string follows the
        ' picker's format.
        dt_movimiento = ln_Caja.RN_Leer_Movimiento_Caja_DelDia(Me.dtp_fecha.Text)
        If dt_movimiento.Rows.Count > 0 Then
            dgv_data.DataSource = dt_movimiento
        Else
            MsgBox("No se hallaron resultados en la busqueda", MsgBoxStyle.Exclamation, "Advertencia de seguridad")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' fecha1 and fecha2 are the range ends as text; on an empty result the grid keeps its previous
    ''' rows and only a warning appears.
    ''' </summary>
    Private Sub Leer_MovimientoCaja_DelMes(ByVal fecha1 As String, ByVal fecha2 As String)
        Dim ln_Caja As New Prj_Capa_Negocio.RN_Caja
        Dim dt_movimiento As New DataTable

        dt_movimiento = ln_Caja.RN_Leer_Movimiento_Caja_DelMes(fecha1, fecha2)
        If dt_movimiento.Rows.Count > 0 Then
            dgv_data.DataSource = dt_movimiento
        Else
            MsgBox("No se hallaron resultados en la busqueda", MsgBoxStyle.Exclamation, "Advertencia de seguridad")
            Exit Sub
        End If
    End Sub

    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
        Me.Close()
    End Sub

    Private Sub Bt_ImprimirMovimientoDeCaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Frm_Filtro_Smart stays visible behind the modal date dialog and is hidden on both
        ' outcomes.
        Frm_Filtro_Smart.Show()
        Frm_Caja_Fecha.ShowDialog()
        ' An empty or unset Tag on the date dialog is taken as no dates accepted, so nothing is
        ' printed.
        If Frm_Caja_Fecha.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        Else
            Frm_Filtro_Smart.Hide()
            Me.dtp_fecha.Value = Frm_Caja_Fecha.dtp_fecha1.Value
            Me.Dtp_fecha2.Value = Frm_Caja_Fecha.Dtp_fecha2.Value
            Frm_visor_Caja.Fecha1 = dtp_fecha.Value
            Frm_visor_Caja.Fecha2 = Dtp_fecha2.Value
            ' The monthly report uses both dates, while the daily print path sets only Fecha1.
            Frm_visor_Caja._Consulta = Frm_visor_Caja.xListaReportes.Reporte_Caja_Mensual
            Frm_visor_Caja.ShowDialog()
        End If

    End Sub

    Private Sub Bt_ImprimirMovimien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Fecha1 receives the picker's text here, while the monthly path assigns its Value.
        Frm_visor_Caja.Fecha1 = Me.dtp_fecha.Text
        Frm_visor_Caja._Consulta = Frm_visor_Caja.xListaReportes.Reporte_caja_Diario
        Frm_visor_Caja.ShowDialog()
    End Sub

    Private Sub Bt_VerTodoDelDia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_VerTodoDelDia.Click
        Leer_MovimientoCaja_DelDia()
    End Sub

    Private Sub Bt_VerTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_VerTodos.Click
        Leer_Todos_MovimientoCaja()
    End Sub

    Private Sub BT_FiltrarMovimientoXFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_FiltrarMovimientoXFecha.Click
        Frm_Filtro_Smart.Show()
        Frm_Caja_Fecha.ShowDialog()
        If Frm_Caja_Fecha.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        Else
            Frm_Filtro_Smart.Hide()
            Me.dtp_fecha.Value = Frm_Caja_Fecha.dtp_fecha1.Value
            Me.Dtp_fecha2.Value = Frm_Caja_Fecha.Dtp_fecha2.Value

            ' The range read uses the text of both pickers after they were copied from the dialog.
            Leer_MovimientoCaja_DelMes(Me.dtp_fecha.Text, Me.Dtp_fecha2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same drag-to-move behaviour as the title label, for the surrounding panel.
    ''' </summary>
    Private Sub Pnl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click
        ' Rows.Count is zero when nothing is bound or the last bound table was empty.
        If Me.dgv_data.Rows.Count <= 0 Then
            MsgBox("Selecciona un Pedido para Eliminarlo", MsgBoxStyle.Exclamation, "advertencia de Seguridad")
            Exit Sub
        End If
        ' The entered key is trimmed and compared with the Clave_Eliminar application setting; the
        ' prompt opens with 0 prefilled.
        Dim Clave As String = InputBox("Por Favor Ingresa la Clave para Poder Eliminar", "Eliminar Pedido", "0", -1, -1)
        Dim CodPedido As String = ""
        Dim ln_Caja As New Prj_Capa_Negocio.RN_Caja
        If Clave.Trim = My.Settings.Clave_Eliminar = True Then
            With Me.dgv_data
                ' Column 6 of the current row holds the code used both for the delete call and for
                ' matching rows below.
                CodPedido = .Item(6, .CurrentRow.Index).Value
            End With
            If Len(CodPedido.Trim) <= 0 Then
                MsgBox("No se Envio parametro, Seleccione una Item", MsgBoxStyle.Exclamation, "Advertencia de Seguridad")
                Exit Sub
            End If
            ' The deleted rows, all those of that code, are removed from the grid after this call.
            ln_Caja.RN_Eliminar_Movimiento_Caja(CodPedido)
            ' The DataSource is the DataTable bound by a loader, so removing rows from it
            ' refreshes the grid directly.
            Dim Tabla As DataTable = Me.dgv_data.DataSource
            ' Walking from the last index down keeps RemoveAt from shifting rows not yet checked;
            ' with matches at 2 and 3, index 3 goes first and index 2 still points at its row.
            For I As Integer = Tabla.Rows.Count - 1 To 0 Step -1
                If Tabla.Rows(I)(6) = CodPedido Then Tabla.Rows.RemoveAt(I)
            Next

        Else
            MsgBox("Clave Incorrecta", MsgBoxStyle.Exclamation, "Advertencia de Seguridad")
            Exit Sub
        End If
    End Sub
End Class
