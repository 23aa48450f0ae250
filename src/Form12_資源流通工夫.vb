' Lets the user step through 15 businesses with five project slots each, and edit each project's
' resource-circulation notes and its cost and revenue rows. ProJ maps (事業No, ButtonNo) to one flat
' project index from 1 to 75, and that index selects the entry in BMlist, P費用list, P収益list, 費用合計,
' 収益合計 and P利益. Load fills ProJ, restores the saved rating and impression text, then calls 合計計算
' and データ表示. The navigation buttons and RadioButton6–10 change 事業No or ButtonNo before redrawing.
' TextChanged handlers write each edit straight into the shared lists at the current index, and
' the Validated handlers on count and unit-price boxes store the text, reformat it, and redraw.
Partial Public Class Form12_資源流通工夫
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only shows a fixed explanatory message titled "参考"; it reads and writes no form or shared
    ''' state.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MessageBox.Show("非営利活動には、第１の顧客としての受益者と第２の顧客として支援者が居ます。" & vbLf &
                         "それぞれの顧客のニーズや要求に資源(人材、知識、技術、物など)を最大限に活用して、答える事ができなければなりません。" & vbLf &
                         "法人事業全体として、利益＝＞収益－(事業費用＋法人管理費用)でなければ、継続した経営ができません。" & vbLf &
                         "非営利活動は、受益者に格安あるいは、無償のサービスを提供しようとするので、どのような事業で収益を上げるかは、重要な課題です。" & vbLf &
                         "事業が単独で終わるのではなく、法人のビジョンを達成させるように、連携した事業計画でなければ、効率が悪くなります。" & vbLf &
                         "それぞれの事業は、プロジェクト(作業)に分解し、作業ごとの費用と収益を計算します。この総集計と法人管理費用を加えたものが「活動予算書」になります。" & vbLf &
                         "「事業計画書」は、法人の目的と事業年度で目指す「短期成果」で事業を説明します。目的での成果は、事業目標ではありません。" & vbLf &
                         "目的の成果は、「短期成果」で記載した活動の結果である社会の状態です。" & vbLf &
                         "法人目的の成果評価は、法人外部への貢献度ですから受益者・支援者及び市民など外部からの評価なくして、評価できません。適切に外部評価と内部評価がされることが必須条件です。" & vbLf &
                         "各事業の目標は、プロジェクトでの「回数」の欄の数値で数値目標としてあげることができます。" & vbLf &
                         "法人の活動評価は、ビジョンへの達成度で評価します。事業目標はビジョン達成への手段としての事業評価となります。" & vbLf &
                         vbLf &
                         "法人と支援者・受益者を資源を流通させることで連携させ、社会へ新しい価値やライフスタイルの提供をすることが法人の目的です。" & vbLf &
                         "この資源流通及び資源獲得の工夫が大切です。" & vbLf &
                         "「資源がないから活動できない」のではなく、工夫がないから活動できないのです。" & vbLf &
                         vbLf &
                         "[目的]＝[ビジョン] " & vbLf &
                         "[目標]＝[事業目標 (事業回数などの数値目標)]", "参考")
    End Sub

    ''' <summary>
    ''' The order matters: the subject list is loaded and registered before anything else. The
    ''' indices 事業No and ButtonNo must be set before 合計計算 and データ表示 run at the end, because those
    ''' calls work on the project at ProJ(事業No, ButtonNo).
    ''' </summary>
    Private Sub Form12_資源流通工夫_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        科目リスト読込()
        科目リスト登録()
        ' Both list boxes start hidden. ListBox1's selection is still read later by the MouseUp
        ' handlers of the cost-item boxes.
        ListBox1.Visible = False
        ListBox2.Visible = False
        RichTextBox5.Text = 感想stF12
        ' All five are cleared first, so a stored rating outside 1–5, such as 0, leaves no button
        ' checked.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False

        ' The mapping is reversed: rating 5 checks RadioButton1 and rating 1 checks RadioButton5.
        If 評価点F12 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F12 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F12 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F12 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F12 = 1 Then
            RadioButton5.Checked = True
        End If
        ' These boxes are filled by code rather than typed into. TextBox1–8 are filled by
        ' プロジェクトDis, and TextBox20, 24, 28, 32, 56 and 58 are filled by 費用合計計算.
        TextBox1.ReadOnly = True
        TextBox2.ReadOnly = True
        TextBox3.ReadOnly = True
        TextBox4.ReadOnly = True
        TextBox5.ReadOnly = True
        TextBox6.ReadOnly = True
        TextBox7.ReadOnly = True
        TextBox8.ReadOnly = True
        TextBox20.ReadOnly = True
        TextBox24.ReadOnly = True
        TextBox28.ReadOnly = True
        TextBox32.ReadOnly = True
        TextBox56.ReadOnly = True
        TextBox52.ReadOnly = True
        TextBox48.ReadOnly = True
        TextBox44.ReadOnly = True
        TextBox40.ReadOnly = True
        TextBox36.ReadOnly = True
        TextBox57.ReadOnly = True
        TextBox58.ReadOnly = True
        TextBox59.ReadOnly = True
        TextBox60.ReadOnly = True
        TextBox61.ReadOnly = True
        ' Label1 shows the current business number. It starts at "1" to match 事業No below, and the
        ' navigation buttons keep it in step.
        Label1.Text = "1"
        ToolStripStatusLabel1.BackColor = Color.Coral
        ' Fills ProJ row by row, so that ProJ(i, j) = (i - 1) * 5 + j. For example, ProJ(3, 2) =
        ' 12 and ProJ(15, 5) = 75.
        Dim k As Integer = 1
        For i = 1 To 15
            For j = 1 To 5
                ProJ(i, j) = k
                k = k + 1
                ' k only passes 75 right after ProJ(15, 5) = 75 is written, so this exit happens
                ' on the very last cell and skips none.
                If k > 75 Then Exit For
            Next
        Next

        ' Starts on slot 1 of business 1. RadioButton6–10 are not checked here.
        ButtonNo = 1
        事業No = 1
        ' Button3 and Button8 are only made visible when FopenFg is true. Nothing here hides them
        ' again.
        If FopenFg Then
            Button3.Visible = True
            Button8.Visible = True
        End If

        合計計算()
        データ表示()
    End Sub
    ''' <summary>
    ''' TextBox2–6 list the names of all five projects of the current business. The remaining boxes
    ''' show the one project picked by ButtonNo.
    ''' </summary>
    Private Sub プロジェクトDis()
        ' 事業リストst is read from index 0, so business 1 uses element 0 and business 15 uses element
        ' 14.
        TextBox1.Text = 事業リストst(事業No - 1)
        TextBox2.Text = PJlist(ProJ(事業No, 1)).プロジェクト名
        TextBox3.Text = PJlist(ProJ(事業No, 2)).プロジェクト名
        TextBox4.Text = PJlist(ProJ(事業No, 3)).プロジェクト名
        TextBox5.Text = PJlist(ProJ(事業No, 4)).プロジェクト名
        TextBox6.Text = PJlist(ProJ(事業No, 5)).プロジェクト名
        ' Repeats the name of the selected slot, so it always matches one of TextBox2–6.
        TextBox7.Text = PJlist(ProJ(事業No, ButtonNo)).プロジェクト名
        TextBox8.Text = PJlist(ProJ(事業No, ButtonNo)).プロジェクト内容
        ' Each assignment here raises that box's TextChanged handler, which writes the same value
        ' back into BMlist at ProJ(事業No, ButtonNo). Both indices must therefore already point at
        ' the project being shown; otherwise the text of one project would be copied into another.
        TextBox9.Text = BMlist(ProJ(事業No, ButtonNo)).工夫
        TextBox10.Text = BMlist(ProJ(事業No, ButtonNo)).提供者
        TextBox11.Text = BMlist(ProJ(事業No, ButtonNo)).資源
        TextBox12.Text = BMlist(ProJ(事業No, ButtonNo)).受益者
        TextBox13.Text = BMlist(ProJ(事業No, ButtonNo)).魅力
        TextBox14.Text = BMlist(ProJ(事業No, ButtonNo)).ライフスタイル
        TextBox15.Text = BMlist(ProJ(事業No, ButtonNo)).サービス
        TextBox62.Text = BMlist(ProJ(事業No, ButtonNo)).協働
    End Sub

    ''' <summary>
    ''' Moves to the next business and wraps from 15 to 1. ButtonNo is kept, so the same slot number
    ''' is shown in the new business.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        事業No = 事業No + 1
        If 事業No > 15 Then
            事業No = 1
        End If
        Label1.Text = 事業No.ToString
        データ表示()
    End Sub

    ''' <summary>
    ''' Moves to the previous business and wraps from 1 to 15. The slot is kept, as in
    ''' Button1_Click.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        事業No = 事業No - 1
        If 事業No < 1 Then
            事業No = 15
        End If
        Label1.Text = 事業No.ToString
        データ表示()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the button being unchecked. The Checked test makes sure
    ''' ButtonNo is set and データ表示 runs only once, for the newly chosen slot (1 here).
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            ButtonNo = 1
            データ表示()
        End If
    End Sub

    ''' <summary>
    ''' Selects slot 2 of the current business.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then
            ButtonNo = 2
            データ表示()
        End If
    End Sub

    ''' <summary>
    ''' Selects slot 3 of the current business.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked Then
            ButtonNo = 3
            データ表示()
        End If
    End Sub

    ''' <summary>
    ''' Selects slot 4 of the current business.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked Then
            ButtonNo = 4
            データ表示()
        End If
    End Sub

    ''' <summary>
    ''' Selects slot 5 of the current business.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked Then
            ButtonNo = 5
            データ表示()
        End If
    End Sub

    ''' <summary>
    ''' Each hover handler only puts a hint in the status strip. The paired TextChanged handler does
    ''' the storing.
    ''' </summary>
    Private Sub TextBox9_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.MouseHover
        ToolStripStatusLabel1.Text = "[工夫] 資源を最大限に活用して、第１の顧客--第２の顧客(支援者)--受益者--法人に循環させる工夫。"
    End Sub

    ''' <summary>
    ''' Every keystroke is written straight into BMlist for the current project; there is no
    ''' separate save step on this form.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        BMlist(ProJ(事業No, ButtonNo)).工夫 = TextBox9.Text
    End Sub

    Private Sub TextBox10_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.MouseHover
        ToolStripStatusLabel1.Text = "[第２の顧客] 支援者や寄附者の、潜在的な支援の動機・ニーズ・要求を発見する。"
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        ' The box hinted as the second customer (supporters) is stored in the 提供者 field.
        BMlist(ProJ(事業No, ButtonNo)).提供者 = TextBox10.Text
    End Sub

    Private Sub TextBox12_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.MouseHover
        ToolStripStatusLabel1.Text = "[第１の顧客] 自らも顧客 "
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        ' The box hinted as the first customer is stored in the 受益者 field.
        BMlist(ProJ(事業No, ButtonNo)).受益者 = TextBox12.Text
    End Sub

    Private Sub TextBox11_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.MouseHover
        ToolStripStatusLabel1.Text = "[資源] 資源は、「発掘・貯蓄・育てる・循環させる・連携をとる」 ということ。"
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        BMlist(ProJ(事業No, ButtonNo)).資源 = TextBox11.Text
    End Sub

    Private Sub TextBox13_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.MouseHover
        ToolStripStatusLabel1.Text = "[魅力] 第２の顧客の支援の動機・ニーズ・要求に答えなければならない。"
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        BMlist(ProJ(事業No, ButtonNo)).魅力 = TextBox13.Text
    End Sub

    Private Sub TextBox14_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.MouseHover
        ToolStripStatusLabel1.Text = "[改革] これが法人の目的"
    End Sub

    ''' <summary>
    ''' The box whose hint reads [改革] is stored in the ライフスタイル field.
    ''' </summary>
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        BMlist(ProJ(事業No, ButtonNo)).ライフスタイル = TextBox14.Text
    End Sub

    Private Sub TextBox15_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.MouseHover
        ToolStripStatusLabel1.Text = "[サービス] 公共のサービス  すべての人へ。"
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        BMlist(ProJ(事業No, ButtonNo)).サービス = TextBox15.Text
    End Sub

    Private Sub TextBox62_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.MouseHover
        ToolStripStatusLabel1.Text = "[協働] 活動の視野を広くもつ柔軟な思考。"
    End Sub

    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        BMlist(ProJ(事業No, ButtonNo)).協働 = TextBox62.Text
    End Sub
    ''' <summary>
    ''' Stores the item name of cost row 1. This box has no ListBox1 prefix handler, unlike rows
    ''' 2–5.
    ''' </summary>
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

        P費用list(ProJ(事業No, ButtonNo), 1).項目 = TextBox16.Text
    End Sub

    Private Sub TextBox23_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox23.MouseUp
        ' A click with no item picked leaves the name as it is.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ' Puts the picked ListBox1 item and two spaces in front of the current text, so picking
        ' "X" over "Y" gives "X  Y". The assignment fires TextChanged, which stores the combined
        ' text as row 2's 項目.
        TextBox23.Text = ListBox1.SelectedItem & Space(2) & TextBox23.Text
        ' Clearing the selection makes later clicks in any of these boxes do nothing until a new
        ' item is picked; without it, each click would add the prefix again.
        ListBox1.ClearSelected()

    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        P費用list(ProJ(事業No, ButtonNo), 2).項目 = TextBox23.Text
    End Sub

    ''' <summary>
    ''' Same prefixing as TextBox23, for cost row 3.
    ''' </summary>
    Private Sub TextBox27_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox27.MouseUp
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        TextBox27.Text = ListBox1.SelectedItem & Space(2) & TextBox27.Text
        ListBox1.ClearSelected()
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        P費用list(ProJ(事業No, ButtonNo), 3).項目 = TextBox27.Text
    End Sub

    ''' <summary>
    ''' Same prefixing as TextBox23, for cost row 4.
    ''' </summary>
    Private Sub TextBox31_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox31.MouseUp
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        TextBox31.Text = ListBox1.SelectedItem & Space(2) & TextBox31.Text
        ListBox1.ClearSelected()
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        P費用list(ProJ(事業No, ButtonNo), 4).項目 = TextBox31.Text
    End Sub

    ''' <summary>
    ''' Same prefixing as TextBox23, for cost row 5.
    ''' </summary>
    Private Sub TextBox35_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox35.MouseUp
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        TextBox35.Text = ListBox1.SelectedItem & Space(2) & TextBox35.Text
        ListBox1.ClearSelected()
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        P費用list(ProJ(事業No, ButtonNo), 5).項目 = TextBox35.Text
    End Sub
    ''' <summary>
    ''' Recomputes the costs of the current project only. It sets each row's 費用 to 回数 × 単価 as a
    ''' string, adds the non-empty rows into 費用合計, and sets P利益 to 収益合計 minus 費用合計. For example,
    ''' rows of 3 × 1500 = 4500 and 2 × 1000 = 2000 give a total of 6500; with 収益合計 at 8000, the
    ''' profit is 1500 and shows as "1,500".
    ''' </summary>
    Private Sub 費用合計計算()
        Dim 費用() As Double
        Dim 費用計() As Double
        ' The arrays have indices 0 to 5 and index 0 is never used, so the array slot matches the
        ' 1-based row number.
        Dim 回数計(5) As Double
        Dim 単価計(5) As Double
        Dim i As Integer
        ReDim 費用計(5)
        For i = 1 To 5
            ' A row is recalculated only when both its count and unit price are non-empty. A row
            ' with either one empty has no 費用.
            If P費用list(ProJ(事業No, ButtonNo), i).回数 <> "" And P費用list(ProJ(事業No, ButtonNo), i).単価 <> "" Then
                回数計(i) = CDbl(P費用list(ProJ(事業No, ButtonNo), i).回数)
                単価計(i) = CDbl(P費用list(ProJ(事業No, ButtonNo), i).単価)
                ' A zero count or price stores "0" rather than "", so the row still counts as
                ' entered and shows 0.
                If 回数計(i) = 0 Or 単価計(i) = 0 Then
                    P費用list(ProJ(事業No, ButtonNo), i).費用 = "0"
                Else
                    費用計(i) = 回数計(i) * 単価計(i)
                    P費用list(ProJ(事業No, ButtonNo), i).費用 = 費用計(i).ToString
                End If
            Else
                ' Clearing 費用 when either input is empty stops a product from earlier inputs from
                ' surviving after a field is emptied.
                P費用list(ProJ(事業No, ButtonNo), i).費用 = ""
            End If

        Next

        ' Every slot starts at 0, so a row whose 費用 is empty adds nothing to the total below.
        ReDim 費用(5)
        For i = 1 To 5
            費用(i) = 0
        Next
        ' A row's display box is only written when its 費用 is non-empty; an empty row's box is not
        ' touched here.
        If P費用list(ProJ(事業No, ButtonNo), 1).費用 <> "" Then
            TextBox19.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 1).費用), "###,##0")
            費用(1) = CDbl(P費用list(ProJ(事業No, ButtonNo), 1).費用)
        End If
        If P費用list(ProJ(事業No, ButtonNo), 2).費用 <> "" Then
            TextBox20.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 2).費用), "###,##0")
            費用(2) = CDbl(P費用list(ProJ(事業No, ButtonNo), 2).費用)
        End If
        If P費用list(ProJ(事業No, ButtonNo), 3).費用 <> "" Then
            TextBox24.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 3).費用), "###,##0")
            費用(3) = CDbl(P費用list(ProJ(事業No, ButtonNo), 3).費用)
        End If
        If P費用list(ProJ(事業No, ButtonNo), 4).費用 <> "" Then
            TextBox28.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 4).費用), "###,##0")
            費用(4) = CDbl(P費用list(ProJ(事業No, ButtonNo), 4).費用)
        End If
        If P費用list(ProJ(事業No, ButtonNo), 5).費用 <> "" Then
            TextBox32.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 5).費用), "###,##0")
            費用(5) = CDbl(P費用list(ProJ(事業No, ButtonNo), 5).費用)
        End If

        費用合計(ProJ(事業No, ButtonNo)) = 費用(1) + 費用(2) + 費用(3) + 費用(4) + 費用(5)

        ' "###,##0" adds thousands separators and shows at least one digit, so a total of 0 shows
        ' "0".
        TextBox56.Text = Format(費用合計(ProJ(事業No, ButtonNo)), "###,##0")

        ' 収益合計 for this index is read as already stored, not computed here. The profit is negative
        ' whenever costs exceed revenue, for example 6500 − 5000 shows "-1,500".
        P利益(ProJ(事業No, ButtonNo)) = 収益合計(ProJ(事業No, ButtonNo)) - 費用合計(ProJ(事業No, ButtonNo))
        TextBox58.Text = Format(P利益(ProJ(事業No, ButtonNo)), "###,##0")
    End Sub
    ''' <summary>
    ''' Lets only the digits 0–9 and Backspace through. Every other key, including '.', ',' and '-',
    ''' is dropped, so counts can only be typed as whole numbers.
    ''' </summary>
    Private Sub TextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The raw text is stored first. An empty box stores "" and returns before データ表示, so the
    ''' display is not redrawn here when the box is emptied.
    ''' </summary>
    Private Sub TextBox17_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.Validated

        P費用list(ProJ(事業No, ButtonNo), 1).回数 = TextBox17.Text
        If TextBox17.Text = "" Then Exit Sub
        ' The box is reformatted after the store, so the list keeps the digits as typed, for
        ' example "12" while the box shows "12.0". The formatted text only reaches the list when
        ' this box is validated again.
        TextBox17.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 1).回数), "###.0")
        データ表示()
    End Sub

    Private Sub TextBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox18.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 1 unit price. A typed "1500" is stored as "1500" and redisplayed as "1,500".
    ''' </summary>
    Private Sub TextBox18_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.Validated

        P費用list(ProJ(事業No, ButtonNo), 1).単価 = TextBox18.Text
        If TextBox18.Text = "" Then Exit Sub
        TextBox18.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 1).単価), "###,##0")
        データ表示()
    End Sub
    ''' <summary>
    ''' In rows 2–5 the count box is the higher-numbered box of each pair: 22/21 for row 2, 26/25
    ''' for row 3, 30/29 for row 4 and 34/33 for row 5.
    ''' </summary>
    Private Sub TextBox22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox22.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 2 count. This works like TextBox17 and then redraws through データ表示.
    ''' </summary>
    Private Sub TextBox22_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.Validated

        P費用list(ProJ(事業No, ButtonNo), 2).回数 = TextBox22.Text
        If TextBox22.Text = "" Then Exit Sub
        TextBox22.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 2).回数), "###.0")
        データ表示()
    End Sub

    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 2 unit price, formatted with thousands separators like TextBox18.
    ''' </summary>
    Private Sub TextBox21_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.Validated

        P費用list(ProJ(事業No, ButtonNo), 2).単価 = TextBox21.Text
        If TextBox21.Text = "" Then Exit Sub
        TextBox21.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 2).単価), "###,##0")
        データ表示()
    End Sub

    Private Sub TextBox26_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox26.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 3 count.
    ''' </summary>
    Private Sub TextBox26_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.Validated

        P費用list(ProJ(事業No, ButtonNo), 3).回数 = TextBox26.Text
        If TextBox26.Text = "" Then Exit Sub
        TextBox26.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 3).回数), "###.0")
        データ表示()
    End Sub

    Private Sub TextBox25_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 3 unit price.
    ''' </summary>
    Private Sub TextBox25_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.Validated

        P費用list(ProJ(事業No, ButtonNo), 3).単価 = TextBox25.Text
        If TextBox25.Text = "" Then Exit Sub
        TextBox25.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 3).単価), "###,##0")
        データ表示()
    End Sub
    Private Sub TextBox30_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 4 count.
    ''' </summary>
    Private Sub TextBox30_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.Validated

        P費用list(ProJ(事業No, ButtonNo), 4).回数 = TextBox30.Text
        If TextBox30.Text = "" Then Exit Sub
        TextBox30.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 4).回数), "###.0")
        データ表示()
    End Sub

    Private Sub TextBox29_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 4 unit price.
    ''' </summary>
    Private Sub TextBox29_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.Validated

        P費用list(ProJ(事業No, ButtonNo), 4).単価 = TextBox29.Text
        If TextBox29.Text = "" Then Exit Sub
        TextBox29.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 4).単価), "###,##0")
        データ表示()
    End Sub
    Private Sub TextBox34_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 5 count.
    ''' </summary>
    Private Sub TextBox34_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.Validated

        P費用list(ProJ(事業No, ButtonNo), 5).回数 = TextBox34.Text
        If TextBox34.Text = "" Then Exit Sub
        TextBox34.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 5).回数), "###.0")
        データ表示()
    End Sub

    Private Sub TextBox33_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Row 5 unit price.
    ''' </summary>
    Private Sub TextBox33_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.Validated

        P費用list(ProJ(事業No, ButtonNo), 5).単価 = TextBox33.Text
        If TextBox33.Text = "" Then Exit Sub
        TextBox33.Text = Format(CDbl(P費用list(ProJ(事業No, ButtonNo), 5).単価), "###,##0")
        データ表示()
    End Sub
    ''' <summary>
    ''' The revenue item names for rows 1–5 sit in descending boxes: 55, 51, 47, 43 and 39. Each
    ''' keystroke is stored in P収益list for the current project.
    ''' </summary>
    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        P収益list(ProJ(事業No, ButtonNo), 1).項目 = TextBox55.Text
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        P収益list(ProJ(事業No, ButtonNo), 2).項目 = TextBox51.Text
    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        P収益list(ProJ(事業No, ButtonNo), 3).項目 = TextBox47.Text
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        P収益list(ProJ(事業No, ButtonNo), 4).項目 = TextBox43.Text
    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        P収益list(ProJ(事業No, ButtonNo), 5).項目 = TextBox39.Text
    End Sub
    ''' <summary>
    ''' The same digits-and-Backspace filter as the cost boxes. The revenue count boxes for rows 1–5
    ''' are 54, 50, 46, 42 and 38.
    ''' </summary>
    Private Sub TextBox54_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox54.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Revenue row 1 count. It is stored raw, and an empty box returns early; otherwise the box
    ''' shows the "###.0" form and the form is redrawn.
    ''' </summary>
    Private Sub TextBox54_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.Validated

        P収益list(ProJ(事業No, ButtonNo), 1).回数 = TextBox54.Text
        If TextBox54.Text = "" Then Exit Sub
        TextBox54.Text = Format(CDbl(P収益list(ProJ(事業No, ButtonNo), 1).回数), "###.0")
        データ表示()
    End Sub
    Private Sub TextBox50_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox50.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Revenue row 2 count. It follows the same store, reformat and redraw steps as TextBox54.
    ''' </summary>
    Private Sub TextBox50_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.Validated

        P収益list(ProJ(事業No, ButtonNo), 2).回数 = TextBox50.Text
        If TextBox50.Text = "" Then Exit Sub
        TextBox50.Text = Format(CDbl(P収益list(ProJ(事業No, ButtonNo), 2).回数), "###.0")
        データ表示()
    End Sub

    Private Sub TextBox46_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox46.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Revenue row 3 count, handled like TextBox54.
    ''' </summary>
    Private Sub TextBox46_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.Validated

        P収益list(ProJ(事業No, ButtonNo), 3).回数 = TextBox46.Text
        If TextBox46.Text = "" Then Exit Sub
        TextBox46.Text = Format(CDbl(P収益list(ProJ(事業No, ButtonNo), 3).回数), "###.0")
        データ表示()
    End Sub

    Private Sub TextBox42_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox42.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Revenue row 4 count, handled like TextBox54.
    ''' </summary>
    Private Sub TextBox42_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.Validated

        P収益list(ProJ(事業No, ButtonNo), 4).回数 = TextBox42.Text
        If TextBox42.Text = "" Then Exit Sub
        TextBox42.Text = Format(CDbl(P収益list(ProJ(事業No, ButtonNo), 4).回数), "###.0")
        データ表示()
    End Sub

    ''' <summary>
    ''' The key filter for the revenue row 5 count box, with the same rule as every other numeric
    ''' box on this form.
    ''' </summary>
    Private Sub TextBox38_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox38.KeyPress
        Dim chkInt As Integer
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            chkInt = 0
        Else
            chkInt = 1
        End If
        If chkInt <> 0 Then
            '入力を抑制する
            e.Handled = True
        End If
    End Sub
End Class
