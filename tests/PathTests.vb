Imports Loupe2015.Module1

''' <summary>Issue 3: the C:\Loupe2015 folders are found under the user's home folder.</summary>
Public Class PathTests
    Implements IDisposable
    Private ReadOnly oldHome As String = Environment.GetEnvironmentVariable("HOME")
    Private ReadOnly home As String = Path.Combine(oldHome, "paths-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        UI.CloseAll()
        Environment.SetEnvironmentVariable("HOME", home)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UI.CloseAll()
        Environment.SetEnvironmentVariable("HOME", oldHome)
    End Sub

    Private Sub Place(name As String, ParamArray folders As String())
        Dim dir = Path.Combine({home, "Loupe2015", "Work"}.Concat(folders).ToArray())
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, name), "")
    End Sub

    <Fact>
    Public Sub LoadStartListsSaveDataAndOpensByBareName()
        Place("a.txt", "SaveData")
        UI.Run(Sub()
                   起動mode = 3
                   Dim f = UI.Forms.Form2_目次
                   f.Show()
                   Assert.Equal(1, f.ListBox1.Items.Count)
                   f.ListBox1.SelectedIndex = 0
                   f.Button18.PerformClick()
               End Sub)
        Assert.Equal("a.txt", 復帰ファイル)
    End Sub

    <Fact>
    Public Sub ReviveListsLostAndChoosesByBareName()
        Place("b.txt", "BackUp", "Lost")
        UI.Run(Sub()
                   Dim f = UI.Forms.Form1_表紙
                   f.Show()
                   起動mode = 0
                   f.Button16.PerformClick()
                   Assert.Equal(1, f.ListView1.Items.Count)
                   f.ListView1.Items(0).Selected = True
                   f.Button6.PerformClick()
               End Sub)
        Assert.Equal("b.txt", 復帰ファイル)
    End Sub
End Class
