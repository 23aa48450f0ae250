' Keeps 80 radio-button choices and a rating from 1 to 5 in shared state, so they survive moving
' between forms. On load it fills RichTextBox5 from 感想stF15, selects one of RadioButton1 to
' RadioButton5 from 評価点F15, copies the KansaCheck array back onto RadioButton6 to RadioButton85,
' and then calls 評価計算. When the user leaves through Button2 or Button4, KansaKeisan first writes
' the 80 button states into KansaCheck, and only then is the target form shown and this one
' closed. KansaKeisan and KansaDisp mirror each other over indexes 1 to 80, so any change to the
' button-to-index pairing must be made in both.
Partial Public Class Form15_監査
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' RadioButton84 and RadioButton85 fill the last two slots, KansaCheck(79) and KansaCheck(80).
    ''' </summary>
    Friend WithEvents RadioButton84 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton85 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButton76 to RadioButton80 pair with KansaCheck(71) to KansaCheck(75), following the
    ''' rule that the index is the button number minus 5.
    ''' </summary>
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Button4 leads back to Form14_内外評価, while Button2 (its handler is below) leads to Form2_目次.
    ''' Both save the page before leaving.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Process1 As System.Diagnostics.Process

    ''' <summary>
    ''' Saving comes first, so KansaCheck already holds this page's choices when Form2_目次 opens and
    ''' before Me.Close tears down the controls the values are read from.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call KansaKeisan()
        Form2_目次.Show()
        Me.Close()

    End Sub
    ''' <summary>
    ''' Same order as Button2: save, show the other form, then close. Swapping the save and the
    ''' close would read buttons of a form that is already closing.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call KansaKeisan()
        Form14_内外評価.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the Checked state of RadioButton6 to RadioButton85 into KansaCheck(1) to
    ''' KansaCheck(80). Index 0 is never written here. Each index is the button number minus 5, so
    ''' RadioButton50 lands in KansaCheck(45). Every slot is overwritten on each call, so a button
    ''' that is now unchecked stores False rather than keeping an earlier True.
    ''' </summary>
    Private Sub KansaKeisan()

        KansaCheck(1) = RadioButton6.Checked
        KansaCheck(2) = RadioButton7.Checked
        KansaCheck(3) = RadioButton8.Checked
        KansaCheck(4) = RadioButton9.Checked
        KansaCheck(5) = RadioButton10.Checked
        KansaCheck(6) = RadioButton11.Checked
        KansaCheck(7) = RadioButton12.Checked
        KansaCheck(8) = RadioButton13.Checked
        KansaCheck(9) = RadioButton14.Checked
        KansaCheck(10) = RadioButton15.Checked
        KansaCheck(11) = RadioButton16.Checked
        KansaCheck(12) = RadioButton17.Checked
        KansaCheck(13) = RadioButton18.Checked
        KansaCheck(14) = RadioButton19.Checked
        KansaCheck(15) = RadioButton20.Checked
        KansaCheck(16) = RadioButton21.Checked
        KansaCheck(17) = RadioButton22.Checked
        KansaCheck(18) = RadioButton23.Checked
        KansaCheck(19) = RadioButton24.Checked
        KansaCheck(20) = RadioButton25.Checked
        KansaCheck(21) = RadioButton26.Checked
        KansaCheck(22) = RadioButton27.Checked
        KansaCheck(23) = RadioButton28.Checked
        KansaCheck(24) = RadioButton29.Checked
        KansaCheck(25) = RadioButton30.Checked
        KansaCheck(26) = RadioButton31.Checked
        KansaCheck(27) = RadioButton32.Checked
        KansaCheck(28) = RadioButton33.Checked
        KansaCheck(29) = RadioButton34.Checked
        KansaCheck(30) = RadioButton35.Checked
        KansaCheck(31) = RadioButton36.Checked
        KansaCheck(32) = RadioButton37.Checked
        KansaCheck(33) = RadioButton38.Checked
        KansaCheck(34) = RadioButton39.Checked
        KansaCheck(35) = RadioButton40.Checked
        KansaCheck(36) = RadioButton41.Checked
        KansaCheck(37) = RadioButton42.Checked
        KansaCheck(38) = RadioButton43.Checked
        KansaCheck(39) = RadioButton44.Checked
        KansaCheck(40) = RadioButton45.Checked
        KansaCheck(41) = RadioButton46.Checked
        KansaCheck(42) = RadioButton47.Checked
        KansaCheck(43) = RadioButton48.Checked
        KansaCheck(44) = RadioButton49.Checked
        KansaCheck(45) = RadioButton50.Checked
        KansaCheck(46) = RadioButton51.Checked
        KansaCheck(47) = RadioButton52.Checked
        KansaCheck(48) = RadioButton53.Checked
        KansaCheck(49) = RadioButton54.Checked
        KansaCheck(50) = RadioButton55.Checked
        KansaCheck(51) = RadioButton56.Checked
        KansaCheck(52) = RadioButton57.Checked
        KansaCheck(53) = RadioButton58.Checked
        KansaCheck(54) = RadioButton59.Checked
        KansaCheck(55) = RadioButton60.Checked
        KansaCheck(56) = RadioButton61.Checked
        KansaCheck(57) = RadioButton62.Checked
        KansaCheck(58) = RadioButton63.Checked
        KansaCheck(59) = RadioButton64.Checked
        KansaCheck(60) = RadioButton65.Checked
        KansaCheck(61) = RadioButton66.Checked
        KansaCheck(62) = RadioButton67.Checked
        KansaCheck(63) = RadioButton68.Checked
        KansaCheck(64) = RadioButton69.Checked
        KansaCheck(65) = RadioButton70.Checked
        KansaCheck(66) = RadioButton71.Checked
        KansaCheck(67) = RadioButton72.Checked
        KansaCheck(68) = RadioButton73.Checked
        KansaCheck(69) = RadioButton74.Checked
        KansaCheck(70) = RadioButton75.Checked
        KansaCheck(71) = RadioButton76.Checked
        KansaCheck(72) = RadioButton77.Checked
        KansaCheck(73) = RadioButton78.Checked
        KansaCheck(74) = RadioButton79.Checked
        KansaCheck(75) = RadioButton80.Checked
        KansaCheck(76) = RadioButton81.Checked
        KansaCheck(77) = RadioButton82.Checked
        KansaCheck(78) = RadioButton83.Checked
        KansaCheck(79) = RadioButton84.Checked
        ' Last pairing: 85 minus 5 gives 80. KansaDisp must stop at the same index so the two
        ' methods stay symmetric.
        KansaCheck(80) = RadioButton85.Checked

    End Sub
    ''' <summary>
    ''' Reverse of KansaKeisan: each KansaCheck(n) is written to the button numbered n plus 5.
    ''' WinForms radio buttons that share a container uncheck each other when one is set to True. So
    ''' if two stored values in one group are both True, the one assigned later wins. A False value
    ''' only clears its own button.
    ''' </summary>
    Private Sub KansaDisp()
        RadioButton6.Checked = KansaCheck(1)
        RadioButton7.Checked = KansaCheck(2)
        RadioButton8.Checked = KansaCheck(3)
        RadioButton9.Checked = KansaCheck(4)
        RadioButton10.Checked = KansaCheck(5)
        RadioButton11.Checked = KansaCheck(6)
        RadioButton12.Checked = KansaCheck(7)
        RadioButton13.Checked = KansaCheck(8)
        RadioButton14.Checked = KansaCheck(9)
        RadioButton15.Checked = KansaCheck(10)
        RadioButton16.Checked = KansaCheck(11)
        RadioButton17.Checked = KansaCheck(12)
        RadioButton18.Checked = KansaCheck(13)
        RadioButton19.Checked = KansaCheck(14)
        RadioButton20.Checked = KansaCheck(15)
        RadioButton21.Checked = KansaCheck(16)
        RadioButton22.Checked = KansaCheck(17)
        RadioButton23.Checked = KansaCheck(18)
        RadioButton24.Checked = KansaCheck(19)
        RadioButton25.Checked = KansaCheck(20)
        RadioButton26.Checked = KansaCheck(21)
        RadioButton27.Checked = KansaCheck(22)
        RadioButton28.Checked = KansaCheck(23)
        RadioButton29.Checked = KansaCheck(24)
        RadioButton30.Checked = KansaCheck(25)
        RadioButton31.Checked = KansaCheck(26)
        RadioButton32.Checked = KansaCheck(27)
        RadioButton33.Checked = KansaCheck(28)
        RadioButton34.Checked = KansaCheck(29)
        RadioButton35.Checked = KansaCheck(30)
        RadioButton36.Checked = KansaCheck(31)
        RadioButton37.Checked = KansaCheck(32)
        RadioButton38.Checked = KansaCheck(33)
        RadioButton39.Checked = KansaCheck(34)
        RadioButton40.Checked = KansaCheck(35)
        RadioButton41.Checked = KansaCheck(36)
        RadioButton42.Checked = KansaCheck(37)
        RadioButton43.Checked = KansaCheck(38)
        RadioButton44.Checked = KansaCheck(39)
        RadioButton45.Checked = KansaCheck(40)
        RadioButton46.Checked = KansaCheck(41)
        RadioButton47.Checked = KansaCheck(42)
        RadioButton48.Checked = KansaCheck(43)
        RadioButton49.Checked = KansaCheck(44)
        RadioButton50.Checked = KansaCheck(45)
        RadioButton51.Checked = KansaCheck(46)
        RadioButton52.Checked = KansaCheck(47)
        RadioButton53.Checked = KansaCheck(48)
        RadioButton54.Checked = KansaCheck(49)
        RadioButton55.Checked = KansaCheck(50)
        RadioButton56.Checked = KansaCheck(51)
        RadioButton57.Checked = KansaCheck(52)
        RadioButton58.Checked = KansaCheck(53)
        RadioButton59.Checked = KansaCheck(54)
        RadioButton60.Checked = KansaCheck(55)
        RadioButton61.Checked = KansaCheck(56)
        RadioButton62.Checked = KansaCheck(57)
        RadioButton63.Checked = KansaCheck(58)
        RadioButton64.Checked = KansaCheck(59)
        RadioButton65.Checked = KansaCheck(60)
        RadioButton66.Checked = KansaCheck(61)
        RadioButton67.Checked = KansaCheck(62)
        RadioButton68.Checked = KansaCheck(63)
        RadioButton69.Checked = KansaCheck(64)
        RadioButton70.Checked = KansaCheck(65)
        RadioButton71.Checked = KansaCheck(66)
        RadioButton72.Checked = KansaCheck(67)
        RadioButton73.Checked = KansaCheck(68)
        RadioButton74.Checked = KansaCheck(69)
        RadioButton75.Checked = KansaCheck(70)
        RadioButton76.Checked = KansaCheck(71)
        RadioButton77.Checked = KansaCheck(72)
        RadioButton78.Checked = KansaCheck(73)
        RadioButton79.Checked = KansaCheck(74)
        RadioButton80.Checked = KansaCheck(75)
        RadioButton81.Checked = KansaCheck(76)
        RadioButton82.Checked = KansaCheck(77)
        RadioButton83.Checked = KansaCheck(78)
        RadioButton84.Checked = KansaCheck(79)
        RadioButton85.Checked = KansaCheck(80)
        ' Called only after all 80 buttons have been set from KansaCheck.
        Call 読み込み()
    End Sub

    ''' <summary>
    ''' Rebuilds the page from the shared values each time the form loads, so choices made on an
    ''' earlier visit reappear.
    ''' </summary>
    Private Sub Form15_監査_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox5.Text = 感想stF15
        ' All five rating buttons are cleared first. A 評価点F15 outside 1 to 5, such as 0, then
        ' leaves no rating selected instead of keeping whatever the designer checked by default.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        ' The rating runs opposite to button order: 5 selects RadioButton1 and 1 selects
        ' RadioButton5. For example, 評価点F15 = 4 checks RadioButton2.
        If 評価点F15 = 5 Then
            RadioButton1.Checked = True
        ElseIf 評価点F15 = 4 Then
            RadioButton2.Checked = True
        ElseIf 評価点F15 = 3 Then
            RadioButton3.Checked = True
        ElseIf 評価点F15 = 2 Then
            RadioButton4.Checked = True
        ElseIf 評価点F15 = 1 Then
            RadioButton5.Checked = True
        End If
        ' The 80 stored choices are restored after the rating buttons. 評価計算 runs last, once both
        ' the rating and the restored buttons are in place.
        Call KansaDisp()
        Call 評価計算()
    End Sub


End Class
