' Runs a six-column sheet of cost items in DataGridView1: item, amount, total, note, a hidden
' row-colour name and a hidden formula. Files are read and written as tagged text, six lines per
' row. Formulas are built by clicking cells while formula mode is on, stored in column 5, and
' worked out again by 合計計算 whenever a cell is entered outside that mode. Many handlers first call
' セル表示, which calls get_xy, so that x, y, 現在の列, 現在の行 and row_ct reflect the current cell before
' they are used. Buttons move around the sheet, insert and delete rows, colour rows, cut and
' restore a cell, add up or subtract selected cells, and copy rows into 管理部門 before opening
' another form.
Imports System.IO         ' using IO
Imports System.Text

Public Class Form21_管理部門
    Dim filename As String = ""
    ''' <summary>
    ''' Holds one row's six tagged fields while a file is read; it is not cleared between rows, so a
    ''' tag missing from a group keeps the previous row's value.
    ''' </summary>
    Dim rowStr(5) As String

    Dim x As Integer     '  現在の列インデックス
    Dim y As Integer     '　現在の行インデックス
    Dim row_ct As Integer ' 現在の総行数
    Dim clm_ct As Integer ' 現在の総列数
    ''' <summary>
    ''' Holds the grid's row count (not a digit count), shown in Label5 and kept in step by the
    ''' insert and delete buttons; 行色表示 loops over this many rows.
    ''' </summary>
    Dim 桁数 As Integer

    Dim defaultCellStyle As System.Windows.Forms.DataGridViewCellStyle
    Dim mouseCellStyle As System.Windows.Forms.DataGridViewCellStyle

    Dim 列タイトル As String     ' 現在のマウス位置の列のタイトル
    Dim 総行数 As Integer ' 行数
    Dim 総列数 As Integer ' 桁数
    Dim ファイル名 As String     ' 保存した名前
    Dim セルの内容 As String
    Dim 計算式 As String
    Dim 列表示 As String
    Dim 現在の列 As Integer
    Dim 現在の行 As Integer
    ''' <summary>
    ''' True between Button14 and the Enter key; while set, cell clicks append references to 計算式
    ''' instead of showing the cell's contents, and DataError messages are suppressed.
    ''' </summary>
    Dim 計算mode As Boolean = False
    Dim 合計欄 As String
    ''' <summary>
    ''' Row of the cell being totalled; formula mode uses it to choose which row's column 5 gets the
    ''' formula, and the ＋ and － buttons use it with 合計欄列 as the target cell.
    ''' </summary>
    Dim 合計欄行 As Integer
    Dim 合計欄列 As Integer
    Dim 列番号 As Integer
    Dim 行番号 As Integer
    ''' <summary>
    ''' Value taken from the last cell cleared with a left click on Button15, written back by a
    ''' right click.
    ''' </summary>
    Dim 削除データ As String
    ''' <summary>
    ''' Toggle state for showing the formula column; 加算fg and 減算fg below mark that the ＋ or － button
    ''' is waiting for its second press.
    ''' </summary>
    Dim 計算式表示fg As Boolean = False
    Dim 加算fg As Boolean = False
    Dim 減算fg As Boolean = False

    ' マウス位置のセル内容を表示
    Private Sub セル表示()
        ' Letters are produced only for columns 0 to 5; any other index leaves 列表示 as it was.
        get_xy()
        If 現在の列 = 0 Then
            列表示 = "A"
        ElseIf 現在の列 = 1 Then
            列表示 = "B"
        ElseIf 現在の列 = 2 Then
            列表示 = "C"
        ElseIf 現在の列 = 3 Then
            列表示 = "D"
        ElseIf 現在の列 = 4 Then
            列表示 = "E"
        ElseIf 現在の列 = 5 Then
            列表示 = "F"
        End If
        列番号 = 現在の列
        ' The label joins the letter with the zero-based row index, the same number RowPostPaint
        ' draws in the row header, so C3 means column 2 of the row headed 3.
        TextBox1.Text = "    " & 列表示 & 現在の行.ToString
        ' In formula mode TextBox2 shows the formula being built, so the cell's contents must not
        ' overwrite it.
        If 計算mode = False Then
            TextBox2.Text = "  " & セルの内容
        End If
    End Sub

    ''' <summary>
    ''' When formula mode is on, each click appends the clicked cell as a bracketed reference, e.g.
    ''' "[C3]=" becomes "[C3]=[B1]" after a click on column 1, row 1.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        セル表示()

        ' 計算式モードの計算
        If 計算mode = True Then
            計算式 = 計算式 & "[" & 列表示 & 現在の行.ToString & "]"
            ' Focus goes back to the text box with the caret at the end, so the next + or - key
            ' adds to the formula.
            TextBox2.Text = 計算式
            TextBox2.Focus()
            TextBox2.SelectionStart = TextBox2.TextLength
        End If
    End Sub

    ''' <summary>
    ''' Only the numeric keypad's Add and Subtract keys are recognised; the key is not suppressed,
    ''' so the character also reaches the text box, and 計算式 takes the box's text plus the operator.
    ''' </summary>
    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        ' キー入力状態表示
        If 計算mode = True Then
            ' KeyData includes modifiers, so a shifted or Ctrl key never matches here.
            If e.KeyData = Keys.Add Then
                計算式 = TextBox2.Text & "+"
            ElseIf e.KeyData = Keys.Subtract Then
                計算式 = TextBox2.Text & "-"
            ElseIf e.KeyData = Keys.Enter Then       ' エンターキーで式を確定
                ' The formula always goes into column 5 of the row chosen with Button14, whatever
                ' column was current then; the cell it fills is named by its first reference, not
                ' by this row.
                DataGridView1(5, 合計欄行).Value = 計算式
                DataGridView1.Focus()
                計算mode = False
                Beep()
                合計計算()
                セル表示()
                TextBox2.Text = "  " & セルの内容

            End If
        End If
    End Sub

    ''' <summary>
    ''' Recalculates every row that holds a formula, from top to bottom, so a formula that reads
    ''' another formula's result sees the value from this pass only if that row comes first.
    ''' </summary>
    Private Sub 合計計算()
        Try
            Dim i As Integer
            For i = 0 To DataGridView1.RowCount - 1
                ' Unset and empty formula cells compare equal to an empty string here, so they are
                ' skipped.
                If DataGridView1(5, i).Value <> String.Empty Then
                    計算(i)
                End If
            Next i
        Catch ex As Exception
            MessageBox.Show("合計計算" & vbLf & ex.Message)
        End Try
        get_xy()
    End Sub

    ''' <summary>
    ''' Works out the formula in column 5 of row Kyo. Example: "[C3]=[B1]+[B2]-[B4]" becomes
    ''' "[C3]+[B1]+[B2]-[B4]", cell (2,3) is set to 0, then B1 and B2 are added and B4 subtracted.
    ''' The first reference is always the target; every later one is applied with the single
    ''' character just before its "[".
    ''' </summary>
    Private Sub 計算(ByVal Kyo As Integer)
        Dim kansuu As String = ""
        Dim posA As Integer = 0
        Dim posAttop As Integer = 0
        Dim konaikabun As String = ""
        Dim kabunInt As Integer = 0
        Dim posStart As Integer = -1
        Dim posEnd As Integer = -1
        Dim startpos As Integer = 0
        Dim endpos As Integer = 0
        Dim カンマcount As Integer = 0
        Dim kigou As String = ""


        Try
            ' Turning "=" into "+" lets the second reference be read like any other, with "+" as
            ' its sign.
            kansuu = DataGridView1(5, Kyo).Value.Replace("=", "+")


            While True
                ' "[" and "]" are searched for separately, each from just past its previous hit,
                ' so references are paired in order; the loop ends, and the method returns, when
                ' either runs out.
                posStart = kansuu.IndexOf("[", posStart + 1)
                If posStart = -1 Then Return
                startpos = posStart
                posEnd = kansuu.IndexOf("]", posEnd + 1)
                If posEnd = -1 Then Return
                endpos = posEnd
                konaikabun = kansuu.Substring(startpos + 1, posEnd - startpos - 1)
                カンマcount += 1
                ' kigou stays as it was when no sign precedes the bracket, so a reference written
                ' without an operator repeats the previous one's sign.
                If startpos - 1 > 0 Then kigou = kansuu.Substring(startpos - 1, 1)
                列番号変換(konaikabun)
                ' The first reference fixes the target cell and resets it to 0 before any terms
                ' are added.
                If カンマcount = 1 Then ' [A1]
                    posA = 列番号
                    posAttop = 行番号
                    DataGridView1(posA, posAttop).Value = 0
                Else
                    ' A term that is empty or not a whole number leaves kabunInt unchanged from
                    ' the previous term, as TryParse sets it to 0 on failure.
                    Integer.TryParse(DataGridView1(列番号, 行番号).Value, kabunInt)
                    If kigou = "+" Then
                        DataGridView1(posA, posAttop).Value += kabunInt
                    ElseIf kigou = "-" Then
                        DataGridView1(posA, posAttop).Value -= kabunInt
                    End If
                End If
            End While
        Catch ex As Exception
            MessageBox.Show("合計計算 [計算]" & vbLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts formula mode at the current cell: the formula opens with that cell's reference and
    ''' "=", and its row becomes the one whose column 5 will hold the formula.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        計算mode = True
        セル表示()
        TextBox2.Focus()
        計算式 = "[" & 列表示 & 現在の行.ToString & "]="
        合計欄 = 列表示 & 現在の行.ToString
        合計欄行 = 現在の行
        ' Focus was moved to TextBox2 above; the caret is put at the end so clicks and keys extend
        ' the text.
        TextBox2.Text = 計算式
        TextBox2.SelectionStart = TextBox2.TextLength

    End Sub

    ''' <summary>
    ''' Converts a reference such as "F12" into column 5 and row 12 and leaves the result in the
    ''' shared fields 列番号 and 行番号, which 計算 reads straight after the call.
    ''' </summary>
    Private Sub 列番号変換(ByVal セル番号 As String)  ' セル番号をセル列インデックスに変換
        Dim 桁数 As Integer = 0
        Try
            ' Only A to F are mapped; another letter leaves 列番号 unchanged from the previous call,
            ' while the row digits are still parsed, and a bad row shows the exception's message.
            If セル番号.Substring(0, 1) = "A" Then
                列番号 = 0
            ElseIf セル番号.Substring(0, 1) = "B" Then
                列番号 = 1
            ElseIf セル番号.Substring(0, 1) = "C" Then
                列番号 = 2
            ElseIf セル番号.Substring(0, 1) = "D" Then
                列番号 = 3
            ElseIf セル番号.Substring(0, 1) = "E" Then
                列番号 = 4
            ElseIf セル番号.Substring(0, 1) = "F" Then
                列番号 = 5
            End If
            桁数 = セル番号.Length
            行番号 = Integer.Parse(セル番号.Substring(1, 桁数 - 1))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every cell entered outside formula mode triggers a full recalculation, so results follow
    ''' edits once the user moves on.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        セル表示()
        If 計算mode = False Then
            TextBox2.Text = "  " & セルの内容
            合計計算()
        End If

    End Sub

    ''' <summary>
    ''' Columns 1 and 2 are typed Integer, so text typed there raises this event; during formula
    ''' mode the message is not shown.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If 計算mode = False Then
            MessageBox.Show("入力エラー" & vbLf & "文字を入力するとエラーになります。" & vbLf & "値が０でしたら「0」を入力してください。")
        End If
    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
    End Sub

    Private Sub DataGridView1_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
    End Sub

    ''' <summary>
    ''' Header cells give index -1 and are skipped, so only data cells get the hover style.
    ''' </summary>
    Private Sub DataGridView1_CellMouseEnter(
sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter
        ' And evaluates both sides; it is harmless here because both sides are plain comparisons.
        If (e.ColumnIndex >= 0) And
            (e.RowIndex >= 0) Then
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            dgv(e.ColumnIndex, e.RowIndex).Style = Me.mouseCellStyle
        End If
    End Sub

    Private Sub DataGridView1_CellMouseLeave(
        ByVal sender As Object,
        ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellMouseLeave
        If e.ColumnIndex >= 0 And
            e.RowIndex >= 0 Then
            Dim dgv As DataGridView = DirectCast(sender, DataGridView)
            dgv(e.ColumnIndex, e.RowIndex).Style =
            Me.defaultCellStyle
        End If

    End Sub

    ''' <summary>
    ''' Sets up the six columns in code; the column Names match the tags used in the data file, and
    ''' the sheet is padded to 50 rows.
    ''' </summary>
    Private Sub Form21_管理部門_Load(ByVal sender As System.Object,
                ByVal e As System.EventArgs) Handles MyBase.Load
        Me.defaultCellStyle = New _
            System.Windows.Forms.DataGridViewCellStyle()
        Me.mouseCellStyle = New _
            System.Windows.Forms.DataGridViewCellStyle()
        Me.mouseCellStyle.BackColor = Color.Snow
        Me.mouseCellStyle.SelectionBackColor = Color.Yellow


        ' Setting ColumnCount creates the columns, so the property settings that follow act on
        ' existing columns.
        DataGridView1.ColumnCount = 6
        DataGridView1.Columns(0).Width = 200
        DataGridView1.Columns(1).Width = 100
        DataGridView1.Columns(2).Width = 100
        DataGridView1.Columns(3).Width = 100
        DataGridView1.Columns(4).Width = 100
        DataGridView1.Columns(5).Width = 100

        DataGridView1.Columns(0).DefaultCellStyle.Alignment =
             DataGridViewContentAlignment.BottomLeft
        DataGridView1.Columns(0).Resizable =
            DataGridViewTriState.False
        DataGridView1.Columns(0).Frozen = True

        DataGridView1.Columns(1).DefaultCellStyle.Alignment =
             DataGridViewContentAlignment.BottomRight
        ' Columns 1 and 2 hold integers shown with thousands separators, e.g. 1234567 as
        ' 1,234,567.
        DataGridView1.Columns(1).ValueType = GetType(Integer)
        DataGridView1.Columns(1).DefaultCellStyle.Format = "#,0"
        DataGridView1.Columns(1).SortMode =
            DataGridViewColumnSortMode.NotSortable

        DataGridView1.Columns(2).DefaultCellStyle.Alignment =
             DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns(2).ValueType = GetType(Integer)
        DataGridView1.Columns(2).DefaultCellStyle.Format = "#,0"
        DataGridView1.Columns(2).SortMode =
            DataGridViewColumnSortMode.NotSortable

        DataGridView1.Columns(3).DefaultCellStyle.Alignment =
             DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns(3).SortMode =
            DataGridViewColumnSortMode.NotSortable

        DataGridView1.Columns(4).DefaultCellStyle.Alignment =
             DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns(4).SortMode =
            DataGridViewColumnSortMode.NotSortable

        DataGridView1.Columns(5).DefaultCellStyle.Alignment =
             DataGridViewContentAlignment.BottomRight
        DataGridView1.Columns(5).SortMode =
            DataGridViewColumnSortMode.NotSortable

        ' Column 0 is frozen and cannot be resized, so the item name stays visible when scrolling
        ' sideways.
        DataGridView1.Columns(0).HeaderText = "科　　目"
        DataGridView1.Columns(0).Name = "科目"
        DataGridView1.Columns(1).HeaderText = "収益　費用"
        DataGridView1.Columns(1).Name = "金額"
        DataGridView1.Columns(2).HeaderText = "合　　計"
        DataGridView1.Columns(2).Name = "計Ａ"
        DataGridView1.Columns(3).HeaderText = "備　　考"
        DataGridView1.Columns(3).Name = "計Ｂ"
        ' Column 4 keeps a colour name per row and column 5 the formula; both are hidden, and
        ' Button13 shows the formula column.
        DataGridView1.Columns(4).Visible = False
        DataGridView1.Columns(4).HeaderText = "　色"
        DataGridView1.Columns(4).Name = "行色"
        DataGridView1.Columns(5).DefaultCellStyle.Alignment =
             DataGridViewContentAlignment.BottomLeft
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(5).HeaderText = "　計　算　式"
        DataGridView1.Columns(5).Name = "計算"

        Dim cnt As Integer = DataGridView1.Rows.Count()
        ' The grid is only padded; a grid that already has 50 or more rows keeps its count.
        If cnt < 50 Then DataGridView1.RowCount = 50
        桁数 = DataGridView1.RowCount
        Label5.Text = 桁数.ToString

        DataGridView1.Visible = True
        DataGridView1.Focus() '操作したいDataGridView1コントロールにフォーカスを移す
        DataGridView1.CurrentCell = DataGridView1(0, 0)

    End Sub

    ''' <summary>
    ''' Copies the current cell's position, the grid sizes and the cell value into the fields the
    ''' other handlers read; with no current cell the exception message is shown and the fields keep
    ''' their old values.
    ''' </summary>
    Private Sub get_xy()
        Try
            x = DataGridView1.CurrentCell.ColumnIndex ' 現在の列インデックス
            y = DataGridView1.CurrentRow.Index '　現在の行インデックス
            row_ct = DataGridView1.RowCount '行数
            clm_ct = DataGridView1.ColumnCount '桁数
            現在の列 = x
            現在の行 = y
            総行数 = row_ct
            総列数 = clm_ct
            ファイル名 = filename
            列タイトル = DataGridView1.Columns(x).HeaderText
            セルの内容 = DataGridView1.CurrentCell.Value
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies a folder tree recursively. When the destination folder is missing it is created,
    ''' takes the source folder's attributes, and everything below is copied with overwriting, since
    ''' nothing there can be lost.
    ''' </summary>
    Public Shared Sub CopyDirectory(ByVal stSourcePath As String, ByVal stDestPath As String, ByVal bOverwrite As Boolean)
        Dim stFilePath As String
        Dim stSubSourcePath As String
        Dim stSubDestPath As String
        Try
            If System.IO.Directory.Exists(stDestPath) = False Then
                System.IO.Directory.CreateDirectory(stDestPath)
                File.SetAttributes(stDestPath, File.GetAttributes(stSourcePath))
                bOverwrite = True
            End If
            'ファイルをコピー
            If bOverwrite = True Then
                ' Overwrite mode replaces existing files of the same name.
                For Each stFilePath In System.IO.Directory.GetFiles(stSourcePath)
                    Dim stDestFileName As String
                    stDestFileName = System.IO.Path.Combine(stDestPath, System.IO.Path.GetFileName(stFilePath))
                    System.IO.File.Copy(stFilePath, stDestFileName, True)
                Next
            Else
                ' Without overwrite, only files not yet present are copied, so files already in
                ' the destination keep their contents.
                For Each stFilePath In System.IO.Directory.GetFiles(stSourcePath)
                    Dim stDestFileName As String
                    stDestFileName = System.IO.Path.Combine(stDestPath, System.IO.Path.GetFileName(stFilePath))
                    ' コピー先に同じファイル名が存在しない場合だけコピーする
                    If System.IO.File.Exists(stDestFileName) = False Then
                        System.IO.File.Copy(stFilePath, stDestFileName, False)
                    End If
                Next
            End If
            'サブディレクトリをコピー
            For Each stSubSourcePath In System.IO.Directory.GetDirectories(stSourcePath)
                stSubDestPath = System.IO.Path.Combine(stDestPath, System.IO.Path.GetFileName(stSubSourcePath))
                ' 再帰実行 
                CopyDirectory(stSubSourcePath, stSubDestPath, bOverwrite)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Makes sure the work folder exists and, when the data file is missing there, fills it from
    ''' the data folder; it then lets the user pick a file, loads it row by row, pads to 50 rows,
    ''' restores row colours and recalculates.
    ''' </summary>
    Private Sub データ開く()
        Dim 開くファイル名 As String = ""
        Try
            ' Each path goes through パス変換 before use.
            If Not Directory.Exists(パス変換("C:\Loupe2015\LoupeData\Work\Kanrihi")) Then
                Directory.CreateDirectory(パス変換("C:\Loupe2015\Work\Kanrihi"))
            End If
            If Not File.Exists(パス変換("C:\Loupe2015\LoupeData\Data\管理部門.TXT")) Then
                MessageBox.Show("[管理部門.TXT] ファイルが存在しません。")
            ElseIf File.Exists(パス変換("C:\Loupe2015\LoupeData\Data\管理部門.TXT")) Then
                ' The data folder is copied only when the work copy of the data file is missing,
                ' so edits made in the work folder are not overwritten.
                If Not File.Exists(パス変換("C:\Loupe2015\Work\Kanrihi\管理部門.TXT")) Then
                    Dim strPath As String = パス変換("C:\Loupe2015\LoupeData\Data")
                    Dim strArray As String() = Directory.GetFiles(strPath)
                    For Each strFile As String In strArray
                        CopyDirectory(パス変換("C:\Loupe2015\LoupeData\Data\"), パス変換("C:\Loupe2015\Work\Kanrihi\"), True)
                    Next
                End If
            End If
            ' Setting the current directory makes the open dialog start in the work folder.
            Directory.SetCurrentDirectory(パス変換("C:\Loupe2015\Work\Kanrihi"))    '  読込・保存ディレクトリ指定
            OpenFileDialog1.Filter = "テキスト(*.TXT)|*.TXT|すべてのファイル(*.*)|*.*" '拡張子を指定
            OpenFileDialog1.DefaultExt = "TXT" '拡張子を設定
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                開くファイル名 = OpenFileDialog1.FileName
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Dim sr As System.IO.StreamReader
        Try
            ' Encoding.Default is the system's ANSI code page, the same encoding データ保存 writes
            ' with.
            sr = New StreamReader(開くファイル名, System.Text.Encoding.Default)
        Catch ex As Exception
            MessageBox.Show("ファイルオープンエラー: " + ex.Message)
            Exit Sub
        End Try
        Dim st As String
        ' The grid is emptied only after the file has opened, so a failed open leaves the sheet as
        ' it was.
        DataGridView1.Rows.Clear()
        Dim dt As New DataTable
        Try
            ' Each row is six lines tagged in the order written by データ保存; a row is added only when
            ' its [計算] line is read, so the tags must end with [計算].
            Do While Not sr.EndOfStream                         ' ファイルのデータ件数ループ
                st = sr.ReadLine()
                ' Every tag is four characters; a line shorter than four raises an exception and
                ' stops the load with a read error.
                If st.Substring(0, 4) = "[科目]" Then
                    rowStr(0) = st.Substring(4)
                ElseIf st.Substring(0, 4) = "[金額]" Then
                    rowStr(1) = st.Substring(4)
                ElseIf st.Substring(0, 4) = "[計Ａ]" Then
                    rowStr(2) = st.Substring(4)
                ElseIf st.Substring(0, 4) = "[計Ｂ]" Then
                    rowStr(3) = st.Substring(4)
                ElseIf st.Substring(0, 4) = "[行色]" Then
                    rowStr(4) = st.Substring(4)
                ElseIf st.Substring(0, 4) = "[計算]" Then
                    rowStr(5) = st.Substring(4)
                    ' The amounts go in as numbers (an empty one stays empty), so that the Integer
                    ' columns' type and "#,0" format apply to them.
                    DataGridView1.Rows.Add(rowStr(0), If(rowStr(1) = "", Nothing, CObj(CInt(rowStr(1)))), If(rowStr(2) = "", Nothing, CObj(CInt(rowStr(2)))), rowStr(3), rowStr(4), rowStr(5))
                Else
                    ' Any other tag ends the load; rows read so far remain, and the Finally block
                    ' still closes the reader.
                    MessageBox.Show("データファイル形式エラー" & vbLf & 開くファイル名)
                    Exit Sub
                End If
            Loop

        Catch ex As Exception
            MessageBox.Show("ファイル読込エラー: " & ex.Message & vbLf & 開くファイル名)
        Finally
            sr.Close()     ' eofまで読んだら閉じる
        End Try
        ' filename is set even when reading stopped on an error, and Button9 shows it.
        filename = 開くファイル名
        DataGridView1.Refresh()

        Dim cnt As Integer
        cnt = DataGridView1.Rows.Count()
        ' After loading, a short file is padded to 50 rows so there is room to add entries.
        If cnt < 50 Then DataGridView1.RowCount = 50
        桁数 = DataGridView1.RowCount
        Label5.Text = 桁数.ToString
        行色表示()
        合計計算()
    End Sub

    ''' <summary>
    ''' Restores row colours from the names kept in column 4; only "LightGray" and "Aquamarine" are
    ''' recognised, and any other value leaves the row as it is.
    ''' </summary>
    Private Sub 行色表示()
        Try
            For count1 As Integer = 0 To 桁数 - 1
                ' 桁数 must match the row count here, as it bounds the loop over grid rows.
                If DataGridView1(4, count1).Value = "LightGray" Then
                    DataGridView1.Rows(count1).DefaultCellStyle.BackColor = Color.LightGray
                ElseIf DataGridView1(4, count1).Value = "Aquamarine" Then
                    DataGridView1.Rows(count1).DefaultCellStyle.BackColor = Color.Aquamarine
                End If
            Next
        Catch ex As Exception
            MessageBox.Show("背景色指定エラー：　" + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes rows 0 to RowCount-2 as six tagged lines each, in the order データ開く expects, and
    ''' remembers the chosen file name.
    ''' </summary>
    Private Sub データ保存()
        Dim 保存ファイル名 As String = ""
        Try
            ' The save dialog starts in the data folder, not the work folder used for opening.
            Directory.SetCurrentDirectory(パス変換("C:\Loupe2015\LoupeData\Data"))    '  読込・保存ディレクトリ指定
            SaveFileDialog1.Filter = "テキスト(*.TXT)|*.TXT|すべてのファイル(*.*)|*.*" '拡張子を指定
            SaveFileDialog1.DefaultExt = "TXT"                                     '拡張子を設定
            If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                保存ファイル名 = SaveFileDialog1.FileName
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Dim sw As System.IO.StreamWriter
        Try
            sw = New StreamWriter(保存ファイル名, False, System.Text.Encoding.Default)
        Catch ex As Exception
            MessageBox.Show("保存ファイルオープンエラー: " + ex.Message & vbLf & 保存ファイル名)
            Exit Sub
        End Try
        Try
            ' The last grid row is not written.
            For row As Integer = 0 To DataGridView1.RowCount - 2          ' 行数分の処理を繰り返す
                sw.WriteLine("[科目]" & DataGridView1(0, row).Value)
                sw.WriteLine("[金額]" & CStr(DataGridView1(1, row).Value))
                sw.WriteLine("[計Ａ]" & CStr(DataGridView1(2, row).Value))
                sw.WriteLine("[計Ｂ]" & DataGridView1(3, row).Value)
                sw.WriteLine("[行色]" & DataGridView1(4, row).Value)
                sw.WriteLine("[計算]" & DataGridView1(5, row).Value)
            Next
        Catch ex As Exception
            MessageBox.Show("保存ファイルエラー: " & ex.Message & vbLf _
                            & 保存ファイル名)
        Finally
            sw.Close()
        End Try
        filename = 保存ファイル名
    End Sub

    ''' <summary>
    ''' Opens the contents form as a non-modal window.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Form2_目次.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Hands the sheet on, when it holds rows: row i becomes 管理部門(i + 1), the entries Form20
        ' reads from 1 on.
        If DataGridView1.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(0).Value & "" <> "") Then
            ' At most the first 50 rows are handed on; amounts go through Val, so an empty cell
            ' gives 0.
            For i As Integer = 0 To Math.Min(DataGridView1.RowCount, 50) - 1
                管理部門(i + 1) = New Kanri With {.科目 = DataGridView1(0, i).Value, .金額 = Val(DataGridView1(1, i).Value), .色 = Color.FromName(DataGridView1(4, i).Value & "")}
            Next
        End If
        Form12_資源流通工夫.Show()
    End Sub

    ''' <summary>
    ''' Jumps to row 0 in the current column.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        セル表示()
        DataGridView1.CurrentCell = DataGridView1(x, 0)
    End Sub

    ''' <summary>
    ''' Moves up one row in the same column; nothing happens on row 0.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        セル表示()
        If y > 0 Then
            DataGridView1.CurrentCell = DataGridView1(x, y - 1) '1行上に現在のセルを移動させる
        End If
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        セル表示()
        If y < DataGridView1.RowCount - 1 Then
            DataGridView1.CurrentCell = DataGridView1(x, y + 1) '1行下に現在のセルを移動させる
        End If
    End Sub

    ''' <summary>
    ''' Goes to the row above the final one, using row_ct as refreshed by セル表示.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        セル表示()
        DataGridView1.CurrentCell = DataGridView1(x, row_ct - 2)
    End Sub

    ''' <summary>
    ''' Inserts an empty row above the current one and keeps the cursor at the same index, which is
    ''' now the new row.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        セル表示()
        DataGridView1.Rows.Insert(y, 1)                       ' 行追加　現在の行に行追加
        DataGridView1.CurrentCell = DataGridView1(x, y)       ' 追加した行にカーソル設定
        桁数 = 桁数 + 1
        Label5.Text = 桁数.ToString
    End Sub


    ''' <summary>
    ''' Deletes the current row unless it is the final row, and keeps 桁数 and Label5 in step.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        セル表示()
        If y = row_ct - 1 Then                '下段行の時は、次は削除しない
        Else
            DataGridView1.Rows.RemoveAt(y)        ' 行削除　現在の行を削除
            桁数 = 桁数 - 1
            Label5.Text = 桁数.ToString
        End If
    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        データ開く()
        DataGridView1.Focus()
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        データ保存()
        DataGridView1.Focus()

    End Sub

    ''' <summary>
    ''' Asks first, then copies the selected cells to the clipboard in the grid's own clipboard
    ''' format.
    ''' </summary>
    Private Sub Button12_Click_1(sender As Object, e As EventArgs) Handles Button12.Click
        If MessageBox.Show("●選択されたセルをクリップボードにコピーします。" & vbLf &
                           "●「Ctrl + C」キーを押すことでも、選択されたセルがクリップボードにコピーされます。" & vbLf &
                           "　「Ctrl + V」キーでペーストします。" & vbLf &
                           vbLf &
                           "● Excelへ、ペーストも可能です。" & vbLf &
                           " 表の最上部左角をマウスクリックして、セルを全部選択してから「コピー」ボタンをクリックする。" & vbLf &
                           "「エクセル起動」「ホーム」「クリップボード」をクリックする。" & vbLf & vbLf &
                           "●クリップボードにコピーしますか？", "コピー", MessageBoxButtons.OKCancel) = System.Windows.Forms.DialogResult.OK Then
            Clipboard.SetDataObject(Me.DataGridView1.GetClipboardContent())
        End If

    End Sub

    ''' <summary>
    ''' Shows the current column letter and index, the row, the header title, the cell value, the
    ''' grid size, the file name and, when set, the row's formula.
    ''' </summary>
    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        セル表示()
        Dim msg As String = "現在の列: " & 列表示 & " (" & x & ")" & vbCrLf
        msg &= "現在の行: " & y & vbCrLf
        ' 行番号 is shown one-based, while the row header and cell references use the zero-based
        ' index.
        msg &= "行番号: " & y + 1 & vbCrLf & vbCrLf
        msg &= "列タイトル: " & DataGridView1.Columns(x).HeaderText & vbCrLf & vbCrLf
        msg &= "セルの内容: " & DataGridView1.CurrentCell.Value & vbCrLf & vbCrLf
        msg &= "総行数: " & row_ct & vbCrLf
        msg &= "総列数: " & clm_ct & vbCrLf & vbCrLf
        msg &= "ファイル名: " & filename
        If DataGridView1(5, y).Value <> Nothing Then
            msg &= vbCrLf & vbCrLf
            msg &= "計算式： " & DataGridView1(5, y).Value
        End If
        MessageBox.Show(msg)
    End Sub

    ''' <summary>
    ''' Left click cuts the current cell into 削除データ; right click writes the last cut value back into
    ''' whatever cell is current.
    ''' </summary>
    Private Sub Button15_MouseDown(sender As Object, e As MouseEventArgs) Handles Button15.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            TextBox2.Text = 削除データ
            DataGridView1.CurrentCell.Value = 削除データ
        ElseIf e.Button = Windows.Forms.MouseButtons.Left Then
            削除データ = DataGridView1.CurrentCell.Value
            ' Amount columns 1 and 2 are Integer-typed, so they are cleared with Nothing; the
            ' other columns get an empty string.
            If 現在の列 = 1 Or 現在の列 = 2 Then
                DataGridView1.CurrentCell.Value = Nothing
                TextBox2.Text = Nothing
            Else
                DataGridView1.CurrentCell.Value = ""
                TextBox2.Text = ""
            End If
        End If
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Left click shades the current row light grey, right click aquamarine; the colour name goes
    ''' into hidden column 4 so that saving and 行色表示 can restore it.
    ''' </summary>
    Private Sub Button16_MouseDown(sender As Object, e As MouseEventArgs) Handles Button16.MouseDown
        セル表示()
        If e.Button = Windows.Forms.MouseButtons.Left Then
            DataGridView1.Rows(現在の行).DefaultCellStyle.BackColor = Color.LightGray
            DataGridView1(4, 現在の行).Value = ""
            DataGridView1(4, 現在の行).Value = "LightGray"
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
            DataGridView1.Rows(現在の行).DefaultCellStyle.BackColor = Color.Aquamarine
            DataGridView1(4, 現在の行).Value = ""
            DataGridView1(4, 現在の行).Value = "Aquamarine"
        End If
    End Sub

    ''' <summary>
    ''' Resets the row to white and clears its colour name, so 行色表示 leaves it unshaded after the
    ''' next load.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        セル表示()
        DataGridView1.Rows(現在の行).DefaultCellStyle.BackColor = Color.White
        DataGridView1(4, 現在の行).Value = ""
    End Sub

    ''' <summary>
    ''' Draws the zero-based row index in each row header, right-aligned and vertically centred;
    ''' these are the numbers that cell references in formulas use.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim grid As System.Windows.Forms.DataGridView =
        CType(sender,
              System.Windows.Forms.DataGridView)

        If grid.RowHeadersVisible = False Then Exit Sub

        Dim rect As New System.Drawing.Rectangle(
            e.RowBounds.Left, e.RowBounds.Top,
            grid.RowHeadersWidth, e.RowBounds.Height)


        ' Shrinking the rectangle by two pixels on each side keeps the number off the header
        ' border.
        rect.Inflate(-2, -2)


        System.Windows.Forms.TextRenderer.DrawText(e.Graphics, e.RowIndex.ToString(),
            grid.Font, rect,
            grid.ForeColor,
            System.Windows.Forms.TextFormatFlags.Right Or
            System.Windows.Forms.TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>
    ''' Each click shows or hides the formula column.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If 計算式表示fg = False Then
            DataGridView1.Columns(5).Visible = True
            計算式表示fg = True
        ElseIf 計算式表示fg = True Then
            DataGridView1.Columns(5).Visible = False
            計算式表示fg = False
        End If
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Two-step sum: the first press records the current cell as the target and turns the button
    ''' yellow; after the user selects cells, the second press writes the sum of the selected values
    ''' there. Example: selecting 100 and 250 writes 350.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' 「＋」 
        Dim totalno As Integer
        If 加算fg = False Then
            加算fg = True
            DataGridView1.Focus()
            セル表示()
            合計欄列 = 現在の列
            合計欄行 = 現在の行
            Button18.BackColor = Color.Yellow
        ElseIf 加算fg = True Then
            加算fg = False
            totalno = 0
            ' Val reads each selected value; text that does not start with a number adds 0.
            For i As Integer = 0 To DataGridView1.SelectedCells.Count - 1
                totalno += Val(DataGridView1.SelectedCells(i).Value)
            Next
            ' The target cell is then left as the only selected cell.
            DataGridView1(合計欄列, 合計欄行).Value = totalno
            DataGridView1.ClearSelection()
            DataGridView1(合計欄列, 合計欄行).Selected = True
            Button18.BackColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Two-step difference on the same pattern as Button18: the first press records the target
    ''' cell, the second writes one selected value minus another. Example: with SelectedCells(0) =
    ''' 30 and SelectedCells(1) = 100 the target gets 70.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ' 「－」 
        Dim totalno2 As Integer
        Dim totalno1 As Integer
        Dim totalno As Integer
        If 減算fg = False Then
            減算fg = True
            DataGridView1.Focus()
            セル表示()
            合計欄列 = 現在の列
            合計欄行 = 現在の行
            Button19.BackColor = Color.Yellow
        ElseIf 減算fg = True Then
            減算fg = False
            Button19.BackColor = Color.LightGray
            totalno = 0
            ' SelectedCells(0) is the value subtracted; each later index read replaces totalno2,
            ' the value it is subtracted from.
            For i As Integer = 0 To DataGridView1.SelectedCells.Count - 1
                If i = 0 Then
                    totalno1 = Val(DataGridView1.SelectedCells(i).Value)
                Else
                    totalno2 = Val(DataGridView1.SelectedCells(i).Value)
                End If
                ' The check comes after the read, so indices 0, 1 and 2 can be read, and with
                ' three or more cells selected the one at index 2 is used as totalno2.
                If i > 1 Then
                    Exit For
                End If
            Next
            ' With only one cell selected, totalno2 stays 0 and the result is the negative of that
            ' value.
            totalno = totalno2 - totalno1
            DataGridView1(合計欄列, 合計欄行).Value = totalno
            DataGridView1.ClearSelection()
            DataGridView1(合計欄列, 合計欄行).Selected = True
        End If
    End Sub

 
End Class
