' Runs a product registration screen: it lists products from RN_Producto in a ListView, starts a
' new product with a generated code, or loads a double-clicked row for editing, and saves through
' the business layer. EditarPro decides whether saving registers or modifies, and Cancelar_Pro
' makes the exit button reset the form instead of closing it. After each save call, the shared
' flag BD_Producto.Se_Guardo is read, and only when it is True are the fields cleared, the buttons
' reset and the list reloaded. Ruta_Foto carries the chosen image path into the saved product.
Imports Prj_Capa_Datos
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad
Public Class Frm_Registrar_Productos

    ''' <summary>
    ''' Set True only by double-clicking a row and reset by Limpiar_Despues, so a save after that
    ''' clearing registers a new product.
    ''' </summary>
    Dim EditarPro As Boolean = False
    ''' <summary>
    ''' Set True by Btn_Nuevo and by a row double-click, so that Btn_Salir cancels the edit before
    ''' it will close the form.
    ''' </summary>
    Dim Cancelar_Pro As Boolean = False
    ''' <summary>
    ''' Path stored as the product's Imagen; empty until a picture is chosen or a row is loaded, and
    ''' replaced by "Sin foto.png" in the startup folder when loading fails.
    ''' </summary>
    Dim Ruta_Foto As String = ""

    Private Sub Frm_Registrar_Productos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columns must exist before loading, because Cargar_Productos adds subitems in the same
        ' order as these columns.
        configura_Listview()
        Cargar_Productos()
    End Sub


    Private Sub Lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Only a left-button drag on the title label moves the form.
            Mover_Formulario(Me)
        End If
        
    End Sub

    Sub configura_Listview()
        With Lsv_Productos
            .Columns.Clear()
            .Items.Clear()
            .View = View.Details
            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            .HideSelection = False
            .Columns.Add("Codigo", 80, HorizontalAlignment.Left)
            .Columns.Add("Descripcion", 200, HorizontalAlignment.Left)
            .Columns.Add("Pre Compra", 100, HorizontalAlignment.Left)
            .Columns.Add("Pre Venta", 100, HorizontalAlignment.Left)
            .Columns.Add("Stock Actual", 100, HorizontalAlignment.Left)
            .Columns.Add("Cant Empq", 100, HorizontalAlignment.Left)
            ' Width 0 hides the column, but it still holds the image path that the double-click
            ' handler reads back as SubItems(6).
            .Columns.Add("Foto", 0, HorizontalAlignment.Left)
            .Columns.Add("Estado", 90, HorizontalAlignment.Left)
        End With

    End Sub

    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click

        ' While a product is being created or edited, the first click cancels: it clears the
        ' fields, locks the panel and re-enables Nuevo; a click with no edit in progress closes
        ' the form.
        If Cancelar_Pro = True Then
            Cancelar_Pro = False
            Limpiar_Despues()
            Pnl_Fondo.Enabled = False
            Btn_Nuevo.Enabled = True
            Btn_Guardar.Enabled = False
        Else
            Me.Close()
        End If
       
    End Sub

    Private Sub Txt_Precio_compra_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Precio_compra.KeyPress, Txt_Precio_Venta.KeyPress, Txt_Stock_Actual.KeyPress
        Dim Nombre_TEXTBOX = sender.name
        ' The Handles clause wires only these three boxes, so the name test passes for each; the
        ' typed key's code goes through Solo_Numeros_precios and the returned code replaces the
        ' character.
        If ((Nombre_TEXTBOX = "Txt_Precio_compra" Or Nombre_TEXTBOX = "Txt_Precio_Venta" Or Nombre_TEXTBOX = "Txt_Stock_Actual")) = True Then
            e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
        End If

    End Sub

    Private Sub Txt_Precio_compra_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Precio_compra.TextChanged
        Dim posicion As Integer = Txt_Precio_compra.SelectionStart
        Txt_Precio_compra.Text = Replace(Txt_Precio_compra.Text, ".", ",")
        ' Replacing Text moves the caret to the start, so it is put back where it was to keep typing
        ' in order.
        Txt_Precio_compra.SelectionStart = posicion
    End Sub

    Private Sub Txt_Precio_Venta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Precio_Venta.TextChanged
        Dim posicion As Integer = Txt_Precio_Venta.SelectionStart
        ' Same dot-to-comma swap as the purchase price, with the caret restored after the text is
        ' replaced.
        Txt_Precio_Venta.Text = Replace(Txt_Precio_Venta.Text, ".", ",")
        Txt_Precio_Venta.SelectionStart = posicion
    End Sub

    Private Sub Txt_Stock_Actual_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Stock_Actual.TextChanged
        Dim posicion As Integer = Txt_Stock_Actual.SelectionStart
        ' Stock gets the same swap, so a decimal typed with a dot is kept with a comma.
        Txt_Stock_Actual.Text = Replace(Txt_Stock_Actual.Text, ".", ",")
        Txt_Stock_Actual.SelectionStart = posicion
    End Sub
    Sub Generar_IdProducto()
        Dim Cls_Generar_Id = New Crear_Id
        ' The code uses elements 2, 1, 0, 5, 4 and 8 of the returned value, so it needs at least
        ' nine elements; if they were "a" through "i", the result would be "PR-cbafei".
        Dim Caracteres As Object = (Cls_Generar_Id.teclado_aleatorio)
        Txt_Id_Prodcto.Text = "PR-" & Caracteres(2) & Caracteres(1) & Caracteres(0) & Caracteres(5) & Caracteres(4) & Caracteres(8)
    End Sub

    Private Sub Btn_Nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Nuevo.Click
        ' Opens a new entry: the code is generated first, then the panel and Guardar are enabled,
        ' and Cancelar_Pro turns Salir into a cancel.
        Generar_IdProducto()
        Pnl_Fondo.Enabled = True
        Txt_DEscripcion.Focus()
        Btn_Guardar.Enabled = True
        Cancelar_Pro = True
        Btn_Nuevo.Enabled = False
    End Sub

#Region "Metodos para Guardar"
    ''' <summary>
    ''' The text fields are assigned as they are to the entity; any exception from those assignments
    ''' or from the register call is shown in a message box, and the form stays unchanged.
    ''' </summary>
    Private Sub Guardar_Producto()
        Dim Obj_RN_Producto = New RN_Producto
        Dim Obj_EN_Producto = New EN_Producto
        Try
            Obj_EN_Producto.Cod_Prodcto = Txt_Id_Prodcto.Text
            Obj_EN_Producto.Nombre_Prodcto = Txt_DEscripcion.Text
            Obj_EN_Producto.Precio_compra = Txt_Precio_compra.Text
            Obj_EN_Producto.Precio_venta = Txt_Precio_Venta.Text
            Obj_EN_Producto.Cant_xEmpq = Txt_cant_emapque.Text
            Obj_EN_Producto.Stock_Actual = Txt_Stock_Actual.Text
            Obj_EN_Producto.Imagen = Ruta_Foto
            Obj_RN_Producto.RN_Registrar_Producto(Obj_EN_Producto)
            If BD_Producto.Se_Guardo = True Then
                Limpiar_Despues()
                Btn_Nuevo.Enabled = True
                Btn_Guardar.Enabled = False
                Pnl_Fondo.Enabled = False
                Cargar_Productos()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same field mapping and follow-up as Guardar_Producto; only the business call differs, so a
    ''' change to one mapping should be made in both.
    ''' </summary>
    Private Sub Mdoficar_Producto()
        Dim Obj_RN_Producto = New RN_Producto
        Dim Obj_EN_Producto = New EN_Producto
        Try
            Obj_EN_Producto.Cod_Prodcto = Txt_Id_Prodcto.Text
            Obj_EN_Producto.Nombre_Prodcto = Txt_DEscripcion.Text
            Obj_EN_Producto.Precio_compra = Txt_Precio_compra.Text
            Obj_EN_Producto.Precio_venta = Txt_Precio_Venta.Text
            Obj_EN_Producto.Cant_xEmpq = Txt_cant_emapque.Text
            Obj_EN_Producto.Stock_Actual = Txt_Stock_Actual.Text
            Obj_EN_Producto.Imagen = Ruta_Foto
            Obj_RN_Producto.RN_Modificar_Producto(Obj_EN_Producto)
            If BD_Producto.Se_Guardo = True Then
                Limpiar_Despues()
                Btn_Nuevo.Enabled = True
                Btn_Guardar.Enabled = False
                Pnl_Fondo.Enabled = False
                Cargar_Productos()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region


    Private Sub Pic_foto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_foto.Click
        Try
            ' The dialog's return value is not checked; only an empty FileName stops the
            ' processing.
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName <> "" Then
                Dim Ruta_Nueva As String = OpenFileDialog1.FileName
                Dim Lng = Ruta_Nueva.Length
                ' Mid from position Lng-2 returns the last three characters: for "C:\a.jpg"
                ' (length 8) it starts at 6 and gives "jpg". For ".jpeg" it gives "peg", which
                ' falls through to the four-character check.
                Dim Elimin = Mid(RTrim(Ruta_Nueva), Lng - 2, Lng)
                If Elimin <> "gif" And Elimin <> "bmp" And Elimin <> "jpg" And Elimin <> "jpeg" And Elimin <> "GIF" And Elimin <> "BMP" And Elimin <> "JPG" And Elimin <> "JPEG" And Elimin <> "PNG" And Elimin <> "png" Then
                    Elimin = Mid(RTrim(Ruta_Nueva), Lng - 3, Lng)
                    ' At this point only the endings "jpeg", "JPEG" and "log1" are let through to
                    ' loading.
                    If Elimin <> "jpeg" And Elimin <> "JPEG" And Elimin <> "log1" Then
                        MsgBox("formato de imagen no valido, busque otra imagen", MsgBoxStyle.OkOnly)
                        Exit Sub
                    ElseIf Elimin <> "log1" And Elimin <> "jpeg" And Elimin <> "JPEG" Then
                        Exit Sub
                    End If
                End If
                ' A file that cannot be loaded throws, and the Catch shows the placeholder image
                ' and stores its path instead.
                Pic_foto.Load(Ruta_Nueva)
                Ruta_Foto = Ruta_Nueva
            End If
        Catch ex As Exception
            Pic_foto.Load(IO.Path.Combine(Application.StartupPath, "Sin foto.png"))
            Ruta_Foto = IO.Path.Combine(Application.StartupPath, "Sin foto.png")
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which gets a message and focus; only full
    ''' success returns True, and any failure reaches End Function and returns False. The zero test
    ''' matches the exact text "0", so "0,00" passes, and the package quantity is not checked.
    ''' </summary>
    Private Function Validar_al_Guardar() As Boolean
        If Len(Txt_Id_Prodcto.Text.Trim) = 0 Then
            MsgBox("Verifica el Codigo del producto", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Id_Prodcto.Focus()
        ElseIf Len(Txt_DEscripcion.Text.Trim) < 3 Then
            MsgBox("Verifica la Descripcion del Producto ", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_DEscripcion.Focus()
        ElseIf Txt_Precio_compra.Text = "" Or Txt_Precio_compra.Text = "0" Then
            MsgBox("Verifica el Precio de Compra", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Precio_compra.Focus()
        ElseIf Txt_Precio_Venta.Text = "" Or Txt_Precio_Venta.Text = "0" Then
            MsgBox("Verifica el Precio de Venta", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Precio_Venta.Focus()
        ElseIf Txt_Stock_Actual.Text = "" Then
            MsgBox("Verifica el Stock Actual", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Stock_Actual.Focus()
        Else
            Return True
        End If
    End Function


    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click
        ' Both paths validate first; EditarPro only chooses between modifying and registering.
        If EditarPro = True Then
            If Validar_al_Guardar() = True Then
                Mdoficar_Producto()
            End If
        Else
            If Validar_al_Guardar() = True Then
                Guardar_Producto()
            End If
        End If
       
    End Sub

    ''' <summary>
    ''' Clears the fields, image and path, and drops edit mode; Txt_Estado and Cancelar_Pro are left
    ''' as they are.
    ''' </summary>
    Private Sub Limpiar_Despues()
        Txt_Id_Prodcto.Text = ""
        Txt_DEscripcion.Text = ""
        Txt_Precio_compra.Text = ""
        Txt_Precio_Venta.Text = ""
        Txt_Stock_Actual.Text = ""
        Txt_cant_emapque.Text = ""
        Pic_foto.Image = Nothing
        Ruta_Foto = ""
        EditarPro = False
    End Sub
    Sub Cargar_Productos()
        Dim Dtab As New DataTable
        Dim Obj_RN_Producto = New RN_Producto
        Dtab = Obj_RN_Producto.RN_Leer_Productos
        ' When the read returns no rows, the current items stay in the list instead of being
        ' cleared.
        If Dtab.Rows.Count > 0 Then
            Lsv_Productos.Items.Clear()
            For Each Dr In Dtab.Rows
                ' CODPROD becomes the item text (column 0), and the subitems follow in the column
                ' order set by configura_Listview.
                Dim itmX As System.Windows.Forms.ListViewItem = Lsv_Productos.Items.Add(Dr("CODPROD"))
                With itmX
                    .SubItems.Add(Dr("NOMBRE_PROD"))
                    .SubItems.Add(Dr("PRE_COMPRA"))
                    .SubItems.Add(Dr("PRE_VENTA"))
                    .SubItems.Add(Dr("STOCK_ACTUAL"))
                    .SubItems.Add(Dr("CANT_XEMPQ"))
                    .SubItems.Add(Dr("IMAGEN"))
                    .SubItems.Add(Dr("ESTADO_PRO"))
                End With
            Next
        End If

    End Sub

    ''' <summary>
    ''' SubItem indexes follow the column order: 4 is stock, 5 is package quantity, 6 is the hidden
    ''' image path and 7 is the state. The picture is loaded last, so the fields and edit mode are
    ''' already set when a bad path drops into the Catch, which shows the placeholder instead.
    ''' </summary>
    Private Sub Lsv_Productos_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lsv_Productos.MouseDoubleClick
        If Lsv_Productos.SelectedIndices.Count = 0 Then Exit Sub
        Try
            With Lsv_Productos.SelectedItems(0)
                Txt_Id_Prodcto.Text = .SubItems(0).Text
                Txt_DEscripcion.Text = .SubItems(1).Text
                Txt_Precio_compra.Text = .SubItems(2).Text
                Txt_Precio_Venta.Text = .SubItems(3).Text
                Txt_cant_emapque.Text = .SubItems(5).Text
                Txt_Stock_Actual.Text = .SubItems(4).Text
                Ruta_Foto = .SubItems(6).Text
                Txt_Estado.Text = .SubItems(7).Text
                EditarPro = True
                Btn_Guardar.Enabled = True
                Btn_Nuevo.Enabled = False
                Pnl_Fondo.Enabled = True
                Cancelar_Pro = True
                Pic_foto.Load(Ruta_Foto)
            End With
        Catch ex As Exception
            Ruta_Foto = IO.Path.Combine(Application.StartupPath, "Sin foto.png")
            Pic_foto.Load(Ruta_Foto)
        End Try
    End Sub
End Class
