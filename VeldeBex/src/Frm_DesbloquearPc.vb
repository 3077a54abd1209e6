''' <summary>
''' Dialog that takes a PC number from the combo box, passes it to
''' Enviar_Comandos.Des_Bloquear_Computadora and then closes, while the title label and panel let
''' the user drag the window.
''' </summary>
Public Class Frm_DesbloquearPc

    Private Sub Frm_DesbloquearPc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


    End Sub


    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click

        ' Only empty text is rejected, so any typed text, even one not in the list, is sent as the
        ' PC number.
        If cbo_nros_Pc.Text = "" Then
            MsgBox("Seleccione el Numero de Pc a Des-Bloquear", vbInformation, "Info del Sistema")
            cbo_nros_Pc.Focus()
        Else
            Dim ClsServer As Enviar_Comandos = New Enviar_Comandos

            ClsServer.Des_Bloquear_Computadora(cbo_nros_Pc.Text)
            ' The form closes only on this path, so an empty choice keeps it open for another try.
            Me.Close()
        End If

    End Sub

    Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salir.Click
        Me.Close()
    End Sub

    Private Sub lbl_titulo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_titulo.MouseMove
        ' Mover_Formulario runs on every move event while the left button is held.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Pnl_titulo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_titulo.MouseMove
        ' Same drag handling as the title label, so the user can grab either the label or the
        ' panel.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub
End Class
