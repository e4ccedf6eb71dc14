Partial Public Class chrono_gr
  Inherits System.Windows.Forms.Form



  ''' <summary>
  ''' Runs one countdown step per tick of tChronoSec1. lbTel.Text holds the remaining count as a
  ''' plain decimal string, from "360" down to "1", and then the end marker "1x". tijdmin1,
  ''' tijdsec10 and tijdsec1 show that count as m:ss. Each step is found by exact string equality,
  ''' so the count must have no leading zeros, spaces or other formatting. Text that no branch
  ''' names, such as "0", "361" or an empty string, fails every test and the tick changes nothing,
  ''' while the timer keeps firing.
  ''' </summary>
  Private Sub tChronoSec1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tChronoSec1.Tick

    ' This first step is the only one that writes all three digits at once. Whatever the labels
    ' showed before the first tick is replaced: 359 is 5 * 60 + 59, shown as 5:59. A count started
    ' at any other value only rewrites the digits that change at that step, so the labels must
    ' already match the starting count.
    If lbTel.Text = "360" Then
      ' Every branch reassigns lbTel.Text, and the next test in the chain compares against exactly
      ' that new value. Without the Exit Sub closing each branch, the following If would match at
      ' once and the whole count would run down to "1x" within one tick.
      lbTel.Text = "359"
      ' Within a branch the order of the assignments does not change the result. lbTel.Text is
      ' tested before any of them and is not read again in this call, and the three digit labels
      ' are never read by this handler at all. The labels are therefore display only: the next
      ' tick decides what to do from lbTel.Text alone, whatever tijdmin1, tijdsec10 and tijdsec1
      ' happen to show.
      tijdsec1.Text = "9"
      tijdsec10.Text = "5"
      tijdmin1.Text = "5"
      Exit Sub
    End If

    ' An ordinary step changes only the units digit. Because 60 is a multiple of 10, the units
    ' digit of m:ss always equals the last decimal digit of the count: 358 is 5:58 and 351 is
    ' 5:51.
    If lbTel.Text = "359" Then
      ' A plain step lowers both the count and the units label by one, and nothing else changes.
      ' 359 to 358 shows 5:58 because the tens label still holds the 5 and the minute label still
      ' holds the 5 that the first branch wrote. The count's last character and tijdsec1 therefore
      ' always agree after any step.
      lbTel.Text = "358"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    ' Every tested value is distinct and every matched branch ends with Exit Sub, so at most one
    ' branch runs per tick. Putting these blocks in another order would not change what any tick
    ' does. It would change only how many comparisons run before the match. Because the chain is
    ' tested from the top, a late count such as "5" is compared with more than 350 earlier values
    ' first.
    If lbTel.Text = "358" Then
      lbTel.Text = "357"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    ' Each branch hands over to the next one only through the text it writes. If a branch writes a
    ' count that no other branch tests, for example a mistyped value, every later tick matches
    ' nothing. The display then freezes at its current digits, and the hand-over at "1x" is never
    ' reached.
    If lbTel.Text = "357" Then
      lbTel.Text = "356"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    ' When a step is edited, the written count and the digits must still follow m:ss. Minutes are
    ' the new count divided by 60, and seconds are its remainder, split into tens and units. For
    ' 355 that is 355 div 60 = 5 and 355 mod 60 = 55, so 5:55.
    If lbTel.Text = "356" Then
      lbTel.Text = "355"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "355" Then
      lbTel.Text = "354"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "354" Then
      lbTel.Text = "353"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "353" Then
      lbTel.Text = "352"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "352" Then
      lbTel.Text = "351"
      tijdsec1.Text = "1"
      Exit Sub
    End If

    ' Landing on a multiple of 10 shows units 0 and leaves tens alone, so 350 is 5:50. The tens
    ' digit changes on the step after this one.
    If lbTel.Text = "351" Then
      lbTel.Text = "350"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    ' The tens digit changes only when the count leaves a value ending in 0. 349 is 5 * 60 + 49,
    ' so tens becomes 4 and units becomes 9. Every value ending in 0 that is not a whole minute
    ' follows this form.
    If lbTel.Text = "350" Then
      ' The tens value is taken from the new count, not the old one. (349 mod 60) div 10 = 49 div
      ' 10 = 4. The old count 350 would give (350 mod 60) div 10 = 5, the digit already on screen.
      ' That is why the tens label changes when the count leaves a value ending in 0, not when it
      ' lands on one.
      lbTel.Text = "349"
      tijdsec1.Text = "9"
      tijdsec10.Text = "4"
      Exit Sub
    End If
    ' After each tens step come nine plain steps, here 349 down to 341, and each touches only
    ' tijdsec1. If a new display label is ever added, each branch type has to decide whether it
    ' writes that label. Otherwise the label keeps whatever the last branch that wrote it left
    ' behind.
    If lbTel.Text = "349" Then
      lbTel.Text = "348"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "348" Then
      lbTel.Text = "347"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "347" Then
      lbTel.Text = "346"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "346" Then
      lbTel.Text = "345"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "345" Then
      lbTel.Text = "344"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "344" Then
      lbTel.Text = "343"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "343" Then
      lbTel.Text = "342"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "342" Then
      lbTel.Text = "341"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "341" Then
      lbTel.Text = "340"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "340" Then
      ' This is the second tens step of the first minute band: 339 mod 60 = 39, so the tens label
      ' becomes 3 and the screen reads 5:39. In the band from 359 to 300 the tens steps happen at
      ' 350, 340, 330, 320 and 310, writing 4, 3, 2, 1 and 0, one every ten ticks.
      lbTel.Text = "339"
      tijdsec1.Text = "9"
      tijdsec10.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "339" Then
      lbTel.Text = "338"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "338" Then
      lbTel.Text = "337"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "337" Then
      lbTel.Text = "336"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "336" Then
      lbTel.Text = "335"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "335" Then
      lbTel.Text = "334"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "334" Then
      lbTel.Text = "333"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "333" Then
      lbTel.Text = "332"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "332" Then
      lbTel.Text = "331"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "331" Then
      lbTel.Text = "330"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "330" Then
      ' 329 mod 60 = 29 gives tens 2. The minute label keeps the 5 written by the first branch for
      ' all 60 ticks from 359 down to 300, because none of the branches in between writes
      ' tijdmin1.
      lbTel.Text = "329"
      tijdsec1.Text = "9"
      tijdsec10.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "329" Then
      lbTel.Text = "328"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "328" Then
      lbTel.Text = "327"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "327" Then
      lbTel.Text = "326"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "326" Then
      lbTel.Text = "325"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "325" Then
      lbTel.Text = "324"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "324" Then
      lbTel.Text = "323"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "323" Then
      lbTel.Text = "322"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "322" Then
      lbTel.Text = "321"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "321" Then
      lbTel.Text = "320"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "320" Then
      ' 319 mod 60 = 19 gives tens 1. The screen moves from 5:20 to 5:19.
      lbTel.Text = "319"
      tijdsec1.Text = "9"
      tijdsec10.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "319" Then
      lbTel.Text = "318"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "318" Then
      lbTel.Text = "317"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "317" Then
      lbTel.Text = "316"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "316" Then
      lbTel.Text = "315"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "315" Then
      lbTel.Text = "314"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "314" Then
      lbTel.Text = "313"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "313" Then
      lbTel.Text = "312"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "312" Then
      lbTel.Text = "311"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "311" Then
      lbTel.Text = "310"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "310" Then
      ' 309 mod 60 = 9 gives tens 0. This is the last tens step before the minute boundary at 300,
      ' so the counts 309 down to 300 all show a tens digit of 0 together with minute 5.
      lbTel.Text = "309"
      tijdsec1.Text = "9"
      tijdsec10.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "309" Then
      ' Plain steps resume here. 308 is 5 * 60 + 8 and shows 5:08, with the tens label left at the
      ' 0 written one tick earlier.
      lbTel.Text = "308"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "308" Then
      lbTel.Text = "307"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "307" Then
      lbTel.Text = "306"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "306" Then
      lbTel.Text = "305"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "305" Then
      lbTel.Text = "304"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "304" Then
      lbTel.Text = "303"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "303" Then
      lbTel.Text = "302"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "302" Then
      lbTel.Text = "301"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    ' 300 is exactly 5:00. Tens was already set to 0 at the 310 to 309 step, so only the units
    ' digit changes on screen here.
    If lbTel.Text = "301" Then
      ' After this step lbTel.Text is "300" and the screen reads 5:00. The next tick crosses the
      ' minute boundary, which is the only kind of step that writes tijdmin1.
      lbTel.Text = "300"
      tijdsec1.Text = "0"
      tijdsec10.Text = "0"
      Exit Sub
    End If

    ' At a minute boundary all three digits change. 299 is 4 * 60 + 59, so minutes go from 5 to 4
    ' and the seconds wrap from :00 to :59. Every whole minute down to the 60 to 59 step follows
    ' this form.
    If lbTel.Text = "300" Then
      ' Minutes come from the new count by whole division, 299 div 60 = 4. The seconds come from
      ' 299 mod 60 = 59, split into tens 5 and units 9. The tens label has to go back to 5 here,
      ' since it has held 0 since the 310 step. The minute label must be written as well, because
      ' no plain or tens step ever changes it.
      lbTel.Text = "299"
      tijdsec1.Text = "9"
      tijdsec10.Text = "5"
      tijdmin1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "299" Then
      ' From 299 the previous minute's pattern repeats with the minute label at 4. Tens steps at
      ' 290, 280, 270, 260 and 250 write 4, 3, 2, 1 and 0, and the next minute boundary is at 240.
      lbTel.Text = "298"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "298" Then
      lbTel.Text = "297"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "297" Then
      lbTel.Text = "296"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "296" Then
      lbTel.Text = "295"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "295" Then
      lbTel.Text = "294"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "294" Then
      lbTel.Text = "293"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "293" Then
      lbTel.Text = "292"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "292" Then
      lbTel.Text = "291"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "291" Then
      lbTel.Text = "290"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "290" Then
      ' 289 mod 60 = 49 gives tens 4, so 4:50 becomes 4:49. The minute label is untouched because
      ' 289 div 60 is still 4.
      lbTel.Text = "289"
      tijdsec1.Text = "9"
      tijdsec10.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "289" Then
      lbTel.Text = "288"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "288" Then
      lbTel.Text = "287"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "287" Then
      lbTel.Text = "286"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "286" Then
      lbTel.Text = "285"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "285" Then
      lbTel.Text = "284"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "284" Then
      lbTel.Text = "283"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "283" Then
      lbTel.Text = "282"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "282" Then
      lbTel.Text = "281"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "281" Then
      lbTel.Text = "280"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "280" Then
      ' 279 mod 60 = 39 gives tens 3, shown as 4:39.
      lbTel.Text = "279"
      tijdsec1.Text = "9"
      tijdsec10.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "279" Then
      lbTel.Text = "278"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "278" Then
      lbTel.Text = "277"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "277" Then
      lbTel.Text = "276"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "276" Then
      lbTel.Text = "275"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "275" Then
      lbTel.Text = "274"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "274" Then
      lbTel.Text = "273"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "273" Then
      lbTel.Text = "272"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "272" Then
      lbTel.Text = "271"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "271" Then
      lbTel.Text = "270"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    ' 269 is 4 * 60 + 29. The minute digit written here is the value it already holds, so only
    ' tens and units change on screen.
    If lbTel.Text = "270" Then
      lbTel.Text = "269"
      tijdsec1.Text = "9"
      tijdsec10.Text = "2"
      tijdmin1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "269" Then
      ' Plain steps continue with minute 4 and tens 2. 268 is 4 * 60 + 28 and shows 4:28.
      lbTel.Text = "268"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "268" Then
      lbTel.Text = "267"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "267" Then
      lbTel.Text = "266"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "266" Then
      lbTel.Text = "265"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "265" Then
      lbTel.Text = "264"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "264" Then
      lbTel.Text = "263"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "263" Then
      lbTel.Text = "262"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "262" Then
      lbTel.Text = "261"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "261" Then
      lbTel.Text = "260"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "260" Then
      ' 259 mod 60 = 19 gives tens 1, so 4:20 becomes 4:19.
      lbTel.Text = "259"
      tijdsec1.Text = "9"
      tijdsec10.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "259" Then
      lbTel.Text = "258"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "258" Then
      lbTel.Text = "257"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "257" Then
      lbTel.Text = "256"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "256" Then
      lbTel.Text = "255"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "255" Then
      lbTel.Text = "254"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "254" Then
      lbTel.Text = "253"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "253" Then
      lbTel.Text = "252"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "252" Then
      lbTel.Text = "251"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "251" Then
      lbTel.Text = "250"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "250" Then
      ' 249 mod 60 = 9 gives tens 0. The counts 249 down to 240 read 4:09 down to 4:00.
      lbTel.Text = "249"
      tijdsec1.Text = "9"
      tijdsec10.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "249" Then
      lbTel.Text = "248"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "248" Then
      lbTel.Text = "247"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "247" Then
      lbTel.Text = "246"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "246" Then
      lbTel.Text = "245"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "245" Then
      lbTel.Text = "244"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "244" Then
      lbTel.Text = "243"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "243" Then
      lbTel.Text = "242"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "242" Then
      lbTel.Text = "241"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "241" Then
      lbTel.Text = "240"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "240" Then
      ' This is the second minute boundary. 239 div 60 = 3 and 239 mod 60 = 59, so 4:00 becomes
      ' 3:59. As at 300, all three labels are written, and the tens digit returns from 0 to 5.
      lbTel.Text = "239"
      tijdsec1.Text = "9"
      tijdsec10.Text = "5"
      tijdmin1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "239" Then
      ' The minute label now holds 3 for the 60 steps from 239 down to 180.
      lbTel.Text = "238"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "238" Then
      lbTel.Text = "237"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "237" Then
      lbTel.Text = "236"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "236" Then
      lbTel.Text = "235"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "235" Then
      lbTel.Text = "234"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "234" Then
      lbTel.Text = "233"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "233" Then
      lbTel.Text = "232"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "232" Then
      lbTel.Text = "231"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "231" Then
      lbTel.Text = "230"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "230" Then
      ' 229 mod 60 = 49 gives tens 4, shown as 3:49.
      lbTel.Text = "229"
      tijdsec1.Text = "9"
      tijdsec10.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "229" Then
      lbTel.Text = "228"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "228" Then
      lbTel.Text = "227"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "227" Then
      lbTel.Text = "226"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "226" Then
      lbTel.Text = "225"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "225" Then
      lbTel.Text = "224"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "224" Then
      lbTel.Text = "223"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "223" Then
      lbTel.Text = "222"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "222" Then
      lbTel.Text = "221"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "221" Then
      lbTel.Text = "220"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "220" Then
      ' 219 mod 60 = 39 gives tens 3, shown as 3:39.
      lbTel.Text = "219"
      tijdsec1.Text = "9"
      tijdsec10.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "219" Then
      lbTel.Text = "218"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "218" Then
      lbTel.Text = "217"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "217" Then
      lbTel.Text = "216"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "216" Then
      lbTel.Text = "215"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "215" Then
      lbTel.Text = "214"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "214" Then
      lbTel.Text = "213"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "213" Then
      lbTel.Text = "212"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "212" Then
      lbTel.Text = "211"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "211" Then
      lbTel.Text = "210"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "210" Then
      ' 209 mod 60 = 29 gives tens 2, shown as 3:29. The minute label stays at 3 even though the
      ' count's hundreds character is about to change.
      lbTel.Text = "209"
      tijdsec1.Text = "9"
      tijdsec10.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "209" Then
      lbTel.Text = "208"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "208" Then
      lbTel.Text = "207"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "207" Then
      lbTel.Text = "206"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "206" Then
      lbTel.Text = "205"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "205" Then
      lbTel.Text = "204"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "204" Then
      lbTel.Text = "203"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "203" Then
      lbTel.Text = "202"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "202" Then
      lbTel.Text = "201"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "201" Then
      ' Landing on 200 shows 3:20, not 2:00, because 200 div 60 = 3 and 200 mod 60 = 20. The blank
      ' line that follows inside this branch has no effect on what the step does.
      lbTel.Text = "200"
      tijdsec1.Text = "0"

      Exit Sub
    End If

    If lbTel.Text = "200" Then
      ' Leaving 200 is a tens step, not a minute step. 199 mod 60 = 19 gives tens 1, and 199 div
      ' 60 = 3 keeps the minute label. The count's hundreds character has no fixed relation to the
      ' minutes on screen.
      lbTel.Text = "199"
      tijdsec1.Text = "9"
      tijdsec10.Text = "1"
      Exit Sub
    End If

    If lbTel.Text = "199" Then
      ' The count now starts with 1 in lbTel.Text, but the display stays in minute 3 until the
      ' step from 180 to 179.
      lbTel.Text = "198"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "198" Then
      lbTel.Text = "197"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "197" Then
      lbTel.Text = "196"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "196" Then
      lbTel.Text = "195"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "195" Then
      lbTel.Text = "194"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "194" Then
      lbTel.Text = "193"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "193" Then
      lbTel.Text = "192"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "192" Then
      lbTel.Text = "191"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "191" Then
      lbTel.Text = "190"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "190" Then
      ' 189 mod 60 = 9 gives tens 0. The counts 189 down to 180 show 3:09 down to 3:00.
      lbTel.Text = "189"
      tijdsec1.Text = "9"
      tijdsec10.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "189" Then
      lbTel.Text = "188"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "188" Then
      lbTel.Text = "187"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "187" Then
      lbTel.Text = "186"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "186" Then
      lbTel.Text = "185"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "185" Then
      lbTel.Text = "184"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "184" Then
      lbTel.Text = "183"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "183" Then
      lbTel.Text = "182"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "182" Then
      lbTel.Text = "181"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "181" Then
      lbTel.Text = "180"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "180" Then
      ' This is the third minute boundary. 179 = 2 * 60 + 59, so 3:00 becomes 2:59, and all three
      ' labels are written again.
      lbTel.Text = "179"
      tijdsec1.Text = "9"
      tijdsec10.Text = "5"
      tijdmin1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "179" Then
      lbTel.Text = "178"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "178" Then
      lbTel.Text = "177"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "177" Then
      lbTel.Text = "176"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "176" Then
      lbTel.Text = "175"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "175" Then
      lbTel.Text = "174"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "174" Then
      lbTel.Text = "173"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "173" Then
      lbTel.Text = "172"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "172" Then
      lbTel.Text = "171"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "171" Then
      lbTel.Text = "170"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "170" Then
      ' 169 mod 60 = 49 gives tens 4, shown as 2:49.
      lbTel.Text = "169"
      tijdsec1.Text = "9"
      tijdsec10.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "169" Then
      lbTel.Text = "168"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "168" Then
      lbTel.Text = "167"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "167" Then
      lbTel.Text = "166"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "166" Then
      lbTel.Text = "165"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "165" Then
      lbTel.Text = "164"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "164" Then
      lbTel.Text = "163"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "163" Then
      lbTel.Text = "162"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "162" Then
      lbTel.Text = "161"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "161" Then
      lbTel.Text = "160"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "160" Then
      ' 159 mod 60 = 39 gives tens 3, shown as 2:39.
      lbTel.Text = "159"
      tijdsec1.Text = "9"
      tijdsec10.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "159" Then
      lbTel.Text = "158"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "158" Then
      lbTel.Text = "157"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "157" Then
      lbTel.Text = "156"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "156" Then
      lbTel.Text = "155"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "155" Then
      lbTel.Text = "154"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "154" Then
      lbTel.Text = "153"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "153" Then
      lbTel.Text = "152"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "152" Then
      lbTel.Text = "151"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "151" Then
      lbTel.Text = "150"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "150" Then
      ' 149 mod 60 = 29 gives tens 2, shown as 2:29.
      lbTel.Text = "149"
      tijdsec1.Text = "9"
      tijdsec10.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "149" Then
      lbTel.Text = "148"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "148" Then
      lbTel.Text = "147"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "147" Then
      lbTel.Text = "146"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "146" Then
      lbTel.Text = "145"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "145" Then
      lbTel.Text = "144"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "144" Then
      lbTel.Text = "143"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "143" Then
      lbTel.Text = "142"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "142" Then
      lbTel.Text = "141"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "141" Then
      lbTel.Text = "140"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "140" Then
      ' 139 mod 60 = 19 gives tens 1, shown as 2:19.
      lbTel.Text = "139"
      tijdsec1.Text = "9"
      tijdsec10.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "139" Then
      lbTel.Text = "138"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "138" Then
      lbTel.Text = "137"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "137" Then
      lbTel.Text = "136"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "136" Then
      lbTel.Text = "135"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "135" Then
      lbTel.Text = "134"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "134" Then
      lbTel.Text = "133"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "133" Then
      lbTel.Text = "132"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "132" Then
      lbTel.Text = "131"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "131" Then
      lbTel.Text = "130"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "130" Then
      ' 129 mod 60 = 9 gives tens 0. The counts 129 down to 120 show 2:09 down to 2:00.
      lbTel.Text = "129"
      tijdsec1.Text = "9"
      tijdsec10.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "129" Then
      lbTel.Text = "128"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "128" Then
      lbTel.Text = "127"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "127" Then
      lbTel.Text = "126"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "126" Then
      lbTel.Text = "125"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "125" Then
      lbTel.Text = "124"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "124" Then
      lbTel.Text = "123"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "123" Then
      lbTel.Text = "122"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "122" Then
      lbTel.Text = "121"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "121" Then
      lbTel.Text = "120"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "120" Then
      ' This is the fourth minute boundary. 119 = 1 * 60 + 59, so 2:00 becomes 1:59.
      lbTel.Text = "119"
      tijdsec1.Text = "9"
      tijdsec10.Text = "5"
      tijdmin1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "119" Then
      lbTel.Text = "118"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "118" Then
      lbTel.Text = "117"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "117" Then
      lbTel.Text = "116"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "116" Then
      lbTel.Text = "115"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "115" Then
      lbTel.Text = "114"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "114" Then
      lbTel.Text = "113"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "113" Then
      lbTel.Text = "112"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "112" Then
      lbTel.Text = "111"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "111" Then
      lbTel.Text = "110"
      tijdsec1.Text = "0"

      Exit Sub
    End If
    If lbTel.Text = "110" Then
      ' 109 mod 60 = 49 gives tens 4, shown as 1:49.
      lbTel.Text = "109"
      tijdsec1.Text = "9"
      tijdsec10.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "109" Then
      lbTel.Text = "108"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "108" Then
      lbTel.Text = "107"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "107" Then
      lbTel.Text = "106"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "106" Then
      lbTel.Text = "105"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "105" Then
      lbTel.Text = "104"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "104" Then
      lbTel.Text = "103"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "103" Then
      lbTel.Text = "102"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "102" Then
      lbTel.Text = "101"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "101" Then
      ' Landing on 100 shows 1:40, since 100 = 60 + 40. As at 200, a round count does not mean a
      ' round minute.
      lbTel.Text = "100"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    ' From here the count has two characters, and below 10 it has one. The tests still compare the
    ' exact text, so a padded form such as "099" or "09" would match nothing.
    If lbTel.Text = "100" Then
      ' 99 = 60 + 39 gives tens 3, with the minute label still at 1. The count's text drops from
      ' three characters to two, but that does not affect how the digit labels are chosen.
      lbTel.Text = "99"
      tijdsec1.Text = "9"
      tijdsec10.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "99" Then
      lbTel.Text = "98"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "98" Then
      lbTel.Text = "97"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "97" Then
      lbTel.Text = "96"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "96" Then
      lbTel.Text = "95"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "95" Then
      lbTel.Text = "94"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "94" Then
      lbTel.Text = "93"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "93" Then
      lbTel.Text = "92"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "92" Then
      lbTel.Text = "91"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "91" Then
      lbTel.Text = "90"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "90" Then
      ' 89 = 60 + 29 gives tens 2, shown as 1:29.
      lbTel.Text = "89"
      tijdsec1.Text = "9"
      tijdsec10.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "89" Then
      lbTel.Text = "88"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "88" Then
      lbTel.Text = "87"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "87" Then
      lbTel.Text = "86"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "86" Then
      lbTel.Text = "85"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "85" Then
      lbTel.Text = "84"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "84" Then
      lbTel.Text = "83"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "83" Then
      lbTel.Text = "82"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "82" Then
      lbTel.Text = "81"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "81" Then
      lbTel.Text = "80"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "80" Then
      ' 79 = 60 + 19 gives tens 1, shown as 1:19.
      lbTel.Text = "79"
      tijdsec1.Text = "9"
      tijdsec10.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "79" Then
      lbTel.Text = "78"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "78" Then
      lbTel.Text = "77"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "77" Then
      lbTel.Text = "76"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "76" Then
      lbTel.Text = "75"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "75" Then
      lbTel.Text = "74"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "74" Then
      lbTel.Text = "73"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "73" Then
      lbTel.Text = "72"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "72" Then
      lbTel.Text = "71"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "71" Then
      lbTel.Text = "70"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "70" Then
      ' 69 = 60 + 9 gives tens 0. The counts 69 down to 60 show 1:09 down to 1:00.
      lbTel.Text = "69"
      tijdsec1.Text = "9"
      tijdsec10.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "69" Then
      lbTel.Text = "68"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "68" Then
      lbTel.Text = "67"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "67" Then
      lbTel.Text = "66"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "66" Then
      lbTel.Text = "65"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "65" Then
      lbTel.Text = "64"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "64" Then
      lbTel.Text = "63"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "63" Then
      lbTel.Text = "62"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "62" Then
      lbTel.Text = "61"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "61" Then
      ' Landing on 60 shows 1:00. The next tick is the only step that sets the minute label to 0.
      lbTel.Text = "60"
      tijdsec1.Text = "0"
      Exit Sub
    End If

    ' This is the last minute boundary. 59 is 0:59, so the minute digit goes to 0 and stays there
    ' for the rest of the count.
    If lbTel.Text = "60" Then
      lbTel.Text = "59"
      ' Me.tijdsec1 names the same control as the plain tijdsec1 written in every other branch.
      ' The qualifier makes no difference to which label gets the text.
      Me.tijdsec1.Text = "9"
      tijdsec10.Text = "5"
      tijdmin1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "59" Then
      ' From 59 down, the count equals the seconds shown. Its first character is the tens label
      ' and its last character is the units label, so 58 shows 0:58.
      lbTel.Text = "58"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "58" Then
      lbTel.Text = "57"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "57" Then
      lbTel.Text = "56"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "56" Then
      lbTel.Text = "55"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "55" Then
      lbTel.Text = "54"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "54" Then
      lbTel.Text = "53"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "53" Then
      lbTel.Text = "52"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "52" Then
      lbTel.Text = "51"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "51" Then
      lbTel.Text = "50"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "50" Then
      ' 49 gives tens 4. With minutes fixed at 0, each tens step now simply writes the count's
      ' first character.
      lbTel.Text = "49"
      tijdsec1.Text = "9"
      tijdsec10.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "49" Then
      lbTel.Text = "48"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "48" Then
      lbTel.Text = "47"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "47" Then
      lbTel.Text = "46"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "46" Then
      lbTel.Text = "45"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "45" Then
      lbTel.Text = "44"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "44" Then
      lbTel.Text = "43"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "43" Then
      lbTel.Text = "42"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "42" Then
      lbTel.Text = "41"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "41" Then
      lbTel.Text = "40"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "40" Then
      ' 39 gives tens 3, shown as 0:39.
      lbTel.Text = "39"
      tijdsec1.Text = "9"
      tijdsec10.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "39" Then
      lbTel.Text = "38"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "38" Then
      lbTel.Text = "37"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "37" Then
      lbTel.Text = "36"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "36" Then
      lbTel.Text = "35"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "35" Then
      lbTel.Text = "34"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "34" Then
      lbTel.Text = "33"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "33" Then
      lbTel.Text = "32"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "32" Then
      lbTel.Text = "31"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "31" Then
      lbTel.Text = "30"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "30" Then
      ' 29 gives tens 2, shown as 0:29.
      lbTel.Text = "29"
      tijdsec1.Text = "9"
      tijdsec10.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "29" Then
      lbTel.Text = "28"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "28" Then
      lbTel.Text = "27"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "27" Then
      lbTel.Text = "26"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "26" Then
      lbTel.Text = "25"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "25" Then
      lbTel.Text = "24"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "24" Then
      lbTel.Text = "23"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "23" Then
      lbTel.Text = "22"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "22" Then
      lbTel.Text = "21"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "21" Then
      lbTel.Text = "20"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "20" Then
      ' 19 gives tens 1, shown as 0:19.
      lbTel.Text = "19"
      tijdsec1.Text = "9"
      tijdsec10.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "19" Then
      lbTel.Text = "18"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "18" Then
      lbTel.Text = "17"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "17" Then
      lbTel.Text = "16"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "16" Then
      lbTel.Text = "15"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "15" Then
      lbTel.Text = "14"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "14" Then
      lbTel.Text = "13"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "13" Then
      lbTel.Text = "12"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "12" Then
      lbTel.Text = "11"
      tijdsec1.Text = "1"
      Exit Sub
    End If
    If lbTel.Text = "11" Then
      lbTel.Text = "10"
      tijdsec1.Text = "0"
      Exit Sub
    End If
    ' 9 is 0:09. From here on, the count and the units digit are the same number.
    If lbTel.Text = "10" Then
      ' The count loses its tens character here. tijdsec10 is set to 0 this once and is not
      ' written again for the rest of the count.
      lbTel.Text = "9"
      tijdsec1.Text = "9"
      tijdsec10.Text = "0"
      Exit Sub
    End If
    If lbTel.Text = "9" Then
      ' Each single-character branch writes the same text to lbTel.Text and to tijdsec1, so 8
      ' shows 0:08.
      lbTel.Text = "8"
      tijdsec1.Text = "8"
      Exit Sub
    End If
    If lbTel.Text = "8" Then
      lbTel.Text = "7"
      tijdsec1.Text = "7"
      Exit Sub
    End If
    If lbTel.Text = "7" Then
      lbTel.Text = "6"
      tijdsec1.Text = "6"
      Exit Sub
    End If
    If lbTel.Text = "6" Then
      lbTel.Text = "5"
      tijdsec1.Text = "5"
      Exit Sub
    End If
    If lbTel.Text = "5" Then
      lbTel.Text = "4"
      tijdsec1.Text = "4"
      Exit Sub
    End If
    If lbTel.Text = "4" Then
      lbTel.Text = "3"
      tijdsec1.Text = "3"
      Exit Sub
    End If
    If lbTel.Text = "3" Then
      lbTel.Text = "2"
      tijdsec1.Text = "2"
      Exit Sub
    End If
    If lbTel.Text = "2" Then
      ' After this step the screen reads 0:01 and lbTel.Text is "1", the last plain count before
      ' the marker.
      lbTel.Text = "1"
      tijdsec1.Text = "1"
      Exit Sub
    End If

    ' The final second does not step to "0". It writes the marker "1x" and shows 0:00. No branch
    ' matches "0", so "1x" is the value the next tick looks for. As a result, 0:00 stays on screen
    ' for one full tick before the hand-over.
    If lbTel.Text = "1" Then
      lbTel.Text = "1x"
      ' Only the units label is written. The tens and minute labels already hold 0 from the 10 and
      ' 60 steps, so one write is enough to show 0:00.
      tijdsec1.Text = "0"
      Exit Sub
    End If
   
    ' This is the end state, reached on the 361st tick after "360". lbTel.Text stays "1x", so this
    ' handler does nothing further unless the count is rewritten. If tChronoSec1 is enabled again
    ' without that, its first tick repeats this hand-over and stops it again.
    If lbTel.Text = "1x" Then
      ' Starts the end signal (Timer1100). This branch needs no Exit Sub because it is the last
      ' test in the chain.
      Timer1100.Enabled = True
      ' Disabling the timer inside its own Tick handler stops further ticks, while this call still
      ' runs to its end. Nothing here resets lbTel.Text or the digits, so they keep showing "1x"
      ' and 0:00 until other code changes them.
      tChronoSec1.Enabled = False
    End If

  End Sub
End Class
