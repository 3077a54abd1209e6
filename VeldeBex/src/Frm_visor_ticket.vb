''' <summary>
''' Shows one order as a ticket: the company header, the order header, its lines and the total.
''' The caller puts the order code in Tag and sets _Listas before ShowDialog.
''' </summary>
Public Class Frm_visor_ticket

    Public Enum xLista_Report
        Imprimir_ticket
    End Enum

    Public _Listas As xLista_Report = xLista_Report.Imprimir_ticket

    ''' <summary>
    ''' Columns are built before the order is read, so each row's three sub-items fall under Cant.,
    ''' Precio and Importe; Me.Tag.ToString throws if the caller left Tag as Nothing.
    ''' </summary>
    Private Sub Frm_visor_ticket_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Configura_Listview()
        If _Listas = xLista_Report.Imprimir_ticket Then
            Leer_Empresa()
            Leer_Ticket(Me.Tag.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the columns and the items first means a second call starts from an empty
    ''' four-column list. The widths are in pixels and add up to 310.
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
            .Columns.Add("Producto", 130, HorizontalAlignment.Left)
            .Columns.Add("Cant.", 50, HorizontalAlignment.Right)
            .Columns.Add("Precio", 60, HorizontalAlignment.Right)
            .Columns.Add("Importe", 70, HorizontalAlignment.Right)
        End With
    End Sub

    ''' <summary>
    ''' If the query gives Nothing or no rows, the three company labels keep the text they already
    ''' had.
    ''' </summary>
    Private Sub Leer_Empresa()
        Dim N_Empresa As New Prj_Capa_Negocio.RN_Empresa
        Dim dt_Empresa As DataTable
        dt_Empresa = N_Empresa.Rn_Leer_Empresa()
        If dt_Empresa IsNot Nothing AndAlso dt_Empresa.Rows.Count > 0 Then
            With dt_Empresa.Rows(0)
                Lbl_Empresa.Text = .Item("NOMBRE_CYBER")
                Lbl_Ruc.Text = "RUC: " & .Item("NRO_RUC")
                Lbl_Celular.Text = "Cel.: " & .Item("CELULAR") & " - " & .Item("PAIS")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Every row of the order carries the header fields, so they are read from the first one.
    ''' </summary>
    Private Sub Leer_Ticket(ByVal Id_Ped As String)
        Dim Rn_Pedido As New Prj_Capa_Negocio.RN_Pedido
        Dim dt As DataTable
        Dim Total As Double = 0
        ' The header labels are blanked before the query, so a failed or empty read leaves no
        ' stale text from the designer.
        Lbl_Cod.Text = ""
        Lbl_Fecha.Text = ""
        Lbl_Cliente.Text = ""
        Lbl_total.Text = ""
        dt = Rn_Pedido.BD_Leer_Pedido_por_ID(Id_Ped)
        ' When the query gives Nothing or no rows, the user gets a message and the list stays
        ' empty.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            MsgBox("NO hay registros en la base de datos", MsgBoxStyle.Exclamation, "aviso de Seguridad")
            Exit Sub
        End If
        With dt.Rows(0)
            Lbl_Cod.Text = "Ticket Nº: " & .Item("COD_PED")
            Lbl_Fecha.Text = "Fecha: " & .Item("FECHA_PED") & "   Hora: " & .Item("HORA_INGRESO")
            Lbl_Cliente.Text = "Cliente: " & .Item("Nombre_Completo")
            ' The total comes from the stored TOTAL_PED field, not from adding up the IMPORTE
            ' column shown below.
            Total = .Item("TOTAL_PED")
        End With
        For Each Fila As DataRow In dt.Rows
            Dim Item As ListViewItem = Lsv_Ticket.Items.Add(Fila("NOMBRE_PROD"))
            With Item
                ' The quantity is shown as it comes from the row, unformatted, unlike price and
                ' amount.
                .SubItems.Add(Fila("CANTIDAD"))
                ' With "###0.00", 1234.5 shows as "1234.50" and 0.5 as "0.50", with no thousands
                ' separator.
                .SubItems.Add(CDbl(Fila("PRECIO")).ToString("###0.00"))
                .SubItems.Add(CDbl(Fila("IMPORTE")).ToString("###0.00"))
            End With
        Next
        Lbl_total.Text = Total.ToString("###0.00")
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Me.Close()
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub
End Class
