''' <summary>
''' Quick registration of a new customer from the ticket and consumption screens. The caller reads
''' Tag: "A" after a save, "" after closing without one.
''' </summary>
Public Class Frm_Cliente

    Private Sub Frm_Cliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same instance is shown again on every call, so the last result and entry are
        ' cleared first.
        Me.Tag = ""
        Limpiar_Control()
        Generar_IdCliente()
        Txt_Nombre.Focus()
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Call Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Me.Tag = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' The same checks as the customer maintenance screen: only the first empty field is reported.
    ''' </summary>
    Private Function Validar_Antes_Guardar() As Boolean
        Select Case True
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
        Dim Ngo_cliente As New Prj_Capa_Negocio.RN_Cliente
        Dim E_Cliente As New Prj_Capa_Entidad.EN_Cliente
        Try
            With E_Cliente
                .Id_Cliente = Txt_Id_Cliente.Text
                .Nombre_Cliente = Txt_Nombre.Text
                .Dni = Txt_dni.Text
                .Direccion = Txt_Direccion.Text
                .Telefono = Txt_Nro_Celular.Text
                .Email = Txt_correo.Text
                .Fecha_Naci = Dtp_fecha.Value
                .Importe_Acu = CDbl(Txt_Vale.Text)
            End With
            Ngo_cliente.RN_Ingresar_Clientes(E_Cliente)
            ' "A" tells the caller to reload its customer list.
            Me.Tag = "A"
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Limpiar_Control()
        Me.Txt_Id_Cliente.Text = ""
        Me.Txt_Nombre.Text = ""
        Me.Txt_Nro_Celular.Text = ""
        Me.Txt_Direccion.Text = ""
        Me.Txt_dni.Text = ""
        Me.Txt_correo.Text = ""
        Me.Txt_Vale.Text = "0"
    End Sub

    ''' <summary>
    ''' Builds the id as the customer maintenance screen does: "C-" and four shuffled digits.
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

    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click
        If Validar_Antes_Guardar() Then
            Guardar_Cliente()
        End If
    End Sub

    Private Sub Txt_Vale_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Vale.TextChanged
        ' A point becomes a comma, so the text reaching CDbl never contains a point.
        Dim posicion As Integer = Txt_Vale.SelectionStart
        Txt_Vale.Text = Replace(Txt_Vale.Text, ".", ",")
        Txt_Vale.SelectionStart = posicion
    End Sub

    Private Sub Txt_Vale_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Vale.KeyPress
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Frm_Cliente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Btn_Cerrar_Click(sender, e)
        End If
    End Sub
End Class
