' Lets the user pick one product from a list read through RN_Producto, set a quantity and close
' with the chosen values left in the form's fields. On load the list gets its columns and every
' product. Enter in the search box filters by name and selects the first row. Enter on the list,
' or Btn_Elegir, copies that row into the text boxes and shows its picture. Price and quantity
' edits recompute the amount. Btn_Aceptar checks the pick and closes with Tag "A", while
' Btn_Cerrar closes with an empty Tag.
Imports Prj_Capa_Negocio
Public Class Frm_Agregar_Productos
    ''' <summary>
    ''' Picture path taken from the hidden column of the chosen row, then passed to
    ''' PictureBox1.Load.
    ''' </summary>
    Dim Ruta_Foto As String = ""
    Dim Estado_Pro As String = ""

    Private Sub Frm_Agregar_Productos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        configura_Listview()
        Cargar_Todos_Productos()
    End Sub

    ''' <summary>
    ''' Puts the quantity back to "1" rather than empty, so the amount handlers still have a
    ''' quantity to multiply.
    ''' </summary>
    Private Sub Limpiar_esto()
        Txt_valor.Text = ""

        Txt_producto.Text = ""
        Txt_Precio.Text = ""
        Txt_Cantidad.Text = "1"
        Txt_Importe.Text = ""
        Txt_Stock.Text = ""
    End Sub
    Public Sub configura_Listview()
        With Lsv_Productos
            .Columns.Clear()
            .Items.Clear()
            .View = View.Details


            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            .HideSelection = False


            ' Column order is positional. Llenar_Grilla_Productos fills it and Btn_Elegir reads it
            ' back by index, so all three must change together.
            .Columns.Add("Codigo", 80, HorizontalAlignment.Left)
            .Columns.Add("Descripcion", 200, HorizontalAlignment.Left)
            .Columns.Add("Pre Compra", 100, HorizontalAlignment.Left)
            .Columns.Add("Pre Venta", 100, HorizontalAlignment.Left)
            .Columns.Add("Stock Actual", 100, HorizontalAlignment.Left)
            .Columns.Add("Cant Empq", 100, HorizontalAlignment.Left)
            ' A width of 0 hides the picture path while keeping it in the row for Btn_Elegir.
            .Columns.Add("Foto", 0, HorizontalAlignment.Left)
            .Columns.Add("Estado", 90, HorizontalAlignment.Left)
        End With
    End Sub
    Private Sub Cargar_Todos_Productos()
        Dim ds_Productos As New DataTable
        Dim RN_Prod As New RN_Producto
        ds_Productos = RN_Prod.RN_Leer_Productos()
        ' An empty result leaves the list as it is. On load it was just cleared by
        ' configura_Listview.
        If ds_Productos.Rows.Count > 0 Then
            Llenar_Grilla_Productos(ds_Productos)
        Else
            MsgBox("No hay Datos", MsgBoxStyle.Exclamation, "Resultado de Busqueda")
        End If
    End Sub

    Private Sub Cargar_Todos_Productos_Nombre()
        Dim ds_Productos As New DataTable
        Dim RN_Prod As New RN_Producto
        ds_Productos = RN_Prod.RN_Leer_Productos_xNombre(Txt_valor.Text.Trim)
        If ds_Productos.Rows.Count > 0 Then
            Llenar_Grilla_Productos(ds_Productos)
        Else
            ' Unlike the full load, an empty name search clears the list so that old rows don't
            ' stay on screen.
            Lsv_Productos.Items.Clear()
            MsgBox("No hay Datos", MsgBoxStyle.Exclamation, "Resultado de Busqueda")
        End If
    End Sub

    Public Sub Llenar_Grilla_Productos(ByVal data As DataTable)
        Dim Item As ListViewItem
        Lsv_Productos.Items.Clear()
        ' Each row becomes an item whose text is the code, followed by seven subitems. That makes
        ' SubItems(0) the code and SubItems(7) the state.
        For Each Row In data.Rows
            Item = Lsv_Productos.Items.Add(Row("CODPROD"))
            With Item
                .SubItems.Add(Row("NOMBRE_PROD"))
                .SubItems.Add(Row("PRE_COMPRA"))
                .SubItems.Add(Row("PRE_VENTA"))
                .SubItems.Add(Row("STOCK_ACTUAL"))
                .SubItems.Add(Row("CANT_XEMPQ"))
                .SubItems.Add(Row("IMAGEN"))
                .SubItems.Add(Row("ESTADO_PRO"))
            End With

        Next
    End Sub

    Private Sub Txt_valor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_valor.KeyDown

        If e.KeyCode = Keys.Enter Then
            Cargar_Todos_Productos_Nombre()
            Lsv_Productos.Focus()
            ' Selecting the first row lets a second Enter, now on the list, pick it through
            ' Lsv_Productos_KeyDown.
            If Lsv_Productos.Items.Count > 0 Then
                Lsv_Productos.Items(0).Selected = True
            End If
        End If
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Fires on every mouse move over the title while the left button is held.
            Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        ' An empty Tag tells this close apart from an accepted pick, which sets "A".
        Me.Tag = ""
        Me.Close()
    End Sub

    Private Sub Btn_Elegir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Elegir.Click
        Try
            Dim Item As ListViewItem


            ' With nothing selected this index throws, and the Catch only shows the default
            ' picture.
            Item = Lsv_Productos.SelectedItems(0)

            Lbl_Id_Prod.Text = Item.SubItems(0).Text
            Txt_producto.Text = Item.SubItems(1).Text
            Txt_Precio.Text = Item.SubItems(3).Text
            Txt_Stock.Text = Item.SubItems(4).Text
            Ruta_Foto = Item.SubItems(6).Text
            Estado_Pro = Item.SubItems(7).Text

            ' If the picture fails to load, the fields above are already filled but the quantity
            ' reset below is skipped.
            PictureBox1.Load(Ruta_Foto)

            Txt_Cantidad.Text = "1"
            Txt_Cantidad.Focus()
            Txt_Cantidad.SelectAll()


            Item = Nothing
        Catch ex As Exception
            PictureBox1.Load(IO.Path.Combine(Application.StartupPath, "Sin foto.png"))
        End Try
    End Sub

    Private Sub Lsv_Productos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Lsv_Productos.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Btn_Elegir_Click(sender, e)
            ' Focus is set again here because Btn_Elegir_Click skips its own focus call when it
            ' ends in the Catch.
            Txt_Cantidad.Focus()
        End If
    End Sub

    Private Sub Txt_Precio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Precio.TextChanged
        ' CDbl parses with the current culture, so a typed dot is turned into a comma first.
        ' Rewriting Text moves the caret to the start, hence SelectionStart is put back where it
        ' was.
        Dim posicion As Integer = Txt_Precio.SelectionStart
        Txt_Precio.Text = Replace(Txt_Precio.Text, ".", ",")

        Txt_Precio.SelectionStart = posicion
        Try
            ' Clearing either box leaves the last amount in place.
            If Txt_Precio.Text = "" Then Exit Sub
            If Txt_Cantidad.Text = "" Then Exit Sub
            Dim valor As Double = 0.0
            ' Example: price "2,5" and quantity "4" give 10, shown as "10,00". A price of 0.5
            ' shows as "0,50" because the format keeps one digit before the decimal.
            valor = CDbl(Txt_Precio.Text) * CDbl(Txt_Cantidad.Text)
            Txt_Importe.Text = valor.ToString("###0.00")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Txt_Cantidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Cantidad.TextChanged
        Dim posicion As Integer = Txt_Cantidad.SelectionStart
        Txt_Cantidad.Text = Replace(Txt_Cantidad.Text, ".", ",")

        Txt_Cantidad.SelectionStart = posicion
        Try
            If Txt_Precio.Text = "" Then Exit Sub
            If Txt_Cantidad.Text = "" Then Exit Sub
            ' The stock check runs only when a price is present. An empty stock makes CDbl throw,
            ' and the Catch swallows it, so the amount is not updated.
            If CDbl(Txt_Cantidad.Text) > CDbl(Txt_Stock.Text) Then
                MsgBox("La cantidad no Puede Superar al Stock Disponible", MsgBoxStyle.Exclamation, "Informe de Productos")
                ' Assigning the text raises TextChanged again, which recomputes the amount with
                ' quantity 1.
                Txt_Cantidad.Text = "1"
                Txt_Cantidad.Focus()
                Exit Sub
            End If
            Dim valor As Double = 0.0
            valor = CDbl(Txt_Precio.Text) * CDbl(Txt_Cantidad.Text)
            Txt_Importe.Text = valor.ToString("###0.00")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Txt_Importe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Importe.TextChanged
        Dim posicion As Integer = Txt_Importe.SelectionStart
        Txt_Importe.Text = Replace(Txt_Importe.Text, ".", ",")

        Txt_Importe.SelectionStart = posicion
    End Sub

    Private Sub Txt_Precio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Importe.KeyPress, Txt_Precio.KeyPress, Txt_Cantidad.KeyPress
        ' The late-bound name lookup works only with Option Strict off. The three names match the
        ' three handled boxes.
        Select Case sender.name
            Case "Txt_Precio", "Txt_Cantidad", "Txt_Importe"
                ' The typed character is swapped for the character whose code Solo_Numeros_precios
                ' returns for it.
                e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
        End Select


    End Sub

    Private Sub Btn_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calcular.Click


        If Txt_Precio.Text = "" Then Exit Sub
        If Txt_Cantidad.Text = "" Then Exit Sub
        ' Unlike the TextChanged handlers, this one checks IsNumeric first instead of relying on a
        ' swallowed exception.
        If Not IsNumeric(Txt_Precio.Text) OrElse Not IsNumeric(Txt_Cantidad.Text) Then Exit Sub
        Dim valor As Double = 0.0
        valor = CDbl(Txt_Precio.Text) * CDbl(Txt_Cantidad.Text)
        Txt_Importe.Text = valor.ToString("###0.00")

    End Sub

    Private Sub Btn_Aceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click

        ' This runs before the product checks. A quantity that is not a number stops here, and an
        ' empty stock skips the comparison.
        If Not IsNumeric(Txt_Cantidad.Text) Then
            Txt_Cantidad.Focus()
            Exit Sub
        End If
        If IsNumeric(Txt_Stock.Text) AndAlso CDbl(Txt_Cantidad.Text) > CDbl(Txt_Stock.Text) Then
            MsgBox("La cantidad no Puede Superar al Stock Disponible", MsgBoxStyle.Exclamation, "Informe de Productos")
            Txt_Cantidad.Text = "1"
            Txt_Cantidad.Focus()
            Exit Sub
        End If
        ' Lbl_Id_Prod starts as "0", so before any pick it is the empty product name below that
        ' stops the close.
        If Lbl_Id_Prod.Text = "" Then
            MsgBox("Elige un Producto de la Lista", MsgBoxStyle.Exclamation, "Informe de Busqueda")
            Txt_valor.Focus()
            Exit Sub
        End If

        If Len(Txt_producto.Text.Trim) = 0 Then
            MsgBox("Elige un Producto de la lista", MsgBoxStyle.Critical, "Informe de Busqueda")
            Txt_valor.Focus()
            Exit Sub
        End If

        ' "A" in Tag marks an accepted pick. The product id, name, price and quantity stay in the
        ' form's controls.
        Me.Tag = "A"
        Me.Close()
    End Sub

    Private Sub Txt_Cantidad_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_Cantidad.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the quantity box runs the same checks as pressing Btn_Aceptar.
            Btn_Aceptar_Click(sender, e)
        End If
    End Sub
End Class
