' Dialog for editing the quantity, unit price and amount of one product line. On load it reads the
' product's current stock using the id already placed in Lbl_Id_Pro. Whenever the price or
' quantity box changes, it recomputes the amount as price times quantity. Saving checks the
' quantity and price against that stock, then closes with Tag set to "A"; the close button leaves
' Tag empty, so Tag records which way the dialog ended.
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad
Public Class Frm_Editar_Costo

    Private Sub Frm_Editar_Costo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Lbl_Id_Pro must be filled before the form is shown, because this is the only place the
        ' stock is loaded.
        Buscar_Producto(Lbl_Id_Pro.Text)
    End Sub


    Private Sub Buscar_Producto(ByVal Id As String)
        Dim RN_Producto As New RN_Producto
        Dim dt As New DataTable
        dt = RN_Producto.RN_Leer_Productos_xCodigo(Id)
        ' The stock is taken from the first returned row, so the lookup is expected to find the
        ' product; this label is the limit used by the save check.
        Lbl_stock.Text = dt.Rows(0)("STOCK_ACTUAL")
    End Sub

    Private Sub Txt_Precio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Precio.TextChanged
        ' Assigning Text raises TextChanged again, but the second pass finds no dot and changes
        ' nothing, so it stops; the caret is then put back where it was.
        Dim posicion As Integer = Txt_Precio.SelectionStart
        Txt_Precio.Text = Replace(Txt_Precio.Text, ".", ",")
        Txt_Precio.SelectionStart = posicion
        Dim CALCULO As Double = 0

        If Txt_Cantidad.Text = "" Then
            Exit Sub
        End If

        If Txt_Precio.Text = "" Then
            Exit Sub
        End If

        If Not IsNumeric(Txt_Precio.Text) OrElse Not IsNumeric(Txt_Cantidad.Text) Then Exit Sub
        ' CDbl parses with the current culture, which is why dots were swapped for commas. For
        ' example, price "2,5" and quantity "4" give 10.
        CALCULO = CDbl(Txt_Precio.Text) * CDbl(Txt_Cantidad.Text)
        ' Setting this text raises Txt_Importe_TextChanged, which turns any dot in "10.00" into
        ' "10,00".
        Txt_Importe.Text = CALCULO.ToString("###0.00")
    End Sub

    Private Sub Txt_Cantidad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Cantidad.TextChanged
        Dim posicion As Integer = Txt_Cantidad.SelectionStart
        ' Same dot-to-comma handling and recalculation as the price box, so editing either box
        ' refreshes the amount.
        Txt_Cantidad.Text = Replace(Txt_Cantidad.Text, ".", ",")
        Txt_Cantidad.SelectionStart = posicion
        Dim CALCULO As Double = 0

        If Txt_Cantidad.Text = "" Then
            Exit Sub
        End If

        If Txt_Precio.Text = "" Then
            Exit Sub
        End If
        

        If Not IsNumeric(Txt_Precio.Text) OrElse Not IsNumeric(Txt_Cantidad.Text) Then Exit Sub
        CALCULO = CDbl(Txt_Precio.Text) * CDbl(Txt_Cantidad.Text)
        Txt_Importe.Text = CALCULO.ToString("###0.00")
    End Sub

    Private Sub Txt_Importe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Importe.TextChanged
        Dim posicion As Integer = Txt_Importe.SelectionStart
        ' Only the separator is normalized here; typing an amount does not change price or
        ' quantity.
        Txt_Importe.Text = Replace(Txt_Importe.Text, ".", ",")
        Txt_Importe.SelectionStart = posicion
    End Sub

    Private Sub Txt_Precio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Precio.KeyPress
        ' Each typed key goes to Utilidades.Solo_Numeros_precios as a character code and is
        ' replaced by the code it returns.
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Txt_Cantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Cantidad.KeyPress
        ' Same key filter as the price box.
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Txt_Importe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Importe.KeyPress
        e.KeyChar = ChrW(Utilidades.Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Btn_Guardar_Guia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar_Guia.Click

        ' An empty or non-numeric quantity, or one that reads as zero such as "0,0", fails here.
        If Not IsNumeric(Txt_Cantidad.Text) OrElse CDbl(Txt_Cantidad.Text) = 0 Then
            MsgBox("Verifique la Cantidad", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Cantidad.Focus()
            Exit Sub
        End If
        ' Only the literal "0" is caught here, unlike the quantity check above.
        If Txt_Precio.Text = "" Or Txt_Precio.Text = "0" Then
            MsgBox("Verifique el Precio", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Precio.Focus()
            Exit Sub
        End If

        ' With a stock of 5, a quantity of "6" is rejected; resetting it to "1" also recomputes
        ' the amount through the quantity TextChanged handler.
        If CDbl(Txt_Cantidad.Text) > CDbl(Lbl_stock.Text) Then
            MsgBox("La Cantidad no Puede Exceder al Stock Disponible", MsgBoxStyle.Exclamation, "Advertencia de Seguridad")
            Txt_Cantidad.Text = "1"
            Txt_Cantidad.Focus()
            Exit Sub
        End If

        Me.Tag = "A"
        Me.Close()
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Holding the left button while moving over the title lets Utilidades drag the
            ' borderless form.
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        ' An empty Tag distinguishes a cancel from the "A" set on save.
        Me.Tag = ""
        Me.Close()
    End Sub
End Class
