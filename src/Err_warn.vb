''' <summary>
''' A dialog that lists entries from the shared ring buffers log_napak or log_opozoril, chosen by
''' maska_err_warn. Load sets a wait cursor, sets the title, and starts Timer_start with a delay
''' that depends on usbport. When the timer ticks, it fills the list: DGV2 with text rows from
''' log_napak when maska_err_warn is 0, otherwise DGV1 with text and two ImageList1 icons from
''' log_opozoril. Both fillers walk the 16 slots newest first, decode time and packed date from
''' columns 2 to 5, and build a label whose rules depend on tip_regulatorja.
''' </summary>
Public Class Err_warn

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' The result is set before Close so the caller of ShowDialog receives OK.
        Me.DialogResult = DialogResult.OK
        Close()
        Me.Dispose()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.DialogResult = DialogResult.Cancel
        Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Starts one slot before kaz_log_napak and steps backward with wraparound, so all 16 slots are
    ''' visited once, newest first; for example kaz_log_napak = 0 starts at 15 and ends at 0.
    ''' </summary>
    Sub izpisi_listo_napak()
        Dim a1, mesec, leto As Integer
        Dim stri, zac As String
        DGV2.Visible = True
        Dim k As Integer = kaz_log_napak - 1
        If k < 0 Then
            k = 15
        End If

        For i As Integer = 0 To 15
            ' Slots whose column 0 is 0 or 255 are skipped entirely and add no row.
            If (log_napak(k, 0) > 0) And (log_napak(k, 0) < &HFF) Then
                ' Column 4 holds the day in its low 5 bits and the month's low bits in its top 3.
                ' Column 5 bit 7 adds 8 to the month and its low 7 bits are the year; e.g. column
                ' 4 = 100 gives day 4 plus 3, column 5 = 130 adds 8 for month 11 and leaves year
                ' 2.
                a1 = log_napak(k, 4) And &H1F                                              'day
                mesec = (log_napak(k, 4) \ 32) + (log_napak(k, 5) \ 128) * &H8                              'month
                leto = log_napak(k, 5) And &H7F                                            'year
                ' Columns 2 and 3 are shown as two-digit values separated by a colon, then two
                ' spaces and the date.
                stri = Format(log_napak(k, 2), "00") & ":" & Format(log_napak(k, 3), "00") & "  "

                stri = stri & Format(a1, "00") & "." & Format(mesec, "00") & "." & Format(leto, "00")


                zac = ""
                ' Column 1 picks the label: 0 to 7 give T1 to T8; 8, 32 and 33 match exact values
                ' of column 0; 9 tests its low two bits. Any other code leaves zac empty, but the
                ' row is still added.
                If tip_regulatorja = 0 Then             'N-regulator
                    If log_napak(k, 1) < 8 Then
                        zac = zac & "  T" & log_napak(k, 1) + 1 & "  Error"
                    ElseIf log_napak(k, 1) = 8 Then         'ure
                        If log_napak(k, 0) = 1 Then
                            zac = zac & "  DD2+ 1"
                        ElseIf log_napak(k, 0) = 2 Then
                            zac = zac & "  DD2+ 2"
                        ElseIf log_napak(k, 0) = 3 Then
                            zac = zac & "  BM1"
                        ElseIf log_napak(k, 0) = 4 Then
                            zac = zac & "  BM1 - S3"
                        End If
                    ElseIf log_napak(k, 1) = 9 Then         'TK
                        ' Both bits are tested first so a value of 3 yields the combined label
                        ' rather than only Comm1.
                        If (log_napak(k, 0) And 3) = 3 Then
                            zac = zac & "  Comm1 & Comm2"
                        ElseIf (log_napak(k, 0) And 1) <> 0 Then
                            zac = zac & "  Comm1 "
                        ElseIf (log_napak(k, 0) And 2) <> 0 Then
                            zac = zac & "  Comm2 "
                        End If
                    ElseIf log_napak(k, 1) = 32 Then         'STB
                        If log_napak(k, 0) = 1 Then
                            zac = zac & "  STB error"
                        ElseIf log_napak(k, 0) = 2 Then
                            zac = zac & "  STB test ok"
                        ElseIf log_napak(k, 0) = 3 Then
                            zac = zac & "  STB test error"
                        End If
                    ElseIf log_napak(k, 1) = 33 Then         'STB
                        zac = zac & "  STB test start"
                    End If
                Else                                'N-KT
                    ' In this branch, code 8 looks only at the low two bits of column 0: 1 gives
                    ' R2, 2 gives R3, and both 0 and 3 fall through to R1.
                    If log_napak(k, 1) < 8 Then
                        zac = zac & "  T" & log_napak(k, 1) + 1 & "  Error"
                    ElseIf log_napak(k, 1) = 8 Then         'TK
                        a1 = log_napak(k, 0) And &H3

                        If a1 = 1 Then
                            zac = zac & "  R2 Error"
                        ElseIf a1 = 2 Then
                            zac = zac & "  R3 Error"
                        Else
                            zac = zac & "  R1 Error"

                        End If

                    End If

                End If


                DGV2.Rows.Add({stri, zac})

            End If
            k -= 1
            If (k < 0) Then k = 15
        Next
        ' Row headers are numbered from 1 in the order rows were added, so 1 is the newest entry
        ' shown.
        Dim icnt As Integer = 1
        For Each w1 As DataGridViewRow In DGV2.Rows
            w1.HeaderCell.Value = icnt.ToString
            icnt += 1
        Next

    End Sub                         'vnos listo napak

    ''' <summary>
    ''' Uses the same newest-first walk and date decoding as izpisi_listo_napak, but over
    ''' log_opozoril and kaz_log_opozoril. Each row gets two ImageList1 images chosen through ic2
    ''' and ic1.
    ''' </summary>
    Sub izpisi_listo_opozoril()
        Dim a1, mesec, leto As Integer
        Dim stri, zac As String
        DGV1.Visible = True
        Dim k As Integer = kaz_log_opozoril - 1
        If k < 0 Then
            k = 15
        End If


        For i As Integer = 0 To 15
            If (log_opozoril(k, 0) > 0) And (log_opozoril(k, 0) < &HFF) Then
                ' ic1 keeps 16 when only one bit is found, so the second icon column then shows
                ' image 16.
                Dim ic1 As Integer = 16
                Dim ic2 As Integer
                a1 = log_opozoril(k, 4) And &H1F                                              'day
                mesec = (log_opozoril(k, 4) \ 32) + (log_opozoril(k, 5) \ 128) * &H8                              'month
                leto = log_opozoril(k, 5) And &H7F                                            'year

                stri = Format(log_opozoril(k, 2), "00") & ":" & Format(log_opozoril(k, 3), "00") & "  "
                stri = stri & Format(a1, "00") & "." & Format(mesec, "00") & "." & Format(leto, "00")

                zac = ""
                Dim okn As Integer = 0
                ' Column 0 is scanned from bit 0 upward: the lowest set bit becomes ic2 and the
                ' next becomes ic1, and higher bits are ignored. With column 1 = 2 both indexes
                ' are shifted by 8, so &H0A gives images 1 and 3 here, or 9 and 11 below.
                If tip_regulatorja = 0 Then             'N-regulator
                    If log_opozoril(k, 1) = 1 Then
                        For c1 As Integer = 0 To 7          'preveri vse tipe
                            If (log_opozoril(k, 0) And 2 ^ c1) <> 0 Then                'ustaza aktivna
                                If okn = 0 Then
                                    okn = 1
                                    ic2 = c1
                                ElseIf okn = 1 Then
                                    okn = 2
                                    ic1 = c1
                                End If
                            End If
                        Next c1
                    ElseIf log_opozoril(k, 1) = 2 Then         'termostati
                        For c1 As Integer = 0 To 7          'preveri vse tipe
                            If (log_opozoril(k, 0) And 2 ^ c1) <> 0 Then                'ustaza aktivna
                                If okn = 0 Then
                                    okn = 1
                                    ic2 = c1 + 8
                                ElseIf okn = 1 Then
                                    okn = 2
                                    ic1 = c1 + 8
                                End If
                            End If

                        Next c1
                    End If                          '- end of N-regulator

                Else                                'N-KT
                    ' ic1 is preset to 7 so the test below stays false unless a second bit among
                    ' bits 0 to 5 is found. The two lowest set bits are written as T numbers in
                    ' the text, e.g. column 0 = 5 appends T1,T3, and the icons are then fixed at
                    ' 17 and 16.
                    If log_opozoril(k, 1) = 1 Then
                        ic1 = 7
                        For c1 As Integer = 0 To 5          'preveri vse tipe
                            If (log_opozoril(k, 0) And 2 ^ c1) <> 0 Then                'ustaza aktivna
                                If okn = 0 Then
                                    okn = 1
                                    ic2 = c1
                                ElseIf okn = 1 Then
                                    okn = 2
                                    ic1 = c1
                                End If
                            End If

                        Next c1
                        stri = stri & "  T" & ic2 + 1
                        If (ic1 < 6) Then
                            stri = stri & ",T" & ic1 + 1
                        End If
                        ic2 = 17
                        ic1 = 16
                    ElseIf log_opozoril(k, 1) = 2 Then
                        ' The groups are tested in order, bits 0-1, then bits 2-3, then bits 4-7,
                        ' and only the first non-zero group is used; e.g. &H06 gives T3 with icon
                        ' 18 and bit 2 is ignored.
                        If (log_opozoril(k, 0) And &H3) <> 0 Then
                            If (log_opozoril(k, 0) And 3) = 1 Then
                                stri = stri & "          T1"
                            ElseIf (log_opozoril(k, 0) And 3) = 2 Then
                                stri = stri & "          T3"
                            Else
                                stri = stri & "          T1,T3"
                            End If
                            ic2 = 18
                            ic1 = 16
                        ElseIf (log_opozoril(k, 0) And &HC) <> 0 Then
                            If (log_opozoril(k, 0) And &HC) = 4 Then
                                stri = stri & "          T1"
                            ElseIf (log_opozoril(k, 0) And &HC) = 8 Then
                                stri = stri & "          T3"
                            Else
                                stri = stri & "          T1,T3"
                            End If
                            ic2 = 19
                            ic1 = 16
                        ElseIf (log_opozoril(k, 0) And &HF0) <> 0 Then
                            ' Each of the four high bits appends its own label independently, so
                            ' several can appear in one row.
                            If (log_opozoril(k, 0) And &H10) <> 0 Then
                                stri = stri & "          T2"
                            End If
                            If (log_opozoril(k, 0) And &H20) <> 0 Then
                                stri = stri & "          T4"
                            End If
                            If (log_opozoril(k, 0) And &H40) <> 0 Then
                                stri = stri & "          T2"
                            End If
                            If (log_opozoril(k, 0) And &H80) <> 0 Then
                                stri = stri & "          T4"
                            End If
                            ic2 = 20
                            ic1 = 16
                        End If
                    End If

                End If
                ' ic2 goes in the first image cell and ic1 in the second.
                DGV1.Rows.Add({stri, ImageList1.Images(ic2), ImageList1.Images(ic1)})
            End If
            k -= 1
            If (k < 0) Then k = 15
        Next

        Dim icnt As Integer = 1
        For Each w1 As DataGridViewRow In DGV1.Rows

            w1.HeaderCell.Value = icnt.ToString
            icnt += 1
        Next
    End Sub

    ''' <summary>
    ''' The timer disables itself first so the list is filled only once, and the arrow cursor
    ''' replaces the wait cursor set in Load.
    ''' </summary>
    Private Sub Timer_start_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_start.Tick
        Timer_start.Enabled = False
        Me.Cursor = Cursors.Arrow

        ' pic_warn is shown again here for the DGV1 path, matching what Load already does when
        ' maska_err_warn is 1.
        If maska_err_warn = 0 Then
            izpisi_listo_napak()

        Else
            izpisi_listo_opozoril()
            pic_warn.Visible = True
        End If
    End Sub

    Private Sub Err_warn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        ' The delay is 1500 ms when usbport is 1 and 2500 ms otherwise; the lists are not filled
        ' until it elapses.
        If usbport = 1 Then
            Timer_start.Interval = 1500
        Else
            Timer_start.Interval = 2500
        End If
        Timer_start.Enabled = True
        If maska_err_warn = 1 Then pic_warn.Visible = True
        nastavi_jezik()
        ' Row template heights are set before the first tick, so every row the fillers add later
        ' takes these heights: 32 for the icon rows and 24 for text rows.
        DGV1.RowTemplate.Height = 32
        DGV2.RowTemplate.Height = 24

    End Sub
    ''' <summary>
    ''' The title depends on maska_err_warn and jezik; a jezik matching none of the listed constants
    ''' falls back to the English text.
    ''' </summary>
    Sub nastavi_jezik()
        If maska_err_warn = 0 Then
            If jezik = JEZIK_SLO Then
                Me.Text = "Opozorila !"
            ElseIf jezik = JEZIK_DEU Then
                Me.Text = "Warnungen !"
            ElseIf jezik = JEZIK_FRA Then
                Me.Text = "Avertissements !"
            ElseIf jezik = JEZIK_NIZ Then
                Me.Text = "Waarschuwingen !"
            ElseIf jezik = JEZIK_ITA Then
                Me.Text = "Allarme !"
            Else
                Me.Text = "Warnings !"
            End If
        Else
            If jezik = JEZIK_SLO Then
                Me.Text = "Obvestila !"
            ElseIf jezik = JEZIK_DEU Then
                Me.Text = "Meldungen !"
            ElseIf jezik = JEZIK_FRA Then
                Me.Text = "Notifications !"
            ElseIf jezik = JEZIK_NIZ Then
                Me.Text = "Meldingen !"
            ElseIf jezik = JEZIK_ITA Then
                Me.Text = "Messaggio !"
            Else
                Me.Text = "Notifications !"
            End If
        End If
    End Sub

End Class
