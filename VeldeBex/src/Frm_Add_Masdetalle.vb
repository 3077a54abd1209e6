' Adds one extra line to an existing order. The user picks a product, whose sale price fills the
' price box, and types a quantity; the amount is then computed as quantity × price. Load fills the
' product combo before setting xLoad to "Si", so the selection handler ignores the index changes
' that binding raises. Saving checks the order code and the product, builds an EN_Detalle_Pedido
' from the boxes and passes it to RN_Pedido.RN_Agregar_Items_Detalle_Extra. Closing always clears
' the fields.
Imports Prj_Capa_Entidad
Imports Prj_Capa_Negocio
Imports Prj_Capa_Datos
Public Class Frm_Add_Masdetalle
    ''' <summary>
    ''' Stays "No" until Load has bound the product list; Cbo_producto_SelectedIndexChanged looks up
    ''' prices only once it is "Si".
    ''' </summary>
    Dim xLoad As String = "No"
    ''' <summary>
    ''' Compared with "Si" exactly, so the default "NO" does not match and the consumption refresh
    ''' runs only when a caller sets "Si".
    ''' </summary>
    Public Mas_consumo As String = "NO"
    ''' <summary>
    ''' Copied from the main form's clock label each time the form loads.
    ''' </summary>
    Public horaemi As String
    Private Sub Frm_Add_Masdetalle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        horaemi = Frm_Principal.Lbl_reloj_sys.Text

        cargar_todos_Productos()
        xLoad = "Si"

    End Sub

    ''' <summary>
    ''' Setting the quantity and price to "0" runs their TextChanged handlers, which recompute the
    ''' amount as 0,00 before it is set to "0". Index -1 raises SelectedIndexChanged, but the
    ''' handler skips negative indexes.
    ''' </summary>
    Private Sub Limpiar()
        lbl_nompc.Text = ""
        Txt_CodEdit.Text = ""
        Txt_cantidad.Text = "0"
        Txt_Precio.Text = "0"
        txt_importe.Text = "0"
        Cbo_Estado.Text = ""
        Cbo_producto.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' False, after its message, when the line could not be made (a price or amount that is not
    ''' a number).
    ''' </summary>
    Function Registrar_Detalle_Ingreso() As Boolean
        Try
            Dim Ent_DetalleIngreso As New EN_Detalle_Pedido
            Dim Neg_Pedido As New RN_Pedido

            Ent_DetalleIngreso.Cod_Pedido = Txt_CodEdit.Text
            ' Holds the chosen row's CODPROD, because ValueMember names that column.
            Ent_DetalleIngreso.Cod_Prodcto = Cbo_producto.SelectedValue
            Ent_DetalleIngreso.Nombre_Pc = lbl_nompc.Text
            ' A non-numeric or empty box makes the conversion throw, which lands in the Catch
            ' below and returns False.
            Ent_DetalleIngreso.Precio = CDbl(Txt_Precio.Text)
            Ent_DetalleIngreso.Cantidad = Txt_cantidad.Text
            Ent_DetalleIngreso.Importe = CDbl(txt_importe.Text)
            Ent_DetalleIngreso.Estado = Cbo_Estado.Text

            Neg_Pedido.RN_Agregar_Items_Detalle_Extra(Ent_DetalleIngreso)

            ' Reloads the consumption form for this order and closes here; Btn_Guardar_Click then
            ' calls Close again.
            If Mas_consumo = "Si" Then

                Frm_Ver_Consumo.Leer_Pedido_consumoCliente(Txt_CodEdit.Text)
                Me.Close()
            End If
            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function
    Sub cargar_todos_Productos()

        Dim Neg_Producto As New RN_Producto

        Dim Dt_Prod As New DataTable
        ' Each row must carry NOMBRE_PROD and CODPROD for the bindings below.
        Dt_Prod = Neg_Producto.RN_Leer_Productos

        With Cbo_producto
            .DataSource = Dt_Prod
            .DisplayMember = "NOMBRE_PROD"
            .ValueMember = "CODPROD"
        End With

        ' Binding selects the first row, so clearing it leaves no product chosen until the user
        ' picks one.
        Cbo_producto.SelectedIndex = -1

    End Sub

    Private Sub Buscar_Producto(ByVal Id As String)
        Dim Neg_Producto As New RN_Producto
        Dim Dt_BusP As New DataTable
        Dt_BusP = Neg_Producto.RN_Leer_Productos_xCodigo(Id)

        ' Uses the first row of the lookup. Assigning the price raises Txt_Precio_TextChanged,
        ' which turns "." into "," and recomputes the amount.
        Txt_Precio.Text = (Dt_BusP.Rows(0).Item("PRE_VENTA"))
    End Sub
    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
        Me.Close()
    End Sub

    Private Sub Txt_Precio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Precio.TextChanged
        ' Assigning Text raises TextChanged again; the second pass finds no dot and leaves the
        ' text unchanged, so it stops there. The caret is put back where it was because assigning
        ' Text resets it.
        Dim posicion As Integer = Txt_Precio.SelectionStart
        Txt_Precio.Text = Replace(Txt_Precio.Text, ".", ",")
        Txt_Precio.SelectionStart = posicion
        ' Reuses the quantity handler so that a price change also refreshes the amount.
        Txt_cantidad_TextChanged(sender, e)
    End Sub

    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click
        ' The order code comes only from this box; nothing here fills it.
        If Txt_CodEdit.Text = "" Then
            MsgBox("Falta el Codigo Principal", MsgBoxStyle.Exclamation, "Advertencia")
            Txt_CodEdit.Focus()
            Exit Sub
        End If
        If Cbo_producto.SelectedIndex = -1 Then
            MsgBox("Seleccione un Producto", MsgBoxStyle.Critical, "Advertencia")
            Cbo_producto.Focus()
            Exit Sub
        End If

        ' Any error is shown in a message box and the form stays open.
        If Not Registrar_Detalle_Ingreso() Then Exit Sub
        Me.Close()

    End Sub

    Private Sub Btn_editar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Cbo_producto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_producto.SelectedIndexChanged
        If xLoad = "Si" Then
            ' Skips index -1, which Limpiar and the initial clearing produce.
            If Cbo_producto.SelectedIndex >= 0 Then

                Buscar_Producto(Cbo_producto.SelectedValue)

            End If
        End If
    End Sub

    Private Sub Lbl_titulo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Drags the form while the left button is held over the title.
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Txt_cantidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_cantidad.TextChanged

        Dim posicion As Integer = Txt_cantidad.SelectionStart
        Txt_cantidad.Text = Replace(Txt_cantidad.Text, ".", ",")
        Txt_cantidad.SelectionStart = posicion

        ' With no price the amount keeps its last value.
        If Txt_Precio.Text = "" Then

        Else
            ' Partial input such as "," leaves the previous amount in place instead of throwing.
            If Not IsNumeric(Txt_cantidad.Text) OrElse Not IsNumeric(Txt_Precio.Text) Then
                Exit Sub
            End If
            Dim Total As Double = 0
            ' The total is recomputed when the quantity or the price changes. For example, 3 × 2,5 gives
            ' 7,5, shown as two decimals; any "." in it is turned into "," by txt_importe's
            ' handler.
            Total = CDbl(Txt_cantidad.Text) * CDbl(Txt_Precio.Text)
            txt_importe.Text = Total.ToString("###0.00")
        End If
    End Sub

    Private Sub Frm_Add_Masdetalle_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing on close means a reopened form starts blank.
        Limpiar()
    End Sub

    Private Sub Txt_cantidad_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_cantidad.KeyPress
        ' The helper's returned code replaces the typed key; the price and amount boxes use the
        ' same filter.
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Txt_Precio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Precio.KeyPress
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub txt_importe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_importe.KeyPress
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub txt_importe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_importe.TextChanged
        Dim posicion As Integer = txt_importe.SelectionStart
        ' Same dot-to-comma swap and caret restore as the other two boxes; it also normalises the
        ' formatted total.
        txt_importe.Text = Replace(txt_importe.Text, ".", ",")
        txt_importe.SelectionStart = posicion
    End Sub
End Class
