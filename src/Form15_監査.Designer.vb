<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15_監査
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15_監査))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.RadioButton81 = New System.Windows.Forms.RadioButton()
        Me.RadioButton82 = New System.Windows.Forms.RadioButton()
        Me.RadioButton83 = New System.Windows.Forms.RadioButton()
        Me.RadioButton84 = New System.Windows.Forms.RadioButton()
        Me.RadioButton85 = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.RadioButton77 = New System.Windows.Forms.RadioButton()
        Me.RadioButton78 = New System.Windows.Forms.RadioButton()
        Me.RadioButton79 = New System.Windows.Forms.RadioButton()
        Me.RadioButton80 = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Process1 = New System.Diagnostics.Process()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1156, 467)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 30)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "目次"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Location = New System.Drawing.Point(1081, 247)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(98, 166)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "自己評価         現在組織の状態は？"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(15, 53)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton1.TabIndex = 17
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "良い"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(15, 133)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton5.TabIndex = 22
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "わからない"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(15, 73)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton2.TabIndex = 18
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "まあまあ"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(15, 113)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton4.TabIndex = 20
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "改善が必要"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(15, 93)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.TabIndex = 19
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "普通"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(1081, 85)
        Me.RichTextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(125, 152)
        Me.RichTextBox5.TabIndex = 40
        Me.RichTextBox5.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1081, 71)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 12)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "記入者  感想"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 8)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(510, 702)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "会計監査"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox1)
        Me.GroupBox9.Controls.Add(Me.RadioButton36)
        Me.GroupBox9.Controls.Add(Me.RadioButton37)
        Me.GroupBox9.Controls.Add(Me.RadioButton38)
        Me.GroupBox9.Controls.Add(Me.RadioButton39)
        Me.GroupBox9.Controls.Add(Me.RadioButton40)
        Me.GroupBox9.Location = New System.Drawing.Point(4, 586)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(502, 101)
        Me.GroupBox9.TabIndex = 6
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "[７．活動計算書]  "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(5, 17)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(492, 54)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Text = " 「当期正味財産増減額」＋前期末の正味財産である「前期繰越正味財産額」＝「次期繰越正味財産額」となって" &
    "いるか。  「当期正味財産増減額」は、営利企業の損益計算書でいう「当期純利益」に相当するもの" &
    "で、この金額の赤字が続くと、NPO法人の経営は安定しません。   借対照表の「正味財産の部」" &
    "の合計額と活動計算書の末尾（次期繰越正味財産額）が一致しているか。"
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(36, 77)
        Me.RadioButton36.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton36.TabIndex = 33
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "良い"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(85, 77)
        Me.RadioButton37.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton37.TabIndex = 37
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.Text = "まあまあ"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(150, 77)
        Me.RadioButton38.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton38.TabIndex = 34
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.Text = "普通"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(201, 77)
        Me.RadioButton39.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton39.TabIndex = 36
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.Text = "改善が必要"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(286, 77)
        Me.RadioButton40.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton40.TabIndex = 35
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.Text = "わからない"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.RadioButton31)
        Me.GroupBox8.Controls.Add(Me.RadioButton32)
        Me.GroupBox8.Controls.Add(Me.RadioButton33)
        Me.GroupBox8.Controls.Add(Me.RadioButton34)
        Me.GroupBox8.Controls.Add(Me.RadioButton35)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 486)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(502, 92)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "[６．貸借対照表]  "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(5, 22)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(492, 36)
        Me.TextBox2.TabIndex = 38
        Me.TextBox2.Text = " 「資産の部合計」は、「負債の部合計」＋「正味財産の部合計」と一致しているか。活" &
    "動計算書の「前期繰越正味財産額」と貸借対照表の前期末の「正味財産の部」の合計額が一致しているか。"
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(39, 63)
        Me.RadioButton31.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton31.TabIndex = 33
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "良い"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(88, 63)
        Me.RadioButton32.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton32.TabIndex = 37
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.Text = "まあまあ"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(153, 63)
        Me.RadioButton33.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton33.TabIndex = 34
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.Text = "普通"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(204, 63)
        Me.RadioButton34.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton34.TabIndex = 36
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.Text = "改善が必要"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(286, 63)
        Me.RadioButton35.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton35.TabIndex = 35
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.Text = "わからない"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.Controls.Add(Me.RadioButton26)
        Me.GroupBox7.Controls.Add(Me.RadioButton27)
        Me.GroupBox7.Controls.Add(Me.RadioButton28)
        Me.GroupBox7.Controls.Add(Me.RadioButton29)
        Me.GroupBox7.Controls.Add(Me.RadioButton30)
        Me.GroupBox7.Location = New System.Drawing.Point(4, 385)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(502, 90)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "[５．各種帳簿]  "
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(5, 17)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(492, 44)
        Me.TextBox3.TabIndex = 38
        Me.TextBox3.Text = "　各項目の金額は、貸借対照表と一致しているか。  正味財産(資産－負債)の金額は明示さ" &
    "れているか。  資産・負債は内容ごと、相手先ごとに記載されているか。預金は講座ごとに銀行名・残" &
    "高が記載されているか。"
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(39, 70)
        Me.RadioButton26.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton26.TabIndex = 33
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.Text = "良い"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(88, 70)
        Me.RadioButton27.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton27.TabIndex = 37
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.Text = "まあまあ"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(153, 70)
        Me.RadioButton28.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton28.TabIndex = 34
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.Text = "普通"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(204, 70)
        Me.RadioButton29.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton29.TabIndex = 36
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.Text = "改善が必要"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(286, 70)
        Me.RadioButton30.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton30.TabIndex = 35
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.Text = "わからない"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox4)
        Me.GroupBox6.Controls.Add(Me.RadioButton21)
        Me.GroupBox6.Controls.Add(Me.RadioButton22)
        Me.GroupBox6.Controls.Add(Me.RadioButton23)
        Me.GroupBox6.Controls.Add(Me.RadioButton24)
        Me.GroupBox6.Controls.Add(Me.RadioButton25)
        Me.GroupBox6.Location = New System.Drawing.Point(4, 284)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(502, 82)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "[４．計算書類]  "
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(5, 17)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(492, 43)
        Me.TextBox4.TabIndex = 38
        Me.TextBox4.Text = "　活動計算書・貸借対照表・財務諸表の注記・財産目録が整備されいるか。事業ごとに" &
    "収入・支出が記載されているか。日付はただしいか。     財務諸表の注記に 事業別損益の状況の記載" &
    "があるか。証憑書類は整備されているか。"
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(36, 62)
        Me.RadioButton21.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton21.TabIndex = 33
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "良い"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(85, 62)
        Me.RadioButton22.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton22.TabIndex = 37
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.Text = "まあまあ"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(150, 62)
        Me.RadioButton23.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton23.TabIndex = 34
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.Text = "普通"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(201, 62)
        Me.RadioButton24.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton24.TabIndex = 36
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "改善が必要"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(286, 62)
        Me.RadioButton25.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton25.TabIndex = 35
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.Text = "わからない"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.RadioButton16)
        Me.GroupBox3.Controls.Add(Me.RadioButton17)
        Me.GroupBox3.Controls.Add(Me.RadioButton18)
        Me.GroupBox3.Controls.Add(Me.RadioButton19)
        Me.GroupBox3.Controls.Add(Me.RadioButton20)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 201)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(502, 73)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "[３．支出] "
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(5, 17)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(492, 32)
        Me.TextBox5.TabIndex = 38
        Me.TextBox5.Text = "　人件費は規定に基づき支払われているか。役員報酬・給与台帳等の記録があるか。 管" &
    "理費と各事業費等は、適切に区分整理されているか"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(39, 52)
        Me.RadioButton16.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton16.TabIndex = 33
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "良い"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(88, 52)
        Me.RadioButton17.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton17.TabIndex = 37
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "まあまあ"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(153, 52)
        Me.RadioButton18.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton18.TabIndex = 34
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "普通"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(201, 52)
        Me.RadioButton19.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton19.TabIndex = 36
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "改善が必要"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(286, 52)
        Me.RadioButton20.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton20.TabIndex = 35
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "わからない"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox6)
        Me.GroupBox5.Controls.Add(Me.RadioButton11)
        Me.GroupBox5.Controls.Add(Me.RadioButton12)
        Me.GroupBox5.Controls.Add(Me.RadioButton13)
        Me.GroupBox5.Controls.Add(Me.RadioButton14)
        Me.GroupBox5.Controls.Add(Me.RadioButton15)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 101)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(502, 80)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "[２．出納] "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(5, 15)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(492, 36)
        Me.TextBox6.TabIndex = 33
        Me.TextBox6.Text = "　現金出納の担当者は明確か。 出納のルールが確立しているか。 出納帳等と現金残高" &
    "を照合しているか。 役員等への費用支払の記録と業務報告書があるか。銀行印の管理者は明確か。"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(39, 60)
        Me.RadioButton11.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton11.TabIndex = 28
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "良い"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(85, 60)
        Me.RadioButton12.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton12.TabIndex = 32
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "まあまあ"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(150, 60)
        Me.RadioButton13.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton13.TabIndex = 29
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "普通"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(201, 60)
        Me.RadioButton14.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton14.TabIndex = 31
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "改善が必要"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(286, 60)
        Me.RadioButton15.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton15.TabIndex = 30
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "わからない"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox7)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Controls.Add(Me.RadioButton7)
        Me.GroupBox4.Controls.Add(Me.RadioButton8)
        Me.GroupBox4.Controls.Add(Me.RadioButton9)
        Me.GroupBox4.Controls.Add(Me.RadioButton10)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 17)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(502, 73)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "[１．経理責任] "
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 17)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(491, 19)
        Me.TextBox7.TabIndex = 28
        Me.TextBox7.Text = " 責任者は明確か。  決算が理事会で承認されているか。"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(39, 41)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton6.TabIndex = 23
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "良い"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(85, 42)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton7.TabIndex = 27
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "まあまあ"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(150, 41)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton8.TabIndex = 24
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "普通"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(201, 41)
        Me.RadioButton9.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton9.TabIndex = 26
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "改善が必要"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(286, 42)
        Me.RadioButton10.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton10.TabIndex = 25
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "わからない"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox19)
        Me.GroupBox10.Controls.Add(Me.GroupBox18)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.Controls.Add(Me.GroupBox14)
        Me.GroupBox10.Controls.Add(Me.GroupBox15)
        Me.GroupBox10.Controls.Add(Me.GroupBox16)
        Me.GroupBox10.Controls.Add(Me.GroupBox17)
        Me.GroupBox10.Location = New System.Drawing.Point(516, 8)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(558, 702)
        Me.GroupBox10.TabIndex = 45
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "業務監査"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox8)
        Me.GroupBox19.Controls.Add(Me.RadioButton81)
        Me.GroupBox19.Controls.Add(Me.RadioButton82)
        Me.GroupBox19.Controls.Add(Me.RadioButton83)
        Me.GroupBox19.Controls.Add(Me.RadioButton84)
        Me.GroupBox19.Controls.Add(Me.RadioButton85)
        Me.GroupBox19.Location = New System.Drawing.Point(4, 615)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Size = New System.Drawing.Size(550, 83)
        Me.GroupBox19.TabIndex = 8
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "[１６．外部契約]  "
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(4, 18)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(541, 35)
        Me.TextBox8.TabIndex = 38
        Me.TextBox8.Text = "  契約は正規の手続きを経て行われているか。契約した事業は、契約事項を満たしてい" &
    "るか。予算管理は適切か。計画変更等が合った場合は適切な協議がされているか。"
        '
        'RadioButton81
        '
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.Location = New System.Drawing.Point(35, 58)
        Me.RadioButton81.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton81.TabIndex = 33
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.Text = "良い"
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.Location = New System.Drawing.Point(94, 58)
        Me.RadioButton82.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton82.TabIndex = 37
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.Text = "まあまあ"
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.Location = New System.Drawing.Point(170, 58)
        Me.RadioButton83.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton83.TabIndex = 34
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.Text = "普通"
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.Location = New System.Drawing.Point(246, 58)
        Me.RadioButton84.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton84.TabIndex = 36
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.Text = "改善が必要"
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Location = New System.Drawing.Point(349, 60)
        Me.RadioButton85.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton85.TabIndex = 35
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "わからない"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox9)
        Me.GroupBox18.Controls.Add(Me.RadioButton76)
        Me.GroupBox18.Controls.Add(Me.RadioButton77)
        Me.GroupBox18.Controls.Add(Me.RadioButton78)
        Me.GroupBox18.Controls.Add(Me.RadioButton79)
        Me.GroupBox18.Controls.Add(Me.RadioButton80)
        Me.GroupBox18.Location = New System.Drawing.Point(4, 533)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Size = New System.Drawing.Size(550, 78)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "[１５．マネージメント]  "
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(5, 17)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(540, 30)
        Me.TextBox9.TabIndex = 38
        Me.TextBox9.Text = "  ビジョン実現に有効な事業を行っているか。事業にコミットし、責任をもつ役員がい" &
    "るか。強みを活かした人事がされているか。"
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(35, 53)
        Me.RadioButton76.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton76.TabIndex = 33
        Me.RadioButton76.TabStop = True
        Me.RadioButton76.Text = "良い"
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Location = New System.Drawing.Point(94, 54)
        Me.RadioButton77.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton77.TabIndex = 37
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.Text = "まあまあ"
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Location = New System.Drawing.Point(170, 53)
        Me.RadioButton78.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton78.TabIndex = 34
        Me.RadioButton78.TabStop = True
        Me.RadioButton78.Text = "普通"
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Location = New System.Drawing.Point(246, 58)
        Me.RadioButton79.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton79.TabIndex = 36
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.Text = "改善が必要"
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'RadioButton80
        '
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.Location = New System.Drawing.Point(349, 52)
        Me.RadioButton80.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton80.TabIndex = 35
        Me.RadioButton80.TabStop = True
        Me.RadioButton80.Text = "わからない"
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox10)
        Me.GroupBox11.Controls.Add(Me.RadioButton41)
        Me.GroupBox11.Controls.Add(Me.RadioButton42)
        Me.GroupBox11.Controls.Add(Me.RadioButton43)
        Me.GroupBox11.Controls.Add(Me.RadioButton44)
        Me.GroupBox11.Controls.Add(Me.RadioButton45)
        Me.GroupBox11.Location = New System.Drawing.Point(4, 456)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(550, 73)
        Me.GroupBox11.TabIndex = 6
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "[１４．アカウンタビリティ]  "
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(5, 17)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(540, 30)
        Me.TextBox10.TabIndex = 38
        Me.TextBox10.Text = "  それぞれの事業について、適切で十分な事業報告があるか。事業費用は費用に見合っ" &
    "た成果があるか。外部からの評価を得ているか。内部評価の説明があるか。適切な内容で広報がされてい" &
    "るか。"
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(35, 52)
        Me.RadioButton41.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton41.TabIndex = 33
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "良い"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(94, 52)
        Me.RadioButton42.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton42.TabIndex = 37
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.Text = "まあまあ"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(171, 52)
        Me.RadioButton43.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton43.TabIndex = 34
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "普通"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(246, 52)
        Me.RadioButton44.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton44.TabIndex = 36
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.Text = "改善が必要"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(349, 52)
        Me.RadioButton45.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton45.TabIndex = 35
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.Text = "わからない"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox11)
        Me.GroupBox12.Controls.Add(Me.RadioButton46)
        Me.GroupBox12.Controls.Add(Me.RadioButton47)
        Me.GroupBox12.Controls.Add(Me.RadioButton48)
        Me.GroupBox12.Controls.Add(Me.RadioButton49)
        Me.GroupBox12.Controls.Add(Me.RadioButton50)
        Me.GroupBox12.Location = New System.Drawing.Point(4, 394)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(550, 58)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "[１３．会員管理]  "
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(5, 19)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(540, 19)
        Me.TextBox11.TabIndex = 38
        Me.TextBox11.Text = "  会員について、入会・退会の手続きのルールが明確か。入会金・会費の入金管理及び未" &
    "納者の管理は適切か。"
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(35, 38)
        Me.RadioButton46.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton46.TabIndex = 33
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.Text = "良い"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(94, 38)
        Me.RadioButton47.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton47.TabIndex = 37
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.Text = "まあまあ"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(170, 38)
        Me.RadioButton48.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton48.TabIndex = 34
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.Text = "普通"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(246, 38)
        Me.RadioButton49.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton49.TabIndex = 36
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.Text = "改善が必要"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(349, 38)
        Me.RadioButton50.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton50.TabIndex = 35
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.Text = "わからない"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox12)
        Me.GroupBox13.Controls.Add(Me.RadioButton51)
        Me.GroupBox13.Controls.Add(Me.RadioButton52)
        Me.GroupBox13.Controls.Add(Me.RadioButton53)
        Me.GroupBox13.Controls.Add(Me.RadioButton54)
        Me.GroupBox13.Controls.Add(Me.RadioButton55)
        Me.GroupBox13.Location = New System.Drawing.Point(4, 314)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(550, 76)
        Me.GroupBox13.TabIndex = 4
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "[１２．ガバナンス]  "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(5, 17)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(540, 33)
        Me.TextBox12.TabIndex = 38
        Me.TextBox12.Text = "  理事会での審議事項は明確にされているか。 議決事項は議事録にその経緯や議決理由" &
    "が明らかに記録されているか。NPO法は遵守されているか。"
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(35, 55)
        Me.RadioButton51.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton51.TabIndex = 33
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "良い"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(94, 56)
        Me.RadioButton52.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton52.TabIndex = 37
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "まあまあ"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(170, 56)
        Me.RadioButton53.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton53.TabIndex = 34
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.Text = "普通"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(246, 55)
        Me.RadioButton54.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton54.TabIndex = 36
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.Text = "改善が必要"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(349, 55)
        Me.RadioButton55.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton55.TabIndex = 35
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.Text = "わからない"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox13)
        Me.GroupBox14.Controls.Add(Me.RadioButton56)
        Me.GroupBox14.Controls.Add(Me.RadioButton57)
        Me.GroupBox14.Controls.Add(Me.RadioButton58)
        Me.GroupBox14.Controls.Add(Me.RadioButton59)
        Me.GroupBox14.Controls.Add(Me.RadioButton60)
        Me.GroupBox14.Location = New System.Drawing.Point(4, 239)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Size = New System.Drawing.Size(550, 71)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "[１１．税務署・社会保険事務所・労働基準監督署]  "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(5, 15)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(540, 32)
        Me.TextBox13.TabIndex = 38
        Me.TextBox13.Text = "  給与支払いがある場合、源泉所得税の手続き、社会保険・労働保険の加入が行われて" &
    "いるか。  講演料・顧問料・原稿料等の報酬は源泉所得税を徴収・納付しているか。"
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(35, 52)
        Me.RadioButton56.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton56.TabIndex = 33
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.Text = "良い"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(94, 50)
        Me.RadioButton57.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton57.TabIndex = 37
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.Text = "まあまあ"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(171, 49)
        Me.RadioButton58.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton58.TabIndex = 34
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.Text = "普通"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(246, 50)
        Me.RadioButton59.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton59.TabIndex = 36
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.Text = "改善が必要"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(349, 50)
        Me.RadioButton60.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton60.TabIndex = 35
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.Text = "わからない"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox14)
        Me.GroupBox15.Controls.Add(Me.RadioButton61)
        Me.GroupBox15.Controls.Add(Me.RadioButton62)
        Me.GroupBox15.Controls.Add(Me.RadioButton63)
        Me.GroupBox15.Controls.Add(Me.RadioButton64)
        Me.GroupBox15.Controls.Add(Me.RadioButton65)
        Me.GroupBox15.Location = New System.Drawing.Point(4, 169)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Size = New System.Drawing.Size(550, 66)
        Me.GroupBox15.TabIndex = 2
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "[１０．県税事務所・市町村税務担当部署] "
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(5, 17)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(539, 21)
        Me.TextBox14.TabIndex = 38
        Me.TextBox14.Text = "  法人住民税の申告もしくは、減免申請手続きが期日までに行われているか。"
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(35, 46)
        Me.RadioButton61.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton61.TabIndex = 33
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "良い"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(94, 46)
        Me.RadioButton62.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton62.TabIndex = 37
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.Text = "まあまあ"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(171, 46)
        Me.RadioButton63.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton63.TabIndex = 34
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.Text = "普通"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(246, 46)
        Me.RadioButton64.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton64.TabIndex = 36
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.Text = "改善が必要"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(349, 46)
        Me.RadioButton65.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton65.TabIndex = 35
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.Text = "わからない"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox15)
        Me.GroupBox16.Controls.Add(Me.RadioButton66)
        Me.GroupBox16.Controls.Add(Me.RadioButton67)
        Me.GroupBox16.Controls.Add(Me.RadioButton68)
        Me.GroupBox16.Controls.Add(Me.RadioButton69)
        Me.GroupBox16.Controls.Add(Me.RadioButton70)
        Me.GroupBox16.Location = New System.Drawing.Point(4, 93)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Size = New System.Drawing.Size(550, 72)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "[９．役所届出] "
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(5, 14)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(539, 33)
        Me.TextBox15.TabIndex = 33
        Me.TextBox15.Text = "  事業報告書は事業年度終了後3ヶ月以内に所轄庁へ提出されいるか。 代表権をもつ理" &
    "事の登記。「資産の総額」は毎事業年度ごとに登記されているか。"
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(35, 52)
        Me.RadioButton66.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton66.TabIndex = 28
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.Text = "良い"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Location = New System.Drawing.Point(94, 52)
        Me.RadioButton67.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton67.TabIndex = 32
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.Text = "まあまあ"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Location = New System.Drawing.Point(170, 52)
        Me.RadioButton68.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton68.TabIndex = 29
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.Text = "普通"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Location = New System.Drawing.Point(246, 52)
        Me.RadioButton69.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton69.TabIndex = 31
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.Text = "改善が必要"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Location = New System.Drawing.Point(349, 52)
        Me.RadioButton70.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton70.TabIndex = 30
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.Text = "わからない"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox16)
        Me.GroupBox17.Controls.Add(Me.RadioButton71)
        Me.GroupBox17.Controls.Add(Me.RadioButton72)
        Me.GroupBox17.Controls.Add(Me.RadioButton73)
        Me.GroupBox17.Controls.Add(Me.RadioButton74)
        Me.GroupBox17.Controls.Add(Me.RadioButton75)
        Me.GroupBox17.Location = New System.Drawing.Point(4, 17)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(550, 72)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "[８．社員総会・理事会]  "
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(4, 12)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(540, 39)
        Me.TextBox16.TabIndex = 28
        Me.TextBox16.Text = "  定款に基づき、開催方法、出席者数の定足数、招集通知と議題・議決事項の送付及び議" &
    "事録の作成など、適切に開催されているか。     議事録には議事録署名人及び理事長の署名押印があ" &
    "るか。"
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Location = New System.Drawing.Point(35, 52)
        Me.RadioButton71.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton71.TabIndex = 23
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "良い"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Location = New System.Drawing.Point(94, 52)
        Me.RadioButton72.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(61, 16)
        Me.RadioButton72.TabIndex = 27
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.Text = "まあまあ"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Location = New System.Drawing.Point(170, 52)
        Me.RadioButton73.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton73.TabIndex = 24
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.Text = "普通"
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(246, 52)
        Me.RadioButton74.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(81, 16)
        Me.RadioButton74.TabIndex = 26
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.Text = "改善が必要"
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Location = New System.Drawing.Point(349, 52)
        Me.RadioButton75.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton75.TabIndex = 25
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.Text = "わからない"
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1010, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 12)
        Me.Label1.TabIndex = 46
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1083, 467)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(46, 30)
        Me.Button4.TabIndex = 42
        Me.Button4.Text = "戻る"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1083, 508)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 35)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "評価計算"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1081, 570)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "会計監査"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(1078, 588)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 34)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "0"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1153, 570)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "業務監査"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(1150, 588)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 34)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "0"
        Me.Label5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1157, 508)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(46, 35)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "参考"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox17.Location = New System.Drawing.Point(1082, 22)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(124, 39)
        Me.TextBox17.TabIndex = 53
        Me.TextBox17.Text = "それぞれの該当にチェックをいれてください。"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1083, 426)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(46, 30)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "保存"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1157, 426)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(46, 30)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "印刷"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox18.Location = New System.Drawing.Point(1083, 641)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(124, 72)
        Me.TextBox18.TabIndex = 56
        Me.TextBox18.Text = "点数は高得点であれば良いということではなく。参考値です。他の人と比較して違いを検討してください。"
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'Form15_監査
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(1221, 721)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RichTextBox5)
        Me.Controls.Add(Me.Label6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Form15_監査"
        Me.Text = "監査"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
End Class
