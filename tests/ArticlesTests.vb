Imports Loupe2015.Module1

''' <summary>
''' The four sections Form3_定款 opens (Form4 to Form7), their reports in Form19_表示 and the
''' businesses Form5 hands on to Form20_損益.
''' </summary>
Public Class ArticlesTests
    ''' <summary>
    ''' Each test starts with all forms closed and creates the work and print folders, with their
    ''' paths passed through パス変換, before any form opens.
    ''' </summary>
    Public Sub New()
        UI.CloseAll()
        Directory.CreateDirectory(パス変換("C:\Loupe2015\Work"))
        Directory.CreateDirectory(パス変換("C:\Loupe2015\MyData\Print"))
    End Sub

    ''' <summary>Section form n (4 to 7) as the program's default instance.</summary>
    Private Function Section(n As Integer) As Form
        ' Any n other than 4, 5 or 6 falls to Form7_規定.
        Select Case n
            Case 4 : Return UI.Forms.Form4_ビジョンミッション
            Case 5 : Return UI.Forms.Form5_事業
            Case 6 : Return UI.Forms.Form6_権能
            Case Else : Return UI.Forms.Form7_規定
        End Select
    End Function

    ''' <summary>
    ''' Find searches child containers too, and the first match is taken. The Object variable makes
    ''' PerformClick late-bound, so the same helper clicks buttons and radio buttons. A name that is
    ''' not found throws IndexOutOfRangeException.
    ''' </summary>
    Private Sub Click(f As Form, name As String)
        Dim c As Object = f.Controls.Find(name, True)(0)
        c.PerformClick()
    End Sub

    <Theory>
    <InlineData(4, "Button1")>
    <InlineData(5, "Button3")>
    <InlineData(6, "Button4")>
    <InlineData(7, "Button5")>
    Public Sub TypedTextShowsInItsReportAndBackReturnsToIt(n As Integer, report As String)
        UI.Run(Sub()
                   Dim f3 = UI.Forms.Form3_定款
                   f3.Show()
                   ' Picks Form3_定款's button for section n. For n = 6 the index is 2, so Button3
                   ' is clicked, and it must leave Form6_権能 visible.
                   Click(f3, {"Button1", "Button2", "Button3", "Button7"}(n - 4))
                   Dim f = Section(n)
                   Assert.True(f.Visible)
                   ' Only the first box and the rating are touched: the report must still build.
                   f.Controls("TextBox1").Text = "記入" & n & vbCrLf & "二行目"
                   Click(f, "RadioButton2")
                   ' Button3 opens Form19_表示 for this section. Label1 to Label4 stand for Form4 to
                   ' Form7, so n = 5 expects Label2 to be visible.
                   Click(f, "Button3")
                   Dim f19 = UI.Forms.Form19_表示
                   Assert.True(f19.Visible)
                   Assert.True(f19.Controls.Find("Label" & (n - 3), True)(0).Visible)
                   ' The report button differs per section and comes from the second InlineData
                   ' value. The second typed line must come back indented by a tab.
                   Click(f19, report)
                   Assert.Contains("記入" & n, f19.RichTextBox1.Text)
                   Assert.Contains(vbTab & "二行目", f19.RichTextBox1.Text)
                   ' Button12 returns to the section's default instance, which must still hold the
                   ' typed text and the ticked RadioButton2.
                   Click(f19, "Button12")
                   Assert.True(Section(n).Visible)
                   Assert.Equal("記入" & n & vbCrLf & "二行目", Section(n).Controls("TextBox1").Text)
                   Assert.True(CType(Section(n).Controls.Find("RadioButton2", True)(0), RadioButton).Checked)
               End Sub)
        ' No message box starting with "Err" may have been raised. RadioButton2 must leave 4 in
        ' the section's own rating variable, so n = 7 reads 評価点F7.
        Assert.DoesNotContain(UI.Boxes, Function(b) b.StartsWith("Err"))
        Assert.Equal(4, {評価点F4, 評価点F5, 評価点F6, 評価点F7}(n - 4))
    End Sub

    <Fact>
    Public Sub VisionShowsSettingsDefaultsOnlyWhenEmpty()
        何の為にst = "" : ミッションst = "私たちの使命" : ビジョンst = Nothing
        UI.Run(Sub()
                   UI.Forms.Form4_ビジョンミッション.Show()
                   Assert.Equal("何の為に何をするか", UI.Forms.Form4_ビジョンミッション.TextBox1.Text)
                   Assert.Equal("私たちの使命", UI.Forms.Form4_ビジョンミッション.TextBox2.Text)
                   Assert.Equal("ビジョン", UI.Forms.Form4_ビジョンミッション.TextBox3.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RatingFollowsTheLastButtonTicked()
        UI.Run(Sub()
                   Dim f = UI.Forms.Form6_権能
                   f.Show()
                   ' Ticking RadioButton1 and then RadioButton4 leaves the rating of the last one
                   ' ticked, 2.
                   f.RadioButton1.PerformClick()
                   f.RadioButton4.PerformClick()
               End Sub)
        Assert.Equal(2, 評価点F6)
    End Sub

    <Fact>
    Public Sub ABusinessKeepsItsProjectAndPlanWhenTheListIsEdited()
        事業リストst(0) = "講座事業" : 事業内容(1) = "社会教育の推進を図る活動" : PJlist(1).プロジェクト名 = "講座" : 実施予定(1) = "春"
        事業リストst(1) = "相談事業" : 事業内容(2) = "保健、医療又は福祉の増進を図る活動" : PJlist(6).プロジェクト名 = "相談会" : 実施予定(2) = "夏"
        事業リストst(2) = "物品販売" : 事業内容(3) = "その他の事業" : PJlist(11).プロジェクト名 = "販売会"
        ' Three businesses are set up, each with its description, its first project (PJlist 1, 6
        ' and 11, five slots apart) and its plan. Clearing row one and filling row five must pack
        ' 相談事業 to the top with its project 相談会 and plan 夏, and place 配食事業 before the その他の事業 row
        ' 物品販売.
        UI.Run(Sub()
                   Dim f = UI.Forms.Form5_事業
                   f.Show()
                   f.TextBox4.Text = ""
                   f.TextBox8.Text = "配食事業" : f.TextBox23.Text = "保健、医療又は福祉の増進を図る活動"
                   f.Close()
                   Dim m = UI.Forms.Form11_事業組立
                   m.Show()
                   Assert.Equal({"相談事業", "相談会"}, {m.TextBox1.Text, m.TextBox2.Text})
                   ' Button1 steps to the second business, now 配食事業, which has no project yet.
                   m.Button1.PerformClick()
                   Assert.Equal({"配食事業", ""}, {m.TextBox1.Text, m.TextBox2.Text})
                   m.Close()
                   UI.Forms.Form13_事業計画.Show()
                   Assert.Equal("夏", UI.Forms.Form13_事業計画.TextBox3.Text)
               End Sub)
        Assert.Equal({"相談事業", "配食事業", "物品販売"}, 事業リストst.Take(3).ToArray())
        ' 物品販売 stays third, so PJlist(11) keeps 販売会. The & "" turns a Nothing plan into "" for the
        ' comparison.
        Assert.Equal({"販売会", ""}, {PJlist(11).プロジェクト名, 実施予定(2) & ""})
    End Sub

    ''' <summary>
    ''' Rows typed with a gap are packed, an その他の事業 after the others, and the list reaches
    ''' Form19's report.
    ''' </summary>
    <Fact>
    Public Sub BusinessesArePackedAndReachTheReport()
        UI.Run(Sub()
                   Dim f = UI.Forms.Form5_事業
                   f.Show()
                   f.TextBox4.Text = "物品販売" : f.TextBox19.Text = "その他の事業"
                   f.TextBox6.Text = "相談事業" : f.TextBox21.Text = "保健、医療又は福祉の増進を図る活動"
                   f.TextBox7.Text = "講座事業" : f.TextBox22.Text = "社会教育の推進を図る活動"
                   ' Button3 packs the rows. 事業リストst is read from index 0 and 事業内容 from index 1,
                   ' hence Skip(1); the empty fourth entry shows nothing is left behind the packed
                   ' rows.
                   f.Button3.PerformClick()
                   Assert.Equal({"相談事業", "講座事業", "物品販売", ""}, 事業リストst.Take(4).ToArray())
                   Assert.Equal({"保健、医療又は福祉の増進を図る活動", "社会教育の推進を図る活動", "その他の事業", ""}, 事業内容.Skip(1).Take(4).ToArray())
                   UI.Forms.Form19_表示.Button3.PerformClick()
                   ' The report behind Form19's Button3 lists the three names in packed order,
                   ' with any whitespace between them.
                   Assert.Matches("相談事業\s+講座事業\s+物品販売", UI.Forms.Form19_表示.RichTextBox1.Text)
               End Sub)
    End Sub
End Class
