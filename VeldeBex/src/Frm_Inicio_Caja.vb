' Collects an opening cash amount for the till and saves it as a new cash-closing record through
' the business layer. Accept, or Enter in the amount box, rejects an empty amount, builds a "CI-"
' id, fills the entity with the date picker's text, the amount, zero net sales and user "1", saves
' it and closes the form. Cancel or Escape closes without saving, and the amount box turns dots
' into commas while typing.
Imports Prj_Capa_Negocio
Imports System.Drawing.Printing
Imports Prj_Capa_Entidad
Imports System.Data.SqlClient
Imports Prj_Capa_Datos

Public Class Frm_Inicio_Caja

    ''' <summary>
    ''' Set by Generar_IdCierre and read straight after by Ingresar_Inicio_Caja, so the id must be
    ''' generated before the entity is filled.
    ''' </summary>
    Dim Id_cierre As String = ""

    Private Sub Inicio_Caja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub Generar_IdCierre()
        Dim Arreglo_Caracteres_Aleatorio

        Dim generar As New Crear_Id

        Arreglo_Caracteres_Aleatorio = generar.teclado_aleatorio

        ' Reorders six elements by index 2, 1, 0, 5, 4, 8, so the array needs at least nine; with
        ' elements "A" to "I" at 0 to 8 the id is "CI-CBAFEI".
        Id_cierre = "CI-" & Arreglo_Caracteres_Aleatorio(2) & Arreglo_Caracteres_Aleatorio(1) & Arreglo_Caracteres_Aleatorio(0) & Arreglo_Caracteres_Aleatorio(5) & Arreglo_Caracteres_Aleatorio(4) & Arreglo_Caracteres_Aleatorio(8)

    End Sub

    Private Sub Ingresar_Inicio_Caja()
        Dim obj_negocio As New RN_Cierre_Caja
        Dim obj_entidad As New EN_Cierre_Caja
        Generar_IdCierre()
        obj_entidad.Idcierre = Id_cierre
        obj_entidad.Fecha_cierre = dtp_fecha.Text
        obj_entidad.Saldo_inicial = Txt_inicioCaja.Text
        obj_entidad.Venta_neta = "0"
        obj_entidad.Id_usuario = "1"
        obj_negocio.RN_Registrar_cierreCaja(obj_entidad)
    End Sub

    Private Sub Btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Aceptar.Click
        Dim obj_negocio As New RN_Cierre_Caja

        ' Only an empty box is rejected; saving and closing happen together on the other branch.
        If Txt_inicioCaja.Text = "" Then
            MsgBox("Ingrese un Monto para Iniciar la Caja", MsgBoxStyle.Critical, "Aviso")
        Else
            Ingresar_Inicio_Caja()
            Me.Close()
        End If
    End Sub

    Private Sub Frm_Inicio_Caja_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Txt_inicioCaja_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_inicioCaja.TextChanged
        Dim posicion As Integer = Txt_inicioCaja.SelectionStart
        ' Typing "1.5" leaves "1,5" in the box.
        Txt_inicioCaja.Text = Txt_inicioCaja.Text.Replace(".", ",")
        ' Assigning Text puts the caret back at the start, so it is put back where it was to keep
        ' typing in place.
        Txt_inicioCaja.SelectionStart = posicion
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Lets the form be dragged by this panel while the left button is held.
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_cancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_cancelar.Click
        Me.Txt_inicioCaja.Clear()
        Me.Close()
    End Sub

    Private Sub Txt_inicioCaja_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Txt_inicioCaja.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Reuses the Accept handler so Enter goes through the same empty check.
            Btn_Aceptar_Click(sender, e)
        End If
    End Sub
End Class
