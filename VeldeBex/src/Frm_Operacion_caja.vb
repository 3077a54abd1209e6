' Records a cash entry. Nuevo unlocks the input panel, fills Txt_codigo with a generated code and
' enables Btn_Guardar. Guardar copies the control values into an EN_Caja and passes it to
' RN_Caja.RN_Agregar_Caja. Only Nuevo enables Btn_Guardar here, so a code exists before any save.
' Holding the left button while moving over the title label or panel calls Mover_Formulario to
' drag the form.
Imports Prj_Capa_Entidad
Imports Prj_Capa_Negocio
Public Class Frm_Operacion_caja

    Private Sub Btn_Nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Nuevo.Click
        Pnl_fondo.Enabled = True
        Generar_IdCaja()
        Btn_Guardar.Enabled = True


    End Sub

    Private Sub Frm_Operacion_caja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub Generar_IdCaja()
        Dim Tec_Alet As New Crear_Id
        Dim str As Object
        str = Tec_Alet.teclado_aleatorio()
        ' Keeps the characters at positions 2, 1, 0, 5, 4 and 8 in that order, so the returned
        ' value needs at least nine elements. Because str is an Object, the indexing is resolved
        ' at run time.
        Txt_codigo.Text = "CJ-" & str(2) & str(1) & str(0) & str(5) & str(4) & str(8)
    End Sub

    Private Sub Guardar_Caja()
        Dim Cls_Negocio As New RN_Caja
        Dim Ent_Caja As New EN_Caja
        Ent_Caja.Cod_Caja = Txt_codigo.Text
        ' Text gives the date in the picker's display format.
        Ent_Caja.Fecha_caja = dtp_fecha.Text.ToString
        Ent_Caja.Tipo_CAja = Cbo_TipoCaja.Text
        Ent_Caja.Tipo_Pago = Cbo_TipoPago.Text
        Ent_Caja.Concepto = Txt_Porconcepto.Text
        Ent_Caja.De_Para = Txt_DePara.Text
        Ent_Caja.Nro_Pedido = Txt_Nro_Docu.Text
        Ent_Caja.Total_Caja = Txt_totalCaja.Text
        Ent_Caja.Id_Usu = "1"
        Cls_Negocio.RN_Agregar_Caja(Ent_Caja)
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Close()
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click
        Guardar_Caja()
    End Sub

    Private Sub Pnl_Titulo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub
End Class
