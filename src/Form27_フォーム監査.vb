''' <summary>
''' Builds a five-page audit report for the screen and the printer. Each page lists numbered audit
''' items. Every item shows its question text, taken from Form15_監査's text boxes, a rating that 採点
''' picks from the KansaCheck flags, and fixed guidance text. The drawing routines 出力Ａ to 出力Ｅ take
''' their Graphics from either the stored paint arguments or the stored print-page arguments,
''' depending on 印刷起動, and shift every x by 横空. On screen, Button2 and Button3 move 表示頁 around the
''' pages and PictureBox1's Paint handler draws the chosen page. For printing, Button4 raises 印刷起動
''' and sets 横空 before opening the dialogs, and 頁描画 walks curPageNumber from 1 to 5. The flag has to
''' be True while pages are requested and False otherwise, or 頁描画 draws nothing and the routines use
''' the wrong Graphics.
''' </summary>
Public Class Form27_フォーム監査
    ''' <summary>
    ''' Page shown on screen. Button2 and Button3 keep it in 1 to 5, and PictureBox1_Paint picks the
    ''' drawing routine from it.
    ''' </summary>
    Dim 表示頁 As Integer = 1
    ''' <summary>
    ''' Opens Form2_目次 and closes this form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Goes back to Form15_監査, which is the form whose text boxes hold the question text these
    ''' pages read.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form15_監査.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves to the next page and wraps from 5 to 1, so 4 becomes 5 and 5 becomes 1. 横空 is reset to
    ''' 0 so the screen copy starts at the left edge. A value outside 1 to 5 matches no branch and
    ''' stays as it is, and Paint then draws nothing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        横空 = 0
        If 表示頁 = 1 Then
            表示頁 = 2
        ElseIf 表示頁 = 2 Then
            表示頁 = 3
        ElseIf 表示頁 = 3 Then
            表示頁 = 4
        ElseIf 表示頁 = 4 Then
            表示頁 = 5
        ElseIf 表示頁 = 5 Then
            表示頁 = 1
        End If
        ' Refresh invalidates PictureBox1 and repaints it at once, so Paint runs and draws the
        ' newly chosen page.
        Call PictureBox1.Refresh()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Moves to the previous page and wraps from 1 to 5, so 2 becomes 1 and 1 becomes 5. It
    ''' otherwise mirrors Button2, including the reset of 横空 and the refresh.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        横空 = 0
        If 表示頁 = 1 Then
            表示頁 = 5
        ElseIf 表示頁 = 2 Then
            表示頁 = 1
        ElseIf 表示頁 = 3 Then
            表示頁 = 2
        ElseIf 表示頁 = 4 Then
            表示頁 = 3
        ElseIf 表示頁 = 5 Then
            表示頁 = 4
        End If
        Call PictureBox1.Refresh()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Sets the starting size and scrolling. PictureBox1 is 700 wide and the form is 20 wider, 720
    ''' in all, with a fixed height of 500.
    ''' </summary>
    Private Sub Form27_フォーム監査_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AutoScroll = False
        PictureBox1.Width = 700
        Me.Width = PictureBox1.Width + 20
        Me.Height = 500
        ' With scrolling on, the user can reach the lower part of PictureBox1. Each page routine
        ' sets the box's height to its last y plus 100.
        Me.AutoScroll = True
        Me.AutoScrollMargin = New Size(0, 100)      '余白の設定(幅、高さ)
        Me.AutoScrollMinSize = New Size(0, 200)      '最小サイズの設定(幅、高さ)
        Me.AutoScrollPosition = New Point(0, 0)     '表示位置をスクロールする
    End Sub

    ''' <summary>
    ''' Raises 保存Fg and calls データ保存 with the wait cursor shown. The default cursor comes back once
    ''' the call returns.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        Call データ保存()
        Cursor = Cursors.Default
        Exit Sub
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        印刷起動 = True
        ' 印刷起動 is already True at this point. So the page routines draw on 印刷e, and
        ' PictureBox1_Paint returns without drawing. Setting 横空 to 100 moves every x on paper 100
        ' units to the right; for example, the page title goes from 10 to 110.
        Try
            横空 = 100
            ' Sets the preview window's size to 300 by 450 before it opens.
            PrintPreviewDialog1.Width = 300
            PrintPreviewDialog1.Height = 450
            ' ShowDialog renders all five pages through PrintPage for the preview. The print dialog
            ' follows: OK renders them again for the printer, Cancel prints nothing.
            PrintPreviewDialog1.ShowDialog()
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' Under Mono the preview leaves its own controller on the document, so the print is sent
                ' to the printer through a printing controller again.
                PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New Printing.StandardPrintController())
                ' The preview's pass ended on page 5, which reset curPageNumber to 1. So this
                ' print run also starts at page 1.
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            ' Any failure in the dialogs or in printing only shows its message. 印刷起動 and 横空 are
            ' reset after the Try block in every case, so screen drawing resumes afterwards.
            MessageBox.Show(ex.Message)
        End Try
        印刷起動 = False
        横空 = 0
        Exit Sub
    End Sub
    ''' <summary>
    ''' Counter for the page being printed, from 1 to 5. It is kept apart from 表示頁 so that printing
    ''' never changes the page shown on screen.
    ''' </summary>
    Dim curPageNumber As Integer = 1
    ''' <summary>
    ''' True only while Button4 runs the preview and print dialogs. It chooses between 印刷e and
    ''' Painte in the drawing routines, blocks screen painting during that time, and lets 頁描画 draw.
    ''' </summary>
    Dim 印刷起動 As Boolean = False
    ''' <summary>
    ''' Arguments of the page currently being printed. They are stored so the parameterless drawing
    ''' routines can reach its Graphics, and they are only meaningful during the PrintPage call that
    ''' set them.
    ''' </summary>
    Private 印刷e As System.Drawing.Printing.PrintPageEventArgs
    ''' <summary>
    ''' Passes sender and e on to 画像経由印刷, together with 頁描画 as the routine that draws each page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Draws one printed page, chosen by curPageNumber, and tells the print document whether more
    ''' pages follow. It works on 印刷e, which it sets from e before drawing.
    ''' </summary>
    Private Sub 頁描画(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Outside Button4's printing run, nothing is drawn and e is left as it came in.
        If 印刷起動 = False Then
            Exit Sub
        End If
        印刷e = e
        Try
            ' Pages 1 to 4 set HasMorePages to True, so the document asks again. Page 5 sets it to
            ' False and ends the run. For example, the third request draws 出力Ｃ and leaves
            ' curPageNumber at 4.
            If curPageNumber = 1 Then
                Call 出力Ａ()
                e.HasMorePages = True
            ElseIf curPageNumber = 2 Then
                Call 出力Ｂ()
                e.HasMorePages = True
            ElseIf curPageNumber = 3 Then
                Call 出力Ｃ()
                e.HasMorePages = True
            ElseIf curPageNumber = 4 Then
                Call 出力Ｄ()
                e.HasMorePages = True
            ElseIf curPageNumber = 5 Then
                Call 出力Ｅ()
                e.HasMorePages = False
            End If
            ' The counter moves forward only after a page routine has returned. If it throws,
            ' control jumps to Catch and the same page number is used on the next request.
            curPageNumber += 1
            ' After page 5 the counter goes back to 1. This lets the print run that follows the
            ' preview, or any later print, start again from page 1.
            If e.HasMorePages = False Then
                curPageNumber = 1
            End If
        Catch ex As Exception
            ' A drawing failure is shown as a message and is not passed on to the print document.
            MessageBox.Show(ex.Message)
        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Paint arguments of the current screen repaint. They are stored so the drawing routines can
    ''' reach PictureBox1's Graphics when 印刷起動 is False.
    ''' </summary>
    Dim Painte As PaintEventArgs
    ''' <summary>
    ''' Horizontal offset added to every x in the drawing routines. It is 0 on screen and 100 while
    ''' Button4 prints.
    ''' </summary>
    Dim 横空 As Integer = 0
    ''' <summary>
    ''' Draws the page given by 表示頁 on PictureBox1, using the same routines that printing uses.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        ' While printing, the routines would take 印刷e's Graphics instead of this paint surface. So
        ' a repaint that arrives during the dialogs is skipped.
        If 印刷起動 = True Then
            Exit Sub
        End If
        Painte = e
        If 表示頁 = 1 Then
            Call 出力Ａ()
        ElseIf 表示頁 = 2 Then
            Call 出力Ｂ()
        ElseIf 表示頁 = 3 Then
            Call 出力Ｃ()
        ElseIf 表示頁 = 4 Then
            Call 出力Ｄ()
        ElseIf 表示頁 = 5 Then
            Call 出力Ｅ()
        End If
        印刷起動 = False
        Exit Sub
    End Sub
    ''' <summary>
    ''' Turns the answer for item St into one of five rating texts, ordered from best to "don't
    ''' know". For St 1 to 16 it checks five KansaCheck flags in order, and the first True one wins.
    ''' For St 17 it uses 評価点F15 instead. It returns "" when no flag in the group is set or when St
    ''' is outside 1 to 17.
    ''' </summary>
    Function 採点(ByVal St As Integer) As String
        採点 = ""
        ' Items 1 to 7 use consecutive groups of five, starting at 1 + 5 × (St − 1). For example,
        ' St 3 checks flags 11 to 15. If flags 13 and 14 are both True, 13 is found first and the
        ' third rating is returned.
        If St = 1 Then
            If KansaCheck(01) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(02) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(03) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(04) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(05) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 2 Then
            If KansaCheck(06) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(07) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(08) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(09) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(10) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 3 Then
            If KansaCheck(11) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(12) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(13) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(14) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(15) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 4 Then
            If KansaCheck(16) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(17) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(18) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(19) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(20) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 5 Then
            If KansaCheck(21) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(22) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(23) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(24) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(25) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 6 Then
            If KansaCheck(26) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(27) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(28) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(29) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(30) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 7 Then
            If KansaCheck(31) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(32) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(33) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(34) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(35) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 8 Then
            ' From item 8 to item 14 the groups run backwards through 66 down to 36. Item 8 uses
            ' 66 to 70, item 9 uses 61 to 65, and so on to item 14, which uses 36 to 40. Any new
            ' item has to follow this table, not the pattern used for items 1 to 7.
            If KansaCheck(66) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(67) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(68) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(69) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(70) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 9 Then
            If KansaCheck(61) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(62) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(63) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(64) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(65) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 10 Then
            If KansaCheck(56) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(57) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(58) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(59) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(60) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 11 Then
            If KansaCheck(51) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(52) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(53) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(54) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(55) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 12 Then
            If KansaCheck(46) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(47) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(48) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(49) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(50) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 13 Then
            If KansaCheck(41) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(42) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(43) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(44) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(45) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 14 Then
            If KansaCheck(36) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(37) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(38) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(39) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(40) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 15 Then
            ' Items 15 and 16 go back to ascending groups, 71 to 75 and 76 to 80.
            If KansaCheck(71) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(72) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(73) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(74) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(75) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 16 Then
            If KansaCheck(76) = True Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf KansaCheck(77) = True Then
                採点 = "まあまあ　(良好である)"
            ElseIf KansaCheck(78) = True Then
                採点 = "普通　(一般的)"
            ElseIf KansaCheck(79) = True Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf KansaCheck(80) = True Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        ElseIf St = 17 Then
            ' The self-rating maps the score straight to a text, where 5 is the best and 1 is
            ' "don't know". Any other value, including 0, gives "".
            If 評価点F15 = 5 Then
                採点 = "良い　(問題がなく良好である)"
            ElseIf 評価点F15 = 4 Then
                採点 = "まあまあ　(良好である)"
            ElseIf 評価点F15 = 3 Then
                採点 = "普通　(一般的)"
            ElseIf 評価点F15 = 2 Then
                採点 = "改善が必要　(問題点を認識している)"
            ElseIf 評価点F15 = 1 Then
                採点 = "わからない　(知識がない)"
            End If
            Exit Function
        End If
    End Function
    Private Sub 出力Ａ()
        Dim mj As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim txt As String = ""

        Dim rect As RectangleF = New RectangleF()
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near

        Dim g As Graphics

        ' The same layout code serves both outputs. Only the Graphics changes, chosen by 印刷起動, so
        ' 印刷e or Painte must already be set before any of these routines is called.
        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        Dim x As Double
        Dim y As Double

        txt = "＊＊＊　監　査　＊＊＊  頁１"
        x = 10 + 横空
        y = 55
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ 会計監査 ]"
        x = 20 + 横空
        y += 20
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ １．経理責任 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        ' The question text is read from Form15_監査's text box each time the page is drawn, so
        ' edits there show up on the next repaint or print. On this page, items 1 to 4 read
        ' TextBox7 down to TextBox4.
        txt = "問．" + Form15_監査.TextBox7.Text
        x = 30 + 横空
        Dim w As Double = 600
        Dim h As Double = 50
        ' Drawing into a RectangleF wraps the text at 600 wide, and text past the box's height is
        ' cut off. The box starts 20 below the header line.
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        ' The frame starts 3 above the text rectangle and is 3 taller. Its bottom edge therefore
        ' matches the rectangle's bottom, leaving a small margin above the first line of text.
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(1) + " ]"
        x = 30 + 横空
        ' The answer line sits 80 below the header. That clears the 50-high question box, which
        ' starts 20 below the header and ends at header + 70.
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "出納責任者・会計責任者・会計担当理事を選任して、出納のルールを決めておく。" + vbLf + "決算書のみで決算はできない。決済者の承認がある費用支払いの記録がなければ詳細は一切分からない。" + vbLf + "費用対効果が確認できる事業報告書等がなければ、費用の支出が適切であるかは判断できない。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        ' Skips past the 100-high guidance box, which starts 20 below the answer line, so the next
        ' header lands below it.
        y += 120

        txt = "[ ２．出納 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox6.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(2) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "出納担当が判断して支払いできる金額と支払い項目を決めておく。" + vbLf + "支払いは、必ず事業費用であるか法人管理費用である。" + vbLf + "それらに当てはまらない請求は、理事会あるいは担当理事の承認を得ること。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ ３．支出 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox5.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(3) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "非営利活動であるから賃金が最低賃金でよいということはない。一般企業と同等である。" + vbLf + "事業費用と法人管理費は区分する。" + vbLf + "特に役員支払いは、報酬、給与、費用弁償支払いとに区別する。さらに、事業に掛かる支払いなのか法人管理業務に掛かる支払いなのかを区分する。" + vbLf + "ＮＰＯ法人会計基準ハンドブック　28頁" + vbLf + " http://npokaikeikijun.jp/wp-content/uploads/2012/02/handbook201202.pdf　"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ ４．計算書類 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox4.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(4) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "ＮＰＯ法人会計基準ハンドブック　17頁　財務諸表の体系は？" + vbLf + "同　財務諸表の注記とは？。" + vbLf + " http://npokaikeikijun.jp/wp-content/uploads/2012/02/handbook201202.pdf　" + vbLf + vbLf + "「合理的に算定できる」「客観的に把握できる」とは？" + vbLf + "ＮＰＯ法人会計基準ハンドブック　49頁"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        ' Grows PictureBox1 to the final y plus 100, so the form's scrolling can reach the whole
        ' page on screen. For example, y ends at 1185 here, so the height becomes 1285. This also
        ' runs while printing.
        PictureBox1.Height = y + 100
    End Sub
    ''' <summary>
    ''' Draws page 2, with accounting items 5 to 7 and their questions from TextBox3 down to
    ''' TextBox1. It uses the same layout steps as 出力Ａ.
    ''' </summary>
    Private Sub 出力Ｂ()
        Dim mj As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim txt As String = ""

        Dim rect As RectangleF = New RectangleF()
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near

        Dim g As Graphics

        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        Dim x As Double
        Dim y As Double
        Dim w As Double
        Dim h As Double

        txt = "＊＊＊　監　査　＊＊＊  頁２"
        x = 10 + 横空
        y = 55
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ 会計監査 ]"
        x = 20 + 横空
        y += 20
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ ５．各種帳簿 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox3.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(5) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "現金は、入出金の発生月日で記帳。証憑書類として、領収書・入出金伝票があること。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ ６．貸借対照表 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox2.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(6) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "ＮＰＯ法人会計基準ハンドブック　20頁　貸借対照表とは？" + vbLf + "同　21頁。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ ７．活動計算書 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox1.Text
        x = 30 + 横空
        w = 600
        ' Item 7 has a question box 100 high instead of 50. That is why its answer line below
        ' drops 150 instead of 80 to stay clear of the box.
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(7) + " ]"
        x = 30 + 横空
        y += 150
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "ＮＰＯ法人会計基準ハンドブック　18頁　活動計算書とは？"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        PictureBox1.Height = y + 100
    End Sub
    ''' <summary>
    ''' Draws page 3, which opens the operations section with items 8 to 11. Their questions come
    ''' from TextBox16 down to TextBox13.
    ''' </summary>
    Private Sub 出力Ｃ()
        Dim mj As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim txt As String = ""

        Dim rect As RectangleF = New RectangleF()
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near

        Dim g As Graphics

        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        Dim x As Double
        Dim y As Double
        Dim w As Double
        Dim h As Double

        txt = "＊＊＊　監　査　＊＊＊  頁３"
        x = 10 + 横空
        y = 55
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ 業務監査 ]"
        x = 20 + 横空
        y += 20
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ ８．社員総会・理事会 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox16.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(8) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "社員総会・理事会の開催方法等や議事録作成記載事項は、定款に記載されている。。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ ９．役所届出 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox15.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(9) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "静岡県ＮＰＯ事務のてびきⅠ-8　　11 所轄庁へ提出する申請・届出等一覧" + vbLf + "組合等登記令 別表"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ １０．県税事務所・市町村税務担当部署 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox14.Text
        x = 30 + 横空
        w = 600
        ' Items 10 and 11 get 70-high question boxes. Their answer lines drop 100, which is 20 of
        ' offset plus 70 of box plus 10 of gap.
        h = 70
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(10) + " ]"
        x = 30 + 横空
        y += 100
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "特定非営利活動であっても課税されることがある。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ １１．税務署・社会保険事務所・労働基準監督署 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox13.Text
        x = 30 + 横空
        w = 600
        h = 70
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(11) + " ]"
        x = 30 + 横空
        y += 100
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "給与を支払う職員がいれば、一般企業と同じ。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        PictureBox1.Height = y + 100
    End Sub

    ''' <summary>
    ''' Draws page 4, with operations items 12 to 15 and their questions from TextBox12 down to
    ''' TextBox9. Items 14 and 15 use the 70-high question box with a 100 drop.
    ''' </summary>
    Private Sub 出力Ｄ()
        Dim mj As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim txt As String = ""

        Dim rect As RectangleF = New RectangleF()
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near
        Dim g As Graphics
        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        Dim x As Double
        Dim y As Double
        Dim w As Double
        Dim h As Double

        txt = "＊＊＊　監　査　＊＊＊  頁４"
        x = 10 + 横空
        y = 55
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ 業務監査 ]"
        x = 20 + 横空
        y += 20
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ １２．ガバナンス ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox12.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(12) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "社員総会・理事会の議事録記載事項は定款に規定されている。" + vbLf + "議事録には、発言者名や反対意見があれば、その意見など議決に至った経緯を記載する。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ １３．会員管理 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox11.Text
        x = 30 + 横空
        w = 600
        h = 50
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(13) + " ]"
        x = 30 + 横空
        y += 80
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "会員の入会時に、会員の権利及び会費の支払い方法や法人のミッション・ビジョンを説明する資料を配布する等で、会員への周知が必要。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ １４．アカウンタビリティ ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox10.Text
        x = 30 + 横空
        w = 600
        h = 70
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(14) + " ]"
        x = 30 + 横空
        y += 100
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "説明責任。　支援者及び受益者への活動報告と説明は、フィードバックを得る為にも必須。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        txt = "[ １５．マネージメント]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox9.Text
        x = 30 + 横空
        w = 600
        h = 70
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(15) + " ]"
        x = 30 + 横空
        y += 100
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "マネージメントは、継続的な組織運営に必要な考え方。" + vbLf + "「ネクスト・ソサエティ」情報型組織が次の"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 120

        PictureBox1.Height = y + 100
    End Sub
    ''' <summary>
    ''' Draws page 5. It shows item 16 from TextBox8, the writer's comments from 感想stF15, the
    ''' self-rating, and the two section scores. It is the last page in both the screen cycle and
    ''' the print sequence.
    ''' </summary>
    Private Sub 出力Ｅ()
        Dim mj As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim txt As String = ""

        Dim rect As RectangleF = New RectangleF()
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near

        Dim g As Graphics

        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        Dim x As Double
        Dim y As Double
        Dim w As Double
        Dim h As Double

        txt = "＊＊＊　監　査　＊＊＊  頁５"
        x = 10 + 横空
        y = 55
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ 業務監査 ]"
        x = 20 + 横空
        y += 20
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "[ １６．外部契約]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "問．" + Form15_監査.TextBox8.Text
        x = 30 + 横空
        w = 600
        h = 70
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Gold, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)

        txt = "答．[ " + 採点(16) + " ]"
        x = 30 + 横空
        y += 100
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "法人の契約は、代表権をもつ理事で契約される。代表権をもたない理事での契約は、基本的に無効。" + vbLf + "代表理事が代表となっている他の団体等と契約する場合は、「利益相反行為」となる。" + vbLf + "法人によっては、複数の理事が代表権をもつよう定款に定めることもある。"
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        ' This step uses 180 instead of the usual 120, leaving extra space before the comments
        ' section.
        y += 180

        txt = "[ 記載者　感想 ]"
        x = 20 + 横空
        y += 30
        g.DrawString(txt, mj, Brushes.Black, x, y)

        ' The comment text comes from 感想stF15 rather than a text box. It is wrapped and cut off in
        ' the same 600 by 100 box as the guidance text.
        txt = 感想stF15
        x = 30 + 横空
        w = 600
        h = 100
        rect = New RectangleF(x, y + 20, w, h)
        g.DrawString(txt, mj, Brushes.Black, rect, sf)
        g.DrawRectangle(Pens.Black, rect.X, rect.Y - 3, rect.Width, rect.Height + 3)
        y += 180

        ' The self-rating line is drawn at the y reached after the comments box plus 180, without
        ' its own extra step. It passes 17 to 採点, so the text depends on 評価点F15.
        txt = "自己評価．[ " + 採点(17) + " ]"
        x = 30 + 横空
        g.DrawString(txt, mj, Brushes.Black, x, y)

        ' With the "##0" format a score of 0 prints as 0.
        txt = "会計監査　点数．[ " + Format(会計監査値, "##0") + " ]"
        x = 30 + 横空
        y += 20
        g.DrawString(txt, mj, Brushes.Black, x, y)

        txt = "業務監査　点数．[ " + Format(業務監査値, "##0") + " ]"
        ' The operations score shares the accounting score's line and starts at x 300, 270 to the
        ' right. The unchanged y keeps both on the same row.
        x = 300 + 横空
        y = y
        g.DrawString(txt, mj, Brushes.Black, x, y)

        ' The page ends with the score row, so the height is that row's y plus 100.
        PictureBox1.Height = y + 100

    End Sub

    ''' <summary>
    ''' Saves the current screen page as a bitmap file. The file name is "監査" followed by the page
    ''' number; for example, page 3 is saved as 監査3.bmp. The full path is passed through パス変換 before
    ''' saving.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim 画像名 As String = "監査" + 表示頁.ToString
        Dim w As Integer = PictureBox1.Size.Width
        Dim h As Integer = PictureBox1.Size.Height
        Try
            ' The background is made white before capturing and set back to Plum afterwards. The
            ' restore happens after the Try block, so it also runs when saving fails.
            PictureBox1.BackColor = Color.White
            Dim fname As String = パス変換("C:\Loupe2015\MyData\Print\" + 画像名 + ".bmp")
            Using bmp As New Bitmap(w, h)
                ' DrawToBitmap makes the box render itself, Paint included, into the bitmap at its
                ' current size. That size includes the height set by the last page drawn. The
                ' Using block disposes the bitmap once it has been saved.
                PictureBox1.DrawToBitmap(bmp, New Rectangle(0, 0, w, h))
                bmp.Save(fname, Imaging.ImageFormat.Bmp)
            End Using
        Catch ex As Exception
            ' A capture or save failure only shows its message. Any file already there under that
            ' name is what Save would write over.
            MessageBox.Show(ex.Message)
        End Try
        PictureBox1.BackColor = Color.Plum
    End Sub


End Class
