''' <summary>
''' Acts as the menu form: it holds the writer's name, mail address and affiliation in the shared
''' variables 記載者st, Mailst and 所属st, and the TextChanged handlers keep those variables in step with
''' the three text boxes. On load, 起動mode picks one of three paths: clear the fields, read the
''' stored values from LRegKeyLoad and call データ読込, or list the files in the SaveData folder. Each
''' path that finishes sets 起動mode to 55. Most navigation buttons first check the fields with 記入者,
''' then show another form and close this one.
''' </summary>
Public Class Form2_目次

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Saving and exiting happen only when the user presses OK; Cancel leaves the form open
        ' with nothing saved.
        If MessageBox.Show("保存して終了します。よろしいですか？", "確認", _
                    MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.OK Then
            Cursor = Cursors.WaitCursor
            データ保存()
            Cursor = Cursors.Default
            Beep()
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Checks the name, then the mail address, then the affiliation, and stops at the first empty
    ''' box. Only an empty string fails, so a box holding just spaces passes.
    ''' </summary>
    Private Function 記入者() As Boolean
        If TextBox1.Text = "" Then
            MessageBox.Show("記入者の指名を書き込んでください。", "確認")
            Return False
        ElseIf TextBox2.Text = "" Then
            MessageBox.Show("記入者のメールアドレスを書き込んでください。", "確認")
            Return False
        ElseIf TextBox3.Text = "" Then
            MessageBox.Show("記入者の所属先を書き込んでください。", "確認")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub Form2_目次_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The default size of 365 by 665 shows only the menu; 保存モード widens it to 925, and mode 3
        ' resizes it again below.
        Width = 365
        Height = 665

        If 保存モード = True Then
            Width = 925
        End If
        ' Assigning to the boxes raises their TextChanged handlers, which write back to the shared
        ' variables; TextBox2 writes Mailst only when MailInChck does not return "No".
        TextBox1.Text = 記載者st
        TextBox2.Text = Mailst
        TextBox3.Text = 所属st
        Dim 登録済Fg As Boolean = True

        ' Both working folders are created if missing, so later save and load steps can assume
        ' they exist.
        Dim Dpath As String = パス変換("C:\Loupe2015\MyData")
        Dim Wpath As String = パス変換("C:\Loupe2015\Work")
        If Not System.IO.Directory.Exists(Dpath) Then
            System.IO.Directory.CreateDirectory(Dpath)
        End If
        If Not System.IO.Directory.Exists(Wpath) Then
            System.IO.Directory.CreateDirectory(Wpath)
        End If

        ' Mode 1 clears the boxes and the shared variables. Mailst is cleared directly because
        ' clearing TextBox2 updates Mailst only if MailInChck accepts an empty string.
        If 起動mode = 1 Then
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            記載者st = ""
            Mailst = ""
            所属st = ""

            MessageBox.Show("記載者の氏名及びメールアドレスと所属を記入してください。", "通知")
            Button13.Visible = True    '登録ボタン

            Button19.Visible = False   '変更ボタン
        ElseIf 起動mode = 2 Then
            記載者st = LRegKeyLoad("記載者")  '記憶情報の読み込み
            ' An empty value and the literal text "Nothing" both count as not registered.
            If 記載者st = "" Then
                MessageBox.Show("記載者氏名が登録されていません。", "通知")
                起動mode = 1
                登録済Fg = False
            ElseIf 記載者st = "Nothing" Then
                MessageBox.Show("記載者氏名が登録されていません。", "通知")
                起動mode = 1
                登録済Fg = False
            Else
                TextBox1.Text = 記載者st
            End If

            Mailst = LRegKeyLoad("KMail") '記憶情報の読み込み
            If Mailst = "" Then
                MessageBox.Show("記載者メールアドレスが登録されていません。", "通知")
                起動mode = 1
                登録済Fg = False
            ElseIf Mailst = "Nothing" Then
                MessageBox.Show("記載者メールアドレスが登録されていません。", "通知")
                起動mode = 1
                登録済Fg = False
            Else
                TextBox2.Text = Mailst
            End If

            所属st = LRegKeyLoad("所属")  '記憶情報の読み込み
            If 所属st = "" Then
                MessageBox.Show("所属先が登録されていません。", "通知")
                起動mode = 1
                登録済Fg = False
            ElseIf 所属st = "Nothing" Then
                MessageBox.Show("所属先が登録されていません。", "通知")
                起動mode = 1
                登録済Fg = False
            Else
                TextBox3.Text = 所属st
            End If

            ' If any of the three values is missing, the form returns to Form1_表紙 and exits before
            ' 起動mode is set to 55. 起動mode therefore stays 1, and the next load of this form starts
            ' with empty fields.
            If Not 登録済Fg Then
                Form1_表紙.Show()
                Close()
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            ' A failure in データ読込 is only shown as a message, and the form stays open with whatever
            ' values are present.
            Try
                データ読込()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            Cursor = Cursors.Default

            ' The shared values are copied back into the boxes after データ読込 so the boxes show the
            ' values current after loading.
            TextBox1.Text = 記載者st
            TextBox2.Text = Mailst
            TextBox3.Text = 所属st


        ElseIf 起動mode = 3 Then   '保存データ選択起動

            ' Mode 3 shows the file list at 800 by 555; Button18 shrinks the form back to the menu
            ' size after a file is chosen.
            Width = 800
            Height = 555

            ' If the folder is missing, it is created and the form returns to the cover form,
            ' because a new folder has no files to list.
            Dim Rpath As String = パス変換("C:\Loupe2015\Work\SaveData")

            If Not System.IO.Directory.Exists(Rpath) Then
                System.IO.Directory.CreateDirectory(Rpath)
                MessageBox.Show("フォルダーを作成しました。" + vbLf + _
                                "フォルダーに保存されたデータはありません。" + vbLf + _
                                "[" + Rpath + "]", "通知")
                Form1_表紙.Show()
                Close()
                Exit Sub
            End If

            ListBox1.Items.Clear()

            Dim s As String
            ' The list holds full paths, and Button18 strips the folder prefix from the chosen
            ' one.
            For Each s In System.IO.Directory.GetFiles(Rpath)
                ListBox1.Items.Add(s)
            Next

        End If

        起動mode = 55

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Setting 起動mode to 55 before opening the next form keeps that value for the rest of the
        ' session.
        If 記入者() Then
            起動mode = 55
            Form3_定款.Show()
            Close()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If 記入者() Then
            起動mode = 55
            Form8_組織.Show()
            Close()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If 記入者() Then
            起動mode = 55
            Form9_NPO法人.Show()
            Close()
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If 記入者() Then
            起動mode = 55
            Form10_内外環境.Show()
            Close()
        End If
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If 記入者() Then
            起動mode = 55
            Form11_事業組立.Show()
            Close()
        End If

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If 記入者() Then
            起動mode = 55
            Form12_資源流通工夫.Show()
            Close()
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If 記入者() Then
            起動mode = 55
            Form13_事業計画.Show()
            Close()
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If 記入者() Then
            起動mode = 55
            Form14_内外評価.Show()
            Close()
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If 記入者() Then
            起動mode = 55
            Form15_監査.Show()
            Close()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        記載者st = TextBox1.Text
    End Sub

    ''' <summary>
    ''' An invalid address only turns the text red and keeps the last accepted address in Mailst, so
    ''' the stored address can differ from the text shown.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        Dim address As String = TextBox2.Text
        If MailInChck(address) = "No" Then
            TextBox2.ForeColor = Color.Red
        Else
            TextBox2.ForeColor = Color.Black
            Mailst = address
        End If
    End Sub

    ''' <summary>
    ''' Registration needs a name, a valid address and an affiliation, checked in that order. Before
    ''' storing, "." becomes "・" and the name is trimmed, so " A.B " is stored as "A・B".
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dim address As String
        If 記載者st = "" Then
            MessageBox.Show("記載者を登録してください。", "通知")
        Else
            address = TextBox2.Text
            If MailInChck(address) = "No" Then
                MessageBox.Show("メールアドレスを正しく入力してください。", "通知")
                Exit Sub
            End If

            If 所属st = "" Then
                MessageBox.Show("記載者の所属を登録してください。", "通知")
            Else
                記載者st = 記載者st.Replace(".", "・")
                記載者st = 記載者st.Trim
                If Button13.Visible Then
                    LRegKeySet("記載者", 記載者st)
                    ' The address is taken from the box, which passed MailInChck above, so it
                    ' matches Mailst.
                    LRegKeySet("KMail", TextBox2.Text)
                    LRegKeySet("所属", 所属st)

                    TextBox1.Text = 記載者st
                    TextBox2.Text = Mailst
                    TextBox3.Text = 所属st

                    Button13.Visible = True
                    Beep()
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Does the same checks and storing as Button13, but always writes the values and then swaps
    ''' the buttons so that Button13 shows and Button19 hides.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim address As String
        If 記載者st = "" Then
            MessageBox.Show("変更する記載者を登録してください。", "通知")
        Else
            address = TextBox2.Text
            If MailInChck(address) = "No" Then
                MessageBox.Show("メールアドレスを正しく入力してください。", "通知")
                Exit Sub
            End If
            If 所属st = "" Then
                MessageBox.Show("記載者の所属を登録してください。", "通知")
            Else
                記載者st = 記載者st.Replace(".", "・")
                記載者st = 記載者st.Trim
                LRegKeySet("記載者", 記載者st)
                LRegKeySet("KMail", TextBox2.Text)
                LRegKeySet("所属", 所属st)

                TextBox1.Text = 記載者st
                TextBox2.Text = Mailst
                TextBox3.Text = 所属st

                Button13.Visible = True
                Button19.Visible = False
                Beep()

            End If
        End If

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        所属st = TextBox3.Text
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Form17_About.Show()
        Close()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Form16_評価.Show()
        Close()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Form23_印刷.Show()
        Close()

    End Sub

    ''' <summary>
    ''' 保存フォーム is set before Form18_LM and Form19_表示 open; the other plain navigation buttons do not
    ''' set it.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        保存フォーム = "Form2_目次"
        Form18_LM.Show()
        Close()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        保存フォーム = "Form2_目次"
        Form19_表示.Show()
        Close()
    End Sub

    ''' <summary>
    ''' Unlike Button1, this sets 保存Fg before データ保存 and keeps the form open afterwards.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        保存Fg = True
        Cursor = Cursors.WaitCursor
        データ保存()
        Cursor = Cursors.Default
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim sel As String
        sel = ListBox1.SelectedItem

        ' When nothing is selected, SelectedItem is Nothing, and VB string comparison treats
        ' Nothing as equal to "", so the click does nothing.
        If sel = "" Then
            Exit Sub
        End If

        復帰ファイル = sel.Replace(パス変換("C:\Loupe2015\Work\SaveData\"), "")
        読込Fg = True
        Cursor = Cursors.WaitCursor
        データ読込()
        Cursor = Cursors.Default
        Beep()

        Button2.Focus()

        ' After loading, the form returns to the menu size and shows the loaded writer values.
        Width = 365
        Height = 665
        TextBox1.Text = 記載者st
        TextBox2.Text = Mailst
        TextBox3.Text = 所属st

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Form17_About.Show()
        Close()
    End Sub
End Class
