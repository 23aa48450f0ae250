''' <summary>
''' The corporation's internal rules besides its articles, with the writer's comment and
''' self-rating. Form19_表示 reports them (Button5).
''' </summary>
Public Class Form7_規定
#Region "表示"
    ''' <summary>
    ''' Copies the saved globals into the controls each time the form opens; setting TextBox1 and
    ''' RichTextBox5 raises their TextChanged handlers, which write the same text straight back.
    ''' </summary>
    Private Sub Form7_規定_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = 内部規定st
        RichTextBox5.Text = 感想stF7
        ' A box never typed into leaves Nothing behind, which Form19's report cannot Replace, so
        ' every box is written back once.
        内部規定st = TextBox1.Text : 感想stF7 = RichTextBox5.Text
        ' All five are cleared before one is set, so a rating outside 1 to 5, such as 0 when none
        ' was ever chosen, leaves no button checked.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        If 評価点F7 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F7 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F7 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F7 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F7 = 1 Then
            RadioButton5.Checked = True
        End If
    End Sub
#End Region
#Region "記入"
    ''' <summary>
    ''' Every edit goes straight into the global, so データ保存 and Form19_表示 read the current text
    ''' without this form having to push it on closing.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        内部規定st = TextBox1.Text
    End Sub

    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF7 = RichTextBox5.Text
    End Sub
#End Region
#Region "評価点"
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F7 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F7 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F7 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F7 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F7 = 1
    End Sub
#End Region
#Region "ボタン"
    ''' <summary>
    ''' Showing the default instance and closing this one means the next visit runs Load again and
    ''' rebuilds the controls from the globals.
    ''' </summary>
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
        保存フォーム = "Form7_規定"
        Form19_表示.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 保存Fg makes データ保存 also write a dated copy in SaveData, and データ保存 clears the flag itself; the
    ''' wait cursor covers the save, which runs on the UI thread.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub
#End Region
End Class
