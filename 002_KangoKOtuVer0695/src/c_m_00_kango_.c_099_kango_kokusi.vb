' Looks up one fixed nursing-exam question by mm and returns it in one of three forms chosen by
' com. A long If/ElseIf chain fills a category label in daimon, up to five option strings in selct
' and up to five text lines in fusen. An option counts as correct when its string contains "On".
' With com = 2 only the label is returned. With com = 3 the options are filled and the digits of
' the marked options are returned. Any other com also builds an HTML page from fusen and selct.
' For every com other than 2 the answer is also written to Siken_Kotae, and the page, when built,
' to Siken_naiyo.
Option Strict Off
Option Explicit On
Partial Module c_m_00_kango_


    ''' <summary>
    ''' mm selects the question. Only 1099001–1099120 and 2099001–2099120 are matched; the leading 1
    ''' or 2 agrees with the $am or $pm tag and the last three digits with the $mon number in
    ''' fusen(0), e.g. 2099044 gives "$pm $mon 44". Any other mm leaves every slot empty. In that
    ''' case com = 2 returns "?", com = 3 returns "Or", and other com values return an HTML shell
    ''' with no question text.
    ''' </summary>
    Public Function c_099_kango_kokusi(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        ' Ret_data is overwritten in stages: "?" first, then the category label, then the answer
        ' digits, then the HTML page. Whatever it holds when the last applicable stage has run is
        ' the return value.
        Dim Ret_data As String
        ' mondai holds the marker the answer pass searches for: "On" on the first pass, and "oNOr"
        ' on a second pass only when the first pass found nothing.
        Dim mondai As String
        ' cnt is reused as an InStr result and as several loop indexes, so its value between steps
        ' carries no meaning of its own.
        Dim cnt As Long
        ' DataPath is substituted for every "$oi" placeholder in image paths just before the page
        ' is returned.
        Dim DataPath As String
        ' The As clause covers the whole list, so both are String arrays: selct has slots 0–5 and
        ' fusen slots 0–9. Data only ever lands in selct(0–4) and fusen(0–4). selct(5) therefore
        ' stays "" and ends the option loops, and fusen(6–9) are never read.
        Dim selct(5), fusen(9) As String
        ' The current working directory is read at call time, so image paths follow wherever the
        ' process directory points at that moment. For example, C:\work plus \099\099AM011_B.jpg
        ' gives C:\work\099\099AM011_B.jpg.
        DataPath = System.IO.Directory.GetCurrentDirectory
        Ret_data = "?"
        Dim daimon As String = "?"
        ' Clearing slots 0–5 to "" matters because the page loops stop at the first slot equal to
        ' "". The answer pass also relies on InStr returning 0 for an empty option. fusen(6–9) are
        ' not cleared, but no loop reaches them.
        For cnt = 0 To 5
            selct(cnt) = ""
            fusen(cnt) = ""
        Next
        ' Every branch below has the same shape. The label is always set; the options are set only
        ' when com is not 2; the question lines are set only when com is also not 3. Nothing is
        ' done after the chain inside a branch, so adding a question means adding one more ElseIf
        ' of this shape.
        If mm = 1099001 Then
            ' AM question 1. Option 4 is the only one carrying On, so the answer pass returns "4",
            ' the same digit written after $Kot in fusen(0).
            daimon = "必修問題"
            ' With com = 2 the slots stay empty. The answer and page steps are skipped for 2 as
            ' well, so nothing reads them.
            If com <> 2 Then
                ' Each option begins with a "<! n On ->" or "<! n Off ->" marker. Only the
                ' presence of the letters "On" anywhere in the string decides correctness; "Off"
                ' never contains them. The marker text is not stripped and goes into the page
                ' verbatim.
                selct(0) = "<! 1 Off ->肺炎"
                selct(1) = "<! 2 Off ->心疾患"
                selct(2) = "<! 3 Off ->脳血管疾患"
                selct(3) = "<! 4 On ->悪性新生物"
                ' com = 3 needs the options to compute the answer but not the question wording, so
                ' fusen stays empty and no page is built later.
                If com <> 3 Then
                    ' fusen(0) is a tag line that this function never parses. It becomes the first
                    ' line of the page, ahead of the <html> tag. Its $Kot number is written by
                    ' hand and is not checked against the On markers.
                    fusen(0) = "<! $Da 99 $am $mon 1 $Kot 4 ->"
                    ' fusen(1) onward are the question lines. Each non-empty one from slot 1 to 5
                    ' becomes an indented line followed by <BR>.
                    fusen(1) = "<! 0 ->我が国の平成１９年における死因順位の第１位はどれか。"
                End If
            End If
        ElseIf mm = 1099002 Then
            ' AM 2: On sits on option 2 alone, giving answer "2", which matches $Kot 2.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->カルシトニン"
                selct(1) = "<! 2 On ->アドレナリン"
                selct(2) = "<! 3 Off ->バゾプレシン"
                selct(3) = "<! 4 Off ->エリスロポエチン"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 2 $Kot 2 ->"
                    fusen(1) = "<! 0 ->ストレス下で分泌されるホルモンはどれか。"
                End If
            End If
        ElseIf mm = 1099003 Then
            ' AM 3: the fourth option is marked On, so the digits returned are "4" (equal to $Kot
            ' 4).
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->なし"
                selct(1) = "<! 2 Off ->１割"
                selct(2) = "<! 3 Off ->２割"
                selct(3) = "<! 4 On ->３割"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 3 $Kot 4 ->"
                    fusen(1) = "<! 0 ->国民健康保険に加入している３０歳本人の自己負担割合はどれか。"
                End If
            End If
        ElseIf mm = 1099004 Then
            ' AM 4: option 1 carries On, so the answer pass yields "1" on its first round.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->災害性腰痛"
                selct(1) = "<! 2 Off ->病原体による疾病"
                selct(2) = "<! 3 Off ->化学物質による疾病"
                selct(3) = "<! 4 Off ->じん肺およびじん肺合併症"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 4 $Kot 1 ->"
                    fusen(1) = "<! 0 ->我が国の平成１９年における業務上疾病で最も多いのはどれか。"
                End If
            End If
        ElseIf mm = 1099005 Then
            ' AM 5: the first option is the marked one, so the result is "1", as in $Kot 1.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->アドボカシー"
                selct(1) = "<! 2 Off ->リビングウィル"
                selct(2) = "<! 3 Off ->パターナリズム"
                selct(3) = "<! 4 Off ->コンプライアンス"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 5 $Kot 1 ->"
                    fusen(1) = "<! 0 ->患者の権利主張を支援・代弁していくのはどれか。"
                End If
            End If
        ElseIf mm = 1099006 Then
            ' AM 6: selct(2) holds On, so the third check appends "3", giving "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->X染色体１種類"
                selct(1) = "<! 2 Off ->XY染色体１種類"
                selct(2) = "<! 3 On ->X染色体とY染色体の２種類"
                selct(3) = "<! 4 Off ->XX染色体とXY染色体の２種類"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 6 $Kot 3 ->"
                    fusen(1) = "<! 0 ->精子の性染色体はどれか。"
                End If
            End If
        ElseIf mm = 1099007 Then
            ' AM 7: only selct(1) contains On, so the result is "2", agreeing with $Kot 2.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->生後０～２か月"
                selct(1) = "<! 2 On ->生後３～６か月"
                selct(2) = "<! 3 Off ->生後７～９か月"
                selct(3) = "<! 4 Off ->生後１０～１２か月"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 7 $Kot 2 ->"
                    fusen(1) = "<! 0 ->乳児でIgG抗体量が最も少なくなる時期はどれか。"
                End If
            End If
        ElseIf mm = 1099008 Then
            ' AM 8: On appears only in selct(3), so the pass returns "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->３か月でスプーンが持てない。"
                selct(1) = "<! 2 Off ->１歳でスキップができない。"
                selct(2) = "<! 3 Off ->３歳で両親の名前が言えない。"
                selct(3) = "<! 4 On ->５歳で２本の線の長い方が選べない。"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 8 $Kot 4 ->"
                    fusen(1) = "<! 0 ->発達遅滞を疑うのはどれか。"
                End If
            End If
        ElseIf mm = 1099009 Then
            ' AM 9: the second option is marked, so the answer is "2" and no fallback pass runs.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->約５％"
                selct(1) = "<! 2 On ->約２０％"
                selct(2) = "<! 3 Off ->約３５％"
                selct(3) = "<! 4 Off ->約５０％"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 9 $Kot 2 ->"
                    fusen(1) = "<! 0 ->我が国の平成１８年の６５歳以上の者のいる世帯のうち単独世帯（ひとり暮らし）の占める割合はどれか。"
                End If
            End If
        ElseIf mm = 1099010 Then
            ' AM 10: option 1 carries On, giving answer "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->市町村"
                selct(1) = "<! 2 Off ->保健所"
                selct(2) = "<! 3 Off ->主治医"
                selct(3) = "<! 4 Off ->介護保険施設"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 10 $Kot 1 ->"
                    fusen(1) = "<! 0 ->要介護認定の申請先はどれか。"
                End If
            End If
        ElseIf mm = 1099011 Then
            ' AM 11: option 2 is On, so the answer is "2". The question spans fusen(1) to
            ' fusen(3), with an image line in the middle. Because the image is in fusen and not in
            ' selct(0), the options still use the <ol> layout.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->腓骨"
                selct(1) = "<! 2 On ->橈骨"
                selct(2) = "<! 3 Off ->脛骨"
                selct(3) = "<! 4 Off ->尺骨"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 11 $Kot 2 ->"
                    fusen(1) = "<! 0 ->前腕の図を示す。"
                    ' The "$oi" and "@" placeholders are resolved at the end. The result is <IMG
                    ' SRC="<DataPath>\099\099AM011_B.jpg" align="center" > followed by a <BR> like
                    ' any other question line.
                    fusen(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM011_B.jpg@ align=@center@ >  "
                    fusen(3) = "<! 0 ->矢印で示す骨はどれか。"
                End If
            End If
        ElseIf mm = 1099012 Then
            ' AM 12: option 2 is the marked one, so the returned digits are "2".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->呼名反応の消失"
                selct(1) = "<! 2 On ->自発呼吸の消失"
                selct(2) = "<! 3 Off ->随意運動の消失"
                selct(3) = "<! 4 Off ->深部腱反射の消失"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 12 $Kot 2 ->"
                    fusen(1) = "<! 0 ->死の三徴候に含まれるのはどれか。"
                End If
            End If
        ElseIf mm = 1099013 Then
            ' AM 13: On is in selct(2) only, so the answer is "3", matching $Kot 3.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->動脈血酸素分圧"
                selct(1) = "<! 2 Off ->酸化ヘモグロビン"
                selct(2) = "<! 3 On ->還元ヘモグロビン"
                selct(3) = "<! 4 Off ->動脈血酸素飽和度"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 13 $Kot 3 ->"
                    fusen(1) = "<! 0 ->増加によってチアノーゼをきたすのはどれか。"
                End If
            End If
        ElseIf mm = 1099014 Then
            ' AM 14: the second option carries On, producing "2".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->難聴"
                selct(1) = "<! 2 On ->悪心"
                selct(2) = "<! 3 Off ->易感染"
                selct(3) = "<! 4 Off ->満月様顔貌"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 14 $Kot 2 ->"
                    fusen(1) = "<! 0 ->ジギタリスの副作用はどれか。"
                End If
            End If
        ElseIf mm = 1099015 Then
            ' AM 15: only the third option holds On, so the answer string is "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->高血圧"
                selct(1) = "<! 2 Off ->空腹時高血糖"
                selct(2) = "<! 3 On ->内臓脂肪型肥満"
                selct(3) = "<! 4 Off ->高脂血症（脂質異常症）"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 15 $Kot 3 ->"
                    fusen(1) = "<! 0 ->メタボリックシンドロームと診断する際の必須条件はどれか。"
                End If
            End If
        ElseIf mm = 1099016 Then
            ' AM 16: On on option 2 gives answer "2".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->無理強い"
                selct(1) = "<! 2 On ->養育放棄"
                selct(2) = "<! 3 Off ->性的虐待"
                selct(3) = "<! 4 Off ->家庭内暴力"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 16 $Kot 2 ->"
                    fusen(1) = "<! 0 ->ネグレクトはどれか。"
                End If
            End If
        ElseIf mm = 1099017 Then
            ' AM 17: the third option is marked, so the result is "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->無尿"
                selct(1) = "<! 2 Off ->発熱"
                selct(2) = "<! 3 On ->心停止"
                selct(3) = "<! 4 Off ->骨髄抑制"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 17 $Kot 3 ->"
                    fusen(1) = "<! 0 ->１５％塩化カリウム注射液原液の静脈内投与で起こり得るのはどれか。"
                End If
            End If
        ElseIf mm = 1099018 Then
            ' AM 18: On sits in selct(3), so the answer is "4", as $Kot 4 records.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「夕べは眠れましたか」"
                selct(1) = "<! 2 Off ->「薬はもう飲みましたか」"
                selct(2) = "<! 3 Off ->「傷は痛みませんでしたか」"
                selct(3) = "<! 4 On ->「退院後は何をしたいですか」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 18 $Kot 4 ->"
                    fusen(1) = "<! 0 ->Open-ended question（開かれた質問）はどれか。"
                End If
            End If
        ElseIf mm = 1099019 Then
            ' AM 19: all four options are images. selct(0) contains "$oi", so the page uses the
            ' numbered image layout instead of <ol>. Option 1 is On, giving "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On $zu -><IMG SRC=@$oi\099\099AM019_0.jpg@ align=@center@ >  "
                selct(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099AM019_1.jpg@ align=@center@ >  "
                selct(2) = "<! 3 Off $zu -><IMG SRC=@$oi\099\099AM019_2.jpg@ align=@center@ >  "
                selct(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099AM019_3.jpg@ align=@center@ >  "
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 19 $Kot 1 ->"
                    fusen(1) = "<! 0 ->肩関節の外転の可動域測定で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099020 Then
            ' AM 20: option 3 is On, giving "3". fusen(2) is a question image, so it appears after
            ' the question line with a <BR>.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->褥瘡"
                selct(1) = "<! 2 Off ->胃瘻"
                selct(2) = "<! 3 On ->人工肛門"
                selct(3) = "<! 4 Off ->尿管皮膚瘻"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 20 $Kot 3 ->"
                    fusen(1) = "<! 0 ->皮膚の写真に示す。 矢印に示すのはどれか。"
                    fusen(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM020_B.jpg@ align=@center@ >  "
                End If
            End If
        ElseIf mm = 1099021 Then
            ' AM 21: option 1 carries On, so the answer is "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->立位では基底面を広くとる"
                selct(1) = "<! 2 Off ->動作時の重心は高い位置におく"
                selct(2) = "<! 3 Off ->重心線は基底面の利き腕側におく"
                selct(3) = "<! 4 Off ->足と床との間の摩擦力を小さくする"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 21 $Kot 1 ->"
                    fusen(1) = "<! 0 ->看護師のボディメカにクスで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099022 Then
            ' AM 22: selct(2) is marked On, returning "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->実際に事故が発生するまでは報告しない"
                selct(1) = "<! 2 Off ->法令で書式が統一されている"
                selct(2) = "<! 3 On ->当事者以外が報告してよい"
                selct(3) = "<! 4 Off ->警察署への届出義務がある"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 22 $Kot 3 ->"
                    fusen(1) = "<! 0 ->インシデントレポートで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099023 Then
            ' AM 23: On is in the fourth option, so the answer is "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->皮内注射"
                selct(1) = "<! 2 Off ->皮下注射"
                selct(2) = "<! 3 Off ->筋肉内注射"
                selct(3) = "<! 4 On ->静脈内注射"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 23 $Kot 4 ->"
                    fusen(1) = "<! 0 ->薬物血中濃度の上昇が最も速いのはどれか。"
                End If
            End If
        ElseIf mm = 1099024 Then
            ' AM 24: the first option is On, giving "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->低酸素"
                selct(1) = "<! 2 Off ->低体温"
                selct(2) = "<! 3 Off ->乏尿"
                selct(3) = "<! 4 Off ->浮腫"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 24 $Kot 1 ->"
                    fusen(1) = "<! 0 ->気管内吸引の時間が長いと生じやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1099025 Then
            ' AM 25: option 2 is On, so "2" is returned, the last of the AM items in this
            ' category.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->壊死組織の存在"
                selct(1) = "<! 2 On ->鮮紅色の肉芽の形成"
                selct(2) = "<! 3 Off ->創周囲の発赤・熱感"
                selct(3) = "<! 4 Off ->大量の膿性分泌物の付着"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 25 $Kot 2 ->"
                    fusen(1) = "<! 0 ->ドレッシング材で密閉してよい創の状態はどれか。"
                End If
            End If
        ElseIf mm = 1099026 Then
            ' AM 26 opens the next category label. Option 1 is On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->循環血漿量の減少はレニンの分泌を増加させる"
                selct(1) = "<! 2 Off ->抗利尿ホルモン〈ADH〉は尿浸透圧を低下させる"
                selct(2) = "<! 3 Off ->過剰な飲水は血中ナトリウム濃度を上昇させる"
                selct(3) = "<! 4 Off ->アルドステロンは腎からのカリウム排泄を減少させる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 26 $Kot 1 ->"
                    fusen(1) = "<! 0 ->水・電解質の調節で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099027 Then
            ' AM 27: On is on option 4, so the result is "4". The long dash runs inside the option
            ' text are passed through unchanged.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->血糖値上昇 ―――――――――― 成長ホルモン"
                selct(1) = "<! 2 Off ->血清カルシウム値低下 ――――― カルシトニン"
                selct(2) = "<! 3 Off ->ヨード摂取過剰 ―――――――― 甲状腺ホルモン"
                selct(3) = "<! 4 On ->ナトリウム摂取不足 ―――――― アルドステロン"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 27 $Kot 4 ->"
                    fusen(1) = "<! 0 ->状態とそれによって分泌が促進されるホルモンの組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099028 Then
            ' AM 28: selct(1) carries On, giving "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->尿素窒素"
                selct(1) = "<! 2 On ->ケトン体"
                selct(2) = "<! 3 Off ->アルブミン"
                selct(3) = "<! 4 Off ->アンモニア"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 28 $Kot 2 ->"
                    fusen(1) = "<! 0 ->脂肪分解の過剰で血中に増加するのはどれか。"
                End If
            End If
        ElseIf mm = 1099029 Then
            ' AM 29: option 1 is marked, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->プリン"
                selct(1) = "<! 2 Off ->こんにゃく"
                selct(2) = "<! 3 Off ->野菜きざみ食"
                selct(3) = "<! 4 Off ->コンソメスープ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 29 $Kot 1 ->"
                    fusen(1) = "<! 0 ->嚥下障害の患者に食事を再開する場合の開始食で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099030 Then
            ' AM 30: the fourth option holds On, so the result is "4", equal to $Kot 4.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->糸球体腎炎 ―――――――――― 伝染性紅斑"
                selct(1) = "<! 2 Off ->突発性難聴 ―――――――――― 中耳炎"
                selct(2) = "<! 3 Off ->メラノーマ ―――――――――― 赤外線"
                selct(3) = "<! 4 On ->末梢性顔面神経麻痺 ―――――― 帯状疱疹ウイルス"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 30 $Kot 4 ->"
                    fusen(1) = "<! 0 ->疾患とその原因の組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099031 Then
            ' AM 31: On in selct(0) gives answer "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->再生不良性貧血では易感染性がみられる"
                selct(1) = "<! 2 Off ->溶血性貧血では直接ビリルビンが増加する"
                selct(2) = "<! 3 Off ->鉄欠乏性貧血ではフェリチンが増加する"
                selct(3) = "<! 4 Off ->悪性貧血では通常の赤血球以外の血球は保たれる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 31 $Kot 1 ->"
                    fusen(1) = "<! 0 ->貧血で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099032 Then
            ' AM 32: option 1 is On, returning "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->Ⅰ型"
                selct(1) = "<! 2 Off ->Ⅱ型"
                selct(2) = "<! 3 Off ->Ⅲ型"
                selct(3) = "<! 4 Off ->Ⅳ型"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 32 $Kot 1 ->"
                    fusen(1) = "<! 0 ->じんま疹のアレルギータイプはどれか。"
                End If
            End If
        ElseIf mm = 1099033 Then
            ' AM 33: the third option is marked, so the answer is "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->血尿"
                selct(1) = "<! 2 Off ->体重減少"
                selct(2) = "<! 3 On ->低蛋白血症"
                selct(3) = "<! 4 Off ->低コレステロール血症"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 33 $Kot 3 ->"
                    fusen(1) = "<! 0 ->ネフローゼ症候群で必ずみられるのはどれか。"
                End If
            End If
        ElseIf mm = 1099034 Then
            ' AM 34: On sits on option 4, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->子供が最も多い"
                selct(1) = "<! 2 Off ->同居よりも別居が多い"
                selct(2) = "<! 3 Off ->男女別にみると男性が全体の４０％である"
                selct(3) = "<! 4 On ->７０歳以上が男女ともに４分の１以上を占める"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 34 $Kot 4 ->"
                    fusen(1) = "<! 0 ->２００４年の国民生活基礎調査の概況による主な介護者の状況で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099035 Then
            ' AM 35: option 2 carries On, so "2" comes back.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->離婚調停支援"
                selct(1) = "<! 2 On ->暴力被害者の自立支援"
                selct(2) = "<! 3 Off ->暴力被害者への接近禁止"
                selct(3) = "<! 4 Off ->地域のDVシェルターの建設推進"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 35 $Kot 2 ->"
                    fusen(1) = "<! 0 ->配偶者からの暴力の防止及び被害者の保護に関する法律〈DV防止法〉に、２００４年の改正で新たに加えられたのはどれか。"
                End If
            End If
        ElseIf mm = 1099036 Then
            ' AM 36: selct(0) is the On option, giving "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->WHO憲章 ―――――――――― 健康の定義"
                selct(1) = "<! 2 Off ->アルマ・アタ宣言 ――――――― 医学研究の倫理"
                selct(2) = "<! 3 Off ->ヘルシンキ宣言 ―――――――― ヘルスプロモーション"
                selct(3) = "<! 4 Off ->オタワ憲章 ―――――――――― プライマリヘルスケア"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 36 $Kot 1 ->"
                    fusen(1) = "<! 0 ->組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099037 Then
            ' AM 37: option 3 is marked, returning "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->原因は判明している"
                selct(1) = "<! 2 Off ->治療方法は確立している"
                selct(2) = "<! 3 On ->医療費の公費負担がある"
                selct(3) = "<! 4 Off ->平成２０年４月現在の対象疾患数は１２３である"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 37 $Kot 3 ->"
                    fusen(1) = "<! 0 ->特定疾患治療研究事業の対象疾患で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099038 Then
            ' AM 38: the first option holds On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->労働基準法"
                selct(1) = "<! 2 Off ->職業安定法"
                selct(2) = "<! 3 Off ->母体保護法"
                selct(3) = "<! 4 Off ->労働安全衛生法"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 38 $Kot 1 ->"
                    fusen(1) = "<! 0 ->産前産後の休業が規定されているのはどれか。"
                End If
            End If
        ElseIf mm = 1099039 Then
            ' AM 39: option 3 is On. Long option texts make no difference to the pass, which
            ' returns "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->多床室で、ベッド上で排泄中の患者からのナースコールに「出ましたか」とインターホン越しに尋ねた"
                selct(1) = "<! 2 Off ->患者に病気の診断名について説明をしていた医師に緊急連絡が入り席を立ったので、代わりに説明した"
                selct(2) = "<! 3 On ->エネルギー摂取制限があるにもかかわらずケーキを食べていた患者から「これ１回だけだから誰にも言わないで」と言われたが、患者の許可を得て担当のスタッフに報告した"
                selct(3) = "<! 4 Off ->高齢患者の家族から「自分で着替えなくなるから寝衣は換えないように」と言われたのでそのとおりにした"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 39 $Kot 3 ->"
                    fusen(1) = "<! 0 ->看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099040 Then
            ' AM 40: On on option 4 gives answer "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->聴診の前に実施する"
                selct(1) = "<! 2 Off ->仰臥位で膝を伸展させる"
                selct(2) = "<! 3 Off ->深いところから徐々に浅く触れる"
                selct(3) = "<! 4 On ->疼痛のある部位は最後に触れる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 40 $Kot 4 ->"
                    fusen(1) = "<! 0 ->腹部の触診で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099041 Then
            ' AM 41: the four options are images, so selct(0) contains "$oi" and the numbered
            ' layout is used. Option 1 carries On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On $zu -><IMG SRC=@$oi\099\099AM041_0.jpg@ align=@center@ >  "
                selct(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099AM041_1.jpg@ align=@center@ >  "
                selct(2) = "<! 3 Off $zu -><IMG SRC=@$oi\099\099AM041_2.jpg@ align=@center@ >  "
                selct(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099AM041_3.jpg@ align=@center@ >  "
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 41 $Kot 1 ->"
                    fusen(1) = "<! 0 ->消毒液の付いた綿球の受け渡しの図を示す。正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099042 Then
            ' AM 42: option 2 is marked, returning "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->約１５分"
                selct(1) = "<! 2 On ->約２時間"
                selct(2) = "<! 3 Off ->約５時間"
                selct(3) = "<! 4 Off ->約８時間"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 42 $Kot 2 ->"
                    fusen(1) = "<! 0 ->死亡後、硬直が始まる時間はどれか。"
                End If
            End If
        ElseIf mm = 1099043 Then
            ' AM 43: selct(1) holds On, so the answer is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->３５ｇ"
                selct(1) = "<! 2 On ->５５ｇ"
                selct(2) = "<! 3 Off ->８０ｇ"
                selct(3) = "<! 4 Off ->１００ｇ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 43 $Kot 2 ->"
                    fusen(1) = "<! 0 ->１日のエネルギー所要量が２,３００kcalの標準体型の４０歳の男性。１日の脂肪摂取量で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099044 Then
            ' AM 44: the fourth option carries On, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->抹消の循環状況に影響されない"
                selct(1) = "<! 2 Off ->動脈血酸素分圧と等しい値になる"
                selct(2) = "<! 3 Off ->皮膚組織の色が測定値に反映される"
                selct(3) = "<! 4 On ->動脈血中の酸素不足を早期発見できる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 44 $Kot 4 ->"
                    fusen(1) = "<! 0 ->経皮的動脈血酸素飽和度〈SpO２〉で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099045 Then
            ' AM 45: option 2 is On, so "2" is returned.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->水疱はつぶす"
                selct(1) = "<! 2 On ->流水で洗浄する"
                selct(2) = "<! 3 Off ->創面の乾燥を保つ"
                selct(3) = "<! 4 Off ->局所のマッサージをする"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 45 $Kot 2 ->"
                    fusen(1) = "<! 0 ->米国褥瘡諮問委員会〈NPUAP〉の分類で深達度がⅡ度の褥瘡に対するケアで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099046 Then
            ' AM 46: On in the second option gives answer "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->皮内注射では神経の損傷の危険がある"
                selct(1) = "<! 2 On ->皮下注射では皮下組織とともに皮膚をつまみ上げて針を刺入する"
                selct(2) = "<! 3 Off ->筋肉内注射での針の刺入角度は皮膚とほぼ平行とする"
                selct(3) = "<! 4 Off ->静脈内注射では針を抜いた後、刺入部位をマッサージする"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 46 $Kot 2 ->"
                    fusen(1) = "<! 0 ->注射で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099047 Then
            ' AM 47: selct(1) is marked, so the result is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->３分以上駆血する"
                selct(1) = "<! 2 On ->駆血してから手を握ってもらう"
                selct(2) = "<! 3 Off ->刺入予定部位より抹消側を駆血する"
                selct(3) = "<! 4 Off ->動脈の拍動が止まる強さで駆血する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 47 $Kot 2 ->"
                    fusen(1) = "<! 0 ->腕からの採血時の駆血法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099048 Then
            ' AM 48: option 1 carries On, returning "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->訪問看護は医療保険の対象となる"
                selct(1) = "<! 2 Off ->訪問看護の回数は週３回に限られる"
                selct(2) = "<! 3 Off ->訪問看護の回数は１日１回に限られる"
                selct(3) = "<! 4 Off ->介護保険によるサービスは受けられない"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 48 $Kot 1 ->"
                    fusen(1) = "<! 0 ->６３歳の女性。末期の悪性腫瘍で在宅療養となった。公的保険で受けられるサービスで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099049 Then
            ' AM 49: the first option is On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->睡眠時無呼吸症候群"
                selct(1) = "<! 2 Off ->低血糖症状"
                selct(2) = "<! 3 Off ->もやもや病"
                selct(3) = "<! 4 Off ->うつ病"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 49 $Kot 1 ->"
                    fusen(1) = "<! 0 ->営業職の男性。「このごろ運転中に居眠りをしそうになる。妻からはいびきがひどいと言われている」と受診した。寝つきは悪くないがいつも寝足りない感じがあり、毎朝頭痛がする。服薬歴と既往歴とはなく、半年前の定期健康診断で異常はなかった。身長１６０cm、体重７６.８kg、脈拍７８/分、血圧１４０/７８mmHg。最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1099050 Then
            ' AM 50: option 1 holds On, giving "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->椅子に深く腰掛けて背もたれに背をあてる"
                selct(1) = "<! 2 Off ->５００ルクス程度の直接照明で照度を確保する"
                selct(2) = "<! 3 Off ->ディスプレイ画面と眼との視距離は３０cm以内とする"
                selct(3) = "<! 4 Off ->３時間を超える連続作業には５分の休止時間を設ける"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 50 $Kot 1 ->"
                    fusen(1) = "<! 0 ->パソコンへのデータ入力を職業とする人の健康障害を予防する方法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099051 Then
            ' AM 51: the second option is marked, so the answer is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->尿量の増加"
                selct(1) = "<! 2 On ->血糖値の上昇"
                selct(2) = "<! 3 Off ->脂肪組織の修復"
                selct(3) = "<! 4 Off ->腸蠕動運動の再開"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 51 $Kot 2 ->"
                    fusen(1) = "<! 0 ->Mooreの提唱した手術後の回復過程の第１相（異化期）の生体反応はどれか。"
                End If
            End If
        ElseIf mm = 1099052 Then
            ' AM 52: On in selct(3) gives "4", matching $Kot 4.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->脱毛が起こるのであらかじめ髪を短く切る"
                selct(1) = "<! 2 Off ->倦怠感が出現したら治療を休んでよい"
                selct(2) = "<! 3 Off ->痛みを伴う口内炎では含嗽は控える"
                selct(3) = "<! 4 On ->入浴時に照射部位をこすらない"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 52 $Kot 4 ->"
                    fusen(1) = "<! 0 ->６４歳の女性。下咽頭癌と診断され放射線療法を開始した。治療中の生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099053 Then
            ' AM 53: option 3 is the On one, so "3" comes back.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->目標評価は看護師が行い患者に伝える"
                selct(1) = "<! 2 Off ->達成可能な目標を看護師が立て患者に提示する"
                selct(2) = "<! 3 On ->行動の定着には習慣化が不可欠であることを伝える"
                selct(3) = "<! 4 Off ->それまでの経験は捨て新たな方法で取り組むよう促す"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 53 $Kot 3 ->"
                    fusen(1) = "<! 0 ->セルフケア行動継続への援助で適切なのはどれか"
                End If
            End If
        ElseIf mm = 1099054 Then
            ' AM 54: selct(2) carries On, returning "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->窓を常時開けて十分に換気する"
                selct(1) = "<! 2 Off ->上半身を高めにして睡眠をとる"
                selct(2) = "<! 3 On ->座っている間も積極的に足の運動をする"
                selct(3) = "<! 4 Off ->アルコール摂取などで熟眠できるようにする"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 54 $Kot 3 ->"
                    fusen(1) = "<! 0 ->大地震後、自家用車内での生活を余儀なくされた避難住民への肺塞栓症予防の生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099055 Then
            ' AM 55: the third option holds On, so the answer is "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->ダンピング症状は起こらない"
                selct(1) = "<! 2 Off ->食後に逆流誤嚥の危険性はない"
                selct(2) = "<! 3 On ->呼吸機能低下によって息切れが生じやすい"
                selct(3) = "<! 4 Off ->半回神経麻痺によって構音障害が生じやすい"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 55 $Kot 3 ->"
                    fusen(1) = "<! 0 ->食道癌根治術後の患者で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099056 Then
            ' AM 56: option 2 is On, giving "2". The question image in fusen(2) is placed after
            ' the question line.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->渡航歴"
                selct(1) = "<! 2 On ->飲酒歴"
                selct(2) = "<! 3 Off ->喫煙歴"
                selct(3) = "<! 4 Off ->予防接種歴"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 56 $Kot 2 ->"
                    fusen(1) = "<! 0 ->５９歳の男性。両肩と胸部の皮膚に異常をきたしたため来院した。皮膚の写真に示す。聴取する項目で優先度が高いのはどれか。"
                    fusen(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM056_B.jpg@ align=@center@ >  "
                End If
            End If
        ElseIf mm = 1099057 Then
            ' AM 57: On sits on option 4, so the result is "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「眼が乾く」"
                selct(1) = "<! 2 Off ->「物が二重に見える」"
                selct(2) = "<! 3 Off ->「明るいところがすごくまぶしい」"
                selct(3) = "<! 4 On ->「眼の中にカーテンが引かれた感じ」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 57 $Kot 4 ->"
                    fusen(1) = "<! 0 ->膜はく離を起こした患者の訴えはどれか。"
                End If
            End If
        ElseIf mm = 1099058 Then
            ' AM 58: the second option is marked, so the answer is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->一過性脳虚血"
                selct(1) = "<! 2 On ->脳ヘルニア"
                selct(2) = "<! 3 Off ->てんかん"
                selct(3) = "<! 4 Off ->片頭痛"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 58 $Kot 2 ->"
                    fusen(1) = "<! 0 ->５４歳の女性。激しい頭痛と嘔吐の後、意識を消失したため搬入された。呼吸１２/分、不規則。脈拍５０/分。血圧２１０/１２０mmHg。瞳孔不動がみられる。考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1099059 Then
            ' AM 59: option 3 carries On, returning "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->聴力"
                selct(1) = "<! 2 Off ->筋力"
                selct(2) = "<! 3 On ->骨塩量"
                selct(3) = "<! 4 Off ->認知機能"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 59 $Kot 3 ->"
                    fusen(1) = "<! 0 ->加齢による変化で性差が最も顕著なのはどれか。"
                End If
            End If
        ElseIf mm = 1099060 Then
            ' AM 60: selct(0) holds On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->生活支援員"
                selct(1) = "<! 2 Off ->市町村職員"
                selct(2) = "<! 3 Off ->かかりつけ医"
                selct(3) = "<! 4 Off ->訪問介護員（ホームヘルパー）"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 60 $Kot 1 ->"
                    fusen(1) = "<! 0 ->社会福祉法における福祉サービス利用援助事業で支援計画に基づき支援を実施するのは誰か。"
                End If
            End If
        ElseIf mm = 1099061 Then
            ' AM 61: option 2 is On, so "2" is returned.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->絶飲食とする"
                selct(1) = "<! 2 On ->水分を摂取してもらう"
                selct(2) = "<! 3 Off ->角砂糖を摂取してもらう"
                selct(3) = "<! 4 Off ->抗菌薬の使用を医師と相談する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 61 $Kot 2 ->"
                    fusen(1) = "<! 0 ->８２歳の男性。介護老人保健施設に入所中。脳卒中による片麻痺はあるが他に慢性疾患はない。８月のある朝ケースワーカーから元気がないと看護師に相談があった。体温３７.５℃、意識レベルや他のバイタルサインに異常はない。皮膚は乾燥気味。最後の排尿は昨夜で濃縮尿だが混濁や排尿時痛はなかった。下痢や嘔吐はない。対応で優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 1099062 Then
            ' AM 62: On in the third option gives "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->半減期が短縮する"
                selct(1) = "<! 2 Off ->水溶性薬物の血漿濃度が低下する"
                selct(2) = "<! 3 On ->脂溶性薬物が体内に蓄積しやすくなる"
                selct(3) = "<! 4 Off ->血漿蛋白と結合する薬物は薬効が低下する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 62 $Kot 3 ->"
                    fusen(1) = "<! 0 ->加齢による薬物動態への影響で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099063 Then
            ' AM 63: option 2 is marked, giving "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->身体各部の発達の臨界期は一定である"
                selct(1) = "<! 2 On ->脳神経系は乳幼児期に急速に発達する"
                selct(2) = "<! 3 Off ->基本的な運動発達は脚部から上方へ向かう"
                selct(3) = "<! 4 Off ->新生児期には遺伝よりも環境の影響が大きい"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 63 $Kot 2 ->"
                    fusen(1) = "<! 0 ->子供の発達・発育で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099064 Then
            ' AM 64: selct(1) carries On, so the answer is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->就寝前にビデオを見せる"
                selct(1) = "<! 2 On ->泣いているときに抱っこをする"
                selct(2) = "<! 3 Off ->けんかのときの謝り方を教える"
                selct(3) = "<! 4 Off ->危ないことをしていたら注意する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 64 $Kot 2 ->"
                    fusen(1) = "<! 0 ->乳幼児のアタッチメント（愛着）の成立に必要な関わりはどれか"
                End If
            End If
        ElseIf mm = 1099065 Then
            ' AM 65: option 4 holds On, returning "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->号泣は別離の初期にしばしば認められる反応である"
                selct(1) = "<! 2 Off ->食事を受け付けないことは別離に対する抗議の表れである"
                selct(2) = "<! 3 Off ->周囲に関心を示すようになっても親との面会は重要である"
                selct(3) = "<! 4 On ->看護師の世話を受け入れることは別離のストレスが消失したことを示す"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 65 $Kot 4 ->"
                    fusen(1) = "<! 0 ->親の付き添いなしで入院している２歳児。入院当初は号泣し、介助しても食事を受け付けなかった。入院が長期になるにつれ周囲に関心を示し、看護師の世話を受け入れるようになった。子どもの反応のアセスメントで誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 1099066 Then
            ' AM 66: the fourth option is On, so the answer is "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->硬貨"
                selct(1) = "<! 2 Off ->玩具"
                selct(2) = "<! 3 Off ->医薬品"
                selct(3) = "<! 4 On ->たばこ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 66 $Kot 4 ->"
                    fusen(1) = "<! 0 ->最近１０年の乳幼児の誤飲で最も頻度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 1099067 Then
            ' AM 67: option 3 carries On, giving "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->夫の希望を優先して検査を受けないほうがよいと助言する"
                selct(1) = "<! 2 Off ->本人の希望を優先して検査を受けるように促す"
                selct(2) = "<! 3 On ->夫婦で相談して決定することを勧める"
                selct(3) = "<! 4 Off ->親族会議で決定することを勧める"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 67 $Kot 3 ->"
                    fusen(1) = "<! 0 ->４０歳の初産婦。「高齢のため羊水検査を希望しているが、夫が受けなくてもよいと言っているため、検査を受けるかどうか迷っている」と言う。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099068 Then
            ' AM 68: On in selct(3) returns "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->塩類を多く含む"
                selct(1) = "<! 2 Off ->蛋白質を多く含む"
                selct(2) = "<! 3 Off ->免疫物質を多く含む"
                selct(3) = "<! 4 On ->１００mlあたりのエネルギー量が高い"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 68 $Kot 4 ->"
                    fusen(1) = "<! 0 ->初乳と比較した成乳の特徴で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099069 Then
            ' AM 69: option 1 is marked, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->出産後１０日以内にみられる"
                selct(1) = "<! 2 Off ->症状の消失には１か月以上を要する"
                selct(2) = "<! 3 Off ->日本における発症頻度は約５０％である"
                selct(3) = "<! 4 Off ->症状を認めた場合には母子を分離したケアが基本となる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 69 $Kot 1 ->"
                    fusen(1) = "<! 0 ->マタニティブルーズで正しいのはどれか"
                End If
            End If
        ElseIf mm = 1099070 Then
            ' AM 70: the fourth option holds On, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->症状の弊害について説明する"
                selct(1) = "<! 2 Off ->気にしないように繰り返し話す"
                selct(2) = "<! 3 Off ->症状の無意味さについて説明する"
                selct(3) = "<! 4 On ->不安や葛藤のつらさを受け止める"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 70 $Kot 4 ->"
                    fusen(1) = "<! 0 ->強迫症状を持つ患者への看護で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099071 Then
            ' AM 71: option 3 is On, returning "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「心配する必要はありません」"
                selct(1) = "<! 2 Off ->「我慢して内服を続けてください」"
                selct(2) = "<! 3 On ->「外来を受診して医師に相談してみましょう」"
                selct(3) = "<! 4 Off ->「すぐに内服を止めしばらく様子をみて下さい」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 71 $Kot 3 ->"
                    fusen(1) = "<! 0 ->SSRI〈選択的セロトニン再取り込み阻害薬〉による治療開始後２０日が経過した外来患者から電話で問い合わせがあった。２日前から薬の処方量が増え、そのとおりに内服したところ、吐気が出現して困っていると訴えている。外来看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099072 Then
            ' AM 72: selct(0) carries On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->社会復帰の促進"
                selct(1) = "<! 2 Off ->責任能力の判定"
                selct(2) = "<! 3 Off ->刑務所での精神科治療"
                selct(3) = "<! 4 Off ->医療少年院での精神科治療"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 72 $Kot 1 ->"
                    fusen(1) = "<! 0 ->心神喪失等の状態で重大な他害行為を行った者の医療及び観察に関する法律の目的はどれか。"
                End If
            End If
        ElseIf mm = 1099073 Then
            ' AM 73 is the first AM item with five options, so selct(4) is filled and the fifth
            ' check can append "5". Here only option 2 is On, so the answer stays "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->総頸動脈"
                selct(1) = "<! 2 On ->外腸骨動脈"
                selct(2) = "<! 3 Off ->橈骨動脈"
                selct(3) = "<! 4 Off ->大腿動脈"
                selct(4) = "<! 5 Off ->足背動脈"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 73 $Kot 2 ->"
                    fusen(1) = "<! 0 ->体表からの触診で最も触れにくいのはどれか。"
                End If
            End If
        ElseIf mm = 1099074 Then
            ' AM 74: five options with On on the second, so the result is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->川崎病"
                selct(1) = "<! 2 On ->血友病"
                selct(2) = "<! 3 Off ->B型肝炎"
                selct(3) = "<! 4 Off ->マラリア"
                selct(4) = "<! 5 Off ->サルコイドーシス"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 74 $Kot 2 ->"
                    fusen(1) = "<! 0 ->遺伝病はどれか。"
                End If
            End If
        ElseIf mm = 1099075 Then
            ' AM 75: five options; selct(3) holds On, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->安全な場所に患者を移動する"
                selct(1) = "<! 2 Off ->身体を揺らして反応を見る"
                selct(2) = "<! 3 Off ->心臓マッサージを行う"
                selct(3) = "<! 4 On ->大きな声で呼びかける"
                selct(4) = "<! 5 Off ->気道を確保する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 75 $Kot 4 ->"
                    fusen(1) = "<! 0 ->入院患者が病棟の廊下で倒れていた。最初に行うのはどれか。"
                End If
            End If
        ElseIf mm = 1099076 Then
            ' AM 76: five options, answer "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->利用者は高齢者に限定される"
                ' The option text is split by an extra "<! ２ ->" segment joined with &. That
                ' segment goes into the page unchanged. It contains no "On", so only the leading
                ' marker makes this option count.
                selct(1) = "<! 2 On ->常勤換算で" & "<! ２ ->" & "５名以上の看護職員が必要である"
                selct(2) = "<! 3 Off ->訪問サービスの提供は看護職でなければならない"
                selct(3) = "<! 4 Off ->勤務する看護師は臨床経験５年以上と定められている"
                selct(4) = "<! 5 Off ->訪問看護ステーションは２４時間体制を義務付けられている"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 76 $Kot 2 ->"
                    fusen(1) = "<! 0 ->指定訪問看護ステーションで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099077 Then
            ' AM 77: five options with On on option 3, returning "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->肺塞栓症"
                selct(1) = "<! 2 Off ->肺繊維症"
                selct(2) = "<! 3 On ->気管支喘息"
                selct(3) = "<! 4 Off ->重症筋無力症"
                selct(4) = "<! 5 Off ->過換気症候群"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 77 $Kot 3 ->"
                    fusen(1) = "<! 0 ->肺活量の低下は著しくないが、１秒率が低下するのはどれか。"
                End If
            End If
        ElseIf mm = 1099078 Then
            ' AM 78: On sits on the fifth option, so only the selct(4) check succeeds and the
            ' answer is "5", matching $Kot 5.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->外出血がなければショックにはならない"
                selct(1) = "<! 2 Off ->首から下の痛覚は消失している"
                selct(2) = "<! 3 Off ->麻痺の範囲は今後拡大する"
                selct(3) = "<! 4 Off ->経口挿管を必要とする"
                selct(4) = "<! 5 On ->排尿障害が起こる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 78 $Kot 5 ->"
                    fusen(1) = "<! 0 ->２６歳の男性。オートバイの転倒事故で第６頸髄レベルの頸髄損傷と診断された。入院時の患者の状況で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099079 Then
            ' AM 79: again the fifth option is marked, giving "5".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->１８トリソミー ――――――――――― 巨舌"
                selct(1) = "<! 2 Off ->クラインフェルター症候群 ――――― 多毛"
                selct(2) = "<! 3 Off ->ターナー症候群 ―――――――――― 高身長"
                selct(3) = "<! 4 Off ->マルファン症候群 ――――――――― 低身長"
                selct(4) = "<! 5 On ->ダウン症候群 ――――――――――― 筋緊張低下"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 79 $Kot 5 ->"
                    fusen(1) = "<! 0 ->先天異常と症状の組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099080 Then
            ' AM 80: five options, with On on option 2, so the answer is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->高血圧"
                selct(1) = "<! 2 On ->高血糖"
                selct(2) = "<! 3 Off ->高尿酸血症"
                selct(3) = "<! 4 Off ->高アンモニア血症"
                selct(4) = "<! 5 Off ->高ナトリウム血症"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 80 $Kot 2 ->"
                    fusen(1) = "<! 0 ->オランザピン（非定型抗精神病薬）内服中の患者で最も注意しなければならないのはどれか。"
                End If
            End If
        ElseIf mm = 1099081 Then
            ' AM 81: two options carry On, selct(0) and selct(2). The checks run in slot order and
            ' append "1" then "3", so the answer is "13", the same as $Kot 13.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->単球"
                selct(1) = "<! 2 Off ->赤血球"
                selct(2) = "<! 3 On ->好中球"
                selct(3) = "<! 4 Off ->Tリンパ球"
                selct(4) = "<! 5 Off ->Bリンパ球"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 81 $Kot 13 ->"
                    fusen(1) = "<! 0 ->貪食を行う細胞はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099082 Then
            ' AM 82: On on options 2 and 4 gives "24", because digits are appended in ascending
            ' slot order.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->発汗"
                selct(1) = "<! 2 On ->縮瞳"
                selct(2) = "<! 3 Off ->尿量減少"
                selct(3) = "<! 4 On ->心拍数減少"
                selct(4) = "<! 5 Off ->消化管運動抑制"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 82 $Kot 24 ->"
                    fusen(1) = "<! 0 ->副交感神経の作用はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099083 Then
            ' AM 83: options 1 and 5 are marked, so the answer is "15".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->成年後見制度の利用"
                selct(1) = "<! 2 Off ->ホームヘルパーによる通帳管理"
                selct(2) = "<! 3 Off ->訪問看護ステーションでの通帳管理"
                selct(3) = "<! 4 Off ->訪問看護師による甥の貯金使用状況の監視"
                selct(4) = "<! 5 On ->社会福祉協議会の金銭管理サービスの利用"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 83 $Kot 15 ->"
                    fusen(1) = "<! 0 ->認知症が進行中の７６歳の男性。貯金通帳の管理は唯一の肉親である甥が行っているが、勝手に貯金を使っている様子である。ケアカンファレンスへの提案として適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099084 Then
            ' AM 84: On on options 2 and 5 gives "25". The question has three lines with an image
            ' between them, so the page has three <BR>-separated lines before the options.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->下血"
                selct(1) = "<! 2 On ->嘔吐"
                selct(2) = "<! 3 Off ->尿閉"
                selct(3) = "<! 4 Off ->振戦"
                selct(4) = "<! 5 On ->排ガス停止"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 84 $Kot 25 ->"
                    fusen(1) = "<! 0 ->５８歳の男性。腹痛と腹部膨満とを主訴に救急外来を受診した。来院時の立位腹部エックス線写真に示す。"
                    fusen(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099AM084_B.jpg@ align=@center@ >  "
                    fusen(3) = "<! 0 ->この患者の症状として考えられるのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099085 Then
            ' AM 85: options 3 and 4 carry On, returning "34".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->温めると容易に体温が上昇する"
                selct(1) = "<! 2 Off ->暑さ・寒さに対する感受性が高い"
                selct(2) = "<! 3 On ->発汗にはより高い体温が必要である"
                selct(3) = "<! 4 On ->骨格筋が減少して熱産生能が低下する"
                selct(4) = "<! 5 Off ->抹消血管収縮反応が亢進し熱が逃げにくい"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 85 $Kot 34 ->"
                    fusen(1) = "<! 0 ->老年期の体温調節で正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099086 Then
            ' AM 86: On on options 1 and 4 gives "14". The wording is spread over fusen(1) to
            ' fusen(3), and each slot becomes its own line.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->残尿を調べる"
                selct(1) = "<! 2 Off ->定期的な排尿誘導を行う"
                selct(2) = "<! 3 Off ->骨盤底筋運動の指導をする"
                selct(3) = "<! 4 On ->抗コリン薬の服薬状況を確認する"
                selct(4) = "<! 5 Off ->２,０００ml/日以上の水分摂取を勧める"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 86 $Kot 14 ->"
                    fusen(1) = "<! 0 ->７５歳の女性。パーキンソン病と診断され、レボドパ（L-dopa）と抗コリン薬とが投与されている。"
                    fusen(2) = "<! 0 ->最近、尿意はあるが尿が出にくく、気が付くと尿が漏れているという。対応で正しいのはどれか。"
                    fusen(3) = "<! 0 ->２つ選べ。"
                End If
            End If
        ElseIf mm = 1099087 Then
            ' AM 87: the first two options are On, so the answer is "12".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->介護、機能訓練及び医療を行う"
                selct(1) = "<! 2 On ->常勤医の配置が義務付けられている"
                selct(2) = "<! 3 Off ->入所者１００人当たりの看護師数は３人である"
                selct(3) = "<! 4 Off ->希望すれば訪問看護サービスを受けることができる"
                selct(4) = "<! 5 Off ->介護保険で要支援と認定された者も対象に含まれる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 87 $Kot 12 ->"
                    fusen(1) = "<! 0 ->介護老人保健施設について正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099088 Then
            ' AM 88: options 1 and 4 are marked, giving "14".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->人工妊娠中絶"
                selct(1) = "<! 2 Off ->助産施設への入所"
                selct(2) = "<! 3 Off ->妊産婦の訪問指導"
                selct(3) = "<! 4 On ->受胎調節の実地指導"
                selct(4) = "<! 5 Off ->妊産婦等にかかわる危険有害業務の就業制限"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 88 $Kot 14 ->"
                    fusen(1) = "<! 0 ->母体保護法が規定しているのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099089 Then
            ' AM 89: On in selct(0) and selct(4) yields "15".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->胎盤が完成している"
                selct(1) = "<! 2 Off ->初産婦は胎動を感じる"
                selct(2) = "<! 3 Off ->胎児の体重は約５００ｇである"
                selct(3) = "<! 4 Off ->基礎体温は高温相を維持している"
                selct(4) = "<! 5 On ->超音波ドプラ法で胎児心音を聴取できる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 89 $Kot 15 ->"
                    fusen(1) = "<! 0 ->妊娠１６週の状況で正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099090 Then
            ' AM 90: options 3 and 4 carry On, so the answer is "34".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->成人期に最も起こりやすい"
                selct(1) = "<! 2 Off ->身体疾患患者には起こりにくい"
                selct(2) = "<! 3 On ->対処機制が乏しい場合に起こりやすい"
                selct(3) = "<! 4 On ->乗り越えることで成長する可能性をもつ"
                selct(4) = "<! 5 Off ->フラッシュバックを伴うことが必要条件である"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 90 $Kot 34 ->"
                    fusen(1) = "<! 0 ->危機の説明で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099091 Then
            ' AM 91 opens the third category label. The shared case text in fusen(2) is repeated
            ' word for word in the next two branches, because each call builds one question on its
            ' own. Option 1 is On, giving "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->ADLの維持"
                selct(1) = "<! 2 Off ->関節拘縮予防"
                selct(2) = "<! 3 Off ->褥瘡発生予防"
                selct(3) = "<! 4 Off ->地域社会との交流"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 91 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。５８歳の妻と２５歳の長男との３人暮らし。脳梗塞で左片麻痺があり、要介護３。言葉は不自由であるが意思疎通は図れる。現在、通所介護を週１回、病院のリハビリテーションを月２回。訪問看護を週１回利用している。通所介護では仲間との交流があり満足している。リハビリテーションでは主に立位保持と車椅子移乗練習を行っている。主な介護者は妻で介護を始めて２年になるが、健康状態は良好である。ケアプランの総合的な援助の方針は「安全で自立した生活を支援する」であった。"
                    fusen(3) = "<! 0 ->看護目標で最も優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 1099092 Then
            ' AM 92: same case text as AM 91. Option 2 is On, so the answer is "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「入浴は通所介護だけにしましょう」"
                selct(1) = "<! 2 On ->「ケアマネジャーと相談してみましょう」"
                selct(2) = "<! 3 Off ->「自宅での入浴は息子さんに任せましょう」"
                selct(3) = "<! 4 Off ->「地域包括支援センターに相談しましょう」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 92 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。５８歳の妻と２５歳の長男との３人暮らし。脳梗塞で左片麻痺があり、要介護３。言葉は不自由であるが意思疎通は図れる。現在、通所介護を週１回、病院のリハビリテーションを月２回。訪問看護を週１回利用している。通所介護では仲間との交流があり満足している。リハビリテーションでは主に立位保持と車椅子移乗練習を行っている。主な介護者は妻で介護を始めて２年になるが、健康状態は良好である。ケアプランの総合的な援助の方針は「安全で自立した生活を支援する」であった。"
                    fusen(3) = "<! 0 ->これまでは通所介護と自宅とで週１回ずつ入浴し、月に一度は息子も手伝っている。妻から「最近腰が痛くて、お風呂の介助が負担になってきました。どうしたらよいでしょうか」と相談があった。訪問看護師の対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099093 Then
            ' AM 93: option 1 is marked, giving "1". The question uses fusen(1) to fusen(4), four
            ' lines in total, still within the page loop's limit of slot 5.
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->電動車椅子の貸与"
                selct(1) = "<! 2 Off ->タクシー料金の助成"
                selct(2) = "<! 3 Off ->ホームヘルパーの派遣"
                selct(3) = "<! 4 Off ->ガイドヘルパーの派遣"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 93 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。５８歳の妻と２５歳の長男との３人暮らし。脳梗塞で左片麻痺があり、要介護３。言葉は不自由であるが意思疎通は図れる。現在、通所介護を週１回、病院のリハビリテーションを月２回。訪問看護を週１回利用している。通所介護では仲間との交流があり満足している。リハビリテーションでは主に立位保持と車椅子移乗練習を行っている。主な介護者は妻で介護を始めて２年になるが、健康状態は良好である。ケアプランの総合的な援助の方針は「安全で自立した生活を支援する」であった。"
                    fusen(3) = "<! 0 ->３ヵ月後、ひとりで車椅子移乗ができるようになった。男性は「自分の行きたいところに出かけて気分転換したい」と言う。"
                    fusen(4) = "<! 0 ->自立度をさらに高めるために、介護保険で利用できるサービスで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099094 Then
            ' AM 94: five options with On on the first and fifth, so the answer is "15".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->症状の内容や程度を聞き取り主治医に報告する"
                selct(1) = "<! 2 Off ->在宅では症状管理が困難であるため入院を勧める"
                selct(2) = "<! 3 Off ->マッサージや音楽療法などの補助療法は行わない"
                selct(3) = "<! 4 Off ->治療している段階なので麻薬性鎮痛剤は使用しない"
                selct(4) = "<! 5 On ->主治医との連携のもとに看護師が処方された薬剤を調整する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 94 $Kot 15 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->７８歳の女性。８２歳の夫と２人暮らし。５年前に乳癌と診断され、乳房の切除術を受けた。最近、肺とリンパ節への転移が認められたため、外来で化学療法が始まった。要介護２で、室内は手すりで歩行が可能であるが、通所などの外出時は疲れやすいため車椅子を使用している。夫のADLは自立しており、通所の介助をしている。"
                    fusen(3) = "<! 0 ->訪問看護を開始したところ「化学療法の後は気持ちが悪く、胸が痛くなる」と訴えた。主治医からは症状を軽減するための薬剤が処方されている。症状への対応で正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099095 Then
            ' AM 95: option 3 is On, giving "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->日中の坐位時間を増やすよう勧める"
                selct(1) = "<! 2 Off ->介護用ベッドを導入するよう勧める"
                selct(2) = "<! 3 On ->食べたいものを食べるように勧める"
                selct(3) = "<! 4 Off ->トイレには行かずおむつに排尿するよう勧める"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 95 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->７８歳の女性。８２歳の夫と２人暮らし。５年前に乳癌と診断され、乳房の切除術を受けた。最近、肺とリンパ節への転移が認められたため、外来で化学療法が始まった。要介護２で、室内は手すりで歩行が可能であるが、通所などの外出時は疲れやすいため車椅子を使用している。夫のADLは自立しており、通所の介助をしている。"
                    ' This line joins an extra "<! ３ ->" segment into the question text. It is
                    ' emitted unchanged, and the page loop treats the whole thing as one line.
                    fusen(3) = "<! 0 ->３か月後肝臓への転移が認められた。体力が低下したため化学療法は中止となり、訪問診察が開始となった。食事とトイレ以外は臥床しがちになったが、介護用ベッドの利用は「病院のようで嫌だ」と拒否している。食事摂取量が減り、血液検査で総蛋白６.０g/dl、アルブミン" & "<! ３ ->" & "０g/dlであった。訪問看護師が訪問すると布団で失禁していた。適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099096 Then
            ' AM 96: On on options 2 and 3 yields "23".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->入眠中は２時間ごとに体位変換するよう夫に依頼する"
                selct(1) = "<! 2 On ->経口栄養剤の処方について主治医と調整する"
                selct(2) = "<! 3 On ->体圧分散マットに交換することを提案する"
                selct(3) = "<! 4 Off ->訪問介護を導入し、褥瘡処置を依頼する"
                selct(4) = "<! 5 Off ->直ちに膀胱留置カテーテルを留置する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 96 $Kot 23 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->７８歳の女性。８２歳の夫と２人暮らし。５年前に乳癌と診断され、乳房の切除術を受けた。最近、肺とリンパ節への転移が認められたため、外来で化学療法が始まった。要介護２で、室内は手すりで歩行が可能であるが、通所などの外出時は疲れやすいため車椅子を使用している。夫のADLは自立しており、通所の介助をしている。"
                    ' As in AM 95, a "<! ２ ->" segment is concatenated into the text and passed
                    ' through to the page untouched.
                    fusen(3) = "<! 0 ->２週間後、仙骨部に２×３cmの水疱が認められた。日中、傾眠傾向となったが声かけには覚醒し、介助で起き上がることはできる。会話は明瞭で苦痛症状はない。食事摂取量は少なく、血液検査で総蛋白５.０g/dl、アルブミン" & "<! ２ ->" & "７g/dlとなった。褥瘡への対応で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099097 Then
            ' AM 97: option 2 carries On, so the answer is "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->膿胸"
                selct(1) = "<! 2 On ->血性泡沫痰"
                selct(2) = "<! 3 Off ->下肢静脈瘤"
                selct(3) = "<! 4 Off ->心タンポナーデ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 97 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４８歳の男性。電気製品の販売員。労作時の息切れと易疲労感とを主訴に来院し、拡張型心筋症と診断され入院となった。入院時の脈拍１１２/分。血圧９８/８２mmHg。起坐呼吸をしている。"
                    fusen(3) = "<! 0 ->最も起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 1099098 Then
            ' AM 98: image options again, so selct(0) triggers the numbered layout. The third
            ' image carries On, giving "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off $zu -><IMG SRC=@$oi\099\099AM098_0.jpg@ align=@center@ >  "
                selct(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099AM098_1.jpg@ align=@center@ >  "
                selct(2) = "<! 3 On $zu -><IMG SRC=@$oi\099\099AM098_2.jpg@ align=@center@ >  "
                selct(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099AM098_3.jpg@ align=@center@ >  "
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 98 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４８歳の男性。電気製品の販売員。労作時の息切れと易疲労感とを主訴に来院し、拡張型心筋症と診断され入院となった。入院時の脈拍１１２/分。血圧９８/８２mmHg。起坐呼吸をしている。"
                    fusen(3) = "<! 0 ->心不全症状と不整脈に対する薬物療法で症状が改善したため退院となった。退院２週後出勤途中に駅で突然意識を消失し、救急搬送された病院で完全房室ブロック（Ⅲ度房室ブロック）によるアダムス・ストークス症候群と診断された。このときの心電図はどれか。"
                End If
            End If
        ElseIf mm = 1099099 Then
            ' AM 99: option 3 is marked, returning "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->パソコン"
                selct(1) = "<! 2 Off ->電気毛布"
                selct(2) = "<! 3 On ->電磁調理器"
                selct(3) = "<! 4 Off ->ＩＣレコーダー"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 99 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４８歳の男性。電気製品の販売員。労作時の息切れと易疲労感とを主訴に来院し、拡張型心筋症と診断され入院となった。入院時の脈拍１１２/分。血圧９８/８２mmHg。起坐呼吸をしている。"
                    fusen(3) = "<! 0 ->その後意識が回復し、退院に向け恒久的ペースメーカー植え込み術が行われた。職場復帰後、売り場担当を避けたほうがよい電気製品はどれか。"
                End If
            End If
        ElseIf mm = 1099100 Then
            ' AM 100: the $mon tag now has three digits ("$mon 100"). Options 2 and 4 are On, so
            ' the answer is "24".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->腹部を穿刺して行う"
                selct(1) = "<! 2 On ->治療後５～６時間穿刺部を圧迫する"
                selct(2) = "<! 3 Off ->治療後１日は絶食である"
                selct(3) = "<! 4 On ->治療後に発熱することがある"
                selct(4) = "<! 5 Off ->治療ではエタノールを使用する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 100 $Kot 24 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６０歳の男性。会社役員。１０年前にC型肝炎と診断され通院治療を続けている。１か月前の定期受診で肝細胞癌を指摘され、TEA〈肝動脈塞栓療法〉を受けることとなった。"
                    fusen(3) = "<! 0 ->TEAの説明で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099101 Then
            ' AM 101: On on options 2 and 3 gives "23".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->プロトロンビン活性が改善する"
                selct(1) = "<! 2 On ->血栓が発生する危険性がある"
                selct(2) = "<! 3 On ->止血しづらい可能性がある"
                selct(3) = "<! 4 Off ->蛋白質合成機能が改善する"
                selct(4) = "<! 5 Off ->ALT値が改善する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 101 $Kot 23 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６０歳の男性。会社役員。１０年前にC型肝炎と診断され通院治療を続けている。１か月前の定期受診で肝細胞癌を指摘され、TEA〈肝動脈塞栓療法〉を受けることとなった。"
                    ' The joined "<! ２ ->" segment inside this question line is not interpreted
                    ' here. It reaches the page as part of the text.
                    fusen(3) = "<! 0 ->治療前の血液検査ではアルブミン" & "<! ２ ->" & "８g/dl、AST（GOT）１２３IU/l、ALT（GPT）１３０IU/l、プロトロンビン活性（PT%）５８％、（基準８０～１２０）であった。TEA後の状態で正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099102 Then
            ' AM 102: option 1 is On, giving "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->むくみや体重の変化に注意する"
                selct(1) = "<! 2 Off ->食直後の運動は効果的である"
                selct(2) = "<! 3 Off ->食事で鉄分の摂取を増やす"
                selct(3) = "<! 4 Off ->半年間の休職を勧める"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 102 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６０歳の男性。会社役員。１０年前にC型肝炎と診断され通院治療を続けている。１か月前の定期受診で肝細胞癌を指摘され、TEA〈肝動脈塞栓療法〉を受けることとなった。"
                    fusen(3) = "<! 0 ->順調に経過し、明日退院予定となった。退院指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099103 Then
            ' AM 103: the first option holds On, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->頭痛"
                selct(1) = "<! 2 Off ->頻脈"
                selct(2) = "<! 3 Off ->体温上昇"
                selct(3) = "<! 4 Off ->左下肢のしびれ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 103 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。妻との２人暮らし。５５歳から高血圧で内服治療中。朝の散歩を日課としていたが、２日前から歩行時に右下肢がもつれる感じがあった。今朝の散歩時、立位がとれない状態になったため、妻に伴われて救急外来を受診した。頭部CTで左硬膜下血腫が脳実質を圧迫しており、緊急手術目的で入院した。入院時、意識は清明。体温３６.７℃。呼吸数１６/分。脈拍６６/分。血圧１４０/７０mmHg。経皮的動脈血酸素飽和度〈SpO２〉９７％。瞳孔両側２mm、対光反射は正常。頭痛と嘔吐とはなく、全身状態も安定していた。"
                    fusen(3) = "<! 0 ->手術開始が２時間後と決まった。意識状態に変化はない。手術が開始されるまでに最も出現しやすい症状はどれか。"
                End If
            End If
        ElseIf mm = 1099104 Then
            ' AM 104: option 3 is marked, returning "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「命にかかわらない右足のことは今は考えないでください」"
                selct(1) = "<! 2 Off ->「手術は２時間後の予定ですから落ち着いてください」"
                selct(2) = "<! 3 On ->「手術をすれば状態が改善する可能性があります」"
                selct(3) = "<! 4 Off ->「奥さんが動揺してはいけません」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 104 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。妻との２人暮らし。５５歳から高血圧で内服治療中。朝の散歩を日課としていたが、２日前から歩行時に右下肢がもつれる感じがあった。今朝の散歩時、立位がとれない状態になったため、妻に伴われて救急外来を受診した。頭部CTで左硬膜下血腫が脳実質を圧迫しており、緊急手術目的で入院した。入院時、意識は清明。体温３６.７℃。呼吸数１６/分。脈拍６６/分。血圧１４０/７０mmHg。経皮的動脈血酸素飽和度〈SpO２〉９７％。瞳孔両側２mm、対光反射は正常。頭痛と嘔吐とはなく、全身状態も安定していた。"
                    fusen(3) = "<! 0 ->医師から手術が必要と説明を受けた妻は「右足がもつれただけで、緊急手術になると聞いて頭が真っ白になり、医師からの説明も何も聞こえませんでした」と看護師に話す。妻への説明で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099105 Then
            ' AM 105: selct(0) carries On, giving "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->血圧を下げる必要がある"
                selct(1) = "<! 2 Off ->意識レベルはJCSⅡ-１０である"
                selct(2) = "<! 3 Off ->ベッドの３０度挙上が必要である"
                selct(3) = "<! 4 Off ->頭蓋内圧亢進症状が出現している"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 105 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。妻との２人暮らし。５５歳から高血圧で内服治療中。朝の散歩を日課としていたが、２日前から歩行時に右下肢がもつれる感じがあった。今朝の散歩時、立位がとれない状態になったため、妻に伴われて救急外来を受診した。頭部CTで左硬膜下血腫が脳実質を圧迫しており、緊急手術目的で入院した。入院時、意識は清明。体温３６.７℃。呼吸数１６/分。脈拍６６/分。血圧１４０/７０mmHg。経皮的動脈血酸素飽和度〈SpO２〉９７％。瞳孔両側２mm、対光反射は正常。頭痛と嘔吐とはなく、全身状態も安定していた。"
                    fusen(3) = "<! 0 ->左穿頭血腫洗浄ドレナージ術が施行され帰棟した。術直後の観察では、意識は刺激しなくても覚醒しているが、いまひとつはっきりしない状態である。頭痛と嘔吐とはない。体温３６.７℃。呼吸数２０/分。脈拍８２/分。血圧１９０/９０mmHg。経皮的動脈血酸素飽和度（SpO２）９９％。硬膜下ドレーンから少量の排液がみられる。術直後のアセスメントで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 1099106 Then
            ' AM 106: five options with On on 2 and 3, so the answer is "23".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->眼痛"
                selct(1) = "<! 2 On ->霧視"
                selct(2) = "<! 3 On ->羞明"
                selct(3) = "<! 4 Off ->飛蚊症"
                selct(4) = "<! 5 Off ->周辺視野欠損"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 106 $Kot 23 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８５歳の女性。数年前に白内障と診断された。視力障害が強くなり転倒や衝突が多くなったため、片眼（右眼）の手術予定で入院した。軽度認知症で短期記憶障害がある。"
                    fusen(3) = "<! 0 ->確認すべき眼症状はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099107 Then
            ' AM 107: option 1 is On, returning "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->「何が怖いか教えてください」"
                selct(1) = "<! 2 Off ->「目薬が嫌でしたらやめましょう」"
                selct(2) = "<! 3 Off ->「部屋を暗くして休んでから目薬をしますね」"
                selct(3) = "<! 4 Off ->「体の向きを横にして目薬を入れましょうか」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 107 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８５歳の女性。数年前に白内障と診断された。視力障害が強くなり転倒や衝突が多くなったため、片眼（右眼）の手術予定で入院した。軽度認知症で短期記憶障害がある。"
                    fusen(3) = "<! 0 ->超音波乳化吸引術・眼内レンズ挿入術の術後１日。仰臥位で右目に抗菌薬の点眼をしようとすると、その度に「何をするのよ、怖い」と叫び、払いのける。点眼時の対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099108 Then
            ' AM 108: the first option is marked, giving "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->便秘予防に努める"
                selct(1) = "<! 2 Off ->なるべく自分で点眼する"
                selct(2) = "<! 3 Off ->退院翌日からシャワーで洗髪ができる"
                selct(3) = "<! 4 Off ->視力が改善したので転倒の危険性は少ない"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 108 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８５歳の女性。数年前に白内障と診断された。視力障害が強くなり転倒や衝突が多くなったため、片眼（右眼）の手術予定で入院した。軽度認知症で短期記憶障害がある。"
                    fusen(3) = "<! 0 ->順調に経過し、術後３日で退院することとなった。退院時の家族への説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099109 Then
            ' AM 109: On on options 2 and 4 yields "24".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->大泉門の膨隆"
                selct(1) = "<! 2 On ->項部硬直"
                selct(2) = "<! 3 Off ->眼瞼下垂"
                selct(3) = "<! 4 On ->嘔吐"
                selct(4) = "<! 5 Off ->黄疸"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 109 $Kot 24 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４歳の男児。５日前から咳嗽と鼻汁とが出現し、食事摂取量が減っていた。本日、起床時から機嫌が悪く３８.９℃の発熱が見られた。水分を与えようとしたところ突然全身がガクガクするけいれんを起こしたため、救急搬入された。"
                    fusen(3) = "<! 0 ->髄膜炎が疑われた。男児にみられる可能性が高いのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099110 Then
            ' AM 110: four options with On on the third, so the answer is "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->男児に腹臥位になってもらう"
                selct(1) = "<! 2 Off ->「痛くないから大丈夫」と説明する"
                selct(2) = "<! 3 On ->穿刺する前に「チクっとするよ」と声をかける"
                selct(3) = "<! 4 Off ->穿刺時の抑制を家族に任せる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 110 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４歳の男児。５日前から咳嗽と鼻汁とが出現し、食事摂取量が減っていた。本日、起床時から機嫌が悪く３８.９℃の発熱が見られた。水分を与えようとしたところ突然全身がガクガクするけいれんを起こしたため、救急搬入された。"
                    fusen(3) = "<! 0 ->髄膜炎の確定診断のため腰椎穿刺を行うこととなった。検査の介助を行う際の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099111 Then
            ' AM 111: option 2 carries On, giving "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->けいれんを止める方法について説明する"
                selct(1) = "<! 2 On ->今回の受診は決して遅くはないと伝える"
                selct(2) = "<! 3 Off ->子どもの前で母親が泣いてはいけないと伝える"
                selct(3) = "<! 4 Off ->気持ちが落ち着くまで子どものケアへの参加は勧めない"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 111 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４歳の男児。５日前から咳嗽と鼻汁とが出現し、食事摂取量が減っていた。本日、起床時から機嫌が悪く３８.９℃の発熱が見られた。水分を与えようとしたところ突然全身がガクガクするけいれんを起こしたため、救急搬入された。"
                    fusen(3) = "<! 0 ->母親は来院時から動揺しており、診察室の中で「もっと早く病院に来れば良かった。ごめんね、ごめんね」と言って泣いている。母親への対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099112 Then
            ' AM 112: selct(1) is marked, returning "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->酸素テントを用意する"
                selct(1) = "<! 2 On ->児専用の聴診器を用意する"
                selct(2) = "<! 3 Off ->保育器内の湿度は３０％程度とする"
                selct(3) = "<! 4 Off ->保育器内の温度はあらかじめ３０℃前後に温めておく"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 112 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->在胎３０週２日、１,５８０gで出産した児。出生後、NICUに搬入された。搬入時の体温３６.６℃。呼吸４８/分。心拍数１１８/分。先天的な異常は認められず、シングルウォールの保育器に収容されることとなった。"
                    fusen(3) = "<! 0 ->NICUにおけるこの児の受け入れ準備で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099113 Then
            ' AM 113: option 1 is On, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->「搾乳し冷凍した母乳を届けてください」"
                selct(1) = "<! 2 Off ->「お母さんが退院したら授乳しに来てください」"
                selct(2) = "<! 3 Off ->「赤ちゃんが直接母乳を飲めるようになるまで待ってください」"
                selct(3) = "<! 4 Off ->「低出生体重児用のミルクをあげるので母乳はあげられません」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 113 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->在胎３０週２日、１,５８０gで出産した児。出生後、NICUに搬入された。搬入時の体温３６.６℃。呼吸４８/分。心拍数１１８/分。先天的な異常は認められず、シングルウォールの保育器に収容されることとなった。"
                    fusen(3) = "<! 0 ->面会に来た父親から「妻はまだ入院していて面会には来られないのですが、母乳が少しずつ出ていて、少しでも母乳をあげたいと言っています。どうしたらよいでしょうか」と相談があった。説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099114 Then
            ' AM 114: the first option carries On, giving "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->モニター音を下げる"
                selct(1) = "<! 2 Off ->照明を明るくしておく"
                selct(2) = "<! 3 Off ->母親の接触は最小限にする"
                selct(3) = "<! 4 Off ->決まった時間に清潔ケアを行う"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 114 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->在胎３０週２日、１,５８０gで出産した児。出生後、NICUに搬入された。搬入時の体温３６.６℃。呼吸４８/分。心拍数１１８/分。先天的な異常は認められず、シングルウォールの保育器に収容されることとなった。"
                    fusen(3) = "<! 0 ->NICUではディベロップメンタルケアを中心とした看護を行うこととなった。適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099115 Then
            ' AM 115: On on options 3 and 5 gives "35", matching $Kot 35.
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->出血傾向がみられる"
                selct(1) = "<! 2 Off ->便はタール便である"
                selct(2) = "<! 3 On ->体温は正常範囲である"
                selct(3) = "<! 4 Off ->呼吸に異常がみられる"
                selct(4) = "<! 5 On ->体重減少は生理的範囲内である"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 115 $Kot 35 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->生後１日の女児。在胎３９週５日、正常分娩で出生した。出生時体重３,３００ｇ。今朝の観察では体重３,１５０ｇ。体温３７.０℃。呼吸数５０/分。心拍数１４０/分。顔面に少量の点状出血、少量の性器出血と暗緑色の便が多量に見られる。"
                    fusen(3) = "<! 0 ->経過のアセスメントで正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 1099116 Then
            ' AM 116: option 1 is marked, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->「正常な範囲の黄疸ですよ」"
                selct(1) = "<! 2 Off ->「新生児室で経過をみましょう」"
                selct(2) = "<! 3 Off ->「母乳による黄疸かもしれませんね」"
                selct(3) = "<! 4 Off ->「母乳の量が足りないのかもしれませんね」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 116 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->生後１日の女児。在胎３９週５日、正常分娩で出生した。出生時体重３,３００ｇ。今朝の観察では体重３,１５０ｇ。体温３７.０℃。呼吸数５０/分。心拍数１４０/分。顔面に少量の点状出血、少量の性器出血と暗緑色の便が多量に見られる。"
                    fusen(3) = "<! 0 ->生後３日。体重３,１００ｇ。体温３７.２℃。呼吸数３２/分。心拍数１３０/分。顔面から胸にかけて皮膚の黄染がみられる。血清総ビリルビン９mg/dl。排尿６回、排便３回。母子同室で母乳のみを哺乳している。母親は「赤ちゃんの皮膚が昨日よりも黄色くなってきたようです」と言う。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 1099117 Then
            ' AM 117: On in selct(3) returns "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->光線療法"
                selct(1) = "<! 2 Off ->身長測定"
                selct(2) = "<! 3 Off ->抗菌薬の点眼"
                selct(3) = "<! 4 On ->ビタミンKの投与"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 117 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->生後１日の女児。在胎３９週５日、正常分娩で出生した。出生時体重３,３００ｇ。今朝の観察では体重３,１５０ｇ。体温３７.０℃。呼吸数５０/分。心拍数１４０/分。顔面に少量の点状出血、少量の性器出血と暗緑色の便が多量に見られる。"
                    fusen(3) = "<! 0 ->生後５日。体重３,１５０ｇ。血清総ビリルビン１２mg/dl。排尿８回、排便５回。白色の眼脂が少量見られるが眼瞼結膜の充血はない。母乳のみを哺乳している。翌日、退院を予定している。必要な処置はどれか。"
                End If
            End If
        ElseIf mm = 1099118 Then
            ' AM 118: the first option holds On, giving "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->せん妄"
                selct(1) = "<! 2 Off ->躁うつ病"
                selct(2) = "<! 3 Off ->強迫性障害"
                selct(3) = "<! 4 Off ->コルサコフ症候群"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 118 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３７歳の女性。夫との２人暮らし。３年前の結婚を機に勤めていた会社を退職した。結婚当初から、夫の帰りが遅いことに寂しさを強く感じていた。寝つきが悪くなり、当初は３５０mlのビールを飲むことでよく眠れていたが、２年前からは１日平均７２０ml以上の焼酎を飲むようになった。半年前からは昼間でも飲酒をするようになり、飲みすぎて記憶がなくなることもしばしばあった。１０日前から食欲不振と全身倦怠感とが著しくなり、３日前から食事やアルコールの摂取ができなくなった。"
                    fusen(3) = "<! 0 ->本日、夫の帰宅後「家の中に虫が群がっていくのが見える」と震えながら言い、裸足で家の外に出ようとしたため、夫に伴われ救急外来を受診し、即日入院となった。入院時検査で軽度の脱水と肝機能異常とが認められた。診断で最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 1099119 Then
            ' AM 119: option 3 is On, returning "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「体に問題はないから大丈夫ですよ」"
                selct(1) = "<! 2 Off ->「寝る前に温かいものを飲めば眠れますよ」"
                selct(2) = "<! 3 On ->「主治医に、お薬の相談をしてみましょう」"
                selct(3) = "<! 4 Off ->「朝早く起きるようにしなければいけませんね」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 119 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３７歳の女性。夫との２人暮らし。３年前の結婚を機に勤めていた会社を退職した。結婚当初から、夫の帰りが遅いことに寂しさを強く感じていた。寝つきが悪くなり、当初は３５０mlのビールを飲むことでよく眠れていたが、２年前からは１日平均７２０ml以上の焼酎を飲むようになった。半年前からは昼間でも飲酒をするようになり、飲みすぎて記憶がなくなることもしばしばあった。１０日前から食欲不振と全身倦怠感とが著しくなり、３日前から食事やアルコールの摂取ができなくなった。"
                    fusen(3) = "<! 0 ->入院１０日、気分不快の訴えは消失し、病棟内でも落ち着いて過ごせている。入院時に認められた脱水や肝機能障害もほぼ改善した。看護師が声をかけたところ、「今まで黙っていましたが、かなり前からあまり眠れていないのです」と相談があった。対応で最も適切なものはどれか。"
                End If
            End If
        ElseIf mm = 1099120 Then
            ' AM 120, the last AM item: option 4 carries On, so the answer is "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->肝機能は改善していると話す"
                selct(1) = "<! 2 Off ->何も心配することはないと話す"
                selct(2) = "<! 3 Off ->適度な飲酒を心がけるように話す"
                selct(3) = "<! 4 On ->アルコール専門治療について説明する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $am $mon 120 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３７歳の女性。夫との２人暮らし。３年前の結婚を機に勤めていた会社を退職した。結婚当初から、夫の帰りが遅いことに寂しさを強く感じていた。寝つきが悪くなり、当初は３５０mlのビールを飲むことでよく眠れていたが、２年前からは１日平均７２０ml以上の焼酎を飲むようになった。半年前からは昼間でも飲酒をするようになり、飲みすぎて記憶がなくなることもしばしばあった。１０日前から食欲不振と全身倦怠感とが著しくなり、３日前から食事やアルコールの摂取ができなくなった。"
                    fusen(3) = "<! 0 ->同日、この患者から「どうしてこのようなことになってしまったのかわかりません。これからどうすればいいのでしょう」と相談があった。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099001 Then
            ' PM 1: the leading 2 in mm corresponds to "$pm" in fusen(0). Option 2 is On, giving
            ' "2".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->１７"
                selct(1) = "<! 2 On ->２２"
                selct(2) = "<! 3 Off ->２７"
                selct(3) = "<! 4 Off ->３２"

                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 1 $Kot 2 ->"
                    fusen(1) = "<! 0 ->日本人の体格指数（BMI）で「普通（正常）」はどれか。"
                End If
            End If
        ElseIf mm = 2099002 Then
            ' PM 2: option 3 carries On, so the answer is "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->子の看護休暇の取得促進"
                selct(1) = "<! 2 Off ->女性の最低労働基準の設定"
                selct(2) = "<! 3 On ->雇用分野における男女差別の解消"
                selct(3) = "<! 4 Off ->就業制限業務の規定による女性の保護"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 2 $Kot 3 ->"
                    fusen(1) = "<! 0 ->男女雇用機会均等法の目的はどれか。"
                End If
            End If
        ElseIf mm = 2099003 Then
            ' PM 3: On sits on option 4, returning "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->セラチア"
                selct(1) = "<! 2 Off ->レジオネラ"
                selct(2) = "<! 3 Off ->ヘリコバクター"
                selct(3) = "<! 4 On ->カンピロバクター"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 3 $Kot 4 ->"
                    fusen(1) = "<! 0 ->食中毒の原因となるのはどれか。"
                End If
            End If
        ElseIf mm = 2099004 Then
            ' PM 4: the third option is marked, giving "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->看護計画を立案するために診療録を自宅へ持ち帰った"
                selct(1) = "<! 2 Off ->看護記録に誤りを見つけたので修正液を使って修正した"
                selct(2) = "<! 3 On ->患者の友人から病状を聞かれたので答えられないと説明した"
                selct(3) = "<! 4 Off ->患者の氏名が記載された看護サマリーを院外の研修で配布した"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 4 $Kot 3 ->"
                    fusen(1) = "<! 0 ->看護師の行動で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099005 Then
            ' PM 5: option 4 is On, so the answer is "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->約５０万人"
                selct(1) = "<! 2 Off ->約８０万人"
                selct(2) = "<! 3 Off ->約１００万人"
                selct(3) = "<! 4 On ->約１３０万人"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 5 $Kot 4 ->"
                    fusen(1) = "<! 0 ->我が国の平成１８年における看護職員の就業者数はどれか。"
                End If
            End If
        ElseIf mm = 2099006 Then
            ' PM 6: selct(2) holds On, returning "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->１か月"
                selct(1) = "<! 2 Off ->６か月"
                selct(2) = "<! 3 On ->１歳６か月"
                selct(3) = "<! 4 Off ->３歳"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 6 $Kot 3 ->"
                    fusen(1) = "<! 0 ->大泉門が閉鎖する時期はどれか。"
                End If
            End If
        ElseIf mm = 2099007 Then
            ' PM 7: On on the third option gives "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->喃語を話す"
                selct(1) = "<! 2 Off ->音を真似る"
                selct(2) = "<! 3 On ->二語文を話す"
                selct(3) = "<! 4 Off ->接続詞を使う"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 7 $Kot 3 ->"
                    fusen(1) = "<! 0 ->言語の発達で２歳ころに可能になるのはどれか。"
                End If
            End If
        ElseIf mm = 2099008 Then
            ' PM 8: option 1 is marked, so the answer is "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->ホルモン変化を伴う"
                selct(1) = "<! 2 Off ->男子にはみられない"
                selct(2) = "<! 3 Off ->特定の身長になると発現する"
                selct(3) = "<! 4 Off ->乳房の発育と初経の発来の順序は個人によって異なる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 8 $Kot 1 ->"
                    fusen(1) = "<! 0 ->二次性徴で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099009 Then
            ' PM 9: option 2 carries On, giving "2".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->９人"
                selct(1) = "<! 2 On ->１９人"
                selct(2) = "<! 3 Off ->２９人"
                selct(3) = "<! 4 Off ->３９人"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 9 $Kot 2 ->"
                    fusen(1) = "<! 0 ->法的に診療所に入院させることのできる患者数の上限はどれか。"
                End If
            End If
        ElseIf mm = 2099010 Then
            ' PM 10: image options, so the numbered layout applies. The third image is On, so the
            ' answer is "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off $zu -><IMG SRC=@$oi\099\099PM010_0.jpg@ align=@center@ >  "
                selct(1) = "<! 2 Off $zu -><IMG SRC=@$oi\099\099PM010_1.jpg@ align=@center@ >  "
                selct(2) = "<! 3 On $zu -><IMG SRC=@$oi\099\099PM010_2.jpg@ align=@center@ >  "
                selct(3) = "<! 4 Off $zu -><IMG SRC=@$oi\099\099PM010_3.jpg@ align=@center@ >  "
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 10 $Kot 3 ->"
                    fusen(1) = "<! 0 ->斜線部が左肺の下葉を示すのはどれか。"
                End If
            End If
        ElseIf mm = 2099011 Then
            ' PM 11: option 1 is On, returning "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->頭位"
                selct(1) = "<! 2 Off ->斜位"
                selct(2) = "<! 3 Off ->横位"
                selct(3) = "<! 4 Off ->骨盤位"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 11 $Kot 1 ->"
                    fusen(1) = "<! 0 ->胎児の頭部が子宮口に最も近い胎位はどれか。"
                End If
            End If
        ElseIf mm = 2099012 Then
            ' PM 12: selct(3) carries On, giving "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->クレペリンテスト"
                selct(1) = "<! 2 Off ->フェイススケール"
                selct(2) = "<! 3 Off ->ロールシャッハテスト"
                selct(3) = "<! 4 On ->グラスゴー・コーマ・スケール"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 12 $Kot 4 ->"
                    fusen(1) = "<! 0 ->意識レベルを評価するのはどれか"
                End If
            End If
        ElseIf mm = 2099013 Then
            ' PM 13: the fourth option is marked, so the answer is "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->水分摂取の制限"
                selct(1) = "<! 2 Off ->脂肪の多い食品の摂取の制限"
                selct(2) = "<! 3 Off ->塩分の多い食品の摂取の制限"
                selct(3) = "<! 4 On ->食物残渣の多い食品の摂取の制限"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 13 $Kot 4 ->"
                    fusen(1) = "<! 0 ->弛緩性便秘の患者に対する食事指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099014 Then
            ' PM 14: On on option 4 returns "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->アルドステロン"
                selct(1) = "<! 2 Off ->テストステロン"
                selct(2) = "<! 3 Off ->甲状腺ホルモン"
                selct(3) = "<! 4 On ->副腎皮質刺激ホルモン"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 14 $Kot 4 ->"
                    fusen(1) = "<! 0 ->低血糖によって分泌が促進されるのはどれか。"
                End If
            End If
        ElseIf mm = 2099015 Then
            ' PM 15: option 3 holds On, giving "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->真菌"
                selct(1) = "<! 2 Off ->細菌"
                selct(2) = "<! 3 On ->ウイルス"
                selct(3) = "<! 4 Off ->クラミジア"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 15 $Kot 3 ->"
                    fusen(1) = "<! 0 ->感冒の原因で最も多いのはどれか。"
                End If
            End If
        ElseIf mm = 2099016 Then
            ' PM 16: the second option is On, so the answer is "2".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->ペニシリン"
                selct(1) = "<! 2 On ->アシクロビル"
                selct(2) = "<! 3 Off ->エリスロマイシン"
                selct(3) = "<! 4 Off ->アンホテリシンB"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 16 $Kot 2 ->"
                    fusen(1) = "<! 0 ->抗ウイルス薬はどれか。"
                End If
            End If
        ElseIf mm = 2099017 Then
            ' PM 17: option 4 carries On, returning "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->ヘパリン"
                selct(1) = "<! 2 Off ->インスリン"
                selct(2) = "<! 3 Off ->風疹ワクチン"
                selct(3) = "<! 4 On ->モルヒネ塩酸塩"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 17 $Kot 4 ->"
                    fusen(1) = "<! 0 ->鍵のかかる堅固な設備で保管しなければならないのはどれか。"
                End If
            End If
        ElseIf mm = 2099018 Then
            ' PM 18: On in selct(3) gives "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->気道の狭窄"
                selct(1) = "<! 2 Off ->胸膜での炎症"
                selct(2) = "<! 3 Off ->肺胞の伸展性の低下"
                selct(3) = "<! 4 On ->気道での分泌物貯留"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 18 $Kot 4 ->"
                    fusen(1) = "<! 0 ->呼吸音の聴診で粗い断続性副雑音が聴取されたときに考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2099019 Then
            ' PM 19: option 3 is marked, so the answer is "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->問題の原因は１つにしぼる"
                selct(1) = "<! 2 Off ->原因が不明な事象は問題でない"
                selct(2) = "<! 3 On ->危険性があることは問題になる"
                selct(3) = "<! 4 Off ->優先度は問題解決まで変更しない"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 19 $Kot 3 ->"
                    fusen(1) = "<! 0 ->看護過程における看護上の問題で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099020 Then
            ' PM 20: the third option holds On, giving "3".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->右から脱がせ、右から着る"
                selct(1) = "<! 2 Off ->右から脱がせ、左から着る"
                selct(2) = "<! 3 On ->左から脱がせ、右から着る"
                selct(3) = "<! 4 Off ->左から脱がせ、左から着る"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 20 $Kot 3 ->"
                    fusen(1) = "<! 0 ->右片麻痺患者の着衣交換で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099021 Then
            ' PM 21: option 2 is On, returning "2".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->モル（mol）"
                selct(1) = "<! 2 On ->単位（U）"
                selct(2) = "<! 3 Off ->キロカロリー（kcal）"
                selct(3) = "<! 4 Off ->マイクログラム（μｇ）"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 21 $Kot 2 ->"
                    fusen(1) = "<! 0 ->インスリン製剤に使用される単位はどれか。"
                End If
            End If
        ElseIf mm = 2099022 Then
            ' PM 22: selct(0) carries On, so the answer is "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->細菌芽胞"
                selct(1) = "<! 2 Off ->栄養型細菌"
                selct(2) = "<! 3 Off ->DNAウイルス"
                selct(3) = "<! 4 Off ->RNAウイルス"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 22 $Kot 1 ->"
                    fusen(1) = "<! 0 ->消毒薬に最も抵抗性が強いのはどれか。"
                End If
            End If
        ElseIf mm = 2099023 Then
            ' PM 23: option 4 is marked, giving "4".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->湯の温度は９０℃以上とする"
                selct(1) = "<! 2 Off ->湯を湯たんぽの口まで入れる"
                selct(2) = "<! 3 Off ->ビニール製のカバーを用いる"
                selct(3) = "<! 4 On ->皮膚面から１０cm程度離して使用する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 23 $Kot 4 ->"
                    fusen(1) = "<! 0 ->湯たんぽによる温罨法で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099024 Then
            ' PM 24: the first option holds On, returning "1".
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->滅菌精製水"
                selct(1) = "<! 2 Off ->生理食塩液"
                selct(2) = "<! 3 Off ->ポビドンヨード"
                selct(3) = "<! 4 Off ->５％ブドウ糖液"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 24 $Kot 1 ->"
                    fusen(1) = "<! 0 ->酸素投与時の加湿に用いるのはどれか。"
                End If
            End If
        ElseIf mm = 2099025 Then
            ' PM 25: On on option 4 gives "4", the last PM item in the first category.
            daimon = "必修問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->医療物資の調達"
                selct(1) = "<! 2 Off ->避難方法の決定"
                selct(2) = "<! 3 Off ->行方不明者の安否確認"
                selct(3) = "<! 4 On ->負傷者の治療順位の決定"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 25 $Kot 4 ->"
                    fusen(1) = "<! 0 ->災害現場でのトリアージはどれか。"
                End If
            End If
        ElseIf mm = 2099026 Then
            ' PM 26 begins the second category for the PM set. Option 4 is On, so the answer is
            ' "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->高血圧"
                selct(1) = "<! 2 Off ->心筋梗塞"
                selct(2) = "<! 3 Off ->拡張型心筋症"
                selct(3) = "<! 4 On ->甲状腺機能亢進症"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 26 $Kot 4 ->"
                    fusen(1) = "<! 0 ->心拍出量が増加しているにもかかわらず心不全に陥るのはどれか。"
                End If
            End If
        ElseIf mm = 2099027 Then
            ' PM 27: option 2 carries On, giving "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->炭水化物 ―――――――――― リパーゼ"
                selct(1) = "<! 2 On ->蛋白質 ――――――――――― トリプシン"
                selct(2) = "<! 3 Off ->脂肪 ―――――――――――― マルターゼ"
                selct(3) = "<! 4 Off ->ビタミン ―――――――――― アミノペプチダーゼ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 27 $Kot 2 ->"
                    fusen(1) = "<! 0 ->栄養素と消化酵素の組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099028 Then
            ' PM 28: selct(1) is marked, returning "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->我が国では扁平上皮癌が最も多い"
                selct(1) = "<! 2 On ->小細胞癌は抗癌薬の感受性が高い"
                selct(2) = "<! 3 Off ->喫煙との関連が最も高いのは腺癌である"
                selct(3) = "<! 4 Off ->喫煙指数が３００以下では発生の危険性が高い"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 28 $Kot 2 ->"
                    fusen(1) = "<! 0 ->肺癌で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099029 Then
            ' PM 29: option 1 is On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->膠原病の中で最も高い頻度の疾患である"
                selct(1) = "<! 2 Off ->夕方の関節の痛みとこわばりが特徴的である"
                selct(2) = "<! 3 Off ->関節炎が３か所以上に多発することはまれである"
                selct(3) = "<! 4 Off ->関節リウマチに癌を合併したものが悪性関節リウマチである"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 29 $Kot 1 ->"
                    fusen(1) = "<! 0 ->関節リウマチで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099030 Then
            ' PM 30: the fourth option holds On, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->褐色細胞腫"
                selct(1) = "<! 2 Off ->Ⅰ型糖尿病"
                selct(2) = "<! 3 Off ->甲状腺機能亢進症"
                selct(3) = "<! 4 On ->クッシング症候群"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 30 $Kot 4 ->"
                    fusen(1) = "<! 0 ->中心性肥満を生じるのはどれか。"
                End If
            End If
        ElseIf mm = 2099031 Then
            ' PM 31: On on option 4 returns "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->障害者自立支援法 ―――――――――――――――― 療育手帳"
                selct(1) = "<! 2 Off ->母子及び寡婦福祉法 ――――――――――――――― 母子健康手帳"
                selct(2) = "<! 3 Off ->生活保護法 ――――――――――――――――――― 身体障害者手帳"
                selct(3) = "<! 4 On ->精神保健及び精神障害者福祉に関する法律 ――――― 精神障害者保険福祉手帳"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 31 $Kot 4 ->"
                    fusen(1) = "<! 0 ->法律と交付される手帳の組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099032 Then
            ' PM 32: option 2 is marked, so the answer is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->地域基盤"
                selct(1) = "<! 2 On ->共生社会"
                selct(2) = "<! 3 Off ->国際協力"
                selct(3) = "<! 4 Off ->リハビリテーション"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 32 $Kot 2 ->"
                    fusen(1) = "<! 0 ->新障害者基本計画で新たに強調されているのはどれか。"
                End If
            End If
        ElseIf mm = 2099033 Then
            ' PM 33: the third option carries On, giving "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->小学１年生ではツベルクリン反応検査が行われる"
                selct(1) = "<! 2 Off ->インフルエンザに使用されるのは生ワクチンである"
                selct(2) = "<! 3 On ->麻疹および風疹の予防接種には混合ワクチンが含まれる"
                selct(3) = "<! 4 Off ->ポリオ〈急性灰白髄炎〉の予防接種は皮下注射で行われる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 33 $Kot 3 ->"
                    fusen(1) = "<! 0 ->予防接種で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099034 Then
            ' PM 34: option 4 is On, returning "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->在宅当番医制 ―――――――――― 二次救急"
                selct(1) = "<! 2 Off ->病院群輪番制度 ――――――――― 三次救急"
                selct(2) = "<! 3 Off ->救命救急センター ―――――――― 二次救急"
                selct(3) = "<! 4 On ->休日夜間急患センター ―――――― 初期救急"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 34 $Kot 4 ->"
                    fusen(1) = "<! 0 ->救急医療体制の組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099035 Then
            ' PM 35: selct(3) holds On, so the answer is "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->地域や文化の影響を受けない"
                selct(1) = "<! 2 Off ->時代を超えて普遍的なものである"
                selct(2) = "<! 3 Off ->健康と疾病との関係は不連続である"
                selct(3) = "<! 4 On ->障害を持っていてもその人なりの健康がある"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 35 $Kot 4 ->"
                    fusen(1) = "<! 0 ->健康の説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099036 Then
            ' PM 36: option 2 is marked, giving "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->看護過程のどの段階においても有効である"
                selct(1) = "<! 2 On ->物事を否定的にみる思考過程である"
                selct(2) = "<! 3 Off ->問題解決的アプローチを可能にする"
                selct(3) = "<! 4 Off ->看護研究に応用できる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 36 $Kot 2 ->"
                    fusen(1) = "<! 0 ->クリティカルシンキングで適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 2099037 Then
            ' PM 37: On on the second option returns "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->身長 ――――― 脳の発育"
                selct(1) = "<! 2 On ->体重 ――――― 栄養の状態"
                selct(2) = "<! 3 Off ->腹囲 ――――― 内臓の発達"
                selct(3) = "<! 4 Off ->座高 ――――― 筋肉の機能"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 37 $Kot 2 ->"
                    fusen(1) = "<! 0 ->身体の計測値とその評価目的の組み合わせで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099038 Then
            ' PM 38: option 4 carries On, so the answer is "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->患者の安全の確保"
                selct(1) = "<! 2 Off ->事故に関わる物品の保全"
                selct(2) = "<! 3 Off ->発生状況の記録"
                selct(3) = "<! 4 On ->発生部署内での解決"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 38 $Kot 4 ->"
                    fusen(1) = "<! 0 ->医療事故発生時の対応で適切でないのはどれか。"
                End If
            End If
        ElseIf mm = 2099039 Then
            ' PM 39: the second option is On, giving "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->飲酒の禁止"
                selct(1) = "<! 2 On ->食物繊維摂取の推奨"
                selct(2) = "<! 3 Off ->動物性脂肪摂取の推奨"
                selct(3) = "<! 4 Off ->植物性蛋白質摂取の制限"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 39 $Kot 2 ->"
                    fusen(1) = "<! 0 ->５０歳の男性。事務職。飲酒は缶ビールを３５０ml/日。特定健康診査でLDLコレステロール１５６mg/dl、HDLコレステロール３５mg/dl、中性脂肪２００mg/dl。他の検査項目に異常はない。食事指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099040 Then
            ' PM 40: option 1 is On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                ' This option is built from three pieces, including a "<! １ ->" segment. Only the
                ' leading marker holds "On", so the option counts once and the joined segment is
                ' emitted verbatim.
                selct(0) = "<! 1 On ->尿比重が" & "<! １ ->" & "０２５である"
                selct(1) = "<! 2 Off ->排尿直後は無色である"
                selct(2) = "<! 3 Off ->１日尿量は４００mlである"
                selct(3) = "<! 4 Off ->排尿直後にアンモニア臭がある"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 40 $Kot 1 ->"
                    fusen(1) = "<! 0 ->成人の正常尿で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099041 Then
            ' PM 41: option 1 carries On, giving "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->水封室には滅菌精製水を入れる"
                selct(1) = "<! 2 Off ->吸引圧は２０cmH２O以上とする"
                selct(2) = "<! 3 Off ->水封室水面が動かないことを確認する"
                selct(3) = "<! 4 Off ->排液ボトル内の水面はチューブ挿入部と同じ高さに保つ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 41 $Kot 1 ->"
                    fusen(1) = "<! 0 ->開胸手術後の胸腔ドレナージの管理で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099042 Then
            ' PM 42: the fourth option is marked, returning "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->坐薬"
                selct(1) = "<! 2 Off ->舌下錠"
                selct(2) = "<! 3 Off ->吸入薬"
                selct(3) = "<! 4 On ->全身用経皮吸収剤"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 42 $Kot 4 ->"
                    fusen(1) = "<! 0 ->一定レベルの血中濃度が最も長時間維持するのはどれか。"
                End If
            End If
        ElseIf mm = 2099043 Then
            ' PM 43: On in selct(3) gives "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->足背動脈"
                selct(1) = "<! 2 Off ->外踝動脈"
                selct(2) = "<! 3 Off ->後頸骨動脈"
                selct(3) = "<! 4 On ->大腿動脈"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 43 $Kot 4 ->"
                    fusen(1) = "<! 0 ->前脛骨動脈の外出血に対する用手間接圧迫法の止血点で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099044 Then
            ' PM 44: option 2 is On, so the answer is "2". The image in fusen(2) follows the
            ' question line.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->心臓ペースメーカーの作動不全"
                selct(1) = "<! 2 On ->交流波の混入"
                selct(2) = "<! 3 Off ->体位変換"
                selct(3) = "<! 4 Off ->心房細動"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 44 $Kot 2 ->"
                    fusen(1) = "<! 0 ->測定中に波形が変わった心電図を示す。考えられるのはどれか。"
                    fusen(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099PM044_B.jpg@ align=@center@ >  "
                End If
            End If
        ElseIf mm = 2099045 Then
            ' PM 45: the third option holds On, giving "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->心筋酸素消費量の抑制"
                selct(1) = "<! 2 Off ->消化管運動の抑制"
                selct(2) = "<! 3 On ->関節の拘縮予防"
                selct(3) = "<! 4 Off ->肥満の予防"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 45 $Kot 3 ->"
                    fusen(1) = "<! 0 ->自力で動けない人の他動運動の目的で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099046 Then
            ' PM 46: option 4 is marked, returning "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->自宅環境"
                selct(1) = "<! 2 Off ->在宅での必要物品"
                selct(2) = "<! 3 Off ->退院後の緊急連絡先"
                selct(3) = "<! 4 On ->患者・家族の実施能力"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 46 $Kot 4 ->"
                    fusen(1) = "<! 0 ->胃癌で在宅中心静脈栄養法〈HPN〉が必要な７０歳の男性。ADLは自立している。妻との２人暮らし。患者の退院調整を始めることを計画している。HPN開始に際し優先度の高い情報はどれか。"
                End If
            End If
        ElseIf mm = 2099047 Then
            ' PM 47: selct(0) carries On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->嚥下食に寒天は用いない"
                selct(1) = "<! 2 Off ->食塊は左側の口腔内へ入れる"
                selct(2) = "<! 3 Off ->嚥下の際にむせがなければ誤嚥はない"
                selct(3) = "<! 4 Off ->ベッドの頭側挙上の角度は２０度とする"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 47 $Kot 1 ->"
                    fusen(1) = "<! 0 ->脳梗塞の後遺症で左片麻痺と嚥下障害のある患者。家族への食事介助の指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099048 Then
            ' PM 48: option 4 is On, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->ストレッチングを１０分"
                selct(1) = "<! 2 Off ->アイロンがけを１５分"
                selct(2) = "<! 3 Off ->ジョギングを１５分"
                selct(3) = "<! 4 On ->屋内の掃除を２０分"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 48 $Kot 4 ->"
                    fusen(1) = "<! 0 ->成人女性の普通歩行（分速６０～７０m程度）２０分程度と同等の身体活動量はどれか。"
                End If
            End If
        ElseIf mm = 2099049 Then
            ' PM 49: the first option holds On, returning "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->挿管前に義歯がないことを確認する"
                selct(1) = "<! 2 Off ->スタイレットは気管チューブの先端から１cm長めにする"
                selct(2) = "<! 3 Off ->気管チューブのカフには精製水を注入する"
                selct(3) = "<! 4 Off ->気管チューブの挿入位置は胃泡音で確認する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 49 $Kot 1 ->"
                    fusen(1) = "<! 0 ->呼吸停止した６０歳代の男性に気管挿管を行うこととなった。挿管時の介助方法で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099050 Then
            ' PM 50: option 1 is On, so the answer is "1". The question image sits in fusen(2), so
            ' the options keep the <ol> layout.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->上腕神経叢"
                selct(1) = "<! 2 Off ->肋間神経"
                selct(2) = "<! 3 Off ->坐骨神経"
                selct(3) = "<! 4 Off ->三叉神経"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 50 $Kot 1 ->"
                    fusen(1) = "<! 0 ->手術体位の図を示す。麻痺が最も起こりやすいのはどれか。"
                    fusen(2) = "<! 0 $zu -><IMG SRC=@$oi\099\099PM050_B.jpg@ align=@center@ >  "
                End If
            End If
        ElseIf mm = 2099051 Then
            ' PM 51: option 2 carries On, giving "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->小児用点滴セットを用いる"
                selct(1) = "<! 2 On ->交差試験の結果は医師や看護師が複数で確認をする"
                selct(2) = "<! 3 Off ->アレルギー反応を観察するために開始後３分間は側にいる"
                selct(3) = "<! 4 Off ->輸血後３日以内は輸血後移植片対宿主病発症に注意する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 51 $Kot 2 ->"
                    ' A "<! ４ ->" segment is joined into this question line and reaches the page
                    ' unchanged. The question continues in fusen(2) as a separate line.
                    fusen(1) = "<! 0 ->５８歳の男性。下腹部痛と下血とで来院した。Hb " & "<! ４ ->" & "８g/dlで緊急入院し輸血を行うこととなった。"
                    fusen(2) = "<! 0 ->輸血時の看護で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099052 Then
            ' PM 52: the first option is marked, returning "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->検査の４時間前までは飲水は可能である"
                selct(1) = "<! 2 Off ->咽喉頭麻酔は上部消化管内視鏡と同様に行う"
                selct(2) = "<! 3 Off ->前投薬として鎮咳薬を投与する"
                selct(3) = "<! 4 Off ->検査中に問題がなければ合併症の発症はない"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 52 $Kot 1 ->"
                    fusen(1) = "<! 0 ->気管支鏡検査で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099053 Then
            ' PM 53: option 3 holds On, so the answer is "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「便秘しやすくなります」"
                selct(1) = "<! 2 Off ->「納豆は食べないでください」"
                selct(2) = "<! 3 On ->「血圧が低下することがあります」"
                selct(3) = "<! 4 Off ->「薬は食前に水で服用してください」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 53 $Kot 3 ->"
                    fusen(1) = "<! 0 ->初めてニトログリセリンを処方された患者への指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099054 Then
            ' PM 54: selct(2) is On, giving "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->尿糖"
                selct(1) = "<! 2 Off ->体重"
                selct(2) = "<! 3 On ->HbA１c"
                selct(3) = "<! 4 Off ->空腹時血糖"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 54 $Kot 3 ->"
                    fusen(1) = "<! 0 ->２型糖尿病の患者に食事療法について指導した。２か月後の外来受診日に食事療法の長期的な評価指標として最も適しているのはどれか。"
                End If
            End If
        ElseIf mm = 2099055 Then
            ' PM 55: On on option 4 returns "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->押す動作よりも引く動作で仕事をする"
                selct(1) = "<! 2 Off ->痛むときは冷罨法を行う"
                selct(2) = "<! 3 Off ->和式トイレを使用する"
                selct(3) = "<! 4 On ->かばんは肩にかける"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 55 $Kot 4 ->"
                    fusen(1) = "<! 0 ->関節リウマチ患者への生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099056 Then
            ' PM 56: option 1 carries On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->洗髪時は耳栓を使用する"
                selct(1) = "<! 2 Off ->飛行機の利用は問題ない"
                selct(2) = "<! 3 Off ->耳垢はこまめに除去する"
                selct(3) = "<! 4 Off ->食事は流動食にする"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 56 $Kot 1 ->"
                    fusen(1) = "<! 0 ->５０歳の男性。出張の多い会社員。右真珠腫性中耳炎で鼓室形成術を受けた。術後経過は順調で耳痛はない。退院に向けた生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099057 Then
            ' PM 57: the fourth option is marked, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->副腎"
                selct(1) = "<! 2 Off ->膀胱"
                selct(2) = "<! 3 Off ->精巣"
                selct(3) = "<! 4 On ->前立腺"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 57 $Kot 4 ->"
                    fusen(1) = "<! 0 ->成人男性の直腸診で腹側に鶏卵大の臓器を触れた。この臓器はどれか。"
                End If
            End If
        ElseIf mm = 2099058 Then
            ' PM 58: option 2 is On, returning "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->勤勉性の欠如"
                selct(1) = "<! 2 On ->生きがいの喪失"
                selct(2) = "<! 3 Off ->認知機能の障害"
                selct(3) = "<! 4 Off ->流動性知能の低下"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 58 $Kot 2 ->"
                    fusen(1) = "<! 0 ->８４歳の女性。高血圧で通院中。病院の看護師に「昨年夫に先立たれ、一人で家にいても何かをする気力がもてない。足腰が弱ってきたのでゲートボールにも参加できなくなった。自分が生きているのが無意味に感じる」と話す。最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2099059 Then
            ' PM 59: selct(0) holds On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->午前中に太陽の光を浴びる"
                selct(1) = "<! 2 Off ->熟眠感を得るため飲酒する"
                selct(2) = "<! 3 Off ->就寝直前に熱めのお湯で入浴する"
                selct(3) = "<! 4 Off ->朝、起床が困難な場合そのまま寝ていてよい"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 59 $Kot 1 ->"
                    fusen(1) = "<! 0 ->７５歳の女性。専業主婦。身体に障害はなく特に疾患はない。健康診査で生活状況を尋ねられ、「体調は良いけれど眠れないことだけが悩みです。夜、布団に入ってもなかなか眠れないし、明け方に目が覚めてそのまま眠れない日も多いです。眠る時間が年々短くなっているように感じます」と語った。指導内容で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099060 Then
            ' PM 60: option 4 carries On, giving "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->認知機能への影響はない"
                selct(1) = "<! 2 Off ->不安を訴えることはまれである"
                selct(2) = "<! 3 Off ->悲哀感を強く訴えることが多い"
                selct(3) = "<! 4 On ->身体の不調を強く訴えることが多い。"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 60 $Kot 4 ->"
                    fusen(1) = "<! 0 ->高齢所のうつ病の特徴はどれか。"
                End If
            End If
        ElseIf mm = 2099061 Then
            ' PM 61: the third option is marked, returning "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->施設サービスの１つである"
                selct(1) = "<! 2 Off ->入所人数の制限はない"
                selct(2) = "<! 3 On ->訪問看護を利用できる"
                selct(3) = "<! 4 Off ->夜間は職員が不在となる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 61 $Kot 3 ->"
                    fusen(1) = "<! 0 ->介護保険制度によって指定されるグループホームについて正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099062 Then
            ' PM 62: option 1 is On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->「あなた自身はどのようにお考えですか」"
                selct(1) = "<! 2 Off ->「ご心配と思いますが、なんとかなりますよ」"
                selct(2) = "<! 3 Off ->「在宅介護の方法はどのくらいご存知ですか」"
                selct(3) = "<! 4 Off ->「介護サービス事業所の電話番号を教えましょうか」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 62 $Kot 1 ->"
                    fusen(1) = "<! 0 ->脳幹出血で四肢麻痺となった７８歳の女性が退院し帰宅することとなった。長男の妻が「私が仕事をやめて介護すると家族に決められました」と沈んだ様子で看護師に話した。最初の言葉かけとして適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099063 Then
            ' PM 63: On in selct(1) gives "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->生後１～２か月"
                selct(1) = "<! 2 On ->生後３～４か月"
                selct(2) = "<! 3 Off ->生後６～７か月"
                selct(3) = "<! 4 Off ->生後９～１０か月"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 63 $Kot 2 ->"
                    fusen(1) = "<! 0 ->成熟児で体重が出生時の約２倍になるのはどれか。"
                End If
            End If
        ElseIf mm = 2099064 Then
            ' PM 64: option 4 holds On, returning "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「勤勉性」対「劣等感」"
                selct(1) = "<! 2 Off ->「自律性」対「恥・疑惑」"
                selct(2) = "<! 3 Off ->「基本的信頼感」対「不信感」"
                selct(3) = "<! 4 On ->「自我同一性の確立」対「自我同一性の拡散」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 64 $Kot 4 ->"
                    fusen(1) = "<! 0 ->エリクソンの発達課題における思春期の特徴はどれか。"
                End If
            End If
        ElseIf mm = 2099065 Then
            ' PM 65: the second option carries On, so the answer is "2".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->新たな水疱が生じなくなるまで"
                selct(1) = "<! 2 On ->発疹が痂皮になるまで"
                selct(2) = "<! 3 Off ->咳嗽が消失するまで"
                selct(3) = "<! 4 Off ->解熱するまで"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 65 $Kot 2 ->"
                    fusen(1) = "<! 0 ->水痘罹患児で集団生活を休ませる期間はどれか。"
                End If
            End If
        ElseIf mm = 2099066 Then
            ' PM 66: option 1 is marked, giving "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->フェニルケトン尿症は遺伝病である"
                selct(1) = "<! 2 Off ->口唇口蓋裂は単一遺伝病である"
                selct(2) = "<! 3 Off ->近親婚はターナー症候群の発生頻度を高くする"
                selct(3) = "<! 4 Off ->ダウン症候群は１３番染色体のトリソミーである"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 66 $Kot 1 ->"
                    fusen(1) = "<! 0 ->先天性疾患で正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099067 Then
            ' PM 67: option 3 is On, so the answer is "3". The question line contains a joined "<!
            ' １ ->" segment that is passed through as text.
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->徐脈"
                selct(1) = "<! 2 Off ->貧血"
                selct(2) = "<! 3 On ->便秘"
                selct(3) = "<! 4 Off ->浮腫"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 67 $Kot 3 ->"
                    fusen(1) = "<! 0 ->３６歳の妊婦。妊娠３３週５日、切迫早産で入院となった。ベッド上安静で子宮収縮抑制薬（リトドリン塩酸塩）の持続点滴静脈内注射が開始となった。入院時、血圧１１８/８４mmHg。尿蛋白（±）、尿糖（－）。Hb １" & "<! １ ->" & "５g/dl、Ht ３４%。入院中、最も起こりやすいのはどれか。"
                End If
            End If
        ElseIf mm = 2099068 Then
            ' PM 68: On sits on option 4, returning "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->吐乳しやすい"
                selct(1) = "<! 2 Off ->皮下脂肪が少ない"
                selct(2) = "<! 3 Off ->多呼吸を起こしやすい"
                selct(3) = "<! 4 On ->体重あたりの体表面積が小さい"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 68 $Kot 4 ->"
                    fusen(1) = "<! 0 ->在胎３３週４日で出生した低出生体重時。正期産の成熟児との比較で誤っているのはどれか。"
                End If
            End If
        ElseIf mm = 2099069 Then
            ' PM 69: the third option holds On, giving "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->作業療法"
                selct(1) = "<! 2 Off ->家族療法"
                selct(2) = "<! 3 On ->認知行動療法"
                selct(3) = "<! 4 Off ->集団精神療法"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 69 $Kot 3 ->"
                    fusen(1) = "<! 0 ->３０歳の男性。近所の人に会ってもお辞儀はできるが会話ができない。「外出すると知り合いの人に会うので怖い。人と気の利いた話ができない自分はだめな人間」と繰り返し訴える。この患者に行う療法として最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099070 Then
            ' PM 70: option 4 is marked, so the answer is "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->隔離の実施"
                selct(1) = "<! 2 Off ->手紙発信の制限"
                selct(2) = "<! 3 Off ->身体的拘束の実施"
                selct(3) = "<! 4 On ->ケア時、隔離の一時的中断"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 70 $Kot 4 ->"
                    fusen(1) = "<! 0 ->精神保健及び精神障害者福祉に関する法律が規定する行動制限で、看護師の判断で行うことができるのはどれか。"
                End If
            End If
        ElseIf mm = 2099071 Then
            ' PM 71: five options, filling selct(4). Only option 1 is On, so the answer is "1".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->脳塞栓"
                selct(1) = "<! 2 Off ->脳出血"
                selct(2) = "<! 3 Off ->心筋炎"
                selct(3) = "<! 4 Off ->心外膜炎"
                selct(4) = "<! 5 Off ->心内膜炎"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 71 $Kot 1 ->"
                    fusen(1) = "<! 0 ->心房細動で発症リスクが高まるのはどれか。"
                End If
            End If
        ElseIf mm = 2099072 Then
            ' PM 72: On in the fifth option means only the selct(4) check succeeds, giving "5".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->ドパミン"
                selct(1) = "<! 2 Off ->ヒスタミン"
                selct(2) = "<! 3 Off ->セロトニン"
                selct(3) = "<! 4 Off ->アドレナリン"
                selct(4) = "<! 5 On ->アセチルコリン"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 72 $Kot 5 ->"
                    fusen(1) = "<! 0 ->運動神経の神経伝達物質はどれか。"
                End If
            End If
        ElseIf mm = 2099073 Then
            ' PM 73: the fifth option is again the marked one, returning "5".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->たばこ"
                selct(1) = "<! 2 Off ->エックス線"
                selct(2) = "<! 3 Off ->アスベスト"
                selct(3) = "<! 4 Off ->コールタール"
                selct(4) = "<! 5 On ->A型肝炎ウイルス"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 73 $Kot 5 ->"
                    fusen(1) = "<! 0 ->発がん因子でないのはどれか。"
                End If
            End If
        ElseIf mm = 2099074 Then
            ' PM 74: five options with On on the fourth, so the answer is "4".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->心原性ショック"
                selct(1) = "<! 2 Off ->出血性ショック"
                selct(2) = "<! 3 Off ->神経原性ショック"
                selct(3) = "<! 4 On ->エンドトキシンショック"
                selct(4) = "<! 5 Off ->アナフィラキシーショック"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 74 $Kot 4 ->"
                    fusen(1) = "<! 0 ->皮膚が温かいショック患者で考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2099075 Then
            ' PM 75: five options; option 3 carries On, giving "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->消炎鎮痛剤"
                selct(1) = "<! 2 Off ->抗アレルギー薬"
                selct(2) = "<! 3 On ->副腎皮質ステロイド"
                selct(3) = "<! 4 Off ->ペニシリン系抗菌薬"
                selct(4) = "<! 5 Off ->マクロライド系抗菌薬"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 75 $Kot 3 ->"
                    fusen(1) = "<! 0 ->長期間服用中、急に中止することによってショックをきたす可能性があるのはどれか。"
                End If
            End If
        ElseIf mm = 2099076 Then
            ' PM 76: five options with the third marked, returning "3".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->梅毒"
                selct(1) = "<! 2 Off ->百日咳"
                selct(2) = "<! 3 On ->破傷風"
                selct(3) = "<! 4 Off ->流行性耳下腺炎"
                selct(4) = "<! 5 Off ->マイコプラズマ感染症"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 76 $Kot 3 ->"
                    fusen(1) = "<! 0 ->１週前に廃材で深い刺傷を負った建設作業員。昨日から顔のゆがみと開口障害とがあり、今朝から発語障害、呼吸困難およびけいれんが出現したため搬送された。最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2099077 Then
            ' PM 77: On in selct(4) gives "5".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->緑色"
                selct(1) = "<! 2 Off ->黒色"
                selct(2) = "<! 3 Off ->暗赤色"
                selct(3) = "<! 4 Off ->黄土色"
                selct(4) = "<! 5 On ->灰白色"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 77 $Kot 5 ->"
                    fusen(1) = "<! 0 ->胆道閉鎖症の乳児の便の色はどれか。"
                End If
            End If
        ElseIf mm = 2099078 Then
            ' PM 78: options 3 and 4 carry On, so the pass appends "3" then "4" and returns "34".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->内呼吸は肺で行われる"
                selct(1) = "<! 2 Off ->呼気ではCO２濃度がO２濃度よりも高い"
                selct(2) = "<! 3 On ->吸気時には外肋間筋と横隔膜筋とが収縮する"
                selct(3) = "<! 4 On ->呼吸を調節する神経中枢は橋と延髄とにある"
                selct(4) = "<! 5 Off ->呼吸の中枢化学受容体は主に動脈血酸素分圧に反応する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 78 $Kot 34 ->"
                    fusen(1) = "<! 0 ->呼吸で正しいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099079 Then
            ' PM 79: On on options 1 and 3 gives "13".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->エストロゲン"
                selct(1) = "<! 2 Off ->プロラクチン"
                selct(2) = "<! 3 On ->プロゲステロン"
                selct(3) = "<! 4 Off ->黄体化ホルモン〈LH〉"
                selct(4) = "<! 5 Off ->卵胞刺激ホルモン〈FSH〉"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 79 $Kot 13 ->"
                    fusen(1) = "<! 0 ->卵巣から分泌されるホルモンはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099080 Then
            ' PM 80: options 3 and 5 are marked, so the answer is "35". The question spans
            ' fusen(1) and fusen(2).
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->２か月分ずつの処方"
                selct(1) = "<! 2 Off ->診療科ごとの内服指導"
                selct(2) = "<! 3 On ->保険薬局の薬剤師の訪問"
                selct(3) = "<! 4 Off ->ケアマネジャーによる内服薬の管理"
                selct(4) = "<! 5 On ->内服１回量ごとの包装（ODP：one dose package）"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 80 $Kot 35 ->"
                    fusen(1) = "<! 0 ->８６歳の男性。一人暮らし。内科と整形外科を受診している。記銘力低下のため、これまでに内服薬の飲み忘れ、飲み間違いがあった。居宅サービスは訪問看護のみを受けている。"
                    fusen(2) = "<! 0 ->内服をより確実にするのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099081 Then
            ' PM 81: On in selct(0) and selct(4) yields "15".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->下腹部を触診する"
                selct(1) = "<! 2 Off ->そのまま様子をみる"
                selct(2) = "<! 3 Off ->下腹部を強く圧迫する"
                selct(3) = "<! 4 Off ->カテーテルの固定水を追加する"
                selct(4) = "<! 5 On ->カテーテルの屈曲の有無を確認する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 81 $Kot 15 ->"
                    fusen(1) = "<! 0 ->在宅で療養中の９３歳の女性。１日の大半をベッド上で過ごしている。神経因性膀胱による尿閉のため膀胱カテーテルを留置している。朝、家族から訪問看護師に「いつもより夜間の尿量が少なく、お腹が張っている感じがする」と連絡があった。バイタルサインに異常はなく、おむつへの尿漏れもない。カテーテル内に少量の尿の流出がみられる。訪問看護師の対応で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099082 Then
            ' PM 82: the last two options carry On, giving "45".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->脈拍増加"
                selct(1) = "<! 2 Off ->血圧上昇"
                selct(2) = "<! 3 Off ->尿量増加"
                selct(3) = "<! 4 On ->中心静脈圧上昇"
                selct(4) = "<! 5 On ->胸部エックス線写真での心拡大像"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 82 $Kot 45 ->"
                    fusen(1) = "<! 0 ->開心術後１日、心タンポナーデの徴候はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099083 Then
            ' PM 83: options 4 and 5 are On, returning "45".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->介護報酬の支給"
                selct(1) = "<! 2 Off ->訪問看護の実施"
                selct(2) = "<! 3 Off ->要介護認定審査"
                selct(3) = "<! 4 On ->高齢者虐待の相談"
                selct(4) = "<! 5 On ->介護予防ケアマネジメント"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 83 $Kot 45 ->"
                    fusen(1) = "<! 0 ->地域包括支援センターの機能はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099084 Then
            ' PM 84: On on options 3 and 5 gives "35".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->家族に面会を控えるように話す"
                selct(1) = "<! 2 Off ->起き上がらないように拘束する"
                selct(2) = "<! 3 On ->ドレーン類は直接眼にふれないようにする"
                selct(3) = "<! 4 Off ->意識レベルを把握できるよう鎮痛薬は使わない"
                selct(4) = "<! 5 On ->手術のために入院していることを穏やかに説明する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 84 $Kot 35 ->"
                    fusen(1) = "<! 0 ->胆石で胆嚢摘出術後２日の７８歳の女性。認知症はなかったが、昨夜から面会に来た家族の声かけに反応が鈍かったり、突然興奮して起き上がるなどの行動がみられる。対応で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099085 Then
            ' PM 85: options 2 and 5 are marked, so the answer is "25".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->１日２回から始める"
                selct(1) = "<! 2 On ->つぶし粥から始める"
                selct(2) = "<! 3 Off ->開始時期が遅れている"
                selct(3) = "<! 4 Off ->はちみつの使用を勧める"
                selct(4) = "<! 5 On ->母乳は飲みたいだけ与える"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 85 $Kot 25 ->"
                    fusen(1) = "<! 0 ->６か月の乳児に離乳食を開始する親への説明で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099086 Then
            ' PM 86: On in selct(3) and selct(4) returns "45".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->平均閉経年齢は５５歳である"
                selct(1) = "<! 2 Off ->性腺刺激ホルモンの分泌は減少する"
                selct(2) = "<! 3 Off ->プロゲステロンの低下によって骨量が減少する"
                selct(3) = "<! 4 On ->閉経後は高脂血症〈脂質異常症〉の発症が増加する"
                selct(4) = "<! 5 On ->更年期症状の出現には社会的・心理的要因が影響する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 86 $Kot 45 ->"
                    fusen(1) = "<! 0 ->更年期女性の特徴はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099087 Then
            ' PM 87: the first two options carry On, giving "12".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->身体の疲労回復を促す"
                selct(1) = "<! 2 On ->分娩の振り返りを行う"
                selct(2) = "<! 3 Off ->児の沐浴について指導する"
                selct(3) = "<! 4 Off ->母乳不足の見分け方について説明する"
                selct(4) = "<! 5 Off ->育児分担について夫と話し合うことを促す"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 87 $Kot 12 ->"
                    fusen(1) = "<! 0 ->２８歳の初産婦。妊娠３９週０日、午後８時１５分に正常分娩した。分娩所要時間は１２時間１５分であった。産褥１日における母親役割の獲得への援助で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099088 Then
            ' PM 88: options 1 and 3 are On, so the answer is "13".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->誇大妄想"
                selct(1) = "<! 2 Off ->罪業妄想"
                selct(2) = "<! 3 On ->観念奔逸"
                selct(3) = "<! 4 Off ->予期不安"
                selct(4) = "<! 5 Off ->行動制止"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 88 $Kot 13 ->"
                    fusen(1) = "<! 0 ->躁状態でよくみられる症状はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099089 Then
            ' PM 89: On on options 1 and 4 gives "14".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->自律訓練法"
                selct(1) = "<! 2 Off ->サイコドラマ"
                selct(2) = "<! 3 Off ->認知再構成法"
                selct(3) = "<! 4 On ->漸進的筋弛緩法"
                selct(4) = "<! 5 Off ->アサーショントレーニング"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 89 $Kot 14 ->"
                    fusen(1) = "<! 0 ->リラクセーション法はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099090 Then
            ' PM 90: options 1 and 4 are marked, returning "14".
            daimon = "一般問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->認知症"
                selct(1) = "<! 2 Off ->躁うつ病"
                selct(2) = "<! 3 Off ->摂食障害"
                selct(3) = "<! 4 On ->頭部外傷"
                selct(4) = "<! 5 Off ->人格障害"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 90 $Kot 14 ->"
                    fusen(1) = "<! 0 ->せん妄を起こしやすいのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099091 Then
            ' PM 91 begins the third category for the PM set. The case text in fusen(2) is
            ' repeated in the next two branches. Option 1 is On, giving "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->家族の介護力"
                selct(1) = "<! 2 Off ->化学療法の内容"
                selct(2) = "<! 3 Off ->介護保険申請の有無"
                selct(3) = "<! 4 Off ->かかりつけ医の有無"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 91 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３９歳の女性。専業主婦。会社員である夫と１６歳の長男との３人暮らし。子宮頸癌（ステージⅣ）で化学療法を繰り返してきたが、効果がなく疼痛コントロール目的で入院となった。本人は治療しないなら家に帰ることを強く希望している。臥床している時間が多いが、排泄はベッドサイドのポータブルトイレを自力で利用可能である。"
                    fusen(3) = "<! 0 ->病院から訪問看護ステーションに訪問の依頼があり、夫と面接することになった。夫は「私が介護するので、家に帰るという本人の希望をかなえたい」と相談した。夫に確認する情報で優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2099092 Then
            ' PM 92: option 1 carries On, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->患者の主観的な訴えを尊重する"
                selct(1) = "<! 2 Off ->フェンタニル貼付剤の交換は訪問看護師が行う"
                selct(2) = "<! 3 Off ->痛みの評価は直接主治医に伝えるよう説明する"
                selct(3) = "<! 4 Off ->臨時追加薬はなるべく使わず我慢するよう説明する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 92 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３９歳の女性。専業主婦。会社員である夫と１６歳の長男との３人暮らし。子宮頸癌（ステージⅣ）で化学療法を繰り返してきたが、効果がなく疼痛コントロール目的で入院となった。本人は治療しないなら家に帰ることを強く希望している。臥床している時間が多いが、排泄はベッドサイドのポータブルトイレを自力で利用可能である。"
                    fusen(3) = "<! 0 ->１週後、在宅療養を開始した。在宅療養支援診療所の医師が週１回、訪問看護師は日曜日以外毎日訪問することとなった。下腹部痛と膨満感に対して、フェンタニル貼付剤と臨時追加投薬の即効性オキシコドン塩酸塩水和物との内服で病状は安定している。訪問看護師の対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099093 Then
            ' PM 93: five options with On on 3 and 5, returning "35".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->臨死期は救急車を呼ぶよう説明する"
                selct(1) = "<! 2 Off ->長男への病状の説明は説明は控えるよう話す"
                selct(2) = "<! 3 On ->家族にできるケアを行っていくことを勧める"
                selct(3) = "<! 4 Off ->妻と死について話すのは控えるよう伝える"
                selct(4) = "<! 5 On ->死に至るまでの予想される妻の様子を夫に伝えておく"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 93 $Kot 35 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３９歳の女性。専業主婦。会社員である夫と１６歳の長男との３人暮らし。子宮頸癌（ステージⅣ）で化学療法を繰り返してきたが、効果がなく疼痛コントロール目的で入院となった。本人は治療しないなら家に帰ることを強く希望している。臥床している時間が多いが、排泄はベッドサイドのポータブルトイレを自力で利用可能である。"
                    fusen(3) = "<! 0 ->終末期が近づき医師から家族に病状が説明された。夫から「家で看取ってあげたいが、今後どうしたらいいかわからない」と相談があった。夫への対応で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099094 Then
            ' PM 94: four options; the third is On, giving "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->カルシウム"
                selct(1) = "<! 2 Off ->アルブミン"
                selct(2) = "<! 3 On ->アミラーゼ"
                selct(3) = "<! 4 Off ->α－フェトプロテイン"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 94 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４２歳の男性。会社員。２年前から単身赴任で働いている。朝食は食べず、昼食は社員食堂、夕食は惣菜や弁当を購入し自宅で食べている。週に１度は同僚と外食する。自宅での夕食時には焼酎をロックで２、３杯、就寝前にはウィスキーをロックで２杯程度飲む習慣がある。"
                    fusen(3) = "<! 0 ->同僚と飲食した翌朝、腹痛と嘔吐で目が覚めた。通常の二日酔いとは異なる強い心窩部痛があったため受診した。意識は清明で呼吸困難はない。急性膵炎と診断され入院することとなった。高値が予測される血液検査データはどれか。"
                End If
            End If
        ElseIf mm = 2099095 Then
            ' PM 95: On on options 2 and 3 yields "23".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->温罨法の実施"
                selct(1) = "<! 2 On ->水分出納の把握"
                selct(2) = "<! 3 On ->腸蠕動音の聴診"
                selct(3) = "<! 4 Off ->仰臥位安静の保持"
                selct(4) = "<! 5 Off ->モルヒネによる鎮痛効果の観察"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 95 $Kot 23 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４２歳の男性。会社員。２年前から単身赴任で働いている。朝食は食べず、昼食は社員食堂、夕食は惣菜や弁当を購入し自宅で食べている。週に１度は同僚と外食する。自宅での夕食時には焼酎をロックで２、３杯、就寝前にはウィスキーをロックで２杯程度飲む習慣がある。"
                    fusen(3) = "<! 0 ->入院時の看護で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099096 Then
            ' PM 96: option 1 is marked, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->低脂肪食とする"
                selct(1) = "<! 2 Off ->低蛋白食とする"
                selct(2) = "<! 3 Off ->体調によって服薬を調整する"
                selct(3) = "<! 4 Off ->週に１度は飲酒をしない日を設ける"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 96 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->４２歳の男性。会社員。２年前から単身赴任で働いている。朝食は食べず、昼食は社員食堂、夕食は惣菜や弁当を購入し自宅で食べている。週に１度は同僚と外食する。自宅での夕食時には焼酎をロックで２、３杯、就寝前にはウィスキーをロックで２杯程度飲む習慣がある。"
                    fusen(3) = "<! 0 ->入院後１０日、順調に回復し、薬物療法として蛋白分解酵素阻害薬が内服処方され退院することとなった。退院後の生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099097 Then
            ' PM 97: the second option carries On, giving "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->妻、子どもと一緒に病院のレストランで食事"
                selct(1) = "<! 2 On ->栄養補助飲料を凍らせたシャーベット"
                selct(2) = "<! 3 Off ->冷やしたイチゴ"
                selct(3) = "<! 4 Off ->経管栄養"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 97 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３６歳の男性。妻と２歳の娘との３人暮らし。急性骨髄性白血病の診断で、中心静脈カテーテルが挿入され、寛解導入療法が開始された。妻は入院時に「娘が自分のそばを離れたがらず、夫の付き添いができない」と話した。"
                    fusen(3) = "<! 0 ->化学療法開始後１０日。白血球５００/μl、血小板３０,０００/μl。悪心が続き食事摂取がほとんどできず、高カロリー輸液が開始された。妻は「病気に負けてしまう」と涙ぐみ、患者は「妻は子どものことで大変なので、私は早く退院できるようにしないと」と食事摂取に意欲を示している。この時期の食事の選択で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099098 Then
            ' PM 98: option 2 is On, returning "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->兄が免疫抑制薬を内服する"
                selct(1) = "<! 2 On ->全身麻酔下で骨髄液を採取する"
                selct(2) = "<! 3 Off ->骨髄液採取部位は翌日までドレーンを挿入する"
                selct(3) = "<! 4 Off ->兄の退院の目安は患者に生着が確認されるころである"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 98 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３６歳の男性。妻と２歳の娘との３人暮らし。急性骨髄性白血病の診断で、中心静脈カテーテルが挿入され、寛解導入療法が開始された。妻は入院時に「娘が自分のそばを離れたがらず、夫の付き添いができない」と話した。"
                    fusen(3) = "<! 0 ->３歳年上の兄とヒト白血球抗原〈HLA〉が適合したため、血縁者間骨髄移植が検討された。ドナーとなる兄への説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099099 Then
            ' PM 99: On in selct(3) gives "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->被害妄想"
                selct(1) = "<! 2 Off ->感情失禁"
                selct(2) = "<! 3 Off ->拘禁症状"
                selct(3) = "<! 4 On ->兄への申し訳なさ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 99 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３６歳の男性。妻と２歳の娘との３人暮らし。急性骨髄性白血病の診断で、中心静脈カテーテルが挿入され、寛解導入療法が開始された。妻は入院時に「娘が自分のそばを離れたがらず、夫の付き添いができない」と話した。"
                    fusen(3) = "<! 0 ->移植後６０日。患者は軽度の移植片対宿主病〈GVHD〉のため退院の見通しがたたずにいる。看護師が外出を促すと妻に付き添われて外出するが、すぐに病室に戻ってきてしまうことを繰り返している。ドナーの兄が面会に来て患者を励ますが、布団をかぶって顔を合わせずにいる。意思の疎通に問題はない。この患者の状態で最も考えられるのはどれか。"
                End If
            End If
        ElseIf mm = 2099100 Then
            ' PM 100: option 3 is marked, so the answer is "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->延べ床面積"
                selct(1) = "<! 2 Off ->調理台の高さ"
                selct(2) = "<! 3 On ->廊下の床の状態"
                selct(3) = "<! 4 Off ->玄関の間口の広さ"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 100 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８０歳の女性。自宅で長男との２人暮らし。明け方にトイレに行こうとして廊下でつまずき転倒し、左大腿骨頸部骨折と診断され内固定術を受けた。術後は順調に経過し、杖を使った歩行が安全にできるようになり１週後の自宅退院が決定した。下肢の筋力および認知機能の低下はない。"
                    fusen(3) = "<! 0 ->再転倒予防のために確認すべき自宅の情報で優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2099101 Then
            ' PM 101: the second option holds On, giving "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「絶対に転倒してはいけませんよ」"
                selct(1) = "<! 2 On ->「転びにくいような歩き方ができていますよ」"
                selct(2) = "<! 3 Off ->「骨折は治ったのだからもう安心して大丈夫ですよ」"
                selct(3) = "<! 4 Off ->「もうお年ですからなんでも息子さんに手伝って貰いましょう」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 101 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８０歳の女性。自宅で長男との２人暮らし。明け方にトイレに行こうとして廊下でつまずき転倒し、左大腿骨頸部骨折と診断され内固定術を受けた。術後は順調に経過し、杖を使った歩行が安全にできるようになり１週後の自宅退院が決定した。下肢の筋力および認知機能の低下はない。"
                    fusen(3) = "<! 0 ->杖歩行は順調に上達しているが、転倒したことを「息子に迷惑をかけた。転んだことを思い出すとおそろしくて胸がドキドキするし、また転ぶんじゃないかと思うと不安だ」と話す。本人への言葉かけで適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099102 Then
            ' PM 102: option 3 carries On, returning "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->必要なものをすべて母親の周りに置く"
                selct(1) = "<! 2 Off ->介護に慣れている息子がいつも歩行に付き添う"
                selct(2) = "<! 3 On ->安全に歩行できていることを息子に見てもらう"
                selct(3) = "<! 4 Off ->夜間はおむつを使用して転倒誘発の機会を低減する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 102 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８０歳の女性。自宅で長男との２人暮らし。明け方にトイレに行こうとして廊下でつまずき転倒し、左大腿骨頸部骨折と診断され内固定術を受けた。術後は順調に経過し、杖を使った歩行が安全にできるようになり１週後の自宅退院が決定した。下肢の筋力および認知機能の低下はない。"
                    fusen(3) = "<! 0 ->同居している息子は「もう一度転倒してしまったら大変なので、母が動くのは心配だ」と話す。息子への対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099103 Then
            ' PM 103: selct(0) is On, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->胸部の打診での過共鳴音"
                selct(1) = "<! 2 Off ->吸気と呼気との長さの比がほぼ２：１"
                selct(2) = "<! 3 Off ->右胸の下肺野付近の皮膚に皮下気腫"
                selct(3) = "<! 4 Off ->胸郭の前後径と左右径との比がほぼ１：２"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 103 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８８歳の男性。慢性閉塞性肺疾患〈COPD〉を長年患っている。他に慢性疾患の既往はなく日常生活動作はほぼ自立している。１週前から息苦しさが増強し、昨日から３８.０℃の発熱があって受診した。経皮的動脈血酸素飽和度〈SpO２〉８２％。動脈血ガス分析（room air）：PaO２５０Torr。胸部エックス線撮影の結果、右肺上葉に陰影を認め肺炎と診断された。"
                    fusen(3) = "<! 0 ->このときの所見でみられる可能性が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2099104 Then
            ' PM 104: option 4 is marked, giving "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->腹水"
                selct(1) = "<! 2 Off ->脱水症状"
                selct(2) = "<! 3 Off ->高血糖症状"
                selct(3) = "<! 4 On ->CO２ナルコーシス"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 104 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８８歳の男性。慢性閉塞性肺疾患〈COPD〉を長年患っている。他に慢性疾患の既往はなく日常生活動作はほぼ自立している。１週前から息苦しさが増強し、昨日から３８.０℃の発熱があって受診した。経皮的動脈血酸素飽和度〈SpO２〉８２％。動脈血ガス分析（room air）：PaO２５０Torr。胸部エックス線撮影の結果、右肺上葉に陰影を認め肺炎と診断された。"
                    fusen(3) = "<! 0 ->入院し、抗菌薬の点滴静脈内注射と酸素投与とが開始された。今後の発生に最も注意が必要なのはどれか。"
                End If
            End If
        ElseIf mm = 2099105 Then
            ' PM 105: On on the last two options returns "45".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->嚥下訓練"
                selct(1) = "<! 2 Off ->水分制限"
                selct(2) = "<! 3 Off ->毎日の散歩"
                selct(3) = "<! 4 On ->外出後の手洗い"
                selct(4) = "<! 5 On ->配食サービスの紹介"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 105 $Kot 45 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->８８歳の男性。慢性閉塞性肺疾患〈COPD〉を長年患っている。他に慢性疾患の既往はなく日常生活動作はほぼ自立している。１週前から息苦しさが増強し、昨日から３８.０℃の発熱があって受診した。経皮的動脈血酸素飽和度〈SpO２〉８２％。動脈血ガス分析（room air）：PaO２５０Torr。胸部エックス線撮影の結果、右肺上葉に陰影を認め肺炎と診断された。"
                    fusen(3) = "<! 0 ->その後順調に回復したため退院が決まった。患者はエレベーターのない公営住宅の４階に１人で暮らしており、近隣に家事を手伝ってくれる親戚や友人はいない。食事は不規則でインスタント食品ばかりである。退院指導で入れるべき内容はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099106 Then
            ' PM 106: option 2 is On, giving "2". The case text is split across fusen(2) and
            ' fusen(3), so the page shows it as two lines separated by <BR>.
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->意識レベルは視線が合うかどうかによって評価する"
                selct(1) = "<! 2 On ->経皮的動脈血酸素飽和度モニターを装着する"
                selct(2) = "<! 3 Off ->啼泣があればミルクを与える"
                selct(3) = "<! 4 Off ->体幹を抑制する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 106 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３か月の乳児。意識障害のため搬入された。母親は「昨日３０cmの高さのソファから転落したが普段と変わりない様子だった。今朝になって様子がおかしいので救急車を呼んだ」と看護師に話す。頭部CTを施行後、医師から「頭蓋内に出血箇所が複数あり、意識障害を起こしている。"
                    fusen(3) = "<! 0 ->このまま出血が広がるようなら手術の必要がある」と病状が説明された。"
                    fusen(4) = "<! 0 ->乳児はウトウトと眠っている状態である。対応で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099107 Then
            ' PM 107: option 1 carries On, so the answer is "1". Four question lines fill fusen(1)
            ' to fusen(4).
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->子どもの状態と母親の説明とに整合性がない"
                selct(1) = "<! 2 Off ->看護師が受傷した日を聞き間違えている"
                selct(2) = "<! 3 Off ->母親は受傷した日を勘違いしている"
                selct(3) = "<! 4 Off ->母親は子どもの病状を理解している"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 107 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３か月の乳児。意識障害のため搬入された。母親は「昨日３０cmの高さのソファから転落したが普段と変わりない様子だった。今朝になって様子がおかしいので救急車を呼んだ」と看護師に話す。頭部CTを施行後、医師から「頭蓋内に出血箇所が複数あり、意識障害を起こしている。"
                    fusen(3) = "<! 0 ->このまま出血が広がるようなら手術の必要がある」と病状が説明された。"
                    fusen(4) = "<! 0 ->医師からの説明直後に、看護師が「ソファから落ちたのは昨日だったんですよね」と母親に確認すると、母親は「本当は３日前です。この子はよく動くので寝返りをうって落ちたんです。子どもが目を覚ましたらなるべく早く連れて帰りたいんだけど」と落ち着かない様子で話した。この状況のアセスメントで最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099108 Then
            ' PM 108: On on options 1 and 3 gives "13".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->児への虐待の可能性があると児童相談所に通告する"
                selct(1) = "<! 2 Off ->母親に児への虐待を疑っていることを電話で伝える"
                selct(2) = "<! 3 On ->母親が面会に来たら育児環境について話し合う"
                selct(3) = "<! 4 Off ->電話をかけて母親を病院に呼び戻す"
                selct(4) = "<! 5 Off ->母親にDVシェルターを紹介する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 108 $Kot 13 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３か月の乳児。意識障害のため搬入された。母親は「昨日３０cmの高さのソファから転落したが普段と変わりない様子だった。今朝になって様子がおかしいので救急車を呼んだ」と看護師に話す。頭部CTを施行後、医師から「頭蓋内に出血箇所が複数あり、意識障害を起こしている。"
                    fusen(3) = "<! 0 ->このまま出血が広がるようなら手術の必要がある」と病状が説明された。"
                    fusen(4) = "<! 0 ->小児病棟に入院すると、母親は携帯電話を気にしながら「早く家に帰らないと夫にしかられる」と話し、看護師が病室を離れた間に「明日また来ます」というメモを残して帰宅してしまった。対応で適切なのはどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099109 Then
            ' PM 109: option 4 is marked, returning "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->腹囲"
                selct(1) = "<! 2 Off ->Hb値"
                selct(2) = "<! 3 Off ->排便状態"
                selct(3) = "<! 4 On ->尿ケトン体"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 109 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３２歳の初産婦。会社員。妊娠８週０日。身長１６０cm、体重５０kg（非妊時５３kg）。「食べると気持ちが悪くなるので、妊娠前のようには食事がとれない。３食をとるようにがんばっているが、よく食べられたと思ったときに限ってその後に吐いてしまう」と話す。"
                    fusen(3) = "<! 0 ->妊婦の訴えに対するアセスメントに必要な情報で優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2099110 Then
            ' PM 110: five options with only the first On, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->少量ずつ食べる"
                selct(1) = "<! 2 Off ->糖分を多くとる"
                selct(2) = "<! 3 Off ->水分摂取は控える"
                selct(3) = "<! 4 Off ->時間を決めて食べる"
                selct(4) = "<! 5 Off ->サプリメントをとる"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 110 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３２歳の初産婦。会社員。妊娠８週０日。身長１６０cm、体重５０kg（非妊時５３kg）。「食べると気持ちが悪くなるので、妊娠前のようには食事がとれない。３食をとるようにがんばっているが、よく食べられたと思ったときに限ってその後に吐いてしまう」と話す。"
                    fusen(3) = "<! 0 ->食事の摂取方法に関する説明で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099111 Then
            ' PM 111: option 2 carries On, giving "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->男性が父親としての役割を意識するのは出産後であることを説明する"
                selct(1) = "<! 2 On ->夫とともに出産準備教室に参加することを勧める"
                selct(2) = "<! 3 Off ->夫に家事を手伝うように看護師から伝える"
                selct(3) = "<! 4 Off ->夫の立会い分娩を提案する"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 111 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３２歳の初産婦。会社員。妊娠８週０日。身長１６０cm、体重５０kg（非妊時５３kg）。「食べると気持ちが悪くなるので、妊娠前のようには食事がとれない。３食をとるようにがんばっているが、よく食べられたと思ったときに限ってその後に吐いてしまう」と話す。"
                    fusen(3) = "<! 0 ->妊娠２０週０日。「気分はとても良いです。元気になったら、夫は家事をしてくれなくなって、私が妊娠しているのを忘れているかのようです。私もこのお腹に赤ちゃんがいるって、まだ信じられない感じがします」と話す。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099112 Then
            ' PM 112: On in selct(3) returns "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->早産である"
                selct(1) = "<! 2 Off ->早期破水である"
                selct(2) = "<! 3 Off ->分娩所要時間は１９時間３０分である"
                selct(3) = "<! 4 On ->分娩時出血量は正常範囲を逸脱している"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 112 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３５歳の初産婦。妊娠３８週０日。昨日午後８時に陣痛が開始し、本日の午前１時に入院した。午後１時に羊水流出感があり、診察で破水と子宮口全開大が確認された。午後３時３０分に児娩出、午後３時４５分に胎盤娩出となった。分娩時出血量は６００mlであった。"
                    fusen(3) = "<! 0 ->分娩経過のアセスメントで正しいのはどれか。"
                End If
            End If
        ElseIf mm = 2099113 Then
            ' PM 113: option 4 is On, so the answer is "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「授乳は休みましょう」"
                selct(1) = "<! 2 Off ->「乳房を温罨法しましょう」"
                selct(2) = "<! 3 Off ->「骨盤底筋体操をしましょう」"
                ' This option wraps a "<! ３ ->" segment inside its text. The leading "<! 4 On ->"
                ' marker still makes it option 4, and the inner segment is printed as is.
                selct(3) = "<! 4 On ->「" & "<! ３ ->" & "４時間ごとに排尿しましょう」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 113 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３５歳の初産婦。妊娠３８週０日。昨日午後８時に陣痛が開始し、本日の午前１時に入院した。午後１時に羊水流出感があり、診察で破水と子宮口全開大が確認された。午後３時３０分に児娩出、午後３時４５分に胎盤娩出となった。分娩時出血量は６００mlであった。"
                    fusen(3) = "<! 0 ->産褥１日。体温３７.１℃。脈拍６６/分。血圧１２０/７０mmHg。子宮底臍高、子宮収縮は輪状マッサージ後に良好、赤色悪露が中等度みられる。会陰縫合部痛があり、尿意ははっきりしない。乳房の緊満はなく、乳腺開口は左右とも４本程度である。褥婦への生活指導で適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099114 Then
            ' PM 114: options 2 and 5 carry On, giving "25". The last question sentence is split
            ' between fusen(3) and fusen(4), so a <BR> falls inside it on the page.
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->塩分摂取量は７ｇ未満/日とする"
                selct(1) = "<! 2 On ->鉄分を多く含む食品の摂取を勧める"
                selct(2) = "<! 3 Off ->緑茶や紅茶で十分な水分摂取を行う"
                selct(3) = "<! 4 Off ->脂肪エネルギー比率を２０％未満にする"
                selct(4) = "<! 5 On ->エネルギーの付加は４５０kcal/日程度とする"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 114 $Kot 25 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->３５歳の初産婦。妊娠３８週０日。昨日午後８時に陣痛が開始し、本日の午前１時に入院した。午後１時に羊水流出感があり、診察で破水と子宮口全開大が確認された。午後３時３０分に児娩出、午後３時４５分に胎盤娩出となった。分娩時出血量は６００mlであった。"
                    fusen(3) = "<! 0 ->産褥５日。体温３６.８℃。脈拍７０/分。血圧１２０/７２mmHg。子宮底臍下４横指、子宮収縮良好、赤褐色悪露少量。母乳分泌は良好である。Hb １０.６g/dl、Ht ３１%。食事指導で適切なのはどれか。２"
                    fusen(4) = "<! 0 ->つ選べ。"
                End If
            End If
        ElseIf mm = 2099115 Then
            ' PM 115: five options with only the second On, so the answer is "2".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->解離"
                selct(1) = "<! 2 On ->体感幻覚"
                selct(2) = "<! 3 Off ->心気妄想"
                selct(3) = "<! 4 Off ->被害妄想"
                selct(4) = "<! 5 Off ->思考奔逸"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 115 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->２０歳の男性。両親は５年前に事故で他界し、７３歳の祖母と２人暮らし。元来内気で友人も少ない。１年前から「心臓がとける」、「動くと心臓が変形して止まりそう」と言い、大学を中退し家に引きこもっている。家では１日中パソコンに向かい昼夜逆転となり、祖母が注意をするが聞き入れない。他県に住んでいた親戚がこのような状況に気付き、本人を連れて精神科病院を受診し、統合失調症と診断され任意入院となった。"
                    fusen(3) = "<! 0 ->みられる症状はどれか。"
                End If
            End If
        ElseIf mm = 2099116 Then
            ' PM 116: the third option is marked, returning "3".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->洗濯の指導"
                selct(1) = "<! 2 Off ->料理教室の勧め"
                selct(2) = "<! 3 On ->服薬自己管理に向けた支援"
                selct(3) = "<! 4 Off ->スポーツを中心とした活動療法の勧め"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 116 $Kot 3 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->２０歳の男性。両親は５年前に事故で他界し、７３歳の祖母と２人暮らし。元来内気で友人も少ない。１年前から「心臓がとける」、「動くと心臓が変形して止まりそう」と言い、大学を中退し家に引きこもっている。家では１日中パソコンに向かい昼夜逆転となり、祖母が注意をするが聞き入れない。他県に住んでいた親戚がこのような状況に気付き、本人を連れて精神科病院を受診し、統合失調症と診断され任意入院となった。"
                    fusen(3) = "<! 0 ->入院２か月、心臓に対する不安は継続しているものの症状はかなり軽減し、短時間の散歩もできるようになった。薬は看護師からその都度手渡されると拒否することなく服用している。病棟では１人で過ごすことが多く、誘われれば将棋やトランプに参加する。患者は１か月以内に自宅に退院したいと希望している。退院に向けて優先されるのはどれか。"
                End If
            End If
        ElseIf mm = 2099117 Then
            ' PM 117: On on options 2 and 5 gives "25".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->就労継続支援"
                selct(1) = "<! 2 On ->精神科デイケア"
                selct(2) = "<! 3 Off ->グループホーム"
                selct(3) = "<! 4 Off ->社会適応訓練事業"
                selct(4) = "<! 5 On ->ホームヘルプサービス"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 117 $Kot 25 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->２０歳の男性。両親は５年前に事故で他界し、７３歳の祖母と２人暮らし。元来内気で友人も少ない。１年前から「心臓がとける」、「動くと心臓が変形して止まりそう」と言い、大学を中退し家に引きこもっている。家では１日中パソコンに向かい昼夜逆転となり、祖母が注意をするが聞き入れない。他県に住んでいた親戚がこのような状況に気付き、本人を連れて精神科病院を受診し、統合失調症と診断され任意入院となった。"
                    fusen(3) = "<! 0 ->退院に際し、患者が健康管理について心配しているため訪問看護を利用することとなった。祖母は、入院前は患者の世話や家事一切を行っていたが、最近は変形性膝関節症のため患者の部屋がある２階への行き来や掃除が負担になっている。訪問看護以外で適切な社会資源はどれか。２つ選べ。"
                End If
            End If
        ElseIf mm = 2099118 Then
            ' PM 118: option 1 carries On, so the answer is "1".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 On ->頭部CT"
                selct(1) = "<! 2 Off ->腰椎穿刺"
                selct(2) = "<! 3 Off ->隔離室への保護"
                selct(3) = "<! 4 Off ->抗精神病薬の投与"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 118 $Kot 1 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。仕事柄、海外への出張が多い。元来責任感が強く、家庭や会社での信頼も厚かった。東南アジアから１０日前に帰国してから全身の倦怠感を訴えていた。本日、午後９時ごろ突然手の震えが出現し「昨年死んだはずの友人が部屋に来ている」と大声で叫びだしたため、家族に伴われて救急外来を受診した。体温３６.５℃。脈拍７２/分。血圧１２４/７６mmHg。眼球結膜に黄染が認められ、血液検査が実施された。"
                    fusen(3) = "<! 0 ->診察室ではうつろな表情で落ち着きがない様子であるが、興奮することはない。外来での対応で最も優先度が高いのはどれか。"
                End If
            End If
        ElseIf mm = 2099119 Then
            ' PM 119: option 4 is On, giving "4".
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->「安静が必要なので、静かにしていて下さい」"
                selct(1) = "<! 2 Off ->「あなたが命を狙われているはずがありません」"
                selct(2) = "<! 3 Off ->「そうですね。窓の外に隠れている人がいるかもしれませんね」"
                selct(3) = "<! 4 On ->「もしそのようなことがあっても、私達がいますから安心して下さい」"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 119 $Kot 4 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。仕事柄、海外への出張が多い。元来責任感が強く、家庭や会社での信頼も厚かった。東南アジアから１０日前に帰国してから全身の倦怠感を訴えていた。本日、午後９時ごろ突然手の震えが出現し「昨年死んだはずの友人が部屋に来ている」と大声で叫びだしたため、家族に伴われて救急外来を受診した。体温３６.５℃。脈拍７２/分。血圧１２４/７６mmHg。眼球結膜に黄染が認められ、血液検査が実施された。"
                    fusen(3) = "<! 0 ->患者は看護師に「自分は命を狙われている。助けてくれ」と話し始めた。対応で最も適切なのはどれか。"
                End If
            End If
        ElseIf mm = 2099120 Then
            ' PM 120, the last entry: option 2 is On, returning "2". The question ends in
            ' fusen(4), after a lab-value line with joined segments in fusen(3).
            daimon = "状況設定問題"
            If com <> 2 Then
                selct(0) = "<! 1 Off ->統合失調症"
                selct(1) = "<! 2 On ->症状精神病"
                selct(2) = "<! 3 Off ->パニック障害"
                selct(3) = "<! 4 Off ->身体表現性障害"
                If com <> 3 Then
                    fusen(0) = "<! $Da 99 $pm $mon 120 $Kot 2 ->"
                    fusen(1) = "<! 0 ->次の文を読み、問いに答えよ。"
                    fusen(2) = "<! 0 ->６２歳の男性。仕事柄、海外への出張が多い。元来責任感が強く、家庭や会社での信頼も厚かった。東南アジアから１０日前に帰国してから全身の倦怠感を訴えていた。本日、午後９時ごろ突然手の震えが出現し「昨年死んだはずの友人が部屋に来ている」と大声で叫びだしたため、家族に伴われて救急外来を受診した。体温３６.５℃。脈拍７２/分。血圧１２４/７６mmHg。眼球結膜に黄染が認められ、血液検査が実施された。"
                    fusen(3) = "<! 0 ->血液検査で、総ビリルビン" & "<! ３ ->" & "６mg/dl、直接ビリルビン" & "<! ２ ->" & "０mg/dl、AST〈GOT〉３,５００IU/l、ALT〈GPT〉４,２００IU/l、ALP４７０IU/l、プロトロンビン活性〈PT%〉３５％（基準８０～１２０）が認められた。"
                    fusen(4) = "<! 0 ->最も考えられるのはどれか。"
                End If
            End If
        End If
        ' This label is the final result for com = 2. For every other com it is replaced below,
        ' and daimon itself is reused for the page.
        Ret_data = daimon


        ' Both the answer and the page depend on the options, which were only filled when com was
        ' not 2.
        If com <> 2 Then
            ' ans collects one digit per option that matches the current marker, appended in slot
            ' order 1 to 5.
            Dim ans As String = ""
            ' The first pass looks for "On". A second pass with "oNOr" runs only when the first
            ' found nothing.
            mondai = "On"
            ' The loop runs at most twice. It exits after the first pass if any digit was found,
            ' and always exits after the second.
            Do
                ' InStr returns the 1-based position of the marker text or 0. Any occurrence
                ' counts, so the letters anywhere in the option string, not only in the leading
                ' marker, would select it.
                cnt = InStr(selct(0), mondai)
                If cnt > 0 Then
                    ans = ans & "1"
                End If
                ' Each slot is checked independently, so several marked options each add their
                ' digit, e.g. On in slots 1 and 3 gives "24".
                cnt = InStr(selct(1), mondai)
                If cnt > 0 Then
                    ans = ans & "2"
                End If
                cnt = InStr(selct(2), mondai)
                If cnt > 0 Then
                    ans = ans & "3"
                End If
                cnt = InStr(selct(3), mondai)
                If cnt > 0 Then
                    ans = ans & "4"
                End If
                ' For four-option questions selct(4) is still "", so InStr returns 0 and no "5" is
                ' added.
                cnt = InStr(selct(4), mondai)
                If cnt > 0 Then
                    ans = ans & "5"
                End If
                ' After the second pass, "Or" is appended even when no digit matched. An unmatched
                ' mm therefore returns exactly "Or".
                If mondai = "oNOr" Then
                    ans = ans & "Or"
                    Exit Do
                ElseIf ans <> "" Then
                    Exit Do
                End If
                ' Switching markers happens only when the first pass produced nothing.
                mondai = "oNOr"
            Loop
            ' For com = 3 these digits are the final result, because the page step below is
            ' skipped.
            Ret_data = ans
            ' The answer is also stored in Siken_Kotae, which is not a local of this function, so
            ' it keeps this value after the call returns.
            Siken_Kotae = ans
            ' Only com values other than 2 and 3 reach the page builder, since fusen was left
            ' empty for 3.
            If com <> 3 Then
                ' The tag line from fusen(0) comes first, followed by a line break, before the
                ' <html> tag, so any consumer of the page sees it as the first line.
                daimon = fusen(0) & vbCrLf
                ' Every "@" in these fixed lines stands for a double quote and is turned into one
                ' at the end.
                daimon = daimon & "<html><head><title></title></head><body>" & vbCrLf
                daimon = daimon & "<font face=@ＭＳ ゴシック@ size=4><B><p class=MsoNormal>" & vbCrLf
                ' The style block sets 150% line height for the body.
                daimon = daimon & "<style type=@text/css@> <!-- body {line-height : 150% ; } --></style>" & vbCrLf
                ' Question lines are taken from slot 1 up to the first empty slot, at most slot 5.
                ' A question using fusen(1) to fusen(4) produces four lines.
                For cnt = 1 To 5
                    If fusen(cnt) = "" Then
                        Exit For
                    End If
                    ' Each line is prefixed by a full-width space and followed by a <BR>.
                    daimon = daimon & "　" & fusen(cnt) & vbCrLf
                    daimon = daimon & "<BR>" & vbCrLf
                Next
                ' The layout is chosen from the first option only. If it holds the "$oi" image
                ' placeholder, every option gets the numbered image layout; otherwise a plain
                ' ordered list is used.
                cnt = InStr(selct(0), "$oi")
                If cnt = 0 Then
                    ' The <ol> numbers the items itself. The option text is written with its "<! n
                    ' On/Off ->" marker still in place.
                    daimon = daimon & "<ol>" & vbCrLf
                    ' The loop stops at the first empty option, which is slot 4 for four-option
                    ' questions and slot 5 for five-option ones.
                    For cnt = 0 To 5
                        If selct(cnt) = "" Then
                            Exit For
                        End If
                        daimon = daimon & "<li>　" & selct(cnt) & vbCrLf
                    Next
                    daimon = daimon & "</ol>" & vbCrLf
                Else
                    ' Image layout: a break, then for each option a number line and the image on
                    ' its own block.
                    daimon = daimon & "<BR>" & vbCrLf
                    For cnt = 0 To 5
                        If selct(cnt) = "" Then
                            Exit For
                        End If
                        ' Mid$ takes character cnt+1 of "12345", so cnt = 2 gives "3". cnt is a
                        ' Long where Mid$ expects an Integer; Option Strict Off allows that
                        ' implicit narrowing.
                        daimon = daimon & Mid$("12345", cnt + 1, 1) & ".　<BR>" & vbCrLf
                        ' clear="all" makes the next number start below the image instead of
                        ' beside it.
                        daimon = daimon & selct(cnt) & " <BR clear=@all@><BR>" & vbCrLf
                    Next
                End If
                daimon = daimon & "<BR>　" & vbCrLf
                daimon = daimon & "</p></B></font></body></html>" & vbCrLf
                ' "$oi" is replaced before "@", so any "@" inside DataPath would also become a
                ' quote in the next step.
                daimon = Replace(daimon, "$oi", DataPath)
                ' Every "@" on the page becomes a double quote, including any that appear in
                ' question or option text, not just those in the fixed tags.
                daimon = Replace(daimon, "@", """")
                ' For com values other than 2 and 3 the full page is the return value.
                Ret_data = daimon
                ' The page is also stored in Siken_naiyo, a non-local, so it remains available
                ' after the call.
                Siken_naiyo = daimon
            End If
        End If

        ' Returns the label for com = 2, the answer digits for com = 3, and the HTML page for any
        ' other com.
        c_099_kango_kokusi = Ret_data
    End Function
End Module
