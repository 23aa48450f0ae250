Imports Loupe2015.Module1

Public Class StartTests
    Public Sub New()
        ' xUnit makes a new instance per test, so UI.CloseAll runs before each test.
        UI.CloseAll()
    End Sub

    <Fact>
    Public Sub CoverOpensAndNewStartOpensContents()
        所属st = "前の所属"
        ' 所属st is given an old value first, so the final assert shows that a new start clears it.
        UI.Run(Sub()
                   UI.Forms.Form1_表紙.Show()
                   起動mode = 0
                   ' 起動mode 0 with the cover's Button1 is a new start: Form2 opens with Button13
                   ' shown, TextBox3 empty and a request to fill in.
                   UI.Forms.Form1_表紙.Button1.PerformClick()
                   Assert.True(UI.Forms.Form2_目次.Visible)
                   Assert.True(UI.Forms.Form2_目次.Button13.Visible)
                   Assert.Equal("", UI.Forms.Form2_目次.TextBox3.Text)
               End Sub)
        Assert.Contains(UI.Boxes, Function(b) b.Contains("記入してください"))
        Assert.Equal("", 所属st)
    End Sub

    <Fact>
    Public Sub ContinuedStartWithNobodyRegisteredLeavesTheCoverWorking()
        ' throwOnMissing False makes the deletion succeed whether or not the key exists, so no
        ' user is registered.
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\ElmeMex\Loupe2015", False)
        UI.Run(Sub()
                   UI.Forms.Form1_表紙.Show()
                   起動mode = 0
                   ' Button3 must not open Form2 nor report missing data, and Button1 must still
                   ' work after it.
                   UI.Forms.Form1_表紙.Button3.PerformClick()
                   Assert.False(UI.Forms.Form2_目次.Visible)
                   UI.Forms.Form1_表紙.Button1.PerformClick()
                   Assert.True(UI.Forms.Form2_目次.Visible)
               End Sub)
        Assert.DoesNotContain(UI.Boxes, Function(b) b.Contains("読み込むデータがありません"))
    End Sub

    <Fact>
    Public Sub RegistrationIsShownAgainOnContinuedStart()
        UI.Run(Sub()
                   起動mode = 1
                   Dim f = UI.Forms.Form2_目次
                   f.Show()
                   f.TextBox1.Text = "山田 太郎"
                   f.TextBox2.Text = "taro@example.org"
                   f.TextBox3.Text = "事務局"
                   ' Button13 under 起動mode 1 stores the three values; they are then cleared, so
                   ' reopening with 起動mode 2 must read them back from what was stored.
                   f.Button13.PerformClick()
                   f.Close()
                   記載者st = "" : Mailst = "" : 所属st = ""
                   起動mode = 2
                   UI.Forms.Form2_目次.Show()
                   Assert.Equal("山田 太郎", UI.Forms.Form2_目次.TextBox1.Text)
                   Assert.Equal("taro@example.org", UI.Forms.Form2_目次.TextBox2.Text)
                   Assert.Equal("事務局", UI.Forms.Form2_目次.TextBox3.Text)
               End Sub)
        Assert.Equal("山田 太郎", LRegKeyLoad("記載者"))
    End Sub

    <Fact>
    Public Sub WrongMailAddressIsRefused()
        UI.Run(Sub()
                   起動mode = 1
                   ' A valid address is stored first; the refused entry must leave it unchanged.
                   LRegKeySet("KMail", "old@example.org")
                   Dim f = UI.Forms.Form2_目次
                   f.Show()
                   f.TextBox1.Text = "山田"
                   f.TextBox2.Text = "not-an-address"
                   f.TextBox3.Text = "事務局"
                   f.Button13.PerformClick()
               End Sub)
        Assert.Contains(UI.Boxes, Function(b) b.Contains("メールアドレスを正しく入力してください"))
        Assert.Equal("old@example.org", LRegKeyLoad("KMail"))
    End Sub
End Class
