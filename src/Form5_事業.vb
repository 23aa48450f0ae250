''' <summary>
''' The purpose the articles give, the kinds of specified non-profit activity they choose, the
''' businesses and their outline, with the writer's comment and self-rating. Form19_表示 reports
''' them (Button3); Form12_資源流通工夫 and Form20_損益 read the businesses.
''' </summary>
Public Class Form5_事業
#Region "表示"
    Private Sub Form5_事業_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = 定款の目的st
        TextBox2.Text = 活動の種類st
        TextBox3.Text = 事業概要st
        RichTextBox5.Text = 感想stF5
        ' A box never typed into leaves Nothing behind, which Form19's report cannot Replace, so
        ' every box is written back once.
        定款の目的st = TextBox1.Text : 活動の種類st = TextBox2.Text : 事業概要st = TextBox3.Text
        感想stF5 = RichTextBox5.Text
        事業表示()
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        If 評価点F5 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F5 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F5 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F5 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F5 = 1 Then
            RadioButton5.Checked = True
        End If
    End Sub
#End Region
#Region "記入"
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        定款の目的st = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        活動の種類st = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        事業概要st = TextBox3.Text
    End Sub

    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF5 = RichTextBox5.Text
    End Sub
#End Region
#Region "評価点"
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F5 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F5 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F5 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F5 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F5 = 1
    End Sub
#End Region
#Region "事業リスト"
    ''' <summary>
    ''' The business each row showed when the rows were last shown or packed, 0 for a row that was
    ''' empty: its data moves with the row when the list is packed.
    ''' </summary>
    Private 元番号(14) As Integer

    Private Function 事業名欄() As TextBox()
        Return {TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18}
    End Function

    Private Function 種類欄() As TextBox()
        Return {TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, TextBox32, TextBox33}
    End Function

    ''' <summary>
    ''' Row k shows business k: its name 事業リストst(k - 1) and its kind 事業内容(k).
    ''' </summary>
    Private Sub 事業表示()
        For k = 1 To 15
            事業名欄(k - 1).Text = 事業リストst(k - 1)
            種類欄(k - 1).Text = 事業内容(k)
            元番号(k - 1) = If(事業リストst(k - 1) <> "", k, 0)
        Next
    End Sub

    ''' <summary>
    ''' Writes the named rows into 事業リストst(0 … 14) and 事業内容(1 … 15), packed from slot 0 and
    ''' clearing the slots after them (Form20_損益 counts the names and stops at the first empty
    ''' one). The specified non-profit businesses come first and the businesses whose kind contains
    ''' 「その他の事業」 after them, each group in row order: Form20_損益 heads column i with business
    ''' i and puts the その他 columns after 事業部門計. A row without a name is left out. What the
    ''' other sections keep for a business moves with its row; a row that was empty starts empty,
    ''' and a business left out takes its data with it.
    ''' </summary>
    Private Sub 事業リスト登録()
        Dim 名前() As TextBox = 事業名欄()
        Dim 種類() As TextBox = 種類欄()
        ' Business k owns the five projects (k - 1) * 5 + 1 … + 5, as ProJ(k, 1 … 5) gives them.
        Dim 計画別() As Array = {PJlist, BMlist, P費用list, P収益list, 費用合計, 収益合計, P利益}
        Dim 事業別() As Array = {実施予定, 実施場所, 従事者数, 受益者範囲, 受益者人数, 事業予算, 事業費用, 事業収益, 事業利益, J利益}
        Dim 旧計画別() As Array = 計画別.Select(Function(a) CType(a.Clone(), Array)).ToArray()
        Dim 旧事業別() As Array = 事業別.Select(Function(a) CType(a.Clone(), Array)).ToArray()
        Dim 新番号(14) As Integer
        Dim j As Integer = 0
        For その他 = 0 To 1
            For k = 0 To 14
                If 名前(k).Text <> "" And 種類(k).Text.Contains("その他の事業") = (その他 = 1) Then
                    事業リストst(j) = 名前(k).Text
                    事業内容(j + 1) = 種類(k).Text
                    j += 1
                    新番号(k) = j
                End If
            Next
        Next
        For k = j To 14
            事業リストst(k) = ""
            事業内容(k + 1) = ""
        Next
        For 先 = 1 To 15
            Dim 行 As Integer = Array.IndexOf(新番号, 先)
            Dim 元 As Integer = If(行 < 0, 0, 元番号(行))
            For i = 0 To 計画別.Length - 1
                データ移動(旧計画別(i), 計画別(i), 元, 先, 5)
            Next
            For i = 0 To 事業別.Length - 1
                データ移動(旧事業別(i), 事業別(i), 元, 先, 1)
            Next
        Next
        元番号 = 新番号
    End Sub

    ''' <summary>
    ''' Copies business 元's entries of 旧 into business 先's entries of 新, or clears them when 元 is 0.
    ''' A business has 件数 entries of the first index from (先 - 1) * 件数 + 1 on, each with all of
    ''' its further indexes.
    ''' </summary>
    Private Sub データ移動(ByVal 旧 As Array, ByVal 新 As Array, ByVal 元 As Integer, ByVal 先 As Integer, ByVal 件数 As Integer)
        Dim 幅 As Integer = 新.Length \ 新.GetLength(0)
        If 元 = 0 Then
            Array.Clear(新, ((先 - 1) * 件数 + 1) * 幅, 件数 * 幅)
        Else
            Array.Copy(旧, ((元 - 1) * 件数 + 1) * 幅, 新, ((先 - 1) * 件数 + 1) * 幅, 件数 * 幅)
        End If
    End Sub
#End Region
#Region "ボタン"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3_定款.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Form19_表示 comes back here through its 戻る, by the name left in 保存フォーム.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        事業リスト登録()
        保存フォーム = "Form5_事業"
        Form19_表示.Show()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        事業リスト登録()
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
        事業表示()
    End Sub

    Private Sub Form5_事業_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        事業リスト登録()
    End Sub
#End Region
End Class
