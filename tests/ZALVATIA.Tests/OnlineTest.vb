Imports ZALVATIA
Imports Regulator.Regulator

''' <summary>
''' Each test starts the Regulator module with zacetni, drives the default Form1 instance and reads
''' or sets Regulator.Registri directly; both are shared between tests, which is why Okno turns test
''' parallelization off.
''' </summary>
Public Class OnlineTest

    ''' <summary>
    ''' Warning and notification flags, Tr1 21.5, PWM of R2 40% (R3 none), R2 manual, R1 on, time
    ''' 14:05, T1 20.1, T2 no sensor, T4z 22.5.
    ''' </summary>
    Private ReadOnly zacetni As String() = {"3 0", "29 3", "30 215", "31 10495", "33 4", "34 4", "35 2", "62 3589", "38 201", "39 -32768", "49 225", "50 -32768"}

    ''' <summary>Form1 connected with x (no configuration), so online from the start.</summary>
    Private Sub Online(ByVal preizkus As Action(Of Form1))
        ZALVATIA.My.MySettings.Default.saved_tcpip = True
        Dim f = Odpri()
        ' Logging is off here; only the log test switches it on, after it has chosen a folder and
        ' a name.
        f.chb_logfile.Checked = False
        f.tb_ip.Text = "127.0.0.1"
        ' Zazeni listens on port 0, so a free port is chosen and its number is typed in.
        f.tb_socket.Text = ZazeniRegulator(zacetni).ToString()
        f.btn_tcp_con_online.PerformClick()
        Try
            ' "T1=" with nothing after it is the label before any reading; Cakaj gives up after
            ' its default 10 s, and the assert then fails.
            Assert.True(Cakaj(Function() f.lb_t1.Text <> "T1="))
            preizkus(f)
        Finally
            f.Close()
            Ustavi()
        End Try
    End Sub

    <Fact>
    Sub ZivePrikazaneVrednostiInTockaGrafa()
        Online(
            Sub(f)
                Assert.Equal({"T1= " & Format(20.1, "0.0"), "T2= ---", "Tr1= " & Format(21.5, "0.0"), "14:05", "(" & Format(22.5, "0.0") & ")", "40%"},
                             {f.lb_t1.Text, f.lb_t2.Text, f.lb_tr1.Text, f.lb_time1.Text, f.lb_izrac_t4.Text, f.lb_pwm2.Text})
                Assert.Equal({13, 15}, {f.lb_picnapaka.ImageIndex, f.lb_picopozorilo.ImageIndex})
                Assert.True(f.lb_izrac_t4.Visible And Not f.lb_izrac_t6.Visible And f.lb_pwm2.Visible And Not f.lb_pwm3.Visible)
                Assert.Equal({Color.Gray, Color.LimeGreen, Color.Gray}, {f.lb_sr0.BackColor, f.lb_sr1.BackColor, f.lb_sr2.BackColor})
                Assert.True(f.pic_r2_rocno.Visible And Not f.pic_r1_rocno.Visible)
                Assert.Equal(20.1, f.Chart1.Series("T1").Points.Last().YValues(0), 3)
                Assert.Equal(180.0, f.Chart1.Series("R1").Points.Last().YValues(0))
                ' Register 39 reads as no sensor, and no chart point is added for it.
                Assert.Empty(f.Chart1.Series("T2").Points)

                ' Offline the values stay; online again they follow the regulator.
                f.btn_online.PerformClick()
                ' Since 201 is shown as 20.1, 300 should read 30.0 once the form polls again.
                Registri(38) = 300
                ' The result is ignored: this only waits 3 s while offline, and T1 must not have
                ' changed by then.
                Cakaj(Function() f.lb_t1.Text.Contains("30"), 3000)
                Assert.Equal("T1= " & Format(20.1, "0.0"), f.lb_t1.Text)
                f.btn_online.PerformClick()
                Assert.True(Cakaj(Function() f.lb_t1.Text = "T1= " & Format(30, "0.0")))

                f.Chart1.ChartAreas(0).AxisX.ScaleView.Zoom(1, 2)
                f.btn_zoom.PerformClick()
                Assert.False(f.Chart1.ChartAreas(0).AxisX.ScaleView.IsZoomed)
                f.btn_clearchart.PerformClick()
                Assert.Empty(f.Chart1.Series("T1").Points)
            End Sub)
    End Sub

    ''' <summary>
    ''' Log lines go to name_date_port.log at the chosen interval; a folder that cannot be written stops
    ''' logging with a message.
    ''' </summary>
    <Fact>
    Sub LogDatotekaZImenomInIntervalom()
        ' A fresh folder per run means a log file from an earlier run cannot satisfy the Exists
        ' wait or add lines.
        Dim mapa = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(mapa)
        Online(
            Sub(f)
                f.tb_logfile.Text = mapa
                f.tb_imelogfile.Text = "kotel"
                f.chb_datetofile.Checked = True
                f.chb_porttofile.Checked = True
                f.cmb_frekv_log.SelectedIndex = 3
                f.chb_logfile.Checked = True
                Dim datoteka = IO.Path.Combine(mapa, "kotel_" & Format(Now, "yyyy-MM-dd") & "_" & f.tb_socket.Text & ".log")
                Assert.True(Cakaj(Function() IO.File.Exists(datoteka)))
                ' This always times out. It pumps messages for 4 s, giving the chosen interval a
                ' chance to add a second line, which Assert.Single rules out.
                Cakaj(Function() False, 4000)
                Dim vrstice = IO.File.ReadAllLines(datoteka)
                Assert.Single(vrstice)
                Dim nic = Format(0, "0.0")
                ' EndsWith leaves the start of the line, before the first ';', unchecked.
                Assert.EndsWith(String.Join(";", {"", Format(20.1, "0.0"), "---", nic, nic, nic, nic, nic, nic, Format(21.5, "0.0"), nic, "0100000000"}), vrstice(0))

                ' This is armed before the change, so its timer closes the message box when it
                ' shows.
                Dim sporocilo = ZapriSporocilo()
                f.tb_logfile.Text = IO.Path.Combine(mapa, "ni", "mape")
                f.cmb_frekv_log.SelectedIndex = 0
                Assert.True(Cakaj(sporocilo))
                Assert.False(f.chb_logfile.Checked)
            End Sub)
    End Sub

    ''' <summary>A click on an output: automatic to manual on, then manual off.</summary>
    <Fact>
    Sub RocniIzhodSeVpise()
        Online(
            Sub(f)
                Klikni(f.lb_sr1)
                ' Both registers start at 4. The first click must set both to 6, and the second
                ' returns only 34 to 4.
                Assert.True(Cakaj(Function() Registri(33) = 6 AndAlso Registri(34) = 6))
                Assert.True(Cakaj(Function() f.pic_r1_rocno.Visible))
                Klikni(f.lb_sr1)
                Assert.True(Cakaj(Function() Registri(34) = 4))
                Assert.Equal(6, Registri(33))
            End Sub)
    End Sub

    <Fact>
    Sub SimuliranoTipaloSeVpiseInIzklopi()
        Online(
            Sub(f)
                Klikni(f.lb_t3)
                Assert.True(f.num_t3.Visible)
                f.num_t3.Value = 33.5D
                ' 33.5 is written as 335 in register 40, the same tenths as 201 for 20.1, and
                ' register 37 is 4. Hiding the field returns 37 to 0.
                Assert.True(Cakaj(Function() Registri(37) = 4 AndAlso Registri(40) = 335))
                Klikni(f.lb_t3)
                Assert.False(f.num_t3.Visible)
                Assert.True(Cakaj(Function() Registri(37) = 0))
            End Sub)
    End Sub

End Class
