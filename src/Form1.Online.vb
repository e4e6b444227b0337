''' <summary>
''' The online view: the live block's values (polled by Timer_online), the chart on the Recording
''' page and its log file, manual outputs and sensor simulation.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' Live registers besides globalni's: room sensors Tr1 and Tr2, the energy of the last 24 hours,
    ''' solar power and flow.
    ''' </summary>
    Private Const MODREG_TR1 As Integer = 30
    Private Const MODREG_TR2 As Integer = 32
    Private Const MODREG_ENERGIJA24H As Integer = 47
    Private Const MODREG_MOC_SONCE As Integer = 48
    Private Const MODREG_PRETOK As Integer = 53
    ''' <summary>A temperature register's value where there is no sensor.</summary>
    Private Const NI_TIPALA As Integer = -32768
    ''' <summary>The sensors T1-T8, Tr1, Tr2 by their bit in MODREG_SIM.</summary>
    Private ReadOnly imena_tipal As String() = {"T1", "T2", "T3", "T4", "T5", "T6", "T7", "T8", "Tr1", "Tr2"}
    ''' <summary>The computed (set) temperatures from MODREG_T1_IZRAC, by chart series.</summary>
    Private ReadOnly imena_izracunanih As String() = {"T4z", "T6z", "Tr1z", "Tr2z"}

    ''' <summary>When the log file got its last line.</summary>
    Private zadnji_zapis As Date

    Private Function tipala() As Label()
        Return {lb_t1, lb_t2, lb_t3, lb_t4, lb_t5, lb_t6, lb_t7, lb_t8, lb_tr1, lb_tr2}
    End Function

    Private Function vnosi_tipal() As NumericUpDown()
        Return {num_t1, num_t2, num_t3, num_t4, num_t5, num_t6, num_t7, num_t8, num_tr1, num_tr2}
    End Function

    Private Function register_tipala(ByVal i As Integer) As Integer
        Return If(i < 8, MODREG_T1 + i, If(i = 8, MODREG_TR1, MODREG_TR2))
    End Function

    Private Function izhodi() As Label()
        Return {lb_sr0, lb_sr1, lb_sr2, lb_sr3, lb_sr4, lb_sr5, lb_sr6, lb_sr7, lb_sr8, lb_sr9}
    End Function

    ''' <summary>A temperature register as text: tenths of a degree, "---" for no sensor.</summary>
    Private Function temperatura(ByVal vrednost As Integer) As String
        Return If(vrednost = NI_TIPALA, "---", Format(vrednost / 10, "0.0"))
    End Function

    Private Sub btn_online_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_online.Click
        online = 1 - online
        btn_online.BackColor = If(online = 1, Color.LimeGreen, SystemColors.Control)
    End Sub

    ''' <summary>
    ''' Shows the live block just polled: the warning and notification icons and the regulator's time
    ''' (lb_time too when asked for) and while online the temperatures, outputs and energy, with a chart point and a log line.
    ''' </summary>
    Private Sub pokazi_online()
        Dim r = read_modbus_registri
        lb_picnapaka.ImageIndex = If((r(MODREG_WARN_ERR) And 1) <> 0, 13, 14)
        lb_picopozorilo.ImageIndex = If((r(MODREG_WARN_ERR) And 2) <> 0, 15, 16)
        lb_time1.Text = Format(r(MODREG_CAS + 2) \ 256, "00") & ":" & Format(r(MODREG_CAS + 2) And 255, "00")
        pokazi_uro()
        ' The regulator's simulation switches and manual outputs, where no change of them waits to be
        ' written.
        If izklop_sim = 0 Then modbus_registri(MODREG_SIM) = r(MODREG_SIM)
        If (zahteve And VPIS_ROCNO) = 0 AndAlso tip_oddaje <> VPIS_ROCNO Then
            modbus_registri(MODREG_IZHODI_ROCNO) = r(MODREG_IZHODI_ROCNO)
            modbus_registri(MODREG_IZHODI_REZIM) = r(MODREG_IZHODI_REZIM)
        End If
        If online = 0 Then Exit Sub
        Dim oznake = tipala(), vnosi = vnosi_tipal(), lucke = izhodi()
        For i = 0 To 9
            oznake(i).Text = imena_tipal(i) & "= " & temperatura(r(register_tipala(i)))
            If izklop_sim = 0 Then vnosi(i).Visible = ((r(MODREG_SIM) >> i) And 1) = 1
            lucke(i).BackColor = If(((r(MODREG_IZHODI) >> i) And 1) = 1, Color.LimeGreen, Color.Gray)
            Controls.Find("pic_r" & i & "_rocno", True)(0).Visible = ((r(MODREG_IZHODI_ROCNO) >> i) And 1) = 1
        Next
        For i = 0 To imena_izracunanih.Length - 1
            Dim izracunana = Controls.Find("lb_izrac_" & imena_izracunanih(i).TrimEnd("z"c).ToLower(), True)(0)
            izracunana.Text = "(" & temperatura(r(MODREG_T1_IZRAC + i)) & ")"
            izracunana.Visible = r(MODREG_T1_IZRAC + i) <> NI_TIPALA
        Next
        ' PWM of R2 in the high byte, of R3 in the low byte, in percent; 255 where the output is no PWM.
        lb_pwm2.Text = ((r(MODREG_PWM23) >> 8) And 255) & "%"
        lb_pwm2.Visible = ((r(MODREG_PWM23) >> 8) And 255) <> 255
        lb_pwm3.Text = (r(MODREG_PWM23) And 255) & "%"
        lb_pwm3.Visible = (r(MODREG_PWM23) And 255) <> 255
        pn_energija.Visible = (tip_regulatorja = REG_KSF_D Or tip_regulatorja = REG_KSF_DP)
        lb_energija.Text = r(MODREG_ENERGIJA) & " kWh"
        lb_energija24h.Text = r(MODREG_ENERGIJA24H) & " kWh / 24 h"
        lb_mocsonce.Text = r(MODREG_MOC_SONCE) & " W"
        lb_pretok.Text = r(MODREG_PRETOK) & " l/h"
        dodaj_tocko()
        zapisi_log()
    End Sub

    ''' <summary>
    ''' The live value of chart series ime: a temperature in degrees (NaN for no sensor), or output Rn
    ''' (R10 is output R0) on its own band of the second axis: n x 100, + 80 while on.
    ''' </summary>
    Private Function vrednost_serije(ByVal ime As String) As Double
        Dim r = read_modbus_registri
        Dim register As Integer
        If Array.IndexOf(imena_tipal, ime) >= 0 Then
            register = register_tipala(Array.IndexOf(imena_tipal, ime))
        ElseIf Array.IndexOf(imena_izracunanih, ime) >= 0 Then
            register = MODREG_T1_IZRAC + Array.IndexOf(imena_izracunanih, ime)
        Else
            Dim n = CInt(ime.Substring(1))
            Return n * 100 + If(((r(MODREG_IZHODI) >> (n Mod 10)) And 1) = 1, 80, 0)
        End If
        Return If(r(register) = NI_TIPALA, Double.NaN, r(register) / 10)
    End Function

    ''' <summary>
    ''' Adds the live values as a point to every series of Chart1.
    ''' </summary>
    Private Sub dodaj_tocko()
        chart1_num_points += 1
        For Each serija In Chart1.Series
            Dim y = vrednost_serije(serija.Name)
            If Not Double.IsNaN(y) Then serija.Points.AddXY(chart1_num_points, y)
        Next
    End Sub

    Private Sub btn_clearchart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clearchart.Click
        For Each serija In Chart1.Series
            serija.Points.Clear()
        Next
        chart1_num_points = 0
    End Sub

    Private Sub btn_zoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_zoom.Click
        Chart1.ChartAreas(0).AxisX.ScaleView.ZoomReset(0)
    End Sub

    ''' <summary>
    ''' The log file: tb_imelogfile, + "_" and the date with chb_datetofile, + "_" and the port (serial
    ''' port or TCP port) with chb_porttofile, + ".log", in the folder tb_logfile.
    ''' </summary>
    Private Function log_datoteka() As String
        Dim ime = tb_imelogfile.Text
        If chb_datetofile.Checked Then ime &= "_" & Format(Now, "yyyy-MM-dd")
        If chb_porttofile.Checked Then ime &= "_" & If(_Connection IsNot Nothing, tb_socket.Text, IO.Path.GetFileName(savedport))
        Return IO.Path.Combine(tb_logfile.Text, ime & ".log")
    End Function

    ''' <summary>
    ''' While chb_logfile is ticked, appends a line "date time;T1;...;T8;Tr1;Tr2;R0...R9" once the
    ''' interval chosen in cmb_frekv_log has passed. A file that cannot be written stops logging with a
    ''' message.
    ''' </summary>
    Private Sub zapisi_log()
        If Not chb_logfile.Checked OrElse (Now - zadnji_zapis).TotalSeconds < log_frekvenca(Math.Max(cmb_frekv_log.SelectedIndex, 0)) Then Exit Sub
        zadnji_zapis = Now
        Dim r = read_modbus_registri
        Dim vrstica = Format(Now, "yyyy-MM-dd HH:mm:ss") & ";" &
            String.Join(";", Enumerable.Range(0, 10).Select(Function(i) temperatura(r(register_tipala(i))))) & ";" &
            String.Concat(Enumerable.Range(0, 10).Select(Function(i) (r(MODREG_IZHODI) >> i) And 1))
        Try
            IO.File.AppendAllText(log_datoteka(), vrstica & vbCrLf)
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException
            chb_logfile.Checked = False
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, chb_logfile.Text)
        End Try
    End Sub

    Private Sub btn_browselogfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_browselogfile.Click
        FolderBrowserDialog1.SelectedPath = tb_logfile.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then tb_logfile.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' Switches an output from automatic to manual on, to manual off and back to automatic
    ''' (MODREG_IZHODI_ROCNO: manual; MODREG_IZHODI_REZIM: its state) and writes it.
    ''' </summary>
    Private Sub lb_izhod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_sr0.Click, lb_sr1.Click, lb_sr2.Click, lb_sr3.Click, lb_sr4.Click, lb_sr5.Click, lb_sr6.Click, lb_sr7.Click, lb_sr8.Click, lb_sr9.Click
        Dim bit = 1 << Array.IndexOf(izhodi(), sender)
        Dim rocno = modbus_registri(MODREG_IZHODI_ROCNO), rezim = modbus_registri(MODREG_IZHODI_REZIM)
        If (rocno And bit) = 0 Then
            rocno = rocno Or bit
            rezim = rezim Or bit
        ElseIf (rezim And bit) <> 0 Then
            rezim = rezim And Not bit
        Else
            rocno = rocno And Not bit
        End If
        modbus_registri(MODREG_IZHODI_ROCNO) = rocno
        modbus_registri(MODREG_IZHODI_REZIM) = rezim
        zahteve = zahteve Or VPIS_ROCNO
    End Sub

    ''' <summary>
    ''' Switches simulation of a sensor on and off (its bit in MODREG_SIM) and writes it; while on, its
    ''' box shows, starting at the sensor's value.
    ''' </summary>
    Private Sub lb_tipalo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_t1.Click, lb_t2.Click, lb_t3.Click, lb_t4.Click, lb_t5.Click, lb_t6.Click, lb_t7.Click, lb_t8.Click, lb_tr1.Click, lb_tr2.Click
        Dim i = Array.IndexOf(tipala(), sender)
        modbus_registri(MODREG_SIM) = modbus_registri(MODREG_SIM) Xor (1 << i)
        izklop_sim = 1
        Dim vnos = vnosi_tipal()(i)
        vnos.Visible = ((modbus_registri(MODREG_SIM) >> i) And 1) = 1
        If vnos.Visible Then vnos.Value = Math.Min(Math.Max(read_modbus_registri(register_tipala(i)) / 10D, vnos.Minimum), vnos.Maximum)
    End Sub

    ''' <summary>
    ''' Writes the simulated value of a sensor whose box shows.
    ''' </summary>
    Private Sub num_tipalo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles num_t1.ValueChanged, num_t2.ValueChanged, num_t3.ValueChanged, num_t4.ValueChanged, num_t5.ValueChanged, num_t6.ValueChanged, num_t7.ValueChanged, num_t8.ValueChanged, num_tr1.ValueChanged, num_tr2.ValueChanged
        Dim vnos = CType(sender, NumericUpDown)
        If Not vnos.Visible Then Exit Sub
        Dim i = Array.IndexOf(vnosi_tipal(), vnos)
        modbus_registri(register_tipala(i)) = CInt(vnos.Value * 10)
        zahteva_sim = i + 1
    End Sub

End Class
