' Draws a five-page audit checklist (accounting audit on pages 1 and 2, business audit on pages 3
' to 5) into PictureBox1, and also prints the pages and saves them as JPEG images. All three
' outputs go through データ処理, which reads the field 表示頁 to choose the page and draws on whichever
' Graphics the Paint or PrintPage handler stored in Gdisp or Gprint just before the call.
' Navigation keys and buttons change 表示頁 and then call PictureBox1.Refresh, which raises Paint and
' redraws the page. Printing and saving step 表示頁 through 1 to 5 and put the shown page back
' afterwards. While 画像保存Fg is True, both draw handlers return without drawing.
Imports System.Drawing.Printing
Public Class Form27_会計業務監査
    ''' <summary>
    ''' x1 and y1 are the drawing cursor for データ処理. Each page branch resets y1 to 20 and then adds
    ''' fixed offsets, so a later item's position depends on every item drawn above it on that page.
    ''' </summary>
    Dim x1 As Integer
    Dim y1 As Integer
    Dim x2 As Integer
    Dim y2 As Integer
    ''' <summary>
    ''' データ処理 reads this only when it is called with "印刷". 頁描画 sets it immediately before that call,
    ''' so it always holds the page currently being printed.
    ''' </summary>
    Dim Gprint As PrintPageEventArgs   '印刷ページの状態を入れる　グローバル変数

    ''' <summary>
    ''' PictureBox1_Paint replaces this on every paint, so データ処理 draws on the Graphics of the paint
    ''' in progress. That Graphics can belong to the screen or to a bitmap made by 画像保存.
    ''' </summary>
    Dim Gdisp As PaintEventArgs        '表示ページの状態を保持するグローバル変数
    ''' <summary>
    ''' Shared target for every DrawString and DrawRectangle call in データ処理. It is set at the start
    ''' of each call from Gdisp or Gprint.
    ''' </summary>
    Dim g As Graphics
    ''' <summary>
    ''' Current page, kept in the range 1 to 5 by every handler that changes it. 画像保存 and
    ''' Button5_Click change it for a while and then restore the value they saved.
    ''' </summary>
    Dim 表示頁 As Integer = 1       '表示ページ番号
    ''' <summary>
    ''' While True, PictureBox1_Paint and 頁描画 return without drawing anything.
    ''' </summary>
    Dim 画像保存Fg As Boolean = False
    ''' <summary>
    ''' Opens the table-of-contents form through its default instance, then closes this form.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' PageUp moves forward and PageDown moves back, wrapping round all five pages. Any other key
    ''' leaves the page as it is, but the label is still rewritten and the picture redrawn.
    ''' </summary>
    Private Sub Form27_会計業務監査_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'PageUp・・・・・・・Prior
        'PageDown・・・・・・Next
        If e.KeyData = Keys.PageUp Then
            表示頁 = 表示頁 + 1
            ' Wrap example: on page 5, PageUp gives 6, which becomes 1. On page 1, PageDown gives
            ' 0, which becomes 5.
            If 表示頁 > 5 Then 表示頁 = 1
        ElseIf e.KeyData = Keys.PageDown Then
            表示頁 = 表示頁 - 1
            If 表示頁 < 1 Then 表示頁 = 5
        End If

        ' Pages 1 and 2 belong to the accounting audit and pages 3 to 5 to the business audit, the
        ' same split データ処理 uses.
        If 表示頁 = 1 Then
            Label1.Text = "会計監査　頁１"
        ElseIf 表示頁 = 2 Then
            Label1.Text = "会計監査　頁２"
        ElseIf 表示頁 = 3 Then
            Label1.Text = "業務監査　頁３"
        ElseIf 表示頁 = 4 Then
            Label1.Text = "業務監査　頁４"
        ElseIf 表示頁 = 5 Then
            Label1.Text = "業務監査　頁５"
        End If
        ' Refresh paints at once, so データ処理 draws the new page and resets PictureBox1.Height before
        ' this handler returns.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Sets the fixed layout and shows page 1. The first paint also stores Gdisp.
    ''' </summary>
    Private Sub Form27_会計業務監査_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        PictureBox1.Width = 700
        ' 20 pixels wider than the picture, so the 700-pixel drawing area fits inside the form's
        ' borders.
        Me.Width = PictureBox1.Width + 20
        Me.Height = 650
        表示頁 = 1
        Label1.Text = "会計監査　頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Steps only through the accounting pages. From page 1 it goes to 2, and from page 2 it goes
    ''' to 3, which becomes 1. From any business page it also ends on 1, because the result is
    ''' always greater than 2.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        表示頁 = 表示頁 + 1
        If 表示頁 > 2 Then 表示頁 = 1
        Label1.Text = "会計監査　頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Steps only through the business pages 3 to 5. From page 1 or 2 it jumps to 3. After that it
    ''' goes 3 to 4 to 5, and 5 to 6 becomes 3.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Setting 2 here makes the increment below land on 3, the first business page.
        If 表示頁 = 1 Or 表示頁 = 2 Then 表示頁 = 2
        表示頁 = 表示頁 + 1
        If 表示頁 > 5 Then 表示頁 = 3
        PictureBox1.Refresh()
        Label1.Text = "業務監査 頁" + 表示頁.ToString
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then saves all five pages by calling 画像保存. Cancel returns without
    ''' saving.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        '画像保存
        画像保存Fg = True
        ' The flag is True while the dialog is open, so any repaint of PictureBox1 during that
        ' time draws nothing.
        Dim result As DialogResult = MessageBox.Show("頁データを画像として保存する。" + ControlChars.NewLine + "保存ホルダー：　C:\Loupe2015\MyData\Print\監査", "通知", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        If result = Windows.Forms.DialogResult.Cancel Then
            画像保存Fg = False
            Exit Sub
        End If
        画像保存Fg = False
        画像保存()

    End Sub
    ''' <summary>
    ''' Renders each page into its own bitmap by raising PictureBox1's background and paint handlers
    ''' on a bitmap Graphics, then writes the bitmap as a JPEG.
    ''' </summary>
    Private Sub 画像保存()
        ' The white background applies to the saved images only; SpringGreen and the page shown
        ' before are restored after the loop.
        PictureBox1.BackColor = Color.White
        ' Keeps the page on screen so the loop can restore it.
        Dim 頁 As Integer = 表示頁
        For i = 1 To 5
            表示頁 = i
            ' This repaint runs データ処理 for page i, which sets PictureBox1.Height for that page. The
            ' ClientRectangle read next therefore gives a bitmap tall enough for the page.
            PictureBox1.Refresh()

            Dim rct As Rectangle = PictureBox1.ClientRectangle
            Dim bmp As Bitmap = New Bitmap(rct.Width, rct.Height)
            ' This local g is separate from the form's field g. データ処理 still reaches this bitmap
            ' Graphics through pe, which becomes Gdisp.
            Dim g As Graphics = Graphics.FromImage(bmp)
            Dim pe As PaintEventArgs = New PaintEventArgs(g, rct)
            ' InvokePaintBackground fills the bitmap with the white BackColor set above.
            ' InvokePaint then raises PictureBox1_Paint with pe, so データ処理 draws the page onto the
            ' bitmap and not onto the screen.
            Me.InvokePaintBackground(PictureBox1, pe)
            Me.InvokePaint(PictureBox1, pe)
            ' The folder must already exist, because Bitmap.Save does not create it; if it is
            ' missing, the error is shown and saving stops. Files are named 監査1.jpg to 監査5.jpg
            ' and replace earlier files of the same name.
            Try
                bmp.Save(パス変換("C:\Loupe2015\MyData\Print\監査" + i.ToString + ".jpg"), Imaging.ImageFormat.Jpeg)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit For
            Finally
                ' Finally runs before Exit For takes effect, so the bitmap and its Graphics are
                ' disposed on failure as well as on success.
                g.Dispose()
                bmp.Dispose()
            End Try

        Next
        表示頁 = 頁
        PictureBox1.BackColor = Color.SpringGreen
    End Sub

    ''' <summary>
    ''' Prints the five pages one after another, after a page-setup dialog in which the margins
    ''' cannot be changed. Cancelling the dialog prints nothing.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        '印刷
        PageSetupDialog1.Document = PrintDocument1
        ' A fresh PageSettings starts the dialog from default settings each time, not from the
        ' previous choice.
        PageSetupDialog1.PageSettings = New PageSettings
        PageSetupDialog1.AllowMargins = False
        Dim result1 As DialogResult = PageSetupDialog1.ShowDialog
        ' The For statement sets i, so the starting value 1 is never used.
        Dim i As Integer = 1
        If result1 = Windows.Forms.DialogResult.OK Then
            ' The PageSettings set above leaves the dialog apart from the document, so the choices
            ' are handed to the document here.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            Dim 頁 As Integer = 表示頁
            ' Print runs synchronously, so each PrintPage handler sees the 表示頁 set for its pass.
            ' PrintPage is raised through PrintDocument1 once per pass, giving five separate print
            ' jobs of one page each, as long as HasMorePages stays False.
            For i = 1 To 5
                表示頁 = i
                PrintDocument1.Print()
            Next
            表示頁 = 頁
        End If
    End Sub
    ''' <summary>
    ''' Draws page 表示頁 on the Graphics chosen by Om: "印刷" selects Gprint, and any other value
    ''' selects Gdisp. Each item has a heading at x 120, a question at x 135, an answer chosen from
    ''' five consecutive KansaCheck entries, and a boxed note. Each branch ends by setting
    ''' PictureBox1.Height to the bottom of the last box plus 50, including when the page is
    ''' printed. Any exception is caught and shown in a message box, and drawing of that page stops
    ''' there.
    ''' </summary>
    Private Sub データ処理(ByVal Om As String)
        Try
            Dim right As Single
            Dim bottom As Single
            Dim msg As String = ""

            ' Gdisp.Graphics is read first even when printing; the print branch then replaces it.
            g = Gdisp.Graphics     '表示ページ
            If Om = "印刷" Then
                g = Gprint.Graphics
            End If

            ' Page 1 layout worked through: the title is at y 20, the intro at 45, the section
            ' label at 65 and item 1's heading at 95. The question is at 115, the answer at 150,
            ' and the box text starts at 175. Item 2's heading is then at 175 + 185 + 20 = 380.
            If 表示頁 = 1 Then
                x1 = 135
                y1 = 20
                g.DrawString("【　監査　】", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 25
                g.DrawString("監査は、会計監査と業務監査があります。", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = x1 + 10
                y1 = y1 + 20
                g.DrawString("【　会計監査　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 120
                y1 = y1 + 30
                g.DrawString("１．Ａ　経理責任", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 20
                g.DrawString("問．責任者は明確か？　決算が理事会で承認されているか？" + ControlChars.NewLine + _
                            "　　役員選任・解任・任期・重任期間について適切な運営がされているか？", _
                            New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' The first True entry of KansaCheck(1) to (5) picks the rating, from good down to
                ' "don't know". If none is True, ST stays empty and only "答．" is drawn.
                Dim ST As String = ""
                '１
                If KansaCheck(1) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(2) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(3) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(4) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(5) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                ' The 35-pixel step leaves room for the two-line question above. Every answer
                ' offset on the following pages is likewise sized to its question's line count.
                y1 = y1 + 35
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                ' Despite their names, right is the box width and bottom is the box height. Both
                ' are passed as width and height to DrawRectangle and RectangleF.
                right = 500.0F
                bottom = 185.0F
                Dim myPen As New Pen(Color.Black)
                ' The frame starts 5 pixels above the text rectangle but has the same height. From
                ' the values above, the frame covers y 170 to 355 while text may run to 360.
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                Dim drawRect As New RectangleF(x1, y1, right, bottom)
                ' DrawString with a RectangleF wraps the text at the 500-pixel width and clips
                ' anything that does not fit in the box height.
                g.DrawString("出納責任者・会計責任者・会計担当理事を選任して、出納のルールを決めておく。" + ControlChars.NewLine + _
                             "理事会への報告に決算書のみでは、判断ができない。決済者の承認がある費用支払いの記録及び領収書などの会計証憑がなければならない。" + ControlChars.NewLine + _
                           "また、費用対効果が確認できる事業報告書がなければ、費用の支出が適切であるかは判断できない。" + ControlChars.NewLine + _
                           "予算書にない出金は、理事会の承認が必要でその理事会議事録がなければならない。" + ControlChars.NewLine + _
                           "決算書、会計証憑、事業報告書、出納に関する理事会議事録、役員の費用弁償支払い及び報酬支払の記録、職員給与台帳など各書類と整合性があるかを監査しなければ会計全体を把握することはできない。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                '２
                x1 = 120
                ' The next item starts 20 pixels below the bottom of the text rectangle. This step
                ' repeats for every item on every page.
                y1 = y1 + bottom + 20
                g.DrawString("２．Ｂ　出納", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．現金出納の担当者は明確か。 出納のルールが確立しているか。" + ControlChars.NewLine + _
                             "    出納帳等と現金残高を照合しているか。" + ControlChars.NewLine + _
                             "    役員等への費用支払の記録と業務日報があるか。銀行印の管理者は明確か。　" + ControlChars.NewLine + _
                             "    出納帳と現金残高を照合しているか？　銀行印の管理は明確か？" _
                             , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                '２
                ST = ""
                ' Item 2 uses KansaCheck(6) to (10), continuing the run of five entries per item
                ' across pages 1 and 2.
                If KansaCheck(6) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(7) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(8) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(9) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(10) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                ' 65 pixels clears the four-line question above.
                y1 = y1 + 65
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 120.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("最も誤りが発生しやすいのが日常作業である現金入金と現金出金の現金出納である。" + ControlChars.NewLine + _
                           "出納担当者が判断して支払いできる金額と支払い項目を決めておく。" + ControlChars.NewLine + _
                           "それらに当てはまらない支払いは、理事会又は担当理事の承認を得ること。担当理事は、請求書を受け取ったから支払うということでなく、支払いの正当性を確認しなければならない。" _
                           , New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                '３
                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("３．Ｃ　支出", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．人件費は規定に基づきしはらわれているか？役員報酬・給与台帳の記録があるか？" + ControlChars.NewLine + _
                             "    管理費と各事業費は、適切に区分整理されているか？" _
                             , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ST = ""
                If KansaCheck(11) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(12) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(13) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(14) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(15) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                ' 50 pixels clears the two-line question of item 3.
                y1 = y1 + 50
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 120.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("非営利であるから賃金が最低賃金で良いということでなく一般企業と同じである。" + ControlChars.NewLine + _
                            "事業費用と法人管理費とは区分する。" + ControlChars.NewLine + _
                            "役員支払いは、報酬、給与、費用弁償支払い、事業人件費、法人管理人件費に区分し記録に残す必要がある。" + ControlChars.NewLine + _
                            "ＮＰＯ法人会計基準ハンドブック　２８頁　参照" _
                            , New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                '４
                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("４．Ｄ　計算書類", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．活動計算書・貸借対照表・財務諸表の注記・財産目録が整備されているか？" + ControlChars.NewLine + _
                              "    事業ごとに収入(収益)・支出(費用)が記載されているか？　日付は正しいか？" + ControlChars.NewLine + _
                              "　  財務諸表の注記に事業別損益の状況の記載があるか？ " + ControlChars.NewLine + _
                              "　　証憑書類は整備されているか？" _
                              , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ST = ""
                ' Item 4 uses KansaCheck(16) to (20), with the same first-True-wins order.
                If KansaCheck(16) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(17) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(18) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(19) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(20) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 75
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 90.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("ＮＰＯ法人会計基準ハンドブック　１７頁　財務諸表の体系は？　参照。" + ControlChars.NewLine + _
                              "ＮＰＯ法人会計基準ハンドブック　財務諸表の注記とは？　　参照。" + ControlChars.NewLine + _
                             "「合理的に算定できる」「客観的に把握できる」とは？" + ControlChars.NewLine + _
                              "ＮＰＯ法人会計基準ハンドブック　４９頁　参照" _
                              , New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                ' Page 1 worked through: item 4's box starts at y 1000 with height 90, so the
                ' picture becomes 1000 + 90 + 50 = 1140 pixels tall.
                PictureBox1.Height = y1 + bottom + 50
            ElseIf 表示頁 = 2 Then
                ' Page 2 holds items 5 to 7, using KansaCheck(21) to (35) in ascending groups of
                ' five.
                x1 = 135
                y1 = 20
                g.DrawString("【　会計監査　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 120
                y1 = y1 + 30
                g.DrawString("５．Ｅ　各種帳簿", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 20
                g.DrawString("問．各項目の金額は、貸借対照表と一致しているか？　" + ControlChars.NewLine + _
                              "　　正味財産（資産－負債）の金額は、明示されているか？" + ControlChars.NewLine + _
                              "　　預金は口座ごとに銀行名・残高が記載されているか？" _
                              , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim ST As String = ""
                If KansaCheck(21) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(22) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(23) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(24) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(25) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 60
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                ' myPen and drawRect are declared inside each page branch, so each branch creates
                ' its own.
                Dim myPen As New Pen(Color.Black)
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                Dim drawRect As New RectangleF(x1, y1, right, bottom)
                g.DrawString("現金は、入出金の発生月日で記帳。証憑書類として、領収書・領収書控え・入出金伝票があること。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                '２
                x1 = 120
                ' The next item starts below the 70-pixel box: its y1 is the box top plus 90.
                y1 = y1 + bottom + 20
                g.DrawString("６．Ｆ　貸借対照表", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．「資産の部合計」は、「負債の部合計」＋「正味財産の部合計」と一致しているか？" + ControlChars.NewLine + _
                           "    活動計算書の「前期繰り越し正味財産額」と" + ControlChars.NewLine + _
                           "    貸借対照表の前期末の「正味財産の部」の合計額が一致しているか？" _
                           , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ST = ""
                If KansaCheck(26) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(27) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(28) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(29) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(30) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 65
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("ＮＰＯ法人会計基準ハンドブック　２０頁　貸借対照表とは？　同２１頁　参照", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                '３
                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("７．Ｇ　活動計算書", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．「当期正味財産増減額」＋前期末の正味財産である「前期繰越正味財産額」＝" + ControlChars.NewLine + _
                            "    「次期繰越正味財産額」となっているか？" + ControlChars.NewLine + _
                            "    「当期正味財産増減額」は、営利企業の損益計算書でいう「当期純利益」に" + ControlChars.NewLine + _
                            "　　相当するもので、この金額の赤字が続くと、ＮＰＯ法人の経営は安定しません。" + ControlChars.NewLine + _
                            "　　貸借対照表の「正味財産の部」の合計額と" + ControlChars.NewLine + _
                            "　　活動計算書の末尾（次期繰越正味財産額）が一致しているか？" _
                            , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ST = ""
                If KansaCheck(31) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(32) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(33) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(34) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(35) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                ' 105 pixels clears the six-line question of item 7.
                y1 = y1 + 105
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("ＮＰＯ法人会計基準ハンドブック　１３頁　活動計算書とは？　参照", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                ' Page 2's height again follows its last box: y1 + 70 + 50.
                PictureBox1.Height = y1 + bottom + 50
            ElseIf 表示頁 = 3 Then
                ' Page 3 holds items 8 to 11. Their KansaCheck groups run downward: 66–70, 61–65,
                ' 56–60, then 51–55, each still read from the lowest index up.
                x1 = 135
                y1 = 20
                g.DrawString("【　業務監査　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 120
                y1 = y1 + 30
                g.DrawString("８．Ａ　社員総会・理事会", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 20
                g.DrawString("問．定款に基づき、開催方法、出席者の定足数、招集通知と議題・議決事項の送付" + ControlChars.NewLine + _
                            "　　及び議事録の作成など、適切に処理されているか？" + ControlChars.NewLine + _
                            "　　議事録には議事録署名人及び理事長の署名押印があるか？" _
                            , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim ST As String = ""
                ' Within a group the lowest index wins. For example, if both 66 and 68 are True,
                ' the answer shown is the good rating from 66.
                If KansaCheck(66) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(67) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(68) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(69) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(70) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 60
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                Dim myPen As New Pen(Color.Black)
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                Dim drawRect As New RectangleF(x1, y1, right, bottom)
                g.DrawString("社員総会・理事会の開催方法や議事録作成記載事項は、定款に記載されている。" + ControlChars.NewLine + _
                             "ＮＰＯ事務の手引きでは、議決事項は、予め通知した事項と定款に規定している。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                '２
                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("９．Ｂ　所轄庁届出", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．事業報告書は、事業年度終了後３ヶ月以内に所轄庁へ提出されているか？" + ControlChars.NewLine + _
                            "    代表権をもつ理事の登記及び「資産の総額」は登記されているか？" _
                            , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ST = ""
                ' Item 9 uses KansaCheck(61) to (65).
                If KansaCheck(61) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(62) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(63) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(64) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(65) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 55
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("静岡県ＮＰＯ事務のてびき　Ⅰ－３　１１所轄庁へ提出する申請・届出等一覧　参照" + ControlChars.NewLine + _
                             "組合等登記令　別表　参照", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                '３
                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("１０．Ｃ　県税事務所・市町村税務担当部署", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．法人住民税の申告もしくは、減免申請手続きが期日までに行われているか？" _
                            , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ST = ""
                ' Item 10 uses KansaCheck(56) to (60).
                If KansaCheck(56) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(57) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(58) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(59) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(60) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                ' Only 20 pixels here, because item 10's question is a single line.
                y1 = y1 + 20
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("特定非営利活動であっても課税されることがある。" + ControlChars.NewLine + _
                             "税法上の３４業種があれば課税される。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                '４
                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("１１．Ｄ　税務署・社会保険事務所・労働基準監督署", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．給与支払いがある場合、厳選所得税の手続き、社会保険、労働保険の加入が" + ControlChars.NewLine + _
                            "    行われているか？" + ControlChars.NewLine + _
                            "    講演料・顧問料・原稿料等の報酬は、源泉所得税を徴収・納付しているか？" _
                            , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ST = ""
                ' Item 11 uses KansaCheck(51) to (55).
                If KansaCheck(51) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(52) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(53) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(54) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(55) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 45
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("給与を支払う職員がいれば、一般企業と同じ", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                ' Page 3's height follows item 11's 70-pixel box.
                PictureBox1.Height = y1 + bottom + 50
            ElseIf 表示頁 = 4 Then
                ' Page 4 holds items 12 to 15, using KansaCheck groups 46–50, 41–45, 36–40 and
                ' 71–75, in that order.
                x1 = 135
                y1 = 20
                g.DrawString("【　業務監査　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                '１２
                x1 = 120
                y1 = y1 + 30
                g.DrawString("１２．Ｅ　ガバナンス" + ControlChars.NewLine + _
                             "　　（組織や社会に関与するメンバーが主体的に行なう、意思決定、合意形成のシステム）", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                ' 35 pixels, because item 12's heading spans two lines.
                y1 = y1 + 35
                g.DrawString("問．理事会での審議事項は明確にされているか？" + ControlChars.NewLine + _
                            "　　議決事項は、議事録にその経緯や議決理由が明らかに記載されているか？" + ControlChars.NewLine + _
                            "　　ＮＰＯ法及び定款は遵守されて執行されているか？" _
                        , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim ST As String = ""
                If KansaCheck(46) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(47) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(48) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(49) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(50) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 60
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 75.0F
                Dim myPen As New Pen(Color.Black)
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                Dim drawRect As New RectangleF(x1, y1, right, bottom)
                g.DrawString("社員総会・理事会の開催方法や議事録作成記載事項は、定款に記載されている。" + ControlChars.NewLine + _
                          "議事録には、発言者名や反対意見があれば、その意見など議決に至った経緯を記載する。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                x1 = 120
                ' Here the step after the box is the same +20 as elsewhere, but the question below
                ' uses +20 where most items use +25.
                y1 = y1 + bottom + 20
                g.DrawString("１３．Ｆ　会員管理", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 20
                g.DrawString("問．会員について、入会・退会の手続きが明確か？　" + ControlChars.NewLine + _
                             "    入会金・会費の入金管理及び未納者の管理は適切か？" _
                        , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                ST = ""
                If KansaCheck(41) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(42) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(43) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(44) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(45) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 55
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("会員の入会時に、会員の権利及び会費の支払い方法や法人のミッション・ビジョンを" + ControlChars.NewLine + _
                             "説明する資料を配布する等で、会員へ周知を図る必要がある。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("１４．Ｇ　アカウンタビリティ　（ 説明の義務・責任。）", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．それぞれの事業について、適切で十分な事業報告があるか？　" + ControlChars.NewLine + _
                             "    事業費用は費用に見合った成果があるか。外部からの評価を得ているか。？" + ControlChars.NewLine + _
                             "　　内部評価の説明があるか。適切な内容で広報がされているか。" _
                        , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                ST = ""
                ' Item 14 uses KansaCheck(36) to (40).
                If KansaCheck(36) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(37) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(38) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(39) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(40) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 60
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 85.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("支援者及び受益者への活動報告と説明は、フィードバックを得る為にも必要。" + ControlChars.NewLine + _
                             "「説明責任」個人や組織の行動を対外的にきちんと説明する責任のこと。" + ControlChars.NewLine + _
                             "成果が単純に収益などで測定できない組織の場合、アカウンタビリティが徹底される必要がある。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)

                x1 = 120
                y1 = y1 + bottom + 20
                g.DrawString("１５．Ｈ　マネージメント", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                g.DrawString("問．ビジョン実現に有効で効率がよい事業を行ってるか？" + ControlChars.NewLine + _
                             "    事業にコミットし、責任をもつ役員がいるか？" + ControlChars.NewLine + _
                             "    強みを活かした人事がされているか？" _
                        , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                ST = ""
                ' Item 15 uses KansaCheck(71) to (75), after the descending groups earlier on this
                ' page.
                If KansaCheck(71) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(72) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(73) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(74) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(75) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 60
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 70.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                g.DrawString("マネージメントは、継続的な組織経営に必要な考え方。" + ControlChars.NewLine + _
                             "非営利活動においても、生産性の向上・効率の良さ・戦略的な事業計画が必要。" + ControlChars.NewLine + _
                             "マネージメントは、遭遇した場面場面で具体的な対処法が分かる行動の思考法。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                ' Page 4's height follows item 15's 70-pixel box.
                PictureBox1.Height = y1 + bottom + 50
            ElseIf 表示頁 = 5 Then
                ' Page 5 holds item 16 (KansaCheck 76 to 80) followed by a summary. The summary
                ' shows the self-assessment, the two percentage scores and the writer's comments.
                x1 = 135
                y1 = 20
                g.DrawString("【　業務監査　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 120
                y1 = y1 + 30
                g.DrawString("１６．Ｉ　外部契約", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 35
                g.DrawString("問．契約は、正規の手続きを経て行われているか？" + ControlChars.NewLine + _
                            "　　実施した事業が、契約事項を満たしているか？" + ControlChars.NewLine + _
                            "　　予算管理は適切か。計画変更等が合った場合は適切な協議がされているか。？" _
                        , New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim ST As String = ""
                If KansaCheck(76) = True Then
                    ST = "良い（問題点はない）"
                ElseIf KansaCheck(77) = True Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf KansaCheck(78) = True Then
                    ST = "普通（一般的な状態）"
                ElseIf KansaCheck(79) = True Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf KansaCheck(80) = True Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 60
                g.DrawString("答．　" + ST, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 25
                right = 500.0F
                bottom = 100.0F
                Dim myPen As New Pen(Color.Black)
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                Dim drawRect As New RectangleF(x1, y1, right, bottom)
                g.DrawString("法人の契約は、代表権をもつ理事名で契約される。" + ControlChars.NewLine + _
                             "代表権をもたない理事名での契約は無効。" + ControlChars.NewLine + _
                             "代表理事が代表となっている他の団体と契約する場合は、「利益相反行為」となる。" + ControlChars.NewLine + _
                             "法人によっては、複数の理事が代表権をもつように定款に定めることもある。", New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                '４
                x1 = 120
                ' A 70-pixel gap, not the usual 20, separates the summary block from item 16.
                y1 = y1 + bottom + 70
                g.DrawString("【　監査　】", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                ' The self-assessment is Form15_監査's rating, 5 for 良い down to 1 for わからない.
                If 評価点F15 = 5 Then
                    ST = "良い（問題点はない）"
                ElseIf 評価点F15 = 4 Then
                    ST = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf 評価点F15 = 3 Then
                    ST = "普通（一般的な状態）"
                ElseIf 評価点F15 = 2 Then
                    ST = "改善が必要（問題点を認識している）"
                ElseIf 評価点F15 = 1 Then
                    ST = "わからない（知識不足である）"
                End If
                x1 = 135
                y1 = y1 + 25
                g.DrawString("自己評価 【　" + ST + " 】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' KaikeiCheck is scaled against 35 and rounded by Format to a whole number. For
                ' example, 28 gives 80 and 10 gives 28.57, shown as 29. The string Format returns
                ' is then converted to Double by the assignment.
                Dim 会計評価点 As Double = Format(KaikeiCheck / 35 * 100, "##0")
                ' GyoumuCheck is scaled against 45 in the same way. For example, 36 gives 80.
                Dim 業務評価点 As Double = Format(GyoumuCheck / 45 * 100, "##0")
                x1 = 135
                y1 = y1 + 25
                ' The pattern "##0" keeps one digit, so a score of 0 prints as 0.
                g.DrawString("会計監査　評価点　【　" + Format(会計評価点, "##0") + "　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 350
                ' Same row as the accounting score, shifted right to x 350.
                y1 = y1
                g.DrawString("業務監査　評価点　【　" + Format(業務評価点, "##0") + "　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                '感想印刷
                x1 = 135
                y1 = y1 + 25
                g.DrawString("記入者感想", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 20
                right = 500.0F
                bottom = 120.0F
                g.DrawRectangle(myPen, x1, y1 - 5, right, bottom)
                drawRect = New RectangleF(x1, y1, right, bottom)
                ' 感想stF15 wraps inside the 500 by 120 box and is clipped if longer. If it is
                ' empty, only the frame appears.
                g.DrawString(感想stF15, New Font("MS Pゴシック", 10), Brushes.Black, drawRect)
                ' Page 5's height follows the comment box: y1 + 120 + 50.
                PictureBox1.Height = y1 + bottom + 50
            End If

        Catch ex As Exception
            ' The message box shows the exception message. Whatever was drawn before the failure
            ' stays on the page.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' 画像経由印刷 receives the sender, the print event data and 頁描画 as a delegate.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Stores the print event data in Gprint and draws page 表示頁 for printing. It draws nothing
    ''' while 画像保存Fg is True.
    ''' </summary>
    Private Sub 頁描画(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs)
        If 画像保存Fg = True Then Exit Sub
        Gprint = e
        データ処理("印刷")

    End Sub

    ''' <summary>
    ''' Every repaint of PictureBox1 comes here, whether it is triggered by Refresh or by 画像保存's
    ''' InvokePaint. Each one redraws the page 表示頁 currently holds.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Skips drawing while the save confirmation is open.
        If 画像保存Fg = True Then Exit Sub
        Gdisp = e
        データ処理("表示")
    End Sub

End Class
