Imports ZALVATIA
Imports Regulator.Regulator

Public Class StatistikaTest

    ''' <summary>
    ''' T1's history 20.0 to 22.3, T2 without values; R0 65535 h, R1 1234 h 5 min; a warning (T3, 14:30
    ''' 15.11.24) and a notification, each log's index 1; the clock at 7.3.2025 9:41:12.
    ''' </summary>
    Private Function Registri_regulatorja() As String()
        ' The clock registers pack two bytes. 61 = 775 = 3*256 + 7 gives month 3, day 7. 62 = 2345
        ' = 9*256 + 41 gives 9:41. Register 63 holds 12 seconds.
        Dim registri As New List(Of String) From {"3 0", "400 65535", "402 1234", "403 5",
            "500 1", "501 2", "502 14", "503 30", "504 111", "505 152", "596 1",
            "600 1", "601 1", "602 8", "603 0", "604 111", "605 152", "696 1",
            "60 2025", "61 775", "62 2345", "63 12"}
        For u = 0 To 23
            ' T1 history: registers 2000 to 2023 hold 200 to 223 tenths, which is 20.0 to 22.3.
            registri.Add((2000 + u) & " " & (200 + u))
            ' Registers 2024 to 2047 hold -32768, which leaves T2 with no points.
            registri.Add((2024 + u) & " -32768")
        Next
        Return registri.ToArray()
    End Function

    <Fact>
    Sub StatistikaVGrafuInObratovalniCasi()
        Povezan(Registri_regulatorja(),
            Sub(f)
                f.Tab1.SelectedTab = f.TabPage4
                f.btn_beristatistiko.PerformClick()
                Assert.True(Cakaj(Function() f.Chart2.Series("T1").Points.Count = 24 AndAlso Not f.pb_statistika.Visible))
                ' The last stored value is 223, shown as 22.3 and compared to 3 decimal places.
                Assert.Equal(22.3, f.Chart2.Series("T1").Points.Last().YValues(0), 3)
                Assert.Empty(f.Chart2.Series("T2").Points)
                f.btn_beriobratcase.PerformClick()
                Assert.True(Cakaj(Function() f.lst_obratovalnicasi.Items.Count = 10))
                ' Minutes are padded to two digits, so 0 and 5 show as 00 and 05.
                Assert.Equal({"R0:  65535 h 00 min", "R1:  1234 h 05 min"}, f.lst_obratovalnicasi.Items.Cast(Of String).Take(2))
            End Sub)
    End Sub

    ''' <summary>The warning icon lists the warnings log in Err_warn, the notification icon the other.</summary>
    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Sub DnevnikVErrWarn(ByVal maska As Integer)
        Povezan(Registri_regulatorja(),
            Sub(f)
                Dim vrstice As String() = Nothing
                ' The dialog handler is set up before the click that opens the dialog.
                NaDialogu(Of Err_warn)(Function(d) d.DGV1.Rows.Count + d.DGV2.Rows.Count > 0,
                    Sub(d)
                        vrstice = If(maska = 0, d.DGV2, d.DGV1).Rows.Cast(Of DataGridViewRow).Select(Function(v) CStr(v.Cells(0).Value)).ToArray()
                        d.OK_Button.PerformClick()
                    End Sub)
                Klikni(If(maska = 0, f.lb_picnapaka, f.lb_picopozorilo))
                Assert.True(Cakaj(Function() vrstice IsNot Nothing))
                ' The click sets maska_err_warn to 0 for lb_picnapaka and to 1 for
                ' lb_picopozorilo.
                Assert.Equal(maska, maska_err_warn)
                ' 14:30 comes from registers 502 and 503, and 08:00 from 602 and 603.
                Assert.Equal({If(maska = 0, "14:30", "08:00") & "  15.11.24"}, vrstice)
            End Sub)
    End Sub

    ''' <summary>Read shows the regulator's clock; Synchronise writes the computer's and reads it back.</summary>
    <Fact>
    Sub UraSePrebereInSinhronizira()
        Povezan(Registri_regulatorja(),
            Sub(f)
                f.Tab1.SelectedTab = f.TabPage3
                Assert.True(f.gbcas.Visible)
                f.btn_read_time.PerformClick()
                Assert.True(Cakaj(Function() f.lb_time.Text = "07.03.2025  09:41:12"))
                f.btn_set_time.PerformClick()
                ' Register 60 getting the current year shows that the computer's clock has been
                ' written.
                Assert.True(Cakaj(Function() Registri(60) = Now.Year))
                ' The written clock is rebuilt with the same byte packing as registers 61 and 62.
                Dim ura As New Date(Registri(60), Registri(61) \ 256, Registri(61) And 255, Registri(62) \ 256, Registri(62) And 255, Registri(63))
                Assert.InRange((Now - ura).TotalSeconds, 0, 10)
                ' Only the date is compared, because the seconds move on between the write and the
                ' read-back.
                Assert.True(Cakaj(Function() f.lb_time.Text.StartsWith(Format(ura, "dd.MM.yyyy"))))
            End Sub)
    End Sub

End Class
