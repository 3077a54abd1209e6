''' <summary>
''' Lets the user choose whether an order is paid in cash or against a customer voucher, and for a
''' voucher splits the amount to charge against the voucher balance. The two radio handlers keep
''' Lbl_tipo, the radio images and Pnl_vale in step, and Lbl_tipo is the state Btn_Cobrar later
''' reads to decide what to do. The outcome is reported through Tag on closing: "A" after a charge,
''' cleared on exit. Enter and Escape map to charging and exiting.
''' </summary>
Public Class Frm_tipo_Pago


    ''' <summary>
    ''' Dragging the title label with the left button moves the whole form through the shared
    ''' helper; other buttons are ignored.
    ''' </summary>
    Private Sub Lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_titulo.MouseMove
        If (e.Button = MouseButtons.Left) Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Frm_tipo_Pago_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When this changes the selection it raises Rb_Efectivo_CheckedChanged, so Lbl_tipo starts
        ' as "Efectivo" before the user acts.
        Rb_Efectivo.Checked = True

    End Sub

    Private Sub Rb_Efectivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rb_Efectivo.CheckedChanged
        If Me.Rb_Efectivo.Checked = True Then
            'ESCOGEMOS EL TIPO DE COBRO
            Me.Lbl_tipo.Text = "Efectivo"
            'LOS CONTROLES DE COBRO 
            Me.Rb_Efectivo.Image = My.Resources.Rdb_on
            'en el caso de efectivo el Pnl_vale.Visible es igual a false
            Me.Pnl_vale.Visible = False
        Else
            ' Runs when another option takes over, so only the image changes; Lbl_tipo is
            ' rewritten by whichever handler gets checked.
            Me.Rb_Efectivo.Image = My.Resources.Rdb_off
        End If
    End Sub

    Private Sub Rdb_Convale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rdb_Convale.CheckedChanged
        If Me.Rdb_Convale.Checked = True Then 'Aki el criterio
            'SALVAMOS EL CREDITO DEL VALE DEL CLIENTE CON EL CREDITO DEL PEDIDO A COBRAR DE IMPORTE TOTAL

            If Me.Lbl_Total_Vale.Text = "0" Or Me.Lbl_Total_Vale.Text = "" Or Me.Lbl_Total_Vale.Text = "0,0000" Then
                MsgBox("El Vale del Cliente no Tiene Credito : Elige Otro tipo de Pago", MsgBoxStyle.Exclamation, "Advertencia")
                Me.Rb_Efectivo.Checked = True
            Else
                'ESCOGEMOS EL TIPO DE COBRO
                Me.Lbl_tipo.Text = "Vale"
                'LOS CONTROLES DE COBRO 
                Me.Rdb_Convale.Image = My.Resources.Rdb_on
                'en el caso de Convele el Pnl_vale.Visible es igual a true
                Me.Pnl_vale.Visible = True
            End If
        Else
            ' Leaving voucher hides its panel too, so the panel shows only while voucher is
            ' selected.
            Me.Rdb_Convale.Image = My.Resources.Rdb_off
            Me.Pnl_vale.Visible = False
        End If
    End Sub

    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click

        Me.Tag = ""
        Me.Close()
    End Sub

    Private Sub Btn_Cobrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cobrar.Click


        ' "x" and blank both count as no payment type chosen, and the dialog stays open.
        If Me.Lbl_tipo.Text = "" Or Me.Lbl_tipo.Text = "x" Then
            MsgBox("Elige un Tipo de Pago", MsgBoxStyle.Critical, "Aviso de Seguridad")

        Else
            

            Dim New_vale_si As Double = 0
            Dim New_vale_no As Double = 0
           
            If Me.Lbl_tipo.Text = "Efectivo" Then
                ' Cash needs no split, so the form closes at once with Tag "A".
                Me.Tag = "A"
                Me.Close()
            Else
                
                ' Repeats the Btn_Calcular split so the result labels are current even if Calcular
                ' was never pressed.
                If CDbl(Me.Lbl_Total_Cobrar.Text) > CDbl(Me.Lbl_Total_Vale.Text) Then
                    ' Order larger than voucher: the voucher is used up and the rest is still
                    ' owed, e.g. 150 against 100 gives Lbl_Nuevo_total 50 and Lbl_nuevo_Vale 0.
                    New_vale_si = CDbl(Me.Lbl_Total_Cobrar.Text) - CDbl(Me.Lbl_Total_Vale.Text)
                    Me.Lbl_Nuevo_total.Text = CStr(Math.Abs(New_vale_si))
                    Me.Lbl_nuevo_Vale.Text = "0"
                ElseIf CDbl(Me.Lbl_Total_Cobrar.Text) = CDbl(Me.Lbl_Total_Vale.Text) Then

                    New_vale_no = CDbl(Me.Lbl_Total_Vale.Text) - CDbl(Me.Lbl_Total_Cobrar.Text)
                    Me.Lbl_nuevo_Vale.Text = CStr(Math.Abs(New_vale_no))
                    Me.Lbl_Nuevo_total.Text = "0"
                ElseIf CDbl(Me.Lbl_Total_Cobrar.Text) < CDbl(Me.Lbl_Total_Vale.Text) Then
                     ' Voucher larger: the remainder stays on the voucher, e.g. 80 against 100
                     ' gives Lbl_nuevo_Vale 20 and Lbl_Nuevo_total 0.
                     New_vale_no = CDbl(Me.Lbl_Total_Vale.Text) - CDbl(Me.Lbl_Total_Cobrar.Text)
                    Me.Lbl_nuevo_Vale.Text = CStr(Math.Abs(New_vale_no))
                    Me.Lbl_Nuevo_total.Text = "0"
                End If

                Me.Tag = "A"
                Me.Close()

            End If
        End If


    End Sub

    Private Sub Btn_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calcular.Click

        Dim New_vale_si As Double = 0
        Dim New_vale_no As Double = 0

        ' Preview only: fills the same two labels without closing; CDbl raises an error if either
        ' label holds non-numeric text.
        If CDbl(Me.Lbl_Total_Cobrar.Text) > CDbl(Me.Lbl_Total_Vale.Text) Then
            New_vale_si = CDbl(Me.Lbl_Total_Cobrar.Text) - CDbl(Me.Lbl_Total_Vale.Text)
            Me.Lbl_Nuevo_total.Text = CStr(Math.Abs(New_vale_si))
            Me.Lbl_nuevo_Vale.Text = "0"
        ElseIf CDbl(Me.Lbl_Total_Cobrar.Text) = CDbl(Me.Lbl_Total_Vale.Text) Then

            New_vale_no = CDbl(Me.Lbl_Total_Vale.Text) - CDbl(Me.Lbl_Total_Cobrar.Text)
            Me.Lbl_nuevo_Vale.Text = CStr(Math.Abs(New_vale_no))
            Me.Lbl_Nuevo_total.Text = "0"
        ElseIf CDbl(Me.Lbl_Total_Cobrar.Text) < CDbl(Me.Lbl_Total_Vale.Text) Then
            New_vale_no = CDbl(Me.Lbl_Total_Vale.Text) - CDbl(Me.Lbl_Total_Cobrar.Text)
            Me.Lbl_nuevo_Vale.Text = CStr(Math.Abs(New_vale_no))
            Me.Lbl_Nuevo_total.Text = "0"
        End If


    End Sub

    Private Sub Frm_tipo_Pago_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.Escape 'Esc
                ' Escape and Enter reuse the button handlers, so the keyboard gives the same Tag
                ' and closing as the buttons.
                Btn_Salir_Click(sender, e)
            Case Keys.Enter ' Enter
                Btn_Cobrar_Click(sender, e)

            Case Else
                ' La tecla presionada no está en el switch por lo tanto no hace nada
        End Select
    End Sub
End Class
