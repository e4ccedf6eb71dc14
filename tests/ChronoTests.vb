''' <summary>
''' Exercises the chrono_gr form through its own click and tick handlers, using the Bediening
''' helpers to raise events and read both displays as mm:ss text. Each test opens a fresh form with
''' Geopend and disposes it through Using, so no timer state carries over between tests. Most tests
''' pick a direction (btStijgend or btDalend) before btStart and then advance time by ticking
''' whichever tChronoSec timers are on. One test instead lets the real timers run through LaatLopen.
''' </summary>
Public Class ChronoTests

    <Fact>
    Sub KlokToontDatumEnTijd()
        Using f = Geopend()
            Assert.False(f.tTijd.Enabled)
            ' tTijd starts off and comes on only after a Timer10 tick.
            Tik(f.Timer10)
            Assert.True(f.tTijd.Enabled)
            Tik(f.tTijd)
            ' The two-second lower bound covers the time between the tick and Date.Now.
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
            Dim verwacht = Enumerable.Range(0, 1801).Select(AddressOf MmSs).ToList()
            ' After the last count at 30:00 the running display resets, so Verloop records one
            ' more change back to 00:00: 1801 counting values plus the reset.
            verwacht.Add("00:00")
            Assert.Equal(verwacht, Verloop(f, f.tChronoSec2))
            Assert.Equal("30:00", Onder(f))
            ' Only the first three timers are checked off once the count-up ends.
            Assert.Equal({False, False, False}, Aan(f).Take(3))
            Assert.True(f.btStijgend.Visible And f.btDalend.Visible)
        End Using
    End Sub

    <Fact>
    Sub StijgendToontTienEnTwintigMinutenBijDeOverdracht()
        Using f = Geopend()
            Klik(f.btStijgend)
            Klik(f.btStart)
            For Each grens In {"10:00", "20:00"}
                ' 599 simulated ticks stop one second short of the boundary; LaatLopen then lets
                ' the real timers carry the count across it.
                Seconden(f, 599)
                ' Pauze and Verder switch the four timers on together again, as Start does.
                Klik(f.btPauze)
                Klik(f.btVerder)
                LaatLopen(f)
                Assert.Equal(grens, Lopend(f))
            Next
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
            Assert.Equal({False, False, False, False}, Aan(f))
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
            Assert.Equal({False, False, False, False}, Aan(f))
            ' Seconden ticks only enabled timers, so the paused display must stay at 00:05.
            Seconden(f, 1)
            Assert.Equal("00:05", Lopend(f))
            Klik(f.btVerder)
            Assert.Equal({True, True, True, True}, Aan(f))
            Seconden(f, 1)
            Assert.Equal("00:06", Lopend(f))
        End Using
    End Sub

    <Fact>
    Sub DalendTeltGekozenDuurAfEnGeeftSignaal()
        Using f = Geopend()
            Klik(f.btDalend)
            Assert.True(f.lijstgroep.Visible)
            Klik(f.lijst7)
            Assert.False(f.lijstgroep.Visible)
            Assert.True(f.btStart.Visible And f.btStop.Visible)
            Assert.Equal("03:30", Lopend(f))
            Klik(f.btStart)
            ' Counting down from 03:30 gives 211 displays, 210 seconds down to 00:00, each one
            ' second lower.
            Assert.Equal(Enumerable.Range(0, 211).Reverse().Select(AddressOf MmSs), Verloop(f, f.tChronoSec1))
            Assert.True(f.Timer1100.Enabled)
            Tik(f.Timer1100)
            Assert.False(f.Timer1100.Enabled)
            ' Timer1100 ticks once, turns itself off and leaves audio.URL naming an existing file.
            Assert.True(IO.File.Exists(f.audio.URL))
            Klik(f.btStop)
            Assert.Equal("0", f.lbTel.Text)
            Tik(f.Timer10)
            ' After Stop, a Timer10 tick clears the sound URL.
            Assert.Equal("", f.audio.URL)
            Assert.True(f.btStijgend.Visible And f.btDalend.Visible)
        End Using
    End Sub

End Class
