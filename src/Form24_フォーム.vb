Option Strict On
Option Explicit On

''' <summary>
''' Shows the organisation checklist as seven pages. The same page routines draw on the PictureBox
''' through its Paint event and on paper through PrintPage, and 印刷起動 decides which surface they use.
''' </summary>
Public Class Form24_フォーム
    ''' <summary>
    ''' Page shown on screen, from 1 to 7. It also names the image file in Button7_Click.
    ''' </summary>
    Dim 表示頁 As Integer = 1
    ''' <summary>
    ''' Next page to print, from 1 to 7. It is set to 1 before the preview and again before the
    ''' print.
    ''' </summary>
    Dim curPageNumber As Integer = 1
    ''' <summary>
    ''' True only while Button3_Click is running. It routes drawing to the printer and blocks screen
    ''' painting.
    ''' </summary>
    Dim 印刷起動 As Boolean = False
    ''' <summary>
    ''' Read only at the end of 出力Ａ, where it decides whether the closing block runs. It starts
    ''' False, so by default 出力Ａ ends once it has set the picture height.
    ''' </summary>
    Dim 画像保存 As Boolean = False
    ''' <summary>
    ''' Event args of the print page being drawn, read by the page routines.
    ''' </summary>
    Dim 印刷e As System.Drawing.Printing.PrintPageEventArgs
    ''' <summary>
    ''' Event args of the current Paint event, read by the page routines.
    ''' </summary>
    Dim Painte As System.Windows.Forms.PaintEventArgs
    ''' <summary>
    ''' Horizontal offset added to every x coordinate: 0 on screen, set to 100 before printing and
    ''' back to 0 after it.
    ''' </summary>
    Dim 横空 As Integer = 0

    ''' <summary>
    ''' Sets the form and picture sizes once, when the form loads. Each page routine later resets
    ''' PictureBox1.Height on every paint, to about 1210 or 1215 for question pages and 300 for page
    ''' 7. The scrolling set up here is what lets the user reach the lower questions of a tall page
    ''' inside a form only 500 high.
    ''' </summary>
    Private Sub Form24_フォーム_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The sizes are set with scrolling off, then scrolling is switched back on. The form is 20
        ' wider than the picture, so 480 gives 500.
        AutoScroll = False
        ' No page routine changes the width, so it stays 480, and Button7_Click takes the saved
        ' image width from it. The explanation boxes span x = 30 to 430 on screen, which leaves 50
        ' to their right.
        PictureBox1.Width = 480
        Me.Width = PictureBox1.Width + 20
        ' The form stays 500 high while question pages are about 1215 tall, so most of each page
        ' is reached by scrolling.
        Me.Height = 500

        ' With AutoScroll back on, the form shows a scroll bar whenever PictureBox1 reaches past
        ' the visible client area, which happens on every question page.
        AutoScroll = True
        'スクロールするために必要な設定
        Me.AutoScrollMargin = New Size(0, 100)
        ' AutoScrollMargin adds 100 below the lowest control, so the scroll range runs 100 past
        ' the bottom of PictureBox1 and the last box does not sit against the window edge. The
        ' minimum size of 200 only matters when the content is shorter than that.
        Me.AutoScrollMinSize = New Size(0, 200)
        ' Starts the view at the top of the page, where the title and the first question are
        ' drawn.
        Me.AutoScrollPosition = New Point(0, 0)

    End Sub
    ''' <summary>
    ''' Runs the preview and then, if the user confirms, the real print. 印刷起動 and the offset of 100
    ''' hold for the whole sequence, so any repaint of PictureBox1 while either dialog is open is
    ''' skipped by the Paint handler. The screen page is redrawn normally only after both flags are
    ''' restored at the end.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '印刷機能
        印刷起動 = True

        ' One Catch covers both the preview and the print. The flag reset after the Try runs in
        ' every case, so later Paint events are drawn again.
        Try

            横空 = 100 '印刷の場合
            ' Size of the preview window before it opens. The pages inside are scaled by the
            ' dialog.
            PrintPreviewDialog1.Width = 300
            ' The preview window opens at 300 × 450 whatever the size of this form.
            PrintPreviewDialog1.Height = 450
            Me.curPageNumber = 1
            ' The preview renders all seven pages by raising PrintPage itself, and each of those
            ' calls advances curPageNumber just as a real print does.
            PrintPreviewDialog1.ShowDialog()
            ' The real print starts at page 1 again; a count of 8 would match no branch in the
            ' PrintPage handler and give one empty page.
            Me.curPageNumber = 1
            ' The print dialog follows the preview: OK prints the seven pages, Cancel prints
            ' nothing.
            If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' Under Mono the preview leaves its own controller on the document, so the print is sent
                ' to the printer through a printing controller again.
                Me.PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New Printing.StandardPrintController())
                ' Print raises PrintPage once per page until HasMorePages is False. With the
                ' counter reset to 1 above, the printer receives pages 1 to 7 in order, each drawn
                ' with x shifted by 100.
                Me.PrintDocument1.Print()
            End If

        Catch ex As Exception
            ' A failure in either dialog or in Print lands here. The message is shown and the
            ' method still reaches the resets below, so the form goes back to screen drawing with
            ' an offset of 0.
            MessageBox.Show(ex.Message)
        End Try
        印刷起動 = False    '印刷起動のフラグをfalseに戻す必要あり
        横空 = 0

    End Sub
    ''' <summary>
    ''' Every previewed or printed page passes through here. The page routine 頁描画 is handed to
    ''' 画像経由印刷 together with the sender and the event args, so what reaches the page depends on that
    ''' call.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Draws one page per call, choosing the page routine from curPageNumber, and then advances the
    ''' counter. It only draws inside Button3_Click: with 印刷起動 False it returns at once. In that
    ''' case it draws nothing and leaves HasMorePages and curPageNumber as they were.
    ''' </summary>
    Private Sub 頁描画(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '印刷
        If 印刷起動 = False Then Exit Sub

        ' The page routines take no arguments, so the event args are kept in a field and read back
        ' by them.
        Me.印刷e = e

        ' A throw from a page routine skips both the counter step and the reset below.
        ' curPageNumber then still names the failed page, so if the job asks for another page the
        ' same routine runs again.
        Try
            ' Each PrintPage call draws one page in fixed order. Pages 1 to 3 are 出力Ａ, 出力Ａ2 and
            ' 出力Ａ3, pages 4 to 6 are 出力Ｂ, 出力Ｂ2 and 出力Ｂ3, and page 7 is 出力Ｃ. HasMorePages stays
            ' True through page 6 and becomes False on page 7, so the job always has exactly seven
            ' pages.
            If Me.curPageNumber = 1 Then
                出力Ａ()
                ' For pages 1 to 6 the value set here is the one the print system sees, even where
                ' the page routine set HasMorePages itself while drawing.
                e.HasMorePages = True
            ElseIf Me.curPageNumber = 2 Then
                出力Ａ2()
                e.HasMorePages = True
            ElseIf Me.curPageNumber = 3 Then
                出力Ａ3()
                e.HasMorePages = True
            ElseIf Me.curPageNumber = 4 Then
                出力Ｂ()
                e.HasMorePages = True
            ElseIf Me.curPageNumber = 5 Then
                出力Ｂ2()
                e.HasMorePages = True
            ElseIf Me.curPageNumber = 6 Then
                出力Ｂ3()
                e.HasMorePages = True
            ElseIf Me.curPageNumber = 7 Then
                出力Ｃ()
                e.HasMorePages = False
            End If
            ' The counter advances only when the page routine returned without throwing. Any value
            ' above 7 matches no branch and yields an empty page, so after the last page the next
            ' run, such as a print from the preview window, starts again at page 1.
            Me.curPageNumber += 1
            ' Traced for the last page: 出力Ｃ runs, HasMorePages becomes False, the counter goes
            ' from 7 to 8 and is then set back to 1 here.
            If e.HasMorePages = False Then Me.curPageNumber = 1
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Screen counterpart of 頁描画. It picks the same page routines, but by 表示頁 instead of
    ''' curPageNumber, and it never changes 表示頁, so every repaint shows the same page again. Each
    ''' run also resets PictureBox1.Height through the page routine it calls.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        '描写
        If 印刷起動 = True Then Exit Sub

        ' The page routines take no arguments, so the Paint event args are kept in a field for
        ' them to draw through.
        Me.Painte = e

        ' The seven branches follow the order used in 頁描画. Page n on screen is drawn by the same
        ' routine as printed page n, only without the offset of 100.
        If Me.表示頁 = 1 Then
            出力Ａ()
        ElseIf Me.表示頁 = 2 Then
            出力Ａ2()
        ElseIf Me.表示頁 = 3 Then
            出力Ａ3()
        ElseIf Me.表示頁 = 4 Then
            出力Ｂ()
        ElseIf Me.表示頁 = 5 Then
            出力Ｂ2()
        ElseIf Me.表示頁 = 6 Then
            出力Ｂ3()
        ElseIf Me.表示頁 = 7 Then
            出力Ｃ()
        End If
        印刷起動 = False
    End Sub
    ''' <summary>
    ''' Moves the screen to the next page and repaints it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Pages cycle forward 1 to 7 and then back to 1. A value outside 1 to 7 is left unchanged,
        ' and Paint draws nothing for it.
        If Me.表示頁 = 1 Then
            Me.表示頁 = 2
        ElseIf Me.表示頁 = 2 Then
            Me.表示頁 = 3
        ElseIf Me.表示頁 = 3 Then
            Me.表示頁 = 4
        ElseIf Me.表示頁 = 4 Then
            Me.表示頁 = 5
        ElseIf Me.表示頁 = 5 Then
            Me.表示頁 = 6
        ElseIf Me.表示頁 = 6 Then
            Me.表示頁 = 7

        ElseIf Me.表示頁 = 7 Then
            Me.表示頁 = 1

        End If
        ' Refresh repaints PictureBox1 at once. The Paint handler draws the new page, and its page
        ' routine sets the picture height for it, for example from 1210 down to 300 when moving
        ' from page 6 to page 7. This also changes the form's scroll range.
        PictureBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Moves the screen to the previous page and repaints it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Pages cycle backward, with 1 wrapping round to 7. This mirrors Button1_Click, so both
        ' keep 表示頁 within 1 to 7.
        If Me.表示頁 = 1 Then
            Me.表示頁 = 7
        ElseIf Me.表示頁 = 2 Then
            Me.表示頁 = 1
        ElseIf Me.表示頁 = 3 Then
            Me.表示頁 = 2
        ElseIf Me.表示頁 = 4 Then
            Me.表示頁 = 3
        ElseIf Me.表示頁 = 5 Then
            Me.表示頁 = 4
        ElseIf Me.表示頁 = 6 Then
            Me.表示頁 = 5

        ElseIf Me.表示頁 = 7 Then
            Me.表示頁 = 6

        End If
        ' The same immediate repaint as in Button1_Click, after which the picture height follows
        ' the new page.
        PictureBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Draws page 1: the checklist title and subtitle, then 問1 to 問6. Each question has the caption
    ''' of the matching checkbox on Form8_組織, the user's answer from CheckItem(1) to CheckItem(6), a
    ''' fixed expected answer and an explanation box. Every position is computed from the block
    ''' before it, so the blocks must stay in this order. The page ends by setting
    ''' PictureBox1.Height from the last box.
    ''' </summary>
    Private Sub 出力Ａ()

        Dim g As Graphics
        Dim bmp As Bitmap

        ' One 10-point font serves every string on this page. The heading, the answer row and the
        ' box are only 20 pixels apart, so a larger font risks overlapping rows.
        Dim font1 As New System.Drawing.Font("MS ゴシック", 10)
        Dim sf As System.Drawing.StringFormat
        Dim str As String = ""
        Dim layoutRectangle As RectangleF
        Dim 間 As Integer = 1   '⇒問にする為のカウンタ
        ' x1 and y1 are the top-left corner of an explanation box, while x2 and y2 are its width
        ' and height, not a second corner. x3 and y3 are the point where single-line text starts.
        Dim x1 As Double
        Dim y1 As Double
        Dim x2 As Double
        Dim y2 As Double
        Dim x3 As Double
        Dim y3 As Double
        Dim 回答 As String = ""

        ' Near alignment keeps each explanation flush with its box's left edge. The same
        ' StringFormat is reused for every box on the page.
        sf = New System.Drawing.StringFormat
        sf.Alignment = System.Drawing.StringAlignment.Near
        ' Each block rebuilds layoutRectangle from its own coordinates before drawing, so this
        ' first value, built while x1 to y2 are still 0, is never drawn.
        layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))

        ' 印刷起動 selects the surface. It is the printer page during Button3_Click, and otherwise the
        ' Graphics of the Paint event that called this routine. A Paint event's Graphics is only
        ' usable while that handler is running, so this routine must not be called from anywhere
        ' else.
        If 印刷起動 = True Then
            g = Me.印刷e.Graphics
        ElseIf 印刷起動 = False Then
            g = Me.Painte.Graphics
        End If
        ' Nothing is drawn unless 印刷mode is "組織". When printing, the PrintPage handler still
        ' counts the page and sends it out empty.
        If 印刷mode = "組織" Then
            ' The title starts at x = 10, which is 10 left of the subtitle and the question
            ' headings at 20.
            str = "●組織について考察　チェクリスト"
            ' On paper 横空 is 100, so the title moves from x = 10 to 110, and every other item on
            ' the page shifts by the same amount.
            x3 = 10 + 横空
            y3 = 5
            ' The page title and its subtitle sit at y = 5 and y = 20, above the first question
            ' heading at 50.
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            str = "組織について、どのように考えていますか？"
            x3 = 20 + 横空
            ' y3 is not reset after the subtitle, and the first heading adds 30 to it. Moving the
            ' subtitle therefore moves all six question blocks with it.
            y3 = 20
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))


            '---------１-------------------------------------------------------------------------------------
            間 = 1
            ' 間 numbers the questions across pages. Each routine starts it at its page's first
            ' question (1, 7, 13, 19, 25, 31), so every page holds six questions. Moving a
            ' question to another page means changing both start values and the headings that
            ' follow.
            str = "問" & 間.ToString
            ' Headings sit at x = 20, captions and answers at 65 and explanation boxes at 30, each
            ' plus 横空.
            x3 = 20 + 横空
            ' One question block: heading at y3, the answer row 20 below it, and the explanation
            ' box 20 below that. On this page y3 = 20 + 30 = 50, the answers sit at 70, and the
            ' box runs from 90 to 190.
            y3 += 30
            ' Headings, captions and answers are drawn at a single point, unlike the explanations,
            ' so they never wrap.
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' In each block the checkbox number and the CheckItem index must be the same. From 問8
            ' on they differ from the question number. In question order the pages use boxes 1 to
            ' 7, 22 to 25, 36, 8 to 14, 27 to 30, 35, 15 to 21, 26, and 31 to 34, covering all 36
            ' once.
            str = Form8_組織.CheckBox1.Text
            ' The caption is read from Form8_組織 every time the page is drawn, so a changed caption
            ' on that form appears here on the next repaint.
            x3 = 65 + 横空
            ' The caption stays on the heading's row; only x moves, from 20 to 65.
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            ' A False CheckItem shows [No], and True shows [Yes]. The user's answer is drawn at x
            ' = 65 and the expected answer 85 to the right, at 150; when printing these become 165
            ' and 250.
            If CheckItem(1) = False Then
                回答 = "[No]"
            ElseIf CheckItem(1) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            ' The answer row is 20 below the heading: 70 for 問1 on this page and 255 for 問2.
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            ' 間 always equals the tested number here, so the expected answer is always drawn. The
            ' expected answer is this fixed literal and is not read from Form8_組織, so changing it
            ' means editing the string in its own block.
            If 間 = 1 Then
                ' Page 1 expects Yes for 問1 to 問3 and No for 問4 to 問6.
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "情熱をもってコミットする者がいなければ、成功はない。"
            x1 = 30 + 横空
            ' For 問1, y1 = 70 + 20 = 90. That is the box top from which the next heading is
            ' measured.
            y1 = y3 + 20
            x2 = 400
            ' Every box on this page is 100 high except the one for 問6.
            y2 = 100
            ' The same rectangle lays out the text and draws the frame, so the two stay aligned
            ' whenever x1, y1, x2 or y2 change.
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            ' Text wraps inside the 400-wide rectangle. Lines that do not fit in its height are
            ' clipped, not carried into the next block.
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            ' The frame starts 3 above the text and is 3 taller, so its top clears the first line
            ' while its bottom edge stays at y1 + y2.
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------------２----------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' Every later heading is placed 145 below the previous box top (the box height of 100,
            ' a gap of 15, then 30 more). Box tops therefore step by 185: 90, 275, 460, 645, 830
            ' and 1015 on this page.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' Block 2 repeats the layout of block 1 with CheckBox2 and CheckItem(2). On this page
            ' the box, item and question numbers are all equal.
            str = Form8_組織.CheckBox2.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(2) = False Then
                回答 = "[No]"
            ElseIf CheckItem(2) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            ' Each expected-answer test compares 間 with its own block's question number. A block
            ' copied to another position needs this number changed too, or its expected answer is
            ' not drawn.
            If 間 = 2 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If

            ' The vbLf forces a line break, so this explanation takes at least two lines.
            str = "今や専門知識なくてできる、事業はない。" & vbLf & "更に異なる分野の専門知識を必要とする。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------------３----------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' Traced: box 2 starts at 275, so this heading sits at 275 + 100 + 15 + 30 = 420, the
            ' answers at 440 and box 3 at 460.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox3.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(3) = False Then
                回答 = "[No]"
            ElseIf CheckItem(3) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 3 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            ' Three explicit lines, each joined by vbLf.
            str = "マネジメントは、便利な道具ではない。" & vbLf & "ものの考え方である。" & vbLf & "考え方が理解できていなければ、なにも分からない。なにもできない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------------４----------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox4.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(4) = False Then
                回答 = "[No]"
            ElseIf CheckItem(4) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 4 Then
                ' 問4 is the first question on this page whose expected answer is No.
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If

            ' Three explicit lines that fit inside the 100-high box.
            str = "（職務）第14 条 理事長は、この法人を代表し、その業務を総理する。" & vbLf & "静岡県ＮＰＯてびきⅡ-11" & vbLf & "支配や独裁ではない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------５-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' Box 4 starts at 645, so the heading for 問5 sits at 790.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox5.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(5) = False Then
                回答 = "[No]"
            ElseIf CheckItem(5) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 5 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If

            str = "事業の成果達成は、法人が掲げる「ビジョン」達成のための手段である。" & vbLf & "定款に掲げる目的は、法人が目指す社会の在り方「ビジョン」である。" & vbLf & "事業そのものの達成が法人の目的ではない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------６-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' The heading for 問6 is at 830 + 145 = 975, its answers at 995 and its box at 1015.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox6.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(6) = False Then
                回答 = "[No]"
            ElseIf CheckItem(6) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 6 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If

            ' Five explicit lines plus wrapping. The box below gives this text 115 pixels of
            ' height instead of 100.
            str = "「ビジョン」は、組織が掲げる組織の外である社会への貢献。" & vbLf & "「事業目標」は、それぞれの事業の事業達成目標であり、数値化して示すことができる。" & vbLf & "「ビジョン」と「ミッション」及び「事業」とは何であるか明確に規定し共有することが、すべてのスタートである。" & vbLf & "これらが明確でなければ、組織は混乱し効率が低下する。" & vbLf & "すべての組織にとって、最も重要な事項である。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            ' This box is 115 high instead of 100. The height set at the end is still y1 + 200,
            ' which leaves 85 below it.
            y2 = 115
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '----------------------------------------------------------------------------------------------
            間 += 1
            ' With the last box top at 1015, the height becomes 1215, leaving 100 below the
            ' 100-high box. Button7_Click sizes the saved bitmap from this height, so a longer
            ' page needs this value to grow with it.
            PictureBox1.Height = CInt(y1 + 200)     '画像がちゃんと印刷される為に必要
        End If

        If 画像保存 = True Then

            g.Dispose()
            PictureBox1.Image = bmp  ' 作成したビットマップの内容を表示する
        End If

    End Sub
    ''' <summary>
    ''' Draws page 2, 問7 to 問12, in the block layout of 出力Ａ but without title lines. The answers are
    ''' read from CheckItem(7), then 22 to 25, then 36, each with the checkbox of the same number.
    ''' All six expected answers on this page are Yes.
    ''' </summary>
    Private Sub 出力Ａ2()

        Dim g As Graphics
        Dim font1 As New System.Drawing.Font("MS ゴシック", 10)
        Dim sf As System.Drawing.StringFormat
        Dim str As String = ""
        Dim layoutRectangle As RectangleF
        ' Starts at 7 because page 1 ends at 問6. Every heading on this page is built from this
        ' counter.
        Dim 間 As Integer = 7   '⇒問にする為のカウンタ
        Dim x1 As Double
        Dim y1 As Double
        Dim x2 As Double
        Dim y2 As Double
        Dim x3 As Double
        Dim y3 As Double
        Dim 回答 As String = ""


        sf = New System.Drawing.StringFormat
        sf.Alignment = System.Drawing.StringAlignment.Near
        layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))

        If 印刷起動 = True Then
            g = Me.印刷e.Graphics
        ElseIf 印刷起動 = False Then
            g = Me.Painte.Graphics
        End If
        If 印刷mode = "組織" Then
            ' While printing, this sets HasMorePages before drawing. The PrintPage handler sets it
            ' again after this routine returns, and that later value is the one used.
            If 印刷起動 = True Then
                印刷e.HasMorePages = True
            End If

            '---------７-------------------------------------------------------------------------------------
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' Pages after the first have no title lines. The first heading sits at 0 + 15 + 30 =
            ' 45, the first box at 85, and box tops then step by 185.
            y3 = y1 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' 問7 still uses the checkbox and item of the same number; the numbers split from the
            ' next block on.
            str = Form8_組織.CheckBox7.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(7) = False Then
                回答 = "[No]"
            ElseIf CheckItem(7) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 7 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "非営利組織の顧客は受益者と支援者。" & vbLf & "組織の使命は、顧客のニーズに答えることであり、ニーズがあるところに顧客が居る。組織の内部においても、受益者であるスタッフとそれを支援する支援者マネージャーがいる。" & vbLf & "スタッフも顧客である。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------８-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' The box for 問7 starts at 85, so 問8 sits at 230, its answers at 250 and its box at
            ' 270.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' 問8 to 問11 use CheckBox22 to CheckBox25 and CheckItem(22) to CheckItem(25). These
            ' items therefore appear on this page, ahead of boxes 8 to 13, which are shown on page
            ' 3.
            str = Form8_組織.CheckBox22.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(22) = False Then
                回答 = "[No]"
            ElseIf CheckItem(22) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 8 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            ' Two explicit lines; the second is long and wraps within the 400 width.
            str = "マネジメントは、「マーケッティング」と「イノベーション」である。" & vbLf & "すべては、陳腐化する。これは、避けがたい事実であるから、常に刷新改革により、新しくしなければならない。昨日とは、違う今日を創造する弛まない努力を必要とする創造的機能である。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------９-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox23.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(23) = False Then
                回答 = "[No]"
            ElseIf CheckItem(23) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 9 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "「マネジメント」は、トップだけのものではない。全ての部門で必要とする。" & vbLf & "「マネジメント」を実践するマネージャーは、カリスマや独裁者ではないし、カリスマを必要としない。信頼され成果に責任をもつ者である。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------10-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox24.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(24) = False Then
                回答 = "[No]"
            ElseIf CheckItem(24) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 10 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "専門家は、専門知識をもち知識を駆使して行動し発言する。" & vbLf & "専門家はその専門分野においてボスでありボスを必要としない。専門知識を翻訳し誰でもが、分かる言葉とする翻訳者を必要とする。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------１１-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox25.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(25) = False Then
                回答 = "[No]"
            ElseIf CheckItem(25) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 11 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "非営利活動の次世代組織は、カリスマやボスを必要とせず。" & vbLf & "誰でもが、参加でき自己実現が果たせ、それを支援する組織でありたい。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '------１２--------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' 問12 uses the highest-numbered checkbox, 36, together with CheckItem(36).
            str = Form8_組織.CheckBox36.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(36) = False Then
                回答 = "[No]"
            ElseIf CheckItem(36) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 12 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "組織は、個を犠牲にして、運営することがなく。" & vbLf & "貢献しようとする者には等しく支援し、自己実現というニーズに答え、" & vbLf & "生活の糧を保証する。その点では、非営利活動であっても一般企業と変わりはない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '----------------------------------------------------------------------------------------------
            間 += 1
            ' The last box top is 85 + 5 × 185 = 1010, so the height becomes 1210.
            PictureBox1.Height = CInt(y1 + 200)     '画像がちゃんと印刷される為に必要

        End If
    End Sub
    ''' <summary>
    ''' Draws page 3, 問13 to 問18, from CheckBox8 to CheckBox13 and CheckItem(8) to CheckItem(13).
    ''' The layout matches 出力Ａ2: the first heading is at 45 and the box tops run from 85 to 1010.
    ''' Every expected answer is No except 問15, which expects Yes.
    ''' </summary>
    Private Sub 出力Ａ3()

        Dim g As Graphics

        Dim font1 As New System.Drawing.Font("MS ゴシック", 10)
        Dim sf As System.Drawing.StringFormat
        Dim str As String = ""
        Dim layoutRectangle As RectangleF
        ' Continues the numbering at 13, after 問12 on page 2.
        Dim 間 As Integer = 13  '⇒問にする為のカウンタ
        Dim x1 As Double
        Dim y1 As Double
        Dim x2 As Double
        Dim y2 As Double
        Dim x3 As Double
        Dim y3 As Double
        Dim 回答 As String = ""

        sf = New System.Drawing.StringFormat
        sf.Alignment = System.Drawing.StringAlignment.Near
        layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))

        If 印刷起動 = True Then
            g = Me.印刷e.Graphics
        ElseIf 印刷起動 = False Then
            g = Me.Painte.Graphics
        End If
        If 印刷mode = "組織" Then
            ' This is the same early HasMorePages as in 出力Ａ2. 出力Ａ, 出力Ｂ, 出力Ｂ2, 出力Ｂ3 and 出力Ｃ leave
            ' it to the PrintPage handler.
            If 印刷起動 = True Then
                印刷e.HasMorePages = True
            End If

            '---------１３-------------------------------------------------------------------------------------
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' Here the box number runs 5 behind the question number: 問13 reads box 8 and 問18 reads
            ' box 13.
            str = Form8_組織.CheckBox8.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(8) = False Then
                回答 = "[No]"
            ElseIf CheckItem(8) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 13 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            ' Three explicit lines, two of them long enough to wrap.
            str = "ボランティアは、「報酬をあてにせず自らの意志で参加する者」の意" & vbLf & "無償である場合と実質に掛かった費用（交通費、人件費、消耗品費）を支払う場合がある。" & vbLf & "必ずしも無償ということでなく、実費費用である交通費・人件費を支払うボランティアもある。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------１４-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox9.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(9) = False Then
                回答 = "[No]"
            ElseIf CheckItem(9) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 14 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "寧ろ事業において、収益＞費用となり利益があることが望ましい。" & vbLf & "「利益があってはならない」ということでなく、非営利活動は利益分配をせず利益をあげる事を目的としない" & vbLf & "ということである。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------１５-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox10.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(10) = False Then
                回答 = "[No]"
            ElseIf CheckItem(10) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            ' 問15 is the only question on this page that expects Yes.
            If 間 = 15 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "情報型組織の情報は循環する。上意下達ではない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------16-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox11.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(11) = False Then
                回答 = "[No]"
            ElseIf CheckItem(11) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 16 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "優れた部下を脅威に感じ粛清しようとする上司は最悪。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------１７-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox12.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(12) = False Then
                回答 = "[No]"
            ElseIf CheckItem(12) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 17 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "ほとんどの会議は、多数決により議決される。" & vbLf & "「我々は」「私は」ではなく、「共有されている「ミッション」「ビジョン」達成の為には」と言わなければならない。" & vbLf & "同じ方向性をもつ共通の場においての多数決であれば、問題は少ない。" & vbLf & "同じく目指す目的への会議であれば、役割分担の議決となる。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------18-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox13.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(13) = False Then
                回答 = "[No]"
            ElseIf CheckItem(13) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 18 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "反対や改善の意見がない会議は、日時をあらためてやり直す方がよい。" & vbLf & "あるいは議題そのものが会議にかけるまでのない事案である。" & vbLf & "何の問題なくコミニュケーションが成立することは稀である。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '----------------------------------------------------------------------------------------------
            間 += 1
            ' Page 3 ends at the same height as page 2, 1010 + 200 = 1210, because both start at
            ' 45 and use 100-high boxes throughout.
            PictureBox1.Height = CInt(y1 + 200)     '画像がちゃんと印刷される為に必要

        End If

    End Sub
    ''' <summary>
    ''' Draws page 4, 問19 to 問24. 問19 reads CheckBox14, 問20 to 問23 read boxes 27 to 30, and 問24
    ''' reads box 35, each with the CheckItem of the same number. 問19 and 問20 expect No and the rest
    ''' expect Yes.
    ''' </summary>
    Private Sub 出力Ｂ()

        Dim g As Graphics

        Dim font1 As New System.Drawing.Font("MS ゴシック", 10)
        Dim sf As System.Drawing.StringFormat
        Dim str As String = ""
        Dim layoutRectangle As RectangleF
        Dim 間 As Integer = 19    '⇒問にする為のカウンタ
        Dim x1 As Double
        Dim y1 As Double
        Dim x2 As Double
        Dim y2 As Double
        Dim x3 As Double
        Dim y3 As Double
        Dim 回答 As String = ""

        sf = New System.Drawing.StringFormat
        sf.Alignment = System.Drawing.StringAlignment.Near
        layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))

        If 印刷起動 = True Then
            g = Me.印刷e.Graphics
        ElseIf 印刷起動 = False Then
            g = Me.Painte.Graphics
        End If
        If 印刷mode = "組織" Then

            '---------19-------------------------------------------------------------------------------------
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' This page starts 5 lower than its neighbours: 0 + 20 + 30 = 50, with the first box
            ' at 90 and the last at 1015, giving a height of 1215.
            y3 = y1 + 20
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' CheckBox14 and CheckItem(14) end the run of boxes 8 to 14 that began on page 3.
            str = Form8_組織.CheckBox14.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(14) = False Then
                回答 = "[No]"
            ElseIf CheckItem(14) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 19 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "コミニュケーションは勝ち負けではない。" & vbLf & "勝ったと思っても相手は次の機会には、必ず勝つと思うだけである。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            ' Every box on this page is 100 high, so the box tops step evenly by 185, from 90 to
            ' 1015.
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------20-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' From 問20 the page jumps to box 27. Box 26 is shown on page 6.
            str = Form8_組織.CheckBox27.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(27) = False Then
                回答 = "[No]"
            ElseIf CheckItem(27) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 20 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "「資源」は、資金のみでなく、知識、技術、人材、物資、情報などがある。" & vbLf & "共助の力で、資源を流通させ提供する社会的な仕組みがあれば、非営利活動組織の活動は飛躍的に向上する。" & vbLf & "非営利活動の最大の弱点は、資源の獲得方法をもたないことであるから。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '----21---------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox28.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(28) = False Then
                回答 = "[No]"
            ElseIf CheckItem(28) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            ' From 問21 onward every expected answer on this page is Yes.
            If 間 = 21 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "個人の貢献に答えることは、組織の使命である。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------22-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox29.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(29) = False Then
                回答 = "[No]"
            ElseIf CheckItem(29) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 22 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "非営利活動であるから最低賃金でよいということではない。" & vbLf & "働く者の生活の糧を保証するということは、一般企業と変わりがない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------2３-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox30.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(30) = False Then
                回答 = "[No]"
            ElseIf CheckItem(30) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 23 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "縦組織でなく自由で自律的な組織形態は、社会の在り方を変える。" & vbLf & "責任と分担の情報型組織が新しい社会を創造する唯一の方法。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------24-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' 問24 uses box 35; box 36 was already used for 問12 on page 2.
            str = Form8_組織.CheckBox35.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(35) = False Then
                回答 = "[No]"
            ElseIf CheckItem(35) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 24 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "人事は、トップの考えが明確に表れる。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)

            '---------パラメター---------------------------------------------------------------------------
            間 += 1
            ' 1015 + 200 = 1215, the same height as page 1, because this page also places its
            ' first heading at 50.
            PictureBox1.Height = CInt(y1 + 200)     '画像がちゃんと印刷される為に必要
        End If

    End Sub
    ''' <summary>
    ''' Draws page 5, 問25 to 問30, from CheckBox15 to CheckBox20 and the matching CheckItem entries.
    ''' Every expected answer is No except 問29. The layout starts at 45 like pages 2 and 3 and ends
    ''' at a height of 1210.
    ''' </summary>
    Private Sub 出力Ｂ2()

        Dim g As Graphics

        Dim font1 As New System.Drawing.Font("MS ゴシック", 10)
        Dim sf As System.Drawing.StringFormat
        Dim str As String = ""
        Dim layoutRectangle As RectangleF
        ' Continues at 25, after 問24 on page 4.
        Dim 間 As Integer = 25    '⇒問にする為のカウンタ
        Dim x1 As Double
        Dim y1 As Double
        Dim x2 As Double
        Dim y2 As Double
        Dim x3 As Double
        Dim y3 As Double
        Dim 回答 As String = ""

        sf = New System.Drawing.StringFormat
        sf.Alignment = System.Drawing.StringAlignment.Near
        layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))

        If 印刷起動 = True Then
            g = Me.印刷e.Graphics
        ElseIf 印刷起動 = False Then
            g = Me.Painte.Graphics
        End If
        If 印刷mode = "組織" Then

            '---------25-------------------------------------------------------------------------------------

            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' The box number here runs 10 behind the question number: 問25 reads box 15 and 問30
            ' reads box 20.
            str = Form8_組織.CheckBox15.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(15) = False Then
                回答 = "[No]"
            ElseIf CheckItem(15) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 25 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "寄付者は大切な顧客である。顧客へのリターンを考えなければならない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            ' Every box on this page is 100 high, so the box tops step evenly by 185, from 85 to
            ' 1010.
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------26-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox16.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(16) = False Then
                回答 = "[No]"
            ElseIf CheckItem(16) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 26 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "個は組織が目指す「ミッション」「ビジョン」実現の為に働く。その結果が組織の為になる。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------２７-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox17.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(17) = False Then
                回答 = "[No]"
            ElseIf CheckItem(17) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 27 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "組織が第一とするのは、「ミッション」による「ビジョン」実現である。" & vbLf & "その結果が組織の繁栄と組織存続の意義を高める。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------28-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox18.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(18) = False Then
                回答 = "[No]"
            ElseIf CheckItem(18) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 28 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "働く場で、組織が第一とすべきは、「何の為に何をするのか」「どのような意義があるのか」を" & vbLf & "明確に働く者に伝えることである。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------29-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox19.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(19) = False Then
                回答 = "[No]"
            ElseIf CheckItem(19) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            ' 問29 is the only question on this page that expects Yes.
            If 間 = 29 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "専門家でなければできない分野がある。プロとして役割を分担する。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------30-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox20.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(20) = False Then
                回答 = "[No]"
            ElseIf CheckItem(20) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 30 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "トップマネージャーとしてのマネジメントと各分野でのマネジメントがある。" & vbLf & "マネジメントはトップだけのものではない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------パラメター---------------------------------------------------------------------------
            間 += 1
            PictureBox1.Height = CInt(y1 + 200)     '画像がちゃんと印刷される為に必要
        End If

    End Sub
    ''' <summary>
    ''' Draws page 6, 問31 to 問36, from CheckBox21, 26 and 31 to 34, each with the CheckItem of the
    ''' same number. 問31 to 問33 expect No and 問34 to 問36 expect Yes. Three boxes are taller than
    ''' 100, while the step to each next heading still assumes 100.
    ''' </summary>
    Private Sub 出力Ｂ3()

        Dim g As Graphics

        Dim font1 As New System.Drawing.Font("MS ゴシック", 10)
        Dim sf As System.Drawing.StringFormat
        Dim str As String = ""
        Dim layoutRectangle As RectangleF
        Dim 間 As Integer = 31    '⇒問にする為のカウンタ
        Dim x1 As Double
        Dim y1 As Double
        Dim x2 As Double
        Dim y2 As Double
        Dim x3 As Double
        Dim y3 As Double
        Dim 回答 As String = ""

        sf = New System.Drawing.StringFormat
        sf.Alignment = System.Drawing.StringAlignment.Near
        layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))

        If 印刷起動 = True Then
            g = Me.印刷e.Graphics
        ElseIf 印刷起動 = False Then
            g = Me.Painte.Graphics
        End If
        If 印刷mode = "組織" Then

            '---------31-------------------------------------------------------------------------------------
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' CheckBox21 ends the run of boxes 15 to 21 that began on page 5.
            str = Form8_組織.CheckBox21.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(21) = False Then
                回答 = "[No]"
            ElseIf CheckItem(21) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 31 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            ' Four explicit lines in a box of the usual 100 height.
            str = "ＮＰＯ法人定款モデルには、理事の役職は、理事の互選とある。" & vbLf & "理事の選任は総会の権能となっている。" & vbLf & "理事長が選任する場合には、定款を改定する必要がある。" & vbLf & "役員以外の選任についても定款あるいは内部規定に定めておく必要がある。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------32-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' 問32 uses box 26, the one skipped on page 4.
            str = Form8_組織.CheckBox26.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(26) = False Then
                回答 = "[No]"
            ElseIf CheckItem(26) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 32 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "組織は、貢献する者に自己実現の機会を提供し、その活動を支援する。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------33-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' The box for 問32 starts at 270, so the heading for 問33 is at 415 and its 140-high box
            ' at 455.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' 問33 to 問36 read boxes 31 to 34 in order.
            str = Form8_組織.CheckBox31.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(31) = False Then
                回答 = "[No]"
            ElseIf CheckItem(31) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 33 Then
                g.DrawString("答[No]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            ' Five explicit lines, several of which wrap; this is the longest text on the page.
            str = "マネージャーの役割。" & vbLf & "１．企業、病院、大学のいずれであれ、自らの組織に特有の目的と使命を果たす。" & vbLf & "２．仕事を生産的なものにして働く人たちに成果を上げさせる。" & vbLf & "３．自らが社会に与える影響を処理するとともに、社会の問題解決に貢献する。」（ドラッカー「マネジメント」より）" & vbLf & "ドラッカーはマネジャーとは、「部下の仕事に責任を持つ者ではない」「組織の成果に責任を持つ者」と言います。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            ' This box is 140 high, but the next heading is placed as if it were 100. That leaves
            ' only 5 of the usual 45 pixels between this box and 問34.
            y2 = 140
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------34-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' The step is still 100 + 15 + 30 from the box top, so the heading for 問34 is at 455 +
            ' 145 = 600, while the box above ends at 595.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox32.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(32) = False Then
                回答 = "[No]"
            ElseIf CheckItem(32) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 34 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "非営利活動であっても、企業と同じように、戦略的な事業計画をたて、効率よく成果をあげなくてはならない。" & vbLf & "組織にとっての「成果」「事業戦略」「効率」を考える基礎となるものは、" & vbLf & "共有されている「ミッション」「ビジョン」である。" & vbLf & "これが共有されていなければ、「舵のない船」での航海となる。" & vbLf & "波に翻弄されさまようのみで、効率が悪くどこにたどり着くか分からない。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            ' This box is 130 high while the next heading assumes 100, so 15 of the usual 45
            ' pixels remain before 問35.
            y2 = 130
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------35-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' The heading for 問35 is at 640 + 145 = 785, and the 130-high box above ends at 770.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox33.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(33) = False Then
                回答 = "[No]"
            ElseIf CheckItem(33) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 35 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "マネジャーに必要な資質は、「真摯さ」である。" & vbLf & "真摯さに欠けていては組織を破壊する。" & vbLf & "組織にとってもっとも重要な資源である人間を破壊する。" & vbLf & "組織の精神を損ない、業績を低下させる。" & vbLf & "(P・F・ドラッカー『マネジメント』)"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '-------36-------------------------------------------------------------------------------------
            間 += 1
            str = "問" & 間.ToString
            x3 = 20 + 横空
            ' The heading for 問36 is at 825 + 145 = 970, with its box at 1010.
            y3 = y1 + 100 + 15
            y3 += 30
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = Form8_組織.CheckBox34.Text
            x3 = 65 + 横空
            y3 = y3
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            If CheckItem(34) = False Then
                回答 = "[No]"
            ElseIf CheckItem(34) = True Then
                回答 = "[Yes]"
            End If
            x3 = 65 + 横空
            y3 += 20
            g.DrawString("回答" & 回答, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            x3 += 85
            y3 = y3
            If 間 = 36 Then
                g.DrawString("答[Yes]", font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))
            End If
            str = "「明日の組織のモデルは、オーケストラである。" & vbLf & "２５０人の団員はそれぞれが専門家である。" & vbLf & "チューバだけでは演奏できない。演奏するのはオーケストラである。" & vbLf & "オーケストラは、２５０人の団員全員が同じ楽譜をもつことによって演奏する」   Ｐ．Ｆ．ドラッカー「ポスト資本主義社会」" & vbLf & "新しい社会の在り方。組織構成である。"
            x1 = 30 + 横空
            y1 = y3 + 20
            x2 = 400
            ' This box is 130 high. The page height y1 + 200 still leaves 70 below it.
            y2 = 130
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)


            '---------パラメター---------------------------------------------------------------------------
            間 += 1
            PictureBox1.Height = CInt(y1 + 200)     '画像がちゃんと印刷される為に必要
        End If

    End Sub
    ''' <summary>
    ''' Draws page 7, the self-rating summary. It shows a title, the stored self-rating 評価点F8, a
    ''' large score derived from 組織評価点, and the comment text 感想stF8 in a box. It reads no checkboxes
    ''' and draws no question blocks.
    ''' </summary>
    Private Sub 出力Ｃ()

        Dim g As Graphics

        Dim font1 As New System.Drawing.Font("MS ゴシック", 10)
        Dim sf As System.Drawing.StringFormat
        Dim str As String = ""
        Dim layoutRectangle As RectangleF
        Dim x1 As Double
        Dim y1 As Double
        Dim x2 As Double
        Dim y2 As Double
        Dim x3 As Double
        Dim y3 As Double
        Dim 回答 As String = ""

        sf = New System.Drawing.StringFormat
        sf.Alignment = System.Drawing.StringAlignment.Near
        layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))

        If 印刷起動 = True Then
            g = Me.印刷e.Graphics
        ElseIf 印刷起動 = False Then
            g = Me.Painte.Graphics
        End If
        If 印刷mode = "組織" Then

            str = "●自己評価"
            ' The self-rating page uses the same title position as the first page, at y = 5.
            x3 = 10 + 横空
            y3 = 5
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' The maximum of 5 is part of the label only. 評価点F8 is printed as it is stored, with
            ' no range check here.
            str = "自己評価  [ " & 評価点F8.ToString & " ]  最大評価５"
            x3 = 20 + 横空
            y3 = 20
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            x3 = 300 + 横空
            ' The score is drawn at 30 points on the same line as the self-rating, at x = 300, to
            ' the right of the label.
            Dim font2 As New System.Drawing.Font("MS ゴシック", 30)
            ' 90 maps a 組織評価点 of 90 to 100, and the result is not rounded. For example, 45 gives
            ' 50 and 50 gives 55.5555555555556, printed in full.
            Dim 得点 As Double = 組織評価点 / 90 * 100
            ' Double.ToString without a format follows the current culture, so the decimal
            ' separator comes from the system settings.
            g.DrawString(得点.ToString, font2, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            str = "記入者　感想"
            ' The comments heading goes 50 below the self-rating line, at 70. The box follows at
            ' 100, so this page's height becomes 300.
            x3 = 20 + 横空
            y3 += 50
            g.DrawString(str, font1, System.Drawing.Brushes.Black, CSng(x3), CSng(y3))

            ' The comment text is drawn inside a 400 × 100 box starting at y = 100. Anything
            ' longer than the box holds is clipped.
            str = 感想stF8
            x1 = 30 + 横空
            y1 = y3 + 30
            x2 = 400
            y2 = 100
            layoutRectangle = New RectangleF(CSng(x1), CSng(y1), CSng(x2), CSng(y2))
            ' 感想stF8 is drawn as it is, so any line breaks it contains start new lines inside the
            ' box.
            g.DrawString(str, font1, System.Drawing.Brushes.Black, layoutRectangle, sf)
            g.DrawRectangle(System.Drawing.Pens.Black, layoutRectangle.X, layoutRectangle.Y - 3, layoutRectangle.Width, layoutRectangle.Height + 3)
            '----------------------------------------------------------------------------------------------
            PictureBox1.Height = CInt(y1 + 200)     '画像がちゃんと印刷される為に必要
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The table of contents is shown before this form closes, so one form stays visible
        ' throughout.
        Form2_目次.Show()
        Me.Close()
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Returns to the checklist form, shown before this one closes.
        Form8_組織.Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Sets 保存Fg to True before データ保存 runs. The wait cursor is shown only for the duration of that
    ''' call.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        保存Fg = True

        Cursor = System.Windows.Forms.Cursors.WaitCursor    'カーソルを砂時計にする

        データ保存()

        Cursor = System.Windows.Forms.Cursors.Default     'カーソルを元に戻す
    End Sub
    ''' <summary>
    ''' Saves the page on screen as a bitmap file named after 表示頁. The background is switched to
    ''' white, the PictureBox is rendered into a bitmap of its current size and written in BMP
    ''' format, and then the gold background is restored.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        '画像保存

        Dim 保存先 As String
        ' The file name carries the page shown. Page 3, for example, is saved as 組織3.bmp, and
        ' saving the same page again replaces the earlier file.
        Dim ファイル名 As String = "組織" & 表示頁.ToString
        ' The width is the 480 set at load. The height is whatever the last page routine set, for
        ' example 1215 for page 1 or 300 for page 7.
        Dim 幅 As Integer = PictureBox1.Size.Width
        Dim 高さ As Integer = PictureBox1.Size.Height

        Try


            '印刷の場合
            PictureBox1.BackColor = System.Drawing.Color.White  ' 背景色を白に変更する
            ' The folder is fixed. If it does not exist, Save throws, and the Catch shows the
            ' message.
            保存先 = パス変換("C:\Loupe2015\MyData\Print\" & ファイル名 & ".bmp")
            ' Using disposes the bitmap after Save, and also when Save throws.
            Using bmp As New System.Drawing.Bitmap(幅, 高さ)  ' ビットマップ作成する
                ' DrawToBitmap makes the PictureBox paint itself, so the Paint handler draws the
                ' current page into bmp. The size taken from PictureBox1 is the height last set by a
                ' page routine.
                PictureBox1.DrawToBitmap(bmp, New System.Drawing.Rectangle(0, 0, 幅, 高さ))
                ' The white background set above fills the space between the text and the boxes in
                ' the saved file.
                bmp.Save(保存先, System.Drawing.Imaging.ImageFormat.Bmp)
            End Using

        Catch ex As Exception
            ' Errors such as a missing folder or a failed draw are shown here, and the method
            ' still goes on to restore the background.
            MessageBox.Show(ex.Message)
        End Try
        ' Back to the gold screen background once the file is written, or the save has failed.
        PictureBox1.BackColor = System.Drawing.Color.Gold  ' 背景色を金色に変更する
    End Sub
End Class
