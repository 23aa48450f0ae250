Imports Loupe2015.Module1

''' <summary>
''' Form12_資源流通工夫 (business model and project budgets), Form21_管理部門 and Form20_損益, reached
''' from Form2_目次's 資源流通と工夫 button.
''' </summary>
Public Class BudgetTests
    ''' <summary>
    ''' Two businesses are named for every test. 事業リストst counts from 0 while 事業内容 counts from 1, so
    ''' 事業A pairs with 講座.
    ''' </summary>
    Public Sub New()
        UI.CloseAll()
        事業リストst(0) = "事業A" : 事業リストst(1) = "事業B"
        事業内容(1) = "講座" : 事業内容(2) = "相談"
    End Sub

    ''' <summary>
    ''' Calls a protected On… method of Control through reflection, so the form's handlers run as
    ''' though the mouse or focus event had happened. An unknown name makes GetMethod return
    ''' Nothing, and the Invoke then throws.
    ''' </summary>
    Private Shared Sub Raise(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Types text into a box and leaves it, which validates it.</summary>
    Private Shared Sub Type(box As TextBox, text As String, nextBox As Control)
        ' Moving focus away from the box is what fires its validation handlers. The tests pass a
        ' project's count and price boxes as each other's nextBox.
        box.Focus() : box.Text = text : nextBox.Focus()
    End Sub

    ''' <summary>Form2_目次 → 資源流通と工夫, with the revenue list's editor shown.</summary>
    Private Shared Function Open12() As Form12_資源流通工夫
        Dim m = UI.Forms.Form2_目次
        m.Show()
        m.TextBox1.Text = "山田" : m.TextBox2.Text = "y@example.org" : m.TextBox3.Text = "事務局"
        m.Button7.PerformClick()
        Dim f = UI.Forms.Form12_資源流通工夫
        ' The returned form is the default instance, so Open20 and later look-ups of
        ' UI.Forms.Form12_資源流通工夫 reach the same form.
        Raise(f.TextBox67, "OnMouseHover", EventArgs.Empty)
        Return f
    End Function

    ''' <summary>管理部門 → Form21, then 戻る and 事業別予算書; the rows action fills Form21 on the way.</summary>
    Private Shared Function Open20(f As Form12_資源流通工夫, Optional rows As Action(Of DataGridView) = Nothing) As DataGridView
        f.Button15.PerformClick()
        ' The rows action runs while Form21 is open and before Button11 (戻る), so any cells it
        ' types are in place when Form21 is left.
        rows?.Invoke(UI.Forms.Form21_管理部門.DataGridView1)
        UI.Forms.Form21_管理部門.Button11.PerformClick()
        UI.Forms.Form12_資源流通工夫.Button8.PerformClick()
        ' Column indexes used on this grid follow its header order. With only 事業A and 事業B, the
        ' assertions read column 4 as 管理部門 and column 5 as the total.
        Return UI.Forms.Form20_損益.DataGridView1
    End Function

    ''' <summary>A timer that accepts the dialogs Form21 and Form19 show, once started.</summary>
    Friend Shared Function AcceptDialogs() As Timer
        ' Tick runs on the UI thread and still fires while a modal dialog blocks the calling code.
        ' For that reason the timer is started before the click that opens the dialog and stopped
        ' after it.
        Dim accept As New Timer With {.Interval = 100}
        AddHandler accept.Tick, Sub()
                                    ' ToList copies the open modal forms first, because clicking
                                    ' an accept button can close a form and change
                                    ' Application.OpenForms during the loop.
                                    For Each d In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.AcceptButton IsNot Nothing).ToList()
                                        d.AcceptButton.PerformClick()
                                    Next
                                End Sub
        Return accept
    End Function

    Private Shared Function Row(g As DataGridView, label As String) As Integer
        ' Returns the index of the first row whose first column, trimmed, equals label. First
        ' throws InvalidOperationException when no row matches, which fails the test.
        Return Enumerable.Range(0, g.RowCount).First(Function(r) CStr(g(0, r).Value).Trim() = label)
    End Function

    <Fact>
    Public Sub ProjectRowsGiveAmountsTotalsAndProfit()
        UI.Run(Sub()
                   Dim f = Open12()
                   Assert.Equal("事業A", f.TextBox1.Text)
                   ' 2 × 1500 gives 3,000 in TextBox19 and 4 × 2000 gives 8,000 in TextBox48. The
                   ' project's cost and revenue totals repeat these in TextBox56 and TextBox57,
                   ' and TextBox58 shows 8,000 − 3,000 = 5,000.
                   Type(f.TextBox17, "2", f.TextBox18) : Type(f.TextBox18, "1500", f.TextBox17)
                   Type(f.TextBox50, "4", f.TextBox49) : Type(f.TextBox49, "2000", f.TextBox50)
                   Assert.Equal({"3,000", "8,000", "3,000", "8,000", "5,000"}, {f.TextBox19.Text, f.TextBox48.Text, f.TextBox56.Text, f.TextBox57.Text, f.TextBox58.Text})
                   ' RadioButton7 switches to another project. Its 1 × 500 makes its cost 500 and
                   ' its profit −500. TextBox59 to TextBox61 add across projects: cost 3,000 + 500
                   ' = 3,500, revenue 8,000, and 8,000 − 3,500 = 4,500.
                   f.RadioButton7.Checked = True
                   Type(f.TextBox22, "1", f.TextBox21) : Type(f.TextBox21, "500", f.TextBox22)
                   Assert.Equal({"500", "-500"}, {f.TextBox56.Text, f.TextBox58.Text})
                   Assert.Equal({"3,500", "8,000", "4,500"}, {f.TextBox59.Text, f.TextBox60.Text, f.TextBox61.Text})
                   ' Back on the first project, a cleared count means a later price gives no
                   ' amount, so TextBox19 stays empty and the project's cost total shows 0.
                   f.RadioButton6.Checked = True
                   Type(f.TextBox17, "", f.TextBox18)
                   Type(f.TextBox18, "3000", f.TextBox17)
                   Assert.Equal({"", "", "0"}, {f.TextBox17.Text, f.TextBox19.Text, f.TextBox56.Text})
                   ' Button1 moves to business 2, 事業B, and its totals start from 0.
                   f.Button1.PerformClick()
                   Assert.Equal({"2", "事業B", "0"}, {f.Label1.Text, f.TextBox1.Text, f.TextBox59.Text})
               End Sub)
    End Sub

    ''' <summary>
    ''' A revenue line whose count is cleared adds nothing, here or in 事業別予算書, though its title
    ''' is picked; a click into a cost name with no title picked leaves the name as typed.
    ''' </summary>
    <Fact>
    Public Sub ClearedRevenueLineAddsNothingAndAPlainClickKeepsTheName()
        UI.Run(Sub()
                   Dim f = Open12()
                   ' One revenue line of 1 × 700 is filed under 受取会費 by the click on TextBox67.
                   ' Clearing its count then empties the amount in TextBox52, and the revenue and
                   ' profit totals fall to 0 even though the title stays picked.
                   Type(f.TextBox54, "1", f.TextBox53) : Type(f.TextBox53, "700", f.TextBox54)
                   f.ListBox2.SelectedItem = "受取会費"
                   Raise(f.TextBox67, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Type(f.TextBox54, "", f.TextBox53) : Type(f.TextBox53, "800", f.TextBox54)
                   Assert.Equal({"", "0", "0"}, {f.TextBox52.Text, f.TextBox57.Text, f.TextBox58.Text})
                   ' With no cost title selected in ListBox1, the click into TextBox23 leaves the
                   ' typed name as it is.
                   f.TextBox23.Text = "会場費"
                   Raise(f.TextBox23, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Assert.Equal("会場費", f.TextBox23.Text)
                   Dim g = Open20(f)
                   ' The total column of 事業別予算書 shows 0 revenue, so the cleared line reached it as
                   ' nothing.
                   Assert.Equal("0", g(5, Row(g, "経常収益計")).Value)
               End Sub)
    End Sub

    ''' <summary>
    ''' The orientation picked in 事業別予算書's page setup reaches the preview and, after OK in the
    ''' print dialog, the print.
    ''' </summary>
    <Fact>
    Public Sub BudgetPrintTakesThePageSetupChoice()
        Dim landscape As New List(Of Boolean)
        ' The preview is closed. Any dialog holding a radio_landscape control has it ticked, and
        ' every dialog with an accept button is then accepted, which covers both page setup and
        ' the print dialog.
        Dim pick = ChecklistTests.Dialogs(Sub(d)
                                              If TypeOf d Is PrintPreviewDialog Then d.Close()
                                              Dim r = d.Controls.Find("radio_landscape", True)
                                              If r.Length > 0 Then CType(r(0), RadioButton).Checked = True
                                              d.AcceptButton?.PerformClick()
                                          End Sub)
        UI.Run(Sub()
                   Open20(Open12())
                   Dim f = UI.Forms.Form20_損益
                   ' Records the orientation of each page rendered, whether for the preview or for
                   ' the printer.
                   AddHandler f.PrintDocument1.PrintPage, Sub(s, e) landscape.Add(e.PageSettings.Landscape)
                   pick.Start()
                   f.Button3.PerformClick()
                   pick.Stop()
               End Sub)
        pick.Dispose()
        ' Exactly two pages are expected, one rendered for the preview and one for the print, and
        ' both must be landscape.
        Assert.Equal({True, True}, landscape)
        For i = 1 To 300    ' the printer stand-in has taken the page before the next test prints
            ' lpstat -o lists queued print jobs. It is polled every 100 ms for up to 300 tries,
            ' about 30 seconds, and the loop ends once the queue is empty.
            If ChecklistTests.Command("lpstat", "-o").Trim() = "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
    End Sub

    <Fact>
    Public Sub NewCostTitleReachesListAndBudget()
        UI.Run(Sub()
                   Dim f = Open12()
                   ' After the hover over TextBox72, Button9 adds the name in TextBox63 after 雑費,
                   ' at index 12, and leaves index 13 as Nothing.
                   Raise(f.TextBox72, "OnMouseHover", EventArgs.Empty)
                   f.TextBox63.Text = "会議費"
                   f.Button9.PerformClick()
                   Assert.Equal({"人件費", "雑費", "会議費", Nothing}, {費用科目(0), 費用科目(11), 費用科目(12), 費用科目(13)})
                   f.ListBox1.SelectedItem = "会議費"
                   ' Picking 会議費 and clicking TextBox73 files the cost line under that title. Its
                   ' 2 × 500 = 1,000 then shows in row 9.会議費 for 事業A (column 1), 事業部門計 (column 3)
                   ' and the total (column 5). With no revenue, the net change is −1,000.
                   Raise(f.TextBox73, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Type(f.TextBox22, "2", f.TextBox21) : Type(f.TextBox21, "500", f.TextBox22)
                   Dim g = Open20(f)
                   Dim r = Row(g, "9.会議費")
                   Assert.Equal({"1,000", "1,000", "1,000"}, {g(1, r).Value, g(3, r).Value, g(5, r).Value})
                   Assert.Equal("-1,000", g(5, Row(g, "当期経常増減額")).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub RevenueTitleInsertAndDeleteKeepListInStep()
        UI.Run(Sub()
                   Dim f = Open12()
                   f.TextBox64.Text = "会費収入" : f.TextBox65.Text = "2"
                   ' Button12 inserts TextBox64's title at the 1-based position given in
                   ' TextBox65. A value of 2 puts 会費収入 at index 1 and shifts the rest down, so
                   ' その他収益 moves to index 5.
                   f.Button12.PerformClick()
                   Assert.Equal({"受取会費", "会費収入", "受取寄附金", "その他収益"}, {収益科目(0), 収益科目(1), 収益科目(2), 収益科目(5)})
                   f.ListBox2.SelectedIndex = 0
                   ' Button11 deletes the selected title at index 0. Everything shifts up one
                   ' place, その他収益 returns to index 4, and the freed last slot becomes "".
                   f.Button11.PerformClick()
                   Assert.Equal({"会費収入", "その他収益", ""}, {収益科目(0), 収益科目(4), 収益科目(5)})
               End Sub)
    End Sub

    <Fact>
    Public Sub AmountsTypedInKanriReachBudget()
        UI.Run(Sub()
                   Dim f = Open12()
                   Type(f.TextBox54, "1", f.TextBox53) : Type(f.TextBox53, "700", f.TextBox54)
                   f.ListBox2.SelectedItem = "受取会費"
                   Raise(f.TextBox67, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   ' Form20 takes 管理部門(1), (2) … in the order its rows match: 5 revenue titles,
                   ' then (1)人件費, the 4 staff costs, 人件費計, then 旅費交通費, 通信運搬費 ….
                   Dim g = Open20(f, Sub(k)
                                         ' Grid row r lands in 管理部門(r + 1), which is why row 12 is
                                         ' checked at index 13.
                                         k(0, 0).Value = "受取会費" : k(1, 0).Value = 10000
                                         k(0, 12).Value = "通信運搬費" : k(1, 12).Value = 2500
                                     End Sub)
                   Assert.Equal("通信運搬費", 管理部門(13).科目)
                   Dim r1 = Row(g, "1.受取会費"), r2 = Row(g, "2.通信運搬費")
                   ' Column 4 (管理部門) keeps the typed value as a Double. Column 5 adds the
                   ' project's 700 to it and shows text: 10,000 + 700 = 10,700.
                   Assert.Equal({10000.0, "10,700"}, {g(4, r1).Value, g(5, r1).Value})
                   Assert.Equal({2500.0, "2,500"}, {g(4, r2).Value, g(5, r2).Value})
                   Assert.Equal({"10,000", "10,700"}, {g(4, Row(g, "経常収益計")).Value, g(5, Row(g, "経常収益計")).Value})
               End Sub)
    End Sub

    <Fact>
    Public Sub ShippedKanriSheetLinesUpWithBudgetRows()
        ' The shipped 管理部門.TXT is found four folders above the test binaries and is copied into
        ' the mapped LoupeData\Data folder.
        Dim shipped = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "LoupeData", "Data")
        Dim data = パス変換("C:\Loupe2015\LoupeData\Data")
        Directory.CreateDirectory(data)
        File.Copy(Path.Combine(shipped, "管理部門.TXT"), Path.Combine(data, "管理部門.TXT"))
        Dim accept = AcceptDialogs()
        UI.Run(Sub()
                   Dim f = Open12()
                   Dim g = Open20(f, Sub(k)
                                         UI.Forms.Form21_管理部門.OpenFileDialog1.FileName = パス変換("C:\Loupe2015\Work\Kanrihi\管理部門.TXT")
                                         ' The timer accepts the dialogs that Button7 raises while
                                         ' it loads the file.
                                         accept.Start()
                                         UI.Forms.Form21_管理部門.Button7.PerformClick()
                                         accept.Stop()
                                         ' Rows are found by title, so the final assertion checks
                                         ' that the loaded sheet's titles line up with 事業別予算書's
                                         ' rows: 給料手当 must arrive in row 3.給料手当 and 旅費交通費 in row
                                         ' 1.旅費交通費.
                                         k(1, Row(k, "給料手当")).Value = 3000 : k(1, Row(k, "旅費交通費")).Value = 1200
                                         k.CurrentCell = k(1, Row(k, "雑費"))
                                         ' Typing text into an amount cell must raise a message
                                         ' box containing 入力エラー.
                                         k.BeginEdit(True) : k.EditingControl.Text = "abc" : k.EndEdit()
                                         Assert.Contains(UI.Boxes, Function(b) b.Contains("入力エラー"))
                                     End Sub)
                   Assert.Equal({3000.0, 1200.0}, {g(4, Row(g, "3.給料手当")).Value, g(4, Row(g, "1.旅費交通費")).Value})
               End Sub)
        accept.Dispose()
    End Sub

    <Fact>
    Public Sub KanriBackWithoutOpenKeepsTheAmounts()
        管理部門(1).科目 = "受取会費" : 管理部門(1).金額 = 10000
        UI.Run(Sub()
                   ' Leaving Form21 through Button11 without loading a file must leave the preset
                   ' amount in 管理部門(1) unchanged.
                   Open12().Button15.PerformClick()
                   UI.Forms.Form21_管理部門.Button11.PerformClick()
               End Sub)
        Assert.Equal(10000.0, 管理部門(1).金額)
    End Sub

    <Fact>
    Public Sub KanriSaveThenOpenGivesBackRowsColoursAndFormulas()
        ' A fresh temporary folder stands in for HOME and the working directory during the test,
        ' so files the program places relative to either land there. Both are restored in Finally,
        ' even if an assertion fails.
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim file = Path.Combine(dir, "kanri.TXT")
        Dim home = Environment.GetEnvironmentVariable("HOME"), cwd = Environment.CurrentDirectory
        Directory.CreateDirectory(Path.Combine(dir, "Loupe2015", "LoupeData", "Data"))
        Environment.SetEnvironmentVariable("HOME", dir) : Environment.CurrentDirectory = dir
        Dim accept = AcceptDialogs()
        Try
            UI.Run(Sub()
                       accept.Start()
                       Dim k = UI.Forms.Form21_管理部門
                       k.Show()
                       Dim g = k.DataGridView1
                       g(0, 0).Value = "受取会費" : g(1, 0).Value = 100
                       g(0, 1).Value = "事業収益" : g(1, 1).Value = 200
                       ' Row 2 carries a formula in column 5 that sums column 1 of rows 0 and 1.
                       g(0, 2).Value = "経常収益計" : g(5, 2).Value = "[B2]=[B0]+[B1]"
                       g.CurrentCell = g(0, 1)
                       ' Mouse-down on Button16 with the current cell in row 1 shades that row
                       ' LightGray. The save must keep this as the colour name in column 4.
                       Raise(k.Button16, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                       k.SaveFileDialog1.FileName = file
                       k.Button8.PerformClick()
                       k.Close()
                       k = UI.Forms.Form21_管理部門
                       k.Show()
                       g = k.DataGridView1
                       k.OpenFileDialog1.FileName = file
                       ' After reopening, the formula is evaluated again, giving 100 + 200 = 300
                       ' in row 2, column 1.
                       k.Button7.PerformClick()
                       accept.Stop()
                       Assert.Equal({"受取会費", 100, "事業収益", "LightGray", "[B2]=[B0]+[B1]"}, {g(0, 0).Value, g(1, 0).Value, g(0, 1).Value, g(4, 1).Value, g(5, 2).Value})
                       Assert.Equal(Drawing.Color.LightGray, g.Rows(1).DefaultCellStyle.BackColor)
                       Assert.Equal(300, g(1, 2).Value)
                   End Sub)
        Finally
            accept.Dispose()
            Environment.SetEnvironmentVariable("HOME", home) : Environment.CurrentDirectory = cwd
        End Try
        ' The saved file holds the formula on a line prefixed with [計算].
        Assert.Contains("[計算][B2]=[B0]+[B1]", System.IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub BudgetColumnsFollowBusinessesEachOtherBusinessApart()
        事業リストst(2) = "事業C" : 事業内容(3) = "その他の事業（物販）"
        事業リストst(3) = "事業D" : 事業内容(4) = "その他の事業（飲食）"
        ' 事業C and 事業D have descriptions beginning その他の事業, so they get their own columns after
        ' 事業部門計, followed by その他の事業計.
        UI.Run(Sub()
                   Dim f = Open12()
                   Dim revenue = {"600", "", "400", "300"}, cost = {"", "", "給料手当", "水道光熱費"}
                   For i = 0 To 3
                       ' Button1 steps to the next business when i > 0, so entry i belongs to
                       ' business i + 1. The revenues are 600, none, 400 and 300, and only 事業C and
                       ' 事業D get a cost line, 1 × 100 each.
                       If i > 0 Then f.Button1.PerformClick()
                       If revenue(i) <> "" Then
                           Type(f.TextBox54, "1", f.TextBox53) : Type(f.TextBox53, revenue(i), f.TextBox54)
                           f.ListBox2.SelectedItem = "事業収益"
                           Raise(f.TextBox67, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                       End If
                       If cost(i) <> "" Then
                           f.ListBox1.SelectedItem = cost(i)
                           Raise(f.TextBox73, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                           Type(f.TextBox22, "1", f.TextBox21) : Type(f.TextBox21, "100", f.TextBox22)
                       End If
                   Next
                   Dim g = Open20(f)
                   Assert.Equal({"科   目", "事業A", "事業B", "事業部門計", "事業C", "事業D", "その他の事業計", "管理部門", "合計"},
                                g.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
                   Dim r = Row(g, "4.事業収益"), p = Row(g, "3.給料手当"), u = Row(g, "5.水道光熱費")
                   ' In row 事業収益, その他の事業計 adds C and D, 400 + 300 = 700, and the total adds 600 +
                   ' 700 = 1,300. 事業B, with no revenue, adds nothing.
                   Assert.Equal({"600", "400", "300", "700", "1,300"}, {CStr(g(1, r).Value), CStr(g(4, r).Value), CStr(g(5, r).Value), g(6, r).Value, g(8, r).Value})
                   Assert.Equal({"100", "0", "0", "100"}, {g(4, p).Value, g(5, p).Value, g(4, u).Value, g(5, u).Value})
                   ' Net change: 事業C 400 − 100 = 300, 事業D 300 − 100 = 200, and the total 1,300 −
                   ' 200 = 1,100.
                   Assert.Equal({"300", "200", "1,100"}, {g(4, Row(g, "当期経常増減額")).Value, g(5, Row(g, "当期経常増減額")).Value, g(8, Row(g, "当期経常増減額")).Value})
               End Sub)
    End Sub

    <Fact>
    Public Sub ABusinessNoLongerOtherMovesToTheBusinessColumns()
        事業リストst(2) = "事業C" : 事業内容(3) = "その他の事業（物販）"
        事業リストst(3) = "事業D" : 事業内容(4) = "その他の事業（飲食）"
        UI.Run(Sub()
                   Dim f = Open12()
                   ' The first click reaches 事業B, and each click in the loop moves on one
                   ' business, so 400 goes to 事業C and 300 to 事業D.
                   f.Button1.PerformClick()
                   For Each revenue In {"400", "300"}
                       f.Button1.PerformClick()
                       Type(f.TextBox54, "1", f.TextBox53) : Type(f.TextBox53, revenue, f.TextBox54)
                       f.ListBox2.SelectedItem = "事業収益"
                       Raise(f.TextBox67, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Next
                   ' The first 事業別予算書 is closed so that the second Open20 builds a new one from
                   ' the edited descriptions.
                   Open20(f).FindForm().Close()
                   Dim m = UI.Forms.Form5_事業
                   m.Show()
                   ' TextBox22 holds 事業D's description, as the new column order shows. A non-other
                   ' description moves 事業D before 事業部門計 and leaves 事業C alone in the その他 group.
                   m.TextBox22.Text = "社会教育の推進を図る活動"
                   m.Close()
                   Dim g = Open20(Open12())
                   Assert.Equal({"事業D", "事業部門計", "事業C", "その他の事業計"}, {g.Columns(3).HeaderText, g.Columns(4).HeaderText, g.Columns(5).HeaderText, g.Columns(6).HeaderText})
                   Dim r = Row(g, "4.事業収益")
                   ' 事業部門計 is now 300 and その他の事業計 is 400, while the total stays 300 + 400 = 700.
                   Assert.Equal({"300", "300", "400", "400", "700"}, {CStr(g(3, r).Value), g(4, r).Value, CStr(g(5, r).Value), g(6, r).Value, g(8, r).Value})
               End Sub)
    End Sub
End Class
