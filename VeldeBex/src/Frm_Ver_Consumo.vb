''' <summary>
''' Shows one rental order's consumption lines, lets the operator change quantities and prices, and
''' charges the order. On load the list columns are built, the clients are bound to the combo, and
''' the order whose code is already in Lbl_Cod is read. Every edit then runs Calcular_Importe, which
''' rewrites line amounts and the pending and grand totals from the list itself. Charging asks
''' Frm_tipo_Pago for the payment, copies its labels here, and lets Registrar_Detalle_Ingreso write
''' the order, its detail, stock and cash entries. The station named in lbl_nroPc is then freed on
''' Frm_Principal. Reading, totalling and saving all address list columns by position, so those
''' positions must stay as Configura_Listview sets them.
''' </summary>
Public Class Frm_Ver_Consumo
    ''' <summary>
    ''' Holds "No" until Load finishes. Cbo_Cliente_SelectedIndexChanged loads the client's
    ''' accumulated amount only once this is "si", so selection changes while Load binds the combo
    ''' and shows the order leave Lbl_Import_Vale alone.
    ''' </summary>
    Dim ahoraes As String = "No"
    Private Sub Frm_Ver_Consumo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Configura_Listview()
        Cargar_Clientes()
        ' The caller must put the order code in Lbl_Cod before showing the form; with no matching
        ' rows the list and labels stay empty.
        Leer_Pedido_consumoCliente(Me.Lbl_Cod.Text) ' muestra el detalle de pedido del cliente
        ahoraes = "si"
    End Sub

#Region "Funciones"
    ''' <summary>
    ''' Column positions are fixed: 0 hidden product id (width 0), 1 name, 2 PC, 3 quantity or
    ''' minutes, 4 price, 5 amount, 6 state. Calcular_Importe, the edit handlers and
    ''' Registrar_Detalle_Ingreso read them by these indexes.
    ''' </summary>
    Private Sub Configura_Listview()
        With (Me.Lsv_detalle)
            .Columns.Clear()
            .Items.Clear()
            .View = View.Details
            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            .HideSelection = False
            .Columns.Add("Id Prod.", 0, HorizontalAlignment.Left)
            .Columns.Add("Producto", 120, HorizontalAlignment.Left)
            .Columns.Add("Nombre Pc", 95, HorizontalAlignment.Left)
            .Columns.Add("Cant./ Minuto", 120, HorizontalAlignment.Left)
            .Columns.Add("Precio", 90, HorizontalAlignment.Right)
            .Columns.Add("Importe", 100, HorizontalAlignment.Right)
            .Columns.Add("Estado", 110, HorizontalAlignment.Left)
        End With
    End Sub
    ''' <summary>
    ''' Binds every client with the full name shown and Id_Cliente as SelectedValue, which is the
    ''' client id used when saving the order and loading the accumulated amount.
    ''' </summary>
    Private Sub Cargar_Clientes()
        Dim n As New Prj_Capa_Negocio.RN_Cliente
        Dim Tabla As New DataTable
        Tabla = n.RN_Cargar_Todos_Cliente
        With (Me.Cbo_Cliente)
            .DataSource = Tabla
            .DisplayMember = "Nombre_Completo"
            .ValueMember = "Id_Cliente"
        End With
    End Sub
#End Region

#Region " Mover Formulario"
    Private Sub Lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_titulo.MouseMove
        ' Runs on every mouse move with the left button held, passing this form to
        ' Mover_Formulario.
        If e.Button = Windows.Forms.MouseButtons.Left Then Call Mover_Formulario(Me)
    End Sub
#End Region

#Region " Boton de cerrar Ventanas"
    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
        Me.Close()
    End Sub
#End Region

#Region " Leer el Pedido del AlquilerPc"
    ''' <summary>
    ''' Each returned row is one detail line, and the order header is read from the first row only.
    ''' Lbl_total is first set from TOTAL_PED and then replaced by Calcular_Importe's own sum of the
    ''' listed amounts.
    ''' </summary>
    Public Sub Leer_Pedido_consumoCliente(ByVal id As String)
        Dim Tabla As New DataTable
        Dim n As New Prj_Capa_Negocio.RN_Pedido
        Dim Fila As DataRow
        Dim Precio As Double = 0.0
        Dim Importe As Double = 0.0

        Tabla = n.BD_Leer_Pedido_por_ID(id)
        If Tabla.Rows.Count > 0 Then
            Fila = Tabla.Rows(0)
            Me.Lbl_Cod.Text = Fila("COD_PED")
            Me.Lbl_Fecha.Text = Fila("FECHA_PED")
            Me.Cbo_Cliente.Text = Fila("Nombre_Completo")
            Me.Lbl_hora_Ingre.Text = Fila("HORA_INGRESO")
            Me.Lbl_total.Text = Fila("TOTAL_PED")
            Me.Lbl_estado_ped.Text = Fila("ESTADO_PED")

            Lsv_detalle.Items.Clear()
            For Each Fila_Detalle As DataRow In Tabla.Rows
                ' The product id goes in the hidden first column so Registrar_Detalle_Ingreso can
                ' write it back.
                Dim ItemX As ListViewItem = Me.Lsv_detalle.Items.Add(Fila_Detalle("CODPROD"))
                With (ItemX)
                    .SubItems.Add(Fila_Detalle("NOMBRE_PROD"))
                    .SubItems.Add(Fila_Detalle("NOMBRE_PC"))
                    .SubItems.Add(Fila_Detalle("CANTIDAD"))
                    'PRECIO Y IMPORTE
                    Precio = Fila_Detalle("PRECIO")
                    Importe = Fila_Detalle("IMPORTE")
                    ' A zero price is shown with three decimals ("0.000") and any other with two,
                    ' so 1.5 shows as "1.50".
                    If Precio = "0" Then
                        .SubItems.Add(Precio.ToString("###0.000"))
                    Else
                        .SubItems.Add(Precio.ToString("###0.00"))
                    End If

                    .SubItems.Add(Importe.ToString("###0.00"))
                    .SubItems.Add(Fila_Detalle("ESTADO_DET"))
                End With
            Next
            ' Recomputes column 5 and both totals from the rows just loaded.
            Calcular_Importe()
            Fila = Nothing
        End If
    End Sub
#End Region

#Region "Procedimiento que Graba el detalle del Pedido y de la caja"
    ''' <summary>
    ''' Order of steps: mark the order Cobrado, delete its stored detail, write back every listed
    ''' row as Cancelado and take it off stock, then write the cash entries, print, and clear. An
    ''' error stops at the failing step, shows its message and returns False; this method does not
    ''' undo the steps already done.
    ''' </summary>
    Public Function Registrar_Detalle_Ingreso() As Boolean
        Try
            '1ro: Actualizo el estado del Pedido
            Dim Obj_RN_Ped As New Prj_Capa_Negocio.RN_Pedido
            Dim Obj_Ent_Ped As New Prj_Capa_Entidad.EN_Pedido
            Dim Obj_R_Producto As New Prj_Capa_Negocio.RN_Producto
            ' Used only on the Vale branches to reset or lower the client's accumulated vale
            ' amount.
            Dim Rn_cliente As New Prj_Capa_Negocio.RN_Cliente
            With (Obj_Ent_Ped)
                .Id_Ped = Lbl_Cod.Text
                ' The client id comes from the combo's current selection, not from the loaded
                ' order.
                .Id_Cliente = Cbo_Cliente.SelectedValue
                ' Lbl_total holds Calcular_Importe's total of every row, pending and already
                ' settled alike.
                .Total_Ped = Lbl_total.Text
                .Estado_Ped = "Cobrado"
            End With
            Obj_RN_Ped.RN_Modificar_Pedido(Obj_Ent_Ped)

            ' Clearing the stored detail first lets the loop below write the listed rows as the
            ' order's whole detail, including rows edited or added on this form.
            Obj_RN_Ped.RN_Eliminar_DetallePedido_Boton_Anular(Obj_Ent_Ped.Id_Ped)

            ' One entity object is reused for every row, and each iteration overwrites all the
            ' fields it sends.
            Dim o_E_Detalle_Pedido As New Prj_Capa_Entidad.EN_Detalle_Pedido
            Dim o_R_Pedido As New Prj_Capa_Negocio.RN_Pedido
            For I As Integer = 0 To Me.Lsv_detalle.Items.Count - 1
                With o_E_Detalle_Pedido
                    .Cod_Pedido = Trim(Me.Lbl_Cod.Text)
                    With (Lsv_detalle.Items(I))
                        ' Columns 0, 2, 3, 4 and 5 are saved. The name in column 1 is not sent,
                        ' and the state in column 6 is replaced by "Cancelado".
                        o_E_Detalle_Pedido.Cod_Prodcto = .SubItems(0).Text
                        o_E_Detalle_Pedido.Nombre_Pc = .SubItems(2).Text
                        o_E_Detalle_Pedido.Cantidad = .SubItems(3).Text
                        o_E_Detalle_Pedido.Precio = .SubItems(4).Text
                        o_E_Detalle_Pedido.Importe = .SubItems(5).Text
                        o_E_Detalle_Pedido.Estado = "Cancelado"
                    End With
                    o_R_Pedido.RN_Agregar_Items_Detalle(o_E_Detalle_Pedido)
                    ' Stock goes down by the quantity in column 3. For a minutes row that is the
                    ' minutes count.
                    Call Obj_R_Producto.RN_Descontar_Stock_Prodcto(o_E_Detalle_Pedido.Cod_Prodcto, o_E_Detalle_Pedido.Cantidad)
                End With
            Next
            '^^^^^^^^  Inicio caja para resistro en la caja
            Call Tocar_audio_Paracobrar()
            ' The cash code is generated once, so both entries of a split vale payment share it.
            Call Generar_IdCaja()
            ' Only "Efectivo" and "Vale" write cash entries. Any other text in Lbl_tipoPago
            ' records none, but the order and detail are still saved.
            If Lbl_tipoPago.Text = "Efectivo" Then
                Call Guardar_Caja()
            ElseIf Lbl_tipoPago.Text = "Vale" Then
                ' Example: total 12.00 and vale 12.00 take this branch, which writes one Egreso
                ' for the vale and resets the client's accumulated amount to zero.
                If CDbl(Lbl_Import_Vale.Text) = CDbl(Lbl_total.Text) Then
                    Call Guardar_Caja_Egreso()
                    Rn_cliente.RN_Actualizar_Impor_Acum_ACero(Cbo_Cliente.SelectedValue)

                ElseIf CDbl(Lbl_total.Text) > CDbl(Lbl_Import_Vale.Text) Then
                    Call Guardar_Caja_Egreso()
                    Call Guardar_Caja_Resto_Vale()
                    Rn_cliente.RN_Actualizar_Impor_Acum_ACero(Cbo_Cliente.SelectedValue)

                ElseIf CDbl(Lbl_total.Text) < CDbl(Lbl_Import_Vale.Text) Then
                    Call Guardar_Caja_Egreso()
                    Rn_cliente.RN_Actualizar_ImporteAcu_fraccion(Cbo_Cliente.SelectedValue, Lbl_Nuevo_vale.Text)
                End If
            End If

            ' The ticket viewer receives the order code through its Tag. Limpiar runs only after
            ' this modal viewer is closed.
            Frm_visor_ticket.Tag = Me.Lbl_Cod.Text
            Frm_visor_ticket._Listas = Frm_visor_ticket.xLista_Report.Imprimir_ticket
            Frm_visor_ticket.ShowDialog()

            Limpiar()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Clears only what Load filled plus the pending label. The payment labels and the station name
    ''' stay, because Btn_Cobrar_Click still reads lbl_nroPc after the charge.
    ''' </summary>
    Private Sub Limpiar()
        Me.Lsv_detalle.Items.Clear()
        Me.Lbl_Cod.Text = ""
        Me.Cbo_Cliente.Text = ""
        Me.Lbl_estado_ped.Text = ""
        Me.Lbl_total.Text = ""
        Me.Lbl_Pdnte_acobrar.Text = ""
        Me.Lbl_hora_Ingre.Text = ""
    End Sub

#Region "Genero ID de la Caja"
    ''' <summary>
    ''' The code is "CJ-" followed by the elements at positions 2, 1, 0, 5, 4 and 8 of
    ''' teclado_aleatorio's result, so that result must have at least nine elements.
    ''' </summary>
    Public Sub Generar_IdCaja()
        Dim obj2 As Crear_Id = New Crear_Id()
        Dim Cadena As Object
        Cadena = obj2.teclado_aleatorio()
        Me.Lbl_IdCaja.Text = "CJ-" & Cadena(2) & Cadena(1) & Cadena(0) & Cadena(5) & Cadena(4) & Cadena(8)
    End Sub
    ''' <summary>
    ''' Cash Ingreso for the whole Lbl_total, dated with the order date in Lbl_Fecha and always
    ''' under user id 1.
    ''' </summary>
    Private Sub Guardar_Caja()
        Dim Rn_caja As New Prj_Capa_Negocio.RN_Caja
        Dim o_E_Caja As New Prj_Capa_Entidad.EN_Caja
        With (o_E_Caja)
            .Cod_Caja = Lbl_IdCaja.Text
            .Fecha_caja = Lbl_Fecha.Text.ToString
            .Tipo_CAja = "Ingreso"
            .Tipo_Pago = "Efectivo"
            .Concepto = "Alquiler de Cabina"
            .De_Para = Cbo_Cliente.Text
            .Nro_Pedido = Lbl_Cod.Text
            .Total_Caja = Lbl_total.Text
            .Id_Usu = CInt("1")
        End With
        Rn_caja.RN_Agregar_Caja(o_E_Caja)
    End Sub
    ''' <summary>
    ''' Egreso for the amount in Lbl_Import_Vale, written on every Vale branch whatever the order
    ''' total is.
    ''' </summary>
    Private Sub Guardar_Caja_Egreso()
        Dim Rn_caja As New Prj_Capa_Negocio.RN_Caja
        Dim o_E_Caja As New Prj_Capa_Entidad.EN_Caja
        With (o_E_Caja)
            .Cod_Caja = Lbl_IdCaja.Text
            .Fecha_caja = Lbl_Fecha.Text
            .Tipo_CAja = "Egreso"
            .Tipo_Pago = "Vale"
            .Concepto = "Alquiler de Cabina"
            .De_Para = Cbo_Cliente.Text
            .Nro_Pedido = Lbl_Cod.Text
            .Total_Caja = Lbl_Import_Vale.Text
            .Id_Usu = CInt("1")
        End With
        Rn_caja.RN_Agregar_Caja(o_E_Caja)
    End Sub
    ''' <summary>
    ''' Cash Ingreso for the part of the total the vale did not cover, taken from Lbl_Nuevo_Total.
    ''' </summary>
    Private Sub Guardar_Caja_Resto_Vale()
        Dim Rn_caja As New Prj_Capa_Negocio.RN_Caja
        Dim o_E_Caja As New Prj_Capa_Entidad.EN_Caja
        With (o_E_Caja)
            .Cod_Caja = Lbl_IdCaja.Text
            .Fecha_caja = Lbl_Fecha.Text.ToString
            .Tipo_CAja = "Ingreso"
            .Tipo_Pago = "Efectivo"
            .Concepto = "Alquiler de Cabina"
            .De_Para = Cbo_Cliente.Text
            .Nro_Pedido = Lbl_Cod.Text
            .Total_Caja = Lbl_Nuevo_Total.Text
            .Id_Usu = CInt("1")
        End With
        Rn_caja.RN_Agregar_Caja(o_E_Caja)
    End Sub
#End Region

#Region "Calculo de Importes del Pedido"
    ''' <summary>
    ''' Amounts are read back from list text and converted to Double by the language's rules, so
    ''' every row needs numeric text in columns 3, 4 and 5.
    ''' </summary>
    Public Sub Calcular_Importe()
        Dim Total_aCobrar As Double = 0 ' esta variable solo muestra el importe pendiente a cobrar
        Dim Precio As Double
        Dim Estado As String = "" 'se usa para diferenciar si la consolta en ejecucion esta pendiente o cancelado , siempre va a ser paraver lo pendiente
        Dim Total_real As Double = 0 'esta variable sirve para saber cual es importe total de la consola incluido el cancelado
        Dim Cant_mint_consum As Double = 0 'cantidad minuto consumido
        Dim Importe As Double = 0 ' este sera el importe lector de importe
        Dim Descripcion As String = ""
        For Rango As Integer = 0 To Lsv_detalle.Items.Count - 1
            Estado = Lsv_detalle.Items(Rango).SubItems(6).Text
            Cant_mint_consum = Lsv_detalle.Items(Rango).SubItems(3).Text '(Cant de minutos Libres)
            Precio = Lsv_detalle.Items(Rango).SubItems(4).Text
            ' Example: 30 in column 3 and 0.05 in column 4 give 1.50.
            Importe = Cant_mint_consum * Precio
            Descripcion = Lsv_detalle.Items(Rango).SubItems(1).Text 'verifica si es un producto de insternet para no moficarlo su importe
            ' INTERNET rows keep whatever amount is already in column 5, so a total typed in the
            ' time editor survives here. Every other row's amount is overwritten with quantity
            ' times price.
            If Descripcion = "INTERNET" Then

            Else
                Lsv_detalle.Items(Rango).SubItems(5).Text = Importe.ToString("###0.00")
            End If

            ' Only rows whose state reads "Pendiente" after trimming count toward the pending
            ' label. Every row counts toward Lbl_total.
            If Estado.Trim = "Pendiente" Then
                Total_aCobrar = Total_aCobrar + Lsv_detalle.Items(Rango).SubItems(5).Text 'suma Acumulativa todal de lo Pendiente a cobrar
            End If
            Total_real = Total_real + Lsv_detalle.Items(Rango).SubItems(5).Text 'el total de todo el consumo es decid solo lo cancelado y no cancelado
        Next
        Me.Lbl_Pdnte_acobrar.Text = Total_aCobrar.ToString("###0.00")
        Me.Lbl_total.Text = Total_real.ToString("###0.00")
    End Sub
#End Region

#Region "Para tocar audio terminado el clico de introducir producto al ticket"
    ''' <summary>
    ''' Looks for Efectocaja.wav in the application folder.
    ''' </summary>
    Public Sub Tocar_audio_Paracobrar()
        Dim LocalPathDirectory As String = My.Application.Info.DirectoryPath
        ' A missing Efectocaja.wav is skipped, so the charge in Registrar_Detalle_Ingreso still
        ' writes its cash entries.
        Dim efecto_audio As New System.Media.SoundPlayer(LocalPathDirectory + "\Efectocaja.wav")
        If Not System.IO.File.Exists(LocalPathDirectory + "\Efectocaja.wav") Then Exit Sub
        ' SoundPlayer.Play returns at once and plays on another thread, so the charge continues
        ' while the sound plays.
        efecto_audio.Play()
    End Sub
#End Region

    Private Sub Btn_Cobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cobrar.Click
        ' Without an order code, nothing is shown to Frm_tipo_Pago and nothing is saved.
        If Lbl_Cod.Text = "" Then
            MsgBox("Falta el Codigo del Pedido, Verifique", MsgBoxStyle.Critical, "Advertencia")
        Else
            Frm_tipo_Pago.Lbl_Total_Cobrar.Text = Lbl_total.Text
            Frm_tipo_Pago.Lbl_Total_Vale.Text = Lbl_Import_Vale.Text

            Frm_tipo_Pago.ShowDialog()
            ' An empty Tag from Frm_tipo_Pago means no payment was chosen, so the charge stops
            ' before anything is written.
            If Frm_tipo_Pago.Tag = "" Then
                Exit Sub
            End If
            ' Registrar_Detalle_Ingreso and its cash methods read these four labels, so they must
            ' be copied before it runs.
            Me.Lbl_tipoPago.Text = Frm_tipo_Pago.Lbl_tipo.Text
            Me.Lbl_Import_Vale.Text = Frm_tipo_Pago.Lbl_Total_Vale.Text
            Me.Lbl_Nuevo_Total.Text = Frm_tipo_Pago.Lbl_Nuevo_total.Text
            Me.Lbl_Nuevo_vale.Text = Frm_tipo_Pago.Lbl_nuevo_Vale.Text

            ' On failure the form stays open and the station is not freed.
            If Not Registrar_Detalle_Ingreso() Then Exit Sub ' es el metrodo de registro nuevo 

            Dim Operador As String = lbl_nroPc.Text

            ' Only the sixteen spelled station names free a station; any other text frees none.
            If Operador = "Uno" Then
                Frm_Principal.Limpiar_pc01()
            ElseIf Operador = "Dos" Then
                Frm_Principal.Limpiar_pc02()
            ElseIf Operador = "Tres" Then
                Frm_Principal.Limpiar_pc03()
            ElseIf Operador = "Cuatro" Then
                Frm_Principal.Limpiar_pc04()
            ElseIf Operador = "Cinco" Then
                Frm_Principal.Limpiar_pc05()
            ElseIf Operador = "Seis" Then
                Frm_Principal.Limpiar_Pc06()

            ElseIf Operador = "Siete" Then
                Frm_Principal.Limpiar_pc07()
            ElseIf Operador = "Ocho" Then
                Frm_Principal.Limpiar_pc08()
            ElseIf Operador = "Nueve" Then
                Frm_Principal.Limpiar_pc09()
            ElseIf Operador = "Diez" Then
                Frm_Principal.Limpiar_Pc10()
            ElseIf Operador = "Once" Then
                Frm_Principal.Limpiar_pc11()
            ElseIf Operador = "Doce" Then
                Frm_Principal.Limpiar_pc12()

            ElseIf Operador = "Trece" Then
                Frm_Principal.Limpiar_Pc13()
            ElseIf Operador = "Catorce" Then
                Frm_Principal.Limpiar_Pc14()
            ElseIf Operador = "Quince" Then
                Frm_Principal.Limpiar_Pc15()
            ElseIf Operador = "Dieciseis" Then
                Frm_Principal.Limpiar_Pc16()
            End If
            ' Closes after every charge that saved, whether or not a station was freed.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Resets the station, the client selection and every payment label as well, and sets the entry
    ''' time to "0" instead of empty.
    ''' </summary>
    Private Sub Limpiar_Al_Guardar()
        Me.Lsv_detalle.Items.Clear()
        Me.Lbl_Cod.Text = ""
        Me.lbl_nroPc.Text = ""
        Me.Cbo_Cliente.SelectedIndex = -1
        Me.Lbl_hora_Ingre.Text = "0"
        Me.Lbl_Fecha.Text = ""
        Me.Lbl_estado_ped.Text = ""
        Me.lbl_Cant_Mnts_Libre.Text = ""
        Me.lbl_costo_Internet.Text = ""
        Me.Lbl_Import_Vale.Text = ""
        Me.Lbl_Nuevo_Total.Text = ""
        Me.Lbl_Nuevo_vale.Text = ""
        Me.Lbl_tipoPago.Text = ""

    End Sub

#Region "Botones de Pedidos"
    Private Sub Btn_Mas_Consumo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Mas_Consumo.Click
        ' Passes the order code and the station name; Mas_consumo "Si" is the setting this form
        ' uses for adding items to an existing order.
        Frm_Add_Masdetalle.Txt_CodEdit.Text = Me.Lbl_Cod.Text
        Frm_Add_Masdetalle.lbl_nompc.Text = Me.lbl_nroPc.Text 'pasa el numero de pc
        Frm_Add_Masdetalle.Mas_consumo = "Si" 'muestra solo una X para mostrar los productos a seleccionar
        Frm_Add_Masdetalle.ShowDialog()
    End Sub
#End Region

#Region "Editar el tiempo del Internet; a que sea libras"
    ''' <summary>
    ''' Frm_Filtro_Smart is shown while the editor dialog is open and hidden on both exits. An empty
    ''' Tag from the editor means it was cancelled and the row is left as it was.
    ''' </summary>
    Private Sub Lsv_detalle_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lsv_detalle.MouseDoubleClick
        If Lsv_detalle.SelectedIndices.Count = 0 Then
            Exit Sub
        End If
        Frm_Filtro_Smart.Show()
        Frm_Editar_Precio_Cantidad.ShowDialog()
        If Frm_Editar_Precio_Cantidad.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        End If

        With (Lsv_detalle.SelectedItems(0))
            .SubItems(3).Text = Frm_Editar_Precio_Cantidad.txt_Total_mintos.Text
            .SubItems(4).Text = Frm_Editar_Precio_Cantidad.lbl_Precio_xMinto.Text ' el precio por minuto como total ejm; alquiler de15 min
            ' Calcular_Importe below recomputes column 5 as quantity times price for any row not
            ' named INTERNET, so this typed total is kept only on INTERNET rows.
            .SubItems(5).Text = Frm_Editar_Precio_Cantidad.txt_importeTotal.Text ' el total es el importe total casi del internet que se vende por horas
        End With
        Frm_Filtro_Smart.Hide()
        Frm_Editar_Precio_Cantidad.Close()
        Calcular_Importe()
        Me.Lsv_detalle.Focus()
        ' Selects the first row, not the edited one. A selection existed, so the list has at least
        ' one row.
        Me.Lsv_detalle.Items(0).Selected = True
    End Sub
    Private Sub Lsv_detalle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Lsv_detalle.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the list opens the same time and price editor as the button.
            btn_editar_importe_libre_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the double-click handler, so keep the two in step when changing either.
    ''' </summary>
    Private Sub btn_editar_importe_libre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_editar_importe_libre.Click
        If Lsv_detalle.SelectedIndices.Count = 0 Then
            Exit Sub
        End If
        Frm_Filtro_Smart.Show()
        Frm_Editar_Precio_Cantidad.ShowDialog()
        If Frm_Editar_Precio_Cantidad.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        End If
        With (Lsv_detalle.SelectedItems(0))
            .SubItems(3).Text = Frm_Editar_Precio_Cantidad.txt_Total_mintos.Text
            .SubItems(4).Text = Frm_Editar_Precio_Cantidad.lbl_Precio_xMinto.Text ' el precio por minuto como total ejm; alquiler de15 min
            .SubItems(5).Text = Frm_Editar_Precio_Cantidad.txt_importeTotal.Text ' el total es el importe total casi del internet que se vende por horas
        End With
        Frm_Filtro_Smart.Hide()
        Frm_Editar_Precio_Cantidad.Close()
        Calcular_Importe()
        Me.Lsv_detalle.Focus()
        Me.Lsv_detalle.Items(0).Selected = True
    End Sub
#End Region

    ''' <summary>
    ''' Escape closes the form, F1 adds items and F5 charges.
    ''' </summary>
    Private Sub Frm_Ver_Consumo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Close()
            Case Keys.F1
                Btn_Mas_Consumo_Click(sender, e)
            Case Keys.F5
                Btn_Cobrar_Click(sender, e)


        End Select
    End Sub

    Public Sub Cargar_ImporteAcum_delcliente()
        Dim o_rn_cliente As New Prj_Capa_Negocio.RN_Cliente
        ' Replaces Lbl_Import_Vale, the vale amount later passed to Frm_tipo_Pago, with the
        ' selected client's accumulated amount.
        Lbl_Import_Vale.Text = o_rn_cliente.RN_Cargar_importeAcumulado(Cbo_Cliente.SelectedValue)
    End Sub
    Private Sub Cbo_Cliente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_Cliente.SelectedIndexChanged
        If ahoraes = "si" Then
            Cargar_ImporteAcum_delcliente()
        End If
    End Sub

    ''' <summary>
    ''' The editor opens filled with the selected row's quantity, price and amount. An empty Tag on
    ''' return means it was cancelled.
    ''' </summary>
    Private Sub Btn_Editar_Precio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Editar_Precio.Click
        If Lsv_detalle.SelectedIndices.Count = 0 Then
            Exit Sub
        End If

        With (Lsv_detalle.SelectedItems(0))
            Frm_Editar_Precio.Txt_Cantidad.Text = .SubItems(3).Text
            Frm_Editar_Precio.Txt_Precio.Text = .SubItems(4).Text
            Frm_Editar_Precio.Txt_Importe.Text = .SubItems(5).Text
        End With

        Frm_Editar_Precio.ShowDialog()
        If Frm_Editar_Precio.Tag = "" Then
            Exit Sub
        End If

        With (Lsv_detalle.SelectedItems(0))
            .SubItems(3).Text = Frm_Editar_Precio.Txt_Cantidad.Text
            .SubItems(4).Text = Frm_Editar_Precio.Txt_Precio.Text
            .SubItems(5).Text = Frm_Editar_Precio.Txt_Importe.Text
        End With

        ' As with the time editor, the amount entered here survives only on INTERNET rows.
        Calcular_Importe()
        Me.Lsv_detalle.Focus()
        Me.Lsv_detalle.Items(0).Selected = True
    End Sub

    Private Sub Btn_Agregar_Cliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Agregar_Cliente.Click
        Frm_Filtro_Smart.Show()
        Frm_Cliente.ShowDialog()
        If Frm_Cliente.Tag = "" Then
            Frm_Filtro_Smart.Hide()
            Exit Sub
        End If
        Frm_Filtro_Smart.Hide()
        ' Rebinding the combo picks up the new client. An empty Tag from Frm_Cliente skips the
        ' reload.
        Cargar_Clientes()
    End Sub

    Private Sub Pnl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_titulo.MouseMove
        ' Dragging the title panel moves the form the same way the title label does.
        If e.Button = Windows.Forms.MouseButtons.Left Then Call Mover_Formulario(Me)
    End Sub

End Class
