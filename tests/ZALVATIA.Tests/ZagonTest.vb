Imports ZALVATIA

Public Class ZagonTest

    <Fact>
    Sub OknoSeOdpreVShranjenemJeziku()
        ' The language is stored before Odpri, so the form starts in Slovenian.
        ZALVATIA.My.MySettings.Default.saved_jezik = JEZIK_SLO
        Dim f = Odpri()
        Try
            Assert.Equal(4, f.Tab1.TabPages.Count)
            Assert.Equal(" Osnovne nastavitve ", f.Tab1.TabPages(0).Text)
            Assert.True(f.mnslovenski.Checked)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub JezikovniMeniPrepiseNapiseInOznaciSamoSebe()
        Dim f = Odpri()
        Try
            f.mnitalijanski.PerformClick()
            Assert.Equal(JEZIK_ITA, CInt(jezik))
            Assert.Equal("Nessuna connessione con regolatore!", f.lb_zagon.Text)
            ' Exactly one language item must stay checked after switching.
            Dim oznaceni = {f.mnangleski, f.mnnemski, f.mnfrancoski, f.mnnizozemski, f.mnitalijanski, f.mnslovenski}.Where(Function(m) m.Checked)
            Assert.Equal({f.mnitalijanski}, oznaceni.ToArray())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub ShranjeneNastavitveSoPoPonovnemZagonuTam()
        Dim f = Odpri()
        Try
            f.mnfrancoski.PerformClick()
            f.tb_ip.Text = "127.0.0.1"
            f.tb_socket.Text = "5020"
            f.tb_imelogfile.Text = "zapis"
            f.chb_logfile.Checked = True
            f.cmb_frekv_log.SelectedIndex = 3
            f.mnsavesettings.PerformClick()
        Finally
            f.Close()
        End Try
        ' Reload discards the values held in memory, so the second form sees only what
        ' mnsavesettings stored.
        ZALVATIA.My.MySettings.Default.Reload()
        f = Odpri()
        Try
            ' The French text shows that the language choice was stored as well.
            Assert.Equal("Pas de liaison avec la régulation!", f.lb_zagon.Text)
            Assert.Equal("5020", f.tb_socket.Text)
            Assert.Equal("zapis", f.tb_imelogfile.Text)
            Assert.True(f.chb_logfile.Checked)
            Assert.Equal(3, f.cmb_frekv_log.SelectedIndex)
        Finally
            f.Close()
        End Try
    End Sub

    <Theory>
    <InlineData(0, "Parameter no. 0")>
    <InlineData(1, "Parameter Nr. 0")>
    <InlineData(2, "Paramètre n° 0")>
    <InlineData(3, "Parameter nr. 0")>
    <InlineData(4, "Parametro n. 0")>
    <InlineData(5, "Parameter št. 0")>
    Sub OpisParametraJeVJezikuMenija(ByVal meni As Integer, ByVal opis As String)
        Dim f = Odpri()
        Try
            ' Adding one row gives the grid a current row 0, so lbopis describes parameter 0. Each
            ' language click rewrites that description.
            f.DGView1.Rows.Add()
            ' The array order matches the meni numbers in the InlineData.
            Dim meniji = {f.mnangleski, f.mnnemski, f.mnfrancoski, f.mnnizozemski, f.mnitalijanski, f.mnslovenski}
            meniji(meni).PerformClick()
            Assert.Equal(opis, f.lbopis.Text)
        Finally
            f.Close()
        End Try
    End Sub

End Class
