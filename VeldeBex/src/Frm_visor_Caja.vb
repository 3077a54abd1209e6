''' <summary>
''' Shows the cash movements of one day or of a date range in a plain grid, with the totals below.
''' The caller sets Fecha1, Fecha2 and _Consulta before ShowDialog.
''' </summary>
Public Class Frm_visor_Caja

    Public Enum xListaReportes
        Reporte_Caja_Mensual
        Reporte_caja_Diario
    End Enum

    ''' <summary>
    ''' Callers assign either a picker's Value or its Short-format Text; both become a Date here.
    ''' The daily report reads only Fecha1.
    ''' </summary>
    Public Fecha1 As Date = Date.Today
    Public Fecha2 As Date = Date.Today
    Public _Consulta As xListaReportes = xListaReportes.Reporte_caja_Diario

    Private Sub Frm_visor_Caja_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ln_Caja As New Prj_Capa_Negocio.RN_Caja
        Dim dt_movimiento As DataTable

        ' The queries take the dates as Short-format text, as the pickers show them.
        If _Consulta = xListaReportes.Reporte_Caja_Mensual Then
            Lbl_titulo.Text = "Movimiento de Caja del " & Fecha1.ToShortDateString & " al " & Fecha2.ToShortDateString
            dt_movimiento = ln_Caja.RN_Leer_Movimiento_Caja_DelMes(Fecha1.ToShortDateString, Fecha2.ToShortDateString)
        Else
            Lbl_titulo.Text = "Movimiento de Caja del Dia " & Fecha1.ToShortDateString
            dt_movimiento = ln_Caja.RN_Leer_Movimiento_Caja_DelDia(Fecha1.ToShortDateString)
        End If
        dgv_data.DataSource = dt_movimiento
        Calcular_Total(dt_movimiento)
    End Sub

    ''' <summary>
    ''' Ingreso rows add to the total and Egreso rows subtract from it.
    ''' </summary>
    Private Sub Calcular_Total(ByVal dt_movimiento As DataTable)
        Dim Ingreso As Double = 0
        Dim Egreso As Double = 0
        ' The data layer returns Nothing after it has shown an error.
        If dt_movimiento IsNot Nothing Then
            For Each Fila As DataRow In dt_movimiento.Rows
                If Fila("TIPO_CAJA") = "Egreso" Then
                    Egreso = Egreso + Fila("TOTAL_CJA")
                Else
                    Ingreso = Ingreso + Fila("TOTAL_CJA")
                End If
            Next
        End If
        Lbl_Ingreso.Text = Ingreso.ToString("###0.00")
        Lbl_Egreso.Text = Egreso.ToString("###0.00")
        Lbl_Total.Text = (Ingreso - Egreso).ToString("###0.00")
    End Sub

    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
        Me.Close()
    End Sub

    Private Sub Lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Pnl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub
End Class
