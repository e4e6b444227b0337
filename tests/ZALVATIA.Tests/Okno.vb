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

End Module
