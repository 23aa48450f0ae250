''' <summary>
''' Logic model: for each business its five projects, with name, content and the chain of direct
''' effect, short-, mid- and long-term outcomes, kept in PJlist(ProJ(事業No, n)).
''' </summary>
Public Class Form11_事業組立

    ''' <summary>
    ''' 事業No is the business shown (1 to 15) and ButtonNo the project picked by RadioButton6 to
    ''' RadioButton10. Both must be set before any box is filled, because the boxes write back
    ''' through ProJ(事業No, ButtonNo).
    ''' </summary>
    Dim 事業No, ButtonNo As Integer

    ''' <summary>
    ''' Rebuilds the ProJ table, sets business 1 and project 1, and restores the comment and rating.
    ''' It then checks RadioButton6 last, so プロジェクトDis fills the boxes only after every index it
    ''' reads is in place.
    ''' </summary>
    Private Sub Form11_事業組立_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim k As Integer = 1
        ' The same table as Form12_資源流通工夫 builds: ProJ(i, j) = (i - 1) * 5 + j.
        For i = 1 To 15
            For j = 1 To 5
                ' ProJ is not declared in this class, and rebuilding it on every load means the
                ' indexes are ready even when Form12_資源流通工夫 has not been opened first; k runs from
                ' 1 to 75 and ends at 76.
                ProJ(i, j) = k
                k = k + 1
            Next
        Next
        事業No = 1
        ' Label1 must show the same business as 事業No; Button1 and Button6 keep the two in step.
        ButtonNo = 1
        Label1.Text = "1"
        RichTextBox5.Text = 感想stF11
        ' Unlike the project radios, these five only record the rating; a stored value outside 1
        ' to 5 checks none of them and leaves 評価点F11 unchanged.
        If 評価点F11 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F11 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F11 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F11 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F11 = 1 Then
            RadioButton5.Checked = True
        End If
        ' Checking P1 fires its handler, which shows business 1, project 1.
        RadioButton6.Checked = True
    End Sub

    ''' <summary>
    ''' Fills the business name, the five project names and the chosen project's fields. Setting
    ''' the boxes fires their TextChanged handlers, which write the same values back.
    ''' </summary>
    Private Sub プロジェクトDis()
        ' 事業リストst is read zero-based while 事業No runs 1 to 15.
        TextBox1.Text = 事業リストst(事業No - 1)
        ' The five names come from consecutive PJlist slots, so business 2 reads PJlist(6) to
        ' PJlist(10).
        TextBox2.Text = PJlist(ProJ(事業No, 1)).プロジェクト名
        TextBox3.Text = PJlist(ProJ(事業No, 2)).プロジェクト名
        TextBox4.Text = PJlist(ProJ(事業No, 3)).プロジェクト名
        TextBox5.Text = PJlist(ProJ(事業No, 4)).プロジェクト名
        TextBox6.Text = PJlist(ProJ(事業No, 5)).プロジェクト名
        ' The detail boxes follow ButtonNo: business 2 with project 3 checked reads PJlist(8),
        ' since ProJ(2, 3) = 5 + 3.
        TextBox7.Text = PJlist(ProJ(事業No, ButtonNo)).プロジェクト内容
        TextBox8.Text = PJlist(ProJ(事業No, ButtonNo)).直接効果
        TextBox9.Text = PJlist(ProJ(事業No, ButtonNo)).短期成果
        TextBox10.Text = PJlist(ProJ(事業No, ButtonNo)).中期成果
        TextBox11.Text = PJlist(ProJ(事業No, ButtonNo)).長期成果
    End Sub

#Region "事業・プロジェクト選択"
    ''' <summary>
    ''' ButtonNo is kept when the business changes, so the same project position is shown for the
    ''' new business; on project 3 of business 4, the next view reads PJlist(23).
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        事業No = 事業No + 1
        ' Business numbers wrap around, so stepping past 15 returns to 1.
        If 事業No > 15 Then
            事業No = 1
        End If
        Label1.Text = 事業No.ToString
        プロジェクトDis()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        事業No = 事業No - 1
        ' Stepping back from business 1 gives 0, which wraps to 15, the reverse of Button1.
        If 事業No < 1 Then
            事業No = 15
        End If
        Label1.Text = 事業No.ToString
        プロジェクトDis()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the button being cleared, so without the Checked test the old
    ''' project number could be written into ButtonNo.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            ' ButtonNo changes before プロジェクトDis, so the detail boxes and their write-backs both
            ' point at the newly chosen project.
            ButtonNo = 1
            プロジェクトDis()
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then
            ButtonNo = 2
            プロジェクトDis()
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked Then
            ButtonNo = 3
            プロジェクトDis()
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked Then
            ButtonNo = 4
            プロジェクトDis()
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked Then
            ButtonNo = 5
            プロジェクトDis()
        End If
    End Sub
#End Region
#Region "入力"
    ''' <summary>
    ''' The name boxes always write to fixed slots 1 to 5 of the current business, whichever project
    ''' is checked, so any of the five can be renamed without selecting it.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        PJlist(ProJ(事業No, 1)).プロジェクト名 = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        PJlist(ProJ(事業No, 2)).プロジェクト名 = TextBox3.Text
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        PJlist(ProJ(事業No, 3)).プロジェクト名 = TextBox4.Text
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        PJlist(ProJ(事業No, 4)).プロジェクト名 = TextBox5.Text
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        PJlist(ProJ(事業No, 5)).プロジェクト名 = TextBox6.Text
    End Sub

    ''' <summary>
    ''' The detail boxes write through ButtonNo, so they reach only the project checked at that
    ''' moment.
    ''' </summary>
    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        PJlist(ProJ(事業No, ButtonNo)).プロジェクト内容 = TextBox7.Text
    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        PJlist(ProJ(事業No, ButtonNo)).直接効果 = TextBox8.Text
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        PJlist(ProJ(事業No, ButtonNo)).短期成果 = TextBox9.Text
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        PJlist(ProJ(事業No, ButtonNo)).中期成果 = TextBox10.Text
    End Sub

    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        PJlist(ProJ(事業No, ButtonNo)).長期成果 = TextBox11.Text
    End Sub

    ''' <summary>
    ''' The comment is one string for the whole form, not stored per business or project.
    ''' </summary>
    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF11 = RichTextBox5.Text
    End Sub
#End Region
#Region "評価点"
    ''' <summary>
    ''' This uses the same mapping as Form10_内外環境: RadioButton1 gives 5, down to RadioButton5 giving
    ''' 1, written only by the button being checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then 評価点F11 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then 評価点F11 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then 評価点F11 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then 評価点F11 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then 評価点F11 = 1
    End Sub
#End Region
#Region "ナビゲートボタン処理"
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button3 returns to Form10_内外環境, and as with Button2 the target is shown before this form
    ''' closes.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form10_内外環境.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 保存Fg is set before データ保存 is called, with the wait cursor up only for that call.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub
#End Region
End Class
