' Builds a budget table in DataGridView1 with revenue and expense items as rows and businesses as
' columns. Amounts come from P収益list and P費用list, reached through the ProJ sheet map; 管理部門
' amounts, subtotals, totals and the current-year change are added to them. Load counts items and
' businesses from shared arrays, sizes the grid and chooses one of two layout paths, depending on
' whether any business is an その他の事業. Each path writes the row labels, calls 管理部門DataDisp, then
' runs a revenue routine and an expense routine in that order. The expense routine reads the
' revenue total row, and the revenue routine blanks rows that the expense routine fills later.
' Amounts are stored as text with grouping commas and read back with Double.Parse.
Imports System.IO

Public Class Form20_損益
    ''' <summary>
    ''' Count of businesses whose 事業内容 lacks その他の事業; both layouts give them grid columns 1 to
    ''' NPO事業数.
    ''' </summary>
    Dim NPO事業数 As Integer = 0
    ''' <summary>
    ''' Count of businesses whose 事業内容 contains その他の事業; in that layout they sit after the 事業部門計
    ''' column.
    ''' </summary>
    Dim その他事業数 As Integer = 0
    ''' <summary>
    ''' Number of non-empty 収益科目 names. Revenue items fill rows 1 to Kamoku1, and 経常収益計 sits at
    ''' Kamoku1 + 1.
    ''' </summary>
    Dim Kamoku1 As Integer = 0
    ''' <summary>
    ''' Number of non-empty 費用科目 names, the four personnel items included. With all of them present,
    ''' the expense block ends at row Kamoku1 + Kamoku2 + 8.
    ''' </summary>
    Dim Kamoku2 As Integer = 0

    ''' <summary>
    ''' Count of non-empty names among the first 15 entries of 事業リストst; pd_PrintPage recounts it
    ''' before printing.
    ''' </summary>
    Dim 事業数 As Integer = 0
    ''' <summary>
    ''' True once Load finds at least one business whose 事業内容 contains その他の事業. It selects the
    ''' layout, the column count and the 管理部門 column index.
    ''' </summary>
    Dim 事業Fg As Boolean = False


    ''' <summary>
    ''' Fills ProJ, counts items and businesses, sizes the grid and hands over to one of the two
    ''' layout routines; every later routine reads the counts set here.
    ''' </summary>
    Private Sub Form20_損益_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim シート番号 As Integer = 1
        For 事業番号 = 1 To 15
            For 行番号 = 1 To 5
                ' Gives each business five consecutive slots of the 75 budget sheets: ProJ(事業番号, 行番号)
                ' = (事業番号 - 1) * 5 + 行番号, so business 3, row 2 maps to sheet 12. The exit only fires
                ' after the 75th value, when both loops end anyway.
                ProJ(事業番号, 行番号) = シート番号
                シート番号 += 1
                If シート番号 > 75 Then
                    Exit For
                End If
            Next
        Next

        ' Counts every non-empty revenue name. The later loops stop at the first empty one, so the
        ' names are expected to fill the front of 収益科目.
        For k = 0 To UBound(収益科目)
            If 収益科目(k) <> "" Then
                Kamoku1 += 1
            End If
        Next

        For k = 0 To UBound(費用科目)
            If 費用科目(k) <> "" Then
                Kamoku2 += 1
            End If
        Next

        ' Nine rows beyond the items: the Ⅰ and Ⅱ headings, the (1) and (2) headings, 経常収益計, 人件費計,
        ' その他経費計, 経常費用計 and 当期経常増減額. With Kamoku1 = 3 and Kamoku2 = 8, the grid gets 20 rows,
        ' indexes 0 to 19.
        DataGridView1.RowCount = Kamoku1 + Kamoku2 + 9
        事業数 = 0
        ' 事業リストst is 0-based while 事業内容 is read from index 1, so business k pairs 事業リストst(k - 1)
        ' with 事業内容(k). Only names at the front of the list are reached by the 1 to 事業数 loops.
        For k = 1 To 15
            If 事業リストst(k - 1) <> "" Then
                事業数 += 1
            End If
        Next

        NPO事業数 = 0
        ' Counts businesses whose 事業内容 does not contain その他の事業; the layout routines give these
        ' columns 1 onward.
        For k = 1 To 事業数
            If 事業内容(k).Contains("その他の事業") = False Then
                事業Fg = False
                NPO事業数 += 1
            End If
        Next

        その他事業数 = 0
        ' その他の事業名 is filled from index 1 in list order and emptied after the last one. The loops
        ' below look names up in its entries 1 to 5.
        Dim j As Integer = 1
        For k = 1 To 事業数
            If 事業内容(k).Contains("その他の事業") = True Then
                その他の事業名(j) = 事業リストst(k - 1)
                j += 1
                事業Fg = True
                その他事業数 += 1
            End If
        Next
        ' Clears the unused tail up to entry 5, so names left over from an earlier load cannot
        ' match a business in the column lookups.
        For k = j To 5
            その他の事業名(k) = ""
        Next

        ' Column 0 holds labels, followed by one column per business, then 事業部門計, 管理部門 and 合計,
        ' plus その他の事業計 when any その他 business exists. Two NPO businesses and one その他 business give
        ' 3 + 5 = 8 columns.
        If 事業Fg = True Then
            DataGridView1.ColumnCount = 事業数 + 5
        ElseIf 事業Fg = False Then
            DataGridView1.ColumnCount = 事業数 + 4
        End If

        If 事業Fg = False Then
            その他の事業無()
        ElseIf 事業Fg = True Then
            その他の事業有()
        End If
    End Sub

    ''' <summary>
    ''' Lays out columns as labels, NPO businesses, 事業部門計, その他 businesses, その他の事業計, 管理部門 and 合計. It
    ''' then writes the row labels and fills amounts through 管理部門DataDisp, 収益その他の事業有 and 費用その他の事業有,
    ''' in that order.
    ''' </summary>
    Private Sub その他の事業有()

        DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView1.Columns(0).Width = 150
        DataGridView1.Columns(0).HeaderText = "科   目"
        DataGridView1.Columns(0).Name = "科目"

        ' Columns 1 to NPO事業数 take the first NPO事業数 businesses of the list, so this layout expects
        ' those businesses to come before the その他 ones.
        For i = 1 To NPO事業数
            If 事業内容(i).Contains("その他の事業") = False Then
                With DataGridView1
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                    .Columns(i).DefaultCellStyle.Format = "###,##0"
                    .Columns(i).ValueType = GetType(Integer)
                    .Columns(i).HeaderText = 事業リストst(i - 1)
                    .Columns(i).Name = 事業リストst(i - 1)
                End With
            End If
        Next
        With DataGridView1
            .Columns(NPO事業数 + 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            .Columns(NPO事業数 + 1).DefaultCellStyle.Format = "###,##0"
            .Columns(NPO事業数 + 1).ValueType = GetType(Integer)
            .Columns(NPO事業数 + 1).HeaderText = "事業部門計"
            .Columns(NPO事業数 + 1).Name = "事業部門計"
        End With
        ' j numbers the その他 businesses from 1 in list order and puts the j-th at column NPO事業数 + 1
        ' + j. With NPO事業数 = 2, the first lands at column 4, right after 事業部門計 at column 3.
        Dim j As Integer = 1
        For i = 1 To NPO事業数 + その他事業数
            If 事業内容(i).Contains("その他の事業") = True Then
                With DataGridView1
                    .Columns(NPO事業数 + 1 + j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                    .Columns(NPO事業数 + 1 + j).DefaultCellStyle.Format = "###,##0"
                    .Columns(NPO事業数 + 1 + j).ValueType = GetType(Integer)
                    .Columns(NPO事業数 + 1 + j).HeaderText = 事業リストst(i - 1)
                    .Columns(NPO事業数 + 1 + j).Name = 事業リストst(i - 1)
                    j += 1
                End With
            End If
        Next

        ' 事業数 equals NPO事業数 + その他事業数, so these three columns follow the last その他 business. With 2
        ' + 1 businesses they are columns 5, 6 and 7.
        With DataGridView1
            .Columns(事業数 + 2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            .Columns(事業数 + 2).DefaultCellStyle.Format = "###,##0"
            .Columns(事業数 + 2).ValueType = GetType(Integer)
            .Columns(事業数 + 2).HeaderText = "その他の事業計"
            .Columns(事業数 + 2).Name = "その他の事業計"

            .Columns(事業数 + 3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            .Columns(事業数 + 3).DefaultCellStyle.Format = "###,##0"
            .Columns(事業数 + 3).ValueType = GetType(Integer)
            .Columns(事業数 + 3).HeaderText = "管理部門"
            .Columns(事業数 + 3).Name = "管理部門"


            .Columns(事業数 + 4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            .Columns(事業数 + 4).DefaultCellStyle.Format = "###,##0"
            .Columns(事業数 + 4).ValueType = GetType(Integer)
            .Columns(事業数 + 4).HeaderText = "合計"
            .Columns(事業数 + 4).Name = "合計"
        End With
        DataGridView1.Item(0, 0).Value = "Ⅰ．経常収益"

        ' Revenue item i goes to row i + 1 and is numbered i + 1; row 0 keeps the Ⅰ heading.
        For i = 0 To Kamoku1
            If 収益科目(i) <> "" Then
                DataGridView1.Item(0, i + 1).Value = Space(3) & (i + 1).ToString & "." & 収益科目(i)
            End If
        Next

        DataGridView1.Item(0, Kamoku1 + 1).Value = "   経常収益計"
        DataGridView1.Item(0, Kamoku1 + 2).Value = "Ⅱ．経常費用"
        DataGridView1.Item(0, Kamoku1 + 3).Value = "   (1)人件費"
        ' The four personnel items get fixed rows Kamoku1 + 4 to Kamoku1 + 7, wherever they sit in
        ' 費用科目. Trim lets a name with surrounding spaces still match, and a name that is absent
        ' leaves its row without a label.
        Dim j1 As Integer
        For j1 = 0 To Kamoku2 - 1
            If 費用科目(j1).Trim = "人件費" Then
                DataGridView1.Item(0, Kamoku1 + 4).Value = Space(3) & "1" & "." & 費用科目(j1)
            End If
        Next
        Dim j2 As Integer
        For j2 = 0 To Kamoku2 - 1
            If 費用科目(j2).Trim = "役員報酬" Then
                DataGridView1.Item(0, Kamoku1 + 5).Value = Space(3) & "2" & "." & 費用科目(j2)
            End If
        Next

        Dim j3 As Integer
        For j3 = 0 To Kamoku2 - 1
            If 費用科目(j3).Trim = "給料手当" Then
                DataGridView1.Item(0, Kamoku1 + 6).Value = Space(3) & "3" & "." & 費用科目(j3)
            End If
        Next

        Dim j4 As Integer
        For j4 = 0 To Kamoku2 - 1
            If 費用科目(j4).Trim = "法定福利費" Then
                DataGridView1.Item(0, Kamoku1 + 7).Value = Space(3) & "4" & "." & 費用科目(j4)
            End If
        Next

        DataGridView1.Item(0, Kamoku1 + 8).Value = "   人件費計"
        DataGridView1.Item(0, Kamoku1 + 9).Value = "   (2)その他経費"
        Dim a As Integer = 0
        Dim j5 As Integer
        ' Every other non-empty expense name fills rows from Kamoku1 + 10 in 費用科目 order, numbered
        ' again from 1; a counts them so the three closing rows follow directly. With all four
        ' personnel items present, a = Kamoku2 - 4, and 当期経常増減額 lands on Kamoku1 + Kamoku2 + 8,
        ' the row the totals routines write.
        For j5 = 0 To Kamoku2
            If 費用科目(j5) <> "人件費" And 費用科目(j5) <> "給料手当" And 費用科目(j5) <> "法定福利費" And 費用科目(j5) <> "役員報酬" Then
                If 費用科目(j5) <> "" Then
                    DataGridView1.Item(0, a + Kamoku1 + 10).Value = Space(3) & (a + 1).ToString & "." & 費用科目(j5)
                    a += 1
                End If
            End If
        Next

        DataGridView1.Item(0, Kamoku1 + 10 + a).Value = Space(3) & "その他経費計"
        DataGridView1.Item(0, Kamoku1 + 11 + a).Value = "経常費用計"
        DataGridView1.Item(0, Kamoku1 + 12 + a).Value = Space(3) & "当期経常増減額" & vbLf

        管理部門DataDisp()
        収益その他の事業有()
        費用その他の事業有()
    End Sub


    ''' <summary>
    ''' Fills revenue amounts per business for the その他 layout, then 事業部門計, その他の事業計, 合計 and the 経常収益計
    ''' row. For each business and revenue item, it sums every entry on the business's five ProJ
    ''' sheets, five entries per sheet, whose 科目 contains the item name.
    ''' </summary>
    Private Sub 収益その他の事業有()
        Dim goukei As Double
        Dim gokei_sonota As Double
        Dim 事業名 As String = ""
        Dim dat As Double
        Dim kaku As Double
        Dim 科目名 As String = ""
        Dim k As Integer

        kaku = 0.0

        '集計
        dat = 0
        Dim 事業番号 As Integer
        Dim Kami1 As Integer = 1
        ' Stops at the first empty business name, so only the leading names in 事業リストst are read.
        For 事業番号 = 1 To 事業数
            事業名 = 事業リストst(事業番号 - 1)
            If 事業名 = "" Then
                Exit For
            End If
            ' Stops at the first empty revenue name; revenue item k goes to row k + 1, the same
            ' row as its label.
            For k = 0 To Kamoku1
                科目名 = 収益科目(k)
                If 科目名 = "" Then
                    Exit For
                End If
                Kami1 = 1
                ' Kami1 walks the business's five sheets; for business 2 that is sheets 6 to 10
                ' through ProJ. Contains is a substring test, so an entry whose 科目 includes the
                ' item name inside a longer name is added too.
                Do
                    For k3 = 1 To 5
                        If (P収益list(ProJ(事業番号, Kami1), k3).科目 & "").Contains(科目名) Then
                            If P収益list(ProJ(事業番号, Kami1), k3).収益 <> Nothing Then
                                ' A 収益 that Double.Parse cannot read raises an exception that this
                                ' routine does not catch.
                                kaku = Double.Parse(P収益list(ProJ(事業番号, Kami1), k3).収益)
                                dat = kaku + dat
                            End If
                        End If
                    Next
                    Kami1 += 1
                    If Kami1 > 5 Then
                        Exit Do
                    End If
                Loop
                '事業別収益計表示
                Dim 列ずれ As Integer = 0
                ' Business 事業番号 of the list, when it is an その他 business, has column 事業番号 + 1.
                For k7 = 1 To 5
                    If 事業名 = その他の事業名(k7) Then
                        列ずれ = 1
                    End If
                Next
                ' The sum is stored as a Double here rather than as formatted text. With NPO事業数 =
                ' 2, business 3 as an その他 business writes to column 4.
                DataGridView1.Item(事業番号 + 列ずれ, k + 1).Value = dat
                ' dat and kaku restart at zero for the next item, so amounts do not carry into the
                ' next row.
                dat = 0
                kaku = 0
            Next
        Next

        Dim k8 As Integer
        Dim gokei1 As Double = 0.0
        Dim gokei2 As Double = 0.0
        '事業部門小計計算
        For k = 0 To Kamoku1
            ' 事業部門計 for each row sums columns 1 to NPO事業数 with Val. The loop starts at row 0, the
            ' heading row, whose result is blanked a few lines below.
            For 列 = 1 To NPO事業数
                gokei1 += Val(DataGridView1.Item(列, k).Value)
            Next
            DataGridView1.Item(NPO事業数 + 1, k).Value = Format(gokei1, "###,##0")
            gokei1 = 0
        Next
        For k = 0 To Kamoku1
            ' Adds the その他 columns for the row. The range ends at the その他の事業計 column itself, whose
            ' cell is then overwritten with the sum.
            For 列 = NPO事業数 + 2 To NPO事業数 + その他事業数 + 2
                gokei2 += Val(DataGridView1.Item(列, k).Value)
            Next
            DataGridView1.Item(NPO事業数 + その他事業数 + 2, k).Value = Format(gokei2, "###,##0")
            gokei2 = 0
        Next
        ' Clears the heading rows and the two closing expense rows in every data column. 費用その他の事業有
        ' fills those last two rows afterwards, so it has to run after this routine.
        For k = 1 To DataGridView1.ColumnCount - 1
            DataGridView1.Item(k, 0).Value = ""
            DataGridView1.Item(k, Kamoku1 + 2).Value = ""
            DataGridView1.Item(k, Kamoku1 + 3).Value = ""
            DataGridView1.Item(k, Kamoku1 + 9).Value = ""
            DataGridView1.Item(k, Kamoku1 + Kamoku2 + 7).Value = ""
            DataGridView1.Item(k, Kamoku1 + Kamoku2 + 8).Value = ""
        Next

        Dim gokei3 As Double

        ' 合計 for each revenue row is 事業部門計 + 管理部門 + その他の事業計. Double.Parse accepts the commas that
        ' Format inserted, because its default number styles allow thousands separators: "1,200" +
        ' "300" + "500" gives "2,000".
        For k = 1 To Kamoku1
            gokei2 = Double.Parse(DataGridView1.Item(NPO事業数 + 1, k).Value)
            If DataGridView1.Item(NPO事業数 + その他事業数 + 3, k).Value <> Nothing Then
                gokei3 = Double.Parse(DataGridView1.Item(NPO事業数 + その他事業数 + 3, k).Value)
            End If
            gokei_sonota = Double.Parse(DataGridView1.Item(NPO事業数 + その他事業数 + 2, k).Value)
            goukei = gokei2 + gokei3 + gokei_sonota
            DataGridView1.Item(NPO事業数 + その他事業数 + 4, k).Value = Format(goukei, "###,##0")
            ' Resets the 管理部門 part, so an empty 管理部門 cell on the next row counts as zero instead
            ' of repeating this row's value.
            gokei3 = 0
        Next

        Dim gokei6 As Double = 0.0
        ' Column totals over rows 1 to Kamoku1 for every data column. After the inner For
        ' finishes, k is Kamoku1 + 1, so each total lands on the 経常収益計 row; with Kamoku1 = 3 that
        ' is row 4.
        For k8 = 1 To NPO事業数 + その他事業数 + 4
            For k = 1 To Kamoku1
                If DataGridView1.Item(k8, k).Value <> Nothing Then
                    gokei6 += Double.Parse(DataGridView1.Item(k8, k).Value)
                End If
            Next
            DataGridView1.Item(k8, k).Value = Format(gokei6, "###,##0")
            DataGridView1.Item(k8, k).Style.BackColor = Color.LightGreen
            gokei6 = 0.0
        Next
    End Sub


    ''' <summary>
    ''' Fills the expense part of the その他 layout in two passes. The first handles the four personnel
    ''' items on rows Kamoku1 + 4 to Kamoku1 + 7, with 人件費計 on Kamoku1 + 8. The second handles the
    ''' other items from row Kamoku1 + 10, with その他経費計 on Kamoku1 + Kamoku2 + 6. It ends with 経常費用計
    ''' and 当期経常増減額, the latter subtracting from the 経常収益計 row already written by 収益その他の事業有.
    ''' </summary>
    Private Sub 費用その他の事業有()
        Dim k1 As Integer
        Dim gokei_sonota As Double
        Dim 事業名 As String = ""
        Dim dat As Double
        Dim 科目名 As String = ""

        Dim kaku5 As Double = 0.0
        Dim Gokei_Sonota7 As Double = 0.0
        Dim Gokei_Kaku8 As Double = 0.0


        '集計
        Dim w As Integer = 1
        dat = 0
        Dim k2 As Integer = 1
        Dim Kami1 As Integer = 1
        For k2 = 1 To 事業数
            事業名 = 事業リストst(k2 - 1)
            If 事業名 = "" Then
                Exit For
            End If
            ' w = 1 to 4 follows the order of the personnel label rows, so item w goes to row
            ' Kamoku1 + w + 3; 人件費 goes to Kamoku1 + 4.
            For w = 1 To 4
                If w = 1 Then
                    科目名 = "人件費"
                ElseIf w = 2 Then
                    科目名 = "役員報酬"
                ElseIf w = 3 Then
                    科目名 = "給料手当"
                ElseIf w = 4 Then
                    科目名 = "法定福利費"
                End If

                If 科目名 = "" Then
                    Exit For
                End If
                Dim sonoin As Boolean = False
                ' A business named in その他の事業名 is shifted one column right, past 事業部門計. The two
                ' branches below differ only in that column.
                For k1 = 1 To 5
                    If その他の事業名(k1) = (事業リストst(k2 - 1)) Then
                        sonoin = True
                    End If
                Next
                If sonoin = False Then
                    Kami1 = 1
                    '縦5行
                    Do
                        '横5列
                        For k8 = 1 To 5
                            If (P費用list(ProJ(k2, Kami1), k8).科目 & "").Contains(科目名) = True Then
                                If P費用list(ProJ(k2, Kami1), k8).費用 <> Nothing Then
                                    dat = Double.Parse(P費用list(ProJ(k2, Kami1), k8).費用) + dat
                                End If
                            End If
                        Next
                        Kami1 += 1
                        If Kami1 > 5 Then
                            Exit Do
                        End If
                    Loop
                    DataGridView1.Item(k2, Kamoku1 + w + 3).Value = Format(dat, "###,##0")
                    dat = 0
                ElseIf sonoin = True Then
                    Kami1 = 1
                    Do
                        '横5列
                        For k8 = 1 To 5
                            If (P費用list(ProJ(k2, Kami1), k8).科目 & "").Contains(科目名) = True Then
                                If P費用list(ProJ(k2, Kami1), k8).費用 <> Nothing Then
                                    dat = Double.Parse(P費用list(ProJ(k2, Kami1), k8).費用) + dat
                                End If
                            End If
                        Next
                        Kami1 += 1
                        If Kami1 > 5 Then
                            Exit Do
                        End If
                    Loop
                    DataGridView1.Item(k2 + 1, Kamoku1 + w + 3).Value = Format(dat, "###,##0")
                    dat = 0
                End If
            Next
        Next

        '事業部門小計計算
        Dim sum1 = 0.0
        ' 事業部門計 for the personnel rows sums the NPO columns; empty cells are skipped.
        For k1 = Kamoku1 + 4 To Kamoku1 + 7
            For i = 1 To NPO事業数
                If DataGridView1.Item(i, k1).Value <> Nothing Then
                    sum1 += Double.Parse(DataGridView1.Item(i, k1).Value)
                End If
            Next
            DataGridView1.Item(NPO事業数 + 1, k1).Value = Format(sum1, "###,##0")
            sum1 = 0
        Next

        For k1 = Kamoku1 + 4 To Kamoku1 + 7
            ' Adds the その他 business columns into その他の事業計 for the same four rows.
            For i = NPO事業数 + 2 To NPO事業数 + 2 + その他事業数
                If DataGridView1.Item(i, k1).Value <> Nothing Then
                    Gokei_Sonota7 += Double.Parse(DataGridView1.Item(i, k1).Value)
                End If
            Next
            DataGridView1.Item(NPO事業数 + その他事業数 + 2, k1).Value = Format(Gokei_Sonota7, "###,##0")
            Gokei_Sonota7 = 0
        Next

        Dim gokei1 As Double = 0.0
        Dim kaku1 As Double = 0.0
        Dim kaku2 As Double = 0.0
        Dim gokei As Double = 0.0
        ' 合計 = 事業部門計 + その他の事業計 + 管理部門. All three parts reset after each row, so a missing cell
        ' counts as zero.
        For k1 = Kamoku1 + 4 To Kamoku1 + 7
            If DataGridView1.Item(NPO事業数 + 1, k1).Value <> Nothing Then
                gokei1 = Double.Parse(DataGridView1.Item(NPO事業数 + 1, k1).Value)
            End If
            If DataGridView1.Item(NPO事業数 + その他事業数 + 2, k1).Value <> Nothing Then
                kaku1 = Double.Parse(DataGridView1.Item(NPO事業数 + その他事業数 + 2, k1).Value)
            End If
            If DataGridView1.Item(NPO事業数 + その他事業数 + 3, k1).Value <> Nothing Then
                kaku2 = Double.Parse(DataGridView1.Item(NPO事業数 + その他事業数 + 3, k1).Value)
            End If
            gokei = gokei1 + kaku1 + kaku2
            DataGridView1.Item(NPO事業数 + その他事業数 + 4, k1).Value = Format(gokei, "###,##0")
            gokei = 0.0
            gokei1 = 0.0 : kaku1 = 0.0 : kaku2 = 0.0
        Next

        Dim k5 As Integer

        ' k5 stretches the range to every data column: NPO事業数 + その他事業数 + 4 is the 合計 column, so
        ' 人件費計 is written in each of them.
        If 事業Fg = True Then
            k5 = その他事業数 + 4
        End If
        For k2 = 1 To NPO事業数 + k5
            For k = Kamoku1 + 4 To Kamoku1 + 7
                If DataGridView1.Item(k2, k).Value <> Nothing Then
                    kaku5 += Double.Parse(DataGridView1.Item(k2, k).Value)
                End If
            Next
            DataGridView1.Item(k2, Kamoku1 + 8).Value = Format(kaku5, "###,##0")
            DataGridView1.Item(k2, Kamoku1 + 8).Style.BackColor = Color.Yellow
            kaku5 = 0
        Next

        Dim 事業番号 As Integer
        For 事業番号 = 1 To 事業数
            事業名 = 事業リストst(事業番号 - 1)
            If 事業名 = "" Then
                Exit For
            End If
            Dim Sonota1 As Boolean = False
            For k4 = 1 To 5
                If その他の事業名(k4) = 事業名 Then
                    Sonota1 = True
                End If
            Next
            ' Other expense items are read from 費用科目(1) onward and placed at row Kamoku1 + k4 + 6.
            ' With the four personnel items at indexes 0 to 3, 費用科目(4) lands on Kamoku1 + 10, the
            ' first row under (2)その他経費. Personnel names met in the loop are skipped.
            If Sonota1 = True Then
                For k4 = 1 To Kamoku2
                    科目名 = 費用科目(k4)
                    ' The first empty name ends the pass for this business.
                    Select Case 科目名
                        Case ""
                            Exit For
                        Case Else
                    End Select
                    If 科目名 <> "人件費" And 科目名 <> "役員報酬" And 科目名 <> "給料手当" And _
                           科目名 <> "法定福利費" Then
                        Kami1 = 1
                        '縦5行
                        Do
                            '横5列
                            For k8 = 1 To 5
                                If (P費用list(ProJ(事業番号, Kami1), k8).科目 & "").Contains(科目名) = True Then
                                    If P費用list(ProJ(事業番号, Kami1), k8).費用 <> Nothing Then
                                        dat = Double.Parse(P費用list(ProJ(事業番号, Kami1), k8).費用) + dat
                                    End If
                                End If
                            Next
                            Kami1 += 1
                            If Kami1 > 5 Then
                                Exit Do
                            End If
                        Loop
                        ' その他 businesses again use the column one to the right of their list
                        ' position.
                        DataGridView1.Item(事業番号 + 1, Kamoku1 + k4 + 6).Value = Format(dat, "###,##0")
                        dat = 0
                    End If
                Next
            Else
                'NPO事業
                For k4 = 1 To Kamoku2
                    科目名 = 費用科目(k4)
                    Select Case 科目名
                        Case ""
                            Exit For
                        Case Else
                    End Select
                    If 科目名 <> "人件費" And 科目名 <> "役員報酬" And 科目名 <> "給料手当" And _
                           科目名 <> "法定福利費" Then
                        Kami1 = 1
                        '縦5行
                        Do
                            '横5列
                            For k8 = 1 To 5
                                If (P費用list(ProJ(事業番号, Kami1), k8).科目 & "").Contains(科目名) = True Then
                                    If P費用list(ProJ(事業番号, Kami1), k8).費用 <> Nothing Then
                                        dat = Double.Parse(P費用list(ProJ(事業番号, Kami1), k8).費用) + dat
                                    End If
                                End If
                            Next
                            Kami1 += 1
                            If Kami1 > 5 Then
                                Exit Do
                            End If
                        Loop
                        DataGridView1.Item(事業番号, Kamoku1 + k4 + 6).Value = Format(dat, "###,##0")
                        dat = 0
                    End If
                Next
            End If
        Next


        '事業部門小計計算
        For k1 = Kamoku1 + 10 To Kamoku1 + Kamoku2 + 5
            ' 事業部門計 for each other-expense row, from Kamoku1 + 10 to Kamoku1 + Kamoku2 + 5. With a
            ' = Kamoku2 - 4, the last of these is the last item row.
            For i = 1 To NPO事業数
                If DataGridView1.Item(i, k1).Value <> Nothing Then
                    Gokei_Kaku8 += Double.Parse(DataGridView1.Item(i, k1).Value)
                End If
            Next
            DataGridView1.Item(NPO事業数 + 1, k1).Value = Format(Gokei_Kaku8, "###,##0")
            Gokei_Kaku8 = 0
        Next

        Dim k6 As Integer
        ' Keeps the (2)その他経費 heading row empty in every data column.
        For k1 = 1 To 事業数 + 4
            DataGridView1.Item(k1, Kamoku1 + 9).Value = ""
        Next

        '小計行の入力
        For k1 = Kamoku1 + 10 To Kamoku1 + Kamoku2 + 5
            For k6 = NPO事業数 + 2 To NPO事業数 + その他事業数 + 2
                If DataGridView1.Item(k6, k1).Value <> Nothing Then
                    Gokei_Sonota7 += Double.Parse(DataGridView1.Item(k6, k1).Value)
                End If
            Next
            DataGridView1.Item(NPO事業数 + その他事業数 + 2, k1).Value = Format(Gokei_Sonota7, "###,##0")
            Gokei_Sonota7 = 0
        Next


        Dim gokei2 As Double = 0.0
        Dim gokei4 As Double = 0.0
        Dim gokei5 As Double = 0.0

        ' 合計 for each other-expense row. 事業部門計 was written for every such row above, so it is
        ' parsed without a check; the other two parts may be empty and are reset after each row.
        For k1 = Kamoku1 + 10 To Kamoku1 + Kamoku2 + 5
            gokei2 = Double.Parse(DataGridView1.Item(NPO事業数 + 1, k1).Value)
            If DataGridView1.Item(NPO事業数 + その他事業数 + 2, k1).Value <> Nothing Then
                gokei4 = Double.Parse(DataGridView1.Item(NPO事業数 + その他事業数 + 2, k1).Value)
            End If
            If DataGridView1.Item(NPO事業数 + その他事業数 + 3, k1).Value <> Nothing Then
                gokei5 = Double.Parse(DataGridView1.Item(NPO事業数 + その他事業数 + 3, k1).Value)
            End If
            gokei_sonota = gokei2 + gokei4 + gokei5
            DataGridView1.Item(NPO事業数 + その他事業数 + 4, k1).Value = Format(gokei_sonota, "###,##0")
            gokei_sonota = 0.0
            gokei4 = 0.0 : gokei5 = 0.0
        Next

        Dim gokei7 As Double = 0.0
        ' その他経費計 per column. With Kamoku2 = 8, the item rows are Kamoku1 + 10 to Kamoku1 + 13 and
        ' the total goes to Kamoku1 + 14.
        For k6 = 1 To 事業数 + 4
            For k1 = Kamoku1 + 10 To Kamoku1 + Kamoku2 + 5
                If DataGridView1.Item(k6, k1).Value <> Nothing Then
                    gokei7 += Double.Parse(DataGridView1.Item(k6, k1).Value)
                End If
            Next
            DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 6).Value = Format(gokei7, "###,##0")
            DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 6).Style.BackColor = Color.Yellow
            gokei7 = 0.0
        Next


        Dim kaku3 = 0.0
        ' 経常費用計 = その他経費計 + 人件費計, written only when both cells hold a value; the colour is set
        ' either way.
        For k6 = 1 To 事業数 + 4
            If DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 6).Value <> Nothing Then
                If DataGridView1.Item(k6, Kamoku1 + 8).Value <> Nothing Then
                    kaku3 = Double.Parse(DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 6).Value) + _
                                Double.Parse(DataGridView1.Item(k6, Kamoku1 + 8).Value)
                    DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 7).Value = Format(kaku3, "###,##0")
                End If
            End If
            DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 7).Style.BackColor = Color.LightGreen
        Next

        '当期経常増減額
        For k6 = 1 To NPO事業数 + その他事業数 + 4
            ' 当期経常増減額 = 経常収益計 - 経常費用計 for each column; for example, "5,000" - "4,200" writes
            ' "800". A cell left empty makes Double.Parse throw.
            Dim kaku4 = Double.Parse(DataGridView1.Item(k6, Kamoku1 + 1).Value) - Double.Parse(DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 7).Value)
            DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 8).Value = Format(kaku4, "###,##0")
            DataGridView1.Item(k6, Kamoku1 + Kamoku2 + 8).Style.BackColor = Color.LightSteelBlue
        Next
    End Sub


    ''' <summary>
    ''' Builds the layout used when no business is an その他 business. It uses the same row labels as
    ''' その他の事業有, so the totals routines share the same row offsets, then fills amounts through
    ''' 管理部門DataDisp, 収益科目仕訳 and 費用科目仕訳.
    ''' </summary>
    Private Sub その他の事業無()
        '------事業名がその他の事業含まない-----
        DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView1.Columns(0).Width = 150
        DataGridView1.Columns(0).HeaderText = "科   目"
        DataGridView1.Columns(0).Name = "科目"

        For i = 1 To 事業数
            If 事業内容(i).Contains("その他の事業") = False Then
                With DataGridView1
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                    .Columns(i).DefaultCellStyle.Format = "###,##0"
                    .Columns(i).ValueType = GetType(Integer)
                    .Columns(i).HeaderText = 事業リストst(i - 1)
                    .Columns(i).Name = 事業リストst(i - 1)
                End With
            End If
        Next
        With DataGridView1
            .Columns(NPO事業数 + 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            .Columns(NPO事業数 + 1).DefaultCellStyle.Format = "###,##0"
            .Columns(NPO事業数 + 1).ValueType = GetType(Integer)
            .Columns(NPO事業数 + 1).HeaderText = "事業部門計"
            .Columns(NPO事業数 + 1).Name = "事業部門計"

            ' Here 事業数 equals NPO事業数, so 管理部門 and 合計 follow 事業部門計 directly. Three businesses put
            ' 事業部門計 at column 4, 管理部門 at 5 and 合計 at 6.
            .Columns(事業数 + 2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            .Columns(事業数 + 2).DefaultCellStyle.Format = "###,##0"
            .Columns(事業数 + 2).ValueType = GetType(Integer)
            .Columns(事業数 + 2).HeaderText = "管理部門"
            .Columns(事業数 + 2).Name = "管理部門"

            .Columns(事業数 + 3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            .Columns(事業数 + 3).DefaultCellStyle.Format = "###,##0"
            .Columns(事業数 + 3).ValueType = GetType(Integer)
            .Columns(事業数 + 3).HeaderText = "合計"
            .Columns(事業数 + 3).Name = "合計"
        End With
        DataGridView1.Item(0, 0).Value = "Ⅰ．経常収益"

        For i = 0 To Kamoku1
            If 収益科目(i) <> "" Then
                DataGridView1.Item(0, i + 1).Value = Space(3) & (i + 1).ToString & "." & 収益科目(i)
            End If
        Next

        DataGridView1.Item(0, Kamoku1 + 1).Value = "   経常収益計"
        DataGridView1.Item(0, Kamoku1 + 2).Value = "Ⅱ．経常費用"
        DataGridView1.Item(0, Kamoku1 + 3).Value = "   (1)人件費"
        Dim j1 As Integer
        For j1 = 0 To Kamoku2 - 1
            If 費用科目(j1).Trim = "人件費" Then
                DataGridView1.Item(0, Kamoku1 + 4).Value = Space(3) & "1" & "." & 費用科目(j1)
            End If
        Next
        Dim j2 As Integer
        For j2 = 0 To Kamoku2 - 1
            If 費用科目(j2).Trim = "役員報酬" Then
                DataGridView1.Item(0, Kamoku1 + 5).Value = Space(3) & "2" & "." & 費用科目(j2)
            End If
        Next

        Dim j3 As Integer
        For j3 = 0 To Kamoku2 - 1
            If 費用科目(j3).Trim = "給料手当" Then
                DataGridView1.Item(0, Kamoku1 + 6).Value = Space(3) & "3" & "." & 費用科目(j3)
            End If
        Next

        Dim j4 As Integer
        For j4 = 0 To Kamoku2 - 1
            If 費用科目(j4).Trim = "法定福利費" Then
                DataGridView1.Item(0, Kamoku1 + 7).Value = Space(3) & "4" & "." & 費用科目(j4)
            End If
        Next

        DataGridView1.Item(0, Kamoku1 + 8).Value = "   人件費計"
        DataGridView1.Item(0, Kamoku1 + 9).Value = "   (2)その他経費"
        Dim a As Integer = 0
        Dim j5 As Integer
        For j5 = 0 To Kamoku2
            If 費用科目(j5) <> "人件費" And 費用科目(j5) <> "給料手当" And 費用科目(j5) <> "法定福利費" And 費用科目(j5) <> "役員報酬" Then
                If 費用科目(j5) <> "" Then
                    DataGridView1.Item(0, a + Kamoku1 + 10).Value = Space(3) & (a + 1).ToString & "." & 費用科目(j5)
                    a += 1
                End If
            End If
        Next

        DataGridView1.Item(0, Kamoku1 + 10 + a).Value = Space(3) & "その他経費計"
        DataGridView1.Item(0, Kamoku1 + 11 + a).Value = "経常費用計"
        DataGridView1.Item(0, Kamoku1 + 12 + a).Value = Space(3) & "当期経常増減額" & vbLf

        管理部門DataDisp()

        収益科目仕訳()
        費用科目仕訳()

    End Sub


    ''' <summary>
    ''' Copies 管理部門 amounts into the 管理部門 column: 事業数 + 2 in the plain layout, and 事業数 + 3 when an
    ''' その他の事業計 column exists. Rows are matched by label text, and each time a label contains an
    ''' item name, the next 管理部門 entry from index 1 is written there. 管理部門 must therefore list the
    ''' amounts in the order their rows appear, revenue first, then expenses.
    ''' </summary>
    Private Sub 管理部門DataDisp()
        Dim 科目名 As String
        Dim y1 As Integer = 1
        Dim y2 As Integer = 1
        If 事業Fg = False Then
            y1 = 事業数 + 2
        Else
            y1 = 事業数 + 3
        End If
        Try
            ' Rows 0 to Kamoku1 + 3 cover the revenue items. A label that is Nothing makes
            ' Contains throw, and the empty Catch then ends this block; rows already written keep
            ' their values.
            For y = 0 To Kamoku1 + 3
                科目名 = DataGridView1.Item(0, y).Value
                ' A label containing two item names consumes two entries and keeps the later one.
                For x = 0 To Kamoku1 - 1
                    If 科目名.Contains(収益科目(x)) Then
                        If 管理部門(y2).金額 = "0" Then
                            DataGridView1.Item(y1, y).Value = "0"
                        Else
                            DataGridView1.Item(y1, y).Value = 管理部門(y2).金額
                        End If
                        y2 += 1
                    End If
                Next
            Next
        Catch ex As Exception

        End Try

        Try
            ' The expense range starts again at Kamoku1 + 3 and runs to Kamoku1 + Kamoku2 + 8,
            ' with y2 carrying on from the revenue block. Appending "" turns an empty label into
            ' an empty string, so empty cells are skipped instead of ending the block.
            For y = Kamoku1 + 3 To Kamoku1 + 3 + Kamoku2 + 5
                科目名 = DataGridView1.Item(0, y).Value & ""
                For x = 0 To Kamoku2 - 1
                    If 科目名.Contains(費用科目(x)) Then
                        If 管理部門(y2).金額 = "0" Then
                            DataGridView1.Item(y1, y).Value = "0"
                        Else
                            DataGridView1.Item(y1, y).Value = 管理部門(y2).金額
                        End If
                        y2 += 1
                    End If
                Next
            Next
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Revenue part of the plain layout. Per-business sums go to column k2, 事業部門計 to NPO事業数 + 1,
    ''' and 合計, as 事業部門計 plus 管理部門, to NPO事業数 + 3.
    ''' </summary>
    Private Sub 収益科目仕訳()
        Dim gokei As Double
        Dim 事業名 As String = ""
        Dim dat As Double
        Dim kaku As Double
        Dim 科目名 As String = ""

        kaku = 0.0


        '集計
        Dim k1, k2, k3 As Integer
        dat = 0
        k2 = 1
        k3 = 1
        For k2 = 1 To 事業数
            事業名 = 事業リストst(k2 - 1)
            If 事業名 = "" Then
                Exit For
            End If
            For k = 0 To Kamoku1
                科目名 = 収益科目(k)
                If 科目名 = "" Then
                    Exit For
                End If
                k3 = 1
                ' k3 walks the business's five ProJ sheets, and each sheet's five entries are
                ' matched on 科目 by substring.
                Do
                    For k1 = 1 To 5
                        If (P収益list(ProJ(k2, k3), k1).科目 & "").Contains(科目名) Then
                            If P収益list(ProJ(k2, k3), k1).収益 <> Nothing Then
                                kaku = Double.Parse(P収益list(ProJ(k2, k3), k1).収益)
                                dat = kaku + dat
                            End If
                        End If
                    Next
                    k3 += 1
                    If k3 > 5 Then
                        Exit Do
                    End If
                Loop
                '事業別収益計表示
                DataGridView1.Item(k2, k + 1).Value = dat
                dat = 0
                kaku = 0
            Next
        Next

        Dim kaku1 As Double = 0.0
        Dim kaku2 As Double = 0.0
        ' 事業部門計 for each row from row 0; the heading row's value is blanked just below.
        For k = 0 To Kamoku1
            For k2 = 1 To NPO事業数
                kaku1 += Val(DataGridView1.Item(k2, k).Value)
            Next
            DataGridView1.Item(NPO事業数 + 1, k).Value = Format(kaku1, "###,##0")
            kaku1 = 0.0
        Next


        ' Clears the headings and the two closing expense rows. 費用科目仕訳 fills those rows
        ' afterwards, so the call order in その他の事業無 depends on this.
        For k = 1 To DataGridView1.ColumnCount - 1
            DataGridView1.Item(k, 0).Value = ""
            DataGridView1.Item(k, Kamoku1 + 2).Value = ""
            DataGridView1.Item(k, Kamoku1 + 3).Value = ""
            DataGridView1.Item(k, Kamoku1 + 9).Value = ""
            DataGridView1.Item(k, Kamoku1 + Kamoku2 + 7).Value = ""
            DataGridView1.Item(k, Kamoku1 + Kamoku2 + 8).Value = ""
        Next

        Dim kaku3 As Double

        ' When the 管理部門 cell is empty, 合計 equals 事業部門計: "1,500" alone gives "1,500".
        For k = 1 To Kamoku1
            kaku2 = Double.Parse(DataGridView1.Item(NPO事業数 + 1, k).Value)
            If DataGridView1.Item(NPO事業数 + 2, k).Value <> Nothing Then
                kaku3 = kaku2 + Double.Parse(DataGridView1.Item(NPO事業数 + 2, k).Value)
            Else
                kaku3 = kaku2
            End If

            If 事業Fg = False Then
                DataGridView1.Item(NPO事業数 + 3, k).Value = Format(kaku3, "###,##0")
            End If
        Next


        ' Column totals for all data columns. k1 ends at Kamoku1 + 1, so each total lands on the
        ' 経常収益計 row.
        For k = 1 To NPO事業数 + 3
            For k1 = 1 To Kamoku1
                If DataGridView1.Item(k, k1).Value <> Nothing Then
                    gokei += Double.Parse(DataGridView1.Item(k, k1).Value)
                End If
            Next
            DataGridView1.Item(k, k1).Value = Format(gokei, "###,##0")
            DataGridView1.Item(k, k1).Style.BackColor = Color.LightGreen
            gokei = 0.0
        Next
    End Sub


    ''' <summary>
    ''' Expense part of the plain layout. It uses the same row offsets as 費用その他の事業有, but has no
    ''' column shift, and 合計 sits at NPO事業数 + 3.
    ''' </summary>
    Private Sub 費用科目仕訳()
        Dim 事業名 As String = ""
        Dim dat As Double
        Dim 科目名 As String = ""
        Dim Gokei_Kaku8 As Double = 0.0


        '集計
        Dim k2 As Integer = 1
        dat = 0
        Dim k As Integer
        Dim Kami1 As Integer = 1

        For k2 = 1 To 事業数
            事業名 = 事業リストst(k2 - 1)
            If 事業名 = "" Then
                Exit For
            End If
            For k1 = 1 To 4
                If k1 = 1 Then
                    科目名 = "人件費"
                ElseIf k1 = 2 Then
                    科目名 = "役員報酬"
                ElseIf k1 = 3 Then
                    科目名 = "給料手当"
                ElseIf k1 = 4 Then
                    科目名 = "法定福利費"
                End If

                If 科目名 = "" Then
                    Exit For
                End If
                Kami1 = 1
                ' Loop Until runs the body before testing, reading sheets 1 to 5 of business k2
                ' through ProJ.
                Do
                    For k5 = 1 To 5
                        If (P費用list(ProJ(k2, Kami1), k5).科目 & "").Contains(科目名) = True Then
                            If P費用list(ProJ(k2, Kami1), k5).費用 <> Nothing Then
                                dat = Double.Parse(P費用list(ProJ(k2, Kami1), k5).費用) + dat
                            End If
                        End If
                    Next
                    Kami1 += 1
                Loop Until Kami1 > 5
                DataGridView1.Item(k2, Kamoku1 + k1 + 3).Value = Format(dat, "###,##0")
                dat = 0
            Next
        Next

        Dim kaku As Double = 0.0
        Dim gokei As Double
        Dim sum4 As Double

        '事業部門小計計算
        For k = Kamoku1 + 4 To Kamoku1 + 7
            For i = 1 To NPO事業数
                If DataGridView1.Item(i, k).Value <> Nothing Then
                    kaku += Double.Parse(DataGridView1.Item(i, k).Value)
                End If
            Next

            DataGridView1.Item(NPO事業数 + 1, k).Value = Format(kaku, "###,##0")
            kaku = 0
        Next

        ' 合計 for the personnel rows is written only where both 事業部門計 and 管理部門 hold a value.
        For k1 = Kamoku1 + 4 To Kamoku1 + 7
            If DataGridView1.Item(NPO事業数 + 1, k1).Value <> Nothing Then
                If DataGridView1.Item(NPO事業数 + 2, k1).Value <> Nothing Then
                    gokei = Double.Parse(DataGridView1.Item(NPO事業数 + 1, k1).Value) + Double.Parse(DataGridView1.Item(NPO事業数 + 2, k1).Value)
                    DataGridView1.Item(NPO事業数 + 3, k1).Value = Format(gokei, "###,##0")
                End If
            End If
        Next

        Dim k6 As Integer

        ' k6 = 3 makes the range end at the 合計 column, NPO事業数 + 3.
        If 事業Fg = False Then
            k6 = 3
        ElseIf 事業Fg = True Then
            k6 = その他事業数 + 4
        End If

        For k2 = 1 To NPO事業数 + k6
            For k1 = Kamoku1 + 4 To Kamoku1 + 7
                If DataGridView1.Item(k2, k1).Value <> Nothing Then
                    Gokei_Kaku8 += Double.Parse(DataGridView1.Item(k2, k1).Value)
                End If
            Next
            DataGridView1.Item(k2, Kamoku1 + 8).Value = Format(Gokei_Kaku8, "###,##0")
            DataGridView1.Item(k2, Kamoku1 + 8).Style.BackColor = Color.Yellow
            Gokei_Kaku8 = 0
        Next

        For k2 = 1 To 事業数
            事業名 = 事業リストst(k2 - 1)
            '   NPO事業
            If 事業名 = "" Then
                Exit For
            End If
            ' Same placement as in the その他 layout: 費用科目(k1) goes to row Kamoku1 + k1 + 6, and
            ' personnel names are skipped.
            For k1 = 1 To Kamoku2
                科目名 = 費用科目(k1)
                Select Case 科目名
                    Case ""
                        Exit For
                End Select
                If 科目名 <> "人件費" And 科目名 <> "役員報酬" And 科目名 <> "給料手当" And _
                       科目名 <> "法定福利費" Then
                    Kami1 = 1
                    Do
                        For j1 = 1 To 5
                            If (P費用list(ProJ(k2, Kami1), j1).科目 & "").Contains(科目名) = True Then
                                If P費用list(ProJ(k2, Kami1), j1).費用 <> Nothing Then
                                    dat = Double.Parse(P費用list(ProJ(k2, Kami1), j1).費用) + dat
                                End If
                            End If
                        Next
                        Kami1 += 1
                    Loop Until Kami1 > 5
                    DataGridView1.Item(k2, Kamoku1 + k1 + 6).Value = Format(dat, "###,##0")
                    dat = 0
                End If
            Next
        Next

        '事業部門小計計算
        For k = Kamoku1 + 10 To Kamoku1 + Kamoku2 + 6
            ' This pass also reaches row Kamoku1 + Kamoku2 + 6; the 事業部門計 value written there is
            ' replaced by the column totals below.
            For k1 = 1 To NPO事業数
                If DataGridView1.Item(k1, k).Value <> Nothing Then
                    sum4 += Double.Parse(DataGridView1.Item(k1, k).Value)
                End If
            Next
            DataGridView1.Item(NPO事業数 + 1, k).Value = Format(sum4, "###,##0")
            sum4 = 0
        Next

        For k1 = 1 To NPO事業数 + 3
            DataGridView1.Item(k1, Kamoku1 + 9).Value = ""
        Next

        Dim gokei2 As Double = 0.0

        '小計行の入力
        For k = Kamoku1 + 10 To Kamoku1 + Kamoku2 + 5
            ' 合計 = 事業部門計 + 管理部門 for each other-expense row.
            If DataGridView1.Item(NPO事業数 + 1, k).Value <> Nothing Then
                gokei2 = Double.Parse(DataGridView1.Item(NPO事業数 + 1, k).Value)
                If DataGridView1.Item(NPO事業数 + 2, k).Value <> Nothing Then
                    gokei2 = Double.Parse(DataGridView1.Item(NPO事業数 + 1, k).Value) + Double.Parse(DataGridView1.Item(NPO事業数 + 2, k).Value)
                End If
            End If
            DataGridView1.Item(NPO事業数 + 3, k).Value = Format(gokei2, "###,##0")
        Next

        Dim gokei8 As Double = 0.0
        For k1 = 1 To NPO事業数 + 3
            For k = Kamoku1 + 10 To Kamoku1 + Kamoku2 + 5
                If DataGridView1.Item(k1, k).Value <> Nothing Then
                    gokei8 += Double.Parse(DataGridView1.Item(k1, k).Value)
                End If
            Next
            DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 6).Value = Format(gokei8, "###,##0")
            DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 6).Style.BackColor = Color.Yellow
            gokei8 = 0
        Next

        ' 経常費用計 = その他経費計 + 人件費計 for each column up to 合計.
        For k1 = 1 To NPO事業数 + 3
            sum4 = Double.Parse(DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 6).Value) + Double.Parse(DataGridView1.Item(k1, Kamoku1 + 8).Value)
            DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 7).Value = Format(sum4, "###,##0")
            DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 7).Style.BackColor = Color.LightGreen
        Next

        '当期経常増減額
        For k1 = 1 To NPO事業数 + 3
            ' 当期経常増減額 = 経常収益計 - 経常費用計; for example, "3,000" - "2,400" writes "600".
            Dim KaKu4 As Double = Double.Parse(DataGridView1.Item(k1, Kamoku1 + 1).Value) - Double.Parse(DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 7).Value)
            DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 8).Value = Format(KaKu4, "###,##0")
            DataGridView1.Item(k1, Kamoku1 + Kamoku2 + 8).Style.BackColor = Color.LightGreen
        Next

    End Sub


    ''' <summary>
    ''' Draws the grid on a single page: a title, then the column headers above the top margin, then
    ''' every cell row by row from the top margin. Each step moves right by the column's width and
    ''' down by the row's height.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'プリントイベント
        Dim NPO件数 As Integer = 0
        Dim 見出し As String
        Dim その他件数 As Integer = 0
        Dim index As Integer
        事業数 = 0
        ' Recounts businesses and その他 businesses from the shared arrays to decide how many header
        ' columns to print.
        For index = 1 To 15
            If 事業リストst(index - 1) <> "" Then
                事業数 += 1
            End If
        Next
        For index = 1 To 事業数
            If 事業内容(index).Contains("その他の事業") Then
                その他件数 += 1
            Else
                NPO件数 += 1
            End If
        Next

        'プリンタオブジェクト
        Dim g As Graphics
        g = e.Graphics

        '印刷可能領域の情報
        Dim r As Rectangle
        r = e.MarginBounds
        Dim x, y, w As Integer

        '最初の列のヘッダー位置を計算し、描画する
        y = CInt(r.Top - DataGridView1.Rows(0).Height * 2.5)
        x = DataGridView1.Columns(0).Width
        g.DrawString("事業別予算書 収益・費用  " + "", New Font("ＭＳ Ｐゴシック", 9), _
                  Brushes.Black, x, y)

        y = r.Top - DataGridView1.Rows(0).Height
        x = r.Left
        Dim i, j As Integer
        Dim k As Integer = 0
        ' w matches the column count Load chose: 事業数 + 5 when any その他 business exists, otherwise
        ' 事業数 + 4.
        If その他件数 > 0 Then
            w = 事業数 + 5
        Else
            w = 事業数 + 4
        End If

        For i = 0 To w - 1
            見出し = DataGridView1.Columns(i).HeaderText.Trim
            j = 見出し.Length
            ' Headers longer than 7 characters are split: the first 6 characters go 1.5 rows above
            ' the margin and the rest one row above. A 9-character header prints as 6 characters,
            ' then 3; a 7-character header prints on one line.
            If j > 7 Then
                Dim Moji As String = 見出し.Substring(0, 6)
                y = CInt(r.Top - DataGridView1.Rows(0).Height * 1.5)
                g.DrawString(Moji, New Font("ＭＳ Ｐゴシック", 9), _
                  Brushes.Black, x, y)
                Moji = 見出し.Substring(6, j - 6)
                y = r.Top - DataGridView1.Rows(0).Height
                g.DrawString(Moji, New Font("ＭＳ Ｐゴシック", 9), _
                  Brushes.Black, x, y)
            Else
                y = r.Top - DataGridView1.Rows(0).Height
                g.DrawString(見出し, New Font("ＭＳ Ｐゴシック", 9), _
                  Brushes.Black, x, y)
            End If
            x += DataGridView1.Columns(i).Width
        Next

        Dim t As String
        y = r.Top

        ' Empty cells print as empty strings, and other values print through ToString.
        ' HasMorePages is then set False, so rows below the bottom margin are not carried to
        ' another page.
        For j = 0 To DataGridView1.Rows.Count - 1
            x = r.Left
            For k = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Item(k, j).Value Is Nothing Then
                    t = ""
                Else
                    t = DataGridView1.Item(k, j).Value.ToString
                End If

                g.DrawString(t, New Font("ＭＳ Ｐゴシック", 9), Brushes.Black, x, y)
                x += DataGridView1.Columns(k).Width
            Next
            y += DataGridView1.Rows(j).Height
        Next

        '印刷ページのあり
        e.HasMorePages = False

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Form12_資源流通工夫.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts from fresh PageSettings, so the page setup dialog opens with defaults rather than
    ''' earlier choices. Cancelling it skips both preview and printing.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings
        Dim ret As DialogResult = PageSetupDialog1.ShowDialog()
        If ret = Windows.Forms.DialogResult.OK Then
            ' The PageSettings set above leaves the dialog apart from the document, so the choices
            ' are handed to the document here.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            PrintPreviewDialog1.ShowDialog()
            ' A print dialog follows the preview: OK prints, Cancel prints nothing.
            Using 印刷 As New PrintDialog With {.Document = PrintDocument1}
                If 印刷.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Under Mono the preview leaves its own controller on the document, so the print is sent
                    ' to the printer through a printing controller again.
                    PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New Printing.StandardPrintController())
                    PrintDocument1.Print()
                End If
            End Using
        End If
    End Sub


    ''' <summary>
    ''' Each page is drawn through 画像経由印刷, which receives 頁描画 as its drawing routine.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        画像経由印刷(sender, e, AddressOf 頁描画)
    End Sub

    ''' <summary>
    ''' pd_PrintPage does not read its sender, so the PaintEventArgs built here only fills that
    ''' parameter; the drawing uses e.Graphics.
    ''' </summary>
    Private Sub 頁描画(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Dim g As Graphics = e.Graphics 'PrintPageを処理するGraphicsオブジェクト
        Dim pe As New PaintEventArgs(g, New Rectangle(New Point(0, 0), Me.Size))
        pd_PrintPage(pe, e)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Copies the selected cells only after the user confirms with OK.
        If MessageBox.Show("選択されたセルをクリップボードにコピーします。" & vbLf & "「Ctrl + C」キーを押すことでも、選択されたセルがクリップボードにコピーされます。" & vbLf & "「Ctrl + V」キーでペーストします。" & vbLf & vbLf & " Excelへ、ペーストも可能です。" & vbLf & "「エクセル起動」「ホーム」「クリップボード」をクリックする。" & vbLf & vbLf & "クリップボードにコピーしますか？", "コピー", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            Clipboard.SetDataObject(Me.DataGridView1.GetClipboardContent())
        End If
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If MessageBox.Show("[事業別 収益・費用  予算書]" & vbLf & "予算書を各事業における収益と費用を見積もり積み上げて積算します。" & vbLf & "[事業部門・管理部門]" & vbLf & "●事業部門" & vbLf & _
            "  事業に係る収益と費用を計算します。事業実施に必要な費用には、事業費用と事業管理費があります。" + vbLf & "●管理部門" & vbLf & "  総会・理事会開催・事務所家賃・経理など法人運営に係る管理費です。" + vbLf & vbLf & _
            "「事業部門計」、「管理部門計」、「合計」の金額は、活動予算書の「事業費計」、「管理費計」、「経常費用計」に一致します。" + vbLf & vbLf & "●寄附、会費" + vbLf _
            & "  一括で、管理部門に記入するか、各事業へ按分して記載します。" & vbLf & "●使用用途制限付寄附、委託費 " + vbLf + " 該当する事業の欄に記載します。", "参考", MessageBoxButtons.OK) = Windows.Forms.DialogResult.OK Then
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the grid's rows with lines read from a chosen text file, putting a label and an
    ''' amount on each row. Cancelling the file dialog leaves the grid unchanged.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim path As String = パス変換("C:\Loupe2015\MyData\Print")
        Dim ファイル名 As String
        Dim itemData(1) As String
        'ファイル取得先フォルダ初期値を設定
        System.IO.Directory.SetCurrentDirectory(path)
        'フィルタを設定
        OpenFileDialog1.Filter = _
          "テキスト(*.txt)|*.txt|すべてのファイル(*.*)|*.*"
        'ダイアログ表示（DefaultExtプロパティを設定しない場合はファイル名に拡張子を指定しないと反映されません)
        OpenFileDialog1.DefaultExt = "txt"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ファイル名 = OpenFileDialog1.FileName
        Else
            Exit Sub
        End If

        '選択したファイルを読み込みして表示
        Dim sr As StreamReader
        Try
            sr = New StreamReader(ファイル名)
        Catch ex As Exception
            MessageBox.Show("ファイルオープンエラー：" & ex.Message)
            Exit Sub
        End Try

        ' Rows are cleared before reading, so a read error leaves only the lines added before it.
        DataGridView1.Rows.Clear()
        Dim index As Integer = Nothing
        Dim k As Integer = 0
        Try
            Dim Moji As String = Nothing
            Dim Suji As String
            Dim 金額 As Double
            Dim Data1 As String
            While (Not sr.EndOfStream())
                Data1 = sr.ReadLine()
                ' Each line is split at its first "&": Substring(1, ...) drops the line's first
                ' character, and ">" is removed from the amount part, so "<家賃&120000>" gives 家賃
                ' and "120,000". A line without "&" makes Substring throw, which ends reading with
                ' the error message.
                index = Data1.IndexOf("&", 0)
                Moji = Data1.Substring(1, index - 1)
                itemData(0) = Moji
                Suji = Data1.Substring(index + 1)
                Suji = Suji.Replace(">", "")
                If Suji <> "" Then
                    金額 = Double.Parse(Suji)
                    ' The {0:###,###} pattern shows no digit for zero, so an amount of 0 becomes
                    ' an empty cell; 1234567 gives "1,234,567".
                    Suji = String.Format("{0:###,###}", 金額)
                    itemData(1) = Suji
                End If
                DataGridView1.Rows.Add(itemData)
                ' Both slots are emptied after each row, so a line with an empty amount does not
                ' repeat the previous amount.
                itemData(0) = ""
                itemData(1) = ""
            End While
        Catch ex As Exception
            MessageBox.Show("ファイル読み込みエラー：" & ex.Message)
        Finally
            ' Finally closes the reader whether reading ended normally or with an error.
            sr.Close()
        End Try


        Beep()

    End Sub

#Region "デイテール行の書式設定"
    ''' <summary>
    ''' Runs on every formatting event and sets each column to NotSortable. Header clicks therefore
    ''' cannot reorder the rows whose fixed positions the labels, totals and printing rely on.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        'ソートをできなくする
        For Each C As DataGridViewColumn In DataGridView1.Columns
            C.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Raised when the grid cannot accept an entered value, for example text typed into a column
    ''' whose ValueType is Integer.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MessageBox.Show("この表は、「ReadOnly」です。" & vbLf & "文字又は空入力するとエラーになります。", "入力エラー")
    End Sub

    ''' <summary>
    ''' Sets 保存Fg, then shows the wait cursor while データ保存 runs.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        保存Fg = True
        Me.Cursor = Cursors.WaitCursor
        データ保存()
        Me.Cursor = Cursors.Default
    End Sub

End Class
