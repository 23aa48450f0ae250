Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text

''' <summary>
''' Saves and loads the whole work state as tagged text lines, [tag]value, one value a line, in
''' UTF-8. Inside a value, \ is written as \\, a carriage return as \r and a line feed as \n.
''' </summary>
Public Module Module2_Sub
    ''' <summary>The work file, written at every save and read back by the continued start.</summary>
    Private Const 作業ファイル As String = "C:\Loupe2015\Work\作業データ.txt"
    ''' <summary>A copy goes here when 保存Fg is set; 読込起動 lists this folder.</summary>
    Private Const 保存フォルダ As String = "C:\Loupe2015\Work\SaveData\"
    ''' <summary>The previous work file goes here when a save overwrites it; 復活 lists this folder.</summary>
    Private Const 復帰フォルダ As String = "C:\Loupe2015\Work\BackUp\Lost\"
    Private ReadOnly 不変 As CultureInfo = CultureInfo.InvariantCulture
    ''' <summary>Set while saving; 状態 then writes every value.</summary>
    Private 書込 As StreamWriter
    ''' <summary>Set while loading; 状態 then sets every value from it, "" or 0 where a tag is missing.</summary>
    Private 読込値 As Dictionary(Of String, String)

    ''' <summary>
    ''' Writes the work file, keeping the one it overwrites in BackUp\Lost, and a copy named by
    ''' the date and time in SaveData when 保存Fg is set. Asks nothing; 保存Fg is reset.
    ''' </summary>
    Public Sub データ保存()
        Dim 作業 As String = パス変換(作業ファイル)
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(作業))
            If File.Exists(作業) Then
                Directory.CreateDirectory(パス変換(復帰フォルダ))
                File.Copy(作業, パス変換(復帰フォルダ & "作業データ_" & File.GetLastWriteTime(作業).ToString("yyyy-MM-dd_HHmmss", 不変) & ".txt"), True)
            End If
            書込 = New StreamWriter(作業, False, New UTF8Encoding(False))
            Try
                状態()
            Finally
                書込.Close()
                書込 = Nothing
            End Try
            If 保存Fg Then
                Directory.CreateDirectory(パス変換(保存フォルダ))
                File.Copy(作業, パス変換(保存フォルダ & "保存データ_" & Now.ToString("yyyy-MM-dd_HHmmss", 不変) & ".txt"), True)
            End If
        Catch ex As Exception
            MessageBox.Show("データの保存に失敗しました。" & vbLf & ex.Message, "通知")
        End Try
        保存Fg = False
    End Sub

    ''' <summary>
    ''' Reads back 復帰ファイル from SaveData when 読込Fg is set, from BackUp\Lost when 復帰モード is
    ''' set, else the work file. A missing file leaves the state as it is with a notice. Both flags
    ''' are reset.
    ''' </summary>
    Public Sub データ読込()
        Dim ファイル As String = 作業ファイル
        If 読込Fg Then
            ファイル = 保存フォルダ & 復帰ファイル
        ElseIf 復帰モード Then
            ファイル = 復帰フォルダ & 復帰ファイル
        End If
        読込Fg = False
        復帰モード = False
        ファイル = パス変換(ファイル)
        If Not File.Exists(ファイル) Then
            MessageBox.Show("読み込むデータがありません。" & vbLf & ファイル, "通知")
            Exit Sub
        End If
        読込値 = New Dictionary(Of String, String)
        For Each 行 As String In File.ReadAllLines(ファイル, Encoding.UTF8)
            Dim k As Integer = 行.IndexOf("]")
            If 行.StartsWith("[") AndAlso k > 0 Then 読込値(行.Substring(1, k - 1)) = 復号(行.Substring(k + 1))
        Next
        Try
            状態()
        Finally
            読込値 = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Opens the document at path with the program the system gives it and returns True, or
    ''' returns False when it could not (no such file, or nothing here opens documents).
    ''' </summary>
    Public Function ファイル起動(ByVal path As String) As Boolean
        Try
            Process.Start(path)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the text of a RichTextBox as RTF: each non-ASCII character as \uN? (N its signed
    ''' 16-bit code), a line break as \par, a tab as \tab, and \, { and } escaped. Mono's
    ''' RichTextBox.SaveFile writes a non-ASCII character as \' and four hex digits, which no RTF
    ''' reader takes.
    ''' </summary>
    Public Sub RTF保存(ByVal 文書 As RichTextBox, ByVal path As String)
        Dim b As New StringBuilder("{\rtf1\ansi ")
        For Each c As Char In 文書.Text
            Dim n As Integer = AscW(c)
            If c = "\"c OrElse c = "{"c OrElse c = "}"c Then
                b.Append("\" & c)
            ElseIf c = vbLf Then
                b.Append("\par" & vbCrLf)
            ElseIf c = vbTab Then
                b.Append("\tab ")
            ElseIf n > 127 Then
                b.Append("\u" & If(n > 32767, n - 65536, n) & "?")
            ElseIf c <> vbCr Then
                b.Append(c)
            End If
        Next
        File.WriteAllText(path, b.Append("}").ToString(), Encoding.ASCII)
    End Sub

    ''' <summary>
    ''' Prints one page through 描画, the view's own page routine, drawn on a white bitmap of the
    ''' page at 200 dpi with the same bounds and settings, and then the bitmap onto the paper.
    ''' Mono's libgdiplus draws text on a printer page as if one unit were a point, while the page
    ''' is laid out in hundredths of an inch; on a bitmap the page comes out as the preview shows it.
    ''' </summary>
    Public Sub 画像経由印刷(ByVal sender As Object, ByVal e As PrintPageEventArgs, ByVal 描画 As PrintPageEventHandler)
        Using 頁 As New Bitmap(e.PageBounds.Width * 2, e.PageBounds.Height * 2), g As Graphics = Graphics.FromImage(頁)
            g.Clear(Color.White)
            g.ScaleTransform(2, 2)
            Dim 頁e As New PrintPageEventArgs(g, e.MarginBounds, e.PageBounds, e.PageSettings)
            描画(sender, 頁e)
            e.Graphics.DrawImage(頁, e.PageBounds)
            e.HasMorePages = 頁e.HasMorePages
        End Using
    End Sub

    ''' <summary>
    ''' Turns a path written as C:\Loupe2015\... into this machine's path: unchanged on Windows;
    ''' elsewhere the part after C:\ goes under the user's home folder, with \ as the separator.
    ''' </summary>
    Public Function パス変換(ByVal path As String) As String
        If System.IO.Path.DirectorySeparatorChar = "\"c OrElse Not path.StartsWith("C:\") Then
            Return path
        End If
        Return System.IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), path.Substring(3).Replace("\"c, System.IO.Path.DirectorySeparatorChar))
    End Function

    ''' <summary>
    ''' Walks every saved global once, writing it while saving and setting it while loading. The
    ''' session flags (起動mode, ProJ, 保存フォーム, 印刷mode, 保存モード, 復帰モード, 復帰ファイル, 保存Fg,
    ''' 読込Fg) are not saved.
    ''' </summary>
    Private Sub 状態()
        項目("記載者st", 記載者st) : 項目("Mailst", Mailst) : 項目("所属st", 所属st) : 項目("法人名", 法人名)
        項目("何の為にst", 何の為にst) : 項目("ミッションst", ミッションst) : 項目("ビジョンst", ビジョンst)
        項目("感想stF4", 感想stF4) : 項目("評価点F4", 評価点F4)
        項目("定款の目的st", 定款の目的st) : 項目("活動の種類st", 活動の種類st) : 項目("事業概要st", 事業概要st)
        項目("感想stF5", 感想stF5) : 項目("評価点F5", 評価点F5)
        項目("総会権能st", 総会権能st) : 項目("理事会権能st", 理事会権能st)
        項目("感想stF6", 感想stF6) : 項目("評価点F6", 評価点F6)
        項目("内部規定st", 内部規定st) : 項目("感想stF7", 感想stF7) : 項目("評価点F7", 評価点F7)
        項目("感想stF8", 感想stF8) : 項目("評価点F8", 評価点F8) : 項目("組織評価点", 組織評価点)
        項目("感想stF9", 感想stF9) : 項目("評価点F9", 評価点F9) : 項目("NOP法人評価点", NOP法人評価点)
        項目("スタッフ強み", スタッフ強み) : 項目("スタッフ活", スタッフ活)
        項目("内部強み", 内部強み) : 項目("内部強活", 内部強活) : 項目("内部弱み", 内部弱み) : 項目("内部弱改善", 内部弱改善)
        項目("外部強み", 外部強み) : 項目("外部強活", 外部強活) : 項目("外部弱み", 外部弱み) : 項目("外部弱改善", 外部弱改善)
        項目("感想stF10", 感想stF10) : 項目("評価点F10", 評価点F10)
        項目("感想stF11", 感想stF11) : 項目("評価点F11", 評価点F11)
        項目("感想stF12", 感想stF12) : 項目("評価点F12", 評価点F12)
        項目("事業方針", 事業方針) : 項目("感想stF13", 感想stF13) : 項目("評価点F13", 評価点F13)
        項目("内部評価", 内部評価) : 項目("外部評価", 外部評価) : 項目("感想stF14", 感想stF14) : 項目("評価点F14", 評価点F14)
        項目("会計監査値", 会計監査値) : 項目("業務監査値", 業務監査値) : 項目("KaikeiCheck", KaikeiCheck) : 項目("GyoumuCheck", GyoumuCheck)
        項目("感想stF15", 感想stF15) : 項目("評価点F15", 評価点F15)
        項目("管理部門収益", 管理部門収益) : 項目("管理部門費用人件費", 管理部門費用人件費) : 項目("管理部門費用その他経費", 管理部門費用その他経費)

        項目("事業リストst", 事業リストst) : 項目("事業内容", 事業内容) : 項目("その他の事業名", その他の事業名)
        項目("CheckItem", CheckItem) : 項目("NPOCheckItem", NPOCheckItem) : 項目("ボタン", ボタン) : 項目("KansaCheck", KansaCheck)
        項目("費用合計", 費用合計) : 項目("収益合計", 収益合計) : 項目("P利益", P利益)
        項目("事業費用", 事業費用) : 項目("事業収益", 事業収益) : 項目("事業利益", 事業利益) : 項目("J利益", J利益)
        項目("実施予定", 実施予定) : 項目("実施場所", 実施場所) : 項目("従事者数", 従事者数)
        項目("受益者範囲", 受益者範囲) : 項目("受益者人数", 受益者人数) : 項目("事業予算", 事業予算)
        項目("収益科目", 収益科目) : 項目("費用科目", 費用科目) : 項目("管理部門収益科目", 管理部門収益科目)
        項目("管理部門費用科目人件費", 管理部門費用科目人件費) : 項目("管理部門費用科目その他経費", 管理部門費用科目その他経費)

        For i As Integer = 0 To UBound(PJlist)
            Dim p As String = "PJlist(" & i & ")."
            Dim 名 As String = CStr(PJlist(i).プロジェクト名)
            項目(p & "プロジェクト名", 名)
            If 読込値 IsNot Nothing Then PJlist(i).プロジェクト名 = 名
            項目(p & "プロジェクト内容", PJlist(i).プロジェクト内容) : 項目(p & "直接効果", PJlist(i).直接効果)
            項目(p & "短期成果", PJlist(i).短期成果) : 項目(p & "中期成果", PJlist(i).中期成果) : 項目(p & "長期成果", PJlist(i).長期成果)
        Next
        For i As Integer = 0 To UBound(BMlist)
            Dim p As String = "BMlist(" & i & ")."
            項目(p & "工夫", BMlist(i).工夫) : 項目(p & "提供者", BMlist(i).提供者) : 項目(p & "受益者", BMlist(i).受益者)
            項目(p & "資源", BMlist(i).資源) : 項目(p & "魅力", BMlist(i).魅力) : 項目(p & "ライフスタイル", BMlist(i).ライフスタイル)
            項目(p & "サービス", BMlist(i).サービス) : 項目(p & "協働", BMlist(i).協働)
        Next
        For i As Integer = 0 To UBound(P費用list, 1)
            For j As Integer = 0 To UBound(P費用list, 2)
                Dim p As String = "P費用list(" & i & "," & j & ")."
                項目(p & "科目", P費用list(i, j).科目) : 項目(p & "項目", P費用list(i, j).項目)
                項目(p & "回数", P費用list(i, j).回数) : 項目(p & "単価", P費用list(i, j).単価) : 項目(p & "費用", P費用list(i, j).費用)
                p = "P収益list(" & i & "," & j & ")."
                項目(p & "科目", P収益list(i, j).科目) : 項目(p & "項目", P収益list(i, j).項目)
                項目(p & "回数", P収益list(i, j).回数) : 項目(p & "単価", P収益list(i, j).単価) : 項目(p & "収益", P収益list(i, j).収益)
            Next
        Next
        For i As Integer = 0 To UBound(管理部門)
            Dim p As String = "管理部門(" & i & ")."
            項目(p & "科目", 管理部門(i).科目) : 項目(p & "金額", 管理部門(i).金額) : 項目(p & "色", 管理部門(i).色)
        Next
    End Sub

    ''' <summary>Writes a text that is not empty, or sets it from the file ("" when missing).</summary>
    Private Sub 項目(ByVal 名 As String, ByRef v As String)
        If 読込値 Is Nothing Then
            If v <> "" Then 書込.WriteLine("[" & 名 & "]" & v.Replace("\", "\\").Replace(vbCr, "\r").Replace(vbLf, "\n"))
        ElseIf Not 読込値.TryGetValue(名, v) Then
            v = ""
        End If
    End Sub

    Private Sub 項目(ByVal 名 As String, ByRef v As Integer)
        Dim s As String = If(v = 0, "", v.ToString(不変))
        項目(名, s)
        v = If(s = "", 0, Integer.Parse(s, 不変))
    End Sub

    Private Sub 項目(ByVal 名 As String, ByRef v As Long)
        Dim s As String = If(v = 0, "", v.ToString(不変))
        項目(名, s)
        v = If(s = "", 0, Long.Parse(s, 不変))
    End Sub

    Private Sub 項目(ByVal 名 As String, ByRef v As Double)
        Dim s As String = If(v = 0, "", v.ToString("R", 不変))
        項目(名, s)
        v = If(s = "", 0, Double.Parse(s, 不変))
    End Sub

    Private Sub 項目(ByVal 名 As String, ByRef v As Boolean)
        Dim s As String = If(v, "True", "")
        項目(名, s)
        v = (s = "True")
    End Sub

    Private Sub 項目(ByVal 名 As String, ByRef v As Color)
        Dim s As String = ColorTranslator.ToHtml(v)
        項目(名, s)
        v = ColorTranslator.FromHtml(s)
    End Sub

    ''' <summary>Each entry of an array as 名(index).</summary>
    Private Sub 項目(ByVal 名 As String, ByVal a As String())
        For i As Integer = 0 To UBound(a)
            項目(名 & "(" & i & ")", a(i))
        Next
    End Sub

    Private Sub 項目(ByVal 名 As String, ByVal a As Boolean())
        For i As Integer = 0 To UBound(a)
            項目(名 & "(" & i & ")", a(i))
        Next
    End Sub

    Private Sub 項目(ByVal 名 As String, ByVal a As Double())
        For i As Integer = 0 To UBound(a)
            項目(名 & "(" & i & ")", a(i))
        Next
    End Sub

    ''' <summary>Undoes the escapes: \\ to \, \r to a carriage return, \n to a line feed.</summary>
    Private Function 復号(ByVal s As String) As String
        Dim b As New StringBuilder
        Dim i As Integer = 0
        While i < s.Length
            If s(i) = "\"c AndAlso i + 1 < s.Length Then
                i += 1
                b.Append(If(s(i) = "n"c, vbLf, If(s(i) = "r"c, vbCr, s(i).ToString())))
            Else
                b.Append(s(i))
            End If
            i += 1
        End While
        Return b.ToString()
    End Function
End Module
