''' <summary>
''' The question tables, through c_m_01_kaigo.c_03_kaigo as Form1 calls it, and the 2010 care
''' support table.
''' </summary>
Public Class LookupTests

    ''' <summary>
    ''' mm packs the session digit, a three-digit exam number and a three-digit question number:
    ''' 1095001 is session 1 (午前), exam 95, question 1, and 2099120 is session 2 (午後), exam 99,
    ''' question 120.
    ''' </summary>
    <Theory>
    <InlineData(1095001, "必修問題", "1", "第９５回 午前 1 問 必修問題", "<! $Da 95 $am $mon 1 $Kot 1 $no 1095001 ->",
                "平成１４年の男性の悪性新生物死亡数で最も多い部位はどれか。", "<! 1 On ->肺")>
    <InlineData(2096001, "一般問題", "2", "第９６回 午後 1 問 一般問題", "<! $Da 96 $pm $mon 1 $Kot 2 $no 2096001 ->",
                "レム睡眠で正しいのはどれか。", "<! 2 On ->骨格筋は弛緩する。")>
    <InlineData(2097001, "一般問題", "4", "第９７回 午後 1 問 一般問題", "<! $Da 97 $pm $mon 1 $Kot 4 $no 2097001 ->",
                "エリスロポエチンの産生が高まるのはどれか。", "<! 4 On ->動脈血酸素分圧の低下")>
    <InlineData(1098001, "必修問題", "2", "第９８回 午前 1 問 必修問題", "<! $Da 98 $mon 1 $Kot 2 $am ->",
                "平成18年における我が国の合計特殊出生率に最も近いのはどれか。", "<! 2 On ->1.3")>
    <InlineData(2099120, "状況設定問題", "2", "第９９回 午後 120 問 状況設定問題", "<! $Da 99 $pm $mon 120 $Kot 2 ->",
                "最も考えられるのはどれか。", "<! 2 On ->症状精神病")>
    Public Sub C_03_kaigo_GivesCategoryAnswerLabelAndPage(mm As Long, category As String, answer As String,
                                                          label As String, header As String, stemLine As String,
                                                          rightChoice As String)
        ' com picks the result: 2 gives the category, 3 the answer, 8 the label and 1 the page.
        Assert.Equal(category, c_m_01_kaigo.c_03_kaigo(2, mm, ""))

        ' Siken_Kotae is cleared first, so the check after the call proves this call set it, not
        ' an earlier test.
        c_m_01_kaigo.Siken_Kotae = ""
        Assert.Equal(answer, c_m_01_kaigo.c_03_kaigo(3, mm, ""))
        Assert.Equal(answer, c_m_01_kaigo.Siken_Kotae)

        Assert.Equal(label, c_m_01_kaigo.c_03_kaigo(8, mm, ""))

        ' The header comment differs by exam: rows for exams 98 and 99 carry no $no field.
        Dim page = c_m_01_kaigo.c_03_kaigo(1, mm, "")
        Assert.StartsWith(header & vbCrLf & "<html><head><title></title></head><body>" & vbCrLf &
                          "<font face=""ＭＳ ゴシック"" size=4>", page)
        Assert.Contains("　<! 0 ->" & stemLine & vbCrLf & "<BR>" & vbCrLf, page)
        Assert.Contains("<ol>" & vbCrLf, page)
        Assert.Contains("<li>　" & rightChoice & vbCrLf, page)
        Assert.EndsWith("</p></B></font></body></html>" & vbCrLf, page)
        ' Asking for the page also stores it in Siken_naiyo.
        Assert.Equal(page, c_m_01_kaigo.Siken_naiyo)
    End Sub

    <Fact>
    Public Sub C_03_kaigo_GivesQuestionMarkForANumberNoTableHolds()
        For Each com In {2, 3, 8, 1}
            ' 1095151 lies beyond the questions of the 95th exam, and 2100121 belongs to the 100th
            ' exam, whose table holds nothing; both give "?" for every com.
            Assert.Equal("?", c_m_01_kaigo.c_03_kaigo(com, 1095151, ""))
            Assert.Equal("?", c_m_01_kaigo.c_03_kaigo(com, 2100121, ""))
        Next
    End Sub

    <Fact>
    Public Sub C_03_kaigo_Exam100HoldsNoQuestion()
        For Each com In {2, 3, 1}
            Assert.Equal("?", c_m_01_kaigo.c_03_kaigo(com, 1100001, ""))
        Next
        ' The label is still built from the number alone, with "?" only where the category would
        ' go.
        Assert.Equal("第１００回 午後 5 問 ?", c_m_01_kaigo.c_03_kaigo(8, 2100005, ""))
    End Sub

    <Fact>
    Public Sub C_03_kaigo_MarksOrChoicesWhenNoChoiceIsOn()
        ' 1098098 has no choice marked On; choices 1 and 2 carry oNOr.
        Assert.Equal("12Or", c_m_01_kaigo.c_03_kaigo(3, 1098098, ""))
    End Sub

    <Fact>
    Public Sub C_03_kaigo_PageShowsItsOwnStemAndAKeyThatAgreesWithTheMarks()
        Dim page = c_m_01_kaigo.c_03_kaigo(1, 1095088, "")
        Assert.Contains("</style>" & vbCrLf & "　<! 0 ->肝硬変患者の腹水貯留に関連するのはどれか。", page)
        Assert.DoesNotContain("統合失調症", page)

        ' The answer that com 3 returns is the value after $Kot in the page header, so the key and
        ' the marks agree.
        Assert.StartsWith("<! $Da 98 $mon 37 $Kot " & c_m_01_kaigo.c_03_kaigo(3, 1098037, "") & " $am ->",
                          c_m_01_kaigo.c_03_kaigo(1, 1098037, ""))

        ' The header of 1097038 reads "4or2": 4 is marked On and 2 is the alternative.
        page = c_m_01_kaigo.c_03_kaigo(1, 1097038, "")
        ' The alternative answer 2 is marked $oNOr, and the choice that is not an alternative is
        ' marked $oFFOr.
        Assert.Contains("<li>　<! 1 $oFFOr ->白内障" & vbCrLf & "<li>　<! 2 $oNOr ->ドライアイ", page)
    End Sub

    <Fact>
    Public Sub C_03_kaigo_NumbersPictureChoicesAndPointsThemAtTheWorkingDirectory()
        Dim page = c_m_01_kaigo.c_03_kaigo(1, 1099019, "")
        ' The expected image paths are built from the current directory, so they follow wherever
        ' the test runner starts.
        Dim folder = System.IO.Directory.GetCurrentDirectory()
        ' Picture choices drop the <ol> list and are numbered as text; choice n points at the
        ' image ending in _(n − 1), so choice 1 uses _0 and choice 4 uses _3.
        Assert.DoesNotContain("<ol>", page)
        Assert.Contains("<BR>" & vbCrLf & "1.　<BR>" & vbCrLf & "<! 1 On $zu -><IMG SRC=""" & folder &
                        "\099\099AM019_0.jpg"" align=""center"" >   <BR clear=""all""><BR>" & vbCrLf &
                        "2.　<BR>" & vbCrLf, page)
        Assert.Contains("4.　<BR>" & vbCrLf & "<! 4 Off $zu -><IMG SRC=""" & folder & "\099\099AM019_3.jpg""", page)
    End Sub

    <Fact>
    Public Sub C_2010_kaigo_sien_GivesSubjectAnswerAndPage()
        ' c_2010_kaigo_sien writes the shared fields of c_m_01_kaigo, so Siken_Kubun is cleared
        ' first to show this call set it.
        c_m_01_kaigo.Siken_Kubun = ""
        Assert.Equal("介護支援分野", c_m_04_kaigo.c_2010_kaigo_sien(2, 110001, ""))
        Assert.Equal("介護支援分野", c_m_01_kaigo.Siken_Kubun)

        Assert.Equal("15", c_m_04_kaigo.c_2010_kaigo_sien(3, 110001, ""))
        Assert.Equal("15", c_m_01_kaigo.Siken_Kotae)

        Dim page = c_m_04_kaigo.c_2010_kaigo_sien(1, 110001, "")
        Assert.StartsWith("<! $Ku 介護支援分野 $Da 2010 $mon 1 $Kai 15 ->" & vbCrLf & "<html>", page)
        Assert.Contains("　<! 0  ->平成7年の社会保障制度審議会", page)
        Assert.Contains("<li>　<! 5 On ->福祉用具の研究開発や普及の促進を図ること" & vbCrLf & "</ol>", page)
        Assert.Equal(page, c_m_01_kaigo.Siken_naiyo)

        ' 110061 is a number the 2010 table does not hold, so the page request gives "?".
        Assert.Equal("?", c_m_04_kaigo.c_2010_kaigo_sien(1, 110061, ""))
    End Sub

End Class
