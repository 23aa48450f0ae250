Imports System.Threading
Imports Loupe2015.Module1
Imports Loupe2015.Module2_Sub

''' <summary>
''' Issues 3 and 4: データ保存 and データ読込 under the home folder, the shipped LoupeData, Form19's
''' saved reports and the Word stand-in.
''' </summary>
Public Class SaveLoadTests
    Implements IDisposable
    ''' <summary>
    ''' HOME and PATH are kept so that Dispose can restore them after each test.
    ''' </summary>
    Private ReadOnly oldHome As String = Environment.GetEnvironmentVariable("HOME")
    Private ReadOnly oldPath As String = Environment.GetEnvironmentVariable("PATH")
    ''' <summary>
    ''' A fresh folder under the old home for each test instance keeps every test's saved files
    ''' apart.
    ''' </summary>
    Private ReadOnly home As String = Path.Combine(oldHome, "save-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly work As String = Path.Combine(home, "Loupe2015", "Work")
    ''' <summary>
    ''' Four levels up from the test binaries' folder is where LoupeData and stubs are taken from.
    ''' </summary>
    Private ReadOnly repo As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))

    Public Sub New()
        UI.CloseAll()
        ' Set in the constructor, so the code under test sees the per-test home from its first
        ' call.
        Environment.SetEnvironmentVariable("HOME", home)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UI.CloseAll()
        ' xUnit calls Dispose after each test, so later tests get the original HOME and PATH back.
        Environment.SetEnvironmentVariable("HOME", oldHome)
        Environment.SetEnvironmentVariable("PATH", oldPath)
    End Sub

    <Fact>
    Public Sub SaveThenLoadBringsBackEachGroup()
        記載者st = "山田 太郎" : P費用list(2, 1).費用 = "1200" : NPOCheckItem(7) = True
        感想stF10 = "一行目" & vbCrLf & "二行目\n" : 評価点F10 = 4 : P利益(3) = 1234.5
        ' The CRLF and the literal backslash-n check that line breaks and escape-like text survive
        ' the save and load unchanged.
        UI.Run(Sub() データ保存())
        記載者st = Nothing : P費用list(2, 1).費用 = Nothing : NPOCheckItem(7) = False
        感想stF10 = Nothing : 評価点F10 = 0 : P利益(3) = 0 : 事業方針 = Nothing
        ' Every value is cleared first, so the asserts see only what データ読込 restored; 事業方針 is
        ' expected back as an empty string, not Nothing.
        UI.Run(Sub() データ読込())
        Assert.Equal("山田 太郎", 記載者st)
        Assert.Equal("1200", P費用list(2, 1).費用)
        Assert.True(NPOCheckItem(7))
        Assert.Equal("一行目" & vbCrLf & "二行目\n", 感想stF10)
        Assert.Equal(4, 評価点F10)
        Assert.Equal(1234.5, P利益(3))
        Assert.Equal("", 事業方針)
    End Sub

    <Fact>
    Public Sub SaveFromContentsIsListedAndOpenedInLoadStart()
        記載者st = "佐藤" : 法人名 = "ルーペ会"
        UI.Run(Sub()
                   起動mode = 55
                   UI.Forms.Form2_目次.Show()
                   ' With 起動mode 55, Button17 saves; with 起動mode 3, ListBox1 is expected to list
                   ' exactly that one save, and Button18 loads the selection.
                   UI.Forms.Form2_目次.Button17.PerformClick()
                   UI.Forms.Form2_目次.Close()
                   記載者st = "" : 法人名 = ""
                   起動mode = 3
                   Dim f = UI.Forms.Form2_目次
                   f.Show()
                   Assert.Equal(1, f.ListBox1.Items.Count)
                   f.ListBox1.SelectedIndex = 0
                   f.Button18.PerformClick()
                   Assert.Equal("佐藤", f.TextBox1.Text)
               End Sub)
        Assert.Equal("ルーペ会", 法人名)
        Assert.StartsWith("保存データ_", 復帰ファイル)
    End Sub

    <Fact>
    Public Sub ExitSaveAsksNothingAndMakesNoCopy()
        UI.Run(Sub()
                   起動mode = 55
                   UI.Forms.Form2_目次.Show()
                   UI.Forms.Form2_目次.Button17.PerformClick()
               End Sub)
        ' The contents save above leaves a copy in SaveData; it is removed so the direct save
        ' below can be checked for making none.
        For Each f In Directory.GetFiles(Path.Combine(work, "SaveData"))
            File.Delete(f)
        Next
        法人名 = "終了時"
        ' What Form2's 終了 (Button1) runs after its own question, before Application.Exit.
        UI.Run(Sub() データ保存())
        Assert.Empty(UI.Boxes)
        Assert.Empty(Directory.GetFiles(Path.Combine(work, "SaveData")))
        ' The work file holds one "[name]value" line per item, so the new 法人名 is found as a whole
        ' line.
        Assert.Contains("[法人名]終了時", File.ReadAllLines(Path.Combine(work, "作業データ.txt")))
    End Sub

    <Fact>
    Public Sub OverwrittenWorkIsRevivedFromLost()
        法人名 = "前の作業"
        UI.Run(Sub() データ保存())
        法人名 = "次の作業"
        UI.Run(Sub() データ保存())
        ' Registration is stored first; the first ListView1 item is expected to be the earlier
        ' work that the second save overwrote.
        LRegKeySet("記載者", "山田") : LRegKeySet("KMail", "yamada@example.org") : LRegKeySet("所属", "事務局")
        UI.Run(Sub()
                   Dim f = UI.Forms.Form1_表紙
                   f.Show()
                   起動mode = 0
                   ' Button16 lists the backups; the test expects Button6 and Button7, with the
                   ' first item selected, to restore 法人名 and leave 復帰モード False.
                   f.Button16.PerformClick()
                   f.ListView1.Items(0).Selected = True
                   f.Button6.PerformClick()
                   f.Button7.PerformClick()
               End Sub)
        Assert.Equal("前の作業", 法人名)
        Assert.False(復帰モード)
        Assert.StartsWith("作業データ_", 復帰ファイル)
    End Sub

    <Fact>
    Public Sub DeletingTheBackupsTwiceIsHarmless()
        UI.Run(Sub()
                   Dim f = UI.Forms.Form1_表紙
                   f.Show()
                   起動mode = 0
                   f.Button16.PerformClick()
                   ' On the second press of Button5 the Lost folder is already gone, and the test
                   ' must still pass.
                   f.Button5.PerformClick()
                   f.Button5.PerformClick()
               End Sub)
        Assert.False(Directory.Exists(Path.Combine(work, "BackUp", "Lost")))
    End Sub

    <Fact>
    Public Sub MissingFileLeavesStateWithNotice()
        法人名 = "そのまま" : 読込Fg = True : 復帰ファイル = "ない.txt"
        ' With 読込Fg set and 復帰ファイル naming a missing file, データ読込 must keep 法人名, name the file in
        ' its message and clear 読込Fg.
        UI.Run(Sub() データ読込())
        Assert.Equal("そのまま", 法人名)
        Assert.Contains(UI.Boxes, Function(b) b.Contains("ない.txt"))
        Assert.False(読込Fg)
    End Sub

    <Fact>
    Public Sub SavedReportReadsBackAsItsJapaneseText()
        何の為にst = "地域の{子ども}のため" : ミッションst = "学び\場" : ビジョンst = "誰もが" & vbLf & "学べる町" : 感想stF4 = "よい"
        ' Braces and a backslash are special in RTF and a bare LF is a line break, so the values
        ' set above check how the saved file encodes them.
        Directory.CreateDirectory(work)
        Dim accept = BudgetTests.AcceptDialogs()
        Dim shown As String = Nothing, loaded As New RichTextBox
        UI.Run(Sub()
                   Dim f = UI.Forms.Form19_表示
                   f.Show()
                   f.Button1.PerformClick()
                   shown = f.RichTextBox1.Text
                   accept.Start()
                   f.Button7.PerformClick()
                   accept.Stop()
                   ' A separate RichTextBox reads the saved RTF; CRs are removed from the shown
                   ' text and trailing blanks trimmed on both sides before comparing.
                   loaded.LoadFile(Path.Combine(home, "Loupe2015", "MyData", "Print", "何の為に.rtf"), RichTextBoxStreamType.RichText)
               End Sub)
        accept.Dispose()
        Assert.Contains("学べる町", shown)
        Assert.Equal(shown.Replace(vbCr, "").TrimEnd(), loaded.Text.TrimEnd())
    End Sub

    ''' <summary>
    ''' Cancel at the notice, then at the name prompt: no file is saved, and the report's work
    ''' file and its save button stay.
    ''' </summary>
    <Fact>
    Public Sub CancelledReportSaveKeepsTheWorkAndTheSaveButton()
        何の為にst = "目的" : ミッションst = "" : ビジョンst = "" : 感想stF4 = ""
        Directory.CreateDirectory(work)
        ' ?. skips any dialog that has no CancelButton.
        Dim cancel = ChecklistTests.Dialogs(Sub(d) d.CancelButton?.PerformClick())
        UI.Run(Sub()
                   Dim f = UI.Forms.Form19_表示
                   f.Show()
                   f.Button1.PerformClick()
                   ' The first click is cancelled at the notice and the second at the name prompt
                   ' by the timer; Button7 must stay visible after each.
                   UI.Answer = DialogResult.Cancel
                   f.Button7.PerformClick()
                   Assert.True(f.Button7.Visible)
                   UI.Answer = DialogResult.OK
                   cancel.Start()
                   f.Button7.PerformClick()
                   cancel.Stop()
                   Assert.True(f.Button7.Visible)
               End Sub)
        cancel.Dispose()
        ' Nothing may be written to MyData/Print, and the work file 何の為に.txt must remain.
        Assert.Empty(Directory.GetFiles(Path.Combine(home, "Loupe2015", "MyData", "Print")))
        Assert.True(File.Exists(Path.Combine(work, "何の為に.txt")))
    End Sub

    <Fact>
    Public Sub DocumentButtonsReachWordStandIn()
        ' LoupeData is copied under the test home, and the stubs folder is put first on PATH so
        ' that the programs the document buttons start are looked up there first.
        FileIO.FileSystem.CopyDirectory(Path.Combine(repo, "LoupeData"), Path.Combine(home, "Loupe2015", "LoupeData"))
        Environment.SetEnvironmentVariable("PATH", Path.Combine(repo, "stubs") & ":" & oldPath)
        UI.Run(Sub()
                   UI.Forms.Form1_表紙.Show()
                   Dim a = UI.Forms.Form17_About
                   a.Show()
                   ' Three buttons on Form17 and three on Form3, six in all, each expected to add
                   ' one log line.
                   a.Button1.PerformClick() : a.Button2.PerformClick() : a.Button3.PerformClick()
                   Dim t = UI.Forms.Form3_定款
                   t.Show()
                   t.Button4.PerformClick() : t.Button5.PerformClick() : t.Button8.PerformClick()
               End Sub)
        Dim log = Path.Combine(home, "Loupe2015", "stand-ins.log")
        ' Waits up to 100 × 100 ms, 10 seconds, for the six log lines, since the started processes
        ' run on their own.
        For i = 1 To 100
            If File.Exists(log) AndAlso File.ReadAllLines(log).Length >= 6 Then Exit For
            Thread.Sleep(100)
        Next
        Dim lines = File.ReadAllLines(log)
        Assert.Equal(6, lines.Length)
        ' Each line must hold winword.exe, a .doc path and the word exists, separated by tabs.
        Assert.All(lines, Sub(l) Assert.Matches("^winword\.exe\t.+\.doc\texists$", l))
    End Sub
End Class
