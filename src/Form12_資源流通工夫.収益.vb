' Manages the revenue side of a project's cost-and-revenue sheet, and the business-wide totals,
' for the project slot chosen by ProJ(事業No, ButtonNo). A revenue count or price is stored as raw
' text in P収益list when its box is validated. データ表示 then redraws every cost and revenue field from
' P費用list and P収益list, runs 費用合計計算, then 収益合計計算, then 合計計算. Each later step reads totals that an
' earlier one has just updated. The subject-name list boxes are copied by index into 収益科目 and 費用科目
' through 科目リスト登録 whenever they are edited or their editor is hidden.
Partial Public Class Form12_資源流通工夫
    Inherits System.Windows.Forms.Form
#Region "F12_評価"
    Private Sub TextBox38_Validated(sender As Object, e As EventArgs) Handles TextBox38.Validated
        P収益list(ProJ(事業No, ButtonNo), 5).回数 = TextBox38.Text
        If TextBox38.Text = "" Then Exit Sub
        TextBox38.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 5).回数), "###.0")
        データ表示()
    End Sub

    ''' <summary>
    ''' Only the digits 0 to 9 and Backspace get through, through the empty Then branch; any other
    ''' key, including a minus sign or decimal point, is swallowed by setting Handled, so typed
    ''' prices are non-negative whole numbers.
    ''' </summary>
    Private Sub TextBox53_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox53.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox53_Validated(sender As Object, e As EventArgs) Handles TextBox53.Validated
        P収益list(ProJ(事業No, ButtonNo), 1).単価 = TextBox53.Text
        If TextBox53.Text = "" Then Exit Sub
        TextBox53.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 1).単価), "###,##0")
        データ表示()
    End Sub

    Private Sub TextBox49_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox49.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox49_Validated(sender As Object, e As EventArgs) Handles TextBox49.Validated
        P収益list(ProJ(事業No, ButtonNo), 2).単価 = TextBox49.Text
        If TextBox49.Text = "" Then Exit Sub
        TextBox49.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 2).単価), "###,##0")
        データ表示()
    End Sub
    Private Sub TextBox45_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox45.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox45_Validated(sender As Object, e As EventArgs) Handles TextBox45.Validated
        P収益list(ProJ(事業No, ButtonNo), 3).単価 = TextBox45.Text
        If TextBox45.Text = "" Then Exit Sub
        TextBox45.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 3).単価), "###,##0")
        データ表示()
    End Sub

    Private Sub TextBox41_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox41.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox41_Validated(sender As Object, e As EventArgs) Handles TextBox41.Validated
        P収益list(ProJ(事業No, ButtonNo), 4).単価 = TextBox41.Text
        If TextBox41.Text = "" Then Exit Sub
        TextBox41.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 4).単価), "###,##0")
        データ表示()
    End Sub
    Private Sub TextBox37_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox37.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox37_Validated(sender As Object, e As EventArgs) Handles TextBox37.Validated
        P収益list(ProJ(事業No, ButtonNo), 5).単価 = TextBox37.Text
        If Me.TextBox37.Text = "" Then Exit Sub
        TextBox37.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 5).単価), "###,##0")
        データ表示()
    End Sub
    ''' <summary>
    ''' Recomputes each revenue line, the project's revenue total and the project's profit. A line
    ''' is recomputed only when both count and price are filled. Otherwise its stored 収益 is
    ''' emptied.
    ''' </summary>
    Private Sub 収益合計計算()
        ' The arrays are declared with upper bound 5, so indexes 1 to 5 match the revenue line
        ' numbers and index 0 stays unused.
        Dim i As Integer
        Dim kaisuu(5), tanka(5) As Double
        Dim syuueki(5) As Double
        For i = 1 To 5
            ' Both texts must be non-empty before anything is parsed. A line with only one of them
            ' filled falls to the Else branch and counts as having no revenue.
            If P収益list(ProJ(事業No, ButtonNo), i).回数 <> "" And P収益list(ProJ(事業No, ButtonNo), i).単価 <> "" Then
                kaisuu(i) = Double.Parse(P収益list(ProJ(事業No, ButtonNo), i).回数)
                tanka(i) = Double.Parse(P収益list(ProJ(事業No, ButtonNo), i).単価)
                ' If either factor is zero, "0" is stored explicitly. Otherwise the product is
                ' stored, for example 回数 2.5 and 単価 1200 give "3000".
                If kaisuu(i) = 0 Or tanka(i) = 0 Then
                    P収益list(ProJ(事業No, ButtonNo), i).収益 = "0"
                Else
                    syuueki(i) = kaisuu(i) * tanka(i)
                    P収益list(ProJ(事業No, ButtonNo), i).収益 = syuueki(i).ToString
                End If
            Else
                ' Storing "" marks the line as absent, so the display block below leaves its box
                ' blank and its addend at 0.
                P収益list(ProJ(事業No, ButtonNo), i).収益 = ""
            End If
        Next
        Dim bb(5) As Double
        For i = 1 To 5
            bb(i) = 0
        Next
        If P収益list(ProJ(事業No, ButtonNo), 1).収益 <> "" Then
            TextBox52.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 1).収益), "###,##0")
            bb(1) = Double.Parse(P収益list(ProJ(事業No, ButtonNo), 1).収益)
        End If
        If P収益list(ProJ(事業No, ButtonNo), 2).収益 <> "" Then
            TextBox48.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 2).収益), "###,##0")
            bb(2) = Double.Parse(P収益list(ProJ(事業No, ButtonNo), 2).収益)
        End If
        If P収益list(ProJ(事業No, ButtonNo), 3).収益 <> "" Then
            TextBox44.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 3).収益), "###,##0")
            bb(3) = Double.Parse(P収益list(ProJ(事業No, ButtonNo), 3).収益)
        End If
        If P収益list(ProJ(事業No, ButtonNo), 4).収益 <> "" Then
            TextBox40.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 4).収益), "###,##0")
            bb(4) = Double.Parse(P収益list(ProJ(事業No, ButtonNo), 4).収益)
        End If
        If P収益list(ProJ(事業No, ButtonNo), 5).収益 <> "" Then
            TextBox36.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 5).収益), "###,##0")
            bb(5) = Double.Parse(P収益list(ProJ(事業No, ButtonNo), 5).収益)
        End If
        '項目の収益を合計
        収益合計(ProJ(事業No, ButtonNo)) = bb(1) + bb(2) + bb(3) + bb(4) + bb(5)
        ' The grouped format turns a total of 3500 into "3,500".
        TextBox57.Text = Format(収益合計(ProJ(事業No, ButtonNo)), "###,##0")
        ' Profit for this project slot is its revenue total minus its 費用合計, for example 3500 −
        ' 4000 = −500, shown as "-500". データ表示 calls 費用合計計算 before this method so that the cost
        ' figure has been refreshed first.
        P利益(ProJ(事業No, ButtonNo)) = 収益合計(ProJ(事業No, ButtonNo)) - 費用合計(ProJ(事業No, ButtonNo))
        TextBox58.Text = Format(P利益(ProJ(事業No, ButtonNo)), "###,##0")
    End Sub

    ''' <summary>
    ''' Redraws the whole sheet for the current project slot: project header, cost names, items,
    ''' counts and prices, then cost totals, then the same fields for revenue, then revenue totals,
    ''' then business totals. Counts use "###.0" and prices "###,##0".
    ''' </summary>
    Private Sub データ表示()
        プロジェクトDis()
        TextBox72.Text = P費用list(ProJ(事業No, ButtonNo), 1).科目
        TextBox73.Text = P費用list(ProJ(事業No, ButtonNo), 2).科目
        TextBox74.Text = P費用list(ProJ(事業No, ButtonNo), 3).科目
        TextBox75.Text = P費用list(ProJ(事業No, ButtonNo), 4).科目
        TextBox76.Text = P費用list(ProJ(事業No, ButtonNo), 5).科目
        TextBox16.Text = P費用list(ProJ(事業No, ButtonNo), 1).項目
        TextBox23.Text = P費用list(ProJ(事業No, ButtonNo), 2).項目
        TextBox27.Text = P費用list(ProJ(事業No, ButtonNo), 3).項目
        TextBox31.Text = P費用list(ProJ(事業No, ButtonNo), 4).項目
        TextBox35.Text = P費用list(ProJ(事業No, ButtonNo), 5).項目

        ' Each count box is emptied before the conditional fill, so a line that is empty in the
        ' store does not keep text from the previously shown project.
        TextBox17.Text = "" : TextBox22.Text = "" : TextBox26.Text = ""
        TextBox30.Text = "" : TextBox34.Text = ""
        If P費用list(ProJ(事業No, ButtonNo), 1).回数 <> "" Then
            TextBox17.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 1).回数), "###.0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 2).回数 <> "" Then
            TextBox22.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 2).回数), "###.0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 3).回数 <> "" Then
            TextBox26.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 3).回数), "###.0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 4).回数 <> "" Then
            TextBox30.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 4).回数), "###.0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 5).回数 <> "" Then
            TextBox34.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 5).回数), "###.0")
        End If

        ' Price boxes are emptied first for the same reason, because only non-empty stored prices
        ' are written back.
        TextBox18.Text = "" : TextBox21.Text = "" : TextBox25.Text = ""
        TextBox29.Text = "" : TextBox33.Text = ""
        If P費用list(ProJ(事業No, ButtonNo), 1).単価 <> "" Then
            TextBox18.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 1).単価), "###,##0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 2).単価 <> "" Then
            TextBox21.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 2).単価), "###,##0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 3).単価 <> "" Then
            TextBox25.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 3).単価), "###,##0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 4).単価 <> "" Then
            TextBox29.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 4).単価), "###,##0")
        End If
        If P費用list(ProJ(事業No, ButtonNo), 5).単価 <> "" Then
            TextBox33.Text = Format(Double.Parse(P費用list(ProJ(事業No, ButtonNo), 5).単価), "###,##0")
        End If

        ' These boxes are blanked before 費用合計計算 runs, so a value from the previous redraw does not
        ' remain unless that method rewrites it.
        TextBox19.Text = "" : TextBox20.Text = "" : TextBox24.Text = ""
        TextBox28.Text = "" : TextBox32.Text = "" : TextBox56.Text = ""
        費用合計計算()
        TextBox67.Text = P収益list(ProJ(事業No, ButtonNo), 1).科目
        TextBox68.Text = P収益list(ProJ(事業No, ButtonNo), 2).科目
        TextBox69.Text = P収益list(ProJ(事業No, ButtonNo), 3).科目
        TextBox70.Text = P収益list(ProJ(事業No, ButtonNo), 4).科目
        TextBox71.Text = P収益list(ProJ(事業No, ButtonNo), 5).科目

        TextBox55.Text = P収益list(ProJ(事業No, ButtonNo), 1).項目
        TextBox51.Text = P収益list(ProJ(事業No, ButtonNo), 2).項目
        TextBox47.Text = P収益list(ProJ(事業No, ButtonNo), 3).項目
        TextBox43.Text = P収益list(ProJ(事業No, ButtonNo), 4).項目
        TextBox39.Text = P収益list(ProJ(事業No, ButtonNo), 5).項目

        ' Revenue count boxes are cleared before refilling, matching the cost side.
        TextBox54.Text = "" : TextBox50.Text = "" : TextBox46.Text = ""
        TextBox42.Text = "" : TextBox38.Text = ""
        If P収益list(ProJ(事業No, ButtonNo), 1).回数 <> "" Then
            TextBox54.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 1).回数), "###.0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 2).回数 <> "" Then
            TextBox50.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 2).回数), "###.0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 3).回数 <> "" Then
            TextBox46.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 3).回数), "###.0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 4).回数 <> "" Then
            TextBox42.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 4).回数), "###.0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 5).回数 <> "" Then
            TextBox38.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 5).回数), "###.0")
        End If

        ' Revenue price boxes are cleared before refilling, which also replaces the text just
        ' formatted by a Validated handler with the same formatted value.
        TextBox53.Text = "" : TextBox49.Text = "" : TextBox45.Text = ""
        TextBox41.Text = "" : TextBox37.Text = ""
        If P収益list(ProJ(事業No, ButtonNo), 1).単価 <> "" Then
            TextBox53.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 1).単価), "###,##0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 2).単価 <> "" Then
            TextBox49.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 2).単価), "###,##0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 3).単価 <> "" Then
            TextBox45.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 3).単価), "###,##0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 4).単価 <> "" Then
            TextBox41.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 4).単価), "###,##0")
        End If
        If P収益list(ProJ(事業No, ButtonNo), 5).単価 <> "" Then
            TextBox37.Text = Format(Double.Parse(P収益list(ProJ(事業No, ButtonNo), 5).単価), "###,##0")
        End If
        ' The revenue result boxes are cleared because 収益合計計算 writes only lines with a stored 収益,
        ' so a line that became empty shows blank.
        TextBox52.Text = "" : TextBox48.Text = "" : TextBox44.Text = ""
        TextBox40.Text = "" : TextBox36.Text = ""
        収益合計計算()
        合計計算()
    End Sub
    ''' <summary>
    ''' Business totals add 費用合計 and 収益合計 over project slots 1 to 5 of 事業No, then profit = revenue −
    ''' cost, for example revenues 3500, 0, 0, 0, 0 and costs 4000, 1000, 0, 0, 0 give −1,500. Any
    ''' exception is shown in a dialog titled エラー instead of propagating, and the boxes after the
    ''' failing step keep their old text.
    ''' </summary>
    Private Sub 合計計算()
        Try
            事業費用(事業No) = 費用合計(ProJ(事業No, 1)) + 費用合計(ProJ(事業No, 2)) + 費用合計(ProJ(事業No, 3)) + 費用合計(ProJ(事業No, 4)) + 費用合計(ProJ(事業No, 5))

            TextBox59.Text = Format(事業費用(事業No), "###,##0")
            事業収益(事業No) = 収益合計(ProJ(事業No, 1)) + 収益合計(ProJ(事業No, 2)) + 収益合計(ProJ(事業No, 3)) + 収益合計(ProJ(事業No, 4)) + 収益合計(ProJ(事業No, 5))
            TextBox60.Text = Format(事業収益(事業No), "###,##0")
            事業利益(事業No) = 事業収益(事業No) - 事業費用(事業No)
            TextBox61.Text = Format(事業利益(事業No), "###,##0")
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "エラー")
        End Try
    End Sub
#End Region
#Region "費用項目使用数をカウント"

#End Region
#Region " F12_事業内容遷移"
    ''' <summary>
    ''' Same digit-and-Backspace filter as the revenue price boxes, here on a cost-side box.
    ''' </summary>
    Private Sub TextBox19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox19.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace filter on another cost-side box.
    ''' </summary>
    Private Sub TextBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox20.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then

        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace filter.
    ''' </summary>
    Private Sub TextBox24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox24.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace filter.
    ''' </summary>
    Private Sub TextBox28_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox28.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace filter.
    ''' </summary>
    Private Sub TextBox32_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox32.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then

        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace filter on TextBox56, which データ表示 also blanks before cost totals are
    ''' computed.
    ''' </summary>
    Private Sub TextBox56_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox56.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub
#End Region
#Region "F12_収益関連処理"
    ''' <summary>
    ''' Revenue result boxes also accept only digits and Backspace, but 収益合計計算 overwrites them with
    ''' computed, grouped values on every redraw.
    ''' </summary>
    Private Sub TextBox52_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox52.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox48_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox48.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox44_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox44.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox40_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox40.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox36_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox36.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter on the project revenue total box, which 収益合計計算 overwrites.
    ''' </summary>
    Private Sub TextBox57_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox57.KeyPress
        If (("0"c <= e.KeyChar) AndAlso (e.KeyChar <= "9"c) OrElse e.KeyChar = ControlChars.Back) Then

        Else
            e.Handled = True
        End If
    End Sub
#End Region
#Region "F12_感想"
    ''' <summary>
    ''' Every edit, keystroke by keystroke, is copied straight into 感想stF12, so no separate save
    ''' step is needed for this text.
    ''' </summary>
    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF12 = RichTextBox5.Text
    End Sub
#End Region
#Region "F12_評価点"
    ''' <summary>
    ''' The five buttons map to scores in reverse order, RadioButton1 giving 5 down to RadioButton5
    ''' giving 1, and each handler assigns without reading Checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F12 = 5
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F12 = 4
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F12 = 3
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F12 = 2
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F12 = 1
    End Sub
#End Region
#Region "F12_説明書き"
    ''' <summary>
    ''' Hover help is written to the status bar. 科目リスト登録 resets that bar to a single space.
    ''' </summary>
    Private Sub TextBox8_MouseHover(sender As Object, e As EventArgs) Handles TextBox8.MouseHover
        ToolStripStatusLabel1.Text = "[プロジェクト内容] 定款で規定した事業を作業に分解したプロジェクト"
    End Sub

    Private Sub GroupBox4_MouseHover(sender As Object, e As EventArgs) Handles GroupBox4.MouseHover
        ToolStripStatusLabel1.Text = "[費用] 費用がかからない事業はない。[回数]は、事業の具体的な事業目標となる。"
    End Sub

    Private Sub GroupBox5_MouseHover(sender As Object, e As EventArgs) Handles GroupBox5.MouseHover
        ToolStripStatusLabel1.Text = "[収益] (収益－費用)＞利益であっても、事業全体で、 (収益－費用)＜利益であればよい。"
    End Sub
#End Region
#Region "OFF処理"
    ''' <summary>
    ''' Hovering this group hides both subject-list editors, and each Off routine also runs 科目リスト登録,
    ''' so list edits are copied into the arrays when the editors close.
    ''' </summary>
    Private Sub GroupBox2_MouseHover(sender As Object, e As EventArgs) Handles GroupBox2.MouseHover
        HiyouButtonOff()
        SyuuekiButtonOff()
    End Sub
#End Region
#Region "ナビゲートボタン処理"
    ''' <summary>
    ''' The form name is recorded in 保存フォーム before the next form is shown and this one closes.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        保存フォーム = "Form12_資源流通工夫"
        Form18_LM.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves to Form20_損益 and closes this form without setting 保存フォーム.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Form20_損益.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' TextBox66 holds a 1-based position, so "3" inserts at index 2. It must parse as an integer
    ''' from 1 to Count + 1, or Insert throws. An empty box appends instead.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If TextBox66.Text <> "" Then
            ListBox1.Items.Insert(Integer.Parse(TextBox66.Text) - 1, TextBox63.Text)
        Else
            ListBox1.Items.Add(TextBox63.Text)
        End If
        科目リスト登録()
    End Sub

    ''' <summary>
    ''' With nothing selected, nothing changes. Otherwise the removal is followed by appending an
    ''' empty entry, so a list of 5 stays at 5. 科目リスト登録 writes only indexes below Count, so this
    ''' keeps the last array slot overwritten with "" instead of keeping the removed list's old last
    ''' name.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If ListBox1.SelectedIndex = -1 Then
            Exit Sub
        Else
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            科目リスト登録()
            TextBox63.Text = ""
            ListBox1.Items.Add(TextBox63.Text)
            科目リスト登録()
        End If
    End Sub

    ''' <summary>
    ''' Same positional insert as Button9, for revenue subjects, using TextBox65 as the 1-based
    ''' position and TextBox64 as the name.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If TextBox65.Text <> "" Then
            ListBox2.Items.Insert(Integer.Parse(TextBox65.Text) - 1, TextBox64.Text)
        Else
            ListBox2.Items.Add(TextBox64.Text)
        End If
        科目リスト登録()
    End Sub

    ''' <summary>
    ''' Same remove-then-append-blank sequence as Button10, keeping ListBox2's count and so the 収益科目
    ''' slots aligned.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If ListBox2.SelectedIndex = -1 Then
            Exit Sub
        Else
            ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
            科目リスト登録()
            TextBox64.Text = ""
            ListBox2.Items.Add(TextBox64.Text)
            科目リスト登録()
        End If
    End Sub

    ''' <summary>
    ''' Copies the current list contents into the subject arrays on demand.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        科目リスト登録()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        科目リスト登録()
    End Sub

    ''' <summary>
    ''' Only shows the revenue-subject editor; registration happens when SyuuekiButtonOff hides it.
    ''' </summary>
    Private Sub SyuuekiButton()
        ListBox2.Visible = True
        TextBox64.Visible = True
        TextBox65.Visible = True
        Button11.Visible = True
        Button12.Visible = True
        Button13.Visible = True
        Label35.Visible = True
    End Sub

    Private Sub SyuuekiButtonOff()
        ListBox2.Visible = False
        TextBox64.Visible = False
        TextBox65.Visible = False
        Button11.Visible = False
        Button12.Visible = False
        Button13.Visible = False
        Label35.Visible = False
        科目リスト登録()
    End Sub

    ''' <summary>
    ''' Only shows the cost-subject editor; HiyouButtonOff registers the list when hiding it.
    ''' </summary>
    Private Sub HiyouButton()
        ListBox1.Visible = True
        TextBox63.Visible = True
        TextBox66.Visible = True
        Button9.Visible = True
        Button10.Visible = True
        Button14.Visible = True
        Label36.Visible = True
    End Sub

    Private Sub HiyouButtonOff()
        ListBox1.Visible = False
        TextBox63.Visible = False
        TextBox66.Visible = False
        Button9.Visible = False
        Button10.Visible = False
        Button14.Visible = False
        Label36.Visible = False
        科目リスト登録()
    End Sub
#End Region
#Region "科目リスト登録処理"
    ''' <summary>
    ''' Copies list items into the arrays at the same indexes, leaving slots at or beyond the item
    ''' count untouched. The two loops sit in separate Try blocks, so a failure in the revenue copy
    ''' (ErrＡ) still lets the cost copy (ErrＢ) run. A failing loop stops at the item that threw.
    ''' </summary>
    Private Sub 科目リスト登録()
        Try
            For INDEX As Integer = 0 To ListBox2.Items.Count - 1
                収益科目(INDEX) = CStr(ListBox2.Items(INDEX))
            Next
        Catch ex As System.Exception
            MessageBox.Show("ErrＡ")
        End Try
        Try
            For INDEX As Integer = 0 To ListBox1.Items.Count - 1
                費用科目(INDEX) = CStr(ListBox1.Items(INDEX))
            Next
        Catch ex As System.Exception
            MessageBox.Show("ErrＢ")
        End Try
        ToolStripStatusLabel1.Text = " "
    End Sub
#End Region

#Region "FileNo読込・書込処理"
#End Region
End Class
