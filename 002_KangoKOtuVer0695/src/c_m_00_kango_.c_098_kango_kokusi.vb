' Builds the data for one multiple-choice nursing exam question, chosen by a seven-digit key, in
' one of three depths: the category label only, the derived answer combination, or a full HTML
' page. A long ElseIf table on mm fills local arrays with the category, up to five choice strings
' and the stem lines. A marker scan over the choice strings then derives the combination. In the
' full mode the page is assembled from the same arrays. Each call rebuilds everything from the
' key, and writes its results to the shared Siken_Kotae and Siken_naiyo, which keep their values
' between calls.
Partial Module c_m_00_kango_
    ''' <summary>
    ''' Builds one question selected by mm and returns a string whose content depends on com. With
    ''' com = 2 only the category is set and returned, and Siken_Kotae and Siken_naiyo keep whatever
    ''' they held before. With com = 3 the choices are loaded and the answer combination is derived,
    ''' stored in Siken_Kotae and returned, but no page is built. With any other com the full HTML
    ''' page is also built, stored in Siken_naiyo and returned in place of the combination.
    ''' </summary>
    Function c_098_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' i is shared by several steps. It is the index of the blanking and rendering loops and
        ' also holds the InStr positions in the answer scan, so its value never carries over from
        ' one step to the next.
        Dim i As Long
        ' Holds the return value. It is overwritten with the category, then with the answer
        ' combination, then with the page, and stops at whichever step com allows.
        Dim kotae_itiran As String = "?"
        ' Six choice slots, indexes 0 to 5. The answer scan reads only 0 to 4 and the page labels
        ' only reach 5, so a question can have at most five choices. Slot 4 is filled only by
        ' five-choice questions.
        Dim Kon_mon(5) As String
        ' Question lines. Index 0 is the header line written before the html tag, and indexes 1
        ' onward are the paragraphs of the question stem. The page loop reads indexes 1 to 5 only.
        Dim Siken_monn(8) As String
        ' Read near the start of every call, before com is examined, although only the
        ' page-building step at the end consumes it.
        Dim drt As String
        ' Image sources in the data use the $oi placeholder, which is replaced with this path when
        ' the page is built. Image paths therefore depend on the process working directory at the
        ' time of the call, not on where the executable is. The images are expected in the 098
        ' folder below that directory.
        drt = System.IO.Directory.GetCurrentDirectory  'ディレクトリを取得する

        ' Every path later overwrites kotae_itiran with Kon_bunrui right after the key table, so
        ' this "?" is never itself returned; an unknown key returns "?" through Kon_bunrui
        ' instead.
        kotae_itiran = "?"
        ' Stays "?" when mm matches no key, so com = 2 with an unknown key returns "?". In the
        ' full mode an unknown key still produces a page, with an empty header line and an empty
        ' choice list, and the combination is "Or".
        Dim Kon_bunrui As String = "?"
        ' Blanking turns every unused slot into an empty string. The answer scan relies on this,
        ' because InStr on "" returns 0, and so do the rendering loops, which stop at the first
        ' "". Kon_mon is blanked across all six slots.
        For i = 0 To 5
            ' Clearing indexes 4 and 5 matters for four-choice questions, whose branches never
            ' assign those slots. The rendering loops treat the cleared value as the end of the
            ' list, and the scan finds no marker in it.
            Kon_mon(i) = ""
            ' Siken_monn is blanked only at indexes 0 to 5. This matches the page loop, which
            ' never reads past index 5.
            Siken_monn(i) = ""
        Next

        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        '問題文　作成
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++

        If mm = 1098001 Then
            ' Keys are seven digits. The first digit is the session (1 pairs with $am headers, 2
            ' with $pm), then comes 098, then the three-digit question number that matches $mon.
            ' For example, 2098084 is question 84 of the $pm session. In both sessions 001 to 015
            ' are 必修問題, 016 to 090 are 一般問題 and 091 to 120 are 状況設定問題.
            Kon_bunrui = "必修問題"
            ' Choices are skipped entirely for com = 2, which needs only the category. Every
            ' branch below nests the same two guards in the same order.
            If com <> 2 Then
                ' Choice format is the prefix "<! n Marker ->" followed by the visible text. n is
                ' a number, and Marker is On for a correct choice, Off for a wrong one, or oNOr. A
                ' browser treats "<!" not followed by "--" as a comment that ends at the first
                ' ">", so the prefix is hidden and must contain no ">" before "->". The answer
                ' scan matches the substring On anywhere in the string, so the visible text of a
                ' choice must not contain it.
                Kon_mon(0) = "<! 1 Off ->0.9"
                ' This is the only On in the branch, so the first pass appends "2" and the
                ' non-empty check exits the loop. With com = 3 the call returns "2", and the page
                ' lists four items because index 4 is blank.
                Kon_mon(1) = "<! 2 On ->1.3"
                Kon_mon(2) = "<! 3 Off ->1.7"
                Kon_mon(3) = "<! 4 Off ->2.1"
                ' Question text is skipped for com = 3, which needs only the choices to derive the
                ' combination.
                If com <> 3 Then
                    ' Header line, written ahead of the html tag. This function does not read the
                    ' $Kot value here; the combination it returns comes only from the choice
                    ' markers.
                    Siken_monn(0) = "<! $Da 98 $mon 1 $Kot 2 $am ->"
                    ' Question lines use the same hidden prefix, with 0 in place of a choice
                    ' number.
                    Siken_monn(1) = "<! 0 ->平成18年における我が国の合計特殊出生率に最も近いのはどれか。"
                End If
            End If
        ElseIf mm = 1098002 Then
            ' com = 2 stops after this label is copied to the return value. Otherwise choice 3
            ' carries the only On, so the scan yields "3" and the single stem line becomes one
            ' paragraph.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->皮膚炎"
                Kon_mon(1) = "<! 2 Off ->腰痛症"
                Kon_mon(2) = "<! 3 On ->中皮腫"
                Kon_mon(3) = "<! 4 Off ->胃潰瘍"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 2 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->アスベストが原因となる職業性疾患はどれか。"
                End If
            End If
        ElseIf mm = 1098003 Then
            ' Choice 4 is the sole On, giving "4". The long stem at Siken_monn(1) is one
            ' paragraph, so the page shows a single indented line and then four list items.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->アドボカシー"
                Kon_mon(1) = "<! 2 Off ->パターナリズム"
                Kon_mon(2) = "<! 3 Off ->ヘルスプロモーション"
                Kon_mon(3) = "<! 4 On ->ノーマライゼーション"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 3 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->「障害の程度や特質にかかわらず、同年齢の市民と同等の基本的権利を有すること」を示すものであり「障害者や高齢者を特別視せず、可能な限り通常の市民生活を送ることができるようにする」と言う考え方はどれか。"
                End If
            End If
        ElseIf mm = 1098004 Then
            ' The scan finds On only in Kon_mon(1) and returns "2". Kon_mon(4) stays blank, so no
            ' fifth item is listed and no 5 is appended.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->家族の意向"
                Kon_mon(1) = "<! 2 On ->本人の満足感"
                Kon_mon(2) = "<! 3 Off ->生存期間の延長"
                Kon_mon(3) = "<! 4 Off ->在院日数の短縮"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 4 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->QOL（クオリティ・オブ・ライフ）を評価する上で最も重要なのはどれか。"
                End If
            End If
        ElseIf mm = 1098005 Then
            ' Combination "2" comes from the single On at index 1. No string in this branch holds
            ' $oi, so the directory substitution leaves this page unchanged.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->体温"
                Kon_mon(1) = "<! 2 On ->呼吸"
                Kon_mon(2) = "<! 3 Off ->脈拍"
                Kon_mon(3) = "<! 4 Off ->血圧"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 5 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->入院中の乳児のバイタルサインで最初に測定するのはどれか。"
                End If
            End If
        ElseIf mm = 1098006 Then
            ' One On at index 2 yields "3". The $mon 6 in the header agrees with the last three
            ' digits of the key 1098006.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->前立腺"
                Kon_mon(1) = "<! 2 Off ->子宮"
                Kon_mon(2) = "<! 3 On ->膵臓"
                Kon_mon(3) = "<! 4 Off ->肝臓"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 6 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->ホルモンを分泌するのはどれか。"
                End If
            End If
        ElseIf mm = 1098007 Then
            ' Index 1 holds the only On, so pass one produces "2" and the oNOr pass never runs.
            ' One stem line, four list items.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->深昏睡"
                Kon_mon(1) = "<! 2 On ->心停止"
                Kon_mon(2) = "<! 3 Off ->瞳孔散大"
                Kon_mon(3) = "<! 4 Off ->自発呼吸の消失"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 7 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->脳死の判定基準に含まれないのはどれか。"
                End If
            End If
        ElseIf mm = 1098008 Then
            ' Choice 4 is marked On, giving "4". Each choice text is a single character, and the
            ' ideographic space written after <li> comes before it on the page.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->白"
                Kon_mon(1) = "<! 2 Off ->黒"
                Kon_mon(2) = "<! 3 Off ->赤"
                Kon_mon(3) = "<! 4 On ->緑"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 8 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->胆汁が混入していることを示す吐物の色はどれか。"
                End If
            End If
        ElseIf mm = 1098009 Then
            ' The scan reads the marker word inside a $zu prefix the same way as for text choices,
            ' so the On on choice 2 gives "2" here too.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                ' Picture choices carry $zu in the prefix and an IMG tag as their text. @ stands
                ' for the double quote and $oi for the image folder, and both are substituted only
                ' when the page is built. Because choice 1 contains $oi, the page lays these
                ' choices out as numbered blocks instead of an <ol> list.
                Kon_mon(0) = "<! 1 Off $zu ->" & "<IMG SRC=@$oi\098\098AM009_0.jpg@ align=@center@ > " & " "
                ' Each image file name ends in the zero-based slot index, _0 to _3, while the
                ' label that Mid writes above the image is one higher.
                Kon_mon(1) = "<! 2 On $zu ->" & "<IMG SRC=@$oi\098\098AM009_1.jpg@ align=@center@ > " & " "
                Kon_mon(2) = "<! 3 Off $zu ->" & "<IMG SRC=@$oi\098\098AM009_2.jpg@ align=@center@ > " & " "
                Kon_mon(3) = "<! 4 Off $zu ->" & "<IMG SRC=@$oi\098\098AM009_3.jpg@ align=@center@ > " & " "
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 9 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->心停止の危険性が最も高い心電図はどれか。"
                End If
            End If
        ElseIf mm = 1098010 Then
            ' On at index 2 gives "3". The header's $mon 10 drops the leading zero that the key
            ' 1098010 carries in its last three digits.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->昇圧"
                Kon_mon(1) = "<! 2 Off ->造血"
                Kon_mon(2) = "<! 3 On ->血管拡張"
                Kon_mon(3) = "<! 4 Off ->免疫抑制"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 10 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->ニトログリセリンの作用はどれか。"
                End If
            End If
        ElseIf mm = 1098011 Then
            ' Choice 1 is On, so the very first InStr in the scan succeeds and the combination is
            ' "1". Later slots hold Off and add nothing.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->アトロピン"
                Kon_mon(1) = "<! 2 Off ->インスリン"
                Kon_mon(2) = "<! 3 Off ->フロセミド"
                Kon_mon(3) = "<! 4 Off ->ジゴキシン"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 11 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->緑内障で禁忌なのはどれか。"
                End If
            End If
        ElseIf mm = 1098012 Then
            ' Slot 0 is the only On. Off contains no On, so the three remaining tests fail and the
            ' result stays "1".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->肺炎"
                Kon_mon(1) = "<! 2 Off ->胃炎"
                Kon_mon(2) = "<! 3 Off ->肝炎"
                Kon_mon(3) = "<! 4 Off ->膵炎"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 12 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->誤嚥で発症するのはどれか。"
                End If
            End If
        ElseIf mm = 1098013 Then
            ' Picture choices again. Kon_mon(0) contains $oi, so the full page uses numbered image
            ' blocks, and the combination from choice 2's On is "2".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                ' After the page is built, $oi here becomes the working directory and each @ a
                ' double quote, so SRC ends up as the quoted path directory\098\098AM013_0.jpg.
                Kon_mon(0) = "<! 1 Off $zu ->" & "<IMG SRC=@$oi\098\098AM013_0.jpg@ align=@center@ > " & " "
                Kon_mon(1) = "<! 2 On $zu ->" & "<IMG SRC=@$oi\098\098AM013_1.jpg@ align=@center@ > " & " "
                Kon_mon(2) = "<! 3 Off $zu ->" & "<IMG SRC=@$oi\098\098AM013_2.jpg@ align=@center@ > " & " "
                Kon_mon(3) = "<! 4 Off $zu ->" & "<IMG SRC=@$oi\098\098AM013_3.jpg@ align=@center@ > " & " "
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 13 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->ストレッチャーによる患者の移動の写真を示す。適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098014 Then
            ' The fourth choice holds On, giving "4". Siken_monn(1) is the only stem line, so the
            ' page loop exits when it reaches the blank index 2.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->乾熱滅菌"
                Kon_mon(1) = "<! 2 Off ->ろ過滅菌"
                Kon_mon(2) = "<! 3 Off ->ガス滅菌"
                Kon_mon(3) = "<! 4 On ->高圧蒸気滅菌"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 14 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->オートクレーブをしようするのはどれか。"
                End If
            End If
        ElseIf mm = 1098015 Then
            ' On on the third choice gives "3". As in every branch, the combination comes from the
            ' marker words, never from the visible text.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->異物の除去"
                Kon_mon(1) = "<! 2 Off ->感染の防止"
                Kon_mon(2) = "<! 3 On ->輸液速度の調整"
                Kon_mon(3) = "<! 4 Off ->薬物の効果判定"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 15 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->輸液ポンプ使用の主目的はどれか。"
                End If
            End If

        ElseIf mm = 1098016 Then
            ' com = 2 callers get 一般問題 from here on. Choice 1's On makes the combination "1", and
            ' one stem line is rendered above four list items.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->インスリン"
                Kon_mon(1) = "<! 2 Off ->グルカゴン"
                Kon_mon(2) = "<! 3 Off ->アドレナリン"
                Kon_mon(3) = "<! 4 Off ->テストステロン"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 16 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->脂肪の合成を促進するのはどれか。"
                End If
            End If
        ElseIf mm = 1098017 Then
            ' On at index 3 gives "4". The Latin T and B in the choice texts do not contain the
            ' marker text, so only the hidden prefixes decide the match.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->好中球"
                Kon_mon(1) = "<! 2 Off ->好塩基球"
                Kon_mon(2) = "<! 3 Off ->Tリンパ球"
                Kon_mon(3) = "<! 4 On ->Bリンパ球"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 17 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->オプソニン効果を生じるのはどれか。"
                End If
            End If
        ElseIf mm = 1098018 Then
            ' Index 2 is the only On, so the combination is "3". Four choices, one stem paragraph.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->門脈"
                Kon_mon(1) = "<! 2 Off ->臍動脈"
                Kon_mon(2) = "<! 3 On ->臍静脈"
                Kon_mon(3) = "<! 4 Off ->下大静脈"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 18 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->胎児で酸素飽和度の最も高い血液が流れているのはどれか。"
                End If
            End If
        ElseIf mm = 1098019 Then
            ' Index 0 is On, giving "1". The γ in choice 3's text reaches the page unchanged,
            ' because only $oi and @ are substituted.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->ドパミン"
                Kon_mon(1) = "<! 2 Off ->セロトニン"
                Kon_mon(2) = "<! 3 Off ->γ-アミノ酪酸"
                Kon_mon(3) = "<! 4 Off ->アセチルコリン"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 19 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->神経伝達物質でカテコールアミンはどれか。"
                End If
            End If
        ElseIf mm = 1098020 Then
            ' The third choice carries On, so pass one ends with "3" and the loop exits before
            ' oNOr is tried.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->聴覚"
                Kon_mon(1) = "<! 2 Off ->嗅覚"
                Kon_mon(2) = "<! 3 On ->視覚"
                Kon_mon(3) = "<! 4 Off ->味覚"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 20 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->内耳とともに平衡感覚に関与するのはどれか。"
                End If
            End If
        ElseIf mm = 1098021 Then
            ' Choice 1 is On, giving "1". The other three Off slots add no digits.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->水素イオン"
                Kon_mon(1) = "<! 2 Off ->塩化物イオン"
                Kon_mon(2) = "<! 3 Off ->重炭酸イオン"
                Kon_mon(3) = "<! 4 Off ->ナトリウムイオン"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 21 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->血中濃度が増加したときに呼吸を促進するのはどれか。"
                End If
            End If
        ElseIf mm = 1098022 Then
            ' Choice 1 is On, giving "1". The page shows four <li> entries because Kon_mon(4)
            ' stays blank.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->細動脈を収縮させる"
                Kon_mon(1) = "<! 2 Off ->毛細血管を拡張させる"
                Kon_mon(2) = "<! 3 Off ->レニン分泌を促進する"
                Kon_mon(3) = "<! 4 Off ->アルドステロン分泌を抑制する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 22 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->アンジオテンシンⅡの作用はどれか。"
                End If
            End If
        ElseIf mm = 1098023 Then
            ' The On on the third choice gives "3". Only Siken_monn(1) is filled, so a single stem
            ' paragraph precedes the list.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->貧血"
                Kon_mon(1) = "<! 2 Off ->高血糖"
                Kon_mon(2) = "<! 3 On ->高尿酸血症"
                Kon_mon(3) = "<! 4 Off ->低アルブミン血症"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 23 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->創傷治癒遅延と関連が低いのはどれか。"
                End If
            End If
        ElseIf mm = 1098024 Then
            ' The combination "2" comes from choice 2's On. Siken_monn(1) and (2) are both filled,
            ' so the page shows the text paragraph and then the picture paragraph, each followed
            ' by <BR>.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->頻脈"
                Kon_mon(1) = "<! 2 On ->呼吸異常"
                Kon_mon(2) = "<! 3 Off ->右片麻痺"
                Kon_mon(3) = "<! 4 Off ->血圧下降"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 24 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->転移性脳腫瘍の患者。脳の冠状断面の模式図を示す。意識はあるが、図の矢印の方向に圧がかかり始めている。この時点で最も起こりやすいのはどれか。"
                    ' A picture in the question stem does not change the choice layout, which is
                    ' decided by choice 1 alone. This question therefore still gets the <ol> list,
                    ' with the picture shown as a stem paragraph.
                    Siken_monn(2) = "<! 0 $zu ->" & "<IMG SRC=@$oi\098\098AM024_B.jpg@ align=@center@ > " & " "
                End If
            End If
        ElseIf mm = 1098025 Then
            ' Choice 2 is the sole On, giving "2". One stem line and four list items.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->肺気腫"
                Kon_mon(1) = "<! 2 On ->自然気胸"
                Kon_mon(2) = "<! 3 Off ->間質性肺炎"
                Kon_mon(3) = "<! 4 Off ->気管支喘息"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 25 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->呼吸困難を訴える患者で呼吸音に左右差を認める場合、可能性が高いのはどれか。"
                End If
            End If
        ElseIf mm = 1098026 Then
            ' The long dash runs inside these choice texts are ordinary characters and reach the
            ' page as written. Choice 3 holds On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->麻痺性イレウス――――――――――腸捻転症"
                Kon_mon(1) = "<! 2 Off ->絞扼性イレウス――――――――――胆石発作"
                Kon_mon(2) = "<! 3 On ->弛緩性便秘――――――――――――糖尿病自律神経障害"
                Kon_mon(3) = "<! 4 Off ->痙攣性便秘――――――――――――硫酸モルヒネの内服"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 26 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->消化管の異常とその原因の組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098027 Then
            ' On at index 3 gives "4". The first pass alone settles the combination.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->尿素窒素"
                Kon_mon(1) = "<! 2 Off ->ケトン体"
                Kon_mon(2) = "<! 3 Off ->水素イオン"
                Kon_mon(3) = "<! 4 On ->重炭酸イオン"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 27 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->糖尿病性ケトアシドーシスで血中濃度が低下するのはどれか。"
                End If
            End If
        ElseIf mm = 1098028 Then
            ' The combination "4" comes from the fourth choice. With com = 3 nothing else is
            ' built, and Siken_naiyo keeps its earlier page.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->褐色細胞腫"
                Kon_mon(1) = "<! 2 Off ->アジソン病"
                Kon_mon(2) = "<! 3 Off ->バセドウ病"
                Kon_mon(3) = "<! 4 On ->インスリノーマ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 28 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->体重増加をきたしやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1098029 Then
            ' The ％, parentheses and full-width digits in these texts are not placeholders and
            ' pass through both Replace calls untouched. Choice 4 is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->全入院患者の約5割である"
                Kon_mon(1) = "<! 2 Off ->年少人口（0～15歳）よりも少ない"
                Kon_mon(2) = "<! 3 Off ->全人口に占める割合は約15％である"
                Kon_mon(3) = "<! 4 On ->65歳以上の者のいる世帯は全世帯の約4割である"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 29 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->平成18年（2006年）の我が国の65歳以上の高齢者で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098030 Then
            ' Choice 4 is On, so the scan appends only 4 and returns "4". One stem paragraph.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->総額は約20兆円である"
                Kon_mon(1) = "<! 2 Off ->財源の半分は公費で賄われる"
                Kon_mon(2) = "<! 3 Off ->内訳は歯科診療が薬局調剤を上回っている"
                Kon_mon(3) = "<! 4 On ->前年比で国民所得の増加率を上回っている"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 30 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->平成16年度の国民医療費で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098031 Then
            ' Choice 1 carries On, giving "1". The dash-joined pairs in the texts are single
            ' strings, so each pair is one list item.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->難聴―――――――――――――130dB以上の音"
                Kon_mon(1) = "<! 2 Off ->熱中症――――――――――――低湿度"
                Kon_mon(2) = "<! 3 Off ->皮膚障害―――――――――――可視光線"
                Kon_mon(3) = "<! 4 Off ->シックハウス症候群――――――ダニ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 31 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->健康問題と環境要因の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098032 Then
            ' On at index 3 gives the combination "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->毒性は弱い"
                Kon_mon(1) = "<! 2 Off ->水に溶けやすい"
                Kon_mon(2) = "<! 3 Off ->規制する法律はない"
                Kon_mon(3) = "<! 4 On ->廃棄物の焼却で発生する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 32 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->ダイオキシンで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098033 Then
            ' Index 0 is On, so the combination is "1". Four list items follow a one-line stem.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->名称独占"
                Kon_mon(1) = "<! 2 Off ->業務独占"
                Kon_mon(2) = "<! 3 Off ->欠格事由"
                Kon_mon(3) = "<! 4 Off ->免許取得条件"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 33 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 ->平成19年4月から施行された改正保健師助産師看護師法で看護師に追加されたのはどれか。"
                End If
            End If
        ElseIf mm = 1098034 Then
            ' Choice 4 is On, giving "4". The stem image 098AM034_B.jpg is looked up in the same
            ' 098 folder as the choice images.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->個人"
                Kon_mon(1) = "<! 2 Off ->健康"
                Kon_mon(2) = "<! 3 Off ->環境"
                Kon_mon(3) = "<! 4 On ->活動"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 34 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->国際生活機能分類（ICF）の構成要素の関連図を示す。(イ)はどれか。"
                    Siken_monn(2) = "<! 0 $zu ->" & "<IMG SRC=@$oi\098\098AM034_B.jpg@ align=@center@ > " & " "
                End If
            End If
        ElseIf mm = 1098035 Then
            ' The third choice is On, so the scan returns "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->排尿時にトイレへ車椅子で移送し介助する"
                Kon_mon(1) = "<! 2 Off ->床上訓練開始前に関節可動域を測定する"
                Kon_mon(2) = "<! 3 On ->床上運動の方法を介助しながら説明する"
                Kon_mon(3) = "<! 4 Off ->日常生活動作の主観的な改善度を聞く"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 35 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->運動障害のある患者の看護計画で教育的活動に挙げられるのはどれか。"
                End If
            End If
        ElseIf mm = 1098036 Then
            ' All four choices are pictures. On sits on the fourth, so the combination is "4", and
            ' the block labels on the page run from 1. to 4.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off $zu ->" & "<IMG SRC=@$oi\098\098AM036_0.jpg@ align=@center@ > " & " "
                Kon_mon(1) = "<! 2 Off $zu ->" & "<IMG SRC=@$oi\098\098AM036_1.jpg@ align=@center@ > " & " "
                Kon_mon(2) = "<! 3 Off $zu ->" & "<IMG SRC=@$oi\098\098AM036_2.jpg@ align=@center@ > " & " "
                Kon_mon(3) = "<! 4 On $zu ->" & "<IMG SRC=@$oi\098\098AM036_3.jpg@ align=@center@ > " & " "
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 36 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->左目に光を当てた時の正常な対光反射はどれか。"
                End If
            End If
        ElseIf mm = 1098037 Then
            ' Picture choices plus a stem picture: the page shows the question, the stem image
            ' paragraph, then four labelled image blocks. Choice 4 is On, so the combination is
            ' "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off $zu ->" & "<IMG SRC=@$oi\098\098AM037_0.jpg@ align=@center@ > " & " "
                Kon_mon(1) = "<! 2 Off $zu ->" & "<IMG SRC=@$oi\098\098AM037_1.jpg@ align=@center@ > " & " "
                Kon_mon(2) = "<! 3 Off $zu ->" & "<IMG SRC=@$oi\098\098AM037_2.jpg@ align=@center@ > " & " "
                Kon_mon(3) = "<! 4 On $zu ->" & "<IMG SRC=@$oi\098\098AM037_3.jpg@ align=@center@ > " & " "
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 37 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 ->呼吸パターンを模式図で示す。過呼吸はどれか。"
                    Siken_monn(2) = "<! 0 $zu ->" & "<IMG SRC=@$oi\098\098AM037_B.jpg@ align=@center@ > " & " "
                End If
            End If
        ElseIf mm = 1098038 Then
            ' On at index 2 gives "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->典型的な経過を示す疾患に用いられる"
                Kon_mon(1) = "<! 2 Off ->医療者用と患者用との両方を作成する"
                Kon_mon(2) = "<! 3 On ->個々の患者の状態に応じて作成する"
                Kon_mon(3) = "<! 4 Off ->標準的な治療・ケア計画を示す"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 38 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 ->クリニカルパスで誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1098039 Then
            ' Choice 2 is the only On, so the scan yields "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->液の温度を50℃に温める"
                Kon_mon(1) = "<! 2 On ->カテーテルを6cm挿入する"
                Kon_mon(2) = "<! 3 Off ->液を10秒かけて注入する"
                Kon_mon(3) = "<! 4 Off ->注入後1分待ち排便を促す"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 39 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 ->成人のディスポーザブル120mlグリセリン浣腸で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098040 Then
            ' Choice 2 is On, giving "2". The Roman numerals in the texts are ordinary characters.
            ' Two stem lines render as two paragraphs.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->Ⅰ度"
                Kon_mon(1) = "<! 2 On ->Ⅱ度"
                Kon_mon(2) = "<! 3 Off ->Ⅲ度"
                Kon_mon(3) = "<! 4 Off ->Ⅳ度"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 40 $Kot 2 $am ->"
                    ' The $i and $i0 tags are not interpreted by this function. They stay inside
                    ' the hidden prefix and reach the page unchanged.
                    Siken_monn(1) = "<! 0 $i ->仙骨部の褥瘡の写真を別に示す。"
                    Siken_monn(2) = "<! 0 $i0 ->深達度（米国褥瘡諮問委員会NPUAPの分類）はどれか。"
                End If
            End If
        ElseIf mm = 1098041 Then
            ' The third choice holds On, giving "3". A single stem line is rendered.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->刺入部位の2cm上に駆血帯を締める"
                Kon_mon(1) = "<! 2 Off ->刺入部位の外側から中心に向かって消毒する"
                Kon_mon(2) = "<! 3 On ->駆血帯を締めてから2分以内に採血する"
                Kon_mon(3) = "<! 4 Off ->採血針を抜去後に駆血帯を外す"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 41 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->採血法で適切なのはどれか"
                End If
            End If
        ElseIf mm = 1098042 Then
            ' Choice 2 is On, giving the combination "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->胸腔穿刺―――――腹臥位"
                Kon_mon(1) = "<! 2 On ->腹腔穿刺―――――半坐位"
                Kon_mon(2) = "<! 3 Off ->腰椎穿刺―――――仰臥位"
                Kon_mon(3) = "<! 4 Off ->骨髄穿刺―――――砕石位"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 42 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->穿刺と体位の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098043 Then
            ' The On on the fourth choice gives "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->生ワクチンは常温で保存する"
                Kon_mon(1) = "<! 2 Off ->麻薬注射液の残量は直ちに廃棄する"
                Kon_mon(2) = "<! 3 Off ->用時溶解の薬剤は溶解後冷凍保存する"
                Kon_mon(3) = "<! 4 On ->向精神薬は施錠できる場所に保管する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 43 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->病棟での医薬品の管理で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098044 Then
            ' Choice 1 is On, so the scan stops with "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->トリアージ担当者はトリアージのみに専念する"
                Kon_mon(1) = "<! 2 Off ->トリアージタッグの判定を示す区分色に印を付ける"
                Kon_mon(2) = "<! 3 Off ->治療を最優先するのは黒色のトリアージタッグである"
                Kon_mon(3) = "<! 4 Off ->トリアージタッグは原則として傷病者の左手に装着する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 44 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->傷病者のトリアージで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098045 Then
            ' Index 2 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->看護師籍の登録"
                Kon_mon(1) = "<! 2 Off ->業務従事者届の受理"
                Kon_mon(2) = "<! 3 On ->看護師の無料職業紹介事業"
                Kon_mon(3) = "<! 4 Off ->医療施設への看護職員配置の指導"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 45 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->都道府県ナースセンターの業務はどれか。"
                End If
            End If
        ElseIf mm = 1098046 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->画一的なケアを提供する"
                Kon_mon(1) = "<! 2 Off ->ケアは看護師が中心に行う"
                Kon_mon(2) = "<! 3 Off ->最終的な意思決定は家族が行う"
                Kon_mon(3) = "<! 4 On ->個々のライフスタイルを尊重する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 46 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->在宅看護の原則で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098047 Then
            ' Choice 3 is On, so the combination is "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->家族に受診を勧める"
                Kon_mon(1) = "<! 2 Off ->患者に家族の思いをそのまま伝える"
                Kon_mon(2) = "<! 3 On ->家族が負担と思う介護状況を尋ねる"
                Kon_mon(3) = "<! 4 Off ->主治医に家族への病状説明を依頼する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 47 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->介護負担感を訴える家族に対する看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098048 Then
            ' Choice 1 is On, giving "1". The two stem lines at indexes 1 and 2 render as two
            ' paragraphs before the list.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->摘便を行う"
                Kon_mon(1) = "<! 2 Off ->自然排便を待つ"
                Kon_mon(2) = "<! 3 Off ->下剤の服用を家族に促す"
                Kon_mon(3) = "<! 4 Off ->四肢の他動運動を勧める"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 48 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->95歳の女性。長女夫婦と同居中。自力で寝返りができず、認知症も進み便意を訴えることができない。7日前におむつに少量排便したのみで、腸音は微弱で腹部膨満がみられ、直腸内に便塊を触れた。"
                    Siken_monn(2) = "<! 0 $i0 ->主治医に報告後、訪問看護師が行う対応で優先されるのはどれか。"
                End If
            End If
        ElseIf mm = 1098049 Then
            ' Index 2 is On, giving "3". One stem paragraph.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->脊髄損傷"
                Kon_mon(1) = "<! 2 Off ->クローン病"
                Kon_mon(2) = "<! 3 On ->パーキンソン病"
                Kon_mon(3) = "<! 4 Off ->ベーチェット病"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 49 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->40歳以上64歳以下の在宅療養者で介護保険のサービスを利用できるのはどれか。"
                End If
            End If
        ElseIf mm = 1098050 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->社会的地位の確立"
                Kon_mon(1) = "<! 2 On ->将来の方向性の選択"
                Kon_mon(2) = "<! 3 Off ->経済的な基盤の確立"
                Kon_mon(3) = "<! 4 Off ->これまでの生き方の見直し"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 50 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->青年期の発達課題で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098051 Then
            ' Choice 4 is On, giving "4". The case text and the question are separate stem lines,
            ' so they appear as two paragraphs.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->PTSD"
                Kon_mon(1) = "<! 2 Off ->深部静脈血栓症"
                Kon_mon(2) = "<! 3 Off ->ネフローゼ症候群"
                Kon_mon(3) = "<! 4 On ->挫滅症候群（クラッシュ症候群）"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 51 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->35歳の男性。震度6強の地震発生36時間後、がれきの下から救出され、病院に搬入された。長時間両大腿部が圧迫されていたため、下肢に知覚・運動障害を認めたが、意識は清明で呼吸と循環動態とは安定していた。入院後、両下肢が著しく腫脹し、赤褐色尿を認め、全身状態が急速に悪化した。血液検査で血清クレアチンキナーゼ（CK）値と血清カリウム値とが急激に上昇した。"
                    Siken_monn(2) = "<! 0 $i0 ->最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1098052 Then
            ' Choice 1 is On, giving "1". Two stem lines, indexes 1 and 2.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->廃用症候群の予防"
                Kon_mon(1) = "<! 2 Off ->運動習慣の形成"
                Kon_mon(2) = "<! 3 Off ->職業復帰の促進"
                Kon_mon(3) = "<! 4 Off ->食習慣の確立"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 52 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->65歳の男性。急性心筋梗塞発症後1日。"
                    Siken_monn(2) = "<! 0 $i0 ->急性期リハビリテーションで優先されるのはどれか。"
                End If
            End If
        ElseIf mm = 1098053 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->検査の1時間前まで飲食できる"
                Kon_mon(1) = "<! 2 Off ->検査中、会話はできる"
                Kon_mon(2) = "<! 3 Off ->検査中、義歯は装着したままで良い"
                Kon_mon(3) = "<! 4 On ->検査後、2時間は絶飲食とする"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 53 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->気管支鏡検査で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098054 Then
            ' Choice 2 is On, giving "2". The Latin texts CT and MRI contain no marker word.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->CT"
                Kon_mon(1) = "<! 2 On ->MRI"
                Kon_mon(2) = "<! 3 Off ->超音波検査"
                Kon_mon(3) = "<! 4 Off ->骨シンチグラフィ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 54 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->ペースメーカー装着中の患者に禁忌なのはどれか。"
                End If
            End If
        ElseIf mm = 1098055 Then
            ' Index 2 carries On, so the combination is "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->低残渣の食事をとるよう心がける"
                Kon_mon(1) = "<! 2 Off ->ニトログリセリンを定期的に使用する"
                Kon_mon(2) = "<! 3 On ->動いたら休む習慣をつけるよう心がける"
                Kon_mon(3) = "<! 4 Off ->入浴は42℃くらいのお湯で肩までつかる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 55 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->労作性狭心症の患者に対する生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098056 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->右足背動脈を触診し拍動を確認する"
                Kon_mon(1) = "<! 2 Off ->施行後24時間は絶対安静とする"
                Kon_mon(2) = "<! 3 Off ->施行当日の発熱には抗菌薬が投与される"
                Kon_mon(3) = "<! 4 Off ->鎮痛剤は肝臓への負担があるため使用できない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 56 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->右大腿動脈からの肝動脈塞栓術施行後の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098057 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->熱めの湯をかけて洗う"
                Kon_mon(1) = "<! 2 Off ->なるべく素足で過ごす"
                Kon_mon(2) = "<! 3 On ->靴ずれしない靴を選ぶ"
                Kon_mon(3) = "<! 4 Off ->爪は足趾の先端よりも短く切る"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 57 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->糖尿病末梢神経障害のため感覚障害のある患者への足病変予防法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098058 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->眼瞼浮腫"
                Kon_mon(1) = "<! 2 Off ->眼球突出"
                Kon_mon(2) = "<! 3 Off ->心悸亢進"
                Kon_mon(3) = "<! 4 Off ->発汗過多"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 58 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->甲状腺機能低下症の身体所見はどれか。"
                End If
            End If
        ElseIf mm = 1098059 Then
            ' Choice 3 is On, giving "3". The ABO in choice 1 is plain text.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->提供者とのABO式血液型の一致が条件である"
                Kon_mon(1) = "<! 2 Off ->手術室において全身麻酔下で移植される"
                Kon_mon(2) = "<! 3 On ->免疫抑制薬を用いる"
                Kon_mon(3) = "<! 4 Off ->骨髄生着後は感染の危険性がなくなる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 59 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->同種骨髄移植で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098060 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->洗濯物は屋外で完全に乾燥させる"
                Kon_mon(1) = "<! 2 Off ->ほこりを吸わないよう掃除は控える"
                Kon_mon(2) = "<! 3 Off ->化学繊維素材よりも毛織物の衣類を選ぶ"
                Kon_mon(3) = "<! 4 On ->花粉飛散の前から抗アレルギー点鼻薬を使用する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 60 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->スギ花粉によるアレルギー性鼻炎患者の花粉飛散時期前後の指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098061 Then
            ' Index 2 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->断端面に生じる"
                Kon_mon(1) = "<! 2 Off ->切断の反対側肢に生じる"
                Kon_mon(2) = "<! 3 On ->切断し喪失した部位に生じる"
                Kon_mon(3) = "<! 4 Off ->断端創部の治癒と同時に消失する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 61 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->一側の下肢切断術後の幻肢痛で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098062 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->ファウラー位で行う"
                Kon_mon(1) = "<! 2 Off ->全身麻酔下で行う"
                Kon_mon(2) = "<! 3 On ->無菌操作で行う"
                Kon_mon(3) = "<! 4 Off ->検査後は水分摂取を控える"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 62 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->膀胱鏡検査で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098063 Then
            ' Choice 4 is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->髄膜炎"
                Kon_mon(1) = "<! 2 Off ->副鼻腔炎"
                Kon_mon(2) = "<! 3 Off ->クローン病"
                Kon_mon(3) = "<! 4 On ->流行性耳下腺炎"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 63 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->思春期以降に罹患すると男性不妊症の原因となることがあるのはどれか。"
                End If
            End If
        ElseIf mm = 1098064 Then
            ' Index 2 is On, giving "3". The B6 in choice 1 is plain text.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->ビタミンB6"
                Kon_mon(1) = "<! 2 Off ->硫酸マグネシウム"
                Kon_mon(2) = "<! 3 On ->ニトログリセリン"
                Kon_mon(3) = "<! 4 Off ->炭酸水素ナトリウム"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 64 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->勃起不全治療薬の併用禁忌はどれか。"
                End If
            End If
        ElseIf mm = 1098065 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->老年人口の増加率は上昇傾向にある"
                Kon_mon(1) = "<! 2 Off ->老年人口比率の変化には出生数の低下は関連しない"
                Kon_mon(2) = "<! 3 Off ->老年人口の増加の速度はスウェーデンよりも日本のほうが遅い"
                Kon_mon(3) = "<! 4 Off ->75歳以上に比べ65歳以上75歳未満の人口比率の伸びが著しい"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 65 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->我が国における過去50年間の老年人口の変化はどれか。"
                End If
            End If
        ElseIf mm = 1098066 Then
            ' Choice 1 is On, giving "1". T in the text is not a marker.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->T細胞数は減少する"
                Kon_mon(1) = "<! 2 Off ->胸腺組織は肥大する"
                Kon_mon(2) = "<! 3 Off ->ストレス耐性は変化しない"
                Kon_mon(3) = "<! 4 Off ->副腎皮質刺激ホルモンは低下する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 66 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->免疫機能の加齢変化で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098067 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->薬物の代謝が早まる"
                Kon_mon(1) = "<! 2 Off ->症状が定型的に現れる"
                Kon_mon(2) = "<! 3 On ->意識障害を起こしやすい"
                Kon_mon(3) = "<! 4 Off ->環境の影響を受けにくい"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 67 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->高齢者が罹患したときの特徴はどれか"
                End If
            End If
        ElseIf mm = 1098068 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->高い声で話しかける"
                Kon_mon(1) = "<! 2 On ->子音を特にはっきり発音する"
                Kon_mon(2) = "<! 3 Off ->居室には反響の強い部屋を選ぶ"
                Kon_mon(3) = "<! 4 Off ->少し離れて大きな声で話しかける"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 68 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->老年期の加齢に伴う感覚の変化に対するコミュニケーションの工夫で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098069 Then
            ' The fourth choice is On, giving "4". Its long single stem line is one paragraph.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->作話"
                Kon_mon(1) = "<! 2 Off ->構音障害"
                Kon_mon(2) = "<! 3 Off ->ブローカ失語"
                Kon_mon(3) = "<! 4 On ->ウェルニッケ失語"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 69 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->65歳の男性。2日前脳梗塞を発症し言語障害をきたした。「生年月日はいつですか」と尋ねたところ「はい、そうです。何だかわかりませんが、何にもどうにもいました。何かそういうあります」と明瞭な口調で答えた。運動神経麻痺はなく、統合失調症の既往はない。この障害はどれか。"
                End If
            End If
        ElseIf mm = 1098070 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->夏季に増悪する"
                Kon_mon(1) = "<! 2 On ->胸部よりも下腿に発症しやすい"
                Kon_mon(2) = "<! 3 Off ->かゆみは皮膚の湿潤時に増強する"
                Kon_mon(3) = "<! 4 Off ->植物や金属に過敏になるために生じる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 70 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->老人性皮膚かい痒症で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098071 Then
            ' Choice 4 is On, giving "4". Two stem lines render at indexes 1 and 2.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->大腿四頭筋訓練を実施する"
                Kon_mon(1) = "<! 2 Off ->患側下肢を外旋位に固定する"
                Kon_mon(2) = "<! 3 Off ->下肢を間欠的に圧迫する器具を装着する"
                Kon_mon(3) = "<! 4 On ->患側下肢の母趾と第２趾間のしびれの有無を観察する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 71 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->大腿骨頸部骨折のため人工骨頭置換術を行った。"
                    Siken_monn(2) = "<! 0 $i0 ->術後の腓骨神経麻痺予防のための看護で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098072 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->20名の生活単位を基本とする"
                Kon_mon(1) = "<! 2 On ->家族・知人の来訪は自由である"
                Kon_mon(2) = "<! 3 Off ->市町村の措置によって入居する"
                Kon_mon(3) = "<! 4 Off ->介護保険制度における施設系サービスである"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 72 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->認知症対応型共同生活介護（認知症高齢者グループホーム）で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098073 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->独り立ちをしない"
                Kon_mon(1) = "<! 2 Off ->独り歩きをしない"
                Kon_mon(2) = "<! 3 Off ->つたい歩きをしない"
                Kon_mon(3) = "<! 4 Off ->意味のある単語を言わない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 73 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->改訂日本版デンバー式発達スクリーニング検査を用いた12か月児の発達評価で、標準よりも遅れているのはどれか。"
                End If
            End If
        ElseIf mm = 1098074 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->鼻腔の間隔が広い"
                Kon_mon(1) = "<! 2 On ->気道の直径が小さい"
                Kon_mon(2) = "<! 3 Off ->喉頭蓋の位置が低い"
                Kon_mon(3) = "<! 4 Off ->口腔内での舌の割合が小さい"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 74 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->乳児が窒息を起こしやすい解剖学的特徴はどれか。"
                End If
            End If
        ElseIf mm = 1098075 Then
            ' The choice texts are bare numbers, and the <ol> numbers 1 to 4 appear beside them,
            ' so the page shows both. Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->15"
                Kon_mon(1) = "<! 2 On ->25"
                Kon_mon(2) = "<! 3 Off ->35"
                Kon_mon(3) = "<! 4 Off ->45"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 75 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->日本人の食事摂取基準（2005年版）で学童期の脂質エネルギー比率（％エネルギー）の目安はどれか。"
                End If
            End If
        ElseIf mm = 1098076 Then
            ' Choice 1 is On, giving "1". The A and B in the texts are plain letters.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->母親の一時帰宅を勧める"
                Kon_mon(1) = "<! 2 Off ->Aに保育所をしばらく休ませる"
                Kon_mon(2) = "<! 3 Off ->祖母にAの面倒をもっとよく見てもらうように勧める"
                Kon_mon(3) = "<! 4 Off ->Aの通う保育所の保育士にBの病状を話すように勧める"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 76 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->Aちゃん、4歳。妹のBが気管支炎のため母親が付き添って1週間入院している。自宅には母方の祖母が来て、Aの面倒を見ている。母親から「昨日保育所から、Aが友達を叩いて困ると連絡を受けました。Bはずいぶん元気になってきて安心していたのに」と担当看護師が相談を受けた。母親への助言で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098077 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->会話を促す"
                Kon_mon(1) = "<! 2 On ->起坐位にする"
                Kon_mon(2) = "<! 3 Off ->水分摂取を促す"
                Kon_mon(3) = "<! 4 Off ->胸式呼吸を行わせる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 77 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->喘息発作のため救急外来に来院した小学生。喘鳴が著明で、経皮的動脈血酸素飽和度（SpO2）は91％である。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098078 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->症状が顕在化しやすい"
                Kon_mon(1) = "<! 2 Off ->不妊の原因となることがある"
                Kon_mon(2) = "<! 3 Off ->パートナーも治療が必要である"
                Kon_mon(3) = "<! 4 Off ->骨盤腹膜炎を発症することがある"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 78 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->女性の性器クラミジア感染症で誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1098079 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->罹患率に男女差はない"
                Kon_mon(1) = "<! 2 On ->喫煙習慣はリスク因子である"
                Kon_mon(2) = "<! 3 Off ->アルコール摂取とは無関係である"
                Kon_mon(3) = "<! 4 Off ->プロラクチン分泌の低下で骨形成が抑制される"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 79 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->骨粗鬆症で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098080 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->胎盤娩出後プロゲステロンが血中に増加し乳汁分泌が始まる"
                Kon_mon(1) = "<! 2 On ->初乳は成乳に比べ免疫グロブリンの濃度が高い"
                Kon_mon(2) = "<! 3 Off ->子宮が非妊時の大きさに戻るのは分娩後約2週間である"
                Kon_mon(3) = "<! 4 Off ->月経の発来は授乳女性で分娩後平均8週である"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 80 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->産褥期の生理的変化で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098081 Then
            ' The fourth choice is On, giving "4". The comma in 3,000g is plain text; nothing here
            ' splits on commas.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->下肢に落屑がみられる"
                Kon_mon(1) = "<! 2 Off ->授乳間隔が2時間毎である"
                Kon_mon(2) = "<! 3 Off ->本日の体重が3,000gである"
                Kon_mon(3) = "<! 4 On ->過去24時間の排尿回数が4回である"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 81 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->生後5日目の正常新生児。出生時体重3,200g。母乳のみを哺乳している。哺乳量不足を疑う情報で重要なのはどれか。"
                End If
            End If
        ElseIf mm = 1098082 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->高血糖"
                Kon_mon(1) = "<! 2 Off ->溶血性貧血"
                Kon_mon(2) = "<! 3 Off ->新生児メレナ"
                Kon_mon(3) = "<! 4 On ->高ビリルビン血症"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 82 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->正期産の低出生体重児に起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1098083 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->産褥熱"
                Kon_mon(1) = "<! 2 Off ->膀胱炎"
                Kon_mon(2) = "<! 3 Off ->うっ滞乳腺炎"
                Kon_mon(3) = "<! 4 Off ->マタニティーブルーズ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 83 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->産褥5日の褥婦。体温38.5℃。乳房は緊満しているが発赤はない。子宮底臍下2横指、赤色悪露中等量、下腹部痛がみられる。排尿6回/日。排尿しずらい感じがあるが残尿感はない。「体がだるく、赤ちゃんの世話が思うようにできません」と言う。褥婦の状況で推測されるのはどれか。"
                End If
            End If
        ElseIf mm = 1098084 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->リアリティショック"
                Kon_mon(1) = "<! 2 On ->燃え尽き症候群"
                Kon_mon(2) = "<! 3 Off ->空の巣症候群"
                Kon_mon(3) = "<! 4 Off ->悲嘆反応"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 84 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->経験5年目の看護師。以前は仕事熱心で献身的にケアをしていた。仕事に忙殺される日々が続くにつれ、心身ともに疲れ果て、患者の訴えが煩わしくなり、やってもやっても報われない気持ちから仕事に行くのが嫌になっている。看護師の現在の状態はどれか。"
                End If
            End If
        ElseIf mm = 1098085 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->投影"
                Kon_mon(1) = "<! 2 Off ->逆転移"
                Kon_mon(2) = "<! 3 Off ->同一化"
                Kon_mon(3) = "<! 4 Off ->陰性転移"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 85 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->患者の父親は、飲酒と暴力とで家族に苦労をかけ亡くなった。その父親に面影が似ている担当看護師に対して不自然なほど拒否的で攻撃的になっている。患者にみられるのはどれか。"
                End If
            End If
        ElseIf mm = 1098086 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->作業への参加を患者に何度も促す"
                Kon_mon(1) = "<! 2 Off ->参加の必要性を再度査定する"
                Kon_mon(2) = "<! 3 On ->活動できない理由を患者に聞く"
                Kon_mon(3) = "<! 4 Off ->患者の自主性が出てくるまで待つ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 86 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->無為自閉の患者に作業療法が開始された。患者はプログラムに参加するがその場にいるだけという日が続いた。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098087 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->うつ病"
                Kon_mon(1) = "<! 2 On ->てんかん"
                Kon_mon(2) = "<! 3 Off ->統合失調症"
                Kon_mon(3) = "<! 4 Off ->パーソナリティ障害"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 87 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->脳波検査が診断・治療に有用な疾患はどれか。"
                End If
            End If
        ElseIf mm = 1098088 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->恐怖"
                Kon_mon(1) = "<! 2 Off ->行動抑制"
                Kon_mon(2) = "<! 3 On ->自殺念慮"
                Kon_mon(3) = "<! 4 Off ->被害妄想"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 88 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->60歳の女性。関節リウマチで入院中。激しい関節痛が続き、夜も眠れず1週前から元気がなくなり、食欲も低下してきた。「病気がつらくて・・・。耐えられない。生きていてもいいことがない。いっそいなくなってしまいたい」と言い始めた。この患者の症状はどれか。"
                End If
            End If
        ElseIf mm = 1098089 Then
            ' This branch fills all five slots 0 to 4, so the page lists five items and Kon_mon(5)
            ' is the blank that ends the rendering loop.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->除脳硬直"
                Kon_mon(1) = "<! 2 Off ->テタニー"
                Kon_mon(2) = "<! 3 Off ->企図振戦"
                Kon_mon(3) = "<! 4 Off ->羽ばたき振戦"
                ' Fifth choice, at index 4. The answer scan reads this slot, so a correct fifth
                ' choice becomes the digit 5, and this question's combination is "5".
                Kon_mon(4) = "<! 5 On ->ケルニッヒ徴候"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 89 $Kot 5 $am ->"
                    Siken_monn(1) = "<! 0 $i ->髄膜炎にみられる身体所見はどれか。"
                End If
            End If
        ElseIf mm = 1098090 Then
            ' Five choices with the On on choice 2: the scan also checks index 4, finds Off there,
            ' and the combination stays "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->思春期の保健対策強化"
                Kon_mon(1) = "<! 2 On ->子育てと仕事の両立支援"
                Kon_mon(2) = "<! 3 Off ->子どもの心の安らかな発達の促進"
                Kon_mon(3) = "<! 4 Off ->妊娠・出産に関する安全性と快適さの確保"
                ' A fifth text choice, which the <ol> numbers 5 on the page.
                Kon_mon(4) = "<! 5 Off ->小児保健医療水準を維持・向上させるための環境整備"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 90 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->「すこやか親子21」の主要課題でないのはどれか。"
                End If
            End If

        ElseIf mm = 1098091 Then
            ' From question 091 the questions are scenario sets. Each key repeats the shared case
            ' text in its own lines, because a call only ever sees its own branch.
            Kon_bunrui = "状況設定問題"
            ' Choice 4 is On, giving "4". Three stem lines fill indexes 1 to 3, so the page loop
            ' reads index 4, finds it blank and stops.
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->身体的虐待"
                Kon_mon(1) = "<! 2 Off ->心理的虐待"
                Kon_mon(2) = "<! 3 Off ->経済的虐待"
                Kon_mon(3) = "<! 4 On ->介護の放棄"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 91 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->76歳女性。夜間勤務をしている51歳の長男と2人暮らし。認知症で、妄想と尿・便失禁とがみられる。長男から「トイレまで間に合わなくて便で部屋を汚して困る。お風呂も嫌がって入らない」と主治医に相談があった。主治医が要介護認定の申請を勧め、要介護1と認定された。週1回の訪問看護が開始された。"
                    Siken_monn(3) = "<! 0 $i0 ->訪問すると、部屋には尿臭がし、廊下の壁には排泄物がところどころ付着していた。女性は歩行が可能で丁寧に挨拶をしたが、その後看護師に食べ物を持っていないかと聞いてきた。長男は「便で家の中を汚すので、あまり食べさせていない。ここ数か月入浴もしていない」と言う。この段階で疑われるのはどれか。"
                End If
            End If
        ElseIf mm = 1098092 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->「病気だから我慢しましょう」"
                Kon_mon(1) = "<! 2 On ->「何があったのか話してくれますか」"
                Kon_mon(2) = "<! 3 Off ->「たたくのは虐待で犯罪になりますよ」"
                Kon_mon(3) = "<! 4 Off ->「二度とたたかないと約束してください」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 92 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->76歳女性。夜間勤務をしている51歳の長男と2人暮らし。認知症で、妄想と尿・便失禁とがみられる。長男から「トイレまで間に合わなくて便で部屋を汚して困る。お風呂も嫌がって入らない」と主治医に相談があった。主治医が要介護認定の申請を勧め、要介護1と認定された。週1回の訪問看護が開始された。"
                    Siken_monn(3) = "<! 0 $i0 ->2回目に訪問すると、部屋の中から女性の「痛い。ごめんなさい」と言う泣き声が聞こえた。女性の顔面を"
                End If
            End If
        ElseIf mm = 1098093 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->通所介護"
                Kon_mon(1) = "<! 2 Off ->歩行器の貸与"
                Kon_mon(2) = "<! 3 Off ->配食サービス"
                Kon_mon(3) = "<! 4 Off ->訪問リハビリテーション"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 93 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->76歳女性。夜間勤務をしている51歳の長男と2人暮らし。認知症で、妄想と尿・便失禁とがみられる。長男から「トイレまで間に合わなくて便で部屋を汚して困る。お風呂も嫌がって入らない」と主治医に相談があった。主治医が要介護認定の申請を勧め、要介護1と認定された。週1回の訪問看護が開始された。"
                    Siken_monn(3) = "<! 0 $i0 ->しばらく安定した生活をしていたが、認知症状が悪化し日中徘徊するため、その見守りと付き添いで長男は休息をとることができなくなった。この状況で優先して活用するのはどれか。"
                End If
            End If
        ElseIf mm = 1098094 Then
            ' Five choices with the On on choice 2, giving "2". Only two stem lines are set, so
            ' the page loop stops at index 3.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->発熱の有無"
                Kon_mon(1) = "<! 2 On ->食欲の有無"
                Kon_mon(2) = "<! 3 Off ->肺音の異常の有無"
                Kon_mon(3) = "<! 4 Off ->経鼻チューブの固定状況"
                Kon_mon(4) = "<! 5 Off ->チューブ挿入部の皮膚の状態"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 94 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->肺炎は改善し、退院後も経鼻経管栄養法によって栄養補給を行うこととなった。退院後の病状変化時の対応について母親から不安の訴えがあったため、訪問看護ステーションからの訪問看護が開始されることとなった。経鼻経管栄養法の合併症予防のため、観察する項目で優先度が低いのはどれか。"
                End If
            End If
        ElseIf mm = 1098095 Then
            ' The fourth choice is On, giving "4". Two stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->栄養剤は50℃前後に温めて注入する"
                Kon_mon(1) = "<! 2 Off ->介護者の時間がないときは注入速度を速める"
                Kon_mon(2) = "<! 3 Off ->日中に発汗が多い場合は夜間に水分注入する"
                Kon_mon(3) = "<! 4 On ->注入を始める時刻は男児・家族の生活パターンに合わせる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 95 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->在宅での経鼻経管栄養法の家族への指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098096 Then
            ' Choice 2 is On, giving "2". Two stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->直ちに男児の入院を手配する"
                Kon_mon(1) = "<! 2 On ->ホームヘルプサービスの利用を勧める"
                Kon_mon(2) = "<! 3 Off ->母親に厳密な塩分制限を含む食事指導を行う"
                Kon_mon(3) = "<! 4 Off ->特別支援学校（養護学校）をしばらく休ませるよう勧める"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 96 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->退院後３か月が経ち、母親の付き添いで再び通学が可能となった。しかし、毎日介護と家事とを行っている母親に疲労がみられるようになった。訪問看護師が訪問すると「今朝自分の血圧を測ったら160/100mmHgだったが、大丈夫だろうか」と母親から相談があった。受診を勧めた上で次に行う対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098097 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->水封室の連続的気泡を観察する"
                Kon_mon(1) = "<! 2 Off ->吸引圧調節ボトル内の水は無菌的に取り扱う"
                Kon_mon(2) = "<! 3 Off ->排液ボトルは1日3回交換する"
                Kon_mon(3) = "<! 4 Off ->移動時は排液ボトルを挿入部よりも高く保つ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 97 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->23歳の男性。突然の胸痛と呼吸困難のため受診し、自然気胸と診断された。1週間安静にして様子を見ていたが改善しないため入院した。胸腔ドレーンが挿入され、水封式装置につないでドレナージが開始された。"
                    Siken_monn(3) = "<! 0 $i0 ->胸腔ドレナージ施行中の看護で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098098 Then
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                ' No choice in this question is marked On. The first pass of the answer scan finds
                ' nothing, the second pass collects the two oNOr choices, and the combination
                ' becomes "12Or".
                Kon_mon(0) = "<! 1 oNOr ->全身清拭"
                ' The second oNOr choice. The second pass appends 1 for Kon_mon(0), then 2 for
                ' this slot, then Or.
                Kon_mon(1) = "<! 2 oNOr ->下半身はシャワー浴で上半身は清拭"
                Kon_mon(2) = "<! 3 Off ->全身シャワー浴"
                Kon_mon(3) = "<! 4 Off ->入浴"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 98 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->23歳の男性。突然の胸痛と呼吸困難のため受診し、自然気胸と診断された。1週間安静にして様子を見ていたが改善しないため入院した。胸腔ドレーンが挿入され、水封式装置につないでドレナージが開始された。"
                    Siken_monn(3) = "<! 0 $i0 ->患者は「しばらく風呂に入っていないので気持ちが悪い」と言った。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098099 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->「手術による創は小さくてすみます」"
                Kon_mon(1) = "<! 2 Off ->「今回は胸腔ドレーンは入れません」"
                Kon_mon(2) = "<! 3 Off ->「翌朝までは人工呼吸器を装着して管理します」"
                Kon_mon(3) = "<! 4 Off ->「手術後も再発する可能性が高いので注意が必要です」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 99 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->23歳の男性。突然の胸痛と呼吸困難のため受診し、自然気胸と診断された。1週間安静にして様子を見ていたが改善しないため入院した。胸腔ドレーンが挿入され、水封式装置につないでドレナージが開始された。"
                    Siken_monn(3) = "<! 0 $i0 ->退院後、自然気胸の再発を繰り返したため、胸腔鏡下で手術を行うこととなった。手術前の説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098100 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->摂食障害"
                Kon_mon(1) = "<! 2 On ->うつ状態"
                Kon_mon(2) = "<! 3 Off ->AIDS脳症"
                Kon_mon(3) = "<! 4 Off ->ヘルペス性髄膜脳炎"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 100 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->34歳の男性。独身。身長178cm、体重70kg。仕事で疲労が重なり、性器ヘルペスが発症したため受診し、本人の希望でHIV検査を行った結果、HIV抗体陽性であり、1週後にHIV血漿ウイルス量等の結果が出るので再受診するように説明された。性器ヘルペスには抗ウイルス薬が処方された。"
                    Siken_monn(3) = "<! 0 $i0 ->1週後の受診で性器ヘルペス症状は改善していた。しかし、ほとんど食事がとれず体重は3kg減少し、不眠のため全身倦怠感が強く、気力がわかず、仕事は休んでいた。日和見感染症の発症は認められなかった。これらの症状から考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1098101 Then
            ' Five choices with On on choice 4, giving "4". The scan checks index 4 and finds Off
            ' there.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->「つらいときは内服を休んでも良いです」"
                Kon_mon(1) = "<! 2 Off ->「飲み忘れたときは翌日に3回内服しましょう」"
                Kon_mon(2) = "<! 3 Off ->「時間を気にせず1日2回内服できれば良いでしょう」"
                Kon_mon(3) = "<! 4 On ->「確実に12時間おきに内服できる時間を考えましょう」"
                Kon_mon(4) = "<! 5 Off ->「まず内服を開始してみて良い方法を考えてみましょう」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 101 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->34歳の男性。独身。身長178cm、体重70kg。仕事で疲労が重なり、性器ヘルペスが発症したため受診し、本人の希望でHIV検査を行った結果、HIV抗体陽性であり、1週後にHIV血漿ウイルス量等の結果が出るので再受診するように説明された。性器ヘルペスには抗ウイルス薬が処方された。"
                    Siken_monn(3) = "<! 0 $i0 ->その後、全身倦怠感が改善し、多剤抗HIV薬の1日2回の内服が検討された。「仕事が不規則で1日2回、薬を飲めるか心配です」と看護師に話した。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098102 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->「性交渉はできません」"
                Kon_mon(1) = "<! 2 On ->「性交渉のときはコンドームを正しく装着してください」"
                Kon_mon(2) = "<! 3 Off ->「パートナーに予防的に抗HIV薬を内服してもらいましょう」"
                Kon_mon(3) = "<! 4 Off ->「あなたのウイルス量が減ればパートナーへの感染の危険性はなくなります」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 102 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->34歳の男性。独身。身長178cm、体重70kg。仕事で疲労が重なり、性器ヘルペスが発症したため受診し、本人の希望でHIV検査を行った結果、HIV抗体陽性であり、1週後にHIV血漿ウイルス量等の結果が出るので再受診するように説明された。性器ヘルペスには抗ウイルス薬が処方された。"
                    Siken_monn(3) = "<! 0 $i0 ->1年が経過し、多剤抗HIV薬の内服も順調で健康状態は良い。交際中のパートナーと結婚を考えていると看護師に相談があった。パートナーには患者からHIV陽性である事実は話しており、パートナーにHIVやその他の性感染症は認められない。パートナーの二次感染予防方について患者への説明で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1098103 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->痛みがある間は歩行できないと説明する"
                Kon_mon(1) = "<! 2 Off ->歩行訓練を1日延期することを提案する"
                Kon_mon(2) = "<! 3 Off ->痛みを気にしないで歩くように説明する"
                Kon_mon(3) = "<! 4 On ->鎮痛剤を追加使用して歩行を促す"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 103 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->48歳の男性。職場の健康診断で大腸癌が疑われ来院した。検査の結果、下部直腸に腫瘍があり、低位前方切除術が施行された。術前に自覚症状はなく、入院や手術は初めての経験であった。"
                    Siken_monn(3) = "<! 0 $i0 ->術後順調に経過し翌日には離床が可能となった。歩行訓練を促したが、患者は創部の痛みを訴え拒否している。術後の痛みに対しては、硬膜外チューブから持続的に鎮痛剤が投与されている。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098104 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->腸炎"
                Kon_mon(1) = "<! 2 Off ->腸閉塞"
                Kon_mon(2) = "<! 3 On ->縫合不全"
                Kon_mon(3) = "<! 4 Off ->術後出血"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 104 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->48歳の男性。職場の健康診断で大腸癌が疑われ来院した。検査の結果、下部直腸に腫瘍があり、低位前方切除術が施行された。術前に自覚症状はなく、入院や手術は初めての経験であった。"
                    Siken_monn(3) = "<! 0 $i0 ->腹腔内に留置している閉鎖式ドレーンから褐色で悪臭のある排液が認められた。考えられる状態はどれか。"
                End If
            End If
        ElseIf mm = 1098105 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->便秘は浣腸で対処する"
                Kon_mon(1) = "<! 2 Off ->退院後1年は低残渣食とする"
                Kon_mon(2) = "<! 3 On ->腹部膨満が持続する場合は受診する"
                Kon_mon(3) = "<! 4 Off ->排便回数は術後1,2か月で落ち着く"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 105 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->48歳の男性。職場の健康診断で大腸癌が疑われ来院した。検査の結果、下部直腸に腫瘍があり、低位前方切除術が施行された。術前に自覚症状はなく、入院や手術は初めての経験であった。"
                    Siken_monn(3) = "<! 0 $i0 ->その後状態は安定し退院が予定された。説明内容で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098106 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->顔面に著明な浮腫"
                Kon_mon(1) = "<! 2 Off ->粗い断続性副雑音（水泡音）"
                Kon_mon(2) = "<! 3 On ->高調性連続性複雑音（笛様音）"
                Kon_mon(3) = "<! 4 Off ->胸郭の前後径と左右径とがほぼ等しい"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 106 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->85歳の女性。6年前にアルツハイマー型認知症と診断され、自宅で生活していた。呼吸器疾患の既往はない。4日前から発熱し肺炎と診断され入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院時の所見で最も可能性が高いのはどれか。"
                End If
            End If
        ElseIf mm = 1098107 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->腹圧性尿失禁"
                Kon_mon(1) = "<! 2 Off ->切迫性尿失禁"
                Kon_mon(2) = "<! 3 Off ->溢流性尿失禁"
                Kon_mon(3) = "<! 4 On ->機能性尿失禁"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 107 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->85歳の女性。6年前にアルツハイマー型認知症と診断され、自宅で生活していた。呼吸器疾患の既往はない。4日前から発熱し肺炎と診断され入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院後抗菌薬の点滴静脈内注射によって速やかに解熱した。その後、行動範囲も拡大したが、廊下で失禁していることが数回あった。トイレまでは誘導すればスムーズに排尿があり尿量は確保されている。尿失禁のタイプで最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1098108 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->「ベッドに戻りましょう」と説得する"
                Kon_mon(1) = "<! 2 Off ->「転んだら危ないですよ」と車椅子に誘導する"
                Kon_mon(2) = "<! 3 On ->「しばらく歩きましょう」と一緒に周囲を歩く"
                Kon_mon(3) = "<! 4 Off ->「肺炎のため入院中でまだ帰宅できません」と説明する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 108 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->85歳の女性。6年前にアルツハイマー型認知症と診断され、自宅で生活していた。呼吸器疾患の既往はない。4日前から発熱し肺炎と診断され入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院10日。夕方、患者はエレベーターの前に立っているところを発見された。どこに行きたいか尋ねると「帰らさせていただきます。お世話になりました」という返事があった。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098109 Then
            ' Choice 1 is On, giving "1". The μ in the case text passes through unchanged.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->便の観察のため排泄物を看護師に見せる"
                Kon_mon(1) = "<! 2 Off ->プライバシー保護のため入浴は1人で行う"
                Kon_mon(2) = "<! 3 Off ->体力をつけるため好きなものは何を食べてもよい"
                Kon_mon(3) = "<! 4 Off ->入院生活に早く慣れるため病院内はどこに行ってもよい"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 109 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->11歳の男児。両親との3人家族。マラソン大会の2週後から倦怠感と膝関節の痛みとを訴え来院した。血液検査の結果、白血球200,000/μl、Hb5.0g/dl、血小板3万/μlで、精査を目的として緊急入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->検査の結果、急性リンパ性白血病と診断された。入院後の児への説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098110 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->成長痛"
                Kon_mon(1) = "<! 2 Off ->筋肉痛"
                Kon_mon(2) = "<! 3 Off ->膝関節の炎症"
                Kon_mon(3) = "<! 4 On ->白血病細胞の増殖による骨の痛み"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 110 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->11歳の男児。両親との3人家族。マラソン大会の2週後から倦怠感と膝関節の痛みとを訴え来院した。血液検査の結果、白血球200,000/μl、Hb5.0g/dl、血小板3万/μlで、精査を目的として緊急入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->児は膝関節の痛みを常に訴えている。膝関節の腫脹と発赤とは認められない。膝関節の痛みの原因で最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1098111 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->院内学級へ歩いて行く"
                Kon_mon(1) = "<! 2 Off ->院内学級へ車椅子で移動する"
                Kon_mon(2) = "<! 3 Off ->ベッドに座って受ける"
                Kon_mon(3) = "<! 4 On ->ベッドに臥床したまま受ける"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 111 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->11歳の男児。両親との3人家族。マラソン大会の2週後から倦怠感と膝関節の痛みとを訴え来院した。血液検査の結果、白血球200,000/μl、Hb5.0g/dl、血小板3万/μlで、精査を目的として緊急入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院予定期間が1年となることから、特別支援学校（養護学校）に転校し院内学級で授業を受けることとなった。寛解導入療法によって寛解に入り、順調に治療が行われていた。抗癌薬の髄腔内注射を行った30分後、授業開始の時間となった。嘔気と嘔吐とはなく、バイタルサインも安定している。児は授業を受けることを希望している。授業を受ける方法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098112 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->塩分"
                Kon_mon(1) = "<! 2 Off ->糖質"
                Kon_mon(2) = "<! 3 Off ->脂質"
                Kon_mon(3) = "<! 4 Off ->蛋白質"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 112 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->4歳の男児。3、4日前から活気がなく、眼瞼と下腿の浮腫に母親が気付き来院した。血液検査の結果、総蛋白3.7g/dl、アルブミン2.1g/dl、総コレステロール365mg/dl、尿蛋白3.5g/日で、ネフローゼ症候群と診断され入院した。入院時、体重18.0kg。尿量300ml/日、尿素窒素12mg/dl。"
                    Siken_monn(3) = "<! 0 $i0 ->入院時の食事で制限するのはどれか。"
                End If
            End If
        ElseIf mm = 1098113 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->徐脈"
                Kon_mon(1) = "<! 2 On ->不穏状態"
                Kon_mon(2) = "<! 3 Off ->顔面紅潮"
                Kon_mon(3) = "<! 4 Off ->血圧上昇"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 113 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->4歳の男児。3、4日前から活気がなく、眼瞼と下腿の浮腫に母親が気付き来院した。血液検査の結果、総蛋白3.7g/dl、アルブミン2.1g/dl、総コレステロール365mg/dl、尿蛋白3.5g/日で、ネフローゼ症候群と診断され入院した。入院時、体重18.0kg。尿量300ml/日、尿素窒素12mg/dl。"
                    Siken_monn(3) = "<! 0 $i0 ->入院6時間が経過した。排尿がみられないため下腹部超音波検査を実施したところ、膀胱内に尿はほとんど認められない。この時点で注意すべき徴候はどれか。"
                End If
            End If
        ElseIf mm = 1098114 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->内服中は再発しない"
                Kon_mon(1) = "<! 2 On ->人ごみには行かない"
                Kon_mon(2) = "<! 3 Off ->運動をしてはいけない"
                Kon_mon(3) = "<! 4 Off ->予防接種の制限はない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 114 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->4歳の男児。3、4日前から活気がなく、眼瞼と下腿の浮腫に母親が気付き来院した。血液検査の結果、総蛋白3.7g/dl、アルブミン2.1g/dl、総コレステロール365mg/dl、尿蛋白3.5g/日で、ネフローゼ症候群と診断され入院した。入院時、体重18.0kg。尿量300ml/日、尿素窒素12mg/dl。"
                    Siken_monn(3) = "<! 0 $i0 ->男児は尿蛋白（―）となり、その後の経過は順調でプレドニゾロン15mg/日の退院時処方を受け、退院することとなった。退院に向けた説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098115 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->啼泣を増強させる"
                Kon_mon(1) = "<! 2 Off ->体温低下を防止する"
                Kon_mon(2) = "<! 3 Off ->母子の絆形成を促進する"
                Kon_mon(3) = "<! 4 Off ->母親由来の正常細菌叢の定着を促進する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 115 $Kot 1 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->在胎40週5日で出生した新生児。出生時体重2,900g。アプガースコア1分後9点。5分後10点であった。分娩所要時間12時間30分、分娩時出血量は280g。母親は母乳育児を希望している。"
                    Siken_monn(3) = "<! 0 $i0 ->母親の希望で、出生直後に新生児を母親の胸に直接抱かせた。このときの新生児への効果でないのはどれか。"
                End If
            End If
        ElseIf mm = 1098116 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->腹臥位にする"
                Kon_mon(1) = "<! 2 On ->排気を十分行う"
                Kon_mon(2) = "<! 3 Off ->糖水を追加する"
                Kon_mon(3) = "<! 4 Off ->人工乳を追加する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 116 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->在胎40週5日で出生した新生児。出生時体重2,900g。アプガースコア1分後9点。5分後10点であった。分娩所要時間12時間30分、分娩時出血量は280g。母親は母乳育児を希望している。"
                    Siken_monn(3) = "<! 0 $i0 ->出生後から母子同室となり、生後6時間から授乳を開始した。哺乳後、臥床させると淡黄色の水様性のものを少量嘔吐した。新生児への処置で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098117 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->光線療法を行う。"
                Kon_mon(1) = "<! 2 Off ->母子異室にする"
                Kon_mon(2) = "<! 3 On ->母乳哺育を継続する"
                Kon_mon(3) = "<! 4 Off ->バイタルサインの観察回数を増やす"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 117 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->在胎40週5日で出生した新生児。出生時体重2,900g。アプガースコア1分後9点。5分後10点であった。分娩所要時間12時間30分、分娩時出血量は280g。母親は母乳育児を希望している。"
                    Siken_monn(3) = "<! 0 $i0 ->生後5日。体重2,850g。体温37.2℃、呼吸数38/分、心拍数126/分。皮膚はやや黄色を呈し、総ビリルビン15mg/dl。哺乳力は良好である。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098118 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->積極的に頓用の服用を促す"
                Kon_mon(1) = "<! 2 On ->不安の背景について患者と話し合う"
                Kon_mon(2) = "<! 3 Off ->何が不安なのか言語化するように求める"
                Kon_mon(3) = "<! 4 Off ->過剰な関わりを求めていると判断して関わらない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 118 $Kot 2 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->39歳の男性。統合失調症。発症から20年が経過している。単身生活をしているが、以前から言語化が苦手で対人関係に疲れ、不安焦燥感が強くなると過飲食となり、生活に困難をきたすほど飲食代がかさみ入退院を繰り返す傾向があった。今回も同様の状態となったため患者本人の希望で開放病棟に入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院後、昼夜に限らず不安に対する訴えが多い。なぜ不安なのかと聞いても「不安なんです」と言って、たびたび頓用の抗不安薬を希望し服用している。患者の表情や口調からは不安な感じは受けない。勤務している複数のスタッフに同じ訴えを繰り返している。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1098119 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->飲水をやめるように話す"
                Kon_mon(1) = "<! 2 Off ->身体症状があれば経過を観察する"
                Kon_mon(2) = "<! 3 On ->起床時と就寝時との尿比重を計測する"
                Kon_mon(3) = "<! 4 Off ->本人の飲水用コップをナースステーションで管理する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 119 $Kot 3 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->39歳の男性。統合失調症。発症から20年が経過している。単身生活をしているが、以前から言語化が苦手で対人関係に疲れ、不安焦燥感が強くなると過飲食となり、生活に困難をきたすほど飲食代がかさみ入退院を繰り返す傾向があった。今回も同様の状態となったため患者本人の希望で開放病棟に入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->患者は、絶えずコップを持って洗面所にいることが多い。また、自動販売機の前で清涼飲料水を飲んでい"
                End If
            End If
        ElseIf mm = 1098120 Then
            ' The fourth choice is On, giving "4". This is the last first-session key, and the
            ' chain continues with 2098001.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->活動性低下"
                Kon_mon(1) = "<! 2 Off ->慢性的な便秘"
                Kon_mon(2) = "<! 3 Off ->うっ血性心不全"
                Kon_mon(3) = "<! 4 On ->常同的な過飲食"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 120 $Kot 4 $am ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->39歳の男性。統合失調症。発症から20年が経過している。単身生活をしているが、以前から言語化が苦手で対人関係に疲れ、不安焦燥感が強くなると過飲食となり、生活に困難をきたすほど飲食代がかさみ入退院を繰り返す傾向があった。今回も同様の状態となったため患者本人の希望で開放病棟に入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院後2週が経過した。不安は軽減しないが夜間は良く眠れている。身体的な訴えもない。入院時身長165cm、体重80kgであったが、今朝の排泄後の体重は85kgであった。体重増加の原因はどれか。"
                End If
            End If
        ElseIf mm = 2098001 Then
            ' First key of the second session. Numbering restarts at 001 and the headers switch
            ' from $am to $pm.
            Kon_bunrui = "必修問題"
            ' Choice 2 is On, giving "2". The stem uses one line, as do all second-session keys up
            ' to 090.
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->4kcal"
                Kon_mon(1) = "<! 2 On ->9kcal"
                Kon_mon(2) = "<! 3 Off ->14kcal"
                Kon_mon(3) = "<! 4 Off ->19kcal"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 1 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->脂質1gが体内で代謝されたときに生じるエネルギー量はどれか。"
                End If
            End If
        ElseIf mm = 2098002 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->1割"
                Kon_mon(1) = "<! 2 Off ->2割"
                Kon_mon(2) = "<! 3 On ->3割"
                Kon_mon(3) = "<! 4 Off ->4割"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 2 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->国民健康保険一般被保険者本人の自己負担割合はどれか。"
                End If
            End If
        ElseIf mm = 2098003 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->看護の研究"
                Kon_mon(1) = "<! 2 On ->秘密の保持"
                Kon_mon(2) = "<! 3 Off ->記録の保存"
                Kon_mon(3) = "<! 4 Off ->関係機関との連携"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 3 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->保健師助産師看護師法で規定されている看護師の業務はどれか。"
                End If
            End If
        ElseIf mm = 2098004 Then
            ' Choice 3 is On, giving "3". The comma-grouped weights are plain text.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->3,000g"
                Kon_mon(1) = "<! 2 Off ->2,750g"
                Kon_mon(2) = "<! 3 On ->2,500g"
                Kon_mon(3) = "<! 4 Off ->2,250g"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 4 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->低出生体重児の基準はどれか。"
                End If
            End If
        ElseIf mm = 2098005 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->視野は拡大する"
                Kon_mon(1) = "<! 2 Off ->唾液量は増加する"
                Kon_mon(2) = "<! 3 On ->皮膚感覚は低下する"
                Kon_mon(3) = "<! 4 Off ->聴力は低音域から低下する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 5 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->老年期の身体機能変化で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098006 Then
            ' Choice 2 is On, giving "2". The bare numbers sit beside the <ol> numbers on the
            ' page.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->260"
                Kon_mon(1) = "<! 2 On ->280"
                Kon_mon(2) = "<! 3 Off ->300"
                Kon_mon(3) = "<! 4 Off ->320"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 6 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->最終月経の初日を0日とすると分娩予定日は何日目か。"
                End If
            End If
        ElseIf mm = 2098007 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->口唇"
                Kon_mon(1) = "<! 2 Off ->耳介"
                Kon_mon(2) = "<! 3 Off ->頭皮"
                Kon_mon(3) = "<! 4 Off ->眼球"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 7 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->チアノーゼを最も観察しやすいのはどこか。"
                End If
            End If
        ElseIf mm = 2098008 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->100ml/日以下"
                Kon_mon(1) = "<! 2 Off ->200ml/日以下"
                Kon_mon(2) = "<! 3 Off ->300ml/日以下"
                Kon_mon(3) = "<! 4 On ->400ml/日以下"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 8 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->成人の乏尿の基準はどれか。"
                End If
            End If
        ElseIf mm = 2098009 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->麻疹"
                Kon_mon(1) = "<! 2 Off ->インフルエンザ"
                Kon_mon(2) = "<! 3 Off ->マイコプラズマ肺炎"
                Kon_mon(3) = "<! 4 On ->ニューモシスチス肺炎"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 9 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->日和見感染症はどれか。"
                End If
            End If
        ElseIf mm = 2098010 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->皮内"
                Kon_mon(1) = "<! 2 On ->皮下"
                Kon_mon(2) = "<! 3 Off ->筋肉内"
                Kon_mon(3) = "<! 4 Off ->静脈内"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 10 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->インスリン自己注射の投与経路はどれか。"
                End If
            End If
        ElseIf mm = 2098011 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->直腸"
                Kon_mon(1) = "<! 2 Off ->口腔"
                Kon_mon(2) = "<! 3 Off ->腋窩"
                Kon_mon(3) = "<! 4 Off ->頸部皮膚"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 11 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->体温測定部位で外部環境に最も影響されにくいのはどれか。"
                End If
            End If
        ElseIf mm = 2098012 Then
            ' Choice 2 is On, giving "2". The ～ ranges in the texts are plain characters.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->1～3cm"
                Kon_mon(1) = "<! 2 On ->4～6cm"
                Kon_mon(2) = "<! 3 Off ->7～10cm"
                Kon_mon(3) = "<! 4 Off ->11～14cm"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 12 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->成人女性に導尿を行う際のカテーテル挿入の長さはどれか。"
                End If
            End If
        ElseIf mm = 2098013 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->爪"
                Kon_mon(1) = "<! 2 Off ->頭髪"
                Kon_mon(2) = "<! 3 On ->血液"
                Kon_mon(3) = "<! 4 Off ->傷のない皮膚"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 13 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->スタンダードプリコーションで感染源とされるのはどれか。"
                End If
            End If
        ElseIf mm = 2098014 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->食事中"
                Kon_mon(1) = "<! 2 Off ->食後30分"
                Kon_mon(2) = "<! 3 Off ->食前30分"
                Kon_mon(3) = "<! 4 On ->食後120分"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 14 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->服薬の指示で食間はどれか。"
                End If
            End If
        ElseIf mm = 2098015 Then
            ' Choice 2 is On, giving "2". AED in the stem is plain text.
            Kon_bunrui = "必修問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->止血"
                Kon_mon(1) = "<! 2 On ->徐細動"
                Kon_mon(2) = "<! 3 Off ->気道確保"
                Kon_mon(3) = "<! 4 Off ->静脈確保"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 15 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->AEDの機能はどれか。"
                End If
            End If
        ElseIf mm = 2098016 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->腹膜"
                Kon_mon(1) = "<! 2 Off ->結膜"
                Kon_mon(2) = "<! 3 Off ->髄膜"
                Kon_mon(3) = "<! 4 Off ->滑膜"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 16 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->漿膜はどれか。"
                End If
            End If
        ElseIf mm = 2098017 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->接触皮膚炎"
                Kon_mon(1) = "<! 2 Off ->血液型不適合輸血"
                Kon_mon(2) = "<! 3 Off ->全身性エリテマトーデス"
                Kon_mon(3) = "<! 4 On ->アナフィラキシーショック"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 17 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->抗原がIgEと結合するのはどれか。"
                End If
            End If
        ElseIf mm = 2098018 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->リンパ管には弁がない"
                Kon_mon(1) = "<! 2 Off ->胸管は鎖骨下動脈に注ぐ"
                Kon_mon(2) = "<! 3 On ->吸収された脂肪の輸送に関与する"
                Kon_mon(3) = "<! 4 Off ->リンパの流れは動脈と同方向である"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 18 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->リンパ系で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098019 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->立毛筋"
                Kon_mon(1) = "<! 2 Off ->瞳孔散大筋"
                Kon_mon(2) = "<! 3 Off ->膀胱括約筋"
                Kon_mon(3) = "<! 4 On ->気管支平滑筋"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 19 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->交感神経系の緊張で弛緩するのはどれか。"
                End If
            End If
        ElseIf mm = 2098020 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->0度"
                Kon_mon(1) = "<! 2 Off ->45度"
                Kon_mon(2) = "<! 3 Off ->60度"
                Kon_mon(3) = "<! 4 Off ->90度"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 20 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->各関節の基本肢位を表すのはどれか。"
                End If
            End If
        ElseIf mm = 2098021 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->温熱環境"
                Kon_mon(1) = "<! 2 Off ->胃壁の伸展"
                Kon_mon(2) = "<! 3 Off ->レプチンの分泌"
                Kon_mon(3) = "<! 4 On ->血中遊離脂肪酸の上昇"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 21 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->食欲を促進するのはどれか。"
                End If
            End If
        ElseIf mm = 2098022 Then
            ' Choice 2 is On, giving "2". Each dash-joined pair is one list item.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->ヨード造影剤――――――――――――アナフィラキシーショック"
                Kon_mon(1) = "<! 2 On ->セフェム系抗菌剤――――――――――髄膜炎"
                Kon_mon(2) = "<! 3 Off ->副腎皮質ステロイド―――――――――消化性潰瘍"
                Kon_mon(3) = "<! 4 Off ->アミノグリコシド系抗菌薬――――――聴神経障害"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 22 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->薬剤とその副作用の組合せで誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 2098023 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->帯状疱疹―――――――聴力低下"
                Kon_mon(1) = "<! 2 Off ->慢性中耳炎――――――臭覚低下"
                Kon_mon(2) = "<! 3 On ->下垂体腫瘍――――――両耳側半盲"
                Kon_mon(3) = "<! 4 Off ->重症筋無力症―――――味覚障害"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 23 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->疾患と症状の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098024 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->悪性貧血――――――――――――――――ビタミンB6低値"
                Kon_mon(1) = "<! 2 Off ->ホジキン病―――――――――――――――ラングハンス巨細胞"
                Kon_mon(2) = "<! 3 On ->慢性骨髄性白血病――――――――――――フィラデルフィア染色体"
                Kon_mon(3) = "<! 4 Off ->播種性血管内凝固症候群（DIC）―――――プロトロンビン時間短縮"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 24 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->疾患と所見の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098025 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->前立腺肥大症"
                Kon_mon(1) = "<! 2 On ->急性心筋梗塞"
                Kon_mon(2) = "<! 3 Off ->急性尿細管壊死"
                Kon_mon(3) = "<! 4 Off ->急性糸球体腎炎"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 25 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->腎前性腎不全が起こるのはどれか。"
                End If
            End If
        ElseIf mm = 2098026 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->乳癌"
                Kon_mon(1) = "<! 2 On ->絨毛癌"
                Kon_mon(2) = "<! 3 Off ->卵巣癌"
                Kon_mon(3) = "<! 4 Off ->子宮頸癌"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 26 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->胞状奇胎後に発生しやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2098027 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->物資"
                Kon_mon(1) = "<! 2 Off ->愛情"
                Kon_mon(2) = "<! 3 Off ->情報"
                Kon_mon(3) = "<! 4 Off ->肯定"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 27 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->ソーシャルサポートで道具的（手段的）サポートはどれか。"
                End If
            End If
        ElseIf mm = 2098028 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->被用保険である"
                Kon_mon(1) = "<! 2 Off ->保険者は国である"
                Kon_mon(2) = "<! 3 On ->高額療養費制度がある"
                Kon_mon(3) = "<! 4 Off ->財源は保険料のみである"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 28 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->国民健康保険で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098029 Then
            ' Choice 1 is On, giving "1". BCG, DPT and MR are plain text.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->BCG"
                Kon_mon(1) = "<! 2 Off ->ポリオ"
                Kon_mon(2) = "<! 3 Off ->三種混合（DPT）"
                Kon_mon(3) = "<! 4 Off ->麻疹風疹混合（MR）"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 29 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->予防接種法で1回のみの接種とされているのはどれか。"
                End If
            End If
        ElseIf mm = 2098030 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->朝食の欠食率は20歳代が最も高い"
                Kon_mon(1) = "<! 2 Off ->1人1日あたりの食塩摂取量は8gである"
                Kon_mon(2) = "<! 3 Off ->運動習慣のある者の割合は40歳代が最も高い"
                Kon_mon(3) = "<! 4 Off ->メタボリックシンドローム（内臓脂肪症候群）が強く疑われる者の割合は30歳代が最も高い"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 30 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->平成17年国民健康・栄養調査の結果で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098031 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->健康診断"
                Kon_mon(1) = "<! 2 On ->休憩時間"
                Kon_mon(2) = "<! 3 Off ->産業医の選任"
                Kon_mon(3) = "<! 4 Off ->雇用保険事業"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 31 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->労働基準法で規定されているのはどれか。"
                End If
            End If
        ElseIf mm = 2098032 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->看護師長の許可を得てから話すと伝える"
                Kon_mon(1) = "<! 2 Off ->お見舞いに来たときに話すと伝える"
                Kon_mon(2) = "<! 3 Off ->虫垂炎なので心配ないと伝える"
                Kon_mon(3) = "<! 4 On ->話すことはできないと伝える"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 32 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->A看護師の勤務する病棟に高校時代の同級生Bが腹痛で入院し虫垂炎と診断された。心配した同級生Cから病棟に電話があり、容態を尋ねられた。A看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098033 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->看護者の身体を道具として用いる"
                Kon_mon(1) = "<! 2 Off ->対象者との非意図的な接触である"
                Kon_mon(2) = "<! 3 Off ->感情よりも認知に作用しやすい"
                Kon_mon(3) = "<! 4 Off ->身体的な安楽を図る効果はない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 33 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->タッチングで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098034 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->トレンデレンブルグ体位"
                Kon_mon(1) = "<! 2 Off ->セミファウラー位"
                Kon_mon(2) = "<! 3 On ->背面開放坐位"
                Kon_mon(3) = "<! 4 Off ->腹臥位"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 34 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->中脳の姿勢反射を最も刺激する体位はどれか。"
                End If
            End If
        ElseIf mm = 2098035 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->反動形成"
                Kon_mon(1) = "<! 2 Off ->置き換え"
                Kon_mon(2) = "<! 3 On ->合理化"
                Kon_mon(3) = "<! 4 Off ->退行"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 35 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->食事制限を守れない患者が「食べ過ぎたのは友人が夕食に誘ったからだ」と考える防衛機制はどれか。"
                End If
            End If
        ElseIf mm = 2098036 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->挿入時はファウラー位にする"
                Kon_mon(1) = "<! 2 Off ->咽頭部よりも先へ挿入する際は頸部後屈位にする"
                Kon_mon(2) = "<! 3 Off ->嚥下運動よりも速い速度で挿入する"
                Kon_mon(3) = "<! 4 Off ->胃内への挿入を少量の栄養物を注入して確認する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 36 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->経管栄養法における経鼻チューブ挿入で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098037 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->温熱作用"
                Kon_mon(1) = "<! 2 Off ->浮力作用"
                Kon_mon(2) = "<! 3 On ->圧反射作用"
                Kon_mon(3) = "<! 4 Off ->静水圧作用"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 37 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->入浴の作用でないのはどれか。"
                End If
            End If
        ElseIf mm = 2098038 Then
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                ' Picture choices with choice 1 correct. The combination is "1", and the block
                ' layout applies because this first string contains $oi.
                Kon_mon(0) = "<! 1 On $zu ->" & "<IMG SRC=@$oi\098\098PM038_0.jpg@ align=@center@ > " & " "
                Kon_mon(1) = "<! 2 Off $zu ->" & "<IMG SRC=@$oi\098\098PM038_1.jpg@ align=@center@ > " & " "
                Kon_mon(2) = "<! 3 Off $zu ->" & "<IMG SRC=@$oi\098\098PM038_2.jpg@ align=@center@ > " & " "
                Kon_mon(3) = "<! 4 Off $zu ->" & "<IMG SRC=@$oi\098\098PM038_3.jpg@ align=@center@ > " & " "
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 38 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->左片麻痺患者のベッドサイドにポータブルトイレを置く位置を図に示す。適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098039 Then
            ' Choice 3 is On, giving "3". Choice 1 has no $oi, so this page returns to the <ol>
            ' layout.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->検査前24時間は絶飲食である"
                Kon_mon(1) = "<! 2 Off ->発泡剤によるげっぷは我慢しない"
                Kon_mon(2) = "<! 3 On ->検査後は下剤を服用する"
                Kon_mon(3) = "<! 4 Off ->検査後の白色の排便は異常である"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 39 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->上部消化管造影を受ける患者への説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098040 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->鼻カニューレ"
                Kon_mon(1) = "<! 2 Off ->単純酸素マスク"
                Kon_mon(2) = "<! 3 Off ->ベンチュリーマスク"
                Kon_mon(3) = "<! 4 On ->リザーバー付酸素マスク"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 40 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->酸素吸入濃度50～98％に最も適した器具はどれか。"
                End If
            End If
        ElseIf mm = 2098041 Then
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->約40滴"
                Kon_mon(1) = "<! 2 Off ->約60滴"
                ' The On marker sits on 約80滴. 500 ml × 20 drops ÷ 120 minutes is about 83 drops
                ' per minute.
                Kon_mon(2) = "<! 3 On ->約80滴"
                Kon_mon(3) = "<! 4 Off ->約100滴"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 41 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->500mlの輸液を2時間で行う指示が出された。1ml約20滴の輸液セットを用いた場合の1分当たりの滴下数はどれか。"
                End If
            End If
        ElseIf mm = 2098042 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->反省"
                Kon_mon(1) = "<! 2 Off ->謝罪"
                Kon_mon(2) = "<! 3 Off ->責任追及"
                Kon_mon(3) = "<! 4 On ->原因究明"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 42 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->インシデント（ヒヤリ・ハット）報告の目的はどれか。"
                End If
            End If
        ElseIf mm = 2098043 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->経済的な状況"
                Kon_mon(1) = "<! 2 Off ->近隣との関係"
                Kon_mon(2) = "<! 3 Off ->地域の在宅サービス"
                Kon_mon(3) = "<! 4 On ->入院前の日常生活動作"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 43 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->病棟看護師が入院初期に高齢者の退院計画を立てる際、最も重要な患者情報はどれか。"
                End If
            End If

        ElseIf mm = 2098044 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->利用者や家族が参加する"
                Kon_mon(1) = "<! 2 Off ->区分支給限度額を優先する"
                Kon_mon(2) = "<! 3 Off ->介護サービス事業者が作成する"
                Kon_mon(3) = "<! 4 Off ->作成後に医師への報告が義務付けられている"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 44 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->介護保険におけるケアプラン作成で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098045 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->ミルキングは看護師の訪問時に行う"
                Kon_mon(1) = "<! 2 On ->自宅の浴槽で入浴できることを伝える"
                Kon_mon(2) = "<! 3 Off ->歩行時は蓄尿袋をカテーテルよりも高くする"
                Kon_mon(3) = "<! 4 Off ->カテーテルの抜去を防止するため安静を促す"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 45 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->76歳の男性。前立腺肥大症による尿閉を繰り返したため、膀胱留置カテーテルを挿入することとなった。介助によって歩行可能で、認知症の症状はみられない。訪問看護師が行う本人と家族への指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098046 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->再生不良性貧血"
                Kon_mon(1) = "<! 2 Off ->食道アカラシア"
                Kon_mon(2) = "<! 3 Off ->サルコイドーシス"
                Kon_mon(3) = "<! 4 On ->睡眠相後退症候群"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 46 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->不規則交替勤務者に起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2098047 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->色素沈着"
                Kon_mon(1) = "<! 2 Off ->尿量減少"
                Kon_mon(2) = "<! 3 On ->感染徴候"
                Kon_mon(3) = "<! 4 Off ->出血傾向"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 47 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->非小細胞肺癌で化学療法を初めて受けた患者。治療開始10日目の血液データは、赤血球300万/μl、Hb11.8g/dl、白血球1,000/μl、血小板12万/μl、クレアチニン1.0mg/dlであった。この時期に最も注意して観察するのはどれか。"
                End If
            End If
        ElseIf mm = 2098048 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->睡眠導入薬の内服"
                Kon_mon(1) = "<! 2 On ->塩酸モルヒネ水の内服"
                Kon_mon(2) = "<! 3 Off ->ペンタゾシンの筋肉内注射"
                Kon_mon(3) = "<! 4 Off ->21時の硫酸モルヒネ徐放錠を早めに内服"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 48 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->癌性疼痛で硫酸モルヒネ徐放錠を1日2回（9時、21時）内服している患者が19時に痛みを訴えた。このときの対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098049 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->プレドニゾロンの内服を中止して2,3日様子をみる"
                Kon_mon(1) = "<! 2 Off ->外出時に必ずサングラスをかけ強い光線を避ける"
                Kon_mon(2) = "<! 3 Off ->鎮痛薬を内服する"
                Kon_mon(3) = "<! 4 On ->眼圧を測定する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 49 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->突発性間質性肺炎の患者。毎日プレドニゾロンを30mg内服している。外来受診時に「この数日、目が少し痛いような気がして軽い頭痛もする。薬の副作用なのだろうか」と話した。視力の変化や眼瞼および眼球結膜に充血を認めない。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098050 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->スワンガンツカテーテル―――――胸水の吸引"
                Kon_mon(1) = "<! 2 On ->心嚢ドレーン――――――――――心タンポナーデの予防"
                Kon_mon(2) = "<! 3 Off ->直腸温モニター―――――――――術後イレウスの予防"
                Kon_mon(3) = "<! 4 Off ->パルスオキシメータ―――――――不整脈の監視"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 50 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->開心術後の装着機器とその目的の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098051 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->嚥下第３期を評価する"
                Kon_mon(1) = "<! 2 Off ->100mlの白湯を飲みほすのに要する時間を測定する"
                Kon_mon(2) = "<! 3 On ->むせずに飲水できた場合には誤嚥はない"
                Kon_mon(3) = "<! 4 Off ->口角からの流出の有無を観察する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 51 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->嚥下障害を評価する水飲みテストで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098052 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->経口血糖降下薬で治療する"
                Kon_mon(1) = "<! 2 Off ->やせ型よりも肥満型に多い"
                Kon_mon(2) = "<! 3 Off ->2型糖尿病よりも有病率が高い"
                Kon_mon(3) = "<! 4 On ->高度のインスリン分泌障害がある"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 52 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->1型糖尿病で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098053 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->アルコールの摂取制限をする"
                Kon_mon(1) = "<! 2 Off ->短時間の激しい運動を奨励する"
                Kon_mon(2) = "<! 3 Off ->尿量の目標は1L/日以下とする"
                Kon_mon(3) = "<! 4 Off ->発作時は尿酸生成抑制薬の服用を促す"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 53 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->55歳の男性。痛風で加療中である。仕事上の付き合いで飲酒を伴う外食の機会が多い。指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098054 Then
            ' The fourth choice is On, giving "4". The ＋ in its text is plain text.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->浮腫、乏尿および高血圧がある場合は脂質を制限する"
                Kon_mon(1) = "<! 2 Off ->慢性腎不全の代償性多尿期ではナトリウム制限はしない"
                Kon_mon(2) = "<! 3 Off ->血中の尿素窒素値が上昇している場合はカルシウムを制限する"
                Kon_mon(3) = "<! 4 On ->急性腎不全の乏尿期の水分摂取量は前日の尿量＋500ml以内とする"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 54 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->腎臓疾患患者の食事療法で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098055 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->「紫外線を避けましょう」"
                Kon_mon(1) = "<! 2 Off ->「妊娠は問題ありません」"
                Kon_mon(2) = "<! 3 Off ->「摂取エネルギー量を制限しましょう」"
                Kon_mon(3) = "<! 4 Off ->「毎日1万歩のウォーキングを行いましょう」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 55 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->全身性エリテマトーデスの20歳代女性に対する生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098056 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->一定の周波数で測定する"
                Kon_mon(1) = "<! 2 On ->オージオメータで検査する"
                Kon_mon(2) = "<! 3 Off ->被検者の応答に関係なく測定できる"
                Kon_mon(3) = "<! 4 Off ->気導聴力は頭蓋骨から内耳の経路を検査する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 56 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->純音聴力検査で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098057 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->上肢に限定して行う"
                Kon_mon(1) = "<! 2 On ->関節の状態も評価できる"
                Kon_mon(2) = "<! 3 Off ->評価は2段階表示で行う"
                Kon_mon(3) = "<! 4 Off ->意識レベルにかかわらず実施できる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 57 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->徒手筋力テストで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098058 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->跛行"
                Kon_mon(1) = "<! 2 On ->尿失禁"
                Kon_mon(2) = "<! 3 Off ->女性化乳房"
                Kon_mon(3) = "<! 4 Off ->排便回数の増加"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 58 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->前立腺癌で前立腺全摘出術後に起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2098059 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->排尿時に用手膀胱圧迫を行う"
                Kon_mon(1) = "<! 2 Off ->残尿があるうちは飲水を制限する"
                Kon_mon(2) = "<! 3 Off ->残尿量100mlを残尿測定中止の目安とする"
                Kon_mon(3) = "<! 4 Off ->尿意がわかるまで膀胱留置カテーテルを使用する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 59 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->広汎子宮全摘出術後の排尿障害への対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098060 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->ペック"
                Kon_mon(1) = "<! 2 Off ->バトラー"
                Kon_mon(2) = "<! 3 Off ->エリクソン"
                Kon_mon(3) = "<! 4 On ->ハヴィガースト"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 60 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->老年期の発達課題を「肉体的力と健康の衰退に適応すること」と表現したのは誰か。"
                End If
            End If
        ElseIf mm = 2098061 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->長期記憶から低下する"
                Kon_mon(1) = "<! 2 Off ->行動上の障害を伴うことが多い"
                Kon_mon(2) = "<! 3 Off ->物忘れがあることを自覚していない"
                Kon_mon(3) = "<! 4 On ->体験そのものではなく体験の一部を忘れる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 61 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->老年期の加齢に伴う記憶の変化で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098062 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->成年後見制度の任意後見人は裁判所が決定する"
                Kon_mon(1) = "<! 2 Off ->認知症の診断とともに成年後見制度が適用される"
                Kon_mon(2) = "<! 3 On ->高齢者虐待を発見した者は市町村に通報する義務がある"
                Kon_mon(3) = "<! 4 Off ->虐待されている高齢者を老人短期入所施設等に入所させる法律はない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 62 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->高齢者の権利擁護で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098063 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->就寝時刻が遅くなる"
                Kon_mon(1) = "<! 2 Off ->中途覚醒の回数は減る"
                Kon_mon(2) = "<! 3 On ->早朝覚醒をきたしやすい"
                Kon_mon(3) = "<! 4 Off ->就寝から入眠までの時間が短くなる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 63 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->老年期の加齢に伴う睡眠の変化で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098064 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->右側に付き添って歩く"
                Kon_mon(1) = "<! 2 Off ->近視用の眼鏡を装着させない"
                Kon_mon(2) = "<! 3 Off ->歩行中は右上肢を三角巾で固定する"
                Kon_mon(3) = "<! 4 Off ->杖の長さは肘をまっすぐ伸ばせる程度にする"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 64 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->75歳の女性。2か月前に脳梗塞を発症した。右上下肢の不全麻痺があるが、上肢は肩まで挙上できる。歩行"
                End If
            End If
        ElseIf mm = 2098065 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->β遮断薬―――――――――――――消化性潰瘍"
                Kon_mon(1) = "<! 2 Off ->抗パーキンソン薬―――――――――徐脈"
                Kon_mon(2) = "<! 3 Off ->非ステロイド性抗炎症薬――――――不随意運動"
                Kon_mon(3) = "<! 4 On ->ベンゾジアゼピン系睡眠薬―――――筋弛緩作用"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 65 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->高齢者に投与される薬と副作用の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098066 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->男性の健康状態を把握する"
                Kon_mon(1) = "<! 2 On ->グリーフケアは妻の死亡後に開始する"
                Kon_mon(2) = "<! 3 Off ->身内を亡くした人のサポートグループを紹介する"
                Kon_mon(3) = "<! 4 Off ->男性が希望すれば妻の思い出を語り合う機会を設ける"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 66 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->80歳の男性が終末期を迎えた70歳の妻を介護している。今後、必要となるグリーフケアで適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 2098067 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->糖水で練る"
                Kon_mon(1) = "<! 2 Off ->ミルクに溶かす"
                Kon_mon(2) = "<! 3 Off ->離乳食に入れる"
                Kon_mon(3) = "<! 4 Off ->はちみつに混ぜる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 67 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->８か月児に散剤を経口与薬する方法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098068 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->自殺"
                Kon_mon(1) = "<! 2 Off ->心疾患"
                Kon_mon(2) = "<! 3 Off ->悪性新生物"
                Kon_mon(3) = "<! 4 On ->不慮の事故"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 68 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->平成17年（2005年）における我が国の10～14歳の死因の第1位はどれか。"
                End If
            End If
        ElseIf mm = 2098069 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->基本的信頼"
                Kon_mon(1) = "<! 2 On ->自律性"
                Kon_mon(2) = "<! 3 Off ->勤勉性"
                Kon_mon(3) = "<! 4 Off ->親密性"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 69 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->エリクソンによる幼児前期の発達課題はどれか。"
                End If
            End If
        ElseIf mm = 2098070 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->心理的準備を促す"
                Kon_mon(1) = "<! 2 Off ->正しい知識を提供する"
                Kon_mon(2) = "<! 3 On ->医療者の労力を軽減する"
                Kon_mon(3) = "<! 4 Off ->情緒表現の機会を与える"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 70 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->手術を受ける子どもへのプレパレーションの目的でないのはどれか。"
                End If
            End If
        ElseIf mm = 2098071 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->呼吸の有無を確認する"
                Kon_mon(1) = "<! 2 Off ->必要に応じて心臓マッサージを開始する"
                Kon_mon(2) = "<! 3 On ->水を吐かせる"
                Kon_mon(3) = "<! 4 Off ->保温をする"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 71 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->溺水して意識のない小児への救急処置で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 2098072 Then
            ' The fourth choice is On, giving "4". FSH and LH are plain text.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->卵胞期の体温は上昇する"
                Kon_mon(1) = "<! 2 Off ->卵胞刺激ホルモン（FSH）は視床下部から分泌される"
                Kon_mon(2) = "<! 3 Off ->妊娠が成立しない場合の黄体の寿命は20日間である"
                Kon_mon(3) = "<! 4 On ->成熟卵胞に黄体化ホルモン（LH）が作用して排卵が起きる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 72 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->性周期とホルモンについて正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098073 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->人口を抑制する"
                Kon_mon(1) = "<! 2 On ->母体の健康を守る"
                Kon_mon(2) = "<! 3 Off ->性感染症を予防する"
                Kon_mon(3) = "<! 4 Off ->避妊の知識を普及させる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 73 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->我が国における家族計画の意義で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098074 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->ニコチンは胎盤を通過しない"
                Kon_mon(1) = "<! 2 Off ->女性ホルモンの分泌を促進する"
                Kon_mon(2) = "<! 3 Off ->20歳代の喫煙率は減少している"
                Kon_mon(3) = "<! 4 On ->妊娠中の喫煙で低出生体重児の出生率が上昇する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 74 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->女性の喫煙で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098075 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->胎盤が完成された後の時期が多い"
                Kon_mon(1) = "<! 2 Off ->妊娠12週未満に妊娠が中断した場合をいう"
                Kon_mon(2) = "<! 3 On ->切迫流産の主な症状は性器出血と下腹部痛である"
                Kon_mon(3) = "<! 4 Off ->死亡胎児と付属物の一部とが子宮内に残存するのは稽留流産である"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 75 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->流産で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098076 Then
            ' Choice 1 is On, giving "1".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->統合失調症―――――――――――ドパミン"
                Kon_mon(1) = "<! 2 Off ->アルツハイマー型認知症―――――セロトニン"
                Kon_mon(2) = "<! 3 Off ->神経症―――――――――――――アドレナリン"
                Kon_mon(3) = "<! 4 Off ->うつ病―――――――――――――アセチルコリン"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 76 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->精神疾患と神経伝達物質の組合せで関係が深いのはどれか。"
                End If
            End If
        ElseIf mm = 2098077 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->躁状態"
                Kon_mon(1) = "<! 2 Off ->不安状態"
                Kon_mon(2) = "<! 3 Off ->昏迷状態"
                Kon_mon(3) = "<! 4 On ->せん妄状態"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 77 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->80歳の男性。心不全と肺炎のため入院した。夜間に点滴静脈内注射と酸素チューブを外し「廊下に猿がいる」と言って歩き回っている。患者の状態はどれか。"
                End If
            End If
        ElseIf mm = 2098078 Then
            ' Choice 3 is On, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->徐脈"
                Kon_mon(1) = "<! 2 Off ->便秘"
                Kon_mon(2) = "<! 3 On ->発熱"
                Kon_mon(3) = "<! 4 Off ->過飲水"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 78 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->悪性症候群の症状はどれか。"
                End If
            End If
        ElseIf mm = 2098079 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->事前に服装を指定する"
                Kon_mon(1) = "<! 2 Off ->規律的な集団行動を促す"
                Kon_mon(2) = "<! 3 Off ->患者に全員参加であると伝える"
                Kon_mon(3) = "<! 4 On ->患者と話し合いながら計画を立てる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 79 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->精神科病院の社会復帰病棟でバス旅行を企画することとなった。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098080 Then
            ' The fourth choice is On, giving "4".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->障害認定"
                Kon_mon(1) = "<! 2 Off ->要介護認定"
                Kon_mon(2) = "<! 3 Off ->生活保護認定"
                Kon_mon(3) = "<! 4 On ->障害程度区分認定"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 80 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->53歳の男性。統合失調症で入院した。退院後、ホームヘルプ（居宅介護）の利用を希望している。事前に必要なのはどれか。"
                End If
            End If
        ElseIf mm = 2098081 Then
            ' Five choices with On on choice 4, giving "4"; the fifth slot holds Off and adds
            ' nothing.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->アクチン"
                Kon_mon(1) = "<! 2 Off ->ミオシン"
                Kon_mon(2) = "<! 3 Off ->ケラチン"
                Kon_mon(3) = "<! 4 On ->コラーゲン"
                Kon_mon(4) = "<! 5 Off ->グリコゲン"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 81 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->関節軟骨を構成する成分で最も多いのはどれか。"
                End If
            End If
        ElseIf mm = 2098082 Then
            ' Five choices with On on choice 3, giving "3".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->塩化カリウム"
                Kon_mon(1) = "<! 2 Off ->テオフィリン"
                Kon_mon(2) = "<! 3 On ->アドレナリン"
                Kon_mon(3) = "<! 4 Off ->プレドニゾロン"
                Kon_mon(4) = "<! 5 Off ->硫酸マグネシウム"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 82 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->アナフィラキシーショックに対して最も即効性があるのはどれか。"
                End If
            End If
        ElseIf mm = 2098083 Then
            ' Five choices with On on choice 2, giving "2". All five appear as list items.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->関係妄想"
                Kon_mon(1) = "<! 2 On ->罪業妄想"
                Kon_mon(2) = "<! 3 Off ->妄想気分"
                Kon_mon(3) = "<! 4 Off ->注察妄想"
                Kon_mon(4) = "<! 5 Off ->心気妄想"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 83 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->入院中のうつ病患者が「この病棟の患者が落ち着かないのは、すべて私のせいです。私は皆に迷惑をかけている悪い人間です」と訴えている。患者にみられる症状はどれか。"
                End If
            End If
        ElseIf mm = 2098084 Then
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->肺気腫――――――――喫煙"
                Kon_mon(1) = "<! 2 Off ->大腸癌――――――――高繊維食"
                Kon_mon(2) = "<! 3 On ->慢性膵炎―――――――過度の飲酒"
                Kon_mon(3) = "<! 4 Off ->胆石症――――――――食塩の過剰摂取"
                Kon_mon(4) = "<! 5 Off ->変形性関節症―――――乳製品の過剰摂取"
                If com <> 3 Then
                    ' Two-answer question with choices 1 and 3 both On. The scan appends digits in
                    ' choice order, giving "13"; the digit order always follows slot order,
                    ' whatever order the markers were written in.
                    Siken_monn(0) = "<! $Da 98 $mon 84 $Kot 13 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->疾患とその誘因となる生活習慣の組合せで正しいのはどれか。2つ選べ。"
                End If
            End If
        ElseIf mm = 2098085 Then
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->口腔内"
                Kon_mon(1) = "<! 2 Off ->上気道"
                Kon_mon(2) = "<! 3 Off ->大腸内"
                Kon_mon(3) = "<! 4 Off ->膣内"
                ' Correct choices 1 and 5 give "15". This is the only way a 5 enters a two-answer
                ' combination, because slot 4 is the last one scanned.
                Kon_mon(4) = "<! 5 On ->皮膚"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 85 $Kot 15 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->レンサ球菌が主要な常在菌叢として存在するのはどれか。2つ選べ。"
                End If
            End If
        ElseIf mm = 2098086 Then
            ' Choices 3 and 4 are both On. The scan appends 3, then 4, giving "34", and the
            ' non-empty check ends the loop before oNOr.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->利用回数は週3回に限られる"
                Kon_mon(1) = "<! 2 Off ->理学療法士による訪問は含まれない"
                Kon_mon(2) = "<! 3 On ->主治医の訪問看護指示書が必要である"
                Kon_mon(3) = "<! 4 On ->要介護認定を受けないと利用できない"
                Kon_mon(4) = "<! 5 Off ->２か所の訪問看護ステーションは利用できない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 86 $Kot 34 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->介護保険制度の訪問看護で正しいのはどれか。2つ選べ.。"
                End If
            End If
        ElseIf mm = 2098087 Then
            ' Choices 3 and 5 are On. The slot 2 test appends 3 and the slot 4 test appends 5,
            ' giving "35".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->入院治療が原則である"
                Kon_mon(1) = "<! 2 Off ->余命の延長が目標である"
                Kon_mon(2) = "<! 3 On ->がんの診断とともに開始する"
                Kon_mon(3) = "<! 4 Off ->がんの治癒を目指した治療を優先する"
                Kon_mon(4) = "<! 5 On ->患者と家族とのQOL向上が目標である"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 87 $Kot 35 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->がん患者の緩和ケアで正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2098088 Then
            ' Choices 2 and 3 are On, giving "23". Five list items are rendered.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->骨密度の低下"
                Kon_mon(1) = "<! 2 On ->筋肉量の減少"
                Kon_mon(2) = "<! 3 On ->渇中枢機能の低下"
                Kon_mon(3) = "<! 4 Off ->身体活動性の低下"
                Kon_mon(4) = "<! 5 Off ->腎臓のナトリウム保持機能の亢進"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 88 $Kot 23 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->高齢者に脱水が起こりやすい理由はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2098089 Then
            ' Choices 1 and 4 are On, giving "14". The slot 0 test adds 1 and the slot 3 test adds
            ' 4.
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->血糖値測定"
                Kon_mon(1) = "<! 2 Off ->シックデイ対策"
                Kon_mon(2) = "<! 3 Off ->食品の単位換算"
                Kon_mon(3) = "<! 4 On ->インスリン注射"
                Kon_mon(4) = "<! 5 Off ->インスリン注射量の調節"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 89 $Kot 14 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->糖尿病でインスリン療法中の小学３年生。自分でできる療養行動の目標で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2098090 Then
            ' Choices 3 and 4 are On, giving "34".
            Kon_bunrui = "一般問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->育児休業"
                Kon_mon(1) = "<! 2 Off ->介護休業"
                Kon_mon(2) = "<! 3 On ->育児時間"
                Kon_mon(3) = "<! 4 On ->産前産後の休業"
                Kon_mon(4) = "<! 5 Off ->出産後の健康管理に関する措置"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 90 $Kot 34 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->勤労女性に関して労働基準法で規定しているのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2098091 Then
            ' Scenario questions of the second session start here and run to 120.
            Kon_bunrui = "状況設定問題"
            ' Choice 3 is On, giving "3". Three stem lines fill indexes 1 to 3.
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->可能な限り安静を促す"
                Kon_mon(1) = "<! 2 Off ->長女との同居を勧める"
                Kon_mon(2) = "<! 3 On ->呼吸リハビリテーションを勧める"
                Kon_mon(3) = "<! 4 Off ->ポータブルトイレの使用を勧める"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 91 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->70歳女性。１人暮らし。肺気腫で在宅療養をしていた。夫とは死別し、長女は隣県に住んでいる。要支援2.介護予防訪問介護を利用していた。咳・痰の症状に加え呼吸困難感が増強したために入院した。今後も自宅での療養を強く希望している。"
                    Siken_monn(3) = "<! 0 $i0 ->入院後、安静を保ち、酸素療法と薬物療法とで症状が軽減した。酸素流量の指示は1L/分、患者は酸素ボンベを引いて歩行可能であるが、ベッド上で臥床していることが多い。自宅での日常生活動作の不安を訴えている。病棟看護師が退院準備として支援するのはどれか。"
                End If
            End If
        ElseIf mm = 2098092 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->入浴時も酸素吸入を継続する"
                Kon_mon(1) = "<! 2 Off ->台所で火気を使用する場合は換気をする"
                Kon_mon(2) = "<! 3 Off ->呼吸困難感が増強する時は酸素流量を増やす"
                Kon_mon(3) = "<! 4 Off ->加湿器の蒸留水の補充は訪問看護師に任せる"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 92 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->70歳女性。１人暮らし。肺気腫で在宅療養をしていた。夫とは死別し、長女は隣県に住んでいる。要支援2.介護予防訪問介護を利用していた。咳・痰の症状に加え呼吸困難感が増強したために入院した。今後も自宅での療養を強く希望している。"
                    Siken_monn(3) = "<! 0 $i0 ->退院後は自宅でも酸素療法の継続が必要である。病棟看護師が行う在宅酸素療法の指導で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2098093 Then
            ' The fourth choice is On, giving "4". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->訪問診療"
                Kon_mon(1) = "<! 2 Off ->緊急時の対応"
                Kon_mon(2) = "<! 3 Off ->介護予防訪問介護の利用回数"
                Kon_mon(3) = "<! 4 On ->介護予防短期入所生活介護の利用時期"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 93 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->70歳女性。１人暮らし。肺気腫で在宅療養をしていた。夫とは死別し、長女は隣県に住んでいる。要支援2.介護予防訪問介護を利用していた。咳・痰の症状に加え呼吸困難感が増強したために入院した。今後も自宅での療養を強く希望している。"
                    Siken_monn(3) = "<! 0 $i0 ->退院にあたり、サービス担当者会議が開催されることとなった。会議で検討する内容で優先度が低いのはどれか。"
                End If
            End If
        ElseIf mm = 2098094 Then
            ' Choice 3 is On, giving "3". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->四肢の他動運動"
                Kon_mon(1) = "<! 2 Off ->両下肢の安静保持"
                Kon_mon(2) = "<! 3 On ->穿刺部位の止血確認"
                Kon_mon(3) = "<! 4 Off ->膀胱留置カテーテルの抜去"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 94 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->58歳の男性。コンピュータプログラマー。3ヶ月前から右下肢に歩行時の疼痛があり、右下肢閉塞性動脈硬化症と診断され、経皮的血管形成術の目的で入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->右大腿動脈からカテーテルを挿入し、右外腸骨動脈閉塞部へのステント留置術が施行された。ステント留置術施行後の看護で最も重要なのはどれか。"
                End If
            End If
        ElseIf mm = 2098095 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->わかめ"
                Kon_mon(1) = "<! 2 On ->納豆"
                Kon_mon(2) = "<! 3 Off ->こんにゃく"
                Kon_mon(3) = "<! 4 Off ->グレープフルーツ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 95 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->58歳の男性。コンピュータプログラマー。3ヶ月前から右下肢に歩行時の疼痛があり、右下肢閉塞性動脈硬化症と診断され、経皮的血管形成術の目的で入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->術後経過は良好で抗凝固薬としてワルファリンが処方され、退院が予定された。退院後の食事で摂取を控えるのはどれか。"
                End If
            End If
        ElseIf mm = 2098096 Then
            ' Choice 3 is On, giving "3". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->週に一度は散歩をする"
                Kon_mon(1) = "<! 2 Off ->過剰に水分を取らないように注意する"
                Kon_mon(2) = "<! 3 On ->1日1回は足背動脈に触れて拍動を確認する"
                Kon_mon(3) = "<! 4 Off ->周囲に喫煙者がいても本人が禁煙すればよい"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 96 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->58歳の男性。コンピュータプログラマー。3ヶ月前から右下肢に歩行時の疼痛があり、右下肢閉塞性動脈硬化症と診断され、経皮的血管形成術の目的で入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->退院が決まった。仕事中は長時間坐位であり、職場の同僚は喫煙者が多く分煙がなされていない。日常生活の留意点で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098097 Then
            ' The fourth choice is On, giving "4". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->「この際思い切りも大切ですよ」"
                Kon_mon(1) = "<! 2 Off ->「奥さんはもっとご主人を励ましてください」"
                Kon_mon(2) = "<! 3 Off ->「手術のことはしばらく考えないようにしましょう」"
                Kon_mon(3) = "<! 4 On ->「補助具で発声できますから前向きに捉えてみましょう」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 97 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->53歳の男性。営業職の会社員。喉頭癌の診断を受けた。医師から、声帯への浸潤と両側の頸部リンパ節転移とがあり、治療法として喉頭全摘術、放射線照射および化学療法があることが説明された。翌週、妻と再度受診し治療方針を決めることとなった。"
                    Siken_monn(3) = "<! 0 $i0 ->患者は妻に伴われ受診し、病状から手術療法が勧められた。「手術で声が出なくなるなんて、どうしたらよいのだろう。仕事はできなくなるし」と不安そうである。妻は「夫は最近ふさぎ込み、よく眠れないようです。がんのことも、今の夫の状態も心配です」と話した。夫婦への対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098098 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->仰臥位で頸部をまっすぐにする"
                Kon_mon(1) = "<! 2 Off ->仰臥位で頸部を前屈位にする"
                Kon_mon(2) = "<! 3 Off ->側臥位で頸部を後屈位にする"
                Kon_mon(3) = "<! 4 Off ->腹臥位で頸部を横向きに回旋する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 98 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->53歳の男性。営業職の会社員。喉頭癌の診断を受けた。医師から、声帯への浸潤と両側の頸部リンパ節転移とがあり、治療法として喉頭全摘術、放射線照射および化学療法があることが説明された。翌週、妻と再度受診し治療方針を決めることとなった。"
                    Siken_monn(3) = "<! 0 $i0 ->その後患者は手術に同意し、喉頭全摘術と頸部リンパ節郭清術とが行われた。手術後の集中治療室での体位と頸部の固定法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098099 Then
            ' Choices 4 and 5 are On, so the tests on slots 3 and 4 append 4 and 5, giving "45".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->「汁物はストローで吸うと良いでしょう」"
                Kon_mon(1) = "<! 2 Off ->「飲み込むときに鼻をつまむと鼻への逆流が防げます」"
                Kon_mon(2) = "<! 3 Off ->「麺類は軟らかいので今までと同じように食べられます」"
                Kon_mon(3) = "<! 4 On ->「匂いがわかりにくくなるので味が異なって感じるかもしれません」"
                Kon_mon(4) = "<! 5 On ->「飲み込みに時間がかかるので、1日6回の分割食にする必要があります」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 99 $Kot 45 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->53歳の男性。営業職の会社員。喉頭癌の診断を受けた。医師から、声帯への浸潤と両側の頸部リンパ節転移とがあり、治療法として喉頭全摘術、放射線照射および化学療法があることが説明された。翌週、妻と再度受診し治療方針を決めることとなった。"
                    Siken_monn(3) = "<! 0 $i0 ->術後10日。瘻孔がないことが確認され食事が開始された。本人と妻は「気管孔が開いたままで食事することの注意点を、退院までにしっかり聞いておきたい」と話した。助言で適切なのはどれか。2つ選べ。"
                End If
            End If
        ElseIf mm = 2098100 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->突発性"
                Kon_mon(1) = "<! 2 On ->閉経後"
                Kon_mon(2) = "<! 3 Off ->廃用性"
                Kon_mon(3) = "<! 4 Off ->栄養性"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 100 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->65歳の女性。身長157cm、体重56kg。長女夫婦と2人の孫と2階家屋一戸建てに住んでいる。本人の部屋は2階にある。長女夫婦が共働きのため、孫の幼稚園の送迎や世話などで毎日忙しく過ごしている。1か月前の市の健康診査で骨密度の検査を受けたところ精査を勧められ、近医で骨粗鬆症と診断され、ビスホスホネート製剤の内服を開始した。"
                    Siken_monn(3) = "<! 0 $i0 ->骨粗鬆症のタイプで最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2098101 Then
            ' The fourth choice is On, giving "4". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->玄関の段差にスロープをつける"
                Kon_mon(1) = "<! 2 Off ->廊下の中央に厚いじゅうたんを敷く"
                Kon_mon(2) = "<! 3 Off ->トイレと風呂場に手すりを設置する"
                Kon_mon(3) = "<! 4 On ->階段と廊下に夜間の足元照明を設置する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 101 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->65歳の女性。身長157cm、体重56kg。長女夫婦と2人の孫と2階家屋一戸建てに住んでいる。本人の部屋は2階にある。長女夫婦が共働きのため、孫の幼稚園の送迎や世話などで毎日忙しく過ごしている。1か月前の市の健康診査で骨密度の検査を受けたところ精査を勧められ、近医で骨粗鬆症と診断され、ビスホスホネート製剤の内服を開始した。"
                    Siken_monn(3) = "<! 0 $i0 ->転倒予防のための環境調整で優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2098102 Then
            ' Five choices with On on choice 2, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->幼稚園の送迎を控える"
                Kon_mon(1) = "<! 2 On ->服薬を確実に継続する"
                Kon_mon(2) = "<! 3 Off ->毎日の縄跳びを始める"
                Kon_mon(3) = "<! 4 Off ->体幹の回旋運動を積極的に行う"
                Kon_mon(4) = "<! 5 Off ->ビタミンAを多く含む食品を積極的に摂取する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 102 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->65歳の女性。身長157cm、体重56kg。長女夫婦と2人の孫と2階家屋一戸建てに住んでいる。本人の部屋は2階にある。長女夫婦が共働きのため、孫の幼稚園の送迎や世話などで毎日忙しく過ごしている。1か月前の市の健康診査で骨密度の検査を受けたところ精査を勧められ、近医で骨粗鬆症と診断され、ビスホスホネート製剤の内服を開始した。"
                    Siken_monn(3) = "<! 0 $i0 ->骨折リスクを低減するための生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098103 Then
            ' Five choices with On on choice 4, giving "4". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->弟の意見"
                Kon_mon(1) = "<! 2 Off ->病院の方針"
                Kon_mon(2) = "<! 3 Off ->医師の判断"
                Kon_mon(3) = "<! 4 On ->本人のリビングウィル"
                Kon_mon(4) = "<! 5 Off ->公正な立場の第三者の判断"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 103 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->90歳の男性。1人暮らし。肺癌末期で病状の説明はされている。食欲不振と呼吸困難とで1週前に入院し、酸素2L/分と塩酸モルヒネを投与したが、食事がとれなくなり傾眠状態が続いていた。本日朝、脈拍100/分、血圧80/46mmHg、動脈血酸素飽和度（SpO2）85％となった。"
                    Siken_monn(3) = "<! 0 $i0 ->患者は今回の入院直後に「終末期は何も処置しないでほしい」とリビングウィルを医師に提出している。遠方から駆け付けた弟が「1秒でも長く生かしてもらいたい」と行った。今後のケア方法の決定で最も優先されるのはどれか。"
                End If
            End If
        ElseIf mm = 2098104 Then
            ' The fourth choice is On, giving "4". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->今後の見込みを説明する"
                Kon_mon(1) = "<! 2 Off ->ケアに参加できるよう支援する"
                Kon_mon(2) = "<! 3 Off ->誰か会わせたい人がいるか尋ねる"
                Kon_mon(3) = "<! 4 On ->安静のために静かに見守るよう指導する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 104 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->90歳の男性。1人暮らし。肺癌末期で病状の説明はされている。食欲不振と呼吸困難とで1週前に入院し、酸素2L/分と塩酸モルヒネを投与したが、食事がとれなくなり傾眠状態が続いていた。本日朝、脈拍100/分、血圧80/46mmHg、動脈血酸素飽和度（SpO2）85％となった。"
                    Siken_monn(3) = "<! 0 $i0 ->患者は今回の入院直後に「終末期は何も処置しないでほしい」とリビングウィルを医師に提出している。遠方から駆け付けた弟が「1秒でも長く生かしてもらいたい」と行った。弟への対応で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 2098105 Then
            ' Choice 2 is On, giving "2".
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->点滴静脈内注射を開始する"
                Kon_mon(1) = "<! 2 On ->弟とともに水を口から飲ませる"
                Kon_mon(2) = "<! 3 Off ->看護師が吸引しながら水を飲ませる"
                Kon_mon(3) = "<! 4 Off ->誤嚥のリスクがあるので水は控えるように説明する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 105 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    ' A line holding only the prefix still counts as non-empty, so the page loop
                    ' goes on to index 3. On the page it shows as an indented blank line.
                    Siken_monn(2) = "<! 0 $i0 ->"
                    Siken_monn(3) = "<! 0 $i0 ->患者は今回の入院直後に「終末期は何も処置しないでほしい」とリビングウィルを医師に提出している。遠方から駆け付けた弟が「1秒でも長く生かしてもらいたい」と行った。患者の意識が少し戻り「水が飲みたい」と言った。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098106 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->浮腫"
                Kon_mon(1) = "<! 2 Off ->頻脈"
                Kon_mon(2) = "<! 3 Off ->多呼吸"
                Kon_mon(3) = "<! 4 Off ->哺乳不良"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 106 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->在胎40週、3,100gで出生した新生児。胎児超音波検査で先天性心疾患を疑われていたが、検査の結果、ファロー四徴症と診断された。全身状態が良好であったため、外来通院で経過を観察することとなり1か月で退院した。"
                    Siken_monn(3) = "<! 0 $i0 ->生後5か月になり、ファロー四徴症に伴う症状を呈するようになってきた。乳児に認められない症状はどれか。"
                End If
            End If
        ElseIf mm = 2098107 Then
            ' The fourth choice is On, giving "4". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->乏尿"
                Kon_mon(1) = "<! 2 Off ->起坐呼吸"
                Kon_mon(2) = "<! 3 Off ->頻拍発作"
                Kon_mon(3) = "<! 4 On ->無酸素発作"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 107 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->在胎40週、3,100gで出生した新生児。胎児超音波検査で先天性心疾患を疑われていたが、検査の結果、ファロー四徴症と診断された。全身状態が良好であったため、外来通院で経過を観察することとなり1か月で退院した。"
                    Siken_monn(3) = "<! 0 $i0 ->2歳になり児は根治手術を受けることとなった。手術前に注意すべき症状はどれか。"
                End If
            End If
        ElseIf mm = 2098108 Then
            ' Choice 2 is On, giving "2". Two stem lines, indexes 1 and 2.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->入院による抜歯となる"
                Kon_mon(1) = "<! 2 On ->出血が止まりにくい"
                Kon_mon(2) = "<! 3 Off ->抜歯前に抗菌薬を内服する"
                Kon_mon(3) = "<! 4 Off ->特別な注意点はない"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 108 $Kot 2 $pm ->"
                    ' This branch has no opening instruction line, so the case text sits at index
                    ' 1 and the question at index 2. Lines are rendered purely by position.
                    Siken_monn(1) = "<! 0 $i0 ->在胎40週、3,100gで出生した新生児。胎児超音波検査で先天性心疾患を疑われていたが、検査の結果、ファロー四徴症と診断された。全身状態が良好であったため、外来通院で経過を観察することとなり1か月で退院した。"
                    Siken_monn(2) = "<! 0 $i0 ->根治手術が成功し、その後も外来受診が継続された。ある日母親から「乳歯が虫歯になり抜くことになりました。何か注意することがあれば事前に知りたいのですが」と小児科外来に電話があった。説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098109 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->子宮復古は順調である"
                Kon_mon(1) = "<! 2 Off ->創部感染の徴候がみられる"
                Kon_mon(2) = "<! 3 Off ->分娩の受け止めに問題がある"
                Kon_mon(3) = "<! 4 Off ->産褥日数に比べて進行性変化が遅い"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 109 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->30歳の初産婦。昨日20時に正常分娩した。今朝の観察では、体温37.1℃、脈拍72/分、血圧118/76mmHg。乳房緊満感（－）。乳管開口左右4、5本。子宮底臍高、子宮は硬く触れ、血性悪露中等量、後陣痛がみられる。会陰裂傷の縫合部痛があるが発赤はない。「昨夜は興奮してなかなか眠れなかった」と言う。"
                    Siken_monn(3) = "<! 0 $i0 ->健康状態のアセスメントで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098110 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->授乳回数"
                Kon_mon(1) = "<! 2 On ->児の抱き方"
                Kon_mon(2) = "<! 3 Off ->乳汁分泌状態"
                Kon_mon(3) = "<! 4 Off ->乳頭の傷の有無"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 110 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->30歳の初産婦。昨日20時に正常分娩した。今朝の観察では、体温37.1℃、脈拍72/分、血圧118/76mmHg。乳房緊満感（－）。乳管開口左右4、5本。子宮底臍高、子宮は硬く触れ、血性悪露中等量、後陣痛がみられる。会陰裂傷の縫合部痛があるが発赤はない。「昨夜は興奮してなかなか眠れなかった」と言う。"
                    Siken_monn(3) = "<! 0 $i0 ->産褥2日。母子同室を開始した。児が欲しがる様子をみせると授乳するが、うまく吸ってくれず児の口がすぐに乳頭からはずれてしまうという。乳房緊満はみられず、乳房の形態はⅡa型、乳頭の形は正常である。優先して確認すべきことはどれか。"
                End If
            End If
        ElseIf mm = 2098111 Then
            ' Choice 3 is On, giving "3". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->安静臥床を勧める"
                Kon_mon(1) = "<! 2 Off ->母子同室を中止する"
                Kon_mon(2) = "<! 3 On ->腹部マッサージを勧める"
                Kon_mon(3) = "<! 4 Off ->食事摂取量を減らすよう勧める"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 111 $Kot 3 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->30歳の初産婦。昨日20時に正常分娩した。今朝の観察では、体温37.1℃、脈拍72/分、血圧118/76mmHg。乳房緊満感（－）。乳管開口左右4、5本。子宮底臍高、子宮は硬く触れ、血性悪露中等量、後陣痛がみられる。会陰裂傷の縫合部痛があるが発赤はない。「昨夜は興奮してなかなか眠れなかった」と言う。"
                    Siken_monn(3) = "<! 0 $i0 ->産褥3日。分娩後排便が見られない。褥婦は「お腹が張った感じがするが授乳や子どもの世話が忙しくて、ゆっくりトイレに行けない」と言う。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098112 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->貧血がみられる"
                Kon_mon(1) = "<! 2 On ->体重の増加が過剰である"
                Kon_mon(2) = "<! 3 Off ->妊娠高血圧症候群である"
                Kon_mon(3) = "<! 4 Off ->子宮内胎児発育遅延のおそれがある"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 112 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->40歳の初産婦。妊娠34週0日。身長157cm、非妊時体重57kg。健康診査時72kg、子宮底長29cm、推定児体重2,100g。血圧128/80mmHg。尿蛋白（－）、尿糖（－）、Hb12.0g/dl、Ht37%。"
                    Siken_monn(3) = "<! 0 $i0 ->健康状態のアセスメントで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098113 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->妊娠体操を行う"
                Kon_mon(1) = "<! 2 On ->塩分を減らす"
                Kon_mon(2) = "<! 3 Off ->水分摂取を制限する"
                Kon_mon(3) = "<! 4 Off ->摂取エネルギーは2,500kcal/日とする"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 113 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->40歳の初産婦。妊娠34週0日。身長157cm、非妊時体重57kg。健康診査時72kg、子宮底長29cm、推定児体重2,100g。血圧128/80mmHg。尿蛋白（－）、尿糖（－）、Hb12.0g/dl、Ht37%。"
                    Siken_monn(3) = "<! 0 $i0 ->妊娠36週0日。体重74kg、子宮底長30cm、推定児体重2,250g。血圧142/90mmHg。尿蛋白＋、尿糖（－）、浮腫＋。尿回数は6回/日程度。「運動不足で体重が増えているような気がします」と言う。指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098114 Then
            ' Choices 3 and 5 are On, giving "35". Five list items and three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->早期産である"
                Kon_mon(1) = "<! 2 Off ->早期破水である"
                Kon_mon(2) = "<! 3 On ->分娩第1期である"
                Kon_mon(3) = "<! 4 Off ->胎児は第２頭位である"
                Kon_mon(4) = "<! 5 On ->胎児機能不全（胎児ジストレス）が推測される"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 114 $Kot 35 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->40歳の初産婦。妊娠34週0日。身長157cm、非妊時体重57kg。健康診査時72kg、子宮底長29cm、推定児体重2,100g。血圧128/80mmHg。尿蛋白（－）、尿糖（－）、Hb12.0g/dl、Ht37%。"
                    Siken_monn(3) = "<! 0 $i0 ->妊娠37週4日。破水し来院した。「病院に着いた頃から陣痛が始まったように感じます」と言う。胎児心拍の最良聴取部位は母体左下腹部。分娩監視装置を装着した結果、陣痛周期6分、胎児心音基線130bpm、遅発性一過性徐脈がみられる。子宮口3cm開大で、淡緑色の羊水流出がみられた。この状況のアセスメントで適切なのはどれか。2つ選べ。"
                End If
            End If
        ElseIf mm = 2098115 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->発熱の有無"
                Kon_mon(1) = "<! 2 On ->嘔吐の有無"
                Kon_mon(2) = "<! 3 Off ->母子関係"
                Kon_mon(3) = "<! 4 Off ->運動量"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 115 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->27歳の女性。職場が製造部門から事務職に配置換えとなり椅子に座っている時間が増えたため、太るのが心配で食事量を減らしていた。身長163cm、半年前の体重は48kg、現在38kgまで減少した。自分では体重のコントロールができず、母親に伴われ精神科病院に来院した。２か月間外来で治療を受けたが改善せずさらに1kg減少したため開放病棟に入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院5日。患者は、病棟内では穏やかに過ごし、出された食事も全量摂取していた。体重の増加は認められなかった。重要な観察項目はどれか。"
                End If
            End If
        ElseIf mm = 2098116 Then
            ' The fourth choice is On, giving "4". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->コミュニケーションスキル"
                Kon_mon(1) = "<! 2 Off ->サーカディアンリズム"
                Kon_mon(2) = "<! 3 Off ->ソーシャルサポート"
                Kon_mon(3) = "<! 4 On ->ボディイメージ"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 116 $Kot 4 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->27歳の女性。職場が製造部門から事務職に配置換えとなり椅子に座っている時間が増えたため、太るのが心配で食事量を減らしていた。身長163cm、半年前の体重は48kg、現在38kgまで減少した。自分では体重のコントロールができず、母親に伴われ精神科病院に来院した。２か月間外来で治療を受けたが改善せずさらに1kg減少したため開放病棟に入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->患者はデイルームで過ごすときは好んで他の痩せた患者と話をして過ごしていた。会話の内容は食物に関するものが多かった。この患者で最も障害されているのはどれか。"
                End If
            End If
        ElseIf mm = 2098117 Then
            ' Choice 1 is On, giving "1". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->「心配なことがあったら話してください」"
                Kon_mon(1) = "<! 2 Off ->「何か嫌いな食べ物があるのですか」"
                Kon_mon(2) = "<! 3 Off ->「頑張って食事をしましょう」"
                Kon_mon(3) = "<! 4 Off ->「気分転換してください」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 117 $Kot 1 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->27歳の女性。職場が製造部門から事務職に配置換えとなり椅子に座っている時間が増えたため、太るのが心配で食事量を減らしていた。身長163cm、半年前の体重は48kg、現在38kgまで減少した。自分では体重のコントロールができず、母親に伴われ精神科病院に来院した。２か月間外来で治療を受けたが改善せずさらに1kg減少したため開放病棟に入院した。"
                    Siken_monn(3) = "<! 0 $i0 ->入院8日。体重が増加しないため、医師からベッド上安静の指示が出された。食事が運ばれた際、患者は表情を曇らせ涙を流した。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2098118 Then
            ' Choice 2 is On, giving "2". Three stem lines.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->措置入院"
                Kon_mon(1) = "<! 2 On ->任意入院"
                Kon_mon(2) = "<! 3 Off ->医療保護入院"
                Kon_mon(3) = "<! 4 Off ->緊急措置入院"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 118 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->19歳の男性。大学生。両親と兄の4人家族。1か月前から自室で独語をしながら片脚跳びをしている。母親に注意されると「『これをやめたら人生ゲームに乗り遅れる。やめたらおまえの負けだ』と言う声が聞こえてくる」と言い、夜間も頻繁に行っていた。母親が早く寝るように言うと、殴りかかろうとしたこともあった。次第に、食事や睡眠がとれなくなり、父親と兄に伴われ精神科病院を受診した。父親と精神保健指定医とに説得され入院の勧めに応じた。"
                    Siken_monn(3) = "<! 0 $i0 ->入院形態はどれか。"
                End If
            End If
        ElseIf mm = 2098119 Then
            ' Choices 1 and 3 are On, giving "13". The On in the fifth slot is absent, so that
            ' test adds nothing.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 On ->「声が聞こえるのですね。つらいですね」"
                Kon_mon(1) = "<! 2 Off ->「誰が何と言っていますか。詳しく教えてください」"
                Kon_mon(2) = "<! 3 On ->「体が心配です。できるだけ休んでください」"
                Kon_mon(3) = "<! 4 Off ->「片脚跳びをやめても何事も起きないから大丈夫ですよ」"
                Kon_mon(4) = "<! 5 Off ->「声が言っていることは間違っていますよ」"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 119 $Kot 13 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->19歳の男性。大学生。両親と兄の4人家族。1か月前から自室で独語をしながら片脚跳びをしている。母親に注意されると「『これをやめたら人生ゲームに乗り遅れる。やめたらおまえの負けだ』と言う声が聞こえてくる」と言い、夜間も頻繁に行っていた。母親が早く寝るように言うと、殴りかかろうとしたこともあった。次第に、食事や睡眠がとれなくなり、父親と兄に伴われ精神科病院を受診した。父親と精神保健指定医とに説得され入院の勧めに応じた。"
                    Siken_monn(3) = "<! 0 $i0 ->患者は看護師に「声が聞こえてくると、どうしても片脚跳びをやってしまう」と訴えている。対応で適切なのはどれか。2つ選べ。"
                End If
            End If
        ElseIf mm = 2098120 Then
            ' Choice 2 is On, giving "2". This is the last key; any other mm falls through with
            ' every array still blank.
            Kon_bunrui = "状況設定問題"
            If com <> 2 Then
                Kon_mon(0) = "<! 1 Off ->このままだと隔離室に入室することになると伝える"
                Kon_mon(1) = "<! 2 On ->複数の看護師が病室に出向いて話を聞く"
                Kon_mon(2) = "<! 3 Off ->興奮を静めるためにタッチングをする"
                Kon_mon(3) = "<! 4 Off ->乱暴な振る舞いをしないよう注意する"
                If com <> 3 Then
                    Siken_monn(0) = "<! $Da 98 $mon 120 $Kot 2 $pm ->"
                    Siken_monn(1) = "<! 0 $i ->次の文を読み、問いに答えよ。"
                    Siken_monn(2) = "<! 0 $i0 ->19歳の男性。大学生。両親と兄の4人家族。1か月前から自室で独語をしながら片脚跳びをしている。母親に注意されると「『これをやめたら人生ゲームに乗り遅れる。やめたらおまえの負けだ』と言う声が聞こえてくる」と言い、夜間も頻繁に行っていた。母親が早く寝るように言うと、殴りかかろうとしたこともあった。次第に、食事や睡眠がとれなくなり、父親と兄に伴われ精神科病院を受診した。父親と精神保健指定医とに説得され入院の勧めに応じた。"
                    Siken_monn(3) = "<! 0 $i0 ->消灯後自室（個室）で片脚跳びを続けている患者に声をかけたところ、突然怒りだし、なだめようとするがゴミ箱を蹴るなどの攻撃性がエスカレートしてきた。対応で適切なのはどれか。"
                End If
            End If
        End If
        ' For com = 2 the category is the final return value, because the whole answer step below
        ' is skipped.
        kotae_itiran = Kon_bunrui
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' 解答　の　組　アルゴリズム
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++
        Dim Mojiretu_Saki As String
        ' Answer combination: the numbers of the correct choices as digits in slot order, such as
        ' "2" or "13", or the oNOr digits followed by "Or", such as "12Or".
        Dim Kotae_No_Kumi As String
        ' com = 2 leaves here. The stored combination and page from any earlier call are not
        ' touched.
        If com <> 2 Then

            ' Digits are appended in place, so the combination must start empty on each call.
            Kotae_No_Kumi = ""
            ' The first pass looks for On markers. A second pass looks for oNOr only when no On
            ' was found.
            Mojiretu_Saki = "On"
            ' Runs at most twice: once for On, and once more for oNOr when the first pass found
            ' nothing.
            Do
                '-- 1@のとき
                i = InStr(Kon_mon(0), Mojiretu_Saki)
                ' InStr returns a 1-based position or 0, so any occurrence of the marker in the
                ' choice string counts. Each slot is tested on its own, so several correct choices
                ' append several digits.
                If i > 0 Then Kotae_No_Kumi = Kotae_No_Kumi & "1"
                '-- 2@のとき
                i = InStr(Kon_mon(1), Mojiretu_Saki)
                ' Each of these five tests reuses i and overwrites the previous InStr position,
                ' since only the comparison with 0 matters.
                If i > 0 Then Kotae_No_Kumi = Kotae_No_Kumi & "2"
                '-- 3@のとき
                i = InStr(Kon_mon(2), Mojiretu_Saki)
                ' For 2098084 the slot 0 test has already added 1, and this test adds 3, giving
                ' "13".
                If i > 0 Then Kotae_No_Kumi = Kotae_No_Kumi & "3"
                '-- 4@のとき
                i = InStr(Kon_mon(3), Mojiretu_Saki)
                ' For 2098090 this test runs after slot 2 has already added 3, turning "3" into
                ' "34".
                If i > 0 Then Kotae_No_Kumi = Kotae_No_Kumi & "4"
                '-- 5@のとき
                i = InStr(Kon_mon(4), Mojiretu_Saki)
                ' Index 4 is blank for four-choice questions, and InStr on an empty string returns
                ' 0, so no stray 5 appears. Kon_mon(5) is never examined.
                If i > 0 Then Kotae_No_Kumi = Kotae_No_Kumi & "5"
                ' The oNOr pass always ends the loop and appends "Or", even when no choice carried
                ' oNOr. A question with neither marker, including an unknown mm, therefore yields
                ' exactly "Or".
                If Mojiretu_Saki = "oNOr" Then
                    ' For 1098098 the buffer holds "12" when this line runs and becomes "12Or".
                    Kotae_No_Kumi = Kotae_No_Kumi & "Or"
                    ' Leaving here skips the non-empty check below, which would also have exited,
                    ' since the buffer now ends in Or.
                    Exit Do
                End If
                ' At least one On choice was found, so the combination is final. Any oNOr markers
                ' in the same question are ignored.
                If Kotae_No_Kumi <> "" Then Exit Do
                ' Switches to the second pass. oNOr contains no On substring, so oNOr choices were
                ' not counted in the first pass.
                Mojiretu_Saki = "oNOr"
            Loop
            ' For com = 3 this is the final return value. In the full mode it is replaced by the
            ' page below.
            kotae_itiran = Kotae_No_Kumi
            ' Stored before the com = 3 check, so both com = 3 and the full mode update the stored
            ' combination.
            Siken_Kotae = Kotae_No_Kumi    '  -- 解答　の　組　めもり　にってい

            '+++++++++++++++++++++++++++++++++++++++++++++++++++++
            ' 問題文と解答記述　作成　html　共通
            '+++++++++++++++++++++++++++++++++++++++++++++++++++++
            If com <> 3 Then
                ' The page buffer reuses Mojiretu_Saki, which no longer holds a marker. The header
                ' line goes first, ahead of the html tag, as a hidden "<!" comment.
                Mojiretu_Saki = Siken_monn(0) & vbCrLf
                ' The title is empty. The font, bold and paragraph tags opened next stay open
                ' around the whole body and are closed together at the end.
                Mojiretu_Saki = Mojiretu_Saki & "<html><head><title></title></head><body>" & vbCrLf
                ' The font face is full-width text inside @ quotes. After the final Replace it
                ' reads face="ＭＳ ゴシック".
                Mojiretu_Saki = Mojiretu_Saki & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
                ' Sets a 150% line height. The rule is wrapped in <!-- -->, and the quotes are
                ' written as @ like everywhere else, to be converted later.
                Mojiretu_Saki = Mojiretu_Saki & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf
                ' Question lines start at index 1, because index 0 has already been written as the
                ' header.
                For i = 1 To 5
                    ' Stops at the first empty line, so question lines must be contiguous from
                    ' index 1. An empty slot in the middle hides every line after it.
                    If Siken_monn(i) = "" Then Exit For
                    ' Each paragraph is indented with an ideographic space and followed by a <BR>.
                    Mojiretu_Saki = Mojiretu_Saki & "　" & Siken_monn(i) & vbCrLf
                    ' A <BR> follows every stem line, so three stem lines produce three line
                    ' breaks before the choices.
                    Mojiretu_Saki = Mojiretu_Saki & "<BR>" & vbCrLf
                Next
                '-- 解答記述　に　イメージ　が　ないとき
                i = InStr(Kon_mon(0), "$oi")
                ' The layout is chosen from choice 1 alone. If that string contains the $oi image
                ' placeholder, all choices use the block layout. The test is on $oi, not on the
                ' $zu tag.
                If i = 0 Then
                    '-- 解答記述　-- $zu　が　ない
                    Mojiretu_Saki = Mojiretu_Saki & "<ol>" & vbCrLf
                    ' Text choices become list items. The <ol> supplies the visible numbers 1 to
                    ' 5, so the n inside each hidden prefix is not what the reader sees.
                    For i = 0 To 5
                        ' Stops at the first empty choice, so choices must fill the slots from
                        ' index 0 with no gaps.
                        If Kon_mon(i) = "" Then Exit For
                        ' Each item holds the whole choice string, hidden prefix included. The
                        ' browser hides the prefix, and the ideographic space before it shows as
                        ' indentation.
                        Mojiretu_Saki = Mojiretu_Saki & "<li>　" & Kon_mon(i) & vbCrLf
                    Next
                    ' The list is closed even when no choice was filled, as for an unknown key,
                    ' which leaves an empty <ol></ol>.
                    Mojiretu_Saki = Mojiretu_Saki & "</ol>" & vbCrLf
                Else
                    '-- 解答記述　-- $zu　が　ある
                    Mojiretu_Saki = Mojiretu_Saki & "<BR>" & vbCrLf
                    ' Picture choices get a visible number line above each image, since there is
                    ' no list to number them.
                    For i = 0 To 5
                        ' Uses the same stopping rule as the list branch, so a picture question
                        ' with four images gets the labels 1. to 4. and stops at the blank index
                        ' 4.
                        If Kon_mon(i) = "" Then Exit For
                        ' Mid picks the label by index: i = 0 gives "1" and i = 4 gives "5". i = 5
                        ' would return an empty string, so a sixth choice would get no label.
                        Mojiretu_Saki = Mojiretu_Saki & Mid("12345", i + 1, 1) & ".　<BR>" & vbCrLf
                        ' clear=all makes the next label start below the image rather than beside
                        ' it.
                        Mojiretu_Saki = Mojiretu_Saki & Kon_mon(i) & " <BR clear=@all@><BR>" & vbCrLf
                    Next
                End If
                ' A trailing break and an ideographic space end the body before the closing tags.
                Mojiretu_Saki = Mojiretu_Saki & "<BR>　" & vbCrLf
                ' Closing tags mirror the order opened at the top. Two substitutions follow: $oi
                ' becomes the working directory, then every @ becomes a double quote. Because the
                ' path is inserted first, an @ in the directory path is also turned into a quote,
                ' as is any @ in question or choice text.
                Mojiretu_Saki = Mojiretu_Saki & "</p></B></font></body></html>" & vbCrLf
                '-- イメージ　のフオルダーms名づける
                Mojiretu_Saki = Replace(Mojiretu_Saki, "$oi", drt)
                '-- @　　->　“　へ　置き換え
                Mojiretu_Saki = Replace(Mojiretu_Saki, "@", Chr(34))
                ' The page replaces the combination as the return value. The combination is still
                ' held in Siken_Kotae.
                kotae_itiran = Mojiretu_Saki
                ' Stored only in the full mode; com = 3 leaves the previous page in place.
                Siken_naiyo = Mojiretu_Saki
            End If
        End If

        ' Return summary: com = 2 gives the category ("?" for an unknown mm), com = 3 gives the
        ' combination, and any other value gives the HTML page.
        c_098_kango_kokusi = kotae_itiran
    End Function
End Module
