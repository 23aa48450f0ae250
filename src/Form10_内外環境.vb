''' <summary>
''' Internal and external environment: the ten strength and weakness texts, the comment and the
''' self-rating. Each box writes back into its Module1 global on every change.
''' </summary>
Public Class Form10_内外環境

    ''' <summary>
    ''' Copies the Module1 globals into the boxes; each assignment fires that box's TextChanged
    ''' handler, which stores the same text straight back, so loading leaves the globals unchanged.
    ''' </summary>
    Private Sub Form10_内外環境_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = スタッフ強み
        TextBox2.Text = スタッフ活
        TextBox3.Text = 内部強み
        TextBox4.Text = 内部強活
        TextBox5.Text = 内部弱み
        TextBox6.Text = 内部弱改善
        TextBox7.Text = 外部強み
        TextBox8.Text = 外部強活
        TextBox9.Text = 外部弱み
        TextBox10.Text = 外部弱改善
        RichTextBox5.Text = 感想stF10
        ' A stored rating of 5 down to 1 checks RadioButton1 down to RadioButton5.
        If 評価点F10 = 5 Then
            ' Checking a button fires its CheckedChanged handler, which writes the same rating
            ' back; a stored value outside 1 to 5 checks none of them and leaves 評価点F10 as it was.
            RadioButton1.Checked = True
        ElseIf 評価点F10 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F10 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F10 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F10 = 1 Then
            RadioButton5.Checked = True
        End If
    End Sub

#Region "入力"
    ''' <summary>
    ''' The globals hold these texts while the form is open, so leaving by any button keeps what was
    ''' typed in memory, and Load shows it again when the form is reopened.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        スタッフ強み = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        スタッフ活 = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        内部強み = TextBox3.Text
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        内部強活 = TextBox4.Text
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        内部弱み = TextBox5.Text
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        内部弱改善 = TextBox6.Text
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        外部強み = TextBox7.Text
    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        外部強活 = TextBox8.Text
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        外部弱み = TextBox9.Text
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        外部弱改善 = TextBox10.Text
    End Sub

    ''' <summary>
    ''' The comment is one string for the whole form, held in 感想stF10.
    ''' </summary>
    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF10 = RichTextBox5.Text
    End Sub
#End Region
#Region "評価点"
    ''' <summary>
    ''' The rating runs from 5 at RadioButton1 down to 1 at RadioButton5. Only the button being
    ''' checked writes, so the one being cleared cannot overwrite it.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' For example, moving from RadioButton2 to RadioButton4 changes 評価点F10 from 4 to 2.
        If RadioButton1.Checked Then 評価点F10 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then 評価点F10 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then 評価点F10 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then 評価点F10 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then 評価点F10 = 1
    End Sub
#End Region
#Region "ナビゲートボタン処理"
    ''' <summary>
    ''' The next form is shown before this one closes; nothing typed is lost, because every box has
    ''' already written its global.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button3 opens Form9_NPO法人 in place of this form, the same way Form11_事業組立's Button3 returns
    ''' to this one.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form9_NPO法人.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 保存Fg is set before データ保存 runs, and the wait cursor shows only for the length of that call.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Form19_表示 builds its environment report from these globals; its 戻る comes back here
    ''' through 保存フォーム.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        保存フォーム = "Form10_内外環境"
        ' 保存フォーム is assigned before Form19_表示 is shown, so the name is already in place when that
        ' form opens.
        Form19_表示.Show()
        Me.Close()
    End Sub
#End Region
End Class
