Imports System.Net

''' <summary>
''' The link to the regulator: Modbus ASCII over TCP (_Connection) or the serial port, and the engine
''' that Timer_modbus drives, one frame at a time.
''' </summary>
Partial Public Class Form1

    Private Sub btn_tcp_connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_tcp_connect.Click, btn_tcp_con_online.Click
        prekini_povezavo()
        Try
            _ServerAddress = IPAddress.Parse(tb_ip.Text)
            _Connection = New TcpConnectionInfo(_ServerAddress, CInt(tb_socket.Text))
        Catch ex As Exception
            ' A bad, refused or unreachable address: pn_zagon keeps the no-connection text.
            _Connection = Nothing
            Exit Sub
        End Try
        usbport = 0
        zacni_povezavo(sender Is btn_tcp_connect)
    End Sub

    ''' <summary>
    ''' Keeps ComboPorts in step with the machine's serial ports and, while there is no link, opens
    ''' the saved or chosen port; after a failure savedport moves on to the next one.
    ''' </summary>
    Private Sub Timer_scan_port_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_scan_port.Tick
        osvezi_porte()
        If port_status <> 0 OrElse ComboPorts.Items.Count = 0 Then Exit Sub
        ComboPorts.SelectedIndex = Math.Max(ComboPorts.Items.IndexOf(savedport), 0)
        savedport = ComboPorts.Text
        Try
            SerialPort1.PortName = savedport
            SerialPort1.Open()
        Catch ex As Exception
            naslednji_port()
            Exit Sub
        End Try
        usbport = je_usb(savedport)
        zacni_povezavo(True)
    End Sub

    ''' <summary>
    ''' Lists the machine's serial ports (comPorts) in ComboPorts when they have changed.
    ''' </summary>
    Private Sub osvezi_porte()
        Dim porti = IO.Ports.SerialPort.GetPortNames()
        Array.Sort(porti)
        If comPorts IsNot Nothing AndAlso String.Join(",", porti) = String.Join(",", comPorts) Then Exit Sub
        comPorts = porti
        ComboPorts.Items.Clear()
        ComboPorts.Items.AddRange(porti)
    End Sub

    Private Sub ComboPorts_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboPorts.SelectionChangeCommitted
        If SerialPort1.IsOpen Then prekini_povezavo()
        savedport = ComboPorts.Text
    End Sub

    Private Sub naslednji_port()
        If ComboPorts.Items.Count > 0 Then savedport = ComboPorts.Items((ComboPorts.SelectedIndex + 1) Mod ComboPorts.Items.Count)
    End Sub

    ''' <summary>
    ''' 1 when the serial port is a USB adapter (Windows: its device ID; Linux: ttyUSB), else 0.
    ''' </summary>
    Private Function je_usb(ByVal port As String) As Short
        If port.Contains("USB") Then Return 1
        Try
            Using iskalnik As New Management.ManagementObjectSearcher("SELECT PNPDeviceID FROM Win32_PnPEntity WHERE Caption LIKE '%(" & port & ")%'")
                For Each naprava In iskalnik.Get()
                    If CStr(naprava("PNPDeviceID")).StartsWith("USB") Or CStr(naprava("PNPDeviceID")).StartsWith("FTDIBUS") Then Return 1
                Next
            End Using
        Catch ex As Exception
            ' No WMI here (Mono): not a USB link as far as can be told.
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Starts the engine on the open link: with s_konfiguracijo the connect sequence (type,
    ''' version, scheme, then the operating settings), without it straight to the online view.
    ''' </summary>
    Private Sub zacni_povezavo(ByVal s_konfiguracijo As Boolean)
        Timer_modbus.Interval = If(usbport = 1, TIME_MODBUS_INTERVAL_USB, TIME_MODBUS_INTERVAL_485)
        Timer_online.Interval = If(usbport = 1, TIME_ONLINE_INTERVAL_USB, TIME_ONLINE_INTERVAL_485)
        modbus_naslov_online = modbus_naslov
        modbus_funkcija_online = 3
        modbus_start_online = MODREG_WARN_ERR
        modbus_dolzina_online = MODREG_CAS + 4 - MODREG_WARN_ERR
        Timer_modbus.Enabled = True
        If s_konfiguracijo Then
            online = 0
            port_status = 1
            korak_config = 1
            pbar_zagon.Value = 0
            zahteve = BERI_TIP
        Else
            port_status = 2
            online = 1
            omogoci_panele(True)
            Tab1.SelectedTab = TabPage5
        End If
    End Sub

    Private Sub prekini_povezavo()
        Timer_modbus.Enabled = False
        port_status = 0
        korak_config = 0
        korak_oddaje = 0
        tip_oddaje = 0
        zahteve = 0
        zahteva_online = 0
        krog_vpisan = 0
        izklop_sim = 0
        zahteva_sim = 0
        If _Connection IsNot Nothing Then _Connection.Close()
        _Connection = Nothing
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
            naslednji_port()
        End If
        omogoci_panele(False)
    End Sub

    Private Sub omogoci_panele(ByVal povezan As Boolean)
        pn_berivpisi.Enabled = povezan
        pn_navigacija.Enabled = povezan
        pn_warnerr.Enabled = povezan
        pn_statistika.Enabled = povezan
        pn_editpar.Enabled = povezan
        pn_temperature.Enabled = povezan
        pn_izhodi.Enabled = povezan
        gbcas.Visible = povezan
        pn_zagon.Visible = Not povezan
        lb_piccom.ImageIndex = If(povezan, 18, 17)
        Timer_online.Enabled = povezan
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        prekini_povezavo()
    End Sub

    ''' <summary>
    ''' The registers a request covers: funkcija 3 reads them, 6 writes one, 16 writes several.
    ''' </summary>
    Private Sub obseg_zahteve(ByVal zahteva As Integer, ByRef funkcija As Integer, ByRef start As Integer, ByRef dolzina As Integer)
        funkcija = 3
        Select Case zahteva
            Case BERI_TIP
                start = MODREG_TIP_REG
                dolzina = 3
            Case BERI_STATUS
                start = 0
                dolzina = 30
            Case VPIS_K1_ONLINE, VPIS_SGC_ONLINE1
                ' The operating registers that differ from those read, from the first to the last.
                start = MODREG_K1_PREK_PRG
                dolzina = 0
                For r = MODREG_K1_PREK_PRG To If(zahteva = VPIS_K1_ONLINE, MODREG_SV_DODATNA, MODREG_K2_DOD_TEMP)
                    If modbus_registri(r) <> read_modbus_registri(r) Then
                        If dolzina = 0 Then start = r
                        dolzina = r - start + 1
                    End If
                Next
                funkcija = If(dolzina = 1, 6, 16)
            Case BERI_PROGRAME, VPIS_PROGRAMA
                start = 700 + 42 * prg_editiraj
                dolzina = 42
                If zahteva = VPIS_PROGRAMA Then funkcija = 16
            Case BERI_PARAMETRE
                start = MODREG_PARAMETRI
                dolzina = 4 * STEVILO_PARAMETROV
            Case VPIS_PARAMETRA
                start = MODREG_PARAMETRI + izbrani_par
                dolzina = 1
                funkcija = 6
            Case VPIS_PARAMETROV
                start = MODREG_PARAMETRI
                dolzina = DGView1.Rows.Count
                funkcija = 16
            Case BERI_STATISTIKO
                start = MODREG_STATISTIKA
                dolzina = 8 * STAT_UR
            Case BERI_OBRATCASE
                start = MODREG_OBRATCASI
                dolzina = 20
            Case BERI_NAPAKE, BERI_OPOZORILA
                start = If(zahteva = BERI_NAPAKE, MODREG_NAPAKE, MODREG_OPOZORILA)
                dolzina = 97
            Case VPISI_URO
                start = MODREG_CAS
                dolzina = 4
                funkcija = 16
            Case VPIS_ROCNO
                start = MODREG_IZHODI_ROCNO
                dolzina = 2
                funkcija = 16
            Case IZKLOP_TIPALA
                start = MODREG_SIM
                dolzina = 1
                funkcija = 6
            Case VPIS_TIPALA
                ' The simulated value of sensor zahteva_sim.
                start = register_tipala(Math.Abs(zahteva_sim) - 1)
                dolzina = 1
                funkcija = 6
            Case VPIS_KROGA
                ' The temporary mode of circuit krog_vpisan.
                start = If(Math.Abs(krog_vpisan) = 2, MODREG_K2_DODATNA, MODREG_K1_DODATNA)
                dolzina = 3
                funkcija = 16
        End Select
    End Sub

    ''' <summary>
    ''' One step of the engine: takes the answer to the frame that is out (korak_oddaje 1: a request's,
    ''' 2: the online poll's), then sends the next frame of the request being served, starts the next
    ''' pending request or, with none, the online poll that Timer_online asked for. A frame without a
    ''' good answer is sent again, MODBUS_POSKUSI times in all, before the link is given up.
    ''' </summary>
    Private Sub Timer_modbus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_modbus.Tick
        If port_status = 0 Then Exit Sub
        If korak_oddaje <> 0 Then
            mod_recieve = mod_recieve & beri_povezavo()
            Dim dobro As Boolean
            If korak_oddaje = 1 Then
                dobro = sprejmi_odgovor(modbus_naslov, modbus_funkcija, modbus_start, modbus_dolzina)
            Else
                dobro = sprejmi_odgovor(modbus_naslov_online, modbus_funkcija_online, modbus_start_online, modbus_dolzina_online)
            End If
            If Not dobro Then
                stevec_ponovitev += 1
                If stevec_ponovitev >= MODBUS_POSKUSI Then
                    prekini_povezavo()
                Else
                    oddaj(If(korak_oddaje = 1, mod_send, mod_send_online), korak_oddaje)
                End If
                Exit Sub
            End If
            lb_piccom.ImageIndex = If(lb_piccom.ImageIndex = 18, 19, 18)
            Dim odgovor_na = korak_oddaje
            korak_oddaje = 0
            If odgovor_na = 1 Then
                podkorak_oddaje += 1
            Else
                zahteva_online = 0
                pokazi_online()
            End If
        End If

        stevec_ponovitev = 0
        If tip_oddaje = 0 Then
            podkorak_oddaje = 0
            If Not (vzemi(krog_vpisan, VPIS_KROGA) OrElse vzemi(izklop_sim, IZKLOP_TIPALA) OrElse vzemi(zahteva_sim, VPIS_TIPALA)) Then
                tip_oddaje = zahteve And -zahteve
                zahteve = zahteve And Not tip_oddaje
            End If
            If tip_oddaje = 0 Then
                If zahteva_online = 1 Then mod_send_online = poslji_okvir(modbus_naslov_online, modbus_funkcija_online, modbus_start_online, modbus_dolzina_online, 2)
                Exit Sub
            End If
        End If
        Dim funkcija, start, dolzina As Integer
        obseg_zahteve(tip_oddaje, funkcija, start, dolzina)
        Dim napredek = If(tip_oddaje = BERI_PARAMETRE, pbbranjepar, If(tip_oddaje = BERI_STATISTIKO, pb_statistika, Nothing))
        If napredek IsNot Nothing Then
            napredek.Maximum = dolzina
            napredek.Value = Math.Min(podkorak_oddaje * MODBUS_BLOK, dolzina)
            napredek.Visible = napredek.Value < dolzina
        End If
        If podkorak_oddaje * MODBUS_BLOK >= dolzina Then
            Dim koncana = tip_oddaje
            tip_oddaje = 0
            oddaja_koncana(koncana)
            Exit Sub
        End If
        modbus_funkcija = funkcija
        modbus_start = start + podkorak_oddaje * MODBUS_BLOK
        modbus_dolzina = Math.Min(MODBUS_BLOK, dolzina - podkorak_oddaje * MODBUS_BLOK)
        mod_send = poslji_okvir(modbus_naslov, modbus_funkcija, modbus_start, modbus_dolzina, 1)
    End Sub

    ''' <summary>
    ''' Starts request tip, one of 101 to 104, which are no bits of zahteve, where the field that asks
    ''' for it (krog_vpisan, izklop_sim, zahteva_sim) is positive; the field turns negative while it is
    ''' served, so that one asked again meanwhile stays asked.
    ''' </summary>
    Private Function vzemi(ByRef zahteva As Integer, ByVal tip As Integer) As Boolean
        If zahteva <= 0 Then Return False
        zahteva = -zahteva
        tip_oddaje = tip
        Return True
    End Function

    ''' <summary>
    ''' Asks the engine for the online poll: the live block from MODREG_WARN_ERR.
    ''' </summary>
    Private Sub Timer_online_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_online.Tick
        zahteva_online = 1
        pokazi_serije()
        If DGView1.CurrentRow IsNot Nothing AndAlso DGView1.CurrentRow.Index <> izbrani_par Then izberi_parameter(DGView1.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' Builds the frame for function funkcija over dolzina registers from start at slave naslov (the
    ''' values to write come from modbus_registri), sends it as korak and returns it.
    ''' </summary>
    Private Function poslji_okvir(ByVal naslov As Integer, ByVal funkcija As Integer, ByVal start As Integer, ByVal dolzina As Integer, ByVal korak As Integer) As String
        Dim hex = naslov.ToString("X2") & funkcija.ToString("X2") & start.ToString("X4")
        If funkcija = 6 Then
            hex &= (modbus_registri(start) And &HFFFF).ToString("X4")
        Else
            hex &= dolzina.ToString("X4")
        End If
        If funkcija = 16 Then
            hex &= (dolzina * 2).ToString("X2")
            For r = start To start + dolzina - 1
                hex &= (modbus_registri(r) And &HFFFF).ToString("X4")
            Next
        End If
        Dim okvir = ":" & hex & izracunaj_lrc(hex).ToString("X2") & vbCrLf
        oddaj(okvir, korak)
        Return okvir
    End Function

    ''' <summary>
    ''' Sends a frame over the open link and marks it out as korak (1: a request's, 2: the online
    ''' poll's), dropping what came late for the frame before.
    ''' </summary>
    Private Sub oddaj(ByVal okvir As String, ByVal korak As Integer)
        beri_povezavo()
        mod_recieve = ""
        korak_oddaje = korak
        Try
            If _Connection IsNot Nothing Then
                _Connection.Send(okvir)
            Else
                SerialPort1.Write(okvir)
            End If
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is InvalidOperationException
            ' The link is gone: the frame goes unanswered and is sent again.
        End Try
    End Sub

    ''' <summary>
    ''' The text that has come over the open link since the last call.
    ''' </summary>
    Private Function beri_povezavo() As String
        Try
            If _Connection IsNot Nothing Then
                tcpsprejem = _Connection.Receive()
                Return tcpsprejem
            End If
            If SerialPort1.BytesToRead = 0 Then Return ""
            Return SerialPort1.ReadExisting()
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is InvalidOperationException
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Modbus ASCII LRC of a frame's hex text: the two's complement of its bytes' sum.
    ''' </summary>
    Private Function izracunaj_lrc(ByVal hex As String) As Integer
        Dim vsota As Integer
        For i = 0 To hex.Length - 2 Step 2
            vsota += Convert.ToInt32(hex.Substring(i, 2), 16)
        Next
        Return (-vsota) And &HFF
    End Function

    ''' <summary>
    ''' Checks mod_recieve as the answer to the frame sent (naslov, funkcija, start, dolzina) and stores the registers it reads, as
    ''' signed 16-bit values. A frame that does not end in CRLF or has a wrong LRC is counted.
    ''' </summary>
    Private Function sprejmi_odgovor(ByVal naslov As Integer, ByVal funkcija As Integer, ByVal start As Integer, ByVal dolzina As Integer) As Boolean
        If mod_recieve = "" Then Return False
        If Not mod_recieve.StartsWith(":") OrElse Not mod_recieve.EndsWith(vbCrLf) Then
            stevec_no_crlr += 1
            lb_stevec_no_crlf.Text = stevec_no_crlr
            lb_stevec_no_crlf.Visible = True
            Return False
        End If
        Dim telo = mod_recieve.Substring(1, Math.Max(mod_recieve.Length - 5, 0))
        Try
            If mod_recieve.Length < 9 OrElse izracunaj_lrc(telo) <> Convert.ToInt32(mod_recieve.Substring(mod_recieve.Length - 4, 2), 16) Then
                stevec_no_lrc += 1
                lb_stevec_no_lrc.Text = stevec_no_lrc
                lb_stevec_no_lrc.Visible = True
                Return False
            End If
            If Not telo.StartsWith(naslov.ToString("X2") & funkcija.ToString("X2")) Then Return False
            If funkcija = 3 Then
                If telo.Length <> 6 + dolzina * 4 Then Return False
                For i = 0 To dolzina - 1
                    Dim v = Convert.ToInt32(telo.Substring(6 + i * 4, 4), 16)
                    If v > 32767 Then v -= 65536
                    ' The online poll's values go to read_modbus_registri only: a change waiting
                    ' in modbus_registri to be written stays.
                    If korak_oddaje = 1 Then modbus_registri(start + i) = v
                    read_modbus_registri(start + i) = v
                Next
            End If
        Catch ex As FormatException
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' What follows a request once all its frames are answered.
    ''' </summary>
    Private Sub oddaja_koncana(ByVal zahteva As Integer)
        Select Case zahteva
            Case BERI_TIP
                tip_regulatorja = (modbus_registri(MODREG_TIP_REG) And &HFFFF) \ 256
                podtip_regulatorja = modbus_registri(MODREG_TIP_REG) And &HFF
                lb_tipverzija.Text = tip_regulatorja & "." & podtip_regulatorja & "   v" & Format(modbus_registri(MODREG_TIP_REG + 1) / 100, "0.00")
                pokazi_shemo()
                Dim krogi As Boolean = (tip_regulatorja = 0)
                gr_krog1.Visible = krogi
                gr_krog2.Visible = krogi
                gr_svoda.Visible = krogi
                gr_sgc1.Visible = Not krogi
                pbar_zagon.Value = pbar_zagon.Maximum
                korak_config = 0
                port_status = 2
                omogoci_panele(True)
                zahteve = zahteve Or BERI_STATUS
            Case BERI_STATUS
                pokazi_status()
                cmd_vpisi_status.Enabled = False
            Case VPIS_K1_ONLINE, VPIS_SGC_ONLINE1
                zahteve = zahteve Or BERI_STATUS
            Case VPIS_KROGA
                ' Asked again while it was served, it stays asked.
                If krog_vpisan < 0 Then krog_vpisan = 0
                zahteve = zahteve Or BERI_STATUS
            Case BERI_STATISTIKO
                narisi_statistiko()
            Case BERI_OBRATCASE
                pokazi_obratovalne_case()
            Case BERI_NAPAKE
                pokazi_dnevnik(0)
            Case BERI_OPOZORILA
                pokazi_dnevnik(1)
            Case VPISI_URO
                m_beri_uro = True
            Case IZKLOP_TIPALA
                If izklop_sim < 0 Then izklop_sim = 0
            Case VPIS_TIPALA
                If zahteva_sim < 0 Then zahteva_sim = 0
            Case BERI_PROGRAME
                uredi_program()
            Case BERI_PARAMETRE
                napolni_grid()
            Case VPIS_PARAMETRA, VPIS_PARAMETROV
                zahteve = zahteve Or BERI_PARAMETRE
        End Select
    End Sub

    ''' <summary>
    ''' Shows the hydraulic scheme in MODREG_SHEMA.
    ''' </summary>
    Private Sub pokazi_shemo()
        Dim ime As String = Nothing
        lb_picshema.Image = slika_sheme(modbus_registri(MODREG_SHEMA), ime)
        lb_shema.Text = ime
    End Sub

    ''' <summary>
    ''' The image of scheme shema in the image list of the regulator's type, Nothing where the list has
    ''' none; ime gets the scheme's name, its image's key ("shema401ar.bmp" is 401ar, "64_shema201.bmp"
    ''' is 201), else its number.
    ''' </summary>
    Private Function slika_sheme(ByVal shema As Integer, ByRef ime As String) As Image
        Dim sheme As ImageList = ImgListShemeSGC
        Dim indeks As Integer = shema
        If tip_regulatorja = REG_WDC Then
            sheme = ImgListSheme
        ElseIf tip_regulatorja = REG_KSF_D Or tip_regulatorja = REG_KSF_DP Then
            sheme = ImgListShemaKSF
        Else
            ' The SGC list starts at scheme 64.
            indeks -= 64
        End If
        ime = shema.ToString()
        If indeks < 0 Or indeks >= sheme.Images.Count Then Return Nothing
        Dim kljuc As String = sheme.Images.Keys(indeks)
        ime = kljuc.Substring(kljuc.IndexOf("shema") + 5).Replace(".bmp", "")
        Return sheme.Images(indeks)
    End Function

End Class
