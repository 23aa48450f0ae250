''' <summary>
''' Business plan and activity budget: the policy, each business's plan fields, and its cost,
''' revenue and profit summed from the per-project totals that Form12_資源流通工夫 keeps.
''' </summary>
Public Class Form13_事業計画

    ''' <summary>
    ''' The business shown, 1 to 15. It must be set before the plan boxes are filled, because they
    ''' write back under this index.
    ''' </summary>
    Dim 事業No As Integer

    ''' <summary>
    ''' Each load rebuilds the project table and recomputes every business's cost, revenue and
    ''' profit from the project totals, so the figures shown follow the latest project entries.
    ''' </summary>
    Private Sub Form13_事業計画_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim k As Integer = 1
        ' The same table as Form12_資源流通工夫 builds: ProJ(i, j) = (i - 1) * 5 + j.
        For i = 1 To 15
            For j = 1 To 5
                ProJ(i, j) = k
                k = k + 1
            Next
        Next
        ' Each business sums the totals of its five projects. For example, a cost total of 3,000
        ' and a revenue total of 10,000 give a profit of 7,000.
        For i = 1 To 15
            事業費用(i) = 費用合計(ProJ(i, 1)) + 費用合計(ProJ(i, 2)) + 費用合計(ProJ(i, 3)) + 費用合計(ProJ(i, 4)) + 費用合計(ProJ(i, 5))
            事業収益(i) = 収益合計(ProJ(i, 1)) + 収益合計(ProJ(i, 2)) + 収益合計(ProJ(i, 3)) + 収益合計(ProJ(i, 4)) + 収益合計(ProJ(i, 5))
            事業利益(i) = 事業収益(i) - 事業費用(i)
            ' J利益 gets its own copy of each profit and is refreshed here at every load.
            J利益(i) = 事業利益(i)
        Next
        事業No = 1
        ' Label1 is set to match 事業No = 1, so the label and the boxes that 事業表示 fills show the
        ' same business.
        Label1.Text = "1"
        TextBox1.Text = 事業方針
        RichTextBox5.Text = 感想stF13
        ' Ratings 5 to 1 select RadioButton1 to RadioButton5; a rating of 0 matches no branch, so
        ' no button is set here.
        If 評価点F13 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F13 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F13 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F13 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F13 = 1 Then
            RadioButton5.Checked = True
        End If
        事業表示()
    End Sub

    ''' <summary>
    ''' Business names sit in the zero-based 事業リストst, so business n is at n - 1, while the plan
    ''' arrays are indexed from 1. The money figures use thousands separators: 7000 shows as 7,000
    ''' and -500 as -500.
    ''' </summary>
    Private Sub 事業表示()
        TextBox2.Text = 事業リストst(事業No - 1)
        TextBox3.Text = 実施予定(事業No)
        TextBox4.Text = 実施場所(事業No)
        TextBox5.Text = 従事者数(事業No)
        TextBox6.Text = 受益者範囲(事業No)
        TextBox7.Text = 受益者人数(事業No)
        TextBox8.Text = 事業予算(事業No)
        TextBox9.Text = Format(事業費用(事業No), "###,##0")
        TextBox10.Text = Format(事業収益(事業No), "###,##0")
        TextBox11.Text = Format(事業利益(事業No), "###,##0")
    End Sub

#Region "事業選択"
    ''' <summary>
    ''' The next business wraps from 15 back to 1. The refill that follows raises each plan box's
    ''' TextChanged, which writes the same values back under the new 事業No.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        事業No = 事業No + 1
        If 事業No > 15 Then
            事業No = 1
        End If
        Label1.Text = 事業No.ToString
        事業表示()
    End Sub

    ''' <summary>
    ''' The previous business wraps from 1 round to 15.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        事業No = 事業No - 1
        If 事業No < 1 Then
            事業No = 15
        End If
        Label1.Text = 事業No.ToString
        事業表示()
    End Sub
#End Region
#Region "入力"
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        事業方針 = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Each plan box writes under the current 事業No, so an edit lands in the business that Label1
    ''' shows.
    ''' </summary>
    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        実施予定(事業No) = TextBox3.Text
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        実施場所(事業No) = TextBox4.Text
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        従事者数(事業No) = TextBox5.Text
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        受益者範囲(事業No) = TextBox6.Text
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        受益者人数(事業No) = TextBox7.Text
    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        事業予算(事業No) = TextBox8.Text
    End Sub

    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF13 = RichTextBox5.Text
    End Sub
#End Region
#Region "評価点"
    ''' <summary>
    ''' Within the group, the button losing its check also raises CheckedChanged, so the Checked
    ''' test lets only the newly chosen button set the rating.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then 評価点F13 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then 評価点F13 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then 評価点F13 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then 評価点F13 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then 評価点F13 = 1
    End Sub
#End Region
#Region "ナビゲートボタン処理"
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Edits are already held in the shared values, so this form can close without saving
        ' first.
        Form2_目次.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form12_資源流通工夫.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 保存Fg must be set before the call: データ保存 then also writes a dated copy to SaveData, and it
    ''' resets the flag afterwards.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub
#End Region
End Class
