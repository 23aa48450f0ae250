''' <summary>
''' Results screen for the NPO checklist. The screen page 表示頁 and the print page curPageNumber both
''' run from 1 to 7 and map to the same routines. 出力Ａ covers questions 1–6, 出力Ａ2 covers 7–12, 出力Ａ3
''' covers 13–18, 出力Ｂ covers 19–24, 出力Ｂ2 covers 25–30, 出力Ｂ3 covers 31–36, and 出力Ｃ shows the
''' self-score and comments. Question text comes from the checkboxes on Form9_NPO法人 and the
''' respondent's answers come from NPOCheckItem.
''' </summary>
Public Class Form25_フォームNPO

    ''' <summary>
    ''' Page shown on screen, from 1 to 7. Button1 and Button2 step it with wraparound, and
    ''' PictureBox1_Paint picks the output routine from it. A value outside 1–7 would draw nothing
    ''' and never change, because every dispatch and every step compares only against 1 to 7.
    ''' </summary>
    Dim 表示頁 As Integer = 1
    ''' <summary>
    ''' Page number for the next PrintPage call. 頁描画 advances it after each page and resets it to 1
    ''' after page 7. Button3 also sets it to 1 before the preview and again before the real print,
    ''' so each run begins with 出力Ａ.
    ''' </summary>
    Dim curPageNumber As Integer = 1

    ''' <summary>
    ''' While True, 頁描画 draws and PictureBox1_Paint returns at once. Each output routine reads it to
    ''' choose 印刷e.Graphics over Painte.Graphics. Only Button3 sets it to True, and Button3 sets it
    ''' back to False when it finishes.
    ''' </summary>
    Dim 印刷起動 As Boolean = False ' 印刷プレヴューウィンドウ表示のため
    ''' <summary>
    ''' Holds the PrintPageEventArgs of the page being printed. 頁描画 stores it before the dispatch,
    ''' so the parameterless output routines can draw on its Graphics. 出力Ａ2 and 出力Ａ3 also set
    ''' HasMorePages on it.
    ''' </summary>
    Dim 印刷e As Printing.PrintPageEventArgs
    ''' <summary>
    ''' Holds the PaintEventArgs of the current PictureBox1 paint, stored before the dispatch. The
    ''' output routines use its Graphics whenever 印刷起動 is False. That Graphics is only usable during
    ''' the Paint call that supplied it.
    ''' </summary>
    Dim Painte As PaintEventArgs
    ''' <summary>
    ''' Horizontal offset added to every X coordinate. It starts at 0 for the screen, and Button3
    ''' sets it to 100 for the printed pages and back to 0 after them.
    ''' </summary>
    Dim 横空 As Integer = 0


    ''' <summary>
    ''' Fixes the picture width and the window size, then turns scrolling on. The form is 480 + 20 =
    ''' 500 wide and 500 high. The output routines later set PictureBox1.Height to as much as 1215,
    ''' and AutoScroll lets the form scroll down to the bottom of that picture.
    ''' </summary>
    Private Sub Form25_フォームNPO_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Scrolling stays off while the sizes are set and is switched on again only after the
        ' width and height are in place.
        AutoScroll = False
        PictureBox1.Width = 480
        Width = PictureBox1.Width + 20
        Height = 500

        AutoScroll = True
        ' The margin adds 100 pixels below the lowest child to the scroll range. With the picture
        ' at 1215 high, the form can scroll a further 100 pixels past the last box.
        AutoScrollMargin = New Size(0, 100)
        ' The scrollable area is at least 200 pixels high, even on page 7, where the picture is
        ' only 300 high.
        AutoScrollMinSize = New Size(0, 200)
        ' The form opens scrolled to the top, so the title row of page 1 is visible first.
        AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' Save button. It sets the shared flag 保存Fg before calling データ保存 and shows the wait cursor for
    ''' the length of that call.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens Form2_目次 first and then closes this results screen.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Previous page. It steps 表示頁 down by one and wraps page 1 round to page 7, so 3 goes to 2 and
    ''' 1 goes to 7.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If 表示頁 = 1 Then    '前頁
            表示頁 = 7
        ElseIf 表示頁 = 2 Then
            表示頁 = 1

        ElseIf 表示頁 = 3 Then
            表示頁 = 2

        ElseIf 表示頁 = 4 Then
            表示頁 = 3

        ElseIf 表示頁 = 5 Then
            表示頁 = 4

        ElseIf 表示頁 = 6 Then
            表示頁 = 5

        ElseIf 表示頁 = 7 Then
            表示頁 = 6

        End If
        ' Refresh invalidates PictureBox1 and repaints it at once, which runs PictureBox1_Paint
        ' with the new 表示頁 and redraws the chosen page.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Print button. It keeps 印刷起動 True and 横空 at 100 for the whole preview-and-print sequence and
    ''' clears both at the end. The Catch only shows the message, so the two resets after Try also
    ''' run when the preview or the print throws, and the screen drawing returns to normal either
    ''' way.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        印刷起動 = True
        Try

            横空 = 100
            PrintPreviewDialog1.Width = 300      ' プレビューダイアログの幅
            PrintPreviewDialog1.Height = 450     ' プレビューダイアログの長さ

            ' プレビューを表示する
            curPageNumber = 1
            ' The preview renders all seven pages through PrintPage.
            PrintPreviewDialog1.ShowDialog()
            ' Past page 7, Print would produce a single blank page.
            curPageNumber = 1
            ' PrintDialog1 follows the preview: OK sends the same seven pages to the printer it
            ' names, Cancel prints nothing.
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' Under Mono the preview leaves its own controller on the document, so the print is sent
                ' to the printer through a printing controller again.
                PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New Printing.StandardPrintController())
                ' Print raises PrintPage once per page. Because curPageNumber was reset to 1 just
                ' before, this run also starts at 出力Ａ and ends after 出力Ｃ.
                PrintDocument1.Print()
            End If

        Catch ex As Exception
            ' An error from the preview or the print appears as a message box, and the flag and
            ' offset resets below still run.
            MessageBox.Show(ex.Message)
        End Try

        印刷起動 = False
        横空 = 0
    End Sub

    ''' <summary>
    ''' Passes sender, e and 頁描画 as a delegate to 画像経由印刷. The actual page content is drawn in 頁描画.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Draws one print page. It picks the output routine by curPageNumber, sets HasMorePages so the
    ''' print loop asks for pages 1 through 7 in turn, and then advances curPageNumber for the next
    ''' call.
    ''' </summary>
    Private Sub 頁描画(sender As Object, e As Printing.PrintPageEventArgs)

        ' Outside Button3, 印刷起動 is False, so this draws nothing and leaves curPageNumber
        ' unchanged.
        If 印刷起動 = False Then
            Return
        End If

        印刷e = e

        ' If an output routine throws, the message is shown and the increment below is skipped.
        ' curPageNumber then stays on the failed page, and HasMorePages keeps whatever value it
        ' held when the error occurred.
        Try
            ' Pages 1 to 6 set HasMorePages to True so that another PrintPage follows, and page 7
            ' sets it to False to end the job. A value outside 1–7 matches no branch and leaves
            ' HasMorePages unchanged.
            If curPageNumber = 1 Then
                出力Ａ()
                e.HasMorePages = True
            ElseIf curPageNumber = 2 Then
                出力Ａ2()
                e.HasMorePages = True
            ElseIf curPageNumber = 3 Then
                出力Ａ3()
                e.HasMorePages = True

            ElseIf curPageNumber = 4 Then
                出力Ｂ()
                e.HasMorePages = True
            ElseIf curPageNumber = 5 Then
                出力Ｂ2()
                e.HasMorePages = True
            ElseIf curPageNumber = 6 Then
                出力Ｂ3()
                e.HasMorePages = True

            ElseIf curPageNumber = 7 Then
                出力Ｃ()
                e.HasMorePages = False
            End If

            ' For example, after page 7 curPageNumber becomes 8, and the False test on the next
            ' line puts it back to 1.
            curPageNumber = curPageNumber + 1
            ' After page 7 the next run, such as a print from the preview window, starts at page 1.
            If e.HasMorePages = False Then curPageNumber = 1
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Draws the page chosen by 表示頁 on screen with the same routines the printer uses. Here 横空 is
    ''' 0, so the layout starts at the left edge of the picture.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint

        ' While printing, this handler must not draw. If it did, the output routines would pick up
        ' 印刷e.Graphics and draw the screen page onto the printed page.
        If 印刷起動 = True Then
            Return
        End If


        ' Must be stored before the dispatch, because the output routines take no parameters and
        ' read the screen Graphics from Painte.
        Painte = e

        ' This dispatch mirrors 頁描画, so screen page n draws the same questions as print page n.
        If 表示頁 = 1 Then
            出力Ａ()
        ElseIf 表示頁 = 2 Then
            出力Ａ2()
        ElseIf 表示頁 = 3 Then
            出力Ａ3()
        ElseIf 表示頁 = 4 Then
            出力Ｂ()
        ElseIf 表示頁 = 5 Then
            出力Ｂ2()
        ElseIf 表示頁 = 6 Then
            出力Ｂ3()
        ElseIf 表示頁 = 7 Then
            出力Ｃ()
        End If

        印刷起動 = False
    End Sub

    ''' <summary>
    ''' Draws page 1: two title lines and questions 1 to 6. Each question block draws the label 問n,
    ''' the question text from a Form9_NPO法人 checkbox, the respondent's answer, a fixed expected
    ''' answer and a framed explanation. Blocks stack 185 pixels apart, with labels at Y 50, 235,
    ''' 420, 605, 790 and 975.
    ''' </summary>
    Private Sub 出力Ａ()

        Dim g As Graphics
        Dim drawfont As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim mozi = ""
        Dim mozi2 As RectangleF
        Dim 問 As Integer = 1
        Dim XX, YY, WW, HH As Double
        Dim hantei = ""

        ' 最初に StringFormat クラスをインスタンス化
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near   '描画の左寄せ

        mozi2 = New RectangleF(XX, YY, WW, HH)

        ' Chooses the printer or the screen Graphics by 印刷起動. Every later DrawString and
        ' DrawRectangle in this routine goes to that target.
        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If


        ' The title row sits at Y 5 and the subtitle at Y 20. Both move right by 横空 when printing.
        mozi = "●特定非営利活動法人について考察　チェクリスト"
        XX = 10 + 横空 : YY = 5
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = "組織特定非営利活動法人について、どのように考えていますか？"
        XX = 20 + 横空 : YY = 20
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        '-----------------------------------------------------

        問 = 1

        ' The 問1 label sits at Y 20 + 30 = 50, and the question text shares that row at X 65.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox1.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        ' NPOCheckItem(n) False gives [No] and True gives [Yes]. If neither comparison holds, hantei
        ' stays empty and only "回答" is drawn.
        hantei = ""
        If NPOCheckItem(1) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(1) = True Then
            hantei = "[Yes]"
        End If

        ' The answer row sits 20 below the question row, at Y 70 for 問1.
        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        ' The expected answer sits 85 pixels to the right of the answer, at X 150 on screen and X
        ' 250 in print.
        XX = XX + 85 : YY = YY

        ' The expected answer for each question is fixed in code, and for 問1 it is [No]. The
        ' respondent's answer drawn beside it is not compared with it here.
        If 問 = 1 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        ' The explanation wraps inside a 400×100 rectangle at X 30, Y 90 for 問1. vbLf in the
        ' string forces a line break, and text that does not fit the rectangle is clipped.
        mozi = "特定非営利活動法人は、特定の誰かのものということはありません。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        ' The frame starts 3 pixels above the text rectangle so the first line does not touch it.
        ' For 問1 it spans Y 87 to 190.
        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1
        '-----------------------------------------------------

        mozi = "問" + 問.ToString
        ' The next label goes at 90 + 100 + 15 + 30 = 235, which is 45 pixels below the bottom of
        ' the previous frame.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        ' 問2 reads CheckBox2 and NPOCheckItem(2). On this page the question number and the index
        ' agree.
        mozi = Form9_NPO法人.CheckBox2.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(2) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(2) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問2 is [Yes].
        If 問 = 2 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "税法上の34業種は、課税される。" + vbLf + "特定非営利活動であっても34業種があれば課税されることがある。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問3 label goes at 235 + 185 = 420. Its box top is 460.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox3.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(3) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(3) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問3 is [Yes].
        If 問 = 3 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "ＮＰＯ法成立の背景には、ＮＰＯ法人に対する行政の監督は、最小限に留め、「ＮＰＯは市民自らが監督し、育てていくものだ」という考え方があります。" + vbLf + "(静岡県　ＮＰＯ法人事務のてびき)"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問4 label goes at 605. Its explanation text is the same as the one for 問3.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox4.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(4) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(4) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問4 is [Yes].
        If 問 = 4 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "ＮＰＯ法成立の背景には、ＮＰＯ法人に対する行政の監督は、最小限に留め、「ＮＰＯは市民自らが監督し、育てていくものだ」という考え方があります。" + vbLf + "(静岡県　ＮＰＯ法人事務のてびき)"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問5 label goes at 790, and its box top at 830.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox5.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(5) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(5) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問5 is [No].
        If 問 = 5 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "特定非営利活動法人設立には、所轄庁の認証を受ける。" + vbLf + "認定ＮＰＯ法人とは、ＮＰＯ法人のうち、運営組織及び事業活動が適正であり、公益の増進に資することにつき、一定の要件を満たすものとして、所轄庁の認定を受けたものをいいます。" + vbLf + "認定NPO法人には、寄付する側、される側、ともに税制優遇がある。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問6 label goes at 975, the last block on this page.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox6.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(6) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(6) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問6 is [Yes].
        If 問 = 6 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "非営利活動においても、収益がなければ経営できない。" + vbLf + "会費・寄付金や委託事業での入金は、収益。"
        XX = 30 + 横空 : YY = YY + 20
        ' This last box is 115 high instead of 100, so its frame runs from Y 1012 to 1130.
        WW = 400 : HH = 115
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        ' The picture height follows the last box top: 1015 + 200 = 1215, which gives AutoScroll
        ' the scroll range for this page. The same line runs while printing, so PictureBox1 is
        ' resized during a print as well.
        PictureBox1.Height = YY + 200

    End Sub
    ''' <summary>
    ''' Draws page 2: questions 7 to 12. YY starts at 0 and there is no title, so labels land at 45,
    ''' 230, 415, 600, 785 and 970, five pixels higher than on page 1.
    ''' </summary>
    Private Sub 出力Ａ2()

        Dim g As Graphics
        Dim drawfont As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim mozi = ""
        Dim mozi2 As RectangleF
        Dim 問 As Integer = 7
        Dim XX, YY, WW, HH As Double
        Dim hantei = ""

        ' 最初に StringFormat クラスをインスタンス化
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near   '描画の左寄せ

        mozi2 = New RectangleF(XX, YY, WW, HH)

        ' Uses the same printer-or-screen choice as every other output routine.
        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        ' Marks more pages before any drawing. 頁描画 sets HasMorePages again after this routine
        ' returns, so the print loop sees that later value.
        If 印刷起動 = True Then
            印刷e.HasMorePages = True ' ページが過去分以上なら、別途、次ページを印刷する
        End If

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' First label at 0 + 15 + 30 = 45.
        XX = 20 + 横空 : YY = YY + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        ' 問7 reads CheckBox7 and NPOCheckItem(7).
        mozi = Form9_NPO法人.CheckBox7.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(7) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(7) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問7 is [Yes].
        If 問 = 7 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        ' Three sentences joined by vbLf, each starting on its own line inside the 400×100 box.
        mozi = "特定非営利活動法人は利益を得ることを目的としない。" + vbLf + "また、利益を分配しはいけない。非営利活動への資金として、利益を得る目的でないチケット販売や物販での収益があってもよい。" + vbLf + "チケット販売や物販は、税法上の34業種に含まれるので課税されることがある。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '--------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問8 label goes at 230, reading CheckBox8.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox8.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(8) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(8) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問8 is [No].
        If 問 = 8 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "非営利であっても、特定非営利活動促進法第２条第１項、別表にある活動に該当する活動であって、不特定かつ多数のものの利益の増進に寄与することを目的とするものでなければならない。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問9 label goes at 415, reading CheckBox9.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox9.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(9) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(9) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問9 is [No].
        If 問 = 9 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "特定非営利活動促進法第５条。" + vbLf + "特定非営利活動法人は、その行う特定非営利活動に係る事業に支障がない限り、当該特定非営利活動に係る事業以外の事業（以下「その他の事業」という。）を行うことができる。この場合において、利益を生じたときは、これを当該特定非営利活動に係る事業のために使用しなければならない。。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問10 label goes at 600, reading CheckBox10.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox10.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(10) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(10) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問10 is [No].
        If 問 = 10 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "特定非営利活動促進法第１１条３項" + vbLf + "残余財産の帰属すべき者に関する規定を設ける場合には、その者は、特定非営利活動法人その他次に掲げる者のうちから選定されるようにしなければならない。役員に分配することはできない。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問11 label goes at 785, reading CheckBox11.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox11.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(11) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(11) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問11 is [Yes].
        If 問 = 11 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        ' The explanation is four lines joined with vbLf, written across several source lines with
        ' implicit line continuation.
        mozi = "静岡県NPO事務のてびき" + vbLf +
               "Ⅱ-13　総会　第２９条議事録" + vbLf +
               "Ⅱ-15　理事会　第３７条議事録" + vbLf +
               "法第１１条７会議に関する事項は定款記載必須事項である。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問12 label goes at 970, the last block on this page.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        ' 問12 reads CheckBox36 and NPOCheckItem(36), not index 12. From here on, the question number
        ' and the checkbox index no longer match.
        mozi = Form9_NPO法人.CheckBox36.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(36) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(36) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問12 is [No].
        If 問 = 12 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "特定非営利活動であっても、税法上の３４業種であれば課税されることがある。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        ' The picture height is 1010 + 200 = 1210.
        PictureBox1.Height = YY + 200

    End Sub
    ''' <summary>
    ''' Page 3: 問13 to 問18 read CheckBox12–17 and NPOCheckItem(12)–(17), one below their question
    ''' numbers.
    ''' </summary>
    Private Sub 出力Ａ3()

        Dim g As Graphics
        Dim drawfont As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim mozi = ""
        Dim mozi2 As RectangleF
        Dim 問 As Integer = 13
        Dim XX, YY, WW, HH As Double
        Dim hantei = ""

        ' 最初に StringFormat クラスをインスタンス化
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near   '描画の左寄せ

        mozi2 = New RectangleF(XX, YY, WW, HH)

        ' Chooses the printer or the screen Graphics.
        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        ' As on page 2, this value is later overwritten by 頁描画.
        If 印刷起動 = True Then
            印刷e.HasMorePages = True ' ページが過去分以上なら、別途、次ページを印刷する
        End If

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' First label at 45, the same layout as page 2.
        XX = 20 + 横空 : YY = YY + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox12.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(12) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(12) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問13 is [Yes].
        If 問 = 13 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        ' Four lines joined by vbLf. The last two lines are longer and wrap within the 400-pixel
        ' width.
        mozi = "ＮＰＯ事務のてびき　定款第１４条" + vbLf +
               "法１６条理事の代表権" + vbLf +
                "理事は、すべて特定非営利活動法人の業務について、特定非営利活動法人を代表する。" + vbLf +
                "ただし、定款をもって、その代表権を制限することができる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問14 label goes at 230, reading CheckBox13.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox13.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(13) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(13) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問14 is [Yes].
        If 問 = 14 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "組合等登記令 第２条２－６別表。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問15 label goes at 415, reading CheckBox14.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox14.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(14) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(14) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問15 is [No].
        If 問 = 15 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "法第２条　社員の資格の得喪に関して、不当な条件を付さないこと。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1


        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問16 label goes at 600, reading CheckBox15.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox15.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(15) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(15) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問16 is [Yes].
        If 問 = 16 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "法第三条 　特定非営利活動法人は、特定の個人又は法人その他の団体の利益を目的として、その事業を行ってはならない。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問17 label goes at 785, reading CheckBox16.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox16.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(16) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(16) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問17 is [No].
        If 問 = 17 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "（監事の兼職禁止）" + vbLf + "法第十九条 　監事は、理事又は特定非営利活動法人の職員を兼ねてはならない。" + vbLf + "監事は職員を兼務できない。理事は職員を兼務できる。" + vbLf + "監事及び理事は、総会で議決権をもつ正社員になることができる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問18 label goes at 970, reading CheckBox17.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox17.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(17) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(17) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問18 is [No].
        If 問 = 18 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "（監事の兼職禁止）" + vbLf + "法第十九条 　監事は、理事又は特定非営利活動法人の職員を兼ねてはならない。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' The picture height is 1010 + 200 = 1210.
        PictureBox1.Height = YY + 200


    End Sub
    ''' <summary>
    ''' Draws page 4: questions 19 to 24. It has no title, but YY starts at 0 + 20 + 30 = 50, so the
    ''' labels match page 1 at 50, 235, 420, 605, 790 and 975. 問19 to 問23 read CheckBox18 to 22, and
    ''' 問24 reads CheckBox35. Unlike pages 2 and 3, it leaves HasMorePages to 頁描画.
    ''' </summary>
    Private Sub 出力Ｂ()

        Dim g As Graphics
        Dim drawfont As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim mozi = ""
        Dim mozi2 As RectangleF
        Dim 問 As Integer = 19
        Dim XX, YY, WW, HH As Double
        Dim hantei = ""

        ' 最初に StringFormat クラスをインスタンス化
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near   '描画の左寄せ

        mozi2 = New RectangleF(XX, YY, WW, HH)

        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' First label at 0 + 20 + 30 = 50.
        XX = 20 + 横空 : YY = YY + 20
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        ' 問19 reads CheckBox18 and NPOCheckItem(18), one below the question number.
        mozi = Form9_NPO法人.CheckBox18.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(18) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(18) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問19 is [No].
        If 問 = 19 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "（監事の職務）" + vbLf + "第十八条 　監事は、次に掲げる職務を行う。" + vbLf + "一 　理事の業務執行の状況を監査すること。" + vbLf + "二 　特定非営利活動法人の財産の状況を監査すること。"

        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問20 label goes at 235, reading CheckBox19.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox19.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(19) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(19) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問20 is [No].
        If 問 = 20 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "事務のてびき　第３章 会員（種別）第６条 " + vbLf +
               "この法人の会員は、次の【 】種とし、正会員をもって特定非営利活動促進法（以下「法」という。）上の社員とする。" + vbLf +
               "(1) 正会員 この法人の目的に賛同して入会した個人及び団体 " + vbLf +
                "正会員は社員総会で議決権をもつ。役員及び職員は正会員になることができる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問21 label goes at 420, reading CheckBox20.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox20.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(20) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(20) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問21 is [No].
        If 問 = 21 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "事務のてびき" + vbLf +
                "第６章 理事会（構成）第30 条 理事会は、理事をもって構成する。" + vbLf +
                "監事は、理事会において議決権はないが、「理事の業務執行の状況を監査すること。」が職務。" + vbLf +
                "事務のてびき　定款（職務）第14 条理事会に出席して意見を述べ若しくは理事会の招集を請求することができる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '-------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問22 label goes at 605, reading CheckBox21.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox21.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(21) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(21) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問22 is [Yes].
        If 問 = 22 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If


        mozi = "正会員は社員総会で議決権をもつ。" + vbLf +
        "事務のてびき　定款第21 条 総会は、正会員をもって構成する。" + vbLf +
                "社員総会では、正会員のみが議決権をもつ。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' 問23 label goes at 790, reading CheckBox22.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox22.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(22) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(22) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問23 is [Yes].
        If 問 = 23 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "法（認証の基準等）第十二条 四" + vbLf +
            " 当該申請に係る特定非営利活動法人が十人以上の社員を有するものであること。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' 問24 label goes at 975, the last block on this page.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        ' 問24 reads CheckBox35 and NPOCheckItem(35).
        mozi = Form9_NPO法人.CheckBox35.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(35) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(35) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問24 is [Yes].
        If 問 = 24 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "法（社員総会の権限）第十四条の五" + vbLf + "特定非営利活動法人の業務は、定款で理事その他の役員に委任したものを除き、すべて社員総会の決議によって行う。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1


        ' The picture height is 1015 + 200 = 1215.
        PictureBox1.Height = YY + 200

    End Sub
    ''' <summary>
    ''' Draws page 5: questions 25 to 30 from CheckBox23 to 28 and NPOCheckItem(23) to (28), two
    ''' below their question numbers. Labels sit at 45, 230, 415, 600, 785 and 970.
    ''' </summary>
    Private Sub 出力Ｂ2()

        Dim g As Graphics
        Dim drawfont As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim mozi = ""
        Dim mozi2 As RectangleF
        Dim 問 As Integer = 25
        Dim XX, YY, WW, HH As Double
        Dim hantei = ""

        ' 最初に StringFormat クラスをインスタンス化
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near   '描画の左寄せ

        mozi2 = New RectangleF(XX, YY, WW, HH)

        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        mozi = "問" + 問.ToString
        ' First label at 0 + 15 + 30 = 45.
        XX = 20 + 横空 : YY = YY + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox23.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(23) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(23) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問25 is [Yes].
        If 問 = 25 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "法第十五条 　特定非営利活動法人には、役員として、理事三人以上及び監事一人以上を置かなければならない。。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' 問26 label goes at 230, reading CheckBox24.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox24.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(24) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(24) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問26 is [Yes].
        If 問 = 26 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "税法上収益事業とされている事業は３４事業ある。" + vbLf + "一事業年度を通じて行っている等継続性がある事業が該当し年に１、２回のバザーなどの収入は対象外。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問27 label goes at 415, reading CheckBox25.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox25.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(25) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(25) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問27 is [Yes].
        If 問 = 27 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "一般企業より低い給与を一般的な水準に昇給するのは、分配とはみなさない。労働の正当な評価での給与であれば問題ない。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' 問28 label goes at 600, reading CheckBox26.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox26.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(26) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(26) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問28 is [No].
        If 問 = 28 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "利益があったからとして臨時的なボーナス支給は、分配とみなされる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1


        ' 問29 label goes at 785, reading CheckBox27.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox27.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(27) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(27) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問29 is [Yes].
        If 問 = 29 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "法（役員の欠格事由）第二十条五 　暴力団の構成員等"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問30 label goes at 970, reading CheckBox28.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox28.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(28) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(28) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問30 is [No].
        If 問 = 30 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "法　第二条 ロ　役員のうち報酬を受ける者の数が、役員総数の三分の一以下であること。" + vbLf +
                "事務のてびき（報酬等）第18 条 役員は、その総数の３分の１以下の範囲内で報酬を受けることができる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' The picture height is 1010 + 200 = 1210.
        PictureBox1.Height = YY + 200
    End Sub

    ''' <summary>
    ''' Draws page 6: questions 31 to 36 from CheckBox29 to 34, again two below their question
    ''' numbers. With 問12 on CheckBox36 and 問24 on CheckBox35, the six pages read CheckBox1 to 36
    ''' once each.
    ''' </summary>
    Private Sub 出力Ｂ3()

        Dim g As Graphics
        Dim drawfont As Font = New Font("MS ゴシック", 10)
        Dim sf As StringFormat
        Dim mozi = ""
        Dim mozi2 As RectangleF
        Dim 問 As Integer = 31
        Dim XX, YY, WW, HH As Double
        Dim hantei = ""

        ' 最初に StringFormat クラスをインスタンス化
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near   '描画の左寄せ

        mozi2 = New RectangleF(XX, YY, WW, HH)

        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        mozi = "問" + 問.ToString
        ' First label at 45.
        XX = 20 + 横空 : YY = YY + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox29.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(29) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(29) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問31 is [Yes].
        If 問 = 31 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "事務のてびき" + vbLf +
               "（報酬等）第18 条 役員は、その総数の３分の１以下の範囲内で報酬を受けることができる。" + vbLf +
               "２ 役員には、その職務を執行するために要した費用を弁償することができる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問32 label goes at 230, reading CheckBox30.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox30.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(30) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(30) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問32 is [No].
        If 問 = 32 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "監事は職員及び理事を兼務できない。理事は、職員を兼務できる。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)

        問 = 問 + 1


        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問33 label goes at 415, reading CheckBox31.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox31.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(31) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(31) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問33 is [No].
        If 問 = 33 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "非営利活動であっても、サービスの質は要求される。一般企業と変わらない。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        '----------------------------------------------------------------------------

        mozi = "問" + 問.ToString
        ' 問34 label goes at 600, reading CheckBox32.
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox32.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(32) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(32) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問34 is [Yes].
        If 問 = 34 Then
            g.DrawString("答[Yes]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "ＮＰＯ法人は、社会貢献をする自由な組織として、社会を構成する。" + vbLf +
            "それぞれ社会的な役割をもち他と連携する。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' 問35 label goes at 785, reading CheckBox33.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox33.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(33) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(33) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問35 is [No].
        If 問 = 35 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "専門知識を必要としない事業はない。" + vbLf + "質の高いサービスを提供できるプロの専門家集団でなければならない。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' 問36 label goes at 970, reading CheckBox34.
        mozi = "問" + 問.ToString
        XX = 20 + 横空 : YY = YY + 100 + 15
        YY = YY + 30
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        mozi = Form9_NPO法人.CheckBox34.Text
        XX = 65 + 横空 : YY = YY
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        hantei = ""
        If NPOCheckItem(34) = False Then
            hantei = "[No]"
        ElseIf NPOCheckItem(34) = True Then
            hantei = "[Yes]"
        End If

        XX = 65 + 横空 : YY = YY + 20
        g.DrawString("回答" + hantei, drawfont, Brushes.Black, XX, YY)

        XX = XX + 85 : YY = YY

        ' The expected answer for 問36 is [No].
        If 問 = 36 Then
            g.DrawString("答[No]", drawfont, Brushes.Black, XX, YY)
        End If

        mozi = "特定非営利活動促進法と一般社団法人及び一般財団法人に関する法律とを比較してみると法人の運営に規定する事項は特定非営利活動促進法の方が自由度が高い。"
        XX = 30 + 横空 : YY = YY + 20
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)
        問 = 問 + 1

        ' The picture height is 1010 + 200 = 1210.
        PictureBox1.Height = YY + 200

    End Sub
    ''' <summary>
    ''' Draws page 7. It shows the self-score 評価点F9, a percentage built from NOP法人評価点 in a 30-point
    ''' font, and the respondent's comments 感想stF9 in a framed box. The page is short, so the
    ''' picture height drops to 300.
    ''' </summary>
    Private Sub 出力Ｃ()

        Dim g As Graphics
        Dim drawfont As Font = New Font("MS ゴシック", 10)
        Dim drawfont30 As Font
        Dim sf As StringFormat
        Dim mozi = ""
        Dim mozi2 As RectangleF
        Dim XX, YY, WW, HH As Double
        Dim hantei = ""

        ' 最初に StringFormat クラスをインスタンス化
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Near   '描画の左寄せ

        mozi2 = New RectangleF(XX, YY, WW, HH)

        ' Chooses the printer or the screen Graphics.
        If 印刷起動 = True Then
            g = 印刷e.Graphics
        Else
            g = Painte.Graphics
        End If

        mozi = "●自己評価"
        XX = 10 + 横空 : YY = 5
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)

        ' 評価点F9 is printed as it stands beside fixed text giving 5 as the maximum. Its range is
        ' not checked here.
        mozi = "自己評価  [ " + 評価点F9.ToString + " ]  最大評価５"
        XX = 20 + 横空 : YY = 20
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)
        ' The large percentage sits at X 300 on the same row as the self-score, Y 20, shifted by
        ' 横空 when printing.
        XX = 300 + 横空
        drawfont30 = New Font("MS ゴシック", 30)
        ' NOP法人評価点 as a percentage of 90: 45 gives 50 and 90 gives 100. 得点 is a Double printed with
        ' default formatting, so 40 prints as 44.4444444444444.
        Dim 得点 As Double = NOP法人評価点 / 90 * 100
        g.DrawString(得点.ToString, drawfont30, Brushes.Black, XX, YY)

        mozi = "記入者　感想"
        ' The comments header goes at Y 20 + 50 = 70, leaving room below the 30-point number.
        XX = 20 + 横空 : YY = YY + 50
        g.DrawString(mozi, drawfont, Brushes.Black, XX, YY)
        '--------------------------------------------------------

        mozi = 感想stF9
        ' The comments box top is at 70 + 30 = 100 and measures 400×100. A longer comment is cut
        ' off at the bottom of the box.
        XX = 30 + 横空 : YY = YY + 30
        WW = 400 : HH = 100
        mozi2 = New RectangleF(XX, YY, WW, HH)
        g.DrawString(mozi, drawfont, Brushes.Black, mozi2, sf)

        g.DrawRectangle(Pens.Black, mozi2.X, mozi2.Y - 3, mozi2.Width, mozi2.Height + 3)


        ' The picture height is 100 + 200 = 300, so the scroll range shrinks to fit this short
        ' page.
        PictureBox1.Height = YY + 200

    End Sub

    ''' <summary>
    ''' Next page. It steps 表示頁 up by one and wraps page 7 round to page 1, so 6 goes to 7 and 7
    ''' goes to 1.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click


        If 表示頁 = 1 Then    '次頁
            表示頁 = 2
        ElseIf 表示頁 = 2 Then
            表示頁 = 3
        ElseIf 表示頁 = 3 Then
            表示頁 = 4
        ElseIf 表示頁 = 4 Then
            表示頁 = 5
        ElseIf 表示頁 = 5 Then
            表示頁 = 6
        ElseIf 表示頁 = 6 Then
            表示頁 = 7
        ElseIf 表示頁 = 7 Then
            表示頁 = 1
        End If
        ' Repaints at once through PictureBox1_Paint with the new page.
        PictureBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Returns to Form9_NPO法人, whose checkbox texts supply the questions, and closes this screen.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Form9_NPO法人.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the page currently on screen as a BMP named after 表示頁. Page 3, for example, gives
    ''' 非営利活動3.bmp.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        'PictureBox１から画像保存

        Dim filename = "非営利活動" + 表示頁.ToString
        ' The saved size is the picture's current size: 480 wide, with the height last set by an
        ' output routine, such as 1215 after page 1 or 300 after page 7.
        Dim w = PictureBox1.Size.Width
        Dim h = PictureBox1.Size.Height

        Try

            ' The background is white during the capture so the saved image has white behind the
            ' text. The LightGreen screen colour is restored after the Try.
            PictureBox1.BackColor = Color.White

            ' パス変換 is applied to the fixed folder path, and its result is the path the bitmap is
            ' saved to.
            Dim Filepath = パス変換("C:\Loupe2015\MyData\Print\" + filename + ".bmp")

            ' PictureBox1からスクリーンショットを取得
            Using scr As New Bitmap(w, h)
                ' DrawToBitmap renders PictureBox1, including what its Paint handler draws, into
                ' the bitmap over the full width and height.
                PictureBox1.DrawToBitmap(scr, New Rectangle(0, 0, w, h))

                ' 画像を保存
                scr.Save(Filepath, Imaging.ImageFormat.Bmp)
                ' 後始末
            End Using

        Catch ex As Exception
            ' An error from the path conversion, the capture or the save is shown as a message.
            ' The background reset below still runs.
            MessageBox.Show(ex.Message)
        End Try
        ' Restores the screen background after both success and failure.
        PictureBox1.BackColor = Color.LightGreen
    End Sub
End Class
