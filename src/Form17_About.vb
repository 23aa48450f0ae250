''' <summary>
''' A menu form: one button shows the contents form and closes this one, and three buttons ask for
''' confirmation and then open a fixed document in winword.exe. All three share the one Process1
''' component, and each click overwrites its StartInfo before calling Start. If the launch fails or
''' throws, the user is told Word was not found.
''' </summary>
Public Class Form17_About

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form2_目次.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the ReadMe document after the user confirms with OK.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MessageBox.Show("操作説明を開きます。", "通知", MessageBoxButtons.OKCancel) = DialogResult.OK Then

            ' This flag is set to False just above and never changed, so the launch below always
            ' runs.
            Dim bAlreadyStarted As Boolean = False

            '既に起動していなければ起動する
            If bAlreadyStarted = False Then
                ' The path goes through パス変換 and is passed unquoted; this path has no spaces, so
                ' Word receives it as one argument.
                Process1.StartInfo.Arguments =
                     パス変換("C:\Loupe2015\Work\LoupeData\ReadMe.doc")
                Process1.StartInfo.FileName = "winword.exe"
                Dim Ret As Boolean
                Try
                    ' Start returns False when no new process is started, and throws
                    ' Win32Exception when the executable cannot be found; both paths leave Ret
                    ' False.
                    Ret = Process1.Start()
                Catch ex As System.ComponentModel.Win32Exception
                    Ret = False
                End Try
                If Not Ret = True Then
                    MessageBox.Show("Wordが見つかりません。", "通知")
                End If
            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim bAlreadyStarted As Boolean = False
        ' vbLf splits the prompt over three lines; Cancel skips the launch.
        If MessageBox.Show("[マネジメント]" & vbLf &
                           "マネジメント.docを開きます。" & vbLf &
                           "テキストを開きますか？", "通知", MessageBoxButtons.OKCancel) = DialogResult.OK Then
            '既に起動していなければ起動する

            If bAlreadyStarted = False Then
                Process1.StartInfo.Arguments =
                     パス変換("C:\Loupe2015\Work\LoupeData\マネジメント.doc")
                Process1.StartInfo.FileName = "winword.exe"
                Dim Ret As Boolean
                Try
                    Ret = Process1.Start()
                Catch ex As System.ComponentModel.Win32Exception
                    Ret = False
                End Try
                If Not Ret = True Then
                    MessageBox.Show("Wordが見つかりません。", "通知")
                End If
            End If
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim bAlreadyStarted As Boolean = False
        If MessageBox.Show("[ドラッカー・マネジメント]" & vbLf &
                           "ドラッカーマネジメント .docを開きます。" & vbLf &
                           "テキストを開きますか？", "通知", MessageBoxButtons.OKCancel) = DialogResult.OK Then
            '既に起動していなければ起動する

            If bAlreadyStarted = False Then
                ' The path is wrapped in double quotes because the file name contains a space,
                ' which would otherwise split it into two arguments for Word.
                Process1.StartInfo.Arguments =
                     """" & パス変換("C:\Loupe2015\Work\LoupeData\ドラッカーマネジメント .doc") & """"
                Process1.StartInfo.FileName = "winword.exe"
                Dim Ret As Boolean
                Try
                    Ret = Process1.Start()
                Catch ex As System.ComponentModel.Win32Exception
                    Ret = False
                End Try
                If Not Ret = True Then
                    MessageBox.Show("Wordが見つかりません。", "通知")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' No setup runs when the form loads.
    ''' </summary>
    Private Sub Form17_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub


End Class
