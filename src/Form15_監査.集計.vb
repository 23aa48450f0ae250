' Computes two weighted totals, KaikeiCheck and GyoumuCheck, from the form's check data, and
' records a free-text comment and a 1-to-5 rating from its controls. 読み込み rebuilds both totals
' from scratch out of KansaCheck: indices 1 to 35 feed KaikeiCheck and indices 36 to 80 feed
' GyoumuCheck. The RadioButton CheckedChanged handlers then shift the same two fields step by
' step. A handler adds its weight when its button becomes checked and subtracts that weight when
' the button is unchecked. In both paths the weights cycle 5, 4, 3, 2, 1 over consecutive numbers,
' and calling 読み込み discards whatever the handlers had added before it.
Partial Public Class Form15_監査
    Inherits Form

    ''' <summary>
    ''' Each True entry of KansaCheck contributes a weight fixed by its index, and False entries
    ''' contribute nothing. The weight equals 5 - ((i - 1) Mod 5), so it runs 5, 4, 3, 2, 1 and
    ''' restarts every five indices. Because 35 is a multiple of five, the cycle stays aligned when
    ''' the second loop picks up at 36. KansaCheck must be readable at every index from 1 to 80 for
    ''' both totals to be completed.
    ''' </summary>
    Private Sub 読み込み()
        ''会計部門''
        KaikeiCheck = 0
        GyoumuCheck = 0
        ' The loop starts at 1, so an element at index 0 of KansaCheck, if one exists, is never
        ' read.
        Dim i As Integer = 1
        ' Do Until i > 35 runs with i from 1 through 35 inclusive, 35 iterations in all.
        Do Until i > 35
            ' With every entry False, KaikeiCheck stays at 0. With all 35 entries True, it reaches
            ' seven cycles of 5 + 4 + 3 + 2 + 1 = 15, that is 105.
            If KansaCheck(i) = True Then
                If i = 1 Then
                    ' Example: if only entries 1 and 3 are True, this branch adds 5 and the i = 3
                    ' branch adds 3, giving KaikeiCheck = 8.
                    KaikeiCheck = KaikeiCheck + 5
                ElseIf i = 2 Then
                    KaikeiCheck = KaikeiCheck + 4
                ElseIf i = 3 Then
                    KaikeiCheck = KaikeiCheck + 3
                ElseIf i = 4 Then
                    KaikeiCheck = KaikeiCheck + 2
                ElseIf i = 5 Then
                    KaikeiCheck = KaikeiCheck + 1
                ElseIf i = 6 Then
                    ' Index 6 starts the second cycle of five back at weight 5: (6 - 1) Mod 5 = 0,
                    ' and 5 - 0 = 5.
                    KaikeiCheck = KaikeiCheck + 5
                ElseIf i = 7 Then
                    KaikeiCheck = KaikeiCheck + 4
                ElseIf i = 8 Then
                    KaikeiCheck = KaikeiCheck + 3
                ElseIf i = 9 Then
                    KaikeiCheck = KaikeiCheck + 2
                ElseIf i = 10 Then
                    KaikeiCheck = KaikeiCheck + 1
                ElseIf i = 11 Then
                    KaikeiCheck = KaikeiCheck + 5
                ElseIf i = 12 Then
                    KaikeiCheck = KaikeiCheck + 4
                ElseIf i = 13 Then
                    KaikeiCheck = KaikeiCheck + 3
                ElseIf i = 14 Then
                    KaikeiCheck = KaikeiCheck + 2
                ElseIf i = 15 Then
                    KaikeiCheck = KaikeiCheck + 1
                ElseIf i = 16 Then
                    KaikeiCheck = KaikeiCheck + 5
                ElseIf i = 17 Then
                    KaikeiCheck = KaikeiCheck + 4
                ElseIf i = 18 Then
                    ' Index 18 gives (18 - 1) Mod 5 = 2, so the weight is 5 - 2 = 3, which matches
                    ' this branch.
                    KaikeiCheck = KaikeiCheck + 3
                ElseIf i = 19 Then
                    KaikeiCheck = KaikeiCheck + 2
                ElseIf i = 20 Then
                    KaikeiCheck = KaikeiCheck + 1
                ElseIf i = 21 Then
                    KaikeiCheck = KaikeiCheck + 5
                ElseIf i = 22 Then
                    KaikeiCheck = KaikeiCheck + 4
                ElseIf i = 23 Then
                    KaikeiCheck = KaikeiCheck + 3
                ElseIf i = 24 Then
                    KaikeiCheck = KaikeiCheck + 2
                ElseIf i = 25 Then
                    KaikeiCheck = KaikeiCheck + 1
                ElseIf i = 26 Then
                    KaikeiCheck = KaikeiCheck + 5
                ElseIf i = 27 Then
                    KaikeiCheck = KaikeiCheck + 4
                ElseIf i = 28 Then
                    KaikeiCheck = KaikeiCheck + 3
                ElseIf i = 29 Then
                    KaikeiCheck = KaikeiCheck + 2
                ElseIf i = 30 Then
                    KaikeiCheck = KaikeiCheck + 1
                ElseIf i = 31 Then
                    KaikeiCheck = KaikeiCheck + 5
                ElseIf i = 32 Then
                    KaikeiCheck = KaikeiCheck + 4
                ElseIf i = 33 Then
                    KaikeiCheck = KaikeiCheck + 3
                ElseIf i = 34 Then
                    KaikeiCheck = KaikeiCheck + 2
                ElseIf i = 35 Then
                    ' Index 35 closes the seventh and last cycle of this range with weight 1, so
                    ' every index from 1 to 35 matches exactly one branch.
                    KaikeiCheck = KaikeiCheck + 1
                End If
            End If
            ' Without this step the loop condition would never become true and the method would
            ' never return.
            i = i + 1
        Loop
        ''業務部門''
        i = 36
        ' Covers 36 through 80 inclusive, which is 45 indices or nine cycles of five, so
        ' GyoumuCheck ranges from 0 up to 9 × 15 = 135 when every entry is True.
        Do Until i > 80
            If KansaCheck(i) = True Then
                If i = 36 Then
                    ' Index 36 restarts the cycle at weight 5, the same value the first-loop
                    ' formula gives, since (36 - 1) Mod 5 = 0.
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 37 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 38 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 39 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 40 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 41 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 42 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 43 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 44 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 45 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 46 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 47 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 48 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 49 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 50 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 51 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 52 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 53 Then
                    ' Worked example: entries 36, 53 and 80 True give 5 + 3 + 1 = 9 for
                    ' GyoumuCheck.
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 54 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 55 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 56 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 57 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 58 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 59 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 60 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 61 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 62 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 63 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 64 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 65 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 66 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 67 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 68 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 69 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 70 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 71 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 72 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 73 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 74 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 75 Then
                    GyoumuCheck = GyoumuCheck + 1
                ElseIf i = 76 Then
                    GyoumuCheck = GyoumuCheck + 5
                ElseIf i = 77 Then
                    GyoumuCheck = GyoumuCheck + 4
                ElseIf i = 78 Then
                    GyoumuCheck = GyoumuCheck + 3
                ElseIf i = 79 Then
                    GyoumuCheck = GyoumuCheck + 2
                ElseIf i = 80 Then
                    ' Index 80 carries the last cycle's weight 1, and no KansaCheck entry above 80
                    ' is ever read.
                    GyoumuCheck = GyoumuCheck + 1
                End If
            End If
            i = i + 1
        Loop
    End Sub

    ''' <summary>
    ''' Copies the box's whole current text into 感想stF15 on every edit, so the field holds the
    ''' latest text, including an empty string once the box is cleared.
    ''' </summary>
    Private Sub RichTextBox5_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox5.TextChanged
        感想stF15 = RichTextBox5.Text
    End Sub
    ''' <summary>
    ''' RadioButton1 to RadioButton5 set 評価点F15 to 5 down to 1. Each of these handlers assigns its
    ''' value on every CheckedChanged, whether its button was just checked or just unchecked,
    ''' because Checked is not tested. The value left in 評価点F15 is whatever the last of these
    ''' handlers to run wrote.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        評価点F15 = 5
    End Sub
    ''' <summary>
    ''' Assigns 4, one less than RadioButton1, which keeps the descending mapping from button number
    ''' to score.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        評価点F15 = 4
    End Sub
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        評価点F15 = 3
    End Sub
    ''' <summary>
    ''' Assigns 2. Like its neighbours it overwrites rather than adds, so 評価点F15 always holds a
    ''' single value from 1 to 5 once any of these five handlers has run.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        評価点F15 = 2
    End Sub
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        評価点F15 = 1
    End Sub
    ''' <summary>
    ''' From here on, each handler keeps a running KaikeiCheck up to date. Checking adds the
    ''' button's weight and unchecking subtracts the same amount, so a check followed by an uncheck
    ''' leaves the total unchanged. The weight for RadioButtonN is 5 - ((N - 1) Mod 5), so
    ''' RadioButton6 gives 5.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            KaikeiCheck = KaikeiCheck + 5
        ElseIf RadioButton6.Checked = False Then
            KaikeiCheck = KaikeiCheck - 5
        End If
    End Sub

    ''' <summary>
    ''' Weight 4. Example: if one click unchecks RadioButton6 and checks RadioButton7, KaikeiCheck
    ''' changes by -5 and +4, a net -1, in whichever order the two events arrive.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            KaikeiCheck = KaikeiCheck + 4
        ElseIf RadioButton7.Checked = False Then
            KaikeiCheck = KaikeiCheck - 4
        End If
    End Sub

    ''' <summary>
    ''' Weight 3 by the same cycle: (8 - 1) Mod 5 = 2, and 5 - 2 = 3.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            KaikeiCheck = KaikeiCheck + 3
        ElseIf RadioButton8.Checked = False Then
            KaikeiCheck = KaikeiCheck - 3
        End If
    End Sub

    ''' <summary>
    ''' Weight 2. Checking RadioButton9 and then RadioButton10 from a total of 0 gives 2, then 3.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            KaikeiCheck = KaikeiCheck + 2
        ElseIf RadioButton9.Checked = False Then
            KaikeiCheck = KaikeiCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1 ends the first cycle of handlers, and RadioButton11 starts the next one at 5.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            KaikeiCheck = KaikeiCheck + 1
        ElseIf RadioButton10.Checked = False Then
            KaikeiCheck = KaikeiCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' These handlers never reset KaikeiCheck. They only shift whatever value it already held, such
    ''' as the one 読み込み left, so the total is only as sound as that starting point.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            KaikeiCheck = KaikeiCheck + 5
        ElseIf RadioButton11.Checked = False Then
            KaikeiCheck = KaikeiCheck - 5
        End If
    End Sub

    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            KaikeiCheck = KaikeiCheck + 4
        ElseIf RadioButton12.Checked = False Then
            KaikeiCheck = KaikeiCheck - 4
        End If
    End Sub

    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            KaikeiCheck = KaikeiCheck + 3
        ElseIf RadioButton13.Checked = False Then
            KaikeiCheck = KaikeiCheck - 3
        End If
    End Sub

    ''' <summary>
    ''' Weight 2, since (14 - 1) Mod 5 = 3 and 5 - 3 = 2.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            KaikeiCheck = KaikeiCheck + 2
        ElseIf RadioButton14.Checked = False Then
            KaikeiCheck = KaikeiCheck - 2
        End If
    End Sub

    Private Sub RadioButton15_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked = True Then
            KaikeiCheck = KaikeiCheck + 1
        ElseIf RadioButton15.Checked = False Then
            KaikeiCheck = KaikeiCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5 again, as RadioButton16 begins a new cycle of five.
    ''' </summary>
    Private Sub RadioButton16_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton16.CheckedChanged
        If RadioButton16.Checked = True Then
            KaikeiCheck = KaikeiCheck + 5
        ElseIf RadioButton16.Checked = False Then
            KaikeiCheck = KaikeiCheck - 5
        End If
    End Sub

    Private Sub RadioButton17_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked = True Then
            KaikeiCheck = KaikeiCheck + 4
        ElseIf RadioButton17.Checked = False Then
            KaikeiCheck = KaikeiCheck - 4
        End If
    End Sub

    ''' <summary>
    ''' Example: checking RadioButton18 and RadioButton21 from a KaikeiCheck of 10 gives 10 + 3 + 5
    ''' = 18, and unchecking RadioButton18 afterwards brings it to 15.
    ''' </summary>
    Private Sub RadioButton18_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton18.CheckedChanged
        If RadioButton18.Checked = True Then
            KaikeiCheck = KaikeiCheck + 3
        ElseIf RadioButton18.Checked = False Then
            KaikeiCheck = KaikeiCheck - 3
        End If
    End Sub

    Private Sub RadioButton19_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton19.CheckedChanged
        If RadioButton19.Checked = True Then
            KaikeiCheck = KaikeiCheck + 2
        ElseIf RadioButton19.Checked = False Then
            KaikeiCheck = KaikeiCheck - 2
        End If
    End Sub

    Private Sub RadioButton20_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton20.CheckedChanged
        If RadioButton20.Checked = True Then
            KaikeiCheck = KaikeiCheck + 1
        ElseIf RadioButton20.Checked = False Then
            KaikeiCheck = KaikeiCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5. The value can go below zero if unchecks outnumber the earlier checks, because
    ''' nothing clamps the total.
    ''' </summary>
    Private Sub RadioButton21_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton21.CheckedChanged
        If RadioButton21.Checked = True Then
            KaikeiCheck = KaikeiCheck + 5
        ElseIf RadioButton21.Checked = False Then
            KaikeiCheck = KaikeiCheck - 5
        End If
    End Sub

    Private Sub RadioButton22_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton22.CheckedChanged
        If RadioButton22.Checked = True Then
            KaikeiCheck = KaikeiCheck + 4
        ElseIf RadioButton22.Checked = False Then
            KaikeiCheck = KaikeiCheck - 4
        End If
    End Sub

    Private Sub RadioButton23_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton23.CheckedChanged
        If RadioButton23.Checked = True Then
            KaikeiCheck = KaikeiCheck + 3
        ElseIf RadioButton23.Checked = False Then
            KaikeiCheck = KaikeiCheck - 3
        End If
    End Sub

    Private Sub RadioButton24_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton24.CheckedChanged
        If RadioButton24.Checked = True Then
            KaikeiCheck = KaikeiCheck + 2
        ElseIf RadioButton24.Checked = False Then
            KaikeiCheck = KaikeiCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1, closing the cycle that began at RadioButton21.
    ''' </summary>
    Private Sub RadioButton25_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton25.CheckedChanged
        If RadioButton25.Checked = True Then
            KaikeiCheck = KaikeiCheck + 1
        ElseIf RadioButton25.Checked = False Then
            KaikeiCheck = KaikeiCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5, since (26 - 1) Mod 5 = 0.
    ''' </summary>
    Private Sub RadioButton26_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton26.CheckedChanged
        If RadioButton26.Checked = True Then
            KaikeiCheck = KaikeiCheck + 5
        ElseIf RadioButton26.Checked = False Then
            KaikeiCheck = KaikeiCheck - 5
        End If
    End Sub

    Private Sub RadioButton27_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton27.CheckedChanged
        If RadioButton27.Checked = True Then
            KaikeiCheck = KaikeiCheck + 4
        ElseIf RadioButton27.Checked = False Then
            KaikeiCheck = KaikeiCheck - 4
        End If
    End Sub

    Private Sub RadioButton28_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton28.CheckedChanged
        If RadioButton28.Checked = True Then
            KaikeiCheck = KaikeiCheck + 3
        ElseIf RadioButton28.Checked = False Then
            KaikeiCheck = KaikeiCheck - 3
        End If
    End Sub

    ''' <summary>
    ''' Weight 2. Each handler touches only KaikeiCheck and leaves GyoumuCheck alone.
    ''' </summary>
    Private Sub RadioButton29_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton29.CheckedChanged
        If RadioButton29.Checked = True Then
            KaikeiCheck = KaikeiCheck + 2
        ElseIf RadioButton29.Checked = False Then
            KaikeiCheck = KaikeiCheck - 2
        End If
    End Sub

    Private Sub RadioButton30_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton30.CheckedChanged
        If RadioButton30.Checked = True Then
            KaikeiCheck = KaikeiCheck + 1
        ElseIf RadioButton30.Checked = False Then
            KaikeiCheck = KaikeiCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5, the start of the cycle RadioButton31 to RadioButton35.
    ''' </summary>
    Private Sub RadioButton31_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton31.CheckedChanged
        If RadioButton31.Checked = True Then
            KaikeiCheck = KaikeiCheck + 5
        ElseIf RadioButton31.Checked = False Then
            KaikeiCheck = KaikeiCheck - 5
        End If
    End Sub

    Private Sub RadioButton32_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton32.CheckedChanged
        If RadioButton32.Checked = True Then
            KaikeiCheck = KaikeiCheck + 4
        ElseIf RadioButton32.Checked = False Then
            KaikeiCheck = KaikeiCheck - 4
        End If
    End Sub

    Private Sub RadioButton33_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton33.CheckedChanged
        If RadioButton33.Checked = True Then
            KaikeiCheck = KaikeiCheck + 3
        ElseIf RadioButton33.Checked = False Then
            KaikeiCheck = KaikeiCheck - 3
        End If
    End Sub

    Private Sub RadioButton34_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton34.CheckedChanged
        If RadioButton34.Checked = True Then
            KaikeiCheck = KaikeiCheck + 2
        ElseIf RadioButton34.Checked = False Then
            KaikeiCheck = KaikeiCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1 for RadioButton35.
    ''' </summary>
    Private Sub RadioButton35_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton35.CheckedChanged
        If RadioButton35.Checked = True Then
            KaikeiCheck = KaikeiCheck + 1
        ElseIf RadioButton35.Checked = False Then
            KaikeiCheck = KaikeiCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' RadioButton36 through RadioButton40 still adjust KaikeiCheck with weights 5 to 1. The
    ''' buttons that feed KaikeiCheck therefore run from 6 to 40, while the KansaCheck indices that
    ''' feed it in 読み込み run from 1 to 35.
    ''' </summary>
    Private Sub RadioButton36_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton36.CheckedChanged
        If RadioButton36.Checked = True Then
            KaikeiCheck = KaikeiCheck + 5
        ElseIf RadioButton36.Checked = False Then
            KaikeiCheck = KaikeiCheck - 5
        End If
    End Sub

    Private Sub RadioButton37_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton37.CheckedChanged
        If RadioButton37.Checked = True Then
            KaikeiCheck = KaikeiCheck + 4
        ElseIf RadioButton37.Checked = False Then
            KaikeiCheck = KaikeiCheck - 4
        End If
    End Sub

    Private Sub RadioButton38_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton38.CheckedChanged
        If RadioButton38.Checked = True Then
            KaikeiCheck = KaikeiCheck + 3
        ElseIf RadioButton38.Checked = False Then
            KaikeiCheck = KaikeiCheck - 3
        End If
    End Sub

    Private Sub RadioButton39_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton39.CheckedChanged
        If RadioButton39.Checked = True Then
            KaikeiCheck = KaikeiCheck + 2
        ElseIf RadioButton39.Checked = False Then
            KaikeiCheck = KaikeiCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1. RadioButton40 is the last handler that changes KaikeiCheck, so buttons 6 to 40 can
    ''' add at most 7 × 15 = 105 when all are checked.
    ''' </summary>
    Private Sub RadioButton40_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton40.CheckedChanged
        If RadioButton40.Checked = True Then
            KaikeiCheck = KaikeiCheck + 1
        ElseIf RadioButton40.Checked = False Then
            KaikeiCheck = KaikeiCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' From RadioButton41 on, the handlers adjust GyoumuCheck instead, with the same rule of adding
    ''' on check and subtracting on uncheck. RadioButton71 has weight 5, since (71 - 1) Mod 5 = 0.
    ''' The source lists them in descending blocks of five (71 to 75, then 66 to 70, and so on), but
    ''' that order has no effect on when they run.
    ''' </summary>
    Private Sub RadioButton71_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton71.CheckedChanged
        If RadioButton71.Checked = True Then
            GyoumuCheck = GyoumuCheck + 5
        ElseIf RadioButton71.Checked = False Then
            GyoumuCheck = GyoumuCheck - 5
        End If
    End Sub

    Private Sub RadioButton72_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton72.CheckedChanged
        If RadioButton72.Checked = True Then
            GyoumuCheck = GyoumuCheck + 4
        ElseIf RadioButton72.Checked = False Then
            GyoumuCheck = GyoumuCheck - 4
        End If
    End Sub

    ''' <summary>
    ''' Weight 3: (73 - 1) Mod 5 = 2, and 5 - 2 = 3.
    ''' </summary>
    Private Sub RadioButton73_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton73.CheckedChanged
        If RadioButton73.Checked = True Then
            GyoumuCheck = GyoumuCheck + 3
        ElseIf RadioButton73.Checked = False Then
            GyoumuCheck = GyoumuCheck - 3
        End If
    End Sub

    Private Sub RadioButton74_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton74.CheckedChanged
        If RadioButton74.Checked = True Then
            GyoumuCheck = GyoumuCheck + 2
        ElseIf RadioButton74.Checked = False Then
            GyoumuCheck = GyoumuCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1 closes the block RadioButton71 to RadioButton75.
    ''' </summary>
    Private Sub RadioButton75_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton75.CheckedChanged
        If RadioButton75.Checked = True Then
            GyoumuCheck = GyoumuCheck + 1
        ElseIf RadioButton75.Checked = False Then
            GyoumuCheck = GyoumuCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5 opens the block RadioButton66 to RadioButton70.
    ''' </summary>
    Private Sub RadioButton66_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton66.CheckedChanged
        If RadioButton66.Checked = True Then
            GyoumuCheck = GyoumuCheck + 5
        ElseIf RadioButton66.Checked = False Then
            GyoumuCheck = GyoumuCheck - 5
        End If
    End Sub

    Private Sub RadioButton67_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton67.CheckedChanged
        If RadioButton67.Checked = True Then
            GyoumuCheck = GyoumuCheck + 4
        ElseIf RadioButton67.Checked = False Then
            GyoumuCheck = GyoumuCheck - 4
        End If
    End Sub

    ''' <summary>
    ''' Weight 3. Unchecking this button after RadioButton66 was checked takes GyoumuCheck from 8
    ''' back to 5, assuming a start at 0.
    ''' </summary>
    Private Sub RadioButton68_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton68.CheckedChanged
        If RadioButton68.Checked = True Then
            GyoumuCheck = GyoumuCheck + 3
        ElseIf RadioButton68.Checked = False Then
            GyoumuCheck = GyoumuCheck - 3
        End If
    End Sub

    Private Sub RadioButton69_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton69.CheckedChanged
        If RadioButton69.Checked = True Then
            GyoumuCheck = GyoumuCheck + 2
        ElseIf RadioButton69.Checked = False Then
            GyoumuCheck = GyoumuCheck - 2
        End If
    End Sub

    Private Sub RadioButton70_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton70.CheckedChanged
        If RadioButton70.Checked = True Then
            GyoumuCheck = GyoumuCheck + 1
        ElseIf RadioButton70.Checked = False Then
            GyoumuCheck = GyoumuCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5 for RadioButton61, a cycle start since 60 is a multiple of five.
    ''' </summary>
    Private Sub RadioButton61_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton61.CheckedChanged
        If RadioButton61.Checked = True Then
            GyoumuCheck = GyoumuCheck + 5
        ElseIf RadioButton61.Checked = False Then
            GyoumuCheck = GyoumuCheck - 5
        End If
    End Sub

    Private Sub RadioButton62_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton62.CheckedChanged
        If RadioButton62.Checked = True Then
            GyoumuCheck = GyoumuCheck + 4
        ElseIf RadioButton62.Checked = False Then
            GyoumuCheck = GyoumuCheck - 4
        End If
    End Sub

    Private Sub RadioButton63_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton63.CheckedChanged
        If RadioButton63.Checked = True Then
            GyoumuCheck = GyoumuCheck + 3
        ElseIf RadioButton63.Checked = False Then
            GyoumuCheck = GyoumuCheck - 3
        End If
    End Sub

    ''' <summary>
    ''' Weight 2, since (64 - 1) Mod 5 = 3.
    ''' </summary>
    Private Sub RadioButton64_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton64.CheckedChanged
        If RadioButton64.Checked = True Then
            GyoumuCheck = GyoumuCheck + 2
        ElseIf RadioButton64.Checked = False Then
            GyoumuCheck = GyoumuCheck - 2
        End If
    End Sub

    Private Sub RadioButton65_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton65.CheckedChanged
        If RadioButton65.Checked = True Then
            GyoumuCheck = GyoumuCheck + 1
        ElseIf RadioButton65.Checked = False Then
            GyoumuCheck = GyoumuCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Worked example: checking RadioButton56 and then RadioButton59 from GyoumuCheck = 0 yields 5,
    ''' then 7, and unchecking RadioButton56 leaves 2.
    ''' </summary>
    Private Sub RadioButton56_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton56.CheckedChanged
        If RadioButton56.Checked = True Then
            GyoumuCheck = GyoumuCheck + 5
        ElseIf RadioButton56.Checked = False Then
            GyoumuCheck = GyoumuCheck - 5
        End If
    End Sub

    Private Sub RadioButton57_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton57.CheckedChanged
        If RadioButton57.Checked = True Then
            GyoumuCheck = GyoumuCheck + 4
        ElseIf RadioButton57.Checked = False Then
            GyoumuCheck = GyoumuCheck - 4
        End If
    End Sub

    Private Sub RadioButton58_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton58.CheckedChanged
        If RadioButton58.Checked = True Then
            GyoumuCheck = GyoumuCheck + 3
        ElseIf RadioButton58.Checked = False Then
            GyoumuCheck = GyoumuCheck - 3
        End If
    End Sub

    Private Sub RadioButton59_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton59.CheckedChanged
        If RadioButton59.Checked = True Then
            GyoumuCheck = GyoumuCheck + 2
        ElseIf RadioButton59.Checked = False Then
            GyoumuCheck = GyoumuCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1 ends the block RadioButton56 to RadioButton60.
    ''' </summary>
    Private Sub RadioButton60_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton60.CheckedChanged
        If RadioButton60.Checked = True Then
            GyoumuCheck = GyoumuCheck + 1
        ElseIf RadioButton60.Checked = False Then
            GyoumuCheck = GyoumuCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5 for RadioButton51. Like every handler here, it adds and subtracts without reading
    ''' KansaCheck, so the two paths are not kept in step with each other.
    ''' </summary>
    Private Sub RadioButton51_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton51.CheckedChanged
        If RadioButton51.Checked = True Then
            GyoumuCheck = GyoumuCheck + 5
        ElseIf RadioButton51.Checked = False Then
            GyoumuCheck = GyoumuCheck - 5
        End If
    End Sub

    Private Sub RadioButton52_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton52.CheckedChanged
        If RadioButton52.Checked = True Then
            GyoumuCheck = GyoumuCheck + 4
        ElseIf RadioButton52.Checked = False Then
            GyoumuCheck = GyoumuCheck - 4
        End If
    End Sub

    Private Sub RadioButton53_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton53.CheckedChanged
        If RadioButton53.Checked = True Then
            GyoumuCheck = GyoumuCheck + 3
        ElseIf RadioButton53.Checked = False Then
            GyoumuCheck = GyoumuCheck - 3
        End If
    End Sub

    Private Sub RadioButton54_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton54.CheckedChanged
        If RadioButton54.Checked = True Then
            GyoumuCheck = GyoumuCheck + 2
        ElseIf RadioButton54.Checked = False Then
            GyoumuCheck = GyoumuCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1. Checking all of RadioButton51 to RadioButton55 adds 15 to GyoumuCheck.
    ''' </summary>
    Private Sub RadioButton55_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton55.CheckedChanged
        If RadioButton55.Checked = True Then
            GyoumuCheck = GyoumuCheck + 1
        ElseIf RadioButton55.Checked = False Then
            GyoumuCheck = GyoumuCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5 opens the block RadioButton46 to RadioButton50.
    ''' </summary>
    Private Sub RadioButton46_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton46.CheckedChanged
        If RadioButton46.Checked = True Then
            GyoumuCheck = GyoumuCheck + 5
        ElseIf RadioButton46.Checked = False Then
            GyoumuCheck = GyoumuCheck - 5
        End If
    End Sub

    Private Sub RadioButton47_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton47.CheckedChanged
        If RadioButton47.Checked = True Then
            GyoumuCheck = GyoumuCheck + 4
        ElseIf RadioButton47.Checked = False Then
            GyoumuCheck = GyoumuCheck - 4
        End If
    End Sub

    Private Sub RadioButton48_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton48.CheckedChanged
        If RadioButton48.Checked = True Then
            GyoumuCheck = GyoumuCheck + 3
        ElseIf RadioButton48.Checked = False Then
            GyoumuCheck = GyoumuCheck - 3
        End If
    End Sub

    Private Sub RadioButton49_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton49.CheckedChanged
        If RadioButton49.Checked = True Then
            GyoumuCheck = GyoumuCheck + 2
        ElseIf RadioButton49.Checked = False Then
            GyoumuCheck = GyoumuCheck - 2
        End If
    End Sub

    ''' <summary>
    ''' Weight 1 for RadioButton50, since (50 - 1) Mod 5 = 4.
    ''' </summary>
    Private Sub RadioButton50_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton50.CheckedChanged
        If RadioButton50.Checked = True Then
            GyoumuCheck = GyoumuCheck + 1
        ElseIf RadioButton50.Checked = False Then
            GyoumuCheck = GyoumuCheck - 1
        End If
    End Sub

    ''' <summary>
    ''' Weight 5. RadioButton41 is the lowest-numbered button that feeds GyoumuCheck.
    ''' </summary>
    Private Sub RadioButton41_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton41.CheckedChanged
        If RadioButton41.Checked = True Then
            GyoumuCheck = GyoumuCheck + 5
        ElseIf RadioButton41.Checked = False Then
            GyoumuCheck = GyoumuCheck - 5
        End If
    End Sub

    ''' <summary>
    ''' Weight 4, since (42 - 1) Mod 5 = 1.
    ''' </summary>
    Private Sub RadioButton42_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton42.CheckedChanged
        If RadioButton42.Checked = True Then
            GyoumuCheck = GyoumuCheck + 4
        ElseIf RadioButton42.Checked = False Then
            GyoumuCheck = GyoumuCheck - 4
        End If
    End Sub

    ''' <summary>
    ''' Weight 3 for RadioButton43, following the same cycle as every other GyoumuCheck handler.
    ''' </summary>
    Private Sub RadioButton43_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton43.CheckedChanged
        If RadioButton43.Checked = True Then
            GyoumuCheck = GyoumuCheck + 3
        ElseIf RadioButton43.Checked = False Then
            GyoumuCheck = GyoumuCheck - 3
        End If
    End Sub

End Class
