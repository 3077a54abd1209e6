' Dialog that sends a lock command for the PC number picked in the combo box, then closes; its
' title label and panel let the user drag it.
Imports VB = Microsoft.VisualBasic
Public Class Frm_BloquearPc
    Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salir.Click
        Me.Close()
    End Sub

    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
        ' An empty selection sends no command, keeps the dialog open and puts focus back on the
        ' combo box.
        If cbo_nros_Pc.Text = "" Then
            MsgBox("Seleccione el Numero de Pc a Des-Bloquear", MsgBoxStyle.Information, "Info del Sistema")
            cbo_nros_Pc.Focus()
        Else
            Dim enviar As New Enviar_Comandos
            ' The combo box text is passed unchanged.
            enviar.Bloquear_Computadora(cbo_nros_Pc.Text)
            Me.Close()
        End If
    End Sub
    Private Sub lbl_titulo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_titulo.MouseMove
        ' Only a left-button drag moves the form; the panel handler below repeats this.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Pnl_titulo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub
End Class
