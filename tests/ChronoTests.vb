Public Class ChronoTests

    <Fact>
    Sub KlokToontDatumEnTijd()
        Using f = Geopend()
            Assert.False(f.tTijd.Enabled)
            Tik(f.Timer10)
            Assert.True(f.tTijd.Enabled)
            Tik(f.tTijd)
            Assert.InRange(Date.Parse(f.tijd0.Text), Date.Now.AddSeconds(-2), Date.Now)
        End Using
    End Sub

    <Fact>
    Sub StijgendTeltSecondePerSecondeTotDertigMinuten()
        Using f = Geopend()
            Klik(f.btStijgend)
            Assert.False(f.btStijgend.Visible Or f.btDalend.Visible)
            Assert.True(f.btStart.Visible And f.btStop.Visible)
            Klik(f.btStart)
            Assert.Equal("00:00", Onder(f))
            ' Every tick that changes the running display moves it on by exactly one second.
            Dim getoond As New List(Of String) From {Lopend(f)}
            Dim rondes = 0
            While f.tChronoSec2.Enabled AndAlso rondes < 2000
                For Each t As Timer In {f.tChronoSec1, f.tChronoSec2, f.tChronoSec3, f.tChronoSec4}
                    If t.Enabled Then
                        Tik(t)
                        If Lopend(f) <> getoond.Last() Then getoond.Add(Lopend(f))
                    End If
                Next
                rondes += 1
            End While
            Dim verwacht = Enumerable.Range(0, 1801).Select(Function(s) Format(s \ 60, "00") & ":" & Format(s Mod 60, "00")).ToList()
            verwacht.Add("00:00")
            Assert.Equal(verwacht, getoond)
            Assert.Equal("30:00", Onder(f))
            Assert.Equal({False, False, False}, Tijdmeters(f).Take(3))
            Assert.True(f.btStijgend.Visible And f.btDalend.Visible)
        End Using
    End Sub

    <Fact>
    Sub StopZetLopendeTijdOnder()
        Using f = Geopend()
            Klik(f.btStijgend)
            Klik(f.btStart)
            Seconden(f, 75)
            Assert.Equal("01:15", Lopend(f))
            Klik(f.btStop)
            Assert.Equal("01:15", Onder(f))
            Assert.Equal("00:00", Lopend(f))
            Assert.Equal("0", f.lbTel.Text)
            Assert.Equal("0", f.lbTel1.Text)
            Assert.Equal({False, False, False, False}, Tijdmeters(f))
            Assert.True(f.btStijgend.Visible And f.btDalend.Visible)
        End Using
    End Sub

    <Fact>
    Sub PauzeHoudtTijdVastEnVerderTeltDoor()
        Using f = Geopend()
            Klik(f.btStijgend)
            Klik(f.btStart)
            Seconden(f, 5)
            Klik(f.btPauze)
            Assert.Equal({False, False, False, False}, Tijdmeters(f))
            Seconden(f, 1)
            Assert.Equal("00:05", Lopend(f))
            Klik(f.btVerder)
            Assert.Equal({True, True, True, True}, Tijdmeters(f))
            Seconden(f, 1)
            Assert.Equal("00:06", Lopend(f))
        End Using
    End Sub

End Class
