''' <summary>
''' Draws a seven-page answer sheet for a Yes/No checklist on specified non-profit corporations.
''' Pages 1 to 6 show each question with the recorded answer, the expected answer and a boxed
''' explanation, and page 7 shows the self-evaluation scores and the written impressions. The
''' screen, the printer and the JPEG export all go through one routine, データ処理. The paint handler
''' parks its PaintEventArgs in Gdisp and the print path parks its PrintPageEventArgs in Gprint, and
''' データ処理 then picks the surface by its mode string. 表示頁 chooses the page, and 画像保存Fg, while True,
''' makes both drawing paths return without drawing.
''' </summary>
Public Class Form25_NPO印刷
    ''' <summary>
    ''' x1 and y1 are the text cursor that データ処理 moves down a page. Every page branch assigns them
    ''' before its first string, so no position carries over from one page or one paint to the next.
    ''' </summary>
    Dim x1 As Integer
    Dim y1 As Integer
    Dim x2 As Integer
    Dim y2 As Integer
    ''' <summary>
    ''' Holds the PrintPageEventArgs of the page being printed. 頁描画 sets it immediately before
    ''' calling データ処理("印刷"), which draws on its Graphics.
    ''' </summary>
    Private Gprint As System.Drawing.Printing.PrintPageEventArgs '印刷イベント
    ''' <summary>
    ''' Holds the PaintEventArgs of the most recent PictureBox1 paint. This includes the ones 画像保存
    ''' raises through InvokePaint, so at that moment it points at a bitmap's Graphics rather than
    ''' the screen.
    ''' </summary>
    Private Gdisp As System.Windows.Forms.PaintEventArgs 'プレビューイベント
    ''' <summary>
    ''' The surface データ処理 draws on, reassigned at the start of every call. 画像保存 declares a local g
    ''' of its own that hides this field.
    ''' </summary>
    Private g As Drawing.Graphics
    ''' <summary>
    ''' 表示頁 is the current page number (1 to 7). Printing and saving overwrite it while they loop
    ''' through the pages, and set it back afterwards.
    ''' </summary>
    Dim 表示頁 As Integer = 1
    ''' <summary>
    ''' While True, PictureBox1_Paint and 頁描画 both return before drawing. Button4 holds it True only
    ''' while its confirmation box is open and clears it before 画像保存 runs, so the export itself
    ''' draws normally.
    ''' </summary>
    Dim 画像保存Fg As Boolean = False
    ''' <summary>
    ''' Goes back to the contents form. Show runs before Close, so the other form is already open
    ''' when this one closes.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Next page. Going past 7 wraps to 1, so pressing it on page 7 shows page 1.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        表示頁 += 1
        If 表示頁 > 7 Then
            表示頁 = 1
        End If
        Label2.Text = "頁" + 表示頁.ToString
        ' Refresh paints immediately, and the paint also resizes PictureBox1 to the new page,
        ' because データ処理 sets its Height at the end of each page.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Previous page. Going below 1 wraps to 7, the mirror of Button2.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        表示頁 -= 1
        If 表示頁 < 1 Then
            表示頁 = 7
        End If
        Label2.Text = "頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then exports all seven pages as JPEG files through 画像保存.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        画像保存Fg = True


        ' 画像保存Fg was set just before this box opens, so any repaint of PictureBox1 while it is
        ' open draws nothing.
        Dim result As DialogResult = MessageBox.Show("頁データを画像として保存する。" & vbCrLf _
                                                     + "保存ホルダー：　C:\Loupe2015\MyData\Print\特定非営利活動法人", "通知", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        ' Cancel clears the flag and returns without writing any file.
        If result = System.Windows.Forms.DialogResult.Cancel Then
            画像保存Fg = False
            Exit Sub
        End If
        画像保存Fg = False

        画像保存()

    End Sub
    ''' <summary>
    ''' Renders pages 1 to 7 one after another into bitmaps and saves each as a JPEG. It then puts
    ''' back the page that was showing and the yellow background.
    ''' </summary>
    Private Sub 画像保存()
        PictureBox1.BackColor = Color.White
        ' The loop below overwrites 表示頁, so the visible page is kept here and restored after the
        ' loop.
        Dim 頁 As Integer = 表示頁
        ' Files are written to C:\Loupe2015\MyData\Print as 特定非営利活動法人1.jpg to 特定非営利活動法人7.jpg.
        ' Nothing here creates that folder; if it is missing, the error is shown and saving stops.
        For i As Integer = 1 To 7

            表示頁 = i
            ' This synchronous repaint runs データ処理 for page i, which sets PictureBox1.Height for
            ' that page. ClientRectangle on the next line therefore already has page i's size: for
            ' page 1, y 855 plus h 125 plus 50 gives 1030.
            PictureBox1.Refresh()
            '現在のPictureBox1の表示内容を取得する
            'Bitmapの作成
            Dim rect As System.Drawing.Rectangle = PictureBox1.ClientRectangle
            ' The bitmap is exactly the client area of PictureBox1, so it holds only what fits
            ' inside the box as sized for this page.
            Dim bmp As New System.Drawing.Bitmap(rect.Width, rect.Height)
            'BitmapにPictureBoxを描画する
            Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmp)
            '背景を描画する
            Dim pea As New PaintEventArgs(g, rect)
            ' InvokePaintBackground and InvokePaint run PictureBox1's background and Paint
            ' handlers with pea. PictureBox1_Paint then stores pea in Gdisp, and データ処理 draws the
            ' page into the bitmap instead of onto the screen. The white background goes in first
            ' and the text on top.
            Me.InvokePaintBackground(PictureBox1, pea)
            '前景を描画する
            Me.InvokePaint(PictureBox1, pea)
            '後始末
            Try
                ' The page number i is appended to the file name, and the path is passed through
                ' パス変換 before Bitmap.Save writes it in JPEG format.
                bmp.Save(パス変換("C:\Loupe2015\MyData\Print\特定非営利活動法人" + i.ToString + ".jpg"), Imaging.ImageFormat.Jpeg)
            Catch ex As Exception
                ' On the first failed save the message is shown and the loop stops. Pages already
                ' written stay on disk, and later pages are not attempted.
                MessageBox.Show(ex.Message)
                Exit For
            Finally
                ' Finally also runs on Exit For, so the Graphics and the Bitmap are disposed on
                ' every pass, including the failing one.
                g.Dispose()
                bmp.Dispose()
            End Try
        Next i
        表示頁 = 頁
        ' Changing BackColor invalidates PictureBox1, which brings the restored page back on
        ' screen.
        PictureBox1.BackColor = Color.Yellow

    End Sub
    ''' <summary>
    ''' PageUp moves forward and PageDown moves back, with the same 1 to 7 wrap-around as Button2
    ''' and Button3.
    ''' </summary>
    Private Sub Form25_NPO印刷_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyData includes modifier bits, so Shift+PageUp or Ctrl+PageDown matches neither branch
        ' and leaves the page unchanged.
        If e.KeyData = Keys.PageUp Then
            表示頁 += 1
            If 表示頁 > 7 Then
                表示頁 = 1
            End If
        ElseIf e.KeyData = Keys.PageDown Then
            表示頁 -= 1
            If 表示頁 < 1 Then
                表示頁 = 7
            End If
        End If
        ' Runs for every key that reaches this handler, including keys other than the two paging
        ' keys, which just redraw the current page.
        Label2.Text = "頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Sets a fixed width and starts on page 1 each time the form loads.
    ''' </summary>
    Private Sub Form25_NPO印刷_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' All page content lies between x 135 and x 585, that is, the left edge plus the 450-wide
        ' boxes. The 250 offset of the page 7 score starts at x 405. All of this fits within 650.
        PictureBox1.Width = 650
        ' The form is made 20 wider than the picture box, which leaves room for the form's border.
        Me.Width = PictureBox1.Width + 20 '251128
        表示頁 = 1
        Label2.Text = "頁" + 表示頁.ToString
        ' The first paint here also sets PictureBox1.Height for page 1 and fills Gdisp.
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Shows the page setup dialog and, on OK, prints all seven pages with the chosen settings.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' The A4 portrait reminder stays on screen while the page setup dialog is open, and is
        ' hidden when it closes.
        Label1.Visible = True

        '次に、ページ設定

        PageSetupDialog1.Document = PrintDocument1       'ページ設定に使う印刷ドキュメントを指定する
        ' A new PageSettings each time means the dialog opens with default settings, not with the
        ' choice made on an earlier press.
        PageSetupDialog1.PageSettings = New Printing.PageSettings
        ' Only paper and orientation can be chosen. The page drawing uses fixed coordinates and
        ' never reads margins.
        PageSetupDialog1.AllowMargins = False                        'Falseにすると余白の設定項目が出てこない

        ' Label1 stays visible for the whole time this modal dialog is open.
        Dim result As DialogResult = PageSetupDialog1.ShowDialog

        ' Used only as the For counter below. The starting value 1 is replaced when the loop
        ' begins.
        Dim i As Integer = 1

        If result = Windows.Forms.DialogResult.OK Then
            ' The PageSettings set above leaves the dialog apart from the document, so the choices
            ' are handed to the document here.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            ' The print loop overwrites 表示頁, so the page on screen is kept and restored
            ' afterwards.
            Dim 頁 As Integer = 表示頁
            '印刷処理
            For i = 1 To 7
                表示頁 = i
                ' Each Print call is a separate print job. Its PrintPage draws whatever page 表示頁
                ' holds at that moment, so seven calls give pages 1 to 7 in order.
                PrintDocument1.Print()

            Next i
            表示頁 = 頁
        End If
        ' Reached on both OK and Cancel, so the reminder never stays on screen after the dialog
        ' closes.
        Label1.Visible = False
    End Sub
    ''' <summary>
    ''' The page content is not drawn here. The event arguments go to 画像経由印刷 together with 頁描画 as
    ''' the routine that does the drawing.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Puts the print arguments in Gprint and asks データ処理 for the print surface. It returns early
    ''' while 画像保存Fg is True.
    ''' </summary>
    Private Sub 頁描画(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs)

        ' Same guard as in PictureBox1_Paint, so neither surface is drawn while the flag is set.
        If 画像保存Fg Then
            Exit Sub
        End If
        ' Must be set before データ処理 runs, since データ処理 takes its Graphics from Gprint when Om is 印刷.
        Gprint = e
        データ処理("印刷")
    End Sub
    Private Sub データ処理(Om As String)
        ' Any exception while drawing is shown in a message box and ends the page there, so the
        ' rest of that page stays blank.
        Try
            Dim x As Single
            Dim y As Single
            Dim w As Single
            Dim h As Single
            ' Reused for every question on the page. Each block sets it again before drawing it.
            Dim 回答 As String = ""

            ' g starts as the paint surface and is replaced by the printer's when Om is 印刷. Any
            ' other Om value, such as 表示, draws through Gdisp.
            g = Gdisp.Graphics
            If Om = "印刷" Then
                g = Gprint.Graphics
            End If
            ' Page 1 is the only page that draws the heading and the introductory lines before its
            ' questions.
            If 表示頁 = 1 Then
                ' The 12-point title sits at 135,20. The next lines step y1 down by 30 and then by
                ' 15, with the prompt indented 10 to x 145.
                x1 = 135 : y1 = 20
                g.DrawString("【　特定非営利活動法人　】", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 = 135 : y1 += 30
                g.DrawString("●特定非営利活動法人について考察・チェックリスト", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 10 : y1 += 15
                g.DrawString("特定非営利活動法人について、どのように考えますか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                '問１
                x1 = 135 : y1 += 30
                ' The question text is the caption of the matching checkbox on Form9_NPO法人.
                ' Editing that caption changes what is printed here.
                g.DrawString("問１　　" + Form9_NPO法人.CheckBox1.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' With the cursor at y1 95 for 問１, the answer line is drawn at 175,110.
                x1 += 40 : y1 += 15
                ' The If and ElseIf between them cover both Boolean values, so 回答 is always Yes
                ' or No before it is drawn.
                If NPOCheckItem(1) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(1) Then
                    回答 = "No"
                End If
                ' The expected answer is fixed inside this string. NPOCheckItem only supplies the
                ' trainee's Yes or No, so changing a correct answer means editing the literal
                ' here.
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' The border starts at y-5 while the text rectangle starts at y, so the border
                ' sits 5 above the text. For 問１, y is 135 and the border runs from 130 to 205.
                ' Text drawn in a RectangleF wraps at width 450 and is clipped to height h, so
                ' longer wording needs a larger h and a larger step to the next question.
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                ' One pen serves every box on page 1. Later pages declare their own pen inside
                ' their branch.
                Dim myPen As New System.Drawing.Pen(Color.Black)
                g.DrawRectangle(myPen, x, y - 5, w, h)
                Dim rectf As New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動法人は、特定の誰かのものということはない。社会を構成する公器である。", New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問２
                x1 = 135 : y1 += 125
                ' y1 moved 125 down from 問１'s answer line at 110 to 235, which leaves 30 between
                ' 問１'s border bottom at 205 and this line.
                g.DrawString("問２　　" + Form9_NPO法人.CheckBox2.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(2) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(2) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("税法上の３４業種は、課税される。" & vbLf & "特定非営利活動であっても課税されることがある。", New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問３
                x1 = 135 : y1 += 125
                g.DrawString("問３　　" + Form9_NPO法人.CheckBox3.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(3) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(3) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("ＮＰＯ法成立の背景には、ＮＰＯ法人に対する行政の監督は、最小限に留め、「ＮＰＯは市民自らが監督し、育てていくものだ」という考え方がある。。" & vbLf & "(静岡県　ＮＰＯ法人事務のてびき　より)", New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問４
                x1 = 135 : y1 += 125
                g.DrawString("問４　　" + Form9_NPO法人.CheckBox4.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(4) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(4) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("ＮＰＯ法成立の背景には、ＮＰＯ法人に対する行政の監督は、最小限に留め、「ＮＰＯは市民自らが監督し、育てていくものだ」という考え方がある。。" & vbLf & "(静岡県　ＮＰＯ法人事務のてびき　より)", New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問５
                x1 = 135 : y1 += 125
                g.DrawString("問５　　" + Form9_NPO法人.CheckBox5.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(5) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(5) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' This box is taller, h 110 instead of 75, and the step to 問６ grows to 145. With
                ' the answer at 670, the border ends at 800 and 問６ starts at 815.
                x = 135 : y = y1 + 25 : w = 450 : h = 110
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動法人の設立には、所轄庁の「認証」を受ける。" & vbLf & "認定ＮＰＯ法人とは、ＮＰＯ法人の内、運営組織及び事業活動が適正であり、公益の増進に質することにつき一定の要件を満たすものとして、所轄庁の「認定」を受けたものをいいます。" + vbLf + "認定ＮＰＯ法人には、寄付する側、される側、共に税制優遇がある。", New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問６
                x1 = 135 : y1 += 145
                g.DrawString("問６　　" + Form9_NPO法人.CheckBox6.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(6) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(6) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' h 125 gives room for the five-line explanation, including the numbered list.
                x = 135 : y = y1 + 25 : w = 450 : h = 125
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("非営利活動においても、企業と同じく収益がなければ経営できません。" + vbLf + "ＮＰＯ法人の資源獲得" + vbLf + _
                             "１．自主事業型　　　収益は自らの意志で次の有益な事業へ投資できる。" + vbLf + _
                             "２．寄付・会費型　　比較的自由な資源" + vbCrLf + _
                             "３．委託事業型(公費)委託事業への資源　自由度がない。" + vbCrLf + _
                             "これら財源が偏ることなくバランスが良くなければならない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                ' The Single sum is converted to the Integer Height. For page 1, y 855 plus h 125
                ' plus 50 gives 1030, and that height is what 画像保存 captures.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 2 Then
                ' Page 2 has no heading and starts its first question at y1 50.
                x1 = 135 : y1 = 50
                g.DrawString("問７　　" + Form9_NPO法人.CheckBox7.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(7) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(7) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 110
                ' Pen and RectangleF are declared inside each page branch, so the same names can
                ' be declared again in later branches.
                Dim myPen As New System.Drawing.Pen(Color.Black)
                g.DrawRectangle(myPen, x, y - 5, w, h)
                Dim rectf As New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動法人は、利益を得ることを目的としない。利益を分配してはいけない。" + vbCrLf + _
                             "特定非営利活動への資金として、利益をあげる目的でない、特定非営利活動に係るチケット販売や物販での収益があってもよい。" + vbCrLf + _
                             "特定非営利活動に必要とし特定非営利活動に含むそれらの事業が税法上の３４業種である場合は、課税される。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問8
                x1 = 135 : y1 += 145
                g.DrawString("問８　　" + Form9_NPO法人.CheckBox8.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(8) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(8) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 105
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動とは、" + vbCrLf + _
                             "特定非営利活動促進法第２条第１項、別表にある活動に該当する活動であって 不特定かつ多数のものの利益の増進に寄与することを目的とするものでなければならない。 " + vbCrLf + _
                             " 非営利であれば、特定非営利活動であるということではない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問9
                x1 = 135 : y1 += 150
                g.DrawString("問９　　" + Form9_NPO法人.CheckBox9.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(9) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(9) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 105
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動促進法第５条" + vbLf + _
                             "特定非営利活動法人は、その行う特定非営利活動に係る事業に支障がない限り、当該特定非営利活動に係る事業以外の事業(以下「その他の事業」という)を行うことができる。" + vbCrLf + _
                             "この場合において、利益を生じたときは、これを当該特定非営利活動に係る事業の為に使用しなければならない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問１０
                x1 = 135 : y1 += 140
                g.DrawString("問１０　　" + Form9_NPO法人.CheckBox10.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(10) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(10) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 90
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動促進法第１１条３項" + vbLf + _
                             "残余財産の帰属すべき者に関する規定を設ける場合には、その者は、特定非営利活動法人その他次に掲げる者のうちから選定されるようにしなければならない。" + vbLf + _
                             "と、法にあり役員に分配することはできない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問１１
                x1 = 135 : y1 += 135
                g.DrawString("問１１　　" + Form9_NPO法人.CheckBox11.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(11) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(11) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("静岡県ＮＰＯ事務のてびき" + vbLf + _
                             "Ⅱ－１３　総会　第２９条　議事録" + vbLf + _
                             "Ⅱ－１５　理事会　第３７条　議事録" + vbLf + _
                             "法第１１条７　会議に関する事項は、定款記載必須事項である。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)

                '問12
                x1 = 135 : y1 += 125
                ' Question 12 reads CheckBox36 and NPOCheckItem(36), not index 12. The printed
                ' question number and the checkbox index stop matching from here on.
                g.DrawString("問１２　　" + Form9_NPO法人.CheckBox36.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(36) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(36) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動であっても、その活動事業に税法上の３４業種があれば課税される。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                ' For page 2, the last box at y 860 with h 75 gives a height of 985.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 3 Then
                ' Pages 3, 4 and 5 start from 65 and step 30, so their first question lands at y1
                ' 95.
                y1 = 65
                '問13
                x1 = 135 : y1 += 30
                ' From question 13 the printed number runs one ahead of the index: 問１３ reads
                ' CheckBox12 and NPOCheckItem(12), up to 問２３ with index 22. Keep the CheckBox and
                ' NPOCheckItem numbers in step when editing.
                g.DrawString("問１３　　" + Form9_NPO法人.CheckBox12.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(12) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(12) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 110
                ' The steps on this page vary, from 125 up to 165 after the answer line, to follow
                ' the box heights above them.
                Dim myPen1 As New System.Drawing.Pen(Color.Black)
                g.DrawRectangle(myPen1, x, y - 5, w, h)
                Dim rectf As New RectangleF(x, y, w, h)
                g.DrawString("静岡県　ＮＰＯ法人事務のてびき　定款第１４条" + vbCrLf + _
                             "法１６条　理事の代表権" + vbCrLf + _
                             "理事は、すべて特定非営利活動法人の業務について、特定非営利活動法人を代表する。ただし、定款をもって、その代表権を制限することができる。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問14
                x1 = 135 : y1 += 160
                g.DrawString("問１４　　" + Form9_NPO法人.CheckBox13.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(13) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(13) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen1, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("組合等登記令　第２条２－６別表 " + vbCrLf + _
                             "登記しなければならない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問15
                x1 = 135 : y1 += 165
                g.DrawString("問１５　　" + Form9_NPO法人.CheckBox14.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(14) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(14) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen1, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("法　第２条　社員の資格の得喪に関して、不当な条件を付さないこと。" & vbCrLf & _
                             "入会・退会に、条件は付けない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問16
                x1 = 135 : y1 += 125
                g.DrawString("問１６　　" + Form9_NPO法人.CheckBox15.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(15) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(15) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen1, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("法　第３条　特定非営利活動法人は、特定の個人又は法人その他の団体の利益を目的として、その事業を行ってはならない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問17
                x1 = 135 : y1 += 125
                g.DrawString("問１７　　" + Form9_NPO法人.CheckBox16.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(16) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(16) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 90
                g.DrawRectangle(myPen1, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("(監事の兼職禁止)　法　第１９条　監事は、理事又は特定非営利活動法人の職員を兼ねてはならない。　" + vbLf + _
                             "監事は、職員を兼務できないが、理事は職員を兼務できる。" + vbCrLf + _
                             "監事及び理事は、総会で議決権をもつ正社員になることができる。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問18
                x1 = 135 : y1 += 140
                g.DrawString("問１８　　" + Form9_NPO法人.CheckBox17.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(17) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(17) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen1, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("(監事の兼職禁止)　法　第１９条　監事は、理事又は特定非営利活動法人の職員を兼ねてはならない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                ' For page 3, the last box at y 925 with h 75 gives a height of 1050.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 4 Then
                ' The same start as page 3. The steps then run 140 or 150 after each answer line.
                y1 = 65
                '問19
                x1 = 135 : y1 += 30
                g.DrawString("問１９　　" + Form9_NPO法人.CheckBox18.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(18) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(18) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 90
                Dim myPen2 As New System.Drawing.Pen(Color.Black)
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                Dim rectf As New RectangleF(x, y, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("(監事の職務)" + vbLf + _
                             "第１８条　監事は、次に掲げる職務を行う。" + vbLf + _
                             "一　理事の業務執行の状況を監査すること。" + vbLf + _
                             "二　特定非営利活動法人の財産の状況を監査すること。" + vbLf + _
                             "会計監査と業務監査がある。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問20
                x1 = 135 : y1 += 140
                g.DrawString("問２０　　" + Form9_NPO法人.CheckBox19.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(19) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(19) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 110
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("事務のてびき　第３章　会員(種別)　第６条この法人の会員は、次の【　】種とし、正社員をもって特定非営利活動促進法(以下「法」という。)上の社員とする。" + vbLf + _
                             "(1)正会員　この法人の目的に賛同して入会した個人及び団体" + vbLf + _
                             "正会員は社員総会において議決権をもつ。役員及び職員は正会員になることができる。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問21
                x1 = 135 : y1 += 150
                g.DrawString("問２１　　" + Form9_NPO法人.CheckBox20.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(20) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(20) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 110
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("ＮＰＯ法人　事務のてびき　第６章　理事会　(構成)　第３０条　理事会は、理事をもって構成する。" + vbCrLf + _
                             "監事は、理事会において議決権はもたないが、「理事の業務執行の状況を監査すること。」が職務である。" + vbCrLf + _
                             "ＮＰＯ法人　事務のてびき　定款(職務)　第１４条　理事会に出席して意見を述べ若しくは理事会の招集をすることができる。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問22
                x1 = 135 : y1 += 140
                g.DrawString("問２２　　" + Form9_NPO法人.CheckBox21.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(21) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(21) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("正会員は社員総会で議決権をもつ。" + vbCrLf + _
                             "ＮＰＯ法人事務のてびき　定款第２１条　総会は、正会員をもって構成する。" + vbCrLf + _
                             "社員総会では、正会員のみが議決権をもつ。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問23
                x1 = 135 : y1 += 140
                g.DrawString("問２３　　" + Form9_NPO法人.CheckBox22.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(22) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(22) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("法　(認証の基準等)　第１２条４当該申請に係る特定非営利活動法人が十人以上の社員を有するものであること。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問24
                x1 = 135 : y1 += 140
                ' Question 24 reads CheckBox35 and NPOCheckItem(35). Question 25 then resumes the
                ' shifted sequence at index 23.
                g.DrawString("問２４　　" + Form9_NPO法人.CheckBox35.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(35) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(35) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("法　(社員総会の権限)　第１４条５" + vbCrLf + _
                             "特定非営利活動法人の業務は、定款で理事その他の役員に委任したものを除き、すべて社員総会の議決によって行う。" + vbCrLf + _
                             "特定非営利活動促進法には、理事会についての規定はない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                ' For page 4, the last box at y 920 with h 75 gives a height of 1045.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 5 Then
                ' From 問２６ on, this page positions each question from the previous box's y rather
                ' than from the answer line.
                y1 = 65
                '問25
                x1 = 135 : y1 += 30
                g.DrawString("問２５　　" + Form9_NPO法人.CheckBox23.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(23) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(23) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                Dim myPen2 As New System.Drawing.Pen(Color.Black)
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                Dim rectf As New RectangleF(x, y, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("法　第１５条　特定非営利活動法人には、役員として、理事３人以上及び監事１人以上を置かなければならない。",
                                                 New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問26
                x1 = 135 : y1 = y + 100
                ' y1 was set to the previous y plus 100. 問２５'s box is at y 135, so 問２６ is at 235.
                ' This works only while y still holds the previous box's value, so the assignment
                ' has to stay before the new y is computed.
                g.DrawString("問２６　　" + Form9_NPO法人.CheckBox24.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(24) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(24) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("税法上収益事業とされている事業は３４事業ある。一事業年度を通じて行っている等継続性がある事業が該当し、年に１、２回のバザーなどの収入は対象外。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問27
                x1 = 135 : y1 = y + 100
                g.DrawString("問２７　　" + Form9_NPO法人.CheckBox25.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(25) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(25) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("一般的水準での給与であれば、年間給与を昇給することに問題ない。非営利活動であるから低賃金て良いということはない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問28
                x1 = 135 : y1 = y + 100
                g.DrawString("問２８　　" + Form9_NPO法人.CheckBox26.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(26) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(26) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("利益があったとして、臨時的なボーナス支給は、利益分配とみなされる。年間計画で計画されているボーナスは給与。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問29
                x1 = 135 : y1 = y + 100
                g.DrawString("問２９　　" + Form9_NPO法人.CheckBox27.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(27) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(27) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("法　（役員の欠格事由）第２５条５　暴力団の構成員等",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問30
                x1 = 135 : y1 = y + 100
                g.DrawString("問３０　　" + Form9_NPO法人.CheckBox28.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(28) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(28) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("法　第２条ロ　役員のうち報酬を受ける者の数が、役員総数の三分の一以下であること。事務のてびき　(報酬等)　第１３条　役員は、その総数の三分の一以下の範囲内で報酬を受けることができる。" + vbCrLf + _
                             "",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                ' For page 5, the last box at y 835 with h 75 gives a height of 960.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 6 Then
                ' Page 6 starts at 50 plus 30, so 問３１ is at y1 80. Later questions use gaps of
                ' 115, 80, 120, 100 and 120 below the previous box's y.
                y1 = 50
                '問31
                x1 = 135 : y1 += 30
                g.DrawString("問３１　　" + Form9_NPO法人.CheckBox29.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(29) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(29) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 110
                Dim myPen2 As New System.Drawing.Pen(Color.Black)
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                Dim rectf As New RectangleF(x, y, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("事務のてびき　(報酬等)" + vbCrLf + _
                              "第１８条　役員は、その総数の三分の一以下の範囲で報酬を受けることができる。" + vbCrLf + _
                              "２．役員には、その職務を執行するために要した費用を弁償することができる。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問32
                x1 = 135 : y1 = y + 115
                ' 問３１'s box is at y 120, so y plus 115 puts 問３２ at 235, below that border's bottom
                ' at 225.
                g.DrawString("問３２　　" + Form9_NPO法人.CheckBox30.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(30) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(30) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動促進法に、理事の事務職員兼務を禁止する規定はない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問33
                x1 = 135 : y1 = y + 80
                ' Only 80 below the previous y, since that box is 75 high. 問３３ lands at 355, 10
                ' below the border ending at 345.
                g.DrawString("問３３　　" + Form9_NPO法人.CheckBox31.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(31) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(31) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("非営利活動であるからとか無償であるとい理由でサービスの質が問われないということはない。一般企業と同じくサービスの質と責任は問われる。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問34
                x1 = 135 : y1 = y + 120
                g.DrawString("問３４　　" + Form9_NPO法人.CheckBox32.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(32) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(32) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("ＮＰＯ法人は、社会に貢献する自由な組織として、社会を構成している。 " + vbCrLf + _
                             "法人特有の強みを活かした活動で社会的な役割をもち、他と連携した活動をする。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問35
                x1 = 135 : y1 = y + 100
                g.DrawString("問３５　　" + Form9_NPO法人.CheckBox33.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(33) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(33) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 75
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("専門知識を必要としない事業はない。" + vbCrLf + _
                             "専門性をもつプロフェショナル。" + vbCrLf + _
                             "質の高いサービスを提供できるプロの専門家集団でなければならない。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                '問36
                x1 = 135 : y1 = y + 120
                g.DrawString("問３６　　" + Form9_NPO法人.CheckBox34.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40 : y1 += 15
                If NPOCheckItem(34) Then
                    回答 = "Yes"
                ElseIf Not NPOCheckItem(34) Then
                    回答 = "No"
                End If
                g.DrawString("回答[" + 回答 + "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x = 135 : y = y1 + 25 : w = 450 : h = 110
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                rectf = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動促進法と社団法人及び財団法人に関する法律を比較してみると、法人を規定する事項は、特定非営利活動促進法の方が自由度が高い。" + vbCrLf + _
                             "特定非営利活動促進法は議員立法であり、市民が法作成に参加して作成されたものです。",
                             New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                ' For page 6, the last box at y 855 with h 110 gives a height of 1015.
                PictureBox1.Height = y + h + 50

            ElseIf 表示頁 = 7 Then
                ' Page 7 has no questions. It draws the self-evaluation heading and scores and
                ' then a box holding the impressions text.
                y1 = 65
                x1 = 135 : y1 += 30
                g.DrawString("[組織について　自己評価]　　", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 = x1 : y1 += 45
                g.DrawString("●自己評価", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 += 20 : y1 += 25
                ' 評価点F9 is printed as it is, and the maximum next to it is the fixed literal 5.
                g.DrawString("自己評価点　[ " + 評価点F9.ToString + " ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                y1 += 20
                g.DrawString("最高自己評価点　[ 5 ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' NOP法人評価点 / 90 * 100 is computed in Double and stored in an Integer with Visual
                ' Basic's round-to-nearest-even. A value of 63 gives 70, and 45 gives 50.
                Dim 点数 As Integer = 0
                点数 = NOP法人評価点 / 90 * 100
                ' Since 点数 is already whole, this only catches zero or negative results and shows
                ' them as 0.
                If 点数 < 1 Then
                    点数 = 0
                End If
                x1 += 250 : y1 += 10
                ' The ##0 format shows the whole number with at least one digit and no group
                ' separator.
                g.DrawString("評価点　[ " + Format(点数, "##0") + " ]", New Font("MS Pゴシック", 20), Brushes.Black, x1, y1)
                x1 -= 250 : y1 += 30
                g.DrawString("[ 記入者感想 ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' A 150-high box for the impressions. Text longer than the box can hold is clipped
                ' at its bottom edge.
                x = 135 : y = y1 + 25 : w = 450 : h = 150
                Dim myPen2 As New System.Drawing.Pen(Color.Black)
                g.DrawRectangle(myPen2, x, y - 5, w, h)
                Dim rectf As New RectangleF(x, y, w, h)
                rectf = New RectangleF(x, y, w, h)
                ' 感想stF9 is drawn as it is, wrapping at width 450.
                g.DrawString(感想stF9, New Font("MS Pゴシック", 10), Brushes.Black, rectf)
                ' Unlike the other pages, this adds y1 instead of h. With y 250 and y1 225, the
                ' height is 525.
                PictureBox1.Height = y + y1 + 50
            End If

        Catch ex As Exception
            ' Because this also runs during painting, a failure shows a message box each time the
            ' page is redrawn.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Handles both the normal repaints and the ones 画像保存 raises with InvokePaint. The arguments
    ''' are stored in Gdisp before データ処理 is asked for the screen mode.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        ' Returns without drawing while the save confirmation is open.
        If 画像保存Fg Then
            Exit Sub
        End If

        ' データ処理 reads Gdisp.Graphics, so this must come before the call. For a paint raised by
        ' 画像保存, the Graphics belongs to the bitmap.
        Gdisp = e

        データ処理("表示")
    End Sub

End Class
