' Start-up cover form: on load it refreshes a working copy of the data folder, then its buttons
' and a form click set the shared 起動mode value and open Form2_目次. A toggled panel lists the files
' in a fixed backup folder so one can be picked, and its name is stored in 復帰ファイル with 復帰モード set.
' The exit path saves data once, guarded by 保存モード, before asking to quit.
Imports System.IO


Public Class Form1_表紙
    ''' <summary>
    ''' Folder whose files fill the restore list; Button16 creates it when missing and Button5
    ''' deletes it whole, so it may not exist between those calls.
    ''' </summary>
    Dim 保存場所 As String = パス変換("C:\Loupe2015\Work\BackUp\Lost")

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        保存モード = False
        復帰ファイル = ""
        '==========================================================================
        FormBorderStyle = FormBorderStyle.None    ' ボーダー無し
        '==========================================================================
        '   保存フォルダーがない場合、作成する
        '==========================================================================
        Try
            ' Both base folders are created first so the copy below always has a source, even if
            ' it is empty.
            If Not System.IO.Directory.Exists(パス変換("C:\Loupe2015")) Then
                'フォルダ作成
                System.IO.Directory.CreateDirectory(パス変換("C:\Loupe2015"))
            End If
            If Not System.IO.Directory.Exists(パス変換("C:\Loupe2015\LoupeData")) Then
                'フォルダ作成
                System.IO.Directory.CreateDirectory(パス変換("C:\Loupe2015\LoupeData"))
            End If
            ' Any old working copy is deleted first so the copy below starts from the current
            ' LoupeData contents rather than merging into stale files.
            If System.IO.Directory.Exists(パス変換("C:\Loupe2015\Work\LoupeData")) Then
                'フォルダ削除
                System.IO.Directory.Delete(パス変換("C:\Loupe2015\Work\LoupeData"), True)
            End If
            Me.Cursor = Cursors.WaitCursor
            ' AllDialogs shows the standard progress and error dialogs, and DoNothing makes a user
            ' cancel return quietly instead of throwing.
            My.Computer.FileSystem.CopyDirectory(パス変換("C:\Loupe2015\LoupeData"), パス変換("C:\Loupe2015\Work\LoupeData"), _
                FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Any failure in the folder setup shows the message, and End then terminates the whole
            ' application.
            System.Windows.Forms.MessageBox.Show(ex.Message)
            End
        End Try

    End Sub


    '==========================================================================
    '     起動
    '==========================================================================
    Private Sub Form1_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick

        ' When 起動mode is 55 a click on the form does nothing. Otherwise Yes continues in mode 2
        ' with Form2 on top, No runs the exit path, and Cancel leaves everything unchanged.
        If 起動mode <> 55 Then
            Dim result As DialogResult = MessageBox.Show("継続起動しますか？", _
                                                      "質問", _
                                                      MessageBoxButtons.YesNoCancel, _
                                                      MessageBoxIcon.Exclamation, _
                                                      MessageBoxDefaultButton.Button2)
            If result = DialogResult.Yes Then
                起動mode = 2
                Form2_目次.TopMost = True
                Form2_目次.Show()
            ElseIf result = DialogResult.No Then
                終了()

            ElseIf result = DialogResult.Cancel Then
                Exit Sub
            End If

        End If


    End Sub
    '==========================================================================
    '     起動ボタン
    '==========================================================================
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If 起動mode <> 55 Then
            起動mode = 1            ' デフォルト起動
            Form2_目次.Show()
        End If
    End Sub


    '==========================================================================
    '     終了ボタン
    '==========================================================================
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        終了()
    End Sub
    Private Sub 終了()
        Dim Result As DialogResult
        起動mode = 0                ' 終了

        ' 保存モード is set before データ保存 runs and is reset only in Form1_Load, so repeated exit
        ' attempts save only the first time.
        If 保存モード = False Then
            保存モード = True
            データ保存()
        End If
        Result = MessageBox.Show("終了します。 よろしいですか？" + vbLf + _
                    "保存しないで終了するとデータは復帰できません。", _
                    "確認", _
                    MessageBoxButtons.OKCancel)
        ' On Cancel the form stays open and 起動mode stays 0 until another start button sets it
        ' again.
        If Result = DialogResult.OK Then
            Application.Exit()
        Else
            MessageBox.Show("継続使用する場合は「継続起動」のボタンをクリックしてください。" + vbLf + _
                            "新規での使用の場合は「新規起動」のボタンをクリックしてください。" + vbLf + _
                            "保存データで使用する場合は「読込起動」のボタンをクリックしてください。", "通告")
        End If
    End Sub


    '==========================================================================
    '     再開ボタン
    '==========================================================================
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        起動mode = 2            ' 再開
        Form2_目次.Show()
    End Sub

    '==========================================================================
    '     データ読込ボタン
    '==========================================================================
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If 起動mode <> 55 Then
            起動mode = 3            ' 読込起動
            Form2_目次.Show()
        End If
    End Sub

    '==========================================================================
    '     復帰ボタン
    '==========================================================================
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' The panel is a toggle driven by 起動mode, not by visibility. If Button3 has already set
        ' mode 2, the next click hides the panel instead of showing it.
        If 起動mode = 2 Then
            ListView1.Visible = False
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            TextBox1.Visible = False
            起動mode = 0
        Else
            起動mode = 2
            ListView1.Visible = True
            Button5.Visible = True
            Button6.Visible = True
            Button7.Visible = True
            TextBox1.Visible = True
            ' リスト列設定
            ListView1.Clear()                   ' リストを全消去
            ListView1.View = View.Details
            ListView1.Columns.Add("ファイル名", 250)
            ListView1.Columns.Add("ファイルサイズ", 120, HorizontalAlignment.Right)
            ListView1.Columns.Add("更新日時", 250)
            ListView1.Items.Clear()

            If Not System.IO.Directory.Exists(保存場所) Then
                'フォルダ作成
                System.IO.Directory.CreateDirectory(保存場所)
            End If
            Dim di As New DirectoryInfo(保存場所) ' ← フォルダパス を指定
            Dim files As FileInfo() = di.GetFiles     ' ファイル検索
            Dim fi As FileInfo

            ' One row per file directly in the folder, with the size in bytes and the last write
            ' time. Subfolders are not listed.
            For Each fi In files
                'リストに項目を追加
                Dim lvi As New ListViewItem(fi.Name)
                lvi.SubItems.Add(fi.Length.ToString())
                lvi.SubItems.Add(fi.LastWriteTime)
                ListView1.Items.Add(lvi)
            Next

        End If
    End Sub


    '==========================================================================
    '     削除ボタン
    '==========================================================================
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Dim Result As DialogResult = _
        MessageBox.Show("フォルダ内のデータを全て削除します。" + vbLf + "フォルダー：" + 保存場所, "通知", MessageBoxButtons.OKCancel)

        If Result = Windows.Forms.DialogResult.OK Then
            ListView1.Items.Clear()
            ' The folder itself is removed together with its contents. The next Button16 opening
            ' recreates it empty.
            If System.IO.Directory.Exists(保存場所) Then System.IO.Directory.Delete(保存場所, True)
            Beep()
        End If

    End Sub

    '==========================================================================
    '     選択ボタン
    '==========================================================================
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ' With several rows selected, only the last one's text is kept. With none selected,
        ' TextBox1 keeps its earlier text, and 復帰モード is still set to True below.
        For Each item In Me.ListView1.SelectedItems
            TextBox1.Text = item.ToString
        Next

        '復帰ファイルをセット
        復帰モード = True

        復帰ファイル = TextBox1.Text.Replace("ListViewItem", " ")
        復帰ファイル = 復帰ファイル.Replace("{", " ")
        復帰ファイル = 復帰ファイル.Replace("}", " ")
        復帰ファイル = 復帰ファイル.Replace(":", " ")
        復帰ファイル = 復帰ファイル.Trim

        TextBox1.Text = 復帰ファイル

    End Sub

    ''' <summary>
    ''' Hides the restore panel and opens Form2_目次 without changing 起動mode, so the mode set when the
    ''' panel opened still applies.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ListView1.Visible = False
        TextBox1.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False

        Form2_目次.Show()

    End Sub

End Class
