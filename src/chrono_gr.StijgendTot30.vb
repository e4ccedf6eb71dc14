Partial Public Class chrono_gr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the large display on by one second per tick, from 20:00 to 30:00. The only state is
    ''' the text of lbTel1. Before a tick it holds 1200 plus the seconds already shown plus one. The
    ''' branch whose text matches sets the digits that change and moves lbTel1 one step on. Digits
    ''' that do not change are never written. So when lbTel1 first holds "1201", tijdmin10 must
    ''' already read 2 and tijdmin1, tijdsec10 and tijdsec1 must read 0. Any other text matches no
    ''' branch and the tick changes nothing. That includes a value with an extra character and the
    ''' "1x" written at the end. The shown time is a count of ticks, not a measured duration.
    ''' </summary>
    Private Sub tChronoSec4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tChronoSec4.Tick
        ' Counter 1201 turns 20:00 into 20:01. Each counter text appears in exactly one branch, so
        ' only one branch runs per tick.
        If lbTel1.Text = "1201" Then
            ' Writing the next counter value is what moves the count on. Without it, this branch
            ' would match again on every later tick and the display would stay at 20:01. The write
            ' comes before the digit in every branch. That order does no harm, because the ElseIf
            ' test for this tick has already been made and no second branch is tried.
            lbTel1.Text = "1202"
            ' In every branch tijdsec1 is set to the last digit of the counter being tested. For
            ' example, branch "1201" writes 1 and branch "1210" writes 0.
            tijdsec1.Text = "1"

        ElseIf lbTel1.Text = "1202" Then
            ' Counter 1202 means one second is already shown, 20:01. This tick makes it 20:02 and
            ' leaves lbTel1 at 1203. In each branch the new counter is the tested one plus one, so
            ' lbTel1 always ends a tick one ahead of the seconds now on the display.
            lbTel1.Text = "1203"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1203" Then
            ' The chain tests counters in ascending order and stops at the first match. Counter
            ' 1203 costs three string comparisons and counter 1800 costs six hundred. Reordering
            ' branches would not change which one runs, since each counter text appears once; only
            ' the number of comparisons would change.
            lbTel1.Text = "1204"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1204" Then
            lbTel1.Text = "1205"
            ' Worked example: before this tick the display reads 20:03 and lbTel1 holds 1204.
            ' After it the display reads 20:04 and lbTel1 holds 1205. tijdsec10, tijdmin1 and
            ' tijdmin10 are not written in this tick.
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1205" Then
            ' The counter is kept as label text and never parsed, so each step from one value to
            ' the next is spelled out in its own branch. Suppose the 1205 branch wrote 1207
            ' instead of 1206. The display would then jump from 20:05 to 20:07, and the 1206
            ' branch would never run.
            lbTel1.Text = "1206"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1206" Then
            lbTel1.Text = "1207"
            ' None of the digit labels is read in any counting branch; only lbTel1 decides which
            ' branch runs. Text put into tijdsec1 from elsewhere is simply overwritten on the next
            ' tick.
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1207" Then
            lbTel1.Text = "1208"
            ' Counter 1207 means 6 seconds shown, 20:06. This tick writes 7 and the display reads
            ' 20:07.
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1208" Then
            lbTel1.Text = "1209"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1209" Then
            ' lbTel1 moves to 1210, the first counter whose branch writes two digits instead of
            ' one.
            lbTel1.Text = "1210"
            ' Counter 1209 writes 9, the last units value before a wrap. The display reads 20:09
            ' until the 1210 branch writes both seconds digits in the same handler call. The form
            ' is not repainted between those two writes, so it never passes through 20:00 on its
            ' way to 20:10.
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1210" Then
            ' Counter 1210 is ten seconds past 20:00. The units wrap to 0 and the tens show 1,
            ' giving 20:10. The same carry happens at every tenth count inside each minute.
            lbTel1.Text = "1211"
            ' tijdsec1 is written as 0 here, not left alone, because it still holds the 9 written
            ' at counter 1209. Skipping this write would show 20:19.
            tijdsec1.Text = "0"
            ' The tens value comes from the counter: 1210 minus 1200 is 10 seconds, and 10 divided
            ' by 10 is 1.
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1211" Then
            ' From counter 1211 through 1219 only tijdsec1 changes, and tijdsec10 keeps the 1
            ' written at counter 1210. Counter 1211 therefore turns 20:10 into 20:11.
            lbTel1.Text = "1212"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1212" Then
            lbTel1.Text = "1213"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1213" Then
            lbTel1.Text = "1214"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1214" Then
            ' Counter 1214 means 13 seconds shown, 20:13. Writing 4 gives 20:14.
            lbTel1.Text = "1215"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1215" Then
            ' Counter 1215 means 14 seconds shown, 20:14. Writing 5 gives 20:15.
            lbTel1.Text = "1216"
            ' Each branch in this run writes exactly two labels, lbTel1 and tijdsec1. The other
            ' digits change only in branches whose counter ends in 0.
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1216" Then
            lbTel1.Text = "1217"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1217" Then
            lbTel1.Text = "1218"
            ' Counter 1217 means 16 seconds shown. After this tick 17 seconds are shown, displayed
            ' as 20:17.
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1218" Then
            lbTel1.Text = "1219"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1219" Then
            lbTel1.Text = "1220"
            ' After this tick the display reads 20:19 and lbTel1 holds 1220, which selects the
            ' tens carry on the following tick.
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1220" Then
            ' Counter 1220 is 20 seconds past 20:00. Twenty divided by ten gives tens 2 with units
            ' 0, so the display turns 20:19 into 20:20.
            lbTel1.Text = "1221"
            ' The 9 from counter 1219 must be replaced here. Without this write the display would
            ' read 20:29 once the tens digit changes.
            tijdsec1.Text = "0"
            ' Every counter ending in 0 is a tens carry. The value written is the tens of (counter
            ' minus 1200) modulo 60. For 1220 that is 20 modulo 60, which is 20, giving tens 2.
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1221" Then
            lbTel1.Text = "1222"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1222" Then
            lbTel1.Text = "1223"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1223" Then
            lbTel1.Text = "1224"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1224" Then
            ' Counter 1224 means 23 seconds shown. This tick shows 20:24.
            lbTel1.Text = "1225"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1225" Then
            lbTel1.Text = "1226"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1226" Then
            lbTel1.Text = "1227"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1227" Then
            lbTel1.Text = "1228"
            ' Counter 1227 means 26 seconds shown. This tick writes 7 and the display reads 20:27.
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1228" Then
            lbTel1.Text = "1229"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1229" Then
            lbTel1.Text = "1230"
            ' Counter 1229 leaves the display at 20:29 and lbTel1 at 1230, ready for the
            ' half-minute carry.
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1230" Then
            ' Counter 1230 is 30 seconds past 20:00, half a minute. tijdsec10 becomes 3 and
            ' tijdsec1 drops back from 9 to 0, giving 20:30.
            lbTel1.Text = "1231"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1231" Then
            lbTel1.Text = "1232"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1232" Then
            lbTel1.Text = "1233"
            ' Counter 1232 means 31 seconds shown, 20:31. After the tick the display reads 20:32.
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1233" Then
            lbTel1.Text = "1234"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1234" Then
            lbTel1.Text = "1235"
            ' Counter 1234 means 33 seconds shown, 20:33. Writing 4 makes it 20:34.
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1235" Then
            lbTel1.Text = "1236"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1236" Then
            lbTel1.Text = "1237"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1237" Then
            lbTel1.Text = "1238"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1238" Then
            lbTel1.Text = "1239"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1239" Then
            lbTel1.Text = "1240"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1240" Then
            ' Counter 1240 is 40 seconds past 20:00. The display turns 20:39 into 20:40.
            lbTel1.Text = "1241"
            tijdsec1.Text = "0"
            ' The tens value 4 replaces the 3 written at counter 1230. No branch from 1231 to 1239
            ' touches tijdsec10.
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1241" Then
            lbTel1.Text = "1242"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1242" Then
            lbTel1.Text = "1243"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1243" Then
            lbTel1.Text = "1244"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1244" Then
            lbTel1.Text = "1245"
            ' Counter 1244 means 43 seconds shown, 20:43. Writing 4 gives 20:44.
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1245" Then
            lbTel1.Text = "1246"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1246" Then
            lbTel1.Text = "1247"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1247" Then
            lbTel1.Text = "1248"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1248" Then
            lbTel1.Text = "1249"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1249" Then
            ' Counter 1249 leaves 20:49 on the display and lbTel1 at 1250, whose branch sets the
            ' tens to 5.
            lbTel1.Text = "1250"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1250" Then
            ' Counter 1250 gives 20:50. The tens of seconds reach 5, their largest value, and the
            ' next tens carry goes into the minutes instead.
            lbTel1.Text = "1251"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1251" Then
            ' Counter 1251 means 50 seconds shown, 20:50, and this tick shows 20:51. tijdsec10
            ' keeps 5 from here through counter 1259.
            lbTel1.Text = "1252"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1252" Then
            lbTel1.Text = "1253"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1253" Then
            lbTel1.Text = "1254"
            ' Counter 1253 means 52 seconds shown, 20:52. Writing 3 makes it 20:53.
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1254" Then
            lbTel1.Text = "1255"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1255" Then
            lbTel1.Text = "1256"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1256" Then
            ' Counter 1256 means 55 seconds shown. The tick writes 6 and the display reads 20:56.
            lbTel1.Text = "1257"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1257" Then
            lbTel1.Text = "1258"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1258" Then
            lbTel1.Text = "1259"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1259" Then
            ' Counter 1259 leaves the display at 20:59, the last value of the first minute.
            ' Nothing here prepares the carry; the 1260 branch makes it in one tick by writing
            ' three digits.
            lbTel1.Text = "1260"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1260" Then
            ' Counter 1260 is 60 seconds past 20:00. Both seconds digits return to 0 and tijdmin1
            ' shows 1, giving 21:00. The tens of seconds never show 6 because this carry happens
            ' in the same tick.
            lbTel1.Text = "1261"
            tijdsec1.Text = "0"
            ' tijdsec10 must be reset because it still holds 5 from counter 1250. Without this
            ' write the display would read 21:50 instead of 21:00.
            tijdsec10.Text = "0"
            ' The minute digit is (1260 minus 1200) divided by 60, which is 1. tijdmin1 then keeps
            ' that 1 through counter 1319.
            tijdmin1.Text = "1"


        ElseIf lbTel1.Text = "1261" Then
            ' Inside minute 21 the counters run from 1261 to 1320, each 60 above its match in
            ' minute 20. So 1261 does what 1201 did: it writes 1 to tijdsec1, turning 21:00 into
            ' 21:01.
            lbTel1.Text = "1262"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1262" Then
            lbTel1.Text = "1263"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1263" Then
            lbTel1.Text = "1264"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1264" Then
            lbTel1.Text = "1265"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1265" Then
            lbTel1.Text = "1266"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1266" Then
            ' Counter 1266 means 65 seconds shown, 1 minute 5, so 21:05 becomes 21:06.
            lbTel1.Text = "1267"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1267" Then
            lbTel1.Text = "1268"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1268" Then
            lbTel1.Text = "1269"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1269" Then
            lbTel1.Text = "1270"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1270" Then
            ' Counter 1270 is 70 seconds. 70 modulo 60 is 10, so tens 1 and units 0, and the
            ' display turns 21:09 into 21:10.
            lbTel1.Text = "1271"
            tijdsec1.Text = "0"
            ' From here the tens of seconds count 1 to 5 again inside minute 21. The same
            ' sixty-count pattern repeats for each minute up to 29.
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1271" Then
            lbTel1.Text = "1272"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1272" Then
            lbTel1.Text = "1273"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1273" Then
            lbTel1.Text = "1274"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1274" Then
            lbTel1.Text = "1275"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1275" Then
            lbTel1.Text = "1276"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1276" Then
            lbTel1.Text = "1277"
            ' Counter 1276 means 75 seconds shown, 1 minute 15. The display reads 21:15 before
            ' this tick and 21:16 after it.
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1277" Then
            lbTel1.Text = "1278"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1278" Then
            lbTel1.Text = "1279"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1279" Then
            lbTel1.Text = "1280"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1280" Then
            ' Counter 1280 is 80 seconds, 1 minute 20. tijdsec10 gets 2 and tijdmin1 keeps the 1
            ' from counter 1260, giving 21:20.
            lbTel1.Text = "1281"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1281" Then
            lbTel1.Text = "1282"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1282" Then
            lbTel1.Text = "1283"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1283" Then
            lbTel1.Text = "1284"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1284" Then
            lbTel1.Text = "1285"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1285" Then
            lbTel1.Text = "1286"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1286" Then
            lbTel1.Text = "1287"
            ' Counter 1286 means 85 seconds shown, 21:25. Writing 6 makes it 21:26.
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1287" Then
            lbTel1.Text = "1288"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1288" Then
            lbTel1.Text = "1289"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1289" Then
            lbTel1.Text = "1290"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1290" Then
            ' Counter 1290 is 90 seconds, 1 minute 30. The tick turns 21:29 into 21:30.
            lbTel1.Text = "1291"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1291" Then
            lbTel1.Text = "1292"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1292" Then
            lbTel1.Text = "1293"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1293" Then
            lbTel1.Text = "1294"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1294" Then
            lbTel1.Text = "1295"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1295" Then
            lbTel1.Text = "1296"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1296" Then
            lbTel1.Text = "1297"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1297" Then
            lbTel1.Text = "1298"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1298" Then
            lbTel1.Text = "1299"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1299" Then
            lbTel1.Text = "1300"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1300" Then
            ' Counter 1300 is 100 seconds, 1 minute 40, so this tick shows 21:40. The counter
            ' passing a hundred has no effect of its own. Carries follow the seconds modulo 10 and
            ' 60, not the counter's hundreds digit.
            lbTel1.Text = "1301"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1301" Then
            ' Counter 1301 means 100 seconds shown, 21:40. This tick shows 21:41, with tens still
            ' 4 from counter 1300.
            lbTel1.Text = "1302"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1302" Then
            lbTel1.Text = "1303"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1303" Then
            lbTel1.Text = "1304"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1304" Then
            lbTel1.Text = "1305"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1305" Then
            lbTel1.Text = "1306"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1306" Then
            lbTel1.Text = "1307"
            ' Counter 1306 means 105 seconds shown, 1 minute 45, 21:45. Writing 6 gives 21:46.
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1307" Then
            lbTel1.Text = "1308"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1308" Then
            lbTel1.Text = "1309"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1309" Then
            lbTel1.Text = "1310"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1310" Then
            ' Counter 1310 is 110 seconds, 1 minute 50. The tens become 5 and the display reads
            ' 21:50.
            lbTel1.Text = "1311"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1311" Then
            lbTel1.Text = "1312"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1312" Then
            lbTel1.Text = "1313"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1313" Then
            lbTel1.Text = "1314"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1314" Then
            lbTel1.Text = "1315"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1315" Then
            lbTel1.Text = "1316"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1316" Then
            lbTel1.Text = "1317"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1317" Then
            ' Counter 1317 means 116 seconds shown, 1 minute 56, so 21:56 becomes 21:57.
            lbTel1.Text = "1318"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1318" Then
            lbTel1.Text = "1319"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1319" Then
            ' Counter 1319 is the last tick of minute 21. The display goes from 21:58 to 21:59.
            lbTel1.Text = "1320"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1320" Then
            ' Counter 1320 is 120 seconds past 20:00, so the display turns to 22:00.
            lbTel1.Text = "1321"
            tijdsec1.Text = "0"
            ' Each minute carry writes tijdsec1, tijdsec10 and tijdmin1 together. Afterwards those
            ' three digits match the counter, whatever they held before. A branch that writes only
            ' tijdsec1 cannot repair a stale tens or minute digit.
            tijdsec10.Text = "0"
            ' 120 seconds divided by 60 is 2 whole minutes, so tijdmin1 becomes 2.
            tijdmin1.Text = "2"


        ElseIf lbTel1.Text = "1321" Then
            lbTel1.Text = "1322"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1322" Then
            lbTel1.Text = "1323"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1323" Then
            lbTel1.Text = "1324"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1324" Then
            lbTel1.Text = "1325"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1325" Then
            lbTel1.Text = "1326"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1326" Then
            lbTel1.Text = "1327"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1327" Then
            ' Counter 1327 means 126 seconds shown, 2 minutes 6, so 22:06 becomes 22:07.
            lbTel1.Text = "1328"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1328" Then
            lbTel1.Text = "1329"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1329" Then
            lbTel1.Text = "1330"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1330" Then
            ' Counter 1330 is 130 seconds, 2 minutes 10. The tens become 1 again and the display
            ' reads 22:10.
            lbTel1.Text = "1331"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1331" Then
            lbTel1.Text = "1332"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1332" Then
            lbTel1.Text = "1333"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1333" Then
            lbTel1.Text = "1334"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1334" Then
            lbTel1.Text = "1335"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1335" Then
            lbTel1.Text = "1336"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1336" Then
            lbTel1.Text = "1337"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1337" Then
            lbTel1.Text = "1338"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1338" Then
            lbTel1.Text = "1339"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1339" Then
            lbTel1.Text = "1340"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1340" Then
            ' Counter 1340 is 140 seconds, 2 minutes 20, giving 22:20.
            lbTel1.Text = "1341"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1341" Then
            lbTel1.Text = "1342"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1342" Then
            lbTel1.Text = "1343"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1343" Then
            lbTel1.Text = "1344"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1344" Then
            lbTel1.Text = "1345"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1345" Then
            lbTel1.Text = "1346"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1346" Then
            lbTel1.Text = "1347"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1347" Then
            lbTel1.Text = "1348"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1348" Then
            ' Counter 1348 means 147 seconds shown, 22:27. This tick writes 8 for 22:28.
            lbTel1.Text = "1349"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1349" Then
            lbTel1.Text = "1350"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1350" Then
            ' Counter 1350 is 150 seconds, 2 minutes 30, giving 22:30.
            lbTel1.Text = "1351"
            tijdsec1.Text = "0"
            ' Suppose lbTel1 were set elsewhere to 1350 while the display read 20:05. This branch
            ' would write 0 and 3 and show 20:30, since tijdmin1 is not written here. The minute
            ' would catch up only at counter 1380, which writes 0, 0 and 3, so 23:00 would follow
            ' straight after 20:59.
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1351" Then
            lbTel1.Text = "1352"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1352" Then
            lbTel1.Text = "1353"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1353" Then
            lbTel1.Text = "1354"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1354" Then
            lbTel1.Text = "1355"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1355" Then
            lbTel1.Text = "1356"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1356" Then
            lbTel1.Text = "1357"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1357" Then
            lbTel1.Text = "1358"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1358" Then
            lbTel1.Text = "1359"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1359" Then
            lbTel1.Text = "1360"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1360" Then
            ' Counter 1360 is 160 seconds, 2 minutes 40, giving 22:40.
            lbTel1.Text = "1361"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1361" Then
            lbTel1.Text = "1362"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1362" Then
            lbTel1.Text = "1363"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1363" Then
            lbTel1.Text = "1364"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1364" Then
            lbTel1.Text = "1365"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1365" Then
            lbTel1.Text = "1366"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1366" Then
            lbTel1.Text = "1367"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1367" Then
            lbTel1.Text = "1368"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1368" Then
            lbTel1.Text = "1369"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1369" Then
            lbTel1.Text = "1370"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1370" Then
            ' Counter 1370 is 170 seconds, 2 minutes 50, giving 22:50.
            lbTel1.Text = "1371"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1371" Then
            lbTel1.Text = "1372"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1372" Then
            lbTel1.Text = "1373"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1373" Then
            lbTel1.Text = "1374"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1374" Then
            lbTel1.Text = "1375"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1375" Then
            lbTel1.Text = "1376"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1376" Then
            lbTel1.Text = "1377"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1377" Then
            lbTel1.Text = "1378"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1378" Then
            lbTel1.Text = "1379"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1379" Then
            ' Counter 1379 means 178 seconds shown, 22:58. This tick shows 22:59.
            lbTel1.Text = "1380"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1380" Then
            ' Counter 1380 is 180 seconds past 20:00, so the display turns to 23:00.
            lbTel1.Text = "1381"
            tijdsec1.Text = "0"
            ' tijdsec10 goes from the 5 written at counter 1370 back to 0 in the same tick that
            ' tijdmin1 changes. So 22:59 is followed directly by 23:00.
            tijdsec10.Text = "0"
            tijdmin1.Text = "3"


        ElseIf lbTel1.Text = "1381" Then
            lbTel1.Text = "1382"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1382" Then
            lbTel1.Text = "1383"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1383" Then
            lbTel1.Text = "1384"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1384" Then
            lbTel1.Text = "1385"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1385" Then
            lbTel1.Text = "1386"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1386" Then
            lbTel1.Text = "1387"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1387" Then
            lbTel1.Text = "1388"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1388" Then
            lbTel1.Text = "1389"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1389" Then
            lbTel1.Text = "1390"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1390" Then
            ' Counter 1390 is 190 seconds, 3 minutes 10, giving 23:10.
            lbTel1.Text = "1391"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1391" Then
            lbTel1.Text = "1392"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1392" Then
            lbTel1.Text = "1393"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1393" Then
            lbTel1.Text = "1394"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1394" Then
            lbTel1.Text = "1395"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1395" Then
            lbTel1.Text = "1396"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1396" Then
            lbTel1.Text = "1397"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1397" Then
            lbTel1.Text = "1398"
            ' Counter 1397 means 196 seconds shown, 3 minutes 16, so 23:16 becomes 23:17.
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1398" Then
            lbTel1.Text = "1399"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1399" Then
            lbTel1.Text = "1400"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1400" Then
            ' Counter 1400 is 200 seconds, 3 minutes 20, giving 23:20.
            lbTel1.Text = "1401"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1401" Then
            lbTel1.Text = "1402"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1402" Then
            lbTel1.Text = "1403"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1403" Then
            lbTel1.Text = "1404"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1404" Then
            lbTel1.Text = "1405"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1405" Then
            lbTel1.Text = "1406"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1406" Then
            lbTel1.Text = "1407"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1407" Then
            lbTel1.Text = "1408"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1408" Then
            lbTel1.Text = "1409"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1409" Then
            lbTel1.Text = "1410"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1410" Then
            ' Counter 1410 is 210 seconds, 3 minutes 30, giving 23:30.
            lbTel1.Text = "1411"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1411" Then
            lbTel1.Text = "1412"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1412" Then
            lbTel1.Text = "1413"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1413" Then
            lbTel1.Text = "1414"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1414" Then
            lbTel1.Text = "1415"
            ' Counter 1414 means 213 seconds shown, 3 minutes 33, so 23:33 becomes 23:34.
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1415" Then
            lbTel1.Text = "1416"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1416" Then
            lbTel1.Text = "1417"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1417" Then
            lbTel1.Text = "1418"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1418" Then
            lbTel1.Text = "1419"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1419" Then
            lbTel1.Text = "1420"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1420" Then
            ' Counter 1420 is 220 seconds, 3 minutes 40, giving 23:40.
            lbTel1.Text = "1421"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1421" Then
            lbTel1.Text = "1422"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1422" Then
            lbTel1.Text = "1423"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1423" Then
            lbTel1.Text = "1424"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1424" Then
            lbTel1.Text = "1425"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1425" Then
            lbTel1.Text = "1426"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1426" Then
            lbTel1.Text = "1427"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1427" Then
            lbTel1.Text = "1428"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1428" Then
            lbTel1.Text = "1429"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1429" Then
            lbTel1.Text = "1430"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1430" Then
            ' Counter 1430 is 230 seconds, 3 minutes 50, giving 23:50. tijdsec10 then holds 5
            ' until counter 1440 resets it.
            lbTel1.Text = "1431"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1431" Then
            lbTel1.Text = "1432"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1432" Then
            lbTel1.Text = "1433"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1433" Then
            lbTel1.Text = "1434"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1434" Then
            lbTel1.Text = "1435"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1435" Then
            lbTel1.Text = "1436"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1436" Then
            lbTel1.Text = "1437"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1437" Then
            lbTel1.Text = "1438"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1438" Then
            lbTel1.Text = "1439"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1439" Then
            ' Counter 1439 means 238 seconds shown, 3 minutes 58, so 23:58 becomes 23:59.
            lbTel1.Text = "1440"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1440" Then
            ' Counter 1440 is 240 seconds past 20:00, so the display turns to 24:00.
            lbTel1.Text = "1441"
            tijdsec1.Text = "0"
            ' As in each minute carry, tijdsec10 drops from 5 to 0 here. The 5 was written at
            ' counter 1430.
            tijdsec10.Text = "0"
            ' 240 divided by 60 is 4, the value written to tijdmin1.
            tijdmin1.Text = "4"


        ElseIf lbTel1.Text = "1441" Then
            lbTel1.Text = "1442"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1442" Then
            lbTel1.Text = "1443"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1443" Then
            lbTel1.Text = "1444"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1444" Then
            lbTel1.Text = "1445"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1445" Then
            lbTel1.Text = "1446"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1446" Then
            lbTel1.Text = "1447"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1447" Then
            lbTel1.Text = "1448"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1448" Then
            lbTel1.Text = "1449"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1449" Then
            lbTel1.Text = "1450"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1450" Then
            ' Counter 1450 is 250 seconds, 4 minutes 10, giving 24:10.
            lbTel1.Text = "1451"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1451" Then
            lbTel1.Text = "1452"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1452" Then
            lbTel1.Text = "1453"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1453" Then
            lbTel1.Text = "1454"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1454" Then
            lbTel1.Text = "1455"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1455" Then
            lbTel1.Text = "1456"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1456" Then
            lbTel1.Text = "1457"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1457" Then
            lbTel1.Text = "1458"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1458" Then
            lbTel1.Text = "1459"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1459" Then
            lbTel1.Text = "1460"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1460" Then
            ' Counter 1460 is 260 seconds, 4 minutes 20, giving 24:20.
            lbTel1.Text = "1461"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1461" Then
            lbTel1.Text = "1462"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1462" Then
            lbTel1.Text = "1463"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1463" Then
            lbTel1.Text = "1464"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1464" Then
            lbTel1.Text = "1465"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1465" Then
            lbTel1.Text = "1466"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1466" Then
            lbTel1.Text = "1467"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1467" Then
            lbTel1.Text = "1468"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1468" Then
            lbTel1.Text = "1469"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1469" Then
            lbTel1.Text = "1470"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1470" Then
            ' Counter 1470 is 270 seconds, 4 minutes 30, giving 24:30.
            lbTel1.Text = "1471"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1471" Then
            lbTel1.Text = "1472"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1472" Then
            lbTel1.Text = "1473"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1473" Then
            lbTel1.Text = "1474"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1474" Then
            ' Example: counter 1474 means 273 seconds are shown, 4 min 33 s past 20:00, so the
            ' display reads 24:33. This tick makes it 24:34. tijdmin1 still holds 4 from counter
            ' 1440 and tijdsec10 still holds 3 from counter 1470; only tijdsec1 is written here.
            lbTel1.Text = "1475"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1475" Then
            lbTel1.Text = "1476"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1476" Then
            lbTel1.Text = "1477"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1477" Then
            lbTel1.Text = "1478"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1478" Then
            lbTel1.Text = "1479"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1479" Then
            lbTel1.Text = "1480"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1480" Then
            ' Counter 1480 is 280 seconds, 4 minutes 40, giving 24:40.
            lbTel1.Text = "1481"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1481" Then
            lbTel1.Text = "1482"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1482" Then
            lbTel1.Text = "1483"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1483" Then
            lbTel1.Text = "1484"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1484" Then
            lbTel1.Text = "1485"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1485" Then
            ' Counter 1485 means 284 seconds shown, 24:44. This tick writes 5 for 24:45.
            lbTel1.Text = "1486"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1486" Then
            lbTel1.Text = "1487"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1487" Then
            lbTel1.Text = "1488"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1488" Then
            lbTel1.Text = "1489"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1489" Then
            lbTel1.Text = "1490"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1490" Then
            ' Counter 1490 is 290 seconds, 4 minutes 50, giving 24:50.
            lbTel1.Text = "1491"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1491" Then
            lbTel1.Text = "1492"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1492" Then
            lbTel1.Text = "1493"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1493" Then
            lbTel1.Text = "1494"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1494" Then
            lbTel1.Text = "1495"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1495" Then
            lbTel1.Text = "1496"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1496" Then
            lbTel1.Text = "1497"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1497" Then
            lbTel1.Text = "1498"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1498" Then
            lbTel1.Text = "1499"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1499" Then
            ' Counter 1499 means 298 seconds shown, 4 minutes 58, so 24:58 becomes 24:59.
            lbTel1.Text = "1500"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1500" Then
            ' Counter 1500 is 300 seconds past 20:00, so the display turns to 25:00.
            lbTel1.Text = "1501"
            tijdsec1.Text = "0"
            ' This carry marks the halfway point: 300 of the 600 display seconds are done.
            ' Counters 1501 to 1800 repeat the same per-minute pattern five more times.
            tijdsec10.Text = "0"
            ' 300 divided by 60 is 5, so tijdmin1 becomes 5.
            tijdmin1.Text = "5"


        ElseIf lbTel1.Text = "1501" Then
            lbTel1.Text = "1502"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1502" Then
            lbTel1.Text = "1503"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1503" Then
            lbTel1.Text = "1504"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1504" Then
            lbTel1.Text = "1505"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1505" Then
            lbTel1.Text = "1506"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1506" Then
            lbTel1.Text = "1507"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1507" Then
            lbTel1.Text = "1508"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1508" Then
            lbTel1.Text = "1509"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1509" Then
            lbTel1.Text = "1510"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1510" Then
            ' Counter 1510 is 310 seconds, 5 minutes 10, giving 25:10.
            lbTel1.Text = "1511"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1511" Then
            lbTel1.Text = "1512"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1512" Then
            lbTel1.Text = "1513"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1513" Then
            lbTel1.Text = "1514"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1514" Then
            lbTel1.Text = "1515"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1515" Then
            lbTel1.Text = "1516"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1516" Then
            lbTel1.Text = "1517"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1517" Then
            lbTel1.Text = "1518"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1518" Then
            lbTel1.Text = "1519"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1519" Then
            lbTel1.Text = "1520"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1520" Then
            ' Counter 1520 is 320 seconds, 5 minutes 20, giving 25:20.
            lbTel1.Text = "1521"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1521" Then
            lbTel1.Text = "1522"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1522" Then
            lbTel1.Text = "1523"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1523" Then
            lbTel1.Text = "1524"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1524" Then
            ' Counter 1524 means 323 seconds shown, 5 minutes 23, so 25:23 becomes 25:24.
            lbTel1.Text = "1525"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1525" Then
            lbTel1.Text = "1526"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1526" Then
            lbTel1.Text = "1527"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1527" Then
            lbTel1.Text = "1528"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1528" Then
            lbTel1.Text = "1529"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1529" Then
            lbTel1.Text = "1530"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1530" Then
            ' Counter 1530 is 330 seconds, 5 minutes 30, giving 25:30.
            lbTel1.Text = "1531"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1531" Then
            lbTel1.Text = "1532"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1532" Then
            lbTel1.Text = "1533"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1533" Then
            lbTel1.Text = "1534"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1534" Then
            lbTel1.Text = "1535"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1535" Then
            lbTel1.Text = "1536"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1536" Then
            lbTel1.Text = "1537"
            ' Counter 1536 means 335 seconds shown, 25:35. Writing 6 makes it 25:36.
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1537" Then
            lbTel1.Text = "1538"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1538" Then
            lbTel1.Text = "1539"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1539" Then
            lbTel1.Text = "1540"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1540" Then
            ' Counter 1540 is 340 seconds, 5 minutes 40, giving 25:40.
            lbTel1.Text = "1541"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1541" Then
            lbTel1.Text = "1542"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1542" Then
            lbTel1.Text = "1543"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1543" Then
            lbTel1.Text = "1544"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1544" Then
            lbTel1.Text = "1545"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1545" Then
            lbTel1.Text = "1546"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1546" Then
            lbTel1.Text = "1547"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1547" Then
            lbTel1.Text = "1548"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1548" Then
            lbTel1.Text = "1549"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1549" Then
            lbTel1.Text = "1550"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1550" Then
            ' Counter 1550 is 350 seconds, 5 minutes 50, giving 25:50.
            lbTel1.Text = "1551"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1551" Then
            lbTel1.Text = "1552"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1552" Then
            lbTel1.Text = "1553"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1553" Then
            lbTel1.Text = "1554"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1554" Then
            lbTel1.Text = "1555"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1555" Then
            lbTel1.Text = "1556"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1556" Then
            lbTel1.Text = "1557"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1557" Then
            lbTel1.Text = "1558"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1558" Then
            lbTel1.Text = "1559"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1559" Then
            ' Counter 1559 means 358 seconds shown, 5 minutes 58, so 25:58 becomes 25:59.
            lbTel1.Text = "1560"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1560" Then
            ' Counter 1560 is 360 seconds past 20:00, so the display turns to 26:00.
            lbTel1.Text = "1561"
            tijdsec1.Text = "0"
            tijdsec10.Text = "0"
            ' 360 divided by 60 is 6 for tijdmin1. tijdsec10 and tijdsec1 return to 0 in the same
            ' tick.
            tijdmin1.Text = "6"


        ElseIf lbTel1.Text = "1561" Then
            lbTel1.Text = "1562"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1562" Then
            lbTel1.Text = "1563"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1563" Then
            lbTel1.Text = "1564"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1564" Then
            lbTel1.Text = "1565"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1565" Then
            lbTel1.Text = "1566"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1566" Then
            lbTel1.Text = "1567"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1567" Then
            lbTel1.Text = "1568"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1568" Then
            lbTel1.Text = "1569"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1569" Then
            lbTel1.Text = "1570"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1570" Then
            ' Counter 1570 is 370 seconds, 6 minutes 10, giving 26:10.
            lbTel1.Text = "1571"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1571" Then
            lbTel1.Text = "1572"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1572" Then
            lbTel1.Text = "1573"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1573" Then
            lbTel1.Text = "1574"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1574" Then
            lbTel1.Text = "1575"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1575" Then
            lbTel1.Text = "1576"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1576" Then
            lbTel1.Text = "1577"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1577" Then
            lbTel1.Text = "1578"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1578" Then
            lbTel1.Text = "1579"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1579" Then
            lbTel1.Text = "1580"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1580" Then
            ' Counter 1580 is 380 seconds, 6 minutes 20, giving 26:20.
            lbTel1.Text = "1581"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1581" Then
            lbTel1.Text = "1582"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1582" Then
            lbTel1.Text = "1583"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1583" Then
            lbTel1.Text = "1584"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1584" Then
            lbTel1.Text = "1585"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1585" Then
            lbTel1.Text = "1586"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1586" Then
            lbTel1.Text = "1587"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1587" Then
            lbTel1.Text = "1588"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1588" Then
            lbTel1.Text = "1589"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1589" Then
            lbTel1.Text = "1590"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1590" Then
            ' Counter 1590 is 390 seconds, 6 minutes 30, giving 26:30.
            lbTel1.Text = "1591"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1591" Then
            lbTel1.Text = "1592"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1592" Then
            lbTel1.Text = "1593"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1593" Then
            lbTel1.Text = "1594"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1594" Then
            lbTel1.Text = "1595"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1595" Then
            lbTel1.Text = "1596"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1596" Then
            lbTel1.Text = "1597"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1597" Then
            lbTel1.Text = "1598"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1598" Then
            lbTel1.Text = "1599"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1599" Then
            ' Counter 1599 means 398 seconds shown, 26:38, which becomes 26:39. Its target, 1600,
            ' is a tens carry and not a minute carry, because 400 seconds is 6 minutes 40.
            lbTel1.Text = "1600"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1600" Then
            ' Counter 1600 is 400 seconds, 6 minutes 40, giving 26:40.
            lbTel1.Text = "1601"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1601" Then
            lbTel1.Text = "1602"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1602" Then
            lbTel1.Text = "1603"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1603" Then
            lbTel1.Text = "1604"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1604" Then
            lbTel1.Text = "1605"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1605" Then
            lbTel1.Text = "1606"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1606" Then
            lbTel1.Text = "1607"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1607" Then
            lbTel1.Text = "1608"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1608" Then
            lbTel1.Text = "1609"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1609" Then
            lbTel1.Text = "1610"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1610" Then
            ' Counter 1610 is 410 seconds, 6 minutes 50, giving 26:50.
            lbTel1.Text = "1611"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1611" Then
            lbTel1.Text = "1612"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1612" Then
            lbTel1.Text = "1613"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1613" Then
            lbTel1.Text = "1614"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1614" Then
            lbTel1.Text = "1615"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1615" Then
            lbTel1.Text = "1616"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1616" Then
            lbTel1.Text = "1617"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1617" Then
            lbTel1.Text = "1618"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1618" Then
            lbTel1.Text = "1619"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1619" Then
            ' Counter 1619 means 418 seconds shown, 6 minutes 58, so 26:58 becomes 26:59.
            lbTel1.Text = "1620"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1620" Then
            ' Counter 1620 is 420 seconds past 20:00, so the display turns to 27:00.
            lbTel1.Text = "1621"
            tijdsec1.Text = "0"
            tijdsec10.Text = "0"
            ' 420 divided by 60 is 7 for tijdmin1.
            tijdmin1.Text = "7"


        ElseIf lbTel1.Text = "1621" Then
            lbTel1.Text = "1622"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1622" Then
            lbTel1.Text = "1623"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1623" Then
            lbTel1.Text = "1624"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1624" Then
            lbTel1.Text = "1625"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1625" Then
            lbTel1.Text = "1626"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1626" Then
            lbTel1.Text = "1627"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1627" Then
            lbTel1.Text = "1628"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1628" Then
            lbTel1.Text = "1629"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1629" Then
            lbTel1.Text = "1630"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1630" Then
            ' Counter 1630 is 430 seconds, 7 minutes 10, giving 27:10.
            lbTel1.Text = "1631"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1631" Then
            lbTel1.Text = "1632"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1632" Then
            lbTel1.Text = "1633"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1633" Then
            lbTel1.Text = "1634"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1634" Then
            lbTel1.Text = "1635"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1635" Then
            ' Counter 1635 means 434 seconds shown, 7 minutes 14, so 27:14 becomes 27:15.
            lbTel1.Text = "1636"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1636" Then
            lbTel1.Text = "1637"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1637" Then
            lbTel1.Text = "1638"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1638" Then
            lbTel1.Text = "1639"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1639" Then
            lbTel1.Text = "1640"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1640" Then
            ' Counter 1640 is 440 seconds, 7 minutes 20, giving 27:20.
            lbTel1.Text = "1641"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1641" Then
            lbTel1.Text = "1642"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1642" Then
            lbTel1.Text = "1643"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1643" Then
            lbTel1.Text = "1644"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1644" Then
            lbTel1.Text = "1645"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1645" Then
            lbTel1.Text = "1646"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1646" Then
            lbTel1.Text = "1647"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1647" Then
            lbTel1.Text = "1648"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1648" Then
            lbTel1.Text = "1649"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1649" Then
            lbTel1.Text = "1650"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1650" Then
            ' Counter 1650 is 450 seconds, 7 minutes 30, giving 27:30.
            lbTel1.Text = "1651"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1651" Then
            lbTel1.Text = "1652"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1652" Then
            lbTel1.Text = "1653"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1653" Then
            lbTel1.Text = "1654"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1654" Then
            lbTel1.Text = "1655"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1655" Then
            lbTel1.Text = "1656"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1656" Then
            lbTel1.Text = "1657"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1657" Then
            lbTel1.Text = "1658"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1658" Then
            lbTel1.Text = "1659"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1659" Then
            lbTel1.Text = "1660"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1660" Then
            ' Counter 1660 is 460 seconds, 7 minutes 40, giving 27:40.
            lbTel1.Text = "1661"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1661" Then
            lbTel1.Text = "1662"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1662" Then
            lbTel1.Text = "1663"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1663" Then
            lbTel1.Text = "1664"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1664" Then
            lbTel1.Text = "1665"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1665" Then
            lbTel1.Text = "1666"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1666" Then
            lbTel1.Text = "1667"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1667" Then
            lbTel1.Text = "1668"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1668" Then
            lbTel1.Text = "1669"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1669" Then
            lbTel1.Text = "1670"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1670" Then
            ' Counter 1670 is 470 seconds, 7 minutes 50, giving 27:50.
            lbTel1.Text = "1671"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1671" Then
            lbTel1.Text = "1672"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1672" Then
            lbTel1.Text = "1673"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1673" Then
            lbTel1.Text = "1674"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1674" Then
            lbTel1.Text = "1675"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1675" Then
            lbTel1.Text = "1676"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1676" Then
            lbTel1.Text = "1677"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1677" Then
            lbTel1.Text = "1678"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1678" Then
            lbTel1.Text = "1679"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1679" Then
            ' Counter 1679 means 478 seconds shown, 7 minutes 58, so 27:58 becomes 27:59.
            lbTel1.Text = "1680"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1680" Then
            ' Counter 1680 is 480 seconds past 20:00, so the display turns to 28:00.
            lbTel1.Text = "1681"
            tijdsec1.Text = "0"
            tijdsec10.Text = "0"
            ' 480 divided by 60 is 8 for tijdmin1.
            tijdmin1.Text = "8"


        ElseIf lbTel1.Text = "1681" Then
            lbTel1.Text = "1682"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1682" Then
            lbTel1.Text = "1683"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1683" Then
            lbTel1.Text = "1684"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1684" Then
            lbTel1.Text = "1685"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1685" Then
            lbTel1.Text = "1686"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1686" Then
            lbTel1.Text = "1687"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1687" Then
            lbTel1.Text = "1688"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1688" Then
            lbTel1.Text = "1689"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1689" Then
            lbTel1.Text = "1690"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1690" Then
            ' Counter 1690 is 490 seconds, 8 minutes 10, giving 28:10.
            lbTel1.Text = "1691"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1691" Then
            lbTel1.Text = "1692"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1692" Then
            lbTel1.Text = "1693"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1693" Then
            lbTel1.Text = "1694"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1694" Then
            lbTel1.Text = "1695"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1695" Then
            lbTel1.Text = "1696"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1696" Then
            lbTel1.Text = "1697"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1697" Then
            lbTel1.Text = "1698"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1698" Then
            lbTel1.Text = "1699"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1699" Then
            lbTel1.Text = "1700"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1700" Then
            ' Counter 1700 is 500 seconds, 8 minutes 20, giving 28:20.
            lbTel1.Text = "1701"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1701" Then
            lbTel1.Text = "1702"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1702" Then
            lbTel1.Text = "1703"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1703" Then
            lbTel1.Text = "1704"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1704" Then
            lbTel1.Text = "1705"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1705" Then
            lbTel1.Text = "1706"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1706" Then
            lbTel1.Text = "1707"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1707" Then
            lbTel1.Text = "1708"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1708" Then
            lbTel1.Text = "1709"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1709" Then
            lbTel1.Text = "1710"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1710" Then
            ' Counter 1710 is 510 seconds, 8 minutes 30, giving 28:30.
            lbTel1.Text = "1711"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1711" Then
            lbTel1.Text = "1712"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1712" Then
            lbTel1.Text = "1713"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1713" Then
            lbTel1.Text = "1714"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1714" Then
            lbTel1.Text = "1715"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1715" Then
            lbTel1.Text = "1716"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1716" Then
            lbTel1.Text = "1717"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1717" Then
            lbTel1.Text = "1718"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1718" Then
            lbTel1.Text = "1719"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1719" Then
            lbTel1.Text = "1720"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1720" Then
            ' Counter 1720 is 520 seconds, 8 minutes 40, giving 28:40.
            lbTel1.Text = "1721"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1721" Then
            lbTel1.Text = "1722"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1722" Then
            lbTel1.Text = "1723"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1723" Then
            lbTel1.Text = "1724"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1724" Then
            lbTel1.Text = "1725"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1725" Then
            ' Counter 1725 means 524 seconds shown, 8 minutes 44, so 28:44 becomes 28:45.
            lbTel1.Text = "1726"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1726" Then
            lbTel1.Text = "1727"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1727" Then
            lbTel1.Text = "1728"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1728" Then
            lbTel1.Text = "1729"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1729" Then
            lbTel1.Text = "1730"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1730" Then
            ' Counter 1730 is 530 seconds, 8 minutes 50, giving 28:50.
            lbTel1.Text = "1731"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1731" Then
            lbTel1.Text = "1732"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1732" Then
            lbTel1.Text = "1733"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1733" Then
            lbTel1.Text = "1734"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1734" Then
            lbTel1.Text = "1735"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1735" Then
            lbTel1.Text = "1736"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1736" Then
            lbTel1.Text = "1737"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1737" Then
            lbTel1.Text = "1738"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1738" Then
            lbTel1.Text = "1739"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1739" Then
            ' Counter 1739 means 538 seconds shown, 8 minutes 58, so 28:58 becomes 28:59.
            lbTel1.Text = "1740"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1740" Then
            ' Counter 1740 is 540 seconds past 20:00, so the display turns to 29:00. The next
            ' minute carry also changes the tens of minutes.
            lbTel1.Text = "1741"
            tijdsec1.Text = "0"
            tijdsec10.Text = "0"
            ' 540 divided by 60 is 9, the largest value tijdmin1 takes in this count. The next
            ' minute carry writes 0 to it instead of 10.
            tijdmin1.Text = "9"


        ElseIf lbTel1.Text = "1741" Then
            lbTel1.Text = "1742"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1742" Then
            lbTel1.Text = "1743"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1743" Then
            lbTel1.Text = "1744"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1744" Then
            lbTel1.Text = "1745"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1745" Then
            lbTel1.Text = "1746"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1746" Then
            lbTel1.Text = "1747"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1747" Then
            lbTel1.Text = "1748"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1748" Then
            lbTel1.Text = "1749"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1749" Then
            lbTel1.Text = "1750"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1750" Then
            ' Counter 1750 is 550 seconds, 9 minutes 10, giving 29:10.
            lbTel1.Text = "1751"
            tijdsec1.Text = "0"
            tijdsec10.Text = "1"


        ElseIf lbTel1.Text = "1751" Then
            lbTel1.Text = "1752"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1752" Then
            lbTel1.Text = "1753"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1753" Then
            lbTel1.Text = "1754"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1754" Then
            lbTel1.Text = "1755"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1755" Then
            lbTel1.Text = "1756"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1756" Then
            lbTel1.Text = "1757"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1757" Then
            lbTel1.Text = "1758"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1758" Then
            lbTel1.Text = "1759"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1759" Then
            lbTel1.Text = "1760"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1760" Then
            ' Counter 1760 is 560 seconds, 9 minutes 20, giving 29:20.
            lbTel1.Text = "1761"
            tijdsec1.Text = "0"
            tijdsec10.Text = "2"


        ElseIf lbTel1.Text = "1761" Then
            lbTel1.Text = "1762"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1762" Then
            lbTel1.Text = "1763"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1763" Then
            lbTel1.Text = "1764"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1764" Then
            lbTel1.Text = "1765"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1765" Then
            lbTel1.Text = "1766"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1766" Then
            lbTel1.Text = "1767"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1767" Then
            lbTel1.Text = "1768"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1768" Then
            lbTel1.Text = "1769"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1769" Then
            lbTel1.Text = "1770"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1770" Then
            ' Counter 1770 is 570 seconds, 9 minutes 30, giving 29:30.
            lbTel1.Text = "1771"
            tijdsec1.Text = "0"
            tijdsec10.Text = "3"


        ElseIf lbTel1.Text = "1771" Then
            lbTel1.Text = "1772"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1772" Then
            lbTel1.Text = "1773"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1773" Then
            lbTel1.Text = "1774"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1774" Then
            lbTel1.Text = "1775"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1775" Then
            ' Counter 1775 means 574 seconds shown, 9 minutes 34, so 29:34 becomes 29:35.
            lbTel1.Text = "1776"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1776" Then
            lbTel1.Text = "1777"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1777" Then
            lbTel1.Text = "1778"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1778" Then
            lbTel1.Text = "1779"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1779" Then
            lbTel1.Text = "1780"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1780" Then
            ' Counter 1780 is 580 seconds, 9 minutes 40, giving 29:40.
            lbTel1.Text = "1781"
            tijdsec1.Text = "0"
            tijdsec10.Text = "4"


        ElseIf lbTel1.Text = "1781" Then
            lbTel1.Text = "1782"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1782" Then
            lbTel1.Text = "1783"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1783" Then
            lbTel1.Text = "1784"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1784" Then
            lbTel1.Text = "1785"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1785" Then
            lbTel1.Text = "1786"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1786" Then
            lbTel1.Text = "1787"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1787" Then
            lbTel1.Text = "1788"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1788" Then
            lbTel1.Text = "1789"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1789" Then
            lbTel1.Text = "1790"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1790" Then
            ' Counter 1790 is 590 seconds, 9 minutes 50, giving 29:50.
            lbTel1.Text = "1791"
            tijdsec1.Text = "0"
            tijdsec10.Text = "5"


        ElseIf lbTel1.Text = "1791" Then
            lbTel1.Text = "1792"
            tijdsec1.Text = "1"


        ElseIf lbTel1.Text = "1792" Then
            lbTel1.Text = "1793"
            tijdsec1.Text = "2"


        ElseIf lbTel1.Text = "1793" Then
            lbTel1.Text = "1794"
            tijdsec1.Text = "3"


        ElseIf lbTel1.Text = "1794" Then
            lbTel1.Text = "1795"
            tijdsec1.Text = "4"


        ElseIf lbTel1.Text = "1795" Then
            lbTel1.Text = "1796"
            tijdsec1.Text = "5"


        ElseIf lbTel1.Text = "1796" Then
            lbTel1.Text = "1797"
            tijdsec1.Text = "6"


        ElseIf lbTel1.Text = "1797" Then
            lbTel1.Text = "1798"
            tijdsec1.Text = "7"


        ElseIf lbTel1.Text = "1798" Then
            lbTel1.Text = "1799"
            tijdsec1.Text = "8"


        ElseIf lbTel1.Text = "1799" Then
            ' Counter 1799 means 598 seconds shown, 9 minutes 58, so 29:58 becomes 29:59. The next
            ' tick carries into every digit at once.
            lbTel1.Text = "1800"
            tijdsec1.Text = "9"


        ElseIf lbTel1.Text = "1800" Then
            ' Counter 1800 is 600 seconds past 20:00. This is the only carry into tens of minutes:
            ' they go from 2 to 3 while tijdmin1 wraps to 0, giving 30:00. No branch counts past
            ' this value.
            lbTel1.Text = "1801"
            tijdsec1.Text = "0"
            ' tijdsec10 still holds 5 from counter 1790 and must be cleared here along with
            ' tijdsec1.
            tijdsec10.Text = "0"
            ' tijdmin1 still holds 9 from counter 1740. Writing 0 here is what lets the copy on
            ' the next tick read 30:00 rather than 39:00.
            tijdmin1.Text = "0"
            ' This is the only place in the count where tijdmin10 is given a nonzero value. The 3
            ' is written as fixed text, not computed from what tijdmin10 held before.
            tijdmin10.Text = "3"


        ElseIf lbTel1.Text = "1801" Then
            ' Counter 1801 runs once, one tick after the display reached 30:00. "1x" matches no
            ' branch, so every later tick leaves all labels as they are. lbTel1 must be given
            ' another counter value before this handler counts again.
            lbTel1.Text = "1x"
            ' The four digits are copied to the result labels before they are cleared. In the
            ' other order the result would show 00:00 instead of 30:00. With the values set at
            ' counter 1800, minuut10 gets 3 and minuut1, seconde10 and seconde1 get 0.
            minuut1.Text = tijdmin1.Text
            ' Each result label takes the digit label of the same place. Swapping minuut1 and
            ' minuut10 would show 03:00. The two seconds labels both hold 0 at this point, so a
            ' swap there would not show.
            minuut10.Text = tijdmin10.Text
            ' The copies are taken one tick after the display reached 30:00, so the result labels
            ' change one tick later than the digit labels.
            seconde1.Text = tijdsec1.Text
            seconde10.Text = tijdsec10.Text
            ' The number 0 becomes the text "0" through VB's implicit conversion, the same text
            ' the digit labels hold elsewhere.
            tijdmin1.Text = 0
            ' After these four writes the digit labels read 00:00 rather than 20:00. A later count
            ' from counter 1201 writes only tijdsec1 until the first carries. So tijdmin10 would
            ' have to be set back to 2 before such a count starts.
            tijdsec1.Text = 0
            tijdmin10.Text = 0
            tijdsec10.Text = 0
            ' tChronoSec4 stays enabled. Only the "1x" value written above keeps its later ticks
            ' from changing the display.
            tChronoSec1.Enabled = False
            ' Setting Enabled to False stops a Windows Forms timer from raising Tick events until
            ' it is enabled again. This handler never enables these three timers.
            tChronoSec2.Enabled = False
            tChronoSec3.Enabled = False
            ' Shows btStijgend and btDalend after the digits are cleared and tChronoSec1 to
            ' tChronoSec3 are off.
            btStijgend.Visible = True
            ' Both buttons are made visible only here, in the counter 1801 branch, so they appear
            ' once per completed count. Nothing in this handler hides them again.
            btDalend.Visible = True


        End If


    End Sub


End Class
