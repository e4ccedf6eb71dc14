' Runs a form-based chronometer with a rising mode and a falling mode, with the timers' Enabled
' flags and label texts as its state. Falling mode needs the clicks Dalend, then a duration from
' the list, then Start, because only the list click shows Start and Stop. Start, Pauze and Verder
' switch the same four tChronoSec timers on or off together. Stop clears the mode labels, shows
' the last tijd digits, disables the timers and brings back the mode buttons. Timer1100 starts an
' end signal, and Timer10 clears it once lbTel is "0".
Partial Public Class chrono_gr
    Inherits System.Windows.Forms.Form

#Region "onderdelen van chrono"


    '-------------------------------
    '----MIN- EN SEC PER 10 !!! ----
    '-----------------------------------------------------------------------------------------
    '----------------------------
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        ' Enabling tTijd on every tick is harmless once it runs, so the clock display starts with
        ' the first Timer10 tick and stays on.
        tTijd.Enabled = True 'tijdmeting loopt mee !
        ' lbTel is "0" after Stop, so on each tick after Stop the signal source is cleared again.
        If lbTel.Text = "0" Then
            audio.URL = ""
        End If
    End Sub
    '++++++++++++
    '--------------------------------
    '----timer-event = verlopen tijd---
    '----------------------------
    Private Sub tTijd_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tTijd.Tick
        ' Date.Now is turned into text implicitly, so the label shows the current date and time,
        ' refreshed every tTijd tick.
        tijd0.Text = Date.Now
    End Sub
    '+++++++++++++
    '--------------------------------
    '----START = chronometreren !--
    '----------------------------
    Private Sub btStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStart.Click

        'chronometreren
        tChronoSec1.Enabled = True
        ' All four timers must change together; Stop and Pauze disable the same set.
        tChronoSec2.Enabled = True
        tChronoSec3.Enabled = True
        tChronoSec4.Enabled = True

        ' Only the shown digits are reset; in falling mode the tijd digits set by the list click
        ' stay as they are.
        minuut1.Text = "0"
        minuut10.Text = "0"
        seconde1.Text = "0"
        seconde10.Text = "0"

    End Sub
    '--------------------------------
    '----STOP = stopt chronometreren---
    '----------------------------
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click

        ' Setting lbTel to "0" also lets Timer10_Tick clear the audio source, and lbTel1 "0" ends
        ' rising mode.
        lbTel.Text = "0"
        lbTel1.Text = "0"
        ' The tijd digits are copied to the display before they are zeroed below; swapping the
        ' order would always show 0:00.
        minuut1.Text = tijdmin1.Text
        minuut10.Text = tijdmin10.Text
        seconde1.Text = tijdsec1.Text
        seconde10.Text = tijdsec10.Text
        tijdmin1.Text = 0
        tijdsec1.Text = 0
        tijdmin10.Text = 0
        tijdsec10.Text = 0
        tChronoSec1.Enabled = False
        tChronoSec2.Enabled = False
        tChronoSec3.Enabled = False
        tChronoSec4.Enabled = False
        ' The mode buttons come back only here, so a new mode can be chosen only after Stop.
        btStijgend.Visible = True
        btDalend.Visible = True

    End Sub
    '--------------------------------
    '----PAUZE = onderbreekt tijd---
    '----------------------------
    Private Sub btPauze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPauze.Click

        'chronometreren
        tChronoSec1.Enabled = False
        tChronoSec2.Enabled = False
        tChronoSec3.Enabled = False
        tChronoSec4.Enabled = False

    End Sub
    '----------------------------
    '----VERDER = hervat tijd---
    '----------------------------
    Private Sub btVerder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerder.Click

        'chronometreren
        tChronoSec1.Enabled = True
        tChronoSec2.Enabled = True
        tChronoSec3.Enabled = True
        tChronoSec4.Enabled = True

    End Sub
    '--------------------------------------------
    '-----STIJGEND = klokcyclus start wanneer tijd wordt aangeduid-----
    '------------------------------------------------------------
    Private Sub btStijgend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStijgend.Click

        ' lbTel1 "1" marks rising mode until Stop sets it back to "0".
        lbTel1.Text = "1"
        btStart.Visible = True
        btStop.Visible = True
        btStijgend.Visible = False
        btDalend.Visible = False
        minuut1.Text = "0"
        minuut10.Text = "0"
        seconde1.Text = "0"
        seconde10.Text = "0"

    End Sub
    '-------------------------------
    '----DALEND = begint de cyclus---
    '---------------------------------------------------
    Private Sub btDalend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btDalend.Click

        ' Start and Stop stay hidden here; they appear only once a duration is picked in
        ' lijst_Click.
        lijstgroep.Visible = True 'lijst schrijfbaar starten
        btStijgend.Visible = False
        btDalend.Visible = False
        minuut1.Text = "0"
        minuut10.Text = "0"
        seconde1.Text = "0"
        seconde10.Text = "0"

    End Sub
    '-------------------------------
    '----LIJST = kiest de duur van dalend---
    '---------------------------------------------------
    Private Sub lijst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lijst1.Click, lijst2.Click, lijst3.Click, lijst4.Click, lijst5.Click, lijst6.Click, lijst7.Click, lijst8.Click, lijst9.Click, lijst10.Click, lijst11.Click, lijst12.Click

        ' The label reads "m.ss min.": lbTel gets that duration in seconds, as the plain digits
        ' tChronoSec1_Tick compares, and the running digits show it as m:ss.
        Dim keuze As String = CType(sender, System.Windows.Forms.Label).Text
        ' For "2.30 min." this gives 2 * 60 + 30 = 150. The fixed offsets allow one minute digit
        ' only, and a text shorter than four characters makes Substring throw.
        lbTel.Text = Val(keuze.Substring(0, 1)) * 60 + Val(keuze.Substring(2, 2))
        tijdmin1.Text = keuze.Substring(0, 1)
        tijdsec10.Text = keuze.Substring(2, 1)
        tijdsec1.Text = keuze.Substring(3, 1)
        lijstgroep.Visible = False
        btStart.Visible = True
        btStop.Visible = True

    End Sub
    '--------------------------------
    '----EINDSIGNAAL = dalend is op 0---
    '----------------------------
    Private Sub Timer1100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1100.Tick

        ' The signal plays until Stop sets lbTel to "0", after which Timer10_Tick clears audio.URL.
        Timer1100.Enabled = False
        ' The file is looked up in the application's base directory, not in the current working
        ' directory.
        audio.URL = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "signaal.wav")

    End Sub
#End Region


End Class
