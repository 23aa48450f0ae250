Public Module Module2_Sub
    Public Sub データ保存()
    End Sub

    Public Sub データ読込()
    End Sub

    Public Function ファイル起動(ByVal path As String) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Turns a path written as C:\Loupe2015\... into this machine's path: unchanged on Windows;
    ''' elsewhere the part after C:\ goes under the user's home folder, with \ as the separator.
    ''' </summary>
    Public Function パス変換(ByVal path As String) As String
        If System.IO.Path.DirectorySeparatorChar = "\"c OrElse Not path.StartsWith("C:\") Then
            Return path
        End If
        Return System.IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), path.Substring(3).Replace("\"c, System.IO.Path.DirectorySeparatorChar))
    End Function
End Module
