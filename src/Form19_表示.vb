' Builds plain-text reports from entry strings held outside this form, shows each report in an
' editable rich text box, and saves the edited box as RTF into a print folder. Five report buttons
' each write a work text file under FilesPath, load it into RichTextBox1 and reveal only their
' matching save button. The shared FileName field is how that save button later finds and deletes
' the work file. Every save handler refreshes the list of files in the print folder, and another
' button opens the selected file in a program chosen by the file's ending. On load a label marks
' the form named by 保存フォーム, and a return button reopens that form.
Imports System.IO
Imports System.Text
Imports System.Security.Permissions

Public Class Form19_表示
    ''' <summary>
    ''' Resolved once through パス変換 when the form is created. Work file paths are made by joining
    ''' this value, FileName and ".txt" with no separator, so the trailing backslash in the literal
    ''' is what keeps the folder and the name apart.
    ''' </summary>
    Dim FilesPath As String = パス変換("C:\Loupe2015\Work\")    '情報記入データを保存」
    ''' <summary>
    ''' Set by whichever report button ran last and read by every save button to find the work file
    ''' it deletes, so it has to match the report now shown in RichTextBox1. It stays empty until a
    ''' report is built.
    ''' </summary>
    Dim FileName As String = ""
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FileName = "何の為に"
        Dim FilesN As String = ""
        FilesN = FilesPath & FileName & ".txt"
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            ' The old file is deleted first because the writer below opens in append mode; without
            ' the delete, a second click would add a second copy of the report after the first.
            If System.IO.File.Exists(FilesN) = True Then
                '削除
                System.IO.File.Delete(FilesN)
            End If
            'テキストファイルに書き込む
            sw = New System.IO.StreamWriter(FilesN, True, System.Text.Encoding.UTF8)
            ' WriteLine adds its own line break after the vbCrLf in the text, so this yields two
            ' line breaks, and each heading below is likewise followed by one blank line.
            sw.WriteLine("" & vbCrLf)
            sw.WriteLine("●何の為に何をするか？" & vbCrLf)
            ' Every line feed becomes a line feed plus a tab, the result is trimmed, and one tab
            ' goes in front. For example "a" & vbCrLf & "b" & vbCrLf becomes a, CR, LF, tab, b,
            ' CR, LF, tab; Trim drops the trailing CR, LF and tab; the line written is tab a,
            ' break, tab b, then three breaks, which leaves two blank lines.
            sw.WriteLine(vbTab & 何の為にst.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            sw.WriteLine("●法人のミッション" & vbCrLf)
            sw.WriteLine(vbTab & ミッションst.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            sw.WriteLine("●法人のビジョン" & vbCrLf)
            sw.WriteLine(vbTab & ビジョンst.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            sw.WriteLine("●記入者  感想" & vbCrLf)
            sw.WriteLine(vbTab & 感想stF4.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            '閉じる
            sw.Close()
            '文書構成表示
            Call Beep()
            ' The writer was closed above, so the file is complete when it is loaded here; the box
            ' is filled as plain text from the file itself, so what the user edits is exactly the
            ' report as written.
            RichTextBox1.Text = Nothing
            RichTextBox1.LoadFile(FilesN, RichTextBoxStreamType.PlainText)

        Catch ex As Exception
            ' If a source string is Nothing, Replace throws and ends up here. The writer is closed,
            ' and Exit Sub then leaves the save buttons as they were.
            If sw IsNot Nothing Then sw.Close()
            MessageBox.Show("データの読み込みに失敗しました。", "Err")
            Exit Sub
        End Try
        ' Reached only when writing and loading succeeded. Showing Button7 alone leaves the save
        ' that matches the FileName set above as the only save on offer.
        Button7.Visible = True     '保存
        Button8.Visible = False
        Button9.Visible = False
        Button10.Visible = False
        Button11.Visible = False

    End Sub

    ''' <summary>
    ''' Opens the table of contents and closes this form, whatever 保存フォーム holds.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves what RichTextBox1 holds at the moment of the click, including the user's edits, not
    ''' the work text file on disk.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim FilesN As String = ""
        Dim FilesP As String = ""  '保存名
        FilesN = FilesPath & FileName & ".txt"
        ' Choosing Cancel skips the save but still falls through to the list refresh at the end.
        If MessageBox.Show("「何の為に」のファイルを編集してから保存します。" & vbLf & "保存先" & vbLf & "C\Loupe2015\MyData\Print", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            FilesP = InputBox("保存ファイル名を入力してください。" & vbLf & "保存先" & vbLf & FilesPath & FilesP, "保存", "何の為に")
            ' A cancelled prompt, or a name that is no plain file name, saves nothing and keeps the
            ' work file and the save button.
            If FilesP = "" OrElse FilesP.IndexOfAny("\/:*?""<>|".ToCharArray()) >= 0 Then Exit Sub
            ' The box goes to RTF保存 with a path made from the entered name, so the default answer
            ' 何の為に becomes Print\何の為に.rtf, passed through パス変換.
            RTF保存(RichTextBox1, パス変換("C:\Loupe2015\MyData\Print\" & FilesP & ".rtf"))
            ' The work file is removed only after RTF保存 returns. Its path comes from the shared
            ' FileName, so it is the file of the report built last.
            System.IO.File.Delete(FilesN)
            '終了音
            Call Beep()
            ' With the button hidden, the report has to be rebuilt before it can be saved again.
            Button7.Visible = False     '保存
        End If
        ' Runs on both OK and Cancel, so the list also picks up files added outside this form.
        Call ファイルリスト()
    End Sub

    ''' <summary>
    ''' All five labels are hidden first, so at most the one matching 保存フォーム shows; Form2_目次 or any
    ''' unmatched value leaves all five hidden.
    ''' </summary>
    Private Sub Form19_表示_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        If 保存フォーム = "Form4_ビジョンミッション" Then
            Label1.Visible = True
        ElseIf 保存フォーム = "Form5_事業" Then
            Label2.Visible = True
        ElseIf 保存フォーム = "Form6_権能" Then
            Label3.Visible = True
        ElseIf 保存フォーム = "Form7_規定" Then
            Label4.Visible = True
        ElseIf 保存フォーム = "Form10_内外環境" Then
            Label5.Visible = True
        End If
        ' Fills the file list at startup and creates the print folder if it is missing.
        Call ファイルリスト()
    End Sub

    ''' <summary>
    ''' Returns to the form named in 保存フォーム. If the value matches none of the six names, no form is
    ''' shown, but this form still closes.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If 保存フォーム = "Form4_ビジョンミッション" Then
            Form4_ビジョンミッション.Show()
        ElseIf 保存フォーム = "Form5_事業" Then
            Form5_事業.Show()
        ElseIf 保存フォーム = "Form6_権能" Then
            Form6_権能.Show()
        ElseIf 保存フォーム = "Form7_規定" Then
            Form7_規定.Show()
        ElseIf 保存フォーム = "Form10_内外環境" Then
            Form10_内外環境.Show()
        ElseIf 保存フォーム = "Form2_目次" Then
            Form2_目次.Show()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same write, load and reveal sequence as Button1, with a list of business entries of any
    ''' length between the fixed sections.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FileName = "定款規定の事業"
        Dim FilesN As String = ""
        FilesN = FilesPath & FileName & ".txt"
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            If System.IO.File.Exists(FilesN) = True Then
                '削除
                System.IO.File.Delete(FilesN)
            End If
            'テキストファイルに書き込む
            sw = New System.IO.StreamWriter(FilesN, True, System.Text.Encoding.UTF8)
            sw.WriteLine("" & vbCrLf)
            sw.WriteLine("●法人が定款に規定した目的" & vbCrLf)
            sw.WriteLine(vbTab & 定款の目的st.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●特定非営利活動促進法第２条別表より選択した特定非営利活動の種類" & vbCrLf)
            sw.WriteLine(vbTab & 活動の種類st.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●ビジョンを達成させる為の法人事業" & vbCrLf)
            ' Empty entries are skipped. VB string comparison treats Nothing as equal to "", so
            ' Nothing entries are skipped too and never reach Replace. Each kept entry is followed
            ' by one blank line.
            For i = 0 To UBound(事業リストst)
                If 事業リストst(i) <> "" Then
                    sw.WriteLine(vbTab & 事業リストst(i).Replace(vbLf, vbLf & vbTab).Trim & vbCrLf)
                End If
            Next
            ' Writing vbCrLf through WriteLine gives two breaks, closing the list with one blank
            ' line before the next heading.
            sw.WriteLine(vbCrLf)

            sw.WriteLine("●法人事業の概要" & vbCrLf)
            sw.WriteLine(vbTab & 事業概要st.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●記入者  感想" & vbCrLf)
            sw.WriteLine(vbTab & 感想stF5.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            '閉じる
            sw.Close()
            '文書構成表示
            Call Beep()
            RichTextBox1.Text = Nothing
            RichTextBox1.LoadFile(FilesN, RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            If sw IsNot Nothing Then sw.Close()
            MessageBox.Show("データの読み込みに失敗しました。", "Err")
            Exit Sub
        End Try

        ' Only Button8, the save matching this report's FileName, is left visible.
        Button7.Visible = False
        Button8.Visible = True     '保存
        Button9.Visible = False
        Button10.Visible = False
        Button11.Visible = False
    End Sub

    ''' <summary>
    ''' Same confirm, name, save, delete and refresh sequence as Button7, for the report built by
    ''' Button3.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim FilesN As String = ""
        Dim FilesP As String = ""  '保存名
        FilesN = FilesPath & FileName & ".txt"
        If MessageBox.Show("「定款規定の事業」のファイルを編集してから保存します。" & vbLf & "保存先" & vbLf & "C\Loupe2015\MyData\Print", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            FilesP = InputBox("保存ファイル名を入力してください。" & vbLf & "保存先" & vbLf & FilesPath & FilesP, "保存", "定款規定の事業")
            If FilesP = "" OrElse FilesP.IndexOfAny("\/:*?""<>|".ToCharArray()) >= 0 Then Exit Sub
            RTF保存(RichTextBox1, パス変換("C:\Loupe2015\MyData\Print\" & FilesP & ".rtf"))
            System.IO.File.Delete(FilesN)
            '終了音
            Call Beep()
            Button8.Visible = False     '保存
        End If
        Call ファイルリスト()

    End Sub

    ''' <summary>
    ''' Same sequence as Button1, with two sections and the impressions.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        FileName = "社員総会・理事会"
        Dim FilesN As String = ""
        FilesN = FilesPath & FileName & ".txt"
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            If System.IO.File.Exists(FilesN) = True Then
                '削除
                System.IO.File.Delete(FilesN)
            End If
            'テキストファイルに書き込む
            sw = New System.IO.StreamWriter(FilesN, True, System.Text.Encoding.UTF8)
            sw.WriteLine("" & vbCrLf)
            sw.WriteLine("法人の意思決定機関" & vbCrLf)
            sw.WriteLine("●社員総会の権能  最高意思決定機関" & vbCrLf)
            sw.WriteLine(vbTab & 総会権能st.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            sw.WriteLine("●理事会の権能" & vbCrLf)
            sw.WriteLine(vbTab & 理事会権能st.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●記入者  感想" & vbCrLf)
            sw.WriteLine(vbTab & 感想stF6.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            '閉じる
            sw.Close()
            '文書構成表示
            Call Beep()
            RichTextBox1.Text = Nothing
            RichTextBox1.LoadFile(FilesN, RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            If sw IsNot Nothing Then sw.Close()
            MessageBox.Show("データの読み込みに失敗しました。", "Err")
            Exit Sub
        End Try

        Button7.Visible = False
        Button8.Visible = False
        ' Only Button9 is left visible, pairing it with the FileName set in this handler.
        Button9.Visible = True     '保存
        Button10.Visible = False
        Button11.Visible = False
    End Sub

    ''' <summary>
    ''' Same save sequence as Button7, for the report built by Button4.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim FilesN As String = ""
        Dim FilesP As String = ""  '保存名
        FilesN = FilesPath & FileName & ".txt"
        If MessageBox.Show("「社員総会・理事会」のファイルを編集してから保存します。" & vbLf & "保存先" & vbLf & "C\Loupe2015\MyData\Print", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            FilesP = InputBox("保存ファイル名を入力してください。" & vbLf & "保存先" & vbLf & FilesPath & FilesP, "保存", "社員総会・理事会")
            If FilesP = "" OrElse FilesP.IndexOfAny("\/:*?""<>|".ToCharArray()) >= 0 Then Exit Sub
            RTF保存(RichTextBox1, パス変換("C:\Loupe2015\MyData\Print\" & FilesP & ".rtf"))
            System.IO.File.Delete(FilesN)
            '終了音
            Call Beep()
            Button9.Visible = False
        End If
        Call ファイルリスト()
    End Sub

    ''' <summary>
    ''' Same sequence as Button1, with a single section and the impressions.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        FileName = "諸規定"
        Dim FilesN As String = ""
        FilesN = FilesPath & FileName & ".txt"
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            If System.IO.File.Exists(FilesN) = True Then
                '削除
                System.IO.File.Delete(FilesN)
            End If
            'テキストファイルに書き込む
            sw = New System.IO.StreamWriter(FilesN, True, System.Text.Encoding.UTF8)
            sw.WriteLine("" & vbCrLf)
            sw.WriteLine("法人が定める定款以外の諸規定" & vbCrLf)
            sw.WriteLine("●諸規定" & vbCrLf)
            sw.WriteLine(vbTab & 内部規定st.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●記入者  感想" & vbCrLf)
            sw.WriteLine(vbTab & 感想stF7.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            '閉じる
            sw.Close()
            '文書構成表示
            Call Beep()
            RichTextBox1.Text = Nothing
            RichTextBox1.LoadFile(FilesN, RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            If sw IsNot Nothing Then sw.Close()
            MessageBox.Show("データの読み込みに失敗しました。", "Err")
            Exit Sub
        End Try

        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        ' Only Button10 is left visible, pairing it with this handler's FileName.
        Button10.Visible = True     '保存
        Button11.Visible = False
    End Sub

    ''' <summary>
    ''' Same save sequence as Button7, for the report built by Button5.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim FilesN As String = ""
        Dim FilesP As String = ""  '保存名
        FilesN = FilesPath & FileName & ".txt"
        If MessageBox.Show("「諸規定」のファイルを編集してから保存します。" & vbLf & "保存先" & vbLf & "C\Loupe2015\MyData\Print", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            FilesP = InputBox("保存ファイル名を入力してください。" & vbLf & "保存先" & vbLf & FilesPath & FilesP, "保存", "諸規定")
            If FilesP = "" OrElse FilesP.IndexOfAny("\/:*?""<>|".ToCharArray()) >= 0 Then Exit Sub
            RTF保存(RichTextBox1, パス変換("C:\Loupe2015\MyData\Print\" & FilesP & ".rtf"))
            System.IO.File.Delete(FilesN)
            '終了音
            Call Beep()
            Button10.Visible = False
        End If
        Call ファイルリスト()
    End Sub

    ''' <summary>
    ''' Writes five pairs of sections and then the impressions, using the same indenting as the
    ''' other reports.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        FileName = "内部環境・外部環境"
        Dim FilesN As String = ""
        FilesN = FilesPath & FileName & ".txt"
        Dim sw As System.IO.StreamWriter = Nothing
        Try
            If System.IO.File.Exists(FilesN) = True Then
                '削除
                System.IO.File.Delete(FilesN)
            End If
            'テキストファイルに書き込む
            sw = New System.IO.StreamWriter(FilesN, True, System.Text.Encoding.UTF8)
            sw.WriteLine("" & vbCrLf)
            sw.WriteLine("法人の内部外部の環境   資源と強み" & vbCrLf)
            sw.WriteLine("●スタッフ強み" & vbCrLf)
            ' The first entry of each pair ends with one vbCrLf, which gives one blank line before
            ' its partner; the second ends with two, which gives two blank lines before the next
            ' pair.
            sw.WriteLine(vbTab & スタッフ強み.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf)
            sw.WriteLine("●スタッフの強みを活かす" & vbCrLf)
            sw.WriteLine(vbTab & スタッフ活.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●法人内部の強み" & vbCrLf)
            sw.WriteLine(vbTab & 内部強み.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf)

            sw.WriteLine("●法人内部の強みを活かす" & vbCrLf)
            sw.WriteLine(vbTab & 内部強活.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            sw.WriteLine("●法人内部の弱み" & vbCrLf)
            sw.WriteLine(vbTab & 内部弱み.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf)
            sw.WriteLine("●法人内部の強みを活かし、弱みを問題でなくなるようにする" & vbCrLf)
            sw.WriteLine(vbTab & 内部弱改善.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●法人外部の機会・ニーズ・潜在的な顧客" & vbCrLf)
            sw.WriteLine(vbTab & 外部強み.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf)
            sw.WriteLine("●機会を得チャレンジする。 顧客を創造する。 顧客のニーズは？  " & vbCrLf)
            sw.WriteLine(vbTab & 外部強活.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●法人の弱みは？" & vbCrLf)
            sw.WriteLine(vbTab & 外部弱み.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf)
            sw.WriteLine("●弱みを補うには？   協働・役割分担・専門特化？" & vbCrLf)
            sw.WriteLine(vbTab & 外部弱改善.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)

            sw.WriteLine("●記入者  感想" & vbCrLf)
            sw.WriteLine(vbTab & 感想stF10.Replace(vbLf, vbLf & vbTab).Trim & vbCrLf & vbCrLf)
            '閉じる
            sw.Close()
            '文書構成表示
            Call Beep()
            RichTextBox1.Text = Nothing
            RichTextBox1.LoadFile(FilesN, RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            If sw IsNot Nothing Then sw.Close()
            MessageBox.Show("データの読み込みに失敗しました。", "Err")
            Exit Sub
        End Try
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button10.Visible = False
        ' Only Button11 is left visible, pairing it with this handler's FileName.
        Button11.Visible = True     '保存
    End Sub

    ''' <summary>
    ''' Same save sequence as Button7, for the report built by Button6.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim FilesN As String = ""
        Dim FilesP As String = ""  '保存名
        FilesN = FilesPath & FileName & ".txt"
        If MessageBox.Show("「内部環境・外部環境」のファイルを編集してから保存します。" & vbLf & "保存先" & vbLf & "C\Loupe2015\MyData\Print", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            FilesP = InputBox("保存ファイル名を入力してください。" & vbLf & "保存先" & vbLf & FilesPath & FilesP, "保存", "内部環境・外部環境")
            If FilesP = "" OrElse FilesP.IndexOfAny("\/:*?""<>|".ToCharArray()) >= 0 Then Exit Sub
            RTF保存(RichTextBox1, パス変換("C:\Loupe2015\MyData\Print\" & FilesP & ".rtf"))
            System.IO.File.Delete(FilesN)
            '終了音
            Call Beep()
            Button11.Visible = False
        End If
        Call ファイルリスト()
    End Sub

    ''' <summary>
    ''' Picks a program from the ending of the selected path: bmp and jpg go to Paint, pdf to
    ''' AcroRd32.exe, csv to Excel, and anything else to the Word prompt at the end.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim ファイル起動Fg As Boolean = False   'ワードのエラーメッセージ処理　アドレス
        Dim FilesN As String = ""
        Dim 起動Fg As Boolean    '起動できたかを返す

        ' SelectedItem is Nothing when no row is chosen; otherwise it holds a full path, because
        ' ファイルリスト adds full paths.
        If ListBox1.SelectedItem = Nothing Then
            MessageBox.Show("開くファイルが選択されていません。", "通知")
            Exit Sub
        Else
            FilesN = ListBox1.SelectedItem
        End If

        ' EndsWith here is case-sensitive and checks no dot, so a name ending in .BMP misses this
        ' test and reaches the Word prompt. Cancelling any of these prompts also falls through to
        ' the later tests and finally to the Word prompt.
        If FilesN.EndsWith("bmp") = True Then
            If MessageBox.Show("BMPファイルをペイントで開きます。" & vbCrLf & FilesN & vbCrLf & "ファイルを開きますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                '開きたいファイル指定
                Process1.StartInfo.Arguments = """" & FilesN & """"
                'アプリケーション名指定
                Process1.StartInfo.FileName = "MSPAINT.EXE"
                起動Fg = Process1.Start
                ' The path is quoted so that a name with spaces reaches the program as one
                ' argument. Each branch sets both Arguments and FileName on the one shared
                ' Process1 before Start, and the handler ends here either way.
                If 起動Fg = False Then MessageBox.Show("[ペイント]が見つかりません。", "通知") : Exit Sub
                Exit Sub
            End If
        End If

        If FilesN.EndsWith("jpg") = True Then
            If MessageBox.Show("JPGファイルをペイントで開きます。" & vbCrLf & FilesN & vbCrLf & "ファイルを開きますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                '開きたいファイル指定
                Process1.StartInfo.Arguments = """" & FilesN & """"
                'アプリケーション名指定
                Process1.StartInfo.FileName = "MSPAINT.EXE"
                起動Fg = Process1.Start
                If 起動Fg = False Then MessageBox.Show("[ペイント]が見つかりません。", "通知") : Exit Sub
                Exit Sub
            End If
        End If

        If FilesN.EndsWith("pdf") = True Then
            If MessageBox.Show("PDFファイルをAdobe Readerで開きます。" & vbCrLf & FilesN & vbCrLf & "ファイルを開きますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                '開きたいファイル指定
                Process1.StartInfo.Arguments = """" & FilesN & """"
                'アプリケーション名指定
                Process1.StartInfo.FileName = "AcroRd32.exe"
                起動Fg = Process1.Start
                If 起動Fg = False Then MessageBox.Show("[ペイント]が見つかりません。", "通知") : Exit Sub
                Exit Sub
            End If
        End If

        If FilesN.EndsWith("csv") = True Then
            If MessageBox.Show("CSVファイルをエクセルで開きます。" & vbCrLf & FilesN & vbCrLf & "ファイルを開きますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                '開きたいファイル指定
                Process1.StartInfo.Arguments = """" & FilesN & """"
                'アプリケーション名指定
                Process1.StartInfo.FileName = "EXCEL.EXE"
                起動Fg = Process1.Start
                If 起動Fg = False Then MessageBox.Show("[エクセル]が見つかりません。", "通知") : Exit Sub
                Exit Sub
            End If
        End If

        ' Reached for every other ending, or after a Cancel above.
        If MessageBox.Show("ファイルをＷｏｒｄで開きます。" & vbCrLf & FilesN & vbCrLf & "ファイルを開きますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            ファイル起動Fg = Module2_Sub.ファイル起動(FilesN)
            '開きたいファイル指定
            If ファイル起動Fg = False Then
                ' Runs only when Module2_Sub.ファイル起動 returns False; winword.exe is then started
                ' directly with the quoted path.
                Process1.StartInfo.Arguments = """" & FilesN & """"
                'アプリケーション名指定
                Process1.StartInfo.FileName = "winword.exe"
                起動Fg = Process1.Start
                If 起動Fg = False Then MessageBox.Show("Wordが見つかりません。", "通知") : Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lists only the files directly inside the print folder, as full paths, in the order
    ''' Directory.GetFiles returns them, which is not guaranteed to be sorted.
    ''' </summary>
    Private Sub ファイルリスト()
        Dim New_Dir As String = パス変換("C:\Loupe2015\MyData\Print")
        ' A missing folder is created after a notice, so the GetFiles call below has a folder to
        ' read.
        If Not System.IO.Directory.Exists(New_Dir) Then
            MessageBox.Show(New_Dir & vbLf & "フォルダが見つかりません。" & vbLf & "フォルダーを作成します。", "通知")
            System.IO.Directory.CreateDirectory(パス変換("C:\Loupe2015\MyData\Print"))
        End If

        ' Clearing first keeps each refresh from stacking copies of the earlier list.
        ListBox1.Items.Clear()
        Dim Files() As String
        Files = System.IO.Directory.GetFiles(New_Dir)          'サブディレクトリを含まない

        For i As Integer = 0 To Files.Length - 1 'ファイル一覧を表示する。
            ListBox1.Items.Add(Files(i))
        Next i
    End Sub

End Class
