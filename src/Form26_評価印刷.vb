''' <summary>
''' Shows a four-page internal and external evaluation checklist in PictureBox1, one page at a time,
''' and can also print the four pages or save them as JPEG images. Every output path ends in データ処理:
''' screen paints reach it through PictureBox1_Paint, printing goes through PrintDocument1_PrintPage
''' and 頁描画, and image saving raises the box's own paint events onto a bitmap. The shared field 表示頁
''' selects the page. The button and key handlers change it and then refresh, while printing and
''' saving step it from 1 to 4 and put it back afterwards. While 画像保存Fg is True, both drawing
''' handlers return without drawing anything.
''' </summary>
Public Class Form26_評価印刷
    ''' <summary>
    ''' Drawing cursor for データ処理: x1 is the left edge of the next item and y1 its top, moved
    ''' downward item by item. All four names are Integer, since the As clause covers every name in
    ''' the list.
    ''' </summary>
    Dim x1, y1, x2, y2 As Integer
    ''' <summary>
    ''' Print arguments stored by 頁描画 so that データ処理 can draw on the printer's Graphics; it holds the
    ''' most recent print page.
    ''' </summary>
    Dim Gprint As Printing.PrintPageEventArgs
    ''' <summary>
    ''' Paint arguments stored by PictureBox1_Paint. データ処理 reads its Graphics on every call, and
    ''' during image saving it holds the arguments built around the bitmap.
    ''' </summary>
    Dim Gdisp As PaintEventArgs
    ''' <summary>
    ''' Graphics that データ処理 draws on, chosen on each call from Gdisp or Gprint. 画像保存 declares its
    ''' own local g, which hides this field inside that method.
    ''' </summary>
    Dim g As Graphics
    ''' <summary>
    ''' Page to draw, from 1 to 4: pages 1 and 2 carry the 内部評価 items and pages 3 and 4 the 外部評価
    ''' items. データ処理 draws nothing for any other value.
    ''' </summary>
    Dim 表示頁 As Integer = 1
    ''' <summary>
    ''' While True, both PictureBox1_Paint and 頁描画 return before drawing.
    ''' </summary>
    Dim 画像保存Fg As Boolean = False

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form2_目次 is shown before this form closes, so the user is taken back to that form.
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' PageUp moves forward and PageDown moves back through all four pages, wrapping at both ends.
    ''' Any other key only rewrites the label and repaints the current page.
    ''' </summary>
    Private Sub Form26_評価印刷_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.PageUp Then
            表示頁 = 表示頁 + 1
            ' Example: at page 4, PageUp gives 5, which wraps to 1.
            If 表示頁 > 4 Then 表示頁 = 1
        ElseIf e.KeyData = Keys.PageDown Then
            表示頁 = 表示頁 - 1
            ' Example: at page 1, PageDown gives 0, which wraps to 4.
            If 表示頁 < 1 Then 表示頁 = 4
        End If
        If 表示頁 = 1 Then
            Label1.Text = "内部評価　頁１"
        ElseIf 表示頁 = 2 Then
            Label1.Text = "内部評価　頁２"
        ElseIf 表示頁 = 3 Then
            Label1.Text = "外部評価　頁３"
        ElseIf 表示頁 = 4 Then
            Label1.Text = "外部評価　頁４"
        End If
        ' Refresh repaints at once, which runs PictureBox1_Paint and draws the newly selected
        ' page.
        PictureBox1.Refresh()
    End Sub

    Private Sub Form26_評価印刷_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the width is fixed here. The box height is set later by データ処理 to fit whichever page
        ' it draws.
        PictureBox1.Width = 700
        Me.Width = PictureBox1.Width + 20
        Me.Height = 650
        表示頁 = 1
        ' 表示頁 is 1 here, so the label gets a half-width digit from ToString, unlike the full-width
        ' digits written by the KeyDown handler.
        Label1.Text = "内部評価　頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Asks for confirmation before saving all four pages as images; Cancel returns with nothing
    ''' saved.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' 画像として保存
        画像保存Fg = True
        ' The flag is True while the message box is open, so any repaint of PictureBox1 during
        ' that time draws nothing.
        Dim result As DialogResult = MessageBox.Show("頁データを画像として保存する。" + vbNewLine +
                                "保存ホルダー：　C:\Loupe2015\MyData\Print\外部評価内部評価", "通知", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        ' The flag is cleared on both paths. On OK it must be False again before 画像保存 runs,
        ' because 画像保存 draws through PictureBox1_Paint, which would otherwise return early and
        ' leave each image holding only the background.
        If result = Windows.Forms.DialogResult.Cancel Then
            画像保存Fg = False
            Exit Sub
        End If
        画像保存Fg = False
        画像保存()
    End Sub

    ''' <summary>
    ''' Draws each page in turn onto a bitmap the size of the picture box and writes it as a JPEG,
    ''' stopping at the first save that throws.
    ''' </summary>
    Private Sub 画像保存()
        ' White while saving, so the images do not carry the pink screen background. Pink and the
        ' page shown before are restored after all four pages, or after a failed save.
        PictureBox1.BackColor = Color.White
        ' The shown page is kept here and restored after the loop, because the loop overwrites
        ' 表示頁.
        Dim 頁 As Integer = 表示頁
        For i As Integer = 1 To 4
            表示頁 = i
            ' This on-screen repaint runs データ処理 for page i, which sets PictureBox1.Height to that
            ' page's layout height. The ClientRectangle read next therefore fits that page, for
            ' example 860 high for page 1, less any border.
            PictureBox1.Refresh()
            Dim rec As Rectangle = PictureBox1.ClientRectangle
            ' The bitmap is exactly the client size of the box, so anything the page draws outside
            ' that area is cut off.
            Dim bmp As New Bitmap(rec.Width, rec.Height)
            Dim g As Graphics = Graphics.FromImage(bmp)
            ' Wrapping the bitmap's Graphics in PaintEventArgs lets the ordinary paint path draw
            ' into the image. InvokePaint raises PictureBox1's Paint event with these arguments,
            ' so PictureBox1_Paint stores them in Gdisp and データ処理 draws onto the bitmap.
            Dim e As New PaintEventArgs(g, rec)

            '背景を描画する
            Call Me.InvokePaintBackground(PictureBox1, e)
            '前景を描画する
            Call Me.InvokePaint(PictureBox1, e)
            ' Page i is written as 外部評価内部評価i.jpg; for example, page 3 becomes 外部評価内部評価3.jpg. The
            ' folder must already exist, because nothing here creates it; if it is missing, the
            ' error is shown and saving stops.
            Try
                ' The path passes through パス変換 before Save. ImageFormat.Jpeg selects the encoder,
                ' separately from the extension in the name.
                bmp.Save(パス変換("C:\Loupe2015\MyData\Print\外部評価内部評価" + i.ToString + ".jpg"), Imaging.ImageFormat.Jpeg)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                ' Exit For leaves the loop only after Finally has disposed this page's Graphics
                ' and bitmap; files already written for earlier pages remain.
                Exit For
            Finally
                'リソースを解放する
                g.Dispose()
                ' Disposing on every pass means at most one bitmap is held at a time. Gdisp still
                ' refers to these arguments afterwards, until the next screen paint replaces them.
                bmp.Dispose()
            End Try
        Next
        表示頁 = 頁
        ' Changing BackColor invalidates the box, so the next paint draws the restored page on the
        ' pink background.
        PictureBox1.BackColor = Color.Pink
    End Sub

    ''' <summary>
    ''' Moves only between the two internal pages: 1 goes to 2, while 2, 3 or 4 all wrap to 1, since
    ''' each gives a value above 2.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        表示頁 = 表示頁 + 1
        ' Example: from page 3, 表示頁 becomes 4, which is above 2, so page 1 is shown.
        If 表示頁 > 2 Then 表示頁 = 1
        Label1.Text = "内部評価　頁" + 表示頁.ToString
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Moves only between the two external pages: from an internal page it enters at page 3, and
    ''' from 3 or 4 it alternates between them.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Setting pages 1 and 2 to 2 makes the increment below give 3. Both sides of Or are
        ' evaluated, which has no effect for these plain comparisons.
        If 表示頁 = 1 Or 表示頁 = 2 Then 表示頁 = 2
        表示頁 = 表示頁 + 1
        ' Example: from page 4 the increment gives 5, which goes back to 3.
        If 表示頁 > 4 Then 表示頁 = 3
        PictureBox1.Refresh()
        Label1.Text = "外部評価 頁" + 表示頁.ToString
    End Sub

    ''' <summary>
    ''' Opens page setup and, on OK, prints the four pages one after another, each through its own
    ''' Print call.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' プリント
        PageSetupDialog1.Document = PrintDocument1
        ' With a fresh PageSettings, the dialog opens each time with default choices rather than
        ' those already on the document.
        PageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings
        ' Margins cannot be edited in the dialog.
        PageSetupDialog1.AllowMargins = False
        Dim r As DialogResult = PageSetupDialog1.ShowDialog()
        Dim i As Integer = 1
        If r = Windows.Forms.DialogResult.OK Then
            ' The PageSettings set above leaves the dialog apart from the document, so the choices
            ' are handed to the document here.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            ' The shown page is kept and restored after printing, because データ処理 picks what to
            ' print from 表示頁.
            Dim 頁 As Integer = 表示頁
            For i = 1 To 4
                表示頁 = i
                ' Print runs synchronously and raises PrintPage for this document, so 表示頁 must be
                ' set before each call; each page is sent as a separate print job. Drawing for
                ' print also sets PictureBox1.Height to the printed page's layout height.
                PrintDocument1.Print()
            Next
            表示頁 = 頁
        End If
    End Sub

    ''' <summary>
    ''' Hands the page to 画像経由印刷 with 頁描画 as the drawing routine, so the printed content comes from
    ''' 頁描画.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' Stores the print arguments in Gprint and draws the current page for the printer. It does
    ''' nothing while 画像保存Fg is True.
    ''' </summary>
    Private Sub 頁描画(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        If 画像保存Fg = True Then Exit Sub
        Gprint = e
        データ処理("印刷")
    End Sub

    ''' <summary>
    ''' Stores the paint arguments in Gdisp and draws the current page on the screen, or on a bitmap
    ''' when 画像保存 raises this event.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If 画像保存Fg = True Then Exit Sub
        Gdisp = e
        データ処理("表示")
    End Sub

    ''' <summary>
    ''' Draws page 表示頁 from the top down, moving y1 by fixed steps. Each question is followed by its
    ''' chosen answer and a framed explanation. Om = "印刷" draws on the printer, and any other value
    ''' draws on Gdisp. Any exception is caught and shown, which ends the drawing part of the way
    ''' through.
    ''' </summary>
    Private Sub データ処理(Om As String)
        Dim msg As String = ""
        Dim w1, w2 As Single
        Try
            ' Gdisp is read even for printing, so a screen paint must have stored it first. If it
            ' is still Nothing, Gdisp.Graphics throws and the Catch below reports it.
            g = Gdisp.Graphics
            ' Only the exact text 印刷 selects the printer; 表示 and any other value keep the screen
            ' Graphics.
            If Om = "印刷" Then
                g = Gprint.Graphics
            End If

            ' Each page branch ends by setting PictureBox1.Height to y1 + w2 + 50, which is 50
            ' below its last box. A page number outside 1 to 4 matches no branch, so nothing is
            ' drawn and the height is left as it was.
            If 表示頁 = 1 Then

                '初期画面
                x1 = 135
                ' Pages 1 and 3 share this title block, and page 3 draws it again at the same
                ' coordinates.
                y1 = 20
                g.DrawString("【　内部評価・外部評価　】", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 30
                g.DrawString("●活動成果について考察・チェックリスト", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' The explanatory sub-line is indented 10 from the title block's left edge.
                x1 = x1 + 10
                y1 = y1 + 15
                g.DrawString("内部評価・外部評価について、どのように考えますか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 50
                g.DrawString("【　内部評価　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 20
                g.DrawString("１．ガバナンス　(意志決定・合意形成)", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 20
                g.DrawString("Ａ．社員総会・理事会", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．社員総会・理事会の運営は適切か？" + vbNewLine +
                             "　　役員選任・解任・任期・重任期間について適切な運営がされているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim s As String = ""
                ' The answer is taken from five consecutive ボタン entries, here 1 to 5, and the
                ' first True one in this order wins. If ボタン(2) and ボタン(4) are both True, the text
                ' is まあまあ. If none is True, s stays empty and only 答． is drawn. Each later
                ' question uses the next five entries, ending with 66 to 70 on page 4.
                If ボタン(1) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(2) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(3) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(4) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(5) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                ' The step of 35 leaves room for the two-line question above; single-line
                ' questions use a smaller step, such as 20.
                y1 = y1 + 35
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                ' w1 is the width of both the frame and the text area, and w2 is their height.
                ' Every box in this method is 450 wide at left edge 155, and only w2 changes.
                w1 = 450 : w2 = 135
                Dim p As New Pen(Color.Black)
                ' The frame starts 5 above the text area but keeps the same height. Here the frame
                ' spans y 225 to 360, while the text area runs from 230 to 365.
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                ' DrawString with a RectangleF wraps the text at the 450 width and clips whatever
                ' does not fit within height w2.
                Dim r As New RectangleF(x1, y1, w1, w2)
                g.DrawString("社員総会・理事会の運営方法及び役員の選任・解任・任期は、定款に記載されています。" + vbNewLine +
                             "定款には、社員総会・理事会の権能として規定されているだけで具体的な運営方法は規定されていません。" + vbNewLine +
                             "定款を補う運営規定(施工基準)を内部規定で定めて置く必要があります。" + vbNewLine +
                             "社員総会は法人の意志決定最高機関です。理事会について、特定非営利活動促進法には、なにも規定されていません。", New Font("MS Pゴシック", 10), Brushes.Black, r)


                x1 = 155
                ' The next item starts 35 below the bottom of the text area: from y1 = 230 with w2
                ' = 135, this gives 400.
                y1 = y1 + 35 + w2
                g.DrawString("Ｂ．スタッフの役割と責任", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．スタッフの役割と責任が明確か？　チームマネジメントリーダーは居るか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(6) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(7) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(8) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(9) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(10) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 20
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 120
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("新しい組織の形は、命令や上意下達の組織ではなく、役割と責任の情報型組織。" + vbNewLine +
                             "多様な社会では、一人で成すことは難しくチームワークは、大きな成果を生みます。" + vbNewLine +
                             "チームワークは、チームマネジメントによる経営や、専門分野で役割を分担することで、単独の管理者が指揮する方式に比べて管理能力の幅や管理の行き届く範囲を広げやすいです。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 155
                y1 = y1 + 35 + w2
                g.DrawString("Ｃ．事業意義・成果目標", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．「我々は何々のために、何々をする」" + vbNewLine +
                             "     (ミッション)が共有され明確な目的とビジョン達成の目標を立てているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(11) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(12) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(13) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(14) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(15) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 35
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 120
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("「ミッション」と「ビジョン」の確立と共有がすべてのスタートであり、行動規範です。" + vbNewLine +
                             "事業は、ビジョン達成のための手段であり、事業を実施することが法人の目的ではありません。" + vbNewLine +
                             "法人の目的(ビジョン)は、定款の目的に記載されています。この目的が事業実施とその拡大・成功である場合は、すでにスタートを誤っています。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                ' Page 1 ends with y1 = 690 and w2 = 120, so the box becomes 860 high.
                PictureBox1.Height = y1 + w2 + 50

            ElseIf 表示頁 = 2 Then

                '頁２
                x1 = 135
                y1 = 20
                g.DrawString("【　内部評価　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 20
                g.DrawString("２．コンプライアンス（定款・内部規定・マニュアル・倫理・社会的責任等の遵守）", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 20
                g.DrawString("Ａ．会計規定・就労規定・組織風土", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．諸内部規定は遵守されているか？　組織風土は健全か？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim s As String = ""
                If ボタン(16) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(17) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(18) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(19) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(20) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 25
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 75
                Dim p As New Pen(Color.Black)
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                Dim r As New RectangleF(x1, y1, w1, w2)
                g.DrawString("役員は、定款・諸内部規定を熟知している必要がある。" + vbNewLine +
                             "組織風土は、組織に大きな影響力をもちます。" + vbNewLine +
                             "自由に意見が言えて、意見を取り上げる仕組みがある組織風土が必要です。組織風土は、目に見えない組織の文化です。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 135
                ' Section 3 returns to left edge 135. With y1 = 125 and w2 = 75, it starts at 225.
                y1 = y1 + 25 + w2
                g.DrawString("３．マネジメント(資源・資産・リスクを管理し。効果を最大化する手法)", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 20
                g.DrawString("Ａ．ミッション・ビジョン", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．ミッション・ビジョンを全員が共有しているか？" + vbNewLine +
                             "    日常それらが語られ話題となるか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(21) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(22) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(23) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(24) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(25) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                ' The step of 40 clears the two-line question above.
                y1 = y1 + 40
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 75
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("ミッション・ビジョンを組織の行動基準とし、それに沿わない事項は実施しない、あるいは廃棄するという強い意志と情熱が必要です。" + vbNewLine +
                             "情熱をもってコミットするマネージャーが居なければ、成果は上がらない", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 155
                y1 = y1 + 25 + w2
                g.DrawString("Ｂ．人事", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．強みを活かした人事で、活き活きしているか？　役割と責任の人事か？" + vbNewLine +
                             "    コミットする人材は居るか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(26) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(27) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(28) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(29) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(30) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 40
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                ' The box is 200 high to hold the eight joined lines of text below.
                w1 = 450 : w2 = 200
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("第１が仕事の中身をつめることである。" + vbNewLine +
                             "第２が候補者を複数用意することである。" + vbNewLine +
                             "第３が候補者の強みを見ることである。" + vbNewLine +
                             "第４が候補者の上司や同僚など複数の意見を聞くことである。" + vbNewLine +
                             "第５が発令の数ヶ月後、「仕事の中身を理解しているか」を確認することである。" + vbNewLine +
                             "「新しいポストで何をやるつもりか」を聞かなければならない。もちろん人事が失敗だったならは、元のポスト、あるいはそれに相当するポストに戻すことである。人事の失敗は、動かされた者の責任ではない。動かした者の責任だ。" + vbNewLine +
                             "何人かの者が立て続けに失敗したポストは廃止することである。" + vbNewLine +
                             "（Ｐ・Ｆ・ドラッカー）", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 155
                y1 = y1 + 25 + w2
                g.DrawString("Ｃ．成果", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．活動成果の満足度・ビジョンの達成度などが" + vbNewLine +
                             "    外部評価から成果が評価されているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(31) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(32) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(33) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(34) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(35) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 40
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 185
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("何をもつて成果とするか？" + vbNewLine +
                             "法人の目的は、法人が掲げるビジョンの達成であり、評価すべきは、ビジョン達成の度合いである。" + vbNewLine +
                             "事業は、ビジョン達成の為の手段であり、事業の成功は法人が目指す成果ではない。" + vbNewLine +
                             "事業は数値で表す目標をたてることができる。事業の達成度はその数値より評価できる。" + vbNewLine +
                             "事業活動の結果組織の外である社会へ如何に貢献したか、どの程度ビジョンを達成出来たかは、内部評価のみでは評価できない。" + vbNewLine +
                             "法人の成果は、外部からの評価なくして評価できない。顧客・支援者・受益者からの声を積極的に聞かなければならない理由である。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                ' Page 2 ends with y1 = 810 and w2 = 185, giving a height of 1045.
                PictureBox1.Height = y1 + w2 + 50

            ElseIf 表示頁 = 3 Then
                '初期画面
                x1 = 135
                y1 = 20
                g.DrawString("【　内部評価・外部評価　】", New Font("MS Pゴシック", 12), Brushes.Black, x1, y1)
                x1 = 135
                y1 = y1 + 30
                g.DrawString("●活動成果について考察・チェックリスト", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = x1 + 10
                y1 = y1 + 15
                g.DrawString("内部評価・外部評価について、どのように考えますか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 50
                g.DrawString("【　外部評価　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 20
                g.DrawString("１．マーケッティング（価値の提供）・イノベーション（改革）", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 20
                g.DrawString("Ａ．ミッション・ビジョンが共感され支援されているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．ミッション・ビジョンとはなにか？" + vbNewLine +
                             "　　とマーケッティング・イノベーションどのような関係があるのか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim s As String = ""
                ' Page 3 answers start at ボタン(36), continuing the numbering from page 2.
                If ボタン(36) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(37) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(38) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(39) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(40) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 35
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 125
                Dim p As New Pen(Color.Black)
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                Dim r As New RectangleF(x1, y1, w1, w2)
                g.DrawString("地域問題解決は法人の使命。" + vbNewLine +
                             "法人が示すミッション・ビジョンにより、新しいライフスタイルと価値を提供し、活動が地域で必要とされ受け入れられていることが法人の存在意義であり価値である。" + vbNewLine +
                             "現実とビジョンとのギャプを埋め、マーケッティングにより顧客を創造し、イノベーションをおこす。" + vbNewLine +
                             "マネジメントはマーケッティングとイノベーション。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 155
                ' On pages 3 and 4, items start 20 below a box, instead of the 35 or 25 used on
                ' pages 1 and 2.
                y1 = y1 + 20 + w2
                g.DrawString("Ｂ．提供するサーピースや顧客対応など評価されているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．積極的に顧客からの情報を収集しているか？" + vbNewLine +
                             "　　提供するサービスの見直しをしているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(41) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(42) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(43) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(44) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(45) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 35
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 110
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("今日提供しているサービスは、将来変わらず必要されるとは限らない。すでに代替えできるサービスがあり陳腐化しているかもしれない。" + vbNewLine +
                             "今日の成功は明日の成功を保証するわけではない。" + vbNewLine +
                             "顧客の声を聴き、鳥瞰的に内部・外部を見る視野をもち変化に対応しなければならない。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 135
                y1 = y1 + 20 + w2
                g.DrawString("２．他の団体・個人との情報交換・協同・パートナーシップ。", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 20
                g.DrawString("Ａ．他の団体や行政との情報交換やパートナーシップが得られたか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．単独な活動でなく他とのパートナーシップをもち、社会的な役割をもっているか？" + vbNewLine +
                             "　　個人からの情報も収集しその強みを活かす支援をしているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(46) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(47) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(48) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(49) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(50) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 35
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 200
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("ＮＰＯ法人は、強みによる特有の役割をもっていて、社会を構成している。" + vbNewLine +
                             "連携する活動とネットワークでＮＰＯセクターを構築し、他の企業セクターや行政セクターと対等なパートナーシップをくむ。" + vbNewLine +
                             "個人の要求に答えたり支援することは、ＮＰＯ法人であれば、可能である。" + vbNewLine +
                             "多くの社会貢献活動は、最初の一人の努力によることが多い、その最初のひとりにＮＰＯ法人は、そのネットワークを活かして知識とチャレンジの機会を提供することができる。" + vbNewLine +
                             "組織内においても個人の強みを活かし生産性を高めることは、法人の使命である。" + vbNewLine +
                             "組織外の個人に対しても同様の使命をもつ。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 155
                y1 = y1 + 20 + w2
                g.DrawString("Ｂ．地域社会で役割と責任を果たしているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．組織の役割と責任はなにか？" + vbNewLine +
                             "　　組織は社会のどの位置にいるのか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(51) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(52) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(53) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(54) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(55) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 35
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 100
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("今日提供しているサービスは、将来変わらず必要されるとは限らない。すでに代替えできるサービスがあり陳腐化しているかもしれない。" + vbNewLine +
                             "今日の成功は明日の成功を保証するわけではない。" + vbNewLine +
                             "顧客の声を聴き、鳥瞰的に内部・外部を見る視野をもち変化に対応しなければならない。", New Font("MS Pゴシック", 10), Brushes.Black, r)
                ' Page 3 ends with y1 = 970 and w2 = 100, giving a height of 1120, the tallest of
                ' the four pages.
                PictureBox1.Height = y1 + w2 + 50
            ElseIf 表示頁 = 4 Then
                x1 = 135
                y1 = 20
                g.DrawString("【　外部評価　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 135
                y1 = y1 + 20
                g.DrawString("３．アンケート実施と情報収集", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 20
                g.DrawString("Ａ．外部の要求・要望・ニーズ", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．要求やニーズを掘り起こし顧客創造に努力しているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                Dim s As String = ""
                ' Page 4 answers use ボタン 56 to 70.
                If ボタン(56) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(57) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(58) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(59) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(60) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 20
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 145
                Dim p As New Pen(Color.Black)
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                Dim r As New RectangleF(x1, y1, w1, w2)
                g.DrawString("少子高齢化、雇用の変化、など社会情勢や顧客のニーズは、常に変化している。その変化に対応していなければ、すべてが陳腐化する。" + vbNewLine +
                             "現状の変化は、確実に将来に影響し社会を変える。現状の変化は、今起きている将来である。" + vbNewLine +
                             "その変化に対応していなければ、すべてが陳腐化する。" + vbNewLine +
                             "将来を予知することは、難しいが現在起きている変化から予測ができる。" + vbNewLine +
                             "積極的な外部情報収取たとえは、ＮＰＯ取材記者を置くなどして顧客のニーズや要求を収集する必要がある。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 135
                y1 = y1 + 20 + w2
                g.DrawString("４．受益者や資源提供者とのコミュニケーション", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 15
                g.DrawString("Ａ．コミュニケーション", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．顧客及び支援者とにコミュニケーションの機会をつくり" + vbNewLine +
                             "    連携と共助の輪ができているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(61) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(62) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(63) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(64) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(65) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 35
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 110
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("支援者からの寄付等が、たとえ少額であっても支援者への「リターン」を考えなくてはならない。" + vbNewLine +
                             "「リターン」は、活動報告、参加招待、受益者の声などが考えられる。" + vbNewLine +
                             "「共助の輪」は、支援者からの「できる情報」と受益者の「ニーズ情報」があり、それを仲介すし支援する支援者との仕組みであり、コミュニケーションである。", New Font("MS Pゴシック", 10), Brushes.Black, r)

                x1 = 135
                y1 = y1 + 20 + w2
                g.DrawString("５．支援提供者と受益者の満足度？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("Ａ．顧客は、満足しているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("問．受益者・資源提供者・スタッフは、満足しているか？", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                s = ""
                If ボタン(66) = True Then
                    s = "良い（問題点はない）"
                ElseIf ボタン(67) = True Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf ボタン(68) = True Then
                    s = "普通（一般的な状態）"
                ElseIf ボタン(69) = True Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf ボタン(70) = True Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 25
                g.DrawString("答．　" + s, New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                w1 = 450 : w2 = 80
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                g.DrawString("非営利活動においての最大価値は、利益があることではなく、" + vbNewLine +
                             "受益者・支援者が満足し、更に事業者であるスタッフが満足することである。" + vbNewLine +
                             "三方よし「売り手よし、買い手よし、世間よし」でなければならない。", New Font("MS Pゴシック", 10), Brushes.Black, r)
                x1 = 135
                ' A wider gap of 60 separates the checklist from the self-assessment summary.
                y1 = y1 + 60 + w2
                g.DrawString("【　内部評価・外部評価　自己評価　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 15
                g.DrawString("【　評価点　】", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                ' 評価点F14 maps the values 5 down to 1 onto the same five answer texts. s is not
                ' cleared first, so a value outside 1 to 5 leaves it holding the answer chosen
                ' from ボタン 66 to 70.
                If 評価点F14 = 5 Then
                    s = "良い（問題点はない）"
                ElseIf 評価点F14 = 4 Then
                    s = "まあまあ（とくに問題点はなく良い状態である）"
                ElseIf 評価点F14 = 3 Then
                    s = "普通（一般的な状態）"
                ElseIf 評価点F14 = 2 Then
                    s = "改善が必要（問題点を認識している）"
                ElseIf 評価点F14 = 1 Then
                    s = "わからない（知識不足である）"
                End If
                x1 = 155
                y1 = y1 + 15
                g.DrawString("自己評価点　[ " + s + " ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)

                x1 = 155
                y1 = y1 + 25
                ' With the "##0" pattern, a numeric value of 0 prints as 0 and fractions are
                ' rounded; for example, 41.6 gives "42".
                g.DrawString("内部評価点　[ " + Format(内部評価, "##0") + " ]　　外部評価点　[ " + Format(外部評価, "##0") + " ]", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 25
                g.DrawString("記入者感想 ", New Font("MS Pゴシック", 10), Brushes.Black, x1, y1)
                x1 = 155
                y1 = y1 + 20
                w1 = 450 : w2 = 80
                g.DrawRectangle(p, x1, y1 - 5, w1, w2)
                r = New RectangleF(x1, y1, w1, w2)
                ' The comment text 感想stF14 is wrapped inside the 450 by 80 frame and clipped if it
                ' is longer.
                g.DrawString(感想stF14, New Font("MS Pゴシック", 10), Brushes.Black, r)

                ' Page 4 ends with y1 = 825 and w2 = 80, giving a height of 955.
                PictureBox1.Height = y1 + w2 + 50

            End If

        Catch ex As Exception
            ' The message box can appear during painting or printing. Drawing stops at the failing
            ' item, and the items drawn before it remain.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
