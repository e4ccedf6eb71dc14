' Drives the real form as Windows Forms would: a click or a timer tick is raised through the
' control's own protected OnClick/OnTick, so the form's own handlers run.
Module Bediening

    Sub Klik(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Sub Tik(ByVal t As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, {EventArgs.Empty})
    End Sub

    ' n seconds of the running program: each second, every tChronoSec timer that is on ticks once.
    Sub Seconden(ByVal f As chrono_gr, ByVal n As Integer)
        For i = 1 To n
            For Each t As Timer In {f.tChronoSec1, f.tChronoSec2, f.tChronoSec3, f.tChronoSec4}
                If t.Enabled Then Tik(t)
            Next
        Next
    End Sub

    ' The running display (tijdmin10 tijdmin1 . tijdsec10 tijdsec1) as mm:ss.
    Function Lopend(ByVal f As chrono_gr) As String
        Return f.tijdmin10.Text & f.tijdmin1.Text & ":" & f.tijdsec10.Text & f.tijdsec1.Text
    End Function

    ' The lower display (minuut10 minuut1 . seconde10 seconde1) as mm:ss.
    Function Onder(ByVal f As chrono_gr) As String
        Return f.minuut10.Text & f.minuut1.Text & ":" & f.seconde10.Text & f.seconde1.Text
    End Function

    Function Tijdmeters(ByVal f As chrono_gr) As Boolean()
        Return {f.tChronoSec1.Enabled, f.tChronoSec2.Enabled, f.tChronoSec3.Enabled, f.tChronoSec4.Enabled}
    End Function

    Function Geopend() As chrono_gr
        Dim f As New chrono_gr()
        f.Show()
        Return f
    End Function

End Module
