''' <summary>
''' Shows one day's cash-box movements and the state of that day's closing record, then saves the
''' closing totals. On load, the list columns are built first. Next, the day's movements are read
''' into the list. Last, the closing record fills the id, the opening amount and the status label.
''' All three steps use the date picker's text as the date. The search button totals the listed rows
''' by payment type and derives the net sale. The save button sends the id, the net sale and the
''' accumulated balance to the business layer.
''' </summary>
Public Class Frm_Cierre_Caja

    Private Sub Frm_Cierre_Caja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The columns must exist before any rows are added, because later code reads the sub-items
        ' by their position.
        configura_Listview()
        Caja_delDia()
        Cargar_cierre_delDia()
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Dragging the title with the left mouse button held moves the window through
            ' Mover_Formulario.
            Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Me.Close()
    End Sub

#Region "CONFIGURACION DE LISTVIEW"

    Sub configura_Listview()
        With Lsv_Caja
            .Columns.Clear()
            .Items.Clear()
            .View = View.Details
            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            .HideSelection = False
            'columnas
            .Columns.Add("Id", 90, HorizontalAlignment.Left)
            .Columns.Add("Fecha", 90, HorizontalAlignment.Left)
            .Columns.Add("Tipo Caja", 180, HorizontalAlignment.Left)
            .Columns.Add("Tipo Pago", 80, HorizontalAlignment.Left)
            .Columns.Add("Importe", 100, HorizontalAlignment.Left)
        End With
    End Sub

#End Region

    Private Sub Caja_delDia()
        Dim Objlogica As New Prj_Capa_Negocio.RN_Caja
        Dim Tabla As New DataTable
        Dim fecha As String = Dtp_Fecha_cierre.Text
        Tabla = Objlogica.RN_Leer_Movimiento_Caja_DelDia(fecha)
        ' When the date has no movements, saving is turned off. Llenar_Grilla_Pedidos turns it
        ' back on once rows are loaded.
        If Tabla.Rows.Count > 0 Then
            Llenar_Grilla_Pedidos(Tabla)
        Else
            MsgBox("No se hallaron Datos", MsgBoxStyle.Exclamation, "Informe")
            Btn_Guardar.Enabled = False
        End If
    End Sub

    Sub Llenar_Grilla_Pedidos(ByVal Data As DataTable)
        If Data.Rows.Count > 0 Then
            Lsv_Caja.Items.Clear()
            For Each bit As Object In Data.Rows
                ' Sub-items are added in the same order as the headers, so index 3 is the payment
                ' type and index 4 is the amount that Calcular_Importe reads. Each row is reached
                ' late-bound through Object.
                Dim elem As ListViewItem = Lsv_Caja.Items.Add(bit("COD_CAJA"))
                With elem
                    .SubItems.Add(bit("FECHA_IN"))
                    .SubItems.Add(bit("TIPO_CAJA"))
                    .SubItems.Add(bit("TIPO_PAGO"))
                    .SubItems.Add(bit("TOTAL_CJA"))
                End With
            Next
            Btn_Guardar.Enabled = True
        End If
    End Sub

    Sub Calcular_Importe()
        Dim TOTALEGRESO, TOTALINGRESO, Importe, SUMAEGRESO, SUMAINGRESO As Double
        SUMAINGRESO = 0
        TOTALEGRESO = 0
        TOTALINGRESO = 0
        Importe = 0
        Dim tipo As String = ""
        ' Only rows whose payment type is exactly "Efectivo" or "Vale" are counted, and other
        ' types are skipped. The amount text is converted to Double when it is added, so
        ' non-numeric text throws. For example, Efectivo rows of 100 and 50 plus one Vale of 200
        ' give 150.00 in Txt_Efectivo and 200.00 in Txt_Egreso.
        For i = 0 To Lsv_Caja.Items.Count - 1
            tipo = Lsv_Caja.Items(i).SubItems(3).Text
            If tipo = "Efectivo" Then SUMAINGRESO = SUMAINGRESO + Lsv_Caja.Items(i).SubItems(4).Text
            If tipo = "Vale" Then TOTALINGRESO = TOTALINGRESO + Lsv_Caja.Items(i).SubItems(4).Text
        Next
        Txt_Efectivo.Text = SUMAINGRESO.ToString("###0.00")
        Txt_Egreso.Text = TOTALINGRESO.ToString("###0.00")
    End Sub

    Private Sub Cargar_cierre_delDia()
        Dim Objlogica As New Prj_Capa_Negocio.RN_Cierre_Caja
        Dim tablacaja As New DataTable
        Dim fecha As String = Dtp_Fecha_cierre.Text
        tablacaja = Objlogica.RN_Listar_CierreCaja_deHoy(fecha)
        Dim estado As String = ""
        Dim montoacumulado As Double = 0.0
        If tablacaja.Rows.Count = 0 Then
            MsgBox("No hay registro de caja", MsgBoxStyle.Critical, "Informe de consulta")
        Else
            ' Only the first returned row is used. Any status other than "Abierto" is shown as
            ' closed.
            Dim row As DataRow = tablacaja.Rows(0)
            Txt_idCaja.Text = row.Item("Id_Cierre")
            Txt_Apertua.Text = row.Item("Apertura_Caja")
            estado = row.Item("Estado_Caja")
            If estado = "Abierto" Then
                Lbl_Mensaje.Text = "Estado de Caja Abierto"
                Lbl_Mensaje.BackColor = Color.Orange
                Lbl_Mensaje.ForeColor = Color.White
            Else
                Lbl_Mensaje.Text = "Estado de Caja Cerrado"
                Lbl_Mensaje.BackColor = Color.Green
                Lbl_Mensaje.ForeColor = Color.White
            End If
        End If
    End Sub

    Private Sub Calcular_Venta_delDia()
        Dim totaleningreso, diferencia As Double
        totaleningreso = 0
        diferencia = 0
        ' The sign is kept: cash 150.00 and vouchers 200.00 give -50 here, shown as -50.00.
        diferencia = CDbl(Txt_Efectivo.Text) - CDbl(Txt_Egreso.Text)
        totaleningreso = diferencia
        Txt_Total_Venta.Text = totaleningreso.ToString("###0.00")
    End Sub

    Private Sub Btn_Buscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Buscar.Click
        Calcular_Importe()
        Calcular_Venta_delDia()
    End Sub

    Private Sub Actualizar_Cierre_Caja()
        Dim Objlogica As New Prj_Capa_Negocio.RN_Cierre_Caja
        Dim Objentidad As New Prj_Capa_Entidad.EN_Cierre_Caja
        ' Any exception while filling the entity or during the update call is shown in a message
        ' box, and the save is abandoned.
        Try
            Objentidad.Idcierre = Txt_idCaja.Text
            Objentidad.Venta_neta = Txt_Total_Venta.Text
            Objentidad.Saldo_acumulado = Txt_Saldo_Acumulado.Text
            Objlogica.RN_Actualizar_Totales_de_cierredecaja(Objentidad)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click
        Actualizar_Cierre_Caja()
    End Sub

    Private Sub Pnl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub

End Class
