Imports Loupe2015.Module1

Public Class BusinessTests
    Public Sub New()
        UI.CloseAll()
        起動mode = 55
    End Sub

    ''' <summary>Types into a box and leaves it: Form12 stores counts and prices on Validated.</summary>
    Private Shared Sub TypeAndLeave(box As TextBox, text As String)
        box.Text = text
        ' Raising Validated directly stores the value without moving focus, unlike
        ' BudgetTests.Type.
        GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub EnvironmentIsKeptReportedAndShownAgain()
        Directory.CreateDirectory(Module2_Sub.パス変換("C:\Loupe2015\Work"))
        Dim texts = {"強1", "活1", "強2", "活2", "弱2", "改2", "機会", "挑戦", "弱3", "補う"}
        UI.Run(Sub()
                   Dim f = UI.Forms.Form10_内外環境
                   f.Show()
                   ' Each box writes straight into its own module variable, without a button
                   ' press. The order of the boxes matches the list of variables checked below.
                   Dim boxes = {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8, f.TextBox9, f.TextBox10}
                   For i = 0 To 9
                       boxes(i).Text = texts(i)
                   Next
                   f.RichTextBox5.Text = "感想10"
                   f.RadioButton2.Checked = True
                   Assert.Equal(texts, {スタッフ強み, スタッフ活, 内部強み, 内部強活, 内部弱み, 内部弱改善, 外部強み, 外部強活, 外部弱み, 外部弱改善})
                   ' RadioButton2 sets Form10's rating to 4.
                   Assert.Equal(4, 評価点F10)
                   f.Button5.PerformClick()
                   Dim r = UI.Forms.Form19_表示
                   Assert.True(r.Visible)
                   ' Button6 on Form19 gives the environment report. It must include both the last
                   ' box and the RichTextBox5 note.
                   r.Button6.PerformClick()
                   Assert.Contains("補う", r.RichTextBox1.Text)
                   Assert.Contains("感想10", r.RichTextBox1.Text)
                   ' Button12 returns to a Form10 that still holds its boxes, note and rating.
                   r.Button12.PerformClick()
                   Dim g = UI.Forms.Form10_内外環境
                   Assert.True(g.Visible)
                   Assert.Equal("補う", g.TextBox10.Text)
                   Assert.Equal("感想10", g.RichTextBox5.Text)
                   Assert.True(g.RadioButton2.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub SectionsGoBackInContentsOrderAndSave()
        UI.Run(Sub()
                   UI.Forms.Form10_内外環境.Show()
                   ' Each Back button opens the section before it in the contents order: Form10
                   ' goes to Form9, Form11 to Form10, and Form13 to Form12.
                   UI.Forms.Form10_内外環境.Button3.PerformClick()
                   Assert.True(UI.Forms.Form9_NPO法人.Visible)
                   UI.Forms.Form11_事業組立.Show()
                   UI.Forms.Form11_事業組立.Button3.PerformClick()
                   Assert.True(UI.Forms.Form10_内外環境.Visible)
                   UI.Forms.Form13_事業計画.Show()
                   UI.Forms.Form13_事業計画.Button3.PerformClick()
                   Assert.True(UI.Forms.Form12_資源流通工夫.Visible)
                   UI.Forms.Form13_事業計画.Show()
                   ' Button4 saves, and Single requires exactly one file in SaveData afterwards.
                   ' Button2 then returns to Form2_目次.
                   UI.Forms.Form13_事業計画.Button4.PerformClick()
                   Assert.Single(Directory.GetFiles(パス変換("C:\Loupe2015\Work\SaveData")))
                   UI.Forms.Form13_事業計画.Button2.PerformClick()
                   Assert.True(UI.Forms.Form2_目次.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProjectsOfTheLogicModelShowInForm12AndInTheReport()
        事業リストst(1) = "子育て支援"
        UI.Run(Sub()
                   Dim f = UI.Forms.Form11_事業組立
                   f.Show()
                   ' Button1 moves to business 2, whose name 子育て支援 comes from 事業リストst(1).
                   f.Button1.PerformClick()
                   Assert.Equal("子育て支援", f.TextBox1.Text)
                   f.RadioButton7.Checked = True
                   f.TextBox3.Text = "相談会"
                   f.TextBox7.Text = "月例の相談会"
                   f.TextBox8.Text = "参加"
                   f.TextBox9.Text = "不安の軽減"
                   f.TextBox10.Text = "仲間づくり"
                   f.TextBox11.Text = "地域で育てる"
                   f.RichTextBox5.Text = "感想11"
                   f.RadioButton3.Checked = True
                   ' The project lands in PJlist(7), inside business 2's block of five slots (6 to
                   ' 10), stored as typed.
                   Assert.Equal("相談会", PJlist(7).プロジェクト名)
                   Assert.Equal("地域で育てる", PJlist(7).長期成果)
                   ' Reopening the form must restore the project, its note and its rating from the
                   ' stored data.
                   f.Close()
                   Dim g = UI.Forms.Form11_事業組立
                   g.Show()
                   g.Button1.PerformClick()
                   g.RadioButton7.Checked = True
                   Assert.Equal("相談会", g.TextBox3.Text)
                   Assert.Equal("参加", g.TextBox8.Text)
                   Assert.Equal("感想11", g.RichTextBox5.Text)
                   Assert.True(g.RadioButton3.Checked)
                   g.Close()
                   Dim m = UI.Forms.Form12_資源流通工夫
                   m.Show()
                   m.Button1.PerformClick()
                   ' Form12 shows the same project, with the description typed in Form11's
                   ' TextBox7 appearing in its own TextBox8.
                   Assert.Equal("相談会", m.TextBox3.Text)
                   m.RadioButton7.Checked = True
                   Assert.Equal("月例の相談会", m.TextBox8.Text)
                   m.Button7.PerformClick()
                   Dim r = UI.Forms.Form18_LM
                   Assert.Contains("●子育て支援", r.RichTextBox1.Text)
                   ' Form18_LM heads each business with ● and chains TextBox3, then TextBox8 to
                   ' TextBox11, with arrows. Button3 then returns to Form12, the form the report
                   ' was opened from.
                   Assert.Contains("相談会 → 参加 → 不安の軽減 → 仲間づくり → 地域で育てる", r.RichTextBox1.Text)
                   r.Button3.PerformClick()
                   Assert.True(UI.Forms.Form12_資源流通工夫.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportLeavesOutUnnamedBusinessesAndReturnsToContents()
        事業リストst(0) = ""
        PJlist(1).プロジェクト名 = "名無し事業の作業"
        ' With 事業リストst(0) empty, the first business's project in PJlist(1) must be left out of the
        ' report. Button3 returns to Form2_目次 here.
        UI.Run(Sub()
                   UI.Forms.Form2_目次.Show()
                   UI.Forms.Form2_目次.Button16.PerformClick()
                   Dim r = UI.Forms.Form18_LM
                   Assert.True(r.Visible)
                   Assert.DoesNotContain("名無し事業の作業", r.RichTextBox1.Text)
                   r.Button3.PerformClick()
                   Assert.True(UI.Forms.Form2_目次.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PlanSumsFollowCostsAndRevenuesOfForm12()
        UI.Run(Sub()
                   Dim m = UI.Forms.Form12_資源流通工夫
                   m.Show()
                   ' The cost is 3 × 1000 = 3,000 and, after RadioButton10, the revenue is 2 ×
                   ' 5000 = 10,000. Form13 shows both and the profit 7,000, which is kept as
                   ' J利益(1) for business 1.
                   TypeAndLeave(m.TextBox17, "3")
                   TypeAndLeave(m.TextBox18, "1000")
                   m.RadioButton10.Checked = True
                   TypeAndLeave(m.TextBox54, "2")
                   TypeAndLeave(m.TextBox53, "5000")
                   m.Close()
                   Dim f = UI.Forms.Form13_事業計画
                   f.Show()
                   Assert.Equal({"3,000", "10,000", "7,000"}, {f.TextBox9.Text, f.TextBox10.Text, f.TextBox11.Text})
                   Assert.Equal(7000.0, J利益(1))
                   f.TextBox1.Text = "方針"
                   f.TextBox3.Text = "通年"
                   ' Button1 moves to business 2, so 通年 stays with 実施予定(1) and 夏 goes to 実施予定(2).
                   f.Button1.PerformClick()
                   f.TextBox3.Text = "夏"
                   f.RadioButton5.Checked = True
                   Assert.Equal({"通年", "夏"}, {実施予定(1), 実施予定(2)})
                   f.Close()
                   Dim g = UI.Forms.Form13_事業計画
                   g.Show()
                   Assert.Equal("方針", g.TextBox1.Text)
                   Assert.Equal("通年", g.TextBox3.Text)
                   ' Reopening starts at business 1 again, and Button1 brings back 夏 together with
                   ' its rating.
                   g.Button1.PerformClick()
                   Assert.Equal("夏", g.TextBox3.Text)
                   Assert.True(g.RadioButton5.Checked)
               End Sub)
    End Sub
End Class
