' Tests that build Form1 the way the program's entry point does, show it, and check where its
' check boxes, group boxes and list boxes sit and how checking a box fills the lists and swaps the
' two group boxes. Parallel runs are switched off so that these tests and the lookup tests, which
' write shared fields of c_m_01_kaigo, run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Form1 as the program starts it, shown, since a hidden form reports every child as hidden.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Every test gets a fresh form and disposes it with Using, so a box checked in one test never
    ''' carries into another.
    ''' </summary>
    Private Shared Function ShownForm() As Form1
        ShownForm = New Form1
        ShownForm.Show()
    End Function

    <Fact>
    Public Sub Start_OpensForm1WithTheControlsItsCodeUses()
        ' The entry point's declaring type being Form1 is what shows that the program starts on
        ' this form.
        Assert.Same(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using f = ShownForm()
            For Each box In {f.CheckBox1, f.CheckBox2, f.CheckBox3, f.CheckBox5}
                Assert.Same(f, box.Parent)
                Assert.True(box.Visible)
            Next
            Assert.Same(f.GroupBox1, f.ListBox3.Parent)
            Assert.Same(f.GroupBox1, f.ListBox4.Parent)
            Assert.Same(f.GroupBox3, f.ListBox2.Parent)
            ' GroupBox1 and GroupBox3 share one location, so they act as panels swapped in place,
            ' one visible at a time.
            Assert.Equal(f.GroupBox1.Location, f.GroupBox3.Location)
            ' Before any box is checked, ListBox4 is hidden and ListBox3 is empty, so checking a
            ' box is what fills the lists.
            Assert.False(f.ListBox4.Visible)
            Assert.Equal(0, f.ListBox3.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CheckBox1_FillsTheListsOnceAndSwapsThePanels()
        Using f = ShownForm()
            f.CheckBox1.Checked = True
            Assert.True(f.GroupBox1.Visible)
            Assert.False(f.GroupBox3.Visible)
            ' Each item is display text, then a code after ";" naming the exam, such as $q100$m,
            ' listed from 100 down to 95.
            Assert.Equal({"＊第１００回　　　　           ;$q100$m", "＊第 ９９ 回　　　　           ;$q099$m",
                          "＊第 ９８ 回　　　　           ;$q098$m", "＊第 ９７ 回　　　　           ;$q097$m",
                          "＊第 ９６ 回　　　　           ;$q096$m", "＊第 ９５ 回　　　　           ;$q095$m"},
                         f.ListBox3.Items.Cast(Of String)())
            Assert.True(f.ListBox4.Visible)
            ' The session codes begin with 1 for the morning and 2 for the afternoon, matching the
            ' first digit of question numbers such as 1095001.
            Assert.Equal({"＊午　　前　　　           ;$q1000000m", "＊午　　後　　　           ;$q2000000m"},
                         f.ListBox4.Items.Cast(Of String)())
            ' The 100th exam holds no question, so its numbers all give the category "?".
            Assert.Equal({"＊?                              ;$On @ 0", "＊必修問題                              ;$On @ 0",
                          "＊一般問題                              ;$On @ 1", "＊状況設定問題                              ;$On @ 2"},
                         f.ListBox2.Items.Cast(Of String)())
            ' One triple per category in Ch_0, plus its spare slot, and one per session in LBc_03.
            Assert.Equal(3 * 4, UBound(f.Ch_0))
            Assert.Equal("$l必修問題", f.Ch_0(3))
            Assert.StartsWith(" # $q099$m  1099001$n  1099002$n ", f.Ch_0(4))
            ' An upper bound of 17 gives 18 entries, three per exam for six exams, so entry 15 (5
            ' × 3) is the first of the 95th exam's three.
            Assert.Equal(3 * 6 - 1, UBound(f.LBc_03))
            Assert.Equal("＊第 ９５ 回           ;$q095$m", f.LBc_03(15))

            ' Unchecking brings GroupBox3 back, and checking again leaves every count unchanged,
            ' so the lists are not refilled or appended to.
            f.CheckBox1.Checked = False
            Assert.False(f.GroupBox1.Visible)
            Assert.True(f.GroupBox3.Visible)
            f.CheckBox1.Checked = True
            Assert.Equal(6, f.ListBox3.Items.Count)
            Assert.Equal(2, f.ListBox4.Items.Count)
            Assert.Equal(4, f.ListBox2.Items.Count)
            Assert.Equal(3 * 4, UBound(f.Ch_0))
        End Using
    End Sub

    <Theory>
    <InlineData("CheckBox2")>
    <InlineData("CheckBox3")>
    <InlineData("CheckBox5")>
    Public Sub OtherCheckBoxes_FillTheListsWhileGroupBox3StaysShown(name As String)
        Using f = ShownForm()
            ' Looking the box up by name in f.Controls works because these boxes are direct
            ' children of the form.
            DirectCast(f.Controls(name), CheckBox).Checked = True
            ' These boxes fill the same lists as CheckBox1 but leave GroupBox1 hidden.
            Assert.False(f.GroupBox1.Visible)
            Assert.True(f.GroupBox3.Visible)
            Assert.Equal(6, f.ListBox3.Items.Count)
            Assert.Equal(4, f.ListBox2.Items.Count)
        End Using
    End Sub

End Class
