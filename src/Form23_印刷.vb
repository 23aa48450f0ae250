''' <summary>
''' The print menu: each button opens one of the four print-and-save views.
''' </summary>
Public Class Form23_印刷

    ''' <summary>
    ''' Each button shows its target form and only then closes this one, the order every other form
    ''' here uses when it moves to another screen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form24_Form印刷保存.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form25_NPO印刷.Show()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form26_評価印刷.Show()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form27_会計業務監査.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Button5 goes back to Form2_目次, as Button1 does on the section forms.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form2_目次.Show()
        Me.Close()
    End Sub
End Class
