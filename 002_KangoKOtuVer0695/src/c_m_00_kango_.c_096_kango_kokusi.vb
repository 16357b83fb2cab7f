' Produces one question of exam round 96 from a table written as code: a long If/ElseIf chain on
' mm fills a heading, four choice strings and the question lines, and the rest of the function
' turns those into results. The choice strings carry hidden On/Off marks. The answer key is not
' stored on its own but is recovered by scanning the choices for a token, and a second token is
' tried only when no choice matches the first. For a full page, the marker line, the question
' lines and the choices are joined into HTML, with a layout that depends on whether the first
' choice holds a $oi picture path, and two placeholder substitutions run last. com is tested at
' three points with the same values, so the chain, the key block and the page block agree on how
' far each mode goes, and the heading must be copied out before its variable is reused for the
' page.
Option Strict Off
Option Explicit On
Partial Module c_m_00_kango_
    ''' <summary>
    ''' Builds one exam screen for question code mm, with com choosing how much is built. Mode 2
    ''' returns only the section heading. Mode 3 returns only the answer key and stores it in
    ''' Siken_Kotae. Any other value returns a full HTML page, storing the key in Siken_Kotae and
    ''' the page in Siken_naiyo.
    ''' </summary>
    Public Function c_096_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        '   １画面を作る
        ' ip is reused as the index of the clearing loop and of both printing loops, so it carries
        ' no value from one to the next.
        Dim ip As Long
        ' There are six slots, 0 to 5. Each question fills slots 0 to 3 with its four choices.
        ' Slot 4 is still scanned for an answer mark, and the first empty slot ends the
        ' choice-printing loops.
        Dim kigou(5) As String
        ' Slot 0 holds the record marker written ahead of the html tag. Slots 1 to 9 are the
        ' visible question lines, printed in order until the first empty one.
        Dim naiyou(9) As String
        ' St_kaisetu ends up holding whichever result the mode reaches last: the heading after the
        ' chain, the key after the key block, the page after the page block.
        Dim St_kaisetu As String
        ' This comes from the process's current directory at call time, so image paths follow
        ' whatever the working directory is when this runs.
        Dim path_oi As String
        '----------------------

        path_oi = System.IO.Directory.GetCurrentDirectory

        c_096_kango_kokusi = "?"
        ' It holds the heading first. The page block later starts it over with a plain assignment
        ' rather than an append, so no heading text leaks into the page.
        Dim midashiX As String
        ' This stays "?" when mm matches no branch, and mode 2 then returns "?".
        midashiX = "?"

        ' This clears slots 0 to 5 of both arrays. naiyou(6) to naiyou(9) stay Nothing, which
        ' Visual Basic's = treats as equal to "", so the printing loop still stops on them.
        For ip = 0 To 5
            ' No branch here fills kigou(4) or kigou(5), so the "" set now is what the key scan
            ' and both choice-printing loops see in those slots.
            kigou(ip) = ""
            naiyou(ip) = ""
        Next

        ' mm packs the paper and the question number. A first digit of 1 is the morning paper
        ' ($am) and 2 the afternoon paper ($pm), the next three digits 096 are the exam round, and
        ' the last three are the question number. For example, 2096045 is afternoon question 45.
        ' Only the first matching branch of this chain runs; a code matching none leaves every
        ' slot empty.
        If mm = 1096001 Then
            ' Morning questions 1 to 30 carry this heading. It changes from 1096031 on.
            midashiX = "必修問題"

            ' Mode 2 skips all content, so only the heading set above reaches the caller.
            If com <> 2 Then
                ' Each choice begins with a marker, "<! n On ->" or "<! n Off ->". A browser reads
                ' "<!" up to the next ">" as a comment, so only the text after "->" is shown. The
                ' key is worked out below from the "On" marks, so exactly the correct choice must
                ' say On; here that is choice 2, giving key "2".
                kigou(0) = "<! 1 Off ->１５％"
                kigou(1) = "<! 2 On ->２０％"
                kigou(2) = "<! 3 Off ->２５％"
                kigou(3) = "<! 4 Off ->３０％"
                ' Mode 3 needs only the choices to work out the key, so the question lines are
                ' skipped.
                If com <> 3 Then
                    ' This is the record marker written before the html tag: round 96, morning
                    ' paper, question 1, key 2, code 1096001. Nothing here reads $Kot; the
                    ' returned key comes from the On marks, so a change to one has to be made to
                    ' the other.
                    naiyou(0) = "<! $Da 96 $am $mon 1 $Kot 2 $no 1096001 ->"
                    ' The "<! 0 ->" prefix is hidden as a comment, leaving only the question text
                    ' visible.
                    naiyou(1) = "<! 0 ->我が国の平成１６年（２００４年）の老年人口（６５歳以上）の構成割合に最も近いのはどれか。"
                End If
            End If

        ElseIf mm = 1096002 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->要介護１"
                ' kigou(1) is the only On slot. Slots map to digits one higher, so the key is "2",
                ' which matches $Kot 2 in this branch's marker.
                kigou(1) = "<! 2 On ->要介護５"
                kigou(2) = "<! 3 Off ->要指導"
                kigou(3) = "<! 4 Off ->要支援"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 2 $Kot 2 $no 1096002 ->"
                    naiyou(1) = "<! 0 ->介護保険制度で居宅サービスの支給限度基準額が最も高いのはどれか。"
                End If
            End If

        ElseIf mm = 1096003 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->１０％"
                kigou(1) = "<! 2 Off ->２０％"
                ' kigou(2) carries the single On mark, so the first pass appends only "3". That is
                ' also the $Kot value in the marker below.
                kigou(2) = "<! 3 On ->３０％"
                kigou(3) = "<! 4 Off ->４０％"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 3 $Kot 3 $no 1096003 ->"
                    naiyou(1) = "<! 0 ->我が国の平成１６年（２００４年）の死亡総数に対する悪性新生物の割合に最も近いのはどれか。"
                End If
            End If

        ElseIf mm = 1096004 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->な し"
                kigou(1) = "<! 2 Off ->１　割"
                kigou(2) = "<! 3 Off ->２　割"
                ' The On mark sits in kigou(3), giving key "4". The marker's $Kot 4 has to stay in
                ' step with it.
                kigou(3) = "<! 4 On ->３　割"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 4 $Kot 4 $no 1096004 ->"
                    naiyou(1) = "<! 0 ->国民健康保険に加入している５０歳本人の自己負担割合はどれか。"
                End If
            End If

        ElseIf mm = 1096005 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->父権主義"
                kigou(1) = "<! 2 Off ->医師の裁量権"
                kigou(2) = "<! 3 Off ->コンプライアンス"
                ' Choice 4 alone says On, so the first pass yields "4" and the loop ends without
                ' trying the second token. $Kot 4 agrees.
                kigou(3) = "<! 4 On ->インフォームド・コンセント"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 5 $Kot 4 $no 1096005 ->"
                    naiyou(1) = "<! 0 ->患者の自己決定に最も関与するのはどれか。"
                End If
            End If

        ElseIf mm = 1096006 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->名誉の獲得"
                ' With On only in slot 1 the key is "2", the same digit the marker records after
                ' $Kot.
                kigou(1) = "<! 2 On ->危険の回避"
                kigou(2) = "<! 3 Off ->社会への貢献"
                kigou(3) = "<! 4 Off ->生きがいの追求"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 6 $Kot 2 $no 1096006 ->"
                    naiyou(1) = "<! 0 ->安全の欲求を充足するための行動はどれか。"
                End If
            End If

        ElseIf mm = 1096007 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->１２週"
                ' Choice 2 is the On choice here. Its digit "2" is the whole key and matches $Kot
                ' 2.
                kigou(1) = "<! 2 On ->１６週"
                kigou(2) = "<! 3 Off ->２０週"
                kigou(3) = "<! 4 Off ->２４週"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 7 $Kot 2 $no 1096007 ->"
                    naiyou(1) = "<! 0 ->胎盤が完成する妊娠週数はどれか。"
                End If
            End If

        ElseIf mm = 1096008 Then
            midashiX = "必修問題"

            If com <> 2 Then
                ' kigou(0) holds the On mark, so the scan's very first test appends "1" and the
                ' later slots add nothing. $Kot 1 agrees.
                kigou(0) = "<! 1 On ->卵胞ホルモン"
                kigou(1) = "<! 2 Off ->抗利尿ホルモン"
                kigou(2) = "<! 3 Off ->副腎皮質ホルモン"
                kigou(3) = "<! 4 Off ->甲状腺刺激ホルモン"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 8 $Kot 1 $no 1096008 ->"
                    naiyou(1) = "<! 0 ->初経を発来させるホルモンはどれか。"
                End If
            End If

        ElseIf mm = 1096009 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->味覚は敏感になる。"
                kigou(1) = "<! 2 Off ->痛みを感じやすくなる。"
                kigou(2) = "<! 3 Off ->明暗の変化に順応しやすくなる。"
                ' On appears only in slot 3, so the key is "4", in line with $Kot 4 below.
                kigou(3) = "<! 4 On ->聴力の低下は高音域から始まる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 9 $Kot 4 $no 1096009 ->"
                    naiyou(1) = "<! 0 ->老年期の感覚変化はどれか。"
                End If
            End If

        ElseIf mm = 1096010 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->１０人"
                ' Choice 2 is marked On. The key "2" matches the marker's $Kot 2.
                kigou(1) = "<! 2 On ->２０人"
                kigou(2) = "<! 3 Off ->５０人"
                kigou(3) = "<! 4 Off ->１００人"
                If com <> 3 Then
                    ' The last three digits of $no, 010, appear as $mon 10 without the leading
                    ' zero. Both have to name the same question.
                    naiyou(0) = "<! $Da 96 $am $mon 10 $Kot 2 $no 1096010 ->"
                    naiyou(1) = "<! 0 ->医療法に規定されている病院とは何人以上の患者を入院させる施設か。"
                End If
            End If

        ElseIf mm = 1096011 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->ヘモグロビン"
                ' Only the second choice says On, so the returned key is "2", as $Kot records.
                kigou(1) = "<! 2 On ->フィブリノゲン"
                kigou(2) = "<! 3 Off ->マクロファージ"
                kigou(3) = "<! 4 Off ->エリスロポエチン"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 11 $Kot 2 $no 1096011 ->"
                    naiyou(1) = "<! 0 ->血液凝固に関連するのはどれか。"
                End If
            End If

        ElseIf mm = 1096012 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->AST（GOT）"
                kigou(1) = "<! 2 Off ->尿ビリルビン"
                ' kigou(2) is On, giving key "3". The Latin letters in choice 1 never form "On",
                ' so they add nothing to the scan.
                kigou(2) = "<! 3 On ->尿素窒素（BUN）"
                kigou(3) = "<! 4 Off ->血清アミラーゼ"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 12 $Kot 3 $no 1096012 ->"
                    naiyou(1) = "<! 0 ->腎機能の指標はどれか。"
                End If
            End If

        ElseIf mm = 1096013 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->頸　椎"
                kigou(1) = "<! 2 Off ->胸　椎"
                ' On sits in slot 2, so the scan yields "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->腰　椎"
                kigou(3) = "<! 4 Off ->尾　骨"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 13 $Kot 3 $no 1096013 ->"
                    naiyou(1) = "<! 0 ->脊柱で椎骨が５個なのはどれか。"
                End If
            End If

        ElseIf mm = 1096014 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->３３週"
                kigou(1) = "<! 2 Off ->３６週"
                ' Choice 3 is the lone On, so the key is "3". The marker repeats it as $Kot 3.
                kigou(2) = "<! 3 On ->３９週"
                kigou(3) = "<! 4 Off ->４２週"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 14 $Kot 3 $no 1096014 ->"
                    naiyou(1) = "<! 0 ->正期産とされる妊娠週数はどれか。"
                End If
            End If

        ElseIf mm = 1096015 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->失　明"
                ' The key comes out as "2" because kigou(1) is the only slot with On. $Kot 2
                ' matches.
                kigou(1) = "<! 2 On ->失　神"
                kigou(2) = "<! 3 Off ->失　語"
                kigou(3) = "<! 4 Off ->失　認"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 15 $Kot 2 $no 1096015 ->"
                    naiyou(1) = "<! 0 ->徐脈性不整脈で起こりやすいのはどれか。"
                End If
            End If

        ElseIf mm = 1096016 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->食欲亢進"
                ' Choice 2 holds On, so the first pass appends "2" and stops. The marker says the
                ' same.
                kigou(1) = "<! 2 On ->体重増加"
                kigou(2) = "<! 3 Off ->色素沈着"
                kigou(3) = "<! 4 Off ->眼球突出"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 16 $Kot 2 $no 1096016 ->"
                    naiyou(1) = "<! 0 ->全身性浮腫で起こる変化はどれか。"
                End If
            End If

        ElseIf mm = 1096017 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->ビタミンA"
                ' Only choice 2 says On, so the key is "2", in agreement with $Kot 2.
                kigou(1) = "<! 2 On ->ビタミンB１２"
                kigou(2) = "<! 3 Off ->ビタミンD"
                kigou(3) = "<! 4 Off ->ビタミンE"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 17 $Kot 2 $no 1096017 ->"
                    naiyou(1) = "<! 0 ->不足すると貧血になるのはどれか。"
                End If
            End If

        ElseIf mm = 1096018 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->体温の上昇"
                kigou(1) = "<! 2 Off ->尿量の増加"
                ' kigou(2) is On, so the first pass appends "3" and the non-empty test ends the
                ' loop. $Kot 3 matches.
                kigou(2) = "<! 3 On ->血圧の低下"
                kigou(3) = "<! 4 Off ->皮膚の紅潮"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 18 $Kot 3 $no 1096018 ->"
                    naiyou(1) = "<! 0 ->出血性ショックで起こるのはどれか。"
                End If
            End If

        ElseIf mm = 1096019 Then
            midashiX = "必修問題"

            If com <> 2 Then
                ' Choice 1 is On, so "1" is appended at the first test. The Latin capitals in
                ' choice 3 contain no "On", so it is not counted.
                kigou(0) = "<! 1 On ->結　核"
                kigou(1) = "<! 2 Off ->腸チフス"
                kigou(2) = "<! 3 Off ->HIV感染症"
                kigou(3) = "<! 4 Off ->ウイルス性肝炎"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 19 $Kot 1 $no 1096019 ->"
                    naiyou(1) = "<! 0 ->空気感染するのはどれか。"
                End If
            End If

        ElseIf mm = 1096020 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->麻　疹"
                kigou(1) = "<! 2 Off ->風　疹"
                kigou(2) = "<! 3 Off ->ジフテリア"
                ' The single On mark is in slot 3, giving "4", as $Kot 4 says.
                kigou(3) = "<! 4 On ->急性灰白髄炎（ポリオ）"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 20 $Kot 4 $no 1096020 ->"
                    naiyou(1) = "<! 0 ->経口与薬するワクチンはどれか。"
                End If
            End If

        ElseIf mm = 1096021 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->麻　薬"
                kigou(1) = "<! 2 Off ->利尿薬"
                ' Choice 3 carries On. Key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->抗癌薬"
                kigou(3) = "<! 4 Off ->インスリン製剤"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 21 $Kot 3 $no 1096021 ->"
                    naiyou(1) = "<! 0 ->骨髄抑制が出現するのはどれか。"
                End If
            End If

        ElseIf mm = 1096022 Then
            midashiX = "必修問題"

            If com <> 2 Then
                ' These are picture choices. $zu tags the choice as an image, $oi is later
                ' replaced by the working directory, and @ becomes a double quote. Because
                ' kigou(0) carries $oi, the page uses the hand-numbered picture layout. Choice 1
                ' is On, so the key is "1".
                kigou(0) = "<! 1 On $zu ->黒地、白枠、白字 <IMG SRC=@$oi\096\096am022_0.jpg@ align=@center@ >"
                kigou(1) = "<! 2 Off $zu ->白地、黒枠、黒字 <IMG SRC=@$oi\096\096am022_1.jpg@ align=@center@ >"
                kigou(2) = "<! 3 Off $zu ->黒地、枠なし、白字 <IMG SRC=@$oi\096\096am022_2.jpg@ align=@center@ >"
                kigou(3) = "<! 4 Off $zu ->白地、枠なし、黒字 <IMG SRC=@$oi\096\096am022_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' $Kot 1 here agrees with the On mark on choice 1.
                    naiyou(0) = "<! $Da 96 $am $mon 22 $Kot 1 $no 1096022 ->"
                    naiyou(1) = "<! 0 ->薬事法による毒薬の表示はどれか。"
                    ' A line holding only the hidden marker still counts as non-empty. It prints
                    ' as a blank line with a <BR>, spacing the question from the pictures.
                    naiyou(2) = "<! 0 ->"
                End If
            End If

        ElseIf mm = 1096023 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->内　服"
                ' kigou(1) is the On slot, so the key is "2", which $Kot 2 repeats.
                kigou(1) = "<! 2 On ->舌　下"
                kigou(2) = "<! 3 Off ->皮膚貼用"
                kigou(3) = "<! 4 Off ->筋肉内注射"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 23 $Kot 2 $no 1096023 ->"
                    naiyou(1) = "<! 0 ->狭心症発作時の硝酸薬（ニトログリセリン）の適切な使用法はどれか。"
                End If
            End If

        ElseIf mm = 1096024 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->クレペリンテスト"
                kigou(1) = "<! 2 Off ->ブレーデンスケール"
                kigou(2) = "<! 3 Off ->ロールシャッハテスト"
                ' Choice 4 alone is On, giving key "4". The marker says $Kot 4.
                kigou(3) = "<! 4 On ->グラスゴー・コーマ・スケール"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 24 $Kot 4 $no 1096024 ->"
                    naiyou(1) = "<! 0 ->意識レベルを評価するのはどれか。"
                End If
            End If

        ElseIf mm = 1096025 Then
            midashiX = "必修問題"

            If com <> 2 Then
                ' These choices have no caption, only the picture. Choice 4 is On, so the key is
                ' "4".
                kigou(0) = "<! 1 Off $zu -><IMG SRC=@$oi\096\096am025_0.jpg@ align=@center@ >"
                kigou(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am025_1.jpg@ align=@center@ >"
                kigou(2) = "<! 3 Off $zu -><IMG SRC=@$oi\096\096am025_2.jpg@ align=@center@ >"
                kigou(3) = "<! 4 On $zu -><IMG SRC=@$oi\096\096am025_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' $Kot 4 agrees with the On mark in kigou(3).
                    naiyou(0) = "<! $Da 96 $am $mon 25 $Kot 4 $no 1096025 ->"
                    naiyou(1) = "<! 0 ->呼吸のパターンでチェーン・ストークス呼吸はどれか。"
                End If
            End If

        ElseIf mm = 1096026 Then
            midashiX = "必修問題"

            If com <> 2 Then
                ' This uses the same picture layout. Choice 3 is On, so the key is "3".
                kigou(0) = "<! 1 Off $zu -><IMG SRC=@$oi\096\096am026_0.jpg@ align=@center@ >"
                kigou(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am026_1.jpg@ align=@center@ >"
                kigou(2) = "<! 3 On $zu -><IMG SRC=@$oi\096\096am026_2.jpg@ align=@center@ >"
                kigou(3) = "<! 4 Off $zu -><IMG SRC=@$oi\096\096am026_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' $Kot 3 agrees with the On mark in kigou(2).
                    naiyou(0) = "<! $Da 96 $am $mon 26 $Kot 3 $no 1096026 ->"
                    naiyou(1) = "<! 0 ->立位を最も安定させる足の位置はどれか。"
                End If
            End If

        ElseIf mm = 1096027 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->１ｍl"
                kigou(1) = "<! 2 Off ->２ｍl"
                kigou(2) = "<! 3 Off ->３ｍl"
                ' 250 mg per 5 ml is 50 mg per ml, so 200 mg needs 200 / 50 = 4 ml. That is choice
                ' 4, the one marked On.
                kigou(3) = "<! 4 On ->４ｍl"
                If com <> 3 Then
                    ' $Kot 4 agrees with choice 4, the value the worked dose gives.
                    naiyou(0) = "<! $Da 96 $am $mon 27 $Kot 4 $no 1096027 ->"
                    naiyou(1) = "<! 0 ->２５０ｍｇ/５ｍlと表記された注射薬を２００ｍｇ与薬するのに必要な薬液量はどれか。"
                End If
            End If

        ElseIf mm = 1096028 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->誤　薬"
                kigou(1) = "<! 2 Off ->患者誤認"
                ' kigou(2) is marked On, so the key is "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->院内感染"
                kigou(3) = "<! 4 Off ->転倒・転落"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 28 $Kot 3 $no 1096028 ->"
                    naiyou(1) = "<! 0 ->スタンダードプリコーションで予防するのはどれか。"
                End If
            End If

        ElseIf mm = 1096029 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->水道水"
                kigou(1) = "<! 2 Off ->エタノール"
                ' Only choice 3 says On, giving key "3", the same as the marker's $Kot 3.
                kigou(2) = "<! 3 On ->滅菌蒸留水"
                kigou(3) = "<! 4 Off ->滅菌グリセリン"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 29 $Kot 3 $no 1096029 ->"
                    naiyou(1) = "<! 0 ->膀胱留置カテーテルの固定用バルーンに入れるのはどれか。"
                End If
            End If

        ElseIf mm = 1096030 Then
            midashiX = "必修問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->気管挿管"
                kigou(1) = "<! 2 Off ->酸素吸入"
                kigou(2) = "<! 3 Off ->静脈路の確保"
                ' Choice 4 carries On, giving "4", in step with $Kot 4.
                kigou(3) = "<! 4 On ->心臓マッサージ"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 30 $Kot 4 $no 1096030 ->"
                    naiyou(1) = "<! 0 ->一次救命処置はどれか。"
                End If
            End If

        ElseIf mm = 1096031 Then
            ' From morning question 31 the heading changes. In mode 2 the heading is all that is
            ' returned.
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->船員保険"
                ' The first question under the new heading has its On mark in kigou(1), so the key
                ' is "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->国民健康保険"
                kigou(2) = "<! 3 Off ->政府管掌健康保険"
                kigou(3) = "<! 4 Off ->組合管掌健康保険"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 31 $Kot 2 $no 1096031 ->"
                    naiyou(1) = "<! 0 ->被用者保険でないのはどれか。"
                End If
            End If

        ElseIf mm = 1096032 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On. The scan's first test appends "1", and $Kot 1 agrees.
                kigou(0) = "<! 1 On ->基本健康診査"
                kigou(1) = "<! 2 Off ->老人短期入所事業"
                kigou(2) = "<! 3 Off ->特別養護老人ホームの開設"
                kigou(3) = "<! 4 Off ->高齢者へのインフルエンザ予防接種"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 32 $Kot 1 $no 1096032 ->"
                    naiyou(1) = "<! 0 ->老人保健法に基づく保健事業はどれか。"
                End If
            End If

        ElseIf mm = 1096033 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' This is a combination question. Each choice names two of the statements a to d,
                ' which are printed from naiyou(2) to naiyou(5). Choice 2 is On, so the key "2"
                ' stands for a and d.
                kigou(0) = "<! 1 Off ->a、b"
                kigou(1) = "<! 2 On ->a、d"
                ' The full-width spaces after "b、c" are part of the choice text and print in the
                ' list. They contain no "On" and leave the key at "2".
                kigou(2) = "<! 3 Off ->b、c　　　"
                kigou(3) = "<! 4 Off ->c、d"
                If com <> 3 Then
                    ' $Kot 2 agrees with choice 2, the On mark that stands for a and d.
                    naiyou(0) = "<! $Da 96 $am $mon 33 $Kot 2 $no 1096033 ->"
                    naiyou(1) = "<! 0 ->配偶者からの暴力の防止及び被害者の保護に関する法律で、看護師が業務上、配偶者の暴力によって負傷したと認められる者を発見した際の通報先はどれか。"
                    naiyou(2) = "<! 0 ->a.　警察署"
                    naiyou(3) = "<! 0 ->b.　家庭裁判所"
                    naiyou(4) = "<! 0 ->c.　福祉事務所"
                    naiyou(5) = "<! 0 ->d.　配偶者暴力相談支援センター"
                End If
            End If

        ElseIf mm = 1096034 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->育成医療の給付"
                kigou(1) = "<! 2 Off ->保育所への入所事務"
                kigou(2) = "<! 3 Off ->児童福祉施設の監査"
                ' Only kigou(3) is On, so the key is "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->児童の心身障害に関する相談"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 34 $Kot 4 $no 1096034 ->"
                    naiyou(1) = "<! 0 ->児童相談所の業務はどれか。"
                End If
            End If

        ElseIf mm = 1096035 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->介護者の負担の軽減"
                kigou(1) = "<! 2 Off ->介護保険給付費の抑制"
                ' Choice 3 holds the On mark, giving key "3", as $Kot 3 records.
                kigou(2) = "<! 3 On ->介護サービスの地域格差の是正"
                kigou(3) = "<! 4 Off ->自立した生活を送れる期間の延長"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 35 $Kot 3 $no 1096035 ->"
                    naiyou(1) = "<! 0 ->介護予防の目的でないのはどれか。"
                End If
            End If

        ElseIf mm = 1096036 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->総再生産率"
                kigou(1) = "<! 2 Off ->純再生産率"
                kigou(2) = "<! 3 Off ->粗出生率"
                ' Choice 4 is On, giving "4", the same as $Kot 4.
                kigou(3) = "<! 4 On ->合計特殊出生率"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 36 $Kot 4 $no 1096036 ->"
                    naiyou(1) = "<! 0 ->１５歳から４９歳までの女性の年齢別出生率の総和はどれか。"
                End If
            End If

        ElseIf mm = 1096037 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->インフルエンザ"
                kigou(1) = "<! 2 Off ->後天性免疫不全症候群"
                kigou(2) = "<! 3 Off ->腸管出血性大腸菌感染症"
                ' Choice 4 is On, so the key is "4". The Latin capitals in its text do not spell
                ' "On", so the marked digit is the only one found.
                kigou(3) = "<! 4 On ->重症急性呼吸器症候群（SARSコロナウイルスであるもの）"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 37 $Kot 4 $no 1096037 ->"
                    naiyou(1) = "<! 0 ->感染症の予防及び感染症の患者に対する医療に関する法律で平成１５年（２００３年）に感染症として追加されたのはどれか。"
                End If
            End If

        ElseIf mm = 1096038 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->一般廃棄物"
                kigou(1) = "<! 2 Off ->産業廃棄物"
                kigou(2) = "<! 3 Off ->放射性廃棄物"
                ' The On mark is in slot 3, and key "4" agrees with $Kot 4.
                kigou(3) = "<! 4 On ->感染性一般廃棄物"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 38 $Kot 4 $no 1096038 ->"
                    naiyou(1) = "<! 0 ->医療機関から廃棄される血液の付着したガーゼが該当するのはどれか。"
                End If
            End If

        ElseIf mm = 1096039 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->診断書の作成"
                kigou(1) = "<! 2 Off ->内服薬の調剤"
                ' kigou(2) is On, so the key is "3", matching the marker.
                kigou(2) = "<! 3 On ->静脈内注射の実施"
                kigou(3) = "<! 4 Off ->人体への放射線照射"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 39 $Kot 3 $no 1096039 ->"
                    naiyou(1) = "<! 0 ->医師の指示のもとに看護師が行うことができるのはどれか。"
                End If
            End If

        ElseIf mm = 1096040 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->環境と相互作用する。"
                kigou(1) = "<! 2 Off ->共通性と個別性をもつ。"
                kigou(2) = "<! 3 Off ->身体と精神は互いに影響しあう。"
                ' Choice 4 alone says On, giving key "4", as in $Kot 4.
                kigou(3) = "<! 4 On ->生涯同じ速さで成長・発達する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 40 $Kot 4 $no 1096040 ->"
                    naiyou(1) = "<! 0 ->看護における人間のとらえ方で適切でないのはどれか。"
                End If
            End If

        ElseIf mm = 1096041 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->社会復帰への支援"
                kigou(1) = "<! 2 Off ->疾病の早期発見と治療"
                ' Choice 3 is On, giving "3". $Kot 3 agrees.
                kigou(2) = "<! 3 On ->健全な生活習慣づくり"
                kigou(3) = "<! 4 Off ->低下した生活能力への援助"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 41 $Kot 3 $no 1096041 ->"
                    naiyou(1) = "<! 0 ->一次予防はどれか。"
                End If
            End If

        ElseIf mm = 1096042 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, so the first test appends "1" and the rest add nothing. $Kot 1
                ' matches.
                kigou(0) = "<! 1 On ->経営利益を上げる努力"
                kigou(1) = "<! 2 Off ->患者への情報提供の責任"
                kigou(2) = "<! 3 Off ->専門職としての品位の保持"
                kigou(3) = "<! 4 Off ->専門的知識・技術の適正な使用"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 42 $Kot 1 $no 1096042 ->"
                    naiyou(1) = "<! 0 ->看護師の倫理に含まれないのはどれか。"
                End If
            End If

        ElseIf mm = 1096043 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' The On mark is in kigou(0), giving key "1", the same as $Kot 1.
                kigou(0) = "<! 1 On ->評価指標を用いて達成度を判定する。"
                kigou(1) = "<! 2 Off ->受持ち看護師の満足度で評価する。"
                kigou(2) = "<! 3 Off ->最初に設定した評価日は変更しない。"
                kigou(3) = "<! 4 Off ->数値化できないものは評価に用いない。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 43 $Kot 1 $no 1096043 ->"
                    naiyou(1) = "<! 0 ->看護計画の目標達成の評価で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096044 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, giving key "1", matching $Kot 1.
                kigou(0) = "<! 1 On ->信頼し合う関係"
                kigou(1) = "<! 2 Off ->言語を用いない表現"
                kigou(2) = "<! 3 Off ->侵されたくない空間"
                kigou(3) = "<! 4 Off ->意図的な身体への接触"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 44 $Kot 1 $no 1096044 ->"
                    naiyou(1) = "<! 0 ->コミュニケーションにおけるラポールはどれか。"
                End If
            End If

        ElseIf mm = 1096045 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->参加者個々への助言がしやすい。"
                ' kigou(1) says On, and the key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->参加者の持つ体験を活用しやすい。"
                kigou(2) = "<! 3 Off ->参加者との深い関係をつくりやすい。"
                kigou(3) = "<! 4 Off ->参加者の目標達成度を評価しやすい。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 45 $Kot 2 $no 1096045 ->"
                    naiyou(1) = "<! 0 ->個別指導と比較したグループワークを用いた指導の利点はどれか。"
                End If
            End If

        ElseIf mm = 1096046 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->インシデント報告を分析して問題を抽出する。"
                kigou(1) = "<! 2 Off ->事故につながりやすい業務上の要因を明らかにする。"
                kigou(2) = "<! 3 Off ->異なる職種間で情報を共有できるシステムを構築する。"
                ' Choice 4 is On, so the key is "4", as $Kot 4 records.
                kigou(3) = "<! 4 On ->発生した事故はその日病棟に勤務している看護師で解決する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 46 $Kot 4 $no 1096046 ->"
                    naiyou(1) = "<! 0 ->病院内の医療安全管理で誤っているのはどれか。"
                End If
            End If

        ElseIf mm = 1096047 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->口腔ケア時にはカフ圧を下げる。"
                kigou(1) = "<! 2 Off ->加温加湿器には水道水を補給する。"
                ' Choice 3 holds On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->アンビューバッグをそばに置いておく。"
                kigou(3) = "<! 4 Off ->誤作動が続く時はアラームを消音にする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 47 $Kot 3 $no 1096047 ->"
                    naiyou(1) = "<! 0 ->人工呼吸器装着中の管理で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096048 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->血圧計を床頭台に置いて測る。"
                ' Choice 2 is On, giving "2". The unit text in choice 4 has no "On", so only
                ' choice 2 counts, and $Kot 2 agrees.
                kigou(1) = "<! 2 On ->幅の狭いマンシェットを用いる。"
                kigou(2) = "<! 3 Off ->巻き上げた袖が腕を圧迫している。"
                kigou(3) = "<! 4 Off ->減圧を１０mmHg/秒で行う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 48 $Kot 2 $no 1096048 ->"
                    naiyou(1) = "<! 0 ->血圧測定で収縮期血圧が本来の値より高く測定されるのはどれか。"
                End If
            End If

        ElseIf mm = 1096049 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->質問の順序はどんな状況でも変えない。"
                kigou(1) = "<! 2 Off ->質問は専門用語を用いるようにする。"
                kigou(2) = "<! 3 Off ->閉ざされた質問で聴取するように心がける。"
                ' kigou(3) is On, giving "4". $Kot 4 matches.
                kigou(3) = "<! 4 On ->観察した非言語的な行動も情報になる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 49 $Kot 4 $no 1096049 ->"
                    naiyou(1) = "<! 0 ->情報収集で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096050 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->全身清拭"
                kigou(1) = "<! 2 Off ->高圧浣腸"
                kigou(2) = "<! 3 Off ->口腔吸引"
                ' The On mark is in choice 4, so the key is "4", in agreement with $Kot 4.
                kigou(3) = "<! 4 On ->腰椎穿刺"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 50 $Kot 4 $no 1096050 ->"
                    naiyou(1) = "<! 0 ->実施時に最も高い照度を必要とするのはどれか。"
                End If
            End If

        ElseIf mm = 1096051 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->固い食材は細かく刻む。"
                ' Choice 2 alone is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->汁物には増粘剤を加える。"
                kigou(2) = "<! 3 Off ->冷菜は人肌程度に温める。"
                kigou(3) = "<! 4 Off ->一口量はティースプーン半分を目安にする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 51 $Kot 2 $no 1096051 ->"
                    naiyou(1) = "<! 0 ->嚥下障害のある患者の食事の工夫で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096052 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' This uses the picture layout. Choice 3 is On, so the key is "3".
                kigou(0) = "<! 1 Off $zu -><IMG SRC=@$oi\096\096am052_0.jpg@ align=@center@ >"
                kigou(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am052_1.jpg@ align=@center@ >"
                kigou(2) = "<! 3 On $zu -><IMG SRC=@$oi\096\096am052_2.jpg@ align=@center@ >"
                kigou(3) = "<! 4 Off $zu -><IMG SRC=@$oi\096\096am052_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' $Kot 3 agrees with the On mark on the third picture.
                    naiyou(0) = "<! $Da 96 $am $mon 52 $Kot 3 $no 1096052 ->"
                    naiyou(1) = "<! 0 ->女性患者の床上排泄における便器のあて方で適切なのはどれか。"
                    naiyou(2) = "<! 0 ->"
                End If
            End If

        ElseIf mm = 1096053 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, so the key is "1", matching $Kot 1.
                kigou(0) = "<! 1 On ->立　位"
                kigou(1) = "<! 2 Off ->側臥位"
                kigou(2) = "<! 3 Off ->仰臥位"
                kigou(3) = "<! 4 Off ->シムス位"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 53 $Kot 1 $no 1096053 ->"
                    naiyou(1) = "<! 0 ->グリセリン浣腸時の体位で腸管穿孔の危険性が最も高いのはどれか。"
                End If
            End If

        ElseIf mm = 1096054 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->コーナー　───　大車輪を浮かせて曲がる。"
                ' Choice 2 is On, and key "2" agrees with $Kot 2. The long dashes in these choices
                ' are plain text and play no part in the scan.
                kigou(1) = "<! 2 On ->段　差　────　前輪を浮かせて上がる。"
                kigou(2) = "<! 3 Off ->急な下り坂　──　前向きにまっすぐ下る。"
                kigou(3) = "<! 4 Off ->電車内　────　車内の座席に移乗する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 54 $Kot 2 $no 1096054 ->"
                    naiyou(1) = "<! 0 ->車いすでの移送で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096055 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->処置には家族を参加させない。"
                kigou(1) = "<! 2 Off ->処置には死亡診断書が必要である。"
                ' Choice 3 says On, giving "3", as $Kot 3 records.
                kigou(2) = "<! 3 On ->腹部を圧迫して排泄物を排出する。"
                kigou(3) = "<! 4 Off ->挿入中のチューブ類は束ねてガーゼで覆う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 55 $Kot 3 $no 1096055 ->"
                    naiyou(1) = "<! 0 ->死後の処置で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096056 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->３０"
                ' 500 ml at 15 drops per ml is 7,500 drops over 120 minutes, or 62.5 per minute.
                ' The nearest choice, 60, is choice 2, the one marked On.
                kigou(1) = "<! 2 On ->６０"
                kigou(2) = "<! 3 Off ->１２０"
                kigou(3) = "<! 4 Off ->１８０"
                If com <> 3 Then
                    ' $Kot 2 agrees with the worked drip rate.
                    naiyou(0) = "<! $Da 96 $am $mon 56 $Kot 2 $no 1096056 ->"
                    ' The stem is split over two lines, and each line gets its own <BR>.
                    naiyou(1) = "<! 0 ->点滴静脈内注射５００ｍl/２時間の指示があった。"
                    naiyou(2) = "<! 0 ->１５滴で約１ｍlの輸液セットを使用した場合、１分間の滴下数で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096057 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->腹式呼吸を促す。"
                ' kigou(1) is On, giving key "2". $Kot 2 agrees.
                kigou(1) = "<! 2 On ->排液を中止する。"
                kigou(2) = "<! 3 Off ->頭の位置を高くする。"
                kigou(3) = "<! 4 Off ->排液チューブをミルキングする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 57 $Kot 2 $no 1096057 ->"
                    naiyou(1) = "<! 0 ->腹腔穿刺で腹水排液中に患者が顔面蒼白になった。"
                    ' The question continues on this second line. naiyou(3) stays "" and ends
                    ' printing after two lines.
                    naiyou(2) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096058 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' This uses the picture layout. Choice 1 is On, so the key is "1".
                kigou(0) = "<! 1 On $zu -><IMG SRC=@$oi\096\096am058_0.jpg@ align=@center@ >"
                kigou(1) = "<! 2 Off $zu -><IMG SRC=@$oi\096\096am058_1.jpg@ align=@center@ >"
                kigou(2) = "<! 3 Off $zu -><IMG SRC=@$oi\096\096am058_2.jpg@ align=@center@ >"
                kigou(3) = "<! 4 Off $zu -><IMG SRC=@$oi\096\096am058_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' $Kot 1 agrees with the On mark on the first picture.
                    naiyou(0) = "<! $Da 96 $am $mon 58 $Kot 1 $no 1096058 ->"
                    naiyou(1) = "<! 0 ->三角巾による堤肘固定で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096059 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->温熱作用"
                kigou(1) = "<! 2 Off ->浮力作用"
                kigou(2) = "<! 3 Off ->発汗作用"
                ' Choice 4 is On, so the key is "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->静水圧作用"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 59 $Kot 4 $no 1096059 ->"
                    naiyou(1) = "<! 0 ->全身浴と比較して半身浴で循環機能の負担が軽減される理由はどれか。"
                End If
            End If

        ElseIf mm = 1096060 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->電極はかぶれ予防シールの上に装着する。"
                ' Choice 2 says On, giving key "2", as in $Kot 2.
                kigou(1) = "<! 2 On ->双極誘導法では電極は３か所に装着する。"
                kigou(2) = "<! 3 Off ->モニター中は仰臥位を保持する。"
                kigou(3) = "<! 4 Off ->交流波形が出た時は力を抜くように促す。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 60 $Kot 2 $no 1096060 ->"
                    naiyou(1) = "<! 0 ->心電図モニターの管理で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096061 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->黒"
                ' kigou(1) holds the On mark, so the key is "2". $Kot 2 matches.
                kigou(1) = "<! 2 On ->赤"
                kigou(2) = "<! 3 Off ->黄"
                kigou(3) = "<! 4 Off ->緑"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 61 $Kot 2 $no 1096061 ->"
                    naiyou(1) = "<! 0 ->災害時のトリアージカラーで最優先治療群はどれか。"
                End If
            End If

        ElseIf mm = 1096062 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->モジュール型── １人の看護師が毎日異なる患者を担当する。"
                kigou(1) = "<! 2 Off ->チームナーシング── 看護に必要な業務を係を決めて割り当てる。"
                kigou(2) = "<! 3 Off ->機能別看護── １つの看護単位がリーダーの下で看護を行う。"
                ' Choice 4 is On, giving "4". $Kot 4 agrees, and the dashes inside each choice are
                ' plain text.
                kigou(3) = "<! 4 On ->プライマリナーシング── １人の看護師が特定の患者を継続的に担当する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 62 $Kot 4 $no 1096062 ->"
                    naiyou(1) = "<! 0 ->看護方式とその説明との組合せで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096063 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, so "1" is the key, matching $Kot 1.
                kigou(0) = "<! 1 On ->無料での職業紹介"
                kigou(1) = "<! 2 Off ->病院等への財政上の助成"
                kigou(2) = "<! 3 Off ->看護師等確保推進者の設置"
                kigou(3) = "<! 4 Off ->看護師等就業協力員の委嘱"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 63 $Kot 1 $no 1096063 ->"
                    naiyou(1) = "<! 0 ->都道府県ナースセンターの事業はどれか。"
                End If
            End If

        ElseIf mm = 1096064 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->糖尿病"
                kigou(1) = "<! 2 Off ->骨粗鬆症"
                ' kigou(2) is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->脳血管疾患"
                kigou(3) = "<! 4 Off ->統合失調症"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 64 $Kot 3 $no 1096064 ->"
                    naiyou(1) = "<! 0 ->訪問看護ステーションの利用理由で最も多い疾患はどれか。"
                End If
            End If

        ElseIf mm = 1096065 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->要介護認定の申請"
                kigou(1) = "<! 2 Off ->介護用ベッドの購入"
                kigou(2) = "<! 3 Off ->かかりつけ医の決定"
                ' Choice 4 carries On, giving "4", as $Kot 4 says.
                kigou(3) = "<! 4 On ->介護力の査定"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 65 $Kot 4 $no 1096065 ->"
                    naiyou(1) = "<! 0 ->自宅への退院が予定されている全介助が必要な９５歳の女性。７０歳の娘と２人暮らし。退院前のカンファレンスに訪問看護師が参加した。訪問看護師が行うのはどれか。"
                End If
            End If

        ElseIf mm = 1096066 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, so the key is "1". $Kot 1 matches.
                kigou(0) = "<! 1 On ->療養者のケアには手袋を用いる。"
                kigou(1) = "<! 2 Off ->入浴はデイサービスを利用する。"
                kigou(2) = "<! 3 Off ->衣類は家族の物と一緒に洗ってよい。"
                kigou(3) = "<! 4 Off ->かゆみには副腎皮質ステロイド剤を塗布する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 66 $Kot 1 $no 1096066 ->"
                    naiyou(1) = "<! 0 ->ノルウェー疥癬と診断された在宅療養者。"
                    ' Two question lines print here: the case in naiyou(1) and the question itself
                    ' in naiyou(2).
                    naiyou(2) = "<! 0 ->介護者への指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096067 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->夫への不満"
                ' kigou(1) is On, giving key "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->強度の身心の疲労"
                kigou(2) = "<! 3 Off ->母への身体的虐待"
                kigou(3) = "<! 4 Off ->オムツを購入できない経済状況"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 67 $Kot 2 $no 1096067 ->"
                    naiyou(1) = "<! 0 ->娘夫婦と３人暮らしの寝たきり高齢者。会話は可能。介護している娘は交換後のオムツをベッド上に放置している。娘は「最近世話をしているとイライラする。夫とろくに話をする時間がない。もう母の顔も見たくない」と訪問看護師に訴えた。"
                    ' naiyou(3) is left "", so the loop prints these two lines and stops.
                    naiyou(2) = "<! 0 ->介護者の状況で最も考えられるのはどれか。"
                End If
            End If

        ElseIf mm = 1096068 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->廊下に物を置かない。"
                kigou(1) = "<! 2 Off ->玄関にマットを敷く。"
                kigou(2) = "<! 3 Off ->室内ではスリッパを履く。"
                kigou(3) = "<! 4 Off ->室内では４点杖は使わない。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 68 $Kot 1 $no 1096068 ->"
                    naiyou(1) = "<! 0 ->左片麻痺で、杖歩行している在宅高齢者。"
                    naiyou(2) = "<! 0 ->転倒予防のための家族への指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096069 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->事前の呼吸訓練"
                ' Choice 2 is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->携帯用酸素ボンベの使用"
                kigou(2) = "<! 3 Off ->自家発電器の購入"
                kigou(3) = "<! 4 Off ->医療機関への入院"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 69 $Kot 2 $no 1096069 ->"
                    naiyou(1) = "<! 0 ->在宅酸素療法（２l/分２４時間）を行っている療養者の居住地域で１週後に日中３時間の停電が予定されている。"
                    naiyou(2) = "<! 0 ->停電への対応で最も適切なのはどれか。"
                    ' A line holding only a full-width space prints as one more blank line before
                    ' the choices.
                    naiyou(3) = "<! 0 ->　"
                End If
            End If

        ElseIf mm = 1096070 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->輸液中は体動を制限する。"
                kigou(1) = "<! 2 Off ->療養者の入浴は行わない。"
                ' kigou(2) is On, so the key is "3", as $Kot 3 says.
                kigou(2) = "<! 3 On ->滴下しているのを確認する。"
                kigou(3) = "<! 4 Off ->カテーテル刺入部の消毒は月１回行う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 70 $Kot 3 $no 1096070 ->"
                    naiyou(1) = "<! 0 ->在宅中心静脈栄養を行っている療養者。"
                    naiyou(2) = "<! 0 ->介護者への指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096071 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->毎日交換する。"
                kigou(1) = "<! 2 Off ->滅菌操作で交換する。"
                ' Choice 3 carries On, and key "3" agrees with $Kot 3.
                kigou(2) = "<! 3 On ->腹壁を伸展させて貼付する。"
                kigou(3) = "<! 4 Off ->人工肛門より小さめにカットする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 71 $Kot 3 $no 1096071 ->"
                    naiyou(1) = "<! 0 ->人工肛門を造設している寝たきりの在宅高齢者。"
                    naiyou(2) = "<! 0 ->介護者への皮膚保護シート（人工肛門周囲に装着する皮膚保護材）についての指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096072 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->知識の程度を点数化する。"
                kigou(1) = "<! 2 Off ->情報は一括して提示する。"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->本人の自己決定を支援する。"
                kigou(3) = "<! 4 Off ->目標の達成度を集団で競わせる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 72 $Kot 3 $no 1096072 ->"
                    naiyou(1) = "<! 0 ->保健行動を促す援助はどれか。"
                End If
            End If

        ElseIf mm = 1096073 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->体　重"
                kigou(1) = "<! 2 Off ->胸　囲"
                ' kigou(2) is On, giving "3", in line with $Kot 3.
                kigou(2) = "<! 3 On ->腹　囲"
                kigou(3) = "<! 4 Off ->皮下脂肪厚"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 73 $Kot 3 $no 1096073 ->"
                    naiyou(1) = "<! 0 ->メタボリックシンドローム（内臓脂肪症候群）の判定項目に含まれるのはどれか。"
                End If
            End If

        ElseIf mm = 1096074 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->失　行"
                kigou(1) = "<! 2 Off ->羞　明"
                ' Choice 3 says On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->めまい"
                kigou(3) = "<! 4 Off ->しびれ"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 74 $Kot 3 $no 1096074 ->"
                    naiyou(1) = "<! 0 ->平衡機能検査を必要とするのはどれか。"
                End If
            End If

        ElseIf mm = 1096075 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「異常はないのですから気のせいです」"
                kigou(1) = "<! 2 Off ->「仕事に打ち込んでみてください」"
                kigou(2) = "<! 3 Off ->「入院して経過をみてはどうでしょうか」"
                ' Choice 4 is On, so the key is "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->「痛みが起こる時の状況を記録してみましょう」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 75 $Kot 4 $no 1096075 ->"
                    naiyou(1) = "<! 0 ->頭痛の検査で外来受診した女性。異常は認められないと医師から説明されたが、「このままでは職場に行っても仕事がはかどらない」と看護師に話した。"
                    naiyou(2) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096076 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->腋窩神経"
                kigou(1) = "<! 2 Off ->肋間神経"
                kigou(2) = "<! 3 Off ->坐骨神経"
                ' Choice 4 is On, giving "4" and matching $Kot 4. The figure in naiyou(2) does not
                ' affect the key, which is read from the choices alone.
                kigou(3) = "<! 4 On ->腓骨神経"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 76 $Kot 4 $no 1096076 ->"
                    naiyou(1) = "<! 0 ->図の術中体位で麻痺が最も起こりやすいのはどれか。"
                    ' Here the figure is in the question lines, not the choices. kigou(0) has no
                    ' $oi, so the choices still go into an ordered list, and only this line gets
                    ' the path substitution.
                    naiyou(2) = "<! 0 2 $zu -><IMG SRC=@$oi\096\096am076_B.jpg@ align=@center@ >"
                End If
            End If

        ElseIf mm = 1096077 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->嘔　気"
                kigou(1) = "<! 2 Off ->倦怠感"
                ' kigou(2) is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->刺入部痛"
                kigou(3) = "<! 4 Off ->食欲不振"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 77 $Kot 3 $no 1096077 ->"
                    naiyou(1) = "<! 0 ->抗癌薬を末稍から点滴静脈内注射している患者の訴えで、緊急度が最も高いのはどれか。"
                End If
            End If

        ElseIf mm = 1096078 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->転院施設を探す。"
                kigou(1) = "<! 2 Off ->上肢の運動で浸出液の排出を促す。"
                kigou(2) = "<! 3 Off ->夫の退院への同意を確認する。"
                ' Choice 4 is On, giving key "4", as $Kot 4 records.
                kigou(3) = "<! 4 On ->ガーゼ交換方法の習得状況を確認する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 78 $Kot 4 $no 1096078 ->"
                    naiyou(1) = "<! 0 ->３５歳の乳癌手術後の患者。夫と２人暮らし。医師から退院の許可が出たが、少量の浸出液の漏出があり患者は不安に感じている。"
                    naiyou(2) = "<! 0 ->退院の準備で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096079 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->白杖の先端は、つま先の直前になるように位置する。"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->手引き歩行では、誘導者の肘の上を片手で軽く握る。"
                kigou(2) = "<! 3 Off ->壁に伝い歩きをする時は、肩を壁面にすべらせて歩く。"
                kigou(3) = "<! 4 Off ->顔の高さに障害物がある時は、手のひらで顔を覆って歩く。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 79 $Kot 2 $no 1096079 ->"
                    naiyou(1) = "<! 0 ->中途視覚障害者の歩行訓練で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096080 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, so the key is "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->自尊感情の低下で自己概念が揺らぐ。"
                kigou(1) = "<! 2 Off ->無力感はエンパワメントから生じる。"
                kigou(2) = "<! 3 Off ->自己効力感は失敗体験により培われる。"
                kigou(3) = "<! 4 Off ->アドヒアランスは知識不足が促進要因となる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 80 $Kot 1 $no 1096080 ->"
                    naiyou(1) = "<! 0 ->成人の健康行動の特徴はどれか。"
                End If
            End If

        ElseIf mm = 1096081 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->水分を制限する。"
                kigou(1) = "<! 2 Off ->塩分を制限する。"
                kigou(2) = "<! 3 Off ->定期的に鼻をかむ。"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->排尿量を記録する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 81 $Kot 4 $no 1096081 ->"
                    naiyou(1) = "<! 0 ->術後４日の下垂体腫瘍切除術後の患者への指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096082 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 says On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->全人的苦痛としてとらえる。"
                kigou(1) = "<! 2 Off ->がん患者以外には適用しない。"
                kigou(2) = "<! 3 Off ->スピリチュアルペインは含まない。"
                kigou(3) = "<! 4 Off ->鎮痛薬でコントロールできるものが対象である。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 82 $Kot 1 $no 1096082 ->"
                    naiyou(1) = "<! 0 ->トータルペインで適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096083 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->抗ヒスタミン薬の内服"
                ' kigou(1) is On, so the key is "2", as in $Kot 2.
                kigou(1) = "<! 2 On ->塩酸モルヒネ水の内服"
                kigou(2) = "<! 3 Off ->フェンタニルの皮膚貼用"
                kigou(3) = "<! 4 Off ->ペンタゾシンの筋肉内注射"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 83 $Kot 2 $no 1096083 ->"
                    naiyou(1) = "<! 0 ->癌性疼痛で硫酸モルヒネ徐放薬を内服している患者。内服予定時刻の２時間前に疼痛を訴えた。"
                    naiyou(2) = "<! 0 ->この時点に最も適している薬剤とその与薬方法はどれか。"
                End If
            End If

        ElseIf mm = 1096084 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 carries On, and key "1" agrees with $Kot 1.
                kigou(0) = "<! 1 On ->喉頭直下の上胸部（胸骨上部）"
                kigou(1) = "<! 2 Off ->肋骨縁と鎖骨中線の交差部位"
                kigou(2) = "<! 3 Off ->第２肋間と鎖骨中線の交差部位"
                kigou(3) = "<! 4 Off ->第４胸椎正中から肩甲骨部"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 84 $Kot 1 $no 1096084 ->"
                    naiyou(1) = "<! 0 ->聴診器を用いた気管呼吸音の聴取部位で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096085 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->服の上からでも実施可能である。"
                kigou(1) = "<! 2 Off ->医師の指示を得てから実施する。"
                kigou(2) = "<! 3 Off ->動かないよう肩を抑える。"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->施行者に制限はない。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 85 $Kot 4 $no 1096085 ->"
                    naiyou(1) = "<! 0 ->緊急時の自動体外式除細動器（AED）の使用で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096086 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->油性と水性では油性を先に点眼する。"
                kigou(1) = "<! 2 Off ->容器の先端が睫毛に接したら点眼する。"
                kigou(2) = "<! 3 Off ->点眼後は乾燥するまでまばたきをしない。"
                ' kigou(3) is On, and key "4" agrees with $Kot 4.
                kigou(3) = "<! 4 On ->点眼後はふき綿で涙嚢部を軽く圧迫する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 86 $Kot 4 $no 1096086 ->"
                    naiyou(1) = "<! 0 ->点眼指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096087 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->肩枕を入れる。"
                ' Choice 2 is On, so the key is "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->起坐位にする。"
                kigou(2) = "<! 3 Off ->下肢を挙上する。"
                kigou(3) = "<! 4 Off ->ヴァルサルヴァ法を実施する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 87 $Kot 2 $no 1096087 ->"
                    naiyou(1) = "<! 0 ->左心不全で入院中の片麻痺患者。夜間に呼吸が苦しくなり顔色不良となった。"
                    naiyou(2) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096088 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, giving "1". $Kot 1 matches.
                kigou(0) = "<! 1 On ->肺　炎"
                kigou(1) = "<! 2 Off ->乳び胸"
                kigou(2) = "<! 3 Off ->後出血"
                kigou(3) = "<! 4 Off ->反回神経麻痺"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 88 $Kot 1 $no 1096088 ->"
                    ' Passage questions print three lines in this order: the instruction here, the
                    ' shared case in naiyou(2), then the question in naiyou(3).
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' The passage on this line appears word for word in 1096089 and 1096090. Each
                    ' branch holds its own copy, so a change to the passage has to be made in all
                    ' three.
                    naiyou(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
                    naiyou(3) = "<! 0 ->食道癌術後合併症のうち早期離床で予防できるのはどれか。"
                End If
            End If

        ElseIf mm = 1096089 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, giving key "1", matching $Kot 1.
                kigou(0) = "<! 1 On ->脂　肪"
                kigou(1) = "<! 2 Off ->蛋白質"
                kigou(2) = "<! 3 Off ->カリウム"
                kigou(3) = "<! 4 Off ->脂溶性ビタミン"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 89 $Kot 1 $no 1096089 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
                    naiyou(3) = "<! 0 ->慢性膵炎患者の食事療法で制限が必要なのはどれか。"
                End If
            End If

        ElseIf mm = 1096090 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->血糖値の上昇"
                kigou(1) = "<! 2 Off ->ケトン体の増加"
                kigou(2) = "<! 3 Off ->血漿浸透圧の上昇"
                ' Choice 4 is On, and key "4" agrees with $Kot 4.
                kigou(3) = "<! 4 On ->血中アンモニア値の上昇"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 90 $Kot 4 $no 1096090 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->５２歳の男性。会社員。９年前にアルコール依存症のために入院し、３か月のアルコール依存症リハビリテーションプログラムを受け退院した。退院後は自助グループに参加しながら順調に断酒を続けていたが、最近の半年間は参加していなかった。５日前から連続飲酒を始め、やめることができずに家族に付き添われて精神科病院を受診した。患者は、医師の説得に応じて２度目の入院をした。"
                    naiyou(3) = "<! 0 ->肝硬変患者の意識が混濁し始めた。"
                    ' Four question lines fill naiyou(1) to naiyou(4), so naiyou(5) is the first
                    ' "" and ends the loop.
                    naiyou(4) = "<! 0 ->アセスメントで最も重要なのはどれか。"
                End If
            End If

        ElseIf mm = 1096091 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->結膜出血"
                kigou(1) = "<! 2 Off ->甲状腺肥大"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->下肢の知覚鈍麻"
                kigou(3) = "<! 4 Off ->アキレス腱反射亢進"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 91 $Kot 3 $no 1096091 ->"
                    naiyou(1) = "<! 0 ->糖尿病患者に合併しやすいのはどれか。"
                End If
            End If

        ElseIf mm = 1096092 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->緑　茶"
                ' kigou(1) is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->レバー"
                kigou(2) = "<! 3 Off ->バナナ"
                kigou(3) = "<! 4 Off ->もずく"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 92 $Kot 2 $no 1096092 ->"
                    naiyou(1) = "<! 0 ->４５歳の男性。身長１６５cm、体重７０kg。ビールを毎晩２l程度飲んでいる。ある夜、左足の第一趾に激痛が起こり、赤く腫れていた。"
                    naiyou(2) = "<! 0 ->ビール以外に控える食品はどれか。"
                End If
            End If

        ElseIf mm = 1096093 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->カリウム制限が激しい。"
                ' Choice 2 carries On, so the key is "2", as $Kot 2 records.
                kigou(1) = "<! 2 On ->シャント造設が必要ない。"
                kigou(2) = "<! 3 Off ->週あたりの透析回数が少ない。"
                kigou(3) = "<! 4 Off ->不均衡症候群が出現しやすい。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 93 $Kot 2 $no 1096093 ->"
                    naiyou(1) = "<! 0 ->血液透析と比較した連続携行式腹膜灌流法（CAPD）の特徴はどれか。"
                End If
            End If

        ElseIf mm = 1096094 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->頻　尿"
                kigou(1) = "<! 2 Off ->浮　腫"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->頻　脈"
                kigou(3) = "<! 4 Off ->血圧上昇"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 94 $Kot 3 $no 1096094 ->"
                    naiyou(1) = "<! 0 ->炎天下で運動していた青年がめまい、頭痛および嘔気を訴えた。"
                    naiyou(2) = "<! 0 ->他に出現しやすいのはどれか。"
                End If
            End If

        ElseIf mm = 1096095 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->傷口を口で吸う。"
                ' kigou(1) is On, giving "2". $Kot 2 agrees.
                kigou(1) = "<! 2 On ->流水と石けんで洗う。"
                kigou(2) = "<! 3 Off ->γ-グロブリンの投与を受ける。"
                kigou(3) = "<! 4 Off ->インターフェロンの投与を受ける。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 95 $Kot 2 $no 1096095 ->"
                    naiyou(1) = "<! 0 ->C型肝炎ウイルスに汚染された針で針刺し事故を起こした直後に行う対応で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096096 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->胸式の深呼吸をする。"
                kigou(1) = "<! 2 Off ->口すぼめ呼吸をする。"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->創部を押さえて咳嗽する。"
                kigou(3) = "<! 4 Off ->浅く短い咳嗽を繰り返す。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 96 $Kot 3 $no 1096096 ->"
                    naiyou(1) = "<! 0 ->肺癌で斜切開による右上葉切除、リンパ節郭清術後１日。呼吸数２０/分、経皮的動脈血酸素飽和度（SpO２）９０％。主気管支で痰の貯留音を聴取した。"
                    naiyou(2) = "<! 0 ->患者に促すのはどれか。"
                End If
            End If

        ElseIf mm = 1096097 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「何を食べたいですか」"
                kigou(1) = "<! 2 Off ->「目を閉じてください」"
                ' Choice 3 is On, so the key is "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->「今日は何月何日ですか」"
                kigou(3) = "<! 4 Off ->「１０から３を引いてください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 97 $Kot 3 $no 1096097 ->"
                    naiyou(1) = "<! 0 ->見当識障害の評価として適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096098 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->半年に一度実施する。"
                kigou(1) = "<! 2 Off ->測定にはノギスを用いる。"
                ' kigou(2) says On, and key "3" agrees with $Kot 3.
                kigou(2) = "<! 3 On ->他動運動による範囲も含める。"
                kigou(3) = "<! 4 Off ->麻痺側拘縮部は健側より大きな値となる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 98 $Kot 3 $no 1096098 ->"
                    naiyou(1) = "<! 0 ->麻酔のある患者の関節可動域の評価で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096099 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->つま先から着地するように歩く。"
                ' Choice 2 is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->歩幅にあわせた線またぎ歩行をする。"
                kigou(2) = "<! 3 Off ->こきざみ歩行では加速しながら歩幅を広げる。"
                kigou(3) = "<! 4 Off ->重心が前にある場合は後ろに回りこんで支える。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 99 $Kot 2 $no 1096099 ->"
                    naiyou(1) = "<! 0 ->ヤールのステージⅢ度にあたるパーキンソン病患者の歩行訓練で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096100 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->尿比重はスティック状試験紙で測定する。"
                kigou(1) = "<! 2 Off ->フィッシュバーグ濃縮試験は飲水後に行う。"
                kigou(2) = "<! 3 Off ->PSP試験での初回排尿は注射後３０分である。"
                ' Choice 4 is On, and key "4" matches $Kot 4. The capitals in choice 3 contain no
                ' "On".
                kigou(3) = "<! 4 On ->クレアチニンクリアランスは計算式で求める。"
                If com <> 3 Then
                    ' From question 100 on, the three-digit part of $no and the $mon value read
                    ' alike, here 100 and 100.
                    naiyou(0) = "<! $Da 96 $am $mon 100 $Kot 4 $no 1096100 ->"
                    naiyou(1) = "<! 0 ->腎機能検査で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096101 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->穿刺は半坐位で腕を挙上する。"
                kigou(1) = "<! 2 Off ->局所麻酔により骨痛は生じない。"
                kigou(2) = "<! 3 Off ->骨髄液の吸引中は息を止める。"
                ' kigou(3) is On, giving "4", as in $Kot 4.
                kigou(3) = "<! 4 On ->穿刺後は止血するまで安静にする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 101 $Kot 4 $no 1096101 ->"
                    naiyou(1) = "<! 0 ->成人の腸骨骨髄穿刺で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096102 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->単独世帯"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->夫婦のみの世帯"
                kigou(2) = "<! 3 Off ->夫婦と未婚の子の世帯"
                kigou(3) = "<! 4 Off ->三世代世帯"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 102 $Kot 2 $no 1096102 ->"
                    naiyou(1) = "<! 0 ->平成１６年（２００４年）の高齢者の世帯数で最も多いのはどれか。"
                End If
            End If

        ElseIf mm = 1096103 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, so the key is "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->窒　息"
                kigou(1) = "<! 2 Off ->交通事故"
                kigou(2) = "<! 3 Off ->転倒・転落"
                kigou(3) = "<! 4 Off ->溺死及び溺水"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 103 $Kot 1 $no 1096103 ->"
                    naiyou(1) = "<! 0 ->平成１５年（２００３年）の年齢階級別にみた不慮の事故による死亡状況で後期高齢者に最も多いのはどれか。"
                End If
            End If

        ElseIf mm = 1096104 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->肝臓の肥大"
                kigou(1) = "<! 2 Off ->皮下脂肪の増加"
                ' kigou(2) is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->収縮期血圧の上昇"
                kigou(3) = "<! 4 Off ->胃の塩酸分泌の増加"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 104 $Kot 3 $no 1096104 ->"
                    naiyou(1) = "<! 0 ->高齢者の身体的変化で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096105 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->心拍出量の減少"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->尿濃縮機能の低下"
                kigou(2) = "<! 3 Off ->渇中枢の感受性上昇"
                kigou(3) = "<! 4 Off ->蛋白質摂取量の減少"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 105 $Kot 2 $no 1096105 ->"
                    naiyou(1) = "<! 0 ->高齢者が脱水にないやすい原因はどれか。"
                End If
            End If

        ElseIf mm = 1096106 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->経済的な自立をめざす。"
                kigou(1) = "<! 2 Off ->社会的地位を固持する。"
                ' Choice 3 is On, giving "3". $Kot 3 agrees.
                kigou(2) = "<! 3 On ->体力の低下に適応する。"
                kigou(3) = "<! 4 Off ->地域活動の主たる責任者となる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 106 $Kot 3 $no 1096106 ->"
                    naiyou(1) = "<! 0 ->老年期の発達課題で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096107 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->Ca拮抗薬　───尿失禁"
                ' kigou(1) is On, so the key is "2". "Ca" in choice 1 does not match "On", so it
                ' adds nothing.
                kigou(1) = "<! 2 On ->催眠薬　────ふらつき"
                kigou(2) = "<! 3 Off ->利尿薬　────視力低下"
                kigou(3) = "<! 4 Off ->β遮断薬　───錯乱状態"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 107 $Kot 2 $no 1096107 ->"
                    naiyou(1) = "<! 0 ->高齢者によく使用する薬と有害事象との組合せで適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096108 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->流　涙"
                kigou(1) = "<! 2 Off ->かゆみ"
                kigou(2) = "<! 3 Off ->飛蚊症"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->視野異常"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 108 $Kot 4 $no 1096108 ->"
                    naiyou(1) = "<! 0 ->老人性白内障による水晶体摘出術後の観察で重要なのはどれか。"
                End If
            End If

        ElseIf mm = 1096109 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->抗インフルエンザウイルス薬を予防的に投与する。"
                kigou(1) = "<! 2 Off ->メチシリン耐性黄色ブドウ球菌皮膚保菌者は隔離する。"
                kigou(2) = "<! 3 Off ->緑膿菌が検出された褥瘡部のケア時はマスクを着用する。"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->ノロウイルス食中毒患者の排泄ケア後は衛生的手洗いを行う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 109 $Kot 4 $no 1096109 ->"
                    naiyou(1) = "<! 0 ->高齢者の多い病棟の院内感染防止対策で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096110 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->使用は短時間から始める。"
                kigou(1) = "<! 2 Off ->最大の音量から慣らす。"
                kigou(2) = "<! 3 Off ->騒音の多い場所で使用する。"
                kigou(3) = "<! 4 Off ->補聴器の近くで大きな声で話す。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 110 $Kot 1 $no 1096110 ->"
                    naiyou(1) = "<! 0 ->補聴器を使用し始めた難聴の高齢者への援助で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096111 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->間欠的導尿を行う。"
                ' Choice 2 is On, so the key is "2", as $Kot 2 says.
                kigou(1) = "<! 2 On ->定期的にトイレに誘導する。"
                kigou(2) = "<! 3 Off ->日中の水分摂取を制限する。"
                kigou(3) = "<! 4 Off ->きつめのガードルの着用を勧める。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 111 $Kot 2 $no 1096111 ->"
                    naiyou(1) = "<! 0 ->機能性尿失禁のある女性高齢者への援助で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096112 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->母親が幼児と接するように話す。"
                kigou(1) = "<! 2 Off ->作話があるときは内容を訂正する。"
                ' Choice 3 is On, and key "3" agrees with $Kot 3.
                kigou(2) = "<! 3 On ->興奮状態の時は安全を確認して一旦席をはずす。"
                kigou(3) = "<! 4 Off ->同じ内容を繰り返す場合は会話をすぐに打ち切る。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 112 $Kot 3 $no 1096112 ->"
                    naiyou(1) = "<! 0 ->認知症患者とのコミュニケーションで適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096113 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->飲水を控えるよう説明する。"
                ' kigou(1) is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->しばらく患者の話を聴く。"
                kigou(2) = "<! 3 Off ->昼間に２時間の午睡を勧める。"
                kigou(3) = "<! 4 Off ->夜中なので部屋に戻るよう伝える。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 113 $Kot 2 $no 1096113 ->"
                    naiyou(1) = "<! 0 ->入院２日の高齢者。深夜２時ごろナースステーションに来て、看護師に「トイレに行ったら目が覚めて、寝付けなくなった」と話しかけてきた。"
                    naiyou(2) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096114 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->家庭裁判所は保佐人を選任できない。"
                kigou(1) = "<! 2 Off ->施設入所の契約は後見人に依頼できない。"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->判断能力のあるうちに後見人を指定できる。"
                kigou(3) = "<! 4 Off ->寝たきり高齢者の増加によって設けられた制度である。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 114 $Kot 3 $no 1096114 ->"
                    naiyou(1) = "<! 0 ->成年後見制度で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096115 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, so the key is "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->要介護認定は市町村が行う。"
                kigou(1) = "<! 2 Off ->費用の３割は利用者が負担する。"
                kigou(2) = "<! 3 Off ->利用者はケアプランが作成できない。"
                kigou(3) = "<! 4 Off ->要介護更新認定の申請は不要である。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 115 $Kot 1 $no 1096115 ->"
                    naiyou(1) = "<! 0 ->介護保険制度で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096116 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->要介護認定に必要な調査を行う。"
                kigou(1) = "<! 2 Off ->家族介護者の役割分担を決定する。"
                kigou(2) = "<! 3 Off ->訪問看護指示書を作成できる。"
                kigou(3) = "<! 4 Off ->看護師免許は介護支援専門員資格を兼ねる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 116 $Kot 1 $no 1096116 ->"
                    naiyou(1) = "<! 0 ->介護保険制度における介護支援専門員（ケアマネジャー）で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096117 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->意見書を書いた医師"
                kigou(1) = "<! 2 Off ->介護支援専門員"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->介護保険審査会"
                kigou(3) = "<! 4 Off ->簡易裁判所"
                If com <> 3 Then
                    ' This marker carries an extra $p field after $no. Nothing in this function
                    ' reads it; the marker is only written ahead of the html tag.
                    naiyou(0) = "<! $Da 96 $am $mon 117 $Kot 3 $no 1096117 $p 仮問題 94年 の問題を仮使用した。->"
                    naiyou(1) = "<! 0 ->介護保険制度における要介護認定で不服申立てをする窓口はどれか。"
                    ' This note is an ordinary question line, so it prints as visible text after
                    ' the stem, just before the choices.
                    naiyou(2) = "<! 0 ->（９６年度の出題に難があり、９４年の問題を使用した）"
                End If
            End If

        ElseIf mm = 1096117 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->同居家族の健康・病気"
                kigou(1) = "<! 2 Off ->家族との人間関係"
                kigou(2) = "<! 3 Off ->自由な時間がない"
                kigou(3) = "<! 4 Off ->将来・老後の収入 "
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 117 $Kot $no 1096117 ->"
                    naiyou(1) = "<! 0 ->平成１６年（２００４年）の国民生活基礎調査における要介護者の主な介護者の悩みやストレスの原因で、介護以外で最も多いのはどれか。"
                End If
            End If

        ElseIf mm = 1096118 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->４０ｍl"
                kigou(1) = "<! 2 Off ->６０ｍl"
                ' kigou(2) is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->１００ｍl"
                kigou(3) = "<! 4 Off ->１５０ｍl"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 118 $Kot 3 $no 1096118 ->"
                    naiyou(1) = "<! 0 ->幼児が１日に必要とする体重１kg当たりの水分量はどれか。"
                End If
            End If

        ElseIf mm = 1096119 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, giving "1", matching $Kot 1.
                kigou(0) = "<! 1 On ->麻　疹"
                kigou(1) = "<! 2 Off ->水　痘"
                kigou(2) = "<! 3 Off ->インフルエンザ"
                kigou(3) = "<! 4 Off ->流行性耳下腺炎"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 119 $Kot 1 $no 1096119 ->"
                    naiyou(1) = "<! 0 ->定期予防接種の対象になっている疾患はどれか。"
                End If
            End If

        ElseIf mm = 1096120 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->６％"
                kigou(1) = "<! 2 Off ->１２％"
                ' The degree of obesity is (36.0 - 30.0) / 30.0 = 20%. That is choice 3, the one
                ' marked On.
                kigou(2) = "<! 3 On ->２０％"
                kigou(3) = "<! 4 Off ->３６％"
                If com <> 3 Then
                    ' $Kot 3 agrees with the worked obesity figure.
                    naiyou(0) = "<! $Da 96 $am $mon 120 $Kot 3 $no 1096120 ->"
                    naiyou(1) = "<! 0 ->９歳の男児。体重３６.０kg。"
                    naiyou(2) = "<! 0 ->標準体重を３０.０kgとした場合の肥満度はどれか。"
                End If
            End If

        ElseIf mm = 1096121 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->発音をまねる。"
                kigou(1) = "<! 2 Off ->コップから飲む。"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->支えなしで座れる。"
                kigou(3) = "<! 4 Off ->自発的ななぐり書きをする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 121 $Kot 3 $no 1096121 ->"
                    naiyou(1) = "<! 0 ->日本版デンバー式発達スクリーニング検査で、９か月児の９０％ができるのはどれか。"
                End If
            End If

        ElseIf mm = 1096122 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「病棟の規則に従ってください」"
                ' kigou(1) is On, giving "2". The capital A in the text does not form "On".
                kigou(1) = "<! 2 On ->「もう少しAちゃんのそばにいてあげてください」"
                kigou(2) = "<! 3 Off ->「すぐに戻ってくると言ってそのまま帰ってください」"
                kigou(3) = "<! 4 Off ->「言うことを聞かないと明日は来ないと話してください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 122 $Kot 2 $no 1096122 ->"
                    naiyou(1) = "<! 0 ->Aちゃん、４歳。初めて入院した。面会時間終了時に母親から「ママは病院には泊まれないと言い聞かせ、Aはわかったと言っていたのですが、帰ろうとしたら、一人でお泊まりするのはいやだとひどく泣いて困っています」と看護師に相談があった。"
                    naiyou(2) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096123 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->処置の説明は子どもに行わない。"
                kigou(1) = "<! 2 Off ->鎮静薬は使用しない。"
                kigou(2) = "<! 3 Off ->抑制帯を使用する。"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->身体の露出は必要最小限にする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 123 $Kot 4 $no 1096123 ->"
                    naiyou(1) = "<! 0 ->子どもへの処置時の対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096124 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->おくるみ"
                kigou(1) = "<! 2 Off ->指なし手袋"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->肘関節抑制帯"
                kigou(3) = "<! 4 Off ->体幹ジャケット"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 124 $Kot 3 $no 1096124 ->"
                    naiyou(1) = "<! 0 ->４か月の乳児。口唇裂の術後１日。"
                    naiyou(2) = "<! 0 ->創部を保護するために最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096125 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->ダウン症候群──筋緊張低下"
                kigou(1) = "<! 2 Off ->ターナー症候群──高身長"
                kigou(2) = "<! 3 Off ->１３トリソミー症候群──低身長"
                kigou(3) = "<! 4 Off ->クラインフェルター症候群──内眼角贅皮"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 125 $Kot 1 $no 1096125 ->"
                    naiyou(1) = "<! 0 ->染色体異常と症状との組合せで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096126 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->固形物は摂取しない。"
                kigou(1) = "<! 2 Off ->シャワーは浴びてよい。"
                kigou(2) = "<! 3 Off ->幼稚園に行ってよい。"
                ' Choice 4 is On, so the key is "4", as $Kot 4 records.
                kigou(3) = "<! 4 On ->発熱時は病院に連絡をする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 126 $Kot 4 $no 1096126 ->"
                    naiyou(1) = "<! 0 ->５歳児。幼稚園に通っている。鼠径ヘルニアの日帰り手術を受けた。２日後に外来を受診する予定である。"
                    naiyou(2) = "<! 0 ->外来受診までの母親への指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096127 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->食　道"
                kigou(1) = "<! 2 Off ->噴　門"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->幽　門"
                kigou(3) = "<! 4 Off ->回　腸"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 127 $Kot 3 $no 1096127 ->"
                    naiyou(1) = "<! 0 ->１か月の乳児。噴水状に嘔吐している。"
                    naiyou(2) = "<! 0 ->児の消化管の狭窄部位はどれか。"
                End If
            End If

        ElseIf mm = 1096128 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->下剤を与薬する。"
                kigou(1) = "<! 2 Off ->催吐薬を与薬する。"
                ' kigou(2) is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->内視鏡で除去する。"
                kigou(3) = "<! 4 Off ->自然排泄を待つ。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 128 $Kot 3 $no 1096128 ->"
                    naiyou(1) = "<! 0 ->１歳児。４～５時間前に１０円硬貨を誤飲した疑いで来院した。胸部エックス線撮影で食道に停滞しているのが確認された。"
                    naiyou(2) = "<! 0 ->適切な処置はどれか。"
                End If
            End If

        ElseIf mm = 1096129 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->結婚するまでは職業を持つ方がよい。"
                kigou(1) = "<! 2 Off ->子どもができるまでは職業を持つ方がよい。"
                kigou(2) = "<! 3 Off ->子どもができたら職業を辞め成長後に復帰する方がよい。"
                ' Choice 4 is On, and key "4" agrees with $Kot 4.
                kigou(3) = "<! 4 On ->子どもができてもずっと職業を続ける方がよい。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 129 $Kot 4 $no 1096129 ->"
                    naiyou(1) = "<! 0 ->平成４年（１９９２年）以降の男女共同参画社会に関する世論調査で、女性が職業を持つことについて、男女ともに増加している考えはどれか。"
                End If
            End If

        ElseIf mm = 1096130 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->産前産後の休業"
                kigou(1) = "<! 2 Off ->育児休業の申出"
                kigou(2) = "<! 3 Off ->受胎調節の実地指導"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->母子健康手帳の交付"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 130 $Kot 4 $no 1096130 ->"
                    naiyou(1) = "<! 0 ->母子保健法で規定されているのはどれか。"
                End If
            End If

        ElseIf mm = 1096131 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->禁　煙"
                kigou(1) = "<! 2 Off ->有酸素運動"
                ' kigou(2) is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->カロリー制限"
                kigou(3) = "<! 4 Off ->ビタミンDの摂取"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 131 $Kot 3 $no 1096131 ->"
                    naiyou(1) = "<! 0 ->更年期女性の骨粗鬆症の予防で適切でないのはどれか。"
                End If
            End If

        ElseIf mm = 1096132 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->血色素量"
                kigou(1) = "<! 2 Off ->血小板数"
                ' Choice 3 is On, so the key is "3". $Kot 3 agrees.
                kigou(2) = "<! 3 On ->不規則抗体"
                kigou(3) = "<! 4 Off ->総ビリルビン値"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 132 $Kot 3 $no 1096132 ->"
                    naiyou(1) = "<! 0 ->血液型O型Rh（D）陰性の経産婦。夫の血液型はA型Rh（D）陽性である。"
                    naiyou(2) = "<! 0 ->妊婦の血液検査で最も留意する項目はどれか。"
                End If
            End If

        ElseIf mm = 1096133 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->妊婦体操は中止する。"
                kigou(1) = "<! 2 Off ->椅子に座る時は浅く腰かける。"
                kigou(2) = "<! 3 Off ->妊婦用ガードルの使用は避ける。"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->靴のヒールの高さを２～３cmにする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 133 $Kot 4 $no 1096133 ->"
                    naiyou(1) = "<! 0 ->妊婦の腰痛を緩和する指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096134 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->起坐位にする。"
                kigou(1) = "<! 2 Off ->酸素吸入を行う。"
                ' kigou(2) is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->左側臥位にする。"
                kigou(3) = "<! 4 Off ->血圧測定を行う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 134 $Kot 3 $no 1096134 ->"
                    naiyou(1) = "<! 0 ->妊娠３７週の妊婦。健康診査でレオポルド触診に続いて、子宮底長や腹囲の計測を受けている際に、「気分が悪くなってきました」と訴えた。"
                    naiyou(2) = "<! 0 ->最も優先するのはどれか。"
                End If
            End If

        ElseIf mm = 1096135 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->マッサージ法を指導する。"
                kigou(1) = "<! 2 Off ->産婦と一緒に呼吸法を行う。"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->安静に臥床するよう指導する。"
                kigou(3) = "<! 4 Off ->腰部の温罨法を行う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 135 $Kot 3 $no 1096135 ->"
                    naiyou(1) = "<! 0 ->分娩経過が正常な産婦の産痛緩和で適切でないのはどれか。"
                End If
            End If

        ElseIf mm = 1096136 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->母親の清拭"
                kigou(1) = "<! 2 Off ->新生児の沐浴"
                kigou(2) = "<! 3 Off ->新生児の身体計測"
                ' Choice 4 is On, giving "4", as $Kot 4 says.
                kigou(3) = "<! 4 On ->母子のスキンシップ"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 136 $Kot 4 $no 1096136 ->"
                    naiyou(1) = "<! 0 ->正期産で正常分娩した分娩直後の母子への対応で優先するのはどれか。"
                End If
            End If

        ElseIf mm = 1096137 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->左下腿の疼痛"
                kigou(1) = "<! 2 Off ->乳房緊満なし"
                kigou(2) = "<! 3 Off ->授乳時の後陣痛"
                kigou(3) = "<! 4 Off ->子宮底の高さが臍下２横指"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 137 $Kot 1 $no 1096137 ->"
                    naiyou(1) = "<! 0 ->正常分娩した産褥２日の褥婦で留意するのはどれか。"
                End If
            End If

        ElseIf mm = 1096138 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「すぐに医師に精神科の受診を相談します」"
                kigou(1) = "<! 2 Off ->「Aさんが休養できるよう面会を中止してください」"
                ' Choice 3 is On, giving "3". The capital A in these choices does not form "On".
                kigou(2) = "<! 3 On ->「Aさんの不安な気持ちを十分聞いてあげてください」"
                kigou(3) = "<! 4 Off ->「産後は神経質になってはいけないとAさんに言ってください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 138 $Kot 3 $no 1096138 ->"
                    naiyou(1) = "<! 0 ->Aさん、３０歳の初産婦。産褥３日。面会に来た夫から「妻が子育てができるか不安だと泣き出しました。どうしたらいいですか」と看護師に相談があった。"
                    naiyou(2) = "<! 0 ->夫への対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096139 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->入浴時は石けんを用いて乳頭を洗う。"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->児が欲しがるときはいつでも授乳してよい。"
                kigou(2) = "<! 3 Off ->体重増加量が３０g/日以下の場合はミルクを足す。"
                kigou(3) = "<! 4 Off ->授乳前の乳房緊満感がない場合は母乳不足である。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 139 $Kot 2 $no 1096139 ->"
                    naiyou(1) = "<! 0 ->母乳栄養を希望する褥婦の退院指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096140 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->リチウム"
                ' kigou(1) is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->ドーパミン"
                kigou(2) = "<! 3 Off ->グルタミン"
                kigou(3) = "<! 4 Off ->マグネシウム"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 140 $Kot 2 $no 1096140 ->"
                    naiyou(1) = "<! 0 ->抗精神病薬服用時の錐体外路症状に関与するのはどれか。"
                End If
            End If

        ElseIf mm = 1096141 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->何も暴れていないと伝える。"
                kigou(1) = "<! 2 Off ->食べすぎではないかと尋ねる。"
                ' Choice 3 is On, and key "3" agrees with $Kot 3.
                kigou(2) = "<! 3 On ->患者の了解を得て腹部を触診する。"
                kigou(3) = "<! 4 Off ->処方されている鎮痛剤を服薬させる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 141 $Kot 3 $no 1096141 ->"
                    naiyou(1) = "<! 0 ->妄想的な発言を繰り返す統合失調症の患者。腹部を押さえ「お腹の中で何かが暴れている」と看護師に訴えた。患者の顔色は蒼白で、発汗していた。"
                    naiyou(2) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 1096142 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, so the key is "1". $Kot 1 matches.
                kigou(0) = "<! 1 On ->意識障害である。"
                kigou(1) = "<! 2 Off ->内因性精神障害である。"
                kigou(2) = "<! 3 Off ->見当識障害を伴わない。"
                kigou(3) = "<! 4 Off ->身体疾患と関連がない。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 142 $Kot 1 $no 1096142 ->"
                    naiyou(1) = "<! 0 ->せん妄で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 1096143 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->連合弛緩"
                kigou(1) = "<! 2 Off ->観念奔逸"
                kigou(2) = "<! 3 Off ->思考途絶"
                ' kigou(3) is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->強迫観念"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 143 $Kot 4 $no 1096143 ->"
                    naiyou(1) = "<! 0 ->歩道を歩いている途中で立ち止まってしまったAさん。「ブロックの継ぎ目を踏んではいけないという考えが、頭のなかで繰り返され動けない」と言う。"
                    naiyou(2) = "<! 0 ->Aさんの症状はどれか。"
                End If
            End If

        ElseIf mm = 1096144 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->便　秘"
                ' Choice 2 is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->起立性低血圧"
                kigou(2) = "<! 3 Off ->静座不能（アカシジア）"
                kigou(3) = "<! 4 Off ->遅発性ジスキネジア"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 144 $Kot 2 $no 1096144 ->"
                    naiyou(1) = "<! 0 ->抗不安薬を服用開始直後の患者で最も注意するのはどれか。"
                End If
            End If

        ElseIf mm = 1096145 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->うつ病"
                kigou(1) = "<! 2 Off ->悪性症候群"
                kigou(2) = "<! 3 Off ->見当識障害"
                kigou(3) = "<! 4 Off ->パーキンソン症候群"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 145 $Kot 1 $no 1096145 ->"
                    naiyou(1) = "<! 0 ->電気けいれん療法の適応となるのはどれか。"
                End If
            End If

        ElseIf mm = 1096146 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->過眠症"
                kigou(1) = "<! 2 Off ->自閉症"
                kigou(2) = "<! 3 Off ->躁状態"
                ' kigou(3) is On, giving "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->薬物依存症"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 146 $Kot 4 $no 1096146 ->"
                    naiyou(1) = "<! 0 ->集団精神療法の効果が最も期待できるのはどれか。"
                End If
            End If

        ElseIf mm = 1096147 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->a、b"
                kigou(1) = "<! 2 Off ->a、d"
                kigou(2) = "<! 3 On ->b、c"
                kigou(3) = "<! 4 Off ->c、d"
                If com <> 3 Then
                    ' $Kot 3 agrees with choice 3, the On mark that stands for b and c.
                    naiyou(0) = "<! $Da 96 $am $mon 147 $Kot 3 $no 1096147 ->"
                    naiyou(1) = "<! 0 ->統合失調症で長期入院している患者。体格はやせ型で中背、活動性はやや低下している。状態が安定し退院が予定され、受け持ち看護師を中心とした支援チームが作られた。"
                    naiyou(2) = "<! 0 ->参加を求める職種で優先度の高いのはどれか。"
                    ' Statements a to d take naiyou(3) to naiyou(6). Choice 3 is On, so the key
                    ' "3" stands for b and c.
                    naiyou(3) = "<! 0 ->a.　管理栄養士"
                    naiyou(4) = "<! 0 ->b.　精神保健福祉士"
                    naiyou(5) = "<! 0 ->c.　作業療法士"
                    naiyou(6) = "<! 0 ->d.　理学療法士"
                End If
            End If

        ElseIf mm = 1096148 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->ベルト"
                kigou(1) = "<! 2 Off ->石けん"
                kigou(2) = "<! 3 Off ->歯ブラシ"
                kigou(3) = "<! 4 Off ->ロッカーの鍵"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 148 $Kot 1 $no 1096148 ->"
                    naiyou(1) = "<! 0 ->閉鎖病棟入院中の男性入院患者が、「お前はこの世からいなくなった方がいい。消えてしまえと放送で言っている」と訴え始めた。"
                    naiyou(2) = "<! 0 ->最も注意すべき持ち物はどれか。"
                End If
            End If

        ElseIf mm = 1096149 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->個人情報の有用性に配慮しつつ個人の権利利益を保護する。"
                kigou(1) = "<! 2 Off ->心神喪失等の状態で他害行為を行った者の観察を行う。"
                kigou(2) = "<! 3 Off ->国民の医療と保護を行い社会経済活動への参加を促進する。"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->精神障害者の福祉の増進及び国民の精神保健の向上を図る。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 149 $Kot 4 $no 1096149 ->"
                    naiyou(1) = "<! 0 ->精神保健及び精神障害者福祉に関する法律の目的はどれか。"
                End If
            End If

        ElseIf mm = 1096150 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->アパート"
                kigou(1) = "<! 2 Off ->福祉ホーム"
                ' kigou(2) is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->グループホーム"
                kigou(3) = "<! 4 Off ->介護老人保健施設"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $am $mon 150 $Kot 3 $no 1096150 ->"
                    naiyou(1) = "<! 0 ->５０歳の女性。うつ病で入退院を繰り返している。これまで単身生活をしていた。症状は改善したが、１人でいる不安や寂しさが強く退院に踏み切れない。"
                    naiyou(2) = "<! 0 ->適切な退院先はどれか。"
                End If
            End If

        ElseIf mm = 2096001 Then
            ' The afternoon paper begins here. Codes start with 2, the marker says $pm, and
            ' questions 1 to 30 are general questions.
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->脳波上徐波を示す。"
                ' Choice 2 is On, so the key is "2". The afternoon marker below records $Kot 2.
                kigou(1) = "<! 2 On ->骨格筋は弛緩する。"
                kigou(2) = "<! 3 Off ->心拍数は安定する。"
                kigou(3) = "<! 4 Off ->高齢になると増加する。"
                If com <> 3 Then
                    ' $pm and $mon 1 correspond to code 2096001. The leading 2 selects the
                    ' afternoon paper and the last three digits give the number.
                    naiyou(0) = "<! $Da 96 $pm $mon 1 $Kot 2 $no 2096001 ->"
                    naiyou(1) = "<! 0 ->レム睡眠で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096002 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->酸素運搬量が減少する。"
                kigou(1) = "<! 2 Off ->赤血球の寿命が短縮する。"
                kigou(2) = "<! 3 Off ->核酸の合成酸素が不足する。"
                kigou(3) = "<! 4 Off ->白血球の分化が抑制される。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 2 $Kot 1 $no 2096002 ->"
                    naiyou(1) = "<! 0 ->鉄の摂取不足によって起こるのはどれか。"
                End If
            End If

        ElseIf mm = 2096003 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->細菌性赤痢"
                kigou(1) = "<! 2 Off ->多発性硬化症"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->食道カンジダ症"
                kigou(3) = "<! 4 Off ->急性糸球体腎炎"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 3 $Kot 3 $no 2096003 ->"
                    naiyou(1) = "<! 0 ->細胞性免疫の低下で起こりやすいのはどれか。"
                End If
            End If

        ElseIf mm = 2096004 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->血圧が高い。"
                kigou(1) = "<! 2 Off ->血管壁が厚い。"
                kigou(2) = "<! 3 Off ->血中酸素分圧が高い。"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->塞栓症が起こりやすい。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 4 $Kot 4 $no 2096004 ->"
                    naiyou(1) = "<! 0 ->大動脈系と比較した肺動脈系の特徴はどれか。"
                End If
            End If

        ElseIf mm = 2096005 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, giving "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->過剰な組織液を回収する。"
                kigou(1) = "<! 2 Off ->リンパに脂肪成分は含まれない。"
                kigou(2) = "<! 3 Off ->胸管のリンパは動脈系へ直接流入する。"
                kigou(3) = "<! 4 Off ->健常成人のリンパ流量は７～１０l/日である。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 5 $Kot 1 $no 2096005 ->"
                    naiyou(1) = "<! 0 ->リンパ系で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096006 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->視神経────複視"
                ' Choice 2 is On, and key "2" matches $Kot 2. The dashes inside each choice are
                ' plain text.
                kigou(1) = "<! 2 On ->舌下神経────舌の偏位"
                kigou(2) = "<! 3 Off ->動眼神経────眼球の外転不能"
                kigou(3) = "<! 4 Off ->三叉神経────額のしわ寄せ不能"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 6 $Kot 2 $no 2096006 ->"
                    naiyou(1) = "<! 0 ->脳神経とその障害による症状との組合せで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096007 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->表在痛"
                kigou(1) = "<! 2 Off ->深部痛"
                kigou(2) = "<! 3 Off ->内臓痛"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->関連痛"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 7 $Kot 4 $no 2096007 ->"
                    naiyou(1) = "<! 0 ->心筋梗塞で左上腕内側と左肩とに痛みを感じた。"
                    ' The case and the question take two lines, so naiyou(3) stays "" and ends the
                    ' loop.
                    naiyou(2) = "<! 0 ->この痛みはどれか。"
                End If
            End If

        ElseIf mm = 2096008 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->血糖値の上昇────グルカゴン"
                kigou(1) = "<! 2 Off ->血清カリウム値の低下────アルドステロン"
                kigou(2) = "<! 3 Off ->血清コレステロール値の上昇────甲状腺ホルモン"
                ' kigou(3) is On, and key "4" agrees with $Kot 4.
                kigou(3) = "<! 4 On ->血清カルシウム値の低下────副甲状腺ホルモン"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 8 $Kot 4 $no 2096008 ->"
                    naiyou(1) = "<! 0 ->体の変化とそれによって増加するホルモンとの組合せで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096009 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->骨芽細胞は骨の吸収を行う。"
                kigou(1) = "<! 2 Off ->カルシトニンは骨破壊を促す。"
                kigou(2) = "<! 3 Off ->長管骨の成長は骨膜で行われる。"
                ' Choice 4 is On, so the key is "4", as $Kot 4 says.
                kigou(3) = "<! 4 On ->血清カルシウム値の調節に関わる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 9 $Kot 4 $no 2096009 ->"
                    naiyou(1) = "<! 0 ->骨で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096010 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->大胸筋"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->三角筋"
                kigou(2) = "<! 3 Off ->上腕二頭筋"
                kigou(3) = "<! 4 Off ->上腕三頭筋"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 10 $Kot 2 $no 2096010 ->"
                    naiyou(1) = "<! 0 ->上腕を外転させる筋肉はどれか。"
                End If
            End If

        ElseIf mm = 2096011 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, giving "1", matching $Kot 1.
                kigou(0) = "<! 1 On ->胸腔内圧は呼気時に陽圧となる。"
                kigou(1) = "<! 2 Off ->呼吸筋は主に吸気に用いられる。"
                kigou(2) = "<! 3 Off ->腹式呼吸は胸式呼吸より呼吸容積が大きい。"
                kigou(3) = "<! 4 Off ->動脈血二酸化炭素分圧の低下は呼吸運動を促進する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 11 $Kot 1 $no 2096011 ->"
                    naiyou(1) = "<! 0 ->成人の呼吸運動で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096012 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->粘　液───蛋白質の消化"
                kigou(1) = "<! 2 Off ->内因子───胃粘膜の保護"
                kigou(2) = "<! 3 Off ->ガストリン───胃液の分泌抑制"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->塩　酸───ペプシノゲンの活性化"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 12 $Kot 4 $no 2096012 ->"
                    naiyou(1) = "<! 0 ->胃粘膜からの分泌物とのその機能との組合せで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096013 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, giving "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->中心静脈圧"
                kigou(1) = "<! 2 Off ->レニン分泌量"
                kigou(2) = "<! 3 Off ->血清総蛋白量"
                kigou(3) = "<! 4 Off ->ヘモグロビン濃度"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 13 $Kot 1 $no 2096013 ->"
                    naiyou(1) = "<! 0 ->脱水で低下するのはどれか。"
                End If
            End If

        ElseIf mm = 2096014 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->精子は精細管で作られる。"
                kigou(1) = "<! 2 Off ->精索は血管と神経からなる。"
                kigou(2) = "<! 3 Off ->陰茎には軟骨様組織がある。"
                kigou(3) = "<! 4 Off ->前立腺はホルモンを分泌する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 14 $Kot 1 $no 2096014 ->"
                    naiyou(1) = "<! 0 ->男性生殖器で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096015 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->食道静脈瘤"
                kigou(1) = "<! 2 Off ->萎縮性胃炎"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->急性膵炎"
                kigou(3) = "<! 4 Off ->劇症肝炎"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 15 $Kot 3 $no 2096015 ->"
                    naiyou(1) = "<! 0 ->強い心窩部痛を起こすのはどれか。"
                End If
            End If

        ElseIf mm = 2096016 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->相加作用"
                kigou(1) = "<! 2 Off ->相乗作用"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->拮抗作用"
                kigou(3) = "<! 4 Off ->有害作用"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 16 $Kot 3 $no 2096016 ->"
                    naiyou(1) = "<! 0 ->ワルファリンとビタミンKとの関係はどれか。"
                End If
            End If

        ElseIf mm = 2096017 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, so the key is "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->塞栓症───潜水病（減圧症）"
                kigou(1) = "<! 2 Off ->充　血───静脈炎"
                kigou(2) = "<! 3 Off ->虚　血───紫斑病"
                kigou(3) = "<! 4 Off ->うっ血───動脈硬化症"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 17 $Kot 1 $no 2096017 ->"
                    naiyou(1) = "<! 0 ->循環障害とそれに関わる疾患との組合せで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096018 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->急性虫垂炎"
                kigou(1) = "<! 2 Off ->クローン病"
                kigou(2) = "<! 3 Off ->十二指腸潰瘍"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->逆流性食道炎"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 18 $Kot 4 $no 2096018 ->"
                    naiyou(1) = "<! 0 ->高齢者で発症頻度が増加するのはどれか。"
                End If
            End If

        ElseIf mm = 2096019 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->脳出血"
                kigou(1) = "<! 2 Off ->くも膜下出血"
                kigou(2) = "<! 3 Off ->急性硬膜外血腫"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->慢性硬膜下血腫"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 19 $Kot 4 $no 2096019 ->"
                    naiyou(1) = "<! 0 ->６５歳の男性。数日前から軽い頭痛があり来院した。若い頃から飲酒の習慣がある。１か月前に酔って転倒し頭を打ったと言う。高血圧の既往はない。"
                    naiyou(2) = "<! 0 ->最も考えられる疾患はどれか。"
                End If
            End If

        ElseIf mm = 2096020 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->老　化"
                ' kigou(1) is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->鼓膜穿孔"
                kigou(2) = "<! 3 Off ->騒音下での作業"
                kigou(3) = "<! 4 Off ->ストレプトマイシンの使用"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 20 $Kot 2 $no 2096020 ->"
                    naiyou(1) = "<! 0 ->伝音性難聴を起こすのはどれか。"
                End If
            End If

        ElseIf mm = 2096021 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->１秒率"
                ' Choice 2 is On, giving "2". $Kot 2 agrees.
                kigou(1) = "<! 2 On ->残気量"
                kigou(2) = "<! 3 Off ->％肺活量"
                kigou(3) = "<! 4 Off ->肺拡散能"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 21 $Kot 2 $no 2096021 ->"
                    naiyou(1) = "<! 0 ->肺気腫患者の肺機能検査で増加するのはどれか。"
                End If
            End If

        ElseIf mm = 2096022 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->早期から黄疸が出現する。"
                ' Choice 2 is On, and key "2" matches $Kot 2. The capitals in choices 3 and 4 do
                ' not form "On".
                kigou(1) = "<! 2 On ->肝硬変を併発していることが多い。"
                kigou(2) = "<! 3 Off ->特異性の高い腫瘍マーカーはCEAである。"
                kigou(3) = "<! 4 Off ->我が国ではB型肝炎ウイルスに起因するものが最も多い。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 22 $Kot 2 $no 2096022 ->"
                    naiyou(1) = "<! 0 ->肝細胞癌で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096023 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->ビリルビン"
                kigou(1) = "<! 2 Off ->アルブミン"
                ' kigou(2) is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->ヘモグロビン"
                kigou(3) = "<! 4 Off ->ウロビリノーゲン"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 23 $Kot 3 $no 2096023 ->"
                    naiyou(1) = "<! 0 ->尿潜血反応が陽性の時、尿中に存在するのはどれか。"
                End If
            End If

        ElseIf mm = 2096024 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->壮年期男性に多い。"
                kigou(1) = "<! 2 Off ->甲状腺は萎縮する。"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->自己免疫疾患である。"
                kigou(3) = "<! 4 Off ->甲状腺機能が慢性的に亢進する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 24 $Kot 3 $no 2096024 ->"
                    naiyou(1) = "<! 0 ->慢性甲状腺炎（橋本病）で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096025 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' Choice 1 is On, so the key is "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->嘔　吐"
                kigou(1) = "<! 2 Off ->下　痢"
                kigou(2) = "<! 3 Off ->腎不全"
                kigou(3) = "<! 4 Off ->飢　餓"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 25 $Kot 1 $no 2096025 ->"
                    naiyou(1) = "<! 0 ->代謝性アルカローシスになるのはどれか。"
                End If
            End If

        ElseIf mm = 2096026 Then
            midashiX = "一般問題"

            If com <> 2 Then
                ' kigou(0) is On, giving key "1". Choice 3 has a capital O, but it is not followed
                ' by "n", so InStr finds no "On" there.
                kigou(0) = "<! 1 On ->関節滑膜から病変が始まる。"
                kigou(1) = "<! 2 Off ->片側から出現し反対側に及ぶ。"
                kigou(2) = "<! 3 Off ->膝関節で起こるとO脚になる。"
                kigou(3) = "<! 4 Off ->運動すると関節のこわばりが出現する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 26 $Kot 1 $no 2096026 ->"
                    naiyou(1) = "<! 0 ->関節リウマチで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096027 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->水疱はできない。"
                kigou(1) = "<! 2 Off ->金属によるものは冬に症状が強い。"
                kigou(2) = "<! 3 Off ->スクラッチテストで原因を検索する。"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->原因物質に接触した部位に限局して起こる。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 27 $Kot 4 $no 2096027 ->"
                    naiyou(1) = "<! 0 ->アレルギー性接触皮膚炎で正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096028 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->摂食障害"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->下垂体腫瘍"
                kigou(2) = "<! 3 Off ->過剰な運動習慣"
                kigou(3) = "<! 4 Off ->頻回の子宮内膜掻爬"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 28 $Kot 2 $no 2096028 ->"
                    naiyou(1) = "<! 0 ->２８歳の女性。無月経で受診した。妊娠反応は陰性で、血中プロラクチン値の顕著な上昇が認められた。薬物は使用していない。"
                    ' These two lines are the case and the question. naiyou(3) stays "" and stops
                    ' the loop.
                    naiyou(2) = "<! 0 ->最も考えられる原因はどれか。"
                End If
            End If

        ElseIf mm = 2096029 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->個人の対人関係調整力"
                kigou(1) = "<! 2 Off ->障害者の社会復帰訓練"
                kigou(2) = "<! 3 Off ->社会福祉職の専門業務"
                ' kigou(3) is On, giving "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->社会的なつながりによる援助"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 29 $Kot 4 $no 2096029 ->"
                    naiyou(1) = "<! 0 ->ソーシャルサポートネットワークで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096030 Then
            midashiX = "一般問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->社会的自立の促進"
                kigou(1) = "<! 2 Off ->安全な暮らしの確保"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->障害者の施設への入所"
                kigou(3) = "<! 4 Off ->バリアフリー化の促進"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 30 $Kot 3 $no 2096030 ->"
                    naiyou(1) = "<! 0 ->ノーマライゼーションの考え方に含まれないのはどれか。"
                End If
            End If

        ElseIf mm = 2096031 Then
            ' From afternoon question 31 on, questions come in groups of three that share one case
            ' passage.
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->顔　色"
                kigou(1) = "<! 2 Off ->見当識"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->呼吸音"
                kigou(3) = "<! 4 Off ->排便回数"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 31 $Kot 3 $no 2096031 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096032 and 2096033, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、７０歳の女性。７２歳の夫と２人暮らしである。脳梗塞の既往と神経痛のため上肢の動きに制限がある。伝い歩きが可能である。数日微熱が続き、肺炎と診断されたため入院したが抗菌薬の治療で軽快し退院した。食事は夫の介助で摂取し、時々むせがみられる。排泄も夫の介助でトイレで行っている。"
                    naiyou(3) = "<! 0 ->訪問看護師の初回訪問時のアセスメントで最も優先されるのはどれか。"
                End If
            End If

        ElseIf mm = 2096032 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->Aさんの好む姿勢にする。"
                ' kigou(1) is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->食事時はAさんを坐位にする。"
                kigou(2) = "<! 3 Off ->嚥下する時は下顎を挙上させる。"
                kigou(3) = "<! 4 Off ->介助時はAさんの顔を横に向ける。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 32 $Kot 2 $no 2096032 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、７０歳の女性。７２歳の夫と２人暮らしである。脳梗塞の既往と神経痛のため上肢の動きに制限がある。伝い歩きが可能である。数日微熱が続き、肺炎と診断されたため入院したが抗菌薬の治療で軽快し退院した。食事は夫の介助で摂取し、時々むせがみられる。排泄も夫の介助でトイレで行っている。"
                    ' In a group's later questions, naiyou(3) holds what happened after the shared
                    ' passage, and the question moves down to naiyou(4).
                    naiyou(3) = "<! 0 ->夫はAさんの好きな食品を遠くまで行って買い求め、食事ごとに用意している。食事時は、Aさんが「起き上がるのが面倒くさい」と言うため、仰臥位のまま介助している。"
                    naiyou(4) = "<! 0 ->夫への食事介助の指導で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096033 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->社会的孤立"
                kigou(1) = "<! 2 Off ->介護量の不足"
                kigou(2) = "<! 3 Off ->家族内の不和"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->夫自身の疲労"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 33 $Kot 4 $no 2096033 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、７０歳の女性。７２歳の夫と２人暮らしである。脳梗塞の既往と神経痛のため上肢の動きに制限がある。伝い歩きが可能である。数日微熱が続き、肺炎と診断されたため入院したが抗菌薬の治療で軽快し退院した。食事は夫の介助で摂取し、時々むせがみられる。排泄も夫の介助でトイレで行っている。"
                    naiyou(3) = "<! 0 ->夫は「妻には世話になったし恩返しのつもりです」と、家事と介護の手を休めない。近県に住む娘の手伝いや訪問看護師のヘルパー導入の提案をかたくなに断り続けている。話をしていても居眠りをすることがある。"
                    naiyou(4) = "<! 0 ->夫に最も気づきを促す必要があるのはどれか。"
                End If
            End If

        ElseIf mm = 2096034 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->実母の手話の習得"
                kigou(1) = "<! 2 Off ->実母の補聴器の使用"
                kigou(2) = "<! 3 Off ->Aさんの拡声器の使用"
                ' kigou(3) is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->単語カードの補助的活用"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 34 $Kot 4 $no 2096034 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096035 and 2096036, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、５５歳の女性。身長１５５cm、体重４０kg。５７歳の夫（会社員）と７５歳の実母との３人暮らし。３年前に筋萎縮性側索硬化症と診断された。半年前より言語が不明瞭である。嚥下が徐々に困難になり半固形物を摂取、体重も減少している。寝返りはできない。尿意はあり、排泄は床上で便器を用いて行っている。日中の介護は実母、夜間は夫が行っている。"
                    naiyou(3) = "<! 0 ->Aさんは「最近話すのに時間がかかるようになり、実母は私の言うことをあまり聞いてくれない。私も話していると息が苦しくなる」と訪問看護師にとぎれとぎれに訴えた。"
                    naiyou(4) = "<! 0 ->Aさんと実母とのコミュニケーションを促すために最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096035 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' Choice 1 is On, so the key is "1". "ADL" in choice 4 contains no "On".
                kigou(0) = "<! 1 On ->肺換気量の低下"
                kigou(1) = "<! 2 Off ->経口摂取量の低下"
                kigou(2) = "<! 3 Off ->意識レベルの低下"
                kigou(3) = "<! 4 Off ->日常生活動作（ADL）の低下"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 35 $Kot 1 $no 2096035 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、５５歳の女性。身長１５５cm、体重４０kg。５７歳の夫（会社員）と７５歳の実母との３人暮らし。３年前に筋萎縮性側索硬化症と診断された。半年前より言語が不明瞭である。嚥下が徐々に困難になり半固形物を摂取、体重も減少している。寝返りはできない。尿意はあり、排泄は床上で便器を用いて行っている。日中の介護は実母、夜間は夫が行っている。"
                    naiyou(3) = "<! 0 ->３か月後、Aさんは呼吸が苦しいと訴えるようになった。以前に医師から人工呼吸器使用についての説明を受けており、Aさんはその使用を希望している。"
                    naiyou(4) = "<! 0 ->Aさんの人工呼吸器適応が検討される理由はどれか。"
                End If
            End If

        ElseIf mm = 2096036 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->介護機器"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->介護ヘルパー"
                kigou(2) = "<! 3 Off ->配食サービス"
                kigou(3) = "<! 4 Off ->緊急通報ブザー"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 36 $Kot 2 $no 2096036 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、５５歳の女性。身長１５５cm、体重４０kg。５７歳の夫（会社員）と７５歳の実母との３人暮らし。３年前に筋萎縮性側索硬化症と診断された。半年前より言語が不明瞭である。嚥下が徐々に困難になり半固形物を摂取、体重も減少している。寝返りはできない。尿意はあり、排泄は床上で便器を用いて行っている。日中の介護は実母、夜間は夫が行っている。"
                    naiyou(3) = "<! 0 ->実母は「年寄りに世話されるAも大変だろうけど、介護している私も大変。以前のように、友人とおしゃべりできるとうれしいけど」と独り言のように話す。"
                    naiyou(4) = "<! 0 ->実母が必要としている社会資源はどれか。"
                End If
            End If

        ElseIf mm = 2096037 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「庭に出るには主治医の許可が必要です」"
                ' kigou(1) is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->「庭に出る時は訪問看護師が付き添います」"
                kigou(2) = "<! 3 Off ->「転倒予防教室で訓練した後に考えましょう」"
                kigou(3) = "<! 4 Off ->「体力を消耗しますから外に出ないほうがいいですね」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 37 $Kot 2 $no 2096037 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096038 and 2096039, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、４６歳の男性。脳腫瘍で放射線治療を受け退院した。医者から本人と妻に余命半年であることが告げられた。Aさんは自宅で静かに最期を迎えたいと希望している。軽度の右片麻痺があり、トイレ歩行時は妻が介助している。日中はソファーに腰掛けて過ごすことが多い。訪問診療と訪問看護を利用している。"
                    naiyou(3) = "<! 0 ->Aさんは最近「庭の植木を見ていると気持ちが落ち着く。無理してでも少し庭に出てみたいな」と繰り返し話す。妻は「転ぶと大変だから、なるべく家の中にいましょう」と、Aさんと訪問看護師に話す。"
                    naiyou(4) = "<! 0 ->訪問看護師の対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096038 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->Aさんに入院を勧める。"
                kigou(1) = "<! 2 Off ->親類と話し合うことを勧める。"
                kigou(2) = "<! 3 Off ->医師に最終決定してもらうことを提案する。"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->Aさんの予測される状態と対処方法を説明する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 38 $Kot 4 $no 2096038 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、４６歳の男性。脳腫瘍で放射線治療を受け退院した。医者から本人と妻に余命半年であることが告げられた。Aさんは自宅で静かに最期を迎えたいと希望している。軽度の右片麻痺があり、トイレ歩行時は妻が介助している。日中はソファーに腰掛けて過ごすことが多い。訪問診療と訪問看護を利用している。"
                    naiyou(3) = "<! 0 ->Aさんは日中傾眠していることが多くなってきた。妻は「最期はどうなるのかしら。苦しむのでしょうか。今のうちにもう一度入院した方がいいんじゃないかしら」と訪問看護師に相談した。"
                    naiyou(4) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096039 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「泣いたらAさんが心配しますよ」"
                kigou(1) = "<! 2 Off ->「今のうちにAさんに謝りましょう」"
                kigou(2) = "<! 3 Off ->「そんなことは考えないほうがいいですよ」"
                ' Choice 4 is On, giving "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->「そういう気持ちになるのもよくわかります」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 39 $Kot 4 $no 2096039 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、４６歳の男性。脳腫瘍で放射線治療を受け退院した。医者から本人と妻に余命半年であることが告げられた。Aさんは自宅で静かに最期を迎えたいと希望している。軽度の右片麻痺があり、トイレ歩行時は妻が介助している。日中はソファーに腰掛けて過ごすことが多い。訪問診療と訪問看護を利用している。"
                    naiyou(3) = "<! 0 ->Aさんの意識が低下し下顎呼吸が始まった。医師から死が近いことを知らされた妻は、訪問看護師に「夫はこのまま死んでしまうのですね。私はもっと何かできたのではないかしら」と訴え涙を流している。"
                    naiyou(4) = "<! 0 ->妻にかける言葉で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096040 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->１２誘導心電図検査"
                kigou(1) = "<! 2 Off ->磁気共鳴画像検査"
                kigou(2) = "<! 3 Off ->心臓カテーテル検査"
                kigou(3) = "<! 4 Off ->胸部エックス線撮影"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 40 $Kot 1 $no 2096040 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096041 and 2096042, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->４０歳の男性。会社員。３年前の定期健康診査で徐脈を指摘されていた。３か月前から時折、めまいを感じることがあったが放置していた。本日、会社から帰宅途中に意識消失発作があり、アダムス・ストークス症候群の疑いで入院した。脈拍数３２/分、血圧１２０/８０mmHg。意識は清明。めまいを訴えている。"
                    naiyou(3) = "<! 0 ->診断のために行われる検査で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096041 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「熱が上がることがあります」"
                ' Choice 2 is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->「ドキドキするようなら教えてください」"
                kigou(2) = "<! 3 Off ->「排尿しづらくなったら教えてください」"
                kigou(3) = "<! 4 Off ->「物が二重に見えるので気をつけてください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 41 $Kot 2 $no 2096041 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->４０歳の男性。会社員。３年前の定期健康診査で徐脈を指摘されていた。３か月前から時折、めまいを感じることがあったが放置していた。本日、会社から帰宅途中に意識消失発作があり、アダムス・ストークス症候群の疑いで入院した。脈拍数３２/分、血圧１２０/８０mmHg。意識は清明。めまいを訴えている。"
                    naiyou(3) = "<! 0 ->入院時、イソプロテレノール（β刺激薬）が投与された。"
                    naiyou(4) = "<! 0 ->患者に説明する内容で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096042 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「車の運転は控えましょう」"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->「毎日脈拍を測定しましょう」"
                kigou(2) = "<! 3 Off ->「電池交換の必要はありません」"
                kigou(3) = "<! 4 Off ->「入浴時は植え込み部位がつからないようにしてください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 42 $Kot 2 $no 2096042 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->４０歳の男性。会社員。３年前の定期健康診査で徐脈を指摘されていた。３か月前から時折、めまいを感じることがあったが放置していた。本日、会社から帰宅途中に意識消失発作があり、アダムス・ストークス症候群の疑いで入院した。脈拍数３２/分、血圧１２０/８０mmHg。意識は清明。めまいを訴えている。"
                    naiyou(3) = "<! 0 ->その後、ペースメーカー植え込み術が行われた。退院後は職場復帰を希望している。"
                    naiyou(4) = "<! 0 ->生活指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096043 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->肝性昏睡"
                kigou(1) = "<! 2 Off ->敗血症性ショック"
                kigou(2) = "<! 3 Off ->ケトアシドーシス"
                ' kigou(3) is On, so the key is "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->高浸透圧性非ケトン性昏睡"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 43 $Kot 4 $no 2096043 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096044 and 2096045, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->５８歳の男性。２年前に２型糖尿病と診断されたが、週末にスポーツジムに通う以外は生活習慣を変えていなかった。数日前より歯肉の腫れのため疼痛があった。飲酒した翌朝、妻が声をかけても反応しないため、救急車で搬送された。体温３７.８℃。呼吸数２０/分、脈拍数８８/分。血圧１３８/８４mmHg。対光反射（＋）、瞳孔不同（－）、意識レベルはⅢ－１００。白血球１０,０００/μl。血糖９８６mg/dl、アンモニア５６μg/dl。CRP１３.２mg/dl。動脈血pH７.３８。血漿浸透圧３７８mOsm/l。尿ケトン体（±）。"
                    naiyou(3) = "<! 0 ->最も考えられるのはどれか。"
                End If
            End If

        ElseIf mm = 2096044 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' Choice 1 is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->「歩行運動は食後に行うのが効果的です」"
                kigou(1) = "<! 2 Off ->「脈拍数が１５０/分を超えるように運動してください」"
                kigou(2) = "<! 3 Off ->「朝の血糖値が３００mg/dl以上の時は運動量を増やしましょう」"
                kigou(3) = "<! 4 Off ->「毎日行えない場合は週末にスポーツジムでまとめて行ってください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 44 $Kot 1 $no 2096044 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->５８歳の男性。２年前に２型糖尿病と診断されたが、週末にスポーツジムに通う以外は生活習慣を変えていなかった。数日前より歯肉の腫れのため疼痛があった。飲酒した翌朝、妻が声をかけても反応しないため、救急車で搬送された。体温３７.８℃。呼吸数２０/分、脈拍数８８/分。血圧１３８/８４mmHg。対光反射（＋）、瞳孔不同（－）、意識レベルはⅢ－１００。白血球１０,０００/μl。血糖９８６mg/dl、アンモニア５６μg/dl。CRP１３.２mg/dl。動脈血pH７.３８。血漿浸透圧３７８mOsm/l。尿ケトン体（±）。"
                    naiyou(3) = "<! 0 ->ICUに入室４日後に意識が回復し、歩行も可能となり、一般病室に移った。１日１回（朝食前）使用のインスリン療法が導入され、退院に向けてインスリン自己皮下注射、自己血糖測定、食事療法および運動療法（３０分歩行）が指示された。"
                    naiyou(4) = "<! 0 ->運動療法の指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096045 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「体重が減らなければ心配ないです」"
                kigou(1) = "<! 2 Off ->「インスリン注射を中止してください」"
                kigou(2) = "<! 3 Off ->「カロリーの高いものを積極的に食べましょう」"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->「自己血糖測定の回数を増やして低血糖に注意してください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 45 $Kot 4 $no 2096045 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->５８歳の男性。２年前に２型糖尿病と診断されたが、週末にスポーツジムに通う以外は生活習慣を変えていなかった。数日前より歯肉の腫れのため疼痛があった。飲酒した翌朝、妻が声をかけても反応しないため、救急車で搬送された。体温３７.８℃。呼吸数２０/分、脈拍数８８/分。血圧１３８/８４mmHg。対光反射（＋）、瞳孔不同（－）、意識レベルはⅢ－１００。白血球１０,０００/μl。血糖９８６mg/dl、アンモニア５６μg/dl。CRP１３.２mg/dl。動脈血pH７.３８。血漿浸透圧３７８mOsm/l。尿ケトン体（±）。"
                    naiyou(3) = "<! 0 ->退院後の外来受診時に「この頃風邪をひきやすい。風邪の時にはどうしたらよいのでしょうか」と看護師に相談があった。"
                    naiyou(4) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096046 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->姉が面会に来ても会わないほうがよいと言う。"
                kigou(1) = "<! 2 Off ->他の提供者が見つかるまで待つ方法を提案する。"
                ' kigou(2) is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->自分の思いを姉に素直に話してみてはどうかと提案する。"
                kigou(3) = "<! 4 Off ->提供者が姉であったのは偶然で気を遣う必要はないと説明する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 46 $Kot 3 $no 2096046 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096047 and 2096048, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->２３歳の女性。３８.０℃の熱が１週間続いたため来院した。検査の結果、急性骨髄性白血病と診断され、化学療法後に骨髄移植を受けることになった。提供者は３歳上の姉であるが、家庭の事情で幼い頃より別々に育てられほとんど交流がない。患者は、他人同然に育った姉に骨髄を提供してもらうことを申し訳ないと気にしている。"
                    naiyou(3) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096047 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->水分を制限する。"
                kigou(1) = "<! 2 Off ->経管栄養法とする。"
                kigou(2) = "<! 3 Off ->ソフトクリームを勧める。"
                ' Choice 4 is On, giving "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->無理して食べなくてよいと話す。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 47 $Kot 4 $no 2096047 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->２３歳の女性。３８.０℃の熱が１週間続いたため来院した。検査の結果、急性骨髄性白血病と診断され、化学療法後に骨髄移植を受けることになった。提供者は３歳上の姉であるが、家庭の事情で幼い頃より別々に育てられほとんど交流がない。患者は、他人同然に育った姉に骨髄を提供してもらうことを申し訳ないと気にしている。"
                    naiyou(3) = "<! 0 ->骨髄移植後１８日、無菌室に在室している。中心静脈栄養法（IVH）施行中で、顆粒球１００/μlである。「食べると吐くので何も食べたくない」と横になっていることが多い。"
                    naiyou(4) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096048 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「皮膚を潤すには温泉浴が適しています」"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->「直射日光を浴びないように気をつけてください」"
                kigou(2) = "<! 3 Off ->「古い皮膚はボディブラシでこすり落としましょう」"
                kigou(3) = "<! 4 Off ->「皮膚症状がなくなれば免疫抑制薬は中止してください」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 48 $Kot 2 $no 2096048 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->２３歳の女性。３８.０℃の熱が１週間続いたため来院した。検査の結果、急性骨髄性白血病と診断され、化学療法後に骨髄移植を受けることになった。提供者は３歳上の姉であるが、家庭の事情で幼い頃より別々に育てられほとんど交流がない。患者は、他人同然に育った姉に骨髄を提供してもらうことを申し訳ないと気にしている。"
                    naiyou(3) = "<! 0 ->その後、退院が可能となった。慢性GVHD（移植片対宿主病）による皮膚障害のために免疫抑制薬の内服を継続している。"
                    naiyou(4) = "<! 0 ->退院時の指導として適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096049 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->耳出血"
                ' kigou(1) is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->項部硬直"
                kigou(2) = "<! 3 Off ->眼底出血"
                kigou(3) = "<! 4 Off ->髄液鼻漏"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 49 $Kot 2 $no 2096049 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096050 and 2096051, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->４８歳の男性。職場での会議中にこれまで経験したことのない頭痛におそわれ、頭を抱えるように椅子に座り込んだ。さらに、猛烈な吐き気により嘔吐した。病院に到着後、CT検査が行われた。"
                    naiyou(3) = "<! 0 ->来院時の症状・徴候として出現する可能性があるのはどれか。"
                End If
            End If

        ElseIf mm = 2096050 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' Choice 1 is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->ベッド上に臥床した全身清拭"
                kigou(1) = "<! 2 Off ->ベッドに腰掛けての全身清拭"
                kigou(2) = "<! 3 Off ->椅子を使用したシャワー浴"
                kigou(3) = "<! 4 Off ->ストレッチャーを使用したリフトバス"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 50 $Kot 1 $no 2096050 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->４８歳の男性。職場での会議中にこれまで経験したことのない頭痛におそわれ、頭を抱えるように椅子に座り込んだ。さらに、猛烈な吐き気により嘔吐した。病院に到着後、CT検査が行われた。"
                    naiyou(3) = "<! 0 ->検査後、緊急手術が予定され術前準備が開始された。妻が「だいぶ吐いたようですし、夫はきれい好きなので入浴はできませんか」と看護師に尋ねた。"
                    naiyou(4) = "<! 0 ->清潔援助の方法で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096051 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->全失語"
                kigou(1) = "<! 2 Off ->名称失語（健忘失語）"
                kigou(2) = "<! 3 Off ->ブローカ（Broca）失語"
                ' Choice 4 is On, giving "4". The Latin names in choices 3 and 4 contain no "On",
                ' so only the mark counts.
                kigou(3) = "<! 4 On ->ウェルニッケ（Wernicke）失語"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 51 $Kot 4 $no 2096051 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->４８歳の男性。職場での会議中にこれまで経験したことのない頭痛におそわれ、頭を抱えるように椅子に座り込んだ。さらに、猛烈な吐き気により嘔吐した。病院に到着後、CT検査が行われた。"
                    naiyou(3) = "<! 0 ->中大脳動脈に動脈瘤がありクリッピング手術が行われたが、患部が深く手術時間が長引いた。術後意識は回復したが、錯語が多くコミュニケーションが成立しなくなった。"
                    naiyou(4) = "<! 0 ->この男性の失語症はどれか。"
                End If
            End If

        ElseIf mm = 2096052 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->検査前の絶飲食"
                kigou(1) = "<! 2 Off ->検査中の下肢のしびれ"
                kigou(2) = "<! 3 Off ->検査直後の眠気"
                ' kigou(3) is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->検査後の血尿の増強"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 52 $Kot 4 $no 2096052 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096053 and 2096054, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、６２歳の男性。印刷工場で長年働いている。最近、肉眼的血尿が出現し泌尿器科を受診した。診察の結果、入院し精密検査を受けることになった。"
                    naiyou(3) = "<! 0 ->硬膜外麻酔下で膀胱鏡による膀胱組織の生検が予定された。"
                    naiyou(4) = "<! 0 ->最も確認する必要があるのはどれか。"
                End If
            End If

        ElseIf mm = 2096053 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「尿意は残ります」"
                kigou(1) = "<! 2 Off ->「尿の出口が二つになります」"
                kigou(2) = "<! 3 Off ->「自己導尿が必要となります」"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->「パウチの装着が必要となります」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 53 $Kot 4 $no 2096053 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、６２歳の男性。印刷工場で長年働いている。最近、肉眼的血尿が出現し泌尿器科を受診した。診察の結果、入院し精密検査を受けることになった。"
                    naiyou(3) = "<! 0 ->膀胱癌と診断され、膀胱全摘術と回腸導管造設による尿路変更術が行われることになった。"
                    naiyou(4) = "<! 0 ->術後の生活に関する説明で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096054 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->咽頭痛の有無"
                kigou(1) = "<! 2 Off ->排ガスの有無"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->排尿の量と性状"
                kigou(3) = "<! 4 Off ->脈拍数とリズム"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 54 $Kot 3 $no 2096054 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、６２歳の男性。印刷工場で長年働いている。最近、肉眼的血尿が出現し泌尿器科を受診した。診察の結果、入院し精密検査を受けることになった。"
                    naiyou(3) = "<! 0 ->退院２週後の朝、Aさんから「昨夜から３９.５℃の熱が続き、だるくて腰も痛い。食欲もないし、水も飲む気にならない」と泌尿器科外来に電話があった。"
                    naiyou(4) = "<! 0 ->確認する情報で優先度が最も高いのはどれか。"
                End If
            End If

        ElseIf mm = 2096055 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->記　憶"
                kigou(1) = "<! 2 Off ->見当識"
                ' kigou(2) is On, giving "3". $Kot 3 agrees.
                kigou(2) = "<! 3 On ->情緒・感情"
                kigou(3) = "<! 4 Off ->食　欲"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 55 $Kot 3 $no 2096055 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096056 and 2096057, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、７８歳の女性。３年前、夫が他界した後アルツハイマー病を発症し、同居家族だけでは介護が困難となり、介護老人保健施設に入所してきた。自分の部屋が分からず廊下を歩いている。食事は配膳しても箸を取らずに眺めている。午前中に家族に伴われ入所してきたことも覚えていない。職員がお茶を勧めると表情はこわばり緊張しているが「ありがとう。あなたもいかが」と話している。"
                    naiyou(3) = "<! 0 ->この時点で最も維持されているのはどれか。"
                End If
            End If

        ElseIf mm = 2096056 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->徘徊を制止する。"
                kigou(1) = "<! 2 Off ->そのまま様子をみる。"
                kigou(2) = "<! 3 Off ->屋外での散歩を促す。"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->特定の看護師が食事に付き添う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 56 $Kot 4 $no 2096056 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、７８歳の女性。３年前、夫が他界した後アルツハイマー病を発症し、同居家族だけでは介護が困難となり、介護老人保健施設に入所してきた。自分の部屋が分からず廊下を歩いている。食事は配膳しても箸を取らずに眺めている。午前中に家族に伴われ入所してきたことも覚えていない。職員がお茶を勧めると表情はこわばり緊張しているが「ありがとう。あなたもいかが」と話している。"
                    naiyou(3) = "<! 0 ->入所後３日、自分の部屋が分からず廊下の徘徊は続いている。食事中でも無言で立ち上がり歩きだしてしまう。"
                    naiyou(4) = "<! 0 ->Aさんへの対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096057 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->異食する理由を確認する。"
                kigou(1) = "<! 2 Off ->参加時はマスクを着用させる。"
                kigou(2) = "<! 3 Off ->異食しそうな時は、腕をつかんで制止する。"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->使い終わった物品は手の届かない所に片付ける。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 57 $Kot 4 $no 2096057 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、７８歳の女性。３年前、夫が他界した後アルツハイマー病を発症し、同居家族だけでは介護が困難となり、介護老人保健施設に入所してきた。自分の部屋が分からず廊下を歩いている。食事は配膳しても箸を取らずに眺めている。午前中に家族に伴われ入所してきたことも覚えていない。職員がお茶を勧めると表情はこわばり緊張しているが「ありがとう。あなたもいかが」と話している。"
                    naiyou(3) = "<! 0 ->落ち着いて座っていられるようになり、作業療法にも参加できるようになった。しかし、折り紙を口に入れたり、のりをなめたりする異食行動がみられる。"
                    naiyou(4) = "<! 0 ->最も適切な対応はどれか。"
                End If
            End If

        ElseIf mm = 2096058 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->呼吸訓練"
                kigou(1) = "<! 2 Off ->床上排泄訓練"
                kigou(2) = "<! 3 Off ->筋力強化運動"
                kigou(3) = "<! 4 Off ->関節可動域訓練"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 58 $Kot 1 $no 2096058 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096059 and 2096060, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、８５歳の女性。２か月前から食欲不振と４kgの体重減少があり来院した。胃癌と診断され手術目的で入院した。１人暮らしで日常生活は自立している。身長１４８cm、体重３８kg。中心静脈カテーテルが挿入され、３日後に全身麻酔での手術が予定されている。"
                    naiyou(3) = "<! 0 ->Aさんは「点滴の管が心配だから」とトイレ以外は臥床している。体温３６.３℃、呼吸数２０/分。夜間に時々咳嗽があるが喘鳴はない。"
                    naiyou(4) = "<! 0 ->この時期に最も適切な援助はどれか。"
                End If
            End If

        ElseIf mm = 2096059 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->心気症"
                kigou(1) = "<! 2 Off ->感情失禁"
                kigou(2) = "<! 3 Off ->うつ状態"
                ' Choice 4 is On, giving "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->術後せん妄"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 59 $Kot 4 $no 2096059 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、８５歳の女性。２か月前から食欲不振と４kgの体重減少があり来院した。胃癌と診断され手術目的で入院した。１人暮らしで日常生活は自立している。身長１４８cm、体重３８kg。中心静脈カテーテルが挿入され、３日後に全身麻酔での手術が予定されている。"
                    naiyou(3) = "<! 0 ->Aさんは幽門側胃切除術を受けた。中心静脈カテーテルの他に経鼻胃管と膀胱留置カテーテルが挿入されている。術後１日、Aさんは抜いた膀胱留置カテーテルを手に持ってベッドサイドに立っていた。「息子が泣いているから家に帰る」と寝衣を着替えようとしている。"
                    naiyou(4) = "<! 0 ->Aさんの状況はどれか。"
                End If
            End If

        ElseIf mm = 2096060 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->退院直後に１日３回食とする。"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->食事の献立例を一緒に考える。"
                kigou(2) = "<! 3 Off ->繊維質の多い食品を摂取する。"
                kigou(3) = "<! 4 Off ->食べる速さは気にしなくてよい。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 60 $Kot 2 $no 2096060 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、８５歳の女性。２か月前から食欲不振と４kgの体重減少があり来院した。胃癌と診断され手術目的で入院した。１人暮らしで日常生活は自立している。身長１４８cm、体重３８kg。中心静脈カテーテルが挿入され、３日後に全身麻酔での手術が予定されている。"
                    naiyou(3) = "<! 0 ->順調に経過し、食事は５分粥６回食になった。Aさんは５日後に退院予定だが「病院にいる間はいいけど、これからは食事を作るのが大変そう」と話している。"
                    naiyou(4) = "<! 0 ->退院時の食事指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096061 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' kigou(0) is On, giving "1", matching $Kot 1.
                kigou(0) = "<! 1 On ->輸　液"
                kigou(1) = "<! 2 Off ->経管栄養"
                kigou(2) = "<! 3 Off ->膀胱洗浄"
                kigou(3) = "<! 4 Off ->膀胱留置カテーテルの挿入"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 61 $Kot 1 $no 2096061 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096062 and 2096063, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、９２歳の男性。身長１７８cm、体重５０kg。１年前から寝たきり状態で、８２歳の妻と長男夫婦と同居している。食事はむせがあるが全介助で摂取できる。排泄は尿便意ともになく、おむつを使用している。介護は妻が１人で行っている。最近急に活気がなくなり、食事量が減少し、下痢が続いたため入院した。"
                    naiyou(3) = "<! 0 ->入院時、体温３７.６℃、脈拍数７０/分。白血球９,２００/μl。尿混濁が認められ尿臭が強い。水様便が５回/日。活気がなく食事は１/３程度しか食べていない。"
                    naiyou(4) = "<! 0 ->この時点で必要とされるのはどれか。"
                End If
            End If

        ElseIf mm = 2096062 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->睡眠状況"
                kigou(1) = "<! 2 Off ->水分摂取量"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->全身の皮膚状態"
                kigou(3) = "<! 4 Off ->下肢の関節可動域"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 62 $Kot 3 $no 2096062 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、９２歳の男性。身長１７８cm、体重５０kg。１年前から寝たきり状態で、８２歳の妻と長男夫婦と同居している。食事はむせがあるが全介助で摂取できる。排泄は尿便意ともになく、おむつを使用している。介護は妻が１人で行っている。最近急に活気がなくなり、食事量が減少し、下痢が続いたため入院した。"
                    naiyou(3) = "<! 0 ->入院時の観察で両踵部に１.５㎝大の浅い潰瘍を認めた。"
                    naiyou(4) = "<! 0 ->アセスメントで最も重要なのはどれか。"
                End If
            End If

        ElseIf mm = 2096063 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->日光浴を勧める"
                kigou(1) = "<! 2 Off ->踵部に円座をあてる。"
                ' Choice 3 is On, giving "3". $Kot 3 agrees.
                kigou(2) = "<! 3 On ->エアーマットを使用する。"
                kigou(3) = "<! 4 Off ->踵部のマッサージをする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 63 $Kot 3 $no 2096063 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、９２歳の男性。身長１７８cm、体重５０kg。１年前から寝たきり状態で、８２歳の妻と長男夫婦と同居している。食事はむせがあるが全介助で摂取できる。排泄は尿便意ともになく、おむつを使用している。介護は妻が１人で行っている。最近急に活気がなくなり、食事量が減少し、下痢が続いたため入院した。"
                    naiyou(3) = "<! 0 ->食事摂取量が増加し、踵部は表皮剥離の状態である。症状も改善し退院が予定されている。"
                    naiyou(4) = "<! 0 ->褥瘡の悪化を防ぐための妻への指導で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096064 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->知覚鈍麻"
                kigou(1) = "<! 2 Off ->関節拘縮"
                kigou(2) = "<! 3 Off ->出血量"
                kigou(3) = "<! 4 Off ->かゆみ"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 64 $Kot 1 $no 2096064 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096065 and 2096066, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aくん、８歳の男児。夕方自転車で帰宅途中に転倒し、利き腕である右肘を強打した。疼痛、腫脹があり受診。単純エックス線撮影の結果、右上腕骨顆上骨折の診断を受け入院した。"
                    naiyou(3) = "<! 0 ->上腕から手関節までシーネを装着した。"
                    naiyou(4) = "<! 0 ->観察で優先度が最も高いのはどれか。"
                End If
            End If

        ElseIf mm = 2096065 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->食事は全介助で摂取する。"
                kigou(1) = "<! 2 Off ->食べやすい流動食を提供する。"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->左手を積極的に使うようにする。"
                kigou(3) = "<! 4 Off ->右手でゆっくり食べるようにする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 65 $Kot 3 $no 2096065 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aくん、８歳の男児。夕方自転車で帰宅途中に転倒し、利き腕である右肘を強打した。疼痛、腫脹があり受診。単純エックス線撮影の結果、右上腕骨顆上骨折の診断を受け入院した。"
                    naiyou(3) = "<! 0 ->入院２日後、全身麻酔下で骨接合術が施行され、その後再び上腕から手関節までシーネを装着した。１週後にギプス固定をし、５～６週後に抜釘術を行う予定である。"
                    naiyou(4) = "<! 0 ->食事摂取の方法で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096066 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' Choice 1 is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->就寝時は右腕の下に枕を用いる。"
                kigou(1) = "<! 2 Off ->入浴はギプスがとれるまで避ける。"
                kigou(2) = "<! 3 Off ->ギプスがとれるまで自宅療養する。"
                kigou(3) = "<! 4 Off ->外出時はギプス部位を網包帯で固定する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 66 $Kot 1 $no 2096066 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aくん、８歳の男児。夕方自転車で帰宅途中に転倒し、利き腕である右肘を強打した。疼痛、腫脹があり受診。単純エックス線撮影の結果、右上腕骨顆上骨折の診断を受け入院した。"
                    naiyou(3) = "<! 0 ->術後８日に上腕から手関節までギプス固定を行い、２日後に退院することになった。"
                    naiyou(4) = "<! 0 ->指導で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096067 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' kigou(0) is On, giving "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->腹臥位の保持"
                kigou(1) = "<! 2 Off ->脊髄髄膜瘤部の乾燥"
                kigou(2) = "<! 3 Off ->下肢変形に対する予防"
                kigou(3) = "<! 4 Off ->上肢運動障害の早期発見"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 67 $Kot 1 $no 2096067 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096068 and 2096069, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->生後０日の新生児。３９週に３,２００gで出生した。胎児診断で二分脊椎が疑われていたが、腰仙部脊髄髄膜瘤と診断され手術をすることになった。"
                    naiyou(3) = "<! 0 ->手術前の看護で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096068 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' Choice 1 is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->髄膜炎"
                kigou(1) = "<! 2 Off ->悪性高熱"
                kigou(2) = "<! 3 Off ->脳ヘルニア"
                kigou(3) = "<! 4 Off ->シャント閉塞"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 68 $Kot 1 $no 2096068 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->生後０日の新生児。３９週に３,２００gで出生した。胎児診断で二分脊椎が疑われていたが、腰仙部脊髄髄膜瘤と診断され手術をすることになった。"
                    naiyou(3) = "<! 0 ->脊髄再建術と脳室腹腔短絡術（シャント術）が施行された。術後２日の体温３９.０℃。呼吸数４６/分、脈拍数１３０/分。脳圧亢進症状はない。"
                    naiyou(4) = "<! 0 ->最も考えられるのはどれか。"
                End If
            End If

        ElseIf mm = 2096069 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->導尿は朝晩２回行う。"
                ' Choice 2 is On, giving "2", matching $Kot 2.
                kigou(1) = "<! 2 On ->導尿前後に手洗いをする。"
                kigou(2) = "<! 3 Off ->カテーテルを毎回煮沸消毒する。"
                kigou(3) = "<! 4 Off ->陰部をアルコール綿で消毒する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 69 $Kot 2 $no 2096069 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->生後０日の新生児。３９週に３,２００gで出生した。胎児診断で二分脊椎が疑われていたが、腰仙部脊髄髄膜瘤と診断され手術をすることになった。"
                    naiyou(3) = "<! 0 ->その後、児は順調に回復し退院に向けて母親に導尿の指導を行うことになった。"
                    naiyou(4) = "<! 0 ->適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096070 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->６か月健康診査時の体重"
                kigou(1) = "<! 2 Off ->昨日朝の離乳食内容"
                kigou(2) = "<! 3 Off ->昨夜の睡眠時間"
                ' kigou(3) is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->最終おむつ交換時刻"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 70 $Kot 4 $no 2096070 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096071 and 2096072, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->７か月の乳児。昨日の昼から頻回に嘔吐があり、経口水分摂取が困難となった。夜から下痢を繰り返し、朝になって小児科外来に母親が連れてきた。受診時、顔色は不良で、うとうとしており刺激すると覚醒する状態であった。体重６,５００g、体温３７.０℃、呼吸数３５/分、心拍数１２９/分。腹部は平坦で弱い腸蠕動音が聴取された。"
                    naiyou(3) = "<! 0 ->母親に確認する情報で最も重要なのはどれか。"
                End If
            End If

        ElseIf mm = 2096071 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->児が使用したシーツ類は焼却する。"
                kigou(1) = "<! 2 Off ->陽圧に設定された個室に隔離する。"
                ' Choice 3 is On, giving "3". $Kot 3 agrees.
                kigou(2) = "<! 3 On ->おむつ交換時は使い捨て手袋を着用する。"
                kigou(3) = "<! 4 Off ->児と接触した看護師のロタウイルス抗原検査を行う。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 71 $Kot 3 $no 2096071 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->７か月の乳児。昨日の昼から頻回に嘔吐があり、経口水分摂取が困難となった。夜から下痢を繰り返し、朝になって小児科外来に母親が連れてきた。受診時、顔色は不良で、うとうとしており刺激すると覚醒する状態であった。体重６,５００g、体温３７.０℃、呼吸数３５/分、心拍数１２９/分。腹部は平坦で弱い腸蠕動音が聴取された。"
                    naiyou(3) = "<! 0 ->児の便中ロタウイルス抗原が陽性で、入院することになった。"
                    naiyou(4) = "<! 0 ->院内感染防止のために必要な対策はどれか。"
                End If
            End If

        ElseIf mm = 2096072 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->絶飲食にする。"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->殿部浴を行う。"
                kigou(2) = "<! 3 Off ->抗真菌剤を塗布する。"
                kigou(3) = "<! 4 Off ->紙おむつから布おむつに変更する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 72 $Kot 2 $no 2096072 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->７か月の乳児。昨日の昼から頻回に嘔吐があり、経口水分摂取が困難となった。夜から下痢を繰り返し、朝になって小児科外来に母親が連れてきた。受診時、顔色は不良で、うとうとしており刺激すると覚醒する状態であった。体重６,５００g、体温３７.０℃、呼吸数３５/分、心拍数１２９/分。腹部は平坦で弱い腸蠕動音が聴取された。"
                    naiyou(3) = "<! 0 ->入院後嘔吐は改善したが、下痢は続き殿部に発赤とびらんが出現した。"
                    naiyou(4) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096073 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->妊娠貧血"
                kigou(1) = "<! 2 Off ->妊娠糖尿病"
                ' kigou(2) is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->過剰な体重増加"
                kigou(3) = "<! 4 Off ->妊娠高血圧症候群"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 73 $Kot 3 $no 2096073 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096074 and 2096075, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、２８歳の初産婦。妊娠２６週２日。事務の仕事をしている。身長１５４cm、非妊時体重５１kg。健康診査時、体重５９kg（２週前から２.５kgの増加）。子宮底長２３cm、腹囲７８cm。血圧１２８/８０mmHg。尿蛋白（－）、尿糖（±）。浮腫（－）。Hb１１.２g/dl、Ht３４.０％。"
                    naiyou(3) = "<! 0 ->妊娠経過のアセスメント結果で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096074 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->a、b"
                kigou(1) = "<! 2 On ->a、d"
                kigou(2) = "<! 3 Off ->b、c"
                kigou(3) = "<! 4 Off ->c、d"
                If com <> 3 Then
                    ' $Kot 2 agrees with choice 2, the On mark that stands for a and d.
                    naiyou(0) = "<! $Da 96 $pm $mon 74 $Kot 2 $no 2096074 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、２８歳の初産婦。妊娠２６週２日。事務の仕事をしている。身長１５４cm、非妊時体重５１kg。健康診査時、体重５９kg（２週前から２.５kgの増加）。子宮底長２３cm、腹囲７８cm。血圧１２８/８０mmHg。尿蛋白（－）、尿糖（±）。浮腫（－）。Hb１１.２g/dl、Ht３４.０％。"
                    naiyou(3) = "<! 0 ->健康診査後、「今日も有給休暇を取ってきました。お腹が大きくなり、毎日電車通勤で立ちっぱなしなのでとても疲れます」と話している。"
                    naiyou(4) = "<! 0 ->Aさんがこの時点で取得できるのはどれか。"
                    ' Statements a to d run to naiyou(8), leaving slot 9 empty. Choice 2 is On, so
                    ' the key "2" stands for a and d.
                    naiyou(5) = "<! 0 ->a.　時差出勤"
                    naiyou(6) = "<! 0 ->b.　産前休暇"
                    naiyou(7) = "<! 0 ->c.　勤務時間の短縮"
                    naiyou(8) = "<! 0 ->d.　勤務時間内での妊婦健康診査の受診"
                End If
            End If

        ElseIf mm = 2096075 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->体重を減らす。"
                kigou(1) = "<! 2 Off ->下肢の冷罨法を行う。"
                kigou(2) = "<! 3 Off ->終日安静臥床で過ごす。"
                ' Choice 4 is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->弾性ストッキングを着用する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 75 $Kot 4 $no 2096075 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、２８歳の初産婦。妊娠２６週２日。事務の仕事をしている。身長１５４cm、非妊時体重５１kg。健康診査時、体重５９kg（２週前から２.５kgの増加）。子宮底長２３cm、腹囲７８cm。血圧１２８/８０mmHg。尿蛋白（－）、尿糖（±）。浮腫（－）。Hb１１.２g/dl、Ht３４.０％。"
                    naiyou(3) = "<! 0 ->妊娠３３週０日。健康診査の結果、体重６１kg、子宮底長２９cm、腹囲８５cm。血圧１２０/７６mmHg。尿蛋白（－）、尿糖（－）。浮腫（±）。Aさんは「膝の裏の血管が膨らんで青く浮き出てきました。夕方になると足がとてもだるくなります」と言う。"
                    naiyou(4) = "<! 0 ->Aさんに必要なのはどれか。"
                End If
            End If

        ElseIf mm = 2096076 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->産婦の呼吸音を聴診する。"
                kigou(1) = "<! 2 Off ->病棟内は車いすで移動する。"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->左臍棘線上で胎児心拍数を測定する。"
                kigou(3) = "<! 4 Off ->病院食以外は摂取しないように指導する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 76 $Kot 3 $no 2096076 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096077 and 2096078, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->３４歳の１回経産婦。妊娠４２週０日。前回は正常分娩で、既往歴はない。誘発分娩目的で午前９時に入院した。入院時の診察所見は、子宮底長３２cm、腹囲８６cm。第１頭位、子宮口３cm開大、血圧１２４/７６mmHg。尿蛋白（－）、尿糖（－）。"
                    naiyou(3) = "<! 0 ->入院時の対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096077 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->排尿量"
                kigou(1) = "<! 2 Off ->産痛の部位"
                kigou(2) = "<! 3 Off ->食事摂取状況"
                ' kigou(3) is On, and key "4" matches $Kot 4.
                kigou(3) = "<! 4 On ->陣痛の周期と強さ"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 77 $Kot 4 $no 2096077 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->３４歳の１回経産婦。妊娠４２週０日。前回は正常分娩で、既往歴はない。誘発分娩目的で午前９時に入院した。入院時の診察所見は、子宮底長３２cm、腹囲８６cm。第１頭位、子宮口３cm開大、血圧１２４/７６mmHg。尿蛋白（－）、尿糖（－）。"
                    naiyou(3) = "<! 0 ->午前１０時より点滴静脈内注射による子宮収縮薬の投与が開始された。午前１１時３０分、産婦は「だいぶ痛くなってきました」と言っている。胎児心拍に異常はない。"
                    naiyou(4) = "<! 0 ->最優先して観察するのはどれか。"
                End If
            End If

        ElseIf mm = 2096078 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->導尿を行う。"
                kigou(1) = "<! 2 Off ->頭部を挙上する。"
                kigou(2) = "<! 3 Off ->下腹部を温罨法する。"
                ' Choice 4 is On, giving "4". $Kot 4 agrees.
                kigou(3) = "<! 4 On ->子宮底をマッサージする。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 78 $Kot 4 $no 2096078 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->３４歳の１回経産婦。妊娠４２週０日。前回は正常分娩で、既往歴はない。誘発分娩目的で午前９時に入院した。入院時の診察所見は、子宮底長３２cm、腹囲８６cm。第１頭位、子宮口３cm開大、血圧１２４/７６mmHg。尿蛋白（－）、尿糖（－）。"
                    naiyou(3) = "<! 0 ->午後２時４５分、３,１００gの女児を分娩し帰室した。午後６時、子宮底は臍高でやや軟らかく、血性悪露中等量、後陣痛を軽度訴えている。"
                    naiyou(4) = "<! 0 ->対応で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096079 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->破水の有無"
                kigou(1) = "<! 2 Off ->産婦の体重"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->最終飲食の時間"
                kigou(3) = "<! 4 Off ->手術時の夫立ち会いの有無"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 79 $Kot 3 $no 2096079 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096080 and 2096081, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->２８歳の初産婦。妊娠３６週５日。規則的な陣痛発来があり来院した。入院時診察では、子宮底長３１cm、腹囲８５cm。血圧１３０/７４mmHg。尿蛋白（±）、尿糖（－）。分娩監視装置を４０分装着した結果、５～６分間欠の陣痛がみられ、胎児心拍数基線は１３０bpmであった。"
                    naiyou(3) = "<! 0 ->その後、胎児心拍モニタリングで高度な変動一過性徐脈が頻発したため、帝王切開術が行われることになった。"
                    naiyou(4) = "<! 0 ->最優先に確認すべきことはどれか。"
                End If
            End If

        ElseIf mm = 2096080 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' kigou(0) is On, giving "1", matching $Kot 1.
                kigou(0) = "<! 1 On ->体位変換を行う。"
                kigou(1) = "<! 2 Off ->水分摂取を促す。"
                kigou(2) = "<! 3 Off ->授乳を開始する。"
                kigou(3) = "<! 4 Off ->尿量を医師に報告する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 80 $Kot 1 $no 2096080 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->２８歳の初産婦。妊娠３６週５日。規則的な陣痛発来があり来院した。入院時診察では、子宮底長３１cm、腹囲８５cm。血圧１３０/７４mmHg。尿蛋白（±）、尿糖（－）。分娩監視装置を４０分装着した結果、５～６分間欠の陣痛がみられ、胎児心拍数基線は１３０bpmであった。"
                    naiyou(3) = "<! 0 ->帝王切開術後４時間。体温３７.５℃。呼吸数１８/分、脈拍数７４/分。血圧１２８/７４mmHg。尿流出量７０ml/時。経皮的動脈血酸素飽和度（SpO２)９７％。子宮底の高さ臍上１指、血性悪露少量流出。創部痛がみられる。"
                    naiyou(4) = "<! 0 ->この状態で最優先されるのはどれか。"
                End If
            End If

        ElseIf mm = 2096081 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->光線療法の準備をする。"
                kigou(1) = "<! 2 Off ->経鼻胃管で母乳を与える。"
                ' Choice 3 is On, and key "3" matches $Kot 3.
                kigou(2) = "<! 3 On ->コットへの移床準備を行う。"
                kigou(3) = "<! 4 Off ->２４時間明るい環境を維持する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 81 $Kot 3 $no 2096081 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->２８歳の初産婦。妊娠３６週５日。規則的な陣痛発来があり来院した。入院時診察では、子宮底長３１cm、腹囲８５cm。血圧１３０/７４mmHg。尿蛋白（±）、尿糖（－）。分娩監視装置を４０分装着した結果、５～６分間欠の陣痛がみられ、胎児心拍数基線は１３０bpmであった。"
                    naiyou(3) = "<! 0 ->出生した新生児は２,６００g。アプガースコアは１分後８点。出生直後から多呼吸がみられたため、保育器に収容された。生後２日、体重２,４７０g、体温３７.０℃。呼吸数４２/分、心拍数１３２/分。チアノーゼはない。総ビリルビン値５.０mg/dl、頭部に黄染がみられる。四肢の動きは活発である。"
                    naiyou(4) = "<! 0 ->対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096082 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->腹　痛"
                ' Choice 2 is On, giving "2". $Kot 2 agrees.
                kigou(1) = "<! 2 On ->不　安"
                kigou(2) = "<! 3 Off ->不　眠"
                kigou(3) = "<! 4 Off ->拒　食"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 82 $Kot 2 $no 2096082 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096083 and 2096084, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->２９歳の男性。会社員。自宅で両親と同居。家族関係は良い。３か月前に業務が変わり、残業が増えた。１か月前から「仕事がつらい」と言うようになった。その頃から、胃部不快、食欲不振、全身倦怠感、不眠が出現した。内科を受診したところ、精神科の受診も勧められた。精神科では抗不安薬と睡眠薬とが処方された。内科で上部消化管内視鏡検査の予約をして帰宅したが、３日後「症状が良くならないし、どうしたらよいかわからない。考えると息が苦しくなって座り込んでしまう」と訴えて再受診し、精神科病院の開放病棟に任意入院した。"
                    naiyou(3) = "<! 0 ->患者は、心配そうな表情で「どうしたらいいんだろう」と看護師に訴えた。"
                    naiyou(4) = "<! 0 ->患者の訴えで最も強い苦痛はどれか。"
                End If
            End If

        ElseIf mm = 2096083 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' kigou(0) is On, and key "1" matches $Kot 1.
                kigou(0) = "<! 1 On ->心身症"
                kigou(1) = "<! 2 Off ->常動症"
                kigou(2) = "<! 3 Off ->摂食障害"
                kigou(3) = "<! 4 Off ->行為障害"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 83 $Kot 1 $no 2096083 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->２９歳の男性。会社員。自宅で両親と同居。家族関係は良い。３か月前に業務が変わり、残業が増えた。１か月前から「仕事がつらい」と言うようになった。その頃から、胃部不快、食欲不振、全身倦怠感、不眠が出現した。内科を受診したところ、精神科の受診も勧められた。精神科では抗不安薬と睡眠薬とが処方された。内科で上部消化管内視鏡検査の予約をして帰宅したが、３日後「症状が良くならないし、どうしたらよいかわからない。考えると息が苦しくなって座り込んでしまう」と訴えて再受診し、精神科病院の開放病棟に任意入院した。"
                    naiyou(3) = "<! 0 ->内視鏡検査の結果、十二指腸潰瘍と診断された。"
                    naiyou(4) = "<! 0 ->患者の状態はどれか。"
                End If
            End If

        ElseIf mm = 2096084 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「寝具について考えましょう」"
                kigou(1) = "<! 2 Off ->「転居について考えましょう」"
                ' Choice 3 is On, giving "3", matching $Kot 3.
                kigou(2) = "<! 3 On ->「適度な仕事量について考えましょう」"
                kigou(3) = "<! 4 Off ->「食事量を増やすことを考えましょう」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 84 $Kot 3 $no 2096084 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->２９歳の男性。会社員。自宅で両親と同居。家族関係は良い。３か月前に業務が変わり、残業が増えた。１か月前から「仕事がつらい」と言うようになった。その頃から、胃部不快、食欲不振、全身倦怠感、不眠が出現した。内科を受診したところ、精神科の受診も勧められた。精神科では抗不安薬と睡眠薬とが処方された。内科で上部消化管内視鏡検査の予約をして帰宅したが、３日後「症状が良くならないし、どうしたらよいかわからない。考えると息が苦しくなって座り込んでしまう」と訴えて再受診し、精神科病院の開放病棟に任意入院した。"
                    naiyou(3) = "<! 0 ->入院５日、患者は「だいぶ調子が良くなりました。退院したら生活変えなくちゃいけませんよね。何を変えたらいいでしょう」と看護師に質問した。"
                    naiyou(4) = "<! 0 ->最も適切な対応はどれか。"
                End If
            End If

        ElseIf mm = 2096085 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->躁状態"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->うつ状態"
                kigou(2) = "<! 3 Off ->せん妄状態"
                kigou(3) = "<! 4 Off ->幻覚・妄想状態"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 85 $Kot 2 $no 2096085 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096086 and 2096087, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->Aさん、４６歳の男性。体型はやせ型。会社員で営業部門の担当である。最近になり帰宅後も仕事関係のメールのやり取りに追われ、深夜まで仕事をする日々が続いた。「体の疲れがとれず、寝つきが悪く、やっと眠っても２時間程度で目が覚めてしまう。眠らなくてはと思うが、起き上がってパソコンに向かってしまう。食事をしても味がせず、頑張って仕事をしても自分の存在が全く意味がないように感じる」と話す。体重が１か月で３kg減少したため、心配した妻に伴われ受診した。"
                    naiyou(3) = "<! 0 ->Aさんのアセスメントで正しいのはどれか。"
                End If
            End If

        ElseIf mm = 2096086 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「３～６時間で効果が現れます」"
                kigou(1) = "<! 2 Off ->「１２～２４時間で効果が現れます」"
                ' kigou(2) is On, giving "3". $Kot 3 agrees.
                kigou(2) = "<! 3 On ->「１～２週間で効果が現れます」"
                kigou(3) = "<! 4 Off ->「１～２か月で効果が現れます」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 86 $Kot 3 $no 2096086 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、４６歳の男性。体型はやせ型。会社員で営業部門の担当である。最近になり帰宅後も仕事関係のメールのやり取りに追われ、深夜まで仕事をする日々が続いた。「体の疲れがとれず、寝つきが悪く、やっと眠っても２時間程度で目が覚めてしまう。眠らなくてはと思うが、起き上がってパソコンに向かってしまう。食事をしても味がせず、頑張って仕事をしても自分の存在が全く意味がないように感じる」と話す。体重が１か月で３kg減少したため、心配した妻に伴われ受診した。"
                    naiyou(3) = "<! 0 ->Aさんに選択的セロトニン再取り込み阻害薬（SSRI）が処方された。妻は「このお薬は、ふつうはどれ位で効くのでしょうか」と看護師に質問した。"
                    naiyou(4) = "<! 0 ->妻への説明で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096087 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->電話で状態を伝えた。"
                ' Choice 2 is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->質問には答えられないと伝えた。"
                kigou(2) = "<! 3 Off ->家族に直接尋ねるように伝えた。"
                kigou(3) = "<! 4 Off ->担当医の許可を得ないと話せないと伝えた。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 87 $Kot 2 $no 2096087 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->Aさん、４６歳の男性。体型はやせ型。会社員で営業部門の担当である。最近になり帰宅後も仕事関係のメールのやり取りに追われ、深夜まで仕事をする日々が続いた。「体の疲れがとれず、寝つきが悪く、やっと眠っても２時間程度で目が覚めてしまう。眠らなくてはと思うが、起き上がってパソコンに向かってしまう。食事をしても味がせず、頑張って仕事をしても自分の存在が全く意味がないように感じる」と話す。体重が１か月で３kg減少したため、心配した妻に伴われ受診した。"
                    naiyou(3) = "<! 0 ->Aさんが受診した翌日、会社の上司から「本人から受診したことを聞いたが、勤務体制を考える上で参考にしたいのでAさんの状態を教えてほしい」という電話があった。"
                    naiyou(4) = "<! 0 ->電話を受けた看護師の対応で適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096088 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->「きちんと薬を飲んでください」"
                kigou(1) = "<! 2 Off ->「何で薬を飲まないのですか」"
                kigou(2) = "<! 3 Off ->「薬を飲んだか確認させてください」"
                ' Choice 4 is On, giving "4", matching $Kot 4.
                kigou(3) = "<! 4 On ->「薬を飲むと具合が悪くなるのですか」"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 88 $Kot 4 $no 2096088 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This passage is repeated in 2096089 and 2096090, so all three copies have to
                    ' be changed together.
                    naiyou(2) = "<! 0 ->５４歳の女性。統合失調症により外来治療中であったが、幻覚妄想状態が悪化したため入院した。入院後２か月が経過し状態は安定してきた。最近、担当看護師に「何でいつも私だけがあなたに薬のことばかり言われなければならないの。薬はもう嫌よ。あなたが私を悪くさせているのよ」と被害的な発言をするようになった。"
                    naiyou(3) = "<! 0 ->患者への最初の声かけで適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096089 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                kigou(0) = "<! 1 Off ->水薬を食物に混入して投与する。"
                ' kigou(1) is On, and key "2" matches $Kot 2.
                kigou(1) = "<! 2 On ->患者が錠剤を嚥下するまで見守る。"
                kigou(2) = "<! 3 Off ->患者に服薬を自己管理するよう勧める。"
                kigou(3) = "<! 4 Off ->薬剤師から服薬指導を受けるよう勧める。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 89 $Kot 2 $no 2096089 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->５４歳の女性。統合失調症により外来治療中であったが、幻覚妄想状態が悪化したため入院した。入院後２か月が経過し状態は安定してきた。最近、担当看護師に「何でいつも私だけがあなたに薬のことばかり言われなければならないの。薬はもう嫌よ。あなたが私を悪くさせているのよ」と被害的な発言をするようになった。"
                    naiyou(3) = "<! 0 ->患者は服薬後すぐにトイレに行き、舌下に隠した錠剤を吐き出すようになった。精神症状の悪化は服薬できていないことが一因であると考えられた。"
                    naiyou(4) = "<! 0 ->患者の服薬への援助で最も適切なのはどれか。"
                End If
            End If

        ElseIf mm = 2096090 Then
            midashiX = "状況設定問題"

            If com <> 2 Then
                ' Choice 1 is On, giving "1". $Kot 1 agrees.
                kigou(0) = "<! 1 On ->服薬教室への参加を勧める。"
                kigou(1) = "<! 2 Off ->服薬の確認を厳重にする。"
                kigou(2) = "<! 3 Off ->被害妄想の有無を確認する。"
                kigou(3) = "<! 4 Off ->持続性製剤（デポ剤）使用を検討する。"
                If com <> 3 Then
                    naiyou(0) = "<! $Da 96 $pm $mon 90 $Kot 1 $no 2096090 ->"
                    naiyou(1) = "<! 0 ->次の文を読み、答えよ。"
                    naiyou(2) = "<! 0 ->５４歳の女性。統合失調症により外来治療中であったが、幻覚妄想状態が悪化したため入院した。入院後２か月が経過し状態は安定してきた。最近、担当看護師に「何でいつも私だけがあなたに薬のことばかり言われなければならないの。薬はもう嫌よ。あなたが私を悪くさせているのよ」と被害的な発言をするようになった。"
                    naiyou(3) = "<! 0 ->患者は服薬を継続するようになり、精神状態が安定してきた。担当看護師に「あの時はすみませんでした。あなたは何も悪くなかったのにあんなことを言ってしまって」と話すようになった。"
                    naiyou(4) = "<! 0 ->患者への援助で適切なのはどれか。"
                End If
            End If
        End If

        ' The heading is copied out now because midashiX is reused below as the page buffer. In
        ' mode 2 this copy is the return value.
        St_kaisetu = midashiX
        '==================================================
        '   解答をセットする
        '==================================================
        If com <> 2 Then
            '--------------------------------------------------
            Dim St_kotae As String
            ' This must start empty, because the test after the first pass uses an empty result to
            ' decide whether to try the second token.
            St_kotae = ""

            ' St2 is the token the loop looks for. It is set to the first-pass token just below
            ' and changed at most once.
            Dim St2 As String
            ' The first pass looks for the substring "On". "Off" contains no "On", so Off choices
            ' are never counted.
            St2 = "On"
            ' lp receives InStr's 1-based position, or 0 when the token is absent, and only lp > 0
            ' is ever tested. It is reused after the key block for the $oi test.
            Dim lp As Long
            ' The loop makes at most two passes. Marks of Off, On, Off, Off give "2" and leave
            ' after the first pass. Several On marks join in choice order, so choices 2 and 4 give
            ' "24".
            Do
                ' InStr scans the whole choice string, visible text included. A choice whose own
                ' text contained "On" would be counted as correct along with the marked one.
                lp = InStr(kigou(0), St2)
                ' InStr takes the text first and the token second, so this finds St2 inside
                ' kigou(0). A slot holding "" yields 0 and adds no digit.
                If lp > 0 Then
                    ' Digits are appended as text in slot order, so the key's digits always come
                    ' out ascending, for example "24" rather than "42".
                    St_kotae = St_kotae & "1"
                End If

                lp = InStr(kigou(1), St2)
                If lp > 0 Then
                    St_kotae = St_kotae & "2"
                End If

                lp = InStr(kigou(2), St2)
                If lp > 0 Then
                    St_kotae = St_kotae & "3"
                End If

                lp = InStr(kigou(3), St2)
                If lp > 0 Then
                    St_kotae = St_kotae & "4"
                End If

                ' Slot 4 holds a fifth choice if one is set. Its mark adds the digit 5.
                lp = InStr(kigou(4), St2)
                ' Every branch above leaves kigou(4) at the "" set at the top, so for these
                ' questions this test never adds a 5.
                If lp > 0 Then
                    St_kotae = St_kotae & "5"
                End If

                ' The second pass always ends the loop and appends "Or", even if no digit was
                ' found. So a question with no On or oNOr mark, or an mm that matched no branch,
                ' gives the key "Or".
                If St2 = "oNOr" Then
                    St_kotae = St_kotae & "Or"
                    ' Exiting here skips the non-empty test below, so the second pass ends the
                    ' loop even when it found nothing.
                    Exit Do
                End If

                ' Any On found on the first pass ends the search here, so the second token is only
                ' tried when no choice is marked On.
                If St_kotae <> "" Then
                    ' At this point the second pass has not run, so a non-empty key holds only
                    ' first-pass digits and never "Or".
                    Exit Do
                End If
                ' This is the second-pass token. Choices carrying it add their digits followed by
                ' "Or". For example, choices 1 and 3 marked this way give "13Or".
                St2 = "oNOr"
            Loop

            ' In mode 3 this key is the return value.
            St_kaisetu = St_kotae
            ' The key is stored in every mode except 2, because mode 2 never reaches this block.
            Siken_Kotae = St_kotae
            '--------------------
            '   記録用　問題
            '--------------------
            If com <> 3 Then
                ' The record marker line goes before the html tag. For an mm that matched no
                ' branch it is an empty line, and the page that follows has no question lines and
                ' an empty list.
                midashiX = naiyou(0) & vbCrLf
                ' The html, head and body tags follow the marker line, so the marker sits before
                ' the document element, where a browser also reads "<!" up to ">" as a comment.
                midashiX = midashiX & "<html><head><title></title></head><body>" & vbCrLf
                ' @ is written where a double quote belongs, so the literals need no doubled
                ' quotes. Every @ is converted at the end.
                midashiX = midashiX & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
                ' The style block sits inside the body after the font and p tags. Its rule sets
                ' the body's line height to 150% of the font size, and the <!-- --> wrapper hides
                ' the rule text from readers that do not apply styles.
                midashiX = midashiX & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf

                ' Printing stops at the first empty line, so question lines must be filled without
                ' gaps. Anything after a gap is not printed.
                For ip = 1 To 9
                    If naiyou(ip) = "" Then
                        Exit For
                    End If
                    ' Each line is indented with a full-width space and followed by <BR>. The
                    ' hidden marker at its start stays in the output.
                    midashiX = midashiX & "　" & naiyou(ip) & vbCrLf
                    midashiX = midashiX & "<BR>" & vbCrLf
                Next

                ' The layout is chosen from the first choice only. If kigou(0) carries $oi, every
                ' choice uses the picture layout; otherwise all go into an ordered list.
                lp = InStr(kigou(0), "$oi")
                ' A kigou(0) of "" also gives 0 here, so an mm that matched no branch takes the
                ' list layout.
                If lp = 0 Then
                    ' The ordered list numbers the choices itself, so the choice text carries no
                    ' digits of its own.
                    midashiX = midashiX & "<ol>" & vbCrLf
                    ' The loop stops at the first empty slot, normally after the four choices in
                    ' slots 0 to 3.
                    For ip = 0 To 5
                        If kigou(ip) = "" Then
                            Exit For
                        End If
                        ' Each item starts with a full-width space and then the choice's hidden
                        ' marker, so the browser shows the list number, the space and the text
                        ' after "->".
                        midashiX = midashiX & "<li>　" & kigou(ip) & vbCrLf
                    Next
                    ' The list is closed even when no item was written, which happens when
                    ' kigou(0) is "".
                    midashiX = midashiX & "</ol>" & vbCrLf
                Else
                    ' In the picture layout the choice numbers are written out by hand, because no
                    ' list element wraps the choices.
                    midashiX = midashiX & "<BR>" & vbCrLf
                    ' ip is a Long, and Option Strict Off lets ip + 1 pass to Mid below where a
                    ' position is expected. Mid past the end of "12345" returns "", so a choice in
                    ' slot 5 would get no digit; no branch fills that slot.
                    For ip = 0 To 5
                        If kigou(ip) = "" Then
                            Exit For
                        End If
                        ' Mid takes one digit by position. For example, ip = 2 takes character 3
                        ' of "12345", so the third choice is headed "3.".
                        midashiX = midashiX & Mid("12345", ip + 1, 1) & ".　<BR>" & vbCrLf
                        ' clear=all starts the next output below any floated content, so the
                        ' following number begins on its own line.
                        midashiX = midashiX & kigou(ip) & " <BR clear=@all@><BR>" & vbCrLf
                    Next
                End If
                ' A last line holding a full-width space after a <BR> separates the choices from
                ' the closing tags.
                midashiX = midashiX & "<BR>　" & vbCrLf
                ' The closing tags mirror the opening order: p, then B, then font, followed by
                ' body and html.
                midashiX = midashiX & "</p></B></font></body></html>" & vbCrLf

                ' With a working directory of C:\Kango, "$oi\096\096am022_0.jpg" becomes
                ' "C:\Kango\096\096am022_0.jpg". $oi markers in question lines are converted as
                ' well as those in choices.
                midashiX = Replace(midashiX, "$oi", path_oi)
                ' This runs on the finished page. Every @ anywhere turns into a double quote,
                ' including any in question text or in the working-directory path.
                midashiX = Replace(midashiX, "@", Chr(34))
                '------------------------------------------------------------------

                St_kaisetu = midashiX
                ' Only the full-page mode stores the page. Modes 2 and 3 leave Siken_naiyo as it
                ' was.
                Siken_naiyo = midashiX
            End If
        End If

        ' This is the only exit. It returns the heading in mode 2, the answer key in mode 3, and
        ' the finished HTML page in any other mode.
        c_096_kango_kokusi = St_kaisetu
    End Function
End Module
