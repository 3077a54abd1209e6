' Runs the session clocks for stations 15 and 16 and returns any of the sixteen stations to idle.
' Each station has its own form fields: a timer, second/minute/hour counters, labels, a panel and
' a checkbox. A tick handler advances its station's counters and shows them as HH:MM:SS. Once the
' station's total-minute label equals its quantity box, the handler stops the timer, raises the
' alarm and turns the panel red. Each Limpiar routine and each Anulrpc button stops its station's
' timer, clears its fields and sends a cancel command with the station's name through
' Enviar_Comandos; only station 3's button also deletes the pending order. Every routine here
' writes the shared nombrePc field, so it holds the station touched last.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Printing

Imports Prj_Capa_Datos
Imports Prj_Capa_Negocio
Imports Prj_Capa_Datos.BD_Pedido

Partial Public Class Frm_Principal
    Inherits Form

#Region "Cronometro_Pc15"
    ''' <summary>
    ''' Each tick adds one to the station-15 second counter and carries seconds into minutes and
    ''' minutes into hours. The counters are reset with text such as "00", so the arithmetic and
    ''' comparisons here depend on Visual Basic's implicit conversion between text and numbers.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        Segundo15 += 1
        ' At 60 ticks the seconds wrap and the minute count is copied into the total-minute label,
        ' which the end check below reads. Example: with Cantidad15 at "2", the 120th tick makes
        ' Minuto15 2, the label reads "2" and the session ends on that tick.
        If Segundo15 = 60 Then
            Minuto15 += 1
            Segundo15 = "00"
            lbl_Pc15_TotalMinuto.Text = Minuto15
        End If
        ' At 60 minutes the minute counter restarts from "00" and one hour is added.
        If Minuto15 = "60" Then
            Hora15 += 1
            Minuto15 = "00"
            lbl_Pc15_TotalMinuto.Text += Minuto15
        End If

        ' Lbl_Msm_1 is shared with the other station clocks; here it is hidden on the third tick
        ' after each minute rollover, so any message on it clears within a minute of ticks.
        If Segundo15 = 3 Then
            If Lbl_Msm_1.Visible = True Then Lbl_Msm_1.Visible = False
        End If
        ' Each counter is left-padded to two characters and the three are joined with colons; for
        ' example, hour 0, minute 7 and second 5 display as "00:07:05". Refresh repaints the label
        ' at once instead of waiting for the next paint cycle.
        Lbl_cro_pc15.Text = Hora15.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc15.Text += Minuto15.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc15.Text += Segundo15.ToString.PadLeft(2, "0")
        Lbl_cro_pc15.Refresh()

        ' The two values are compared as text, so they match only when the quantity box holds
        ' exactly what the minute count renders as. A count of 5 renders as "5", so a quantity
        ' typed "05" would never end the session.
        If lbl_Pc15_TotalMinuto.Text = Cantidad15.Text Then
            ' The timer stops first so that no further ticks run. The panel then turns red as the
            ' visible signal, and the counters and clock display return to zero. The panel stays
            ' red until something resets it, such as Limpiar_Pc15 or Btn_Anulrpc15_Click.
            Timer15.Stop()
            Tocar_Alarmar()
            Panelpc15.BackColor = Color.Red
            Banderita15 = ""
            Minuto15 = "00"
            Segundo15 = "00"
            Hora15 = "00"
            Lbl_cro_pc15.Text = "00:00:00"

            ' Records in the shared nombrePc field that station 15 is the one that just finished.
            nombrePc = "Quince"

        End If

    End Sub

#End Region

#Region "Cronometro_Pc16"
    ''' <summary>
    ''' Mirrors Timer15_Tick field for field with the station-16 counters and controls; the same
    ''' text-equality rule applies to Cantidad16.
    ''' </summary>
    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        Segundo16 += 1

        ' The rollover at 60 ticks is the only point where the station-16 total-minute label gets
        ' a new minute count.
        If Segundo16 = 60 Then
            Minuto16 += 1
            Segundo16 = "00"
            lbl_Pc16_TotalMinuto.Text = Minuto16
        End If
        If Minuto16 = "60" Then
            Hora16 += 1
            Minuto16 = "00"
            lbl_Pc16_TotalMinuto.Text += Minuto16
        End If

        ' This clock hides the same shared Lbl_Msm_1 message label as station 15.
        If Segundo16 = 3 Then
            If Lbl_Msm_1.Visible = True Then Lbl_Msm_1.Visible = False
        End If
        Lbl_cro_pc16.Text = Hora16.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc16.Text += Minuto16.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc16.Text += Segundo16.ToString.PadLeft(2, "0")
        Lbl_cro_pc16.Refresh()

        ' When the quantity is reached, the timer stops, the alarm sounds, the panel turns red and
        ' the counters go back to zero. Cantidad16 and the total-minute label keep their values
        ' until a reset routine clears them.
        If lbl_Pc16_TotalMinuto.Text = Cantidad16.Text Then
            Timer16.Stop()
            Tocar_Alarmar()
            Panelpc16.BackColor = Color.Red
            Banderita16 = ""
            Minuto16 = "00"
            Segundo16 = "00"
            Hora16 = "00"
            Lbl_cro_pc16.Text = "00:00:00"

            nombrePc = "Dieciseis"

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Returns station 1 to idle. The counters restart from "0", so the first tick of the next
    ''' session produces 1. The cancel command goes out last, after the on-screen state is already
    ''' idle.
    ''' </summary>
    Sub Limpiar_pc01()

        chk_canldopc1.Checked = False
        Timer1.Stop()
        cantidad1.Text = ""
        Panelpc1.BackColor = Color.Transparent
        nombrePc = "Uno"
        Lbl_idreg_pc1.Text = "0000"
        band1 = 0
        Lbl_Cro_pc1.Text = "00:00:00"
        Lbl_HI_pc1.Text = "00:00:00"
        Minuto1 = "0" : Segundo1 = "0" : Hora1 = "0"
        Banderita1 = ""

        ' Zeroing this label matters because the tick handler compares it with the quantity box to
        ' decide when the session ends.
        lbl_Pc01_TotalMinuto.Text = "00"

        ' A new Enviar_Comandos is created on each call, and the station is identified to it only
        ' by the name string passed in.
        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Uno")


    End Sub
    ''' <summary>
    ''' Deletes the order identified by xId_Ped through the business layer, first its detail rows
    ''' and then the order itself. Afterwards it reads the data layer's shared Error_Ped flag, which
    ''' holds whatever that layer last stored there.
    ''' </summary>
    Private Sub Anular_Pedido(ByVal xId_Ped As String)

        Dim xRN_Pedido As New RN_Pedido()
        ' Detail rows are removed before the order, so no detail rows are left for an order that
        ' no longer exists; keep this order if the calls change.
        xRN_Pedido.RN_Eliminar_DetallePedido_Boton_Anular(xId_Ped)
        xRN_Pedido.RN_Eliminar_Pedido_Boton_Anular(xId_Ped)
        ' The confirmation appears only when the flag reads exactly "No"; any other value shows
        ' nothing and raises no error here.
        If BD_Pedido.Error_Ped = "No" Then MsgBox("El registro se elimino de la base de datos", MsgBoxStyle.Exclamation, "Informe de Anulacion")

    End Sub
    ''' <summary>
    ''' Besides the station-2 fields, also clears the shared xCantidad and xHora_Ingreso fields,
    ''' which Limpiar_pc01 leaves as they are.
    ''' </summary>
    Sub Limpiar_pc02()

        chk_canldopc2.Checked = False
        Timer2.Stop()
        cantidad2.Text = ""
        Panelpc2.BackColor = Color.Transparent
        nombrePc = "Dos"
        xCantidad = 0 : xHora_Ingreso = ""

        lbl_Pc02_TotalMinuto.Text = "00"

        Lbl_idreg_pc2.Text = "0000"
        band2 = 0
        Lbl_Cro_pc2.Text = "00:00:00"
        Lbl_HI_pc2.Text = "00:00:00"
        Minuto2 = "0" : Segundo2 = "0" : Hora2 = "0"
        Banderita2 = ""

        lbl_Pc02_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Dos")

    End Sub
    ''' <summary>
    ''' Staff cancel for station 1. It does the same reset as Limpiar_pc01; the pending order is not
    ''' touched.
    ''' </summary>
    Private Sub Btn_Anulrpc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc1.Click

        Timer1.Stop()
        ' Unlike Limpiar_pc01, this handler also clears the shared xCantidad and xHora_Ingreso
        ' fields.
        cantidad1.Text = "" : Panelpc1.BackColor = Color.Transparent : nombrePc = "Uno" : xCantidad = 0 : xHora_Ingreso = ""
        lbl_Pc01_TotalMinuto.Text = "00" : Lbl_idreg_pc1.Text = "0000" : band1 = 0

        Lbl_Cro_pc1.Text = "00:00:00" : Lbl_HI_pc1.Text = "00:00:00" : Minuto1 = "0" : Segundo1 = "0" : Hora1 = "0" : Banderita1 = ""
        chk_canldopc1.Checked = False

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Uno")

    End Sub
    ''' <summary>
    ''' Resets station 2 inline instead of calling Limpiar_pc02. The id label becomes empty rather
    ''' than "0000", and the shared xCantidad, xHora_Ingreso and the total-minute label keep their
    ''' values.
    ''' </summary>
    Private Sub Btn_Anulrpc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc2.Click

        chk_canldopc2.Checked = False
        Timer2.Stop()
        cantidad2.Text = ""
        Panelpc2.BackColor = Color.Transparent
        nombrePc = "Dos"

        Lbl_idreg_pc2.Text = ""
        band2 = 0

        Lbl_Cro_pc2.Text = "00:00:00"
        Lbl_HI_pc2.Text = "00:00:00"
        Minuto2 = "0" : Segundo2 = "0" : Hora2 = "0"
        Banderita2 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Dos")

    End Sub
    ''' <summary>
    ''' Same idle reset for station 3, using "0000" as the id placeholder.
    ''' </summary>
    Sub Limpiar_pc03()

        chk_canldopc3.Checked = False
        Timer3.Stop()
        Cantidad3.Text = ""
        Panelpc3.BackColor = Color.Transparent
        nombrePc = "Tres" : Lbl_idreg_pc3.Text = "0000" : band3 = 0
        Lbl_cro_pc3.Text = "00:00:00"
        Lbl_HI_pc3.Text = "00:00:00"
        Minuto3 = "0" : Segundo3 = "0" : Hora3 = "0"
        Banderita3 = ""

        lbl_Pc03_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Tres")

    End Sub
    ''' <summary>
    ''' The only button handler here that also removes the station's order from the database.
    ''' </summary>
    Private Sub Btn_Anulrpc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc3.Click

        ' The id is captured before the reset below overwrites the label with "00000". Reading it
        ' afterwards would pass the placeholder to Anular_Pedido.
        Dim xId_Ped As String = Lbl_idreg_pc3.Text
        Timer3.Stop()
        Cantidad3.Text = "" : Panelpc3.BackColor = Color.Transparent : nombrePc = "tres" : Lbl_idreg_pc3.Text = "00000" : band3 = 0
        Lbl_cro_pc3.Text = "00:00:00" : Lbl_HI_pc3.Text = "00:00:00" : Minuto3 = "0" : Segundo3 = "0" : Hora3 = "0" : Banderita3 = ""
        chk_canldopc3.Checked = False

        ' The deletion runs after the screen reset, so station 3 already shows as idle while the
        ' confirmation message box is open.
        Anular_Pedido(xId_Ped)

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("tres")

    End Sub
    ''' <summary>
    ''' Idle reset for station 4; the id placeholder here is "00000".
    ''' </summary>
    Sub Limpiar_pc04()
        chk_canldopc4.Checked = False
        Timer4.Stop()
        Cantidad4.Text = ""
        Panelpc4.BackColor = Color.Transparent
        nombrePc = "Cuatro" : Lbl_idreg_pc4.Text = "00000" : band4 = 0
        Lbl_cro_pc4.Text = "00:00:00"
        Lbl_HI_pc4.Text = "00:00:00"
        Minuto4 = "0" : Segundo4 = "0" : Hora4 = "0"
        Banderita4 = ""

        lbl_Pc04_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Cuatro")

    End Sub
    ''' <summary>
    ''' Inline station-4 reset; the total-minute label is left unchanged.
    ''' </summary>
    Private Sub Btn_Anulrpc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc4.Click
        chk_canldopc4.Checked = False
        Timer4.Stop()
        Cantidad4.Text = "" : Panelpc4.BackColor = Color.Transparent : nombrePc = "cuatro" : Lbl_idreg_pc4.Text = "00000"
        band4 = 0
        Lbl_cro_pc4.Text = "00:00:00"
        Lbl_HI_pc4.Text = "00:00:00" : Minuto4 = "0" : Segundo4 = "0" : Hora4 = "0" : Banderita4 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("cuatro")

    End Sub
    ''' <summary>
    ''' Clears station 5 and sets its total-minute label back to "00", the value the tick handler
    ''' compares with the quantity box.
    ''' </summary>
    Sub Limpiar_pc05()

        chk_canldopc5.Checked = False
        Timer5.Stop()
        Cantidad5.Text = "" : Panelpc5.BackColor = Color.Transparent : nombrePc = "Cinco" : Lbl_idreg_pc5.Text = "00000"
        band5 = 0
        Lbl_cro_pc5.Text = "00:00:00"
        Lbl_HI_Pc5.Text = "00:00:00" : Minuto5 = "0" : Segundo5 = "0" : Hora5 = "0" : Banderita5 = ""

        lbl_Pc05_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Cinco")

    End Sub
    ''' <summary>
    ''' Same field reset as Limpiar_pc05 apart from the total-minute label, with the id label set to
    ''' "000000".
    ''' </summary>
    Private Sub Btn_Anulrpc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc5.Click
        chk_canldopc5.Checked = False
        Timer5.Stop()
        Cantidad5.Text = "" : Panelpc5.BackColor = Color.Transparent : nombrePc = "Cinco" : Lbl_idreg_pc5.Text = "000000" : band5 = 0
        Lbl_cro_pc5.Text = "00:00:00"
        Lbl_HI_Pc5.Text = "00:00:00" : Minuto5 = "0" : Segundo5 = "0" : Hora5 = "0" : Banderita5 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Cinco")

    End Sub
    ''' <summary>
    ''' Idle reset for station 6; the cancel command is sent with the name "Seis".
    ''' </summary>
    Sub Limpiar_Pc06()
        chk_canldopc6.Checked = False
        Timer6.Stop()
        Cantidad6.Text = "" : Panelpc6.BackColor = Color.Transparent : nombrePc = "Seis" : Lbl_idreg_pc6.Text = "00000" : band6 = 0
        Lbl_cro_pc6.Text = "00:00:00"
        Lbl_HI_pc6.Text = "00:00:00" : Minuto6 = "0" : Segundo6 = "0" : Hora6 = "0" : Banderita6 = ""

        lbl_Pc06_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Seis")


    End Sub
    ''' <summary>
    ''' Inline station-6 reset that leaves the id label empty.
    ''' </summary>
    Private Sub Btn_Anulrpc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc6.Click
        chk_canldopc6.Checked = False
        Timer6.Stop()
        Cantidad6.Text = "" : Panelpc6.BackColor = Color.Transparent : nombrePc = "Seis" : Lbl_idreg_pc6.Text = "" : band6 = 0
        Lbl_cro_pc6.Text = "00:00:00"
        Lbl_HI_pc6.Text = "00:00:00" : Minuto6 = "0" : Segundo6 = "0" : Hora6 = "0" : Banderita6 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Seis")

    End Sub
    ''' <summary>
    ''' Idle reset for station 7; here the id label is emptied rather than filled with zeros.
    ''' </summary>
    Sub Limpiar_pc07()
        chk_canldopc7.Checked = False
        Timer7.Stop()
        Cantidad7.Text = "" : Panelpc7.BackColor = Color.Transparent : nombrePc = "Siete" : Lbl_idreg_pc7.Text = "" : band7 = 0
        Lbl_cro_pc7.Text = "00:00:00"
        Lbl_HI_pc7.Text = "00:00:00" : Minuto7 = "0" : Segundo7 = "0" : Hora7 = "0" : Banderita7 = ""

        lbl_Pc07_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Siete")

    End Sub
    ''' <summary>
    ''' Inline station-7 reset followed by the cancel command.
    ''' </summary>
    Private Sub Btn_Anulrpc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc7.Click
        chk_canldopc7.Checked = False
        Timer7.Stop()
        Cantidad7.Text = "" : Panelpc7.BackColor = Color.Transparent : nombrePc = "Siete" : Lbl_idreg_pc7.Text = "" : band7 = 0
        Lbl_cro_pc7.Text = "00:00:00"
        Lbl_HI_pc7.Text = "00:00:00" : Minuto7 = "0" : Segundo7 = "0" : Hora7 = "0" : Banderita7 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("siete")

    End Sub
    ''' <summary>
    ''' Idle reset for station 8, including its total-minute label.
    ''' </summary>
    Sub Limpiar_pc08()

        chk_canldopc8.Checked = False
        Timer8.Stop()
        Cantidad8.Text = "" : Panelpc8.BackColor = Color.Transparent : nombrePc = "Ocho" : Lbl_idreg_pc8.Text = "" : band8 = 0
        Lbl_cro_pc8.Text = "00:00:00"
        Lbl_HI_pc8.Text = "00:00:00" : Minuto8 = "0" : Segundo8 = "0" : Hora8 = "0" : Banderita8 = ""

        lbl_Pc08_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Ocho")

    End Sub
    ''' <summary>
    ''' Inline station-8 reset; the id label is set to "000000".
    ''' </summary>
    Private Sub Btn_Anulrpc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc8.Click
        chk_canldopc8.Checked = False
        Timer8.Stop()
        Cantidad8.Text = "" : Panelpc8.BackColor = Color.Transparent : nombrePc = "Ocho" : Lbl_idreg_pc8.Text = "000000" : band8 = 0
        Lbl_cro_pc8.Text = "00:00:00"
        Lbl_HI_pc8.Text = "00:00:00" : Minuto8 = "0" : Segundo8 = "0" : Hora8 = "0" : Banderita8 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Ocho")

    End Sub
    ''' <summary>
    ''' Idle reset for station 9, with "000000" as the id placeholder.
    ''' </summary>
    Sub Limpiar_pc09()
        chk_canldopc9.Checked = False
        Timer9.Stop()
        Cantidad9.Text = "" : Panelpc9.BackColor = Color.Transparent : nombrePc = "Nueve" : Lbl_idreg_pc9.Text = "000000" : band9 = 0
        Lbl_cro_pc9.Text = "00:00:00"
        Lbl_HI_pc9.Text = "00:00:00" : Minuto9 = "0" : Segundo9 = "0" : Hora9 = "0" : Banderita9 = ""

        lbl_Pc09_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Nueve")

    End Sub
    ''' <summary>
    ''' Inline station-9 reset; the total-minute label is not touched.
    ''' </summary>
    Private Sub Btn_Anulrpc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc9.Click
        chk_canldopc9.Checked = False
        Timer9.Stop()
        Cantidad9.Text = "" : Panelpc9.BackColor = Color.Transparent : nombrePc = "Nueve" : Lbl_idreg_pc9.Text = "000000" : band9 = 0
        Lbl_cro_pc9.Text = "00:00:00"
        Lbl_HI_pc9.Text = "00:00:00" : Minuto9 = "0" : Segundo9 = "0" : Hora9 = "0" : Banderita9 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Nueve")

    End Sub
    ''' <summary>
    ''' Idle reset for station 10; the cancel command is sent with "Diez".
    ''' </summary>
    Sub Limpiar_Pc10()
        chk_canldopc10.Checked = False
        Timer10.Stop()
        Cantidad10.Text = "" : Panelpc10.BackColor = Color.Transparent : nombrePc = "Diez" : Lbl_idreg_pc10.Text = "000000" : band10 = 0
        Lbl_cro_pc10.Text = "00:00:00"
        Lbl_HI_pc10.Text = "00:00:00" : Minuto10 = "0" : Segundo10 = "0" : Hora10 = "0" : Banderita10 = ""

        lbl_Pc10_TotalMinuto.Text = "00"


        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Diez")


    End Sub
    ''' <summary>
    ''' Inline station-10 reset matching Limpiar_Pc10 except for the total-minute label.
    ''' </summary>
    Private Sub Btn_Anulrpc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc10.Click
        chk_canldopc10.Checked = False
        Timer10.Stop()
        Cantidad10.Text = "" : Panelpc10.BackColor = Color.Transparent : nombrePc = "Diez" : Lbl_idreg_pc10.Text = "000000" : band10 = 0
        Lbl_cro_pc10.Text = "00:00:00"
        Lbl_HI_pc10.Text = "00:00:00" : Minuto10 = "0" : Segundo10 = "0" : Hora10 = "0" : Banderita10 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Diez")

    End Sub
    ''' <summary>
    ''' Idle reset for station 11; the cancel command goes out after all fields are cleared.
    ''' </summary>
    Sub Limpiar_pc11()
        chk_canldopc11.Checked = False
        Timer11.Stop()
        Cantidad11.Text = "" : Panelpc11.BackColor = Color.Transparent : nombrePc = "Once" : Lbl_idreg_pc11.Text = "000000" : band11 = 0
        Lbl_cro_pc11.Text = "00:00:00"
        Lbl_HI_pc11.Text = "00:00:00" : Minuto11 = "0" : Segundo11 = "0" : Hora11 = "0" : Banderita11 = ""

        lbl_Pc11_TotalMinuto.Text = "00"


        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Once")


    End Sub
    ''' <summary>
    ''' Inline station-11 reset followed by the cancel command.
    ''' </summary>
    Private Sub Btn_Anulrpc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc11.Click
        chk_canldopc11.Checked = False
        Timer11.Stop()
        Cantidad11.Text = "" : Panelpc11.BackColor = Color.Transparent : nombrePc = "Once" : Lbl_idreg_pc11.Text = "000000" : band11 = 0
        Lbl_cro_pc11.Text = "00:00:00"
        Lbl_HI_pc11.Text = "00:00:00" : Minuto11 = "0" : Segundo11 = "0" : Hora11 = "0" : Banderita11 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Once")

    End Sub
    ''' <summary>
    ''' Idle reset for station 12, with the id placeholder "000000".
    ''' </summary>
    Sub Limpiar_pc12()

        chk_canldopc12.Checked = False
        Timer12.Stop()
        Cantidad12.Text = "" : Panelpc12.BackColor = Color.Transparent : nombrePc = "Doce" : Lbl_idreg_pc12.Text = "000000" : band12 = 0
        Lbl_cro_pc12.Text = "00:00:00"
        Lbl_HI_pc12.Text = "00:00:00" : Minuto12 = "0" : Segundo12 = "0" : Hora12 = "0" : Banderita12 = ""

        lbl_Pc12_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Doce")

    End Sub
    ''' <summary>
    ''' Inline station-12 reset; the id label is emptied.
    ''' </summary>
    Private Sub Btn_Anulrpc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc12.Click
        chk_canldopc12.Checked = False
        Timer12.Stop()
        Cantidad12.Text = "" : Panelpc12.BackColor = Color.Transparent : nombrePc = "Doce" : Lbl_idreg_pc12.Text = "" : band12 = 0
        Lbl_cro_pc12.Text = "00:00:00"
        Lbl_HI_pc12.Text = "00:00:00" : Minuto12 = "0" : Segundo12 = "0" : Hora12 = "0" : Banderita12 = ""
        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Doce")

    End Sub
    ''' <summary>
    ''' Idle reset for station 13, including its total-minute label.
    ''' </summary>
    Sub Limpiar_Pc13()

        chk_canldopc13.Checked = False
        Timer13.Stop()
        Cantidad13.Text = "" : Panelpc13.BackColor = Color.Transparent : nombrePc = "Trece" : Lbl_idreg_pc13.Text = "" : band13 = 0
        Lbl_cro_pc13.Text = "00:00:00"
        Lbl_HI_pc13.Text = "00:00:00" : Minuto13 = "0" : Segundo13 = "0" : Hora13 = "0" : Banderita13 = ""

        lbl_Pc13_TotalMinuto.Text = "00"


        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Trece")


    End Sub
    ''' <summary>
    ''' Inline station-13 reset followed by the cancel command.
    ''' </summary>
    Private Sub Btn_Anulrpc13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc13.Click
        chk_canldopc13.Checked = False
        Timer13.Stop()
        Cantidad13.Text = "" : Panelpc13.BackColor = Color.Transparent : nombrePc = "Trece" : Lbl_idreg_pc13.Text = "" : band13 = 0
        Lbl_cro_pc13.Text = "00:00:00"
        Lbl_HI_pc13.Text = "00:00:00" : Minuto13 = "0" : Segundo13 = "0" : Hora13 = "0" : Banderita13 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Trece")

    End Sub

    ''' <summary>
    ''' Idle reset for station 14; the cancel command is sent with "Catorce".
    ''' </summary>
    Sub Limpiar_Pc14()
        chk_canldopc14.Checked = False
        Timer14.Stop()
        Cantidad14.Text = "" : Panelpc14.BackColor = Color.Transparent : nombrePc = "Catorce" : Lbl_idreg_pc14.Text = "" : band14 = 0
        Lbl_cro_pc14.Text = "00:00:00"
        Lbl_HI_pc14.Text = "00:00:00" : Minuto14 = "0" : Segundo14 = "0" : Hora14 = "0" : Banderita14 = ""

        lbl_Pc14_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Catorce")

    End Sub
    ''' <summary>
    ''' Inline station-14 reset; the total-minute label keeps its value.
    ''' </summary>
    Private Sub Btn_Anulrpc14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc14.Click
        chk_canldopc14.Checked = False
        Timer14.Stop()
        Cantidad14.Text = "" : Panelpc14.BackColor = Color.Transparent : nombrePc = "Catorce" : Lbl_idreg_pc14.Text = "" : band14 = 0
        Lbl_cro_pc14.Text = "00:00:00"
        Lbl_HI_pc14.Text = "00:00:00" : Minuto14 = "0" : Segundo14 = "0" : Hora14 = "0" : Banderita14 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Catorce")

    End Sub
    ''' <summary>
    ''' Clears what Timer15_Tick left behind after a finished session: the red panel, the quantity
    ''' box and the total-minute label. The next session therefore starts from zero.
    ''' </summary>
    Sub Limpiar_Pc15()
        chk_canldopc15.Checked = False
        Timer15.Stop()
        Cantidad15.Text = "" : Panelpc15.BackColor = Color.Transparent : nombrePc = "Quince" : Lbl_idreg_pc15.Text = "" : band15 = 0
        Lbl_cro_pc15.Text = "00:00:00"
        Lbl_HI_pc15.Text = "00:00:00" : Minuto15 = "0" : Segundo15 = "0" : Hora15 = "0" : Banderita15 = ""

        lbl_Pc15_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Quince")

    End Sub
    ''' <summary>
    ''' Same cleanup for station 16 after Timer16_Tick has signalled the end of a session.
    ''' </summary>
    Sub Limpiar_Pc16()
        chk_canldopc16.Checked = False
        Timer16.Stop()
        Cantidad16.Text = "" : Panelpc16.BackColor = Color.Transparent : nombrePc = "Dieciseis" : Lbl_idreg_pc16.Text = "" : band16 = 0
        Lbl_cro_pc16.Text = "00:00:00"
        Lbl_HI_pc16.Text = "00:00:00" : Minuto16 = "0" : Segundo16 = "0" : Hora16 = "0" : Banderita16 = ""

        lbl_Pc16_TotalMinuto.Text = "00"

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Dieciseis")

    End Sub
    ''' <summary>
    ''' Stops Timer15 and clears the station-15 fields. The cancel command is sent even if the clock
    ''' was not running.
    ''' </summary>
    Private Sub Btn_Anulrpc15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc15.Click
        chk_canldopc15.Checked = False
        Timer15.Stop()
        Cantidad15.Text = "" : Panelpc15.BackColor = Color.Transparent : nombrePc = "Quince" : Lbl_idreg_pc15.Text = "" : band15 = 0
        Lbl_cro_pc15.Text = "00:00:00"
        Lbl_HI_pc15.Text = "00:00:00" : Minuto15 = "0" : Segundo15 = "0" : Hora15 = "0" : Banderita15 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Quince")

    End Sub
    ''' <summary>
    ''' Stops Timer16 and clears the station-16 fields, then sends the cancel command with
    ''' "Dieciseis".
    ''' </summary>
    Private Sub Btn_Anulrpc16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Anulrpc16.Click
        chk_canldopc16.Checked = False
        Timer16.Stop()
        Cantidad16.Text = "" : Panelpc16.BackColor = Color.Transparent : nombrePc = "Dieciseis" : Lbl_idreg_pc16.Text = "" : band16 = 0
        Lbl_cro_pc16.Text = "00:00:00"
        Lbl_HI_pc16.Text = "00:00:00" : Minuto16 = "0" : Segundo16 = "0" : Hora16 = "0" : Banderita16 = ""

        Dim xEnviar_comandos As New Enviar_Comandos()
        xEnviar_comandos.Cancelar_Computadora("Dieciseis")

    End Sub

End Class
