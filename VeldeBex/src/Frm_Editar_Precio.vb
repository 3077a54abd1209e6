''' <summary>
''' A small dialog for editing a price and a quantity. Typing in either box turns points into
''' commas, and when both boxes read as numbers the amount box is filled with their product to two
''' decimals. Keystrokes in all three boxes pass through Solo_Numeros_precios first. The outcome is
''' left in Tag: "A" after the save button's checks pass, and an empty string after the close
''' button, so the caller reads Tag once the form has closed.
''' </summary>
Public Class Frm_Editar_Precio

    Private Sub Frm_Editar_Precio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then Mover_Formulario(Me)
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        ' An empty Tag tells the caller the edit was cancelled, as opposed to the "A" that the
        ' save button sets.
        Me.Tag = ""
        Me.Close()
    End Sub

    Private Sub Txt_Precio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Precio.TextChanged
        ' Setting Text moves the caret to the start, so the line after puts it back where it was.
        ' Assigning the same text again raises no second TextChanged.
        Dim posicion As Integer = Txt_Precio.SelectionStart
        Txt_Precio.Text = Replace(Txt_Precio.Text, ".", ",")
        Txt_Precio.SelectionStart = posicion
        Dim Importe As Double = 0

        If Txt_Cantidad.Text = "" Then
            Exit Sub
        End If
        If Txt_Precio.Text = "" Then
            Exit Sub
        End If
        ' This guard keeps CDbl from throwing on partial input, such as a lone ",".
        If Not IsNumeric(Txt_Precio.Text) OrElse Not IsNumeric(Txt_Cantidad.Text) Then Exit Sub
        Importe = CDbl(Txt_Precio.Text) * CDbl(Txt_Cantidad.Text)
        ' For example, "2,5" times "4" shows "10,00" under a comma-decimal culture. Filling this
        ' box raises its own TextChanged handler.
        Txt_Importe.Text = Importe.ToString("###0.00")
    End Sub
    ''' <summary>
    ''' This mirrors the price handler, so editing either operand refreshes the amount.
    ''' </summary>
    Private Sub Txt_Canti_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Cantidad.TextChanged
        Dim posicion As Integer = Txt_Cantidad.SelectionStart
        Txt_Cantidad.Text = Replace(Txt_Cantidad.Text, ".", ",")
        Txt_Cantidad.SelectionStart = posicion
        Dim Importe As Double = 0

        If Txt_Cantidad.Text = "" Then
            Exit Sub
        End If
        If Txt_Precio.Text = "" Then
            Exit Sub
        End If
        If Not IsNumeric(Txt_Precio.Text) OrElse Not IsNumeric(Txt_Cantidad.Text) Then Exit Sub
        Importe = CDbl(Txt_Precio.Text) * CDbl(Txt_Cantidad.Text)
        Txt_Importe.Text = Importe.ToString("###0.00")
    End Sub

    Private Sub Txt_Importe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Importe.TextChanged
        Dim posicion As Integer = Txt_Importe.SelectionStart
        ' Here the separator is only normalized. Typing an amount directly recomputes neither
        ' price nor quantity.
        Txt_Importe.Text = Replace(Txt_Importe.Text, ".", ",")
        Txt_Importe.SelectionStart = posicion
    End Sub

    Private Sub Txt_Precio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Precio.KeyPress
        ' The key code is replaced by the character for the code that Solo_Numeros_precios
        ' returns.
        e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Txt_Cantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Cantidad.KeyPress
        e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub
    Private Sub Txt_Importe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Importe.KeyPress
        e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub
    Private Sub Btn_Guardar_Guia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar_Guia.Click
        ' An empty or non-numeric quantity, or one that reads as zero such as "0,0", fails here.
        If Not IsNumeric(Txt_Cantidad.Text) OrElse CDbl(Txt_Cantidad.Text) = 0 Then
            MsgBox("Verifique la Cantidad", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Cantidad.Focus()
            Exit Sub
        End If
        ' The price is compared as text, so only an empty box or exactly "0" stops the save.
        If Txt_Precio.Text = "" Or Txt_Precio.Text = "0" Then
            MsgBox("Verifique el Precio", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_Precio.Focus()
            Exit Sub
        End If

        ' Tag "A" lets the caller tell an accepted edit apart from a cancel.
        Me.Tag = "A"
        Me.Close()
    End Sub


End Class
