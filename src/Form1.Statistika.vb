''' <summary>
''' The Statistics page (temperature history in Chart2, operating times), the warning and
''' notification logs in Err_warn, and the regulator's clock.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' The temperature history: STAT_UR hourly values of each sensor T1-T8, oldest first, sensor s
    ''' from MODREG_STATISTIKA + STAT_UR x s; the warnings and notifications logs; the clock (year,
    ''' month x 256 + day, hour x 256 + minute, second), polled with the live block.
    ''' </summary>
    Private Const MODREG_STATISTIKA As Integer = 2000
    Private Const STAT_UR As Integer = 24
    Private Const MODREG_NAPAKE As Integer = 500
    Private Const MODREG_OPOZORILA As Integer = 600
    Private Const MODREG_CAS As Integer = 60

    Private Sub btn_beristatistiko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_beristatistiko.Click
        zahteve = zahteve Or BERI_STATISTIKO
    End Sub

    ''' <summary>
    ''' Keeps the history just read in stat_temp and draws it, a series per sensor; hours without a
    ''' value (-32768) have no point.
    ''' </summary>
    Private Sub narisi_statistiko()
        stat_temp = New Integer(7, STAT_UR - 1) {}
        For s = 0 To 7
            Dim serija = Chart2.Series("T" & (s + 1))
            serija.Points.Clear()
            For u = 0 To STAT_UR - 1
                stat_temp(s, u) = modbus_registri(MODREG_STATISTIKA + STAT_UR * s + u)
                If stat_temp(s, u) <> NI_TIPALA Then serija.Points.AddXY(u, stat_temp(s, u) / 10)
            Next
        Next
        pokazi_serije()
    End Sub

    ''' <summary>
    ''' Shows the series of both charts whose chk_* box is ticked (chk_*_stat for Chart2).
    ''' </summary>
    Private Sub pokazi_serije()
        For Each serija In Chart1.Series
            serija.Enabled = CType(Controls.Find("chk_" & serija.Name.ToLower(), True)(0), CheckBox).Checked
        Next
        For Each serija In Chart2.Series
            serija.Enabled = CType(Controls.Find("chk_" & serija.Name.ToLower() & "_stat", True)(0), CheckBox).Checked
        Next
    End Sub

    Private Sub btn_beriobratcase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_beriobratcase.Click
        zahteve = zahteve Or BERI_OBRATCASE
    End Sub

    ''' <summary>
    ''' Lists the outputs' operating times: output Rn's hours at MODREG_OBRATCASI + 2n (unsigned),
    ''' its minutes after them.
    ''' </summary>
    Private Sub pokazi_obratovalne_case()
        lst_obratovalnicasi.Items.Clear()
        For n = 0 To 9
            Dim ure = modbus_registri(MODREG_OBRATCASI + 2 * n) And &HFFFF
            lst_obratovalnicasi.Items.Add("R" & n & ":  " & ure & " h " & Format(modbus_registri(MODREG_OBRATCASI + 2 * n + 1), "00") & " min")
        Next
    End Sub

    Private Sub lb_picnapaka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_picnapaka.Click
        zahteve = zahteve Or BERI_NAPAKE
    End Sub

    Private Sub lb_picopozorilo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_picopozorilo.Click
        zahteve = zahteve Or BERI_OPOZORILA
    End Sub

    ''' <summary>
    ''' Takes the warnings (maska 0) or notifications (maska 1) log just read, 16 entries of 6
    ''' registers and the index one past the newest, and lists it in Err_warn.
    ''' </summary>
    Private Sub pokazi_dnevnik(ByVal maska As Integer)
        Dim zacetek = If(maska = 0, MODREG_NAPAKE, MODREG_OPOZORILA)
        Dim dnevnik = If(maska = 0, log_napak, log_opozoril)
        For k = 0 To 15
            For j = 0 To 5
                dnevnik(k, j) = modbus_registri(zacetek + 6 * k + j)
            Next
        Next
        If maska = 0 Then kaz_log_napak = modbus_registri(zacetek + 96) Else kaz_log_opozoril = modbus_registri(zacetek + 96)
        maska_err_warn = maska
        Dim seznam As New Err_warn
        seznam.ShowDialog()
    End Sub

    Private Sub btn_read_time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_read_time.Click
        m_beri_uro = True
    End Sub

    ''' <summary>
    ''' Writes the computer's date and time to the regulator's clock; the next poll reads it back.
    ''' </summary>
    Private Sub btn_set_time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_set_time.Click
        Dim cas = Now
        modbus_registri(MODREG_CAS) = cas.Year
        modbus_registri(MODREG_CAS + 1) = cas.Month * 256 + cas.Day
        modbus_registri(MODREG_CAS + 2) = cas.Hour * 256 + cas.Minute
        modbus_registri(MODREG_CAS + 3) = cas.Second
        zahteve = zahteve Or VPISI_URO
    End Sub

    ''' <summary>
    ''' The regulator's clock from the poll into lb_time, when Read or Synchronise asked for it.
    ''' </summary>
    Private Sub pokazi_uro()
        If Not m_beri_uro Then Exit Sub
        Dim r = read_modbus_registri
        lb_time.Text = Format(r(MODREG_CAS + 1) And 255, "00") & "." & Format(r(MODREG_CAS + 1) \ 256, "00") & "." & r(MODREG_CAS) & "  " &
            Format(r(MODREG_CAS + 2) \ 256, "00") & ":" & Format(r(MODREG_CAS + 2) And 255, "00") & ":" & Format(r(MODREG_CAS + 3), "00")
        m_beri_uro = False
    End Sub

End Class
