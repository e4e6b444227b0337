Imports ZALVATIA

' Helpers for tests that drive the main window as the program creates it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Okno

    ''' <summary>Form1's default instance, shown, as My.Application starts it.</summary>
    Function Odpri() As ZALVATIA.Form1
        Dim f = ZALVATIA.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs the message loop until pogoj holds or ms pass; returns pogoj.</summary>
    Function Cakaj(ByVal pogoj As Func(Of Boolean), Optional ByVal ms As Integer = 10000) As Boolean
        Dim sw = Stopwatch.StartNew()
        Do Until pogoj() OrElse sw.ElapsedMilliseconds > ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return pogoj()
    End Function

    ''' <summary>Starts the regulator stand-in on a free port with the given registers.</summary>
    Function ZazeniRegulator(ParamArray ByVal registri As String()) As Integer
        Dim datoteka = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(datoteka, registri)
        Return Regulator.Regulator.Zazeni(0, datoteka, 1)
    End Function

    Function PoveziTcp(ByVal port As Integer) As Form1
        ZALVATIA.My.MySettings.Default.saved_tcpip = True
        Dim f = Odpri()
        f.tb_ip.Text = "127.0.0.1"
        f.tb_socket.Text = port.ToString()
        f.btn_tcp_connect.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Runs preizkus on Form1 connected over TCP to the stand-in with these registers, then closes
    ''' both.
    ''' </summary>
    Sub Povezan(ByVal registri As String(), ByVal preizkus As Action(Of Form1))
        Dim f = PoveziTcp(ZazeniRegulator(registri))
        Try
            Assert.True(Cakaj(Function() Not f.pn_zagon.Visible))
            preizkus(f)
        Finally
            f.Close()
            Regulator.Regulator.Ustavi()
        End Try
    End Sub

    ''' <summary>
    ''' Runs akcija once, when pogoj holds; a timer looks, so it runs inside a modal dialog's loop too.
    ''' </summary>
    Sub Ko(ByVal pogoj As Func(Of Boolean), ByVal akcija As Action)
        Dim ura As New Timer With {.Interval = 100}
        AddHandler ura.Tick,
            Sub()
                If Not pogoj() Then Exit Sub
                ura.Stop()
                akcija()
            End Sub
        ura.Start()
    End Sub

    ''' <summary>Runs akcija once on the open form of type T when pogoj holds for it.</summary>
    Sub NaDialogu(Of T As Form)(ByVal pogoj As Func(Of T, Boolean), ByVal akcija As Action(Of T))
        Dim okno = Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(pogoj)
        Ko(Function() okno() IsNot Nothing, Sub() akcija(okno()))
    End Sub

    ''' <summary>Closes the next message box when it shows; the function tells whether it has.</summary>
    Function ZapriSporocilo() As Func(Of Boolean)
        Dim prikazano = False
        NaDialogu(Of Form)(Function(d) d.GetType().Name = "MessageBoxForm",
            Sub(d)
                prikazano = True
                d.Close()
            End Sub)
        Return Function() prikazano
    End Function

    ''' <summary>
    ''' Answers a file dialog, once it shows, with the file pot, as a user who types it and clicks Open
    ''' or Save (the name box and button of Mono's dialog).
    ''' </summary>
    Sub VDatoteko(ByVal dialog As FileDialog, ByVal pot As String)
        Dim polje = Function(ime As String) CType(GetType(FileDialog).GetField(ime, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog), Control)
        Ko(Function() polje("openSaveButton").Visible,
            Sub()
                polje("fileNameComboBox").Text = pot
                CType(polje("openSaveButton"), Button).PerformClick()
            End Sub)
    End Sub

    ''' <summary>Raises the event as a user's click would: only on a control that is Enabled and Visible.</summary>
    Private Sub Sprozi(ByVal kontrola As Control, ByVal dogodek As String, ByVal podatki As EventArgs)
        Assert.True(kontrola.Enabled, kontrola.Name & " is disabled")
        Assert.True(kontrola.Visible, kontrola.Name & " is hidden")
        GetType(Control).GetMethod(dogodek, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kontrola, {podatki})
    End Sub

    ''' <summary>A mouse button pressed on a control, as a click by the user raises it.</summary>
    Sub Pritisni(ByVal kontrola As Control, ByVal gumb As MouseButtons)
        Sprozi(kontrola, "OnMouseDown", New MouseEventArgs(gumb, 1, 1, 1, 0))
    End Sub

    ''' <summary>A click on a control that has no PerformClick (a label).</summary>
    Sub Klikni(ByVal kontrola As Control)
        Sprozi(kontrola, "OnClick", EventArgs.Empty)
    End Sub

End Module
