' Runs thirteen independent elapsed-time counters, one per station numbered 2 through 14. Each
' station has its own timer whose Tick handler advances a second, minute and hour triple held in
' form-level fields and redraws that station's HH:MM:SS label. Whenever a minute completes, the
' handler copies the minute count into a per-station total label. When that label's text equals
' the text in the station's quantity box, the handler stops its timer, calls Tocar_Alarmar, paints
' the station panel red, clears its Banderita flag, zeroes the counters and writes a per-station
' word into the shared nombrePc field. All handlers also share Lbl_Msm_1, which any of them may
' hide.
Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances station 2 by one second per tick and checks whether its requested minutes are used
    ''' up; every handler below repeats this shape with its own fields and controls. Example: at
    ''' 00:04:59 a tick makes the seconds 60, which rolls over to 00:05:00 and puts 5 in
    ''' lbl_Pc02_TotalMinuto; if cantidad2 holds 5, the session ends on this same tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        '//bye segundo
        Segundo2 = Segundo2 + 1
        ' Rollover happens in the tick that reaches 60, so the displayed seconds run from 00 to 59
        ' and the total label changes only once per minute.
        If Segundo2 = 60 Then
            Minuto2 = Minuto2 + 1
            Segundo2 = "00"
            ' The total label holds the minute count within the current hour, and it is the only
            ' value the end-of-session test below reads.
            lbl_Pc02_TotalMinuto.Text = Minuto2
        End If
        ' Checked after the minute step so that a carry from 59 to 60 minutes reaches the hours
        ' within the same tick.
        If Minuto2 = "60" Then
            Hora2 = Hora2 + 1
            Minuto2 = "00"
            ' The total label was set to 60 a moment earlier in this tick; appending 00 leaves it
            ' reading 6000 until the next minute rollover replaces it with 1.
            lbl_Pc02_TotalMinuto.Text += Minuto2
        End If
        ' Seconds equal 3 once per minute, three ticks after a start and three ticks after each
        ' rollover; because Lbl_Msm_1 is shared, any running station can hide it.
        If Segundo2 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        ' Each part is padded to two digits, so hour 1, minute 5 and second 7 become 01:05:07;
        ' ToString lets this work whether a field holds a number or the "00" string assigned on
        ' reset.
        Lbl_Cro_pc2.Text = Hora2.ToString.PadLeft(2, "0") & ":"
        Lbl_Cro_pc2.Text += Minuto2.ToString.PadLeft(2, "0") & ":"
        Lbl_Cro_pc2.Text += Segundo2.ToString.PadLeft(2, "0")
        ' Refresh repaints the label at once instead of waiting for the next paint pass.
        Lbl_Cro_pc2.Refresh()
        ' The test compares text, so it matches only when cantidad2 is written the way the minute
        ' count converts to text, for example 5 rather than 05.
        If lbl_Pc02_TotalMinuto.Text = cantidad2.Text Then
            ' Stopping first means no further tick runs for this station until its timer is
            ' started again.
            Timer2.Stop()
            Tocar_Alarmar()
            Panelpc2.BackColor = Color.Red
            ' Clearing the flag and zeroing the counters leaves the station ready to start again
            ' from 00:00:00; the total label is not reset here and keeps its last value.
            Banderita2 = ""
            Minuto2 = "00"
            Segundo2 = "00"
            Hora2 = "00"
            Lbl_Cro_pc2.Text = "00:00:00"
            ' Only station 2 restores its start button, quantity box and checkbox here; stations 3
            ' to 14 leave those controls as they are.
            Btn_startpc2.Enabled = True
            Btn_Anulrpc2.Enabled = False
            Me.cantidad2.Enabled = True
            ' nombrePc is a single field shared by all stations, so it holds the word of whichever
            ' station finished most recently.
            nombrePc = "Dos"
            chk_canldopc2.Checked = False
            chk_canldopc2.Enabled = True
            Btn_Anulrpc2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same cycle for station 3, using Segundo3, Minuto3, Hora3, Lbl_cro_pc3 and Cantidad3; when
    ''' time is up it only stops, alarms, colours the panel and resets the counters.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        '//bye segundo
        Segundo3 = Segundo3 + 1
        If Segundo3 = 60 Then
            Minuto3 = Minuto3 + 1
            Segundo3 = "00"
            lbl_Pc03_TotalMinuto.Text = Minuto3
        End If
        If Minuto3 = "60" Then
            Hora3 = Hora3 + 1
            Minuto3 = "00"
            lbl_Pc03_TotalMinuto.Text += Minuto3
        End If
        If Segundo3 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc3.Text = Hora3.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc3.Text += Minuto3.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc3.Text += Segundo3.ToString.PadLeft(2, "0")
        Lbl_cro_pc3.Refresh()
        ' Example: a Cantidad3 of 30 ends the session on the tick that moves 00:29:59 to 00:30:00.
        If lbl_Pc03_TotalMinuto.Text = Cantidad3.Text Then
            Timer3.Stop()
            Tocar_Alarmar()
            Panelpc3.BackColor = Color.Red
            Banderita3 = ""
            Minuto3 = "00"
            Segundo3 = "00"
            Hora3 = "00"
            Lbl_cro_pc3.Text = "00:00:00"
            nombrePc = "Tres"
        End If

    End Sub

    ''' <summary>
    ''' Station 4's counter, driven by Timer4 and its own Segundo4, Minuto4 and Hora4 fields.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        '//bye segundo
        Segundo4 = Segundo4 + 1
        If Segundo4 = 60 Then
            Minuto4 = Minuto4 + 1
            Segundo4 = "00"
            lbl_Pc04_TotalMinuto.Text = Minuto4
        End If
        If Minuto4 = "60" Then
            Hora4 = Hora4 + 1
            Minuto4 = "00"
            lbl_Pc04_TotalMinuto.Text += Minuto4

        End If
        If Segundo4 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc4.Text = Hora4.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc4.Text += Minuto4.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc4.Text += Segundo4.ToString.PadLeft(2, "0")
        Lbl_cro_pc4.Refresh()
        ' The session ends only on the tick that completes the requested minute, never partway
        ' through it.
        If lbl_Pc04_TotalMinuto.Text = Cantidad4.Text Then
            Timer4.Stop()
            Tocar_Alarmar()
            Panelpc4.BackColor = Color.Red
            Banderita4 = ""
            Minuto4 = "00"
            Segundo4 = "00"
            Hora4 = "00"
            Lbl_cro_pc4.Text = "00:00:00"
            nombrePc = "Cuatro"
        End If

    End Sub

    ''' <summary>
    ''' Station 5's counter; the steps follow station 3 exactly.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        '//bye segundo
        Segundo5 = Segundo5 + 1
        If Segundo5 = 60 Then
            Minuto5 = Minuto5 + 1
            Segundo5 = "00"
            lbl_Pc05_TotalMinuto.Text = Minuto5
        End If
        If Minuto5 = "60" Then
            Hora5 = Hora5 + 1
            Minuto5 = "00"
            lbl_Pc05_TotalMinuto.Text += Minuto5
        End If
        ' These handlers only ever hide Lbl_Msm_1; the Visible check skips the assignment when the
        ' label is already hidden.
        If Segundo5 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc5.Text = Hora5.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc5.Text += Minuto5.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc5.Text += Segundo5.ToString.PadLeft(2, "0")
        Lbl_cro_pc5.Refresh()
        If lbl_Pc05_TotalMinuto.Text = Cantidad5.Text Then
            Timer5.Stop()
            Tocar_Alarmar()
            Panelpc5.BackColor = Color.Red
            Banderita5 = ""
            Minuto5 = "00"
            Segundo5 = "00"
            Hora5 = "00"
            Lbl_cro_pc5.Text = "00:00:00"
            nombrePc = "Cinco"
        End If

    End Sub

    ''' <summary>
    ''' Station 6's counter, driven by Timer6.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        '//bye segundo
        Segundo6 = Segundo6 + 1
        If Segundo6 = 60 Then
            Minuto6 = Minuto6 + 1
            Segundo6 = "00"
            lbl_Pc06_TotalMinuto.Text = Minuto6
        End If
        ' Carry into hours: the tick after 00:59:59 shows 01:00:00 on Lbl_cro_pc6.
        If Minuto6 = "60" Then
            Hora6 = Hora6 + 1
            Minuto6 = "00"
            lbl_Pc06_TotalMinuto.Text += Minuto6
        End If
        If Segundo6 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc6.Text = Hora6.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc6.Text += Minuto6.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc6.Text += Segundo6.ToString.PadLeft(2, "0")
        Lbl_cro_pc6.Refresh()
        If lbl_Pc06_TotalMinuto.Text = Cantidad6.Text Then
            Timer6.Stop()
            Tocar_Alarmar()
            Panelpc6.BackColor = Color.Red
            Banderita6 = ""
            Minuto6 = "00"
            Segundo6 = "00"
            Hora6 = "00"
            Lbl_cro_pc6.Text = "00:00:00"
            nombrePc = "Seis"
        End If

    End Sub

    ''' <summary>
    ''' Station 7's counter, driven by Timer7.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        '//bye segundo
        Segundo7 = Segundo7 + 1
        If Segundo7 = 60 Then
            Minuto7 = Minuto7 + 1
            Segundo7 = "00"
            lbl_Pc07_TotalMinuto.Text = Minuto7
        End If
        If Minuto7 = "60" Then
            Hora7 = Hora7 + 1
            Minuto7 = "00"
            lbl_Pc07_TotalMinuto.Text += Minuto7
        End If
        If Segundo7 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc7.Text = Hora7.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc7.Text += Minuto7.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc7.Text += Segundo7.ToString.PadLeft(2, "0")
        ' Repainting every tick keeps the display in step even while other stations' handlers are
        ' updating their own labels.
        Lbl_cro_pc7.Refresh()
        If lbl_Pc07_TotalMinuto.Text = Cantidad7.Text Then
            Timer7.Stop()
            Tocar_Alarmar()
            Panelpc7.BackColor = Color.Red
            Banderita7 = ""
            Minuto7 = "00"
            Segundo7 = "00"
            Hora7 = "00"
            Lbl_cro_pc7.Text = "00:00:00"
            nombrePc = "Siete"
        End If

    End Sub

    ''' <summary>
    ''' Station 8's counter, driven by Timer8.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        '//bye segundo
        Segundo8 = Segundo8 + 1
        If Segundo8 = 60 Then
            Minuto8 = Minuto8 + 1
            Segundo8 = "00"
            lbl_Pc08_TotalMinuto.Text = Minuto8
        End If
        If Minuto8 = "60" Then
            Hora8 = Hora8 + 1
            Minuto8 = "00"
            lbl_Pc08_TotalMinuto.Text += Minuto8
        End If
        If Segundo8 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc8.Text = Hora8.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc8.Text += Minuto8.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc8.Text += Segundo8.ToString.PadLeft(2, "0")
        Lbl_cro_pc8.Refresh()
        ' Example: a Cantidad8 of 1 ends the session on the tick that moves 00:00:59 to 00:01:00.
        If lbl_Pc08_TotalMinuto.Text = Cantidad8.Text Then
            Timer8.Stop()
            Tocar_Alarmar()
            Panelpc8.BackColor = Color.Red
            Banderita8 = ""
            Minuto8 = "00"
            Segundo8 = "00"
            Hora8 = "00"
            Lbl_cro_pc8.Text = "00:00:00"
            nombrePc = "Ocho"
        End If

    End Sub

    ''' <summary>
    ''' Station 9's counter, driven by Timer9.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        '//bye segundo
        Segundo9 = Segundo9 + 1
        If Segundo9 = 60 Then
            Minuto9 = Minuto9 + 1
            Segundo9 = "00"
            lbl_Pc09_TotalMinuto.Text = Minuto9
        End If
        If Minuto9 = "60" Then
            Hora9 = Hora9 + 1
            Minuto9 = "00"
            lbl_Pc09_TotalMinuto.Text += Minuto9
        End If
        If Segundo9 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc9.Text = Hora9.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc9.Text += Minuto9.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc9.Text += Segundo9.ToString.PadLeft(2, "0")
        Lbl_cro_pc9.Refresh()
        ' Because the total label only changes at a minute rollover, this text comparison can
        ' first succeed only on a rollover tick.
        If lbl_Pc09_TotalMinuto.Text = Cantidad9.Text Then
            Timer9.Stop()
            Tocar_Alarmar()
            Panelpc9.BackColor = Color.Red
            Banderita9 = ""
            Minuto9 = "00"
            Segundo9 = "00"
            Hora9 = "00"
            Lbl_cro_pc9.Text = "00:00:00"
            nombrePc = "Nueve"
        End If

    End Sub

    ''' <summary>
    ''' Station 10's counter, driven by Timer10.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        '//bye segundo
        Segundo10 = Segundo10 + 1
        If Segundo10 = 60 Then
            Minuto10 = Minuto10 + 1
            Segundo10 = "00"
            lbl_Pc10_TotalMinuto.Text = Minuto10
        End If
        If Minuto10 = "60" Then
            Hora10 = Hora10 + 1
            ' The minute field restarts from 00, so the total label counts up again from 1 after
            ' each full hour.
            Minuto10 = "00"
            lbl_Pc10_TotalMinuto.Text += Minuto10
        End If
        If Segundo10 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc10.Text = Hora10.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc10.Text += Minuto10.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc10.Text += Segundo10.ToString.PadLeft(2, "0")
        Lbl_cro_pc10.Refresh()
        If lbl_Pc10_TotalMinuto.Text = Cantidad10.Text Then
            Timer10.Stop()
            Tocar_Alarmar()
            Panelpc10.BackColor = Color.Red
            Banderita10 = ""
            Minuto10 = "00"
            Segundo10 = "00"
            Hora10 = "00"
            Lbl_cro_pc10.Text = "00:00:00"
            nombrePc = "Diez"
        End If

    End Sub

    ''' <summary>
    ''' Station 11's counter, driven by Timer11.
    ''' </summary>
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        '//bye segundo
        Segundo11 = Segundo11 + 1
        If Segundo11 = 60 Then
            Minuto11 = Minuto11 + 1
            Segundo11 = "00"
            lbl_Pc11_TotalMinuto.Text = Minuto11
        End If
        If Minuto11 = "60" Then
            Hora11 = Hora11 + 1
            Minuto11 = "00"
            lbl_Pc11_TotalMinuto.Text += Minuto11
        End If
        If Segundo11 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc11.Text = Hora11.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc11.Text += Minuto11.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc11.Text += Segundo11.ToString.PadLeft(2, "0")
        Lbl_cro_pc11.Refresh()
        ' When the text matches, Timer11 stops before the alarm call, so this block runs once per
        ' session.
        If lbl_Pc11_TotalMinuto.Text = Cantidad11.Text Then
            Timer11.Stop()
            Tocar_Alarmar()
            Panelpc11.BackColor = Color.Red
            Banderita11 = ""
            Minuto11 = "00"
            Segundo11 = "00"
            Hora11 = "00"
            Lbl_cro_pc11.Text = "00:00:00"
            nombrePc = "Once"
        End If

    End Sub

    ''' <summary>
    ''' Station 12's counter, driven by Timer12.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        '//bye segundo
        Segundo12 = Segundo12 + 1
        If Segundo12 = 60 Then
            Minuto12 = Minuto12 + 1
            Segundo12 = "00"
            lbl_Pc12_TotalMinuto.Text = Minuto12
        End If
        If Minuto12 = "60" Then
            Hora12 = Hora12 + 1
            Minuto12 = "00"
            lbl_Pc12_TotalMinuto.Text += Minuto12
        End If
        If Segundo12 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc12.Text = Hora12.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc12.Text += Minuto12.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc12.Text += Segundo12.ToString.PadLeft(2, "0")

        ' The label is redrawn with the new time before the end test, so the final tick's time is
        ' painted and then replaced by 00:00:00 if the session ends.
        Lbl_cro_pc12.Refresh()

        If lbl_Pc12_TotalMinuto.Text = Cantidad12.Text Then
            Timer12.Stop()
            Tocar_Alarmar()
            Panelpc12.BackColor = Color.Red
            Banderita12 = ""
            Minuto12 = "00"
            Segundo12 = "00"
            Hora12 = "00"
            Lbl_cro_pc12.Text = "00:00:00"
            nombrePc = "Doce"
        End If

    End Sub

    ''' <summary>
    ''' Station 13's counter, driven by Timer13.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        '//bye segundo
        Segundo13 = Segundo13 + 1
        If Segundo13 = 60 Then
            Minuto13 = Minuto13 + 1
            Segundo13 = "00"
            lbl_Pc13_TotalMinuto.Text = Minuto13
        End If
        If Minuto13 = "60" Then
            Hora13 = Hora13 + 1
            Minuto13 = "00"
            lbl_Pc13_TotalMinuto.Text += Minuto13
        End If
        If Segundo13 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc13.Text = Hora13.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc13.Text += Minuto13.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc13.Text += Segundo13.ToString.PadLeft(2, "0")
        Lbl_cro_pc13.Refresh()

        ' Cantidad13's text is read on every tick, so a change to the quantity box takes effect
        ' from the next minute rollover onward.
        If lbl_Pc13_TotalMinuto.Text = Cantidad13.Text Then
            Timer13.Stop()
            Tocar_Alarmar()
            Panelpc13.BackColor = Color.Red
            Banderita13 = ""
            Minuto13 = "00"
            Segundo13 = "00"
            Hora13 = "00"
            Lbl_cro_pc13.Text = "00:00:00"
            nombrePc = "Trece"
        End If

    End Sub

    ''' <summary>
    ''' Station 14's counter, driven by Timer14, and the last of the thirteen handlers.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        '//bye segundo
        Segundo14 = Segundo14 + 1
        If Segundo14 = 60 Then
            Minuto14 = Minuto14 + 1
            Segundo14 = "00"
            lbl_Pc14_TotalMinuto.Text = Minuto14
        End If
        If Minuto14 = "60" Then
            Hora14 = Hora14 + 1
            Minuto14 = "00"
            lbl_Pc14_TotalMinuto.Text += Minuto14
        End If
        If Segundo14 = 3 Then
            If Lbl_Msm_1.Visible = True Then
                Lbl_Msm_1.Visible = False
            End If
        End If
        Lbl_cro_pc14.Text = Hora14.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc14.Text += Minuto14.ToString.PadLeft(2, "0") & ":"
        Lbl_cro_pc14.Text += Segundo14.ToString.PadLeft(2, "0")
        Lbl_cro_pc14.Refresh()
        ' Example: a Cantidad14 of 45 ends the session on the tick that moves 00:44:59 to
        ' 00:45:00, after which the label shows 00:00:00.
        If lbl_Pc14_TotalMinuto.Text = Cantidad14.Text Then
            Timer14.Stop()
            Tocar_Alarmar()
            Panelpc14.BackColor = Color.Red
            Banderita14 = ""
            Minuto14 = "00"
            Segundo14 = "00"
            Hora14 = "00"
            Lbl_cro_pc14.Text = "00:00:00"
            ' The station's word replaces whatever an earlier finishing station left in nombrePc.
            nombrePc = "Catorce"
        End If

    End Sub

End Class
