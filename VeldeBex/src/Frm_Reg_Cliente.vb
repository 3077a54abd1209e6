' Windows form for registering and editing clients, working through the RN_Cliente business class
' and the EN_Cliente entity. The list view is filled from RN_Cliente's table. Picking a row copies
' its values into the inputs and switches to edit mode. Btn_Guardar validates, then inserts or
' updates the record, clears the inputs and reloads the list. Two form-level flags carry the mode
' between handlers: Cancelar makes Btn_Cerrar reset the form instead of closing it, and Editar_cli
' chooses update over insert.
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad

Public Class Frm_Reg_Cliente
    ''' <summary>
    ''' True while a new or selected record is open in the panel; set by Btn_Nuevo and by selecting
    ''' a row, cleared only by Btn_Cerrar.
    ''' </summary>
    Dim Cancelar As Boolean = False
    ''' <summary>
    ''' Set when a row is selected and cleared by Btn_Nuevo; read only by Btn_Guardar_Click to
    ''' choose Modificar_Cliente over Guardar_Cliente.
    ''' </summary>
    Dim Editar_cli As Boolean = False
    Private Sub Frm_Reg_Cliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columns must exist before Cargar_Cliente adds the eight values for each row.
        configura_Listview()
        Cargar_Cliente()
    End Sub
    ''' <summary>
    ''' The column order must match the order of SubItems.Add in Cargar_Cliente and the indices 0 to
    ''' 7 read in Lsv_Cliente_SelectedIndexChanged.
    ''' </summary>
    Sub configura_Listview()
        With Lsv_Cliente
            .Columns.Clear()
            .Items.Clear()
            .View = View.Details
            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            .HideSelection = False
            .Columns.Add("Codigo", 80, HorizontalAlignment.Left)
            .Columns.Add("Nombre Completo", 200, HorizontalAlignment.Left)
            .Columns.Add("Nro Dni", 100, HorizontalAlignment.Left)
            .Columns.Add("Direccion", 100, HorizontalAlignment.Left)
            .Columns.Add("Telefono", 100, HorizontalAlignment.Left)
            .Columns.Add("Correo", 100, HorizontalAlignment.Left)
            .Columns.Add("Año Naci", 100, HorizontalAlignment.Left)
            .Columns.Add("Vale", 90, HorizontalAlignment.Left)

        End With
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        ' While a record is open, the first click cancels it and leaves the panel disabled; only a
        ' click with no record open closes the form.
        If Cancelar = True Then
            Cancelar = False
            Limpiar_Control()
            Me.Btn_Nuevo.Enabled = True
            Me.Btn_Guardar.Enabled = False
            Me.Pnl_Fondo.Enabled = False

        Else
            Me.Close()
        End If
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call Utilidades.Mover_Formulario(Me)
        End If
    End Sub
    Private Function Validar_Antes_Guardar() As Boolean
        Select Case True
            ' Select Case True runs only the first case that is true, so just one message is shown
            ' and focus goes to that field; the function returns True only from Case Else and
            ' otherwise returns the default False.
            Case Len(Txt_Id_Cliente.Text) = 0
                MsgBox("Verifique el Id del Cliente", MsgBoxStyle.Critical, "Aviso de Seguridad")
                Txt_Id_Cliente.Focus()
            Case Len(Txt_Nombre.Text.Trim) = 0
                MsgBox("Verifique Nombre del Cliente", MsgBoxStyle.Critical, "Aviso de Seguridad")
                Txt_Nombre.Focus()
            Case Len(Txt_dni.Text.Trim) = 0
                MsgBox("Verifique Dni", MsgBoxStyle.Critical, "Aviso de Seguridad")
                Txt_dni.Focus()

            Case Txt_Vale.Text = ""
                MsgBox("La cantidad del vale no puede estar Vacio: Puede Ingresar Cero [0]", MsgBoxStyle.Critical, "Informe de Seguridad")
                Txt_Vale.Focus()

            Case Else
                Return True
        End Select
    End Function
    Private Sub Guardar_Cliente()
        Dim Ngo_cliente As New RN_Cliente
        Dim E_Cliente As New EN_Cliente

        Try
            With E_Cliente
                .Id_Cliente = Txt_Id_Cliente.Text
                .Nombre_Cliente = Txt_Nombre.Text
                .Dni = Txt_dni.Text
                .Direccion = Txt_Direccion.Text
                .Telefono = Txt_Nro_Celular.Text
                .Email = Txt_correo.Text
                .Fecha_Naci = Dtp_fecha.Value
                ' By now Txt_Vale_TextChanged has turned dots into commas; a text CDbl cannot
                ' convert throws and ends up in the Catch below.
                .Importe_Acu = CDbl(Txt_Vale.Text)

            End With
            ' The buttons, panel and list are reset only after the call returns; if it throws, the
            ' typed values stay so the user can correct them.
            Ngo_cliente.RN_Ingresar_Clientes(E_Cliente)
            Me.Btn_Nuevo.Enabled = True
            Me.Btn_Guardar.Enabled = False
            Me.Pnl_Fondo.Enabled = False
            Me.Btn_Generar.Enabled = True
            Limpiar_Control()
            Cargar_Cliente()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same field mapping as Guardar_Cliente, but the entity is sent to the update call;
    ''' Btn_Generar stays disabled while editing, so the Id is the one copied from the selected row.
    ''' </summary>
    Private Sub Modificar_Cliente()
        Dim Ngo_cliente As New RN_Cliente
        Dim E_cliente As New EN_Cliente
        Try
            With E_cliente
                .Id_Cliente = Txt_Id_Cliente.Text
                .Nombre_Cliente = Txt_Nombre.Text
                .Dni = Txt_dni.Text
                .Direccion = Txt_Direccion.Text
                .Telefono = Txt_Nro_Celular.Text
                .Email = Txt_correo.Text
                .Fecha_Naci = Dtp_fecha.Value
                .Importe_Acu = CDbl(Txt_Vale.Text)

            End With
            Ngo_cliente.RN_Modificar_Clientes(E_cliente)
            Me.Btn_Nuevo.Enabled = True
            Me.Btn_Guardar.Enabled = False
            Me.Pnl_Fondo.Enabled = False
            Me.Btn_Generar.Enabled = True
            Limpiar_Control()
            Cargar_Cliente()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Btn_Nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Nuevo.Click
        Me.Btn_Nuevo.Enabled = False
        Me.Btn_Guardar.Enabled = True
        Me.Pnl_Fondo.Enabled = True
        Me.Btn_Generar.Enabled = True
        Editar_cli = False
        Limpiar_Control()
        Cancelar = True
        Txt_Nombre.Focus()

    End Sub
    Private Sub Limpiar_Control()
        Me.Txt_Id_Cliente.Text = ""
        Me.Txt_Nombre.Text = ""
        Me.Txt_Nro_Celular.Text = ""
        Me.Txt_Direccion.Text = ""
        Me.Txt_dni.Text = ""
        Me.Txt_correo.Text = ""
        Me.Txt_Vale.Text = ""


    End Sub
    Sub Cargar_Cliente()
        Dim Tabla As New DataTable
        Dim Lista As New RN_Cliente
        Tabla = Lista.RN_Cargar_Todos_Cliente
        ' If the table is empty the list is not cleared, so the rows already shown stay.
        If Tabla.Rows.Count > 0 Then
            Lsv_Cliente.Items.Clear()
            For Each Row In Tabla.Rows
                Dim Lsv As ListViewItem
                Lsv = Lsv_Cliente.Items.Add(Row("Id_Cliente"))
                Lsv.SubItems.Add(Row("Nombre_Completo"))
                Lsv.SubItems.Add(Row("DNI"))
                Lsv.SubItems.Add(Row("Direccion"))
                Lsv.SubItems.Add(Row("Telefono"))
                Lsv.SubItems.Add(Row("E_Mail"))
                Lsv.SubItems.Add(Row("Fcha_Ncmnto"))
                Lsv.SubItems.Add(Row("Importe_Acumu"))

            Next
        End If

    End Sub
    ''' <summary>
    ''' Uses elements 2, 1, 0 and 5 of what teclado_aleatorio returns, so it needs at least six; for
    ''' elements a, b, c, d, e, f the Id becomes "C-cbaf".
    ''' </summary>
    Sub Generar_IdCliente()
        Dim Cls_auto As New Crear_Id
        Dim Codign_auto As Object
        Codign_auto = Cls_auto.teclado_aleatorio()
        Txt_Id_Cliente.Text = "C-" & Codign_auto(2) & Codign_auto(1) & Codign_auto(0) & Codign_auto(5)
    End Sub

    Private Sub Btn_Generar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Generar.Click
        Generar_IdCliente()
    End Sub

    Private Sub Lsv_Cliente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lsv_Cliente.SelectedIndexChanged
        ' The event also fires when the selection is cleared, leaving no item to read.
        If Lsv_Cliente.SelectedIndices.Count = 0 Then
            Exit Sub
        End If
        With Lsv_Cliente.SelectedItems.Item(0)
            Txt_Id_Cliente.Text = .SubItems(0).Text
            Txt_Nombre.Text = .SubItems(1).Text
            Txt_dni.Text = .SubItems(2).Text
            Txt_Direccion.Text = .SubItems(3).Text
            Txt_Nro_Celular.Text = .SubItems(4).Text
            Txt_correo.Text = .SubItems(5).Text
            ' Parses the date text that Cargar_Cliente put in the seventh column.
            Dtp_fecha.Value = CDate(.SubItems(6).Text)
            Txt_Vale.Text = .SubItems(7).Text
            Editar_cli = True
            Btn_Guardar.Enabled = True
            Btn_Nuevo.Enabled = False
            Pnl_Fondo.Enabled = True
            Cancelar = True
            Btn_Generar.Enabled = False
        End With

    End Sub

    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click
        If Editar_cli Then
            If Validar_Antes_Guardar() Then
                Modificar_Cliente()
            End If
        Else
            If Validar_Antes_Guardar() Then
                Guardar_Cliente()
            End If
        End If

    End Sub

    Private Sub Txt_Vale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Vale.TextChanged
        Dim posicion As Integer = Txt_Vale.SelectionStart
        ' If a dot was replaced, assigning Text raises this handler again; that run finds no dot
        ' and changes nothing further.
        Txt_Vale.Text = Replace(Txt_Vale.Text, ".", ",")
        ' Reassigning Text moves the caret to the start, so it is put back where it was to let
        ' typing continue.
        Txt_Vale.SelectionStart = posicion

    End Sub

    Private Sub Txt_Vale_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vale.KeyPress
        ' The typed character is swapped for the character whose code
        ' Utilidades.Solo_Numeros_precios returns for the pressed key.
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))

    End Sub
End Class
