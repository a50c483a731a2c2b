''' <summary>
''' A Windows Forms form that turns an exponent typed into TextBox1 into the matching power of two
''' in TextBox2, and opens a web page when LinkLabel2 is clicked. The Button1 click handler does no
''' arithmetic. It compares the typed text against the 155 exponent strings "0" through "154" and
''' copies the matching result string, so every answer is exact text however large. After that
''' lookup, Val is applied separately to the same text to warn when the number is past the end of
''' the table. The form holds no fields, so each click works only from what the text boxes contain
''' at that moment.
''' </summary>
Public Class PowersOf2

    ''' <summary>
    ''' Runs two independent steps on each click: an exact-text table lookup that may set TextBox2,
    ''' then a numeric range check that may show a message box. Neither step clears TextBox2, so
    ''' when no entry matches (for example "155", "-3", "abc" or an empty box) the previous answer
    ''' stays on screen. The two steps can treat the same input differently, as traced at the range
    ''' check below.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Each test is a plain string equality with no trimming or parsing, so only the bare
        ' digits match: "7" yields "128", while " 7", "07" or "7.0" match nothing. All 155 tests
        ' run on every click because they are separate If statements, but the keys are distinct,
        ' so at most one assignment happens.
        If TextBox1.Text = "0" Then TextBox2.Text = "1"
        If TextBox1.Text = "1" Then TextBox2.Text = "2"
        If TextBox1.Text = "2" Then TextBox2.Text = "4"
        If TextBox1.Text = "3" Then TextBox2.Text = "8"
        ' Each result is the one above doubled, which gives a quick way to check any entry: 16
        ' here is 2 × 8 from the previous line.
        If TextBox1.Text = "4" Then TextBox2.Text = "16"
        If TextBox1.Text = "5" Then TextBox2.Text = "32"
        If TextBox1.Text = "6" Then TextBox2.Text = "64"
        If TextBox1.Text = "7" Then TextBox2.Text = "128"
        If TextBox1.Text = "8" Then TextBox2.Text = "256"
        If TextBox1.Text = "9" Then TextBox2.Text = "512"
        If TextBox1.Text = "10" Then TextBox2.Text = "1024"
        If TextBox1.Text = "11" Then TextBox2.Text = "2048"
        If TextBox1.Text = "12" Then TextBox2.Text = "4096"
        If TextBox1.Text = "13" Then TextBox2.Text = "8192"
        If TextBox1.Text = "14" Then TextBox2.Text = "16384"
        If TextBox1.Text = "15" Then TextBox2.Text = "32768"
        If TextBox1.Text = "16" Then TextBox2.Text = "65536"
        If TextBox1.Text = "17" Then TextBox2.Text = "131072"
        If TextBox1.Text = "18" Then TextBox2.Text = "262144"
        If TextBox1.Text = "19" Then TextBox2.Text = "524288"
        If TextBox1.Text = "20" Then TextBox2.Text = "1048576"
        If TextBox1.Text = "21" Then TextBox2.Text = "2097152"
        If TextBox1.Text = "22" Then TextBox2.Text = "4194304"
        If TextBox1.Text = "23" Then TextBox2.Text = "8388608"
        If TextBox1.Text = "24" Then TextBox2.Text = "16777216"
        If TextBox1.Text = "25" Then TextBox2.Text = "33554432"
        If TextBox1.Text = "26" Then TextBox2.Text = "67108864"
        If TextBox1.Text = "27" Then TextBox2.Text = "134217728"
        If TextBox1.Text = "28" Then TextBox2.Text = "268435456"
        If TextBox1.Text = "29" Then TextBox2.Text = "536870912"
        If TextBox1.Text = "30" Then TextBox2.Text = "1073741824"
        ' From here on the results no longer fit in a 32-bit Integer, whose maximum is 2147483647,
        ' while 2^31 is 2147483648. Because the answers are literal strings, nothing is converted
        ' and nothing can overflow.
        If TextBox1.Text = "31" Then TextBox2.Text = "2147483648"
        If TextBox1.Text = "32" Then TextBox2.Text = "4294967296"
        If TextBox1.Text = "33" Then TextBox2.Text = "8589934592"
        If TextBox1.Text = "34" Then TextBox2.Text = "17179869184"
        If TextBox1.Text = "35" Then TextBox2.Text = "34359738368"
        If TextBox1.Text = "36" Then TextBox2.Text = "68719476736"
        If TextBox1.Text = "37" Then TextBox2.Text = "137438953472"
        If TextBox1.Text = "38" Then TextBox2.Text = "274877906944"
        If TextBox1.Text = "39" Then TextBox2.Text = "549755813888"
        If TextBox1.Text = "40" Then TextBox2.Text = "1099511627776"
        If TextBox1.Text = "41" Then TextBox2.Text = "2199023255552"
        If TextBox1.Text = "42" Then TextBox2.Text = "4398046511104"
        If TextBox1.Text = "43" Then TextBox2.Text = "8796093022208"
        If TextBox1.Text = "44" Then TextBox2.Text = "17592186044416"
        If TextBox1.Text = "45" Then TextBox2.Text = "35184372088832"
        If TextBox1.Text = "46" Then TextBox2.Text = "70368744177664"
        If TextBox1.Text = "47" Then TextBox2.Text = "140737488355328"
        If TextBox1.Text = "48" Then TextBox2.Text = "281474976710656"
        If TextBox1.Text = "49" Then TextBox2.Text = "562949953421312"
        If TextBox1.Text = "50" Then TextBox2.Text = "1125899906842624"
        If TextBox1.Text = "51" Then TextBox2.Text = "2251799813685248"
        If TextBox1.Text = "52" Then TextBox2.Text = "4503599627370496"
        ' 9007199254740992 is 2^53, the limit up to which every whole number fits exactly in a
        ' Double. Above it Double skips integers, so computing these values in floating point
        ' would need care that the string table avoids.
        If TextBox1.Text = "53" Then TextBox2.Text = "9007199254740992"
        If TextBox1.Text = "54" Then TextBox2.Text = "18014398509481984"
        If TextBox1.Text = "55" Then TextBox2.Text = "36028797018963968"
        If TextBox1.Text = "56" Then TextBox2.Text = "72057594037927936"
        If TextBox1.Text = "57" Then TextBox2.Text = "144115188075855872"
        If TextBox1.Text = "58" Then TextBox2.Text = "288230376151711744"
        If TextBox1.Text = "59" Then TextBox2.Text = "576460752303423488"
        If TextBox1.Text = "60" Then TextBox2.Text = "1152921504606846976"
        If TextBox1.Text = "61" Then TextBox2.Text = "2305843009213693952"
        If TextBox1.Text = "62" Then TextBox2.Text = "4611686018427387904"
        ' 2^63 = 9223372036854775808 is one more than Long.MaxValue, and the next entry, 2^64,
        ' exceeds ULong.MaxValue as well.
        If TextBox1.Text = "63" Then TextBox2.Text = "9223372036854775808"
        If TextBox1.Text = "64" Then TextBox2.Text = "18446744073709551616"
        If TextBox1.Text = "65" Then TextBox2.Text = "36893488147419103232"
        If TextBox1.Text = "66" Then TextBox2.Text = "73786976294838206464"
        If TextBox1.Text = "67" Then TextBox2.Text = "147573952589676412928"
        If TextBox1.Text = "68" Then TextBox2.Text = "295147905179352825856"
        If TextBox1.Text = "69" Then TextBox2.Text = "590295810358705651712"
        If TextBox1.Text = "70" Then TextBox2.Text = "1180591620717411303424"
        If TextBox1.Text = "71" Then TextBox2.Text = "2361183241434822606848"
        If TextBox1.Text = "72" Then TextBox2.Text = "4722366482869645213696"
        If TextBox1.Text = "73" Then TextBox2.Text = "9444732965739290427392"
        If TextBox1.Text = "74" Then TextBox2.Text = "18889465931478580854784"
        If TextBox1.Text = "75" Then TextBox2.Text = "37778931862957161709568"
        If TextBox1.Text = "76" Then TextBox2.Text = "75557863725914323419136"
        If TextBox1.Text = "77" Then TextBox2.Text = "151115727451828646838272"
        If TextBox1.Text = "78" Then TextBox2.Text = "302231454903657293676544"
        If TextBox1.Text = "79" Then TextBox2.Text = "604462909807314587353088"
        If TextBox1.Text = "80" Then TextBox2.Text = "1208925819614629174706176"
        If TextBox1.Text = "81" Then TextBox2.Text = "2417851639229258349412352"
        If TextBox1.Text = "82" Then TextBox2.Text = "4835703278458516698824704"
        If TextBox1.Text = "83" Then TextBox2.Text = "9671406556917033397649408"
        If TextBox1.Text = "84" Then TextBox2.Text = "19342813113834066795298816"
        If TextBox1.Text = "85" Then TextBox2.Text = "38685626227668133590597632"
        If TextBox1.Text = "86" Then TextBox2.Text = "77371252455336267181195264"
        If TextBox1.Text = "87" Then TextBox2.Text = "154742504910672534362390528"
        If TextBox1.Text = "88" Then TextBox2.Text = "309485009821345068724781056"
        If TextBox1.Text = "89" Then TextBox2.Text = "618970019642690137449562112"
        If TextBox1.Text = "90" Then TextBox2.Text = "1237940039285380274899124224"
        If TextBox1.Text = "91" Then TextBox2.Text = "2475880078570760549798248448"
        If TextBox1.Text = "92" Then TextBox2.Text = "4951760157141521099596496896"
        If TextBox1.Text = "93" Then TextBox2.Text = "9903520314283042199192993792"
        If TextBox1.Text = "94" Then TextBox2.Text = "19807040628566084398385987584"
        If TextBox1.Text = "95" Then TextBox2.Text = "39614081257132168796771975168"
        ' 79228162514264337593543950336 is 2^96, one more than Decimal.MaxValue, so this entry and
        ' the rest are beyond every fixed-size .NET numeric type except Double. Double could only
        ' display them as rounded exponent forms such as 7.92281625142643E+28.
        If TextBox1.Text = "96" Then TextBox2.Text = "79228162514264337593543950336"
        If TextBox1.Text = "97" Then TextBox2.Text = "158456325028528675187087900672"
        If TextBox1.Text = "98" Then TextBox2.Text = "316912650057057350374175801344"
        If TextBox1.Text = "99" Then TextBox2.Text = "633825300114114700748351602688"
        If TextBox1.Text = "100" Then TextBox2.Text = "1267650600228229401496703205376"
        If TextBox1.Text = "101" Then TextBox2.Text = "2535301200456458802993406410752"
        If TextBox1.Text = "102" Then TextBox2.Text = "5070602400912917605986812821504"
        If TextBox1.Text = "103" Then TextBox2.Text = "10141204801825835211973625643008"
        If TextBox1.Text = "104" Then TextBox2.Text = "20282409603651670423947251286016"
        If TextBox1.Text = "105" Then TextBox2.Text = "40564819207303340847894502572032"
        If TextBox1.Text = "106" Then TextBox2.Text = "81129638414606681695789005144064"
        If TextBox1.Text = "107" Then TextBox2.Text = "162259276829213363391578010288128"
        If TextBox1.Text = "108" Then TextBox2.Text = "324518553658426726783156020576256"
        If TextBox1.Text = "109" Then TextBox2.Text = "649037107316853453566312041152512"
        If TextBox1.Text = "110" Then TextBox2.Text = "1298074214633706907132624082305024"
        If TextBox1.Text = "111" Then TextBox2.Text = "2596148429267413814265248164610048"
        If TextBox1.Text = "112" Then TextBox2.Text = "5192296858534827628530496329220096"
        If TextBox1.Text = "113" Then TextBox2.Text = "10384593717069655257060992658440192"
        If TextBox1.Text = "114" Then TextBox2.Text = "20769187434139310514121985316880384"
        If TextBox1.Text = "115" Then TextBox2.Text = "41538374868278621028243970633760768"
        If TextBox1.Text = "116" Then TextBox2.Text = "83076749736557242056487941267521536"
        If TextBox1.Text = "117" Then TextBox2.Text = "166153499473114484112975882535043072"
        If TextBox1.Text = "118" Then TextBox2.Text = "332306998946228968225951765070086144"
        If TextBox1.Text = "119" Then TextBox2.Text = "664613997892457936451903530140172288"
        If TextBox1.Text = "120" Then TextBox2.Text = "1329227995784915872903807060280344576"
        If TextBox1.Text = "121" Then TextBox2.Text = "2658455991569831745807614120560689152"
        If TextBox1.Text = "122" Then TextBox2.Text = "5316911983139663491615228241121378304"
        If TextBox1.Text = "123" Then TextBox2.Text = "10633823966279326983230456482242756608"
        If TextBox1.Text = "124" Then TextBox2.Text = "21267647932558653966460912964485513216"
        If TextBox1.Text = "125" Then TextBox2.Text = "42535295865117307932921825928971026432"
        If TextBox1.Text = "126" Then TextBox2.Text = "85070591730234615865843651857942052864"
        If TextBox1.Text = "127" Then TextBox2.Text = "170141183460469231731687303715884105728"
        If TextBox1.Text = "128" Then TextBox2.Text = "340282366920938463463374607431768211456"
        If TextBox1.Text = "129" Then TextBox2.Text = "680564733841876926926749214863536422912"
        If TextBox1.Text = "130" Then TextBox2.Text = "1361129467683753853853498429727072845824"
        If TextBox1.Text = "131" Then TextBox2.Text = "2722258935367507707706996859454145691648"
        If TextBox1.Text = "132" Then TextBox2.Text = "5444517870735015415413993718908291383296"
        If TextBox1.Text = "133" Then TextBox2.Text = "10889035741470030830827987437816582766592"
        If TextBox1.Text = "134" Then TextBox2.Text = "21778071482940061661655974875633165533184"
        If TextBox1.Text = "135" Then TextBox2.Text = "43556142965880123323311949751266331066368"
        If TextBox1.Text = "136" Then TextBox2.Text = "87112285931760246646623899502532662132736"
        If TextBox1.Text = "137" Then TextBox2.Text = "174224571863520493293247799005065324265472"
        If TextBox1.Text = "138" Then TextBox2.Text = "348449143727040986586495598010130648530944"
        If TextBox1.Text = "139" Then TextBox2.Text = "696898287454081973172991196020261297061888"
        If TextBox1.Text = "140" Then TextBox2.Text = "1393796574908163946345982392040522594123776"
        If TextBox1.Text = "141" Then TextBox2.Text = "2787593149816327892691964784081045188247552"
        If TextBox1.Text = "142" Then TextBox2.Text = "5575186299632655785383929568162090376495104"
        If TextBox1.Text = "143" Then TextBox2.Text = "11150372599265311570767859136324180752990208"
        If TextBox1.Text = "144" Then TextBox2.Text = "22300745198530623141535718272648361505980416"
        If TextBox1.Text = "145" Then TextBox2.Text = "44601490397061246283071436545296723011960832"
        If TextBox1.Text = "146" Then TextBox2.Text = "89202980794122492566142873090593446023921664"
        If TextBox1.Text = "147" Then TextBox2.Text = "178405961588244985132285746181186892047843328"
        If TextBox1.Text = "148" Then TextBox2.Text = "356811923176489970264571492362373784095686656"
        If TextBox1.Text = "149" Then TextBox2.Text = "713623846352979940529142984724747568191373312"
        If TextBox1.Text = "150" Then TextBox2.Text = "1427247692705959881058285969449495136382746624"
        If TextBox1.Text = "151" Then TextBox2.Text = "2854495385411919762116571938898990272765493248"
        If TextBox1.Text = "152" Then TextBox2.Text = "5708990770823839524233143877797980545530986496"
        If TextBox1.Text = "153" Then TextBox2.Text = "11417981541647679048466287755595961091061972992"
        ' 154 is the last entry, and its 47-digit result is the largest answer the form can give.
        ' Raising the limit means adding entries here and also changing the number 154 in the
        ' check below and in the message text.
        If TextBox1.Text = "154" Then TextBox2.Text = "22835963083295358096932575511191922182123945984"


        ' Val reads the leading numeric part of the text, skipping spaces, and returns 0 when
        ' there is none, so "abc" or an empty box gives 0 and no message. This check works on
        ' numbers while the table works on exact text, so they divide inputs differently. "155"
        ' and " 200" trigger the message, and so does "154.5" because 154.5 > 154, while "-1" and
        ' " 7" get neither an answer nor a message.
        If Val(TextBox1.Text) > 154 Then
            ' The message appears only after the lookup and only for values above 154. It does not
            ' touch TextBox2, which keeps whatever it showed before.
            MsgBox("This software converts up to a maximum of 154 Please email me if you require it to go higher as it is possible I can arrange it")
        End If

    End Sub

    ''' <summary>
    ''' Opens one fixed web address when the link is clicked. The clicked link's details in e are
    ''' not read, so every link area in LinkLabel2 leads to the same place.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Process.Start receives the address itself rather than a program path, so it relies on
        ' the shell to open the address with the system's default handler for web links. Nothing
        ' here catches a failure to start it, so any exception from the call passes out of this
        ' event handler.
        System.Diagnostics.Process.Start("http://www.techhelp.example")
    End Sub
End Class
