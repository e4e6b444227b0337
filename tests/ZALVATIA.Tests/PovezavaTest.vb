Imports System.Net
Imports System.Net.Sockets
Imports ZALVATIA

Public Class PovezavaTest

    <Theory>
    <InlineData(2, 12, "403ar", False)>
    <InlineData(2561, 10, "402r", True)>
    <InlineData(256, 64, "201", True)>
    Sub PovezavaPokazeTipShemoInSkupine(ByVal tip As Integer, ByVal shema As Integer, ByVal ime As String, ByVal sgc As Boolean)
        Povezan({"3 " & tip, "4 105", "5 " & shema},
            Sub(f)
                ' The type is split into its high and low byte, for example 2561 gives 10.1 (2561
                ' \ 256 = 10, 2561 Mod 256 = 1). Register 4 = 105 shows as v1.05.
                Assert.Equal((tip \ 256) & "." & (tip Mod 256) & "   v1.05", f.lb_tipverzija.Text)
                Assert.Equal(ime, f.lb_shema.Text)
                ' With an SGC type the circuit and other groups are hidden and gr_sgc1 is shown.
                ' With the other type it is the reverse.
                Assert.Equal(Not sgc, f.gr_krog1.Visible)
                Assert.Equal(Not sgc, f.gr_svoda.Visible)
                Assert.Equal(sgc, f.gr_sgc1.Visible)
                Assert.True(f.pn_berivpisi.Enabled And f.pn_editpar.Enabled And f.pn_statistika.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub UstavljenRegulatorPokazeDaNiPovezave()
        Dim f = PoveziTcp(ZazeniRegulator("3 0"))
        Try
            ' Waiting for pn_zagon to hide is the sign that the connection is up before the
            ' regulator is stopped.
            Assert.True(Cakaj(Function() Not f.pn_zagon.Visible))
            Regulator.Regulator.Ustavi()
            Assert.True(Cakaj(Function() f.pn_zagon.Visible))
            Assert.False(f.pn_berivpisi.Enabled)
            Assert.Equal(17, f.lb_piccom.ImageIndex)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub ZavrnjenNaslovPustiPonovniPoskus()
        ' Binding to port 0 takes a free port. Stopping the listener right away leaves that port
        ' closed, so the connect attempt is refused.
        Dim zaprt As New TcpListener(IPAddress.Loopback, 0)
        zaprt.Start()
        Dim port = CType(zaprt.LocalEndpoint, IPEndPoint).Port
        zaprt.Stop()
        Dim f = PoveziTcp(port)
        Try
            Assert.True(f.pn_zagon.Visible)
            ' The retry goes to a running regulator through the same tb_socket box and connect
            ' button, on the form that is already open.
            f.tb_socket.Text = ZazeniRegulator("3 0").ToString()
            f.btn_tcp_connect.PerformClick()
            Assert.True(Cakaj(Function() Not f.pn_zagon.Visible))
        Finally
            f.Close()
            ' This stops the regulator started for the retry.
            Regulator.Regulator.Ustavi()
        End Try
    End Sub

    ''' <summary>
    ''' In serial mode the scan goes on without waiting or throwing, also on a port with nothing
    ''' behind it.
    ''' </summary>
    <Fact>
    Sub SerijskiPregledTece()
        ' This is set before Odpri because the form reads the setting when it opens.
        ZALVATIA.My.MySettings.Default.saved_tcpip = False
        Dim f = Odpri()
        Try
            ' The condition is never true, so this only lets the scan run until the 6000 limit.
            ' The result is ignored.
            Cakaj(Function() False, 6000)
            Assert.Equal(IO.Ports.SerialPort.GetPortNames().Length, f.ComboPorts.Items.Count)
            Assert.True(f.pn_zagon.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A peer that records the program's frames and answers the n-th one by odgovor(n, frame), or
    ''' not at all where that gives Nothing.
    ''' </summary>
    Private Function Sogovornik(ByVal okvirji As List(Of String), ByVal odgovor As Func(Of Integer, String, String)) As Integer
        Dim poslusalec As New TcpListener(IPAddress.Loopback, 0)
        poslusalec.Start()
        Dim nit As New Threading.Thread(
            Sub()
                ' Only one client is accepted. The listener stops once that connection ends.
                Using povezava = poslusalec.AcceptTcpClient(), tok = povezava.GetStream(), bralec As New IO.StreamReader(tok)
                    Do
                        Dim okvir = bralec.ReadLine()
                        ' ReadLine gives Nothing when the program closes the connection, which
                        ' ends the loop.
                        If okvir Is Nothing Then Exit Do
                        ' The lock is needed because the test thread reads the list while this
                        ' thread adds to it.
                        SyncLock okvirji
                            okvirji.Add(okvir)
                        End SyncLock
                        Dim besedilo = odgovor(okvirji.Count - 1, okvir)
                        ' ASCII uses one byte per character, so besedilo.Length is also the byte
                        ' count.
                        If besedilo IsNot Nothing Then tok.Write(Text.Encoding.ASCII.GetBytes(besedilo), 0, besedilo.Length)
                    Loop
                End Using
                poslusalec.Stop()
            End Sub) With {.IsBackground = True}
        nit.Start()
        Return CType(poslusalec.LocalEndpoint, IPEndPoint).Port
    End Function

    <Fact>
    Sub PravilaOkvirjaSteviloNapakInPonovitve()
        Dim okvirji As New List(Of String)
        ' The type frame is answered without CRLF, then with a wrong LRC, then well; the next
        ' request gets no answer at all.
        Dim port = Sogovornik(okvirji,
            Function(n, okvir)
                ' Substring(1) drops the leading ':' before the request goes to the regulator's
                ' answer routine.
                Dim dober = Regulator.Regulator.Odgovori(okvir.Substring(1))
                If n = 0 Then Return dober.TrimEnd()
                ' The last four characters (two LRC hex digits and CRLF) are replaced by "00" and
                ' CRLF, so only the LRC is wrong.
                If n = 1 Then Return dober.Substring(0, dober.Length - 4) & "00" & vbCrLf
                If n = 2 Then Return dober
                Return Nothing
            End Function)
        Dim f = PoveziTcp(port)
        Try
            Assert.True(Cakaj(Function() Not f.pn_zagon.Visible))
            Assert.Equal("1", f.lb_stevec_no_crlf.Text)
            Assert.Equal("1", f.lb_stevec_no_lrc.Text)
            ' Once the fourth request goes unanswered, the program drops the connection and shows
            ' pn_zagon again.
            Assert.True(Cakaj(Function() f.pn_zagon.Visible, 15000))
            ' Each bad answer makes the program resend the same request, so the first three frames
            ' are identical.
            Assert.Equal({":010300030003F6", ":010300030003F6", ":010300030003F6"}, okvirji.Take(3))
            ' Every frame after the third repeats the unanswered fourth one, so the program keeps
            ' retrying the same request.
            Assert.Equal({okvirji(3), okvirji(3), okvirji(3)}, okvirji.Skip(3))
        Finally
            f.Close()
        End Try
    End Sub

End Class
