''' <summary>
''' The Parameters page: the regulator's parameters in DGView1, one of them edited in pn_editpar, the
''' whole configuration written, saved to and opened from a file.
''' </summary>
Partial Public Class Form1

    ''' <summary>
    ''' The parameter block: STEVILO_PARAMETROV values from MODREG_PARAMETRI, then as many defaults,
    ''' minima and maxima. Parameter 0 is the hydraulic scheme.
    ''' </summary>
    Private Const MODREG_PARAMETRI As Integer = 1000
    Private Const STEVILO_PARAMETROV As Integer = 100

    ''' <summary>
    ''' Part del (0 the name, 1 the description) of parameter p's line "name TAB description" in the
    ''' description file.
    ''' </summary>
    Private Function opis(ByVal p As Integer, ByVal del As Integer) As String
        If opis_parametra Is Nothing OrElse p < 0 OrElse p >= opis_parametra.Length Then Return ""
        Dim deli = opis_parametra(p).Split(vbTab)
        Return If(del < deli.Length, deli(del), "")
    End Function

    Private Sub btn_beri_param_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_beri_param.Click
        zahteve = zahteve Or BERI_PARAMETRE
    End Sub

    ''' <summary>
    ''' Gives DGView1 a row a parameter, named from the description file, and shows the buttons that
    ''' work on the grid.
    ''' </summary>
    Private Sub pripravi_grid()
        If DGView1.Rows.Count <> STEVILO_PARAMETROV Then
            DGView1.Rows.Clear()
            DGView1.Rows.Add(STEVILO_PARAMETROV)
            izbrani_par = -1
        End If
        poimenuj_parametre()
        btn_okpar.Visible = True
        btvpisiparametre.Visible = True
    End Sub

    Private Sub poimenuj_parametre()
        For Each vrstica As DataGridViewRow In DGView1.Rows
            vrstica.Cells(0).Value = opis(vrstica.Index, 0)
        Next
    End Sub

    ''' <summary>
    ''' Fills DGView1 from the parameter block just read.
    ''' </summary>
    Private Sub napolni_grid()
        pripravi_grid()
        For p = 0 To STEVILO_PARAMETROV - 1
            For stolpec = 1 To 4
                DGView1.Rows(p).Cells(stolpec).Value = modbus_registri(MODREG_PARAMETRI + (stolpec - 1) * STEVILO_PARAMETROV + p)
            Next
        Next
        If izbrani_par >= 0 Then izberi_parameter(izbrani_par)
    End Sub

    ''' <summary>
    ''' Shows parameter p, the grid's selected row, in the edit panel; the scheme parameter with its
    ''' image.
    ''' </summary>
    Private Sub izberi_parameter(ByVal p As Integer)
        izbrani_par = p
        Dim celice = DGView1.Rows(p).Cells
        lbime.Text = celice(0).Value
        lbmin.Text = celice(3).Value
        lbmax.Text = celice(4).Value
        lbopis.Text = opis(p, 1)
        m_hsparam_shema = If(p = 0, 1, 0)
        lb_picparshema.Visible = (m_hsparam_shema = 1)
        old_shema = -1
        hsparam.LargeChange = 1
        hsparam.Minimum = CInt(celice(3).Value)
        hsparam.Maximum = CInt(celice(4).Value)
        hsparam.Value = Math.Min(Math.Max(CInt(celice(1).Value), hsparam.Minimum), hsparam.Maximum)
        hsparam_ValueChanged(hsparam, EventArgs.Empty)
        sprememba_hsparam = False
    End Sub

    Private Sub hsparam_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsparam.ValueChanged
        lbvred.Text = hsparam.Value
        sprememba_hsparam = True
        If m_hsparam_shema = 1 AndAlso hsparam.Value <> old_shema Then
            old_shema = hsparam.Value
            lb_picparshema.Image = slika_sheme(hsparam.Value, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Writes the edited parameter to the regulator; it is read back into the grid.
    ''' </summary>
    Private Sub btvpisiparam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btvpisiparam.Click
        If izbrani_par < 0 OrElse izbrani_par >= DGView1.Rows.Count Then Exit Sub
        modbus_registri(MODREG_PARAMETRI + izbrani_par) = hsparam.Value
        zahteve = zahteve Or VPIS_PARAMETRA
    End Sub

    ''' <summary>
    ''' Takes the edited value into the grid without writing it.
    ''' </summary>
    Private Sub btn_okpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_okpar.Click
        If izbrani_par < 0 OrElse izbrani_par >= DGView1.Rows.Count Then Exit Sub
        If sprememba_hsparam Then DGView1.Rows(izbrani_par).Cells(1).Value = hsparam.Value
    End Sub

    ''' <summary>
    ''' Writes the values of all the grid's parameters to the regulator; they are read back.
    ''' </summary>
    Private Sub btvpisiparametre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btvpisiparametre.Click
        For Each vrstica As DataGridViewRow In DGView1.Rows
            modbus_registri(MODREG_PARAMETRI + vrstica.Index) = CInt(vrstica.Cells(1).Value)
        Next
        zahteve = zahteve Or VPIS_PARAMETROV
    End Sub

    ''' <summary>
    ''' Saves the grid's parameters to a text file, a line "number;value" a parameter.
    ''' </summary>
    Private Sub mnfilesave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnfilesave.Click
        If DGView1.Rows.Count = 0 OrElse SaveFiledlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            IO.File.WriteAllLines(SaveFiledlg.FileName, DGView1.Rows.Cast(Of DataGridViewRow).Select(Function(v) v.Index & ";" & CStr(v.Cells(1).Value)))
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, mnfilesave.Text.Replace("&", ""))
        End Try
    End Sub

    ''' <summary>
    ''' The values of a parameter file by parameter number, or Nothing when the file is none: every
    ''' line must be "number;value" with a number of this grid.
    ''' </summary>
    Private Function preberi_parametre(ByVal datoteka As String) As Dictionary(Of Integer, Integer)
        Dim vrednosti As New Dictionary(Of Integer, Integer)
        For Each vrstica In IO.File.ReadAllLines(datoteka).Where(Function(v) v.Trim() <> "")
            Dim deli = vrstica.Split(";"c)
            Dim p, vrednost As Integer
            If deli.Length <> 2 OrElse Not Integer.TryParse(deli(0), p) OrElse Not Integer.TryParse(deli(1), vrednost) OrElse p < 0 OrElse p >= STEVILO_PARAMETROV Then Return Nothing
            vrednosti(p) = vrednost
        Next
        Return If(vrednosti.Count = 0, Nothing, vrednosti)
    End Function

    ''' <summary>
    ''' Opens a parameter file into the grid's values, ready for Write configuration; another file is
    ''' refused with a message and changes nothing.
    ''' </summary>
    Private Sub mnfileopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnfileopen.Click
        If OpenFiledlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim vrednosti = preberi_parametre(OpenFiledlg.FileName)
        If vrednosti Is Nothing Then
            MsgBox("Not a parameter file:" & vbCrLf & OpenFiledlg.FileName, MsgBoxStyle.Exclamation, mnfileopen.Text.Replace("&", ""))
            Exit Sub
        End If
        pripravi_grid()
        For Each par In vrednosti
            DGView1.Rows(par.Key).Cells(1).Value = par.Value
        Next
    End Sub

End Class
