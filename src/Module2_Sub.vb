Public Module Module2_Sub
    Public Sub データ保存()
    End Sub

    Public Sub データ読込()
    End Sub

    Public Function ファイル起動(ByVal path As String) As Boolean
        Return False
    End Function
End Module
