''' <summary>
''' Provides a form that moves between screens and opens reference documents. Each navigation button
''' shows another form and then closes this one. Each of the three document buttons first asks for
''' OK/Cancel confirmation. It then passes a converted path to ファイル起動, and if that returns False, it
''' falls back to starting winword.exe through Process1 with the same path. Process1.StartInfo is
''' shared by these handlers and is overwritten on each fallback, so it keeps the values from the
''' most recent attempt.
''' </summary>
Public Class Form3_定款
    Private Proc As New Process

#Region "ボタン"
    ''' <summary>
    ''' The form to show is called before Me.Close, so a new screen is requested before this one
    ''' goes away; the other navigation handlers follow the same order.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form2_目次.Show()
        Me.Close()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form4_ビジョンミッション.Show()
        Me.Close()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form5_事業.Show()
        Me.Close()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form6_権能.Show()
        Me.Close()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim 起動Fg As Boolean = False

        Try
            ' Only an OK answer continues. Cancel leaves 起動Fg False, shows no message and opens
            ' nothing.
            If MessageBox.Show("定款 絶対的記載事項" & vbLf & "定款に記載がなければ定款が無効となる記載事項です。" & vbLf & "定款絶対的記載事項.doc をひらきますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                起動Fg = ファイル起動(パス変換("C:\Loupe2015\Work\LoupeData\定款絶対的記載事項.doc"))
                ' The fallback runs only when ファイル起動 reports False; a True result skips Word
                ' entirely.
                If 起動Fg = False Then
                    Process1.StartInfo.Arguments = パス変換("C:\Loupe2015\Work\LoupeData\定款絶対的記載事項.doc")
                    Process1.StartInfo.FileName = "winword.exe"
                    起動Fg = Process1.Start
                    ' Process.Start returns False when no new process resource is started. A
                    ' failure to start throws instead and is reported by the Catch.
                    If 起動Fg = False Then
                        MessageBox.Show("Wordが見つかりません。", "通知")
                    End If
                End If
            End If
        Catch ex As Exception
            ' FileName and Arguments come from the shared StartInfo. If the exception arose before
            ' the fallback ran on this click, they show the previous click's values or stay empty.
            MessageBox.Show(ex.Message & vbLf & Process1.StartInfo.FileName & vbLf & Process1.StartInfo.Arguments, "通知")
        End Try

    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim 起動Fg As Boolean = False

        Try

            ' Same confirm, open and fallback sequence as Button8, with a different document path.
            If MessageBox.Show("総会は、最高意思決定機関です。" & vbLf & "「定款 てびきより 総会抜粋.doc」" & "総会に関する定款記載事項" & vbLf & "定款 てびきより 総会抜粋.doc をひらきますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                起動Fg = ファイル起動(パス変換("C:\Loupe2015\Work\LoupeData\定款てびきより総会抜粋.doc"))
                If 起動Fg = False Then
                    Process1.StartInfo.Arguments = パス変換("C:\Loupe2015\Work\LoupeData\定款てびきより総会抜粋.doc")
                    Process1.StartInfo.FileName = "winword.exe"
                    起動Fg = Process1.Start
                    If 起動Fg = False Then
                        MessageBox.Show("Wordが見つかりません。", "通知")
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbLf & Process1.StartInfo.FileName & vbLf & Process1.StartInfo.Arguments, "通知")
        End Try

    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim 起動Fg As Boolean = False

        Try
            ' Same sequence again, for the third document.
            If MessageBox.Show("理事会は、法人の事業執行機関です。" & vbLf & "「定款 てびきより 理事会抜粋.doc」" & "理事会に関する定款記載事項" & vbLf & "定款 てびきより 理事会抜粋.doc をひらきますか？", "通知", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then

                起動Fg = ファイル起動(パス変換("C:\Loupe2015\Work\LoupeData\定款てびきより理事会抜粋.doc"))
                If 起動Fg = False Then
                    Process1.StartInfo.Arguments = パス変換("C:\Loupe2015\Work\LoupeData\定款てびきより理事会抜粋.doc")
                    Process1.StartInfo.FileName = "winword.exe"
                    起動Fg = Process1.Start
                    If 起動Fg = False Then
                        MessageBox.Show("Wordが見つかりません。", "通知")
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbLf & Process1.StartInfo.FileName & vbLf & Process1.StartInfo.Arguments, "通知")
        End Try
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Form7_規定.Show()
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Load does no work, so the form starts with no extra initialization.
    ''' </summary>
    Private Sub Form3_定款_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
