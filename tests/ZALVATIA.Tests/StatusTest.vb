Imports ZALVATIA
Imports Regulator.Regulator

Public Class StatusTest

    Private Function Kontrola(Of T As Control)(ByVal f As Form1, ByVal ime As String) As T
        Return CType(f.Controls.Find(ime, True).Single(), T)
    End Function

    ''' <summary>
    ''' Mode in the low byte and program in the high byte of PREK_PRG, temporary mode, temperatures in
    ''' tenths (out of range shown at the control's limit), for type 0 and for the SGC group.
    ''' </summary>
    <Theory>
    <InlineData("3 0;6 258;7 215;8 0;9 1;12 3;18 257;19 500;21 1", "rb_k1_luna;rb_k1_p2;rb_k1_party;rb_k2_izklop;rb_k2_p1;rb_k2_dodatnaoff;rb_sv_on;rb_sv_p2;rb_sv_1x", "num_sonce1 21.5;num_luna1 4;num_sv 50")>
    <InlineData("3 256;6 769;9 3;12 455;17 1200", "rb_sgc_off;rb_sgc_p3;rb_sgc_pocitnice", "num_sgc_t1 45.5;num_sgc_t6 120")>
    Sub BranjeNastaviKontrole(ByVal registri As String, ByVal izbrani As String, ByVal temperature As String)
        Povezan(registri.Split(";"c),
            Sub(f)
                For Each ime In izbrani.Split(";"c)
                    Assert.True(Cakaj(Function() Kontrola(Of RadioButton)(f, ime).Checked), ime)
                Next
                For Each t In temperature.Split(";"c).Select(Function(x) x.Split(" "c))
                    Assert.Equal(CDec(Val(t(1))), Kontrola(Of NumericUpDown)(f, t(0)).Value)
                Next
                Assert.False(f.cmd_vpisi_status.Enabled)
            End Sub)
    End Sub

    ''' <summary>
    ''' A mode, a program and a temperature, written: only the span of changed registers goes out, so a
    ''' register the regulator changed meanwhile outside it stays.
    ''' </summary>
    <Fact>
    Sub SpremembaInVpisPrideVRegulator()
        Povezan({"3 0", "21 1"},
            Sub(f)
                Assert.True(Cakaj(Function() f.rb_sv_1x.Checked))
                Registri(20) = 77
                Pritisni(f.rb_k1_sonce, MouseButtons.Left)
                Pritisni(f.rb_k1_p2, MouseButtons.Left)
                f.num_sv.Value = 60.5D
                Assert.True(f.cmd_vpisi_status.Enabled)
                f.cmd_vpisi_status.PerformClick()
                Assert.True(Cakaj(Function() Not f.cmd_vpisi_status.Enabled))
                Assert.Equal({257, 605, 77, 1}, {Registri(6), Registri(19), Registri(20), Registri(21)})
                Assert.True(f.rb_k1_sonce.Checked And f.rb_k1_p2.Checked)
            End Sub)
    End Sub

    ''' <summary>A right click reads program P2 of circuit 1 into Time_prog; OK writes its 42 registers, Cancel nothing.</summary>
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Sub CasovniProgramSeVpiseObPotrditvi(ByVal potrdi As Boolean)
        Dim zaprt = False
        Povezan({"3 0", "742 515", "783 1"},
            Sub(f)
                NaDialogu(Of Time_prog)(Function(d) Not d.Timer_start.Enabled,
                    Sub(d)
                        d.miska_event(0, 12, 0)
                        d.miska_event(6, 575, 0)
                        If potrdi Then d.OK_Button.PerformClick() Else d.Cancel_Button.PerformClick()
                        zaprt = True
                    End Sub)
                Pritisni(f.rb_k1_p2, MouseButtons.Right)
                Assert.True(Cakaj(Function() zaprt))
                Dim pricakovano = New Integer(41) {}
                pricakovano(0) = If(potrdi, 1539, 515)
                pricakovano(41) = If(potrdi, 129, 1)
                Cakaj(Function() Registri(742) <> 515, If(potrdi, 10000, 2000))
                Assert.Equal(pricakovano, Registri.Skip(742).Take(42))
            End Sub)
    End Sub

    ''' <summary>
    ''' Party set in Dod_funkcija lands as registers 9-11 and dodatnaoff clears it; Cancel writes nothing
    ''' and shows the regulator's state again.
    ''' </summary>
    <Fact>
    Sub ZacasniNacinSeVpiseInIzklopi()
        Povezan({"3 0", "8 175"},
            Sub(f)
                Assert.True(Cakaj(Function() f.num_luna1.Value = 17.5D))
                NaDialogu(Of Dod_funkcija)(Function(d) d.Visible,
                    Sub(d)
                        d.dtp_caspartieco.Value = Today.AddHours(18).AddMinutes(40)
                        d.num_dodatna.Value = 23
                        d.OK_Button.PerformClick()
                    End Sub)
                f.rb_k1_party.PerformClick()
                Assert.True(Cakaj(Function() Registri(9) = 1))
                Assert.Equal({1, 74, 230}, Registri.Skip(9).Take(3))
                f.rb_k1_dodatnaoff.PerformClick()
                Assert.True(Cakaj(Function() Registri(9) = 0))

                NaDialogu(Of Dod_funkcija)(Function(d) d.Visible, Sub(d) d.Cancel_Button.PerformClick())
                f.rb_k2_eco.PerformClick()
                Assert.True(f.rb_k2_dodatnaoff.Checked)
                Cakaj(Function() Registri(15) <> 0, 2000)
                Assert.Equal(0, Registri(15))
            End Sub)
    End Sub

    ''' <summary>A stored holiday end of tomorrow opens as it is; one whose day has passed this year, as next year's.</summary>
    <Theory>
    <InlineData(9, 1)>
    <InlineData(9, -1)>
    <InlineData(15, -1)>
    Sub PocitniceSeOdprejoSShranjenimKoncem(ByVal register As Integer, ByVal dni As Integer)
        Dim konec = Today.AddDays(dni)
        Dim pokazano As Date
        Povezan({"3 0", register & " 3", register + 1 & " " & konec.Month * 256 + konec.Day, register + 2 & " 100"},
            Sub(f)
                Dim gumb = If(register = 9, f.rb_k1_pocitnice, f.rb_k2_pocitnice)
                Assert.True(Cakaj(Function() gumb.Checked))
                NaDialogu(Of Dod_funkcija)(Function(d) d.Visible,
                    Sub(d)
                        pokazano = d.cal_pocitnice.SelectionStart
                        d.Cancel_Button.PerformClick()
                    End Sub)
                gumb.PerformClick()
                Assert.True(Cakaj(Function() pokazano <> Nothing))
                Assert.Equal(If(konec < Today, konec.AddYears(1), konec), pokazano)
            End Sub)
    End Sub

End Class
