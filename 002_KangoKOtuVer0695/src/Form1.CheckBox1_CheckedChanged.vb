' Fills the form's category lists the first time one of four check boxes changes, and on every
' change switches which of two group boxes is visible. The handler first sets the shared ID
' fields. Then, only while Ch_0 still has an upper bound of 0 or less, it walks numbered code
' ranges one year or round at a time and asks c_m_01_kaigo.c_03_kaigo for each code's label. Runs
' of codes with the same label are gathered under that label. Each new label becomes a three-slot
' record in Ch_0 and a line in ListBox2, and each year or round becomes a line in ListBox3 and a
' three-slot record in LBc_03. One of three fill paths is chosen by labelled GoTo, and all of them
' end at flw2, so once Ch_0 has grown a later change only toggles the group boxes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Wired to CheckBox1, 2, 3 and 5, so toggling any of them runs the same visibility switch and,
    ''' while the lists are still unfilled, the same one-time fill; sender and e are never read, so
    ''' the switch depends only on CheckBox1's state.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox5.CheckedChanged
        ' 項目番号 , 何会用
        Dim Code_off1 As Long, Code_num As Long, No_wk As Long, sNo_wk As String
        ' sdedt is the prefix and Code_on the flag written into each LBc_03 record; Edt_wk keeps
        ' the previous code's label so that a run of equal labels skips the Ch_0 search.
        Dim sdedt As String, Edt_wk As String, Code_on As String
        ' Edt_fo is the label returned for the current code, and Code_fo is that label with "$l"
        ' in front, the exact key searched for in Ch_0.
        Dim Edt_fo As String, Code_fo As String

        ' Each of the following groups overwrites ID_pr, ID_Name, ID_Ver and ID_Siki, so only the
        ' final group (KN_Otu_ID, "KN", "Ver0.695", "Otu") is in effect for the branching below
        ' and for whatever reads these fields after the handler returns.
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


        ID_pr = KN_Otu_ID
        ID_Name = "KN"
        ID_Ver = "Ver0.675"
        ID_Siki = "Otu"


        ' This final group is the one that counts: ID_Name "KN" sends the fill to flw3.
        ID_pr = KN_Otu_ID
        ID_Name = "KN"
        ID_Ver = "Ver0.695"
        ID_Siki = "Otu"

        ' 大区分
        If CheckBox1.Checked = True Then
            ' When CheckBox1 is checked, only GroupBox1 is shown; in every other case, including a
            ' change raised by CheckBox2, 3 or 5, only GroupBox3 is shown. Both branches set both
            ' boxes, so after any call exactly one of the two is visible.
            GroupBox1.Visible = True
            GroupBox3.Visible = False
        Else
            GroupBox3.Visible = True
            GroupBox1.Visible = False
        End If

        ' 中区分 年度
        Code_num = UBound(Ch_0)
        If Code_num <= 0 Then

            ' Both are blanked so that the first code of a block differs from Edt_wk and triggers
            ' a lookup; each block resets Edt_wk again before its loop.
            Edt_wk = ""
            Edt_fo = ""


            ' ﾌﾛｰ修正部
            If ID_Name = "KN" Then
                GoTo flw3
            ElseIf ID_Name = "KH" Then
                GoTo flw1
            ElseIf ID_Name = "KS" Then
                GoTo flw0
            Else
                If ID_pr = KH_Hei_ID Then
                    GoTo flw1
                End If
                If ID_pr = KH_Otu_ID Then
                    GoTo flw1
                End If
                If ID_pr = Ks_Hei_ID Then
                    GoTo flw0
                End If
                If ID_pr <> Ks_Otu_ID Then
                    GoTo flw2
                End If
            End If
' Year-based fill: eight blocks from 2010 down to 2003. Each block walks 60 codes, such as 110001
' to 110060 paired with marker $y2010$m, or 103001 to 103060 paired with $y2003$m.
flw0:
            ' Given the same values at the start of all three fill paths.
            Nendo = 1 : Nendo_Size = 3
            ' The starred "On" form is used for 2010 and 2009; from the 2008 block on, sdedt and
            ' Code_on are re-chosen from ID_pr.
            sdedt = "＊" : Code_on = "On"

            Edt_wk = ""
            No_wk = 0
            ' Groups consecutive codes by label. When a code's label differs from the previous
            ' code's, its record is found or created in Ch_0 and a new segment is opened with the
            ' year marker. When the label is the same, only the code is appended to the record
            ' still addressed by Code_off1.
            For Code_num = 110001 To 110060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    ' The search covers all of Ch_0, so a label already created by an earlier year
                    ' or round reuses that record, and the record's text gathers one marked
                    ' segment per block in which the label turns up.
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        ' A new record starts at the current upper bound, which after an earlier
                        ' record is the empty spare slot left by the last ReDim; growing to bound
                        ' + 3 leaves a new spare at the end. Trace: from bound 0 the record sits
                        ' at 0..2 and the bound becomes 3, so the next record sits at 3..5 and the
                        ' bound becomes 6.
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        ' Slot +1 collects the code list and is cleared before the first append;
                        ' slot +0 holds the "$l" key that later lookups match.
                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        ' The "@" number counts only labels first created in this block and
                        ' restarts at 0 for each block, so it is not the Ch_0 index. Str pads
                        ' non-negative numbers with a leading space, so the first new label in a
                        ' block shows as "@ 0".
                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        ' Slot +2 of each new Ch_0 record is set to "On".
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    ' Opens a segment. A label first met at 110001 gets the text " # $y2010$m
                    ' 110001$n " (two spaces, one from the literal and one from Str). If 110002
                    ' has the same label, it then adds " 110002$n ".
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2010$m " & Str(Code_num) & "$n "

                    ' Storing the label lets the next code with the same label take the Else
                    ' branch and reuse Code_off1.
                    Edt_wk = Edt_fo

                Else
                    ' The label equals the previous one, so the Code_off1 found or created earlier
                    ' is reused. If a block's first label is empty, it equals the blanked Edt_wk
                    ' and is appended to whichever record Code_off1 last held, without a year
                    ' marker.
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The first year restarts LBc_03. With Code_num at -1, ReDim Preserve sizes it to
            ' indices 0..2, which drops anything beyond them, and the 2010 record is written at 0,
            ' 1 and 2.
            Code_num = -1
            ' The ListBox3 line and the LBc_03 text end in the same ";$y2010$m" marker that opens
            ' this year's segments in Ch_0.
            ListBox3.Items.Add(sdedt & "２０１０年度(暫定) 　           ;$y2010$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２０１０年度(暫定)　           ;$y2010$m"
            LBc_03(Code_num + 1) = ""
            ' Each LBc_03 record is three slots: the prefixed text, an empty slot and the Code_on
            ' flag.
            LBc_03(Code_num + 2) = Code_on


            ' 2009 block over 109001 to 109060 with marker $y2009$m; Edt_wk and No_wk are reset so
            ' the first code opens a segment and the per-block counter restarts at 0.
            Edt_wk = ""
            No_wk = 0
            For Code_num = 109001 To 109060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo = "?" Then
                    Edt_fo = Edt_fo
                End If

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2009$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' Unlike Ch_0, LBc_03 keeps no spare slot, and each record goes right after the
            ' current upper bound. Trace: bound 2 after 2010 grows to 5, and the 2009 record fills
            ' 3, 4 and 5.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add(sdedt & "２００９年度　　　　           ;$y2009$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２００９年度　　　　           ;$y2009$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            ' Ks_Otu_ID keeps "＊" and "On", Ks_Hei_ID switches to "__" and "Ro", and any other id
            ' leaves the previous pair. Nothing resets them, so the pair chosen here also applies
            ' to the 2007 to 2003 records.
            If ID_pr = Ks_Otu_ID Then
                sdedt = "＊" : Code_on = "On"
            End If
            If ID_pr = Ks_Hei_ID Then
                sdedt = "__" : Code_on = "Ro"
            End If

            Edt_wk = ""
            No_wk = 0
            ' 2008 block, 108001 to 108060, with segments marked $y2008$m.
            For Code_num = 108001 To 108060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo = "?" Then
                    Edt_fo = Edt_fo
                End If

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2008$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The 2008 record lands at LBc_03 indices 6 to 8.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add(sdedt & "２００８年度　　　　           ;$y2008$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２００８年度　　　　           ;$y2008$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            ' The same test is repeated before 2007; while ID_pr is unchanged it picks the same
            ' pair as before.
            If ID_pr = Ks_Otu_ID Then
                sdedt = "＊" : Code_on = "On"
            End If
            If ID_pr = Ks_Hei_ID Then
                sdedt = "__" : Code_on = "Ro"
            End If

            Edt_wk = ""
            No_wk = 0
            ' 2007 block, 107001 to 107060, with marker $y2007$m.
            For Code_num = 107001 To 107060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo = "?" Then
                    Edt_fo = Edt_fo
                End If

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2007$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The 2007 record lands at indices 9 to 11.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add(sdedt & "２００７年度　　　　           ;$y2007$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２００７年度　　　　           ;$y2007$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            Edt_wk = ""
            No_wk = 0
            ' 2006 block, 106001 to 106060, with marker $y2006$m.
            For Code_num = 106001 To 106060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo = "?" Then
                    Edt_fo = Edt_fo
                End If

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2006$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The 2006 record lands at indices 12 to 14.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add(sdedt & "２００６年度　　　　           ;$y2006$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２００６年度　　　　           ;$y2006$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            Edt_wk = ""
            No_wk = 0
            ' 2005 block, 105001 to 105060, with marker $y2005$m.
            For Code_num = 105001 To 105060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo = "?" Then
                    Edt_fo = Edt_fo
                End If

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2005$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The 2005 record lands at indices 15 to 17.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add(sdedt & "２００５年度　　　　           ;$y2005$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２００５年度　　　　           ;$y2005$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            Edt_wk = ""
            No_wk = 0
            ' 2004 block, 104001 to 104060, with marker $y2004$m.
            For Code_num = 104001 To 104060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo = "?" Then
                    Edt_fo = Edt_fo
                End If

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2004$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The 2004 record lands at indices 18 to 20.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add(sdedt & "２００４年度　　　　           ;$y2004$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２００４年度　　　　           ;$y2004$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            Edt_wk = ""
            No_wk = 0
            ' 2003 block, 103001 to 103060, with marker $y2003$m, the last year on this path.
            For Code_num = 103001 To 103060
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo = "?" Then
                    Edt_fo = Edt_fo
                End If

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y2003$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The 2003 record lands at indices 21 to 23, so the eight years fill LBc_03 from 0 to
            ' 23.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add(sdedt & "２００３年度　　　　           ;$y2003$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "２００３年度　　　　           ;$y2003$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            ' The year path ends here; jumping to flw2 skips both round-based fills.
            GoTo flw2

' Round-based fill for rounds 22 down to 18. Each round walks 120 codes from N001 to N120, such as
' 22001 to 22120 for round 22, and marks its segments $y22$m and so on.
flw1:
            Nendo = 1 : Nendo_Size = 3
            ' This pair stays "＊" and "On" for all five rounds, since nothing on this path changes
            ' it.
            sdedt = "＊" : Code_on = "On"

            Edt_wk = ""
            No_wk = 0
            ' Same label grouping as on the year path; the first label created in round 22 is
            ' numbered "@ 0" in ListBox2.
            For Code_num = 22001 To 22120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y22$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' Round 22 restarts LBc_03 at indices 0 to 2, as 2010 does on the year path.
            Code_num = -1
            ' The ListBox3 text here begins with a fixed "＊" and has more padding, while the
            ' LBc_03 text uses sdedt; both end in ";$y22$m".
            ListBox3.Items.Add("＊第２２回　　　　           ;$y22$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第２２回           ;$y22$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            Edt_wk = ""
            No_wk = 0
            ' Round 21, codes 21001 to 21120, with marker $y21$m.
            For Code_num = 21001 To 21120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y21$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 21 record goes to LBc_03 indices 3 to 5.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第２１回　　　　           ;$y21$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第２１回           ;$y21$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            Edt_wk = ""
            Edt_wk = ""
            No_wk = 0
            ' Round 20, codes 20001 to 20120, with marker $y20$m.
            For Code_num = 20001 To 20120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y20$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 20 record goes to indices 6 to 8.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第２０回　　　　           ;$y20$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第２０回           ;$y20$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            Edt_wk = ""
            No_wk = 0
            ' Round 19, codes 19001 to 19120, with marker $y19$m.
            For Code_num = 19001 To 19120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y19$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 19 record goes to indices 9 to 11.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第１９回　　　　           ;$y19$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第１９回           ;$y19$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            Edt_wk = ""
            No_wk = 0
            ' Round 18, codes 18001 to 18120, with marker $y18$m, the last round on this path.
            For Code_num = 18001 To 18120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $y18$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 18 record goes to indices 12 to 14, so five rounds fill LBc_03 from 0 to
            ' 14.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第１８回　　　　           ;$y18$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第１８回           ;$y18$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            ' The round path ends here, skipping flw3.
            GoTo flw2

' Fill used with ID_Name "KN": rounds 100 down to 95. Each round reads two code ranges, one
' starting with 1 and one with 2, followed by the round number, such as 1100001 and 2100001 for
' round 100. Both ranges write the same $q marker.
flw3:
            ' 中区分 回
            Nendo = 1 : Nendo_Size = 3
            ' This pair stays "＊" and "On" for all six rounds here.
            sdedt = "＊" : Code_on = "On"

            Edt_wk = ""
            No_wk = 0
            ' First range of round 100, 120 codes.
            For Code_num = 1100001 To 1100120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    ' With marker $q100$m, a label first met at 1100001 gets " # $q100$m
                    ' 1100001$n ".
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q100$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num

            ' The second range of round 100 does not reset Edt_wk or No_wk. If its first label
            ' equals the last label of the first range, the codes join that record without a new
            ' marker. Labels first seen here continue the "@" numbering of the first range.
            For Code_num = 2100001 To 2100120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q100$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' Round 100 restarts LBc_03 at indices 0 to 2.
            Code_num = -1
            ListBox3.Items.Add("＊第１００回　　　　           ;$q100$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第１００回           ;$q100$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            Edt_wk = ""
            No_wk = 0
            ' Round 99, first range 1099001 to 1099120; the marker is zero-padded to three digits
            ' as $q099$m.
            For Code_num = 1099001 To 1099120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q099$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num

            ' Second range of round 99, 2099001 to 2099120, continuing the label run and counter
            ' of the first range.
            For Code_num = 2099001 To 2099120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q099$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 99 record goes to LBc_03 indices 3 to 5.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第 ９９ 回　　　　           ;$q099$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第 ９９ 回           ;$q099$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on


            Edt_wk = ""
            No_wk = 0
            ' Round 98, first range 1098001 to 1098120, with marker $q098$m.
            For Code_num = 1098001 To 1098120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q098$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num

            ' Second range of round 98, 2098001 to 2098120, with no reset between the two ranges.
            For Code_num = 2098001 To 2098120
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q098$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 98 record goes to indices 6 to 8.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第 ９８ 回　　　　           ;$q098$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第 ９８ 回           ;$q098$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            Edt_wk = ""
            No_wk = 0
            ' Round 97's ranges are uneven: 150 codes from 1097001, then 90 codes from 2097001.
            ' Rounds 96 and 95 use the same split.
            For Code_num = 1097001 To 1097150
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q097$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num

            ' Second range of round 97, 90 codes with marker $q097$m.
            For Code_num = 2097001 To 2097090
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q097$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 97 record goes to indices 9 to 11.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第 ９７ 回　　　　           ;$q097$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第 ９７ 回           ;$q097$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            Edt_wk = ""
            No_wk = 0
            ' Round 96, first range 1096001 to 1096150, with marker $q096$m.
            For Code_num = 1096001 To 1096150
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q096$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num

            ' Second range of round 96, 2096001 to 2096090.
            For Code_num = 2096001 To 2096090
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q096$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 96 record goes to indices 12 to 14.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第 ９６ 回　　　　           ;$q096$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第 ９６ 回           ;$q096$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            Edt_wk = ""
            No_wk = 0
            ' Round 95, first range 1095001 to 1095150, with marker $q095$m, the last round here.
            For Code_num = 1095001 To 1095150
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q095$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num

            ' Second range of round 95, 2095001 to 2095090.
            For Code_num = 2095001 To 2095090
                Edt_fo = c_m_01_kaigo.c_03_kaigo(2, Code_num, "")

                If Edt_fo <> Edt_wk Then
                    Code_fo = "$l" & Edt_fo
                    Code_off1 = Array.IndexOf(Ch_0, Code_fo)
                    If Code_off1 < 0 Then
                        Code_off1 = UBound(Ch_0)
                        ReDim Preserve Ch_0(Code_off1 + 3)

                        Ch_0(Code_off1 + 1) = ""
                        Ch_0(Code_off1) = "$l" & Edt_fo & ""

                        sNo_wk = Str(No_wk)
                        No_wk = No_wk + 1
                        '中項目　年度｜追加
                        ListBox2.Items.Add("＊" & Edt_fo & "                              ;$On @" & sNo_wk)
                        Ch_0(Code_off1 + 1 + 1) = "On"
                    End If

                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & " # $q095$m " & Str(Code_num) & "$n "

                    Edt_wk = Edt_fo

                Else
                    Ch_0(Code_off1 + 1) = Ch_0(Code_off1 + 1) & Str(Code_num) & "$n "

                End If
            Next Code_num
            ' The round 95 record goes to indices 15 to 17, so six rounds fill LBc_03 from 0 to
            ' 17.
            Code_num = UBound(LBc_03)
            ListBox3.Items.Add("＊第 ９５ 回　　　　           ;$q095$m")
            ReDim Preserve LBc_03(Code_num + 3)
            Code_num = Code_num + 1
            LBc_03(Code_num) = sdedt & "第 ９５ 回           ;$q095$m"
            LBc_03(Code_num + 1) = ""
            LBc_03(Code_num + 2) = Code_on

            ' Only this path makes ListBox4 visible and gives it entries, 午前 marked $q1000000m and
            ' 午後 marked $q2000000m; the other two paths leave ListBox4 untouched.
            ListBox4.Visible = True
            ListBox4.Items.Add("＊午　　前　　　           ;$q1000000m")
            ListBox4.Items.Add("＊午　　後　　　           ;$q2000000m")
            ListBox4.Tag = 3

        End If
' Common exit for every fill path, for an unrecognised ID_pr, and for every call after the first
' fill; the group-box switch has already run before control gets here.
flw2:

    End Sub

End Class
