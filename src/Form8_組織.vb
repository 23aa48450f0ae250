''' <summary>
''' Organisation checklist: 36 yes/no questions in CheckBox1–CheckBox36, in three blocks of twelve in
''' the order Form24_フォーム prints them. The views read the question texts through the default
''' instance, so the texts live in the designer. A tick writes CheckItem(n).
''' </summary>
Public Class Form8_組織

    ''' <summary>
    ''' Weight of CheckBoxn at slot n: 5 where the question expects Yes and -5 where it expects
    ''' No, the answers Form24_フォーム prints. Slot 0 is unused.
    ''' </summary>
    Private ReadOnly 配点() As Integer = {0, 5, 5, 5, -5, -5, -5, 5, -5, -5, 5, -5, -5, -5, -5, -5, -5, -5, -5, 5, -5, -5, 5, 5, 5, 5, -5, -5, 5, 5, 5, -5, 5, 5, 5, 5, 5}

    ''' <summary>
    ''' Restores the 36 ticks, the comment and the rating from the globals, then recomputes 組織評価点. A
    ''' box whose stored value matches its current state raises no CheckedChanged, so with nothing
    ''' ticked no handler runs at all; the closing 評価計算 call is what keeps the score in step in that
    ''' case.
    ''' </summary>
    Private Sub Form8_組織_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A restored tick raises its handler, which writes the same value back.
        CheckBox1.Checked = CheckItem(1)
        CheckBox2.Checked = CheckItem(2)
        CheckBox3.Checked = CheckItem(3)
        CheckBox4.Checked = CheckItem(4)
        CheckBox5.Checked = CheckItem(5)
        CheckBox6.Checked = CheckItem(6)
        CheckBox7.Checked = CheckItem(7)
        ' CheckBox22 to CheckBox25 and CheckBox36 complete the first block of twelve after
        ' CheckBox1 to CheckBox7; restoring follows the printed order, not the numbering.
        CheckBox22.Checked = CheckItem(22)
        CheckBox23.Checked = CheckItem(23)
        CheckBox24.Checked = CheckItem(24)
        CheckBox25.Checked = CheckItem(25)
        CheckBox36.Checked = CheckItem(36)
        ' Second block: CheckBox8 to CheckBox14, then CheckBox27 to CheckBox30 and CheckBox35.
        CheckBox8.Checked = CheckItem(8)
        CheckBox9.Checked = CheckItem(9)
        CheckBox10.Checked = CheckItem(10)
        CheckBox11.Checked = CheckItem(11)
        CheckBox12.Checked = CheckItem(12)
        CheckBox13.Checked = CheckItem(13)
        CheckBox14.Checked = CheckItem(14)
        CheckBox27.Checked = CheckItem(27)
        CheckBox28.Checked = CheckItem(28)
        CheckBox29.Checked = CheckItem(29)
        CheckBox30.Checked = CheckItem(30)
        CheckBox35.Checked = CheckItem(35)
        ' Third block: CheckBox15 to CheckBox21, then CheckBox26 and CheckBox31 to CheckBox34.
        CheckBox15.Checked = CheckItem(15)
        CheckBox16.Checked = CheckItem(16)
        CheckBox17.Checked = CheckItem(17)
        CheckBox18.Checked = CheckItem(18)
        CheckBox19.Checked = CheckItem(19)
        CheckBox20.Checked = CheckItem(20)
        CheckBox21.Checked = CheckItem(21)
        CheckBox26.Checked = CheckItem(26)
        CheckBox31.Checked = CheckItem(31)
        CheckBox32.Checked = CheckItem(32)
        CheckBox33.Checked = CheckItem(33)
        CheckBox34.Checked = CheckItem(34)
        ' Setting the text raises RichTextBox5_TextChanged, which copies the same text back into
        ' 感想stF8.
        RichTextBox5.Text = 感想stF8
        ' Clearing all five first means a rating outside 1 to 5, such as 0 before any is chosen,
        ' leaves no button checked.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        ' A stored rating of 5 down to 1 checks RadioButton1 down to RadioButton5.
        If 評価点F8 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F8 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F8 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F8 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F8 = 1 Then
            RadioButton5.Checked = True
        End If
        評価計算()
    End Sub

    ''' <summary>
    ''' +5 for each ticked question that expects Yes, -5 for each ticked one that expects No, so
    ''' 組織評価点 runs from -90 to 90; the view shows it as ÷ 90 × 100.
    ''' </summary>
    Private Sub 評価計算()
        組織評価点 = 0
        ' The score is rebuilt from every slot on each call rather than adjusted, so unticking a
        ' box simply drops its weight and the order of ticks does not matter. Example: ticks on
        ' CheckBox1, CheckBox2 and CheckBox4 give 5 + 5 − 5 = 5; ticking all 36 gives 18 × 5 − 18
        ' × 5 = 0, since the table holds eighteen weights of each sign.
        For i As Integer = 1 To 36
            ' Slots 1 to 36 line up with 配点(1) to 配点(36); slot 0 of CheckItem is never read here.
            If CheckItem(i) Then
                組織評価点 += 配点(i)
            End If
        Next
    End Sub
#Region "F8_チェック"
    ''' <summary>
    ''' Each handler stores the tick before recomputing, because 評価計算 reads CheckItem, not the
    ''' boxes; in the other order the score would lag one change behind.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Unticking stores False as well, so after every change the slot mirrors the box.
        CheckItem(1) = CheckBox1.Checked
        評価計算()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        CheckItem(2) = CheckBox2.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox3 expects Yes: its tick adds 5.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        CheckItem(3) = CheckBox3.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox4 expects No: its tick takes 5 off the score.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        CheckItem(4) = CheckBox4.Checked
        評価計算()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        CheckItem(5) = CheckBox5.Checked
        評価計算()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        CheckItem(6) = CheckBox6.Checked
        評価計算()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        CheckItem(7) = CheckBox7.Checked
        評価計算()
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        ' CheckBox8 and CheckBox9 both expect No, so ticking both lowers the score by 10.
        CheckItem(8) = CheckBox8.Checked
        評価計算()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        CheckItem(9) = CheckBox9.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox10 is the only Yes question among CheckBox8 to CheckBox18; ticking it adds 5,
    ''' ticking any other of those subtracts 5.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        CheckItem(10) = CheckBox10.Checked
        評価計算()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        CheckItem(11) = CheckBox11.Checked
        評価計算()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        CheckItem(12) = CheckBox12.Checked
        評価計算()
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        CheckItem(13) = CheckBox13.Checked
        評価計算()
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        CheckItem(14) = CheckBox14.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox15 to CheckBox18 expect No; with CheckBox11 to CheckBox14 they make eight No
    ''' questions in a row.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        CheckItem(15) = CheckBox15.Checked
        評価計算()
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        CheckItem(16) = CheckBox16.Checked
        評価計算()
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        CheckItem(17) = CheckBox17.Checked
        評価計算()
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        CheckItem(18) = CheckBox18.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox19 expects Yes (+5), while CheckBox20 and CheckBox21 after it expect No (−5).
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        CheckItem(19) = CheckBox19.Checked
        評価計算()
    End Sub

    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        CheckItem(20) = CheckBox20.Checked
        評価計算()
    End Sub

    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        CheckItem(21) = CheckBox21.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox22 to CheckBox25 all expect Yes, so ticking the four adds 20.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        CheckItem(22) = CheckBox22.Checked
        評価計算()
    End Sub

    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        CheckItem(23) = CheckBox23.Checked
        評価計算()
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        CheckItem(24) = CheckBox24.Checked
        評価計算()
    End Sub

    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        CheckItem(25) = CheckBox25.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox26 and CheckBox27 expect No; CheckBox28 to CheckBox30 expect Yes.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        CheckItem(26) = CheckBox26.Checked
        評価計算()
    End Sub

    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        CheckItem(27) = CheckBox27.Checked
        評価計算()
    End Sub

    Private Sub CheckBox28_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox28.CheckedChanged
        CheckItem(28) = CheckBox28.Checked
        評価計算()
    End Sub

    Private Sub CheckBox29_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox29.CheckedChanged
        CheckItem(29) = CheckBox29.Checked
        評価計算()
    End Sub

    Private Sub CheckBox30_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox30.CheckedChanged
        CheckItem(30) = CheckBox30.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' CheckBox31 is the last No question; every box from CheckBox32 to CheckBox36 adds 5 when
    ''' ticked.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox31.CheckedChanged
        CheckItem(31) = CheckBox31.Checked
        評価計算()
    End Sub

    Private Sub CheckBox32_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox32.CheckedChanged
        CheckItem(32) = CheckBox32.Checked
        評価計算()
    End Sub

    Private Sub CheckBox33_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged
        CheckItem(33) = CheckBox33.Checked
        評価計算()
    End Sub

    Private Sub CheckBox34_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox34.CheckedChanged
        CheckItem(34) = CheckBox34.Checked
        評価計算()
    End Sub

    Private Sub CheckBox35_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox35.CheckedChanged
        CheckItem(35) = CheckBox35.Checked
        評価計算()
    End Sub

    ''' <summary>
    ''' Index 36 is the highest written, so CheckItem must hold at least 37 slots.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox36.CheckedChanged
        CheckItem(36) = CheckBox36.Checked
        評価計算()
    End Sub
#End Region
#Region "F8_感想"
    ''' <summary>
    ''' Each edit lands in 感想stF8 at once, so a save started from any form writes the current
    ''' comment.
    ''' </summary>
    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF8 = RichTextBox5.Text
    End Sub
#End Region
#Region "F8_評価点"
    ''' <summary>
    ''' The rating runs from 5 at RadioButton1 down to 1 at RadioButton5, as on Form12.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F8 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F8 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F8 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F8 = 2
    End Sub

    ''' <summary>
    ''' No button stands for 0, so once a rating is chosen this form can set 評価点F8 only to 1 through
    ''' 5.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F8 = 1
    End Sub
#End Region
#Region "ボタン"
    ''' <summary>
    ''' Form24_フォーム draws its pages only when 印刷mode is "組織", so it is set first.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        印刷mode = "組織"
        Form24_フォーム.Show()
        ' Closing here means returning to the checklist runs Load again, which restores every tick
        ' from CheckItem.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets 保存Fg so データ保存 also writes a dated copy to SaveData; データ保存 resets the flag and shows its
    ''' own failure message, so nothing here checks the outcome.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Goes to Form3_定款; every tick and the comment already sit in the globals, so closing
        ' drops none of them.
        Form3_定款.Show()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Back to Form2_目次, closing this form the same way.
        Form2_目次.Show()
        Me.Close()
    End Sub
#End Region
End Class
