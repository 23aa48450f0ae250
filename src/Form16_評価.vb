''' <summary>
''' 自己評価: a read-only summary of every section's self-rating and comment, and of the scores the
''' checklists, the evaluation and the audit have computed.
''' </summary>
Public Class Form16_評価

    Private Sub Form16_評価_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The ratings run 5 (良い) down to 1 (わからない); 0 is a section never rated.
        Dim 評語() As String = {"", "わからない", "改善が必要", "普通", "まあまあ", "良い"}
        Dim 項目() As String = {"ビジョン・ミッション", "事業", "権能", "規定", "組織", "特定非営利活動法人",
                               "内部環境・外部環境", "事業組み立て（ロジックモデル）", "資源流通と工夫（ビジネスモデル）",
                               "事業計画・活動予算書", "内部評価・外部評価", "監査"}
        Dim 評価点() As Integer = {評価点F4, 評価点F5, 評価点F6, 評価点F7, 評価点F8, 評価点F9,
                                 評価点F10, 評価点F11, 評価点F12, 評価点F13, 評価点F14, 評価点F15}
        Dim 感想() As String = {感想stF4, 感想stF5, 感想stF6, 感想stF7, 感想stF8, 感想stF9,
                               感想stF10, 感想stF11, 感想stF12, 感想stF13, 感想stF14, 感想stF15}
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To UBound(項目)
            DataGridView1.Rows.Add(項目(i), 評語(評価点(i)), 感想(i))
        Next
        ' The checklist scores are shown as the views show them: a percentage of 90, and a result
        ' below 1 as 0.
        TextBox1.Text = Format(Math.Max(0, CInt(組織評価点 / 90 * 100)), "##0")
        TextBox2.Text = Format(Math.Max(0, CInt(NOP法人評価点 / 90 * 100)), "##0")
        TextBox3.Text = Format(内部評価, "##0")
        TextBox4.Text = Format(外部評価, "##0")
        TextBox5.Text = Format(会計監査値, "##0")
        TextBox6.Text = Format(業務監査値, "##0")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2_目次.Show()
        Me.Close()
    End Sub
End Class
