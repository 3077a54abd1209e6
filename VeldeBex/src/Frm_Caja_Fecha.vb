Public Class Frm_Caja_Fecha

    Private Sub Frm_Caja_Fecha_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same instance is shown again on every call, so an "A" from the last showing is
        ' cleared before the caller can read it.
        Me.Tag = ""
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        ' An empty tag tells the caller no range was chosen.
        Me.Tag = ""
        Me.Close()
    End Sub

    Private Sub Btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click
        ' "A" tells the caller to read dtp_fecha1 and Dtp_fecha2.
        Me.Tag = "A"
        Me.Close()
    End Sub

    Private Sub Frm_Caja_Fecha_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Btn_Cerrar_Click(sender, e)
        End If
    End Sub
End Class
