''' <summary>
''' Lets the user edit a weekly time program of seven days, each split into 96 quarter-hour slots
''' held as bits in globalni.edit_prg: twelve bytes per day, with slot n in bit n Mod 8 of byte n \
''' 8. On load the form draws a shared hour axis and starts Timer_start. When that timer ticks, the
''' selected program is copied from globalni.modbus_registri into edit_prg and every day panel is
''' painted; obnovi_program refuses to paint while the timer still runs. Mouse handlers on the seven
''' day panels turn a pixel X into a slot, set it with the left button or clear it with the right,
''' repaint that day, and show a tooltip with the run of equal slots around the pointer. OK and
''' Cancel only set DialogResult and close; nothing here writes back to modbus_registri.
''' </summary>
Public Class Time_prog

    ''' <summary>
    ''' Width in pixels of one quarter-hour slot. KORAK is one byte of eight slots (48), SIRINA_PROG
    ''' the 96-slot day (576), SIRINA_PRG that plus a 4-pixel margin (580), and SIRINA_CAS_OS the
    ''' axis width 96*6+16 = 592.
    ''' </summary>
    Const KORAK_CAS_OS2 = 6
    Const KORAK = KORAK_CAS_OS2 * 8
    Const SIRINA_PROG = KORAK * 12
    Const SIRINA_PRG = SIRINA_PROG + 4
    ''' <summary>
    ''' Height of a day panel bitmap; slot bars are drawn 4 pixels shorter, 18 high.
    ''' </summary>
    Const VISINA_PRG = 22
    Const SIRINA_CAS_OS = 96 * KORAK_CAS_OS2 + 16

    ''' <summary>
    ''' The last day, slot and button written by miska_event. The slot starts at -1, so the first
    ''' edit is never taken for a repeat.
    ''' </summary>
    Private oldday, oldtipka As Integer
    Private oldpoz As Integer = -1
    ''' <summary>
    ''' Tooltip text built by pripravi_interval and read right after by the MouseMove handler that
    ''' called it, so the two must run in that order.
    ''' </summary>
    Private tinterval As String
    ''' <summary>
    ''' Slot index (X \ KORAK_CAS_OS2) last handled by a MouseMove handler, or -1 for none. All
    ''' seven panels share it, so each MouseEnter resets it; otherwise the first move into a new
    ''' panel at the same column would be skipped.
    ''' </summary>
    Private oldX As Integer

    ''' <summary>
    ''' Colours for set and cleared slots in obnovi_program; both brushes live as long as the form.
    ''' </summary>
    Dim BrushRed As New SolidBrush(Color.OrangeRed)
    Dim BrushWhite As New SolidBrush(Color.White)

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Time_prog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.DoubleBuffered = True
        ' Mono's ToolTip timer refuses the interval 0 that AutomaticDelay 0 gives AutoPopDelay.
        ToolTip2.AutoPopDelay = 5000

        ' The program is loaded only when this 2.5 s timer first ticks, and the wait cursor set
        ' below stays until Timer_start_Tick restores it.
        Timer_start.Interval = 2500
        ' Each day panel is 580 pixels wide: 96 slots of 6 pixels, plus 4 pixels that
        ' obnovi_program never paints.
        pn_pon.Width = SIRINA_PRG
        pn_tor.Width = SIRINA_PRG
        pn_sre.Width = SIRINA_PRG
        pn_cet.Width = SIRINA_PRG
        pn_pet.Width = SIRINA_PRG
        pn_sob.Width = SIRINA_PRG
        pn_ned.Width = SIRINA_PRG

        Me.Cursor = Cursors.WaitCursor
        izrisi_casovno_os()
        ' While enabled, the timer also blocks obnovi_program, so no panel shows bits before the
        ' registers are loaded.
        Timer_start.Enabled = True

        ' For regulator type 0, prg_editiraj 0-5 picks one of three groups of two programs; for
        ' example, 3 gives the gr_krog2 text with P2. A value of 6 or more leaves the title
        ' unchanged. Other regulator types number straight from prg_editiraj + 1.
        If globalni.tip_regulatorja = 0 Then
            If globalni.prg_editiraj < 2 Then
                Me.Text = Form1.gr_krog1.Text & ":  P" & (globalni.prg_editiraj + 1)
            ElseIf globalni.prg_editiraj < 4 Then
                Me.Text = Form1.gr_krog2.Text & ":  P" & (globalni.prg_editiraj - 1)
            ElseIf globalni.prg_editiraj < 6 Then
                Me.Text = Form1.gr_svoda.Text & ":  P" & (globalni.prg_editiraj - 3)
            End If
        Else
            Me.Text = Form1.gr_sgc_casprogram.Text & ":  P" & (globalni.prg_editiraj + 1)
        End If
        nastavi_jezik()
        ' No slot is marked as handled, so the first mouse move always runs.
        oldX = -1
    End Sub

    ''' <summary>
    ''' Sets day names and legend texts from globalni.jezik; any value not matched falls through to
    ''' English.
    ''' </summary>
    Public Sub nastavi_jezik()

        If (globalni.jezik = JEZIK_SLO) Then
            lb_pon.Text = "Ponedeljek"
            lb_tor.Text = "Torek"
            lb_sre.Text = "Sreda"
            lb_cet.Text = "Četrtek"
            lb_pet.Text = "Petek"
            lb_sob.Text = "Sobota"
            lb_ned.Text = "Nedelja"

            ' Programs 0-3 of regulator type 0 get day/night temperature wording for set and
            ' cleared slots; every other case gets switch-on/switch-off wording. The same test
            ' repeats in each language branch.
            If globalni.prg_editiraj < 4 And globalni.tip_regulatorja = 0 Then
                lb_dnevni.Text = "- Dnevni interval"
                lb_nocni.Text = "- Nočni interval"
            Else
                lb_dnevni.Text = "- Vklopni interval"
                lb_nocni.Text = "- Izklopni interval"
            End If

        ElseIf (globalni.jezik = JEZIK_DEU) Then
            lb_pon.Text = "Montag"
            lb_tor.Text = "Dienstag"
            lb_sre.Text = "Mittwoch"
            lb_cet.Text = "Donnerstag"
            lb_pet.Text = "Freitag"
            lb_sob.Text = "Samstag"
            lb_ned.Text = "Sonntag"

            If globalni.prg_editiraj < 4 And globalni.tip_regulatorja = 0 Then
                lb_dnevni.Text = "- Tagestemperatur intervall"
                lb_nocni.Text = "- Nachttemperatur intervall"
            Else
                lb_dnevni.Text = "- Einschalt intervall"
                lb_nocni.Text = "- Auschalt intervall"
            End If

        ElseIf (globalni.jezik = JEZIK_FRA) Then
            lb_pon.Text = "Lundi"
            lb_tor.Text = "Mardi"
            lb_sre.Text = "Mercredi"
            lb_cet.Text = "Jeudi"
            lb_pet.Text = "Vendredi"
            lb_sob.Text = "Samedi"
            lb_ned.Text = "Dimanche"

            If globalni.prg_editiraj < 4 And globalni.tip_regulatorja = 0 Then
                lb_dnevni.Text = "- Intervalle de température jour"
                lb_nocni.Text = "- Intervalle de température nuit"
            Else
                lb_dnevni.Text = "- Intervalle de démarrage"
                lb_nocni.Text = "- Intervalle d´arrêt"
            End If

        ElseIf (globalni.jezik = JEZIK_NIZ) Then
            lb_pon.Text = "Maandag"
            lb_tor.Text = "Dinsdag"
            lb_sre.Text = "Woensdag"
            lb_cet.Text = "Donderdag"
            lb_pet.Text = "Vrijdag"
            lb_sob.Text = "Zaterdag"
            lb_ned.Text = "Zondag"

            If globalni.prg_editiraj < 4 And globalni.tip_regulatorja = 0 Then
                lb_dnevni.Text = "- Dagtemperatuur interval"
                lb_nocni.Text = "- Nachttemperatuur interval"
            Else
                lb_dnevni.Text = "- Inschakelinterval"
                lb_nocni.Text = "- Uitschakelinterval"
            End If


        ElseIf (globalni.jezik = JEZIK_ITA) Then
            lb_pon.Text = "Lunedi"
            lb_tor.Text = "Martedì"
            lb_sre.Text = "Mercoledì"
            lb_cet.Text = "Giovedi"
            lb_pet.Text = "Venerdì"
            lb_sob.Text = "Sabato"
            lb_ned.Text = "Domenica"

            If globalni.prg_editiraj < 4 And globalni.tip_regulatorja = 0 Then
                lb_dnevni.Text = "- Intervallo di temperatura giornaliera"
                lb_nocni.Text = "- Intervallo di temperatura di notte"
            Else
                lb_dnevni.Text = "- Interruttore intervallo"
                lb_nocni.Text = "- Fermare intervallo"
            End If

        Else
            lb_pon.Text = "Monday"
            lb_tor.Text = "Tuesday"
            lb_sre.Text = "Wednesday"
            lb_cet.Text = "Thursday"
            lb_pet.Text = "Friday"
            lb_sob.Text = "Saturday"
            lb_ned.Text = "Sunday"

            If globalni.prg_editiraj < 4 And globalni.tip_regulatorja = 0 Then
                lb_dnevni.Text = "- Day temperature period"
                lb_nocni.Text = "- Night temperature period"
            Else
                lb_dnevni.Text = "- Switch-on interval"
                lb_nocni.Text = "- Switch-off interval"
            End If
        End If
    End Sub


    ''' <summary>
    ''' The left button sets the slot under the pointer and the right clears it; other buttons do
    ''' nothing. The other six day panels repeat this with their own day index 1-6.
    ''' </summary>
    Private Sub pn_pon_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_pon.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(0, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(0, e.X, 1)
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the pointer reaches a new 6-pixel slot. With a button held it paints that
    ''' slot, and with or without a button it rebuilds the tooltip. Example: X values 96 to 101 are
    ''' all slot 16, so only the first move in that range gets past this check.
    ''' </summary>
    Private Sub pn_pon_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_pon.MouseMove
        If e.X \ KORAK_CAS_OS2 = oldX Then
            Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(0, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(0, e.X, 1)
        End If
        ' Must follow miska_event so the tooltip describes the bits after this move's edit.
        pripravi_interval(0, e.X)

        ToolTip2.SetToolTip(pn_pon, tinterval)

        oldX = e.X \ KORAK_CAS_OS2

    End Sub

    Private Sub pn_pon_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pn_pon.MouseEnter
        oldX = -1
    End Sub

    Private Sub pn_tor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_tor.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(1, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(1, e.X, 1)
        End If
    End Sub


    Private Sub pn_tor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_tor.MouseMove

        If e.X \ KORAK_CAS_OS2 = oldX Then
            Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(1, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(1, e.X, 1)
        End If
        pripravi_interval(1, e.X)
        ToolTip2.SetToolTip(pn_tor, tinterval)
        oldX = e.X \ KORAK_CAS_OS2

    End Sub

    Private Sub pn_tor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pn_tor.MouseEnter
        oldX = -1
    End Sub


    Private Sub pn_sre_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_sre.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(2, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(2, e.X, 1)
        End If
    End Sub


    Private Sub pn_sre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_sre.MouseMove

        If e.X \ KORAK_CAS_OS2 = oldX Then
            Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(2, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(2, e.X, 1)
        End If
        pripravi_interval(2, e.X)
        ToolTip2.SetToolTip(pn_sre, tinterval)
        oldX = e.X \ KORAK_CAS_OS2

    End Sub

    Private Sub pn_sre_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pn_sre.MouseEnter
        oldX = -1
    End Sub

    Private Sub pn_cet_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_cet.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(3, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(3, e.X, 1)
        End If
    End Sub


    Private Sub pn_cet_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_cet.MouseMove

        If e.X \ KORAK_CAS_OS2 = oldX Then
            Exit Sub
        End If


        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(3, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(3, e.X, 1)
        End If
        pripravi_interval(3, e.X)

        ToolTip2.SetToolTip(pn_cet, tinterval)

        oldX = e.X \ KORAK_CAS_OS2
    End Sub

    Private Sub pn_cet_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pn_cet.MouseEnter
        oldX = -1
    End Sub

    Private Sub pn_pet_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_pet.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(4, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(4, e.X, 1)
        End If
    End Sub


    Private Sub pn_pet_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_pet.MouseMove
        If e.X \ KORAK_CAS_OS2 = oldX Then
            Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(4, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(4, e.X, 1)
        End If
        pripravi_interval(4, e.X)
        ToolTip2.SetToolTip(pn_pet, tinterval)
        oldX = e.X \ KORAK_CAS_OS2
    End Sub

    Private Sub pn_pet_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pn_pet.MouseEnter
        oldX = -1
    End Sub

    Private Sub pn_sob_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_sob.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(5, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(5, e.X, 1)
        End If
    End Sub


    Private Sub pn_sob_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_sob.MouseMove
        If e.X \ KORAK_CAS_OS2 = oldX Then
            Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(5, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(5, e.X, 1)
        End If
        pripravi_interval(5, e.X)
        ToolTip2.SetToolTip(pn_sob, tinterval)
        oldX = e.X \ KORAK_CAS_OS2
    End Sub

    Private Sub pn_sob_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pn_sob.MouseEnter
        oldX = -1
    End Sub

    Private Sub pn_ned_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_ned.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(6, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(6, e.X, 1)
        End If
    End Sub

    Private Sub pn_ned_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pn_ned.MouseMove

        If e.X \ KORAK_CAS_OS2 = oldX Then
            Exit Sub
        End If

        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            miska_event(6, e.X, 0)
        ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
            miska_event(6, e.X, 1)
        End If

        pripravi_interval(6, e.X)
        ToolTip2.SetToolTip(pn_ned, tinterval)
        oldX = e.X \ KORAK_CAS_OS2
    End Sub

    Private Sub pn_ned_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pn_ned.MouseEnter
        oldX = -1
    End Sub


    ''' <summary>
    ''' Builds the tooltip for day xdan at pixel poz: the run of slots sharing the hovered slot's
    ''' state as start - end in h:mm, then on a new line the hovered slot's own start time. Example:
    ''' slots 24-35 set and pointer at X 183 (slot 30). The forward scan stops at 36 (9:00) and the
    ''' backward scan at 23, so the run starts at 24 (6:00). The result is "6:00 - 9:00" and "
    ''' 7:30".
    ''' </summary>
    Public Sub pripravi_interval(ByVal xdan As Integer, ByVal poz As Integer)
        Dim a, b, od, s As Integer
        Dim ts As String
        Dim btemp As Integer
        ' X beyond the 576 slot pixels, including the 4-pixel margin, is clamped to the last slot,
        ' and negative X to the first.
        If poz >= SIRINA_PROG Then
            poz = SIRINA_PROG - 1
        ElseIf poz < 0 Then
            poz = 0
        End If
        s = poz \ KORAK_CAS_OS2
        ts = "    " & (s \ 4) & ":" & Format((s Mod 4) * (60 \ 4), "00")
        od = s + 1
        ' Masking leaves 0 or the bit's power of two; the next line folds that to 0 or 1 so it
        ' compares the same way as the scan values below.
        btemp = globalni.edit_prg(xdan, s \ 8) And 2 ^ (s Mod 8)

        If btemp > 1 Then btemp = 1

        Dim indikator As Integer = 0

        ' The first slot at or after s with a different state ends the run. If the day ends first,
        ' the run ends at slot 96, shown as 24:00.
        For b = s To 96 - 1
            a = globalni.edit_prg(xdan, b \ 8) And 2 ^ (b Mod 8)
            If a > 1 Then a = 1
            If a <> btemp Then
                od = b
                indikator = 1
                Exit For
            End If
        Next

        If indikator = 0 Then
            od = 96
        End If

        Dim kdaj_vkl As Integer = s
        indikator = 0

        ' Walking back, the run starts just after the first differing slot, or at 0:00 when none
        ' is found.
        For b = s To 0 Step -1
            a = globalni.edit_prg(xdan, b \ 8) And 2 ^ (b Mod 8)
            If a > 1 Then a = 1
            If a <> btemp Then
                kdaj_vkl = b + 1
                indikator = 1
                Exit For
            End If
        Next
        If indikator = 0 Then kdaj_vkl = 0

        tinterval = (kdaj_vkl \ 4) & ":" & Format((kdaj_vkl Mod 4) * (60 \ 4), "00") & " - "
        tinterval = tinterval & (od \ 4) & ":" & Format((od Mod 4) * (60 \ 4), "00") & vbNewLine
        tinterval = tinterval & ts
    End Sub

    ''' <summary>
    ''' Sets (tipka 0) or clears (any other tipka) the one bit for pixel poz on day weekday, then
    ''' repaints that day. The byte is h \ 48 and the bit is (h Mod 48) \ 6, which together equal
    ''' slot h \ 6. For example, h 100 gives byte 2 bit 0, slot 16 at 4:00.
    ''' </summary>
    Public Sub miska_event(ByVal weekday As Integer, ByVal poz As Integer, ByVal tipka As Integer)
        Dim h, p As Integer
        h = poz
        If h >= SIRINA_PROG Then
            h = SIRINA_PROG - 1
        ElseIf h < 0 Then
            h = 0
        End If

        p = h \ KORAK_CAS_OS2
        ' A call for the same day, slot and button as the previous one writes and repaints
        ' nothing.
        If weekday <> oldday Or p <> oldpoz Or tipka <> oldtipka Then

            If tipka = 0 Then
                globalni.edit_prg(weekday, h \ KORAK) = globalni.edit_prg(weekday, h \ KORAK) Or 2 ^ ((h Mod KORAK) \ KORAK_CAS_OS2)
            Else
                globalni.edit_prg(weekday, h \ KORAK) = globalni.edit_prg(weekday, h \ KORAK) And Not (2 ^ ((h Mod KORAK) \ KORAK_CAS_OS2))
            End If
            obnovi_program(weekday)
            oldday = weekday
            oldpoz = p
            oldtipka = tipka
        End If
    End Sub

    ''' <summary>
    ''' Paints one day's 96 slot bits into a new 580x22 bitmap, red for set and white for clear,
    ''' each 6 pixels wide and 18 high, and hands it to that day's panel. Slot x*8+y starts at pixel
    ''' (x*8+y)*6, so byte 2 bit 0 starts at 96.
    ''' </summary>
    Public Sub obnovi_program(ByVal edit_prg_v_tednu As Integer)
        Dim slika As New Bitmap(SIRINA_PRG, VISINA_PRG)
        Dim g As Graphics = Graphics.FromImage(slika)
        Dim x, y, a As Integer

        ' Does nothing while Timer_start runs; Timer_start_Tick turns the timer off before loading
        ' so its repaint goes through.
        If Timer_start.Enabled Then g.Dispose() : slika.Dispose() : Exit Sub
        For x = 0 To 11
            For y = 0 To 7
                a = (globalni.edit_prg(edit_prg_v_tednu, x) And 2 ^ y)
                If a > 0 Then
                    g.FillRectangle(BrushRed, ((x * 8) + y) * KORAK_CAS_OS2, 0, KORAK_CAS_OS2, VISINA_PRG - 4)
                Else
                    g.FillRectangle(BrushWhite, ((x * 8) + y) * KORAK_CAS_OS2, 0, KORAK_CAS_OS2, VISINA_PRG - 4)
                End If
            Next
        Next
        g.Dispose()

        ' The old background is disposed before the new one replaces it, so each panel holds one
        ' bitmap at a time. Any day index other than 0-5 lands on the Sunday panel.
        If edit_prg_v_tednu = 0 Then
            pn_pon.BackgroundImage?.Dispose()
            pn_pon.BackgroundImage = slika
        ElseIf edit_prg_v_tednu = 1 Then
            pn_tor.BackgroundImage?.Dispose()
            pn_tor.BackgroundImage = slika
        ElseIf edit_prg_v_tednu = 2 Then
            pn_sre.BackgroundImage?.Dispose()
            pn_sre.BackgroundImage = slika
        ElseIf edit_prg_v_tednu = 3 Then
            pn_cet.BackgroundImage?.Dispose()
            pn_cet.BackgroundImage = slika
        ElseIf edit_prg_v_tednu = 4 Then
            pn_pet.BackgroundImage?.Dispose()
            pn_pet.BackgroundImage = slika
        ElseIf edit_prg_v_tednu = 5 Then
            pn_sob.BackgroundImage?.Dispose()
            pn_sob.BackgroundImage = slika
        Else
            pn_ned.BackgroundImage?.Dispose()
            pn_ned.BackgroundImage = slika
        End If
    End Sub

    ''' <summary>
    ''' Draws one time-axis bitmap and sets it as the background of all seven axis panels, which
    ''' therefore share a single image. Tick i (0-96) sits at x = i*6 + 8. Every fourth tick gets an
    ''' 8-pixel line and an hour label, every second a 6-pixel line, and the rest 4 pixels. Example:
    ''' i 36 is at x 224, with label 9 drawn from x 218.
    ''' </summary>
    Public Sub izrisi_casovno_os()
        ' The height comes from pn_pon_cas alone and is used for all seven axis panels.
        Dim slika As New Bitmap(SIRINA_CAS_OS, pn_pon_cas.Height)
        Dim g As Graphics = Graphics.FromImage(slika)
        Dim fn As Font = New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
        Dim velik, i As Int16
        velik = KORAK_CAS_OS2 + 2
        For i = 0 To 96
            If (i Mod 4 = 0) Then
                g.DrawLine(Pens.Black, i * KORAK_CAS_OS2 + velik, 0, i * KORAK_CAS_OS2 + velik, KORAK_CAS_OS2 + 2)
                g.DrawString(i \ 4, fn, Brushes.Black, i * KORAK_CAS_OS2 + velik - 6, 10)
            ElseIf (i Mod 2 = 0) Then
                g.DrawLine(Pens.Black, i * KORAK_CAS_OS2 + velik, 0, i * KORAK_CAS_OS2 + velik, KORAK_CAS_OS2)
            Else
                g.DrawLine(Pens.Black, i * KORAK_CAS_OS2 + velik, 0, i * KORAK_CAS_OS2 + velik, 4)
            End If
        Next
        pn_pon_cas.Width = SIRINA_CAS_OS
        pn_tor_cas.Width = SIRINA_CAS_OS
        pn_sre_cas.Width = SIRINA_CAS_OS
        pn_cet_cas.Width = SIRINA_CAS_OS
        pn_pet_cas.Width = SIRINA_CAS_OS
        pn_sob_cas.Width = SIRINA_CAS_OS
        pn_ned_cas.Width = SIRINA_CAS_OS
        g.Dispose()
        fn.Dispose()

        pn_pon_cas.BackgroundImage = slika
        pn_tor_cas.BackgroundImage = slika
        pn_sre_cas.BackgroundImage = slika
        pn_cet_cas.BackgroundImage = slika
        pn_pet_cas.BackgroundImage = slika
        pn_sob_cas.BackgroundImage = slika
        pn_ned_cas.BackgroundImage = slika

    End Sub

    ''' <summary>
    ''' Loads program prg from globalni.modbus_registri into edit_prg and repaints each day.
    ''' Registers start at 700, with 42 per program and 6 per day, and each 16-bit register fills
    ''' two bytes, high byte into the even index. Example: prg 1, day 2, c 3 reads register 757 and
    ''' fills bytes 6 and 7.
    ''' </summary>
    Public Sub izpisi_program(ByVal prg As Int16)
        Dim vrednost As Integer
        Dim d, c As Integer
        For d = 0 To 6
            For c = 0 To 5
                vrednost = globalni.modbus_registri(prg * (6 * 7) + d * 6 + c + 700)
                ' A register may come back signed; adding 65536 turns, for example, -1 into 65535,
                ' so the split gives 255 and 255.
                If vrednost < 0 Then vrednost = vrednost + 65536
                globalni.edit_prg(d, c * 2) = vrednost \ 256
                globalni.edit_prg(d, c * 2 + 1) = vrednost And 255
            Next
            obnovi_program(d)
        Next
    End Sub

    ''' <summary>
    ''' Disabling the timer first lets obnovi_program draw and makes this a one-time load. Bits set
    ''' with the mouse before this tick are replaced by the loaded program.
    ''' </summary>
    Private Sub Timer_start_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_start.Tick
        Timer_start.Enabled = False
        izpisi_program(globalni.prg_editiraj)
        ' Restores the cursor that Time_prog_Load set to WaitCursor.
        Me.Cursor = Cursors.Default
    End Sub


End Class
