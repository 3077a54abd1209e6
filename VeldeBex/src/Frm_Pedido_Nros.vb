' Lists every order code from RN_Pedido in a combo box and reports the outcome through the form's
' Tag. Confirming with an order selected sets Tag to "A". Closing or pressing Escape sets it to an
' empty string. The title label lets the form be dragged.
Imports Prj_Capa_Datos
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad
Public Class Frm_Pedido_Nros

    Private Sub Frm_Pedido_Nros_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Leer_Pedidos()
    End Sub
    Private Sub Leer_Pedidos()
        Dim _RN_Pedido As New RN_Pedido
        Dim dt As New DataTable
        dt = _RN_Pedido.RN_Leer_Todos_Pedidos
        With Cbo_Id_Pedido
            .DataSource = dt
            .DisplayMember = "COD_PED"
            .ValueMember = "COD_PED"
        End With
        ' Clearing the selection after binding makes the user pick an order explicitly, so the
        ' empty-selection check on save can actually trigger.
        Cbo_Id_Pedido.SelectedIndex = -1
    End Sub
    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        ' Only a left-button drag moves the form.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub
    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Tag = ""
        Me.Close()
    End Sub
    Private Sub Btn_Guardar_Guia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar_Guia.Click
        If Cbo_Id_Pedido.SelectedIndex = -1 Then
            MsgBox("Ingrese Numero de Pedido", MsgBoxStyle.Critical, "Informe de Seguridad")
            Exit Sub
        End If
        ' "A" marks a confirmed choice, and the combo box still holds the chosen code after Close.
        Tag = "A"
        Close()
    End Sub
    Private Sub Frm_Pedido_Nros_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape reuses the close handler so Tag is cleared the same way.
            Btn_Cerrar_Click(sender, e)
        End If
    End Sub
End Class
