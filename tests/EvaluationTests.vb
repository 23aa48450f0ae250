Imports Loupe2015.Module1

Public Class EvaluationTests
    Public Sub New()
        ' xUnit makes a new instance per test, so every test here starts after UI.CloseAll with
        ' 起動mode 55 and the three registration values set.
        UI.CloseAll()
        起動mode = 55
        記載者st = "山田" : Mailst = "taro@example.org" : 所属st = "事務局"
    End Sub

    <Fact>
    Public Sub Form14AnswersSetButtonsAndScoresAndComeBack()
        UI.Run(Sub()
                   UI.Forms.Form2_目次.Show()
                   ' Form2's Button10 opens Form14.
                   UI.Forms.Form2_目次.Button10.PerformClick()
                   Dim f = UI.Forms.Form14_内外評価
                   ' ボタン holds five entries per question at index (question - 1) × 5 + choice,
                   ' i.e. the radio number minus 5: RadioButton6 is entry 1, RadioButton12 entry 7
                   ' and RadioButton75 entry 13 × 5 + 5 = 70.
                   f.RadioButton6.Checked = True    ' question 1, 良い (5)
                   f.RadioButton12.Checked = True   ' question 2, まあまあ (4)
                   f.RadioButton75.Checked = True   ' question 14, わからない (1)
                   f.RadioButton2.Checked = True
                   f.RichTextBox5.Text = "感想"
                   f.Button1.PerformClick()
                   Assert.True(ボタン(1) And ボタン(7) And ボタン(70))
                   Assert.Equal(3, ボタン.Count(Function(b) b))
                   ' 良い 5 and まあまあ 4 give 内部評価 9 of 35, 25.714…%, while question 14's わからない 1 goes
                   ' to 外部評価, 1 of 35, 2.857…%; both are compared to 6 decimals.
                   Assert.Equal(9 / 35 * 100, 内部評価, 6)
                   Assert.Equal(1 / 35 * 100, 外部評価, 6)
                   ' The test expects RadioButton2 to set 評価点F14 to 4.
                   Assert.Equal(4, 評価点F14)
                   ' Reopening Form14 must bring back the three answers, the radio choice and the
                   ' comment from the stored values.
                   UI.Forms.Form14_内外評価.Show()
                   f = UI.Forms.Form14_内外評価
                   Assert.True(f.RadioButton6.Checked And f.RadioButton12.Checked And f.RadioButton75.Checked)
                   Assert.True(f.RadioButton2.Checked)
                   Assert.Equal("感想", f.RichTextBox5.Text)
                   ' RadioButton10 is question 1's fifth entry, ボタン(5), so ボタン(1) is cleared and
                   ' 内部評価 falls from 9 to 1 + 4 = 5 of 35.
                   f.RadioButton10.Checked = True   ' question 1 again, わからない (1)
                   ' Button4 opens the evaluation view Form26, and the asserts after it show that
                   ' it also stores the changed answer.
                   f.Button4.PerformClick()
                   Assert.True(UI.Forms.Form26_フォーム評価.Visible)
                   Assert.False(ボタン(1))
                   Assert.Equal(5 / 35 * 100, 内部評価, 6)
               End Sub)
        ' No entry may reach UI.Boxes during the whole run.
        Assert.Empty(UI.Boxes)
    End Sub

    <Fact>
    Public Sub Form15SaveAndPrintStoreTheAnswersJustTicked()
        UI.Run(Sub()
                   UI.Forms.Form2_目次.Show()
                   ' Form2's Button11 opens Form15.
                   UI.Forms.Form2_目次.Button11.PerformClick()
                   Dim f = UI.Forms.Form15_監査
                   Assert.True(f.Visible)
                   ' As on Form14, the radio number minus five gives the index, so RadioButton7
                   ' sets KansaCheck(2) once Button5 stores it.
                   f.RadioButton7.Checked = True
                   f.Button5.PerformClick()
                   Assert.True(KansaCheck(2))
                   ' RadioButton8 is ticked but not stored with Button5; Button6 must store it
                   ' before opening the audit view, whose 採点(1) then reads the third rating.
                   f.RadioButton8.Checked = True
                   f.Button6.PerformClick()
                   Assert.True(UI.Forms.Form27_フォーム監査.Visible)
                   Assert.Equal("普通　(一般的)", UI.Forms.Form27_フォーム監査.採点(1))
                   UI.Forms.Form27_フォーム監査.Button6.PerformClick()
                   Assert.True(UI.Forms.Form15_監査.RadioButton8.Checked)
                   ' 3 / 35 × 100 = 8.57…, shown rounded as "9" after the audit view's Button6
                   ' returns to Form15.
                   Assert.Equal("9", UI.Forms.Form15_監査.Label3.Text)   ' 3 / 35 * 100
               End Sub)
    End Sub

    <Fact>
    Public Sub AuditViewPageFiveShowsTheCommentTypedOnForm15()
        Dim pages As New List(Of Byte())
        UI.Run(Sub()
                   ' One pass with an empty comment and one with text; the two captures must
                   ' differ, so the comment typed on Form15 reaches the audit view.
                   For Each comment In {"", "監査の感想"}
                       UI.Forms.Form2_目次.Show()
                       UI.Forms.Form2_目次.Button11.PerformClick()
                       UI.Forms.Form15_監査.RichTextBox5.Text = comment
                       UI.Forms.Form2_目次.Show()
                       ' Form2's Button9 opens the print menu Form23, whose Button4 opens the
                       ' audit view.
                       UI.Forms.Form2_目次.Button9.PerformClick()
                       UI.Forms.Form23_印刷.Button4.PerformClick()
                       Dim v = UI.Forms.Form27_会計業務監査
                       ' Button3 is pressed three times to reach the page that is captured.
                       v.Button3.PerformClick() : v.Button3.PerformClick() : v.Button3.PerformClick()
                       pages.Add(ChecklistTests.Page(v.PictureBox1))
                       v.Close()
                   Next
               End Sub)
        Assert.NotEqual(pages(0), pages(1))
    End Sub

    <Fact>
    Public Sub Form16ShowsRatingsAndScores()
        評価点F8 = 5 : 感想stF8 = "組織の感想" : 評価点F15 = 2 : 評価点F4 = 0
        組織評価点 = 45 : NOP法人評価点 = -10
        内部評価 = 60 : 外部評価 = 20 : 会計監査値 = 40 : 業務監査値 = 80
        ' From the values set above, 評価点F8 5 is expected as 良い with its comment in row 4, 評価点F15 2
        ' as 改善が必要 in row 11, and 評価点F4 0 as an empty row 0.
        UI.Run(Sub()
                   UI.Forms.Form2_目次.Show()
                   UI.Forms.Form2_目次.Button15.PerformClick()
                   Dim f = UI.Forms.Form16_評価
                   Assert.True(f.Visible)
                   Assert.Equal("良い", f.DataGridView1.Rows(4).Cells(1).Value)
                   Assert.Equal("組織の感想", f.DataGridView1.Rows(4).Cells(2).Value)
                   Assert.Equal("改善が必要", f.DataGridView1.Rows(11).Cells(1).Value)
                   Assert.Equal("", f.DataGridView1.Rows(0).Cells(1).Value)
                   ' The first two boxes are expected to show 50 and 0 for 組織評価点 45 and NOP法人評価点
                   ' -10, and the other four the values as set.
                   Assert.Equal({"50", "0", "60", "20", "40", "80"},
                                {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub Form23ButtonsOpenTheirViews()
        UI.Run(Sub()
                   ' Names of the forms that Form23's Button1 to Button4 are expected to open, in
                   ' that order.
                   Dim views = {"Form24_Form印刷保存", "Form25_NPO印刷", "Form26_評価印刷", "Form27_会計業務監査"}
                   For i As Integer = 0 To 3
                       UI.Forms.Form2_目次.Show()
                       UI.Forms.Form2_目次.Button9.PerformClick()
                       Dim menu = UI.Forms.Form23_印刷
                       CType(menu.Controls("Button" & (i + 1)), Button).PerformClick()
                       ' DoEvents lets the opened form finish showing; Single fails unless exactly
                       ' one form is visible, so the menu and the contents form must be hidden by
                       ' then.
                       Application.DoEvents()
                       Dim open = Application.OpenForms.Cast(Of Form).Single(Function(x) x.Visible)
                       Assert.Equal(views(i), open.Name)
                       open.Close()
                   Next
               End Sub)
        Assert.Empty(UI.Boxes)
    End Sub

    ''' <summary>
    ''' 画像保存 in the four print views: without the Print folder the error is shown and the screen
    ''' gets its colour back; with it, every page is saved.
    ''' </summary>
    <Fact>
    Public Sub PrintViewsSaveTheirPagesOrShowWhyNot()
        ' The Print folder is created only in the second pass, so the first pass goes through the
        ' error path in every view.
        Dim print = パス変換("C:\Loupe2015\MyData\Print")
        UI.Run(Sub()
                   For Each folder In {False, True}
                       If folder Then Directory.CreateDirectory(print)
                       For n = 1 To 4
                           UI.Forms.Form2_目次.Show()
                           UI.Forms.Form2_目次.Button9.PerformClick()
                           CType(UI.Forms.Form23_印刷.Controls("Button" & n), Button).PerformClick()
                           Dim v = Application.OpenForms.Cast(Of Form).Single(Function(x) x.Visible)
                           Dim p = v.Controls.Find("PictureBox1", True)(0)
                           ' 画像保存 is Button5 in the first view and Button4 in the other three.
                           CType(v.Controls(If(n = 1, "Button5", "Button4")), Button).PerformClick()
                           ' After saving or failing, the picture must not be left white.
                           Assert.NotEqual(Drawing.Color.White, p.BackColor)
                           v.Close()
                       Next
                   Next
               End Sub)
        ' Without the folder, each of the four views is expected to add one entry to UI.Boxes that
        ' does not start with 通知:.
        Assert.Equal(4, UI.Boxes.Where(Function(b) Not b.StartsWith("通知:")).Count())
        ' With the folder, every page is saved as a JPEG: 7 + 7 + 4 + 5 = 23 files.
        Assert.Equal(7 + 7 + 4 + 5, Directory.GetFiles(print, "*.jpg").Length)
    End Sub

    ''' <summary>The orientation picked in the print views' page setup reaches every printed page.</summary>
    <Fact>
    Public Sub PageSetupChoiceReachesThePrintedPages()
        Dim landscape As New List(Of Boolean)
        ' In each modal dialog, here the page setup, the handler finds the landscape option by
        ' control name, ticks it and accepts.
        Dim pick = ChecklistTests.Dialogs(Sub(d)
                                              CType(d.Controls.Find("radio_landscape", True)(0), RadioButton).Checked = True
                                              d.AcceptButton.PerformClick()
                                          End Sub)
        UI.Run(Sub()
                   Dim f24 = UI.Forms.Form24_Form印刷保存, f25 = UI.Forms.Form25_NPO印刷, f26 = UI.Forms.Form26_評価印刷, f27 = UI.Forms.Form27_会計業務監査
                   Dim views As Form() = {f24, f25, f26, f27}
                   Dim docs = {f24.PrintDocument1, f25.PrintDocument1, f26.PrintDocument1, f27.PrintDocument1}
                   ' Page setup is Button1 on Form24 and Button5 on the other three views.
                   Dim buttons = {f24.Button1, f25.Button5, f26.Button5, f27.Button5}
                   For i = 0 To 3
                       views(i).Show()
                       Application.DoEvents()
                       ' With a preview controller, the pages drawn after the page setup are
                       ' rendered in memory and never reach a printer.
                       docs(i).PrintController = New Drawing.Printing.PreviewPrintController()
                       AddHandler docs(i).PrintPage, Sub(s, e) landscape.Add(e.PageSettings.Landscape)
                       pick.Start()
                       buttons(i).PerformClick()
                       pick.Stop()
                   Next
               End Sub)
        pick.Dispose()
        ' Every page of the four documents, 23 in all, must report landscape.
        Assert.Equal(7 + 7 + 4 + 5, landscape.Count)
        Assert.All(landscape, Sub(l) Assert.True(l))
    End Sub

    ''' <summary>
    ''' Question 2 left open shows no answer, not question 1's, in the evaluation view, its print
    ''' view and the audit view.
    ''' </summary>
    <Fact>
    Public Sub AnUnansweredQuestionShowsNoAnswer()
        Dim pages As New List(Of Byte())
        UI.Run(Sub()
                   For Each answered In {False, True}
                       ボタン(2) = True : ボタン(7) = answered : KansaCheck(2) = True : KansaCheck(7) = answered
                       ' ボタン(7) and KansaCheck(7) are question 2's second choice, so in the False
                       ' pass only question 1's ボタン(2) and KansaCheck(2) are set.
                       UI.Forms.Form2_目次.Show()
                       UI.Forms.Form2_目次.Button10.PerformClick()
                       ' Form14's Button4 opens the evaluation view captured next; then Form23's
                       ' Button3 and Button4 open the print and audit views.
                       UI.Forms.Form14_内外評価.Button4.PerformClick()
                       pages.Add(ChecklistTests.Page(UI.Forms.Form26_フォーム評価.PictureBox1))
                       UI.Forms.Form26_フォーム評価.Close()
                       For Each n In {3, 4}
                           UI.Forms.Form2_目次.Show()
                           UI.Forms.Form2_目次.Button9.PerformClick()
                           CType(UI.Forms.Form23_印刷.Controls("Button" & n), Button).PerformClick()
                           Dim v = Application.OpenForms.Cast(Of Form).Single(Function(x) x.Visible)
                           pages.Add(ChecklistTests.Page(CType(v.Controls.Find("PictureBox1", True)(0), PictureBox)))
                           v.Close()
                       Next
                   Next
               End Sub)
        ' Each pass captures three views, so capture i of the unanswered pass is compared with the
        ' same view at i + 3; every view must change once question 2 is answered.
        For i = 0 To 2
            Assert.NotEqual(pages(i), pages(i + 3))
        Next
    End Sub
End Class
