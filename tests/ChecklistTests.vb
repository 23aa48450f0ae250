Imports System.Drawing
Imports Loupe2015.Module1

Public Class ChecklistTests
    Public Sub New()
        ' xUnit creates a new instance of the class for each test, so UI.CloseAll in this
        ' constructor runs before every test here.
        UI.CloseAll()
    End Sub

    <Fact>
    Public Sub Form8TicksScoreAndComeBackFromTheView()
        UI.Run(Sub()
                   Dim f = UI.Forms.Form8_組織
                   f.Show()
                   ' The three ticks sum to +5 +5 -5 = 5, the 組織評価点 asserted below.
                   f.CheckBox1.Checked = True    ' expects Yes: +5
                   f.CheckBox22.Checked = True   ' expects Yes: +5
                   f.CheckBox4.Checked = True    ' expects No: -5
                   ' Ticking and then unticking CheckBox36 must leave no trace: CheckItem(36)
                   ' stays False and the score is unchanged.
                   f.CheckBox36.Checked = True
                   f.CheckBox36.Checked = False
                   f.RichTextBox5.Text = "感想8"
                   f.RadioButton2.Checked = True
                   Assert.Equal(5, 組織評価点)
                   Assert.True(CheckItem(1) And CheckItem(22) And CheckItem(4))
                   ' Form8's ticks are expected in CheckItem only; NPOCheckItem(1) must stay False
                   ' even though CheckBox1 is ticked.
                   Assert.False(CheckItem(36) Or NPOCheckItem(1))
                   f.Button1.PerformClick()
                   Assert.Equal("組織", 印刷mode)
                   ' Button1 sets 印刷mode to "組織" and opens the result view; that view's Button6 is
                   ' expected to show Form8 again with every tick, the comment and the radio
                   ' choice.
                   UI.Forms.Form24_フォーム.Button6.PerformClick()
                   Dim g = UI.Forms.Form8_組織
                   ' g is a different object from f, so the state asserted below was put back into
                   ' a new form rather than left in the old one.
                   Assert.NotSame(f, g)
                   Assert.True(g.Visible And g.CheckBox1.Checked And g.CheckBox22.Checked And g.CheckBox4.Checked)
                   Assert.False(g.CheckBox36.Checked)
                   Assert.Equal("感想8", g.RichTextBox5.Text)
                   Assert.True(g.RadioButton2.Checked)
                   Assert.Equal(5, 組織評価点)
               End Sub)
    End Sub

    <Fact>
    Public Sub Form9TicksGoToNPOCheckItemAndComeBack()
        UI.Run(Sub()
                   Dim f = UI.Forms.Form9_NPO法人
                   f.Show()
                   ' The ticks give -5 +5 +5 = 5 for NOP法人評価点, while CheckItem and 組織評価点 must stay
                   ' untouched.
                   f.CheckBox1.Checked = True    ' expects No: -5
                   f.CheckBox2.Checked = True    ' expects Yes: +5
                   f.CheckBox35.Checked = True   ' expects Yes: +5
                   f.RichTextBox5.Text = "感想9"
                   f.RadioButton5.Checked = True
                   Assert.Equal(5, NOP法人評価点)
                   Assert.True(NPOCheckItem(1) And NPOCheckItem(2) And NPOCheckItem(35))
                   Assert.False(CheckItem(1) Or CheckItem(2))
                   Assert.Equal(0, 組織評価点)
                   ' Closing and reopening Form9 checks that ticks and comment survive; the test
                   ' expects RadioButton5 to leave 評価点F9 at 1.
                   f.Close()
                   Dim g = UI.Forms.Form9_NPO法人
                   g.Show()
                   Assert.True(g.CheckBox1.Checked And g.CheckBox2.Checked And g.CheckBox35.Checked)
                   Assert.Equal("感想9", g.RichTextBox5.Text)
                   Assert.Equal(1, 評価点F9)
                   Assert.Equal(5, NOP法人評価点)
               End Sub)
    End Sub

    <Fact>
    Public Sub NPOViewShowsForm9TicksNotForm8s()
        Dim before As Byte() = Nothing, after As Byte() = Nothing
        UI.Run(Sub()
                   ' Form8's CheckBox1 is ticked before the first capture, so that capture already
                   ' includes any effect of Form8's ticks; only Form9's later tick may change the
                   ' page.
                   UI.Forms.Form8_組織.Show()
                   UI.Forms.Form8_組織.CheckBox1.Checked = True
                   UI.Forms.Form8_組織.Close()
                   UI.Forms.Form9_NPO法人.Show()
                   UI.Forms.Form9_NPO法人.Button1.PerformClick()
                   before = Page(UI.Forms.Form25_フォームNPO.PictureBox1)
                   ' Button6 leaves the NPO view; Form9's CheckBox1 is then ticked and the view
                   ' opened again for the second capture.
                   UI.Forms.Form25_フォームNPO.Button6.PerformClick()
                   UI.Forms.Form9_NPO法人.CheckBox1.Checked = True
                   UI.Forms.Form9_NPO法人.Button1.PerformClick()
                   after = Page(UI.Forms.Form25_フォームNPO.PictureBox1)
               End Sub)
        Assert.NotEqual(before, after)
    End Sub

    ''' <summary>
    ''' In the four result views 印刷 shows the preview, then the print dialog, whose Cancel prints
    ''' nothing; the screen page is drawn as before.
    ''' </summary>
    <Fact>
    Public Sub PrintCancelledAfterThePreviewPrintsNothingAndTheScreenPageStays()
        Dim printed As New List(Of Boolean)
        ' Preview dialogs are closed and every other modal dialog, the print dialog here, is
        ' cancelled; the timer must run while PerformClick blocks on the dialog.
        Dim cancel = Dialogs(Sub(d) If TypeOf d Is PrintPreviewDialog Then d.Close() Else d.CancelButton.PerformClick())
        印刷mode = "組織"
        UI.Run(Sub()
                   Dim f24 = UI.Forms.Form24_フォーム, f25 = UI.Forms.Form25_フォームNPO, f26 = UI.Forms.Form26_フォーム評価, f27 = UI.Forms.Form27_フォーム監査
                   Dim views As Form() = {f24, f25, f26, f27}
                   Dim pictures = {f24.PictureBox1, f25.PictureBox1, f26.PictureBox1, f27.PictureBox1}
                   Dim docs = {f24.PrintDocument1, f25.PrintDocument1, f26.PrintDocument1, f27.PrintDocument1}
                   ' Form26 and Form27 print from Button4, the other two views from Button3.
                   Dim buttons = {f24.Button3, f25.Button3, f26.Button4, f27.Button4}
                   For i = 0 To 3
                       views(i).Show()
                       ' Refreshing before the capture, and again after printing, makes both
                       ' captures show a freshly drawn page.
                       pictures(i).Refresh()
                       Dim before = Page(pictures(i))
                       Dim doc = docs(i)
                       ' doc is declared inside the loop, so each VB lambda captures its own
                       ' view's document and records whether each page was drawn for the preview.
                       AddHandler doc.PrintPage, Sub(s, e) printed.Add(doc.PrintController.IsPreview)
                       cancel.Start()
                       buttons(i).PerformClick()
                       cancel.Stop()
                       pictures(i).Refresh()
                       Assert.Equal(before, Page(pictures(i)))
                   Next
               End Sub)
        cancel.Dispose()
        ' Only preview pages are expected: 7 from each of the first two views and 5 from each of
        ' the others, 24 in all, and with the print dialog cancelled none may come from a real
        ' print.
        Assert.Equal(7 + 7 + 5 + 5, printed.Count)
        Assert.All(printed, Sub(p) Assert.True(p))
    End Sub

    ''' <summary>
    ''' Renders the PictureBox into a bitmap of its own size and encodes it as PNG, so two screen
    ''' states can be compared as byte arrays.
    ''' </summary>
    Friend Shared Function Page(p As PictureBox) As Byte()
        Using b As New Bitmap(p.Width, p.Height), ms As New MemoryStream()
            p.DrawToBitmap(b, New Rectangle(0, 0, p.Width, p.Height))
            b.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    ''' <summary>A timer that hands each open modal dialog, print preview included, to handle.</summary>
    Friend Shared Function Dialogs(handle As Action(Of Form)) As Timer
        ' A Windows Forms timer raises Tick on the UI thread, which keeps pumping messages while a
        ' modal dialog is open, so the handler can act on the dialog that blocks the click.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Message boxes are skipped by type name; ToList takes a snapshot
                               ' so closing a dialog inside handle does not change the collection
                               ' being enumerated.
                               For Each d In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.GetType().Name <> "MessageBoxForm").ToList()
                                   handle(d)
                               Next
                           End Sub
        Return t
    End Function

    ''' <summary>Runs a command of this machine and returns what it printed.</summary>
    Friend Shared Function Command(name As String, args As String) As String
        ' Both streams are redirected but only standard output is returned; ReadToEnd reads until
        ' the process closes that stream, then WaitForExit waits for it to end.
        Using p = Process.Start(New ProcessStartInfo(name, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    <Fact>
    Public Sub PrintAfterThePreviewReachesThePrinterAsThePreviewShowsIt()
        ' The printer stand-in (cups-pdf) writes into ~/PDF of the job's user.
        Dim pdfs = Path.Combine(File.ReadLines("/etc/passwd").First(Function(l) l.StartsWith(Environment.UserName & ":")).Split(":"c)(5), "PDF")
        ' Files already present are remembered so that the loop below picks only the new output.
        Dim before = If(Directory.Exists(pdfs), Directory.GetFiles(pdfs), {})
        Dim printed As New List(Of Boolean)
        ' Here the print dialog is accepted rather than cancelled, so a real print follows the
        ' preview.
        Dim closer = Dialogs(Sub(d) If TypeOf d Is PrintPreviewDialog Then d.Close() Else d.AcceptButton.PerformClick())
        印刷mode = "組織"
        UI.Run(Sub()
                   Dim v = UI.Forms.Form24_フォーム
                   v.Show()
                   AddHandler v.PrintDocument1.PrintPage, Sub(s, e) printed.Add(v.PrintDocument1.PrintController.IsPreview)
                   closer.Start()
                   v.Button3.PerformClick()
                   closer.Stop()
               End Sub)
        closer.Dispose()
        Assert.Empty(UI.Boxes)
        ' 14 pages are expected: 7 drawn for the preview and 7 for the printer, the latter with
        ' IsPreview False.
        Assert.Equal(14, printed.Count)
        Assert.Equal(7, printed.Where(Function(p) Not p).Count())
        Dim pdf As String = Nothing
        ' Waits up to 300 × 100 ms, 30 seconds, for a new PDF and for lpstat -o to report an empty
        ' queue, so the file is complete before it is read.
        For i = 1 To 300
            pdf = If(Directory.Exists(pdfs), Directory.GetFiles(pdfs).Except(before).FirstOrDefault(), Nothing)
            If pdf IsNot Nothing AndAlso Command("lpstat", "-o").Trim() = "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The page is an image on the paper: OCR reads question 6, the last on the first page.
        Dim png = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' Only page 1 is rendered, at 200 dpi; -singlefile makes pdftoppm write png & ".png", the
        ' name passed to tesseract next.
        Command("pdftoppm", "-r 200 -f 1 -l 1 -singlefile -png """ & pdf & """ " & png)
        ' "-" sends tesseract's text to standard output; spaces are stripped because OCR of
        ' Japanese may put spaces between characters.
        Assert.Contains("同じものである", Command("tesseract", png & ".png - -l jpn").Replace(" ", ""))
    End Sub
End Class
