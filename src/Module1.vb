Imports Microsoft.Win32
Imports System.Text.RegularExpressions
Imports System.Threading
''' <summary>
''' Shared state lives in module-level Public fields, so every form reads and writes the same
''' copies; VB array bounds are upper indexes, so (15) gives 16 slots numbered 0 to 15.
''' </summary>
Module Module1
    Public 記載者st As String
    Public Mailst As String
    Public 所属st As String
    Public 起動mode As Integer
    Public 事業リストst(15) As String
    Public CheckItem(36) As Boolean
    Public NPOCheckItem(36) As Boolean
    ''' <summary>
    ''' A grid of 16 by 6 integers whose first dimension has the same 16 slots as the per-business
    ''' arrays.
    ''' </summary>
    Public ProJ(15, 5) As Integer
    Public その他の事業名(5) As String  'その他事業名の一時保管用
    ''' <summary>
    ''' Holds 76 project records numbered 0 to 75; BMlist, P利益, 費用合計 and 収益合計 use the same upper
    ''' bound of 75.
    ''' </summary>
    Public PJlist(75) As プロジェクト
    Public 事業内容(15) As String
    Public Structure プロジェクト
        ''' <summary>
        ''' This field has no As clause, so it is typed Object rather than String.
        ''' </summary>
        Public プロジェクト名
        Public プロジェクト内容 As String
        Public 直接効果 As String
        Public 短期成果 As String
        Public 中期成果 As String
        Public 長期成果 As String
    End Structure
    Public BMlist(75) As BMData
    Public Structure BMData
        Public 工夫 As String
        Public 提供者 As String
        Public 受益者 As String
        Public 資源 As String
        Public 魅力 As String
        Public ライフスタイル As String
        Public サービス As String
        Public 協働 As String
    End Structure
    ''' <summary>
    ''' There is one row for each project slot (0 to 75), and each row has up to six line items (0
    ''' to 5); counts, unit prices and amounts are kept as strings, not numbers.
    ''' </summary>
    Public P費用list(75, 5) As Pro費用内訳
    Public P収益list(75, 5) As Pro収益内訳
    Public Structure Pro費用内訳
        Public 科目 As String
        Public 項目 As String
        Public 回数 As String
        Public 単価 As String
        Public 費用 As String
    End Structure
    Public Structure Pro収益内訳
        Public 科目 As String
        Public 項目 As String
        Public 回数 As String
        Public 単価 As String
        Public 収益 As String
    End Structure
    Public J利益(15) As Double
    Public P利益(75) As Double
    Public 事業利益(15) As Double
    Public 事業費用(15) As Double
    Public 事業収益(15) As Double
    Public 費用合計(75) As Double
    Public 収益合計(75) As Double
    Public 実施予定(15) As String
    Public 実施場所(15) As String
    Public 従事者数(15) As String
    Public 受益者範囲(15) As String
    Public 受益者人数(15) As String
    Public 事業予算(15) As String
    Public ボタン(70) As Boolean
    Public KansaCheck(80) As Boolean

    Public 収益科目(25) As String
    Public 費用科目(25) As String
    Public 管理部門収益科目(10) As String
    Public 管理部門費用科目人件費(25) As String
    Public 管理部門費用科目その他経費(25) As String
    ''' <summary>
    ''' Each of the 51 entries pairs an item name and an amount with a display colour.
    ''' </summary>
    Public 管理部門(50) As Kanri
    Public Structure Kanri
        Public 科目 As String
        Public 金額 As Double
        Public 色 As System.Drawing.Color
    End Structure
    Public 何の為にst As String
    Public ミッションst As String
    Public ビジョンst As String
    Public DispFg As Boolean = False
    Public FopenFg As Boolean = False

    Public 感想stF4 As String
    Public 評価点F4 As Integer
    Public 定款の目的st As String
    Public 活動の種類st As String
    Public 事業概要st As String
    Public 感想stF5 As String
    Public 評価点F5 As Integer
    Public 総会権能st As String
    Public 理事会権能st As String
    Public 感想stF6 As String
    Public 評価点F6 As Integer
    Public 内部規定st As String
    Public 感想stF7 As String
    Public 評価点F7 As Integer
    Public 組織評価点 As Long
    Public 感想stF8 As String
    Public 評価点F8 As Integer
    Public NOP法人評価点 As Long
    Public 感想stF9 As String
    Public 評価点F9 As Integer
    Public スタッフ強み As String
    Public スタッフ活 As String
    Public 内部強み As String
    Public 内部強活 As String
    Public 内部弱み As String
    Public 内部弱改善 As String
    Public 外部強み As String
    Public 外部強活 As String
    Public 外部弱み As String
    Public 外部弱改善 As String
    Public 感想stF10 As String
    Public 評価点F10 As Integer
    Public 感想stF11 As String
    Public 評価点F11 As Integer
    Public 感想stF12 As String
    Public 評価点F12 As Integer
    Public 事業方針 As String
    Public 感想stF13 As String
    Public 評価点F13 As Integer
    Public 内部評価 As Double
    Public 外部評価 As Double
    Public 感想stF14 As String
    Public 評価点F14 As Integer
    Public 会計監査値 As Double
    Public 業務監査値 As Double
    Public KaikeiCheck As Double
    Public GyoumuCheck As Double
    Public 感想stF15 As String
    Public 評価点F15 As Integer
    Public 法人名 As String
    Public 保存フォーム As String
    Public 復帰ファイル As String
    Public 管理部門収益 As Double
    Public 管理部門費用人件費 As Double
    Public 管理部門費用その他経費 As Double
    Public 印刷mode As String
    Public 保存モード As Boolean = False
    Public 復帰モード As Boolean = False
    ''' <summary>
    ''' The single As clause applies to both names, so both flags are Boolean and start as False.
    ''' </summary>
    Public 保存Fg, 読込Fg As Boolean
End Module


Module Module1_RegKey

    ' 文字列の設定
    Public Sub RegKeySet(ByVal St As String, ByVal Sdata As String)
        ' VB string equality treats Nothing and an empty string as equal, so a write is skipped
        ' when the name or the value is empty as well as when it is Nothing.
        If St = Nothing Or Sdata = Nothing Then
        Else
            ' CreateSubKey opens the key under the current user's hive and creates it on first
            ' use, so a write does not depend on an earlier run.
            Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\ElmeMex\MyBrowser")
            regkey.SetValue(St, Sdata)
            regkey.Close()
        End If
    End Sub

    ' 文字列の読込
    Public Function RegKeyLoad(ByVal Sdata As String) As Object
        ' Returns an empty string when the key has never been created, and returns the literal
        ' text "Nothing" when the key exists but the value name is absent, so callers must check
        ' for both.
        Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ElmeMex\MyBrowser", True)
        '見つからないとき デフォルト戻り値
        If regkey Is Nothing Then
            Return ""
        Else
            ' DirectCast succeeds only for values stored as strings; a value of any other registry
            ' type makes this line throw InvalidCastException.
            Dim SD As String = DirectCast(regkey.GetValue(Sdata, "Nothing"), String)
            regkey.Close()
            Return SD
        End If

    End Function
    ''' <summary>
    ''' Follows the same write rules as RegKeySet but targets a separate subkey, so the two pairs of
    ''' methods keep independent sets of values.
    ''' </summary>
    Public Sub LRegKeySet(ByVal St As String, ByVal Sdata As String)
        If St = Nothing Or Sdata = Nothing Then
        Else
            Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\ElmeMex\Loupe2015")
            regkey.SetValue(St, Sdata)
            regkey.Close()
        End If
    End Sub

    ' 文字列の読込
    Public Function LRegKeyLoad(ByVal Sdata As String) As Object
        ' Mirrors RegKeyLoad against the second subkey and returns the same defaults: an empty
        ' string for a missing key and "Nothing" for a missing value.
        Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\ElmeMex\Loupe2015", True)
        '見つからないとき デフォルト戻り値
        If regkey Is Nothing Then
            Return ""
        Else
            Dim SD As String = DirectCast(regkey.GetValue(Sdata, "Nothing"), String)
            regkey.Close()
            Return SD
        End If

    End Function

    ''' <summary>
    ''' Returns the text "Ok" or "No" rather than a Boolean; a Nothing argument makes Regex.IsMatch
    ''' throw ArgumentNullException.
    ''' </summary>
    Public Function MailInChck(ByVal TM As String) As String
        Dim ResLt As String = "No"
        ' The pattern is anchored at both ends and requires one or more local characters, an @, a
        ' domain, then a final dot followed by 2 to 4 letters, ignoring case. A last label of two
        ' or three letters passes, while a six-letter one fails.
        Dim pattern As String = "^[A-Z0-9._%+-]+@[A-Z0-9.-]+\.[A-Z]{2,4}$"
        If Regex.IsMatch(TM, pattern, RegexOptions.IgnoreCase) Then
            Return "Ok"
        End If
        Return ResLt
    End Function

    ''' <summary>
    ''' Blocks the calling thread for Mt milliseconds; the Long is narrowed to Integer for
    ''' Thread.Sleep, so values above Integer.MaxValue throw OverflowException.
    ''' </summary>
    Public Sub SreepTime(ByVal Mt As Long)
        Thread.Sleep(Mt)
    End Sub

End Module
