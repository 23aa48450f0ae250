''' <summary>
''' Checklist on the specified non-profit corporation: 36 yes/no questions in CheckBox1–CheckBox36,
''' in three blocks of twelve in the order Form25_フォームNPO prints them. The views read the question
''' texts through the default instance, so the texts live in the designer. A tick writes
''' NPOCheckItem(n).
''' </summary>
Public Class Form9_NPO法人

    ''' <summary>
    ''' Weight of CheckBoxn at slot n: 5 where the question expects Yes and -5 where it expects
    ''' No, the answers Form25_フォームNPO prints. Slot 0 is unused.
    ''' </summary>
    Private ReadOnly 配点() As Integer = {0, -5, 5, 5, 5, -5, 5, 5, -5, -5, -5, 5, 5, 5, -5, 5, -5, -5, -5, -5, -5, 5, 5, 5, 5, 5, -5, 5, -5, 5, -5, -5, 5, -5, -5, 5, -5}

    ''' <summary>
    ''' Fills the 36 boxes, the comment and the rating from the globals, then recomputes NOP法人評価点.
    ''' Only a box whose stored tick differs from its current state raises CheckedChanged, so the
    ''' final 評価計算 call is what sets the score when, for example, nothing is ticked and no handler
    ''' has run.
    ''' </summary>
    Private Sub Form9_NPO法人_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A restored tick raises its handler, which writes the same value back.
        CheckBox1.Checked = NPOCheckItem(1)
        CheckBox2.Checked = NPOCheckItem(2)
        CheckBox3.Checked = NPOCheckItem(3)
        CheckBox4.Checked = NPOCheckItem(4)
        CheckBox5.Checked = NPOCheckItem(5)
        CheckBox6.Checked = NPOCheckItem(6)
        CheckBox7.Checked = NPOCheckItem(7)
        CheckBox8.Checked = NPOCheckItem(8)
        CheckBox9.Checked = NPOCheckItem(9)
        CheckBox10.Checked = NPOCheckItem(10)
        CheckBox11.Checked = NPOCheckItem(11)
        ' CheckBox36 closes the first block of twelve after CheckBox1 to CheckBox11, matching the
        ' printed order rather than the numbering.
        CheckBox36.Checked = NPOCheckItem(36)
        ' Second block: CheckBox12 to CheckBox22, then CheckBox35.
        CheckBox12.Checked = NPOCheckItem(12)
        CheckBox13.Checked = NPOCheckItem(13)
        CheckBox14.Checked = NPOCheckItem(14)
        CheckBox15.Checked = NPOCheckItem(15)
        CheckBox16.Checked = NPOCheckItem(16)
        CheckBox17.Checked = NPOCheckItem(17)
        CheckBox18.Checked = NPOCheckItem(18)
        CheckBox19.Checked = NPOCheckItem(19)
        CheckBox20.Checked = NPOCheckItem(20)
        CheckBox21.Checked = NPOCheckItem(21)
        CheckBox22.Checked = NPOCheckItem(22)
        CheckBox35.Checked = NPOCheckItem(35)
        ' Third block: CheckBox23 to CheckBox34 in plain order.
        CheckBox23.Checked = NPOCheckItem(23)
        CheckBox24.Checked = NPOCheckItem(24)
        CheckBox25.Checked = NPOCheckItem(25)
        CheckBox26.Checked = NPOCheckItem(26)
        CheckBox27.Checked = NPOCheckItem(27)
        CheckBox28.Checked = NPOCheckItem(28)
        CheckBox29.Checked = NPOCheckItem(29)
        CheckBox30.Checked = NPOCheckItem(30)
        CheckBox31.Checked = NPOCheckItem(31)
        CheckBox32.Checked = NPOCheckItem(32)
        CheckBox33.Checked = NPOCheckItem(33)
        CheckBox34.Checked = NPOCheckItem(34)
        ' The text assignment raises RichTextBox5_TextChanged, which copies it back into 感想stF9
        ' unchanged.
        RichTextBox5.Text = 感想stF9
        ' With all five cleared first, a stored rating outside 1 to 5, such as 0 before any
        ' choice, leaves none checked.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        ' A stored rating of 5 down to 1 checks RadioButton1 down to RadioButton5.
        If 評価点F9 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F9 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F9 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F9 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F9 = 1 Then
            RadioButton5.Checked = True
        End If
        評価計算()
    End Sub

    ''' <summary>
    ''' +5 for each ticked question that expects Yes, -5 for each ticked one that expects No, so
    ''' NOP法人評価点 runs from -90 to 90; the view shows it as ÷ 90 × 100.
    ''' </summary>
    Private Sub 評価計算()
        ' Starting from 0 matters: the sum is rebuilt from all 36 slots on every call, so keeping
        ' the old value would add each tick again.
        NOP法人評価点 = 0
        ' Example: ticks on CheckBox1, CheckBox2 and CheckBox3 give −5 + 5 + 5 = 5; the table
        ' holds eighteen weights of each sign, so ticking all 36 gives 0.
        For i As Integer = 1 To 36
            ' NPOCheckItem slots 1 to 36 pair with 配点(1) to 配点(36); slot 0 of both goes unread.
            If NPOCheckItem(i) Then
                NOP法人評価点 += 配点(i)
            End If
        Next
    End Sub
#Region "F9_チェック"
    ''' <summary>
    ''' Stores the tick before recomputing because 評価計算 reads NPOCheckItem, never the boxes; in the
    ''' other order the score would lag one change behind.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Unticking stores False as well, so the slot mirrors the box after every change.
        NPOCheckItem(1) = CheckBox1.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox2 to CheckBox4 expect Yes, so ticking the three adds 15; CheckBox1 before them
    ''' expects No.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        NPOCheckItem(2) = CheckBox2.Checked
        評価計算()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        NPOCheckItem(3) = CheckBox3.Checked
        評価計算()
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        NPOCheckItem(4) = CheckBox4.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox5 expects No (−5); CheckBox6 and CheckBox7 after it expect Yes (+5 each).
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        NPOCheckItem(5) = CheckBox5.Checked
        評価計算()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        NPOCheckItem(6) = CheckBox6.Checked
        評価計算()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        NPOCheckItem(7) = CheckBox7.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox8 to CheckBox10 expect No, so ticking all three lowers the score by 15.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        NPOCheckItem(8) = CheckBox8.Checked
        評価計算()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        NPOCheckItem(9) = CheckBox9.Checked
        評価計算()
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        NPOCheckItem(10) = CheckBox10.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox11 to CheckBox13 expect Yes; CheckBox14 after them expects No.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        NPOCheckItem(11) = CheckBox11.Checked
        評価計算()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        NPOCheckItem(12) = CheckBox12.Checked
        評価計算()
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        NPOCheckItem(13) = CheckBox13.Checked
        評価計算()
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        NPOCheckItem(14) = CheckBox14.Checked
        評価計算()
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        NPOCheckItem(15) = CheckBox15.Checked
        評価計算()
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        NPOCheckItem(16) = CheckBox16.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox16 to CheckBox20 all expect No: five ticks there take 25 off the score.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        NPOCheckItem(17) = CheckBox17.Checked
        評価計算()
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        NPOCheckItem(18) = CheckBox18.Checked
        評価計算()
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        NPOCheckItem(19) = CheckBox19.Checked
        評価計算()
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        NPOCheckItem(20) = CheckBox20.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox21 to CheckBox25 all expect Yes, the longest such run in the table: ticking the five
    ''' adds 25.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        NPOCheckItem(21) = CheckBox21.Checked
        評価計算()
    End Sub

    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        NPOCheckItem(22) = CheckBox22.Checked
        評価計算()
    End Sub

    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        NPOCheckItem(23) = CheckBox23.Checked
        評価計算()
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        NPOCheckItem(24) = CheckBox24.Checked
        評価計算()
    End Sub

    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        NPOCheckItem(25) = CheckBox25.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox27 and CheckBox29 expect Yes; CheckBox26, CheckBox28 and CheckBox30 expect No.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        NPOCheckItem(26) = CheckBox26.Checked
        評価計算()
    End Sub

    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        NPOCheckItem(27) = CheckBox27.Checked
        評価計算()
    End Sub

    Private Sub CheckBox28_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox28.CheckedChanged
        NPOCheckItem(28) = CheckBox28.Checked
        評価計算()
    End Sub

    Private Sub CheckBox29_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox29.CheckedChanged
        NPOCheckItem(29) = CheckBox29.Checked
        評価計算()
    End Sub

    Private Sub CheckBox30_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox30.CheckedChanged
        NPOCheckItem(30) = CheckBox30.Checked
        評価計算()
    End Sub

    Private Sub CheckBox31_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox31.CheckedChanged
        NPOCheckItem(31) = CheckBox31.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox32 and CheckBox35 are the only Yes questions from CheckBox31 to CheckBox36.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox32.CheckedChanged
        NPOCheckItem(32) = CheckBox32.Checked
        評価計算()
    End Sub

    Private Sub CheckBox33_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged
        NPOCheckItem(33) = CheckBox33.Checked
        評価計算()
    End Sub

    Private Sub CheckBox34_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox34.CheckedChanged
        NPOCheckItem(34) = CheckBox34.Checked
        評価計算()
    End Sub

    Private Sub CheckBox35_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox35.CheckedChanged
        NPOCheckItem(35) = CheckBox35.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' Index 36 is the highest written, so NPOCheckItem must hold at least 37 slots.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox36.CheckedChanged
        NPOCheckItem(36) = CheckBox36.Checked
        評価計算()
    End Sub
#End Region
#Region "F9_感想"
    ''' <summary>
    ''' Each edit reaches 感想stF9 at once, so a save started from any form writes the current
    ''' comment.
    ''' </summary>
    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF9 = RichTextBox5.Text
    End Sub
#End Region
#Region "F9_評価点"
    ''' <summary>
    ''' The rating runs from 5 at RadioButton1 down to 1 at RadioButton5, as on Form12.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F9 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F9 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F9 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F9 = 2
    End Sub

    ''' <summary>
    ''' RadioButton5 is the lowest rating, 1; with no button for 0, this form can set 評価点F9 only to
    ''' 1 through 5.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F9 = 1
    End Sub
#End Region
#Region "ボタン"
    ''' <summary>
    ''' Opens the view of this checklist.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing after Show means a return here runs Load again and restores every tick from
        ' NPOCheckItem.
        Form25_フォームNPO.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 保存Fg asks データ保存 for an extra dated copy in SaveData; the flag is cleared inside データ保存, and
    ''' any failure is shown there as a message.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Goes to Form8_組織; every tick already sits in NPOCheckItem, so closing drops none of
        ' them.
        Form8_組織.Show()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Back to Form2_目次, closing this form.
        Form2_目次.Show()
        Me.Close()
    End Sub
#End Region
End Class
