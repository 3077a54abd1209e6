' Builds a sales ticket in a ListView and records it through the business-layer classes, either as
' a new sale or as an edit of a stored order. Rows come from a product dialog, and Calcular
' reprices them from the quantity and price columns and refreshes the total label. Btn_Cobrar
' picks a path from Editar_Venta: Guardar_pedido inserts the order, its details and a cash entry,
' then prints the ticket; Modificar_pedido updates the order, replaces its details and updates the
' cash total. Editar_Venta is set only by Cargar_Pedidos and is cleared by Limpiar_Venta and
' Modificar_pedido. SeAgrego records a stock change made during an edit, so closing the form saves
' that order.
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad
Public Class Frm_Emitir_Ticket
    ''' <summary>
    ''' Set True when a stored order is loaded and reset to False by Limpiar_Venta.
    ''' </summary>
    Dim Cancelar_Venta As Boolean = False
    ''' <summary>
    ''' True while an order loaded by Cargar_Pedidos is being edited; it decides whether adding or
    ''' removing rows changes stock and whether Btn_Cobrar updates or inserts.
    ''' </summary>
    Dim Editar_Venta As Boolean = False
    ''' <summary>
    ''' Set True once stock has been discounted or returned during an edit; FormClosing then calls
    ''' Modificar_pedido so the stored order matches that stock change.
    ''' </summary>
    Dim SeAgrego As Boolean = False
    ''' <summary>
    ''' Filled by Generar_IdCaja immediately before Guardar_Caja reads it.
    ''' </summary>
    Dim Cod_Caja As String = ""
   
    ''' <summary>
    ''' Columns must exist before any row is added, because the other methods address subitems by
    ''' index 0 to 6.
    ''' </summary>
    Private Sub Frm_Emitir_Ticket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Configura_Listview()
        Cargar_Clientes()
    End Sub

    ''' <summary>
    ''' SelectedValue then yields Id_Cliente for the order, while Text yields the display name used
    ''' in the cash entry. This runs again after a client is added so the new one appears.
    ''' </summary>
    Private Sub Cargar_Clientes()
        Dim Rn_Produc As New RN_Cliente
        Dim Dt_cliente As New DataTable
        Dt_cliente = Rn_Produc.RN_Cargar_Todos_Cliente
        With Cbo_Cliente
            .DataSource = Dt_cliente
            .DisplayMember = "Nombre_Completo"
            .ValueMember = "Id_Cliente"
        End With
    End Sub
    ''' <summary>
    ''' The column order is the index contract used everywhere: 0 product id, 2 Nombre Pc, 3
    ''' quantity, 4 price, 5 amount, 6 status. Clearing first lets a repeat call start from an empty
    ''' list.
    ''' </summary>
    Private Sub Configura_Listview()
        With Lsv_Ticket
            .Columns.Clear()
            .Items.Clear()

            .View = View.Details
            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            .HideSelection = False

            .Columns.Add("Id Prod.", 90, HorizontalAlignment.Left)
            .Columns.Add("Producto", 190, HorizontalAlignment.Left)
            .Columns.Add("Nombre Pc", 95, HorizontalAlignment.Left)
            .Columns.Add("Cant.", 100, HorizontalAlignment.Left)
            .Columns.Add("Precio", 90, HorizontalAlignment.Right)
            .Columns.Add("Importe", 100, HorizontalAlignment.Right)
            .Columns.Add("Estado", 90, HorizontalAlignment.Left)

        End With
    End Sub
    ''' <summary>
    ''' Frm_Filtro_Smart is shown behind the modal dialog and hidden on both exits; an empty Tag
    ''' means the dialog was cancelled, so the client list is reloaded only when Tag is set.
    ''' </summary>
    Private Sub Btn_Agregar_Cliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Agregar_Cliente.Click
        Frm_Filtro_Smart.Show()
        Frm_Cliente.ShowDialog()
        If Frm_Cliente.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        End If
        Frm_Filtro_Smart.Hide()
        Cargar_Clientes()
    End Sub

    ''' <summary>
    ''' Dragging the title label with the left button moves the borderless form through Utilidades.
    ''' </summary>
    Private Sub Lbl_Titulo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The same dialog pattern as client entry; F4 also routes here through the KeyDown handler.
    ''' </summary>
    Private Sub Btn_Mas_Consumo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Mas_Consumo.Click
        Frm_Filtro_Smart.Show()
        Frm_Agregar_Productos.ShowDialog()
        If Frm_Agregar_Productos.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        End If
        Frm_Filtro_Smart.Hide()
        Agregar_Item()

    End Sub
    ''' <summary>
    ''' Copies the product dialog's fields into a new row with Nombre Pc fixed to "Otros" and status
    ''' "Cancelado". The first row skips the duplicate check. Later rows are rejected when their id
    ''' already appears in column 0, and a rejected row causes no stock change. Each added row
    ''' triggers repricing and recoloring, then the first row is selected.
    ''' </summary>
    Private Sub Agregar_Item()
        Dim Estado As String = ""
        If Lsv_Ticket.Items.Count = 0 Then
            With Frm_Agregar_Productos
                Dim Fila As New ListViewItem
                ' The id is stored trimmed, so the duplicate test below compares trimmed values on
                ' both sides.
                Fila = Lsv_Ticket.Items.Add(.Lbl_Id_Prod.Text.Trim)
                Fila.SubItems.Add(.Txt_producto.Text)
                Fila.SubItems.Add("Otros")
                Fila.SubItems.Add(.Txt_Cantidad.Text)
                Fila.SubItems.Add(.Txt_Precio.Text)
                Fila.SubItems.Add(.Txt_Importe.Text)
                Fila.SubItems.Add("Cancelado")
                If Editar_Venta = True Then
                    Dim Rn_Producto As New RN_Producto
                    Rn_Producto.RN_Descontar_Stock_Prodcto(.Lbl_Id_Prod.Text, .Txt_Cantidad.Text)
                    SeAgrego = True
                End If
            End With
            Calcular()
            colorear_columna()
            Lsv_Ticket.Focus()
            ' Selecting a row right after adding gives Btn_Editar and Btn_Quitar a selection to
            ' act on.
            Lsv_Ticket.Items(0).Selected = True
            Exit Sub
        End If
        Dim I As Integer
        For I = 0 To Lsv_Ticket.Items.Count - 1
            ' A match on any existing row stops the method before a row is added or stock is
            ' touched.
            If Lsv_Ticket.Items.Item(I).Text = Frm_Agregar_Productos.Lbl_Id_Prod.Text.Trim Then
                MessageBox.Show("Producto ya se ha Agregado", "Agregar Productos", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Next

        If Editar_Venta = True Then
            Dim Rn_Producto As New RN_Producto
            With Frm_Agregar_Productos
                Dim Fila As New ListViewItem
                Fila = Lsv_Ticket.Items.Add(.Lbl_Id_Prod.Text.Trim)
                Fila.SubItems.Add(.Txt_producto.Text)
                Fila.SubItems.Add("Otros")
                Fila.SubItems.Add(.Txt_Cantidad.Text)
                Fila.SubItems.Add(.Txt_Precio.Text)
                Fila.SubItems.Add(.Txt_Importe.Text)
                Fila.SubItems.Add("Cancelado")

                ' Stock is only changed in edit mode, at the moment the line is added. A new
                ' sale does not touch stock in this form.
                Rn_Producto.RN_Descontar_Stock_Prodcto(.Lbl_Id_Prod.Text, .Txt_Cantidad.Text)
                SeAgrego = True
            End With
            Calcular()
        Else
            With Frm_Agregar_Productos
                Dim Fila As New ListViewItem
                Fila = Lsv_Ticket.Items.Add(.Lbl_Id_Prod.Text.Trim)
                Fila.SubItems.Add(.Txt_producto.Text)
                Fila.SubItems.Add("Otros")
                Fila.SubItems.Add(.Txt_Cantidad.Text)
                Fila.SubItems.Add(.Txt_Precio.Text)
                Fila.SubItems.Add(.Txt_Importe.Text)
                Fila.SubItems.Add("Cancelado")

            End With
            Calcular()
        End If
        colorear_columna()
        Lsv_Ticket.Focus()
        Lsv_Ticket.Items(0).Selected = True
    End Sub
    ''' <summary>
    ''' Paints every row orange with white text. Only Agregar_Item calls it, so rows loaded by
    ''' Cargar_Pedidos keep their default colors.
    ''' </summary>
    Public Sub colorear_columna()
        Try
            Dim I As Integer

            For I = 0 To Lsv_Ticket.Items.Count - 1
                Lsv_Ticket.Items.Item(I).BackColor = Color.DarkOrange
                Lsv_Ticket.Items.Item(I).ForeColor = Color.White
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each row, the amount is quantity times price, written back to column 5 with two
    ''' decimals; any amount typed in a dialog is overwritten. Example: 3 × 2.5 gives 7.50, and 1 ×
    ''' 10 gives 10.00, so the total shows 17.50. Text that is not numeric in column 3 or 4 makes
    ''' the implicit conversion throw, and nothing here catches it.
    ''' </summary>
    Private Sub Calcular()
        Dim Total As Double = 0.0
        Dim Cantidad As Double = 0.0
        Dim Precio As Double = 0.0
        Dim Importe As Double = 0.0
        
        For I = 0 To Lsv_Ticket.Items.Count - 1
            Cantidad = Lsv_Ticket.Items(I).SubItems.Item(3).Text
            Precio = Lsv_Ticket.Items(I).SubItems.Item(4).Text
            Importe = Cantidad * Precio
            Lsv_Ticket.Items(I).SubItems.Item(5).Text = Importe.ToString("###0.00")
            ' The total is summed from the rounded text, so it equals the sum of the amounts
            ' shown; for example, 3 × 0.333 is shown as 1.00 and adds 1.00.
            Total += Lsv_Ticket.Items(I).SubItems.Item(5).Text
        Next
        Lbl_total.Text = Total.ToString("###0.00")
    End Sub

    ''' <summary>
    ''' Copies the selected row into Frm_Editar_Costo; if Tag comes back set, it writes back the
    ''' quantity, price and amount. Calcular then recomputes the amount from quantity × price. Stock
    ''' is not adjusted on this path.
    ''' </summary>
    Private Sub Btn_Editar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Editar.Click
        If Lsv_Ticket.SelectedIndices.Count = 0 Then Exit Sub

        Dim Fila As ListViewItem
        Fila = Lsv_Ticket.SelectedItems.Item(0)
        With Frm_Editar_Costo
            .Lbl_Id_Pro.Text = Fila.SubItems.Item(0).Text
            .Lbl_Producto.Text = Fila.SubItems.Item(1).Text
            .Txt_Cantidad.Text = Fila.SubItems.Item(3).Text
            .Txt_Precio.Text = Fila.SubItems.Item(4).Text
            .Txt_Importe.Text = Fila.SubItems.Item(5).Text
        End With
        ' The row is read again from SelectedItems(0) after the dialog, which relies on the
        ' selection staying the same while the modal dialog is open.
        Fila = Nothing
        Frm_Editar_Costo.ShowDialog()
        If Frm_Editar_Costo.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        End If
        Frm_Filtro_Smart.Hide()
        With Lsv_Ticket.SelectedItems.Item(0)
            .SubItems.Item(3).Text = Frm_Editar_Costo.Txt_Cantidad.Text
            .SubItems.Item(4).Text = Frm_Editar_Costo.Txt_Precio.Text
            .SubItems.Item(5).Text = Frm_Editar_Costo.Txt_Importe.Text
        End With
        Calcular()

    End Sub
    ''' <summary>
    ''' After confirmation, removes every selected row. In edit mode it first returns each row's
    ''' quantity to stock and sets SeAgrego, so the change is saved on close or on charge.
    ''' </summary>
    Private Sub Btn_Quitar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Quitar.Click
        If Lsv_Ticket.SelectedIndices.Count = 0 Then Exit Sub

        If MessageBox.Show("Estas Seguro de Quitar Item?", "Ayuda", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            If Editar_Venta = True Then
                Dim Rn_Producto As New RN_Producto
                Dim ID_producto As String = ""
                Dim Cantidad As Double = 0.0

                For I = Lsv_Ticket.SelectedItems.Count - 1 To 0 Step -1
                    With Lsv_Ticket.SelectedItems.Item(I)
                        ID_producto = .SubItems.Item(0).Text
                        Cantidad = .SubItems.Item(3).Text
                    End With

                    ' The quantity returned to stock is read from column 3 of each selected row
                    ' before the rows are removed.
                    Rn_Producto.RN_Reingresar_Stock_Prodcto(ID_producto, Cantidad)
                Next
                SeAgrego = True
                With Lsv_Ticket
                    ' Iterating from the last index keeps the indices valid while SelectedItems
                    ' shrinks with each removal.
                    For I = .SelectedItems.Count - 1 To 0 Step -1
                        .Items.Remove(.SelectedItems.Item(I))
                    Next
                End With
                Calcular()
            Else
                With Lsv_Ticket
                    For I = .SelectedItems.Count - 1 To 0 Step -1
                        .Items.Remove(.SelectedItems.Item(I))
                    Next
                End With
                Calcular()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The order code is "001-" followed by elements 2, 1, 0, 5 and 4 of the array returned by
    ''' teclado_aleatorio, so that array needs at least six elements.
    ''' </summary>
    Public Sub Generar_IdPedido()
        Dim cla As New Crear_Id
        Dim Resultado = cla.teclado_aleatorio()
        Lbl_Cod.Text = "001-" & Resultado(2) & Resultado(1) & Resultado(0) & Resultado(5) & Resultado(4)
    End Sub
    ''' <summary>
    ''' The same scheme with element 3 added and the prefix "CJ-".
    ''' </summary>
    Public Sub Generar_IdCaja()
        Dim cla As New Crear_Id
        Dim Resultado = cla.teclado_aleatorio()
        Cod_Caja = "CJ-" & Resultado(2) & Resultado(1) & Resultado(0) & Resultado(5) & Resultado(4) & Resultado(3)
    End Sub
    ''' <summary>
    ''' Starts a new sale: it creates the code that Validar_Al_Guardar requires and enables the
    ''' panel and the charge button. Btn_Nuevo stays disabled until a save resets it.
    ''' </summary>
    Private Sub Btn_Nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Nuevo.Click
        Generar_IdPedido()
        Btn_Nuevo.Enabled = False
        Btn_Cobrar.Enabled = True
        Btn_Imprimir.Enabled = False
        Pnl_Fondo.Enabled = True
        Btn_Editar.Enabled = True
    End Sub

    ''' <summary>
    ''' Inserts the order header, then one detail per row, then the cash entry. It then plays a
    ''' sound, marks the order attended, shows the ticket viewer and resets the form. One
    ''' EN_Detalle_Pedido is reused, with every field overwritten before each insert. An exception
    ''' stops the remaining steps and is only shown; rows already sent are not undone here.
    ''' </summary>
    Private Sub Guardar_pedido()
        Dim rn_Pedido As New RN_Pedido
        Dim En_Pedido As New EN_Pedido
        Dim EN_Det_Ped As New EN_Detalle_Pedido
        Try
            With En_Pedido
                .Id_Ped = Lbl_Cod.Text
                ' This is Id_Cliente because of the ValueMember set in Cargar_Clientes;
                ' Validar_Al_Guardar has already required a selection.
                .Id_Cliente = Cbo_Cliente.SelectedValue
                .Hora_Ingreso = Lbl_hora_Ingre.Text
                .Fecha_Ped = Dtp_fecha.Text
                .Total_Ped = Lbl_total.Text
                .Id_Usu = "1"
            End With
            rn_Pedido.RN_Agregar_Pedido(En_Pedido)

            For I = 0 To Lsv_Ticket.Items.Count - 1
                With EN_Det_Ped
                    .Cod_Pedido = Trim(Lbl_Cod.Text)
                    With Lsv_Ticket.Items.Item(I)
                        EN_Det_Ped.Cod_Prodcto = .SubItems(0).Text
                        EN_Det_Ped.Nombre_Pc = .SubItems(2).Text
                        EN_Det_Ped.Cantidad = .SubItems(3).Text
                        EN_Det_Ped.Precio = .SubItems(4).Text
                        EN_Det_Ped.Importe = .SubItems(5).Text
                        EN_Det_Ped.Estado = .SubItems(6).Text
                    End With
                End With
                rn_Pedido.RN_Agregar_Items_Detalle(EN_Det_Ped)
            Next
            ' Guardar_Caja catches its own exceptions, so a failed cash entry does not stop the
            ' steps that follow.
            Guardar_Caja()
            ' A missing sound file is skipped, so the steps after it still run, including marking
            ' the order attended and printing.
            Tocar_audio_Paracobrar()
            rn_Pedido.RN_Pedido_Atendido(Lbl_Cod.Text)

            ' The viewer receives the order code through Tag, and its report list is assigned
            ' before ShowDialog.
            Frm_visor_ticket.Tag = Lbl_Cod.Text
            Frm_visor_ticket._Listas = Frm_visor_ticket.xLista_Report.Imprimir_ticket
            Frm_visor_ticket.ShowDialog()

            Btn_Nuevo.Enabled = True
            Btn_Cobrar.Enabled = False
            Btn_Imprimir.Enabled = False
            Pnl_Fondo.Enabled = False
            Limpiar_Venta()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Updates the header with status "Cobrado", deletes all stored details for the code and
    ''' reinserts one per current row. It then updates the cash total for that order. Clearing
    ''' Editar_Venta and SeAgrego keeps FormClosing from saving again. No validation runs when this
    ''' is reached from FormClosing.
    ''' </summary>
    Private Sub Modificar_pedido()
        Dim rn_Pedido As New RN_Pedido
        Dim En_Pedido As New EN_Pedido
        Dim EN_Det_Ped As New EN_Detalle_Pedido
        Dim RN_Caja As New RN_Caja
        Try
            With En_Pedido
                .Id_Ped = Lbl_Cod.Text
                .Id_Cliente = Cbo_Cliente.SelectedValue
                .Total_Ped = Lbl_total.Text
                .Estado_Ped = "Cobrado"
            End With
            rn_Pedido.RN_Modificar_Pedido(En_Pedido)

            ' Deleting and reinserting means removed rows disappear from the stored details and
            ' changed quantities replace the old ones.
            rn_Pedido.RN_Eliminar_DetallePedido_Boton_Anular(Lbl_Cod.Text)

            For I = 0 To Lsv_Ticket.Items.Count - 1
                With EN_Det_Ped
                    .Cod_Pedido = Trim(Lbl_Cod.Text)
                    With Lsv_Ticket.Items.Item(I)
                        EN_Det_Ped.Cod_Prodcto = .SubItems(0).Text
                        EN_Det_Ped.Nombre_Pc = .SubItems(2).Text
                        EN_Det_Ped.Cantidad = .SubItems(3).Text
                        EN_Det_Ped.Precio = .SubItems(4).Text
                        EN_Det_Ped.Importe = .SubItems(5).Text
                        EN_Det_Ped.Estado = .SubItems(6).Text
                    End With
                End With
                rn_Pedido.RN_Agregar_Items_Detalle(EN_Det_Ped)
            Next
            ' The cash entry is located by order code, not by Cod_Caja, since the original cash
            ' code is not kept in this form.
            RN_Caja.RN_Actualizar_Total_Caja(Lbl_Cod.Text, Lbl_total.Text)
            Tocar_audio_Paracobrar()
            Btn_Nuevo.Enabled = True
            Btn_Cobrar.Enabled = False
            Btn_Imprimir.Enabled = False
            Pnl_Fondo.Enabled = False
            Editar_Venta = False
            SeAgrego = False
            Limpiar_Venta()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each call generates a new cash code and records a cash income, paid in cash, for the current
    ''' total. Errors are shown and swallowed, so the caller continues.
    ''' </summary>
    Private Sub Guardar_Caja()
        Dim Rn_Caja As New RN_Caja
        Dim En_Caja As New EN_Caja
        
        Generar_IdCaja()
        Try
            With En_Caja
                .Fecha_caja = Dtp_fecha.Text
                .Cod_Caja = Cod_Caja
                .Tipo_CAja = "Ingreso"
                .Tipo_Pago = "Efectivo"
                .Concepto = "Venta al publico"
                ' This is the client's display name, not its id.
                .De_Para = Cbo_Cliente.Text
                .Nro_Pedido = Lbl_Cod.Text
                .Total_Caja = Lbl_total.Text
                .Id_Usu = "1"
            End With
            Rn_Caja.RN_Agregar_Caja(En_Caja)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the list, labels and both mode flags. SeAgrego is left as it is; Modificar_pedido and
    ''' FormClosing clear it.
    ''' </summary>
    Private Sub Limpiar_Venta()
        Lsv_Ticket.Items.Clear()
        ' With no client selected, Validar_Al_Guardar rejects the next charge until one is chosen
        ' again.
        Cbo_Cliente.SelectedIndex = -1
        Lbl_Cod.Text = ""
        Lbl_hora_Ingre.Text = ""
        Lbl_estado_ped.Text = ""
        lbl_nroPc.Text = ""
        Lbl_total.Text = "0"
        Cancelar_Venta = False
        Editar_Venta = False
    End Sub

    ''' <summary>
    ''' Plays a WAV file from the application folder. Building the SoundPlayer does not load the
    ''' file, so when the file is missing the method simply returns.
    ''' </summary>
    Public Sub Tocar_audio_Paracobrar()
        Dim Directorio As String = My.Application.Info.DirectoryPath
        Dim Reproductor As New System.Media.SoundPlayer(Directorio & "\Efectocaja.wav")
        If Not System.IO.File.Exists(Directorio & "\Efectocaja.wav") Then Exit Sub
        Reproductor.Play()
    End Sub

    ''' <summary>
    ''' Returns True only when rows exist, a client is selected and an order code is present; any
    ''' other case exits with the default False. The code is empty until Btn_Nuevo or Cargar_Pedidos
    ''' sets it.
    ''' </summary>
    Private Function Validar_Al_Guardar() As Boolean
        If Lsv_Ticket.Items.Count = 0 Then
            MsgBox("Ingresa Productos a Lista", MsgBoxStyle.Critical, "Informe de Seguridad")
            Btn_Mas_Consumo.Focus()
            Exit Function
        ElseIf Cbo_Cliente.SelectedIndex = -1 Then
            MsgBox("Seleccione un Cliente", MsgBoxStyle.Critical, "Informe de Seguridad")
            Cbo_Cliente.Focus()
            Exit Function
        ElseIf Len(Lbl_Cod.Text) = 0 Then
            MsgBox("Falta el Codigo de la Venta", MsgBoxStyle.Critical, "Informe del Sistema")
            Exit Function
        End If
        Return True
    End Function
    ''' <summary>
    ''' Both paths validate first; Editar_Venta alone chooses between an update and an insert.
    ''' </summary>
    Private Sub Btn_Cobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cobrar.Click
        Dim resp As Boolean

        If Editar_Venta = True Then
            resp = Validar_Al_Guardar()
            If resp = True Then
                Modificar_pedido()
            End If
        Else
            resp = Validar_Al_Guardar()
            If resp = True Then
                Guardar_pedido()
            End If
        End If
    End Sub
    ''' <summary>
    ''' A form's KeyDown receives keys from focused child controls only when KeyPreview is True.
    ''' </summary>
    Private Sub Frm_Emitir_Ticket_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F4 : Btn_Mas_Consumo_Click(sender, e)
            Case Keys.F1 : Btn_Nuevo_Click(sender, e)
        End Select

    End Sub
    ''' <summary>
    ''' Loads the joined rows of one order. Header fields come from the first row, and each data row
    ''' becomes one list row. The form then switches to edit mode. When no rows are found, it shows
    ''' a message and leaves the form as it was.
    ''' </summary>
    Private Sub Cargar_Pedidos(ByVal idPed As String)
        Dim Rn_Pedido As New RN_Pedido
        Dim dt As New DataTable
        dt = Rn_Pedido.BD_Leer_Pedido_por_ID(idPed)

        If dt.Rows.Count = 0 Then
            MsgBox("NO hay registros en la base de datos", MsgBoxStyle.Exclamation, "aviso de Seguridad")
            Exit Sub
        End If
        Dim ft As DataRow
        ft = dt.Rows(0)
        Lbl_Cod.Text = ft.Item("COD_PED")
        Lbl_hora_Ingre.Text = ft.Item("HORA_INGRESO")
        Dtp_fecha.Value = ft.Item("FECHA_PED")
        Lbl_total.Text = ft.Item("TOTAL_PED")
        Lbl_estado_ped.Text = ft.Item("ESTADO_PED")
        ' Setting Text selects the client whose display name matches, which is what later gives
        ' SelectedValue its id.
        Cbo_Cliente.Text = ft.Item("Nombre_Completo")

        Lsv_Ticket.Items.Clear()
        Dim fd As DataRow
        For Each fd In dt.Rows
            Dim Fila As ListViewItem
            ' The second argument, 7, is the ImageIndex parameter of Items.Add.
            Fila = Lsv_Ticket.Items.Add(fd.Item("CODPROD"), 7)
            With Fila
                .SubItems.Add(fd.Item("NOMBRE_PROD"))
                .SubItems.Add(fd.Item("NOMBRE_PC"))
                .SubItems.Add(fd.Item("CANTIDAD"))
                .SubItems.Add(fd.Item("PRECIO"))
                .SubItems.Add(fd.Item("IMPORTE"))
                .SubItems.Add(fd.Item("ESTADO_DET"))
            End With
        Next
        
        Btn_Nuevo.Enabled = False
        Btn_Cobrar.Enabled = True
        Pnl_Fondo.Enabled = True
        ' With editing disabled for loaded orders, a quantity changes only by removing and
        ' re-adding the row, which is the path that adjusts stock.
        Btn_Editar.Enabled = False
        Editar_Venta = True
        Cancelar_Venta = True

    End Sub
    ''' <summary>
    ''' The order id is taken from the combo of Frm_Pedido_Nros once its Tag signals a choice.
    ''' </summary>
    Private Sub Btn_Buscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Buscar.Click
        Dim ID_PEDIDO As String = ""
        Frm_Filtro_Smart.Show()
        Frm_Pedido_Nros.ShowDialog()
        If Frm_Pedido_Nros.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        End If
        Frm_Filtro_Smart.Hide()
        ID_PEDIDO = Frm_Pedido_Nros.Cbo_Id_Pedido.Text
        Cargar_Pedidos(ID_PEDIDO)
    End Sub

    ''' <summary>
    ''' If stock changed during an edit, the order is saved before the form closes. Modificar_pedido
    ''' reports its own errors, and closing continues either way.
    ''' </summary>
    Private Sub Frm_Emitir_Ticket_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If SeAgrego = True Then
            Modificar_pedido()
            SeAgrego = False
        End If
    End Sub


End Class
