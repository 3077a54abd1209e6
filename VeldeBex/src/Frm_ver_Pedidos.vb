' Lists orders in a details ListView and lets the user filter them, open one, or cancel one. On
' load the columns are set up and the orders for the date in dtp_fecha1 are fetched. After that,
' the accept button runs one of three RN_Pedido queries, chosen by the checked radio button, and
' every non-empty result is shown through Llenar_Grilla_Pedidos. Double-click and delete both take
' the order number from the first column of the selected row.
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad
Imports Prj_Capa_Datos
Public Class Frm_ver_Pedidos

    ''' <summary>
    ''' Columns must exist before the first fill, so configure runs before the day's orders are
    ''' read.
    ''' </summary>
    Private Sub Frm_ver_Pedidos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.configura_Listview()
        Me.Leer_Pedidos_Deldia()

    End Sub
    ''' <summary>
    ''' Dragging the title label with the left button moves the form through
    ''' Utilidades.Mover_Formulario; Pnl_titulo does the same.
    ''' </summary>
    Private Sub Lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If

    End Sub

    ''' <summary>
    ''' Clears both columns and items, so calling it again resets the list. The six headers are in
    ''' the order Llenar_Grilla_Pedidos adds sub-items, so changing one means changing the other.
    ''' </summary>
    Public Sub configura_Listview()
        With Lsv_Pedidos
            .Columns.Clear()
            .Items.Clear()
            .View = View.Details

            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            ' With HideSelection off, the selected row stays highlighted when focus moves to a
            ' button such as delete.
            .HideSelection = False

            .Columns.Add("Nro Pedido", 90, HorizontalAlignment.Left)
            .Columns.Add("Fecha", 90, HorizontalAlignment.Left)
            .Columns.Add("Nombre Cliente", 180, HorizontalAlignment.Left)
            .Columns.Add("Ingreso", 100, HorizontalAlignment.Left)
            .Columns.Add("Importe", 100, HorizontalAlignment.Left)
            .Columns.Add("Estado", 100, HorizontalAlignment.Left)

        End With
    End Sub

    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fetches every order with no date filter. An empty result only shows a warning and leaves the
    ''' rows already listed.
    ''' </summary>
    Private Sub Leer_Todos_Pedidos()
        Dim RnPedido As New RN_Pedido
        Dim Data As New DataTable
        Data = RnPedido.RN_Leer_Todos_Pedidos()


        If Data.Rows.Count > 0 Then
            Me.Llenar_Grilla_Pedidos(Data)
        Else
            MsgBox("No hay Registros", MsgBoxStyle.Exclamation, "Advertencia de Busqueda")

        End If
    End Sub

    Private Sub Leer_Pedidos_Deldia()
        Dim RnPedido As New RN_Pedido
        Dim Data As New DataTable
        ' The date is passed as the picker's display text, so its format follows the picker's
        ' settings.
        Data = RnPedido.RN_Leer_Pedidos_Deldia(dtp_fecha1.Text)


        If Data.Rows.Count > 0 Then
            Me.Llenar_Grilla_Pedidos(Data)
        Else
            MsgBox("No hay Registros", MsgBoxStyle.Exclamation, "Advertencia de Busqueda")

        End If
    End Sub


    Private Sub Leer_Pedidos_DelMes()

        Dim RnPedido As New RN_Pedido
        Dim Data As New DataTable
        ' dtp_fecha1 and Dtp_Fecha2 are passed as the two bounds of the range.
        Data = RnPedido.RN_Leer_Pedido_Por_Mes(dtp_fecha1.Text, Dtp_Fecha2.Text)


        If Data.Rows.Count > 0 Then
            Me.Llenar_Grilla_Pedidos(Data)
        Else
            MsgBox("No hay Registros", MsgBoxStyle.Exclamation, "Advertencia de Busqueda")
        End If
    End Sub

    ''' <summary>
    ''' Rows are replaced only when the table has rows, so an empty table leaves the list as it was
    ''' rather than clearing it.
    ''' </summary>
    Public Sub Llenar_Grilla_Pedidos(ByVal Data As DataTable)
        Dim Fila As Object
        Dim Item As ListViewItem
        Dim Campo As String


        If (Data.Rows.Count > 0) Then
            'Limpiar Grilla
            Lsv_Pedidos.Items.Clear()


            With Lsv_Pedidos
                For Each Fila In Data.Rows
                    ' Each row becomes one item whose text is COD_PED. The double-click and delete
                    ' handlers read this first sub-item as the order id.
                    Item = .Items.Add(Fila("COD_PED"))

                    ' The five sub-items follow the header order, so HORA_INGRESO lands under
                    ' "Ingreso" and TOTAL_PED under "Importe".
                    Campo = "FECHA_PED"
                    With Item.SubItems
                        .Add(Fila(Campo))
                    End With

                    Campo = "Nombre_Completo"
                    With Item.SubItems
                        .Add(Fila(Campo))
                    End With

                    Campo = "HORA_INGRESO"
                    With Item.SubItems
                        .Add(Fila(Campo))
                    End With

                    Campo = "TOTAL_PED"
                    With Item.SubItems
                        .Add(Fila(Campo))
                    End With

                    Campo = "ESTADO_PED"
                    With Item.SubItems
                        .Add(Fila(Campo))
                    End With

                Next

            End With
        End If
    End Sub

    ''' <summary>
    ''' If no radio button is checked, no branch runs and nothing is queried.
    ''' </summary>
    Private Sub btn_aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_aceptar.Click

        If rdb_porMes.Checked = True Then
            Me.Leer_Pedidos_DelMes()
        ElseIf rdb_TodoDeldia.Checked = True Then
            Me.Leer_Pedidos_Deldia()
        ElseIf Rdb_Todos.Checked = True Then
            Me.Leer_Todos_Pedidos()
        End If

    End Sub

    ''' <summary>
    ''' Choosing the month filter enables the panel and the second date. Unchecking it disables the
    ''' whole panel, and rdb_TodoDeldia's handler enables the panel again when that option is
    ''' chosen.
    ''' </summary>
    Private Sub rdb_porMes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_porMes.CheckedChanged
        If rdb_porMes.Checked = True Then
            Pnl_Parametros.Enabled = True
            Dtp_Fecha2.Enabled = True

        Else
            Pnl_Parametros.Enabled = False

        End If
    End Sub

    Private Sub Lsv_Pedidos_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lsv_Pedidos.MouseDoubleClick
        ' With nothing selected, the double-click does nothing.
        If Me.Lsv_Pedidos.SelectedIndices.Count = 0 Then
        Else

            Dim Id_Cliente As String = ""

            With Lsv_Pedidos

                Dim Item As ListViewItem = .SelectedItems(0)
                Id_Cliente = Item.SubItems(0).Text
            End With
            ' Id_Ped is set on the default Frm_Det_Pedido instance before Show, so the detail form
            ' has the order number when it opens.
            Frm_Det_Pedido.Id_Ped = Id_Cliente
            Frm_Det_Pedido.Show()

        End If
    End Sub

    Private Sub Rdb_Todos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rdb_Todos.CheckedChanged
        If Rdb_Todos.Checked = True Then
            Me.Pnl_Parametros.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The day filter uses only the first date, so the panel is on and Dtp_Fecha2 is off.
    ''' </summary>
    Private Sub rdb_TodoDeldia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdb_TodoDeldia.CheckedChanged
        If rdb_TodoDeldia.Checked = True Then
            Me.Pnl_Parametros.Enabled = True
            Me.Dtp_Fecha2.Enabled = False
        End If
    End Sub

    Private Sub Pnl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Delete.Click
        If Me.Lsv_Pedidos.SelectedIndices.Count = 0 Then
            MsgBox("Selecciona un Pedido para Eliminarlo", MsgBoxStyle.Exclamation, "advertencia de Seguridad")
        Else
            Dim Clave As String
            ' The typed key is trimmed and must equal My.Settings.Clave_Eliminar exactly; anything
            ' else only shows a warning.
            Clave = Microsoft.VisualBasic.InputBox("Por Favor Ingresa la Clave para Poder Eliminar", "Eliminar Pedido", "0")
            Dim Id_Ped As String = ""
            If Clave.Trim = My.Settings.Clave_Eliminar Then
                With Lsv_Pedidos
                    Dim Registro As ListViewItem
                    Registro = .SelectedItems(0)
                    Id_Ped = Registro.SubItems(0).Text
                End With
                Me.Anular_Pedido(Id_Ped)
            Else
                MsgBox("Clave Incorrecta", MsgBoxStyle.Exclamation, "Advertencia de Seguridad")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Detail lines are deleted before the order itself, through two separate RN_Pedido calls.
    ''' </summary>
    Private Sub Anular_Pedido(ByVal xId_Ped As String)
        Dim Rn_Pedido As New RN_Pedido
        'Eliminar Detalles del pedido
        Rn_Pedido.RN_Eliminar_DetallePedido_Boton_Anular(xId_Ped)
        'Eliminamos Pedido
        Rn_Pedido.RN_Eliminar_Pedido_Boton_Anular(xId_Ped)
        ' Success is read from the shared BD_Pedido.Error_Ped flag after both calls. Only "No"
        ' removes the selected row and reports the deletion; any other value leaves the list
        ' unchanged and shows no message.
        If BD_Pedido.Error_Ped = "No" Then
            Lsv_Pedidos.SelectedItems(0).Remove()
            MsgBox("El registro se elimino de la base de datos", MsgBoxStyle.Exclamation, "Informe de Anulacion")
        End If


    End Sub
End Class
