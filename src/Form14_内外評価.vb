Public Class Form14_内外評価

    ''' <summary>
    ''' Answer a (1 to 5) of question q (1 to 14) is ボタン((q - 1) * 5 + a), the layout Form26_フォーム評価
    ''' and Form26_評価印刷 read. Slot i is shown by RadioButton(i + 5), as Form15_監査 pairs KansaCheck(i)
    ''' with RadioButton(i + 5).
    ''' </summary>
    Private Function 回答(ByVal i As Integer) As RadioButton
        Return CType(Controls.Find("RadioButton" + (i + 5).ToString, True)(0), RadioButton)
    End Function

    ''' <summary>
    ''' Restores the comment, the rating and the answers from the shared values.
    ''' </summary>
    Private Sub Form14_内外評価_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox5.Text = 感想stF14
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        If 評価点F14 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F14 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F14 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F14 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F14 = 1 Then
            RadioButton5.Checked = True
        End If
        For i As Integer = 1 To UBound(ボタン)
            回答(i).Checked = ボタン(i)
        Next
    End Sub

    ''' <summary>
    ''' Stores the answers in ボタン and scores them as Form15_監査 scores its checklist: within each
    ''' question the answers weigh 5, 4, 3, 2, 1, and seven questions give at most 35. Questions 1 to
    ''' 7 make 内部評価 and 8 to 14 外部評価, each as a percentage of 35.
    ''' </summary>
    Private Sub 評価計算()
        Dim 内部 As Double = 0
        Dim 外部 As Double = 0
        For i As Integer = 1 To UBound(ボタン)
            ボタン(i) = 回答(i).Checked
            If ボタン(i) And i <= 35 Then 内部 = 内部 + 5 - ((i - 1) Mod 5)
            If ボタン(i) And i > 35 Then 外部 = 外部 + 5 - ((i - 1) Mod 5)
        Next
        内部評価 = 内部 / 35 * 100
        外部評価 = 外部 / 35 * 100
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call 評価計算()
        Form2_目次.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call 評価計算()
        Form13_事業計画.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Call 評価計算()
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call 評価計算()
        Form26_フォーム評価.Show()
        Me.Close()
    End Sub

    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF14 = RichTextBox5.Text
    End Sub

    ''' <summary>
    ''' The rating buttons give 5 (良い) down to 1 (わからない).
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F14 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F14 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F14 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F14 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F14 = 1
    End Sub
End Class
