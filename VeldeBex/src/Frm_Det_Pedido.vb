' Shows the detail lines of one order in a list view. Id_Ped must be set before the form is shown,
' because the Load handler reads it once: it rebuilds the list columns, then fills rows fetched
' through RN_Pedido for that id. Dragging the title label with the left button moves the window.
Imports Prj_Capa_Negocio

Public Class Frm_Det_Pedido

    Public Id_Ped As String = ""

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Me.Close()
    End Sub

    Private Sub Frm_Det_Pedido_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columns must exist before filling, because each row adds six sub-items that line up with
        ' the columns after the first.
        configura_Listview()
        Call Llenar_Grilla_Detalle_Pedidos(Id_Ped)
    End Sub

    Sub configura_Listview()

        With Lsv_Det_Ped

            .Columns.Clear()
            .Items.Clear()
            .View = View.Details
            .GridLines = True
            .FullRowSelect = True
            .Scrollable = True
            .HideSelection = False

            .Columns.Add("Nro Pedido", 90, HorizontalAlignment.Left)
            .Columns.Add("Detalle Producto", 150, HorizontalAlignment.Left)
            .Columns.Add("Nombre PC", 90, HorizontalAlignment.Left)
            .Columns.Add("Precio", 70, HorizontalAlignment.Left)
            .Columns.Add("Cantidad", 70, HorizontalAlignment.Left)
            .Columns.Add("Importe", 70, HorizontalAlignment.Left)
            .Columns.Add("Estado", 70, HorizontalAlignment.Left)

        End With

    End Sub

    Sub Llenar_Grilla_Detalle_Pedidos(ByVal Id_ped As String)

        Dim objRN_Pedido As New RN_Pedido
        Dim DTListDet As New DataTable
        Dim Dr As Object 'recorrer detalle
        Dim Itm As ListViewItem

        DTListDet = objRN_Pedido.BD_Leer_Pedido_por_ID(Id_ped)
        ' With no rows the list stays empty, showing headers only.
        If DTListDet.Rows.Count > 0 Then

            Lsv_Det_Ped.Items.Clear()
            For Each Dr In DTListDet.Rows

                ' Dr is late-bound, so field names resolve at run time, and the sub-item order
                ' must match the column order in configura_Listview.
                Itm = Lsv_Det_Ped.Items.Add(Dr("COD_PED"))
                With Itm
                    .SubItems.Add(Dr("NOMBRE_PROD"))
                    .SubItems.Add(Dr("NOMBRE_PC"))
                    .SubItems.Add(Dr("PRECIO"))
                    .SubItems.Add(Dr("CANTIDAD"))
                    .SubItems.Add(Dr("IMPORTE"))
                    .SubItems.Add(Dr("ESTADO_DET"))
                End With

            Next

        End If
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove

        ' Only a left-button drag moves the form.
        If e.Button = Windows.Forms.MouseButtons.Left Then Call Mover_Formulario(Me)

    End Sub
End Class
