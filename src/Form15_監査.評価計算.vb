' Turns the answers picked in groups of radio buttons into two audit percentages and lets the user
' show, save or leave them. Each CheckedChanged handler adds its button's weight to GyoumuCheck
' when the button becomes checked and subtracts it when the button is cleared, so the total tracks
' the current picks. 評価計算 divides KaikeiCheck by 35 and GyoumuCheck by 45, scales both to percent,
' and uses KaikeiFg to toggle the result labels between shown and hidden. The save and move-on
' buttons run KansaKeisan first, and another button shows reference text with links to two outside
' documents.
Partial Public Class Form15_監査
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Visibility toggle for the result labels. False means the labels are hidden and the next 評価計算
    ''' call computes and shows them. As a Boolean it starts False.
    ''' </summary>
    Dim KaikeiFg As Boolean

    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Adds 2 while checked and takes the same 2 back when cleared, so GyoumuCheck returns to its
    ''' earlier value after a check and uncheck.
    ''' </summary>
    Private Sub RadioButton44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton44.CheckedChanged
        If RadioButton44.Checked = True Then
            GyoumuCheck += 2
        ElseIf RadioButton44.Checked <> True Then
            GyoumuCheck -= 2
        End If
    End Sub

    Private Sub RadioButton45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton45.CheckedChanged
        If RadioButton45.Checked = True Then
            GyoumuCheck += 1
        ElseIf RadioButton45.Checked <> True Then
            GyoumuCheck -= 1
        End If
    End Sub


    ''' <summary>
    ''' Weights run 5 down to 1 across RadioButton76 to RadioButton80. Picking another button in a
    ''' group clears the old one, so two handlers fire and the total moves by the difference. For
    ''' example, moving from RadioButton76 (5) to RadioButton78 (3) gives -5 and +3, a net -2.
    ''' </summary>
    Private Sub RadioButton76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton76.CheckedChanged
        If RadioButton76.Checked = True Then
            GyoumuCheck += 5
        ElseIf RadioButton76.Checked <> True Then
            GyoumuCheck -= 5
        End If
    End Sub

    Private Sub RadioButton77_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton77.CheckedChanged
        If RadioButton77.Checked = True Then
            GyoumuCheck += 4
        ElseIf RadioButton77.Checked <> True Then
            GyoumuCheck -= 4
        End If
    End Sub

    Private Sub RadioButton78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton78.CheckedChanged
        If RadioButton78.Checked = True Then
            GyoumuCheck += 3
        ElseIf RadioButton78.Checked <> True Then
            GyoumuCheck -= 3
        End If
    End Sub

    Private Sub RadioButton79_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton79.CheckedChanged
        If RadioButton79.Checked = True Then
            GyoumuCheck += 2
        ElseIf RadioButton79.Checked <> True Then
            GyoumuCheck -= 2
        End If
    End Sub

    Private Sub RadioButton80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton80.CheckedChanged
        If RadioButton80.Checked = True Then
            GyoumuCheck += 1
        ElseIf RadioButton80.Checked <> True Then
            GyoumuCheck -= 1
        End If
    End Sub


    ''' <summary>
    ''' A second set of weights, 5 down to 1, across RadioButton81 to RadioButton85. It adds into
    ''' the same GyoumuCheck total as the set above.
    ''' </summary>
    Private Sub RadioButton81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton81.CheckedChanged
        If RadioButton81.Checked = True Then
            GyoumuCheck += 5
        ElseIf RadioButton81.Checked <> True Then
            GyoumuCheck -= 5
        End If
    End Sub

    Private Sub RadioButton82_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton82.CheckedChanged
        If RadioButton82.Checked = True Then
            GyoumuCheck += 4
        ElseIf RadioButton82.Checked <> True Then
            GyoumuCheck -= 4
        End If
    End Sub

    Private Sub RadioButton83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton83.CheckedChanged
        If RadioButton83.Checked = True Then
            GyoumuCheck += 3
        ElseIf RadioButton83.Checked <> True Then
            GyoumuCheck -= 3
        End If
    End Sub

    Private Sub RadioButton84_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton84.CheckedChanged
        If RadioButton84.Checked = True Then
            GyoumuCheck += 2
        ElseIf RadioButton84.Checked <> True Then
            GyoumuCheck -= 2
        End If
    End Sub

    Private Sub RadioButton85_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton85.CheckedChanged
        If RadioButton85.Checked = True Then
            GyoumuCheck += 1
        ElseIf RadioButton85.Checked <> True Then
            GyoumuCheck -= 1
        End If
    End Sub


    'Button1_Click
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click toggles the display: it either computes and shows the scores or hides them if
        ' they are already shown.
        Call 評価計算()
    End Sub

    Public Sub 評価計算()
        If KaikeiFg = False Then
            Me.Label2.Visible = True
            Me.Label3.Visible = True
            Me.Label4.Visible = True
            Me.Label5.Visible = True
            ' A KaikeiCheck of 28 gives 28 / 35 * 100 = 80. "/" is floating division, and the
            ' "##0" format rounds to a whole number without leading zeros.
            Me.Label3.Text = Format(KaikeiCheck / 35 * 100, "##0")
            会計監査値 = KaikeiCheck / 35 * 100

            ' A GyoumuCheck of 30 gives 30 / 45 * 100 ≈ 66.67, which displays as "67". 業務監査値 is
            ' assigned from the expression itself, not from the formatted text.
            Me.Label5.Text = Format(GyoumuCheck / 45 * 100, "##0")
            業務監査値 = GyoumuCheck / 45 * 100

            KaikeiFg = True

        ElseIf KaikeiFg = True Then
            ' Only the labels are hidden. 会計監査値 and 業務監査値 keep their last computed values.
            Me.Label2.Visible = False
            Me.Label3.Visible = False
            Me.Label4.Visible = False
            Me.Label5.Visible = False
            KaikeiFg = False
        End If
    End Sub

    'Button3_Click
    ' 参考情報
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim selected As DialogResult
            ' YesNoCancel with Button2 as the default, so pressing Enter picks No. Cancel or
            ' closing the box opens nothing.
            selected = MessageBox.Show("[監事の業務]" & vbLf &
                "特定非営利活動促進法 第18条" & vbLf &
                "監事は次に掲げる職務を行う" & vbLf &
                "  一  理事の業務執行の状況を監査すること。" & vbLf &
                "  二  特定非営利活動法人の財産の状況を監査すること。" & vbLf &
                "  三  前二号の規定による監査の結果、特定非営利活動法人の業務又は財産に関し不正の行為又は法令若しくは定款に違反する重大な事実があることを発見した場合は、これを社員総会又は所轄庁に報告すること。" & vbLf &
                "  四  前号の報告をするために必要がある場合には、社員総会を招集すること。" & vbLf &
                "  五  理事の業務執行の状況又は特定非営利活動法人の財産の状況について、理事に意見を述べること。" & vbLf &
                vbLf &
                "監査というと会計監査だけが監査であるかのように誤解があるが、適切な運営がされているか法人の業務についても監査しなければならない。" & vbLf &
                "監事は理事会に出席して、意見を述べることも大切な業務です。" & vbLf &
                vbLf &
                "ＮＰＯ法人会計基準ハンドブック" & vbLf &
                "http://npokaikeikijun.jp/wp-content/uploads/2012/02/handbook201202.pdf" & vbLf &
                "監査のチェックリスト" & vbLf &
                " http://www.npoatpro.org/kaikeitools/audit.pdf" & vbLf &
                vbLf &
                "外部リンク" & vbLf &
                "「はい」をクリックで、「ＮＰＯ法人会計基準ハンドブック」を" & vbLf &
                "「いいえ」をクリックで、「監査のチェックリスト」にリンクします。", "参考", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If selected = DialogResult.Yes Then
                ' Process.Start with an address hands it to the system's default handler. Any
                ' exception is caught below and its message is shown.
                System.Diagnostics.Process.Start("http://npokaikeikijun.jp/wp-content/uploads/2012/02/handbook201202.pdf")
            ElseIf selected = DialogResult.No Then
                System.Diagnostics.Process.Start("http://www.npoatpro.org/kaikeitools/audit.pdf")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' KansaKeisan runs before 保存Fg is set and データ保存 is called, so the save follows whatever
        ' that call updates.
        Call KansaKeisan()
        保存Fg = True
        ' The wait cursor spans only the データ保存 call and is set back to Default once the call
        ' returns.
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub


    'Button6_Click
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call KansaKeisan()
        ' Shows the next form before closing this one.
        Form27_フォーム監査.Show()
        Me.Close()
    End Sub

End Class
