' Drives the real form as Windows Forms would: a click or a timer tick is raised through the
' control's own protected OnClick/OnTick, so the form's own handlers run.
Module Bediening

    Sub Klik(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Sub Tik(ByVal t As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
    End Sub

    Function Tijdmeters(ByVal f As chrono_gr) As Timer()
        Return {f.tChronoSec1, f.tChronoSec2, f.tChronoSec3, f.tChronoSec4}
    End Function

    Function Aan(ByVal f As chrono_gr) As Boolean()
        Return Tijdmeters(f).Select(Function(t) t.Enabled).ToArray()
    End Function

    ' n seconds of the running program: each second, every tChronoSec timer that is on ticks once.
    Sub Seconden(ByVal f As chrono_gr, ByVal n As Integer)
        For i = 1 To n
            For Each t In Tijdmeters(f)
                If t.Enabled Then Tik(t)
            Next
        Next
    End Sub

    ' Runs the program second by second while `zolang` is on (at most an hour) and returns the
    ' running display after each tick that changed it, starting with what it showed before.
    Function Verloop(ByVal f As chrono_gr, ByVal zolang As Timer) As List(Of String)
        Dim getoond As New List(Of String) From {Lopend(f)}
        For i = 1 To 3600
            If Not zolang.Enabled Then Exit For
            For Each t In Tijdmeters(f)
                If t.Enabled Then
                    Tik(t)
                    If Lopend(f) <> getoond.Last() Then getoond.Add(Lopend(f))
                End If
            Next
        Next
        Return getoond
    End Function

    ' Lets the real timers run until the count-up counter lbTel1 moves on, then half a second more.
    Sub LaatLopen(ByVal f As chrono_gr)
        Dim teller = f.lbTel1.Text
        Dim klok = Diagnostics.Stopwatch.StartNew()
        Do While f.lbTel1.Text = teller Or klok.ElapsedMilliseconds < 500
            If f.lbTel1.Text <> teller Then klok.Restart() : teller = f.lbTel1.Text
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Function MmSs(ByVal seconden As Integer) As String
        Return Format(seconden \ 60, "00") & ":" & Format(seconden Mod 60, "00")
    End Function

    ' The running display (tijdmin10 tijdmin1 . tijdsec10 tijdsec1) as mm:ss.
    Function Lopend(ByVal f As chrono_gr) As String
        Return f.tijdmin10.Text & f.tijdmin1.Text & ":" & f.tijdsec10.Text & f.tijdsec1.Text
    End Function

    ' The lower display (minuut10 minuut1 . seconde10 seconde1) as mm:ss.
    Function Onder(ByVal f As chrono_gr) As String
        Return f.minuut10.Text & f.minuut1.Text & ":" & f.seconde10.Text & f.seconde1.Text
    End Function

    Function Geopend() As chrono_gr
        Dim f As New chrono_gr()
        f.Show()
        Return f
    End Function

End Module
