''' <summary>
''' Dialog that loads free minutes and hourly cost from Frm_Ver_Consumo, computes the per-minute
''' price (hourly cost divided by 60) and the total charge, and shows both. Closing records the
''' outcome in Tag: "A" for Aceptar, an empty string for Salir.
''' </summary>
Public Class Frm_Editar_Precio_Cantidad
    '--------------------- CONTROL DEL FORMULARIO-------------------
    Private Sub btn_salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salir.Click
        ' An empty Tag marks closing without accepting.
        Me.Tag = ""
        Me.Close()
    End Sub

    Private Sub lbl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Lets the form be dragged by its title label while the left button is held.
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub
    '---------------------FIN CONTROL DEL FORMULARIO-------------------
    
    Private Sub Frm_Editar_Precio_Cantidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Values are copied once, when the form loads, from the labels of the default
        ' Frm_Ver_Consumo instance.
        txt_Total_mintos.Text = Frm_Ver_Consumo.lbl_Cant_Mnts_Libre.Text
        txt_Costo_hora.Text = Frm_Ver_Consumo.lbl_costo_Internet.Text
    End Sub

    Private Sub Calcular_Precio_xMinuto()
        Dim importeTotal As Double = 0
        Dim _importeTotal As Double = 0
        Dim PrecioXminuto As Double = 0

        ' Only the exact text "0" counts as zero, so "0.0" passes and produces a price of 0.
        If txt_Costo_hora.Text = "0" Or txt_Costo_hora.Text = "" Then
            Exit Sub
        End If

        If txt_Total_mintos.Text = "0" Or txt_Total_mintos.Text = "" Then
            Exit Sub
        End If

        PrecioXminuto = CDbl(txt_Costo_hora.Text) / 60

        lbl_Precio_xMinto.Text = PrecioXminuto.ToString("###0.00")

        importeTotal = CDbl(txt_Total_mintos.Text) * PrecioXminuto

        ' Math.Round uses round-half-to-even by default, so 2.125 becomes 2.12.
        _importeTotal = Math.Round(importeTotal, 2)

        txt_importeTotal.Text = _importeTotal.ToString("###0.00")

    End Sub

    Private Sub btn_calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_calcular.Click
        Dim importeTotal As Double = 0
        Dim _importeTotal As Double = 0
        Dim PrecioXminuto As Double = 0

        ' The exact text "0", an empty box or non-numeric text stops here, before CDbl.
        If txt_Costo_hora.Text = "0" Or txt_Costo_hora.Text = "" Or Not IsNumeric(txt_Costo_hora.Text) Then
            Exit Sub
        End If

        If txt_Total_mintos.Text = "0" Or txt_Total_mintos.Text = "" Or Not IsNumeric(txt_Total_mintos.Text) Then
            Exit Sub
        End If


        ' For example, a cost of 3.00 per hour gives 0.05 per minute, and 90 minutes then total
        ' 4.50.
        PrecioXminuto = CDbl(txt_Costo_hora.Text) / 60

        ' The label shows the rounded price, but the total uses the unrounded one. With 1.00 per
        ' hour, the label shows 0.02, while 90 minutes total 1.50, not 1.80.
        lbl_Precio_xMinto.Text = PrecioXminuto.ToString("###0.00")

        importeTotal = CDbl(txt_Total_mintos.Text) * PrecioXminuto

        _importeTotal = Math.Round(importeTotal, 2)

        txt_importeTotal.Text = _importeTotal.ToString("###0.00")

    End Sub

    Private Sub btn_Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Aceptar.Click
        Me.Tag = "A"
        Me.Close()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
