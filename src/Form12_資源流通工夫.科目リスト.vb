' Lets the user assign revenue and expense account names to five slots each of one project record,
' by picking names from two lists. 科目リスト読込 fills ListBox2 from 収益科目 and ListBox1 from 費用科目.
' Releasing the mouse over TextBox67–71 copies the ListBox2 selection into that box and into
' P収益list slots 1–5. TextBox72–76 do the same from ListBox1 into P費用list slots 1–5. The row in
' both tables is ProJ(事業No, ButtonNo), so those two fields decide which record every pick changes.
' Button15 moves on to Form21_管理部門, and Button16 saves through データ保存.
Partial Public Class Form12_資源流通工夫
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two are passed together to ProJ to choose the row of P収益list and P費用list that every
    ''' MouseUp handler writes to, so changing either one redirects all ten slots.
    ''' </summary>
    Dim 事業No, ButtonNo As Integer

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    '-------------------------------------------------------------------------
    Private Sub 科目リスト読込()
        Dim I As Integer
        ' Index 1 is the readiness test: if either table is blank there, the method returns before
        ' clearing anything, so both list boxes keep their current items.
        If 収益科目(1) = "" Then Return
        If 費用科目(1) = "" Then Return
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ' The loops start at 0, so an entry at index 0 is listed too. Blank entries anywhere are
        ' skipped, so a list position need not equal the array index; for example, if index 2 is
        ' blank, index 3 shows up third.
        For I = 0 To UBound(収益科目)
            If 収益科目(I) <> "" Then
                ListBox2.Items.Add(収益科目(I))
            End If
        Next
        For I = 0 To UBound(費用科目)
            If 費用科目(I) <> "" Then
                ListBox1.Items.Add(費用科目(I))
            End If
        Next

    End Sub
    '-------------------------------------------------------------------------
    Private Sub Form12_資源流通工夫_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        ' Moving the pointer onto the form itself, off the text boxes, blanks the status hint.
        ToolStripStatusLabel1.Text = ""
    End Sub
    Private Sub TextBox67_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.MouseHover
        SyuuekiButton()
    End Sub
    Private Sub TextBox67_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox67.MouseUp
        ' If nothing is selected in ListBox2, SelectedItem is Nothing and the box becomes empty,
        ' and the next line then stores that empty name in slot 1.
        TextBox67.Text = ListBox2.SelectedItem
        ' Clearing the selection means a click on a second box without a fresh pick stores an
        ' empty name rather than repeating the previous account.
        ListBox2.ClearSelected()
        ' TextBox67 through TextBox71 map to slots 1 through 5 in that order, and each handler
        ' hard-codes its own slot number.
        P収益list(ProJ(事業No, ButtonNo), 1).科目 = TextBox67.Text
    End Sub
    Private Sub TextBox68_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox68.MouseHover
        SyuuekiButton()
    End Sub
    Private Sub TextBox68_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox68.MouseUp
        TextBox68.Text = ListBox2.SelectedItem
        ListBox2.ClearSelected()
        P収益list(ProJ(事業No, ButtonNo), 2).科目 = TextBox68.Text
    End Sub
    Private Sub TextBox69_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox69.MouseHover
        SyuuekiButton()
    End Sub
    Private Sub TextBox69_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox69.MouseUp
        TextBox69.Text = ListBox2.SelectedItem
        ListBox2.ClearSelected()
        P収益list(ProJ(事業No, ButtonNo), 3).科目 = TextBox69.Text
    End Sub
    Private Sub TextBox70_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox70.MouseHover
        SyuuekiButton()
    End Sub
    Private Sub TextBox70_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox70.MouseUp
        TextBox70.Text = ListBox2.SelectedItem
        ListBox2.ClearSelected()
        P収益list(ProJ(事業No, ButtonNo), 4).科目 = TextBox70.Text
    End Sub
    Private Sub TextBox71_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox71.MouseHover
        SyuuekiButton()
    End Sub
    Private Sub TextBox71_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox71.MouseUp
        TextBox71.Text = ListBox2.SelectedItem
        ListBox2.ClearSelected()
        P収益list(ProJ(事業No, ButtonNo), 5).科目 = TextBox71.Text
    End Sub
    Private Sub TextBox72_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.MouseHover
        HiyouButton()
    End Sub
    Private Sub TextBox73_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.MouseHover
        HiyouButton()
    End Sub
    Private Sub TextBox74_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.MouseHover
        HiyouButton()
    End Sub
    Private Sub TextBox75_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.MouseHover
        HiyouButton()
    End Sub
    Private Sub TextBox76_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.MouseHover
        HiyouButton()
    End Sub
    Private Sub TextBox72_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox72.MouseUp
        ' The expense side mirrors the revenue handlers: ListBox1 feeds TextBox72–76, which write
        ' to P費用list slots 1 to 5 of the same ProJ row.
        TextBox72.Text = ListBox1.SelectedItem
        ListBox1.ClearSelected()
        P費用list(ProJ(事業No, ButtonNo), 1).科目 = TextBox72.Text
    End Sub
    Private Sub TextBox73_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox73.MouseUp
        TextBox73.Text = ListBox1.SelectedItem
        ListBox1.ClearSelected()
        P費用list(ProJ(事業No, ButtonNo), 2).科目 = TextBox73.Text
    End Sub
    Private Sub TextBox74_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox74.MouseUp
        TextBox74.Text = ListBox1.SelectedItem
        ListBox1.ClearSelected()
        P費用list(ProJ(事業No, ButtonNo), 3).科目 = TextBox74.Text
    End Sub
    Private Sub TextBox75_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox75.MouseUp
        TextBox75.Text = ListBox1.SelectedItem
        ListBox1.ClearSelected()
        P費用list(ProJ(事業No, ButtonNo), 4).科目 = TextBox75.Text
    End Sub
    Private Sub TextBox76_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox76.MouseUp
        TextBox76.Text = ListBox1.SelectedItem
        ListBox1.ClearSelected()
        P費用list(ProJ(事業No, ButtonNo), 5).科目 = TextBox76.Text
    End Sub
    '-------------------------------------------------------------------------
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' FopenFg makes this a one-time step: only a click made while it is False reveals Button3
        ' and Button8, and every later click just switches forms.
        If FopenFg = False Then
            FopenFg = True
            Button3.Visible = True
            Button8.Visible = True
        End If
        Form21_管理部門.Show()
        Close()
    End Sub
    Private Sub Button15_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.MouseHover
        ToolStripStatusLabel1.Text = "管理部門の収益・費用を入力します。その後に「事業別予算書」のボタンをクリックしてください。"
    End Sub
    '-------------------------------------------------------------------------
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        保存Fg = True
        ' The wait cursor covers only the データ保存 call, and 保存Fg is already True by the time the
        ' save runs.
        Cursor = System.Windows.Forms.Cursors.WaitCursor

        データ保存()

        Cursor = System.Windows.Forms.Cursors.Default

    End Sub
End Class
