''' <summary>
''' Holds the question table for exam 97 and turns one question number into its category, its answer
''' digits and an HTML page.
''' </summary>
Module c_m_00_kango_
    '----------------------------------------------------------------------------------------
    'ファンクション
    'パラメータ
    '     Com  : 動作指定
    '     ｍｍ   : Ｎｏ

    Public Function c_097_kango_kokusi(ByVal com As Long, _
                         ByVal mm As Long, ByVal St As String) As String
        '----------------------------------------------------------------------------------------
        Dim s1 As String
        ' St0 first holds the category and is later reused to build the page, so for a full page
        ' the category is no longer returned.
        Dim St0 As String
        ' Reused as loop counter, InStr result and slot index; each use sets it before reading it.
        Dim i As Long

        ' ss(0) to ss(3) hold the four choices in display order. ss(4) and ss(5) stay empty, and
        ' the first empty slot ends the choice list.
        Dim ss(5) As String
        ' fl(0) holds the tag line and fl(1) onward the stem lines. Only fl(0) to fl(5) are ever
        ' read.
        Dim fl(9) As String 'フレーム文字列

        ' Substituted for every "$oi" in the finished page.
        Dim oi_name As String

        ' Read once at the start of each call, so image paths follow the process's current
        ' directory at that moment, which can differ from the program's own folder.
        oi_name = System.IO.Directory.GetCurrentDirectory

        ' Always overwritten at the end of the lookup, because the result is reassigned from St0
        ' after the If chain.
        c_097_kango_kokusi = "?"
        ' Stays "?" when mm matches no question; with com = 2 that is what the caller gets back.
        St0 = "?"

        ' Only slots 0 to 5 are cleared. fl(6) to fl(9) stay Nothing, which VB's string = treats
        ' as equal to "", and they are never read anyway.
        For i = 0 To 5   'メニューのクリア
            ' Each call starts with these local arrays, so no text carries over between calls.
            ' Branches set only ss(0) to ss(3), which leaves ss(4) and ss(5) empty. That empty
            ' ss(4) is what stops the answer scan and both choice loops after the fourth choice.
            ss(i) = ""
            ' A question with one stem line leaves fl(2) empty, so the page loop stops there. A
            ' question that sets up to fl(4) stops at fl(5).
            fl(i) = ""
        Next

        '------------------------------------------------------------------------(97 午前)
        If mm = 1097001 Then
            ' Morning questions 1 to 30 are 必修問題. Each block sets the category whatever com is,
            ' sets the choices only when com is not 2, and sets the stem only when com is also not
            ' 3.
            St0 = "必修問題"
            ' com = 2 stops here, so only the category is available.
            If com <> 2 Then
                ' The word On or Off after the choice number marks the expected answer. Exactly
                ' one On per question gives a one-digit answer, for example "3" here.
                ss(0) = "<! 1 Off ->肺　炎"
                ss(1) = "<! 2 Off ->脳血管疾患"
                ss(2) = "<! 3 On ->悪性新生物"
                ss(3) = "<! 4 Off ->不慮の事故"
                ' com = 3 stops here: the answer is found from ss, but no stem is loaded and no
                ' page is built.
                If com <> 3 Then
                    ' The fl(0) tags repeat mm in $no, the question number in $mon and the On
                    ' choice in $Kot. Here that is $mon 1, $Kot 3, $no 1097001, with ss(2) marked
                    ' On.
                    fl(0) = "<! $Da 97 $am $mon 1 $Kot 3 $no 1097001 ->"
                    ' Stem lines go in fl(1) upward with no gaps, because the page loop stops at
                    ' the first empty line.
                    fl(1) = "<! 0 ->我が国の平成１７年（２００５年）の死因順位の第１位はどれか。"
                End If
            End If
        ElseIf mm = 1097002 Then
            ' Example: with com = 2 the call returns 必修問題. With com = 3 it returns "3", because
            ' only ss(2) carries On, which agrees with $Kot 3 in fl(0).
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->６５年"
                ss(1) = "<! 2 Off ->７５年"
                ss(2) = "<! 3 On ->８５年"
                ss(3) = "<! 4 Off ->９５年"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 2 $Kot 3 $no 1097002 ->"
                    fl(1) = "<! 0 ->我が国の平成１７年（２００５年）の女性の平均寿命に最も近いのはどれか。"
                End If
            End If
        ElseIf mm = 1097003 Then
            ' Only ss(1) is marked On, so the answer scan adds "2" and stops after the first pass.
            ' The result is "2", the same digit as $Kot 2.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->髄膜炎"
                ss(1) = "<! 2 On ->虚血性心疾患"
                ss(2) = "<! 3 Off ->関節リウマチ"
                ss(3) = "<! 4 Off ->アルツハイマー病"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 3 $Kot 2 $no 1097003 ->"
                    fl(1) = "<! 0 ->生活習慣病はどれか。"
                End If
            End If
        ElseIf mm = 1097004 Then
            ' The answer is "2" from ss(1). The text of ss(3) starts with its own full-width
            ' space, so in the list it shows one more space of indent than the other choices.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->骨　折"
                ss(1) = "<! 2 On ->じん肺"
                ss(2) = "<! 3 Off ->高血圧症"
                ss(3) = "<! 4 Off ->　パーキンソン病"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 4 $Kot 2 $no 1097004 ->"
                    fl(1) = "<! 0 ->職業性疾病はどれか。"
                End If
            End If
        ElseIf mm = 1097005 Then
            ' With com = 3 the result is "4": ss(0) to ss(2) hold Off and do not match "On", and
            ' ss(3) does.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->１４歳以下"
                ss(1) = "<! 2 Off ->１５～４４歳"
                ss(2) = "<! 3 Off ->４５～６４歳"
                ss(3) = "<! 4 On ->６５歳以上"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 5 $Kot 4 $no 1097005 ->"
                    fl(1) = "<! 0 ->我が国の平成１５年（２００３年）の１人当たり医療費が最も高い年齢階級はどれか。"
                End If
            End If
        ElseIf mm = 1097006 Then
            ' The On marker in ss(3) gives "4". As in 1097004, the text of ss(3) starts with a
            ' full-width space, which adds to the one the list puts before each choice.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->安　全"
                ss(1) = "<! 2 Off ->自　尊"
                ss(2) = "<! 3 Off ->所　属"
                ss(3) = "<! 4 On ->　自己実現"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 6 $Kot 4 $no 1097006 ->"
                    fl(1) = "<! 0 ->マズローの基本的欲求階層で最上位の欲求はどれか。"
                End If
            End If
        ElseIf mm = 1097007 Then
            ' The marked choice is the first slot, so the scan adds "1" and the second pass never
            ' runs. A com = 3 call returns "1".
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->う　歯"
                ss(1) = "<! 2 Off ->肥満傾向"
                ss(2) = "<! 3 Off ->心電図異常"
                ss(3) = "<! 4 Off ->裸眼視力１.０未満"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 7 $Kot 1 $no 1097007 ->"
                    fl(1) = "<! 0 ->我が国の平成１７年（２００５年）の児童の疾病・異常被患率で最も多いのはどれか。"
                End If
            End If
        ElseIf mm = 1097008 Then
            ' Answer digit "2" from ss(1). The stem is a single fl line, so the page loop exits
            ' when it reaches fl(2).
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->分離不安"
                ss(1) = "<! 2 On ->第二次性徴"
                ss(2) = "<! 3 Off ->第一次反抗期"
                ss(3) = "<! 4 Off ->ギャングエイジ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 8 $Kot 2 $no 1097008 ->"
                    fl(1) = "<! 0 ->思春期の特徴はどれか。"
                End If
            End If
        ElseIf mm = 1097009 Then
            ' ss(0) holds the On marker, giving "1" to match $Kot 1. Only fl(1) holds stem text.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->性ホルモン"
                ss(1) = "<! 2 Off ->成長ホルモン"
                ss(2) = "<! 3 Off ->甲状腺ホルモン"
                ss(3) = "<! 4 Off ->副腎皮質ホルモン"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 9 $Kot 1 $no 1097009 ->"
                    fl(1) = "<! 0 ->女性の更年期障害に最も関与するのはどれか。"
                End If
            End If
        ElseIf mm = 1097010 Then
            ' Result "3" from ss(2). The choice texts are full sentences ending in 。, and they are
            ' written into the list unchanged.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->歩幅が広くなる。"
                ss(1) = "<! 2 Off ->後傾姿勢になる。"
                ss(2) = "<! 3 On ->すり足歩行になる。"
                ss(3) = "<! 4 Off ->上肢の振りが大きくなる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 10 $Kot 3 $no 1097010 ->"
                    fl(1) = "<! 0 ->高齢者に現れやすい歩行の特徴はどれか。"
                End If
            End If
        ElseIf mm = 1097011 Then
            ' The answer scan yields "1" from ss(0). With com = 2 only 必修問題 comes back and ss is
            ' never filled.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->生体防御"
                ss(1) = "<! 2 Off ->血液凝固"
                ss(2) = "<! 3 Off ->酵素の運搬"
                ss(3) = "<! 4 Off ->ホルモンの運搬"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 11 $Kot 1 $no 1097011 ->"
                    fl(1) = "<! 0 ->白血球の働きはどれか。"
                End If
            End If
        ElseIf mm = 1097012 Then
            ' These choices are short Latin letter codes. None of them contains the two letters
            ' "On", so only the marker in ss(2) matches and the result is "3".
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->IgA"
                ss(1) = "<! 2 Off ->IgE"
                ss(2) = "<! 3 On ->IgG"
                ss(3) = "<! 4 Off ->IgM"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 12 $Kot 3 $no 1097012 ->"
                    fl(1) = "<! 0 ->健康な成人の血液中に最も多い抗体はどれか。"
                End If
            End If
        ElseIf mm = 1097013 Then
            ' "1" from ss(0). This is a one-line stem, so the page has a single indented stem line
            ' before the list.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->酸素飽和度"
                ss(1) = "<! 2 Off ->動脈血酸素分圧"
                ss(2) = "<! 3 Off ->ヘマトクリット値"
                ss(3) = "<! 4 Off ->ヘモグロビン濃度"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 13 $Kot 1 $no 1097013 ->"
                    fl(1) = "<! 0 ->血液中の総ヘモグロビンに対する酸素化ヘモグロビンの割合を表すのはどれか。"
                End If
            End If
        ElseIf mm = 1097014 Then
            ' ss(0) is marked, giving "1". The text of ss(2) is a single character, which the list
            ' shows like any other choice.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->大　脳"
                ss(1) = "<! 2 Off ->小　脳"
                ss(2) = "<! 3 Off ->橋"
                ss(3) = "<! 4 Off ->延　髄"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 14 $Kot 1 $no 1097014 ->"
                    fl(1) = "<! 0 ->言語中枢があるのはどれか。"
                End If
            End If
        ElseIf mm = 1097015 Then
            ' Result "4" from ss(3), the same as $Kot 4.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->泡沫状"
                ss(1) = "<! 2 Off ->アルカリ性"
                ss(2) = "<! 3 Off ->アンモニア臭"
                ss(3) = "<! 4 On ->コーヒー残渣様"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 15 $Kot 4 $no 1097015 ->"
                    fl(1) = "<! 0 ->胃潰瘍の患者にみられる少量の吐血の特徴はどれか。"
                End If
            End If
        ElseIf mm = 1097016 Then
            ' ss(3) holds On, so a com = 3 call returns "4" and leaves Siken_Kotae set to "4".
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->虫垂炎"
                ss(1) = "<! 2 Off ->胆石症"
                ss(2) = "<! 3 Off ->イレウス"
                ss(3) = "<! 4 On ->十二指腸潰瘍"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 16 $Kot 4 $no 1097016 ->"
                    fl(1) = "<! 0 ->空腹時の腹痛を特徴とする疾患はどれか。"
                End If
            End If
        ElseIf mm = 1097017 Then
            ' "1" from ss(0). The scan stops after the first pass because buf_kotae is no longer
            ' empty.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->適度な運動"
                ss(1) = "<! 2 Off ->努責の禁止"
                ss(2) = "<! 3 Off ->腹部の温罨法"
                ss(3) = "<! 4 Off ->残留渣食品の摂取"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 17 $Kot 1 $no 1097017 ->"
                    fl(1) = "<! 0 ->弛緩性便秘予防の指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097018 Then
            ' The answer is "1". Choices 1 to 3 contain a full-width space inside the word, which
            ' is part of the text and is shown as written.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->動　悸"
                ss(1) = "<! 2 Off ->発　熱"
                ss(2) = "<! 3 Off ->黄　疸"
                ss(3) = "<! 4 Off ->感覚過敏"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 18 $Kot 1 $no 1097018 ->"
                    fl(1) = "<! 0 ->鉄欠乏性貧血でみられる症状はどれか。"
                End If
            End If
        ElseIf mm = 1097019 Then
            ' ss(3) is On, giving "4".
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->アスピリン"
                ss(1) = "<! 2 Off ->テオフィリン"
                ss(2) = "<! 3 Off ->リン酸コデイン"
                ss(3) = "<! 4 On ->ニトログリセリン"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 19 $Kot 4 $no 1097019 ->"
                    fl(1) = "<! 0 ->狭心症発作時に使用するのはどれか。"
                End If
            End If
        ElseIf mm = 1097020 Then
            ' Result "3" from ss(2). The A and B in the choice texts are Latin capitals, and no
            ' choice contains "On" apart from the marker.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->結核"
                ss(1) = "<! 2 Off ->A型肝炎"
                ss(2) = "<! 3 On ->B型肝炎"
                ss(3) = "<! 4 Off ->インフルエンザ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 20 $Kot 3 $no 1097020 ->"
                    fl(1) = "<! 0 ->血液感染するのはどれか。"
                End If
            End If
        ElseIf mm = 1097021 Then
            ' ss(2) carries On, so the answer is "3".
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->脱　毛"
                ss(1) = "<! 2 Off ->難　聴"
                ss(2) = "<! 3 On ->不整脈"
                ss(3) = "<! 4 Off ->呼吸抑制"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 21 $Kot 3 $no 1097021 ->"
                    fl(1) = "<! 0 ->ジギタリス中毒の症状はどれか。"
                End If
            End If
        ElseIf mm = 1097022 Then
            ' "3" from ss(2), the same as $Kot 3 in fl(0).
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->ペニシリン"
                ss(1) = "<! 2 Off ->インスリン"
                ss(2) = "<! 3 On ->アルファリン"
                ss(3) = "<! 4 Off ->プレドニゾロン"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 22 $Kot 3 $no 1097022 ->"
                    fl(1) = "<! 0 ->出血傾向のある患者に禁忌なのはどれか。"
                End If
            End If
        ElseIf mm = 1097023 Then
            ' ss(1) is marked, giving "2". The lowercase "cm" in each choice cannot match the
            ' case-sensitive "On" under the default comparison.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->２０cm"
                ss(1) = "<! 2 On ->１４cm"
                ss(2) = "<! 3 Off ->９cm"
                ss(3) = "<! 4 Off ->５cm"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 23 $Kot 2 $no 1097023 ->"
                    fl(1) = "<! 0 ->成人の血圧測定に用いる上腕用マンシェットの幅はどれか。"
                End If
            End If
        ElseIf mm = 1097024 Then
            ' Result "3" from ss(2). One stem line, then the four-item list.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->身体を揺さぶる。"
                ss(1) = "<! 2 Off ->対光反射を見る。"
                ss(2) = "<! 3 On ->患者に呼びかける。"
                ss(3) = "<! 4 Off ->痛み刺激を与える。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 24 $Kot 3 $no 1097024 ->"
                    fl(1) = "<! 0 ->意識レベルの観察で最初に行うのはどれか。"
                End If
            End If
        ElseIf mm = 1097025 Then
            ' Answer "1" from ss(0). In the image layout the page writes "1.", "2.", "3." and "4."
            ' above the pictures, in slot order.
            St0 = "必修問題"
            If com <> 2 Then
                ' These choices are pictures. Because ss(0) contains "$oi", the page switches to
                ' the image layout with typed number labels instead of a list.
                ss(0) = "<! 1 On $zu -><IMG SRC=@$oi\097\097am025_0.jpg@ align=@center@ >"
                ' The file names end in _0 to _3, the same as the slot index. The label written
                ' above each picture comes from that index, so _1 is shown as "2.".
                ss(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am025_1.jpg@ align=@center@ >"
                ss(2) = "<! 3 Off $zu -><IMG SRC=@$oi\097\097am025_2.jpg@ align=@center@ >"
                ss(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am025_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 25 $Kot 1 $no 1097025 ->"
                    fl(1) = "<! 0 ->感染性医療廃棄物の廃棄容器に表示するマークの形はどれか。"
                End If
            End If
        ElseIf mm = 1097026 Then
            ' ss(2) holds On, giving "3".
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->膝胸位"
                ss(1) = "<! 2 Off ->腹臥位"
                ss(2) = "<! 3 On ->半坐位"
                ss(3) = "<! 4 Off ->シムス位"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 26 $Kot 3 $no 1097026 ->"
                    fl(1) = "<! 0 ->成人の経鼻経管栄養法の体位で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097027 Then
            ' The answer is "4" from ss(3).
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->皮下注射"
                ss(1) = "<! 2 Off ->経口与薬"
                ss(2) = "<! 3 Off ->直腸内与薬"
                ss(3) = "<! 4 On ->静脈内注射"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 27 $Kot 4 $no 1097027 ->"
                    fl(1) = "<! 0 ->薬物の効果発現が最も速い与薬方法はどれか。"
                End If
            End If
        ElseIf mm = 1097028 Then
            ' ss(1) is marked, so the result is "2".
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->食堂での食事"
                ss(1) = "<! 2 On ->ライターの使用"
                ss(2) = "<! 3 Off ->携帯電話の使用"
                ss(3) = "<! 4 Off ->エレベーターでの移動"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 28 $Kot 2 $no 1097028 ->"
                    fl(1) = "<! 0 ->酸素吸入中に禁止するのはどれか。"
                End If
            End If
        ElseIf mm = 1097029 Then
            ' Result "4" from ss(3), the same as $Kot 4.
            St0 = "必修問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->気胸"
                ss(1) = "<! 2 Off ->皮下気腫"
                ss(2) = "<! 3 Off ->肺塞栓症"
                ss(3) = "<! 4 On ->低酸素血症"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 29 $Kot 4 $no 1097029 ->"
                    fl(1) = "<! 0 ->気管内吸引時に起こしやすい合併症はどれか。"
                End If
            End If
        ElseIf mm = 1097030 Then
            ' Answer "2" from ss(1), the choice showing ②.
            St0 = "必修問題"
            If com <> 2 Then
                ' These choices are text, so the <ol> list puts its own numbers 1 to 4 in front of
                ' the circled digits.
                ss(0) = "<! 1 Off ->①"
                ss(1) = "<! 2 On ->②"
                ss(2) = "<! 3 Off ->③"
                ss(3) = "<! 4 Off ->④"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 30 $Kot 2 $no 1097030 ->"
                    fl(1) = "<! 0 ->胸骨圧迫心臓マッサージで手を置く位置はどれか。"
                    ' The picture belongs to the stem and goes into an fl line. ss(0) has no
                    ' "$oi", so the choices still render as a normal list.
                    fl(2) = "<! 0 2 $zu -><IMG SRC=@$oi\097\097am030_B.jpg@ align=@center@ >"
                End If
            End If
        ElseIf mm = 1097031 Then
            ' From morning question 31 to 150 the category is 一般問題.
            St0 = "一般問題"
            ' First 一般問題 block. With com = 2 the category returned changes from 必修問題 to 一般問題. With
            ' com = 3 the answer here is "1", from ss(0).
            If com <> 2 Then
                ss(0) = "<! 1 On ->血糖値上昇"
                ss(1) = "<! 2 Off ->腎機能障害"
                ss(2) = "<! 3 Off ->白血球減少"
                ss(3) = "<! 4 Off ->菌交代現象"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 31 $Kot 1 $no 1097031 ->"
                    fl(1) = "<! 0 ->副腎皮質ステロイド薬の副作用はどれか。"
                End If
            End If
        ElseIf mm = 1097032 Then
            ' ss(1) is On, giving "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->麻酔の覚醒直後から始まる。"
                ss(1) = "<! 2 On ->症状は一過性・変動性である。"
                ss(2) = "<! 3 Off ->発症頻度は年齢と無関係である。"
                ss(3) = "<! 4 Off ->手術後の経過不良が主な原因である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 32 $Kot 2 $no 1097032 ->"
                    fl(1) = "<! 0 ->術後せん妄で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097033 Then
            ' Result "3" from ss(2). The long dashes in each choice are ordinary text and do not
            ' change the list layout.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->頸静脈の怒張───中心静脈圧の低下"
                ss(1) = "<! 2 Off ->心尖拍動部の左方移動───右心室肥大"
                ss(2) = "<! 3 On ->拡張期心雑音───弁の障害"
                ss(3) = "<! 4 Off ->大腿動脈拍動の減弱───レイノー現象"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 33 $Kot 3 $no 1097033 ->"
                    fl(1) = "<! 0 ->心血管系の症状とアセスメントの組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097034 Then
            ' The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->つつが虫病──真　菌"
                ss(1) = "<! 2 On ->帯状疱疹───ウイルス"
                ss(2) = "<! 3 Off ->伝染性腸炎──リケッチア"
                ss(3) = "<! 4 Off ->オウム病───スピロヘータ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 34 $Kot 2 $no 1097034 ->"
                    fl(1) = "<! 0 ->感染症と病原体の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097035 Then
            ' ss(2) carries On, so a com = 3 call returns "3".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->中年女性に多い。"
                ss(1) = "<! 2 Off ->痛風結節は痛みを伴う。"
                ss(2) = "<! 3 On ->発作は飲酒で誘発される。"
                ss(3) = "<! 4 Off ->高カルシウム血症が要因である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 35 $Kot 3 $no 1097035 ->"
                    fl(1) = "<! 0 ->痛風で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097036 Then
            ' "2" from ss(1). Only the marker is searched, and the katakana drug names cannot
            ' match the Latin "On".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->モルヒネ"
                ss(1) = "<! 2 On ->アトロピン"
                ss(2) = "<! 3 Off ->ジアゼパム"
                ss(3) = "<! 4 Off ->ペンタゾシン"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 36 $Kot 2 $no 1097036 ->"
                    fl(1) = "<! 0 ->麻酔前投薬で気管支粘膜からの分泌抑制を目的に使用するのはどれか。"
                End If
            End If
        ElseIf mm = 1097037 Then
            ' Result "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->抗ヒスタミン薬──眠　気"
                ss(1) = "<! 2 Off ->スルホニル尿素薬──咳　嗽"
                ss(2) = "<! 3 Off ->非ステロイド抗炎症薬──骨粗鬆症"
                ss(3) = "<! 4 Off ->アンジオテンシン変換酵素阻害薬──尿　閉"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 37 $Kot 1 $no 1097037 ->"
                    fl(1) = "<! 0 ->薬とその副作用の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097038 Then
            ' Unlike the other blocks, the markers in this question read $oFFOr, $oNOr and $oNOn,
            ' and fl(0) lists $Kot 4or2.
            St0 = "一般問題"
            If com <> 2 Then
                ' Under VB's default binary comparison, the first pass finds "On" only in "$oNOn"
                ' in ss(3), in its last two letters. The result is therefore "4". The "oNOr" pass,
                ' which would have matched ss(1), never runs. Only ss is searched for the answer,
                ' never the $Kot tag.
                ss(0) = "<! 1 $oFFOr ->白内障"
                ss(1) = "<! 2 $oNOr ->ドライアイ"
                ss(2) = "<! 3 $oFFOr ->ぶどう膜炎"
                ss(3) = "<! 4 $oNOn ->アメーバ性角膜炎"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 38 $Kot 4or2 $no 1097038 ->"
                    fl(1) = "<! 0 ->コンタクトレンズの使用に関連して起こり得るのはどれか。"
                End If
            End If
        ElseIf mm = 1097039 Then
            ' The answer is "3" from ss(2). This stem has three fl lines, the last one the
            ' picture, so the loop stops at fl(4).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->めまい"
                ss(1) = "<! 2 Off ->意識消失"
                ss(2) = "<! 3 On ->脈拍欠損"
                ss(3) = "<! 4 Off ->血圧低下"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 39 $Kot 3 $no 1097039 ->"
                    fl(1) = "<! 0 ->モニター心電図は規則正しかったが、１分前から図のような波形がみられた。"
                    fl(2) = "<! 0 ->自覚・他覚症状で考えられるのはどれか。"
                    ' The stem picture follows two text lines, so it uses fl(3). fl lines must
                    ' stay contiguous from fl(1).
                    fl(3) = "<! 0 2 $zu -><IMG SRC=@$oi\097\097am039_B.jpg@ align=@center@ >"
                End If
            End If
        ElseIf mm = 1097040 Then
            ' ss(3) is On, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->男性の悪性新生物死亡数で第１位である。"
                ss(1) = "<! 2 Off ->発生部位では直腸癌の割合が増加している。"
                ss(2) = "<! 3 Off ->食物繊維摂取量を減らすことが予防に有効である。"
                ss(3) = "<! 4 On ->便潜血反応２日法を一次スクリーニングに用いる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 40 $Kot 4 $no 1097040 ->"
                    fl(1) = "<! 0 ->大腸癌で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097041 Then
            ' Result "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->閉　経"
                ss(1) = "<! 2 Off ->クッシング病"
                ss(2) = "<! 3 On ->甲状腺機能亢進症"
                ss(3) = "<! 4 Off ->ネフローゼ症候群"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 41 $Kot 3 $no 1097041 ->"
                    fl(1) = "<! 0 ->血清総コレステロール値が低下するのはどれか。"
                End If
            End If
        ElseIf mm = 1097042 Then
            ' The answer is "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->骨量は増加する。"
                ss(1) = "<! 2 Off ->血中リン値は上昇する。"
                ss(2) = "<! 3 Off ->血中カルシウム値は低下する。"
                ss(3) = "<! 4 On ->尿中カルシウム排泄量は増加する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 42 $Kot 4 $no 1097042 ->"
                    fl(1) = "<! 0 ->原発性上皮小体（副甲状腺）機能亢進症で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097043 Then
            ' "4" from ss(3), the same as $Kot 4.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->蝶形紅斑──強皮症"
                ss(1) = "<! 2 Off ->口腔粘膜色素沈着──肝硬変"
                ss(2) = "<! 3 Off ->手掌紅斑──アジソン病"
                ss(3) = "<! 4 On ->紫　斑──血小板減少症"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 43 $Kot 4 $no 1097043 ->"
                    fl(1) = "<! 0 ->皮膚病変とその原因となる疾患の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097044 Then
            ' ss(3) is marked, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->カンジダ腟炎───水様性"
                ss(1) = "<! 2 Off ->老人性腟炎───チーズ状"
                ss(2) = "<! 3 Off ->非特異性腟炎──白色無臭性"
                ss(3) = "<! 4 On ->トリコモナス腟炎──泡沫状漿液性"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 44 $Kot 4 $no 1097044 ->"
                    fl(1) = "<! 0 ->腟炎と分泌物の性状との組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097045 Then
            ' Result "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->平均世帯員数が増加している。"
                ss(1) = "<! 2 Off ->高齢者世帯は１人暮らし世帯が最も多い。"
                ss(2) = "<! 3 On ->母子世帯になった理由の半数以上が離婚である。"
                ss(3) = "<! 4 Off ->養護施設への入所理由の多くは父母の死である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 45 $Kot 3 $no 1097045 ->"
                    fl(1) = "<! 0 ->現在の家族に関する統計で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097046 Then
            ' ss(1) carries On, so the answer is "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->休憩時間"
                ss(1) = "<! 2 On ->健康診断"
                ss(2) = "<! 3 Off ->生理休暇"
                ss(3) = "<! 4 Off ->１５歳未満者の労働"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 46 $Kot 2 $no 1097046 ->"
                    fl(1) = "<! 0 ->労働安全衛生法に規定されているのはどれか。"
                End If
            End If
        ElseIf mm = 1097047 Then
            ' "4" from ss(3). The blank source line after the choices has no effect.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->自己負担費用は３割である。"
                ss(1) = "<! 2 Off ->要介護認定は都道府県が行う。"
                ss(2) = "<! 3 Off ->施設サービスとして食費が支給される。"
                ss(3) = "<! 4 On ->被保険者は４０歳以上の医療保険加入者である。"

                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 47 $Kot 4 $no 1097047 ->"
                    fl(1) = "<! 0 ->介護保険法で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097048 Then
            ' The answer is "1" from ss(0), the same as $Kot 1.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->世帯主の傷病"
                ss(1) = "<! 2 Off ->世帯員の傷病"
                ss(2) = "<! 3 Off ->働きによる収入減"
                ss(3) = "<! 4 Off ->働いていた者の死亡、離別等"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 48 $Kot 1 $no 1097048 ->"
                    fl(1) = "<! 0 ->社会福祉行政業務報告における生活保護開始の理由で最も多いのはどれか。"
                End If
            End If
        ElseIf mm = 1097049 Then
            ' ss(3) holds On, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->不妊治療相談"
                ss(1) = "<! 2 Off ->子宮がん検診"
                ss(2) = "<! 3 Off ->母子健康手帳の交付"
                ss(3) = "<! 4 On ->暴力被害女性の保護"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 49 $Kot 4 $no 1097049 ->"
                    fl(1) = "<! 0 ->婦人相談所の機能はどれか。"
                End If
            End If
        ElseIf mm = 1097050 Then
            ' Result "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->がん検診"
                ss(1) = "<! 2 Off ->精神障害者の作業療法"
                ss(2) = "<! 3 Off ->拘縮予防のための理学療法"
                ss(3) = "<! 4 On ->性感染症予防のためのコンドームの使用"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 50 $Kot 4 $no 1097050 ->"
                    fl(1) = "<! 0 ->一次予防はどれか。"
                End If
            End If
        ElseIf mm = 1097051 Then
            ' "2" from ss(1). The four choices differ by only a word or two, so the answer rests
            ' on the marker alone.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->偽陽性率は高くなる。"
                ss(1) = "<! 2 On ->偽陽性率は低くなる。"
                ss(2) = "<! 3 Off ->偽陰性率は高くなる。"
                ss(3) = "<! 4 Off ->偽陰性率は低くなる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 51 $Kot 2 $no 1097051 ->"
                    fl(1) = "<! 0 ->スクリーニング検査で特異度を高くした場合に正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097052 Then
            ' The answer is "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->３歳から接種できる。"
                ss(1) = "<! 2 Off ->不活化ワクチンである。"
                ss(2) = "<! 3 On ->法律による定期予防接種である。"
                ss(3) = "<! 4 Off ->一度接種すると一生罹患しない。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 52 $Kot 3 $no 1097052 ->"
                    fl(1) = "<! 0 ->麻疹の予防接種で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097053 Then
            ' ss(2) is On, giving "3".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->酸性雨"
                ss(1) = "<! 2 Off ->海洋汚染"
                ss(2) = "<! 3 On ->地球温暖化"
                ss(3) = "<! 4 Off ->オゾン層破壊"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 53 $Kot 3 $no 1097053 ->"
                    fl(1) = "<! 0 ->京都議定書が解決を目指す環境問題はどれか。"
                End If
            End If
        ElseIf mm = 1097054 Then
            ' Result "4" from ss(3). The commas inside the numbers are full-width text and do not
            ' split the choice.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->１０３,７２０（千人）"
                ss(1) = "<! 2 Off ->１１７,０５０（千人）"
                ss(2) = "<! 3 Off ->１１７,５８０（千人）"
                ss(3) = "<! 4 On ->１２７,７６０（千人）"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 54 $Kot 4 $no 1097054 ->"
                    fl(1) = "<! 0 ->我が国の平成１７年（２００５年）１０月１日現在の全国総人口はどれか。"
                End If
            End If
        ElseIf mm = 1097055 Then
            ' "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->業務停止"
                ss(1) = "<! 2 Off ->債務不履行"
                ss(2) = "<! 3 Off ->損害賠償責任"
                ss(3) = "<! 4 Off ->業務上過失致死傷罪"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 55 $Kot 1 $no 1097055 ->"
                    fl(1) = "<! 0 ->保健師助産師看護師法に基づくのはどれか。"
                End If
            End If
        ElseIf mm = 1097056 Then
            ' The answer is "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->点滴静脈内注射の輸液量"
                ss(1) = "<! 2 Off ->糖尿病食のエネルギー量"
                ss(2) = "<! 3 On ->体位変換の回数と時間帯"
                ss(3) = "<! 4 Off ->他動運動装置での運動回数"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 56 $Kot 3 $no 1097056 ->"
                    fl(1) = "<! 0 ->看護師の判断で決定できるのはどれか。"
                End If
            End If
        ElseIf mm = 1097057 Then
            ' ss(2) carries On, so a com = 3 call returns "3".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->プライマリーヘルスケアとは相反する。"
                ss(1) = "<! 2 Off ->専門職による健康教育が主軸になる。"
                ss(2) = "<! 3 On ->人々が自らの健康をコントロールする。"
                ss(3) = "<! 4 Off ->三次医療体制の強化を目指し整備する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 57 $Kot 3 $no 1097057 ->"
                    fl(1) = "<! 0 ->世界保健機関（ＷＨＯ）のヘルスプロモーションの考え方で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097058 Then
            ' Result "2" from ss(1). The 「」 quotes in the choices are ordinary text.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「状態が良くない」と看護師が感じたこと"
                ss(1) = "<! 2 On ->患者が額に発汗しているという事実"
                ss(2) = "<! 3 Off ->「頭痛がする」と患者が書いた経過記録"
                ss(3) = "<! 4 Off ->「昨日はいつもと違う気がした」という家族の話"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 58 $Kot 2 $no 1097058 ->"
                    fl(1) = "<! 0 ->看護過程における客観的情報はどれか。"
                End If
            End If
        ElseIf mm = 1097059 Then
            ' Image choices with ss(0) marked On. The answer is "1", and the page uses the
            ' labelled picture layout, because ss(0) contains "$oi".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On $zu -><IMG SRC=@$oi\097\097am059_0.jpg@ align=@center@ >"
                ss(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am059_1.jpg@ align=@center@ >"
                ss(2) = "<! 3 Off $zu -><IMG SRC=@$oi\097\097am059_2.jpg@ align=@center@ >"
                ss(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am059_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 59 $Kot 1 $no 1097059 ->"
                    fl(1) = "<! 0 ->集団指導時の座席で、参加者のグループダイナミックスを活用しにくいのはどれか。"
                End If
            End If
        ElseIf mm = 1097060 Then
            ' "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->擦式手指消毒薬は擦り込み後ペーパータオルで拭く。"
                ss(1) = "<! 2 Off ->手の表面に見える汚れはアルコール綿で拭き取る。"
                ss(2) = "<! 3 Off ->手袋を取り外した直後は手洗いをしない。"
                ss(3) = "<! 4 On ->石けんと逆性石けんは併用しない。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 60 $Kot 4 $no 1097060 ->"
                    fl(1) = "<! 0 ->看護師の手指の清潔で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097061 Then
            ' The answer is "2" from ss(1). The full-width "Ｇ" and "mm" in the choices cannot
            ' match "On".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->注射針は２３Ｇを用いる。"
                ss(1) = "<! 2 On ->刺入角度は０度に近くして刺す。"
                ss(2) = "<! 3 Off ->針を約１０mm刺入する。"
                ss(3) = "<! 4 Off ->抜針後その部位をマッサージする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 61 $Kot 2 $no 1097061 ->"
                    fl(1) = "<! 0 ->皮内注射の実施方法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097062 Then
            ' ss(2) is On, giving "3".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->脈が触知されなくなったら５０mmHg加圧する。"
                ss(1) = "<! 2 Off ->１秒に２０mmHgの速さで減圧を開始する。"
                ss(2) = "<! 3 On ->減圧開始後初めて脈を触知したときの値が収縮期圧である。"
                ss(3) = "<! 4 Off ->脈が触知しなくなったときの値が拡張期圧である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 62 $Kot 3 $no 1097062 ->"
                    fl(1) = "<! 0 ->水銀式血圧計を用いた触診法による血圧測定で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097063 Then
            ' Result "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->ベッド上でシーツに付着した塵埃を掃き取る。"
                ss(1) = "<! 2 On ->シーツの表側を内に巻き込みながらまとめる。"
                ss(2) = "<! 3 Off ->患者の下肢から頭の方向にシーツを取り除く。"
                ss(3) = "<! 4 Off ->取り除いたシーツは床の上に置く。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 63 $Kot 2 $no 1097063 ->"
                    fl(1) = "<! 0 ->臥床患者のシーツ交換の際、汚れたシーツの取り扱いで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097064 Then
            St0 = "一般問題"
            If com <> 2 Then
                ' The stem asks for the choice that is not appropriate, and On marks that one. The
                ' marker always flags the choice to pick, whatever the wording.
                ss(0) = "<! 1 Off ->仙骨部の温湿布をする。"
                ss(1) = "<! 2 Off ->リラックスできる状態にする。"
                ss(2) = "<! 3 Off ->腹圧をかけられる体位にする。"
                ss(3) = "<! 4 On ->膀胱に充満するまで我慢するよう促す。"
                If com <> 3 Then
                    ' The $Kot 4 here agrees with ss(3), the only choice marked On, so a com = 3
                    ' call returns "4".
                    fl(0) = "<! $Da 97 $am $mon 64 $Kot 4 $no 1097064 ->"
                    fl(1) = "<! 0 ->器質的な異常はなく、尿意はあるが排尿できない患者に自然排尿を促す援助で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 1097065 Then
            ' The answer is "3" from ss(2). The stem text is in fl(1) and its picture in fl(2), so
            ' the loop stops at fl(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->０度"
                ss(1) = "<! 2 Off ->４５度"
                ss(2) = "<! 3 On ->９０度"
                ss(3) = "<! 4 Off ->１２０度"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 65 $Kot 3 $no 1097065 ->"
                    fl(1) = "<! 0 ->男性の導尿で、カテーテル挿入開始時の陰茎の下肢側からの角度はどれか。"
                    ' "$oi" here lies in a stem line, not in ss(0), so it is replaced in the page
                    ' but does not switch the choices to the image layout.
                    fl(2) = "<! 0 2 $zu -><IMG SRC=@$oi\097\097am065_B.jpg@ align=@center@ >"
                End If
            End If
        ElseIf mm = 1097066 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->アルカリ性石けん"
                ss(1) = "<! 2 On ->弱酸性石けん"
                ss(2) = "<! 3 Off ->中性合成洗剤"
                ss(3) = "<! 4 Off ->オリーブ油"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 66 $Kot 2 $no 1097066 ->"
                    fl(1) = "<! 0 ->皮膚の抗菌作用を保持するために効果的なのはどれか。"
                End If
            End If
        ElseIf mm = 1097067 Then
            ' Result "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->咀嚼運動の減少は口腔内の自浄作用を促進する。"
                ss(1) = "<! 2 Off ->食事をしていない口腔内は清潔に保たれる。"
                ss(2) = "<! 3 Off ->唾液分泌量が増加すると舌苔が厚くなる。"
                ss(3) = "<! 4 On ->歯垢は口腔内の細菌数を増加させる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 67 $Kot 4 $no 1097067 ->"
                    fl(1) = "<! 0 ->口腔内の状態で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097068 Then
            ' ss(3) carries On, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->褥瘡の深さ"
                ss(1) = "<! 2 Off ->褥瘡の広がり"
                ss(2) = "<! 3 Off ->褥瘡の好発部位"
                ss(3) = "<! 4 On ->褥瘡発生の危険性"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 68 $Kot 4 $no 1097068 ->"
                    fl(1) = "<! 0 ->ブレーデンスケールで評価するのはどれか。"
                End If
            End If
        ElseIf mm = 1097069 Then
            ' The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->脱衣時はボトルを袖の肩側から入れる。"
                ss(1) = "<! 2 On ->着衣時はボトルを腕よりも先に袖に入れる。"
                ss(2) = "<! 3 Off ->滴下筒は横向きにして袖に通す。"
                ss(3) = "<! 4 Off ->ボトルを袖から出すときは心臓部より低くする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 69 $Kot 2 $no 1097069 ->"
                    fl(1) = "<! 0 ->前腕から点滴静脈内注射中の患者の寝衣交換をする際、輸液ボトル・セットの袖の通し方で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097070 Then
            ' Result "4" from ss(3). The stem is split across fl(1) and fl(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->入眠障害"
                ss(1) = "<! 2 Off ->中途覚醒"
                ss(2) = "<! 3 Off ->早朝覚醒"
                ss(3) = "<! 4 On ->熟眠障害"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 70 $Kot 4 $no 1097070 ->"
                    ' A long stem is split: the situation goes in fl(1) and the question in fl(2).
                    ' Each line gets its own <BR>.
                    fl(1) = "<! 0 ->入院中の患者が「最近、消灯後に寝つくまで３０分ぐらいかかり、朝の検温で目が覚める。ずっと夢を見ていたような感じで、ぐっすり眠れたと思えない日が続いている」と言う。"
                    fl(2) = "<! 0 ->睡眠状態のアセスメントで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097071 Then
            ' "2" from ss(1). The situation and the question are separate lines, each followed by
            ' <BR>.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->１４０kcal"
                ss(1) = "<! 2 On ->１８０kcal"
                ss(2) = "<! 3 Off ->２５０kcal"
                ss(3) = "<! 4 Off ->３３０kcal"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 71 $Kot 2 $no 1097071 ->"
                    fl(1) = "<! 0 ->Ａさんは、朝食と昼食は食べられず、夕食に梅干し１個でご飯を茶碗１/２杯食べた。日中に５％ブドウ糖５００mlの点滴静脈内注射を受けた。"
                    fl(2) = "<! 0 ->Ａさんのおおよその摂取エネルギーはどれか。"
                End If
            End If
        ElseIf mm = 1097072 Then
            ' The answer is "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->無尿の改善"
                ss(1) = "<! 2 Off ->局所血流の改善"
                ss(2) = "<! 3 Off ->精神的苦痛の緩和"
                ss(3) = "<! 4 Off ->気道分泌物の喀出促進"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 72 $Kot 1 $no 1097072 ->"
                    fl(1) = "<! 0 ->体位変換が有効でないのはどれか。"
                End If
            End If
        ElseIf mm = 1097073 Then
            ' Image choices again, with ss(0) marked. The result is "1", and the first picture
            ' gets the label "1.".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On $zu -><IMG SRC=@$oi\097\097am073_0.jpg@ align=@center@ >"
                ss(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am073_1.jpg@ align=@center@ >"
                ss(2) = "<! 3 Off $zu -><IMG SRC=@$oi\097\097am073_2.jpg@ align=@center@ >"
                ss(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am073_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 73 $Kot 1 $no 1097073 ->"
                    fl(1) = "<! 0 ->左不全片麻痺患者の入浴にバスボードを用いる位置で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097074 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->診察室に患者が入室したら姓で確認する。"
                ss(1) = "<! 2 Off ->身体診査時は脱衣介助後に診察室を退室する。"
                ss(2) = "<! 3 On ->患者が問題を医師に伝えられるよう援助する。"
                ss(3) = "<! 4 Off ->診療時間中は１時間ごとを目安に手洗いをする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 74 $Kot 3 $no 1097074 ->"
                    fl(1) = "<! 0 ->外来診察における看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097075 Then
            ' Result "1" from ss(0). The "Fr" in ss(0) begins with a capital F, not O, so only the
            ' marker matches.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->カテーテルの内径は１２～１４Frにする。"
                ss(1) = "<! 2 Off ->カテーテルは陰圧をかけながら挿入する。"
                ss(2) = "<! 3 Off ->カテーテルの挿入の長さは２cm以内にする。"
                ss(3) = "<! 4 Off ->吸引圧は３００mmHgを上限にする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 75 $Kot 1 $no 1097075 ->"
                    fl(1) = "<! 0 ->成人の鼻腔からの一時的気道吸引で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097076 Then
            ' ss(1) holds On, giving "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->ジェットネブライザー"
                ss(1) = "<! 2 On ->超音波ネブライザー"
                ss(2) = "<! 3 Off ->定量式携帯吸入器"
                ss(3) = "<! 4 Off ->蒸気吸入器"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 76 $Kot 2 $no 1097076 ->"
                    fl(1) = "<! 0 ->発生する粒子が最も小さいのはどれか。"
                End If
            End If
        ElseIf mm = 1097077 Then
            ' The answer is "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->平滑筋が緊張する。"
                ss(1) = "<! 2 Off ->局所の血管が収縮する。"
                ss(2) = "<! 3 On ->知覚神経の興奮を鎮静する。"
                ss(3) = "<! 4 Off ->細胞の新陳代謝を抑制する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 77 $Kot 3 $no 1097077 ->"
                    fl(1) = "<! 0 ->温罨法の作用で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097078 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->遺体安置所に移送する。"
                ss(1) = "<! 2 On ->直ちに医療処置を行う。"
                ss(2) = "<! 3 Off ->帰宅後の注意事項を説明する。"
                ss(3) = "<! 4 Off ->医療機関に後日受診することを勧める。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 78 $Kot 2 $no 1097078 ->"
                    fl(1) = "<! 0 ->災害時に病院に搬送されたトリアージタッグ識別色が赤の傷病者への対処はどれか。"
                End If
            End If
        ElseIf mm = 1097079 Then
            ' Result "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->保健師助産師看護師法に規定されている。"
                ss(1) = "<! 2 Off ->都道府県の看護協会が法的責任をもつ。"
                ss(2) = "<! 3 On ->都道府県ごとにナースセンターを置く。"
                ss(3) = "<! 4 Off ->公共職業安定所が一切の業務を担う。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 79 $Kot 3 $no 1097079 ->"
                    fl(1) = "<! 0 ->我が国の看護職員の確保対策で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097080 Then
            ' ss(2) carries On, giving "3". Two stem lines.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->ホスピス病棟を紹介する。"
                ss(1) = "<! 2 Off ->家族が疼痛管理するよう説明する。"
                ss(2) = "<! 3 On ->訪問看護のサービス内容を説明する。"
                ss(3) = "<! 4 Off ->介護保険は利用できないことを説明する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 80 $Kot 3 $no 1097080 ->"
                    fl(1) = "<! 0 ->５０歳の女性。末期がんで疼痛管理のため入院しているが在宅療養を希望している。"
                    fl(2) = "<! 0 ->看護師の家族への退院指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097081 Then
            ' The answer is "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->歩行器の貸与"
                ss(1) = "<! 2 Off ->外来での機能訓練"
                ss(2) = "<! 3 Off ->主治医による往診"
                ss(3) = "<! 4 Off ->緊急通報システムの設置"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 81 $Kot 1 $no 1097081 ->"
                    fl(1) = "<! 0 ->要介護２の在宅療養者が介護保険で利用できるのはどれか。"
                End If
            End If
        ElseIf mm = 1097082 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->指示的な対応をする。"
                ss(1) = "<! 2 On ->必要な情報や代替案を提供する。"
                ss(2) = "<! 3 Off ->利用するサービスの選定を行う。"
                ss(3) = "<! 4 Off ->看護師と家族で介護方針を決める。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 82 $Kot 2 $no 1097082 ->"
                    fl(1) = "<! 0 ->在宅療養者と家族とに関わる訪問看護師の基本的な対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097083 Then
            ' Result "4" from ss(3). The stem uses fl(1) and fl(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->トイレの改造を勧める。"
                ss(1) = "<! 2 Off ->飲水を控えるように勧める。"
                ss(2) = "<! 3 Off ->膀胱留置カテーテルを勧める。"
                ss(3) = "<! 4 On ->尿とりパッドの使用を勧める。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 83 $Kot 4 $no 1097083 ->"
                    fl(1) = "<! 0 ->８０歳の女性。自宅で療養中。ＡＤＬはほぼ自立しているが、動作に時間がかかり、時々尿を漏らしてしまう。「トイレに行きたいが、廊下を汚してしまう」と言う。"
                    fl(2) = "<! 0 ->指導で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097084 Then
            ' ss(3) is On, so the answer is "4". The Latin "L" in the stem has no effect, because
            ' fl lines are never searched.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->液体酸素子容器"
                ss(1) = "<! 2 Off ->膜型酸素濃縮器"
                ss(2) = "<! 3 Off ->吸着型酸素濃縮器"
                ss(3) = "<! 4 On ->携帯型酸素ボンベ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 84 $Kot 4 $no 1097084 ->"
                    fl(1) = "<! 0 ->在宅酸素療法中（１L/分２４時間）の１人暮らしの高齢者が散歩を希望している。"
                    fl(2) = "<! 0 ->選択する機器で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097085 Then
            ' The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->フィルターの交換は業者が行う。"
                ss(1) = "<! 2 On ->アンビューバッグの使用方法を練習する。"
                ss(2) = "<! 3 Off ->アラームが鳴ったら直ちに業者に連絡する。"
                ss(3) = "<! 4 Off ->加温加湿器内の滅菌蒸留水は週１回交換する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 85 $Kot 2 $no 1097085 ->"
                    fl(1) = "<! 0 ->在宅人工呼吸療法の日常の管理で、療養者および家族への指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097086 Then
            ' "3" from ss(2), with a two-line stem.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->刺入部周囲の皮膚の観察は訪問看護師に限定する。"
                ss(1) = "<! 2 Off ->使用済の針は市町村の分別ゴミに出す。"
                ss(2) = "<! 3 On ->輸液バッグ交換時は手洗いをする。"
                ss(3) = "<! 4 Off ->体温測定は隔日に行う。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 86 $Kot 3 $no 1097086 ->"
                    fl(1) = "<! 0 ->在宅中心静脈栄養法（ＨＰＮ）が必要な療養者とその家族。"
                    fl(2) = "<! 0 ->看護師の退院指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097087 Then
            ' Result "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->混乱している時は積極的に励ます。"
                ss(1) = "<! 2 Off ->予想される身体的変化は説明しない。"
                ss(2) = "<! 3 On ->感情を表出することがよいと伝える。"
                ss(3) = "<! 4 Off ->最後の別れには触れないようにする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 87 $Kot 3 $no 1097087 ->"
                    fl(1) = "<! 0 ->ターミナル期にある療養者の家族に対する予期的悲嘆への援助で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097088 Then
            ' ss(2) holds On, giving "3".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->腰痛症"
                ss(1) = "<! 2 Off ->高脂血症"
                ss(2) = "<! 3 On ->高血圧症"
                ss(3) = "<! 4 Off ->胃・十二指腸潰瘍"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 88 $Kot 3 $no 1097088 ->"
                    fl(1) = "<! 0 ->我が国の平成１６年（２００４年）の４５～５４歳の通院者率が最も高いのはどれか。"
                End If
            End If
        ElseIf mm = 1097089 Then
            ' The answer is "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->喫　煙"
                ss(1) = "<! 2 Off ->糖尿病"
                ss(2) = "<! 3 Off ->高脂血症"
                ss(3) = "<! 4 On ->骨粗鬆症"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 89 $Kot 4 $no 1097089 ->"
                    fl(1) = "<! 0 ->心筋梗塞の危険因子となりにくいのはどれか。"
                End If
            End If
        ElseIf mm = 1097090 Then
            ' "3" from ss(2). The Latin letters in this stem do not take part in the answer scan.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->一連続作業時間は２時間を超えないようにする。"
                ss(1) = "<! 2 Off ->作業と作業の間には５分間の作業休止を設ける。"
                ss(2) = "<! 3 On ->ディスプレイとは４０cm以上の視距離が必要である。"
                ss(3) = "<! 4 Off ->背もたれのない作業用椅子で背筋を伸ばす姿勢がよい。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 90 $Kot 3 $no 1097090 ->"
                    fl(1) = "<! 0 ->ＶＤＴ（VisualDisplayTerminals）機器の作業で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097091 Then
            ' Result "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->就　職"
                ss(1) = "<! 2 On ->交通事故"
                ss(2) = "<! 3 Off ->定年退職"
                ss(3) = "<! 4 Off ->子どもの結婚"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 91 $Kot 2 $no 1097091 ->"
                    fl(1) = "<! 0 ->状況的危機はどれか。"
                End If
            End If
        ElseIf mm = 1097092 Then
            ' ss(1) carries On, giving "2". Two stem lines.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->疼痛の緩和"
                ss(1) = "<! 2 On ->気道の確保"
                ss(2) = "<! 3 Off ->熱傷部位の局所療法"
                ss(3) = "<! 4 Off ->精神的ショックの緩和"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 92 $Kot 2 $no 1097092 ->"
                    fl(1) = "<! 0 ->顔面に広範囲のIII度熱傷を負った患者が搬送された。"
                    fl(2) = "<! 0 ->最も優先する処置はどれか。"
                End If
            End If
        ElseIf mm = 1097093 Then
            ' The answer is "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->離床数日後の発症が多い。"
                ss(1) = "<! 2 Off ->発症しても死亡はまれである。"
                ss(2) = "<! 3 Off ->高熱を伴って発症する。"
                ss(3) = "<! 4 Off ->予防のための弾性ストッキングは手術直後から着用する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 93 $Kot 1 $no 1097093 ->"
                    fl(1) = "<! 0 ->手術後に発症する肺血栓塞栓症で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097094 Then
            ' "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->シスプラチン"
                ss(1) = "<! 2 Off ->ブスルファン"
                ss(2) = "<! 3 Off ->ブレオマイシン"
                ss(3) = "<! 4 Off ->ビンクリスチン"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 94 $Kot 1 $no 1097094 ->"
                    fl(1) = "<! 0 ->嘔気・嘔吐が強く出現する抗悪性腫瘍薬はどれか。"
                End If
            End If
        ElseIf mm = 1097095 Then
            ' Result "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->障害の有無を比較しない社会にする。"
                ss(1) = "<! 2 Off ->障害のある人が優遇された社会にする。"
                ss(2) = "<! 3 Off ->障害のある人は障害のない人に頼らずに生活する。"
                ss(3) = "<! 4 On ->障害の有無にかかわらず地域の中で共に生活する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 95 $Kot 4 $no 1097095 ->"
                    fl(1) = "<! 0 ->ノーマライゼーションの考え方で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097096 Then
            ' ss(0) is On, giving "1". The Latin capitals in ss(3) contain no "On", so they do not
            ' add a digit.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->潰瘍性大腸炎"
                ss(1) = "<! 2 Off ->慢性骨髄性白血病"
                ss(2) = "<! 3 Off ->ヒルシュスプルング病"
                ss(3) = "<! 4 Off ->重症急性呼吸器症候群（SARS）"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 96 $Kot 1 $no 1097096 ->"
                    fl(1) = "<! 0 ->特定疾患治療研究事業の対象疾患はどれか。"
                End If
            End If
        ElseIf mm = 1097097 Then
            ' The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->冷蔵保存する。"
                ss(1) = "<! 2 On ->毎回貼付部位を変える。"
                ss(2) = "<! 3 Off ->用量調節が容易である。"
                ss(3) = "<! 4 Off ->頓用でも使用が可能である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 97 $Kot 2 $no 1097097 ->"
                    fl(1) = "<! 0 ->がん（性）疼痛に対するフェンタニルパッチについて適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097098 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->喘　息"
                ss(1) = "<! 2 Off ->肺気腫"
                ss(2) = "<! 3 On ->肺線維症"
                ss(3) = "<! 4 Off ->慢性気管支炎"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 98 $Kot 3 $no 1097098 ->"
                    fl(1) = "<! 0 ->拘束性換気障害を起こす疾患はどれか。"
                End If
            End If
        ElseIf mm = 1097099 Then
            ' Result "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「普段どおり入浴できます」"
                ss(1) = "<! 2 On ->「性生活の制限はありません」"
                ss(2) = "<! 3 Off ->「胸部に１２個電極を貼ります」"
                ss(3) = "<! 4 Off ->「皮膚に違和感があれば電極を貼り替えてください」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 99 $Kot 2 $no 1097099 ->"
                    fl(1) = "<! 0 ->ホルター心電図検査の説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097100 Then
            ' ss(1) holds On, giving "2". $mon in fl(0) now has three digits, and $no still
            ' matches mm.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->総頸動脈"
                ss(1) = "<! 2 On ->橈骨動脈"
                ss(2) = "<! 3 Off ->尺骨動脈"
                ss(3) = "<! 4 Off ->鎖骨下動脈"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 100 $Kot 2 $no 1097100 ->"
                    fl(1) = "<! 0 ->冠状動脈造影検査で穿刺に最も多く用いるのはどれか。"
                End If
            End If
        ElseIf mm = 1097101 Then
            ' The answer is "3" from ss(2), with a two-line stem.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->心電図"
                ss(1) = "<! 2 Off ->胸部ＣＴ"
                ss(2) = "<! 3 On ->胸部エックス線撮影"
                ss(3) = "<! 4 Off ->上部消化管内視鏡検査"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 101 $Kot 3 $no 1097101 ->"
                    fl(1) = "<! 0 ->胃全摘術を予定している患者に、中心静脈カテーテルを挿入した直後から呼吸困難が出現した。"
                    fl(2) = "<! 0 ->最も優先される検査はどれか。"
                End If
            End If
        ElseIf mm = 1097102 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->検査２日前から食物残渣の少ない食事を摂取する。"
                ss(1) = "<! 2 Off ->検査前日の夕食後から絶飲食とする。"
                ss(2) = "<! 3 On ->検査当日に経口腸管洗浄薬を服用する。"
                ss(3) = "<! 4 Off ->検査直前に肛門周囲の局所麻酔をする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 102 $Kot 3 $no 1097102 ->"
                    fl(1) = "<! 0 ->大腸内視鏡検査で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097103 Then
            ' Result "4" from ss(3). The stem has two lines, one of them with the Latin "BMI",
            ' which is never searched.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->蛋白質の摂取量に制限はない。"
                ss(1) = "<! 2 Off ->糖質によるエネルギー量は全体の４０％以下とする。"
                ss(2) = "<! 3 Off ->脂質によるエネルギー量は全体の１５％未満とする。"
                ss(3) = "<! 4 On ->摂取エネルギー量（kcal）＝標準体重（kg）×２５（kcal）である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 103 $Kot 4 $no 1097103 ->"
                    fl(1) = "<! 0 ->成人の２型糖尿病患者。身長１６０cm、体重６７.０kg。BMI２６.２。事務職をしている。"
                    fl(2) = "<! 0 ->１日の栄養摂取で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097104 Then
            ' ss(3) carries On, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->胃　管──栄養補給"
                ss(1) = "<! 2 Off ->硬膜外チューブ──髄圧測定"
                ss(2) = "<! 3 Off ->腹腔内ドレーン──腹腔内洗浄"
                ss(3) = "<! 4 On ->中心静脈カテーテル──中心静脈圧測定"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 104 $Kot 4 $no 1097104 ->"
                    fl(1) = "<! 0 ->膵臓癌で膵頭十二指腸切除術後１日に挿入されているチューブとその目的の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097105 Then
            ' The answer is "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「手指は数日しびれます」"
                ss(1) = "<! 2 Off ->「今日は声を出さないでください」"
                ss(2) = "<! 3 Off ->「ネックカラーで首を固定して歩きます」"
                ss(3) = "<! 4 On ->「むせないようにゆっくり食べてください」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 105 $Kot 4 $no 1097105 ->"
                    fl(1) = "<! 0 ->甲状腺右葉切除術後１日目の患者への説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097106 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->入浴はできない。"
                ss(1) = "<! 2 Off ->スポーツは制限なく行える。"
                ss(2) = "<! 3 On ->低エネルギー食にする必要がある。"
                ss(3) = "<! 4 Off ->バッグ交換は通気のよい場所で行う。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 106 $Kot 3 $no 1097106 ->"
                    fl(1) = "<! 0 ->連続携行式腹膜透析法（ＣＡＰＤ）で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097107 Then
            ' Result "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->真珠腫"
                ss(1) = "<! 2 Off ->粘液水腫"
                ss(2) = "<! 3 Off ->はばたき振戦"
                ss(3) = "<! 4 On ->口腔内アフタ性潰瘍"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 107 $Kot 4 $no 1097107 ->"
                    fl(1) = "<! 0 ->ベーチェット病にみられる症状はどれか。"
                End If
            End If
        ElseIf mm = 1097108 Then
            ' ss(3) is On, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->痛　覚"
                ss(1) = "<! 2 Off ->振動感覚"
                ss(2) = "<! 3 Off ->温度感覚"
                ss(3) = "<! 4 On ->平衡感覚"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 108 $Kot 4 $no 1097108 ->"
                    fl(1) = "<! 0 ->小脳機能のフィジカルアセスメントで把握するのはどれか。"
                End If
            End If
        ElseIf mm = 1097109 Then
            ' The answer is "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->頭部ＣＴで多数の梗塞巣を認める。"
                ss(1) = "<! 2 Off ->発症年齢が遅いほど知的機能低下が著しい。"
                ss(2) = "<! 3 Off ->長期記憶よりも短期記憶の方が長く保たれる。"
                ss(3) = "<! 4 On ->４０歳未満の発症を若年性アルツハイマー病という。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 109 $Kot 4 $no 1097109 ->"
                    fl(1) = "<! 0 ->アルツハイマー病で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097110 Then
            ' Image choices where ss(2) is marked. The result is "3", and the On picture is the
            ' one labelled "3.".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off $zu -><IMG SRC=@$oi\097\097am110_0.jpg@ align=@center@ >"
                ss(1) = "<! 2 Off $zu -><IMG SRC=@$oi\097\097am110_1.jpg@ align=@center@ >"
                ss(2) = "<! 3 On $zu -><IMG SRC=@$oi\097\097am110_2.jpg@ align=@center@ >"
                ss(3) = "<! 4 Off $zu -><IMG SRC=@$oi\097\097am110_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 110 $Kot 3 $no 1097110 ->"
                    fl(1) = "<! 0 ->ミエログラフィ終了後の体位で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097111 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->悪性貧血"
                ss(1) = "<! 2 On ->排尿障害"
                ss(2) = "<! 3 Off ->アカラシア"
                ss(3) = "<! 4 Off ->ダンピング症候群"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 111 $Kot 2 $no 1097111 ->"
                    fl(1) = "<! 0 ->Ｓ状結腸切除術後に最も起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1097112 Then
            ' Result "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->あらかじめ外陰部を剃毛する。"
                ss(1) = "<! 2 Off ->膀胱に尿をためて検査する。"
                ss(2) = "<! 3 On ->砕石位で行う。"
                ss(3) = "<! 4 Off ->腰椎麻酔下で行う。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 112 $Kot 3 $no 1097112 ->"
                    fl(1) = "<! 0 ->ダグラス窩穿刺で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097113 Then
            ' ss(0) holds On, giving "1". Two stem lines.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->浮　腫"
                ss(1) = "<! 2 Off ->瘢痕化"
                ss(2) = "<! 3 Off ->縫合不全"
                ss(3) = "<! 4 Off ->逆流性食道炎"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 113 $Kot 1 $no 1097113 ->"
                    fl(1) = "<! 0 ->食道癌術後１０日の患者。三分粥食が開始されたが、嚥下時のつかえ感を訴え、未消化の食物を嘔吐した。"
                    fl(2) = "<! 0 ->手術部位に生じている状態で最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1097114 Then
            ' The answer is "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->吸入前に最後まで息を吐き出してから吸い込む。"
                ss(1) = "<! 2 Off ->吸入した実感があるまで数回噴霧する。"
                ss(2) = "<! 3 On ->吸入後はうがいをする。"
                ss(3) = "<! 4 Off ->発作が起こりそうな時に使用する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 114 $Kot 3 $no 1097114 ->"
                    fl(1) = "<! 0 ->喘息のため吸入用ステロイド薬を使用する患者への説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097115 Then
            ' "3" from ss(2). The long situation text stays in one fl line, so the browser wraps
            ' it on its own.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->膝の屈伸運動を促す。"
                ss(1) = "<! 2 Off ->穿刺部位の圧迫を除去する。"
                ss(2) = "<! 3 On ->腰部にバスタオルを入れる。"
                ss(3) = "<! 4 Off ->ゆっくり側臥位になるよう促す。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 115 $Kot 3 $no 1097115 ->"
                    fl(1) = "<! 0 ->急性心筋梗塞で、緊急に左大腿動脈から経皮的冠状動脈内血栓溶解療法（ＰＴＣＲ）を受けた患者が、２時間後に「あおむけに寝ているから腰が痛い」と訴えた。穿刺部位からの出血はなく、バイタルサインは安定している。"
                    fl(2) = "<! 0 ->この時の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097116 Then
            ' Result "4" from ss(3). The lowercase Latin in the stem is in fl(1), which the answer
            ' scan never reads.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->投与量は体表面積によって算出される。"
                ss(1) = "<! 2 Off ->ＩＣＧ静脈内注射前と２時間後の２回採血する。"
                ss(2) = "<! 3 Off ->採血と採血の間に５００ml飲水する。"
                ss(3) = "<! 4 On ->ＩＣＧを静脈内注射した反対側の静脈から採血する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 116 $Kot 4 $no 1097116 ->"
                    fl(1) = "<! 0 ->ＩＣＧ検査（indocyaninegreentest）の方法で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097117 Then
            ' ss(0) carries On, giving "1".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->鎮痛薬を使用する。"
                ss(1) = "<! 2 Off ->持続膀胱洗浄の速度を速める。"
                ss(2) = "<! 3 Off ->膀胱留置カテーテルを抜去する。"
                ss(3) = "<! 4 Off ->細い膀胱留置カテーテルに入れ替える。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 117 $Kot 1 $no 1097117 ->"
                    fl(1) = "<! 0 ->経尿道的前立腺切除術後１日の患者。尿流出は順調であるにも関わらず「尿が出ない」と膀胱留置カテーテルの違和感を強く訴えた。"
                    fl(2) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097118 Then
            ' The answer is "2" from ss(1), with a two-line stem.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->落陽現象"
                ss(1) = "<! 2 On ->体重３,２００ｇ"
                ss(2) = "<! 3 Off ->大泉門の閉鎖"
                ss(3) = "<! 4 Off ->シーソー呼吸"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 118 $Kot 2 $no 1097118 ->"
                    fl(1) = "<! 0 ->出生体重３,５００ｇの正期産児。"
                    fl(2) = "<! 0 ->生後４日目の状態で正常なのはどれか。"
                End If
            End If
        ElseIf mm = 1097119 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->面会の制限"
                ss(1) = "<! 2 On ->手洗いの徹底"
                ss(2) = "<! 3 Off ->ガウンの着用"
                ss(3) = "<! 4 Off ->リネンの滅菌"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 119 $Kot 2 $no 1097119 ->"
                    fl(1) = "<! 0 ->新生児病棟における感染予防で最も重要なのはどれか。"
                End If
            End If
        ElseIf mm = 1097120 Then
            ' Result "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->液　状"
                ss(1) = "<! 2 On ->ドロドロ状"
                ss(2) = "<! 3 Off ->舌でつぶせる硬さ"
                ss(3) = "<! 4 Off ->歯ぐきでつぶせる硬さ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 120 $Kot 2 $no 1097120 ->"
                    fl(1) = "<! 0 ->離乳開始時の調理形態で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097121 Then
            ' ss(1) is On, giving "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->新生児のレム睡眠は全睡眠の２５％を占める。"
                ss(1) = "<! 2 On ->乳児の睡眠は多相性である。"
                ss(2) = "<! 3 Off ->成長に伴いノンレム睡眠が減少する。"
                ss(3) = "<! 4 Off ->３歳ころには成人と同じ睡眠型になる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 121 $Kot 2 $no 1097121 ->"
                    fl(1) = "<! 0 ->小児の睡眠で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097122 Then
            ' The answer is "1" from ss(0). The stem uses fl(1) and fl(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->肥　満"
                ss(1) = "<! 2 Off ->肥満傾向"
                ss(2) = "<! 3 Off ->標　準"
                ss(3) = "<! 4 Off ->やせすぎ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 122 $Kot 1 $no 1097122 ->"
                    fl(1) = "<! 0 ->身長１００cm、体重２８kgの幼児。"
                    fl(2) = "<! 0 ->身体発育の評価はどれか。"
                End If
            End If
        ElseIf mm = 1097123 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->他者の視点から物事をとらえる。"
                ss(1) = "<! 2 Off ->感覚運動機能を介して病気をとらえる。"
                ss(2) = "<! 3 On ->病気を自分の行為の罰であるととらえる。"
                ss(3) = "<! 4 Off ->病気と治療との関連性や意義を了解できる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 123 $Kot 3 $no 1097123 ->"
                    fl(1) = "<! 0 ->幼児期後期における病気の理解や受容で最も特徴的なのはどれか。"
                End If
            End If
        ElseIf mm = 1097124 Then
            ' Result "2" from ss(1). The stem asks for the choice that is not appropriate, and On
            ' still marks the one to pick.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->罨　法"
                ss(1) = "<! 2 On ->自律訓練"
                ss(2) = "<! 3 Off ->スキンシップ"
                ss(3) = "<! 4 Off ->絵本の読み聞かせ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 124 $Kot 2 $no 1097124 ->"
                    fl(1) = "<! 0 ->痛みのある幼児への援助で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 1097125 Then
            ' ss(0) holds On, giving "1". Two stem lines.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->主体的に検査に臨める。"
                ss(1) = "<! 2 Off ->１回で採血が終了する。"
                ss(2) = "<! 3 Off ->泣かないで検査を受ける。"
                ss(3) = "<! 4 Off ->医療者を嫌いにならない。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 125 $Kot 1 $no 1097125 ->"
                    fl(1) = "<! 0 ->初めて採血を体験する４歳児。"
                    fl(2) = "<! 0 ->看護師が児に検査の説明をする効果で最も期待できるのはどれか。"
                End If
            End If
        ElseIf mm = 1097126 Then
            ' The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->他の公的扶助は受けられない。"
                ss(1) = "<! 2 On ->入院通院とも公費で負担される。"
                ss(2) = "<! 3 Off ->保護者家族から一律の費用が徴収される。"
                ss(3) = "<! 4 Off ->継続申請は１８歳未満が公費負担の対象である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 126 $Kot 2 $no 1097126 ->"
                    fl(1) = "<! 0 ->小児慢性特定疾患治療研究事業で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1097127 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->母親の支えになるよう伝える。"
                ss(1) = "<! 2 Off ->患児に会わせないよう配慮する。"
                ss(2) = "<! 3 On ->姉が気持ちを表現することを助ける。"
                ss(3) = "<! 4 Off ->両親に姉の前で動揺しないよう伝える。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 127 $Kot 3 $no 1097127 ->"
                    fl(1) = "<! 0 ->病院で患児の死を看取る１０歳の姉への対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097128 Then
            ' Result "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->卵円孔開存症"
                ss(1) = "<! 2 Off ->心房中隔欠損症"
                ss(2) = "<! 3 Off ->心室中隔欠損症"
                ss(3) = "<! 4 On ->ファロー四徴症"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 128 $Kot 4 $no 1097128 ->"
                    fl(1) = "<! 0 ->出生時体重３,０５０ｇの正期産児。"
                    fl(2) = "<! 0 ->新生児期に最もチアノーゼを生じやすい先天性心疾患はどれか。"
                End If
            End If
        ElseIf mm = 1097129 Then
            ' ss(0) carries On, giving "1".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->仕事と家庭の両立支援と働き方の見直し"
                ss(1) = "<! 2 Off ->妊娠出産に関する安全性と快適さの確保"
                ss(2) = "<! 3 Off ->思春期の保健対策の強化と健康教育の推進"
                ss(3) = "<! 4 Off ->小児医療水準を維持向上させるための環境整備"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 129 $Kot 1 $no 1097129 ->"
                    fl(1) = "<! 0 ->平成１６年（２００４年）に策定された「子ども子育て応援プラン」の重点課題はどれか。"
                End If
            End If
        ElseIf mm = 1097130 Then
            ' The answer is "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->労働基準法"
                ss(1) = "<! 2 Off ->母子保健法"
                ss(2) = "<! 3 Off ->母体保護法"
                ss(3) = "<! 4 Off ->男女共同参画社会基本法"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 130 $Kot 1 $no 1097130 ->"
                    fl(1) = "<! 0 ->産前産後の休業を保障しているのはどれか。"
                End If
            End If
        ElseIf mm = 1097131 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->オキシトシン"
                ss(1) = "<! 2 On ->エストロゲン"
                ss(2) = "<! 3 Off ->アンドロゲン"
                ss(3) = "<! 4 Off ->成長ホルモン"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 131 $Kot 2 $no 1097131 ->"
                    fl(1) = "<! 0 ->女性の第二次性徴に最も関与するホルモンはどれか。"
                End If
            End If
        ElseIf mm = 1097132 Then
            ' Result "4" from ss(3). The full-width Latin letters in these choices are different
            ' characters from ASCII "On", so they cannot match.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->プロゲステロン"
                ss(1) = "<! 2 Off ->エストリオール（Ｅ３）"
                ss(2) = "<! 3 Off ->ｈＰＬ（ヒト胎盤性ラクトーゲン）"
                ss(3) = "<! 4 On ->ｈＣＧ（ヒト絨毛性ゴナドトロピン）"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 132 $Kot 4 $no 1097132 ->"
                    fl(1) = "<! 0 ->妊娠中の内分泌系の変化で妊娠初期に急増し、以降漸減するのはどれか。"
                End If
            End If
        ElseIf mm = 1097133 Then
            ' ss(0) is On, giving "1".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->殿　部"
                ss(1) = "<! 2 Off ->頭　部"
                ss(2) = "<! 3 Off ->児　背"
                ss(3) = "<! 4 Off ->四　肢"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 133 $Kot 1 $no 1097133 ->"
                    fl(1) = "<! 0 ->レオポルド触診法で第１頭位である。"
                    fl(2) = "<! 0 ->第１段法で触診できる胎児部位はどれか。"
                End If
            End If
        ElseIf mm = 1097134 Then
            ' The answer is "3" from ss(2), with a two-line stem.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->腹部温罨法を勧める。"
                ss(1) = "<! 2 Off ->腹部のマッサージを勧める。"
                ss(2) = "<! 3 On ->食物繊維の多い食品の摂取を勧める。"
                ss(3) = "<! 4 Off ->脂肪を多く含む食品の摂取を勧める。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 134 $Kot 3 $no 1097134 ->"
                    fl(1) = "<! 0 ->妊娠３２週の妊婦。「最近便秘がひどくなってきました」と言う。"
                    fl(2) = "<! 0 ->保健指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097135 Then
            ' "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->飲食を控える。"
                ss(1) = "<! 2 Off ->努責を勧める。"
                ss(2) = "<! 3 Off ->分娩室に移送する。"
                ss(3) = "<! 4 On ->シャワー浴を勧める。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 135 $Kot 4 $no 1097135 ->"
                    fl(1) = "<! 0 ->２５歳の初産婦。分娩第１期、未破水。子宮口４cm開大。陣痛の発作３０秒、間欠５分で産痛を訴えている。"
                    fl(2) = "<! 0 ->この産婦への援助で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097136 Then
            ' Result "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->後陣痛がある。"
                ss(1) = "<! 2 Off ->赤色悪露がみられる。"
                ss(2) = "<! 3 On ->子宮底の高さが臍と恥骨の中央である。"
                ss(3) = "<! 4 Off ->子宮の硬さがゴムまり状である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 136 $Kot 3 $no 1097136 ->"
                    fl(1) = "<! 0 ->正常分娩をした初産婦。産褥５日の子宮復古状態で正常なのはどれか。"
                End If
            End If
        ElseIf mm = 1097137 Then
            ' ss(1) holds On, giving "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->母児同室を中止することを提案する。"
                ss(1) = "<! 2 On ->睡眠休息が十分とれているかを確認する。"
                ss(2) = "<! 3 Off ->児の世話について再指導を受けることを勧める。"
                ss(3) = "<! 4 Off ->児のおむつ交換は看護師が行うことを提案する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 137 $Kot 2 $no 1097137 ->"
                    fl(1) = "<! 0 ->産褥３日の初産婦。分娩直後から母児同室を行っている。「おむつの交換など赤ちゃんの世話にかかりきりで、ゆっくりできる時間がありません」と言う。"
                    fl(2) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097138 Then
            ' The answer is "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->検体は血液である。"
                ss(1) = "<! 2 Off ->日齢２日に検査する。"
                ss(2) = "<! 3 Off ->検体は毛細管で提出する。"
                ss(3) = "<! 4 Off ->生理的黄疸が著明な時期を避ける。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 138 $Kot 1 $no 1097138 ->"
                    fl(1) = "<! 0 ->新生児の先天性代謝異常マススクリーニングで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097139 Then
            ' "1" from ss(0). The stem is split over fl(1) and fl(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->低血糖"
                ss(1) = "<! 2 Off ->脳室内出血"
                ss(2) = "<! 3 Off ->高カルシウム血症"
                ss(3) = "<! 4 Off ->代謝性アシドーシス"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 139 $Kot 1 $no 1097139 ->"
                    fl(1) = "<! 0 ->妊娠３７週で出生した新生児。身長４８cm、体重２,１００ｇ。アプガースコアは１分後８点、５分後９点であった。"
                    fl(2) = "<! 0 ->出生後３時間ころに出現しやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1097140 Then
            ' Result "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->自己実現"
                ss(1) = "<! 2 Off ->意欲減退"
                ss(2) = "<! 3 Off ->適応行動"
                ss(3) = "<! 4 On ->衝動行為"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 140 $Kot 4 $no 1097140 ->"
                    fl(1) = "<! 0 ->境界型人格障害の患者が、病棟の他患者に過剰に干渉してトラブルを起こし、主治医からその傾向を指摘された。診察後、患者は感情的に不安定になっている。"
                    fl(2) = "<! 0 ->今後の患者の行動で注意するのはどれか。"
                End If
            End If
        ElseIf mm = 1097141 Then
            ' ss(1) carries On, giving "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->退　行"
                ss(1) = "<! 2 On ->陰性感情"
                ss(2) = "<! 3 Off ->合理化"
                ss(3) = "<! 4 Off ->反動形成"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 141 $Kot 2 $no 1097141 ->"
                    fl(1) = "<! 0 ->医療者に対して強い怒りを頻回にぶつける患者に対して、医療者が感じることがあるのはどれか。"
                End If
            End If
        ElseIf mm = 1097142 Then
            ' The answer is "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->運動能力"
                ss(1) = "<! 2 Off ->言語機能"
                ss(2) = "<! 3 On ->社会参加"
                ss(3) = "<! 4 Off ->余暇活動"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 142 $Kot 3 $no 1097142 ->"
                    fl(1) = "<! 0 ->精神障害を伴わない思春期のひきこもりで最も障害されるのはどれか。"
                End If
            End If
        ElseIf mm = 1097143 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->便　秘"
                ss(1) = "<! 2 Off ->強い怒り"
                ss(2) = "<! 3 On ->強い予期不安"
                ss(3) = "<! 4 Off ->間代性けいれん"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 143 $Kot 3 $no 1097143 ->"
                    fl(1) = "<! 0 ->パニック発作でみられるのはどれか。"
                End If
            End If
        ElseIf mm = 1097144 Then
            ' Result "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->作為体験"
                ss(1) = "<! 2 On ->感情鈍麻"
                ss(2) = "<! 3 Off ->滅裂思考"
                ss(3) = "<! 4 Off ->被害妄想"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 144 $Kot 2 $no 1097144 ->"
                    fl(1) = "<! 0 ->統合失調症の陰性症状はどれか。"
                End If
            End If
        ElseIf mm = 1097145 Then
            ' ss(0) is On, giving "1".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->「眠れなくてつらいですね」"
                ss(1) = "<! 2 Off ->「さっきまで寝ていましたよ」"
                ss(2) = "<! 3 Off ->「追加の睡眠薬を飲んで寝ましょう」"
                ss(3) = "<! 4 Off ->「部屋に戻って横になってください」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 145 $Kot 1 $no 1097145 ->"
                    fl(1) = "<! 0 ->就寝前の睡眠薬を服用しても「何度も目が覚めて寝つけない」と、夜間訴える患者への最初の対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097146 Then
            ' The answer is "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->確認行為を減らすよう促す。"
                ss(1) = "<! 2 Off ->入口のドアから離れるよう病室へ誘導する。"
                ss(2) = "<! 3 Off ->閉鎖病棟では、いつも鍵はかかっていると説明する。"
                ss(3) = "<! 4 On ->趣味やゲームを楽しめる時間を作りリラックスできるようにする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 146 $Kot 4 $no 1097146 ->"
                    fl(1) = "<! 0 ->病棟入口の鍵がかかっているかを１０分ごとに確認する行為を繰り返している患者への対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1097147 Then
            ' "1" from ss(0). The stem asks for the wrong response, and On marks that one.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->「そんなに怒らないでください」"
                ss(1) = "<! 2 Off ->「何を食べることになっていましたか」"
                ss(2) = "<! 3 Off ->「おやつの時間には、いらしてましたよ」"
                ss(3) = "<! 4 Off ->「言いにきてくださってありがとうございます」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 147 $Kot 1 $no 1097147 ->"
                    fl(1) = "<! 0 ->６５歳の男性。脳炎後に些細なことで興奮するようになって入院した。翌日、午後のおやつを食べた直後に、患者は「おやつはどうしたんだ。俺のだけ隠しているだろう」と強い口調で言った。"
                    fl(2) = "<! 0 ->対応で誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1097148 Then
            ' Result "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->精神障害者の福祉"
                ss(1) = "<! 2 Off ->通院医療費の公費負担"
                ss(2) = "<! 3 Off ->社会復帰施設の法制化"
                ss(3) = "<! 4 Off ->患者の意思に基づいた入院形態"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 148 $Kot 1 $no 1097148 ->"
                    fl(1) = "<! 0 ->「精神保健及び精神障害者福祉に関する法律」の平成７年（１９９５年）改正で充実が図られたのはどれか。"
                End If
            End If
        ElseIf mm = 1097149 Then
            ' ss(2) holds On, giving "3".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->恐　喝"
                ss(1) = "<! 2 Off ->窃　盗"
                ss(2) = "<! 3 On ->殺　人"
                ss(3) = "<! 4 Off ->失　火"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 149 $Kot 3 $no 1097149 ->"
                    fl(1) = "<! 0 ->「心神喪失等の状態で重大な他害行為を行った者の医療及び観察等に関する法律」に定められている重大な他害行為はどれか。"
                End If
            End If
        ElseIf mm = 1097150 Then
            ' Last morning block. The answer is "3" from ss(2). Any mm between 1097151 and 2097000
            ' matches no branch.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->自炊しているかを患者に確認する。"
                ss(1) = "<! 2 Off ->緊急に入院治療が必要であることを説明する。"
                ss(2) = "<! 3 On ->起床から就寝までの飲料の摂取内容と量とを確認する。"
                ss(3) = "<! 4 Off ->飲料がコントロールできなければ単身生活の継続は困難だと伝える。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $am $mon 150 $Kot 3 $no 1097150 ->"
                    fl(1) = "<! 0 ->４０歳の男性。統合失調症。身長１６５cm。単身のアパート生活で訪問看護を受けている。この１か月、体重が次第に増加して７２kgから７８kgになった。炭酸飲料を多く摂取していると言う。"
                    fl(2) = "<! 0 ->訪問時の対応で最も適切なのはどれか。"
                End If
            End If

            '------------------------------------------------------------------------(97 午後)
        ElseIf mm = 2097001 Then
            ' Afternoon section: mm starts with 2 and fl(0) carries $pm. Afternoon questions 1 to
            ' 30 are also 一般問題.
            St0 = "一般問題"
            ' First afternoon block. The result is "4" from ss(3). $pm in fl(0) takes the place of
            ' $am, and $mon starts again at 1.
            If com <> 2 Then
                ss(0) = "<! 1 Off ->血圧の低下"
                ss(1) = "<! 2 Off ->血糖値の低下"
                ss(2) = "<! 3 Off ->腎機能の低下"
                ss(3) = "<! 4 On ->動脈血酸素分圧の低下"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 1 $Kot 4 $no 2097001 ->"
                    fl(1) = "<! 0 ->エリスロポエチンの産生が高まるのはどれか。"
                End If
            End If
        ElseIf mm = 2097002 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->皮膚表面──アルカリ性の皮脂"
                ss(1) = "<! 2 On ->気　道──線毛上皮細胞"
                ss(2) = "<! 3 Off ->腸管内──デーデルライン桿菌"
                ss(3) = "<! 4 Off ->尿　路──リゾチーム"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 2 $Kot 2 $no 2097002 ->"
                    fl(1) = "<! 0 ->皮膚・粘膜と防御機構の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097003 Then
            ' Result "4" from ss(3). The full-width "Ｔ" is not ASCII, so it cannot match "On".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->好中球"
                ss(1) = "<! 2 Off ->好酸球"
                ss(2) = "<! 3 Off ->肥満細胞"
                ss(3) = "<! 4 On ->メモリー（記憶）Ｔ細胞"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 3 $Kot 4 $no 2097003 ->"
                    fl(1) = "<! 0 ->ウイルス感染後の長期の獲得免疫に関わるのはどれか。"
                End If
            End If
        ElseIf mm = 2097004 Then
            ' ss(2) carries On, giving "3".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->ヒス束"
                ss(1) = "<! 2 Off ->房室結節"
                ss(2) = "<! 3 On ->洞房結節"
                ss(3) = "<! 4 Off ->プルキンエ線維"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 4 $Kot 3 $no 2097004 ->"
                    fl(1) = "<! 0 ->正常心拍の歩調とり（ペースメーカー）はどれか。"
                End If
            End If
        ElseIf mm = 2097005 Then
            ' The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->骨格筋の収縮は動脈の血流を助けている。"
                ss(1) = "<! 2 On ->内膜、中膜および外膜のうち中膜が最も厚い。"
                ss(2) = "<! 3 Off ->逆流を防ぐ弁が備わっている。"
                ss(3) = "<! 4 Off ->大動脈は弾性線維が乏しい。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 5 $Kot 2 $no 2097005 ->"
                    fl(1) = "<! 0 ->動脈で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097006 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->小脳に連なる。"
                ss(1) = "<! 2 On ->脊柱管内にある。"
                ss(2) = "<! 3 Off ->２層の膜で保護されている。"
                ss(3) = "<! 4 Off ->第１０胸椎の高さで終わる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 6 $Kot 2 $no 2097006 ->"
                    fl(1) = "<! 0 ->脊髄で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097007 Then
            ' Result "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->橈骨神経──母指の屈曲"
                ss(1) = "<! 2 Off ->尺骨神経──手関節の背屈"
                ss(2) = "<! 3 Off ->坐骨神経──大腿の伸展"
                ss(3) = "<! 4 On ->腓骨神経──足の背屈"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 7 $Kot 4 $no 2097007 ->"
                    fl(1) = "<! 0 ->末梢神経とその作用の組合せで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097008 Then
            ' ss(1) is On, giving "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->両眼球の外転"
                ss(1) = "<! 2 On ->瞳孔の収縮"
                ss(2) = "<! 3 Off ->水晶体の厚さの減少"
                ss(3) = "<! 4 Off ->眼圧の上昇"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 8 $Kot 2 $no 2097008 ->"
                    fl(1) = "<! 0 ->近くの物を見るときの反応で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097009 Then
            ' The answer is "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->血圧低下"
                ss(1) = "<! 2 Off ->循環血漿量減少"
                ss(2) = "<! 3 On ->血漿浸透圧低下"
                ss(3) = "<! 4 Off ->血中カルシウム値低下"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 9 $Kot 3 $no 2097009 ->"
                    fl(1) = "<! 0 ->抗利尿ホルモン（ＡＤＨ）の分泌を抑制するのはどれか。"
                End If
            End If
        ElseIf mm = 2097010 Then
            ' "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->抗炎症作用がある。"
                ss(1) = "<! 2 On ->気管支を拡張する。"
                ss(2) = "<! 3 Off ->血糖値を低下させる。"
                ss(3) = "<! 4 Off ->血中カリウム値を低下させる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 10 $Kot 2 $no 2097010 ->"
                    fl(1) = "<! 0 ->副腎髄質ホルモンの作用で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097011 Then
            ' Result "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->横隔膜は吸気時に収縮する。"
                ss(1) = "<! 2 Off ->睡眠時の呼吸は随意運動である。"
                ss(2) = "<! 3 Off ->最大呼気時の機能的残気量は０になる。"
                ss(3) = "<! 4 Off ->動脈血酸素分圧は肺胞内酸素分圧に等しい。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 11 $Kot 1 $no 2097011 ->"
                    fl(1) = "<! 0 ->呼吸で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097012 Then
            ' ss(0) holds On, giving "1".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->唾液にはムチンが含まれている。"
                ss(1) = "<! 2 Off ->咀嚼筋の不随意的収縮で行われる。"
                ss(2) = "<! 3 Off ->舌の運動は三叉神経によって支配される。"
                ss(3) = "<! 4 Off ->顎関節を形成するのは下顎骨と頬骨である。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 12 $Kot 1 $no 2097012 ->"
                    fl(1) = "<! 0 ->咀嚼で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097013 Then
            ' The answer is "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->横隔膜の挙上"
                ss(1) = "<! 2 Off ->直腸内圧の低下"
                ss(2) = "<! 3 On ->内肛門括約筋の弛緩"
                ss(3) = "<! 4 Off ->外肛門括約筋の収縮"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 13 $Kot 3 $no 2097013 ->"
                    fl(1) = "<! 0 ->排便のメカニズムで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097014 Then
            ' "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->プロラクチン"
                ss(1) = "<! 2 Off ->プロゲステロン"
                ss(2) = "<! 3 On ->卵胞刺激ホルモン"
                ss(3) = "<! 4 Off ->ヒト絨毛性ゴナドトロピン"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 14 $Kot 3 $no 2097014 ->"
                    fl(1) = "<! 0 ->精子形成を促進するのはどれか。"
                End If
            End If
        ElseIf mm = 2097015 Then
            ' Result "3" from ss(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->財産所得"
                ss(1) = "<! 2 Off ->稼動所得"
                ss(2) = "<! 3 On ->公的年金・恩給"
                ss(3) = "<! 4 Off ->仕送り・個人年金"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 15 $Kot 3 $no 2097015 ->"
                    fl(1) = "<! 0 ->平成１７年（２００５年）国民生活基礎調査における高齢者世帯の所得構造で最も多いのはどれか。"
                End If
            End If
        ElseIf mm = 2097016 Then
            ' ss(3) carries On, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->外来受療率は前期高齢者よりも低い。"
                ss(1) = "<! 2 Off ->高齢者のうち８０歳以上をいう。"
                ss(2) = "<! 3 Off ->通院者の傷病で最も多いのは骨粗鬆症である。"
                ss(3) = "<! 4 On ->老年人口に占める割合は前期高齢者よりも少ない。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 16 $Kot 4 $no 2097016 ->"
                    fl(1) = "<! 0 ->後期高齢者で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097017 Then
            ' The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->視力低下によって触覚が敏感になりやすい。"
                ss(1) = "<! 2 On ->筋肉量の低下によって脱水症を起こしやすい。"
                ss(2) = "<! 3 Off ->大腸の吸収能力の低下によって下痢を起こしやすい。"
                ss(3) = "<! 4 Off ->聴覚中枢の機能低下によって伝音性難聴を起こしやすい。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 17 $Kot 2 $no 2097017 ->"
                    fl(1) = "<! 0 ->高齢者の身体機能の変化で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097018 Then
            ' "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->理解力"
                ss(1) = "<! 2 Off ->判断力"
                ss(2) = "<! 3 Off ->洞察力"
                ss(3) = "<! 4 On ->記銘力"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 18 $Kot 4 $no 2097018 ->"
                    fl(1) = "<! 0 ->老年期の精神機能で低下しやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2097019 Then
            ' Result "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->症状が定型的に出現する。"
                ss(1) = "<! 2 On ->薬物副作用が発生しやすい。"
                ss(2) = "<! 3 Off ->慢性化すると急激な変化は起こりにくい。"
                ss(3) = "<! 4 Off ->環境の変化があっても症状の変化は起こりにくい。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 19 $Kot 2 $no 2097019 ->"
                    fl(1) = "<! 0 ->高齢者の健康障害の特徴で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097020 Then
            ' ss(1) is On, giving "2".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->虐待が顕在化しやすい。"
                ss(1) = "<! 2 On ->被虐待者には認知症高齢者が多い。"
                ss(2) = "<! 3 Off ->介護者による介護拒否は虐待に含まれない。"
                ss(3) = "<! 4 Off ->虐待する家族の７割が経済的に困窮している。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 20 $Kot 2 $no 2097020 ->"
                    fl(1) = "<! 0 ->高齢者が受ける家庭内虐待で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097021 Then
            ' The answer is "4" from ss(3), with a two-line stem.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->口　渇"
                ss(1) = "<! 2 Off ->排尿困難"
                ss(2) = "<! 3 Off ->食欲不振"
                ss(3) = "<! 4 On ->転倒・転落"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 21 $Kot 4 $no 2097021 ->"
                    fl(1) = "<! 0 ->７６歳の男性。検査入院したが不眠のため睡眠薬の内服を開始した。"
                    fl(2) = "<! 0 ->最も注意すべき状態はどれか。"
                End If
            End If
        ElseIf mm = 2097022 Then
            ' "3" from ss(2). Two stem lines.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「膝に温湿布をしましょう」"
                ss(1) = "<! 2 Off ->「積極的に膝を動かしましょう」"
                ss(2) = "<! 3 On ->「痛みを我慢しないで早めに薬を飲みましょう」"
                ss(3) = "<! 4 Off ->「痛みがとれるまで横になっていましょう」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 22 $Kot 3 $no 2097022 ->"
                    fl(1) = "<! 0 ->７０歳の女性。歩行時に膝関節の疼痛と熱感とが出現したため受診し、膝関節症と診断された。"
                    fl(2) = "<! 0 ->疼痛緩和に対する外来看護師の指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097023 Then
            ' Result "1" from ss(0). The stem uses fl(1) and fl(2).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->脱　水"
                ss(1) = "<! 2 Off ->虫垂炎"
                ss(2) = "<! 3 Off ->転換性障害"
                ss(3) = "<! 4 Off ->頭蓋内圧亢進"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 23 $Kot 1 $no 2097023 ->"
                    fl(1) = "<! 0 ->７２歳の女性。数日前から猛暑日が続き、蒸し暑い部屋で１日中扇風機をかけて過ごしていた。活気がなくなり、倦怠感が強く食欲が低下、会話も少なくなってきた。"
                    fl(2) = "<! 0 ->最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2097024 Then
            ' ss(3) holds On, giving "4".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->排便反射の低下"
                ss(1) = "<! 2 Off ->唾液分泌量の低下"
                ss(2) = "<! 3 Off ->腸蠕動運動の低下"
                ss(3) = "<! 4 On ->肛門括約筋の収縮力低下"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 24 $Kot 4 $no 2097024 ->"
                    fl(1) = "<! 0 ->高齢者の便失禁の原因で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097025 Then
            ' The answer is "3" from ss(2), with a two-line stem.
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「ベッドに浅く腰掛けてください」"
                ss(1) = "<! 2 Off ->「顎を上げて座ってください」"
                ss(2) = "<! 3 On ->「両足の裏をしっかり床につけてください」"
                ss(3) = "<! 4 Off ->「３０分は座っていてください」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 25 $Kot 3 $no 2097025 ->"
                    fl(1) = "<! 0 ->長期臥床していた高齢者が端坐位訓練を病棟で開始することになった。"
                    fl(2) = "<! 0 ->初回の訓練の説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097026 Then
            ' "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「ここは病院ですよ」"
                ss(1) = "<! 2 Off ->「部屋に戻って寝ましょう」"
                ss(2) = "<! 3 Off ->「今日はここに泊まるのですよ」"
                ss(3) = "<! 4 On ->「行きたいところがあるのですね」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 26 $Kot 4 $no 2097026 ->"
                    fl(1) = "<! 0 ->腹痛を訴えて入院した認知症高齢者。消灯後に自分の荷物を持ってナースステーションに来た。看護師に「出口はどこ」と聞いてくる。"
                    fl(2) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097027 Then
            ' Result "1" from ss(0).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->「他の病院からお薬をもらう時は医師に相談しましょう」"
                ss(1) = "<! 2 Off ->「お薬を飲む方法と時間の管理は家族に任せましょう」"
                ss(2) = "<! 3 Off ->「お薬は大切なので引き出しの奥にしまっておきましょう」"
                ss(3) = "<! 4 Off ->「お薬を飲んだかどうかわからない時は気付いた時に飲みましょう」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 27 $Kot 1 $no 2097027 ->"
                    fl(1) = "<! 0 ->家族と同居し日常生活は自立している高齢者への服薬指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097028 Then
            ' ss(0) carries On, giving "1".
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->病棟内をともに歩き場所の確認をする。"
                ss(1) = "<! 2 Off ->活動は必要最小限とし行動を制限する。"
                ss(2) = "<! 3 Off ->寝衣や着替えは看護師が整理し収納する。"
                ss(3) = "<! 4 Off ->預金通帳は患者と看護師で確認し病棟で預かる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 28 $Kot 1 $no 2097028 ->"
                    fl(1) = "<! 0 ->日常生活動作が自立している後期高齢者への入院当日の対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097029 Then
            ' The answer is "4" from ss(3).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->施設を終生利用する者を入所対象とする。"
                ss(1) = "<! 2 Off ->介護職員よりも看護職員の配置人数の割合が高い。"
                ss(2) = "<! 3 Off ->理学療法士や作業療法士の配置は義務付けられていない。"
                ss(3) = "<! 4 On ->生活援助とリハビリテーションを中心に行う。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 29 $Kot 4 $no 2097029 ->"
                    fl(1) = "<! 0 ->介護老人保健施設で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097030 Then
            ' Last afternoon 一般問題 block. The answer is "2" from ss(1).
            St0 = "一般問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->近隣住民への活動状況の情報提供"
                ss(1) = "<! 2 On ->職種間での目標の統一"
                ss(2) = "<! 3 Off ->各職種の独自の行動"
                ss(3) = "<! 4 Off ->年１回の活動評価"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 30 $Kot 2 $no 2097030 ->"
                    fl(1) = "<! 0 ->在宅療養中の高齢者支援として専門職チームが活動する時に最も重要なのはどれか。"
                End If
            End If
        ElseIf mm = 2097031 Then
            ' From afternoon question 31 the category is 状況設定問題. These come in sets of three that
            ' share one scenario: 031 to 033, 034 to 036, and so on up to 088 to 090.
            St0 = "状況設定問題"
            ' The answer here is "2" from ss(1). These blocks fill fl(1) to fl(3) or fl(4), so the
            ' page has three or four stem lines.
            If com <> 2 Then
                ss(0) = "<! 1 Off ->食物は細かく刻む。"
                ss(1) = "<! 2 On ->液体はとろみをつける。"
                ss(2) = "<! 3 Off ->香辛料を用いる。"
                ss(3) = "<! 4 Off ->一口量は多くする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 31 $Kot 2 $no 2097031 ->"
                    ' fl(1) is the same lead-in line for every question in these sets.
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' The scenario is copied word for word into each of the three questions of a
                    ' set, so any edit has to be made in all three.
                    fl(2) = "<! 0 ->７４歳の男性。７０歳の妻と２人暮らし。１か月前に脳梗塞を発症し入院した。右不全麻痺があるが病状が安定したため３日前に在宅療養となった。療養者は麻痺が受け入れられず、１人で食事を摂取する意欲が乏しく、退院後の食事はベッド上で坐位になり妻の介助で軟らかい物を経口摂取している。初回訪問時に妻から「食事に時間がかかって困ります」と訪問看護師に相談があった。食事の様子を観察すると、麻痺側の口腔内の食べ物は残りがちで、お茶はスプーンで摂取しているがむせることがある。"
                    ' The question line sits in fl(3), after the lead-in and the scenario, so it
                    ' is the last stem line written here.
                    fl(3) = "<! 0 ->妻への食事介助の指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097032 Then
            ' Second question of the set. The result is "1" from ss(0). fl(3) adds the new detail
            ' and fl(4) holds the question.
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->食前にアイスマッサージをする。"
                ss(1) = "<! 2 Off ->食事時の体位は頸部を後屈する。"
                ss(2) = "<! 3 Off ->食後に肩の運動を促す。"
                ss(3) = "<! 4 Off ->食後に深呼吸を促す。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 32 $Kot 1 $no 2097032 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->７４歳の男性。７０歳の妻と２人暮らし。１か月前に脳梗塞を発症し入院した。右不全麻痺があるが病状が安定したため３日前に在宅療養となった。療養者は麻痺が受け入れられず、１人で食事を摂取する意欲が乏しく、退院後の食事はベッド上で坐位になり妻の介助で軟らかい物を経口摂取している。初回訪問時に妻から「食事に時間がかかって困ります」と訪問看護師に相談があった。食事の様子を観察すると、麻痺側の口腔内の食べ物は残りがちで、お茶はスプーンで摂取しているがむせることがある。"
                    fl(3) = "<! 0 ->嚥下障害の悪化を予防するために嚥下訓練を勧めた。"
                    fl(4) = "<! 0 ->妻への指導で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097033 Then
            ' Third question of the set. The answer is "2" from ss(1). It reuses the same scenario
            ' text in fl(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->従来使用していた箸を使う。"
                ss(1) = "<! 2 On ->スプーンの握りを太くする。"
                ss(2) = "<! 3 Off ->体の左側を枕などで固定する。"
                ss(3) = "<! 4 Off ->オーバーベッドテーブルの高さは胸の位置にする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 33 $Kot 2 $no 2097033 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->７４歳の男性。７０歳の妻と２人暮らし。１か月前に脳梗塞を発症し入院した。右不全麻痺があるが病状が安定したため３日前に在宅療養となった。療養者は麻痺が受け入れられず、１人で食事を摂取する意欲が乏しく、退院後の食事はベッド上で坐位になり妻の介助で軟らかい物を経口摂取している。初回訪問時に妻から「食事に時間がかかって困ります」と訪問看護師に相談があった。食事の様子を観察すると、麻痺側の口腔内の食べ物は残りがちで、お茶はスプーンで摂取しているがむせることがある。"
                    fl(3) = "<! 0 ->嚥下訓練を継続したことでむせることがなくなり、１人で食事を摂取することに意欲がみられ始めた。療養者は右利きであり「右手で自分で食べたい」と言う。妻も「少しでも自分で食事ができるようにしたい」と言う。"
                    fl(4) = "<! 0 ->指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097034 Then
            ' A new set begins, with its scenario copied into 2097034 to 2097036. The answer is
            ' "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->粘稠度の低い栄養剤の選択"
                ss(1) = "<! 2 On ->注入時の体位の保持"
                ss(2) = "<! 3 Off ->無菌的な注入操作"
                ss(3) = "<! 4 Off ->注入前の排便"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 34 $Kot 2 $no 2097034 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３歳の男児。脳性麻痺で四肢と体幹の著しい運動障害があり身体障害者障害程度１級の認定を受けている。姿勢保持および移動・移乗は全介助である。食事は母親が介助し経口摂取しているが、誤嚥性肺炎で入退院を繰り返している。今回は経鼻からの経管栄養法となり昨日退院した。父親は海外に単身赴任しており介護は母親に任されている。週１回の訪問看護サービスを利用している。"
                    fl(3) = "<! 0 ->訪問看護師が実施する母親への経管栄養法の指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097035 Then
            ' "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->含嗽の練習"
                ss(1) = "<! 2 Off ->腹部の熱布清拭"
                ss(2) = "<! 3 Off ->上肢の他動運動"
                ss(3) = "<! 4 On ->歯のブラッシング"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 35 $Kot 4 $no 2097035 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３歳の男児。脳性麻痺で四肢と体幹の著しい運動障害があり身体障害者障害程度１級の認定を受けている。姿勢保持および移動・移乗は全介助である。食事は母親が介助し経口摂取しているが、誤嚥性肺炎で入退院を繰り返している。今回は経鼻からの経管栄養法となり昨日退院した。父親は海外に単身赴任しており介護は母親に任されている。週１回の訪問看護サービスを利用している。"
                    fl(3) = "<! 0 ->肺炎予防のための援助で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097036 Then
            ' Result "3" from ss(2), with stem lines in fl(1) to fl(4).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->児の入所施設を探す。"
                ss(1) = "<! 2 Off ->父親の帰国を勧める。"
                ss(2) = "<! 3 On ->訪問介護の導入を提案する。"
                ss(3) = "<! 4 Off ->児童相談所への相談を勧める。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 36 $Kot 3 $no 2097036 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３歳の男児。脳性麻痺で四肢と体幹の著しい運動障害があり身体障害者障害程度１級の認定を受けている。姿勢保持および移動・移乗は全介助である。食事は母親が介助し経口摂取しているが、誤嚥性肺炎で入退院を繰り返している。今回は経鼻からの経管栄養法となり昨日退院した。父親は海外に単身赴任しており介護は母親に任されている。週１回の訪問看護サービスを利用している。"
                    fl(3) = "<! 0 ->母親は「最近腰痛がひどくなり、歩くのがつらくなりました」と訪問看護師に相談した。"
                    fl(4) = "<! 0 ->母親への援助で最も優先するのはどれか。"
                End If
            End If
        ElseIf mm = 2097037 Then
            ' A new scenario for 2097037 to 2097039. The answer is "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->摩擦とずれ"
                ss(1) = "<! 2 Off ->皮膚の湿潤"
                ss(2) = "<! 3 Off ->栄養の不足"
                ss(3) = "<! 4 Off ->知覚の低下"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 37 $Kot 1 $no 2097037 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->８０歳の男性。身長１６５cm、体重５８kg。要介護２で在宅療養中である。介護者は７２歳の妻。療養者はベッド上坐位で食事を８割摂取している。お茶は好んでよく飲んでいる。排泄時は妻の介助でトイレまで歩行している。トイレ以外はほとんどベッドの頭側拳上４５度でテレビを見て過ごしている。妻とのコミュニケーションは良好である。介護保険サービスは週１回の通所リハビリテーションを利用している。仙骨部に褥瘡ができ訪問看護が開始された。"
                    fl(3) = "<! 0 ->仙骨部の褥瘡の要因として最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2097038 Then
            ' "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->お茶を飲む量を控える。"
                ss(1) = "<! 2 Off ->おむつカバーを使用する。"
                ss(2) = "<! 3 Off ->シーツにバスタオルを敷く。"
                ss(3) = "<! 4 On ->おむつ交換時に清拭する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 38 $Kot 4 $no 2097038 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->８０歳の男性。身長１６５cm、体重５８kg。要介護２で在宅療養中である。介護者は７２歳の妻。療養者はベッド上坐位で食事を８割摂取している。お茶は好んでよく飲んでいる。排泄時は妻の介助でトイレまで歩行している。トイレ以外はほとんどベッドの頭側拳上４５度でテレビを見て過ごしている。妻とのコミュニケーションは良好である。介護保険サービスは週１回の通所リハビリテーションを利用している。仙骨部に褥瘡ができ訪問看護が開始された。"
                    fl(3) = "<! 0 ->療養者に尿失禁がみられたため紙おむつを使用するようになった。排便時は自室の隣にあるトイレまで妻の介助でゆっくり歩行している。"
                    fl(4) = "<! 0 ->褥瘡を悪化させないための家族への指導で最も優先するのはどれか。"
                End If
            End If
        ElseIf mm = 2097039 Then
            ' Result "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->通所リハビリテーションの利用回数を増やす。"
                ss(1) = "<! 2 Off ->介護老人福祉施設への入所を勧める。"
                ss(2) = "<! 3 Off ->配食サービスを利用する。"
                ss(3) = "<! 4 Off ->妻に受診を勧める。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 39 $Kot 1 $no 2097039 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->８０歳の男性。身長１６５cm、体重５８kg。要介護２で在宅療養中である。介護者は７２歳の妻。療養者はベッド上坐位で食事を８割摂取している。お茶は好んでよく飲んでいる。排泄時は妻の介助でトイレまで歩行している。トイレ以外はほとんどベッドの頭側拳上４５度でテレビを見て過ごしている。妻とのコミュニケーションは良好である。介護保険サービスは週１回の通所リハビリテーションを利用している。仙骨部に褥瘡ができ訪問看護が開始された。"
                    fl(3) = "<! 0 ->２か月後、仙骨部の状態は軽快した。妻は１人で熱心に介護しており、訪問看護師に「またおしりが赤くならないか心配です。夜も気になって３度は起きているので昼間に眠くなります」と疲れた様子で話す。訪問看護師は妻の話を聞き介護をねぎらう言葉かけを行ったが、介護支援専門員（ケアマネジャー）と連携し調整する必要性を感じた。"
                    fl(4) = "<! 0 ->調整内容で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097040 Then
            ' A new scenario for 2097040 to 2097042. The answer is "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->車の運転は問題ない。"
                ss(1) = "<! 2 On ->転倒しないよう階段はゆっくり昇降する。"
                ss(2) = "<! 3 Off ->仕事は通常どおり行ってよい。"
                ss(3) = "<! 4 Off ->右側は見えにくいので注意する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 40 $Kot 2 $no 2097040 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５５歳の男性。会社員。自家用車で通勤し、仕事ではパーソナルコンピュータを常時使用している。突然、左眼の視野欠損を生じ、眼科を受診した。診察の結果、左眼裂孔原性網膜剥離のため手術が必要であり、３日後に入院するよう説明された。"
                    fl(3) = "<! 0 ->入院までの生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097041 Then
            ' "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->鎮痛薬を使用する。"
                ss(1) = "<! 2 Off ->２時間ごとに体位を変換する。"
                ss(2) = "<! 3 Off ->頸部をネックカラーで固定する。"
                ss(3) = "<! 4 On ->安楽枕で腰部と頸部の負担を軽減する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 41 $Kot 4 $no 2097041 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５５歳の男性。会社員。自家用車で通勤し、仕事ではパーソナルコンピュータを常時使用している。突然、左眼の視野欠損を生じ、眼科を受診した。診察の結果、左眼裂孔原性網膜剥離のため手術が必要であり、３日後に入院するよう説明された。"
                    fl(3) = "<! 0 ->予定どおり入院し、翌日に手術が行われた。手術後は患部の安静のため、うつむき体位がとられた。患者は「頸部に痛みがあり、どうしたらよいか」と苦痛を訴えた。"
                    fl(4) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097042 Then
            ' Result "4" from ss(3). The 「」 quotes are text and are kept.
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「再発の危険はありません」"
                ss(1) = "<! 2 Off ->「夜はうつぶせで休みましょう」"
                ss(2) = "<! 3 Off ->「日中はサングラスが必要です」"
                ss(3) = "<! 4 On ->「眼帯を装着する必要はありません」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 42 $Kot 4 $no 2097042 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５５歳の男性。会社員。自家用車で通勤し、仕事ではパーソナルコンピュータを常時使用している。突然、左眼の視野欠損を生じ、眼科を受診した。診察の結果、左眼裂孔原性網膜剥離のため手術が必要であり、３日後に入院するよう説明された。"
                    fl(3) = "<! 0 ->手術後１０日に軽快退院することになった。"
                    fl(4) = "<! 0 ->退院前の説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097043 Then
            ' A new scenario for 2097043 to 2097045. The answer is "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「検査前日の夜９時以降は飲水できません」"
                ss(1) = "<! 2 Off ->「気管支鏡を入れるときには息を止めてください」"
                ss(2) = "<! 3 On ->「苦しいときは手を挙げて合図してください」"
                ss(3) = "<! 4 Off ->「検査後には積極的に咳をして痰を出してください」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 43 $Kot 3 $no 2097043 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->４５歳の女性。２か月前から咳嗽と喀痰とが出現した。最近、倦怠感も強くなったため受診した。胸部エックス線写真で左肺上葉に異常陰影を認め、精査と治療とを目的に入院した。"
                    fl(3) = "<! 0 ->経気管支肺生検（ＴＢＬＢ）が予定された。"
                    fl(4) = "<! 0 ->肺生検前の説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097044 Then
            ' "4" from ss(3). The full-width Latin in ss(3) does not match "On".
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->短速呼吸"
                ss(1) = "<! 2 Off ->胸式呼吸"
                ss(2) = "<! 3 Off ->口すぼめ呼吸"
                ss(3) = "<! 4 On ->間欠的陽圧呼吸（ＩＰＰＢ）"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 44 $Kot 4 $no 2097044 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->４５歳の女性。２か月前から咳嗽と喀痰とが出現した。最近、倦怠感も強くなったため受診した。胸部エックス線写真で左肺上葉に異常陰影を認め、精査と治療とを目的に入院した。"
                    fl(3) = "<! 0 ->検査の結果、左肺上葉の腺癌と診断され、開胸左肺上葉切除術が予定された。術前肺機能検査結果は％肺活量７０％、１秒率８５％であった。"
                    fl(4) = "<! 0 ->手術前の呼吸練習で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097045 Then
            ' Result "3" from ss(2). This block fills fl(1) to fl(5), the most any question here
            ' uses.
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->酸素投与量を増やす。"
                ss(1) = "<! 2 Off ->去痰薬の吸入を行う。"
                ss(2) = "<! 3 On ->気管支鏡による気管内吸引の準備をする。"
                ss(3) = "<! 4 Off ->胸腔ドレーン吸引圧を上げる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 45 $Kot 3 $no 2097045 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->４５歳の女性。２か月前から咳嗽と喀痰とが出現した。最近、倦怠感も強くなったため受診した。胸部エックス線写真で左肺上葉に異常陰影を認め、精査と治療とを目的に入院した。"
                    ' One sentence is split across fl(3) and fl(4). Each fl line gets its own
                    ' <BR>, so the page breaks the sentence at that point.
                    fl(3) = "<! 0 ->左肺上葉切除術後２日目、右肺下葉で呼吸音が聴取されない。体温３７.４℃。呼吸は浅表性で２５/分、血圧１６４/９６"
                    fl(4) = "<! 0 ->mmHg。鼻カニューレで３L/分の酸素吸入を行い、経皮的動脈血酸素飽和度８６％。胸腔ドレーンは－１０cmH２Oで低圧持続吸引している。痰がからんでいるため喀出を促したが「痛くてそれどころではない」と顔をしかめた。"
                    ' fl(5) is the last line the page loop reads; anything placed in fl(6) or
                    ' above would never appear.
                    fl(5) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097046 Then
            ' A new scenario for 2097046 to 2097048. The answer is "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->アスピリンの内服を中止する。"
                ss(1) = "<! 2 Off ->検査当日の朝は流動食を摂取する。"
                ss(2) = "<! 3 Off ->気管挿菅し全身麻酔下で行う。"
                ss(3) = "<! 4 Off ->穿刺針から生理食塩水を注入して腹部を膨らませる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 46 $Kot 1 $no 2097046 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->６３歳の男性。妻と２人暮らし。肝機能異常を指摘されていたが、自覚症状がなく積極的な治療を受けていなかった。最近、倦怠感があり受診したところ肝機能データが悪化しており、腹腔鏡検査と肝生検のため入院することになった。慢性心房細動のためにβ遮断薬、血栓予防のために低用量アスピリンを内服している。"
                    fl(3) = "<! 0 ->腹腔鏡検査についての説明で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097047 Then
            ' "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->腹水貯留の予防"
                ss(1) = "<! 2 Off ->食道狭窄部の拡張"
                ss(2) = "<! 3 On ->食道静脈瘤の出血予防"
                ss(3) = "<! 4 Off ->肝硬変部への薬剤の注入"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 47 $Kot 3 $no 2097047 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->６３歳の男性。妻と２人暮らし。肝機能異常を指摘されていたが、自覚症状がなく積極的な治療を受けていなかった。最近、倦怠感があり受診したところ肝機能データが悪化しており、腹腔鏡検査と肝生検のため入院することになった。慢性心房細動のためにβ遮断薬、血栓予防のために低用量アスピリンを内服している。"
                    fl(3) = "<! 0 ->精査の結果、肝硬変と食道静脈瘤が認められ、内視鏡的硬化塞栓療法が必要となった。医師から説明を受けた患者は「病気が悪くなっているようだ。これから必要な治療についてたくさん話されてもついていけない。何のためにこの治療が必要なのかもう一度教えてください」と看護師に尋ねた。"
                    fl(4) = "<! 0 ->内視鏡的硬化塞栓療法の目的で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097048 Then
            ' Result "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->終了直後から粘膜保護薬を内服する。"
                ss(1) = "<! 2 Off ->安静度の制限はない。"
                ss(2) = "<! 3 Off ->経鼻胃管から処置部に抗菌薬を注入する。"
                ss(3) = "<! 4 Off ->翌朝から常食を開始する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 48 $Kot 1 $no 2097048 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->６３歳の男性。妻と２人暮らし。肝機能異常を指摘されていたが、自覚症状がなく積極的な治療を受けていなかった。最近、倦怠感があり受診したところ肝機能データが悪化しており、腹腔鏡検査と肝生検のため入院することになった。慢性心房細動のためにβ遮断薬、血栓予防のために低用量アスピリンを内服している。"
                    fl(3) = "<! 0 ->内視鏡的硬化塞栓療法が実施され帰室した。悪心と前胸部痛はなくバイタルサインは安定している。"
                    fl(4) = "<! 0 ->帰室後２４時間の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097049 Then
            ' A new scenario for 2097049 to 2097051. The answer is "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「左右交互に横向きになって両方の腎臓に針を刺します」"
                ss(1) = "<! 2 Off ->「針を刺すときは深呼吸を繰り返してください」"
                ss(2) = "<! 3 Off ->「検査２時間後に止血が確認できたら歩いてかまいません」"
                ss(3) = "<! 4 On ->「検査後２週間は重い物を運ぶ仕事は控えてください」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 49 $Kot 4 $no 2097049 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３４歳の男性。運送会社で配達を担当している。６か月前の職場の健康診断で、血圧１４２/９０mmHg、尿蛋白（２＋）、尿潜血（２＋）を指摘されたが放置していた。１週前、風邪症状の後に紅茶色の尿がみられたため内科を受診した。血清IgAが高値のため精査が必要となり入院した。"
                    fl(3) = "<! 0 ->経皮的腎生検を行うことになった。"
                    fl(4) = "<! 0 ->説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097050 Then
            ' "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->「酸味や香味を利用するとよいでしょう」"
                ss(1) = "<! 2 Off ->「各食事で均等に食塩を摂取しましょう」"
                ss(2) = "<! 3 Off ->「市販のレトルト食品は塩分が少ないので活用するとよいです」"
                ss(3) = "<! 4 Off ->「料理は人肌程度の温度にすると塩味をよく感じることができます」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 50 $Kot 1 $no 2097050 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３４歳の男性。運送会社で配達を担当している。６か月前の職場の健康診断で、血圧１４２/９０mmHg、尿蛋白（２＋）、尿潜血（２＋）を指摘されたが放置していた。１週前、風邪症状の後に紅茶色の尿がみられたため内科を受診した。血清IgAが高値のため精査が必要となり入院した。"
                    fl(3) = "<! 0 ->検査の結果、IgA腎症と診断され昼間だけの勤務に変更した。塩分１日７ｇ以下の食事制限と３か月ごとの定期受診が指示された。塩辛いものが好物で外食の多い患者は「塩気がなくて食べた気がしない」と減塩食に物足りなさを感じている。"
                    fl(4) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097051 Then
            ' Result "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->輸　血"
                ss(1) = "<! 2 On ->血液透析"
                ss(2) = "<! 3 Off ->利尿薬の内服"
                ss(3) = "<! 4 Off ->胸腔ドレナージ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 51 $Kot 2 $no 2097051 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３４歳の男性。運送会社で配達を担当している。６か月前の職場の健康診断で、血圧１４２/９０mmHg、尿蛋白（２＋）、尿潜血（２＋）を指摘されたが放置していた。１週前、風邪症状の後に紅茶色の尿がみられたため内科を受診した。血清IgAが高値のため精査が必要となり入院した。"
                    fl(3) = "<! 0 ->仕事が忙しくなり、退院後は一度も受診をせずに２年が経過した。２か月前から疲れやすくなったが、仕事のせいだと思い放置していた。１週前から息切れ、食欲不振および浮腫が出現し、昨日から眠気と嘔気および嘔吐とがあり外来を受診した。体温３６.５℃。脈拍数９８/分。血圧２３８/１１２mmHg。血液検査で尿素窒素１００mg/dl、クレアチニン１２.０mg/dl、Hb７.１g/dl。胸部エックス線写真で心拡大と肺うっ血とが認められ入院した。"
                    fl(4) = "<! 0 ->直ちに行われるのはどれか。"
                End If
            End If
        ElseIf mm = 2097052 Then
            ' A new scenario for 2097052 to 2097054. The answer is "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->徐　脈"
                ss(1) = "<! 2 Off ->体温低下"
                ss(2) = "<! 3 Off ->血圧低下"
                ss(3) = "<! 4 Off ->呼吸数増加"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 52 $Kot 1 $no 2097052 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５８歳の男性。会社役員。妻と子どもとの３人暮らし。出勤途中の電車内で意識消失し、けいれん発作を起こして搬送された。検査の結果、脳腫瘍の疑いで入院した。"
                    fl(3) = "<! 0 ->入院後、頭痛と嘔吐があり、頭蓋内圧亢進症状が認められた。"
                    fl(4) = "<! 0 ->起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2097053 Then
            ' "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->冷湿布剤を貼用する。"
                ss(1) = "<! 2 On ->ぬるま湯で洗い流す。"
                ss(2) = "<! 3 Off ->アルコール清拭をする。"
                ss(3) = "<! 4 Off ->ガーゼで保護してテープ固定する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 53 $Kot 2 $no 2097053 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５８歳の男性。会社役員。妻と子どもとの３人暮らし。出勤途中の電車内で意識消失し、けいれん発作を起こして搬送された。検査の結果、脳腫瘍の疑いで入院した。"
                    fl(3) = "<! 0 ->精査の結果、神経膠腫と診断された。腫瘍摘出術後、放射線療法が開始された。照射部位周辺の発赤がみられ「頭が痛痒い」と訴えている。"
                    fl(4) = "<! 0 ->頭部の皮膚のケアで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097054 Then
            ' Result "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「面会は毎日でなくてもいいですよ」"
                ss(1) = "<! 2 On ->「そばにいてあげるだけでもいいんですよ」"
                ss(2) = "<! 3 Off ->「お世話はすべて看護師がさせていただきますよ」"
                ss(3) = "<! 4 Off ->「今の状態ではあまり声をかけないほうがいいですね」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 54 $Kot 2 $no 2097054 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５８歳の男性。会社役員。妻と子どもとの３人暮らし。出勤途中の電車内で意識消失し、けいれん発作を起こして搬送された。検査の結果、脳腫瘍の疑いで入院した。"
                    fl(3) = "<! 0 ->半年後、残存腫瘍の増大により意識レベルが低下し、うとうとしていることが多くなった。医師から妻に、余命２、３週と説明された。妻は毎日面会に来ている。看護師に「話しかけても答えないし、何もしてあげられないのがつらい」と涙ぐんで話した。"
                    fl(4) = "<! 0 ->看護師の対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097055 Then
            ' A new scenario for 2097055 to 2097057. The answer is "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->難　聴"
                ss(1) = "<! 2 Off ->躁状態"
                ss(2) = "<! 3 Off ->構音障害"
                ss(3) = "<! 4 On ->見当識障害"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 55 $Kot 4 $no 2097055 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->７６歳の男性。１人暮らし。妻とは死別し１人娘は結婚して遠方に住んでいる。高血圧症と糖尿病の既往がある。３週前から全身倦怠感と咳嗽とが出現し、受診の結果、肺炎と診断されて２週前に入院した。抗菌薬の投与によって症状は改善したが、血糖値が安定しないため退院が延期となった。そのころから看護師に繰り返し何度も同じことを言ったり、会話中に突然怒り出したりする言動がみられた。"
                    fl(3) = "<! 0 ->最近は、入院していることがわからず院内をうろうろしたり、毎日カレンダーを見ているが月日や曜日がわからない。"
                    fl(4) = "<! 0 ->この状況から最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2097056 Then
            ' "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->入浴を中止する。"
                ss(1) = "<! 2 Off ->入浴準備を始める。"
                ss(2) = "<! 3 Off ->手を引いて浴室に誘導する。"
                ss(3) = "<! 4 On ->時間をおいて再度声をかける。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 56 $Kot 4 $no 2097056 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->７６歳の男性。１人暮らし。妻とは死別し１人娘は結婚して遠方に住んでいる。高血圧症と糖尿病の既往がある。３週前から全身倦怠感と咳嗽とが出現し、受診の結果、肺炎と診断されて２週前に入院した。抗菌薬の投与によって症状は改善したが、血糖値が安定しないため退院が延期となった。そのころから看護師に繰り返し何度も同じことを言ったり、会話中に突然怒り出したりする言動がみられた。"
                    fl(3) = "<! 0 ->入院後、初めて入浴することになり、看護師がその旨を伝えると「やっと風呂に入れる。うれしい」と話していた。しかし、実際入る時になると「そんなのは聞いていない。自分にも都合があるので入らない」と拒否する。"
                    fl(4) = "<! 0 ->この時の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097057 Then
            ' Result "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->娘に連絡し同居を勧める。"
                ss(1) = "<! 2 Off ->本人への食事指導を計画する。"
                ss(2) = "<! 3 On ->娘が行える支援の内容を確認する。"
                ss(3) = "<! 4 Off ->ソーシャルワーカーに入所施設の紹介を依頼する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 57 $Kot 3 $no 2097057 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->７６歳の男性。１人暮らし。妻とは死別し１人娘は結婚して遠方に住んでいる。高血圧症と糖尿病の既往がある。３週前から全身倦怠感と咳嗽とが出現し、受診の結果、肺炎と診断されて２週前に入院した。抗菌薬の投与によって症状は改善したが、血糖値が安定しないため退院が延期となった。そのころから看護師に繰り返し何度も同じことを言ったり、会話中に突然怒り出したりする言動がみられた。"
                    fl(3) = "<! 0 ->空腹時血糖は１３０mg/dl前後で推移したため退院が可能となった。本人は自宅に帰りたいと話している。病棟での生活は看護師の見守りや促しによって１人で行えているが、食事制限が守れず売店で購入したお菓子を食べている。看護師が声をかけると「間食はしていない。誰か別な人と間違えている」と怒ってしまう。"
                    fl(4) = "<! 0 ->退院に向けた初期の対応で最も優先されるのはどれか。"
                End If
            End If
        ElseIf mm = 2097058 Then
            ' A new scenario for 2097058 to 2097060. The answer is "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->水分摂取を促す。"
                ss(1) = "<! 2 Off ->トイレに誘導する。"
                ss(2) = "<! 3 On ->手術への理解を確認する。"
                ss(3) = "<! 4 Off ->シャワー浴を介助する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 58 $Kot 3 $no 2097058 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->８０歳の男性。７８歳の妻と２人暮らし。共働きの長男夫婦が隣町に在住している。妻は軽度の認知症であるが日常生活は自立している。男性は１日３０分程度の妻との散歩を日課にしている。商店街で買い物の途中、急いで帰宅しようとして急に胸が締めつけられるような痛みと冷汗とが出現し失神した。病院に搬送され急性心筋梗塞と診断された。"
                    fl(3) = "<! 0 ->搬送時の意識は清明。緊急に経皮的冠状動脈形成術（ＰＴＣＡ）を受けることになり、駆けつけた長男とともに医師から治療の説明を受けた。"
                    fl(4) = "<! 0 ->緊急手術に向けた援助で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097059 Then
            ' "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->家族の面会を制限する。"
                ss(1) = "<! 2 Off ->医療機器のアラームを切る。"
                ss(2) = "<! 3 On ->手を握りながらそばに寄り添う。"
                ss(3) = "<! 4 Off ->カーテンを閉めて部屋を暗くする。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 59 $Kot 3 $no 2097059 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->８０歳の男性。７８歳の妻と２人暮らし。共働きの長男夫婦が隣町に在住している。妻は軽度の認知症であるが日常生活は自立している。男性は１日３０分程度の妻との散歩を日課にしている。商店街で買い物の途中、急いで帰宅しようとして急に胸が締めつけられるような痛みと冷汗とが出現し失神した。病院に搬送され急性心筋梗塞と診断された。"
                    fl(3) = "<! 0 ->手術後ＣＣＵに入室した。穿刺部の固定部位や点滴静脈内注射の輸液チューブを見ながら触っている。「ここはうるさいから家に帰る」と興奮し起きあがろうとしている。長男が面会に来ても誰なのか理解できない様子である。"
                    fl(4) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097060 Then
            ' Result "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「水分を控えましょう」"
                ss(1) = "<! 2 On ->「散歩する時はゆっくり歩きましょう」"
                ss(2) = "<! 3 Off ->「階段の上り下りの訓練をしましょう」"
                ss(3) = "<! 4 Off ->「血圧の薬は体調によって調整しましょう」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 60 $Kot 2 $no 2097060 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->８０歳の男性。７８歳の妻と２人暮らし。共働きの長男夫婦が隣町に在住している。妻は軽度の認知症であるが日常生活は自立している。男性は１日３０分程度の妻との散歩を日課にしている。商店街で買い物の途中、急いで帰宅しようとして急に胸が締めつけられるような痛みと冷汗とが出現し失神した。病院に搬送され急性心筋梗塞と診断された。"
                    fl(3) = "<! 0 ->手術翌日、一般病棟へ転棟した。高血圧を指摘されたが経過は良好なため、手術後２週で退院が決定した。「病気の母さんが待っているから早く元気になりたい」と病室内を歩いている。"
                    fl(4) = "<! 0 ->退院指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097061 Then
            ' A new scenario for 2097061 to 2097063. The answer is "4" from ss(3). Here fl(3)
            ' holds both the new detail and the question, so the loop stops at fl(4).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->夫婦の関係性"
                ss(1) = "<! 2 Off ->義母の健康状態"
                ss(2) = "<! 3 Off ->長男の介護意欲"
                ss(3) = "<! 4 On ->夫と長男の妻の健康状態"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 61 $Kot 4 $no 2097061 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->Ａさん、６８歳の女性。７１歳の夫と長男夫婦、９５歳の寝たきりの義母の５人暮らし。３か月前に脳出血を発症し、入院治療を経て自宅に退院した。嚥下障害のため胃瘻を造設し、頻回に口腔内吸引が必要である。排泄はおむつを使用している。Ａさんの介護認定は申請中で、介護は主に夫が行う予定である。要介護５の義母の介護は長男の妻が行い、週１回の訪問看護と入浴サービスを利用している。"
                    fl(3) = "<! 0 ->義母への訪問の際、夫から「介護する家族が増えてしまったのでどうしたらよいのだろうか」と看護師に相談があった。家族の介護力を評価するための情報で最も重要なのはどれか。"
                End If
            End If
        ElseIf mm = 2097062 Then
            ' "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「息子さんに注意してもらいましょう」"
                ss(1) = "<! 2 On ->「介護を頑張りすぎていないか心配です」"
                ss(2) = "<! 3 Off ->「お嫁さんは忙しいのでいろいろ聞くのはやめましょう」"
                ss(3) = "<! 4 Off ->「介護記録は大変でしょうから書かなくてよいですよ」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 62 $Kot 2 $no 2097062 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->Ａさん、６８歳の女性。７１歳の夫と長男夫婦、９５歳の寝たきりの義母の５人暮らし。３か月前に脳出血を発症し、入院治療を経て自宅に退院した。嚥下障害のため胃瘻を造設し、頻回に口腔内吸引が必要である。排泄はおむつを使用している。Ａさんの介護認定は申請中で、介護は主に夫が行う予定である。要介護５の義母の介護は長男の妻が行い、週１回の訪問看護と入浴サービスを利用している。"
                    fl(3) = "<! 0 ->几帳面な夫は介護状況を細かく記録し、疑問点を長男の妻に繰り返し尋ねている。看護師が訪問すると長男の妻は「お義父さんが張り切りすぎて心配」と話し、夫は「嫁は大雑把な性格で取り合ってくれない」と言う。"
                    fl(4) = "<! 0 ->夫に対する対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097063 Then
            ' Result "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->住宅改修"
                ss(1) = "<! 2 Off ->配食サービス"
                ss(2) = "<! 3 On ->義母のショートステイ利用"
                ss(3) = "<! 4 Off ->Ａさんへの電動車椅子の貸与"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 63 $Kot 3 $no 2097063 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->Ａさん、６８歳の女性。７１歳の夫と長男夫婦、９５歳の寝たきりの義母の５人暮らし。３か月前に脳出血を発症し、入院治療を経て自宅に退院した。嚥下障害のため胃瘻を造設し、頻回に口腔内吸引が必要である。排泄はおむつを使用している。Ａさんの介護認定は申請中で、介護は主に夫が行う予定である。要介護５の義母の介護は長男の妻が行い、週１回の訪問看護と入浴サービスを利用している。"
                    fl(3) = "<! 0 ->その後、夫は介護に慣れてきたが、疲労を感じ始めている。長男の妻も家事と義母の介護で疲労が目立つようになった。訪問看護師は夫から「妻の介護で自分も疲れてきたが、嫁も体調が良くないようで心配だ。うちは二人も介護しているので大変だ。他に利用できるサービスはないか」と相談を受けた。"
                    fl(4) = "<! 0 ->利用を勧めるサービスで優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2097064 Then
            ' A new scenario for 2097064 to 2097066. The answer is "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->面会は解熱するまで制限する。"
                ss(1) = "<! 2 Off ->発疹が消失するまで清拭は控える。"
                ss(2) = "<! 3 Off ->含嗽して口腔粘膜を保清する。"
                ss(3) = "<! 4 On ->個室に入室する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 64 $Kot 4 $no 2097064 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->１歳の男児。４日前から鼻汁、咳および発熱が続いている。本日、コプリック斑が認められ発疹も出現したため麻疹と診断された。児は細気管支炎を併発しており、付き添い入院した。１歳６か月のいとこが近所に住んでおり１週前に児と遊んだが、現在は無症状である。"
                    fl(3) = "<! 0 ->入院時、母親への説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097065 Then
            ' "4" from ss(3). The detail and the question share fl(3), as in 2097061.
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「自宅で体を休めてください」"
                ss(1) = "<! 2 Off ->「お父さんと話してください」"
                ss(2) = "<! 3 Off ->「どうして受診が遅れたのですか」"
                ss(3) = "<! 4 On ->「お母さんのせいではありませんよ」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 65 $Kot 4 $no 2097065 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->１歳の男児。４日前から鼻汁、咳および発熱が続いている。本日、コプリック斑が認められ発疹も出現したため麻疹と診断された。児は細気管支炎を併発しており、付き添い入院した。１歳６か月のいとこが近所に住んでおり１週前に児と遊んだが、現在は無症状である。"
                    fl(3) = "<! 0 ->児の母親は「私が早く病院に連れてこなかったから、子どもの病気を悪くしてしまったんです」と泣きながら看護師に話した。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097066 Then
            ' Result "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->潜伏期にあたるので経過観察が必要である。"
                ss(1) = "<! 2 Off ->直ちに麻疹ワクチンの接種が必要である。"
                ss(2) = "<! 3 Off ->ガンマグロブリンの筋肉注射が必要である。"
                ss(3) = "<! 4 Off ->現在発症していないので感染していないと考えられる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 66 $Kot 1 $no 2097066 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->１歳の男児。４日前から鼻汁、咳および発熱が続いている。本日、コプリック斑が認められ発疹も出現したため麻疹と診断された。児は細気管支炎を併発しており、付き添い入院した。１歳６か月のいとこが近所に住んでおり１週前に児と遊んだが、現在は無症状である。"
                    fl(3) = "<! 0 ->「うちの子と遊んだいとこは、麻疹の予防接種をしていないのですが、大丈夫でしょうか」と児の母親から相談を受けた。"
                    fl(4) = "<! 0 ->いとこの状況についてのアセスメントで最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097067 Then
            ' A new scenario for 2097067 to 2097069. The answer is "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->大泉門の陥没"
                ss(1) = "<! 2 Off ->眼瞼結膜の蒼白"
                ss(2) = "<! 3 Off ->哺乳力の低下"
                ss(3) = "<! 4 Off ->胃蠕動の低下"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 67 $Kot 1 $no 2097067 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->２か月の男児。２週前から嘔吐があり頻回になった。昨日、噴水様嘔吐が５回あったため外来を受診し、緊急入院した。体重４,２００ｇ。体温３５.５℃。眼球結膜に黄染は認めない。上腹部に腫瘤を触知する。血液検査の結果、赤血球５４０万/μl、白血球１０,１００/μl、血小板５８.６万/μl。Ht４５.０％、アルブミン４.４g/dl、Na１４０mEq/l、Ｋ３.５mEq/l、Cl９２mEq/l、動脈血pH７.４８であった。"
                    fl(3) = "<! 0 ->入院時の観察で最も注意する症状はどれか。"
                End If
            End If
        ElseIf mm = 2097068 Then
            ' "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->腹部温罨法"
                ss(1) = "<! 2 Off ->腹部マッサージ"
                ss(2) = "<! 3 On ->胃内容物の吸引"
                ss(3) = "<! 4 Off ->胃内の気泡音の確認"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 68 $Kot 3 $no 2097068 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->２か月の男児。２週前から嘔吐があり頻回になった。昨日、噴水様嘔吐が５回あったため外来を受診し、緊急入院した。体重４,２００ｇ。体温３５.５℃。眼球結膜に黄染は認めない。上腹部に腫瘤を触知する。血液検査の結果、赤血球５４０万/μl、白血球１０,１００/μl、血小板５８.６万/μl。Ht４５.０％、アルブミン４.４g/dl、Na１４０mEq/l、Ｋ３.５mEq/l、Cl９２mEq/l、動脈血pH７.４８であった。"
                    fl(3) = "<! 0 ->超音波検査および上部消化管造影検査の結果、幽門狭窄が確認された。腹腔鏡下で粘膜外幽門筋切開術を行うことになり胃管が挿入された。胃管は胃内に確実に挿入されているが胃部膨満が軽減しなかった。"
                    fl(4) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097069 Then
            ' Result "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->「授乳中も排気させてください」"
                ss(1) = "<! 2 Off ->「授乳の回数を少なくしてください」"
                ss(2) = "<! 3 Off ->「粉ミルクを薄めて飲ませてください」"
                ss(3) = "<! 4 Off ->「授乳後はあおむけで寝かせてください」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 69 $Kot 1 $no 2097069 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->２か月の男児。２週前から嘔吐があり頻回になった。昨日、噴水様嘔吐が５回あったため外来を受診し、緊急入院した。体重４,２００ｇ。体温３５.５℃。眼球結膜に黄染は認めない。上腹部に腫瘤を触知する。血液検査の結果、赤血球５４０万/μl、白血球１０,１００/μl、血小板５８.６万/μl。Ht４５.０％、アルブミン４.４g/dl、Na１４０mEq/l、Ｋ３.５mEq/l、Cl９２mEq/l、動脈血pH７.４８であった。"
                    fl(3) = "<! 0 ->手術後１日から授乳が開始され、経過が順調で手術後３日に退院予定となった。授乳後に嘔吐があったため母親は不安を訴えた。"
                    fl(4) = "<! 0 ->退院時の説明で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097070 Then
            ' A new scenario for 2097070 to 2097072. The answer is "2" from ss(1). The stem asks
            ' for the least likely choice, and On marks it.
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->倦怠感"
                ss(1) = "<! 2 On ->浮　腫"
                ss(2) = "<! 3 Off ->多　飲"
                ss(3) = "<! 4 Off ->多　尿"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 70 $Kot 2 $no 2097070 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->１１歳の女児。２週前から夜尿が出現していた。本日登校中に倒れ搬送された。特記すべき既往歴はない。体温３７.８℃。脈拍数１００/分、呼吸数３２/分。採血の結果、血糖値６００mg/dl、代謝性アシドーシスが認められ、１型糖尿病の疑いで入院した。"
                    fl(3) = "<! 0 ->患児に出現する可能性が低いのはどれか。"
                End If
            End If
        ElseIf mm = 2097071 Then
            ' "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->手をとって注射を促す。"
                ss(1) = "<! 2 Off ->できるようになるまで退院できないと話す。"
                ss(2) = "<! 3 Off ->入院中は親に注射をしてもらうことを提案する。"
                ss(3) = "<! 4 On ->自己注射をしている同年代の糖尿病患児と話す機会を作る。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 71 $Kot 4 $no 2097071 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->１１歳の女児。２週前から夜尿が出現していた。本日登校中に倒れ搬送された。特記すべき既往歴はない。体温３７.８℃。脈拍数１００/分、呼吸数３２/分。採血の結果、血糖値６００mg/dl、代謝性アシドーシスが認められ、１型糖尿病の疑いで入院した。"
                    fl(3) = "<! 0 ->Ⅰ型糖尿病と診断され、主治医がインスリン自己注射の必要性を児と母親に説明した。患児は「自分で注射するなんてできない」と泣き出した。"
                    fl(4) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097072 Then
            ' Result "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->そのまま参加する。"
                ss(1) = "<! 2 Off ->見学する。"
                ss(2) = "<! 3 On ->１単位補食後に参加する。"
                ss(3) = "<! 4 Off ->早退し受診する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 72 $Kot 3 $no 2097072 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->１１歳の女児。２週前から夜尿が出現していた。本日登校中に倒れ搬送された。特記すべき既往歴はない。体温３７.８℃。脈拍数１００/分、呼吸数３２/分。採血の結果、血糖値６００mg/dl、代謝性アシドーシスが認められ、１型糖尿病の疑いで入院した。"
                    fl(3) = "<! 0 ->退院に向けて、医師、看護師、養護教諭と家族が話し合い、糖尿病外来での担当看護師を決めた。３週後、血糖値の自己測定とインスリンの自己注射ができるようになり退院した。学校に通い始めたが「４時間目の体育の前に血糖値を自己測定したところ、７２mg/dlだった。体育の授業はどうしたらよいか」と養護教諭から担当看護師に電話で相談があった。"
                    fl(4) = "<! 0 ->助言で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097073 Then
            ' A new scenario for 2097073 to 2097075. The answer is "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->貧血がみられる。"
                ss(1) = "<! 2 Off ->胎児心拍が頻脈である。"
                ss(2) = "<! 3 Off ->体重増加が過剰である。"
                ss(3) = "<! 4 Off ->子宮底長が週数に比べて小さい。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 73 $Kot 1 $no 2097073 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３６歳の初産婦。専業主婦。妊娠３０週２日。身長１６０cm、非妊時体重５５kg。健康診査時、体重６０kg。子宮底長２６cm、腹囲８０cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。Hb１０.５g/dl、Ht３０.０％。胎児心拍数１５０bpmであった。"
                    fl(3) = "<! 0 ->健康状態のアセスメントで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097074 Then
            ' "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「取りやめた方がいいでしょう」"
                ss(1) = "<! 2 Off ->「重い荷物は背負って移動すると楽でしょう」"
                ss(2) = "<! 3 On ->「ゆとりのあるスケジュールを計画しましょう」"
                ss(3) = "<! 4 Off ->「新幹線より高速バスを利用した方がいいでしょう」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 74 $Kot 3 $no 2097074 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３６歳の初産婦。専業主婦。妊娠３０週２日。身長１６０cm、非妊時体重５５kg。健康診査時、体重６０kg。子宮底長２６cm、腹囲８０cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。Hb１０.５g/dl、Ht３０.０％。胎児心拍数１５０bpmであった。"
                    fl(3) = "<! 0 ->健康診査後「週末にひとりで友人の家に遊びに行き、一泊する予定です。新幹線で２時間位かかるので指定席を取るつもりです」と言う。"
                    fl(4) = "<! 0 ->保健指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097075 Then
            ' Result "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->食後は左側臥位で休息する。"
                ss(1) = "<! 2 Off ->香辛料をきかせた料理を摂取する。"
                ss(2) = "<! 3 Off ->食べたい物を食べたい時に摂取する。"
                ss(3) = "<! 4 On ->一回の食事量を減らし食事回数を増やす。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 75 $Kot 4 $no 2097075 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３６歳の初産婦。専業主婦。妊娠３０週２日。身長１６０cm、非妊時体重５５kg。健康診査時、体重６０kg。子宮底長２６cm、腹囲８０cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。Hb１０.５g/dl、Ht３０.０％。胎児心拍数１５０bpmであった。"
                    fl(3) = "<! 0 ->妊娠３４週２日。健康診査の結果は体重６２kg。子宮底長３０cm、腹囲８４cm。血圧１１４/８２mmHg。尿蛋白（－）、尿糖（－）。浮腫（－）。「食後、胸がムカムカすることがあります。以前より食欲が落ちた気もします」と言う。"
                    fl(4) = "<! 0 ->保健指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097076 Then
            ' A new scenario for 2097076 to 2097078. The answer is "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->顔面の点状出血"
                ss(1) = "<! 2 On ->呼吸数"
                ss(2) = "<! 3 Off ->呼吸の不規則性"
                ss(3) = "<! 4 Off ->おむつのレンガ色のしみ"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 76 $Kot 2 $no 2097076 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->妊娠３９週。体重３,１００ｇで正常に出生した生後１２時間の新生児。体温３６.８℃。心拍数１４４/分、呼吸数６２/分。呼吸はやや不規則、肺雑音（－）。顔面に点状出血が少量みられる。おむつにはレンガ色のしみがみられる。"
                    fl(3) = "<! 0 ->児のアセスメントで最も注目すべき情報はどれか。"
                End If
            End If
        ElseIf mm = 2097077 Then
            ' "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「夜間は粉ミルクを足しましょう」"
                ss(1) = "<! 2 On ->「今のような授乳の仕方で良いですよ」"
                ss(2) = "<! 3 Off ->「糖水を足して授乳回数を減らすと良いでしょう」"
                ss(3) = "<! 4 Off ->「泣いたら授乳するのではなく３時間ごとにしましょう」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 77 $Kot 2 $no 2097077 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->妊娠３９週。体重３,１００ｇで正常に出生した生後１２時間の新生児。体温３６.８℃。心拍数１４４/分、呼吸数６２/分。呼吸はやや不規則、肺雑音（－）。顔面に点状出血が少量みられる。おむつにはレンガ色のしみがみられる。"
                    fl(3) = "<! 0 ->日齢２日。体重２,９５０ｇ。体温３７.０℃。心拍数１３２/分、呼吸数５０/分。血清ビリルビン値７mg/dl。排尿６回/日、排便２回/日。児の啼泣に合わせて母乳を与えている。母親から「昼も夜も２時間おきに泣くのでそのたび授乳していますが、これで良いのでしょうか」と相談を受けた。"
                    fl(4) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097078 Then
            ' Result "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->正常経過である。"
                ss(1) = "<! 2 Off ->体重増加不良である。"
                ss(2) = "<! 3 Off ->臍部に感染兆候がみられる。"
                ss(3) = "<! 4 Off ->病的黄疸の兆候がみられる。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 78 $Kot 1 $no 2097078 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->妊娠３９週。体重３,１００ｇで正常に出生した生後１２時間の新生児。体温３６.８℃。心拍数１４４/分、呼吸数６２/分。呼吸はやや不規則、肺雑音（－）。顔面に点状出血が少量みられる。おむつにはレンガ色のしみがみられる。"
                    fl(3) = "<! 0 ->日齢４日。体重２,９５０ｇ。体温３７.２℃。心拍数１３６/分、呼吸数４５/分。頭部から体幹にかけて皮膚の黄染がみられ、血清ビリルビン値１０mg/dl。排尿８回/日、排便４回/日。大泉門は平坦である。臍輪部に発赤はないがやや湿潤している。"
                    fl(4) = "<! 0 ->児のアセスメントで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097079 Then
            ' A new scenario for 2097079 to 2097081. The answer is "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->排尿時間"
                ss(1) = "<! 2 On ->胎児心拍数"
                ss(2) = "<! 3 Off ->羊水の流出量"
                ss(3) = "<! 4 Off ->陣痛発作時間"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 79 $Kot 2 $no 2097079 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３０歳の経産婦。妊娠４１週５日。規則的な陣痛が発来し午前１０時に入院した。入院時診察で、子宮底長３２cm、腹囲８８cm。血圧１１２/７０mmHg。尿蛋白（－）、尿糖（－）。分娩監視装置を装着した結果、４～５分間欠の陣痛がみられ、胎児心拍基線は１４０bpmであった。午後１時、淡緑色の羊水の流出がみられた。"
                    fl(3) = "<! 0 ->この時に確認することで優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2097080 Then
            ' "3" from ss(2). The Latin capitals inside ss(2) and ss(3) are full-width and do not
            ' match "On".
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->上気道閉塞"
                ss(1) = "<! 2 Off ->低酸素性虚血性脳症"
                ss(2) = "<! 3 On ->胎便吸引症候群（ＭＡＳ）"
                ss(3) = "<! 4 Off ->呼吸窮迫症候群（ＲＤＳ）"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 80 $Kot 3 $no 2097080 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３０歳の経産婦。妊娠４１週５日。規則的な陣痛が発来し午前１０時に入院した。入院時診察で、子宮底長３２cm、腹囲８８cm。血圧１１２/７０mmHg。尿蛋白（－）、尿糖（－）。分娩監視装置を装着した結果、４～５分間欠の陣痛がみられ、胎児心拍基線は１４０bpmであった。午後１時、淡緑色の羊水の流出がみられた。"
                    fl(3) = "<! 0 ->午後２時、体重３,０５０ｇの児を分娩した。１分後のアプガースコアは６点で口鼻腔吸引が行われた。５分後のアプガースコアは９点であった。"
                    fl(4) = "<! 0 ->児に最も起こり得るのはどれか。"
                End If
            End If
        ElseIf mm = 2097081 Then
            ' Result "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->沐　浴"
                ss(1) = "<! 2 On ->保　温"
                ss(2) = "<! 3 Off ->授　乳"
                ss(3) = "<! 4 Off ->酸素投与"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 81 $Kot 2 $no 2097081 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３０歳の経産婦。妊娠４１週５日。規則的な陣痛が発来し午前１０時に入院した。入院時診察で、子宮底長３２cm、腹囲８８cm。血圧１１２/７０mmHg。尿蛋白（－）、尿糖（－）。分娩監視装置を装着した結果、４～５分間欠の陣痛がみられ、胎児心拍基線は１４０bpmであった。午後１時、淡緑色の羊水の流出がみられた。"
                    fl(3) = "<! 0 ->生後２時間。腋窩温３６.２℃。心拍数１２５/分、呼吸数５６/分。陥没呼吸（－）、呻吟（－）。四肢末端にチアノーゼが軽度みられる。"
                    fl(4) = "<! 0 ->児に優先して行うケアはどれか。"
                End If
            End If
        ElseIf mm = 2097082 Then
            ' A new scenario for 2097082 to 2097084. The answer is "2" from ss(1). The question is
            ' part of fl(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->作業所の見学を計画する。"
                ss(1) = "<! 2 On ->外泊中の生活について尋ねる。"
                ss(2) = "<! 3 Off ->幻聴があるので話しかけない。"
                ss(3) = "<! 4 Off ->１日の活動の時間割を看護師が作成する。"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 82 $Kot 2 $no 2097082 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５８歳の男性。統合失調症。１７年前に入院し、現在は開放病棟に入院している。常に幻聴があるが、日常生活に支障はない。病棟では作業療法に参加している以外に活動はせず、決まった患者と決まった場所に座って過ごしている。退院後１人暮らしをする予定の自宅へ週１回の定期的な外泊を繰り返している。"
                    fl(3) = "<! 0 ->患者は外泊を定期的に行っているが、今後の治療や新たな活動について話そうとすると「今テレビで私のことを放送しているから待って」と避ける様子がみられる。患者への対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097083 Then
            ' "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->否　認"
                ss(1) = "<! 2 Off ->投　影"
                ss(2) = "<! 3 Off ->同一化"
                ss(3) = "<! 4 Off ->昇　華"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 83 $Kot 1 $no 2097083 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５８歳の男性。統合失調症。１７年前に入院し、現在は開放病棟に入院している。常に幻聴があるが、日常生活に支障はない。病棟では作業療法に参加している以外に活動はせず、決まった患者と決まった場所に座って過ごしている。退院後１人暮らしをする予定の自宅へ週１回の定期的な外泊を繰り返している。"
                    fl(3) = "<! 0 ->現在の患者は身長１６９cm、体重６３kg。この２か月間で体重が５kg増加した。患者に体重が増えたことを注意しても「別にそんなことはないよ。大丈夫だよ。食べてないよ」と逃げてしまう。"
                    fl(4) = "<! 0 ->患者の発言の解釈で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097084 Then
            ' Result "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->睡　眠"
                ss(1) = "<! 2 Off ->運　動"
                ss(2) = "<! 3 On ->血糖値"
                ss(3) = "<! 4 Off ->血中コレステロール値"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 84 $Kot 3 $no 2097084 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５８歳の男性。統合失調症。１７年前に入院し、現在は開放病棟に入院している。常に幻聴があるが、日常生活に支障はない。病棟では作業療法に参加している以外に活動はせず、決まった患者と決まった場所に座って過ごしている。退院後１人暮らしをする予定の自宅へ週１回の定期的な外泊を繰り返している。"
                    fl(3) = "<! 0 ->血液検査の結果、空腹時血糖１２０mg/dl、総コレステロール１８０mg/dl、トリグリセライド２３０mg/dlであった。患者は１か月前から非定型抗精神病薬の服用を開始している。"
                    fl(4) = "<! 0 ->今後最も注意すべき観察項目はどれか。"
                End If
            End If
        ElseIf mm = 2097085 Then
            ' A new scenario for 2097085 to 2097087. The answer is "1" from ss(0).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 On ->躁状態"
                ss(1) = "<! 2 Off ->緘黙状態"
                ss(2) = "<! 3 Off ->せん妄状態"
                ss(3) = "<! 4 Off ->幻覚妄想状態"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 85 $Kot 1 $no 2097085 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３５歳の男性。浪費と近所の人に対する暴力のため入院した。２０歳代から精神科外来に通院し、気分安定（感情調整）薬が処方されているが、服薬を中断して入退院を繰り返している。入院には同意しているが、看護師に対して大声を出して威嚇し、足で蹴ろうとする。食事と水分は、この５日間ほとんど摂っていない。"
                    fl(3) = "<! 0 ->この時点の患者のアセスメントで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2097086 Then
            ' "3" from ss(2).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->排　泄"
                ss(1) = "<! 2 Off ->体　重"
                ss(2) = "<! 3 On ->発　熱"
                ss(3) = "<! 4 Off ->嘔　気"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 86 $Kot 3 $no 2097086 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３５歳の男性。浪費と近所の人に対する暴力のため入院した。２０歳代から精神科外来に通院し、気分安定（感情調整）薬が処方されているが、服薬を中断して入退院を繰り返している。入院には同意しているが、看護師に対して大声を出して威嚇し、足で蹴ろうとする。食事と水分は、この５日間ほとんど摂っていない。"
                    fl(3) = "<! 0 ->患者は服薬を勧める看護師に「おまえは俺を廃人にしようとしている。俺をだまそうとしてもそうはいかない」と激しく攻撃したため、患者に必要性を説明した上で抗精神病薬を点滴静脈内注射し、休息を確保することになった。"
                    fl(4) = "<! 0 ->最も優先される観察項目はどれか。"
                End If
            End If
        ElseIf mm = 2097087 Then
            ' Result "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「薬をやめてみますか」"
                ss(1) = "<! 2 Off ->「主治医に言ってください」"
                ss(2) = "<! 3 Off ->「気にしない方がよいですよ」"
                ss(3) = "<! 4 On ->「どの薬を飲むとそうなりますか」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 87 $Kot 4 $no 2097087 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->３５歳の男性。浪費と近所の人に対する暴力のため入院した。２０歳代から精神科外来に通院し、気分安定（感情調整）薬が処方されているが、服薬を中断して入退院を繰り返している。入院には同意しているが、看護師に対して大声を出して威嚇し、足で蹴ろうとする。食事と水分は、この５日間ほとんど摂っていない。"
                    fl(3) = "<! 0 ->入院後５週が経過し、患者は規則的に気分安定（感情調整）薬の内服を行うようになり、穏やかにスタッフや患者と会話ができるようになった。現在、朝と就寝前の２回、合計４種類の錠剤を自己管理で内服している。ある朝、担当看護師に「薬を飲むと口がピリピリする」と相談があった。"
                    fl(4) = "<! 0 ->この時の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2097088 Then
            ' A new scenario for 2097088 to 2097090. The answer is "4" from ss(3).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->措置入院"
                ss(1) = "<! 2 Off ->応急入院"
                ss(2) = "<! 3 Off ->医療保護入院"
                ss(3) = "<! 4 On ->任意入院"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 88 $Kot 4 $no 2097088 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
                    fl(3) = "<! 0 ->入院形態はどれか。"
                End If
            End If
        ElseIf mm = 2097089 Then
            ' "2" from ss(1).
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->肝性脳症"
                ss(1) = "<! 2 On ->振戦せん妄"
                ss(2) = "<! 3 Off ->ウェルニッケ脳症"
                ss(3) = "<! 4 Off ->アルコール性認知（痴呆）症"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 89 $Kot 2 $no 2097089 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
                    fl(3) = "<! 0 ->入院直後から粗大な全身の震え、不眠、多量発汗がみられた。眼振はなかった。前回の入院時には、入院３日に「壁中に虫がはい回っている」と訴え落ち着かない状況があった。"
                    fl(4) = "<! 0 ->今後の状態で最も予測されるのはどれか。"
                End If
            End If
        ElseIf mm = 2097090 Then
            ' Last branch of the chain. The answer is "3" from ss(2). Any mm above 2097090, or any
            ' other value, falls through with St0 still "?".
            St0 = "状況設定問題"
            If com <> 2 Then
                ss(0) = "<! 1 Off ->「なぜ飲酒したのですか」"
                ss(1) = "<! 2 Off ->「強い断酒の意志を持つとうまくいきます」"
                ss(2) = "<! 3 On ->「もう一度自助グループに参加しましょう」"
                ss(3) = "<! 4 Off ->「退院後すぐ会社復帰すればやめられます」"
                If com <> 3 Then
                    fl(0) = "<! $Da 97 $pm $mon 90 $Kot 3 $no 2097090 ->"
                    fl(1) = "<! 0 ->次の文を読み、答えよ。"
                    fl(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
                    fl(3) = "<! 0 ->入院１０日、患者は自信なさそうに「９年間もやめられたのに、どうしたんだろう。これからどうやってお酒をやめていけばいいのだろう」と看護師に相談した。"
                    fl(4) = "<! 0 ->この時の対応で適切なのはどれか。"
                End If
            End If
        End If

        ' Reached for every com value. For com = 2 this is the final result: the category, or "?".
        c_097_kango_kokusi = St0 'インタフェース

        ' The answer search and the page both need ss, which is left empty when com = 2.
        If com <> 2 Then
            '--------------------------------------------------------------------------
            '   解答を探し出し、 変数 Siken_Kotae  に設定
            '--------------------------------------------------------------------------
            Dim buf_kotae As String
            ' Collects the numbers of the marked choices in slot order, for example "3" for
            ' 1097001 or "4" for 2097001.
            buf_kotae = "" '解答がある数だけ表示する

            ' Under VB's default binary comparison, "Off" cannot match "On", because the letter
            ' after O is a lowercase f. Only slots marked On add a digit on this pass.
            s1 = "On" '初期設定（解答の数）
            ' Runs at most twice: the first pass looks for "On", and the second pass, with "oNOr",
            ' always leaves the loop.
            While (1)
                ' InStr searches the whole choice string, not just the marker, so choice text
                ' containing "On" would also count as marked.
                i = InStr(ss(0), s1) : If (i > 0) Then buf_kotae = buf_kotae & "1"
                ' Example: for 1097001 only ss(2) matches, so buf_kotae grows from "" to "3". If a
                ' question ever marked two choices On, the digits would join in slot order, for
                ' example "24".
                i = InStr(ss(1), s1) : If (i > 0) Then buf_kotae = buf_kotae & "2"
                i = InStr(ss(2), s1) : If (i > 0) Then buf_kotae = buf_kotae & "3"
                i = InStr(ss(3), s1) : If (i > 0) Then buf_kotae = buf_kotae & "4"
                ' ss(4) is empty for every question here and InStr finds nothing in an empty
                ' string, so "5" is never added.
                i = InStr(ss(4), s1) : If (i > 0) Then buf_kotae = buf_kotae & "5"

                ' On the second pass "Or" is appended whether or not a slot held "oNOr", and the
                ' loop always ends.
                If s1 = "oNOr" Then '見つかった。
                    ' The "Or" suffix is added after the slot digits, so a match in ss(1) on this
                    ' pass would give "2Or".
                    buf_kotae = buf_kotae & "Or"
                    ' Exit While is the only way out of the loop. The outer While (1) condition is
                    ' always true.
                    Exit While
                Else
                    ' Any "On" found ends the search here, so "oNOr" markers are only looked at
                    ' when no choice carries "On".
                    If buf_kotae <> "" Then Exit While '見つかった。
                    ' Reached only when the first pass found nothing. Example: an mm that matches
                    ' no branch, called with com = 3, leaves every ss slot empty, so the second
                    ' pass also finds nothing and the call returns just "Or".
                    s1 = "oNOr" '２回目
                End If

            End While
            ' The answer digits replace the category as the return value. For com = 3 this is the
            ' final result.
            c_097_kango_kokusi = buf_kotae 'インタフェース
            ' Set for com = 3 as well as for a full page request.
            c_m_01_kaigo.Siken_Kotae = buf_kotae  '受け渡し'm_01_kaigo.vb

            ' com = 3 ends here with the answer only. Siken_naiyo keeps whatever value it had
            ' before.
            If com <> 3 Then
                '--------------------------------------------------------------------------
                '   質問　→　ＨＴＭＬ
                '--------------------------------------------------------------------------
                St0 = fl(0) & vbCrLf

                ' The page begins with the fl(0) tag line, written ahead of the <html> tag rather
                ' than inside it.
                St0 = St0 & "<html><head><title></title></head><body>" & vbCrLf
                ' "@" stands in for a double quote in these literals and is turned into one at the
                ' end.
                St0 = St0 & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>"
                ' The vbCrLf line breaks change only how the HTML source reads. The browser treats
                ' them as whitespace.
                St0 = St0 & vbCrLf
                ' The style block sits inside the paragraph. line-height 150% spaces out the stem
                ' and choice lines.
                St0 = St0 & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>"
                ' The same applies here: the layout comes from the tags and <BR>, not from these
                ' line breaks.
                St0 = St0 & vbCrLf
                '------------------------------------------------------------------------
                '   第１項 ～
                '------------------------------------------------------------------------
                For i = 1 To 5
                    ' The first empty line ends the stem, so lines after a gap are not shown.
                    If fl(i) = "" Then
                        ' 2097045 fills fl(1) to fl(5), so for that question the loop ends at i =
                        ' 5 without taking this exit.
                        Exit For
                    Else
                        ' A full-width space indents each stem line, and each line ends with its
                        ' own <BR>.
                        St0 = St0 & "　" & fl(i) & vbCrLf
                        ' <BR> is what breaks the line on the rendered page. The vbCrLf before it
                        ' only separates lines in the source.
                        St0 = St0 & "<BR>" & vbCrLf
                    End If
                Next
                '-----------------else-------------------
                i = InStr(ss(0), "$oi")
                ' Only ss(0) decides the layout, so either all four choices are images or none
                ' are. If ss(0) has no "$oi", the choices are text in a numbered list.
                If i = 0 Then
                    ' <ol> numbers the choices itself, so the numbers shown follow the order of
                    ' ss.
                    St0 = St0 & "<ol>" & vbCrLf

                    ' In every branch ss(4) is empty, so this loop writes four <li> items and
                    ' exits when i reaches 4.
                    For i = 0 To 5
                        If ss(i) = "" Then
                            ' An mm with no branch (com 0 or another value outside 2 and 3) leaves
                            ' ss(0) empty. It exits here at once, giving an empty <ol></ol> under
                            ' a blank stem.
                            Exit For
                        Else
                            ' Each choice is written with its "<! n On ->" or "<! n Off ->" prefix
                            ' left in place. <li> is not closed; the next <li> or </ol> ends it.
                            St0 = St0 & "<li>" & "　" & ss(i) & vbCrLf
                        End If
                    Next
                    ' </ol> closes the last open <li> along with the list.
                    St0 = St0 & "</ol>" & vbCrLf
                    '----------------else 図あり--------------
                Else
                    ' Image choices get no list, so each picture is given a typed number label on
                    ' its own line above it.
                    St0 = St0 & "<BR>" & vbCrLf
                    ' The image loop stops on the same empty-slot rule, so four pictures are
                    ' written, labelled 1 to 4.
                    For i = 0 To 5
                        If ss(i) = "" Then
                            ' Exit For at i = 4 keeps Mid from reaching "5", which only a fifth
                            ' filled slot would use.
                            Exit For
                        Else
                            ' Mid takes the label from the slot index: i = 0 gives "1" and i = 3
                            ' gives "4".
                            St0 = St0 & Mid("12345", i + 1, 1) & ".　" & "<BR>" & vbCrLf
                            ' clear=all moves the next label below the picture so labels and
                            ' pictures do not sit side by side.
                            St0 = St0 & ss(i) & " <BR clear=@all@><BR>" & vbCrLf
                        End If
                    Next
                End If

                ' A final line break with a full-width space leaves some room below the last
                ' choice before the closing tags.
                St0 = St0 & "<BR>　" & vbCrLf

                '-----------------エンド２--------------------------
                St0 = St0 & "</p></B></font></body></html>" & vbCrLf

                '------------------------------------------------------------------------
                '   "$oi"を実際のパスに変更
                '------------------------------------------------------------------------
                St0 = Replace(St0, "$oi", oi_name)
                ' The "$oi" replacement just above runs first, so an "@" anywhere in the current
                ' directory path is also turned into a double quote.
                St0 = Replace(St0, "@", Chr(34))  ' " - これをしないと使えない。
                '  パラメータ設定 Siken_naiyo 

                c_097_kango_kokusi = St0 'インタフェース
                ' Only a full page request writes Siken_naiyo. It receives the same text as the
                ' return value, with "$oi" and "@" already replaced.
                c_m_01_kaigo.Siken_naiyo = St0 '受け渡し'm_01_kaigo.vb
                '------------------------------------------------------------------------
            End If
        End If

    End Function

End Module
