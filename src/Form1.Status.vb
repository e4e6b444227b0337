''' <summary>
''' The operating settings on the Basic settings page: circuits 1 and 2, hot water and the SGC group,
''' their time programs (Time_prog) and temporary modes (Dod_funkcija).
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' True while pokazi_status sets the controls from the registers, which is no user change.
    ''' </summary>
    Private iz_registrov As Boolean

    ''' <summary>
    ''' The button groups of the regulator's type: register, part (1: the low byte, the mode; 256: the
    ''' high byte, the program; 0: the whole register) and the buttons by the value they stand for.
    ''' </summary>
    Private Function skupine_gumbov() As Tuple(Of Integer, Integer, RadioButton())()
        If tip_regulatorja = 0 Then
            Return {Tuple.Create(MODREG_K1_PREK_PRG, 1, {rb_k1_ura, rb_k1_sonce, rb_k1_luna, rb_k1_izklop}),
                    Tuple.Create(MODREG_K1_PREK_PRG, 256, {rb_k1_p1, rb_k1_p2}),
                    Tuple.Create(MODREG_K1_DODATNA, 0, {rb_k1_dodatnaoff, rb_k1_party, rb_k1_eco, rb_k1_pocitnice}),
                    Tuple.Create(MODREG_K2_PREK_PRG, 1, {rb_k2_ura, rb_k2_sonce, rb_k2_luna, rb_k2_izklop}),
                    Tuple.Create(MODREG_K2_PREK_PRG, 256, {rb_k2_p1, rb_k2_p2}),
                    Tuple.Create(MODREG_K2_DODATNA, 0, {rb_k2_dodatnaoff, rb_k2_party, rb_k2_eco, rb_k2_pocitnice}),
                    Tuple.Create(MODREG_SV_PREK_PRG, 1, {rb_sv_ura, rb_sv_on, rb_sv_off}),
                    Tuple.Create(MODREG_SV_PREK_PRG, 256, {rb_sv_p1, rb_sv_p2}),
                    Tuple.Create(MODREG_SV_DODATNA, 0, {rb_sv_1xoff, rb_sv_1x})}
        End If
        ' The SGC group uses circuit 1's registers; its holiday is the value Dod_funkcija writes (3).
        Return {Tuple.Create(MODREG_K1_PREK_PRG, 1, {rb_sgc_on, rb_sgc_off}),
                Tuple.Create(MODREG_K1_PREK_PRG, 256, {rb_sgc_p0, rb_sgc_p1, rb_sgc_p2, rb_sgc_p3, rb_sgc_p4}),
                Tuple.Create(MODREG_K1_DODATNA, 0, {rb_sgc_dodatnaoff, rb_sgc_1x, Nothing, rb_sgc_pocitnice})}
    End Function

    ''' <summary>
    ''' The temperature controls of the regulator's type and their registers, in tenths of a degree.
    ''' </summary>
    Private Function skupine_temperatur() As Tuple(Of Integer, NumericUpDown)()
        If tip_regulatorja = 0 Then
            Return {Tuple.Create(MODREG_K1_SONCE, num_sonce1), Tuple.Create(MODREG_K1_LUNA, num_luna1),
                    Tuple.Create(MODREG_K2_SONCE, num_sonce2), Tuple.Create(MODREG_K2_LUNA, num_luna2),
                    Tuple.Create(MODREG_SV_VODA, num_sv)}
        End If
        ' The SGC group's six temperatures take circuit 2's registers.
        Return {num_sgc_t1, num_sgc_t2, num_sgc_t3, num_sgc_t4, num_sgc_t5, num_sgc_t6}.Select(Function(n, i) Tuple.Create(MODREG_K2_PREK_PRG + i, n)).ToArray()
    End Function

    ''' <summary>
    ''' Sets the groups' buttons and temperatures from the operating registers.
    ''' </summary>
    Private Sub pokazi_status()
        iz_registrov = True
        For Each s In skupine_gumbov()
            Dim vrednost = modbus_registri(s.Item1) And &HFFFF
            If s.Item2 > 0 Then vrednost = (vrednost \ s.Item2) And &HFF
            For i = 0 To s.Item3.Length - 1
                If s.Item3(i) IsNot Nothing Then s.Item3(i).Checked = (i = vrednost)
            Next
        Next
        For Each t In skupine_temperatur()
            t.Item2.Value = Math.Min(Math.Max(modbus_registri(t.Item1) / 10D, t.Item2.Minimum), t.Item2.Maximum)
        Next
        iz_registrov = False
    End Sub

    ''' <summary>
    ''' Enables Write when the user's value differs from the one read.
    ''' </summary>
    Private Sub spremenjen_register(ByVal register As Integer)
        If modbus_registri(register) <> read_modbus_registri(register) Then cmd_vpisi_status.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the value of the button the user chose into its register.
    ''' </summary>
    Private Sub izberi_gumb(ByVal gumb As RadioButton)
        For Each s In skupine_gumbov()
            Dim i = Array.IndexOf(s.Item3, gumb)
            If i < 0 Then Continue For
            If s.Item2 = 0 Then
                modbus_registri(s.Item1) = i
            Else
                modbus_registri(s.Item1) = (modbus_registri(s.Item1) And (&HFFFF Xor &HFF * s.Item2)) Or i * s.Item2
            End If
            spremenjen_register(s.Item1)
        Next
    End Sub

    ''' <summary>
    ''' A left click on a mode or program button selects it; a right click on a program button reads
    ''' that time program for Time_prog.
    ''' </summary>
    Private Sub rb_rezim_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles rb_k1_ura.MouseDown, rb_k1_sonce.MouseDown, rb_k1_luna.MouseDown, rb_k1_izklop.MouseDown, rb_k1_p1.MouseDown, rb_k1_p2.MouseDown, rb_k2_ura.MouseDown, rb_k2_sonce.MouseDown, rb_k2_luna.MouseDown, rb_k2_izklop.MouseDown, rb_k2_p1.MouseDown, rb_k2_p2.MouseDown, rb_sv_ura.MouseDown, rb_sv_on.MouseDown, rb_sv_off.MouseDown, rb_sv_p1.MouseDown, rb_sv_p2.MouseDown, rb_sgc_on.MouseDown, rb_sgc_off.MouseDown, rb_sgc_p0.MouseDown, rb_sgc_p1.MouseDown, rb_sgc_p2.MouseDown, rb_sgc_p3.MouseDown, rb_sgc_p4.MouseDown
        If e.Button = MouseButtons.Left Then
            izberi_gumb(sender)
        ElseIf e.Button = MouseButtons.Right Then
            Dim programi = If(tip_regulatorja = 0, {rb_k1_p1, rb_k1_p2, rb_k2_p1, rb_k2_p2, rb_sv_p1, rb_sv_p2}, {rb_sgc_p1, rb_sgc_p2, rb_sgc_p3, rb_sgc_p4})
            If Array.IndexOf(programi, sender) < 0 Then Exit Sub
            prg_editiraj = Array.IndexOf(programi, sender)
            zahteve = zahteve Or BERI_PROGRAME
        End If
    End Sub

    Private Sub rb_enkratno_Click(ByVal sender As Object, ByVal e As EventArgs) Handles rb_sv_1x.Click, rb_sv_1xoff.Click, rb_sgc_1x.Click
        izberi_gumb(sender)
    End Sub

    Private Sub num_temperatura_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles num_sonce1.ValueChanged, num_luna1.ValueChanged, num_sonce2.ValueChanged, num_luna2.ValueChanged, num_sv.ValueChanged, num_sgc_t1.ValueChanged, num_sgc_t2.ValueChanged, num_sgc_t3.ValueChanged, num_sgc_t4.ValueChanged, num_sgc_t5.ValueChanged, num_sgc_t6.ValueChanged
        If iz_registrov OrElse port_status <> 2 Then Exit Sub
        For Each t In skupine_temperatur()
            If t.Item2 IsNot sender Then Continue For
            modbus_registri(t.Item1) = CInt(t.Item2.Value * 10)
            spremenjen_register(t.Item1)
        Next
    End Sub

    Private Sub btn_beri_status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_beri_status.Click
        zahteve = zahteve Or BERI_STATUS
    End Sub

    Private Sub cmd_vpisi_status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_vpisi_status.Click
        zahteve = zahteve Or If(tip_regulatorja = 0, VPIS_K1_ONLINE, VPIS_SGC_ONLINE1)
    End Sub

    ''' <summary>
    ''' Opens the time program prg_editiraj, just read, in Time_prog; OK writes the edited week back,
    ''' packed as Time_prog.izpisi_program unpacks it.
    ''' </summary>
    Private Sub uredi_program()
        Dim urejanje As New Time_prog
        If urejanje.ShowDialog() <> DialogResult.OK Then Exit Sub
        For d = 0 To 6
            For c = 0 To 5
                modbus_registri(700 + prg_editiraj * 42 + d * 6 + c) = edit_prg(d, c * 2) * 256 + edit_prg(d, c * 2 + 1)
            Next
        Next
        zahteve = zahteve Or VPIS_PROGRAMA
    End Sub

    ''' <summary>
    ''' Party, eco and holiday open Dod_funkcija for that circuit and mode: OK writes the temporary
    ''' mode's registers, Cancel shows the regulator's state again.
    ''' </summary>
    Private Sub rb_dodatna_Click(ByVal sender As Object, ByVal e As EventArgs) Handles rb_k1_party.Click, rb_k1_eco.Click, rb_k1_pocitnice.Click, rb_k2_party.Click, rb_k2_eco.Click, rb_k2_pocitnice.Click, rb_sgc_pocitnice.Click
        dodatna_editiraj = If(sender Is rb_sgc_pocitnice, 2, Array.IndexOf({rb_k1_party, rb_k1_eco, rb_k1_pocitnice, rb_k2_party, rb_k2_eco, rb_k2_pocitnice}, sender))
        Dim dodatna As New Dod_funkcija
        If dodatna.ShowDialog() = DialogResult.OK Then
            krog_vpisan = dodatna_editiraj \ 3 + 1
        Else
            pokazi_status()
        End If
    End Sub

    ''' <summary>
    ''' Ends the circuit's temporary mode and writes it.
    ''' </summary>
    Private Sub rb_dodatnaoff_Click(ByVal sender As Object, ByVal e As EventArgs) Handles rb_k1_dodatnaoff.Click, rb_k2_dodatnaoff.Click, rb_sgc_dodatnaoff.Click
        Dim krog = If(sender Is rb_k2_dodatnaoff, 2, 1)
        modbus_registri(If(krog = 1, MODREG_K1_DODATNA, MODREG_K2_DODATNA)) = 0
        krog_vpisan = krog
    End Sub

End Class
