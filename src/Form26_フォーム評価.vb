''' <summary>
''' Shows and prints a five-page report of internal and external evaluation answers, drawn with GDI+
''' onto PictureBox1 on screen or onto printer pages. The Paint handler and the print page handler
''' each store their event args in a field and then call one of 出力Ａ to 出力Ｅ. Those routines pick the
''' Graphics from the field that matches the 印刷起動 flag and lay out text at fixed coordinates,
''' shifted right by 横空. Screen paging uses 表示頁 and the print run uses curPageNumber, so printing
''' never moves the page shown on screen. Each answer is found by scanning five ボタン entries and
''' turning the selected index into a label with 評価表示.
''' </summary>
Public Class Form26_フォーム評価
    ''' <summary>
    ''' Page shown on screen. The Button2 and Button3 handlers keep it within 1 to 5, and
    ''' PictureBox1_Paint draws something only for those five values.
    ''' </summary>
    Dim 表示頁 As Integer = 1 '表示されているページ
    ''' <summary>
    ''' Page counter for the print run, read and advanced only in 頁描画 and reset in Button4_Click.
    ''' </summary>
    Dim curPageNumber As Integer = 1
    '印刷状態
    Dim 印刷起動 As Boolean = False
    ''' <summary>
    ''' Event args of the page being printed, stored by 頁描画 just before an 出力 routine runs. The 出力
    ''' routines take their Graphics from it while 印刷起動 is True.
    ''' </summary>
    Dim 印刷e As Printing.PrintPageEventArgs
    ''' <summary>
    ''' Event args of the current PictureBox1 paint, stored by PictureBox1_Paint. The 出力 routines
    ''' use them while 印刷起動 is False, so they are valid only during that paint.
    ''' </summary>
    Dim Painte As PaintEventArgs
    ''' <summary>
    ''' Left offset added to every x coordinate. It is 0 on screen and 100 during Button4_Click, so
    ''' a title drawn at x 10 on screen prints at x 110.
    ''' </summary>
    Dim 横空 As Integer = 0

    ''' <summary>
    ''' Sets the picture box to 680 wide and makes the form 20 wider than that. AutoScroll is off
    ''' while sizing and then turned back on, with a 100-unit bottom margin so the lower end of a
    ''' tall page can be scrolled into view.
    ''' </summary>
    Private Sub Form26_フォーム評価_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AutoScroll = False
        PictureBox1.Width = 680
        Width = PictureBox1.Width + 20
        Height = 500
        AutoScroll = True
        AutoScrollMargin = New Size(0, 100)
        AutoScrollMinSize = New Size(0, 200)
        AutoScrollPosition = New Point(0, 0)

    End Sub

    'データ保存
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        保存Fg = True
        ' 保存Fg is raised before データ保存 runs, and the wait cursor is shown only while that call is
        ' running.
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub

    '目次に戻る
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The target form is shown before this one closes; Button5 below follows the same pattern
        ' for Form14_内外評価.
        Form2_目次.Show()
        Close()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form14_内外評価.Show()
        Close()
    End Sub

    ''' <summary>
    ''' Steps back one page, wrapping from 1 to 5. A value outside 1 to 5 is left as it is.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click '前頁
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
        ' Refresh repaints at once, so PictureBox1_Paint draws the new 表示頁 before the handler
        ' returns.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Steps forward one page and wraps from 5 back to 1, for example 4 → 5 → 1 → 2.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click '次頁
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
        ' As in Button3_Click, the repaint happens immediately with the new page.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Runs a print preview and then the printer dialog. 印刷起動 stays True for the whole run, so 頁描画
    ''' draws and PictureBox1_Paint stays idle.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click '印刷
        印刷起動 = True
        ' 印刷起動 and 横空 are reset after the Try block. They return to their screen values even when
        ' the preview or the print throws.
        Try
            横空 = 100
            ' The preview window opens at 300 by 450.
            PrintPreviewDialog1.Width = 300
            PrintPreviewDialog1.Height = 450
            ' curPageNumber is set to 1 here and again after the dialog closes so that both the
            ' preview and the real print start at page one.
            curPageNumber = 1
            PrintPreviewDialog1.ShowDialog()
            curPageNumber = 1
            ' The print dialog follows the preview: OK prints the five pages, Cancel prints nothing.
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' Under Mono the preview leaves its own controller on the document, so the print is sent
                ' to the printer through a printing controller again.
                PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New Printing.StandardPrintController())
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            ' Any exception from the preview, the dialog or the print is shown in a message box
            ' and is not rethrown.
            MessageBox.Show(ex.Message)
        End Try
        印刷起動 = False
        横空 = 0
    End Sub

    ''' <summary>
    ''' Handles each page request of PrintDocument1 by passing the event args to 画像経由印刷, with 頁描画 as
    ''' a delegate.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Draws the page given by curPageNumber. Pages 1 to 4 set HasMorePages to True so another page
    ''' is requested, and page 5 sets it to False to end the document. The method does nothing
    ''' unless 印刷起動 is set.
    ''' </summary>
    Private Sub 頁描画(sender As Object, e As Printing.PrintPageEventArgs)
        If 印刷起動 = False Then Exit Sub
        印刷e = e
        Try

            If curPageNumber = 1 Then
                出力Ａ()
                e.HasMorePages = True
            ElseIf curPageNumber = 2 Then
                出力Ｂ()
                e.HasMorePages = True
            ElseIf curPageNumber = 3 Then
                出力Ｃ()
                e.HasMorePages = True
            ElseIf curPageNumber = 4 Then
                出力Ｄ()
                e.HasMorePages = True
            ElseIf curPageNumber = 5 Then
                出力Ｅ()
                e.HasMorePages = False
            End If
            ' A counter outside 1 to 5 draws nothing. HasMorePages then keeps its default of
            ' False, so the check below also puts the counter back to 1.
            curPageNumber += 1
            ' After page 5 the next run, such as a print from the preview window, starts at page 1.
            If e.HasMorePages = False Then curPageNumber = 1
        Catch ex As Exception
            ' If an 出力 routine throws, the counter is not advanced and HasMorePages keeps its
            ' default of False, so the document ends at that page.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Draws the page given by 表示頁. It exits while 印刷起動 is True, because the 出力 routines would then
    ''' draw onto 印刷e's Graphics and not onto the screen.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        If 印刷起動 = True Then Exit Sub
        ' Painte has to be set before the 出力 call, which reads its Graphics from this field.
        Painte = e
        If 表示頁 = 1 Then
            出力Ａ()
        ElseIf 表示頁 = 2 Then
            出力Ｂ()
        ElseIf 表示頁 = 3 Then
            出力Ｃ()
        ElseIf 表示頁 = 4 Then
            出力Ｄ()
        ElseIf 表示頁 = 5 Then
            出力Ｅ()
        End If
        印刷起動 = False
    End Sub

    ''' <summary>
    ''' Maps a ボタン index to its answer label by the index's position in its group of five. Index mod
    ''' 5 values of 1, 2, 3, 4 and 0 give 良い, まあまあ, 普通, 改善が必要 and わからない. For example, 27 is second
    ''' in the group 26 to 30 and returns まあまあ. Only 1 to 70 are listed, which covers the 14
    ''' question loops of 出力Ａ to 出力Ｄ.
    ''' </summary>
    Private Function 評価表示(ByVal Sno As Integer) As String
        If Sno = 1 Or Sno = 6 Or Sno = 11 Or Sno = 16 Or _
            Sno = 21 Or Sno = 26 Or Sno = 31 Or Sno = 36 Or _
            Sno = 41 Or Sno = 46 Or Sno = 51 Or Sno = 56 Or _
            Sno = 61 Or Sno = 66 Then
            Return "良い（問題なく良好である。）"
        ElseIf Sno = 2 Or Sno = 7 Or Sno = 12 Or Sno = 17 Or _
            Sno = 22 Or Sno = 27 Or Sno = 32 Or Sno = 37 Or _
            Sno = 42 Or Sno = 47 Or Sno = 52 Or Sno = 57 Or _
            Sno = 62 Or Sno = 67 Then
            Return "まあまあ（特に問題がない。）"
        ElseIf Sno = 3 Or Sno = 8 Or Sno = 13 Or Sno = 18 Or _
            Sno = 23 Or Sno = 28 Or Sno = 33 Or Sno = 38 Or _
            Sno = 43 Or Sno = 48 Or Sno = 53 Or Sno = 58 Or _
            Sno = 63 Or Sno = 68 Then
            Return "普通（一般的）"
        ElseIf Sno = 4 Or Sno = 9 Or Sno = 14 Or Sno = 19 Or _
            Sno = 24 Or Sno = 29 Or Sno = 34 Or Sno = 39 Or _
            Sno = 44 Or Sno = 49 Or Sno = 54 Or Sno = 59 Or _
            Sno = 64 Or Sno = 69 Then
            Return "改善が必要（問題点が認識されている。）"
        ElseIf Sno = 5 Or Sno = 10 Or Sno = 15 Or Sno = 20 Or _
            Sno = 25 Or Sno = 30 Or Sno = 35 Or Sno = 40 Or _
            Sno = 45 Or Sno = 50 Or Sno = 55 Or Sno = 60 Or _
            Sno = 65 Or Sno = 70 Then
            Return "わからない（知識が乏しい）"
        Else
            ' Indexes outside 1 to 70, such as 0 or 71, return an empty string, so the answer line
            ' shows only 答．.
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Draws page 1: four questions over ボタン 1 to 20. Each question gets a heading, a question
    ''' line, an answer line and a boxed explanation, and y1 moves down by fixed steps.
    ''' </summary>
    Private Sub 出力Ａ()
        Dim Font1 As New Font("MS ゴシック", 10)
        Dim ss As String
        Dim x1, x2 As Double
        Dim y1, y2 As Double
        Dim str As String = ""
        Dim strf1 As New StringFormat
        Dim rect1 As RectangleF
        Dim Ｇ As Graphics
        Dim startx, Starty As Double

        ' Near alignment left-aligns the wrapped text inside each explanation box.
        strf1.Alignment = StringAlignment.Near

        'スタート
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定

        ' Every Draw call below uses this Graphics, so the screen and the printer share one
        ' layout.
        If 印刷起動 = True Then
            Ｇ = 印刷e.Graphics
        Else
            Ｇ = Painte.Graphics
        End If

        str = "＊＊＊内部評価・外部評価＊＊＊  頁１"
        ' Layout starts at y 55. Lines step down by 20 or 30, and x values of 10, 20 and 30 indent
        ' the title, the section and the item.
        x1 = 10 + 横空
        y1 = 55
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "[ 内部評価 ]"
        x1 = 20 + 横空
        y1 = y1 + 20
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "●ガバナンス(意志決定、合意形成)"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "１．社員総会・理事会"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．社員総会・理事会の運営は適切か？役員選任・解任・任期について適切な運営がされているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ' ss is cleared before each scan so that a question with no selection does not repeat the
        ' previous question's label.
        ss = ""
        ' When several of the five entries are True, the last one wins. When none is True, only 答．
        ' is drawn.
        For ii As Integer = 1 To 5
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "社員総会・理事会の運営方法及び役員の選任・解任・任期は、定款に記載されています。" + vbLf
        str = str + "定款には、社員総会・理事会の権能として規定されているだけで具体的な運営方法は記載されていません。" + vbLf
        str = str + "定款を補う運営規定を定めておく必要があります。"
        ' The explanation box is 600 wide and 100 tall and starts 20 below the answer line: an
        ' answer at y 195 gives a box from 215 to 315. DrawString with a layout rectangle wraps
        ' text to the width and clips text that does not fit the height. The border starts 3 units
        ' higher and ends at the box bottom.
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)

        ' The 150 step clears the box. From an answer at y 195, the next item heading lands at 345
        ' + 30 = 375.
        y1 = y1 + 150
        str = "２．役割と責任"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．スタッフの役割と責任は明確か？　チームマネジメントリーダーは居るか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ' Same scan as above, over the second question's entries 6 to 10.
        ss = ""
        For ii As Integer = 6 To 10
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "新しい組織の形は、命令や上意下達の組織ではなく、役割と責任の情報型組織。" + vbLf
        str = str + "チームワークは個々の努力の合算より大きな成果を生む。" + vbLf
        str = str + "経営・管理を行うチーム。単独でなく複数名で協同あるいは分担し、経営者や管理者としての役目を遂行する。 " + _
            "単独の管理者が指揮する方式に比べて管理能力の幅や管理の行き届く範囲を広げやすい。 "
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150


        str = "３．事業意義・成果目標"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．「我々は何々のために、何々をする」が共有され明確な目的とビジョン達成の目標を立てているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii As Integer = 11 To 15
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "「ミッション」と「ビジョン」の確立と共有がすべてのスタートであり、行動規範となる。" + vbLf
        str = str + "定款記載の目的は法人のビジョン達成である。" + vbLf
        str = str + "ビジョン達成の為の事業目標をたてる。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        ' This step is 120, not 150, so y1 equals this box's bottom at 795 and the next section
        ' heading sits 30 below it.
        y1 = y1 + 120

        str = "●コンプライアンス（定款・内部規定・マニュアル・倫理・社会的責任等の遵守)"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "会計規定・就労規定・組織風土"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．諸内部規定は遵守されているか？　組織風土は健全か？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii As Integer = 16 To 20
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "役員は、定款や諸内部規定を熟知している必要がある。" + vbLf
        str = str + "組織風土は組織に大きな影響力をもつ。" + vbLf
        str = str + "内部からの意見を取り上げる仕組みが必要。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)

        ' Trace for page 1: y1 runs 55, 75, 105, 135, 165, 195, then 345, and finishes at 1065.
        ' That becomes PictureBox1.Height so AutoScroll can reach the last box. The height is also
        ' set during printing.
        y1 = y1 + 150
        PictureBox1.Height = y1


    End Sub

    ''' <summary>
    ''' Draws page 2: management questions over ボタン 21 to 35. The last two explanations use 150-tall
    ''' boxes for their longer text and are followed by y steps of 170 and 200.
    ''' </summary>
    Private Sub 出力Ｂ()
        Dim Font1 As New Font("MS ゴシック", 10)
        Dim ss As String
        Dim x1, x2 As Double
        Dim y1, y2 As Double
        Dim str As String = ""
        Dim ii As Integer = 1
        Dim strf1 As New StringFormat
        Dim rect1 As RectangleF
        Dim Ｇ As Graphics
        Dim startx, Starty As Double


        strf1.Alignment = StringAlignment.Near

        'スタート
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定

        If 印刷起動 = True Then
            Ｇ = 印刷e.Graphics
        Else
            Ｇ = Painte.Graphics
        End If

        str = "＊＊＊内部評価・外部評価＊＊＊　頁２"
        x1 = 10 + 横空
        y1 = 55
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "[ 内部評価 ]"
        x1 = 20 + 横空
        y1 = y1 + 20
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "●マネジメント（資源・資産・リスクを管理し、効果を最大化する手法）"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "１．ミッション・ビジョン"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．ミッション・ビジョンを全員が共有しているか？　日常それらが語られ話題となるか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        ' Same last-True-wins scan as on page 1, over entries 21 to 25.
        For ii = 21 To 25
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "「ミッション」「ビジョン」が組織の行動規範であり、それに沿わない事項は実施しないという強い意志と情熱が必要。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150


        str = "２．人事"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．強みを活かした人事で、活き活きしているか？　役割と責任の人事か？　コミットする人材がいるか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii = 26 To 30
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "コミットする人材が居なければ成功はない。　" + vbLf
        str = str + "{第一が、仕事の中身をつめることである。第二が、候補者を複数用意することである。" + vbLf
        str = str + "第三が、候補者の強みを見ることである。第四が、候補者の上司や同僚など複数の意見を聞くことである。" + vbLf
        str = str + "第五が、発令の数ヶ月後、「仕事の中身を理解しているか」を確認することである。" + vbLf
        str = str + "「新しいポストで何をやるつもりか」を聞かなければならない。もちろん人事が失敗だったならば、元のポスト、あるいはそれに相当するポストに戻すことである。人事の失敗は動かされた者の責任ではない。動かした者の責任だという。" + vbLf
        str = str + "加えて、何人かの者が立て続けに失敗したポストは廃止することである。（P・F・ドラッカー）}"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        ' The taller box holds the six-line quotation. The y1 step of 170 after it puts the next
        ' heading 30 below its bottom edge: box 455 to 605, heading at 635.
        y2 = 150
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 170


        str = "３．成果"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．活動成果の満足度・ビジョンへの達成度・外部評価から成果が評価されているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii = 31 To 35
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "何をもって成果とするか？　" + vbLf
        str = str + "法人の目的は、法人が掲げるビジョンの達成であり、評価すべきはビジョン達成の度合いである。" + vbLf
        str = str + "事業は、ビジョン達成の為の手段であり、事業の達成は法人が目指す成果ではない。" + vbLf
        str = str + "事業は数値で表す目標をたてることができる。事業の達成度は、その数値より評価できる。" + vbLf
        str = str + "事業活動の結果組織の外である社会へ如何に貢献したか、如何にビジョンを達成できたかは、内部評価のみでは評価できない。" + vbLf
        str = str + "法人の成果は、外部からの評価なくして評価できない。" + vbLf
        str = str + "顧客・支援者・受益者からの声を積極的に聞かなければならない理由である。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 150
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        ' Trace for page 2: the last answer is at 695, its box runs 715 to 865, and y1 ends at
        ' 895, which becomes the picture height.
        y1 = y1 + 200
        PictureBox1.Height = y1


    End Sub
    ''' <summary>
    ''' Draws page 3: external evaluation questions over ボタン 36 to 55, each with a 100-tall box and
    ''' a 150 step after it.
    ''' </summary>
    Private Sub 出力Ｃ()
        Dim Font1 As New Font("MS ゴシック", 10)
        Dim ss As String
        Dim x1, x2 As Double
        Dim y1, y2 As Double
        Dim str As String = ""
        Dim ii As Integer = 1
        Dim strf1 As New StringFormat
        Dim rect1 As RectangleF
        Dim Ｇ As Graphics
        Dim startx, Starty As Double


        strf1.Alignment = StringAlignment.Near

        'スタート
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定

        If 印刷起動 = True Then
            Ｇ = 印刷e.Graphics
        Else
            Ｇ = Painte.Graphics
        End If

        str = "＊＊＊内部評価・外部評価＊＊＊　頁３"
        x1 = 10 + 横空
        y1 = 55
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "[ 外部評価 ]"
        x1 = 20 + 横空
        y1 = y1 + 20
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "●マーケッティング（価値の提供）・イノベーション（改革）"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "１．ミッション・ビジョンに共感をもち支援されているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．活動が社会に受け入れられ、必要とされているか？　地域の問題解決に貢献しているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        ' Entries 36 to 40 hold the first external question; the same last-True-wins rule applies.
        For ii = 36 To 40
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "地域問題解決は法人の使命。" + vbLf
        str = str + "新しいライフスタイルと価値を提供し、活動が地域で必要とされ受け入れられていることが、組織の存続価値" + vbLf
        str = str + "その為には、常にマーケッティングとイノベーションを必要とする。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150


        str = "２．提供するサービスや価値観に共感され受け入れられたか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．積極的に顧客からの情報を収集しているか？　提供するサービスの見直しをしているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii = 41 To 45
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "今日提供しているサービスは将来変わらず必要とされるとは、限らない。" + vbLf
        str = str + "変化する社会において、現状のサービスが最上であるとは、誰も断言できない。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)

        ' From an answer at 435, this moves y1 to 585, so the new section heading lands at 615.
        y1 = y1 + 150

        str = "●他の団体・個人との情報交換・協同・パートナシップ"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "１．他の団体や行政との情報交換やパートナシップが得られたか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．単独な活動でなく他とのパートナーシップをもち、社会的な役割をもっているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii = 46 To 50
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "ＮＰＯ法人等の組織は、特有の役割をもって社会を構成している。" + vbLf
        str = str + "連携する活動でＮＰＯセクターを構築し、他の企業セクターや行政セクターと協同する。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150


        str = "２．地域社会で役割をもち責任を果たしているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．組織の社会的な存続意義が評価されているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii = 51 To 55
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "ＮＰＯ法人等の組織は、特有の役割をもって社会を構成している。" + vbLf
        str = str + "連携する活動でＮＰＯセクターを構築し、他の企業セクターや行政セクターと協同する。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150
        ' Trace for page 3: the answers fall at 195, 435, 705 and 945, and y1 ends at 1095, which
        ' becomes the picture height.
        PictureBox1.Height = y1


    End Sub

    ''' <summary>
    ''' Draws page 4: survey, communication and satisfaction questions over ボタン 56 to 70, in three
    ''' 100-tall boxes.
    ''' </summary>
    Private Sub 出力Ｄ()
        Dim Font1 As New Font("MS ゴシック", 10)
        Dim ss As String
        Dim x1, x2 As Double
        Dim y1, y2 As Double
        Dim str As String = ""
        Dim ii As Integer = 1
        Dim strf1 As New StringFormat
        Dim rect1 As RectangleF
        Dim Ｇ As Graphics
        Dim startx, Starty As Double


        strf1.Alignment = StringAlignment.Near

        'スタート
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定

        If 印刷起動 = True Then
            Ｇ = 印刷e.Graphics
        Else
            Ｇ = Painte.Graphics
        End If

        str = "＊＊＊内部評価・外部評価＊＊＊　頁４"
        x1 = 10 + 横空
        y1 = 55
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "[ 外部評価 ]"
        x1 = 20 + 横空
        y1 = y1 + 20
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)


        str = "●アンケート実施と情報収集"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "外部の要求・要望・ニーズ"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．要求やニーズを掘り起こし顧客創造に努力しているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        ' Entries 56 to 60 cover the needs question; later blocks use 61 to 65 and 66 to 70.
        For ii = 56 To 60
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "社会情勢や顧客のニーズは、常に変化している。" + vbLf
        str = str + "現状維持では、すべてが陳腐化する。" + vbLf
        str = str + "「ビジョン」は、組織が目指し理想とする社会。その現実とのギャップを埋める努力と社会の変化への対応は、弛まない「マーケッティグ」と「イノベーション」の努力である。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150

        str = "●受益者や資源提供者とのコミュニケーションができているか？"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "コミュニケーション"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．顧客と積極的にコミュニケーションの機会をつくり連携と共助の輪ができているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii = 61 To 65
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "支援者からの寄付などが、たとえ少額であっても支援者への「リターン」を考えなくてはならない。" + vbLf
        str = str + "「リターン」は、活動報告・参加の機会提供や受益者からの声など考えられる。" + vbLf
        str = str + "「共助の輪」は、支援者からの「できる情報」と受益者「ニーズ情報」があり、それを仲介し支援する支援者との仕組みであり、コミュニケーションである。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150


        str = "●支援提供者と受益者の満足度？"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "顧客は満足しているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "問．受益者・資源提供者(顧客)は満足しているか？"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ss = ""
        For ii = 66 To 70
            If ボタン(ii) = True Then ss = 評価表示(ii)
        Next
        str = "答．" + ss
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "非営利活動においての最大価値は、利益があることではなく、受益者と支援者が満足し、さらに、スタッフが満足することであり、三方よし「売り手よし、買い手よし、世間よし」でなければならない。"
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150


    End Sub

    ''' <summary>
    ''' Draws page 5: the self-rating label from 評価点F14, the internal and external scores, and the
    ''' free text from 感想stF14 in a box. It reads no ボタン entries.
    ''' </summary>
    Private Sub 出力Ｅ()

        Dim Font1 As New Font("MS ゴシック", 10)
        Dim str As String = ""
        Dim strf1 As New StringFormat
        Dim rect1 As RectangleF
        Dim Ｇ As Graphics
        Dim startx, Starty As Double
        Dim x1, x2 As Double
        Dim y1, y2 As Double
        Dim ii As Integer = 1
        Dim str1 As String = ""
        strf1.Alignment = StringAlignment.Near

        'スタート
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定

        ' As on the other pages, the surface follows 印刷起動, and 横空 moves everything right when
        ' printing.
        If 印刷起動 = True Then
            Ｇ = 印刷e.Graphics
        Else
            Ｇ = Painte.Graphics
        End If

        str = "＊＊＊内部評価・外部評価＊＊＊　頁５"
        x1 = 10 + 横空
        y1 = 55
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "[ 評価点 ]"
        x1 = 20 + 横空
        y1 = y1 + 20
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)


        str = "●評価"
        x1 = 20 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = ""
        ' 評価点F14 values from 5 down to 1 map to labels. Any other value leaves str empty, and the
        ' line shows empty brackets.
        If 評価点F14 = 5 Then
            str = "良い（問題がなく良い）"
        ElseIf 評価点F14 = 4 Then
            str = "まあまあ（特に問題がない）"
        ElseIf 評価点F14 = 3 Then
            str = "普通（一般的）"
        ElseIf 評価点F14 = 2 Then
            str = "改善が必要（問題点を認識している）"
        ElseIf 評価点F14 = 1 Then
            str = "わからない（知識がない）"
        End If

        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString("自己評価点　[ " + str + " ]", Font1, Brushes.Black, x1, y1)

        ' With the "##0" pattern a numeric zero prints as 0, so a score of 0 shows 0点.
        str = "内部評価点 　[ " + Format(内部評価, "##0") + "点 ]"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "外部評価点 　[ " + Format(外部評価, "##0") + "点 ]"
        ' y1 is unchanged and x moves to 230, so the internal and external scores share one row.
        x1 = 230 + 横空
        y1 = y1
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)

        str = "記入者　感想"
        x1 = 30 + 横空
        y1 = y1 + 30
        Ｇ.DrawString(str, Font1, Brushes.Black, x1, y1)
        ' The free text is wrapped into the 600 by 100 box and clipped if it is longer.
        str = 感想stF14
        startx = 30 + 横空
        Starty = y1 + 20
        x2 = 600
        y2 = 100
        rect1 = New RectangleF(startx, Starty, x2, y2) '出力するrect指定
        Ｇ.DrawString(str, Font1, Brushes.Black, rect1, strf1)
        Ｇ.DrawRectangle(Pens.Black, rect1.X, rect1.Y - 3, rect1.Width, rect1.Height + 3)
        y1 = y1 + 150

    End Sub

    ''' <summary>
    ''' Saves the page now on screen as a bitmap named after 表示頁, so page 3 gives 内部評価・外部評価3.bmp.
    ''' The path is passed through パス変換.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim filename As String = "内部評価・外部評価" + 表示頁.ToString
        ' The size comes from the picture box, whose height was last set by the page that was
        ' drawn.
        Dim w As Integer = PictureBox1.Size.Width
        Dim h As Integer = PictureBox1.Size.Height
        Try
            ' DrawToBitmap makes the control paint itself, so PictureBox1_Paint redraws the
            ' current page onto the white background. The background goes back to Aquamarine after
            ' the Try block, whether or not the save succeeded.
            PictureBox1.BackColor = Color.White
            Dim fname As String = パス変換("C:\Loupe2015\MyData\Print\" + filename + ".bmp")
            ' Create a Bitmap.
            Using bmp As Bitmap = New Bitmap(w, h)
                ' Draw the PictureBox on the Bitmap.
                PictureBox1.DrawToBitmap(bmp, New Rectangle(0, 0, w, h))
                ' Save the Bitmap.
                bmp.Save(fname, Imaging.ImageFormat.Bmp)

                ' Close the Bitmap.
            End Using
        Catch ex As Exception
            ' Errors from creating or saving the bitmap are shown in a message box, and no file is
            ' written.
            MessageBox.Show(ex.Message)
        End Try
        PictureBox1.BackColor = Color.Aquamarine
    End Sub
End Class
