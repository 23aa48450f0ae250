''' <summary>
''' Read-only logic model of the whole organisation: each named business with its projects, each
''' followed from the project through the direct effect to the long-term outcome.
''' </summary>
Public Class Form18_LM

    Private Sub Form18_LM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim k As Integer = 1
        ' The same table as Form12_資源流通工夫 builds: ProJ(i, j) = (i - 1) * 5 + j. This form can
        ' open from Form2_目次 before any form that builds it.
        For i = 1 To 15
            For j = 1 To 5
                ProJ(i, j) = k
                k = k + 1
            Next
        Next
        Dim sb As New System.Text.StringBuilder
        ' Businesses without a name and projects without a name are left out.
        For i = 1 To 15
            If 事業リストst(i - 1) <> "" Then
                sb.AppendLine("●" & 事業リストst(i - 1))
                For j = 1 To 5
                    If PJlist(ProJ(i, j)).プロジェクト名 <> "" Then
                        sb.AppendLine(vbTab & PJlist(ProJ(i, j)).プロジェクト名 & " → " & PJlist(ProJ(i, j)).直接効果 & " → " &
                                      PJlist(ProJ(i, j)).短期成果 & " → " & PJlist(ProJ(i, j)).中期成果 & " → " & PJlist(ProJ(i, j)).長期成果)
                    End If
                Next
                sb.AppendLine()
            End If
        Next
        RichTextBox1.Text = sb.ToString
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns to the form named in 保存フォーム, as Form19_表示 does. If nothing matches, this form
    ''' just closes.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If 保存フォーム = "Form2_目次" Then
            Form2_目次.Show()
        ElseIf 保存フォーム = "Form12_資源流通工夫" Then
            Form12_資源流通工夫.Show()
        End If
        Me.Close()
    End Sub
End Class
