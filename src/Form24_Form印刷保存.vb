''' <summary>
''' Builds a seven-page report of the organisation checklist answered on Form8_組織, and shows it in
''' PictureBox1, prints it, or saves it as JPEG files. All three outputs go through データ処理, which
''' draws the page named by 表示頁 onto the Graphics in the shared field g. That Graphics comes from
''' the Paint arguments stored in Gdisp or, when printing, from the PrintPage arguments stored in
''' Gprint. Each handler stores its event arguments in those fields before calling データ処理. Each loop
''' over pages sets 表示頁 before every draw and restores it afterwards, and while 画像保存Fg is True, 頁描画
''' and the Paint handler draw nothing.
''' </summary>
Public Class Form24_Form印刷保存
    '**************************************************************
    ' ビジョ作成シート 組織
    '**************************************************************
    Dim x1, y1, x2, y2 As Integer
    ''' <summary>
    ''' Latest PrintPage arguments. データ処理 reads their Graphics only when its argument is "印刷", so
    ''' 頁描画 stores them here first.
    ''' </summary>
    Dim Gprint As System.Drawing.Printing.PrintPageEventArgs
    ''' <summary>
    ''' Latest Paint arguments of PictureBox1. データ処理 reads Gdisp.Graphics on every call, printing
    ''' included, so a Paint must have run before any print. During 画像保存 this holds the arguments
    ''' built on the bitmap.
    ''' </summary>
    Dim Gdisp As System.Windows.Forms.PaintEventArgs
    ''' <summary>
    ''' Surface that データ処理 draws on, chosen afresh at the start of each call. 画像保存 declares its own
    ''' local g, which hides this field inside that method.
    ''' </summary>
    Dim g As Graphics
    ''' <summary>
    ''' Page number, 1 to 7, that データ処理 draws for screen, printer and image alike. The page buttons
    ''' and keys wrap it around, and the print and save loops overwrite it page by page and put the
    ''' old value back.
    ''' </summary>
    Dim 表示頁 As Integer = 1
    ''' <summary>
    ''' While True, both 頁描画 and the Paint handler skip drawing. Only Button5 sets it, and only for
    ''' as long as its message box is open.
    ''' </summary>
    Dim 画像保存Fg As Boolean = False '画像保存時にTrue
    '****************************************************************
    '****ページ切り替え
    Private Sub Form24_Form印刷保存_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Both keys wrap inside 1 to 7: PageUp on page 7 goes to 1, and PageDown on page 1 goes to
        ' 7. Any other key leaves the page as it is, but the label is still rewritten and the box
        ' repainted.
        If e.KeyData = Keys.PageUp Then
            表示頁 += 1
            If 表示頁 > 7 Then 表示頁 = 1
        ElseIf e.KeyData = Keys.PageDown Then
            表示頁 -= 1
            If 表示頁 < 1 Then 表示頁 = 7
        End If
        Label2.Text = "頁" + 表示頁.ToString
        ' Refresh makes the Paint handler run at once, which calls データ処理 for the new page and sets
        ' PictureBox1's height to fit that page.
        PictureBox1.Refresh()
    End Sub
    '**************************************************************
    '初期処理
    '**************************************************************
    Private Sub Form24_Form印刷保存_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The drawing spans x = 135 to 585 (left edge 135, boxes 450 wide), so a 650-wide box
        ' holds it, and the form is made 25 wider than the box.
        PictureBox1.Width = 650
        Me.Width = PictureBox1.Width + 25
        表示頁 = 1
        Label2.Text = "頁" + 表示頁.ToString
        ' This first paint also stores Gdisp, which データ処理 reads even when it prints.
        PictureBox1.Refresh()
    End Sub
    '**************************************************************
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Passed to 画像経由印刷 as a delegate. Unless 画像保存Fg is set, it draws the current page onto the
    ''' printer Graphics.
    ''' </summary>
    Private Sub 頁描画(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        If 画像保存Fg = True Then
        Else
            ' Stored before データ処理 is called, because データ処理 takes the printer Graphics from this
            ' field rather than from a parameter.
            Gprint = e
            データ処理("印刷")
        End If
    End Sub
    ''' <summary>
    ''' Prints page by page. Each Print() is a separate job that raises PrintPage once, since
    ''' HasMorePages is never set. 表示頁 must be set before each call because PrintPage draws whatever
    ''' page is current. The page shown before the loop is shown again after it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The A4 portrait hint shows while the dialog is open and is hidden when it closes. In
        ' PrintPage the Graphics measures in hundredths of an inch by default. The lowest frame,
        ' at 1030, therefore sits about 10.3 inches down:
        ' inside the 11.69-inch height of portrait A4, but beyond the 8.27 inches of landscape.
        Label1.Visible = True
        PageSetupDialog1.Document = PrintDocument1
        ' A fresh PageSettings takes the default printer's settings, so each dialog opens from
        ' those rather than from what was handed to the document on the last print. AllowMargins =
        ' False keeps the margin fields from being edited.
        PageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings()
        PageSetupDialog1.AllowMargins = False
        'ページ設定ダイアログを開く
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then
            ' The PageSettings set above leaves the dialog apart from the document, so the choices
            ' are handed to the document here.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            Dim 頁 As Integer = 表示頁
            Dim i As Integer = 1
            For i = 1 To 7
                表示頁 = i
                ' Print returns only after its PrintPage has run, so the next pass can change 表示頁
                ' safely. Each pass also resizes PictureBox1 to the height of the page just
                ' printed, because データ処理 sets that height for printing too.
                PrintDocument1.Print()
            Next                    'ページ数分印刷実行
            表示頁 = 頁
        End If
        Label1.Visible = False
    End Sub
    '*********************************************************************
    '画面を描く
    '*********************************************************************
    Private Sub データ処理(ByVal Om As String)
        ' Single, so they pass straight into DrawRectangle and RectangleF. y keeps the text top of
        ' the last box: pages 5 and 6 use it to place the next question, and every page uses it
        ' for the final height.
        Dim x, y, w, h As Single '（ｘ座標、ｙ座標、幅、高さ）
        ' Shared by every question on the page and empty at the start of each call. The first
        ' question therefore shows "回答[]" if CheckItem compares equal to neither True nor False.
        Dim 回答 As String = ""
        ' Any exception ends the page at that point: its message is shown and whatever was already
        ' drawn stays.
        Try
            ' Gdisp must be set beforehand even for printing, since its Graphics is read before Om
            ' is checked.
            g = Gdisp.Graphics              '画面グラフィック

            ' Only the exact string "印刷" selects the printer; any other value draws to Gdisp.
            If Om = "印刷" Then             '印刷なら
                g = Gprint.Graphics         '印刷グラフィックに切り替え
            End If
            ' Each page branch lays out one column at x = 135 from top to bottom, moving y1 down
            ' as it goes. A 表示頁 outside 1 to 7 matches no branch, so nothing is drawn.
            If 表示頁 = 1 Then
                x1 = 135
                y1 = 20
                g.DrawString("【　組織　】", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 = 135
                y1 += 30
                g.DrawString("●組織について考察・チェックリスト", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 10
                y1 += 15
                g.DrawString("組織について、どのように考えますか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                ' Worked through, the 問1 label lands at y1 = 95 and its answer line at 110, the
                ' same spots where pages 2 to 5 put their first question after skipping the title.
                y1 += 30
                g.DrawString("問１　　" & Form8_組織.CheckBox1.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                ' 回答 is not cleared between questions. It is set only when CheckItem(n) compares
                ' equal to True or False; otherwise the previous question's answer is shown.
                If CheckItem(1) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(1) = False Then
                    回答 = "No"
                End If
                ' The bracket after 答 holds an expected answer written into each question as a
                ' constant, not taken from any input.
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                ' The box text starts 25 below the answer line.
                y = y1 + 25
                w = 450
                h = 75
                Dim p1 As New Pen(Color.Black)
                ' The frame is drawn 5 higher than the text rectangle so the first line does not
                ' touch its edge, which leaves the text rectangle reaching 5 below the frame.
                g.DrawRectangle(p1, x, y - 5, w, h)
                Dim rect1 As RectangleF = New RectangleF(x, y, w, h)
                ' Text given a RectangleF wraps within the 450 width, so a longer text needs a
                ' larger h, and the step to the next question must grow with it.
                g.DrawString("情熱をもってコミットする者がいなければ、成功はない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' The next label goes 125 below the previous answer line. With h = 75 the frame
                ' ends 20 + 75 = 95 below that line, leaving a gap of 30. Pages 1 to 4 use a
                ' different step for each box height.
                y1 += 125
                g.DrawString("問２　　" & Form8_組織.CheckBox2.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(2) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(2) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("今や専門家の知識がなくて、できる事業はない。更に異なる分野の専門家知識をも必要とする。" & vbLf & "一人で成すことも難しく、専門家チームワークを必要とする。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問３　　" & Form8_組織.CheckBox3.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(3) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(3) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("マネジメントは、便利な道具ではない。ものの考え方である。" & vbLf & "考え方が理解できなければ、何も分からなく、何もできない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問４　　" & Form8_組織.CheckBox4.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(4) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(4) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("「静岡県ＮＰＯ事務のてびき　Ⅱ-11」より" & vbLf & "(職務)　第１４条　理事長は、この法人を代表し、その業務を総理する。" & vbLf & "支配や独裁ではない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問５　　" & Form8_組織.CheckBox5.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(5) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(5) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("事業の成果達成は、法人が掲げる「ビジョン」達成のための手段である。" & vbLf &
                             "定款に掲げる目的は、法人が目指す社会の在り方であり「ビジョン」である。" & vbLf &
                             "事業そのものの達成が法人の目的ではない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問６　　" & Form8_組織.CheckBox6.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(6) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(6) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 125
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("「ビジョン」は、組織の目的である社会貢献。" & vbLf &
                             "「事業目標」は、それぞれの事業の事業達成目標であり、数値化して示すことができる。" & vbLf &
                             "「ミッション」「ビジョン」「事業」とは、何であるかを明確に規定し共有することが、すべてのスタートである。" & vbCrLf &
                             "これらが明確でなければ、組織は混乱し効率が低下する。" & vbCrLf &
                             "すべての組織にとって、最も重要な事項である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)
                ' On page 1 the last text top is y = 835 with h = 125, so the box becomes 835 +
                ' 125 + 50 = 1010 high. This also runs while printing.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 2 Then
                ' Pages 2 to 5 have no title, and 65 + 30 puts the first label at 95, as on page
                ' 1.
                y1 = 65
                x1 = 135
                y1 += 30
                g.DrawString("問７　　" & Form8_組織.CheckBox7.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(7) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(7) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 95
                ' p1 and rect1 are declared again in each branch because each ElseIf block has its
                ' own scope.
                Dim p1 As New Pen(Color.Black)
                g.DrawRectangle(p1, x, y - 5, w, h)
                Dim rect1 As RectangleF = New RectangleF(x, y, w, h)
                g.DrawString("非営利活動組織の顧客は、受益者と支援者。支援者も顧客である。" & vbCrLf &
                                "組織の使命は、顧客のニーズに答えることであり、ニーズがあるところに顧客が居る。" & vbCrLf &
                                "自己実現というニーズをもつスタッフは、顧客であり受益者でもある。それを支援する仕組みがあり、マネージャーが居なければならない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' 問7's box is 95 high, so its frame ends 115 below the answer line, and a step of
                ' 125 leaves only 10.
                y1 += 125
                g.DrawString("問８　　" & Form8_組織.CheckBox22.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(22) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(22) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 105
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("「マネジメント」は、「マーケッティング」と「イノベーション」である。 " & vbCrLf &
                             "すべては、陳腐化する。これは、避けることができない事実であるから、常に刷新改革しなければならない。 " & vbCrLf &
                             "昨日とは、違う今日を創造する弛まない努力と行動を必要とする創造的機能である。 " & vbCrLf &
                             "思考するだけでなく、行動を伴う活動である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' 150 here because 問8's box is 105 high: the frame ends 125 below the answer line,
                ' leaving 25.
                y1 += 150
                g.DrawString("問９　　" & Form8_組織.CheckBox23.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(23) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(23) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("「マネジメント」は、トップだけのものではない。すべての部門で必要とする。" & vbLf &
                             "マネジメントを実践するマネージャーは、カリスマや独裁者ではなく、カリスマを必要としない。" & vbCrLf &
                             "真摯であり信頼され成果に責任をもつ者である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問１０　　" & Form8_組織.CheckBox24.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(24) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(24) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("専門家は、専門知識をもち知識を駆使して行動し発言する。" & vbLf &
                             "専門家はその分野においてボスであり、ボスを必要としない。" & vbLf &
                             "専門家は専門知識を誰でもが分かる言葉に翻訳する翻訳者を必要とする。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問１１　　" & Form8_組織.CheckBox25.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(25) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(25) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("次世代の組織は、カリスマやボスを必要とせず、" & vbLf _
                & "社会に貢献しようとする誰でもに、参加とチャレンジの機会が与えられ自己実現を支援される個が大切にされる「自由と自律」「共助と共生」の社会を創造する。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問１２　　" & Form8_組織.CheckBox36.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(36) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(36) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("組織は個を犠牲にして、運営することがなく、生活の糧を保証し、スタッフが価値とし要求するニーズを満足させ自己実現を支援する。" & vbLf &
                             "スタッフという顧客の高い満足度が活き活きとした活動となる。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                ' Worked through, 問12's text starts at y = 860, so the height is 860 + 75 + 50 =
                ' 985.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 3 Then
                y1 = 65
                x1 = 135
                y1 += 30
                g.DrawString("問１３　　" & Form8_組織.CheckBox8.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(8) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(8) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 110
                Dim p1 As New Pen(Color.Black)
                g.DrawRectangle(p1, x, y - 5, w, h)
                Dim rect1 As RectangleF = New RectangleF(x, y, w, h)
                g.DrawString("「ボランティア」は、「報酬をあてにせず自らの意志で参加する者」の意であるが、無償である場合と実質に掛かった費用(交通費、人件費、消耗品費)を支払う場合がある。" & vbCrLf &
                             "報酬をあてにしないのであるから支払いは、掛かった費用以下で良いとか、最低賃金でよいということではない。ボランティアには、報酬の有無、活動内容や責任の範囲を説明する必要がある。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' 160 for the 110-high box of 問13: the frame bottom is 130 below the answer line,
                ' leaving 30.
                y1 += 160
                g.DrawString("問１４　　" & Form8_組織.CheckBox9.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(9) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(9) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 120
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("すべての事業活動は、収益－費用＝利益でなければ、存続が難しい。 " & vbCrLf &
                             "「利益があってはならない」ということではなく、利益をあげることを目的とせず利益分配をしないということである。 " & vbCrLf &
                             "公益財団法人及び公益社団法人には、「公益目的事業に係る収入がその実施に要する適正な費用を償う額を超えないと見込まれるものであること。」と公益認定基準１８項目にありますが、" & vbCrLf &
                             "特定非営利活動促進法にはありません。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' 165 for the 120-high box of 問14, leaving 25.
                y1 += 165
                g.DrawString("問１５　　" & Form8_組織.CheckBox10.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(10) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(10) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("情報型組織の情報は循環する。上意下達ではない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問１６　　" & Form8_組織.CheckBox11.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(11) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(11) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("優れた部下を脅威に感じ粛清しようとする上司は最悪。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 125
                g.DrawString("問１７　　" & Form8_組織.CheckBox12.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(12) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(12) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 90
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("ほとんどの会議は、多数決により議決される。" & vbLf &
                             "「私は」ではなく、「ビジョン達成の為には」あるいは、「我々のミッションは」と言わなければならない。明確な方向性をもつビジョンを共有していて、それからの結論であれば、多数決であっても問題は少ない。" & vbCrLf &
                             "目指す目的が同じであれば、問題解決への行動の役割が自然と決まる。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' 140 for the 90-high box of 問17, leaving 30.
                y1 += 140
                g.DrawString("問１８　　" & Form8_組織.CheckBox13.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(13) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(13) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("反対や意見の相違がない会議は、日時を改めてやり直す方がよい。議題そのものが通例化した会議に掛けるまでのない事案か、事前に暗黙の了解がある事案である場合が多いのでは？" & vbLf &
                             "基本的に何の問題もなくコミニュケーションが成立する方が稀な事である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                ' 問18's text starts at y = 925, so the height is 1050.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 4 Then
                y1 = 65
                x1 = 135
                y1 += 30
                g.DrawString("問１９　　" & Form8_組織.CheckBox14.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(14) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(14) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                Dim p1 As New Pen(Color.Black)
                g.DrawRectangle(p1, x, y - 5, w, h)
                Dim rect1 As RectangleF = New RectangleF(x, y, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("コミニュケーションは勝ち負けではない。勝ったと思っても相手は次の機会には、必ず勝つと思うだけである。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' 140 with a 75-high box leaves 45, a wider gap than on pages 1 to 3.
                y1 += 140
                g.DrawString("問２０　　" & Form8_組織.CheckBox27.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(27) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(27) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 110
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("「資源」は、資金のみでなく、知識、技術、人材、物質、情報などがある。非営利活動の最大の弱点は、資源獲得方法をもたないことにある。共助の力で、資源を流通させ提供する社会的な仕組みがあれば、非営利活動組織の活動は飛躍的に向上する。" & vbLf &
                             "部分的な活動支援よりも新しい社会システムを構築し活動の環境を変えることが急務である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' 150 for 問20's 110-high box, leaving 20.
                y1 += 150
                g.DrawString("問２１　　" & Form8_組織.CheckBox28.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(28) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(28) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("特定非営利活動法人は、市民自ら構築した社会を構成する公器である。公器である組織が個の貢献に報いることは、組織の使命であり、社会機能である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 140
                g.DrawString("問２２　　" & Form8_組織.CheckBox29.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(29) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(29) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("非営利活動であるから最低賃金で良いということではない。働く者の生活の糧を保証するということは、一般企業と変わりがない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 140
                g.DrawString("問２３　　" & Form8_組織.CheckBox30.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(30) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(30) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("縦組織でなく、自由で自律的な情報型組織形態は、社会の在り方を変える。責任と分担の情報型組織が新しい社会を創造する唯一のてがかりである。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 += 140
                g.DrawString("問２４　　" & Form8_組織.CheckBox35.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(35) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(35) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("人事ほど難しく、かつ、トップの考えが明確に現れるものはない。人材は、最大の資産であり、最大のコストがかかる。" & vbLf &
                             "組織の命運は、人事にある。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                ' 問24's text starts at y = 920, giving a height of 1045.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 5 Then
                y1 = 65
                x1 = 135
                y1 += 30
                g.DrawString("問２５　　" & Form8_組織.CheckBox15.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(15) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(15) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                Dim p1 As New Pen(Color.Black)
                g.DrawRectangle(p1, x, y - 5, w, h)
                Dim rect1 As RectangleF = New RectangleF(x, y, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("非営利活動において、寄付者は居なくてはならない存在であり顧客である。受益者と寄付者を結び付け感動というリターンを提供しなければならない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' Page 5 places each label 100 below the text top of the previous box rather than
                ' below the answer line. With h = 75 the frame ends at y + 70, a gap of 30, and
                ' the labels still fall every 140: at 95, 235, 375 and so on.
                y1 = y + 100
                g.DrawString("問２６　　" & Form8_組織.CheckBox16.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(16) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(16) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("個は、組織が目指すビジョン実現を目指し組織特有の使命を果たす。その結果組織は成果をあげ、個は自己実現を果たす。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 100
                g.DrawString("問２７　　" & Form8_組織.CheckBox17.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(17) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(17) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("組織が第一とするものは、「ミッション」による「ビジョン」の実現である。その結果が組織の繁栄と組織存続の意義を高める。組織存続が第一にあるわけではない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 100
                g.DrawString("問２８　　" & Form8_組織.CheckBox18.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(18) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(18) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("働く場で、組織が第一とすべきは、「何のために何をするのか」「どのような意義があるのか」を明確に働く者に伝える事である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 100
                g.DrawString("問２９　　" & Form8_組織.CheckBox19.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(19) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(19) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("専門家を必要としない事業はなく、プロとして役割を分担しその責を果たさなければならない。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 100
                g.DrawString("問３０　　" & Form8_組織.CheckBox20.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(20) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(20) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("トップチームマネージャーと各分野でのマネージャー居る。マネジメントは、トップだけのものではない。" & vbCrLf &
                             "また、多様で複雑な事業に一人でできることは少なくチームで取り組む必要がある。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                ' 問30's text starts at y = 835, giving a height of 960.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 6 Then
                ' Page 6 starts at 50 rather than 65, so its first label sits at 80, 15 higher
                ' than on pages 2 to 5.
                y1 = 50
                x1 = 135
                y1 += 30
                g.DrawString("問３１　　" & Form8_組織.CheckBox21.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(21) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(21) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 110
                Dim p1 As New Pen(Color.Black)
                g.DrawRectangle(p1, x, y - 5, w, h)
                Dim rect1 As RectangleF = New RectangleF(x, y, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("ＮＰＯ法人定款モデルには、理事の役職は、理事の互選とあります。また、理事の選任・解任は総会の権能となっています。理事長が役員を選任することは、独裁である。" & vbCrLf &
                             "役員選任解任を理事会の権能とすることは、定款に規定すれば可能です。役員の選任解任及び役員の役職の決定方法と重任期間等詳細は内部規定に定めておかなければ、曖昧になる。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                ' Offsets from y on this page are matched to each box: the 110-high frame ends at
                ' y + 105, so y + 115 leaves 10. The later offsets of 80, 140, 130 and 130
                ' likewise leave 10, 10, 20 and 20 after frames of 75, 135, 115 and 115.
                y1 = y + 115
                g.DrawString("問３２　　" & Form8_組織.CheckBox26.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(26) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(26) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 75
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("組織と個人との関わり方。組織は貢献する者に自己実現のチャレンジの機会と必要な学びの機会を与え糧を保証し支援する。" & vbCrLf &
                             "個人は、自らの強みを活かし組織が目指すビジョン実現に役割をもち活動する。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 80
                g.DrawString("問３３　　" & Form8_組織.CheckBox31.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(31) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(31) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[No]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 135
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("マネージャーの役割" & vbCrLf _
                & "１．企業、病院、大学のいずれであれ、自らの組織に特有の目的と使命を果たす。" & vbCrLf _
                & "２．仕事を生産的なものにして働く人たちに成果をあげさせる。" & vbCrLf _
                & "３．自らが社会に与える影響を処理するとともに、社会の問題解決に貢献する。(ドラッカー　「マネジメント」より)" & vbCrLf _
                & "マネージャーとは、「組織の成果に責任を持つ者である」とドラッカーは言います。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 140
                g.DrawString("問３４　　" & Form8_組織.CheckBox32.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(32) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(32) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 115
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("非営利活動であっても、企業と同じように、戦略的な事業計画を立て、効率よく成果をあげなければならない。 " & vbCrLf &
                             "組織にとって「成果」「事業戦略」「事業効率」を考える基礎となるものは、 組織に共有されている「ミッション」と「ビジョン」である。 " & vbCrLf &
                             " これが不明確で共有されていなければ、「舵のない船」での航海となる。波に翻弄されさまようのみで、効率が悪く、どこにたどり着くのかも分からない。羅針盤がない船での無謀な航海である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 130
                g.DrawString("問３５　　" & Form8_組織.CheckBox33.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(33) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(33) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 115
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("マネージャーに必要な資質は、「真摯さ」である。" & vbCrLf &
                            "真摯さに欠けていては、組織を破壊する。" & vbCrLf &
                            "組織にとって最も重要な資源である人間を破壊する。" & vbCrLf &
                            "組織の精神を損ない、業績を低下させる。" & vbCrLf _
                            & "(P・Ｆ・ドラッカー　「マネジメント」)", New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                x1 = 135
                y1 = y + 130
                g.DrawString("問３６　　" & Form8_組織.CheckBox34.Text, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 += 40
                y1 += 15
                If CheckItem(34) = True Then
                    回答 = "Yes"
                ElseIf CheckItem(34) = False Then
                    回答 = "No"
                End If
                g.DrawString("回答[" & 回答 & "]   答[Yes]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x = 135
                y = y1 + 25
                w = 450
                h = 120
                g.DrawRectangle(p1, x, y - 5, w, h)
                rect1 = New RectangleF(x, y, w, h)
                g.DrawString("(P・Ｆ・ドラッカー　「ポスト資本主義社会」)" & vbCrLf _
                & "「明日の組織のモデルは、オーケストラである。" & vbCrLf _
                & "250人の団員は、それぞれが専門家である。" & vbCrLf _
                & "チューバだけでは、演奏できない。演奏するのは、オーケストラである。" & vbCrLf _
                & "オーケストラは、250人の団員全員が同じ楽譜をもつことによって演奏する。」" & vbCrLf _
                & "新しい社会の在り方。組織構成である。", New Font("MS Pゴシック", 10), Brushes.Black, rect1)
                ' 問36's text starts at y = 915 with h = 120, giving a height of 1085, and its
                ' frame ends at 1030, the lowest on any page.
                PictureBox1.Height = y + h + 50
            ElseIf 表示頁 = 7 Then
                y1 = 65
                x1 = 135
                y1 += 30
                ' Page 7 shows the scores and the free comment instead of questions.
                g.DrawString("[組織について　自己評価]　　", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 = x1
                y1 += 45
                g.DrawString("●自己評価", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 += 20
                y1 += 25
                ' 評価点F8 is shown as it stands, beside a maximum of 5 written as a constant.
                g.DrawString("自己評価点　[ " & (評価点F8).ToString & " ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                y1 += 20
                g.DrawString("最高自己評価点　[ 5 ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim 得点 As Integer = 0
                得点 = 組織評価点 / 90 * 100
                ' A zero or negative result is shown as 0.
                If 得点 < 1 Then 得点 = 0
                x1 += 250
                y1 += 10
                ' "##0" prints at least one digit, so 0 shows as "0". The score is drawn 250 to
                ' the right in a 20-point font, and x1 is then moved back for the comment heading.
                g.DrawString("評価点　[ " & Format(得点, "##0") & " ]", New Font("MS Pゴシック", 20), Brushes.Black, x1, y1)
                x1 -= 250
                y1 += 30
                g.DrawString("[ 記入者感想 ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)


                x = 135
                y = y1 + 25
                w = 450
                h = 150
                Dim p1 As New Pen(Color.Black)
                g.DrawRectangle(p1, x, y - 5, w, h)
                Dim rect1 As RectangleF = New RectangleF(x, y, w, h)
                rect1 = New RectangleF(x, y, w, h)
                ' 感想stF8 wraps inside the 450 × 150 box.
                g.DrawString(感想stF8, New Font("MS Pゴシック", 10), Brushes.Black, rect1)

                ' Worked through, y1 is 225 and y is 250 here, so the height becomes 525, which
                ' still covers the frame ending at 395.
                PictureBox1.Height = y + y1 + 50
            End If

        Catch ex As Exception
            ' The message box comes up from inside a Paint or PrintPage handler, and the page
            ' stays drawn only up to the failing step.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Draws the current page whenever PictureBox1 is painted, on screen or, through InvokePaint in
    ''' 画像保存, on a bitmap. Gdisp is stored here before データ処理 reads it.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If 画像保存Fg Then
        Else
            Gdisp = e
            データ処理("表示")
        End If
    End Sub
    ''' <summary>
    ''' Next page, wrapping 7 to 1, the same as the PageUp key.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        表示頁 += 1
        If 表示頁 > 7 Then 表示頁 = 1
        Label2.Text = "頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Previous page, wrapping 1 to 7, the same as the PageDown key.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        表示頁 -= 1
        If 表示頁 < 1 Then 表示頁 = 7
        Label2.Text = "頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Shows the Form2_目次 default instance before closing this form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The flag is True only while the message box is open, so repaints of PictureBox1 during that
    ''' time draw nothing.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        画像保存Fg = True
        Dim result As DialogResult
        result = MessageBox.Show("頁データを画像として保存する。" & vbCrLf &
                          "保存ホルダー：　C:\Loupe2015\MyData\Print\組織", "通知", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        ' Cancel resets the flag and ends here without saving.
        If result = DialogResult.Cancel Then
            画像保存Fg = False
            Exit Sub
        End If
        画像保存Fg = False
        画像保存()
    End Sub
    ''' <summary>
    ''' Saves all seven pages as image files, numbered 1 to 7 after the base name, in the folder
    ''' shown in Button5's message. If that folder does not exist, the error is shown and the
    ''' saving stops.
    ''' </summary>
    Private Sub 画像保存()
        '****PictureBoxの大きさのビットマップを作成
        PictureBox1.BackColor = Color.White
        ' Saved so the page shown before saving can be put back. The white BackColor set just
        ' before is what InvokePaintBackground fills each image with.
        Dim 頁 As Integer = 表示頁
        '＊＊ｊｐｇに保存
        For i = 1 To 7
            '表示頁更新
            表示頁 = i
            ' Refresh draws page i on screen first, and データ処理 sets PictureBox1's height there, so
            ' the client rectangle read next already has that page's height.
            PictureBox1.Refresh()
            'PictureBox1の表示されている部分の大きさを取得
            Dim rc As Rectangle = PictureBox1.ClientRectangle
            ' The bitmap takes the client rectangle's size, so the image heights differ from page
            ' to page, with page 6 the tallest.
            Dim canvas As New Bitmap(rc.Width, rc.Height)
            Dim g As Graphics = Graphics.FromImage(canvas)
            ' InvokePaint on PictureBox1 with these arguments raises its Paint event, so
            ' PictureBox1_Paint stores them in Gdisp and データ処理 draws the page onto the bitmap
            ' instead of the screen.
            Dim pevent As New PaintEventArgs(g, rc)
            '背景を描画
            MyBase.InvokePaintBackground(PictureBox1, pevent)
            '前景を描画
            MyBase.InvokePaint(PictureBox1, pevent)
            '画像ファイルに保存する
            Try
                canvas.Save(パス変換("C:\Loupe2015\MyData\Print\組織" & i.ToString & ".jpg"), Imaging.ImageFormat.Jpeg)
            Catch ex As Exception
                ' Any exception from Save ends the loop, not only a missing folder, and images
                ' already saved for earlier pages remain.
                MessageBox.Show(ex.Message)
                Exit For
            Finally
                'リソースを解放する
                g.Dispose()
                ' Finally runs on Exit For too, so the Graphics and bitmap of the failed page are
                ' disposed as well.
                canvas.Dispose()
            End Try
        Next
        ' Back to the yellow set in the designer, and to the page shown before.
        表示頁 = 頁
        PictureBox1.BackColor = Color.Yellow
    End Sub
End Class
