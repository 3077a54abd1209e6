' Handles the operator side of the sixteen client stations on the main form. Enter in a quantity
' box fires that station's start button, and the per-station extra-product and charge buttons open
' dialogs fed with the station's open order code. Shared buttons open the lock, unlock, shut down,
' log off and restart dialogs, setting any fields those dialogs read before ShowDialog. One timer
' keeps a clock label; the other counts ticks and every fourth tick reads the shared chat file,
' shows any client message in Frm_Enviar_Mensaje and then overwrites the file with the "null[null"
' marker. Leer_Status_Pc separately sets each station's icon from a per-station status text file.
Imports System.IO

Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the sixteen KeyDown handlers passes its text box and KeyEventArgs to the matching
    ''' start button's Click handler, so Enter in a quantity box acts as a click; that handler then
    ''' receives the text box, not the button, as sender.
    ''' </summary>
    Private Sub Cantidad1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cantidad1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc1_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cantidad2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc2_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad3.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc3_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad4.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc4_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad5.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc5_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad6.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc6_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad7.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc7_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad8.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc8_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad9.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc9_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad10.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc10_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad11.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc11_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad12.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc12_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad13.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc13_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad14.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc14_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad15.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc15_Click(sender, e)
        End If
    End Sub
    Private Sub Cantidad16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cantidad16.KeyDown
        If e.KeyCode = Keys.Enter Then
            Btn_startpc16_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Shows the system time in the "00:00:00" form the entry-time labels take from it.
    ''' </summary>
    Private Sub Tmr_Hora_Sys_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tmr_Hora_Sys.Tick
        Lbl_reloj_sys.Text = Now.ToString("HH:mm:ss")
    End Sub

    ''' <summary>
    ''' The station words in station order, as the start buttons record them in nombrePc.
    ''' </summary>
    Private Nombres_Pc() As String = {"Uno", "Dos", "Tres", "Cuatro", "Cinco", "Seis", "Siete", "Ocho", "Nueve", "Diez", "Once", "Doce", "Trece", "Catorce", "Quince", "Dieciseis"}

    ''' <summary>
    ''' The open order code of station xPc, kept in its Lbl_idreg_pc label while its band is 1. A
    ''' station with no open order gets the bad-news message and "".
    ''' </summary>
    Private Function Pedido_Abierto_Pc(ByVal xPc As Integer) As String
        ' The band fields are copied into a new array on each call so a station maps to its flag
        ' by index xPc - 1: station 1 reads band1, station 16 reads band16, and a number outside 1
        ' to 16 throws IndexOutOfRangeException.
        Dim xBand() As Integer = {band1, band2, band3, band4, band5, band6, band7, band8, band9, band10, band11, band12, band13, band14, band15, band16}
        If xBand(xPc - 1) = 0 Then
            ' PadLeft gives two digits, so station 7 appears as [07] in the message.
            Mostrar_Mensaje_Malo("La Cabina [" & xPc.ToString.PadLeft(2, "0"c) & "] no tiene un Pedido Abierto")
            Return ""
        End If
        ' Controls.Find with True also searches nested containers, so the label may sit inside a
        ' panel; the first match is used, and (0) needs at least one control with that name.
        Return Controls.Find("Lbl_idreg_pc" & xPc, True)(0).Text
    End Function

    ''' <summary>
    ''' Adds an extra product to the station's open order; the station number ends the button's
    ''' name ("Btn_MasIngresopc7" is station 7).
    ''' </summary>
    Private Sub Btn_MasIngresopc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Btn_MasIngresopc1.Click, Btn_MasIngresopc2.Click, Btn_MasIngresopc3.Click, Btn_MasIngresopc4.Click, Btn_MasIngresopc5.Click, Btn_MasIngresopc6.Click, _
            Btn_MasIngresopc7.Click, Btn_MasIngresopc8.Click, Btn_MasIngresopc9.Click, Btn_MasIngresopc10.Click, Btn_MasIngresopc11.Click, Btn_MasIngresopc12.Click, _
            Btn_MasIngresopc13.Click, Btn_MasIngresopc14.Click, Btn_MasIngresopc15.Click, Btn_MasIngresopc16.Click
        ' Mid is one-based and "Btn_MasIngresopc" has 16 characters, so the number starts at
        ' character 17: "Btn_MasIngresopc7" gives "7" and "Btn_MasIngresopc16" gives "16". sender
        ' is typed Object, so .Name is resolved late bound at run time.
        Dim xPc As Integer = CInt(Mid(sender.Name, 17))
        Dim xId_Ped As String = Pedido_Abierto_Pc(xPc)
        ' An empty code means Pedido_Abierto_Pc has already shown the message, so the dialog is
        ' not opened.
        If xId_Ped = "" Then Exit Sub
        ' The values go onto the default form instance before ShowDialog, so they are already in
        ' place when the dialog loads.
        Frm_Add_Masdetalle.Txt_CodEdit.Text = xId_Ped
        Frm_Add_Masdetalle.lbl_nompc.Text = Nombres_Pc(xPc - 1)
        Frm_Add_Masdetalle.Mas_consumo = "Si"
        ' Frm_Filtro_Smart is shown first and hidden only after ShowDialog returns, because
        ' ShowDialog blocks until the dialog closes; it is therefore visible exactly while the
        ' dialog is open.
        Frm_Filtro_Smart.Show()
        Frm_Add_Masdetalle.ShowDialog()
        Frm_Filtro_Smart.Hide()
    End Sub

    ''' <summary>
    ''' Shows the station's open order to charge it. Frm_Ver_Consumo reads the order code in its
    ''' Load, frees the station named in lbl_nroPc after the charge, and its time edit reads the
    ''' minutes used and the hourly price.
    ''' </summary>
    Private Sub Btn_VerConsumopc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Btn_VerConsumopc1.Click, Btn_VerConsumopc2.Click, Btn_VerConsumopc3.Click, Btn_VerConsumopc4.Click, Btn_VerConsumopc5.Click, Btn_VerConsumopc6.Click, _
            Btn_VerConsumopc7.Click, Btn_VerConsumopc8.Click, Btn_VerConsumopc9.Click, Btn_VerConsumopc10.Click, Btn_VerConsumopc11.Click, Btn_VerConsumopc12.Click, _
            Btn_VerConsumopc13.Click, Btn_VerConsumopc14.Click, Btn_VerConsumopc15.Click, Btn_VerConsumopc16.Click
        ' "Btn_VerConsumopc" also has 16 characters, so the same offset 17 yields the station
        ' number.
        Dim xPc As Integer = CInt(Mid(sender.Name, 17))
        Dim xId_Ped As String = Pedido_Abierto_Pc(xPc)
        If xId_Ped = "" Then Exit Sub
        Frm_Ver_Consumo.Lbl_Cod.Text = xId_Ped
        Frm_Ver_Consumo.lbl_nroPc.Text = Nombres_Pc(xPc - 1)
        ' The minutes label name uses a two-digit station number: station 7 reads
        ' "lbl_Pc07_TotalMinuto" and station 12 reads "lbl_Pc12_TotalMinuto".
        Frm_Ver_Consumo.lbl_Cant_Mnts_Libre.Text = Controls.Find("lbl_Pc" & xPc.ToString.PadLeft(2, "0"c) & "_TotalMinuto", True)(0).Text
        Frm_Ver_Consumo.lbl_costo_Internet.Text = Lbl_Precioxhora.Text
        Frm_Filtro_Smart.Show()
        Frm_Ver_Consumo.ShowDialog()
        Frm_Filtro_Smart.Hide()
    End Sub
    ''' <summary>
    ''' The unlock and lock buttons open their own dialogs with no fields set beforehand.
    ''' </summary>
    Private Sub DeBloquearPcCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_DeBloquearPcCliente.Click
        Frm_Filtro_Smart.Show()
        Frm_DesbloquearPc.ShowDialog()
        Frm_Filtro_Smart.Hide()
    End Sub

    Private Sub BloquearPcCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_BloquearPcCliente.Click
        Frm_Filtro_Smart.Show()
        Frm_BloquearPc.ShowDialog()
        Frm_Filtro_Smart.Hide()
    End Sub

    Private Sub Bt_ApagarPcCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ApagarPcCliente.Click
        Frm_Filtro_Smart.Show()
        ' Frm_ApagarPc serves three actions told apart by TipoVentana ("apagar", "csesion" or
        ' "reini"). The default instance keeps the last values, so each button sets both the title
        ' and TipoVentana before every ShowDialog.
        Frm_ApagarPc.lbl_titulo.Text = "Apagar PC Cliente"
        Frm_ApagarPc.TipoVentana = "apagar"
        Frm_ApagarPc.ShowDialog()
        Frm_Filtro_Smart.Hide()

    End Sub

    Private Sub Bt_CerrarSecionPcCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_CerrarSecionPcCliente.Click
        Frm_Filtro_Smart.Show()
        Frm_ApagarPc.lbl_titulo.Text = "Cerrar Sesion en PC"
        Frm_ApagarPc.TipoVentana = "csesion"
        Frm_ApagarPc.ShowDialog()
        Frm_Filtro_Smart.Hide()

    End Sub

    Private Sub Bt_ReiniciarPcCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ReiniciarPcCliente.Click
        Frm_Filtro_Smart.Show()
        Frm_ApagarPc.lbl_titulo.Text = "Reiniciar PC cliente"
        Frm_ApagarPc.TipoVentana = "reini"
        Frm_ApagarPc.ShowDialog()
        Frm_Filtro_Smart.Hide()
    End Sub

    Private Sub tmr_leer_Msm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_leer_Msm.Tick
        ' SegunMensaje runs 1, 2, 3, 0 and repeats, because it is reset as soon as it reaches 4.
        SegunMensaje += 1
        If SegunMensaje = 4 Then
            SegunMensaje = 0
        End If

        ' PadLeft(2) makes the text " 3" rather than "3".
        lbl_leerMens.Text = SegunMensaje.ToString.PadLeft(2)
        lbl_leerMens.Refresh()

        ' The label text is compared with the number 3 by late-bound conversion, which ignores the
        ' leading space, so the chat file is read on every fourth tick.
        If lbl_leerMens.Text = 3 Then
            leerMensaje_cliente()
        End If
        If lbl_leerMens.Text = 2 Then
        End If
    End Sub
    ''' <summary>
    ''' Splits the chat file text at "[" and treats the first piece as the message and the second as
    ''' the station number; any further pieces are counted but ignored. A message is shown only when
    ''' both pieces are present and neither is "null" or "0" after trimming. For "Hola[3" the window
    ''' shows "Dice: Hola" and the title "PC CLEINTE Nº: 3".
    ''' </summary>
    Sub leerMensaje_cliente()
        Try
            Dim strLine As String
            Dim corrid2 As Integer
            Dim strs As String
            Dim ArrStrText() As String
            Dim strContact As String

            ' With no file there is nothing to read, and no marker file is written either.
            If Not System.IO.File.Exists("C:\Users\Public\VeldeBex\PcChat.txt") Then

            Else
                ' Desviar_Mensajede_chat writes the marker with WriteLine, so the file holds
                ' "null[null" plus a line break; Trim removes the break so the comparison matches,
                ' and an untouched file is skipped without parsing or rewriting.
                lbl_ruta_desvio.Text = My.Computer.FileSystem.ReadAllText("C:\Users\Public\VeldeBex\PcChat.txt")
                If lbl_ruta_desvio.Text.Trim.ToString = "null[null".ToString Then
                    Exit Sub
                End If
                ' The file is read again here, and this second text is the one that gets parsed.
                strLine = My.Computer.FileSystem.ReadAllText("C:\Users\Public\VeldeBex\PcChat.txt")
                strs = strLine
                ' Text with no "[" gives a single piece, so no station number is found and nothing
                ' is shown; a "[" inside the message text would shift the pieces.
                ArrStrText = strs.Split("[")
                corrid2 = 0
                For Each strContact In ArrStrText
                    If corrid2 = 0 Then
                        ' parteuno, partedos and SiHayMensje are form-level fields rather than
                        ' locals. SiHayMensje is cleared only after a message is shown, so a flag
                        ' set here carries into a later call if the second piece is rejected.
                        parteuno = strContact
                        If parteuno.ToString.Trim = "null" Then
                            ' GoTo siguientePc skips the flag assignment and lands at the end of
                            ' this branch; control then reaches siguientePc2 and the counter.
                            GoTo siguientePc
                        End If
                        If parteuno.ToString.Trim = "0" Then
                            GoTo siguientePc
                        End If
                        SiHayMensje = "si"
siguientePc:
                    ElseIf corrid2 = 1 Then
                        partedos = strContact
                        If partedos.ToString.Trim = "null" Then
                            ' A rejected station number jumps straight to the counter, leaving
                            ' parteuno and SiHayMensje as they are.
                            GoTo siguientePc2
                        End If
                        If partedos.ToString.Trim = "0" Then
                            GoTo siguientePc2
                        End If
                        If SiHayMensje = "si" Then

                            ' lbl_Nro_Msm counts messages shown in the chat window. At 0 the
                            ' message text is replaced and lbl_quienInicia is set to "cliente";
                            ' later messages are appended on new lines.
                            If Frm_Enviar_Mensaje.lbl_Nro_Msm.Text = 0 Then
                                Frm_Enviar_Mensaje.lbl_quienInicia.Text = "cliente"
                                Frm_Enviar_Mensaje.lbl_mensaje_Cliente.Text = "Dice: " & parteuno
                            Else
                                Frm_Enviar_Mensaje.lbl_mensaje_Cliente.Text = Frm_Enviar_Mensaje.lbl_mensaje_Cliente.Text & vbCrLf & "Dice: " & parteuno
                            End If

                            ' partedos goes to the labels untrimmed, so any spaces or line break
                            ' around the station number in the file also appear in the title.
                            Frm_Enviar_Mensaje.lbl_Num_PC.Text = partedos
                            Frm_Enviar_Mensaje.lbl_mensaje_Cliente.Visible = True
                            ' Text += 1 relies on late-bound conversion: the text is read as a
                            ' number, incremented and stored back as text, so "2" becomes "3".
                            Frm_Enviar_Mensaje.lbl_Nro_Msm.Text += 1
                            Frm_Enviar_Mensaje.lbl_titulo.Text = "PC CLEINTE Nº: " & partedos
                            Frm_Enviar_Mensaje.TabControl1.SelectedIndex = 1
                            Tocar_Audio_Nuevo_Mensaje()
                            ' Show is modeless, so the timer keeps polling while the chat window
                            ' stays open.
                            Frm_Enviar_Mensaje.Show()

                            SiHayMensje = ""
                            partedos = ""
                            parteuno = ""
                        End If
                    End If
siguientePc2:
                    corrid2 += 1

                Next
                ' Writing the marker after parsing keeps the same message from being shown on the
                ' next read, and it also clears text that was rejected.
                Desviar_Mensajede_chat()
            End If

        Catch ex As Exception
            ' Any failure, such as an IOException from reading a file another process holds open,
            ' is shown in a message box, and the chat file is left as it was because the rewrite
            ' is skipped.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the icons in PictureBox1 to PictureBox16 from each station's status file. "Online"
    ''' gives the online image, while "OffLine" and a missing file both give the offline image. Any
    ''' other text leaves the current image unchanged.
    ''' </summary>
    Sub Leer_Status_Pc()
        Dim pc_num_status As String = ""
        Dim strLine As String
        Dim pc_nom_status As Integer
        Try
            ' The If chain produces the same words as Nombres_Pc; station 3, for example, looks
            ' for "TresStatus.txt".
            For pc_nom_status = 1 To 16
                If pc_nom_status = 1 Then
                    pc_num_status = "Uno"
                ElseIf pc_nom_status = 2 Then
                    pc_num_status = "Dos"
                ElseIf pc_nom_status = 3 Then
                    pc_num_status = "Tres"
                ElseIf pc_nom_status = 4 Then
                    pc_num_status = "Cuatro"
                ElseIf pc_nom_status = 5 Then
                    pc_num_status = "Cinco"
                ElseIf pc_nom_status = 6 Then
                    pc_num_status = "Seis"
                ElseIf pc_nom_status = 7 Then
                    pc_num_status = "Siete"
                ElseIf pc_nom_status = 8 Then
                    pc_num_status = "Ocho"
                ElseIf pc_nom_status = 9 Then
                    pc_num_status = "Nueve"
                ElseIf pc_nom_status = 10 Then
                    pc_num_status = "Diez"
                ElseIf pc_nom_status = 11 Then
                    pc_num_status = "Once"
                ElseIf pc_nom_status = 12 Then
                    pc_num_status = "Doce"
                ElseIf pc_nom_status = 13 Then
                    pc_num_status = "Trece"
                ElseIf pc_nom_status = 14 Then
                    pc_num_status = "Catorce"
                ElseIf pc_nom_status = 15 Then
                    pc_num_status = "Quince"
                ElseIf pc_nom_status = 16 Then
                    pc_num_status = "Dieciseis"
                End If

                ' The existence check uses Ruta_Folder and the read the fixed public folder: the
                ' same folder.
                If System.IO.File.Exists(Ruta_Folder.Trim.ToString & "\" & pc_num_status.Trim.ToString & "Status.txt") Then
                    ' The comparisons below trim the file text, so a trailing line break in the
                    ' status file still matches.
                    strLine = My.Computer.FileSystem.ReadAllText("C:\Users\Public\VeldeBex\" & pc_num_status.ToString & "Status.txt")
                    If pc_num_status = "Uno" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox1.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox1.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Dos" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox2.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox2.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Tres" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox3.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox3.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Cuatro" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox4.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox4.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Cinco" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox5.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox5.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Seis" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox6.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox6.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Siete" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox7.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox7.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Ocho" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox8.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox8.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Nueve" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox9.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox9.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Diez" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox10.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox10.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Once" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox11.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox11.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Doce" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox12.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox12.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Trece" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox13.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox13.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Catorce" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox14.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox14.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Quince" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox15.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox15.Image = My.Resources.MiCyberOffline24
                        End If
                    ElseIf pc_num_status = "Dieciseis" Then

                        If strLine.Trim.ToString = "Online".ToString Then
                            PictureBox16.Image = My.Resources.MiCyberOnline24
                        ElseIf strLine.Trim.ToString = "OffLine".ToString Then
                            PictureBox16.Image = My.Resources.MiCyberOffline24
                        End If
                    End If
                Else
                    ' A missing status file counts as offline.
                    If pc_num_status = "Uno" Then
                        PictureBox1.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Dos" Then
                        PictureBox2.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Tres" Then
                        PictureBox3.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Cuatro" Then
                        PictureBox4.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Cinco" Then
                        PictureBox5.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Seis" Then
                        PictureBox6.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Siete" Then
                        PictureBox7.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Ocho" Then
                        PictureBox8.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Nueve" Then
                        PictureBox9.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Diez" Then
                        PictureBox10.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Once" Then
                        PictureBox11.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Doce" Then
                        PictureBox12.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Trece" Then
                        PictureBox13.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Catorce" Then
                        PictureBox14.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Quince" Then
                        PictureBox15.Image = My.Resources.MiCyberOffline24
                    ElseIf pc_num_status = "Dieciseis" Then
                        PictureBox16.Image = My.Resources.MiCyberOffline24
                    End If
                End If
            Next
        Catch ex As Exception
            ' An exception at one station shows a message and ends the loop, so the stations after
            ' it keep their previous icons for this pass.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites PcChat.txt in Ruta_Folder with the "null[null" marker. CreateDirectory does
    ''' nothing when the folder exists, and CreateText replaces any existing file, so both branches
    ''' leave the same one-line file.
    ''' </summary>
    Sub Desviar_Mensajede_chat()
        Try
            If File.Exists(Ruta_Folder & "\PcChat.txt") Then
                ' The old file is deleted before CreateText writes the new one.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\PcChat.txt")
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                ' Ruta_Folder_File is a form field, so the full path remains set after this call
                ' returns.
                Ruta_Folder_File = Ruta_Folder & "\PcChat.txt"

                Dim Fi As New System.IO.FileInfo(Ruta_Folder_File)
                Dim Sw As System.IO.StreamWriter
                Sw = System.IO.File.CreateText(Ruta_Folder_File)
                Sw.WriteLine("null[null")
                Sw.Flush()
                Sw.Close()
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Ruta_Folder_File = Ruta_Folder & "\PcChat.txt"
                Dim Fi As New System.IO.FileInfo(Ruta_Folder_File)
                Dim Sw As System.IO.StreamWriter
                Sw = System.IO.File.CreateText(Ruta_Folder_File)
                Sw.WriteLine("null[null")
                Sw.Flush()
                Sw.Close()
            End If
        Catch ex As Exception
            ' Failures here are caught and shown inside this method, so they never reach the
            ' handler in leerMensaje_cliente.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
