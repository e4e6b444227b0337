''' <summary>
''' Dialog that edits one of three timed modes (Party, Eco or Holiday) for one of two register sets,
''' MODREG_K1_* or MODREG_K2_*, held in the outside array modbus_registri. The outside value
''' dodatna_editiraj must be set before the form is shown: 0 to 2 select the K1 registers, 3 to 5
''' the K2 registers, and its remainder by 3 picks the mode. Load sets tooltips in the language
''' jezik, limits the calendar range, and fills the controls from the registers when they already
''' hold this mode, or from defaults otherwise. OK encodes the controls back into the mode, time and
''' temperature registers of the chosen set. Cancel leaves the registers untouched.
''' </summary>
Public Class Dod_funkcija

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK


        Dim krogx As Integer

        ' Values 0 to 2 write the K1 set, 3 to 5 the K2 set; for 6 or more no register is written,
        ' yet the dialog still returns OK. The mode register stores the mode plus one, so 1 is
        ' Party, 2 is Eco and 3 is Holiday.
        If (dodatna_editiraj < 3) Then
            modbus_registri(MODREG_K1_DODATNA) = dodatna_editiraj + 1
            If (dodatna_editiraj < 2) Then
                ' Party and Eco times are stored as quarter hours since midnight, rounded down:
                ' 17:40 gives 17*4 + 40\15 = 68 + 2 = 70, which Load reads back as 17:30.
                modbus_registri(MODREG_K1_DOD_CAS) = dtp_caspartieco.Value.Hour * 4 + dtp_caspartieco.Value.Minute \ 15


            Else
                ' Holiday stores only the end date as month*256 + day with no year: 15 July gives
                ' 7*256 + 15 = 1807.
                modbus_registri(MODREG_K1_DOD_CAS) = cal_pocitnice.SelectionStart.Month * 256 + cal_pocitnice.SelectionStart.Day
            End If
            ' The temperature is kept in tenths of a degree, so 21.5 is written as 215; Load
            ' divides by 10 to undo this.
            modbus_registri(MODREG_K1_DOD_TEMP) = num_dodatna.Value * 10

        Else

            If (dodatna_editiraj < 6) Then
                ' Maps 3, 4 and 5 to the same mode indexes 0, 1 and 2 used for the K1 set.
                krogx = dodatna_editiraj Mod 3

                modbus_registri(MODREG_K2_DODATNA) = krogx + 1
                If (krogx < 2) Then
                    modbus_registri(MODREG_K2_DOD_CAS) = dtp_caspartieco.Value.Hour * 4 + dtp_caspartieco.Value.Minute \ 15


                Else
                    modbus_registri(MODREG_K2_DOD_CAS) = cal_pocitnice.SelectionStart.Month * 256 + cal_pocitnice.SelectionStart.Day
                End If
                modbus_registri(MODREG_K2_DOD_TEMP) = num_dodatna.Value * 10

            End If


        End If

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The dialog closes without writing any register.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub Dod_funkcija_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The form disposes itself on every close, so a closed instance can't be shown again; a
        ' new one is needed each time.
        Me.Dispose()

    End Sub

    Private Sub Dod_funkcija_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim krogx As Integer

        ' The remainder by 3 is the mode index, so the label icon and the tooltips below match for
        ' both register sets.
        lb_dodatna.ImageIndex = dodatna_editiraj Mod 3
        If dodatna_editiraj Mod 3 = 0 Then
            If jezik = JEZIK_SLO Then
                ToolTip3.SetToolTip(dtp_caspartieco, "Čas izteka Party funkcije.")
                ToolTip3.SetToolTip(num_dodatna, "Želena Party temperatura.")
            ElseIf jezik = JEZIK_DEU Then
                ToolTip3.SetToolTip(dtp_caspartieco, "Ablaufzeit des Party-Betriebs.")
                ToolTip3.SetToolTip(num_dodatna, "Party Soll-Temperatur.")
            ElseIf jezik = JEZIK_FRA Then
                ToolTip3.SetToolTip(dtp_caspartieco, "Temps expiré mode Party.")
                ToolTip3.SetToolTip(num_dodatna, "Température cible mode Party.")

            ElseIf jezik = JEZIK_NIZ Then
                ToolTip3.SetToolTip(dtp_caspartieco, "Aflooptijd van de Partyfunctie.")
                ToolTip3.SetToolTip(num_dodatna, "Gewenste Partytemperatuur.")
            ElseIf jezik = JEZIK_ITA Then
                ToolTip3.SetToolTip(dtp_caspartieco, "Tempo scaduto modalità Party.")
                ToolTip3.SetToolTip(num_dodatna, "Obiettivo temperatura modalità Party.")
            Else
                ToolTip3.SetToolTip(dtp_caspartieco, "Expiration time of Party function.")
                ToolTip3.SetToolTip(num_dodatna, "Requested Party temperature.")


            End If

        Else
            If dodatna_editiraj Mod 3 = 1 Then
                If jezik = JEZIK_SLO Then
                    ToolTip3.SetToolTip(dtp_caspartieco, "Čas izteka Eco funkcije.")
                    ToolTip3.SetToolTip(num_dodatna, "Želena Eco temperatura.")

                ElseIf jezik = JEZIK_DEU Then
                    ToolTip3.SetToolTip(dtp_caspartieco, "Ablaufzeit des Eco-Betriebs.")

                    ToolTip3.SetToolTip(num_dodatna, "Eco Soll-Temperatur.")
                ElseIf jezik = JEZIK_FRA Then
                    ToolTip3.SetToolTip(dtp_caspartieco, "Temps expiré mode Éco.")
                    ToolTip3.SetToolTip(num_dodatna, "Température cible mode Éco.")

                ElseIf jezik = JEZIK_NIZ Then
                    ToolTip3.SetToolTip(dtp_caspartieco, "Aflooptijd van de Ecofunctie.")
                    ToolTip3.SetToolTip(num_dodatna, "Gewenste Ecotemperatuur.")
                ElseIf jezik = JEZIK_ITA Then
                    ToolTip3.SetToolTip(dtp_caspartieco, "Tempo scaduto modalità Eco.")
                    ToolTip3.SetToolTip(num_dodatna, "Obiettivo temperatura modalità Eco.")
                Else
                    ToolTip3.SetToolTip(dtp_caspartieco, "Expiration time of Eco function.")
                    ToolTip3.SetToolTip(num_dodatna, "Requested Eco temperature.")


                End If

            Else
                If dodatna_editiraj Mod 3 = 2 Then
                    If jezik = JEZIK_SLO Then
                        ToolTip3.SetToolTip(num_dodatna, "Želena Počitniška temperatura.")
                        ToolTip3.SetToolTip(cal_pocitnice, "Datum izteka funkcije Počitnice.")

                    ElseIf jezik = JEZIK_DEU Then

                        ToolTip3.SetToolTip(num_dodatna, "Ferien Soll-Temperatur.")

                        ToolTip3.SetToolTip(cal_pocitnice, "Ablaufzeit des Ferien-Betriebs.")
                    ElseIf jezik = JEZIK_FRA Then
                        ToolTip3.SetToolTip(num_dodatna, "Température cible mode Vacances.")
                        ToolTip3.SetToolTip(cal_pocitnice, "Temps expiré mode Vacances.")

                    ElseIf jezik = JEZIK_NIZ Then
                        ToolTip3.SetToolTip(num_dodatna, "Gewenste Vakantietemperatuur.")
                        ToolTip3.SetToolTip(cal_pocitnice, "Aflooptijd van de Vakantiefunctie.")
                    ElseIf jezik = JEZIK_ITA Then
                        ToolTip3.SetToolTip(num_dodatna, "Obiettivo temperatura modalità Vacanza.")
                        ToolTip3.SetToolTip(cal_pocitnice, "Tempo scaduto modalità vacanza.")
                    Else
                        ToolTip3.SetToolTip(num_dodatna, "Requested Holiday temperature.")
                        ToolTip3.SetToolTip(cal_pocitnice, "Expiration date of Holiday function.")

                    End If


                End If


            End If

        End If
        ' Holiday dates are limited to the range from the start of tomorrow up to one year ahead.
        ' This range is set before any SetDate call below.
        ' Mono's MonthCalendar refuses a MinDate above its selection (.NET moves the selection), so
        ' the selection first moves past it.
        cal_pocitnice.SetDate(DateAdd(DateInterval.Day, 2, Now()))
        cal_pocitnice.MinDate = DateAdd(DateInterval.Day, 1, Today)
        cal_pocitnice.MaxDate = DateAdd(DateInterval.Year, 1, Now())
        ' Supplies today's date for the Party and Eco time and the current year for the Holiday
        ' date.
        Dim datum As DateTime = Now()

        If (dodatna_editiraj < 3) Then
            Dim datum_pocitnic As Date, datumx As String

            ' A nonzero tip_regulatorja gives a layout that shows only the holiday calendar,
            ' whatever mode index was chosen.
            If (tip_regulatorja = 0) Then
                ' Stored values are loaded only when the register already holds this same mode;
                ' otherwise the defaults below are used.
                If (modbus_registri(MODREG_K1_DODATNA) = dodatna_editiraj + 1) Then
                    If (dodatna_editiraj < 2) Then
                        ' Decodes the quarter-hour value into today's date: 70 gives hour 70\4 =
                        ' 17 and minute (70 Mod 4)*15 = 30. The stored value must lie between 0
                        ' and 95 to give a valid hour.
                        datum_pocitnic = New DateTime(datum.Year, datum.Month, datum.Day, modbus_registri(MODREG_K1_DOD_CAS) \ 4, (modbus_registri(MODREG_K1_DOD_CAS) Mod 4) * 15, 0)
                        ' The date passes through a string, and IsDate decides whether the stored
                        ' value or the fallback fills the picker.
                        datumx = datum_pocitnic
                        If IsDate(datumx) Then
                            dtp_caspartieco.Value = datumx
                        Else
                            ' Default end time is about three hours ahead, moved onto a
                            ' quarter-hour mark: at 10:07 it adds 180 - 7 = 173 minutes, giving
                            ' 13:00 with the current seconds kept.
                            dtp_caspartieco.Value = DateAdd(DateInterval.Minute, (180 - (Now().Minute Mod 15)), Now())
                        End If
                        cal_pocitnice.Visible = False
                    Else
                        ' konec_pocitnic compares against cal_pocitnice.MinDate, so it only works
                        ' correctly after the range above is set.
                        datum_pocitnic = konec_pocitnic(datum.Year, modbus_registri(MODREG_K1_DOD_CAS))
                        datumx = datum_pocitnic
                        If IsDate(datumx) Then
                            cal_pocitnice.SetDate(datumx)
                        Else
                            ' With no usable stored date, the holiday end is set to one week
                            ' ahead.
                            cal_pocitnice.SetDate(DateAdd(DateInterval.Day, 7, Now()))
                        End If
                        dtp_caspartieco.Visible = False
                    End If
                    ' The register holds tenths, so 215 shows as 21.5.
                    num_dodatna.Value = modbus_registri(MODREG_K1_DOD_TEMP) / 10
                Else
                    If (dodatna_editiraj < 2) Then

                        dtp_caspartieco.Value = DateAdd(DateInterval.Minute, (180 - (Now().Minute Mod 15)), Now())
                        cal_pocitnice.Visible = False
                        If dodatna_editiraj = 0 Then
                            ' Default temperatures are 21 for Party, 17 for Eco and, below, 10 for
                            ' Holiday.
                            num_dodatna.Value = 21
                        Else
                            num_dodatna.Value = 17
                        End If
                    Else
                        cal_pocitnice.SetDate(DateAdd(DateInterval.Day, 7, Now()))
                        dtp_caspartieco.Visible = False
                        num_dodatna.Value = 10
                    End If

                End If
            Else
                ' Only the calendar stays visible here, and the time and temperature controls are
                ' hidden.
                num_dodatna.Visible = False
                dtp_caspartieco.Visible = False
                lb_st1.Visible = False
                ' This layout counts the stored date only when the K1 mode register holds 2, not
                ' dodatna_editiraj + 1.
                If (modbus_registri(MODREG_K1_DODATNA) = 2) Then
                    datum_pocitnic = konec_pocitnic(datum.Year, modbus_registri(MODREG_K1_DOD_CAS))
                    datumx = datum_pocitnic
                    If IsDate(datumx) Then
                        cal_pocitnice.SetDate(datumx)
                    Else
                        cal_pocitnice.SetDate(DateAdd(DateInterval.Day, 7, Now()))
                    End If
                Else
                    cal_pocitnice.SetDate(DateAdd(DateInterval.Day, 7, Now()))
                End If

            End If


        Else

            Dim datum_pocitnic As Date, datumx As String
            ' Every value of 3 or more reads the K2 registers; there is no tip_regulatorja check
            ' in this branch.
            krogx = dodatna_editiraj Mod 3

            ' Same loading and defaults as for the K1 set, but using the K2 mode, time and
            ' temperature registers.
            If (modbus_registri(MODREG_K2_DODATNA) = krogx + 1) Then
                If (krogx < 2) Then
                    datum_pocitnic = New DateTime(datum.Year, datum.Month, datum.Day, modbus_registri(MODREG_K2_DOD_CAS) \ 4, (modbus_registri(MODREG_K2_DOD_CAS) Mod 4) * 15, 0)
                    datumx = datum_pocitnic
                    If IsDate(datumx) Then
                        dtp_caspartieco.Value = datumx
                    Else
                        dtp_caspartieco.Value = DateAdd(DateInterval.Minute, (180 - (Now().Minute Mod 15)), Now())
                    End If
                    cal_pocitnice.Visible = False
                Else
                    datum_pocitnic = konec_pocitnic(datum.Year, modbus_registri(MODREG_K2_DOD_CAS))
                    datumx = datum_pocitnic
                    If IsDate(datumx) Then
                        cal_pocitnice.SetDate(datumx)
                    Else
                        cal_pocitnice.SetDate(DateAdd(DateInterval.Day, 7, Now()))
                    End If
                    dtp_caspartieco.Visible = False
                End If
                num_dodatna.Value = modbus_registri(MODREG_K2_DOD_TEMP) / 10
            Else
                If (krogx < 2) Then

                    dtp_caspartieco.Value = DateAdd(DateInterval.Minute, (180 - (Now().Minute Mod 15)), Now())
                    cal_pocitnice.Visible = False

                    If krogx = 0 Then
                        num_dodatna.Value = 21
                    Else
                        num_dodatna.Value = 17
                    End If

                Else
                    cal_pocitnice.SetDate(DateAdd(DateInterval.Day, 7, Now()))
                    dtp_caspartieco.Visible = False
                    num_dodatna.Value = 10
                End If


            End If

        End If
        ' The title is the caption of the Form1 group that matches the register set, followed by a
        ' colon; for 6 or more the title stays as it is. Any nonzero tip_regulatorja uses the
        ' gr_sgc_dodatnaf caption instead.
        If (tip_regulatorja = 0) Then
            If (dodatna_editiraj < 3) Then
                Me.Text = Form1.gr_krog1.Text + ":"
            Else

                If (dodatna_editiraj < 6) Then
                    Me.Text = Form1.gr_krog2.Text + ":"
                End If

            End If

        Else
            Me.Text = Form1.gr_sgc_dodatnaf.Text
        End If
    End Sub


    ''' <summary>
    ''' The holiday end stored as month*256 + day, without the year, placed in the year leto, or in
    ''' the next one once that day has passed.
    ''' </summary>
    Private Function konec_pocitnic(ByVal leto As Integer, ByVal vrednost As Integer) As Date
        ' 1807 gives month 1807\256 = 7 and day 1807 Mod 256 = 15, so 15 July. A value whose month
        ' or day is out of range, or 29 February in a non-leap year, can't form a DateTime.
        konec_pocitnic = New DateTime(leto, vrednost \ 256, vrednost Mod 256, 0, 0, 0)
        ' MinDate is the start of tomorrow, so a stored day equal to today also moves to the next
        ' year.
        If konec_pocitnic < cal_pocitnice.MinDate Then konec_pocitnic = DateAdd(DateInterval.Year, 1, konec_pocitnic)
    End Function

    Private Sub dtp_caspartieco_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtp_caspartieco.ValueChanged

    End Sub
End Class
