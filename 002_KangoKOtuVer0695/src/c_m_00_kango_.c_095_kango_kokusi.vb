' Serves a fixed bank of four-choice questions from one If/ElseIf chain, keyed by the number mm:
' keys 1095001 to 1095150 carry the $am header and keys 2095001 to 2095090 carry the $pm header.
' The matching branch fills moj with a section name, mon with tagged choice strings and Tyu with a
' header and stem lines, and skips any array that com does not need. After the chain, a
' case-sensitive scan of the choice tags turns the On marks into a digit string. Unless com asks
' for less, the stem and choices are then wrapped in an HTML page. That page goes through two
' whole-text substitutions in a fixed order, $oi to the current directory and then @ to a double
' quote, before it is returned and copied into c_m_01_kaigo.Siken_naiyo.
Partial Module c_m_00_kango_

    ''' <summary>
    ''' Looks up one question of the 95th exam by mm and returns text chosen by com. With com = 2
    ''' only the section name comes back, or "?" when mm matches no branch. With com = 3 the return
    ''' is the string of correct choice numbers, which is also stored in c_m_01_kaigo.Siken_Kotae.
    ''' Any other com returns a full HTML page, stores it in c_m_01_kaigo.Siken_naiyo, and sets
    ''' Siken_Kotae as well.
    ''' </summary>
    Public Function c_095_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' VB applies the trailing As String to every name in the list, so all three are strings.
        ' moj first holds the section name and is later reused as the buffer for the HTML page.
        Dim moj, moj1, moj2 As String
        ' cur has three jobs in turn: index of the clearing loop, the InStr position in the answer
        ' scan, and finally the image-layout test and loop index when the page is built. Each use
        ' assigns it before reading it, so no value carries over from one job to the next.
        Dim cur As Long
        ' mon(5) and Tyu(9) are String arrays with upper bounds 5 and 9, giving 6 and 10 slots.
        ' The choices go in mon(0) to mon(3). The answer scan reads mon(0) to mon(4), and the page
        ' loops read mon(0) to mon(5). Tyu(0) holds the header tag and Tyu(1) onward the stem
        ' lines.
        Dim mon(5), Tyu(9), path_oi As String

        ' Read on every call. Every $oi in an image path is replaced by this directory, so figures
        ' resolve against the process working directory at the moment of the call, not a fixed
        ' path.
        path_oi = System.IO.Directory.GetCurrentDirectory()
        ' Fallback return value. It survives only when com = 2 and mm matches none of the
        ' branches.
        c_095_kango_kokusi = "?"
        ' The section name stays "?" when mm matches none of the branches below.
        moj = "?"
        ' Only indices 0 to 5 are cleared. Tyu(6) to Tyu(9) stay Nothing, and the `Tyu(cur) = ""`
        ' test in the page loop treats Nothing as equal to "", so unset slots still end the stem.
        ' mon(4) and mon(5) stay "", so both the scan and the choice loops stop after the fourth
        ' choice.
        For cur = 0 To 5
            ' Local arrays start as Nothing on every call. This loop gives slots 0 to 5 the empty
            ' string, and a branch then overwrites only the slots its question uses. Every
            ' question here writes four choices, so mon(4) and mon(5) stay "" for all of them.
            mon(cur) = ""
            ' A branch that writes only Tyu(1) leaves Tyu(2) at "" from this loop, so the page
            ' loop prints exactly one stem line. The case-text branches stop at Tyu(3), and the
            ' page loop ends at the cleared Tyu(4).
            Tyu(cur) = ""
        Next

        ' Every branch fills the same slots. moj gets the section name, mon(0) to mon(3) get the
        ' four choices, Tyu(0) gets the header, and Tyu(1) onward get the stem lines. mon is
        ' skipped when com = 2 and Tyu when com = 3, so each mode builds only what it returns.
        If mm = 1095001 Then
            ' Section name for 1095001. With com = 2 the function returns this string; after the
            ' chain, the only statement that runs is the copy of moj into the return value.
            moj = "必修問題"
            ' mon is filled in every mode except com = 2, because both the answer string and the
            ' page are built from it.
            If com <> 2 Then
                ' Every choice starts with a `<! n On ->` or `<! n Off ->` tag. The scan after the
                ' branches marks a choice correct when the case-sensitive text "On" appears
                ' anywhere in the entry. Choice text must therefore never contain "On" itself;
                ' "Off" does not match.
                mon(0) = "<! 1 On ->肺"
                ' mon(0) holds On and mon(1) to mon(3) hold Off, so the scan appends only "1".
                ' With com = 3 the call returns "1", which matches $Kot 1 in the header.
                mon(1) = "<! 2 Off ->胃"
                mon(2) = "<! 3 Off ->肝"
                mon(3) = "<! 4 Off ->大腸"
                ' Tyu is used only for the HTML page, so com = 3 skips it.
                If com <> 3 Then
                    ' The header repeats the exam ($Da 95), the session ($am for mm 1xxxxxx, $pm
                    ' for 2xxxxxx), the question number ($mon), the correct choice ($Kot) and mm
                    ' ($no). This function never reads $Kot; the returned answer comes only from
                    ' the On tags, so $Kot and the On tag have to be edited together to stay in
                    ' step.
                    Tyu(0) = "<! $Da 95 $am $mon 1 $Kot 1 $no 1095001 ->"
                    ' Stem lines start at Tyu(1). The page loop prints from index 1 and stops at
                    ' the first empty slot, so the lines must be contiguous. The `<! 0 ->` prefix
                    ' is hidden when the page is rendered.
                    Tyu(1) = "<! 0 ->平成１４年の男性の悪性新生物死亡数で最も多い部位はどれか。"
                End If
            End If
        ElseIf mm = 1095002 Then
            ' mm 1095002 is question 2 of the $am set. The On tag on choice 3 makes com = 3 return
            ' "3", which agrees with $Kot 3 in Tyu(0).
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->９０分"
                mon(1) = "<! 2 Off ->１２時間"
                ' Only this entry carries On, so the first pass of the scan produces "3" and the
                ' second pass never runs.
                mon(2) = "<! 3 On ->２４時間"
                mon(3) = "<! 4 Off ->２８日"
                If com <> 3 Then
                    Tyu(0) = "<! $Da 95 $am $mon 2 $Kot 3 $no 1095002 ->"
                    ' This is the single stem line. The page prints it with a full-width space in
                    ' front and a <BR> after it, then stops at the empty Tyu(2).
                    Tyu(1) = "<! 0 ->サーカディアンリズムの周期はどれか。"
                End If
            End If
        ElseIf mm = 1095003 Then
            ' With com = 2 the call ends with 必修問題 as its result, and neither mon nor Tyu is
            ' filled for 1095003.
            moj = "必修問題"
            If com <> 2 Then
                ' The On mark sits in mon(0), so com = 3 returns "1" and the same "1" is stored in
                ' Siken_Kotae.
                mon(0) = "<! 1 On ->健康診断は給付対象外である。"
                mon(1) = "<! 2 Off ->高額療養費は医療給付には含まれない。"
                mon(2) = "<! 3 Off ->国民健康保険の保険者は国である。"
                mon(3) = "<! 4 Off ->医療給付は現金給付が原則である。"
                If com <> 3 Then
                    ' $mon 3 and $no 1095003 are copied verbatim onto the first line of the page.
                    ' The answer digit 1 here has to stay equal to the On tag on choice 1.
                    Tyu(0) = "<! $Da 95 $am $mon 3 $Kot 1 $no 1095003 ->"
                    Tyu(1) = "<! 0 ->医療保険制度で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095004 Then
            ' For 1095004 the answer comes from choice 4. The scan reaches mon(3) with moj1 still
            ' empty and leaves it as "4".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->関係医療との連携"
                mon(1) = "<! 2 Off ->記録の保存"
                mon(2) = "<! 3 Off ->結果発生の予見"
                ' The only On tag in this branch. With com = 1 the page lists this entry as the
                ' fourth <li>, and the tag stays in the page source.
                mon(3) = "<! 4 On ->秘密の保持"
                If com <> 3 Then
                    ' The header matches the On tag: both point at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 4 $Kot 4 $no 1095004 ->"
                    Tyu(1) = "<! 0 ->保健師助産師看護師法に定められている看護師の義務はどれか。"
                End If
            End If
        ElseIf mm = 1095005 Then
            ' 1095005 tags choice 4 On, so Siken_Kotae becomes "4" for com values other than 2.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->承認"
                mon(1) = "<! 2 Off ->愛と帰属"
                mon(2) = "<! 3 Off ->自尊"
                ' A text choice, so mon(0) has no $oi and the page uses the <ol> layout for all
                ' four entries.
                mon(3) = "<! 4 On ->自己実現"
                If com <> 3 Then
                    Tyu(0) = "<! $Da 95 $am $mon 5 $Kot 4 $no 1095005 ->"
                    Tyu(1) = "<! 0 ->自分の可能性を最高に発揮したいと願う社会的欲求はどれか。"
                End If
            End If
        ElseIf mm = 1095006 Then
            ' 1095006 puts On on choice 3. The answer string is "3" and the header's $Kot is also
            ' 3.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->死なねばならないことへの怒り"
                mon(1) = "<! 2 Off ->延命のための取り引き"
                ' The scan tests mon(0) to mon(4) in order; only this slot matches, giving "3".
                mon(2) = "<! 3 On ->死を認めようとしない否認"
                mon(3) = "<! 4 Off ->死の恐怖や不安による抑うつ"
                If com <> 3 Then
                    ' Page mode writes this header, followed by vbCrLf, as the first line of the
                    ' result, ahead of <html>.
                    Tyu(0) = "<! $Da 95 $am $mon 6 $Kot 3 $no 1095006 ->"
                    Tyu(1) = "<! 0 ->キューブラ・ロスによる死にゆく人の心理過程で第１段階はどれか。"
                End If
            End If
        ElseIf mm = 1095007 Then
            ' For 1095007, com = 3 returns "2" from the On tag on choice 2.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->２ヶ月"
                ' The Off tags in mon(0), mon(2) and mon(3) contain no "On" substring, so only
                ' this entry adds a digit.
                mon(1) = "<! 2 On ->４ヶ月"
                mon(2) = "<! 3 Off ->６ヶ月"
                mon(3) = "<! 4 Off ->８ヶ月"
                If com <> 3 Then
                    ' $mon 7 here is the question number inside the $am set, while $no repeats the
                    ' full mm value.
                    Tyu(0) = "<! $Da 95 $am $mon 7 $Kot 2 $no 1095007 ->"
                    Tyu(1) = "<! 0 ->日本版デンバー式発達スクリーニング検査で９０％の乳児の首がすわる月齢基準はどれか。"
                End If
            End If
        ElseIf mm = 1095008 Then
            ' 1095008 uses choice 2 as its answer. The scan gives "2", in step with $Kot 2.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->１歳６ヶ月"
                ' This is the answer entry. Changing which choice carries On changes the com = 3
                ' result without touching the header.
                mon(1) = "<! 2 On ->２歳６ヶ月"
                mon(2) = "<! 3 Off ->３歳６ヶ月"
                mon(3) = "<! 4 Off ->４歳６ヶ月"
                If com <> 3 Then
                    ' If the answer moves to another choice, this $Kot must be edited together
                    ' with the On tag.
                    Tyu(0) = "<! $Da 95 $am $mon 8 $Kot 2 $no 1095008 ->"
                    Tyu(1) = "<! 0 ->乳歯がはえそろう時期はどれか。"
                End If
            End If
        ElseIf mm = 1095009 Then
            ' 1095009 answers with choice 4. The section name is still 必修問題 because mm is below
            ' 1095031.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->環境衛生"
                mon(1) = "<! 2 Off ->健康増進"
                mon(2) = "<! 3 Off ->疾病予防"
                ' Matched on the first pass, so moj1 = "4" and the loop exits before trying the
                ' second mark.
                mon(3) = "<! 4 On ->要介護認定"
                If com <> 3 Then
                    ' The header digit after $Kot is 4, the same choice that carries On.
                    Tyu(0) = "<! $Da 95 $am $mon 9 $Kot 4 $no 1095009 ->"
                    Tyu(1) = "<! 0 ->地域保健法に基づく保健所の事業で誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1095010 Then
            ' For 1095010 the result in com = 3 mode is "4".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->瞳孔の収縮"
                mon(1) = "<! 2 Off ->気管支の収縮"
                mon(2) = "<! 3 Off ->心拍数の減少"
                ' The last of the four filled choices; mon(4) after it is "", so the page list has
                ' four items.
                mon(3) = "<! 4 On ->抹消血管の収縮"
                If com <> 3 Then
                    ' $mon 10 has two digits, and the header is copied through unchanged whatever
                    ' its length.
                    Tyu(0) = "<! $Da 95 $am $mon 10 $Kot 4 $no 1095010 ->"
                    Tyu(1) = "<! 0 ->交感神経の緊張状態はどれか。"
                End If
            End If
        ElseIf mm = 1095011 Then
            ' 1095011 tags choice 4 On, so Siken_Kotae = "4".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->肺動脈-----動脈血"
                mon(1) = "<! 2 Off ->肺静脈-----静脈血"
                mon(2) = "<! 3 Off ->右心房-----動脈血"
                ' The hyphens in this choice are plain text. The scan looks only for "On", and the
                ' page prints them as they are.
                mon(3) = "<! 4 On ->左心室-----動脈血"
                If com <> 3 Then
                    ' The header names choice 4, consistent with the tag in mon(3).
                    Tyu(0) = "<! $Da 95 $am $mon 11 $Kot 4 $no 1095011 ->"
                    Tyu(1) = "<! 0 ->部位と流れる血液との組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095012 Then
            ' 1095012 answers with choice 1, so the scan string is "1".
            moj = "必修問題"
            If com <> 2 Then
                ' mon(0) is matched first. The later Off entries add nothing, so the result stays
                ' "1".
                mon(0) = "<! 1 On ->尿量"
                mon(1) = "<! 2 Off ->尿比重"
                mon(2) = "<! 3 Off ->血漿浸透圧"
                mon(3) = "<! 4 Off ->血清ナトリウム値"
                If com <> 3 Then
                    ' With com = 3 this line is skipped; only mon is filled and the answer is
                    ' still returned.
                    Tyu(0) = "<! $Da 95 $am $mon 12 $Kot 1 $no 1095012 ->"
                    Tyu(1) = "<! 0 ->水欠乏性脱水で低下するのはどれか。"
                End If
            End If
        ElseIf mm = 1095013 Then
            ' For 1095013 the answer digit is 1.
            moj = "必修問題"
            If com <> 2 Then
                ' The On tag is in the first entry, giving "1". The choice text itself has no
                ' Latin letters, so it cannot add a stray match.
                mon(0) = "<! 1 On ->眼球結膜"
                mon(1) = "<! 2 Off ->爪床"
                mon(2) = "<! 3 Off ->口唇"
                mon(3) = "<! 4 Off ->耳朶"
                If com <> 3 Then
                    ' The single stem line is followed by an empty Tyu(2), so the page shows one
                    ' sentence before the list.
                    Tyu(0) = "<! $Da 95 $am $mon 13 $Kot 1 $no 1095013 ->"
                    Tyu(1) = "<! 0 ->黄疸を最も認めやすい部位はどれか。"
                End If
            End If
        ElseIf mm = 1095014 Then
            ' 1095014 puts On on choice 2, so com = 3 returns "2".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->期外収縮"
                ' The answer entry. Its tag number 2 and the list position 2 agree, because the
                ' <ol> numbers items in order.
                mon(1) = "<! 2 On ->心室細動"
                mon(2) = "<! 3 Off ->脚ブロック"
                mon(3) = "<! 4 Off ->房室ブロック"
                If com <> 3 Then
                    ' $Kot 2 matches the On tag.
                    Tyu(0) = "<! $Da 95 $am $mon 14 $Kot 2 $no 1095014 ->"
                    Tyu(1) = "<! 0 ->電気的除細動の適応となる不整脈はどれか。"
                End If
            End If
        ElseIf mm = 1095015 Then
            ' For 1095015 the answer is choice 3.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->１００ml以下"
                mon(1) = "<! 2 Off ->２００ml以下"
                ' Only this slot carries On, so the first pass finds "3" and exits.
                mon(2) = "<! 3 On ->４００ml以下"
                mon(3) = "<! 4 Off ->６００ml以下"
                If com <> 3 Then
                    ' The header is written before the <html> tag, and the stem follows inside the
                    ' body.
                    Tyu(0) = "<! $Da 95 $am $mon 15 $Kot 3 $no 1095015 ->"
                    Tyu(1) = "<! 0 ->成人の１日の残業で乏尿と判断する基準はどれか。"
                End If
            End If
        ElseIf mm = 1095016 Then
            ' 1095016 answers with choice 3, both in the On tag and in $Kot.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->胆石症"
                mon(1) = "<! 2 Off ->尿管結石"
                ' This tag makes the com = 3 result "3".
                mon(2) = "<! 3 On ->高脂血症"
                mon(3) = "<! 4 Off ->高尿酸血症"
                If com <> 3 Then
                    ' $mon 16 matches the numeric tail of $no 1095016.
                    Tyu(0) = "<! $Da 95 $am $mon 16 $Kot 3 $no 1095016 ->"
                    Tyu(1) = "<! 0 ->動脈硬化に最も関連のある危険因子はどれか。"
                End If
            End If
        ElseIf mm = 1095017 Then
            ' For 1095017 the returned answer is "3".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->複数の骨が同時に折れている。"
                mon(1) = "<! 2 Off ->複雑な折れ方をしている。"
                ' The scan appends "3" here; mon(0), mon(1) and mon(3) carry Off.
                mon(2) = "<! 3 On ->骨折部が外界と交通している。"
                mon(3) = "<! 4 Off ->骨片の転位を起こしていない。"
                If com <> 3 Then
                    ' Header for question 17; its $Kot 3 agrees with the tag on choice 3.
                    Tyu(0) = "<! $Da 95 $am $mon 17 $Kot 3 $no 1095017 ->"
                    Tyu(1) = "<! 0 ->開放骨折で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095018 Then
            ' 1095018 uses choice 1, so com = 3 returns "1".
            moj = "必修問題"
            If com <> 2 Then
                ' Found on the first InStr call, so moj1 = "1" before the other choices are
                ' tested.
                mon(0) = "<! 1 On ->無気力"
                mon(1) = "<! 2 Off ->せん妄"
                mon(2) = "<! 3 Off ->徘徊"
                mon(3) = "<! 4 Off ->幻覚"
                If com <> 3 Then
                    ' One stem line only; the page moves straight to the <ol> after it.
                    Tyu(0) = "<! $Da 95 $am $mon 18 $Kot 1 $no 1095018 ->"
                    Tyu(1) = "<! 0 ->抑うつ状態でみられるのはどれか。"
                End If
            End If
        ElseIf mm = 1095019 Then
            ' For 1095019 the answer string is "1".
            moj = "必修問題"
            If com <> 2 Then
                ' This is the single On entry for this question.
                mon(0) = "<! 1 On ->骨粗鬆症"
                mon(1) = "<! 2 Off ->血圧低下"
                mon(2) = "<! 3 Off ->聴力障害"
                mon(3) = "<! 4 Off ->低血糖"
                If com <> 3 Then
                    ' $Kot 1 matches the On tag on choice 1.
                    Tyu(0) = "<! $Da 95 $am $mon 19 $Kot 1 $no 1095019 ->"
                    Tyu(1) = "<! 0 ->副腎皮質ステロイド薬の長期投与による有害作用はどれか。"
                End If
            End If
        ElseIf mm = 1095020 Then
            ' 1095020 answers with choice 2.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->緑茶"
                ' The scan result is "2". The other entries are plain text with Off tags.
                mon(1) = "<! 2 On ->納豆"
                mon(2) = "<! 3 Off ->チーズ"
                mon(3) = "<! 4 Off ->グレープフルーツ"
                If com <> 3 Then
                    ' Page mode prints this header line and then the <html> wrapper.
                    Tyu(0) = "<! $Da 95 $am $mon 20 $Kot 2 $no 1095020 ->"
                    Tyu(1) = "<! 0 ->ワルファリンカリウム服用時に避けたほうがよい食品はどれか。"
                End If
            End If
        ElseIf mm = 1095021 Then
            ' For 1095021 com = 3 returns "4".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->１３６/８４mmHg"
                mon(1) = "<! 2 Off ->１３４/８６mmHg"
                mon(2) = "<! 3 Off ->１２４/８８mmHg"
                ' The slash and ASCII letters in this choice contain no "On", so only the tag
                ' itself matches.
                mon(3) = "<! 4 On ->１２２/９２mmHg"
                If com <> 3 Then
                    ' The header points at choice 4, like the On tag.
                    Tyu(0) = "<! $Da 95 $am $mon 21 $Kot 4 $no 1095021 ->"
                    Tyu(1) = "<! 0 ->成人で高血圧と判断するのはどれか。"
                End If
            End If
        ElseIf mm = 1095022 Then
            ' 1095022 has its answer at choice 3.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->腹臥位"
                mon(1) = "<! 2 Off ->右側臥位"
                ' This tag produces the "3" stored in Siken_Kotae.
                mon(2) = "<! 3 On ->左側臥位"
                mon(3) = "<! 4 Off ->ファウラー位"
                If com <> 3 Then
                    ' $mon 22 and $Kot 3 are written out unchanged.
                    Tyu(0) = "<! $Da 95 $am $mon 22 $Kot 3 $no 1095022 ->"
                    Tyu(1) = "<! 0 ->浣腸施行に適しているのはどれか。"
                End If
            End If
        ElseIf mm = 1095023 Then
            ' For 1095023 the answer is choice 3.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->右から脱がせ、右から着せる。"
                mon(1) = "<! 2 Off ->右から脱がせ、左から着せる。"
                ' Only this entry is tagged On, so the result is "3".
                mon(2) = "<! 3 On ->左から脱がせ、右から着せる。"
                mon(3) = "<! 4 Off ->左から脱がせ、左から着せる。"
                If com <> 3 Then
                    ' The header agrees with the tag: $Kot 3.
                    Tyu(0) = "<! $Da 95 $am $mon 23 $Kot 3 $no 1095023 ->"
                    Tyu(1) = "<! 0 ->右片麻痺患者の寝衣交感で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095024 Then
            ' 1095024 returns "4" in com = 3 mode.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->仙骨部への円座使用"
                mon(1) = "<! 2 Off ->褥瘡部へのマッサージ"
                mon(2) = "<! 3 Off ->４５度半坐位の保持"
                ' Matched after three non-matching entries, so moj1 goes from "" to "4".
                mon(3) = "<! 4 On ->体圧分散寝具の使用"
                If com <> 3 Then
                    ' Header for question 24, answer 4.
                    Tyu(0) = "<! $Da 95 $am $mon 24 $Kot 4 $no 1095024 ->"
                    Tyu(1) = "<! 0 ->仙骨部にある褥瘡のケアで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095025 Then
            ' For 1095025 the answer is choice 1.
            moj = "必修問題"
            If com <> 2 Then
                ' "(U)" is an uppercase U and not part of the mark. Only the "On" in the tag makes
                ' this choice match, giving "1".
                mon(0) = "<! 1 On ->単位(U)"
                mon(1) = "<! 2 Off ->モル(mol)"
                mon(2) = "<! 3 Off ->マイクログラム(μg)"
                mon(3) = "<! 4 Off ->ミリグラム当量(mEq)"
                If com <> 3 Then
                    ' $Kot 1 matches mon(0).
                    Tyu(0) = "<! $Da 95 $am $mon 25 $Kot 1 $no 1095025 ->"
                    Tyu(1) = "<! 0 ->インスリン製剤の投与量を表すのはどれか。"
                End If
            End If
        ElseIf mm = 1095026 Then
            ' 1095026 answers with choice 4.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->口腔ケア"
                mon(1) = "<! 2 Off ->陰部洗浄"
                mon(2) = "<! 3 Off ->ストーマ装具の交換"
                ' The only On entry, so com = 3 returns "4".
                mon(3) = "<! 4 On ->導尿"
                If com <> 3 Then
                    ' The header agrees: $Kot 4.
                    Tyu(0) = "<! $Da 95 $am $mon 26 $Kot 4 $no 1095026 ->"
                    Tyu(1) = "<! 0 ->滅菌手袋を使用しなければならないのはどれか。"
                End If
            End If
        ElseIf mm = 1095027 Then
            ' For 1095027 the scan result is "2".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->肺炎"
                ' The answer entry; the other three carry Off.
                mon(1) = "<! 2 On ->気胸"
                mon(2) = "<! 3 Off ->嘔吐"
                mon(3) = "<! 4 Off ->無気肺"
                If com <> 3 Then
                    ' $mon 27, $Kot 2 and $no 1095027 all pass through to the page untouched.
                    Tyu(0) = "<! $Da 95 $am $mon 27 $Kot 2 $no 1095027 ->"
                    Tyu(1) = "<! 0 ->鎖骨下静脈へ中心静脈カテーテルを挿入する際に起こりやすい合併症はどれか。"
                End If
            End If
        ElseIf mm = 1095028 Then
            ' 1095028 has a stem figure but text choices. The answer is choice 3 and the layout
            ' stays <ol>.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->A液のみ注入"
                mon(1) = "<! 2 Off ->B液のみ注入"
                ' This tag gives com = 3 the result "3".
                mon(2) = "<! 3 On ->A液、B液ともに注入"
                mon(3) = "<! 4 Off ->A液、B液ともに中断"
                If com <> 3 Then
                    ' The page loop prints Tyu(1), then the figure in Tyu(2), and stops at Tyu(3),
                    ' which the clearing loop left as "".
                    Tyu(0) = "<! $Da 95 $am $mon 28 $Kot 3 $no 1095028 ->"
                    ' A stem may carry an image. A stem image does not change the choice layout,
                    ' which is decided from mon(0) alone.
                    Tyu(1) = "<! 0 ->下図の三方活栓で、薬液の流れはどれか。"
                    ' `@` marks where a double quote goes and `$oi` where the working directory
                    ' goes. Both are swapped only after the whole page is built. With working
                    ' directory D, this SRC becomes "D\095\095am028_B.jpg".
                    Tyu(2) = "<! 0 2 $zu -><IMG SRC=@$oi\095\095am028_B.jpg@ align=@center@ >"
                End If
            End If
        ElseIf mm = 1095029 Then
            ' For 1095029 com = 3 returns "2".
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->バルブを開けた時の噴出音"
                ' The only On entry in this branch.
                mon(1) = "<! 2 On ->圧力計の示す値"
                mon(2) = "<! 3 Off ->加湿ビン内の気泡の量"
                mon(3) = "<! 4 Off ->酸素流量計の目盛"
                If com <> 3 Then
                    ' $Kot 2 matches the On tag on choice 2.
                    Tyu(0) = "<! $Da 95 $am $mon 29 $Kot 2 $no 1095029 ->"
                    Tyu(1) = "<! 0 ->酸素ボンベ内の残量を確認する方法はどれか。"
                End If
            End If
        ElseIf mm = 1095030 Then
            ' 1095030 is the last question that returns 必修問題. Its answer is choice 2.
            moj = "必修問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->出血部より抹消側を圧迫する。"
                ' Matched on the first pass; moj1 = "2".
                mon(1) = "<! 2 On ->圧迫部位を心臓より高く保つ。"
                mon(2) = "<! 3 Off ->直接圧迫は２～３分行う。"
                mon(3) = "<! 4 Off ->止血帯は９０分以上連続して使用する。"
                If com <> 3 Then
                    ' Header for the last 必修問題 question of the $am set.
                    Tyu(0) = "<! $Da 95 $am $mon 30 $Kot 2 $no 1095030 ->"
                    Tyu(1) = "<! 0 ->前腕の動脈性外出血の止血で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095031 Then
            ' From 1095031 on, the section name is 一般問題. Questions 1095001 to 1095030 return 必修問題.
            moj = "一般問題"
            ' For 1095031 the scan gives "2". With com = 2 the whole block is skipped and the call
            ' returns 一般問題.
            If com <> 2 Then
                mon(0) = "<! 1 Off ->喫煙"
                ' This tag is the one the scan matches.
                mon(1) = "<! 2 On ->運動"
                mon(2) = "<! 3 Off ->飲酒"
                mon(3) = "<! 4 Off ->朝食の欠食"
                If com <> 3 Then
                    ' The header names choice 2 as the answer, like the On tag.
                    Tyu(0) = "<! $Da 95 $am $mon 31 $Kot 2 $no 1095031 ->"
                    Tyu(1) = "<! 0 ->平成１４年国民栄養調査で、他の年代と比べて６０歳代の割合が最も高い生活習慣はどれか。"
                End If
            End If
        ElseIf mm = 1095032 Then
            ' 1095032 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->異なる問題を抱えている個人の集団である。"
                mon(1) = "<! 2 Off ->家族はメンバーに含まれない。"
                mon(2) = "<! 3 Off ->リーダーは看護師が務める。"
                ' Only this entry has On, so the result is "4".
                mon(3) = "<! 4 On ->治癒・回復者はメンバーに含まれる。"
                If com <> 3 Then
                    ' $Kot 4 agrees with mon(3).
                    Tyu(0) = "<! $Da 95 $am $mon 32 $Kot 4 $no 1095032 ->"
                    Tyu(1) = "<! 0 ->セルフヘルプグループで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095033 Then
            ' For 1095033 com = 3 returns "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->義務教育の保証"
                ' The single On entry.
                mon(1) = "<! 2 On ->公衆衛生の向上"
                mon(2) = "<! 3 Off ->環境の保全"
                mon(3) = "<! 4 Off ->思想の自由"
                If com <> 3 Then
                    ' Header for question 33, answer 2.
                    Tyu(0) = "<! $Da 95 $am $mon 33 $Kot 2 $no 1095033 ->"
                    Tyu(1) = "<! 0 ->憲法第２５条で国が努められなければならないと定めているのはどれか。"
                End If
            End If
        ElseIf mm = 1095034 Then
            ' 1095034 uses choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first InStr call matches here, so the answer string is "1".
                mon(0) = "<! 1 On ->健康保険に加入していることが条件である。"
                mon(1) = "<! 2 Off ->被保険者が扶養している配偶者の出産には支給されない。"
                mon(2) = "<! 3 Off ->支給額は分娩費用によって異なる。"
                mon(3) = "<! 4 Off ->第３子の出産から支給される。"
                If com <> 3 Then
                    ' $Kot 1 matches the tag in mon(0).
                    Tyu(0) = "<! $Da 95 $am $mon 34 $Kot 1 $no 1095034 ->"
                    Tyu(1) = "<! 0 ->出産育児一時金で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095035 Then
            ' For 1095035 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->呼吸器系の疾患"
                mon(1) = "<! 2 Off ->消化器系の疾患"
                ' The only On entry; the scan appends "3".
                mon(2) = "<! 3 On ->精神・行動の障害"
                mon(3) = "<! 4 Off ->循環器系の疾患"
                If com <> 3 Then
                    ' The header agrees with the tag.
                    Tyu(0) = "<! $Da 95 $am $mon 35 $Kot 3 $no 1095035 ->"
                    Tyu(1) = "<! 0 ->生活保護法の医療扶助を受けている入院患者で最も多いのはどれか。"
                End If
            End If
        ElseIf mm = 1095036 Then
            ' 1095036 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->介護老人福祉施設(特別養護老人ホーム)"
                mon(1) = "<! 2 Off ->介護老人保健施設(老人保健施設)"
                mon(2) = "<! 3 Off ->介護利用型軽費老人ホーム(ケアハウス)"
                ' Long choice text with parentheses is printed whole inside one <li>. The scan
                ' ignores everything but "On".
                mon(3) = "<! 4 On ->認知症(痴呆)対応型共同生活介護(痴呆性老人グループホーム)"
                If com <> 3 Then
                    ' $Kot 4 points at the same choice as the On tag.
                    Tyu(0) = "<! $Da 95 $am $mon 36 $Kot 4 $no 1095036 ->"
                    Tyu(1) = "<! 0 ->ゴールドプラン２１で新しく施設サービスの整備目標に加えられたのはどれか。"
                End If
            End If
        ElseIf mm = 1095037 Then
            ' For 1095037 com = 3 returns "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The tag that produces "1".
                mon(0) = "<! 1 On ->福祉事務所"
                mon(1) = "<! 2 Off ->児童相談所"
                mon(2) = "<! 3 Off ->保健所"
                mon(3) = "<! 4 Off ->社会福祉協議会"
                If com <> 3 Then
                    ' The header and the On tag both point at choice 1.
                    Tyu(0) = "<! $Da 95 $am $mon 37 $Kot 1 $no 1095037 ->"
                    Tyu(1) = "<! 0 ->政令市・中核市よりも小さな規模の市でも必置の組織はどれか。"
                End If
            End If
        ElseIf mm = 1095038 Then
            ' 1095038 uses choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->保健師"
                ' The only On entry, so the result is "2".
                mon(1) = "<! 2 On ->介護支援専門員"
                mon(2) = "<! 3 Off ->介護福祉士"
                mon(3) = "<! 4 Off ->精神保健福祉士"
                If com <> 3 Then
                    ' $mon 38 and $Kot 2.
                    Tyu(0) = "<! $Da 95 $am $mon 38 $Kot 2 $no 1095038 ->"
                    Tyu(1) = "<! 0 ->４０歳の統合失調症患者の社会復帰に関与しないのはどれか。"
                End If
            End If
        ElseIf mm = 1095039 Then
            ' For 1095039 the answer string is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->２０００年以降の年間死亡者数は増加傾向にある。"
                mon(1) = "<! 2 Off ->２００２年の死因順位では、不慮の事故より多い。"
                ' Matched on the first pass.
                mon(2) = "<! 3 On ->男性は壮年期で高率となる。"
                mon(3) = "<! 4 Off ->死亡者数の男女比はほぼ１対１である。"
                If com <> 3 Then
                    ' The header agrees with choice 3.
                    Tyu(0) = "<! $Da 95 $am $mon 39 $Kot 3 $no 1095039 ->"
                    Tyu(1) = "<! 0 ->我が国の自殺の動向で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095040 Then
            ' 1095040 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry is tagged On, so moj1 = "1".
                mon(0) = "<! 1 On ->セルフケア獲得のための支援"
                mon(1) = "<! 2 Off ->患者との対人相互作用の発展"
                mon(2) = "<! 3 Off ->刺激の操作による適応の促進"
                mon(3) = "<! 4 Off ->ケアリングによる調和の促進"
                If com <> 3 Then
                    ' The stem contains ASCII letters and dots. Stem text is never scanned for
                    ' "On".
                    Tyu(0) = "<! $Da 95 $am $mon 40 $Kot 1 $no 1095040 ->"
                    Tyu(1) = "<! 0 ->D.E.オレムの看護の概念はどれか。"
                End If
            End If
        ElseIf mm = 1095041 Then
            ' For 1095041 com = 3 returns "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The single On entry.
                mon(0) = "<! 1 On ->病院の禁煙外来を受診する。"
                mon(1) = "<! 2 Off ->喫煙できないイライラを飲酒で解消する。"
                mon(2) = "<! 3 Off ->節煙でも効果は同じと考える。"
                mon(3) = "<! 4 Off ->喫煙したくなったら一口吸って消す。"
                If com <> 3 Then
                    ' $Kot 1 matches.
                    Tyu(0) = "<! $Da 95 $am $mon 41 $Kot 1 $no 1095041 ->"
                    Tyu(1) = "<! 0 ->禁煙のための問題解決型のコーピング行動はどれか。"
                End If
            End If
        ElseIf mm = 1095042 Then
            ' 1095042 has long sentence choices. The answer is choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->大部屋でポータブルトイレを使用中の患者からナースコールがあったので、インターホンを通して排便の確認をした。"
                mon(1) = "<! 2 Off ->痛みを伴う検査を受ける患者から痛みの程度を聞かれたので、大した痛みではないと答えた。"
                ' This entry supplies the "3". Entry length has no effect on the scan.
                mon(2) = "<! 3 On ->肝生検終了直後の患者から全身清拭の依頼があったが、本日は実施できないことを説明した。"
                mon(3) = "<! 4 Off ->入院後初めて失禁した患者におむつを使用することを提案した。"
                If com <> 3 Then
                    ' The header points at choice 3.
                    Tyu(0) = "<! $Da 95 $am $mon 42 $Kot 3 $no 1095042 ->"
                    Tyu(1) = "<! 0 ->看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095043 Then
            ' For 1095043 the result is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->短期目標の評価は退院時に行う。"
                mon(1) = "<! 2 Off ->看護計画は患者には開示しない。"
                ' The only On entry.
                mon(2) = "<! 3 On ->複数の看護問題には優先順位をつける。"
                mon(3) = "<! 4 Off ->家族に対する指導は計画に含めない。"
                If com <> 3 Then
                    ' $Kot 3 agrees with the tag.
                    Tyu(0) = "<! $Da 95 $am $mon 43 $Kot 3 $no 1095043 ->"
                    Tyu(1) = "<! 0 ->看護過程で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095044 Then
            ' 1095044 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->「体重が減るようもっとがんばりましょう」"
                mon(1) = "<! 2 Off ->「体重が減らないのは運動が足りないからですよ」"
                mon(2) = "<! 3 Off ->「体重が増えるようなものを食べていませんか」"
                ' Matched last among the four, giving "4".
                mon(3) = "<! 4 On ->「体重が減らなくても困っているのですね」"
                If com <> 3 Then
                    ' The header matches the On tag.
                    Tyu(0) = "<! $Da 95 $am $mon 44 $Kot 4 $no 1095044 ->"
                    Tyu(1) = "<! 0 ->減量がうまくいかない肥満の患者への理解的な対応はどれか。"
                End If
            End If
        ElseIf mm = 1095045 Then
            moj = "一般問題"
            ' For 1095045 the answer is choice 4, and every choice is an image, so the page uses
            ' the labelled image layout.
            If com <> 2 Then
                ' When mon(0) contains $oi, the page uses the image layout with "1." to "4."
                ' labels instead of a numbered list. Only mon(0) is tested, so either all four
                ' choices carry images or none do.
                mon(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am045_0.jpg@ align=@center@ >"
                ' The image layout labels this entry "2." through Mid("12345", 2, 1). With working
                ' directory D, its SRC becomes "D\095\095am045_1.jpg" after both replacements.
                mon(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am045_1.jpg@ align=@center@ >"
                mon(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am045_2.jpg@ align=@center@ >"
                ' The On tag still sits in the tag part before "->", so the scan finds it in an
                ' image entry just as in a text one and returns "4".
                mon(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am045_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' $Kot 4 matches the On tag on the fourth image.
                    Tyu(0) = "<! $Da 95 $am $mon 45 $Kot 4 $no 1095045 ->"
                    ' The stem is text; only the choices are images here.
                    Tyu(1) = "<! 0 ->減菌パックの開封の仕方で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095046 Then
            ' For 1095046 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->１０ml"
                mon(1) = "<! 2 Off ->２０ml"
                ' The only On entry.
                mon(2) = "<! 3 On ->４０ml"
                mon(3) = "<! 4 Off ->５０ml"
                If com <> 3 Then
                    ' The stem contains ASCII digits and commas; they are printed as written.
                    Tyu(0) = "<! $Da 95 $am $mon 46 $Kot 3 $no 1095046 ->"
                    Tyu(1) = "<! 0 ->５％グルコン酸クロルヘキシジンを用いて０.２％希釈液１,０００mlをつくるのに必要な薬液量はどれか。"
                End If
            End If
        ElseIf mm = 1095047 Then
            ' 1095047 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches, so the result is "1".
                mon(0) = "<! 1 On ->気道内圧の上昇---喀痰を吸引する。"
                mon(1) = "<! 2 Off ->胸郭の左右差のある動き---挿管チューブを奥に挿入する。"
                mon(2) = "<! 3 Off ->喘鳴の聴取---蛇管の水滴を除去する。"
                mon(3) = "<! 4 Off ->呼吸音の減弱---加湿器に蒸留水を追加する。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 47 $Kot 1 $no 1095047 ->"
                    Tyu(1) = "<! 0 ->気管挿管による人工呼吸器装着中の状態と対処との組み合わせで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095048 Then
            ' 1095048 has image choices plus a stem figure. The answer is choice 4.
            moj = "一般問題"
            If com <> 2 Then
                ' This question has image choices and also a stem figure in Tyu(2). The figure
                ' prints with the stem lines and the choices use the image layout; the two are
                ' laid out independently.
                mon(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am048_0.jpg@ align=@center@ >"
                ' Labelled "2." in the image layout; its file name ends in _1 because the files
                ' count from 0.
                mon(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am048_1.jpg@ align=@center@ >"
                mon(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am048_2.jpg@ align=@center@ >"
                ' The On tag on the fourth image makes com = 3 return "4".
                mon(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am048_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' Header for question 48, $Kot 4.
                    Tyu(0) = "<! $Da 95 $am $mon 48 $Kot 4 $no 1095048 ->"
                    Tyu(1) = "<! 0 ->患者を端坐位から立位にするときの足の位置で適切なのはどれか。"
                    ' Tyu(2) is tested against "" like any stem line. The figure prints after the
                    ' sentence and before the extra <BR> that starts the image choices.
                    Tyu(2) = "<! 0 2 $zu -><IMG SRC=@$oi\095\095am048_B.jpg@ align=@center@ >"
                End If
            End If
        ElseIf mm = 1095049 Then
            ' For 1095049 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->視診は深吸気位で行う。"
                ' The only On entry.
                mon(1) = "<! 2 On ->脊柱の触診は前傾姿勢で行う。"
                mon(2) = "<! 3 Off ->ベル型聴診器は皮膚に押し付ける。"
                mon(3) = "<! 4 Off ->打診は肘を支点にして打つ。"
                If com <> 3 Then
                    ' The header agrees with choice 2.
                    Tyu(0) = "<! $Da 95 $am $mon 49 $Kot 2 $no 1095049 ->"
                    Tyu(1) = "<! 0 ->胸背部の観察方法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095050 Then
            ' 1095050 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->BMI"
                ' The On tag that gives "2". The "BMI" text in mon(0) holds no "On".
                mon(1) = "<! 2 On ->腹囲"
                mon(2) = "<! 3 Off ->皮下脂肪厚"
                mon(3) = "<! 4 Off ->体脂肪率"
                If com <> 3 Then
                    ' $Kot 2 matches.
                    Tyu(0) = "<! $Da 95 $am $mon 50 $Kot 2 $no 1095050 ->"
                    Tyu(1) = "<! 0 ->内臓脂肪型肥満の簡易指標はどれか。"
                End If
            End If
        ElseIf mm = 1095051 Then
            ' For 1095051 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->部屋の広さが１０㎡"
                mon(1) = "<! 2 Off ->窓の面積が１.５㎡"
                mon(2) = "<! 3 Off ->ベッドの間隔が１.２m"
                ' The only On entry; moj1 becomes "4".
                mon(3) = "<! 4 On ->ベッドの高さが７５cm"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 51 $Kot 4 $no 1095051 ->"
                    Tyu(1) = "<! 0 ->離床できる成人２人部屋の病床環境で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 1095052 Then
            ' 1095052 uses choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->３５g"
                ' Matched on the first pass, giving "2".
                mon(1) = "<! 2 On ->５５g"
                mon(2) = "<! 3 Off ->８０g"
                mon(3) = "<! 4 Off ->１００g"
                If com <> 3 Then
                    ' The stem is a single slot even though it holds two sentences.
                    Tyu(0) = "<! $Da 95 $am $mon 52 $Kot 2 $no 1095052 ->"
                    Tyu(1) = "<! 0 ->１日のエネルギー所要量が２,３００kcalの標準体型の成人男性。１日の脂肪摂取量で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095053 Then
            ' For 1095053 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->便器内にちり紙を敷く---殿部への冷感を軽減する。"
                ' The only On entry.
                mon(1) = "<! 2 On ->上体を軽度挙上する---腹圧をかけやすくなる。"
                mon(2) = "<! 3 Off ->陰部にちり紙をあてる---臭気を防止する。"
                mon(3) = "<! 4 Off ->便器を乾燥させる---殿部を安定させる。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 53 $Kot 2 $no 1095053 ->"
                    Tyu(1) = "<! 0 ->女性の床上排泄の援助行為とその目的との組み合わせで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095054 Then
            ' 1095054 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->義歯の歯垢は整理食塩水に浸けて除去する。"
                mon(1) = "<! 2 Off ->皮膚の汚れは速乾性アルコールで取り除く。"
                mon(2) = "<! 3 Off ->ドライシャンプーには５０％メタノールを用いる。"
                ' This tag gives the result "4".
                mon(3) = "<! 4 On ->口臭予防には重曹水で含嗽する。"
                If com <> 3 Then
                    ' The header matches the tag.
                    Tyu(0) = "<! $Da 95 $am $mon 54 $Kot 4 $no 1095054 ->"
                    Tyu(1) = "<! 0 ->清潔援助の洗浄剤や薬剤の用い方で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095055 Then
            ' For 1095055 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->横隔膜の運動制限"
                mon(1) = "<! 2 Off ->中心静脈圧の上昇"
                ' The only On entry.
                mon(2) = "<! 3 On ->収縮期血圧の低下"
                mon(3) = "<! 4 Off ->脈拍数の減少"
                If com <> 3 Then
                    ' $Kot 3 agrees with mon(2).
                    Tyu(0) = "<! $Da 95 $am $mon 55 $Kot 3 $no 1095055 ->"
                    Tyu(1) = "<! 0 ->抑臥位から立位になった直後に起こる変化はどれか。"
                End If
            End If
        ElseIf mm = 1095056 Then
            ' 1095056 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->検査前禁食の必要はない。"
                mon(1) = "<! 2 Off ->大意は左側臥位にする。"
                mon(2) = "<! 3 Off ->挿入時に息を止めるよう指示する。"
                ' Matched last, so moj1 = "4".
                mon(3) = "<! 4 On ->苦痛時の合図を決めておく。"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 56 $Kot 4 $no 1095056 ->"
                    Tyu(1) = "<! 0 ->気管支鏡検査で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095057 Then
            ' For 1095057 the result is "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->循環血液量の評価法として活用できる。"
                mon(1) = "<! 2 Off ->挿入中は入浴できない。"
                mon(2) = "<! 3 Off ->ウイルスはフィルターを通過しない。"
                mon(3) = "<! 4 Off ->刺入部の減菌フィルムは毎日交換する。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 57 $Kot 1 $no 1095057 ->"
                    Tyu(1) = "<! 0 ->中心静脈ラインで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095058 Then
            ' 1095058 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->用時溶解の薬剤は溶解後冷凍保存する。"
                mon(1) = "<! 2 Off ->シロップ剤は常温で保存する。"
                ' The only On entry; the result is "3".
                mon(2) = "<! 3 On ->向精神薬は鍵のかかる所に保管する。"
                mon(3) = "<! 4 Off ->麻薬使用後の残った薬液は冷所保存する。"
                If com <> 3 Then
                    ' Header for question 58.
                    Tyu(0) = "<! $Da 95 $am $mon 58 $Kot 3 $no 1095058 ->"
                    Tyu(1) = "<! 0 ->薬剤の取り扱いで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095059 Then
            ' For 1095059 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->注射針の刃面は注射器の目盛り面と反対側にする。"
                mon(1) = "<! 2 Off ->ガラスのアンプルはカット後にカット面を消毒する。"
                ' The single On entry.
                mon(2) = "<! 3 On ->バイアルはゴム栓を下にして薬液を吸う。"
                mon(3) = "<! 4 Off ->針についた薬液はアルコール綿で抜き取る。"
                If com <> 3 Then
                    ' $Kot 3 matches.
                    Tyu(0) = "<! $Da 95 $am $mon 59 $Kot 3 $no 1095059 ->"
                    Tyu(1) = "<! 0 ->注射の準備で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095060 Then
            ' 1095060 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->救助活動に参加しているが額部に擦過傷がある。"
                mon(1) = "<! 2 Off ->歩行は可能だが上肢と肩に激痛があり骨折の可能性がある。"
                ' This tag produces "3".
                mon(2) = "<! 3 On ->意識消失、顔面蒼白、骨盤から下腿に挫減創がある。"
                mon(3) = "<! 4 Off ->意識消失、瞳孔散大、自発呼吸がなく心音は聴取できない。"
                If com <> 3 Then
                    ' The header agrees with the tag.
                    Tyu(0) = "<! $Da 95 $am $mon 60 $Kot 3 $no 1095060 ->"
                    Tyu(1) = "<! 0 ->被災者のトリアージで治療の優先度が最も高いのはどれか。"
                End If
            End If
        ElseIf mm = 1095061 Then
            ' For 1095061 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->医療者と患者とは別々の目標を設定する。"
                mon(1) = "<! 2 Off ->バリアンスの判定は退院日に行う。"
                ' The only On entry.
                mon(2) = "<! 3 On ->必須項目は退院時達成目標である。"
                mon(3) = "<! 4 Off ->複数の疾患を持つ患者に有用である。"
                If com <> 3 Then
                    ' The full-width parentheses in the stem are printed as written.
                    Tyu(0) = "<! $Da 95 $am $mon 61 $Kot 3 $no 1095061 ->"
                    Tyu(1) = "<! 0 ->クリティカルパス（クリニカルパス）で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095062 Then
            ' 1095062 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first InStr call matches, giving "1".
                mon(0) = "<! 1 On ->本籍地の変更"
                mon(1) = "<! 2 Off ->居住都道府県の変更"
                mon(2) = "<! 3 Off ->勤務施設の変更"
                mon(3) = "<! 4 Off ->長期間の海外留学"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 62 $Kot 1 $no 1095062 ->"
                    Tyu(1) = "<! 0 ->看護師免許の登録変更の申請が必要なのはどれか。"
                End If
            End If
        ElseIf mm = 1095063 Then
            ' 1095063 has image choices; the answer is choice 4 and the page uses the labelled
            ' layout.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am063_0.jpg@ align=@center@ >"
                mon(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am063_1.jpg@ align=@center@ >"
                mon(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am063_2.jpg@ align=@center@ >"
                ' The On tag on the fourth image gives "4". Its label is "4.", from Mid("12345",
                ' 4, 1).
                mon(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am063_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 63 $Kot 4 $no 1095063 ->"
                    Tyu(1) = "<! 0 ->頚髄損傷が疑われる場合の気道確保の方法で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095064 Then
            ' For 1095064 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->療養生活に必要な知識の提供"
                mon(1) = "<! 2 Off ->家族への介護技術の指導"
                ' The only On entry.
                mon(2) = "<! 3 On ->社会資源利用の決定"
                mon(3) = "<! 4 Off ->主治医との連絡調整"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 64 $Kot 3 $no 1095064 ->"
                    Tyu(1) = "<! 0 ->健康保険制度における訪問看護の機能で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 1095065 Then
            ' 1095065 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->診断書"
                mon(1) = "<! 2 Off ->治療計画書"
                mon(2) = "<! 3 Off ->診療情報提供書"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->訪問看護指示書"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 65 $Kot 4 $no 1095065 ->"
                    Tyu(1) = "<! 0 ->訪問看護サービスの開始で必要なのはどれか。"
                End If
            End If
        ElseIf mm = 1095066 Then
            ' For 1095066 the answer is "2", and the stem spans two slots.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->紙おむつ"
                ' The only On entry.
                mon(1) = "<! 2 On ->安楽尿器"
                mon(2) = "<! 3 Off ->差し込便器"
                mon(3) = "<! 4 Off ->ポータブルトイレ"
                If com <> 3 Then
                    ' $Kot 2 agrees with mon(1).
                    Tyu(0) = "<! $Da 95 $am $mon 66 $Kot 2 $no 1095066 ->"
                    ' A stem spread over several slots prints as separate lines, each followed by
                    ' <BR>.
                    Tyu(1) = "<! 0 ->片麻痺の８５歳の男性。８２歳の妻と自宅で２人暮らし。尿意は伝えられるが、腰を上げることも寝返りもできない。"
                    ' After this line Tyu(3) is still "", so the stem ends with these two
                    ' sentences, each followed by its own <BR>.
                    Tyu(2) = "<! 0 ->排尿に適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095067 Then
            ' 1095067 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->香辛料の多い食事にする。"
                mon(1) = "<! 2 Off ->水分含有量の少ない食事にする。"
                mon(2) = "<! 3 Off ->食間にオリーブオイルを舌表面に塗布する。"
                ' This tag gives "4".
                mon(3) = "<! 4 On ->やわらかい歯ブラシで舌苔を除去する。"
                If com <> 3 Then
                    ' A long case sentence kept in one stem slot.
                    Tyu(0) = "<! $Da 95 $am $mon 67 $Kot 4 $no 1095067 ->"
                    Tyu(1) = "<! 0 ->８３歳の男性。左半身麻痺で要介護３。妻と２人暮らし。訪問看護時に、「このごろ食事がおいしくない」と訴えがあり、口腔内に舌苔が観察された。妻への指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095068 Then
            ' For 1095068 com = 3 returns "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->薬を曜日、時間別に薬ケースに仕分けする。"
                mon(1) = "<! 2 Off ->冷所保存の薬は冷蔵庫に入れて保管する。"
                mon(2) = "<! 3 Off ->飲み忘れた薬は次回にまとめて服用する。"
                mon(3) = "<! 4 Off ->近所の民生委員に服薬確認を依頼する。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 68 $Kot 1 $no 1095068 ->"
                    Tyu(1) = "<! 0 ->独居の高齢者への服薬指導で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095069 Then
            ' 1095069 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->同伴者がいなければ外出できない。"
                mon(1) = "<! 2 Off ->酸素チューブの長さは２m以内とする。"
                ' The only On entry.
                mon(2) = "<! 3 On ->直火を使わない調理方法を選択する。"
                mon(3) = "<! 4 Off ->動作時には浅い呼吸を頻回にする。"
                If com <> 3 Then
                    ' The header points at choice 3.
                    Tyu(0) = "<! $Da 95 $am $mon 69 $Kot 3 $no 1095069 ->"
                    Tyu(1) = "<! 0 ->在宅酸素療法中の独居高齢者への生活指導で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095070 Then
            ' For 1095070 the answer is "1".
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->人工呼吸器の設定値変更の判断"
                mon(1) = "<! 2 Off ->アンビューバッグの使用方法"
                mon(2) = "<! 3 Off ->人工呼吸器の回路交換時期"
                mon(3) = "<! 4 Off ->痰の吸引手技"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 70 $Kot 1 $no 1095070 ->"
                    Tyu(1) = "<! 0 ->在宅人工呼吸療法中の患者の家族への指導内容で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 1095071 Then
            ' 1095071 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' This tag gives "1".
                mon(0) = "<! 1 On ->紙おむつの購入"
                mon(1) = "<! 2 Off ->廊下や階段の手すりの設置"
                mon(2) = "<! 3 Off ->ポータブルトイレの購入"
                mon(3) = "<! 4 Off ->電動ベッドの貸与"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 71 $Kot 1 $no 1095071 ->"
                    Tyu(1) = "<! 0 ->在宅介護で介護保険給付の対象でないのはどれか。"
                End If
            End If
        ElseIf mm = 1095072 Then
            ' For 1095072 com = 3 returns "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->３０歳代で身体的成長が完了する。"
                ' The only On entry.
                mon(1) = "<! 2 On ->４０歳代で暗順応の低下が起こりやすい。"
                mon(2) = "<! 3 Off ->５０歳代で聴力の低下が起こりやすい。"
                mon(3) = "<! 4 Off ->６０歳代で味覚の低下が起こりやすい。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 72 $Kot 2 $no 1095072 ->"
                    Tyu(1) = "<! 0 ->成人の身体的変化で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095073 Then
            ' 1095073 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->声帯ポリープ"
                mon(1) = "<! 2 Off ->窒素酸化物"
                ' The only On entry; the result is "3".
                mon(2) = "<! 3 On ->喫煙"
                mon(3) = "<! 4 Off ->炭酸飲料"
                If com <> 3 Then
                    ' The header points at choice 3.
                    Tyu(0) = "<! $Da 95 $am $mon 73 $Kot 3 $no 1095073 ->"
                    Tyu(1) = "<! 0 ->喉頭癌の危険因子はどれか。"
                End If
            End If
        ElseIf mm = 1095074 Then
            ' For 1095074 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->体位ドレナージ"
                ' The single On entry.
                mon(1) = "<! 2 On ->在宅酸素療法"
                mon(2) = "<! 3 Off ->去痰薬"
                mon(3) = "<! 4 Off ->抗菌薬の予防投与"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 74 $Kot 2 $no 1095074 ->"
                    Tyu(1) = "<! 0 ->慢性閉塞性肺疾患の生命予後を改善するのはどれか。"
                End If
            End If
        ElseIf mm = 1095075 Then
            ' 1095075 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches, so moj1 = "1".
                mon(0) = "<! 1 On ->痛みの部位や増強因子を把握する。"
                mon(1) = "<! 2 Off ->鎮痛薬は痛みが出現してから内服する。"
                mon(2) = "<! 3 Off ->鎮痛薬の緊急追加は最小限にする。"
                mon(3) = "<! 4 Off ->筋緊張法によって痛みの軽減を図る。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 75 $Kot 1 $no 1095075 ->"
                    Tyu(1) = "<! 0 ->癌性疼痛への患者自身の対処で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095076 Then
            ' For 1095076 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->食塩の摂取量は１日１５gを目安にする。"
                mon(1) = "<! 2 Off ->蛋白質の摂取は動物性を主体にする。"
                ' The only On entry.
                mon(2) = "<! 3 On ->食事は１日３日摂取する。"
                mon(3) = "<! 4 Off ->間食は１日５００kcalを目安にする。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 76 $Kot 3 $no 1095076 ->"
                    Tyu(1) = "<! 0 ->健康増進のための食習慣で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095077 Then
            ' 1095077 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->電解質の異常"
                mon(1) = "<! 2 Off ->ショック"
                mon(2) = "<! 3 Off ->感染"
                ' Matched last; the result is "4".
                mon(3) = "<! 4 On ->拘縮"
                If com <> 3 Then
                    ' The Roman numeral in the stem is a single full-width character and is
                    ' printed as is.
                    Tyu(0) = "<! $Da 95 $am $mon 77 $Kot 4 $no 1095077 ->"
                    Tyu(1) = "<! 0 ->身体の４０％にⅡ度の熱傷を受けた患者で、受傷２４時間以内に起こりにくいのはどれか。"
                End If
            End If
        ElseIf mm = 1095078 Then
            ' For 1095078 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->筋反射低下"
                mon(1) = "<! 2 Off ->吃逆"
                ' The only On entry.
                mon(2) = "<! 3 On ->呼吸抑制"
                mon(3) = "<! 4 Off ->肺塞栓"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 78 $Kot 3 $no 1095078 ->"
                    Tyu(1) = "<! 0 ->全身麻酔後の気管チューブ抜管直後に注意するのはどれか。"
                End If
            End If
        ElseIf mm = 1095079 Then
            ' 1095079 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->好塩基球"
                ' This tag gives "2". mon(3) contains "CRP", which has no "On".
                mon(1) = "<! 2 On ->好中球"
                mon(2) = "<! 3 Off ->赤血球"
                mon(3) = "<! 4 Off ->CRP(C反応性蛋白)"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 79 $Kot 2 $no 1095079 ->"
                    Tyu(1) = "<! 0 ->抗癌薬治療中の感染予防で重要な検査項目はどれか。"
                End If
            End If
        ElseIf mm = 1095080 Then
            ' For 1095080 com = 3 returns "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->血管外漏出"
                mon(1) = "<! 2 Off ->感染"
                mon(2) = "<! 3 Off ->血栓形成"
                mon(3) = "<! 4 Off ->アレルギー反応"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 80 $Kot 1 $no 1095080 ->"
                    Tyu(1) = "<! 0 ->抗癌薬を末梢静脈から注入している患者が刺入部の痛みを訴えたため、看護師は直ちに注入を中止した。予期した危険性はどれか。"
                End If
            End If
        ElseIf mm = 1095081 Then
            ' 1095081 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->外来受診の頻度を患者が決める。"
                mon(1) = "<! 2 Off ->インスリンの投与間隔を患者が変更する。"
                mon(2) = "<! 3 Off ->医療者の助言を実行する。"
                ' The only On entry; the result is "4".
                mon(3) = "<! 4 On ->冷汗が出たら低血糖を疑う。"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 81 $Kot 4 $no 1095081 ->"
                    Tyu(1) = "<! 0 ->１型糖尿病患者の自己モニタリングに該当するのはどれか。"
                End If
            End If
        ElseIf mm = 1095082 Then
            ' For 1095082 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->ドレナージ中は輸液を行わない。"
                mon(1) = "<! 2 Off ->呼吸困難が消失するまでドレナージをする。"
                ' The single On entry.
                mon(2) = "<! 3 On ->胸腔ドレーンは水封にして管理する。"
                mon(3) = "<! 4 Off ->歩行時は胸腔ドレーンをクランプしない。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 82 $Kot 3 $no 1095082 ->"
                    Tyu(1) = "<! 0 ->胸水貯留時の胸腔ドレナージ法で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095083 Then
            ' 1095083 uses image choices, so mon(0) contains $oi and the labelled layout applies.
            ' The answer is choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am083_0.jpg@ align=@center@ >"
                mon(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095am083_1.jpg@ align=@center@ >"
                mon(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am083_2.jpg@ align=@center@ >"
                ' The On tag on the fourth image gives "4".
                mon(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095am083_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' The stem is one long text slot with no figure.
                    Tyu(0) = "<! $Da 95 $am $mon 83 $Kot 4 $no 1095083 ->"
                    Tyu(1) = "<! 0 ->２２歳の女性。四肢のしびれと胸部絞扼感とを訴えている。胸部聴診所見は正常、呼吸数３５/分、脈拍数８８/分、整、血圧１１８/７２mmHgであった。この患者の動脈血ガス分析で最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1095084 Then
            ' For 1095084 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->心室性期外収縮"
                mon(1) = "<! 2 Off ->皮下気腫"
                ' The only On entry.
                mon(2) = "<! 3 On ->心タンポナーデ"
                mon(3) = "<! 4 Off ->麻酔覚醒遅延"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 84 $Kot 3 $no 1095084 ->"
                    Tyu(1) = "<! 0 ->開心術後１日の成人患者。脈拍数１１６/分、整、血圧８８/７８mmHg。時間尿量は徐々に減少し、ぐったりとして反応は鈍い。考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1095085 Then
            ' 1095085 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->カリウム値"
                mon(1) = "<! 2 Off ->カルシウム値"
                mon(2) = "<! 3 Off ->ビリルビン値"
                mon(3) = "<! 4 Off ->クレアチニン値"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 85 $Kot 1 $no 1095085 ->"
                    Tyu(1) = "<! 0 ->ループ系利尿薬とジギタリス製剤を服用している。最も注意すべき血液検査項目はどれか。"
                End If
            End If
        ElseIf mm = 1095086 Then
            ' For 1095086 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->栄養剤の注入時は仰臥位にする。"
                ' The only On entry.
                mon(1) = "<! 2 On ->下痢のときは栄養剤の注入速度を遅くする。"
                mon(2) = "<! 3 Off ->術後２週間は瘻孔周囲を消毒する。"
                mon(3) = "<! 4 Off ->入浴時には創傷被覆材で保護する。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 86 $Kot 2 $no 1095086 ->"
                    Tyu(1) = "<! 0 ->胃瘻造設患者の看護で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095087 Then
            ' 1095087 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->瘻孔形成"
                mon(1) = "<! 2 Off ->腸管癒着"
                mon(2) = "<! 3 Off ->裏急後重"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->腸管穿孔"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 87 $Kot 4 $no 1095087 ->"
                    Tyu(1) = "<! 0 ->大腸ポリープの内視鏡的切除を受けた患者がその日の夜、顔面蒼白で、激しい腹痛を訴えて救急外来を受診した。考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1095088 Then
            ' For 1095088 com = 3 returns "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->血中アンモニアの上昇"
                ' The only On entry. The "γ-GTP" text in mon(2) has no "On".
                mon(1) = "<! 2 On ->アルブミンの低下"
                mon(2) = "<! 3 Off ->γ-GTPの上昇"
                mon(3) = "<! 4 Off ->プロトロンビン時間の延長"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 88 $Kot 2 $no 1095088 ->"
                    ' This uses one stem slot. 1095088, 1095089 and 1095090 are separate
                    ' questions and share no case text.
                    Tyu(1) = "<! 0 ->肝硬変患者の腹水貯留に関連するのはどれか。"
                End If
            End If
        ElseIf mm = 1095089 Then
            ' 1095089 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->摂取カロリーは標準体重から算出する。"
                mon(1) = "<! 2 Off ->インスリン治療中はカロリー制限をしない。"
                mon(2) = "<! 3 Off ->糖質による摂取カロリーは全体の３０％以下にする。"
                mon(3) = "<! 4 Off ->肥満がある場合には１,２００kcal/日以下とする。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 89 $Kot 1 $no 1095089 ->"
                    Tyu(1) = "<! 0 ->２型糖尿病患者への食事指導で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095090 Then
            ' For 1095090 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->多価不飽和脂肪酸よりも飽和脂肪酸の摂取を多くする。"
                mon(1) = "<! 2 Off ->水溶性食物繊維よりも不溶性食物繊維の摂取を多くする。"
                mon(2) = "<! 3 Off ->糖質では単糖類の摂取を多くする。"
                ' The only On entry.
                mon(3) = "<! 4 On ->抗酸化ビタミンを含む食品の摂取を多くする。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 90 $Kot 4 $no 1095090 ->"
                    Tyu(1) = "<! 0 ->５３歳の男性。身長１７５cm、体重８５kg。検査値はコレステロール２８０mg/dl、トリグリセライド１６０mg/dl、空腹時血糖１１０mg/dlであった。食事指導で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095091 Then
            ' 1095091 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->PSP(フェノールスルホンフタレイン)１５分値"
                ' This tag gives "2". The ASCII abbreviations in the other choices hold no "On".
                mon(1) = "<! 2 On ->内因性クレアチニンクリアランス"
                mon(2) = "<! 3 Off ->点滴静注腎盂造影(DIP)"
                mon(3) = "<! 4 Off ->逆行性腎盂造影(RP)"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 91 $Kot 2 $no 1095091 ->"
                    Tyu(1) = "<! 0 ->慢性腎不全で透析導入を判断するときの指標となる腎機能検査はどれか。"
                End If
            End If
        ElseIf mm = 1095092 Then
            ' For 1095092 com = 3 returns "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->マラリア"
                mon(1) = "<! 2 Off ->コレラ"
                mon(2) = "<! 3 Off ->赤痢"
                mon(3) = "<! 4 Off ->破傷風"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 92 $Kot 1 $no 1095092 ->"
                    Tyu(1) = "<! 0 ->海外出張から帰国した会社員が、この１週間に３９℃の発熱と解熱を繰り返すため受診した。考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1095093 Then
            ' 1095093 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->薬物依存"
                mon(1) = "<! 2 Off ->無月経"
                ' The only On entry.
                mon(2) = "<! 3 On ->消化性潰瘍"
                mon(3) = "<! 4 Off ->糖尿病"
                If com <> 3 Then
                    ' The header points at choice 3.
                    Tyu(0) = "<! $Da 95 $am $mon 93 $Kot 3 $no 1095093 ->"
                    Tyu(1) = "<! 0 ->非ステロイド性抗炎症薬で注意すべき有害作用はどれか。"
                End If
            End If
        ElseIf mm = 1095094 Then
            ' For 1095094 the answer is "1".
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call. "IgE" does not contain "On".
                mon(0) = "<! 1 On ->IgE抗体が関与する。"
                mon(1) = "<! 2 Off ->抗核抗体が陽性になる。"
                mon(2) = "<! 3 Off ->四肢の伸側に好発する。"
                mon(3) = "<! 4 Off ->患者の発汗が増加する。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 94 $Kot 1 $no 1095094 ->"
                    Tyu(1) = "<! 0 ->アトピー性皮膚炎で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095095 Then
            ' 1095095 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->高齢者では低音域が障害される。"
                mon(1) = "<! 2 Off ->音叉検査では患耳の方が大きく聞こえる。"
                ' The only On entry.
                mon(2) = "<! 3 On ->気導聴力と骨導聴力の両方が低下する。"
                mon(3) = "<! 4 Off ->聴覚の明瞭度は障害されない。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 95 $Kot 3 $no 1095095 ->"
                    Tyu(1) = "<! 0 ->感音性難聴の特徴はどれか。"
                End If
            End If
        ElseIf mm = 1095096 Then
            ' For 1095096 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->眼圧上昇"
                mon(1) = "<! 2 Off ->硝子体混濁"
                ' The single On entry.
                mon(2) = "<! 3 On ->視野欠損"
                mon(3) = "<! 4 Off ->瞳孔縮小"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 96 $Kot 3 $no 1095096 ->"
                    Tyu(1) = "<! 0 ->網膜剥離で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095097 Then
            ' 1095097 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->言葉を流暢に話せなくなる。"
                mon(1) = "<! 2 Off ->話せるが錯語が多くなる。"
                mon(2) = "<! 3 Off ->安定して立っていられない。"
                ' Matched last; the result is "4".
                mon(3) = "<! 4 On ->手にした物品が閉眼では識別できない。"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 97 $Kot 4 $no 1095097 ->"
                    Tyu(1) = "<! 0 ->頭頂葉の障害で出現しやすい症状はどれか。"
                End If
            End If
        ElseIf mm = 1095098 Then
            ' For 1095098 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->外傷による皮膚の瘢痕"
                ' The only On entry.
                mon(1) = "<! 2 On ->長期間のギプス固定"
                mon(2) = "<! 3 Off ->頚椎カラーの装着"
                mon(3) = "<! 4 Off ->脳血管障害による麻痺"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 98 $Kot 2 $no 1095098 ->"
                    Tyu(1) = "<! 0 ->フォルクマン拘縮(阻血性拘縮)を起こしやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1095099 Then
            ' 1095099 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->尿量の増加"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->排ガスの停止"
                mon(2) = "<! 3 Off ->胃管からの排液量の減少"
                mon(3) = "<! 4 Off ->創部からの血性浸出液"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 99 $Kot 2 $no 1095099 ->"
                    Tyu(1) = "<! 0 ->開腹術後患者の閉塞性(単純性)イレウスの徴候はどれか。"
                End If
            End If
        ElseIf mm = 1095100 Then
            ' For 1095100 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->残尿測定は自力排尿後毎回行う。"
                mon(1) = "<! 2 Off ->尿意を感じるまで膀胱内にカテーテルを留置する。"
                mon(2) = "<! 3 Off ->排尿時の用手膀胱圧迫は行わない。"
                ' The only On entry.
                mon(3) = "<! 4 On ->残尿量３０～５０mlが残尿測定中止の目安となる。"
                If com <> 3 Then
                    ' $mon reaches three digits here; the header is still copied verbatim.
                    Tyu(0) = "<! $Da 95 $am $mon 100 $Kot 4 $no 1095100 ->"
                    Tyu(1) = "<! 0 ->広汎子宮全摘出術後の排尿障害時の看護で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095101 Then
            ' 1095101 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->糖尿病"
                mon(1) = "<! 2 Off ->高血圧症"
                mon(2) = "<! 3 Off ->甲状腺機能亢進症"
                mon(3) = "<! 4 Off ->胆石症"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 101 $Kot 1 $no 1095101 ->"
                    Tyu(1) = "<! 0 ->勃起障害を起こすのはどれか。"
                End If
            End If
        ElseIf mm = 1095102 Then
            ' For 1095102 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->虚血性心疾患"
                ' The only On entry.
                mon(1) = "<! 2 On ->高血圧性疾患"
                mon(2) = "<! 3 Off ->糖尿病"
                mon(3) = "<! 4 Off ->関節症"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 102 $Kot 2 $no 1095102 ->"
                    Tyu(1) = "<! 0 ->平成１４年患者調査における６５歳以上の外来受診で最も多い傷病はどれか。"
                End If
            End If
        ElseIf mm = 1095103 Then
            ' 1095103 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->体験の一部を忘れる。"
                mon(1) = "<! 2 Off ->物忘れの自覚がない。"
                mon(2) = "<! 3 Off ->行動障害を伴うことがある。"
                mon(3) = "<! 4 Off ->時間や判断が不確かとなる。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 103 $Kot 1 $no 1095103 ->"
                    Tyu(1) = "<! 0 ->加齢に伴う生理的記憶障害はどれか。"
                End If
            End If
        ElseIf mm = 1095104 Then
            ' For 1095104 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->排泄機能"
                mon(1) = "<! 2 Off ->言語機能"
                mon(2) = "<! 3 Off ->感覚機能"
                ' The only On entry.
                mon(3) = "<! 4 On ->精神機能"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 104 $Kot 4 $no 1095104 ->"
                    Tyu(1) = "<! 0 ->一人暮らしの高齢者。老人クラブの班長として活発に活動していたが、辞めたあと急に閉じこもりがちとなった。今後の観察で最も優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 1095105 Then
            ' 1095105 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->つなぎ服を着用してもらう。"
                mon(1) = "<! 2 Off ->ベッドがら降りられないように柵で囲む。"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->排尿パターンを把握する。"
                mon(3) = "<! 4 Off ->睡眠薬を服用させる。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 105 $Kot 3 $no 1095105 ->"
                    Tyu(1) = "<! 0 ->８２歳の女性。中等度認知症(痴呆)と診断され、失禁のためおむつを使用している。夜間におむつを外し歩き回ることがある。適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095106 Then
            ' For 1095106 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->バーセル・インデックス"
                ' The only On entry.
                mon(1) = "<! 2 On ->ブレーデン・スケール"
                mon(2) = "<! 3 Off ->グラスゴー・コーマ・スケール"
                mon(3) = "<! 4 Off ->カッツ・インデックス"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 106 $Kot 2 $no 1095106 ->"
                    Tyu(1) = "<! 0 ->褥瘡発生の予測に用いるのはどれか。"
                End If
            End If
        ElseIf mm = 1095107 Then
            ' 1095107 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->蛋白質の摂取量は年齢とともに増加する。"
                mon(1) = "<! 2 Off ->総エネルギー摂取量は成人と変わらない。"
                ' The single On entry.
                mon(2) = "<! 3 On ->糖質に偏った摂取傾向にある。"
                mon(3) = "<! 4 Off ->脂質の摂取量は成人よりも増加する。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 107 $Kot 3 $no 1095107 ->"
                    Tyu(1) = "<! 0 ->高齢者の栄養摂取の実態で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095108 Then
            ' For 1095108 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->清拭には薬用石けんを用いる。"
                mon(1) = "<! 2 Off ->化学繊維のパジャマを着用する。"
                ' The only On entry.
                mon(2) = "<! 3 On ->就寝前に保湿クリームを塗布する。"
                mon(3) = "<! 4 Off ->室内湿度は３０％～４０％を保つ。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 108 $Kot 3 $no 1095108 ->"
                    Tyu(1) = "<! 0 ->全身のそう痒感が強く夜間覚醒することが多い高齢者の援助で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095109 Then
            ' 1095109 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->オーバーテーブルにつかまって立ち上がるよう指導する。"
                mon(1) = "<! 2 Off ->ベッド柵は外れないように全柵を固定する。"
                mon(2) = "<! 3 Off ->ポータブルトイレは高齢者の左側に置く。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->車椅子を止めている時はフットレストから足を床に下ろす。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 109 $Kot 4 $no 1095109 ->"
                    Tyu(1) = "<! 0 ->左片麻痺のある高齢者の転倒・転落の防止対策で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095110 Then
            ' For 1095110 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->機能性尿失禁症"
                mon(1) = "<! 2 Off ->切迫性尿失禁"
                mon(2) = "<! 3 Off ->腹圧性尿失禁"
                ' The only On entry.
                mon(3) = "<! 4 On ->溢流性尿失禁"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 110 $Kot 4 $no 1095110 ->"
                    Tyu(1) = "<! 0 ->前立腺肥大症で尿失禁のタイプはどれか。"
                End If
            End If
        ElseIf mm = 1095111 Then
            ' 1095111 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches, so moj1 = "1".
                mon(0) = "<! 1 On ->老人性膣炎---白色帯下"
                mon(1) = "<! 2 Off ->パーキンソン病---起立性低血圧"
                mon(2) = "<! 3 Off ->頚椎症---上肢のしびれ"
                mon(3) = "<! 4 Off ->白内障---視力低下"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 111 $Kot 1 $no 1095111 ->"
                    Tyu(1) = "<! 0 ->高齢者に多くみられる疾患とその症状との組み合わせで誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1095112 Then
            ' For 1095112 com = 3 returns "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->起立性低血圧"
                ' The only On entry.
                mon(1) = "<! 2 On ->脱水"
                mon(2) = "<! 3 Off ->低アルブミン血症"
                mon(3) = "<! 4 Off ->肝機能障害"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 112 $Kot 2 $no 1095112 ->"
                    Tyu(1) = "<! 0 ->８０歳の男性。心不全で利尿薬を服用している。昨日から下痢が４回あり、傾眠状態である。アセスメントで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095113 Then
            ' 1095113 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->いつでも家族と会えるように配慮する。"
                mon(1) = "<! 2 Off ->落ち込まないように励ます。"
                mon(2) = "<! 3 Off ->睡眠薬の使用を検討する。"
                mon(3) = "<! 4 Off ->楽しい話題で会話する。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 113 $Kot 1 $no 1095113 ->"
                    Tyu(1) = "<! 0 ->死の恐怖を訴える終末期の高齢者へのケアで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095114 Then
            ' For 1095114 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->長期療養が必要と認められる要支援者を対象とする。"
                ' The only On entry.
                mon(1) = "<! 2 On ->看護職員数の基準は常勤換算方法で入院患者６人に１人以上である。"
                mon(2) = "<! 3 Off ->介護支援専門員は入院患者１００人に３人以上を配置する。"
                mon(3) = "<! 4 Off ->病室の病床数は６床以下とする。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 114 $Kot 2 $no 1095114 ->"
                    Tyu(1) = "<! 0 ->指定介護療養型医療施設(療養病床)で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095115 Then
            ' 1095115 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->介護老人保健施設を小規模化したものである。"
                mon(1) = "<! 2 Off ->知人の来訪には時間の制限がある。"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->入居者が中心となり掃除や洗濯などを行う。"
                mon(3) = "<! 4 Off ->援助者は訓練的治療を計画する必要がある。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 115 $Kot 3 $no 1095115 ->"
                    Tyu(1) = "<! 0 ->認知症(痴呆)対応型共同生活介護(グループホーム)で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095116 Then
            ' For 1095116 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->事故防止への援助"
                mon(1) = "<! 2 Off ->家族介護負担の軽減"
                mon(2) = "<! 3 Off ->セルフケアへの支援"
                ' The only On entry.
                mon(3) = "<! 4 On ->居宅サービス計画の作成"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 116 $Kot 4 $no 1095116 ->"
                    Tyu(1) = "<! 0 ->高齢者への訪問看護の目的で誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1095117 Then
            ' 1095117 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->配偶者を介護する者が最も多い。"
                mon(1) = "<! 2 Off ->８０歳以上の者が最も多い。"
                mon(2) = "<! 3 Off ->５割の者が終日介護している。"
                mon(3) = "<! 4 Off ->８割の者が３年以上介護している。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 117 $Kot 1 $no 1095117 ->"
                    Tyu(1) = "<! 0 ->男性介護者の現状で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095118 Then
            ' For 1095118 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->基本的信頼"
                ' The only On entry.
                mon(1) = "<! 2 On ->自律性"
                mon(2) = "<! 3 Off ->自発性"
                mon(3) = "<! 4 Off ->勤勉性"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 118 $Kot 2 $no 1095118 ->"
                    Tyu(1) = "<! 0 ->エリクソンによる幼児前期の発達課題はどれか。"
                End If
            End If
        ElseIf mm = 1095119 Then
            ' 1095119 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->カウプ指数１５は正常範囲である。"
                mon(1) = "<! 2 Off ->肥満度２０％以上は高度肥満である。"
                mon(2) = "<! 3 Off ->身長の発育速度は思春期に最大になる。"
                mon(3) = "<! 4 Off ->骨端線の閉鎖が早いほど最終身長は高くなる。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 119 $Kot 1 $no 1095119 ->"
                    Tyu(1) = "<! 0 ->身体発育で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095120 Then
            ' For 1095120 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->毎日の体重測定"
                mon(1) = "<! 2 Off ->出生直後の抗菌薬の点眼"
                ' The only On entry.
                mon(2) = "<! 3 On ->沐浴時の胎脂の除去"
                mon(3) = "<! 4 Off ->臍帯脱落までの臍部消毒"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 120 $Kot 3 $no 1095120 ->"
                    Tyu(1) = "<! 0 ->早期新生児の看護で必要がないのはどれか。"
                End If
            End If
        ElseIf mm = 1095121 Then
            ' 1095121 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->生後３ヶ月"
                ' This tag gives "2". "7kg" contains no "On".
                mon(1) = "<! 2 On ->体重７kg"
                mon(2) = "<! 3 Off ->舌の挺出反射の出現"
                mon(3) = "<! 4 Off ->咬反射の出現"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 121 $Kot 2 $no 1095121 ->"
                    Tyu(1) = "<! 0 ->標準的な離乳開始の目安はどれか。"
                End If
            End If
        ElseIf mm = 1095122 Then
            ' For 1095122 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->頸部リンパ節の腫脹消失後"
                mon(1) = "<! 2 Off ->解熱後３日"
                ' The only On entry.
                mon(2) = "<! 3 On ->発疹消失後"
                mon(3) = "<! 4 Off ->色素沈着消失後"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 122 $Kot 3 $no 1095122 ->"
                    Tyu(1) = "<! 0 ->風疹罹患後の児童の登校開始可能時期はどれか。"
                End If
            End If
        ElseIf mm = 1095123 Then
            ' 1095123 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->泣いている児を単独で体重計に載せて測定する。"
                ' The only On entry.
                mon(1) = "<! 2 On ->母親が抱いて測定し、値から母親の体重を引く。"
                mon(2) = "<! 3 Off ->母親から児の体重を聞く。"
                mon(3) = "<! 4 Off ->１ヶ月前の受診時に測定した値を用いる。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 123 $Kot 2 $no 1095123 ->"
                    Tyu(1) = "<! 0 ->ファロー四徴症で通院中の１歳児が入院した。体重を把握する方法で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095124 Then
            ' For 1095124 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->「動くと１回で終わらないよ」"
                mon(1) = "<! 2 Off ->「この検査は痛くないよ」"
                mon(2) = "<! 3 Off ->「泣いちゃいけないよ」"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->「終わったら何をしようか」"
                If com <> 3 Then
                    ' The header points at choice 4.
                    Tyu(0) = "<! $Da 95 $am $mon 124 $Kot 4 $no 1095124 ->"
                    Tyu(1) = "<! 0 ->採血を受ける５歳児への声掛けで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095125 Then
            ' 1095125 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->散剤と水とを口に含ませる。"
                mon(1) = "<! 2 Off ->ジュース１００mlに溶く。"
                mon(2) = "<! 3 Off ->オブラートに包む。"
                ' The only On entry.
                mon(3) = "<! 4 On ->少量の白湯に溶く。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 125 $Kot 4 $no 1095125 ->"
                    Tyu(1) = "<! 0 ->２歳児への散剤の与薬方法で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095126 Then
            ' For 1095126 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->孤独感---ビデオレターの活用"
                mon(1) = "<! 2 Off ->感覚刺激の不足---テレビゲームの持込許可"
                mon(2) = "<! 3 Off ->学校教育の中断---養護学校への転籍"
                ' The only On entry. The hyphens joining the two halves are plain text.
                mon(3) = "<! 4 On ->医療従事者への恐怖心---医療従事者のマスク非着用"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 126 $Kot 4 $no 1095126 ->"
                    Tyu(1) = "<! 0 ->長期の隔離入院が子どもに及ぼす影響とその対策との組み合わせで誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1095127 Then
            ' 1095127 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->感染症症状の確認"
                mon(1) = "<! 2 Off ->育児相談"
                mon(2) = "<! 3 Off ->病棟との連携"
                mon(3) = "<! 4 Off ->社会資源の紹介"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 127 $Kot 1 $no 1095127 ->"
                    Tyu(1) = "<! 0 ->小児の外来看護で最も優先されるのはどれか。"
                End If
            End If
        ElseIf mm = 1095128 Then
            ' For 1095128 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->心臓マッサージ３回につき１回人工呼吸をする。"
                mon(1) = "<! 2 Off ->心臓マッサージは６０回/分を目安に行う。"
                ' The only On entry.
                mon(2) = "<! 3 On ->心臓マッサージは胸骨中央下部を圧迫する。"
                mon(3) = "<! 4 Off ->心臓マッサージは実施者の示指と中指とで行う。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 128 $Kot 3 $no 1095128 ->"
                    Tyu(1) = "<! 0 ->幼児の心肺蘇生で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095129 Then
            ' 1095129 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->雇用者全体に占める女性割合の上昇"
                mon(1) = "<! 2 Off ->合計特殊出生率の上昇"
                mon(2) = "<! 3 Off ->乳がん死亡率の低下"
                mon(3) = "<! 4 Off ->未婚率の低下"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 129 $Kot 1 $no 1095129 ->"
                    Tyu(1) = "<! 0 ->昭和５０年(１９７５年)以降の推移で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095130 Then
            ' For 1095130 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->精子の受精能力は射精後１２時間である。"
                mon(1) = "<! 2 Off ->卵子の受精能力は排卵後４８時間である。"
                ' The only On entry.
                mon(2) = "<! 3 On ->受精は卵管膨大部で起こる。"
                mon(3) = "<! 4 Off ->受精後２４時間で着床する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 130 $Kot 3 $no 1095130 ->"
                    Tyu(1) = "<! 0 ->妊娠の成立で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095131 Then
            ' 1095131 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->基礎体温が二相性になると初経が発来する。"
                mon(1) = "<! 2 Off ->BMIが低いほど初経発来が早い。"
                ' This tag gives "3". "BMI" in mon(1) holds no "On".
                mon(2) = "<! 3 On ->持続(性)無月経の原因は視床下部性が多い。"
                mon(3) = "<! 4 Off ->月経周期は初経後２年で整順化する。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 131 $Kot 3 $no 1095131 ->"
                    Tyu(1) = "<! 0 ->思春期の月経で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095132 Then
            ' For 1095132 com = 3 returns "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->便秘---浣腸"
                ' The only On entry.
                mon(1) = "<! 2 On ->つわり---補食"
                mon(2) = "<! 3 Off ->下肢けいれん---葉酸摂取"
                mon(3) = "<! 4 Off ->頻尿---水分制限"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 132 $Kot 2 $no 1095132 ->"
                    Tyu(1) = "<! 0 ->妊娠期のマイナートラブルと保健指導との組み合わせで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095133 Then
            ' 1095133 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->妊婦健康診断を受ける医療機関で交付される。"
                mon(1) = "<! 2 Off ->妊婦健康診断の結果は妊婦が記載する。"
                mon(2) = "<! 3 Off ->妊娠から３歳までの母と子の健康・成長記録である。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->子どもの予防接種記録が含まれる。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 133 $Kot 4 $no 1095133 ->"
                    Tyu(1) = "<! 0 ->母子健康手帳で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095134 Then
            ' For 1095134 the answer is "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->子宮収縮促進"
                ' The only On entry.
                mon(1) = "<! 2 On ->便秘予防"
                mon(2) = "<! 3 Off ->乳管開通"
                mon(3) = "<! 4 Off ->母児愛着形成"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 134 $Kot 2 $no 1095134 ->"
                    Tyu(1) = "<! 0 ->早期授乳の利点でないのはどれか。"
                End If
            End If
        ElseIf mm = 1095135 Then
            ' 1095135 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->排尿を済ませてから実施する。"
                mon(1) = "<! 2 Off ->産褥ガードルを外して実施する。"
                ' The only On entry.
                mon(2) = "<! 3 On ->腹筋運動から開始する。"
                mon(3) = "<! 4 Off ->１日に２,３回実施する。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 135 $Kot 3 $no 1095135 ->"
                    Tyu(1) = "<! 0 ->産褥体操で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 1095136 Then
            ' 1095136 uses image choices. The answer is choice 2, and the page takes the labelled
            ' layout.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095am136_0.jpg@ align=@center@ >"
                ' The On tag on the second image gives "2". Its label is "2." from Mid("12345", 2,
                ' 1).
                mon(1) = "<! 2 On $zu -><IMG SRC=@$oi\095\095am136_1.jpg@ align=@center@ >"
                mon(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095am136_2.jpg@ align=@center@ >"
                mon(3) = "<! 4 Off $zu -><IMG SRC=@$oi\095\095am136_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' The header points at choice 2.
                    Tyu(0) = "<! $Da 95 $am $mon 136 $Kot 2 $no 1095136 ->"
                    Tyu(1) = "<! 0 ->緊張性頚反射はどれか。"
                End If
            End If
        ElseIf mm = 1095137 Then
            ' For 1095137 com = 3 returns "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->分娩監視装置を装着する。"
                mon(1) = "<! 2 Off ->膀胱留置カテーテルを挿入する。"
                mon(2) = "<! 3 Off ->抗菌薬を準備する。"
                mon(3) = "<! 4 Off ->飲食を禁止する。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 137 $Kot 1 $no 1095137 ->"
                    Tyu(1) = "<! 0 ->妊娠４１週５日。点滴静脈内注射で陣痛誘発を開始した。開始時の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1095138 Then
            ' 1095138 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->溶血性貧血"
                mon(1) = "<! 2 Off ->高血糖"
                mon(2) = "<! 3 Off ->低カリウム血症"
                ' The only On entry.
                mon(3) = "<! 4 On ->高ビリルビン血症"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 138 $Kot 4 $no 1095138 ->"
                    Tyu(1) = "<! 0 ->正期産の低出生体重児に起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1095139 Then
            ' For 1095139 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->妊娠末期の鉄欠乏性貧血"
                mon(1) = "<! 2 Off ->遷延分娩による排尿障害"
                mon(2) = "<! 3 Off ->頚管裂傷による分娩時出血"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->帝王切開術による離床遅延"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 139 $Kot 4 $no 1095139 ->"
                    Tyu(1) = "<! 0 ->産褥期に血栓性静脈炎を最も起こしやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1095140 Then
            ' 1095140 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->破壊的衝動をスポーツや文化的な活動に向ける。"
                mon(1) = "<! 2 Off ->怒りの感情を直接相手にぶつけず物にあたる。"
                mon(2) = "<! 3 Off ->嫌いな人に対して必要以上に丁寧に接する。"
                mon(3) = "<! 4 Off ->他人の考えや良い面を模倣する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 140 $Kot 1 $no 1095140 ->"
                    Tyu(1) = "<! 0 ->昇華という防衛機制の説明で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095141 Then
            ' For 1095141 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->食事の量"
                mon(1) = "<! 2 Off ->睡眠の質"
                ' The only On entry.
                mon(2) = "<! 3 On ->言動の変化"
                mon(3) = "<! 4 Off ->服薬の状況"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 141 $Kot 3 $no 1095141 ->"
                    Tyu(1) = "<! 0 ->希死念慮を訴えて入院したうつ病患者。１週が経過し、行動抑制は改善され始め、活動も活発化してきた。最も注意すべきことはどれか。"
                End If
            End If
        ElseIf mm = 1095142 Then
            ' 1095142 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->人格(パーソナリティ)障害"
                mon(1) = "<! 2 Off ->感情障害"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->心的外傷後、ストレス障害"
                mon(3) = "<! 4 Off ->全般性不安障害"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 142 $Kot 3 $no 1095142 ->"
                    Tyu(1) = "<! 0 ->２０代の女性。交通事故に遭って２ヶ月経過したが、事故の夢を見たり、事故の様子が突然よみがえり怖くて仕事が手につかないと訴えて受診した。この障害はどれか。"
                End If
            End If
        ElseIf mm = 1095143 Then
            ' For 1095143 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->血統妄想がある。"
                mon(1) = "<! 2 Off ->注察妄想がある。"
                mon(2) = "<! 3 Off ->追跡妄想がある。"
                ' The only On entry.
                mon(3) = "<! 4 On ->被害妄想がある。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 143 $Kot 4 $no 1095143 ->"
                    Tyu(1) = "<! 0 ->統合失調症患者が自宅を訪問した看護師に「あなたは先週来たとき私のお金をとったでしょう」と言葉を荒げて尋ねた。解釈で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1095144 Then
            ' 1095144 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->発作の持続時間を観察する。"
                mon(1) = "<! 2 Off ->上肢を固定し発作を抑制する。"
                mon(2) = "<! 3 Off ->舌圧子を口腔内に挿入する。"
                mon(3) = "<! 4 Off ->頸部を固定し保護する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 144 $Kot 1 $no 1095144 ->"
                    Tyu(1) = "<! 0 ->てんかんの患者が強直間代性のけいれん発作を起こし畳の上に仰向け倒れた。正しい対応はどれか。"
                End If
            End If
        ElseIf mm = 1095145 Then
            ' For 1095145 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->考えが進まない。"
                mon(1) = "<! 2 Off ->考えが外から吹き込まれる。"
                mon(2) = "<! 3 Off ->考えが抜き取られる。"
                ' The only On entry.
                mon(3) = "<! 4 On ->考えが次々と浮かぶ。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 145 $Kot 4 $no 1095145 ->"
                    Tyu(1) = "<! 0 ->躁状態の患者にみられる特徴的な訴えはどれか。"
                End If
            End If
        ElseIf mm = 1095146 Then
            ' 1095146 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->患者の生活ペースに合わせる。"
                mon(1) = "<! 2 Off ->患者の意思の発動を待つ。"
                mon(2) = "<! 3 Off ->患者に今の状態を振り返らせる。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->患者に具体的な活動を提案する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $am $mon 146 $Kot 4 $no 1095146 ->"
                    Tyu(1) = "<! 0 ->陰性症状の強い統合失調症患者に対して社会復帰を促すのに適切な対応はどれか。"
                End If
            End If
        ElseIf mm = 1095147 Then
            ' For 1095147 the answer is "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->過呼吸"
                mon(1) = "<! 2 Off ->巨大結腸症"
                mon(2) = "<! 3 Off ->悪性症候群"
                mon(3) = "<! 4 Off ->頻脈"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 147 $Kot 1 $no 1095147 ->"
                    Tyu(1) = "<! 0 ->長期に抗精神病薬を服用している患者の副作用でないのはどれか。"
                End If
            End If
        ElseIf mm = 1095148 Then
            ' 1095148 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->そう痒感"
                ' The only On entry.
                mon(1) = "<! 2 On ->嘔吐"
                mon(2) = "<! 3 Off ->口腔の不随意運動"
                mon(3) = "<! 4 Off ->除脈"
                If com <> 3 Then
                    ' The header matches; "SSRI" in the stem is never scanned.
                    Tyu(0) = "<! $Da 95 $am $mon 148 $Kot 2 $no 1095148 ->"
                    Tyu(1) = "<! 0 ->うつ病患者がSSRI(選択的セロトニン再取り込み阻害薬)の服用を開始した。観察が必要な症状はどれか。"
                End If
            End If
        ElseIf mm = 1095149 Then
            ' For 1095149 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->同僚"
                mon(1) = "<! 2 Off ->家族"
                ' The only On entry.
                mon(2) = "<! 3 On ->法務局"
                mon(3) = "<! 4 Off ->警察署"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $am $mon 149 $Kot 3 $no 1095149 ->"
                    Tyu(1) = "<! 0 ->精神科病棟に入院中の患者に制限してはならない連絡先はどれか。"
                End If
            End If
        ElseIf mm = 1095150 Then
            ' 1095150 is the last $am question. Its answer is choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->週に２４時間は休暇を取る"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->時間外労働を月４５時間以下にする。"
                mon(2) = "<! 3 Off ->平均睡眠時間を７時間維持する。"
                mon(3) = "<! 4 Off ->通勤時間を片道２時間以内にする。"
                If com <> 3 Then
                    ' The last header that carries $am.
                    Tyu(0) = "<! $Da 95 $am $mon 150 $Kot 2 $no 1095150 ->"
                    Tyu(1) = "<! 0 ->過重労働による健康障害を防止するための総合対策で事業者が努めるのはどれか。"
                End If
            End If

        ElseIf mm = 2095001 Then
            ' From 2095001 on, the headers use $pm and $mon restarts at 1. The section name is the
            ' same one used since 1095031.
            moj = "一般問題"
            ' For 2095001 the answer is "2". The $pm numbering restarts at 1, but mm stays unique.
            If com <> 2 Then
                mon(0) = "<! 1 Off ->細胞は器官によって異なる遺伝情報を持つ。"
                ' The only On entry; "DNA" in mon(2) has no "On".
                mon(1) = "<! 2 On ->３つの塩基で１種類のアミノ酸をコードする。"
                mon(2) = "<! 3 Off ->動物と植物のDNAは異なる塩基を持つ。"
                mon(3) = "<! 4 Off ->遺伝情報に基づき核内で蛋白合成が行われる。"
                If com <> 3 Then
                    ' $Kot 2 agrees with mon(1).
                    Tyu(0) = "<! $Da 95 $pm $mon 1 $Kot 2 $no 2095001 ->"
                    Tyu(1) = "<! 0 ->遺伝で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095002 Then
            ' 2095002 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->トロンボプラスチン"
                mon(1) = "<! 2 Off ->カルシウムイオン"
                ' The only On entry.
                mon(2) = "<! 3 On ->プラスミン"
                mon(3) = "<! 4 Off ->トロンビン"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 2 $Kot 3 $no 2095002 ->"
                    Tyu(1) = "<! 0 ->生体内で生じた血栓を溶解するのはどれか。"
                End If
            End If
        ElseIf mm = 2095003 Then
            ' For 2095003 com = 3 returns "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->巨核球"
                ' The only On entry.
                mon(1) = "<! 2 On ->好中球"
                mon(2) = "<! 3 Off ->形質細胞"
                mon(3) = "<! 4 Off ->T細胞"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 3 $Kot 2 $no 2095003 ->"
                    Tyu(1) = "<! 0 ->貧食能を有するのはどれか。"
                End If
            End If
        ElseIf mm = 2095004 Then
            ' 2095004 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->ヒス束"
                mon(1) = "<! 2 Off ->房室結節"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->洞結節"
                mon(3) = "<! 4 Off ->プルキンエ線維"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 4 $Kot 3 $no 2095004 ->"
                    Tyu(1) = "<! 0 ->心臓の刺激電導系で最も早く興奮するのはどれか。"
                End If
            End If
        ElseIf mm = 2095005 Then
            ' For 2095005 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->大脳の表面は白質と黒質とからなる。"
                mon(1) = "<! 2 Off ->小脳の下端に下垂体が位置する。"
                mon(2) = "<! 3 Off ->脳幹は延髄と脊椎とからなる。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->間脳は視床と視床下部とからなる。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 5 $Kot 4 $no 2095005 ->"
                    Tyu(1) = "<! 0 ->中枢神経系で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095006 Then
            moj = "一般問題"
            ' 2095006 answers with choice 3, and mon(0) has no $oi, so the list layout is used
            ' even though the stem has a figure.
            If com <> 2 Then
                ' Choices ア to エ name parts of the figure in Tyu(2). They are plain text, so this
                ' question still gets the numbered list layout.
                mon(0) = "<! 1 Off ->ア"
                mon(1) = "<! 2 Off ->イ"
                ' The On tag on the third label gives "3".
                mon(2) = "<! 3 On ->ウ"
                mon(3) = "<! 4 Off ->エ"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 6 $Kot 3 $no 2095006 ->"
                    ' The figure in Tyu(2) follows this line on the page, and Tyu(3) is "" so the
                    ' stem ends after it.
                    Tyu(1) = "<! 0 ->近くを見るときに弛緩するのはどれか。"
                    ' The `0 2 $zu` text inside the tag is not read by this function. Only $oi is
                    ' rewritten; the rest of the tag passes through unchanged.
                    Tyu(2) = "<! 0 2 $zu -><IMG SRC=@$oi\095\095pm006_B.jpg@ align=@center@ >"
                End If
            End If
        ElseIf mm = 2095007 Then
            ' For 2095007 com = 3 returns "1".
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->痛覚"
                mon(1) = "<! 2 Off ->嗅覚"
                mon(2) = "<! 3 Off ->味覚"
                mon(3) = "<! 4 Off ->視覚"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 7 $Kot 1 $no 2095007 ->"
                    Tyu(1) = "<! 0 ->最も順応しにくいのはどれか。"
                End If
            End If
        ElseIf mm = 2095008 Then
            ' 2095008 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->アルドステロン"
                mon(1) = "<! 2 Off ->テストステロン"
                ' The only On entry.
                mon(2) = "<! 3 On ->副腎皮質刺激ホルモン"
                mon(3) = "<! 4 Off ->甲状腺ホルモン"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 8 $Kot 3 $no 2095008 ->"
                    Tyu(1) = "<! 0 ->低血糖によって分泌が刺激されうのはどれか。"
                End If
            End If
        ElseIf mm = 2095009 Then
            ' For 2095009 the answer is "1".
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->前脛骨筋"
                mon(1) = "<! 2 Off ->大腿二頭筋"
                mon(2) = "<! 3 Off ->腓腹筋"
                mon(3) = "<! 4 Off ->ヒラメ筋"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 9 $Kot 1 $no 2095009 ->"
                    Tyu(1) = "<! 0 ->つま先を引きずって歩行しているとき、障害されているのはどれか。"
                End If
            End If
        ElseIf mm = 2095010 Then
            ' 2095010 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->肺胞表面積"
                mon(1) = "<! 2 Off ->気道抵抗"
                mon(2) = "<! 3 Off ->死腔換気量"
                mon(3) = "<! 4 Off ->残気量"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 10 $Kot 1 $no 2095010 ->"
                    Tyu(1) = "<! 0 ->肺拡散能に影響を与えるのはどれか。"
                End If
            End If
        ElseIf mm = 2095011 Then
            ' For 2095011 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->嚥下運動は不随意運動である。"
                mon(1) = "<! 2 Off ->食塊は口腔→喉頭→食道と移動する。"
                mon(2) = "<! 3 Off ->軟口蓋は気管と食道との交通を遮断する。"
                ' The only On entry.
                mon(3) = "<! 4 On ->食塊は蠕動運動によって食道内を移送される。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 11 $Kot 4 $no 2095011 ->"
                    Tyu(1) = "<! 0 ->嚥下で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095012 Then
            ' 2095012 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->バソプレシン"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->アルドステロン"
                mon(2) = "<! 3 Off ->レニン"
                mon(3) = "<! 4 Off ->心房性ナトリウム利尿ペプチド"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 12 $Kot 2 $no 2095012 ->"
                    Tyu(1) = "<! 0 ->腎臓でナトリウムイオンの再吸収を促進するのはどれか。"
                End If
            End If
        ElseIf mm = 2095013 Then
            ' For 2095013 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->横隔膜を収縮できない。"
                mon(1) = "<! 2 Off ->腹筋を収縮できない。"
                mon(2) = "<! 3 Off ->内肛門括約筋を弛緩できない。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->外肛門括約筋を収縮できない。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 13 $Kot 4 $no 2095013 ->"
                    Tyu(1) = "<! 0 ->腰髄レベルの脊髄損傷による排便障害で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095014 Then
            ' 2095014 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->黄体形成ホルモン"
                ' The only On entry.
                mon(1) = "<! 2 On ->卵細刺激ホルモン"
                mon(2) = "<! 3 Off ->プロラクチン"
                mon(3) = "<! 4 Off ->成長ホルモン"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 14 $Kot 2 $no 2095014 ->"
                    Tyu(1) = "<! 0 ->精子の形成を促すのはどれか。"
                End If
            End If
        ElseIf mm = 2095015 Then
            ' For 2095015 com = 3 returns "2".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->心筋梗塞に伴うショック"
                ' The only On entry.
                mon(1) = "<! 2 On ->アナフィラキシーショック"
                mon(2) = "<! 3 Off ->出血性ショック"
                mon(3) = "<! 4 Off ->肺動脈塞栓症に伴うショック"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 15 $Kot 2 $no 2095015 ->"
                    Tyu(1) = "<! 0 ->末梢血管抵抗が低下するのはどれか。"
                End If
            End If
        ElseIf mm = 2095016 Then
            ' 2095016 answers with choice 3.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->血圧上昇時の心拍数減少"
                mon(1) = "<! 2 Off ->体温上昇時の発汗"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->分娩時の子宮収縮"
                mon(3) = "<! 4 Off ->多飲時の尿量増加"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 16 $Kot 3 $no 2095016 ->"
                    Tyu(1) = "<! 0 ->正のフィードバック機構はどれか。"
                End If
            End If
        ElseIf mm = 2095017 Then
            ' For 2095017 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->腺腫の非上皮性腫瘍である。"
                mon(1) = "<! 2 Off ->大腸の腺腫は癌化しない。"
                ' The only On entry.
                mon(2) = "<! 3 On ->癌腫は上皮性腫瘍である。"
                mon(3) = "<! 4 Off ->平滑筋腫は上皮性腫瘍"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 17 $Kot 3 $no 2095017 ->"
                    Tyu(1) = "<! 0 ->消化管の腫瘍で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095018 Then
            ' 2095018 answers with choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->Ⅰ型アレルギー"
                mon(1) = "<! 2 Off ->Ⅱ型アレルギー"
                mon(2) = "<! 3 Off ->Ⅲ型アレルギー"
                ' Matched last, giving "4". The Roman numerals are full-width characters and
                ' contain no "On".
                mon(3) = "<! 4 On ->Ⅳ型アレルギー"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 18 $Kot 4 $no 2095018 ->"
                    Tyu(1) = "<! 0 ->ツベルクリン反応の機序はどれか。"
                End If
            End If
        ElseIf mm = 2095019 Then
            ' For 2095019 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->C型肝炎"
                mon(1) = "<! 2 Off ->成人T細胞白血病"
                mon(2) = "<! 3 Off ->伝染性紅斑"
                ' The only On entry.
                mon(3) = "<! 4 On ->クラミジア感染症"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 19 $Kot 4 $no 2095019 ->"
                    Tyu(1) = "<! 0 ->輸血によって感染しないのはどれか。"
                End If
            End If
        ElseIf mm = 2095020 Then
            ' 2095020 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->黄色ブドウ球菌"
                mon(1) = "<! 2 Off ->レンサ球菌"
                mon(2) = "<! 3 Off ->B型肝炎ウイルス"
                mon(3) = "<! 4 Off ->ヒト免疫不全ウイルス"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 20 $Kot 1 $no 2095020 ->"
                    Tyu(1) = "<! 0 ->皮膚・髪・鼻腔が感染源になるのはどれか。"
                End If
            End If
        ElseIf mm = 2095021 Then
            ' For 2095021 the answer is "1".
            moj = "一般問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->現時点では根治療法がない。"
                mon(1) = "<! 2 Off ->性的接触によって感染する。"
                mon(2) = "<! 3 Off ->病原体はウイルスである。"
                mon(3) = "<! 4 Off ->項部強直がみられる。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 21 $Kot 1 $no 2095021 ->"
                    Tyu(1) = "<! 0 ->クロイツフェルト・ヤコブ病で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095022 Then
            ' 2095022 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->アスピリン"
                mon(1) = "<! 2 Off ->クエン酸ナトリウム"
                mon(2) = "<! 3 Off ->へパリン"
                mon(3) = "<! 4 Off ->ウロキナーゼ"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 22 $Kot 1 $no 2095022 ->"
                    Tyu(1) = "<! 0 ->少量投与によって血小板の機能を抑制し血栓形成を防ぐのはどれか。"
                End If
            End If
        ElseIf mm = 2095023 Then
            ' For 2095023 com = 3 returns "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->回盲部に好発する。"
                mon(1) = "<! 2 Off ->大量の水様性下痢をみる。"
                mon(2) = "<! 3 Off ->家族性に発症する。"
                ' The only On entry.
                mon(3) = "<! 4 On ->大腸癌の危険因子である。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 23 $Kot 4 $no 2095023 ->"
                    Tyu(1) = "<! 0 ->潰瘍性大腸炎で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095024 Then
            ' 2095024 answers with choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->インスリンの作用不足に基づく。"
                mon(1) = "<! 2 Off ->体重減少と血糖値改善は比例する。"
                mon(2) = "<! 3 Off ->若年者ではインスリン注射が不可欠である。"
                mon(3) = "<! 4 Off ->ケトーシスを生じることはない。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 24 $Kot 1 $no 2095024 ->"
                    Tyu(1) = "<! 0 ->２型糖尿病で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095025 Then
            ' For 2095025 the answer is "4".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->脱水"
                mon(1) = "<! 2 Off ->心不全"
                mon(2) = "<! 3 Off ->急性肝盂腎炎"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->急性尿細管壊死"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 25 $Kot 4 $no 2095025 ->"
                    Tyu(1) = "<! 0 ->抗癌薬による治療を受けていたAさんに、一昨日から発熱と乏尿とがみられる。血圧９２/６０mmHg、尿比重１,００５。最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2095026 Then
            ' 2095026 uses image choices from the pm files. The answer is choice 4.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095pm026_0.jpg@ align=@center@ >"
                mon(1) = "<! 2 Off $zu -><IMG SRC=@$oi\095\095pm026_1.jpg@ align=@center@ >"
                mon(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095pm026_2.jpg@ align=@center@ >"
                ' The On tag on the fourth image gives "4". With working directory D, the SRC
                ' becomes "D\095\095pm026_3.jpg".
                mon(3) = "<! 4 On $zu -><IMG SRC=@$oi\095\095pm026_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 26 $Kot 4 $no 2095026 ->"
                    Tyu(1) = "<! 0 ->膝関節を含むギプス固定で起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2095027 Then
            ' For 2095027 com = 3 returns "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->紫斑症"
                mon(1) = "<! 2 Off ->爪白癬"
                ' The only On entry.
                mon(2) = "<! 3 On ->接触皮膚炎"
                mon(3) = "<! 4 Off ->結節性紅斑"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 27 $Kot 3 $no 2095027 ->"
                    Tyu(1) = "<! 0 ->そう痒が強いのはどれか。"
                End If
            End If
        ElseIf mm = 2095028 Then
            ' 2095028 answers with choice 2.
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->えくぼ症状がある。"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->境界は明瞭である。"
                mon(2) = "<! 3 Off ->表面に凹凸がある。"
                mon(3) = "<! 4 Off ->可動性が乏しい。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 28 $Kot 2 $no 2095028 ->"
                    Tyu(1) = "<! 0 ->良性乳腺腫瘍の視診・触診で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095029 Then
            ' For 2095029 the answer is "3".
            moj = "一般問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->栄養指導"
                mon(1) = "<! 2 Off ->心理相談"
                ' The only On entry.
                mon(2) = "<! 3 On ->運動指導"
                mon(3) = "<! 4 Off ->治療相談"
                If com <> 3 Then
                    ' "THP" in the stem is never scanned; only mon entries are.
                    Tyu(0) = "<! $Da 95 $pm $mon 29 $Kot 3 $no 2095029 ->"
                    Tyu(1) = "<! 0 ->トータル・ヘルスプロモーション・プラン(THP)の指導で全ての労働者に対して行われるのはどれか。"
                End If
            End If
        ElseIf mm = 2095030 Then
            ' 2095030 is the last pm question in the 一般問題 section. Its answer is choice 1.
            moj = "一般問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->医療機関・医療従事者の過失による。"
                mon(1) = "<! 2 Off ->事故に至らなかったものも含む。"
                mon(2) = "<! 3 Off ->非侵襲的行為によるものは含まれない。"
                mon(3) = "<! 4 Off ->被害者に医療従事者が含まれる。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 30 $Kot 1 $no 2095030 ->"
                    Tyu(1) = "<! 0 ->医療過誤で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095031 Then
            ' Questions 2095031 to 2095090 form the 状況設定問題 section, in groups of three that share
            ' one case text in Tyu(2).
            moj = "状況設定問題"
            ' For 2095031 com = 3 returns "4".
            If com <> 2 Then
                mon(0) = "<! 1 Off ->経済力"
                mon(1) = "<! 2 Off ->男児の友人の人数"
                mon(2) = "<! 3 Off ->家屋の構造"
                ' The only On entry.
                mon(3) = "<! 4 On ->母親の介護技術"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 31 $Kot 4 $no 2095031 ->"
                    ' Tyu(1) holds the same instruction line in every 状況設定問題 branch, so the page
                    ' opens each one with it.
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' The same case text is copied into 2095031, 2095032 and 2095033. An edit to
                    ' it has to be repeated in each copy, or the three questions will show
                    ' different cases.
                    Tyu(2) = "<! 0 ->５歳の男児。両親との３人家族。交通事故に遭い、遷延性意識障害で５ヶ月間入院した。両親が在宅療養を希望し、介護方法の指導を受けて退院した。現在は経鼻経管栄養を１日３回実施し、排泄は失禁状態でおむつを使用している。口腔内に唾液が貯留するため、吸引を必要としている。父親は会社員で出張が多く、世話は母親が１人で行っている。"
                    ' The question sentence comes after the case text. The page prints Tyu(1) to
                    ' Tyu(3), then stops at the empty Tyu(4).
                    Tyu(3) = "<! 0 ->初回の訪問看護で優先度の高い情報はどれか。"
                End If
            End If
        ElseIf mm = 2095032 Then
            ' 2095032 answers with choice 2.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->口内炎"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->肺炎"
                mon(2) = "<! 3 Off ->膀胱炎"
                mon(3) = "<! 4 Off ->関節炎"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 32 $Kot 2 $no 2095032 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Second copy of the case text that starts at 2095031.
                    Tyu(2) = "<! 0 ->５歳の男児。両親との３人家族。交通事故に遭い、遷延性意識障害で５ヶ月間入院した。両親が在宅療養を希望し、介護方法の指導を受けて退院した。現在は経鼻経管栄養を１日３回実施し、排泄は失禁状態でおむつを使用している。口腔内に唾液が貯留するため、吸引を必要としている。父親は会社員で出張が多く、世話は母親が１人で行っている。"
                    ' This slot differs from question to question, while Tyu(1) and Tyu(2) stay
                    ' the same within the group.
                    Tyu(3) = "<! 0 ->最近、唾液量が多く頻繁にむせるようになってきた。児はテレビの画面に反応して開眼することがあるため、母親は児をテレビと向き合う右側臥位にさせてることが多くなった。最も起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2095033 Then
            ' For 2095033 the answer is "3".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->男児の再入院"
                mon(1) = "<! 2 Off ->男児の施設入所"
                ' The only On entry.
                mon(2) = "<! 3 On ->ホームヘルパーの利用"
                mon(3) = "<! 4 Off ->児童相談所の活用"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 33 $Kot 3 $no 2095033 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third and last copy of this case text.
                    Tyu(2) = "<! 0 ->５歳の男児。両親との３人家族。交通事故に遭い、遷延性意識障害で５ヶ月間入院した。両親が在宅療養を希望し、介護方法の指導を受けて退院した。現在は経鼻経管栄養を１日３回実施し、排泄は失禁状態でおむつを使用している。口腔内に唾液が貯留するため、吸引を必要としている。父親は会社員で出張が多く、世話は母親が１人で行っている。"
                    Tyu(3) = "<! 0 ->母親は「介護に疲れてしまった」と訪問看護師に繰り返し言った。母親の提案で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095034 Then
            ' 2095034 starts a new group of three. The answer is choice 4.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->長男からの経済的支援"
                mon(1) = "<! 2 Off ->介護保険の利用状況"
                mon(2) = "<! 3 Off ->通帳と財布の保管場所"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->妻の病状"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 34 $Kot 4 $no 2095034 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' This case text is repeated in 2095035 and 2095036; an edit must be made in
                    ' all three copies.
                    Tyu(2) = "<! 0 ->Aさん、９２歳の男性。高血圧症と両膝関節症。要介護３。室内を這いながら移動し、在宅で生活している。介護者である妻(８５歳：要介護１)と２人暮らし。妻は「通帳を盗まれた」「財布がなくなった」などと言うことが多くなったが、身体的には腰痛があるだけで日常の家事は何とかこなしている。若いときから近所との交流は全くない。独身の長男は同敷地内別棟に住んでいるが、生計は別で介護への協力はない。訪問看護サービスを週１回利用することになった。"
                    Tyu(3) = "<! 0 ->在宅生活を継続するために、訪問看護師が把握しなければならない情報で優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2095035 Then
            ' For 2095035 com = 3 returns "4".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->Aさんの機能訓練を積極的に勧める。"
                mon(1) = "<! 2 Off ->Aさんの施設入所を勧める。"
                mon(2) = "<! 3 Off ->妻に趣味を持つように勧める。"
                ' The only On entry.
                mon(3) = "<! 4 On ->緊急時の対応について確認する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 35 $Kot 4 $no 2095035 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095034.
                    Tyu(2) = "<! 0 ->Aさん、９２歳の男性。高血圧症と両膝関節症。要介護３。室内を這いながら移動し、在宅で生活している。介護者である妻(８５歳：要介護１)と２人暮らし。妻は「通帳を盗まれた」「財布がなくなった」などと言うことが多くなったが、身体的には腰痛があるだけで日常の家事は何とかこなしている。若いときから近所との交流は全くない。独身の長男は同敷地内別棟に住んでいるが、生計は別で介護への協力はない。訪問看護サービスを週１回利用することになった。"
                    Tyu(3) = "<! 0 ->AさんのADL低下が著しくなったが、妻は「もう少し夫婦２人で自宅で暮らしたい」と希望している。訪問看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095036 Then
            ' 2095036 answers with choice 2.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->介護タクシー"
                ' The only On entry.
                mon(1) = "<! 2 On ->訪問介護"
                mon(2) = "<! 3 Off ->配食サービス"
                mon(3) = "<! 4 Off ->グループホーム"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 36 $Kot 2 $no 2095036 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Last of the three copies for this case.
                    Tyu(2) = "<! 0 ->Aさん、９２歳の男性。高血圧症と両膝関節症。要介護３。室内を這いながら移動し、在宅で生活している。介護者である妻(８５歳：要介護１)と２人暮らし。妻は「通帳を盗まれた」「財布がなくなった」などと言うことが多くなったが、身体的には腰痛があるだけで日常の家事は何とかこなしている。若いときから近所との交流は全くない。独身の長男は同敷地内別棟に住んでいるが、生計は別で介護への協力はない。訪問看護サービスを週１回利用することになった。"
                    Tyu(3) = "<! 0 ->妻の介護負担を軽減するために考えられる介護保険サービスで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095037 Then
            ' For 2095037 the answer is "2", and a new case group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->後頭部"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->坐骨結節部"
                mon(2) = "<! 3 Off ->大転子部"
                mon(3) = "<! 4 Off ->大腿後面"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 37 $Kot 2 $no 2095037 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095038 and 2095039.
                    Tyu(2) = "<! 0 ->２２歳の男性。２０歳のとき、建築作業中の事故で第５頚髄を損傷し、現在両親と３人暮らし。自宅で母親が介護している。ここ２ヶ月、大半の時間を車椅子に乗車し、朝方までパソコンを操作して過ごしている。食事は不規則でスナック菓子で済ませることが多い。身長１７０cm、体重７５kg。膀胱瘻を造設している。"
                    Tyu(3) = "<! 0 ->パソコン操作中は車椅子からずり落ちそうになっていることも多い。褥瘡が最もできやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2095038 Then
            ' 2095038 answers with choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->水分を多く摂取する。"
                mon(1) = "<! 2 Off ->腹部温罨法を行う。"
                mon(2) = "<! 3 Off ->臥床時間を長くする。"
                mon(3) = "<! 4 Off ->下腹部を用手圧迫する。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 38 $Kot 1 $no 2095038 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095037.
                    Tyu(2) = "<! 0 ->２２歳の男性。２０歳のとき、建築作業中の事故で第５頚髄を損傷し、現在両親と３人暮らし。自宅で母親が介護している。ここ２ヶ月、大半の時間を車椅子に乗車し、朝方までパソコンを操作して過ごしている。食事は不規則でスナック菓子で済ませることが多い。身長１７０cm、体重７５kg。膀胱瘻を造設している。"
                    Tyu(3) = "<! 0 ->１週前から食事摂取量が少ない状態が続いている。尿中に浮遊物が多くなり、膀胱瘻カテーテルの閉塞を起こし、往診医がカテーテルを交換した。感染徴候はない。訪問看護師の指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095039 Then
            ' For 2095039 com = 3 returns "3".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->食事内容の改善"
                mon(1) = "<! 2 Off ->生活リズムの改善"
                ' The only On entry.
                mon(2) = "<! 3 On ->体重の増加"
                mon(3) = "<! 4 Off ->家族との交流促進"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 39 $Kot 3 $no 2095039 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->２２歳の男性。２０歳のとき、建築作業中の事故で第５頚髄を損傷し、現在両親と３人暮らし。自宅で母親が介護している。ここ２ヶ月、大半の時間を車椅子に乗車し、朝方までパソコンを操作して過ごしている。食事は不規則でスナック菓子で済ませることが多い。身長１７０cm、体重７５kg。膀胱瘻を造設している。"
                    Tyu(3) = "<! 0 ->訪問看護師は１日３回家族と食事をすることを提案した。指導目的で誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 2095040 Then
            ' 2095040 opens another group; the answer is choice 2.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->胸水貯留"
                ' The only On entry.
                mon(1) = "<! 2 On ->気道狭窄"
                mon(2) = "<! 3 Off ->気胸"
                mon(3) = "<! 4 Off ->放射線肺炎"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 40 $Kot 2 $no 2095040 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095041 and 2095042. "SpO" in this text is never scanned for
                    ' "On".
                    Tyu(2) = "<! 0 ->６０歳の男性。右主気管支入口部の扁平上皮癌に対する放射線療法施行後、肺炎を起こした。入院時、体温３７.２℃、呼吸数２０/分、脈拍数８６/分、整、血圧１２４/７４mmHg。経皮的動脈血酸素飽和度(SpO２)９２％、右呼吸音が弱く、喘鳴がある。白色粘稠痰を少量ずつ喀出しているが、息を吐き出しにくいと呼吸困難を訴えている。抗菌薬が投与され、鼻腔カニューレでの酸素投与が３L/分で開始された。"
                    Tyu(3) = "<! 0 ->息を吐き出しにくい原因で考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2095041 Then
            ' For 2095041 the answer is "2".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->呼吸回数を増やすように促す。"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->痰を吸引する。"
                mon(2) = "<! 3 Off ->器具による呼吸訓練を勧める。"
                mon(3) = "<! 4 Off ->口すぼめ呼吸を指導する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 41 $Kot 2 $no 2095041 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095040.
                    Tyu(2) = "<! 0 ->６０歳の男性。右主気管支入口部の扁平上皮癌に対する放射線療法施行後、肺炎を起こした。入院時、体温３７.２℃、呼吸数２０/分、脈拍数８６/分、整、血圧１２４/７４mmHg。経皮的動脈血酸素飽和度(SpO２)９２％、右呼吸音が弱く、喘鳴がある。白色粘稠痰を少量ずつ喀出しているが、息を吐き出しにくいと呼吸困難を訴えている。抗菌薬が投与され、鼻腔カニューレでの酸素投与が３L/分で開始された。"
                    Tyu(3) = "<! 0 ->入院時の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095042 Then
            ' 2095042 answers with choice 3.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->呼吸筋の疲労"
                mon(1) = "<! 2 Off ->心原性ショック"
                ' The only On entry.
                mon(2) = "<! 3 On ->肺血症性ショック"
                mon(3) = "<! 4 Off ->　脱水"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 42 $Kot 3 $no 2095042 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->６０歳の男性。右主気管支入口部の扁平上皮癌に対する放射線療法施行後、肺炎を起こした。入院時、体温３７.２℃、呼吸数２０/分、脈拍数８６/分、整、血圧１２４/７４mmHg。経皮的動脈血酸素飽和度(SpO２)９２％、右呼吸音が弱く、喘鳴がある。白色粘稠痰を少量ずつ喀出しているが、息を吐き出しにくいと呼吸困難を訴えている。抗菌薬が投与され、鼻腔カニューレでの酸素投与が３L/分で開始された。"
                    ' The longest follow-up line in this group. It still occupies one slot and
                    ' prints as one line.
                    Tyu(3) = "<! 0 ->３日後、病状は改善せず食事もほとんど摂取できないため、輸液が開始され、酸素投与はリザーバーマスク５L/分に変更された。その夜、体温３８.８℃、呼吸数３０/分、脈拍数１２８/分、整、血圧８８/６８mmHg。経皮的動脈血酸素飽和度(SpO２)９０％となった。この日の輸液量は１.６００ml、尿量は３００ml、血液所見は、白血球１６.８００/μl、CRP１８.６mg/dl。声を掛けるとようやく返答するが、すぐうとうとしてしまう。この状況のアセスメントで最も最適なのはどれか。"
                End If
            End If
        ElseIf mm = 2095043 Then
            ' For 2095043 com = 3 returns "1", and a new case group starts.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->心電図の持続モニタリング"
                mon(1) = "<! 2 Off ->中心静脈圧の測定"
                mon(2) = "<! 3 Off ->静脈ラインの確保"
                ' "LABP" holds no "On", so it adds nothing to the answer string.
                mon(3) = "<! 4 Off ->LABP(大動脈内バルーン・パンピング)"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 43 $Kot 1 $no 2095043 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095044 and 2095045.
                    Tyu(2) = "<! 0 ->５５歳の男性。営業職、１０年前に定期健康診断で高血圧症と高脂血症とを指摘され、薬物治療を続けてきた。２年前から階段昇降時に胸部圧迫感を感じていた。今朝、駅の階段を登ったところ、胸痛と息苦しさとが出現し、労作性狭心症の疑いで入院した。身長１７０cm、体重８４kg、脈拍数８４/分、整、血圧１６２/８０mmHg。入院後の１２誘導心電図は正常である。血清クレアチンキナーゼ(CK)、AST(GOT)の上昇はみられない。"
                    Tyu(3) = "<! 0 ->入院直後に行われる処置で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095044 Then
            ' 2095044 answers with choice 3.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->検査は全身麻酔で行われる。"
                mon(1) = "<! 2 Off ->造影で息苦しさが改善される。"
                ' The only On entry.
                mon(2) = "<! 3 On ->検査後、穿刺部の圧迫止血が行われる。"
                mon(3) = "<! 4 Off ->造影用カテーテルは２４時間留置される。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 44 $Kot 3 $no 2095044 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095043.
                    Tyu(2) = "<! 0 ->５５歳の男性。営業職、１０年前に定期健康診断で高血圧症と高脂血症とを指摘され、薬物治療を続けてきた。２年前から階段昇降時に胸部圧迫感を感じていた。今朝、駅の階段を登ったところ、胸痛と息苦しさとが出現し、労作性狭心症の疑いで入院した。身長１７０cm、体重８４kg、脈拍数８４/分、整、血圧１６２/８０mmHg。入院後の１２誘導心電図は正常である。血清クレアチンキナーゼ(CK)、AST(GOT)の上昇はみられない。"
                    Tyu(3) = "<! 0 ->翌日の午前中に冠状動脈造影を行うことになった。事前の説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095045 Then
            ' For 2095045 the answer is "3".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->「胸痛が出現したら救急車を呼んでください」"
                mon(1) = "<! 2 Off ->「階段の昇降はしないでください」"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->「塩分は１日７g以内を目指してください」"
                mon(3) = "<! 4 Off ->　「蛋白質は１日３０g以内にしてください」"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 45 $Kot 3 $no 2095045 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->５５歳の男性。営業職、１０年前に定期健康診断で高血圧症と高脂血症とを指摘され、薬物治療を続けてきた。２年前から階段昇降時に胸部圧迫感を感じていた。今朝、駅の階段を登ったところ、胸痛と息苦しさとが出現し、労作性狭心症の疑いで入院した。身長１７０cm、体重８４kg、脈拍数８４/分、整、血圧１６２/８０mmHg。入院後の１２誘導心電図は正常である。血清クレアチンキナーゼ(CK)、AST(GOT)の上昇はみられない。"
                    Tyu(3) = "<! 0 ->容態は安定し退院が決まった。退院後の生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095046 Then
            ' 2095046 opens another group; the answer is choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->低栄養状態"
                mon(1) = "<! 2 Off ->肝機能障害"
                mon(2) = "<! 3 Off ->腎機能障害"
                mon(3) = "<! 4 Off ->出血傾向"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 46 $Kot 1 $no 2095046 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095047 and 2095048.
                    Tyu(2) = "<! 0 ->６４歳の男性。最近仕事上のストレスが続き、疲労感を訴えていた。１～２ヶ月前から食事のつかえ感があり、体重が２ヶ月で１０kg減少したため受診した。検査の結果、胸部食道癌と診断された。検査所見は、Hb９.５g/dl、血清総蛋白５.４g/dl、アルブミン２.５g/dl、AST(GOT)２４単位/l、尿素窒素１８mg/dl、プロトロンピン時間１０秒。手術目的で入院した。"
                    Tyu(3) = "<! 0 ->手術前の身体的リスクが最も高いのはどれか。"
                End If
            End If
        ElseIf mm = 2095047 Then
            ' For 2095047 com = 3 returns "3".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->右肺気胸"
                mon(1) = "<! 2 Off ->食道気管支瘻"
                ' The only On entry.
                mon(2) = "<! 3 On ->無気肺"
                mon(3) = "<! 4 Off ->縦隔炎"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 47 $Kot 3 $no 2095047 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095046.
                    Tyu(2) = "<! 0 ->６４歳の男性。最近仕事上のストレスが続き、疲労感を訴えていた。１～２ヶ月前から食事のつかえ感があり、体重が２ヶ月で１０kg減少したため受診した。検査の結果、胸部食道癌と診断された。検査所見は、Hb９.５g/dl、血清総蛋白５.４g/dl、アルブミン２.５g/dl、AST(GOT)２４単位/l、尿素窒素１８mg/dl、プロトロンピン時間１０秒。手術目的で入院した。"
                    ' "SPO" in this follow-up line is uppercase and holds no "On"; stem text is
                    ' not scanned anyway.
                    Tyu(3) = "<! 0 ->右開胸開腹胸部食道全摘術と胃を用いた食道再建術が行われた。術後、人工呼吸器が装着され、術後２日朝に気管チューブを抜管した。創部痛のため痰の喀出が少なかった。その日の夕方、患者は呼吸困難を訴え、経皮的動脈血酸素飽和度(SPO２)が９３％に低下した。右下肺野で肺雑音を聴取したが、胸郭の動きに左右差はなかった。患者に起こっていると考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2095048 Then
            ' 2095048 answers with choice 4.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->水分で流し込みながら食べる。"
                mon(1) = "<! 2 Off ->固形物摂取を一時控える。"
                mon(2) = "<! 3 Off ->食後は仰臥位で過ごす。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->一口ずつゆっくり食べる。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 48 $Kot 4 $no 2095048 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->６４歳の男性。最近仕事上のストレスが続き、疲労感を訴えていた。１～２ヶ月前から食事のつかえ感があり、体重が２ヶ月で１０kg減少したため受診した。検査の結果、胸部食道癌と診断された。検査所見は、Hb９.５g/dl、血清総蛋白５.４g/dl、アルブミン２.５g/dl、AST(GOT)２４単位/l、尿素窒素１８mg/dl、プロトロンピン時間１０秒。手術目的で入院した。"
                    Tyu(3) = "<! 0 ->術後１４日、五分粥食を摂取しているが、嗄声があり、時々食事中にむせている。食事指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095049 Then
            ' For 2095049 the answer is "4", and a new group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->日中の眠気"
                mon(1) = "<! 2 Off ->満月様顔貌"
                mon(2) = "<! 3 Off ->末端肥大"
                ' The only On entry.
                mon(3) = "<! 4 On ->易疲労感"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 49 $Kot 4 $no 2095049 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095050 and 2095051.
                    Tyu(2) = "<! 0 ->Aさん、２６歳の女性。夫、３歳と生後６ヶ月の子どもとの４人家族で、現在授乳中である。頸部腫大に気付き近医を受診したところ、甲状腺機能亢進症と診断された。"
                    Tyu(3) = "<! 0 ->出現している可能性が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2095050 Then
            ' 2095050 answers with choice 3.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->検査前後３日間は子どもを抱っこできない。"
                mon(1) = "<! 2 Off ->検査中は搾乳によって母乳を続けることができる。"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->検査の１週前から海藻類の摂取を避ける。"
                mon(3) = "<! 4 Off ->検査前にヨード剤で含嗽を行う。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 50 $Kot 3 $no 2095050 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095049.
                    Tyu(2) = "<! 0 ->Aさん、２６歳の女性。夫、３歳と生後６ヶ月の子どもとの４人家族で、現在授乳中である。頸部腫大に気付き近医を受診したところ、甲状腺機能亢進症と診断された。"
                    Tyu(3) = "<! 0 ->甲状腺アイソトープ(１２３Ⅰ)摂取率検査を受けることになった。検査前の説明で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095051 Then
            ' For 2095051 com = 3 returns "2".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->テタニー"
                ' The only On entry.
                mon(1) = "<! 2 On ->クリーゼ"
                mon(2) = "<! 3 Off ->代謝性アルカローシス"
                ' "CO" followed by a full-width digit has no "On" and adds nothing.
                mon(3) = "<! 4 Off ->CO２ナルコーシス"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 51 $Kot 2 $no 2095051 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->Aさん、２６歳の女性。夫、３歳と生後６ヶ月の子どもとの４人家族で、現在授乳中である。頸部腫大に気付き近医を受診したところ、甲状腺機能亢進症と診断された。"
                    Tyu(3) = "<! 0 ->３歳の子どもが風邪をひいたのをきっかけに、Aさんも４０℃の発熱、頻脈、嘔気、嘔吐、下痢、呼吸困難を起こし、救急車で来院した。意識レベルの低下もみられる。最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2095052 Then
            ' 2095052 opens another group; the answer is choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->C反応性蛋白(CRP)"
                mon(1) = "<! 2 Off ->αフェトプロテイン(AFP)"
                mon(2) = "<! 3 Off ->ヒト白血球抗原(HLA)"
                mon(3) = "<! 4 Off ->ヒト絨毛性ゴナドトロピン(hCG)"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 52 $Kot 1 $no 2095052 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095053 and 2095054.
                    Tyu(2) = "<! 0 ->２８歳の女性。会社員(経理係)。最近手指の関節に痛みを感じるようになったが、腱鞘炎と思い湿布薬やマッサージで様子を見ていた。しかし、除々に肘関節に痛みとこわばりが出現し、微熱と全体倦怠感もみられるようになった。医師から「関節が少し腫れているようですね。診断のため血液検査をいくつかしましょう」と言われ、外来通院するようになった。"
                    Tyu(3) = "<! 0 ->診断に役立つのはどれか。"
                End If
            End If
        ElseIf mm = 2095053 Then
            ' For 2095053 the answer is "1".
            moj = "状況設定問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->関節を保温する。"
                mon(1) = "<! 2 Off ->部屋の湿度を高く保つ。"
                mon(2) = "<! 3 Off ->低カルシウム食を心掛ける。"
                mon(3) = "<! 4 Off ->寝具は柔らかいマットレスを使用する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 53 $Kot 1 $no 2095053 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095052.
                    Tyu(2) = "<! 0 ->２８歳の女性。会社員(経理係)。最近手指の関節に痛みを感じるようになったが、腱鞘炎と思い湿布薬やマッサージで様子を見ていた。しかし、除々に肘関節に痛みとこわばりが出現し、微熱と全体倦怠感もみられるようになった。医師から「関節が少し腫れているようですね。診断のため血液検査をいくつかしましょう」と言われ、外来通院するようになった。"
                    Tyu(3) = "<! 0 ->薬物療法でしばらく様子をみることになった。生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095054 Then
            ' 2095054 has image choices inside a case group, so it combines the three-line stem
            ' with the labelled image layout.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off $zu -><IMG SRC=@$oi\095\095pm054_0.jpg@ align=@center@ >"
                ' The On tag on the second image gives "2".
                mon(1) = "<! 2 On $zu -><IMG SRC=@$oi\095\095pm054_1.jpg@ align=@center@ >"
                mon(2) = "<! 3 Off $zu -><IMG SRC=@$oi\095\095pm054_2.jpg@ align=@center@ >"
                mon(3) = "<! 4 Off $zu -><IMG SRC=@$oi\095\095pm054_3.jpg@ align=@center@ >"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 54 $Kot 2 $no 2095054 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->２８歳の女性。会社員(経理係)。最近手指の関節に痛みを感じるようになったが、腱鞘炎と思い湿布薬やマッサージで様子を見ていた。しかし、除々に肘関節に痛みとこわばりが出現し、微熱と全体倦怠感もみられるようになった。医師から「関節が少し腫れているようですね。診断のため血液検査をいくつかしましょう」と言われ、外来通院するようになった。"
                    Tyu(3) = "<! 0 ->手関節と肘関節の痛みが増強し、食材の買い物が負担になってきた。荷物の持ち方で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095055 Then
            ' For 2095055 com = 3 returns "2", and a new group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->嚥下困難がある。"
                ' The only On entry.
                mon(1) = "<! 2 On ->筋力の低下がある。"
                mon(2) = "<! 3 Off ->関節の強直がある。"
                mon(3) = "<! 4 Off ->痛みは我慢できる程度である。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 55 $Kot 2 $no 2095055 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095056 and 2095057.
                    Tyu(2) = "<! 0 ->７６歳の女性。夫と２人暮らし。毎朝散歩し、週２回趣味の会に外出していた。散歩中にしりもちをつき、殿部から腰背部にかけて痛みがあったが放置していた。２週前から痛みのため徐々に布団から１人で起き上がれなくなり、夫の介助でトイレに行くが、ふらつくようになった。５日前から、１日中臥床するようになった。市販の弁当と緑茶で食事を済ませていた。夫の介助で受診し入院した。検査の結果、骨粗鬆症による腰椎圧迫骨折と診断され、鎮痛剤とコルセットが処方された。"
                    Tyu(3) = "<! 0 ->入院時のアセスメントで最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095056 Then
            ' 2095056 answers with choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->ゆっくりとした歩行を勧める。"
                mon(1) = "<! 2 Off ->痛みが強いときはきつく締め歩行する。"
                mon(2) = "<! 3 Off ->腹部を圧迫するので食事の量を控えめにする。"
                mon(3) = "<! 4 Off ->就寝中も装着するように勧める。"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 56 $Kot 1 $no 2095056 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095055.
                    Tyu(2) = "<! 0 ->７６歳の女性。夫と２人暮らし。毎朝散歩し、週２回趣味の会に外出していた。散歩中にしりもちをつき、殿部から腰背部にかけて痛みがあったが放置していた。２週前から痛みのため徐々に布団から１人で起き上がれなくなり、夫の介助でトイレに行くが、ふらつくようになった。５日前から、１日中臥床するようになった。市販の弁当と緑茶で食事を済ませていた。夫の介助で受診し入院した。検査の結果、骨粗鬆症による腰椎圧迫骨折と診断され、鎮痛剤とコルセットが処方された。"
                    Tyu(3) = "<! 0 ->コルセットをつけて病室内を歩くようになった。適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095057 Then
            ' For 2095057 the answer is "4".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->肉類中心の食事を勧める。"
                mon(1) = "<! 2 Off ->布団は柔らかいものを利用する。"
                mon(2) = "<! 3 Off ->痛みが消失してもコルセットの使用を継続する。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->散歩や趣味の会への外出を勧める。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 57 $Kot 4 $no 2095057 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->７６歳の女性。夫と２人暮らし。毎朝散歩し、週２回趣味の会に外出していた。散歩中にしりもちをつき、殿部から腰背部にかけて痛みがあったが放置していた。２週前から痛みのため徐々に布団から１人で起き上がれなくなり、夫の介助でトイレに行くが、ふらつくようになった。５日前から、１日中臥床するようになった。市販の弁当と緑茶で食事を済ませていた。夫の介助で受診し入院した。検査の結果、骨粗鬆症による腰椎圧迫骨折と診断され、鎮痛剤とコルセットが処方された。"
                    Tyu(3) = "<! 0 ->順調に経過し退院が決まった。退院時の生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095058 Then
            ' 2095058 opens another group; the answer is choice 3.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->声かけすると覚醒する。"
                mon(1) = "<! 2 Off ->呼びかけを繰り返すと、かろうじて開眼する。"
                ' The only On entry.
                mon(2) = "<! 3 On ->痛み刺激で払いのける動作が見られるが、開眼しない。"
                mon(3) = "<! 4 Off ->痛み刺激に反応しない。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 58 $Kot 3 $no 2095058 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095059 and 2095060.
                    Tyu(2) = "<! 0 ->７８歳の男性。自宅で突然倒れ救急車で来院した。体温３６.６℃、呼吸数１４/分、脈拍数８０/分、血圧１８０/１００mmHg、ジャパン・コーマ・スケールⅢ-１００であった。検査の結果、右中大脳動脈領域の脳梗塞と診断され、保存療法を行うことになった。"
                    Tyu(3) = "<! 0 ->意識レベルを判断したときの患者の状態はどれか。"
                End If
            End If
        ElseIf mm = 2095059 Then
            ' For 2095059 com = 3 returns "2".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->関節可動域訓練を積極的に行う。"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->三角巾で固定する。"
                mon(2) = "<! 3 Off ->温罨法を行う。"
                mon(3) = "<! 4 Off ->ベッド上安静にする。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 59 $Kot 2 $no 2095059 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095058.
                    Tyu(2) = "<! 0 ->７８歳の男性。自宅で突然倒れ救急車で来院した。体温３６.６℃、呼吸数１４/分、脈拍数８０/分、血圧１８０/１００mmHg、ジャパン・コーマ・スケールⅢ-１００であった。検査の結果、右中大脳動脈領域の脳梗塞と診断され、保存療法を行うことになった。"
                    Tyu(3) = "<! 0 ->入院後、意識状態は改善し、車椅子でトイレでの排泄が可能になったころから、左肩関節の熱感と痛みとを訴えはじめた。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095060 Then
            ' 2095060 answers with choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->半側空間無視"
                mon(1) = "<! 2 Off ->失行"
                mon(2) = "<! 3 Off ->見当識障害"
                mon(3) = "<! 4 Off ->記憶障害"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 60 $Kot 1 $no 2095060 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->７８歳の男性。自宅で突然倒れ救急車で来院した。体温３６.６℃、呼吸数１４/分、脈拍数８０/分、血圧１８０/１００mmHg、ジャパン・コーマ・スケールⅢ-１００であった。検査の結果、右中大脳動脈領域の脳梗塞と診断され、保存療法を行うことになった。"
                    Tyu(3) = "<! 0 ->１ヶ月後歩行可能になったが、身体の片側を壁や扉にぶつけるようになった。廊下で看護師とすれ違っても気付かないことがある。どのような異常が生じていると考えられるか。"
                End If
            End If
        ElseIf mm = 2095061 Then
            ' For 2095061 the answer is "3", and a new group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->「上体は水平のまま、輸液で栄養を補給します」"
                mon(1) = "<! 2 Off ->「上体を４０度ぐらい起こして、鼻からチューブで栄養を補給します」"
                ' The only On entry.
                mon(2) = "<! 3 On ->「上体を４０度ぐらい起こして、介助で食べていただきます」"
                mon(3) = "<! 4 Off ->「寝たまま体を横に向けた姿勢で、ご自身で食べていただきます」"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 61 $Kot 3 $no 2095061 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095062 and 2095063.
                    Tyu(2) = "<! 0 ->９４歳の男性。身長１５０cm、体重３８kg。家族と暮らしている。白内障のため視力低下があるが、食事はこぼしながらも自力で摂取していた。高度難聴のため家族は手掌上の指筆談で意思疎通を図っていた。軽度前立腺肥大であるが、排尿障害はない。自宅でトイレへ行こうとしたときに転倒し、動けなくなったため入院した。右大腿骨頸部骨折と診断され、鋼線牽引３kgを開始した。"
                    Tyu(3) = "<! 0 ->家族から牽引中の食事はどのようにするのかと質問があった。説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095062 Then
            ' 2095062 answers with choice 2.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->今は夜なので静かに眠るよう説明した。"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->手足の紐を外したので安心するよう説明した。"
                mon(2) = "<! 3 Off ->鐘の音は難聴のために聞こえないことを説明した。"
                mon(3) = "<! 4 Off ->点滴静脈内注射の必要性を説明した。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 62 $Kot 2 $no 2095062 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095061.
                    Tyu(2) = "<! 0 ->９４歳の男性。身長１５０cm、体重３８kg。家族と暮らしている。白内障のため視力低下があるが、食事はこぼしながらも自力で摂取していた。高度難聴のため家族は手掌上の指筆談で意思疎通を図っていた。軽度前立腺肥大であるが、排尿障害はない。自宅でトイレへ行こうとしたときに転倒し、動けなくなったため入院した。右大腿骨頸部骨折と診断され、鋼線牽引３kgを開始した。"
                    Tyu(3) = "<! 0 ->腰椎麻酔下で内固定法による骨接合術が行われた。術後ブラウン架台上で良肢位がとられた。手術当日の夜、点滴チューブを引っ張りながら「お侍さんが朝から俺の手足を縛って、大きな鐘を鳴らしている」と身体を動かしながら大声で言い続けている。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095063 Then
            ' For 2095063 com = 3 returns "4".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->低体重"
                mon(1) = "<! 2 Off ->筋力低下"
                mon(2) = "<! 3 Off ->白内障"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->前立腺肥大症"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 63 $Kot 4 $no 2095063 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->９４歳の男性。身長１５０cm、体重３８kg。家族と暮らしている。白内障のため視力低下があるが、食事はこぼしながらも自力で摂取していた。高度難聴のため家族は手掌上の指筆談で意思疎通を図っていた。軽度前立腺肥大であるが、排尿障害はない。自宅でトイレへ行こうとしたときに転倒し、動けなくなったため入院した。右大腿骨頸部骨折と診断され、鋼線牽引３kgを開始した。"
                    ' "hipprotector" holds no "On", and stem slots are never scanned.
                    Tyu(3) = "<! 0 ->退院時に大腿骨頸部骨折予防装具(hipprotector)を使用することになった。使用の理由で最も考えにくいのはどれか。"
                End If
            End If
        ElseIf mm = 2095064 Then
            ' 2095064 opens another group; the answer is choice 2.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->根治手術が完了したことを話す。"
                ' The only On entry.
                mon(1) = "<! 2 On ->心配の内容について話し合う。"
                mon(2) = "<! 3 Off ->人工肛門のケアについて説明する。"
                mon(3) = "<! 4 Off ->在宅ケアの情報を伝える。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 64 $Kot 2 $no 2095064 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095065 and 2095066.
                    Tyu(2) = "<! 0 ->在胎３９週、３,２００gで出生した男児。鎖肛のため小児専門病院に移送された。倒立エックス線撮影で高位鎖肛と診断されたが、他の合併奇形はみられなかった。父親に説明し同意を得て、生後１日に人工肛門造設術が行われた。"
                    Tyu(3) = "<! 0 ->手術は無事終了した。父親は主治医から手術結果と今後の見通しとについて説明を受けたが、その後同席していた看護師に「この子は将来どうなってしまうのでしょう」と不安そうに話しかけた。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095065 Then
            ' For 2095065 the answer is "3".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->排尿ごとにガーゼ交換する。"
                mon(1) = "<! 2 Off ->泣かせないようにする。"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->経鼻胃管から十分吸引する。"
                mon(3) = "<! 4 Off ->全身を抑制する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 65 $Kot 3 $no 2095065 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095064.
                    Tyu(2) = "<! 0 ->在胎３９週、３,２００gで出生した男児。鎖肛のため小児専門病院に移送された。倒立エックス線撮影で高位鎖肛と診断されたが、他の合併奇形はみられなかった。父親に説明し同意を得て、生後１日に人工肛門造設術が行われた。"
                    Tyu(3) = "<! 0 ->術後１日の看護で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095066 Then
            ' 2095066 answers with choice 3.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->手術経過を説明する。"
                mon(1) = "<! 2 Off ->窓越しに面会してもらう。"
                ' The only On entry.
                mon(2) = "<! 3 On ->抱っこを勧める。"
                mon(3) = "<! 4 Off ->人工肛門を見るように促す。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 66 $Kot 3 $no 2095066 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->在胎３９週、３,２００gで出生した男児。鎖肛のため小児専門病院に移送された。倒立エックス線撮影で高位鎖肛と診断されたが、他の合併奇形はみられなかった。父親に説明し同意を得て、生後１日に人工肛門造設術が行われた。"
                    Tyu(3) = "<! 0 ->術後の経過は良好であった。１週間後、産科を退院した母親は父親とともに面会に訪れた。母親は「普通に触っても大丈夫かしら」と看護師に話しかけた。母親への対応で最初に行うのはどれか。"
                End If
            End If
        ElseIf mm = 2095067 Then
            ' For 2095067 com = 3 returns "1", and a new group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->母親に面会を延長してもらう。"
                mon(1) = "<! 2 Off ->お気に入りの毛布を持ってきてもらう。"
                mon(2) = "<! 3 Off ->身体を使った遊びや散歩に誘う。"
                mon(3) = "<! 4 Off ->他児のおもちゃを借りる。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 67 $Kot 1 $no 2095067 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095068 and 2095069.
                    Tyu(2) = "<! 0 ->１歳６ヶ月の女児。父親と専業主婦の母親との３人家族である。６日前から発熱と左頸部リンパ節腫脹があり、近医を受診していた。熱が下がらず、体幹に発疹が出現し眼球結膜の充血、いちご舌があり、紹介された入院した。入院時、体温３９,５℃、呼吸数３２/分、心拍数１４５/分。川崎病と診断された。"
                    Tyu(3) = "<! 0 ->入院当日、女児は機嫌が悪くて泣いており、母親が帰宅しようとするとさらに激しく泣き叫んだ。このときの対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095068 Then
            ' 2095068 answers with choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' Matched on the first InStr call.
                mon(0) = "<! 1 On ->アレルギー反応"
                mon(1) = "<! 2 Off ->けいれん発作"
                mon(2) = "<! 3 Off ->心筋梗塞"
                mon(3) = "<! 4 Off ->クループ"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 68 $Kot 1 $no 2095068 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095067.
                    Tyu(2) = "<! 0 ->１歳６ヶ月の女児。父親と専業主婦の母親との３人家族である。６日前から発熱と左頸部リンパ節腫脹があり、近医を受診していた。熱が下がらず、体幹に発疹が出現し眼球結膜の充血、いちご舌があり、紹介された入院した。入院時、体温３９,５℃、呼吸数３２/分、心拍数１４５/分。川崎病と診断された。"
                    Tyu(3) = "<! 0 ->血液検査の結果、白血球１５,０００/μl、血小板４５万/μl、CRP４,８mg/dlであり、γ-グロブリン製剤の点滴静脈内注射が開始された。開始１０分後には女児は腹部をかきはじめ、喘鳴と口唇のチアノーゼが出現した。女児に起こっているのはどれか。"
                End If
            End If
        ElseIf mm = 2095069 Then
            ' For 2095069 the answer is "3".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->川崎病のパンフレットを渡す。"
                mon(1) = "<! 2 Off ->父親と連絡をとるように勧める。"
                ' The only On entry.
                mon(2) = "<! 3 On ->母親からじっくり話を聞く。"
                mon(3) = "<! 4 Off ->川崎病の親の会を紹介する。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 69 $Kot 3 $no 2095069 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->１歳６ヶ月の女児。父親と専業主婦の母親との３人家族である。６日前から発熱と左頸部リンパ節腫脹があり、近医を受診していた。熱が下がらず、体幹に発疹が出現し眼球結膜の充血、いちご舌があり、紹介された入院した。入院時、体温３９,５℃、呼吸数３２/分、心拍数１４５/分。川崎病と診断された。"
                    Tyu(3) = "<! 0 ->病日１７日の心エコー検査で軽度の冠状動脈瘤の形成が認められた。主治医からの検査結果の説明後、母親は児の将来を悲観し泣きじゃくっている。対応で最も優先されるのはどれか。"
                End If
            End If
        ElseIf mm = 2095070 Then
            ' 2095070 opens another group; the answer is choice 2.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->食事の制限をしない。"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->ベッド上安静とする。"
                mon(2) = "<! 3 Off ->体重測定を週１回行う。"
                mon(3) = "<! 4 Off ->毎日入浴させる。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 70 $Kot 2 $no 2095070 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095071 and 2095072. "ASO" and "CH" hold no "On".
                    Tyu(2) = "<! 0 ->７歳の男児。１０日前に急性扁桃炎に罹患し、近医で治療を受けていた。２日前から食欲が低下し、尿量の減少と眼瞼浮腫とが出現したため、外来を受診した。体温３６,７℃、脈拍数７２/分、血圧１３６/８６mmHg。尿検査では肉眼的血尿がみられ、尿蛋白(２＋)、尿沈渣で赤血球円柱が多数確認され、急性糸球体腎炎と診断された。血液検査の結果、尿素窒素２５mg/dl、クレアチニン１,０mg/dl、ストレプトリジンO抗体(ASO)は上昇、補体価(CH５０)は低下していた。男児は４人部屋に入院した。"
                    Tyu(3) = "<! 0 ->入院当初の看護で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095071 Then
            ' For 2095071 com = 3 returns "4".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->高血圧性脳症"
                mon(1) = "<! 2 Off ->腎不全"
                mon(2) = "<! 3 Off ->心不全"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->肝不全"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 71 $Kot 4 $no 2095071 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095070.
                    Tyu(2) = "<! 0 ->７歳の男児。１０日前に急性扁桃炎に罹患し、近医で治療を受けていた。２日前から食欲が低下し、尿量の減少と眼瞼浮腫とが出現したため、外来を受診した。体温３６,７℃、脈拍数７２/分、血圧１３６/８６mmHg。尿検査では肉眼的血尿がみられ、尿蛋白(２＋)、尿沈渣で赤血球円柱が多数確認され、急性糸球体腎炎と診断された。血液検査の結果、尿素窒素２５mg/dl、クレアチニン１,０mg/dl、ストレプトリジンO抗体(ASO)は上昇、補体価(CH５０)は低下していた。男児は４人部屋に入院した。"
                    Tyu(3) = "<! 0 ->起こりにくい合併症はどれか。"
                End If
            End If
        ElseIf mm = 2095072 Then
            ' 2095072 answers with choice 4.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->母親から抑制の許可を得る。"
                mon(1) = "<! 2 Off ->主治医に厳しく注意してもらう。"
                mon(2) = "<! 3 Off ->大部屋から個室に移す。"
                ' The only On entry.
                mon(3) = "<! 4 On ->静かにできる遊びを一緒に考える。"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 72 $Kot 4 $no 2095072 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->７歳の男児。１０日前に急性扁桃炎に罹患し、近医で治療を受けていた。２日前から食欲が低下し、尿量の減少と眼瞼浮腫とが出現したため、外来を受診した。体温３６,７℃、脈拍数７２/分、血圧１３６/８６mmHg。尿検査では肉眼的血尿がみられ、尿蛋白(２＋)、尿沈渣で赤血球円柱が多数確認され、急性糸球体腎炎と診断された。血液検査の結果、尿素窒素２５mg/dl、クレアチニン１,０mg/dl、ストレプトリジンO抗体(ASO)は上昇、補体価(CH５０)は低下していた。男児は４人部屋に入院した。"
                    Tyu(3) = "<! 0 ->入院７日。男児の病状は改善し、ベッド上で飛び跳ねたり、ベッドから飛び降りたりしはじめ、繰り返し注意されている。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095073 Then
            ' For 2095073 the answer is "2", and a new group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->６時間５分"
                ' The only On entry.
                mon(1) = "<! 2 On ->６時間１０分"
                mon(2) = "<! 3 Off ->８時間５５分"
                mon(3) = "<! 4 Off ->９時間"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 73 $Kot 2 $no 2095073 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095074 and 2095075.
                    Tyu(2) = "<! 0 ->３６歳の１回経産婦。第１子は２歳３ヶ月。妊娠３８週６日、午前０時４０分、１５分間欠の規則的な子宮収縮で入院した。午前３時３０分に１０分間欠の陣痛となった。その後順調に経過し、午前９時３０分に子宮口全開大、９時３５分２,８９８gの男児を出産した。午前９時４０分に胎盤を娩出した。その後、分娩台で初回授乳を行い、１１時４０分、子宮底臍下３横指、硬度良好、車椅子で帰室した。"
                    Tyu(3) = "<! 0 ->分娩所要時間はどれか。"
                End If
            End If
        ElseIf mm = 2095074 Then
            ' 2095074 answers with choice 3.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->子宮底をマッサージする。"
                mon(1) = "<! 2 Off ->下腹部の冷罨法を行う。"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->シムス位を促す。"
                mon(3) = "<! 4 Off ->再度授乳を行う。"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 74 $Kot 3 $no 2095074 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095073.
                    Tyu(2) = "<! 0 ->３６歳の１回経産婦。第１子は２歳３ヶ月。妊娠３８週６日、午前０時４０分、１５分間欠の規則的な子宮収縮で入院した。午前３時３０分に１０分間欠の陣痛となった。その後順調に経過し、午前９時３０分に子宮口全開大、９時３５分２,８９８gの男児を出産した。午前９時４０分に胎盤を娩出した。その後、分娩台で初回授乳を行い、１１時４０分、子宮底臍下３横指、硬度良好、車椅子で帰室した。"
                    Tyu(3) = "<! 0 ->帰室１時間後、後陣痛の訴えがあった。子宮底臍下２横指、硬度良好、血性悪露が中等量であった。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095075 Then
            ' For 2095075 com = 3 returns "1".
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->順調な経過をたどっていることを説明する。"
                mon(1) = "<! 2 Off ->時間を決めて母乳を与えるように勧める。"
                mon(2) = "<! 3 Off ->ミルクを補充するように勧める。"
                mon(3) = "<! 4 Off ->泣いたときにおしゃぶりを与えるように勧める。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 75 $Kot 1 $no 2095075 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->３６歳の１回経産婦。第１子は２歳３ヶ月。妊娠３８週６日、午前０時４０分、１５分間欠の規則的な子宮収縮で入院した。午前３時３０分に１０分間欠の陣痛となった。その後順調に経過し、午前９時３０分に子宮口全開大、９時３５分２,８９８gの男児を出産した。午前９時４０分に胎盤を娩出した。その後、分娩台で初回授乳を行い、１１時４０分、子宮底臍下３横指、硬度良好、車椅子で帰室した。"
                    Tyu(3) = "<! 0 ->産褥２日、褥婦の乳房はⅢ型。乳頭はやわらかく突出し、乳管開通は左右とも３,４本、乳房の緊満が軽度みられる。昨日から母子同室になった。授乳時「この子は泣いてばかりで、その都度おっぱいを吸わせるが張ってきません。上の子はミルクで育てました。今回は母乳で育てたいのですができるか心配です」と看護師に訴えた。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095076 Then
            ' 2095076 opens another group; the answer is choice 4.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->１２時間"
                mon(1) = "<! 2 Off ->２～３日"
                mon(2) = "<! 3 Off ->１週"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->１～２ヶ月"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 76 $Kot 4 $no 2095076 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095077 and 2095078.
                    Tyu(2) = "<! 0 ->２２歳の初産婦。妊娠４０週２日、午前１時３０分に陣痛が発来し、会陰切開術後、午後２時１５分、吸引分娩で３,４００gの女児を出産した。分娩直後から縫合部の痛みを訴えている。出生６時間後、新生児の頭部に骨縫合線を越えない直径５cm大の緊張性のある腫瘤がみられた。"
                    Tyu(3) = "<! 0 ->腫瘤の消失時期はどれか。"
                End If
            End If
        ElseIf mm = 2095077 Then
            ' For 2095077 the answer is "2".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->「しばらくすれば傷の痛みはよくなります」"
                ' The only On entry.
                mon(1) = "<! 2 On ->「ひとまず赤ちゃんを預かりましょう」"
                mon(2) = "<! 3 Off ->「尿を管で取ってすっきりしましょう」"
                mon(3) = "<! 4 Off ->「慣れるまで頑張りましょう」"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 77 $Kot 2 $no 2095077 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095076.
                    Tyu(2) = "<! 0 ->２２歳の初産婦。妊娠４０週２日、午前１時３０分に陣痛が発来し、会陰切開術後、午後２時１５分、吸引分娩で３,４００gの女児を出産した。分娩直後から縫合部の痛みを訴えている。出生６時間後、新生児の頭部に骨縫合線を越えない直径５cm大の緊張性のある腫瘤がみられた。"
                    Tyu(3) = "<! 0 ->産褥１日。体温３７,２℃、脈拍数１０４/７０mmHg。母子同室が開始された。翌朝「とても疲れました。赤ちゃんが気になってあまり眠れませんでした。傷も痛いし、お小水もすっきりしません」と涙ぐんでいた。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095078 Then
            ' 2095078 answers with choice 4.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->体重減少"
                mon(1) = "<! 2 Off ->便の性状"
                mon(2) = "<! 3 Off ->皮膚の状態"
                ' This tag gives "4".
                mon(3) = "<! 4 On ->股関節の動き"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 78 $Kot 4 $no 2095078 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->２２歳の初産婦。妊娠４０週２日、午前１時３０分に陣痛が発来し、会陰切開術後、午後２時１５分、吸引分娩で３,４００gの女児を出産した。分娩直後から縫合部の痛みを訴えている。出生６時間後、新生児の頭部に骨縫合線を越えない直径５cm大の緊張性のある腫瘤がみられた。"
                    Tyu(3) = "<! 0 ->生後５日。体重３,１６０g、体温３７,３℃、呼吸数３６/分、心拍数１３０/分。便は黄色泥状で粘液を含み甘酸っぱい臭気がある。皮膚は乾燥し、亀裂と落宵がある。股関節を開排するとクリックサインがある。生理的な状態を逸脱しているのはどれか。"
                End If
            End If
        ElseIf mm = 2095079 Then
            ' For 2095079 com = 3 returns "4", and a new group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->肥満妊婦"
                mon(1) = "<! 2 Off ->妊婦貧血"
                mon(2) = "<! 3 Off ->胎児仮死徴候"
                ' The only On entry.
                mon(3) = "<! 4 On ->胎児発育遅延徴候"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 79 $Kot 4 $no 2095079 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095080 and 2095081. "NST(nonstresstest)" holds no "On" and is
                    ' never scanned.
                    Tyu(2) = "<! 0 ->３０歳の１回経産婦。身長１５８cm、非妊時体重５０kg。妊娠３２週５日の健康診査の結果、子宮底長２３cm、腹囲８０cm、体重５６,５kg、血圧１５４/９８mmHg、下肢浮腫(＋)。尿蛋白(±)、尿糖(－)、Hb１１,２g/dl。胎児心拍数１４０/分、推定児体重１,１００g。３０分のNST(nonstresstest)で３回の一過性頻脈がみられた。近くに住む実母に１歳６ヶ月の長男を傾けて入院した。"
                    Tyu(3) = "<! 0 ->入院時のアセスメントで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095080 Then
            ' 2095080 answers with choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->安静の保持"
                mon(1) = "<! 2 Off ->水分制限"
                mon(2) = "<! 3 Off ->低蛋白食"
                mon(3) = "<! 4 Off ->乳房の手当て"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 80 $Kot 1 $no 2095080 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095079.
                    Tyu(2) = "<! 0 ->３０歳の１回経産婦。身長１５８cm、非妊時体重５０kg。妊娠３２週５日の健康診査の結果、子宮底長２３cm、腹囲８０cm、体重５６,５kg、血圧１５４/９８mmHg、下肢浮腫(＋)。尿蛋白(±)、尿糖(－)、Hb１１,２g/dl。胎児心拍数１４０/分、推定児体重１,１００g。３０分のNST(nonstresstest)で３回の一過性頻脈がみられた。近くに住む実母に１歳６ヶ月の長男を傾けて入院した。"
                    Tyu(3) = "<! 0 ->降圧薬の内服が開始された。入院３日、血圧１５６/９６mmHg、下肢浮腫(＋)、尿蛋白(＋)、尿糖(－)、尿量１,２００mlであった。この妊婦に必要なのはどれか。"
                End If
            End If
        ElseIf mm = 2095081 Then
            ' For 2095081 the answer is "3".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->長男の話題を避ける。"
                mon(1) = "<! 2 Off ->母児の生命危機について話す。"
                ' This tag gives "3".
                mon(2) = "<! 3 On ->長男の面会を調整する。"
                mon(3) = "<! 4 Off ->退院を勧める。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 81 $Kot 3 $no 2095081 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->３０歳の１回経産婦。身長１５８cm、非妊時体重５０kg。妊娠３２週５日の健康診査の結果、子宮底長２３cm、腹囲８０cm、体重５６,５kg、血圧１５４/９８mmHg、下肢浮腫(＋)。尿蛋白(±)、尿糖(－)、Hb１１,２g/dl。胎児心拍数１４０/分、推定児体重１,１００g。３０分のNST(nonstresstest)で３回の一過性頻脈がみられた。近くに住む実母に１歳６ヶ月の長男を傾けて入院した。"
                    Tyu(3) = "<! 0 ->入院７日。血圧は１４２/９０mmHgとなった。妊婦は「おなかの赤ちゃんのことも心配ですが、上の子が気がかりなので早く退院したい」と話す。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095082 Then
            ' 2095082 opens another group; the answer is choice 4.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->措置入院"
                mon(1) = "<! 2 Off ->医療保護入院"
                mon(2) = "<! 3 Off ->応急入院"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->任意入院"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 82 $Kot 4 $no 2095082 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095083 and 2095084.
                    Tyu(2) = "<! 0 ->３２歳の男性。「４月に係長になったが、部下との関係が上手くいかない。やる気はあるのだが、会社に出ると仕事が手につかず、落ち着かなくなる。会社のことを考えると出勤できなくなる日もある。何とかしたい」と訴えて受診した。適応障害と診断され、１ヶ月通院し、精神療法と薬物療法とを受けたが、状態は改善しなかった。主治医の入院治療の提案に応じ、精神科開放病棟に入院した。"
                    Tyu(3) = "<! 0 ->精神保健及び精神障害者福祉に関する法律上の入院形態はどれか。"
                End If
            End If
        ElseIf mm = 2095083 Then
            ' For 2095083 com = 3 returns "2".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->躁状態"
                ' The only On entry.
                mon(1) = "<! 2 On ->不安状態"
                mon(2) = "<! 3 Off ->うつ状態"
                mon(3) = "<! 4 Off ->混迷状態"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 83 $Kot 2 $no 2095083 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095082.
                    Tyu(2) = "<! 0 ->３２歳の男性。「４月に係長になったが、部下との関係が上手くいかない。やる気はあるのだが、会社に出ると仕事が手につかず、落ち着かなくなる。会社のことを考えると出勤できなくなる日もある。何とかしたい」と訴えて受診した。適応障害と診断され、１ヶ月通院し、精神療法と薬物療法とを受けたが、状態は改善しなかった。主治医の入院治療の提案に応じ、精神科開放病棟に入院した。"
                    Tyu(3) = "<! 0 ->入院後、患者はナースステーションで落ち着いて荷物を整理していた。看護師が入院までの仕事に関する経緯を聞くと突然表情をこわばらせ「ドキドキする。何とかしてほしい」と訴えたので、話を中断して病室に誘導した。この患者の状態はどれか。"
                End If
            End If
        ElseIf mm = 2095084 Then
            moj = "状況設定問題"
            ' 2095084 answers with choice 3. Its choices are short letter pairs, so the list
            ' layout applies.
            If com <> 2 Then
                ' These combination choices name the a to d lines printed in the stem from Tyu(4)
                ' to Tyu(7).
                mon(0) = "<! 1 Off ->a、b"
                mon(1) = "<! 2 Off ->a、d"
                ' The On tag on the third pair gives "3".
                mon(2) = "<! 3 On ->b、c"
                mon(3) = "<! 4 Off ->c、d"
                If com <> 3 Then
                    ' $Kot 3 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 84 $Kot 3 $no 2095084 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->３２歳の男性。「４月に係長になったが、部下との関係が上手くいかない。やる気はあるのだが、会社に出ると仕事が手につかず、落ち着かなくなる。会社のことを考えると出勤できなくなる日もある。何とかしたい」と訴えて受診した。適応障害と診断され、１ヶ月通院し、精神療法と薬物療法とを受けたが、状態は改善しなかった。主治医の入院治療の提案に応じ、精神科開放病棟に入院した。"
                    ' The page prints this question line and then the four lettered lines that
                    ' follow it.
                    Tyu(3) = "<! 0 ->この日の対応で正しいのはどれか。"
                    ' This question fills eight Tyu slots (0 to 7), the most in the file. Tyu has
                    ' room for stem lines up to index 9.
                    Tyu(4) = "<! 0 ->a.　落ち着いたら仕事の話を再開する。"
                    ' Tyu(5) was cleared to "" and is now overwritten. The page loop continues
                    ' through it without stopping.
                    Tyu(5) = "<! 0 ->b.　休息できるよう環境を調整する。"
                    ' Tyu(6) was never cleared. Its assignment here closes what would otherwise
                    ' end the stem after Tyu(5).
                    Tyu(6) = "<! 0 ->c.　一般的な日常会話を交わす。"
                    ' After this line Tyu(8) is still Nothing, so the page loop stops there,
                    ' having printed Tyu(1) to Tyu(7).
                    Tyu(7) = "<! 0 ->d.　他の患者との交流を促す。"
                End If
            End If
        ElseIf mm = 2095085 Then
            ' For 2095085 the answer is "4", and a new group begins.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->転換性障害がある。"
                mon(1) = "<! 2 Off ->注意力が障害されている。"
                mon(2) = "<! 3 Off ->解離性障害がある。"
                ' Matched last, giving "4".
                mon(3) = "<! 4 On ->身体像が障害されている。"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 85 $Kot 4 $no 2095085 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095086 and 2095087.
                    Tyu(2) = "<! 0 ->１９歳の女性。身長１６０cm。体重３５kg。交際していた相手から太っていると言われ、５５kgだった体重を１年半で現在の体重まで減量した。月経は停止している。「まだまだ太っているのに、私は意志が弱くてやせられない」と言い、心配する母親に食事を盛り付けた食器を投げてけがをさせるなどの暴力行為があるため、精神科病棟に入院した。入院時の血液検査では血清総蛋白６,１g/dl、アルブミン３,２g/dl、Hb９,８g/dlである。"
                    Tyu(3) = "<! 0 ->入院後も自らは食事をしようとせず、看護師が付き添って食事した後にもトイレで嘔吐していた。「太っていても平気な人の気が知れない。あなた、よく恥ずかしくないわね」と看護師を攻撃した。アセスメントで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095086 Then
            ' 2095086 answers with choice 4.
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->妄想"
                mon(1) = "<! 2 Off ->腹水"
                mon(2) = "<! 3 Off ->過食"
                ' The only On entry.
                mon(3) = "<! 4 On ->便秘"
                If com <> 3 Then
                    ' $Kot 4 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 86 $Kot 4 $no 2095086 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095085.
                    Tyu(2) = "<! 0 ->１９歳の女性。身長１６０cm。体重３５kg。交際していた相手から太っていると言われ、５５kgだった体重を１年半で現在の体重まで減量した。月経は停止している。「まだまだ太っているのに、私は意志が弱くてやせられない」と言い、心配する母親に食事を盛り付けた食器を投げてけがをさせるなどの暴力行為があるため、精神科病棟に入院した。入院時の血液検査では血清総蛋白６,１g/dl、アルブミン３,２g/dl、Hb９,８g/dlである。"
                    Tyu(3) = "<! 0 ->入院３日。「生理が止まってお腹が膨らんできた。最近セックスはしていないけど妊娠しているかもしれない」と言う。尿の妊娠反応は陰性であり、下腹部は軽度膨満し、打診で濁音が確認された。入院以降、排便は確認されていない。腹部が膨らんできる理由で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2095087 Then
            ' For 2095087 com = 3 returns "2".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->「お母さんに言いたいことがあるなら伝えますよ」"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->「自分の気持ちを表現できるようになりましたね」"
                mon(2) = "<! 3 Off ->「夜は興奮するから話さないで早く寝ましょう」"
                mon(3) = "<! 4 Off ->「将来のためにもっとご飯を食べましょう」"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 87 $Kot 2 $no 2095087 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->１９歳の女性。身長１６０cm。体重３５kg。交際していた相手から太っていると言われ、５５kgだった体重を１年半で現在の体重まで減量した。月経は停止している。「まだまだ太っているのに、私は意志が弱くてやせられない」と言い、心配する母親に食事を盛り付けた食器を投げてけがをさせるなどの暴力行為があるため、精神科病棟に入院した。入院時の血液検査では血清総蛋白６,１g/dl、アルブミン３,２g/dl、Hb９,８g/dlである。"
                    Tyu(3) = "<! 0 ->食事を少しずつ食べ始め体重が増加してきた。夜間ナースステーションに来て、看護師に「お母さんみたいになりたくないから、子どもを産みたくない。お母さんを見ているとイライラする」などと話すようになった。このときの対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095088 Then
            ' 2095088 opens the last group; the answer is choice 1.
            moj = "状況設定問題"
            If com <> 2 Then
                ' The first entry matches.
                mon(0) = "<! 1 On ->服薬による咽頭反射の低下"
                mon(1) = "<! 2 Off ->加齢による生理的変化"
                mon(2) = "<! 3 Off ->貧困妄想による過食"
                mon(3) = "<! 4 Off ->固形食の咀嚼困難"
                If com <> 3 Then
                    ' $Kot 1 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 88 $Kot 1 $no 2095088 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Repeated in 2095089 and 2095090.
                    Tyu(2) = "<! 0 ->４８歳の男性。２０歳代で統合失調症を発症し、入退院を繰り返している。発症直後から抗精神病薬を服用している。小刻み歩行や手指振戦がみられるが、日常生活は看護師の介助なしでできる。患者の楽しみは食事やおやつであり、用意された食べ物をとられたくないために口に詰め込み、飲み込むように食べている。最近、食事中に激しくむせるようになってきた。"
                    Tyu(3) = "<! 0 ->むせる主な原因はどれか。"
                End If
            End If
        ElseIf mm = 2095089 Then
            ' For 2095089 the answer is "2".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->「Aさんはそんなことはしませんよ」"
                ' The only On entry.
                mon(1) = "<! 2 On ->「食べられなくてつらいのですね」"
                mon(2) = "<! 3 Off ->「肺炎だから食べられないのです」"
                mon(3) = "<! 4 Off ->「食べなくても死ぬことはありませんよ」"
                If com <> 3 Then
                    ' The header matches.
                    Tyu(0) = "<! $Da 95 $pm $mon 89 $Kot 2 $no 2095089 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Same case text as 2095088.
                    Tyu(2) = "<! 0 ->４８歳の男性。２０歳代で統合失調症を発症し、入退院を繰り返している。発症直後から抗精神病薬を服用している。小刻み歩行や手指振戦がみられるが、日常生活は看護師の介助なしでできる。患者の楽しみは食事やおやつであり、用意された食べ物をとられたくないために口に詰め込み、飲み込むように食べている。最近、食事中に激しくむせるようになってきた。"
                    ' The letter A in this follow-up line is stem text and plays no part in the
                    ' scan.
                    Tyu(3) = "<! 0 ->誤嚥を繰り返し肺炎になったため、主治医が説明を行い、絶飲食になり、点滴静脈内注射が開始された。患者は「何で食べさせないんだ、こうなったのはAのせいだ。俺をだめにするのか。食べないと死んじゃうだろ。お願いだから食べさせて」と同室のA氏に対する攻撃的な言動が出現して落ち着かなくなった。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2095090 Then
            ' 2095090 is the last key in the chain. Any larger or unlisted mm falls through with
            ' moj = "?".
            moj = "状況設定問題"
            If com <> 2 Then
                mon(0) = "<! 1 Off ->間食を禁止する。"
                ' This tag gives "2".
                mon(1) = "<! 2 On ->嚥下状態を観察する。"
                mon(2) = "<! 3 Off ->食事は自室で１人でとる。"
                mon(3) = "<! 4 Off ->食事を栄養補助食品にする。"
                If com <> 3 Then
                    ' $Kot 2 agrees.
                    Tyu(0) = "<! $Da 95 $pm $mon 90 $Kot 2 $no 2095090 ->"
                    Tyu(1) = "<! 0 ->次の文を読み、答えよ。"
                    ' Third copy of this case text.
                    Tyu(2) = "<! 0 ->４８歳の男性。２０歳代で統合失調症を発症し、入退院を繰り返している。発症直後から抗精神病薬を服用している。小刻み歩行や手指振戦がみられるが、日常生活は看護師の介助なしでできる。患者の楽しみは食事やおやつであり、用意された食べ物をとられたくないために口に詰め込み、飲み込むように食べている。最近、食事中に激しくむせるようになってきた。"
                    Tyu(3) = "<! 0 ->患者の病状が改善し、経口摂取が開始された。食へのこだわりが強い状態は続いている。看護計画で優先度が高いのはどれか。"
                End If
            End If

        End If
        ' From here the return value is overwritten stage by stage: section name, then answer
        ' string, then page. The last stage that com allows decides what the caller gets.
        c_095_kango_kokusi = moj

        ' An mm with no branch still reaches this block, with every mon slot empty.
        If com <> 2 Then
            '  ------------------------------------- 必須問題の正解をセット 2005-10-4
            moj1 = ""
            ' The first pass looks for the plain "On" mark. The second pass uses "oNOr", whose
            ' letters never contain "On", so a choice tagged oNOr is not picked up on the first
            ' pass.
            moj2 = "On"    '必須、Or が無い場合
            ' Runs at most twice. A hit on the first pass ends the loop, and the second pass
            ' always leaves at the Or check.
            Do While True
                ' InStr returns the 1-based position of the match, or 0 when there is none. Any
                ' position counts, so the mark may sit anywhere in the entry. CompareMethod.Binary
                ' makes the match case-sensitive.
                cur = InStr(mon(0), moj2, CompareMethod.Binary)
                ' For 1095001, mon(0) is "<! 1 On ->肺", so InStr returns a position above 0 and
                ' moj1 becomes "1". The three Off entries leave it unchanged.
                If cur > 0 Then moj1 = moj1 & "1"
                ' Each choice is tested on its own, so several On tags would yield several digits
                ' instead of stopping at the first match.
                cur = InStr(mon(1), moj2, CompareMethod.Binary)
                ' Digits are appended in slot order, so a "2" always follows any "1" already
                ' found.
                If cur > 0 Then moj1 = moj1 & "2"
                ' mon(2) is tested whether or not earlier slots matched, since nothing inside the
                ' pass exits early.
                cur = InStr(mon(2), moj2, CompareMethod.Binary)
                ' For 1095002 this is the first match, turning "" into "3".
                If cur > 0 Then moj1 = moj1 & "3"
                ' Last of the filled choices for every question here.
                cur = InStr(mon(3), moj2, CompareMethod.Binary)
                ' For 1095004, moj1 reaches this line still empty and leaves it as "4".
                If cur > 0 Then moj1 = moj1 & "4"
                ' mon(4) is scanned as choice 5 even though these questions fill only four; here
                ' it is "" and adds nothing. mon(5) is never scanned.
                cur = InStr(mon(4), moj2, CompareMethod.Binary)
                ' On the second pass for an unknown mm, all five tests fail and moj1 is still ""
                ' when it reaches the Or check below.
                If cur > 0 Then moj1 = moj1 & "5"
                ' Digits are added in choice order, so On tags on choices 1 and 3 give "13". On
                ' the second pass "Or" is appended even when nothing matched. oNOr tags on choices
                ' 2 and 4 give "24Or", and an mm with no branch gives just "Or".
                If moj2 = "oNOr" Then
                    ' Appended after any digits, so when present the marker always ends the
                    ' string.
                    moj1 = moj1 & "Or"
                    ' Leaving here returns the second-pass result even when it holds no digits.
                    Exit Do     '全部検索したので終了
                End If
                ' A first-pass hit stops the loop here, so oNOr tags are consulted only when no
                ' choice has a plain On tag.
                If moj1 <> "" Then Exit Do
                ' Every branch in this file tags exactly one choice On, so the second pass is
                ' reached only when mm matched no branch.
                moj2 = "oNOr"  'Or がある場合
            Loop
            ' With com = 3 this is the final return value.
            c_095_kango_kokusi = moj1
            ' Set on every call where com is not 2, including the "Or" produced for an unknown mm.
            c_m_01_kaigo.Siken_Kotae = moj1

            ' The page is built only when com is neither 2 nor 3. With com = 3, Siken_naiyo is not
            ' touched and keeps whatever an earlier call left in it.
            If com <> 3 Then
                '  ------------------------------------- チェック用の問題分を作成
                moj = Tyu(0) & vbCrLf
                ' The header from Tyu(0) has already gone onto the line before <html>, outside the
                ' document itself.
                moj = moj & "<html><head><title></title></head><body>" & vbCrLf
                ' `@` in these literals becomes a double quote at the end, so face=@ＭＳ ゴシック@ turns
                ' into face="ＭＳ ゴシック".
                moj = moj & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
                ' After the @ replacement this reads type="text/css" and sets the body line height
                ' to 150%. The <!-- --> wrapper sits inside the style element.
                moj = moj & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf
                ' Starts at 1 because Tyu(0) was written above. Each stem line is indented with a
                ' full-width space.
                For cur = 1 To 9
                    ' Stops at the first empty slot, so a gap would hide every line after it. For
                    ' an unknown mm, Tyu(1) is "" and the page has no stem.
                    If Tyu(cur) = "" Then Exit For
                    ' Tyu(cur) is written as is, so its hidden `<! 0 ->` prefix and any `<IMG` tag
                    ' end up in the page unchanged apart from the later $oi and @ swaps.
                    moj = moj & "　" & Tyu(cur) & vbCrLf
                    ' For 2095031 the loop writes Tyu(1), Tyu(2) and Tyu(3), each followed by
                    ' <BR>, then stops at Tyu(4).
                    moj = moj & "<BR>" & vbCrLf
                Next
                ' Only mon(0) decides the layout. A result above 0 means the first choice holds an
                ' image path.
                cur = InStr(mon(0), "$oi")
                ' Text choices go in an ordered list, which supplies the numbers. The `<! n On ->`
                ' tags stay inside the <li> items. An HTML parser hides them, because `<!` not
                ' followed by `--` opens a comment that ends at the next `>`, but they remain in
                ' the page source.
                If cur = 0 Then
                    ' Questions 1095045, 1095048, 1095063, 1095083, 1095136, 2095026 and 2095054
                    ' have $oi in mon(0) and take the Else path; every other question here reaches
                    ' this list.
                    moj = moj & "<ol>" & vbCrLf
                    ' Stops at the first empty choice, so with four choices the loop ends at cur =
                    ' 4. For an unknown mm, mon(0) is "" and the list is empty.
                    For cur = 0 To 5
                        ' With four choices, this test first succeeds at cur = 4, because mon(4)
                        ' is "".
                        If mon(cur) = "" Then Exit For
                        ' For 1095002 this writes four items, the third holding the On tag. The
                        ' list numbers them 1 to 4, in line with the n inside each tag.
                        moj = moj & "<li>　" & mon(cur) & vbCrLf
                    Next
                    ' Closed right after the loop, whether it wrote four items or none.
                    moj = moj & "</ol>" & vbCrLf
                Else
                    ' A blank line separates the stem from the first labelled image.
                    moj = moj & "<BR>" & vbCrLf
                    ' Same stop rule as the text layout: the first empty choice ends the loop.
                    For cur = 0 To 5
                        ' For the image questions, mon(4) is "" and ends the loop after the fourth
                        ' picture.
                        If mon(cur) = "" Then Exit For
                        ' The label comes from the loop index: cur = 0 gives "1" and cur = 3 gives
                        ' "4". A sixth choice (cur = 5) would get an empty label, because "12345"
                        ' has only five characters.
                        moj = moj & Mid("12345", cur + 1, 1) & ".　<BR>" & vbCrLf
                        ' After the final replacements this line reads <IMG SRC="D\...jpg"
                        ' align="center" > followed by <BR clear="all"><BR>, which gives each
                        ' image its own block under its label.
                        moj = moj & mon(cur) & " <BR clear=@all@><BR>" & vbCrLf
                    Next
                End If
                ' A trailing break with a full-width space follows the choices in both layouts.
                moj = moj & "<BR>　" & vbCrLf
                ' Closes the tags in reverse of the order they were opened above: p, B, font, then
                ' body and html.
                moj = moj & "</p></B></font></body></html>" & vbCrLf
                ' Every $oi in the stem and choices becomes the directory read at the start. The
                ' swap runs over the whole page, so question text must not contain $oi except as
                ' this path mark.
                moj = Replace(moj, "$oi", path_oi)

                ' Runs over the whole page after the directory is inserted. Any @ in question text
                ' or in the directory path also ends up as a double quote.
                moj = Replace(moj, "@", Chr(34))  '２重引用符に変換
                ' The final return value in full-page mode; the same text is stored in
                ' Siken_naiyo.
                c_095_kango_kokusi = moj
                ' Siken_naiyo receives the same text as the return value, with $oi and @ already
                ' replaced.
                c_m_01_kaigo.Siken_naiyo = moj
            End If
        End If

    End Function

End Module
