''' <summary>
''' What the corporation does and for what, its mission and its vision, with the writer's comment
''' and self-rating. Form19_表示 reports them (Button1).
''' </summary>
Public Class Form4_ビジョンミッション
#Region "表示"
    Private Sub Form4_ビジョンミッション_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty section shows the defaults kept in My.Settings under the same names.
        If 何の為にst = "" Then 何の為にst = My.Settings.何の為にst
        If ミッションst = "" Then ミッションst = My.Settings.ミッションst
        If ビジョンst = "" Then ビジョンst = My.Settings.ビジョンst
        TextBox1.Text = 何の為にst
        TextBox2.Text = ミッションst
        TextBox3.Text = ビジョンst
        RichTextBox5.Text = 感想stF4
        ' A comment never typed leaves Nothing behind, which Form19's report cannot Replace, so it
        ' is written back once.
        感想stF4 = RichTextBox5.Text
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        If 評価点F4 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F4 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F4 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F4 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F4 = 1 Then
            RadioButton5.Checked = True
        End If
    End Sub
#End Region
#Region "記入"
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        何の為にst = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ミッションst = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        ビジョンst = TextBox3.Text
    End Sub

    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF4 = RichTextBox5.Text
    End Sub
#End Region
#Region "評価点"
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F4 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F4 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F4 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F4 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F4 = 1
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
        保存フォーム = "Form4_ビジョンミッション"
        Form19_表示.Show()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub
#End Region
End Class
