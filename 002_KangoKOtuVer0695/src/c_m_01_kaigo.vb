''' <summary>
''' Looks up exam question content by routing a packed question number to the matching per-round
''' handler c_095_kango_kokusi through c_100_kango_kokusi. The number mm packs a session digit (1
''' for the morning paper, 2 for the afternoon), a three-digit round and a three-digit question
''' number. For example, 1096005 is round 96, morning, question 5. Most com values are passed
''' straight to the handler along with St. For com 8 the handler is called with com 2, and its
''' answer is prefixed with a round, session and question label. The public ID, constant and Siken
''' fields are module-level state that other code can reach.
''' </summary>
Module c_m_01_kaigo
    Public ID_pr, ID_Name, ID_Ver, ID_Siki As String
    Public Const KN_Otu_ID As String = "KN_Otu", KH_Hei_ID As String = "KH_Hei", KH_Otu_ID As String = "KH_Otu"
    Public Const Ks_Hei_ID As String = "Ks_Hei", Ks_Otu_ID As String = "Ks_Otu"
    Public Siken_no As Long
    Public Siken_naiyo As String
    Public Siken_Kotae As String
    Public Siken_Kubun As String
    Function c_03_kaigo(ByVal com As Long, ByVal mm As Long, ByVal St As String) As String
        Dim jj As String
        ' Default result. It is what the caller receives when mm falls in none of the ranges
        ' below.
        c_03_kaigo = "?"
        ' Each branch tests one round and session. Rounds 95 to 97 allow morning questions 1 to
        ' 150 and afternoon questions 1 to 90.
        If mm <= 1095150 And 1095001 <= mm Then
            If com = 8 Then
                jj = c_095_kango_kokusi(2, mm, St)
                ' mm Mod 1000 extracts the question number: 1095023 gives 23. Str adds a leading
                ' space for the sign, so the label reads as the morning marker, then " 23", then
                ' the question mark and the handler's com 2 result.
                c_03_kaigo = "第９５回 午前" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_095_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 2095090 And 2095001 <= mm Then
            If com = 8 Then
                jj = c_095_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９５回 午後" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_095_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 1096150 And 1096001 <= mm Then
            If com = 8 Then
                jj = c_096_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９６回 午前" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_096_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 2096090 And 2096001 <= mm Then
            If com = 8 Then
                jj = c_096_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９６回 午後" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_096_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 1097150 And 1097001 <= mm Then
            If com = 8 Then
                jj = c_097_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９７回 午前" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_097_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 2097090 And 2097001 <= mm Then
            If com = 8 Then
                jj = c_097_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９７回 午後" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_097_kango_kokusi(com, mm, St)
            End If

        ElseIf mm <= 1098120 And 1098001 <= mm Then
            If com = 8 Then
                jj = c_098_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９８回 午前" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_098_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 2098120 And 2098001 <= mm Then
            If com = 8 Then
                jj = c_098_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９８回 午後" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_098_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 1099120 And 1099001 <= mm Then
            If com = 8 Then
                jj = c_099_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９９回 午前" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_099_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 2099120 And 2099001 <= mm Then
            If com = 8 Then
                jj = c_099_kango_kokusi(2, mm, St)
                c_03_kaigo = "第９９回 午後" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_099_kango_kokusi(com, mm, St)
            End If

        ElseIf mm <= 1100120 And 1100001 <= mm Then
            If com = 8 Then
                jj = c_100_kango_kokusi(2, mm, St)
                c_03_kaigo = "第１００回 午前" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_100_kango_kokusi(com, mm, St)
            End If
        ElseIf mm <= 2100120 And 2100001 <= mm Then
            If com = 8 Then
                jj = c_100_kango_kokusi(2, mm, St)
                c_03_kaigo = "第１００回 午後" & Str(mm Mod 1000) & " 問 " & jj
            Else
                c_03_kaigo = c_100_kango_kokusi(com, mm, St)
            End If
        Else
            ' Unmatched numbers leave the "?" result set at the top unchanged.
            Exit Function
        End If
    End Function

End Module
