' Starts or resumes a timed session for each client PC numbered two through ten, with one button
' handler per PC that follows the same steps. Each handler first checks the minutes typed for that
' PC. It then either resumes through Reiniciar_Tiempo when the PC's flag is set, or opens a new
' session: Calcular_Importe_Iniciar must succeed, the PC's counters and labels are zeroed,
' Enviar_Tiempo is sent the PC's name with xCantidad, and the PC's timer is started. A new session
' is recorded as a fresh entry the first time a PC starts and as a detail of that entry
' afterwards, tracked by the PC's band flag. The form-level fields nombrePc, xHora_Ingreso,
' xEstado and xCodigo_Reg are shared by every handler, so they hold the values of whichever PC was
' started last.
Imports Prj_Capa_Datos
Imports Prj_Capa_Negocio
Imports Prj_Capa_Entidad

Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start handler for PC "Dos". The three checks below guard every path, including a resume, so
    ''' a valid number must be in cantidad2 even though the resume branch never reads it.
    ''' </summary>
    Private Sub Btn_startpc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc2.Click
        ' A new Enviar_Comandos is created on each click and used for the one Reiniciar_Tiempo or
        ' Enviar_Tiempo call this handler makes.
        Dim controllerTiempo As New Enviar_Comandos
        '------------------ RESTRICCIONES DE CANTIDAD DE TIEMPO ---------------------
        If cantidad2.Text = "" Or Not IsNumeric(cantidad2.Text) Then
            ' The empty and IsNumeric tests must come before the numeric comparisons below, which
            ' convert the text to a number and would raise an error on text like "abc". VB's Or
            ' evaluates both sides here, but neither side converts the text.
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            cantidad2.Focus()
            Exit Sub
        End If

        ' The text is compared as a number: exactly 1 or any negative value is rejected and the
        ' box is cleared, so "1" and "-5" stop here while "2" goes on to the maximum check.
        If cantidad2.Text = 1 Or cantidad2.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            cantidad2.Text = ""
            cantidad2.Focus()
            Exit Sub
        End If

        ' Anything above 60 stops here and the box is cleared, so "61" is rejected while "60"
        ' passes.
        If cantidad2.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            cantidad2.Text = ""
            cantidad2.Focus()
            Exit Sub
        End If


        ' A resume skips the amount calculation, the counter reset and the registration. Minuto2,
        ' Segundo2 and Hora2 keep their current values, and clearing the flag means the next click
        ' opens a new session unless the flag is set again.
        If Banderita2 = "Pausado" Then
            controllerTiempo.Reiniciar_Tiempo("Dos")
            Banderita2 = ""
            Timer2.Start()
            Me.Mostrar_Mensaje_Bueno("Se Ha Reiniciado el Tiempo")
        Else


            '----------------- CALCULOS DE IMPORTE INICIAL --------------------
            If Not Me.Calcular_Importe_Iniciar(cantidad2.Text) Then Exit Sub
            '----------------- MOSTRAR DATOS DE PC02 ---------------------------------------------
            lbl_Pc02_TotalMinuto.Text = "00"
            ' Reached only after Calcular_Importe_Iniciar returned True. Nothing was changed
            ' before that call, so a failed calculation leaves PC two's display and state as they
            ' were.
            Banderita2 = ""
            ' The counters are zeroed together with the chronometer label so the session display
            ' restarts from 00:00:00.
            Minuto2 = "00"
            Segundo2 = "00"
            Hora2 = "00"
            Lbl_Cro_pc2.Text = "00:00:00"
            ' The start time is copied from the text shown by Lbl_reloj_sys, so it carries that
            ' label's format rather than a fresh reading of the system clock.
            Lbl_HI_pc2.Text = Lbl_reloj_sys.Text
            ' The same word "Dos" is passed straight to Reiniciar_Tiempo in the resume branch, so
            ' the name sent for this PC is the same on start and resume.
            nombrePc = "Dos"
            xHora_Ingreso = Lbl_HI_pc2.Text
            Panelpc2.BackColor = Color.LawnGreen
            ' xCantidad is not assigned in this handler. It is sent with whatever value the
            ' form-level field holds after Calcular_Importe_Iniciar, not with the text of
            ' cantidad2.
            controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

            Timer2.Enabled = True
            Timer2.Start()

            ' xEstado becomes "Cancelado" when chk_canldopc2 is ticked and "Pendiente" otherwise.
            ' It is assigned before the registration calls below.
            If Me.chk_canldopc2.Checked = True Then
                xEstado = "Cancelado"
            Else
                xEstado = "Pendiente"
            End If

            ' band2 is 0 until the first entry for PC two has been written and 1 afterwards. Any
            ' other value skips both branches, and nothing is recorded.
            If band2 = 0 Then
                Generar_IdPedido()
                ' The new code is copied to the label before Registrar_Ingreso, because after a
                ' successful write xCodigo_Reg is empty and the label is what later starts pass to
                ' Registrar_Detalle_Ingreso.
                Lbl_idreg_pc2.Text = xCodigo_Reg
                Registrar_Ingreso()
                ' Set only when the entry was written (Registrar_Ingreso then clears xCodigo_Reg), so
                ' every later start on this PC becomes a detail of that entry.
                If xCodigo_Reg = "" Then band2 = 1
            ElseIf band2 = 1 Then
                ' Later starts use the code kept in Lbl_idreg_pc2 rather than xCodigo_Reg, which
                ' the first write emptied and which the other PCs also overwrite.
                Registrar_Detalle_Ingreso(Lbl_idreg_pc2.Text)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same flow as PC "Dos", applied to PC "Tres" with Cantidad3, Timer3 and band3. A resume is
    ''' taken when Banderita3 is "Pausado" and shows a confirmation message.
    ''' </summary>
    Private Sub Btn_startpc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc3.Click
        Dim controllerTiempo As New Enviar_Comandos
        '-------------------- RESTRICCIONES DE TIEMPO ------------------------------
        If Cantidad3.Text = "" Or Not IsNumeric(Cantidad3.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad3.Focus()
            Exit Sub
        End If

        ' Exactly 1 or a negative value is rejected, as for PC two; a number must be present here
        ' even when the click only resumes.
        If Cantidad3.Text = 1 Or Cantidad3.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad3.Text = ""
            Cantidad3.Focus()
            Exit Sub
        End If

        If Cantidad3.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad3.Text = ""
            Cantidad3.Focus()
            Exit Sub
        End If



            '--------------- REINICIAR EL TIEMPO DE PC03 DESDE CERO -------------------------------------
            If Banderita3 = "Pausado" Then
                ' Banderita3 is cleared before the restart is sent, so a second click opens a new
                ' session with a fresh calculation and counter reset.
                Banderita3 = ""
                controllerTiempo.Reiniciar_Tiempo("Tres")
                Timer3.Start()
                Me.Mostrar_Mensaje_Bueno("Se Ha Reiniciado el Tiempo")
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad3.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC03 --------------------------------------------
                lbl_Pc03_TotalMinuto.Text = "00"
                ' Reached only when Calcular_Importe_Iniciar accepted Cantidad3.Text; a failure
                ' returns before any label or counter of PC three is touched.
                Banderita3 = ""
                Minuto3 = "00"
                Segundo3 = "00"
                Hora3 = "00"
                Lbl_cro_pc3.Text = "00:00:00"
                Lbl_HI_pc3.Text = Lbl_reloj_sys.Text
                nombrePc = "Tres"
                xHora_Ingreso = Lbl_HI_pc3.Text
                Panelpc3.BackColor = Color.LawnGreen
                ' Sends "Tres" with the shared xCantidad, after nombrePc and xHora_Ingreso have
                ' been set for this PC.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer3.Enabled = True
                Timer3.Start()

                If Me.chk_canldopc3.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If

                ' band3 follows the same rule as band2: a fresh entry while it is 0, a detail row
                ' while it is 1, and nothing otherwise.
                If band3 = 0 Then
                    Generar_IdPedido()
                    ' The label keeps the code, because Registrar_Ingreso empties xCodigo_Reg when
                    ' the write succeeds.
                    Lbl_idreg_pc3.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band3 = 1
                ElseIf band3 = 1 Then
                    ' Passes the code kept in Lbl_idreg_pc3, so later sessions attach to the first
                    ' entry made for PC three.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc3.Text)
                End If
            End If

    End Sub

    ''' <summary>
    ''' Same flow for PC "Cuatro". Resume is taken when the flag is "Pausado", and it shows no
    ''' message.
    ''' </summary>
    Private Sub Btn_startpc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc4.Click
        ' Created before validation, like the other handlers, but used only after all three checks
        ' pass.
        Dim controllerTiempo As New Enviar_Comandos
        '--------------------RESTRICCIONES DE TIEMPO ---------------------------------------------
        If Cantidad4.Text = "" Or Not IsNumeric(Cantidad4.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad4.Focus()
            Exit Sub
        End If

        If Cantidad4.Text = 1 Or Cantidad4.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad4.Text = ""
            Cantidad4.Focus()
            Exit Sub
        End If

        If Cantidad4.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad4.Text = ""
            Cantidad4.Focus()

            Exit Sub
        End If



            '--------------- REINICIAR EL TIEMPO DE PC04 DESDE CERO -------------------------------------
            If Banderita4 = "Pausado" Then
                ' The resume sends "Cuatro" and restarts Timer4 before the flag is cleared; the
                ' counters are left as they are.
                controllerTiempo.Reiniciar_Tiempo("Cuatro")
                Timer4.Start()
                Banderita4 = ""
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad4.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC04 --------------------------------------------
                lbl_Pc04_TotalMinuto.Text = "00"
                Banderita4 = ""
                Minuto4 = "00"
                Segundo4 = "00"
                Hora4 = "00"
                Lbl_cro_pc4.Text = "00:00:00"
                Lbl_HI_pc4.Text = Lbl_reloj_sys.Text
                nombrePc = "Cuatro"
                xHora_Ingreso = Lbl_HI_pc4.Text
                Panelpc4.BackColor = Color.LawnGreen
                ' Sends "Cuatro" with the shared xCantidad once the display has been reset and the
                ' panel turned green.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer4.Enabled = True
                Timer4.Start()

                If Me.chk_canldopc4.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If

                ' A fresh entry is written only while band4 is 0; band4 moves to 1 only when
                ' xCodigo_Reg comes back empty from the write.
                If band4 = 0 Then
                    Generar_IdPedido()
                    Lbl_idreg_pc4.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band4 = 1
                ElseIf band4 = 1 Then
                    ' Uses the code shown in Lbl_idreg_pc4, written on the first start, since
                    ' xCodigo_Reg no longer holds it.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc4.Text)
                End If
            End If

    End Sub

    ''' <summary>
    ''' Same flow for PC "Cinco". Resume is taken when the flag is "Pausado".
    ''' </summary>
    Private Sub Btn_startpc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc5.Click
        Dim controllerTiempo As New Enviar_Comandos
        '----------------------- RESTRICCIONES DE TIEMPOS --------------------------------
        If Cantidad5.Text = "" Or Not IsNumeric(Cantidad5.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad5.Focus()
            Exit Sub
        End If

        If Cantidad5.Text = 1 Or Cantidad5.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad5.Text = ""
            Cantidad5.Focus()
            Exit Sub
        End If

        If Cantidad5.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad5.Text = ""
            Cantidad5.Focus()

            Exit Sub
        End If


            '--------------- REINICIAR EL TIEMPO DE PC05 DESDE CERO -------------------------------------
            If Banderita5 = "Pausado" Then
                ' The resume sends "Cinco" and restarts Timer5 without showing a message, then
                ' clears Banderita5 so the next click takes the new-session branch.
                controllerTiempo.Reiniciar_Tiempo("Cinco")
                Timer5.Start()
                Banderita5 = ""
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad5.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC05 --------------------------------------------
                lbl_Pc05_TotalMinuto.Text = "00"
                Banderita5 = ""
                Minuto5 = "00"
                Segundo5 = "00"
                Hora5 = "00"
                Lbl_cro_pc5.Text = "00:00:00"
                Lbl_HI_Pc5.Text = Lbl_reloj_sys.Text
                nombrePc = "Cinco"
                xHora_Ingreso = Lbl_HI_Pc5.Text
                Panelpc5.BackColor = Color.LawnGreen
                ' Sends "Cinco" with xCantidad after the start time and name have been stored in
                ' the shared fields.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer5.Enabled = True
                Timer5.Start()

                If Me.chk_canldopc5.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If

                ' band5 decides between a fresh entry and a detail row for PC five, as for the
                ' other PCs.
                If band5 = 0 Then
                    Generar_IdPedido()
                    Lbl_idreg_pc5.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band5 = 1
                ElseIf band5 = 1 Then
                    ' Attaches this session to the code kept in Lbl_idreg_pc5 from the first
                    ' entry.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc5.Text)
                End If
            End If

    End Sub

    ''' <summary>
    ''' Same flow for PC "Seis", except that the resume branch is taken when Banderita6 equals
    ''' "reiniciar" rather than "Pausado"; any other flag value opens a new session.
    ''' </summary>
    Private Sub Btn_startpc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc6.Click
        Dim controllerTiempo As New Enviar_Comandos
        '---------------- RESTRICCIONES DE TIEMPO ------------------------------
        If Cantidad6.Text = "" Or Not IsNumeric(Cantidad6.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad6.Focus()
            Exit Sub
        End If

        If Cantidad6.Text = 1 Or Cantidad6.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad6.Text = ""
            Cantidad6.Focus()
            Exit Sub
        End If

        If Cantidad6.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad6.Text = ""
            Cantidad6.Focus()

            Exit Sub
        End If


            '---------------- REINICIAR EL TIEMPO DE PC06 DESDE CERO -------------------------------------
            If Banderita6 = "reiniciar" Then
                ' Timer6 is restarted before Reiniciar_Tiempo is sent, the reverse of the order
                ' used for PCs two to five. No message is shown.
                Timer6.Start()
                controllerTiempo.Reiniciar_Tiempo("Seis")
                Banderita6 = ""
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad6.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC06 --------------------------------------------
                lbl_Pc06_TotalMinuto.Text = "00"
                Banderita6 = ""
                Minuto6 = "00"
                Segundo6 = "00"
                Hora6 = "00"
                Lbl_cro_pc6.Text = "00:00:00"
                Lbl_HI_pc6.Text = Lbl_reloj_sys.Text
                nombrePc = "Seis"
                xHora_Ingreso = Lbl_HI_pc6.Text
                Panelpc6.BackColor = Color.LawnGreen
                ' Sends "Seis" with the shared xCantidad once the display for PC six is reset.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer6.Enabled = True
                Timer6.Start()

                If Me.chk_canldopc6.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If

                ' band6 is 0 for the first start; it moves to 1 only when Registrar_Ingreso has
                ' emptied xCodigo_Reg.
                If band6 = 0 Then
                    Generar_IdPedido()
                    Lbl_idreg_pc6.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band6 = 1
                ElseIf band6 = 1 Then
                    ' Later starts record a detail under the code shown in Lbl_idreg_pc6.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc6.Text)
                End If
            End If

    End Sub

    ''' <summary>
    ''' Same flow for PC "Siete"; a resume is taken when Banderita7 equals "reiniciar".
    ''' </summary>
    Private Sub Btn_startpc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc7.Click
        Dim controllerTiempo As New Enviar_Comandos
        '----------------- RESTRICCIONES DE TIEMPO ------------------------------
        If Cantidad7.Text = "" Or Not IsNumeric(Cantidad7.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad7.Focus()
            Exit Sub
        End If

        If Cantidad7.Text = 1 Or Cantidad7.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad7.Text = ""
            Cantidad7.Focus()
            Exit Sub
        End If

        If Cantidad7.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad7.Text = ""
            Cantidad7.Focus()
            Exit Sub
        End If


            '--------------- REINICIAR EL TIEMPO DE PC07 DESDE CERO -------------------------------------
            If Banderita7 = "reiniciar" Then
                ' Restarts Timer7 and sends the restart for "Siete" without recalculating the
                ' amount or touching the counters.
                Timer7.Start()
                controllerTiempo.Reiniciar_Tiempo("Siete")
                Banderita7 = ""
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad7.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC07 --------------------------------------------
                lbl_Pc07_TotalMinuto.Text = "00"
                Banderita7 = ""
                Minuto7 = "00"
                Segundo7 = "00"
                Hora7 = "00"
                Lbl_cro_pc7.Text = "00:00:00"
                Lbl_HI_pc7.Text = Lbl_reloj_sys.Text
                nombrePc = "Siete"
                xHora_Ingreso = Lbl_HI_pc7.Text
                Panelpc7.BackColor = Color.LawnGreen
                ' Sends "Siete" with xCantidad; the panel has already turned green and the
                ' chronometer label reads 00:00:00.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer7.Enabled = True
                Timer7.Start()

                If Me.chk_canldopc7.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If


                ' band7 selects a fresh entry while 0 and a detail row while 1; other values
                ' record nothing.
                If band7 = 0 Then
                    Generar_IdPedido()
                    Lbl_idreg_pc7.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band7 = 1
                ElseIf band7 = 1 Then
                    ' Uses the code kept in Lbl_idreg_pc7, because xCodigo_Reg is shared and
                    ' emptied after the first write.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc7.Text)
                End If
            End If

    End Sub

    ''' <summary>
    ''' Same flow for PC "Ocho"; a resume is taken when Banderita8 equals "reiniciar".
    ''' </summary>
    Private Sub Btn_startpc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc8.Click
        Dim controllerTiempo As New Enviar_Comandos
        '----------------------RESTRICCIONES DE TIEMPO -----------------------------
        If Cantidad8.Text = "" Or Not IsNumeric(Cantidad8.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad8.Focus()
            Exit Sub
        End If

        If Cantidad8.Text = 1 Or Cantidad8.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad8.Text = ""
            Cantidad8.Focus()
            Exit Sub
        End If

        If Cantidad8.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad8.Text = ""
            Cantidad8.Focus()

            Exit Sub
        End If


            '--------------- REINICIAR EL TIEMPO DE PC08 DESDE CERO -------------------------------------
            If Banderita8 = "reiniciar" Then
                ' Restarts Timer8 first, then sends the restart for "Ocho", and clears the flag so
                ' the next click opens a new session.
                Timer8.Start()
                controllerTiempo.Reiniciar_Tiempo("Ocho")
                Banderita8 = ""
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad8.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC08 --------------------------------------------
                lbl_Pc08_TotalMinuto.Text = "00"
                Banderita8 = ""
                Minuto8 = "00"
                Segundo8 = "00"
                Hora8 = "00"
                Lbl_cro_pc8.Text = "00:00:00"
                Lbl_HI_pc8.Text = Lbl_reloj_sys.Text
                nombrePc = "Ocho"
                xHora_Ingreso = Lbl_HI_pc8.Text
                Panelpc8.BackColor = Color.LawnGreen
                ' Sends "Ocho" with xCantidad after nombrePc and xHora_Ingreso have been set for
                ' PC eight.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer8.Enabled = True
                Timer8.Start()

                If Me.chk_canldopc8.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If

                ' A fresh entry is written while band8 is 0; band8 becomes 1 only when the write
                ' empties xCodigo_Reg.
                If band8 = 0 Then
                    Generar_IdPedido()
                    Lbl_idreg_pc8.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band8 = 1
                ElseIf band8 = 1 Then
                    ' Attaches later sessions of PC eight to the code shown in Lbl_idreg_pc8.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc8.Text)
                End If
            End If


    End Sub


    ''' <summary>
    ''' Same flow for PC "Diez"; a resume is taken when Banderita10 equals "reiniciar". It is
    ''' declared before PC nine's handler, which has no effect because each handler is bound to its
    ''' button through Handles.
    ''' </summary>
    Private Sub Btn_startpc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc10.Click
        Dim controllerTiempo As New Enviar_Comandos
        '------------------ RESTRICCION DE TIEMPO ---------------------------------------------
        If Cantidad10.Text = "" Or Not IsNumeric(Cantidad10.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad10.Focus()
            Exit Sub
        End If

        If Cantidad10.Text = 1 Or Cantidad10.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad10.Text = ""
            Cantidad10.Focus()
            Exit Sub
        End If

        If Cantidad10.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad10.Text = ""
            Cantidad10.Focus()

            Exit Sub
        End If


            '--------------- REINICIAR EL TIEMPO DE PC010 DESDE CERO -------------------------------------
            If Banderita10 = "reiniciar" Then
                ' Restarts Timer10 and sends the restart for "Diez"; the amount and counters are
                ' left as they are.
                Timer10.Start()
                controllerTiempo.Reiniciar_Tiempo("Diez")
                Banderita10 = ""
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad10.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC010 -------------------------------------
                lbl_Pc10_TotalMinuto.Text = "00"
                Banderita10 = ""
                Minuto10 = "00"
                Segundo10 = "00"
                Hora10 = "00"
                Lbl_cro_pc10.Text = "00:00:00"
                Lbl_HI_pc10.Text = Lbl_reloj_sys.Text
                nombrePc = "Diez"
                xHora_Ingreso = Lbl_HI_pc10.Text
                Panelpc10.BackColor = Color.LawnGreen

                ' Sends "Diez" with the shared xCantidad after the display for PC ten has been
                ' reset.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer10.Enabled = True
                Timer10.Start()

                If Me.chk_canldopc10.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If

                ' band10 follows the same first-entry-then-detail rule as the other PCs.
                If band10 = 0 Then
                    Generar_IdPedido()
                    Lbl_idreg_pc10.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band10 = 1
                ElseIf band10 = 1 Then
                    ' Passes the code kept in Lbl_idreg_pc10 from the first successful write.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc10.Text)
                End If
            End If


    End Sub

    ''' <summary>
    ''' Same flow for PC "Nueve"; a resume is taken when Banderita9 equals "reiniciar".
    ''' </summary>
    Private Sub Btn_startpc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_startpc9.Click
        Dim controllerTiempo As New Enviar_Comandos
        '-------------------RESTRICCION DE TIEMPOS ---------------------------------------
        If Cantidad9.Text = "" Or Not IsNumeric(Cantidad9.Text) Then
            MsgBox("Ingrese la Cantidad de Tiempo a Asigar al Cliente", MsgBoxStyle.Critical, "Info del Sistema")
            Cantidad9.Focus()
            Exit Sub
        End If

        If Cantidad9.Text = 1 Or Cantidad9.Text < 0 Then
            MsgBox("El tiempo Minimo es de 2 Minutos,", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad9.Text = ""
            Cantidad9.Focus()
            Exit Sub
        End If

        If Cantidad9.Text > 60 Then
            MsgBox("El Tiempo Máximo es de 60 Minutos", MsgBoxStyle.Information, "Info Cyber Control")
            Cantidad9.Text = ""
            Cantidad9.Focus()

            Exit Sub
        End If


            '---------------REINICIAR EL TIEMPO DE PC09 DESDE CERO -------------------------------------
            If Banderita9 = "reiniciar" Then
                ' Restarts Timer9 before sending the restart for "Nueve", then clears the flag so
                ' the next valid click opens a new session.
                Timer9.Start()
                controllerTiempo.Reiniciar_Tiempo("Nueve")
                Banderita9 = ""
            Else
                '----------------- CALCULOS DE IMPORTE INICIAL --------------------
                If Not Me.Calcular_Importe_Iniciar(Cantidad9.Text) Then Exit Sub
                '------------------------ MOSTRAR DATOS DE PC09 -------------------------------------
                lbl_Pc09_TotalMinuto.Text = "00"
                Banderita9 = ""
                Minuto9 = "00"
                Segundo9 = "00"
                Hora9 = "00"
                Lbl_cro_pc9.Text = "00:00:00"
                Lbl_HI_pc9.Text = Lbl_reloj_sys.Text
                nombrePc = "Nueve"
                xHora_Ingreso = Lbl_HI_pc9.Text
                Panelpc9.BackColor = Color.LawnGreen
                ' Sends "Nueve" with xCantidad once PC nine's counters, labels and panel have been
                ' reset.
                controllerTiempo.Enviar_Tiempo(nombrePc, xCantidad)

                Timer9.Enabled = True
                Timer9.Start()

                If Me.chk_canldopc9.Checked = True Then
                    xEstado = "Cancelado"
                Else
                    xEstado = "Pendiente"
                End If

                ' band9 is 0 until the first entry for PC nine is written and 1 after; other
                ' values skip recording.
                If band9 = 0 Then
                    Generar_IdPedido()
                    Lbl_idreg_pc9.Text = xCodigo_Reg
                    Registrar_Ingreso()
                    If xCodigo_Reg = "" Then band9 = 1
                ElseIf band9 = 1 Then
                    ' Later sessions of PC nine are recorded as details under the code shown in
                    ' Lbl_idreg_pc9.
                    Registrar_Detalle_Ingreso(Lbl_idreg_pc9.Text)
                End If
            End If


    End Sub

End Class
