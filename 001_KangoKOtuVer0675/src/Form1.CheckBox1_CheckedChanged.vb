' Builds the question-selection lists behind a form whenever one of four check boxes changes
' state. The handler first flips which of two group boxes is shown, then fills the lists once,
' guarded by the size of Ch_0. It walks fixed ranges of numeric codes, asks c_03_kaigo for each
' code's grouping label, and records runs of codes per label in Ch_0, one slot group per label. It
' also adds one entry per newly seen label to ListBox2, one entry per round or year to ListBox3,
' and a matching three-slot record to LBc_03. Which ranges are walked is chosen by the ID_Name and
' ID_pr values set at the top.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '*** チェック・ボックスのチェック状態が変わった時に実行されるプロシージャ ***
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox5.CheckedChanged

        ' i serves three purposes in turn: the array bound read by UBound, the loop counter over
        ' codes as large as 2099120 (which is why it is Long), and the index of the next LBc_03
        ' triple.
        Dim i As Long
        ' LBTit is the text written into the third slot of every LBc_03 triple, and it also
        ' follows ChParm1 when the KS branch switches between "On" and "Ro".
        Dim LBTit As String
        ' LBBefTit first holds the "$l"-prefixed key searched for in Ch_0, then is reused to hold
        ' the text of dcnt for the ListBox2 entry.
        Dim LBBefTit As String


        ' Each group of four assignments overwrites the one before, so only the final group
        ' decides the values that reach the Select Case below.
        ID_pr = KH_Otu_ID
        ID_Name = "KS"
        ID_Ver = "Ver0.508"
        ID_Siki = "Otu"

        ID_pr = KH_Otu_ID
        ID_Name = "KH"
        ID_Ver = "Ver0.600"
        ID_Siki = "Otu"

        ID_pr = KH_Otu_ID
        ID_Name = "KS"
        ID_Ver = "Ver0.600"
        ID_Siki = "Otu"

        ID_pr = KN_Otu_ID
        ID_Name = "KN"
        ID_Ver = "Ver0.600"
        ID_Siki = "Otu"

        ID_pr = Ks_Otu_ID
        ID_Name = "KS"
        ID_Ver = "Ver0.670"
        ID_Siki = "Otu"

        ' These are the values in force from here on: ID_Name "KN" makes the first Case of the
        ' Select Case below match, so the KN ranges are the ones walked.
        ID_pr = KN_Otu_ID
        ID_Name = "KN"
        ID_Ver = "Ver0.675"
        ID_Siki = "Otu"

        ' Only CheckBox1 decides this, whichever of the four handled boxes raised the event, so
        ' exactly one of GroupBox1 and GroupBox3 is visible afterwards.
        If CheckBox1.Checked = True Then
            GroupBox1.Visible = True
            GroupBox3.Visible = False
        Else
            GroupBox3.Visible = True
            GroupBox1.Visible = False

        End If

        '********** 画面表示 ***********

        '******* 両方表示する時は下記を使う ************
        i = UBound(Ch_0)
        ' Ch_0 grows by three slots every time a new label is stored, so once a build has stored
        ' any label its upper bound is above zero. A later check change then skips the whole build
        ' and does not append the list entries a second time.
        If i <= 0 Then
            ' Ch_Cm is the label returned for the current code, and LBTitB is the label of the
            ' previous code, used to detect where a run of equal labels starts.
            Dim Ch_Cm, LBTitB As String
            ' ReTrn keeps its value from one loop pass to the next. The Else branches below depend
            ' on it still indexing the current label's slot, and dcnt numbers the labels first
            ' created within the current round or year.
            Dim dcnt, ReTrn As Long
            Dim ChParm1 As String

            ' LBTitB starts empty, so the first code whose label is not empty opens a new run.
            LBTitB = ""
            Ch_Cm = ""

            ' Select Case True runs the first Case whose expression is True, in written order. If
            ' none holds, nothing is built and the lists stay as they were.
            Select Case True

                ' In the KN branch each round has two code ranges, one starting with 1 and one
                ' starting with 2, followed by its own round number and a three-digit serial, for
                ' example 1099001 and 2099001 for round 99.
                Case ID_Name = "KN"

                    Nendo = 1 ' 1:先頭の年度　2:２番目の年度
                    Nendo_Size = 3  '年度の可変行数　（１〜３）
                    ' In this branch ChParm1 and LBTit stay "＊" and "On" for all five rounds.
                    ChParm1 = "＊"
                    LBTit = "On"

                    ' dcnt restarts at zero per round, so the "@n" numbers in ListBox2 count only
                    ' the labels first seen in that round. Labels already stored by an earlier
                    ' round are found by the search and get no new entry.
                    LBTitB = ""
                    dcnt = 0

                    ' This covers 120 codes, 1099001 to 1099120. The string returned by c_03_kaigo
                    ' for each code is treated as its grouping label.
                    For i = 1099001 To 1099120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        ' Only the previous code's label is compared. A label that comes back
                        ' after a different one starts a new run, and the search below then finds
                        ' the slot it already has.
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ' Array.IndexOf needs an exact match of the "$l" key and returns -1
                            ' when it is absent. Existing slots, including ones made in earlier
                            ' rounds, are therefore reused, so each distinct label owns one slot
                            ' group in Ch_0.
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ' The new label takes over the current last element and two more
                                ' are added, plus one spare. Example: with Ch_0 holding only index
                                ' 0, ReTrn is 0 and the array grows to 0..3, giving label at 0,
                                ' code list at 1, "On" at 2, and a free last slot 3 that the next
                                ' new label will take (3..6).
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                ' Str puts a leading space before a non-negative number, so dcnt 0
                                ' becomes " 0" and the entry ends in "@ 0".
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ' ListBox2 gains one entry per newly created label, in the order
                                ' labels are first met, always with the "＊" prefix and ";$On"
                                ' whatever the branch or ID.
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                ' The slot after the code list always holds "On" here, in every
                                ' branch, independent of LBTit.
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            ' A new run writes the round marker before the first code. For
                            ' example, label X first met at 1099001 gives Ch_0(ReTrn + 1) = " #
                            ' $q099$m  1099001$n " (Str adds the extra space).
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q099$m " & Str(i) & "$n "
                            ' Remembering the label makes the following codes with the same label
                            ' take the Else branch.
                            LBTitB = Ch_Cm
                        Else
                            ' This continues the run without a marker, which relies on ReTrn being
                            ' unchanged since the run started. For example, 1099002 with the same
                            ' label appends " 1099002$n ".
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' LBTitB and dcnt are not reset between the two ranges of one round. If
                    ' 2099001 has the same label as 1099120, its code is appended to the open run
                    ' without a new " # $q099$m" marker.
                    For i = 2099001 To 2099120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            ' Runs from the second range carry the same $q099$m marker as the
                            ' first, so both ranges of a round merge under one round token inside
                            ' each label's list.
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q099$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' Starting from -1 makes the ReDim Preserve size LBc_03 to exactly indexes
                    ' 0..2, dropping any earlier contents past index 2. The first triple of this
                    ' build is then written at 0, 1 and 2.
                    i = -1
                    ' ListBox3 gets one entry per round, and its ";$q099$m" suffix matches the
                    ' marker written into Ch_0 for that round.
                    ListBox3.Items.Add("＊第９９回　　　　           ;$q099$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    ' Each LBc_03 record is three slots: ChParm1 plus the round title and token,
                    ' an empty string, then LBTit. For round 99 this gives "＊第９９回 ... ;$q099$m",
                    ' "", "On".
                    LBc_03(i) = ChParm1 + "第９９回           ;$q099$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    ' Round 98 reuses the same procedure with its own marker. The run-tracking
                    ' label is cleared so the first code of the round always opens a new run.
                    LBTitB = ""
                    dcnt = 0
                    ' These are the 120 codes 1098001 to 1098120, and the paired range below is
                    ' 2098001 to 2098120.
                    For i = 1098001 To 1098120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            ' The $q098$m marker here must match the ListBox3 and LBc_03 suffix
                            ' written after both loops.
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q098$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' As in round 99, the label of the last code in the first range carries over,
                    ' so a matching first label here extends that run.
                    For i = 2098001 To 2098120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q098$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' From the second round on, i starts at the current upper bound, so triples
                    ' are appended. For example, with UBound 2 the array grows to 0..5, i becomes
                    ' 3, and slots 3, 4 and 5 are filled.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第９８回　　　　           ;$q098$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第９８回           ;$q098$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    LBTitB = ""
                    dcnt = 0
                    ' Round 97's ranges are uneven: 150 codes here, 1097001 to 1097150, and 90 in
                    ' the paired range 2097001 to 2097090.
                    For i = 1097001 To 1097150
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q097$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This is the second range of round 97, 90 codes, still under the $q097$m
                    ' marker.
                    For i = 2097001 To 2097090
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q097$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends round 97's triple after round 98's, keeping LBc_03 in the same
                    ' order as the ListBox3 entries.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第９７回　　　　           ;$q097$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第９７回           ;$q097$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    ' Round 96 has the same 150 and 90 split as round 97.
                    LBTitB = ""
                    dcnt = 0
                    For i = 1096001 To 1096150
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q096$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This is the second range of round 96, 2096001 to 2096090.
                    For i = 2096001 To 2096090
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q096$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends round 96's triple and its ListBox3 entry.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第９６回　　　　           ;$q096$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第９６回           ;$q096$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    ' Round 95, the last in this branch, again covers 150 codes then 90.
                    LBTitB = ""
                    dcnt = 0
                    For i = 1095001 To 1095150
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"
                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q095$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i


                    ' This is the second range of round 95, 2095001 to 2095090.
                    For i = 2095001 To 2095090
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $q095$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' After this, LBc_03 holds five triples, 15 slots in all, one per round from
                    ' 99 down to 95, matching the five ListBox3 entries.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第９５回　　　　           ;$q095$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第９５回           ;$q095$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                    ' ListBox4 is made visible and filled only in this branch, and it holds two
                    ' fixed entries whose tokens use the same "$q...m" form as the round tokens.
                    ListBox4.Visible = True
                    ListBox4.Items.Add("＊午　　前　　　           ;$q1000000m") 'JKSでは午前と午後は各21,22回のみにあるが、考慮せず
                    ListBox4.Items.Add("＊午　　後　　　           ;$q2000000m")
                    ' Tag is set to 3 for this branch, and no other branch in this handler sets
                    ' it.
                    ListBox4.Tag = 3

                ' This matches when ID_Name is "KH", or when ID_Name is not "KS" and ID_pr equals
                ' KH_Hei_ID or KH_Otu_ID. Because Select Case tests in order, a "KN" name never
                ' reaches it.
                Case ID_Name = "KH", ID_Name <> "KS" AndAlso (ID_pr = KH_Hei_ID OrElse ID_pr = KH_Otu_ID)

                    Nendo = 1 ' 1:先頭の年度　2:２番目の年度
                    Nendo_Size = 3  '年度の可変行数　（１〜３）

                    ChParm1 = "＊"
                    LBTit = "On"

                    ' This branch walks five years, 22 down to 18, each as a single range of 120
                    ' codes: yynn001 to yynn120, for example 22001 to 22120.
                    LBTitB = ""
                    dcnt = 0

                    For i = 22001 To 22120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            ' Runs in this branch are marked with "$y22$m"-style year tokens
                            ' instead of the "$q...m" round tokens of the KN branch.
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y22$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' As in the KN branch, the first year resets LBc_03 to exactly three slots
                    ' before writing its triple.
                    i = -1
                    ListBox3.Items.Add("＊第２２回　　　　           ;$y22$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第２２回           ;$y22$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    LBTitB = ""
                    dcnt = 0
                    ' Year 21 covers codes 21001 to 21120. LBTitB and dcnt were reset just above,
                    ' so numbering restarts for labels new to this year.
                    For i = 21001 To 21120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            ' A new run here starts with the " # $y21$m" marker, which ties its
                            ' codes to the ListBox3 entry added after the loop.
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y21$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends year 21's triple at the current end of LBc_03, following year
                    ' 22's.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第２１回　　　　           ;$y21$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第２１回           ;$y21$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    LBTitB = ""
                    LBTitB = ""
                    dcnt = 0
                    ' Year 20 covers codes 20001 to 20120.
                    For i = 20001 To 20120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y20$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends year 20's triple and its ListBox3 entry.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第２０回　　　　           ;$y20$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第２０回           ;$y20$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                    LBTitB = ""
                    dcnt = 0
                    ' Year 19 covers codes 19001 to 19120.
                    For i = 19001 To 19120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y19$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends year 19's triple and its ListBox3 entry.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第１９回　　　　           ;$y19$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第１９回           ;$y19$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    LBTitB = ""
                    dcnt = 0
                    ' Year 18 covers codes 18001 to 18120, the last range in this branch.
                    For i = 18001 To 18120
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y18$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' After this, LBc_03 holds five triples, one per year from 22 down to 18, in
                    ' the same order as ListBox3.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add("＊第１８回　　　　           ;$y18$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "第１８回           ;$y18$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                ' This matches when ID_Name is "KS" or ID_pr equals Ks_Hei_ID or Ks_Otu_ID, but
                ' only if neither earlier Case matched first.
                Case ID_Name = "KS", ID_pr = Ks_Hei_ID, ID_pr = Ks_Otu_ID

                    Nendo = 1 ' 1:先頭の年度　2:２番目の年度
                    Nendo_Size = 3  '年度の可変行数　（１〜３）

                    ChParm1 = "＊"
                    LBTit = "On"

                    LBTitB = ""
                    dcnt = 0

                    ' This branch walks eight fiscal years, 2010 down to 2003, each as 60 codes:
                    ' 1yy001 to 1yy060, for example 110001 to 110060 for 2010.
                    For i = 110001 To 110060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm <> LBTitB Then

                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)

                            If (ReTrn < 0) Then

                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If


                            ' Runs are marked with four-digit year tokens such as " # $y2010$m".
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2010$m " & Str(i) & "$n "
                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If

                    Next i

                    ' The first year resets LBc_03 to three slots, as in the other branches.
                    i = -1
                    ' Unlike the other branches, the ListBox3 text here is built from ChParm1, so
                    ' a prefix change below also changes the ListBox3 entries.
                    ListBox3.Items.Add(ChParm1 + "２０１０年度(暫定) 　           ;$y2010$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２０１０年度(暫定)　           ;$y2010$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                    LBTitB = ""
                    dcnt = 0
                    ' Year 2009 covers codes 109001 to 109060.
                    For i = 109001 To 109060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm = "?" Then
                            Ch_Cm = Ch_Cm
                        End If
                        If Ch_Cm <> LBTitB Then
                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)
                            If (ReTrn < 0) Then
                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If
                            ' The marker is written after the slot lookup, so reused and newly
                            ' created slots get it in the same way.
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2009$m " & Str(i) & "$n "

                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends the 2009 triple, still with the "＊" prefix and "On" trailer.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add(ChParm1 + "２００９年度　　　　           ;$y2009$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２００９年度　　　　           ;$y2009$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                    ' From 2008 on, the prefix and trailer depend on ID_pr: Ks_Otu_ID keeps "＊"
                    ' and "On", Ks_Hei_ID switches to "__" and "Ro", and any other ID keeps
                    ' whatever was set before. Only ListBox3 and LBc_03 pick this up, because
                    ' ListBox2 and the third Ch_0 slot are written with fixed text.
                    If ID_pr = Ks_Otu_ID Then
                        ChParm1 = "＊"
                        LBTit = "On"
                    End If

                    If ID_pr = Ks_Hei_ID Then
                        ChParm1 = "__"
                        LBTit = "Ro"
                    End If

                    LBTitB = ""
                    dcnt = 0
                    ' Year 2008 covers codes 108001 to 108060.
                    For i = 108001 To 108060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm = "?" Then
                            Ch_Cm = Ch_Cm
                        End If
                        If Ch_Cm <> LBTitB Then
                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)
                            If (ReTrn < 0) Then
                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If
                            ' The year marker is the same whichever prefix is in force.
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2008$m " & Str(i) & "$n "

                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i
                    ' For Ks_Hei_ID this triple is "__２００８年度 ... ;$y2008$m", "", "Ro".
                    i = UBound(LBc_03)
                    ListBox3.Items.Add(ChParm1 + "２００８年度　　　　           ;$y2008$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２００８年度　　　　           ;$y2008$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                    ' This repeats the same ID test. The values would persist anyway, since
                    ' nothing between changes them.
                    If ID_pr = Ks_Otu_ID Then
                        ChParm1 = "＊"
                        LBTit = "On"
                    End If

                    If ID_pr = Ks_Hei_ID Then
                        ChParm1 = "__"
                        LBTit = "Ro"
                    End If

                    LBTitB = ""
                    dcnt = 0
                    ' Year 2007 covers codes 107001 to 107060.
                    For i = 107001 To 107060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm = "?" Then
                            Ch_Cm = Ch_Cm
                        End If
                        If Ch_Cm <> LBTitB Then
                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)
                            If (ReTrn < 0) Then
                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2007$m " & Str(i) & "$n "

                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends the 2007 triple using the prefix chosen above.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add(ChParm1 + "２００７年度　　　　           ;$y2007$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２００７年度　　　　           ;$y2007$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    ' From here on, no further ID test is made, so 2006 down to 2003 keep the
                    ' prefix and trailer chosen for 2007.
                    LBTitB = ""
                    dcnt = 0
                    ' Year 2006 covers codes 106001 to 106060.
                    For i = 106001 To 106060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm = "?" Then
                            Ch_Cm = Ch_Cm
                        End If
                        If Ch_Cm <> LBTitB Then
                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)
                            If (ReTrn < 0) Then
                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2006$m " & Str(i) & "$n "

                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends the 2006 triple and its ListBox3 entry.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add(ChParm1 + "２００６年度　　　　           ;$y2006$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２００６年度　　　　           ;$y2006$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                    LBTitB = ""
                    dcnt = 0
                    ' Year 2005 covers codes 105001 to 105060.
                    For i = 105001 To 105060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm = "?" Then
                            Ch_Cm = Ch_Cm
                        End If
                        If Ch_Cm <> LBTitB Then
                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)
                            If (ReTrn < 0) Then
                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2005$m " & Str(i) & "$n "

                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends the 2005 triple and its ListBox3 entry.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add(ChParm1 + "２００５年度　　　　           ;$y2005$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２００５年度　　　　           ;$y2005$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

                    LBTitB = ""
                    dcnt = 0
                    ' Year 2004 covers codes 104001 to 104060.
                    For i = 104001 To 104060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm = "?" Then
                            Ch_Cm = Ch_Cm
                        End If
                        If Ch_Cm <> LBTitB Then
                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)
                            If (ReTrn < 0) Then
                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2004$m " & Str(i) & "$n "

                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' This appends the 2004 triple and its ListBox3 entry.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add(ChParm1 + "２００４年度　　　　           ;$y2004$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２００４年度　　　　           ;$y2004$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit


                    LBTitB = ""
                    dcnt = 0
                    ' Year 2003 covers codes 103001 to 103060, the last range in this branch.
                    For i = 103001 To 103060
                        Ch_Cm = c_03_kaigo(2, i, "")
                        If Ch_Cm = "?" Then
                            Ch_Cm = Ch_Cm
                        End If
                        If Ch_Cm <> LBTitB Then
                            LBBefTit = "$l" & Ch_Cm
                            ReTrn = Array.IndexOf(Ch_0, LBBefTit)
                            If (ReTrn < 0) Then
                                'CH_0型は　最後の3行は制御文字であると想定するので
                                '６０回は　＊第60回～、空白、Ro/Onを制御文字と想定
                                ReTrn = UBound(Ch_0)
                                ReDim Preserve Ch_0(ReTrn + 3)
                                Ch_0(ReTrn + 1) = ""
                                Ch_0(ReTrn) = "$l" & Ch_Cm & ""
                                LBBefTit = Str(dcnt)
                                dcnt = dcnt + 1
                                ListBox2.Items.Add("＊" & Ch_Cm & "                              ;$On @" & LBBefTit)
                                Ch_0(ReTrn + 1 + 1) = "On"

                            End If
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + " # $y2003$m " & Str(i) & "$n "

                            LBTitB = Ch_Cm
                        Else
                            Ch_0(ReTrn + 1) = Ch_0(ReTrn + 1) + Str(i) & "$n "
                        End If
                    Next i

                    ' After this, LBc_03 holds eight triples, 24 slots, one per year from 2010
                    ' down to 2003, matching the eight ListBox3 entries.
                    i = UBound(LBc_03)
                    ListBox3.Items.Add(ChParm1 + "２００３年度　　　　           ;$y2003$m")
                    ReDim Preserve LBc_03(i + 3)
                    i = i + 1
                    LBc_03(i) = ChParm1 + "２００３年度　　　　           ;$y2003$m"
                    LBc_03(i + 1) = ""
                    LBc_03(i + 2) = LBTit

            End Select


        End If

    End Sub

End Class
