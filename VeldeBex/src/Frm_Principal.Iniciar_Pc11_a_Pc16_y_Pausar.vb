' Runs booths eleven to sixteen of a time-rental screen and handles the pause buttons for all
' sixteen booths. It also shows a status message with a sound and counts booth one's elapsed time.
' A start click checks the requested minutes, then does one of two things. It resumes a paused
' booth, or it begins a fresh session: it resets the booth's counters, sends the time through
' Enviar_Comandos and records the visit. The pause buttons set a per-booth flag, and the next
' start click reads that flag to choose between resuming and a fresh session. Fields such as
' nombrePc, xHora_Ingreso and xEstado are shared by every booth, so they hold the values of
' whichever booth acted last.
Imports VeldeBex.Cn_Datos

Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts or resumes booth eleven. An empty box, 1, a negative amount or anything above 60 is
    ''' rejected with a message, and the box is cleared except when it was empty.
    ''' </summary>
    Private Sub Btn_startpc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc11.Click
        ' Created on every click, even when validation rejects the input; only the resume and
        ' fresh-start branches use it.
        Dim Permisos As New Enviar_Comandos

        ' The checks below compare the box text as a number, so they rely on it holding digits.
        ' The order is: empty, then 1 or negative, then above 60, then the resume flag.
        If Cantidad11.Text = "" Or Not IsNumeric(Cantidad11.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad11.Focus()

        ElseIf Cantidad11.Text = 1 Or Cantidad11.Text < 0 Then
            ' Because VB converts the text to a number here, "1" and "1.0" both land in this
            ' branch. "0" is neither 1 nor negative, so it passes, and so does a fraction such as
            ' "1.5".
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad11.Text = ""
            Cantidad11.Focus()

        ElseIf Cantidad11.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad11.Text = ""
            Cantidad11.Focus()

        ElseIf Banderita11 = "reiniciar" Then
            ' Resume branch, reached only after the pause button set Banderita11 to "reiniciar".
            ' The counters, start time and record are left as they were, so the clock continues
            ' from where it stopped. The box must still hold a valid amount, because the three
            ' checks above run first.
            Timer11.Start()
            Permisos.Reiniciar_Tiempo("Once")
            Banderita11 = ""
        Else
            Dim X As Integer
            ' CInt rounds halves to even, so "1.5" becomes 2 and "2.5" becomes 2. A value such as
            ' "60.4" passed the limit check and becomes 60.
            X = CInt(Cantidad11.Text)

            ' Calcular_Importe_Iniciar decides whether the session may start. When it returns
            ' False, nothing below runs: no counters are reset, no command is sent and no record
            ' is made.
            If Not Calcular_Importe_Iniciar(X) Then Exit Sub

            lbl_Pc11_TotalMinuto.Text = "00"
            Banderita11 = ""


            ' Clearing the three counters makes the fresh session's elapsed time begin at zero,
            ' unlike the resume branch.
            Minuto11 = CInt("00")
            Segundo11 = CInt("00")
            Hora11 = CInt("00")

            Lbl_cro_pc11.Text = "00:00:00"
            ' The start time is the text currently shown by the system clock label, and it is also
            ' copied into the shared xHora_Ingreso.
            Lbl_HI_pc11.Text = Lbl_reloj_sys.Text
            ' nombrePc is shared by all booths, so after this line it names booth eleven until
            ' another booth's handler overwrites it.
            nombrePc = "Once"
            xHora_Ingreso = Me.Lbl_HI_pc11.Text
            Me.Panelpc11.BackColor = Color.LawnGreen
            ' The amount sent is the form's xCantidad field, not the local X. It carries whatever
            ' value that field holds once Calcular_Importe_Iniciar has returned.
            Permisos.Enviar_Tiempo(Me.nombrePc, Me.xCantidad)

            Timer11.Enabled = True
            Me.Timer11.Start()

            ' xEstado is shared form state, set from the checkbox just before the registration
            ' calls below run.
            If Me.chk_canldopc11.Checked = True Then
                xEstado = "Cancelado"
            Else : xEstado = "Pendiente"
            End If

            ' band11 selects between opening a new visit record and adding a detail line to the
            ' existing one. While it is 0, each fresh start generates a new id and copies it into
            ' Lbl_idreg_pc11.
            If band11 = 0 Then
                Generar_IdPedido()
                ' The label receives whatever xCodigo_Reg holds after Generar_IdPedido runs. It is
                ' copied before Registrar_Ingreso, and later detail rows read it back.
                Me.Lbl_idreg_pc11.Text = xCodigo_Reg
                Registrar_Ingreso()
                ' band11 moves to 1 only when xCodigo_Reg is empty after Registrar_Ingreso. From
                ' then on, fresh starts take the detail branch using the id stored in the label.
                If xCodigo_Reg = "" Then band11 = 1
            ElseIf band11 = 1 Then
                Registrar_Detalle_Ingreso(Me.Lbl_idreg_pc11.Text)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow as booth eleven, using booth twelve's box, counters, flag, band, timer and labels,
    ''' and sending the name "Doce" to Enviar_Comandos.
    ''' </summary>
    Private Sub Btn_startpc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc12.Click
        Dim Permisos As New Enviar_Comandos
        If Me.Cantidad12.Text = "" Or Not IsNumeric(Me.Cantidad12.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Me.Cantidad12.Focus()

        ElseIf Me.Cantidad12.Text = 1 Or Me.Cantidad12.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad12.Text = ""
            Me.Cantidad12.Focus()

        ElseIf Me.Cantidad12.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad12.Text = ""
            Me.Cantidad12.Focus()

        ElseIf Banderita12 = "reiniciar" Then
            ' Resumes only when Btn_Stoppc12_Click left the flag as "reiniciar"; the flag is
            ' cleared so the next start counts as fresh.
            Timer12.Start()
            Permisos.Reiniciar_Tiempo("Doce")
            Banderita12 = ""
        Else

            Dim X As Integer
            X = CInt(Me.Cantidad12.Text)

            If Not Calcular_Importe_Iniciar(X) Then Exit Sub

            Me.lbl_Pc12_TotalMinuto.Text = "00"
            Banderita12 = ""
            Minuto12 = CInt("00")
            Segundo12 = CInt("00")
            Hora12 = CInt("00")

            Me.Lbl_cro_pc12.Text = "00:00:00"
            Me.Lbl_HI_pc12.Text = Lbl_reloj_sys.Text

            nombrePc = "Doce"
            xHora_Ingreso = Me.Lbl_HI_pc12.Text
            Me.Panelpc12.BackColor = Color.LawnGreen
            Permisos.Enviar_Tiempo(Me.nombrePc, Me.xCantidad)

            Timer12.Enabled = True
            Timer12.Start()

            If Me.chk_canldopc12.Checked = True Then
                xEstado = "Cancelado"
            Else : xEstado = "Pendiente"
            End If

            If band12 = 0 Then
                Generar_IdPedido()
                Me.Lbl_idreg_pc12.Text = xCodigo_Reg
                Registrar_Ingreso()
                If xCodigo_Reg = "" Then band12 = 1
            ElseIf band12 = 1 Then
                Registrar_Detalle_Ingreso(Me.Lbl_idreg_pc12.Text)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow as booth eleven for booth thirteen, identified to Enviar_Comandos as "Trece".
    ''' </summary>
    Private Sub Btn_startpc13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc13.Click
        Dim Permisos As New Enviar_Comandos
        If Me.Cantidad13.Text = "" Or Not IsNumeric(Me.Cantidad13.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Me.Cantidad13.Focus()

        ElseIf Me.Cantidad13.Text = 1 Or Me.Cantidad13.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad13.Text = ""
            Me.Cantidad13.Focus()

        ElseIf Me.Cantidad13.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad13.Text = ""
            Me.Cantidad13.Focus()

        ElseIf Banderita13 = "reiniciar" Then
            Timer13.Start()
            Permisos.Reiniciar_Tiempo("Trece")
            Banderita13 = ""
        Else

            Dim X As Integer
            X = CInt(Me.Cantidad13.Text)

            If Not Calcular_Importe_Iniciar(X) Then Exit Sub

            Me.lbl_Pc13_TotalMinuto.Text = "00"
            Banderita13 = ""
            Minuto13 = CInt("00")
            Segundo13 = CInt("00")
            Hora13 = CInt("00")

            Me.Lbl_cro_pc13.Text = "00:00:00"
            Me.Lbl_HI_pc13.Text = Lbl_reloj_sys.Text
            nombrePc = "Trece"
            xHora_Ingreso = Me.Lbl_HI_pc13.Text
            Me.Panelpc13.BackColor = Color.LawnGreen
            Permisos.Enviar_Tiempo(Me.nombrePc, Me.xCantidad)

            Timer13.Enabled = True
            Me.Timer13.Start()

            If Me.chk_canldopc13.Checked = True Then
                xEstado = "Cancelado"
            Else : xEstado = "Pendiente"
            End If

            If band13 = 0 Then
                Generar_IdPedido()
                Me.Lbl_idreg_pc13.Text = xCodigo_Reg
                Registrar_Ingreso()
                If xCodigo_Reg = "" Then band13 = 1
            ElseIf band13 = 1 Then
                Registrar_Detalle_Ingreso(Me.Lbl_idreg_pc13.Text)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow as booth eleven for booth fourteen, identified to Enviar_Comandos as "Catorce".
    ''' </summary>
    Private Sub Btn_startpc14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc14.Click
        Dim Permisos As New Enviar_Comandos
        If Me.Cantidad14.Text = "" Or Not IsNumeric(Me.Cantidad14.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Me.Cantidad14.Focus()

        ElseIf Me.Cantidad14.Text = 1 Or Me.Cantidad14.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad14.Text = ""
            Me.Cantidad14.Focus()

        ElseIf Me.Cantidad14.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad14.Text = ""
            Me.Cantidad14.Focus()

        ElseIf Banderita14 = "reiniciar" Then
            Timer14.Start()
            Permisos.Reiniciar_Tiempo("Catorce")
            Banderita14 = ""
        Else

            Dim X As Integer
            X = CInt(Me.Cantidad14.Text)

            If Not Calcular_Importe_Iniciar(X) Then Exit Sub

            Me.lbl_Pc14_TotalMinuto.Text = "00"
            Banderita14 = ""
            Minuto14 = CInt("00")
            Segundo14 = CInt("00")
            Hora14 = CInt("00")
            Me.Lbl_cro_pc14.Text = "00:00:00"
            Me.Lbl_HI_pc14.Text = Lbl_reloj_sys.Text
            nombrePc = "Catorce"
            xHora_Ingreso = Me.Lbl_HI_pc14.Text
            Me.Panelpc14.BackColor = Color.LawnGreen
            Permisos.Enviar_Tiempo(Me.nombrePc, Me.xCantidad)

            Timer14.Enabled = True
            Me.Timer14.Start()

            If Me.chk_canldopc14.Checked = True Then
                xEstado = "Cancelado"
            Else : xEstado = "Pendiente"
            End If

            If band14 = 0 Then
                Generar_IdPedido()
                Me.Lbl_idreg_pc14.Text = xCodigo_Reg
                Registrar_Ingreso()
                If xCodigo_Reg = "" Then band14 = 1
            ElseIf band14 = 1 Then
                Registrar_Detalle_Ingreso(Me.Lbl_idreg_pc14.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as booth eleven for booth fifteen, identified to Enviar_Comandos as "Quince".
    ''' </summary>
    Private Sub Btn_startpc15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc15.Click
        Dim Permisos As New Enviar_Comandos

        If Me.Cantidad15.Text = "" Or Not IsNumeric(Me.Cantidad15.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Me.Cantidad15.Focus()

        ElseIf Me.Cantidad15.Text = 1 Or Me.Cantidad15.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad15.Text = ""
            Me.Cantidad15.Focus()

        ElseIf Me.Cantidad15.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad15.Text = ""
            Me.Cantidad15.Focus()

        ElseIf Banderita15 = "reiniciar" Then
            Timer15.Start()
            Permisos.Reiniciar_Tiempo("Quince")
            Banderita15 = ""
        Else
            Dim X As Integer
            X = CInt(Me.Cantidad15.Text)

            If Not Calcular_Importe_Iniciar(X) Then Exit Sub

            Me.lbl_Pc15_TotalMinuto.Text = "00"
            Banderita15 = ""
            Minuto15 = CInt("00")
            Segundo15 = CInt("00")
            Hora15 = CInt("00")

            Me.Lbl_cro_pc15.Text = "00:00:00"
            Me.Lbl_HI_pc15.Text = Lbl_reloj_sys.Text
            nombrePc = "Quince"
            xHora_Ingreso = Me.Lbl_HI_pc15.Text
            Me.Panelpc15.BackColor = Color.LawnGreen
            Permisos.Enviar_Tiempo(Me.nombrePc, Me.xCantidad)
            Timer15.Enabled = True
            Me.Timer15.Start()

            If Me.chk_canldopc15.Checked = True Then
                xEstado = "Cancelado"
            Else : xEstado = "Pendiente"
            End If

            If band15 = 0 Then
                Generar_IdPedido()
                Me.Lbl_idreg_pc15.Text = xCodigo_Reg
                Registrar_Ingreso()
                If xCodigo_Reg = "" Then band15 = 1
            ElseIf band15 = 1 Then
                Registrar_Detalle_Ingreso(Me.Lbl_idreg_pc15.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as booth eleven for booth sixteen, identified to Enviar_Comandos as "Dieciseis".
    ''' </summary>
    Private Sub Btn_startpc16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc16.Click
        Dim Permisos As New Enviar_Comandos

        If Me.Cantidad16.Text = "" Or Not IsNumeric(Me.Cantidad16.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Me.Cantidad16.Focus()

        ElseIf Me.Cantidad16.Text = 1 Or Me.Cantidad16.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad16.Text = ""
            Me.Cantidad16.Focus()

        ElseIf Me.Cantidad16.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Me.Cantidad16.Text = ""
            Me.Cantidad16.Focus()

        ElseIf Banderita16 = "reiniciar" Then
            Timer16.Start()
            Permisos.Reiniciar_Tiempo("Dieciseis")
            Banderita16 = ""
        Else

            Dim X As Integer
            X = CInt(Me.Cantidad16.Text)

            If Not Calcular_Importe_Iniciar(X) Then Exit Sub

            Me.lbl_Pc16_TotalMinuto.Text = "00"
            Banderita16 = ""
            Minuto16 = CInt("00")
            Segundo16 = CInt("00")
            Hora16 = CInt("00")


            Me.Lbl_cro_pc16.Text = "00:00:00"
            Me.Lbl_HI_pc16.Text = Lbl_reloj_sys.Text
            nombrePc = "Dieciseis"
            xHora_Ingreso = Me.Lbl_HI_pc16.Text
            Me.Panelpc16.BackColor = Color.LawnGreen
            Permisos.Enviar_Tiempo(Me.nombrePc, Me.xCantidad)

            Timer16.Enabled = True
            Me.Timer16.Start()

            If Me.chk_canldopc16.Checked = True Then
                xEstado = "Cancelado"
            Else : xEstado = "Pendiente"
            End If

            If band16 = 0 Then
                Generar_IdPedido()
                Me.Lbl_idreg_pc16.Text = xCodigo_Reg
                Registrar_Ingreso()
                If xCodigo_Reg = "" Then band16 = 1
            ElseIf band16 = 1 Then
                Registrar_Detalle_Ingreso(Me.Lbl_idreg_pc16.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows a success message in the single shared label Lbl_Msm_1 and plays the confirmation
    ''' sound. Nothing here hides the label; Timer1_Tick hides it when booth one's seconds reach 3,
    ''' so it stays up while booth one is not running.
    ''' </summary>
    Private Sub Mostrar_Mensaje_Bueno(ByVal xMensaje As String)
        Tocar_Audio_Confirmacion()
        Lbl_Msm_1.BackColor = Color.YellowGreen
        Lbl_Msm_1.ForeColor = Color.White
        Lbl_Msm_1.Image = My.Resources.Aceptar24_Wh
        Me.Lbl_Msm_1.Text = "     " + xMensaje
        Lbl_Msm_1.Visible = True

    End Sub

    ''' <summary>
    ''' Error counterpart of Mostrar_Mensaje_Bueno, using the same label with red styling and the
    ''' error sound. A later call to either method replaces the current text.
    ''' </summary>
    Private Sub Mostrar_Mensaje_Malo(ByVal xMensaje As String)
        Tocar_Audio_Error()
        Lbl_Msm_1.BackColor = Color.MistyRose
        Lbl_Msm_1.ForeColor = Color.Red
        Lbl_Msm_1.Image = My.Resources.info24_red
        Lbl_Msm_1.Text = "     " + xMensaje
        Lbl_Msm_1.Visible = True

    End Sub
    ''' <summary>
    ''' Booths one to five pause by setting their flag to "Pausado" and showing a confirmation
    ''' message. Booths six to sixteen use "reiniciar" instead and show no message.
    ''' </summary>
    Private Sub Btn_Stoppc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc1.Click
        ' Nothing happens when the booth is not running (already paused or expired) or no time
        ' was assigned, so a repeat press sends no second pause command or message.
        If Not Timer1.Enabled Then Exit Sub
        ' An empty amount box leaves the booth untouched: no command is sent and the timer keeps
        ' running.
        If cantidad1.Text = "" Then
        Else
            nombrePc = "Uno"
            ' "Pausado" is not the value the start handlers in this file test for, which is
            ' "reiniciar". Timer1_Tick clears this flag when the time runs out.
            Banderita1 = "Pausado"
            Dim Pausar As New Enviar_Comandos
            ' The pause command goes out before the local timer stops, so the booth and the
            ' counter here are halted together by the same click.
            Pausar.Pausar_Tiempo("Uno")
            Timer1.Stop()
            ' Unlike booths two to five, this message includes the word "Uno" as well as the
            ' number.
            Mostrar_Mensaje_Bueno("Tiempo de Cabina Uno [01] - Pausado")
        End If
    End Sub

    Private Sub Btn_Stoppc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc2.Click
        If Not Timer2.Enabled Then Exit Sub
        If cantidad2.Text = "" Then
        Else
            nombrePc = "Dos"
            Banderita2 = "Pausado"
            Dim Pausar As New Enviar_Comandos
            Pausar.Pausar_Tiempo("Dos")
            Timer2.Stop()
            Mostrar_Mensaje_Bueno("Tiempo de Cabina [02] - Pausado")
        End If
    End Sub

    Private Sub Btn_Stoppc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc3.Click
        If Not Timer3.Enabled Then Exit Sub
        If Cantidad3.Text = "" Then

        Else
            nombrePc = "Tres"
            Banderita3 = "Pausado"
            Dim Pausar As New Enviar_Comandos
            Pausar.Pausar_Tiempo("Tres")
            Timer3.Stop()
            Mostrar_Mensaje_Bueno("Tiempo de Cabina [03] - Pausado")
        End If
    End Sub

    Private Sub Btn_Stoppc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc4.Click
        If Not Timer4.Enabled Then Exit Sub
        If Cantidad4.Text = "" Then
        Else
            nombrePc = "Cuatro"
            Banderita4 = "Pausado"
            Dim Pausar As New Enviar_Comandos
            Pausar.Pausar_Tiempo("Cuatro")
            Timer4.Stop()
            Mostrar_Mensaje_Bueno("Tiempo de Cabina [04] - Pausado")
        End If
    End Sub

    Private Sub Btn_Stoppc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc5.Click
        If Not Timer5.Enabled Then Exit Sub
        If Cantidad5.Text = "" Then
        Else
            nombrePc = "Cinco"
            Banderita5 = "Pausado"
            Dim Pausar As New Enviar_Comandos
            Pausar.Pausar_Tiempo("Cinco")
            Timer5.Stop()
            Mostrar_Mensaje_Bueno("Tiempo de Cabina [05] - Pausado")
        End If
    End Sub

    Private Sub Btn_Stoppc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc6.Click
        ' Unlike booths 1 to 5, this handler has no check for an empty amount.
        If Not Timer6.Enabled Then Exit Sub
        nombrePc = "Seis"
        ' As with booths eleven to sixteen, "reiniciar" is the flag value the start handlers in
        ' this file test for to resume instead of starting fresh.
        Banderita6 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Seis")
        Timer6.Stop()
    End Sub
    Private Sub Btn_Stoppc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc7.Click
        If Not Timer7.Enabled Then Exit Sub

        nombrePc = "Siete"

        Banderita7 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Siete")
        Timer7.Stop()
    End Sub

    Private Sub Btn_Stoppc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc8.Click
        If Not Timer8.Enabled Then Exit Sub
        nombrePc = "Ocho"
        Banderita8 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Ocho")
        Timer8.Stop()
    End Sub

    Private Sub Btn_Stoppc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc9.Click
        If Not Timer9.Enabled Then Exit Sub
        nombrePc = "Nueve"
        Banderita9 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Nueve")
        Timer9.Stop()
    End Sub

    Private Sub Btn_Stoppc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc10.Click
        If Not Timer10.Enabled Then Exit Sub
        nombrePc = "Diez"
        Banderita10 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Diez")
        Timer10.Stop()
    End Sub

    ''' <summary>
    ''' Sets the flag that Btn_startpc11_Click checks, so the next valid start click restarts
    ''' Timer11 and sends Reiniciar_Tiempo instead of opening a new session. Counters are not
    ''' cleared, so the elapsed time is kept across the pause.
    ''' </summary>
    Private Sub Btn_Stoppc11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc11.Click
        If Not Timer11.Enabled Then Exit Sub
        nombrePc = "Once"
        Banderita11 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Once")
        ' Stopping the timer disables it, so a second pause click exits at the guard above and
        ' sends no duplicate command.
        Timer11.Stop()
    End Sub

    Private Sub Btn_Stoppc12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc12.Click
        If Not Timer12.Enabled Then Exit Sub
        nombrePc = "Doce"
        Banderita12 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Doce")
        Timer12.Stop()
    End Sub

    Private Sub Btn_Stoppc13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc13.Click
        If Not Timer13.Enabled Then Exit Sub
        nombrePc = "Trece"
        Banderita13 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Trece")
        Timer13.Stop()
    End Sub

    Private Sub Btn_Stoppc14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc14.Click
        If Not Timer14.Enabled Then Exit Sub
        nombrePc = "Catorce"
        Banderita14 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Catorce")
        Timer14.Stop()
    End Sub

    Private Sub Btn_Stoppc15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc15.Click
        If Not Timer15.Enabled Then Exit Sub
        nombrePc = "Quince"
        Banderita15 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Quince")
        Timer15.Stop()
    End Sub

    Private Sub Btn_Stoppc16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stoppc16.Click
        If Not Timer16.Enabled Then Exit Sub
        nombrePc = "Dieciseis"
        Banderita16 = "reiniciar"
        Dim Pausar As New Enviar_Comandos
        Pausar.Pausar_Tiempo("Dieciseis")
        Timer16.Stop()
    End Sub

    ''' <summary>
    ''' Plays alarma.wav from the application's own folder. Play returns at once while the sound
    ''' plays in the background, so the expiry code that follows in Timer1_Tick is not delayed.
    ''' </summary>
    Public Sub Tocar_Alarmar()

        Dim xCadenaSonido As String
        xCadenaSonido = My.Application.Info.DirectoryPath
        Dim Sonido As New System.Media.SoundPlayer(xCadenaSonido + "\alarma.wav")
        Sonido.Play()


    End Sub
    ''' <summary>
    ''' Same pattern as Tocar_Alarmar with the error sound; Mostrar_Mensaje_Malo uses it.
    ''' </summary>
    Public Sub Tocar_Audio_Error()

        Dim xCadenaSonido As String
        xCadenaSonido = My.Application.Info.DirectoryPath
        Dim Sonido As New System.Media.SoundPlayer(xCadenaSonido + "\Error de Windows.wav")
        Sonido.Play()


    End Sub
    ''' <summary>
    ''' Same pattern as Tocar_Alarmar with the confirmation sound; Mostrar_Mensaje_Bueno uses it.
    ''' </summary>
    Public Sub Tocar_Audio_Confirmacion()

        Dim xCadenaSonido As String
        xCadenaSonido = My.Application.Info.DirectoryPath
        Dim Sonido As New System.Media.SoundPlayer(xCadenaSonido + "\ok de Windows.wav")
        Sonido.Play()


    End Sub

    ''' <summary>
    ''' Advances booth one's clock by one second per tick, carrying seconds into minutes and minutes
    ''' into hours. It redraws the clock and ends the session when the minute count reaches the
    ''' assigned amount.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick counts as exactly one second, so the clock is only as accurate as the timer's
        ' interval.
        Segundo1 += 1

        ' lbl_Pc01_TotalMinuto changes only when a minute completes. The expiry check below can
        ' therefore succeed only on the tick that rolls the seconds over.
        If Segundo1 = 60 Then
            Minuto1 += 1
            Segundo1 = CInt("00")
            Me.lbl_Pc01_TotalMinuto.Text = CStr(Minuto1)
        End If

        If Minuto1 = CDbl("60") Then
            Hora1 += 1
            Minuto1 = CInt("00")
            Me.lbl_Pc01_TotalMinuto.Text += Minuto1
        End If

        ' While booth one runs, this hides the shared message label once a minute, on the tick
        ' where the seconds read 3.
        If Segundo1 = 3 Then
            If Me.Lbl_Msm_1.Visible = True Then
                Me.Lbl_Msm_1.Visible = False
            End If
        End If

        ' PadLeft gives every part two digits; for example Hora1=0, Minuto1=5, Segundo1=7 shows
        ' "00:05:07".
        Me.Lbl_Cro_pc1.Text = Hora1.ToString.PadLeft(2, "0"c) & ":"
        Me.Lbl_Cro_pc1.Text += Minuto1.ToString.PadLeft(2, "0"c) & ":"
        Me.Lbl_Cro_pc1.Text += Segundo1.ToString.PadLeft(2, "0"c)

        ' Refresh repaints the label immediately instead of waiting for the next paint cycle.
        Lbl_Cro_pc1.Refresh()

        ' This is a text comparison against the box, so it matches only when the box holds the
        ' same digits as CStr(Minuto1). Example: with "2" in the box, tick 120 sets Minuto1 to 2
        ' and the label to "2", so the session ends at 00:02:00.
        If (Me.lbl_Pc01_TotalMinuto.Text = Me.cantidad1.Text) Then
            ' Stopping the timer here also disables booth one's pause button, because
            ' Btn_Stoppc1_Click exits when Timer1 is not enabled.
            Timer1.Stop()
            Tocar_Alarmar()
            Me.Panelpc1.BackColor = Color.Red
            ' Clearing the flag and counters means the next session starts from zero; the clock
            ' label is reset even though it was just drawn showing the final minute.
            Banderita1 = ""
            Minuto1 = CInt("00")
            Segundo1 = CInt("00")
            Hora1 = CInt("00")
            Me.Lbl_Cro_pc1.Text = "00:00:00"
            nombrePc = "Uno"

        End If
    End Sub

End Class
