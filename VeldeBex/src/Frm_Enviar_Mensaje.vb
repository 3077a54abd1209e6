''' <summary>
''' Chat with the client PCs. The first page writes a message to a chosen PC; the second shows what
''' a client wrote (filled by Frm_Principal.leerMensaje_cliente) and sends the reply to lbl_Num_PC.
''' lbl_Nro_Msm counts the client's messages and starts at 0.
''' </summary>
Public Class Frm_Enviar_Mensaje

    Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salir.Click
        Me.Close()
    End Sub

    Private Sub lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_titulo.MouseMove
        ' The form has no border, so dragging the title with the left button moves it.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub btn_Enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Enviar.Click
        If cbo_nros_Pc.Text = "" Then
            MsgBox("Seleccione Nº de pc", MsgBoxStyle.Critical, "Informe")
            Exit Sub
        End If
        If Txt_Mensaje.Text.Trim = "" Then
            MsgBox("Escriba el Mensaje", MsgBoxStyle.Critical, "Informe")
            Txt_Mensaje.Focus()
            Exit Sub
        End If
        Dim Enviar As New Enviar_Comandos
        Enviar.Enviar_Mensaje_PcCliente(cbo_nros_Pc.Text, Txt_Mensaje.Text)
        Txt_Mensaje.Text = ""
    End Sub

    ''' <summary>
    ''' Replies to the PC that wrote last; the reply is added under the client's lines.
    ''' </summary>
    Private Sub btn_Responder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Responder.Click
        If lbl_Num_PC.Text.Trim = "" Then
            MsgBox("Ninguna Pc cliente ha escrito todavia", MsgBoxStyle.Critical, "Informe")
            Exit Sub
        End If
        If Txt_Respuesta.Text.Trim = "" Then
            MsgBox("Escriba el Mensaje", MsgBoxStyle.Critical, "Informe")
            Txt_Respuesta.Focus()
            Exit Sub
        End If
        Dim Enviar As New Enviar_Comandos
        ' The number comes from the chat file, which ends in a line break.
        Enviar.Enviar_Mensaje_PcCliente(lbl_Num_PC.Text.Trim, Txt_Respuesta.Text)
        lbl_mensaje_Cliente.Text = lbl_mensaje_Cliente.Text & vbCrLf & "Yo: " & Txt_Respuesta.Text
        lbl_mensaje_Cliente.Visible = True
        Txt_Respuesta.Text = ""
    End Sub
End Class
