Imports ZALVATIA
Imports Regulator.Regulator

Public Class ParametriTest

    ''' <summary>
    ''' Parameter 5: value 7, default 5, range 0-20; parameter 6 holds 25, above its maximum 20;
    ''' parameter 0, the scheme, 12.
    ''' </summary>
    Private ReadOnly zacetni As String() = {"3 0", "1000 12", "1005 7", "1105 5", "1305 20", "1006 25", "1306 20", "1070 -3"}

    ''' <summary>Reads the parameters into the grid, in English.</summary>
    Private Sub Beri(ByVal f As Form1)
        f.mnangleski.PerformClick()
        f.Tab1.SelectedTab = f.TabPage3
        f.btn_beri_param.PerformClick()
        ' The grid is full once it has 100 rows (parameters 0 to 99) and the progress bar has
        ' hidden again. Both are checked because rows can exist before the read has finished. The
        ' larger limit of 20000 allows for reading all parameters.
        Assert.True(Cakaj(Function() f.DGView1.Rows.Count = 100 AndAlso Not f.pbbranjepar.Visible, 20000))
    End Sub

    Private Function Vrednosti(ByVal f As Form1) As Object()
        ' Column 1 holds the value. This is the column that gets compared before and after a save
        ' and reopen.
        Return f.DGView1.Rows.Cast(Of DataGridViewRow).Select(Function(v) v.Cells(1).Value).ToArray()
    End Function

    Private Sub Izberi(ByVal f As Form1, ByVal p As Integer)
        f.DGView1.CurrentCell = f.DGView1.Rows(p).Cells(0)
        ' lbime changing to "P" plus the row number shows that the detail labels now belong to the
        ' selected row.
        Assert.True(Cakaj(Function() f.lbime.Text = "P" & p))
    End Sub

    <Fact>
    Sub BranjeNapolniGridZImeniInOpisi()
        Povezan(zacetni,
            Sub(f)
                Beri(f)
                ' Columns are name, value, default, min and max. The data put value at 1000+p,
                ' default at 1100+p and max at 1300+p. Min is 0 because register 1205 was never
                ' set.
                Assert.Equal(New Object() {"P5", 7, 5, 0, 20}, f.DGView1.Rows(5).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
                Assert.Equal(-3, f.DGView1.Rows(70).Cells(1).Value)
                Izberi(f, 5)
                Assert.Equal({"Parameter no. 5", "7", "0", "20"}, {f.lbopis.Text, f.lbvred.Text, f.lbmin.Text, f.lbmax.Text})
            End Sub)
    End Sub

    ''' <summary>
    ''' hsparam keeps the value within min and max; the scheme parameter shows its scheme; one edited
    ''' parameter is written and read back.
    ''' </summary>
    <Fact>
    Sub UrejenParameterSeVpise()
        Povezan(zacetni,
            Sub(f)
                Beri(f)
                Izberi(f, 6)
                ' Register 1006 holds 25, but the scroll bar cannot go past its maximum, so its
                ' value is clamped to 20.
                Assert.Equal({0, 20, 20}, {f.hsparam.Minimum, f.hsparam.Maximum, f.hsparam.Value})
                Assert.False(f.lb_picparshema.Visible)
                Izberi(f, 0)
                Assert.True(f.lb_picparshema.Visible AndAlso f.lb_picparshema.Image IsNot Nothing)
                Izberi(f, 5)
                ' lbvred follows the scroll bar at once, so it is checked without waiting.
                f.hsparam.Value = 15
                Assert.Equal("15", f.lbvred.Text)
                f.btvpisiparam.PerformClick()
                Assert.True(Cakaj(Function() Registri(1005) = 15 AndAlso CInt(f.DGView1.Rows(5).Cells(1).Value) = 15))
                ' Register 1006 keeps 25 even though the scroll bar showed 20. This proves that
                ' btvpisiparam sent only parameter 5.
                Assert.Equal(25, Registri(1006))
            End Sub)
    End Sub

    <Fact>
    Sub KonfiguracijaSeVpiseVsa()
        Povezan(zacetni,
            Sub(f)
                Beri(f)
                Izberi(f, 5)
                f.hsparam.Value = 9
                ' btn_okpar puts 9 into the grid only. Register 1005 keeps 7 until the full write
                ' on the next lines.
                f.btn_okpar.PerformClick()
                Assert.Equal(7, Registri(1005))
                f.DGView1.Rows(99).Cells(1).Value = 44
                f.btvpisiparametre.PerformClick()
                Assert.True(Cakaj(Function() Registri(1099) = 44))
                ' The full write sends every row. The 9 from btn_okpar arrives, and the untouched
                ' 6 keeps 25. -3 goes out as the 16-bit word 65533 (65536 - 3).
                Assert.Equal({12, 9, 25, 65533}, {Registri(1000), Registri(1005), Registri(1006), Registri(1070)})
            End Sub)
    End Sub

    <Fact>
    Sub ShranjenaDatotekaSeOdpreVIstiGrid()
        ' A GUID name gives each run its own file.
        Dim datoteka = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Povezan(zacetni,
            Sub(f)
                Beri(f)
                Dim prej = Vrednosti(f)
                VDatoteko(f.SaveFiledlg, datoteka)
                f.mnfilesave.PerformClick()
                Assert.True(IO.File.Exists(datoteka))
                ' Row 5 is changed after saving, so the values can only match again if opening the
                ' file restores them.
                f.DGView1.Rows(5).Cells(1).Value = 1
                VDatoteko(f.OpenFiledlg, datoteka)
                f.mnfileopen.PerformClick()
                Assert.Equal(prej, Vrednosti(f))
            End Sub)
    End Sub

    ''' <summary>A file with a line that is not "number;value" of this grid changes nothing.</summary>
    <Theory>
    <InlineData("[Settings]")>
    <InlineData("5;seven")>
    <InlineData("100;1")>
    <InlineData("")>
    Sub DrugaDatotekaJeZavrnjena(ByVal vsebina As String)
        Dim datoteka = IO.Path.GetTempFileName()
        IO.File.WriteAllText(datoteka, "4;1" & vbLf & vsebina)
        ' For the empty case, the valid "4;1" line is dropped, so the file is entirely empty.
        If vsebina = "" Then IO.File.WriteAllText(datoteka, "")
        ' The form is not given registers, so its grid starts empty. The valid "4;1" line must not
        ' add a row either.
        Dim f = Odpri()
        Try
            ' ZapriSporocilo is called before the click, and the function it returns is checked
            ' after the click.
            Dim sporocilo = ZapriSporocilo()
            VDatoteko(f.OpenFiledlg, datoteka)
            f.mnfileopen.PerformClick()
            Assert.True(sporocilo())
            Assert.Equal(0, f.DGView1.Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

End Class
