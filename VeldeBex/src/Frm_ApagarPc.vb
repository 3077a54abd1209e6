' Dialog that takes a PC number and, depending on the mode the caller put in TipoVentana, sends a
' log-off, shutdown or restart command through Enviar_Comandos, then closes.
Imports System.Management
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad
Imports System.Net.Sockets

Public Class Frm_ApagarPc

    ''' <summary>
    ''' Expected values are "csesion", "apagar" or "reini". Any other value, including the empty
    ''' default, sends nothing, yet the form still closes.
    ''' </summary>
    Public TipoVentana As String = ""

    Private Sub Frm_ApagarPc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbo_nros_Pc.Focus()

    End Sub

    Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salir.Click
        Me.Close()
    End Sub

    Private Sub lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_titulo.MouseMove
        ' Dragging the title with the left button moves the window.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
        ' A blank selection stops here, so no command is sent without a PC number.
        If cbo_nros_Pc.Text = "" Then
            MsgBox("Seleccione Nº de pc", MsgBoxStyle.Critical, "Informe")
            Exit Sub
        End If
        Dim Enviar As New Enviar_Comandos

        If TipoVentana = "csesion" Then
            Enviar.Cerrar_Sesion_Computadora((cbo_nros_Pc.Text))
        ElseIf TipoVentana = "apagar" Then
            Enviar.Apagar_Computadora(cbo_nros_Pc.Text)
        ElseIf TipoVentana = "reini" Then
            Enviar.Reiniciar_Computadora((cbo_nros_Pc.Text))
        End If
        cbo_nros_Pc.Text = ""
        Me.Close()
    End Sub
End Class
