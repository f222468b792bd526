Imports System.IO
Imports System.Reflection

' Uses Form1 as the program shows it: the Arquivo items are clicked with PerformClick, and a timer
' that ticks inside Mono's modal loops answers the dialogs and the "Impressão finalizada." box.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
    ''' test gets its own Form1 and an empty message list.
    ''' </summary>
    Private ReadOnly form As New Form1()
    ''' <summary>
    ''' Holds the text of each message box that Use's timer noted, in the order they appeared; tests
    ''' clear it after a setup preview so only their own messages are compared.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    Public Sub New()
        ' Showing the form puts it in Application.OpenForms, where the timer in Use skips it by
        ' reference.
        form.Show()
    End Sub

    <Fact>
    Public Sub VisualizarImpressao_ShowsARedThenABluePage_ThenTheMessage()
        Dim pages As Integer() = Nothing
        Use(form.VisualizarImpressãoToolStripMenuItem, Sub(dialog)
                                                           ' The preview is closed only once a message has been
                                                           ' noted, so the pages it reads belong to a finished
                                                           ' job; any other modal window gets no answer here.
                                                           If dialog Is form.PrintPreviewDialog1 AndAlso messages.Count > 0 Then
                                                               pages = Colours(form.PrintPreviewDialog1.PrintPreviewControl)
                                                               dialog.Close()
                                                           End If
                                                       End Sub)

        ' The order matters: the first page is expected red and the second blue.
        Assert.Equal({Color.Red.ToArgb(), Color.Blue.ToArgb()}, pages)
        Assert.Equal({"Impressão finalizada."}, messages)
    End Sub

    ' After another preview, since Mono leaves that preview's controller on the document.
    <Fact>
    Public Sub CustomizarAVisualizacao_AfterAPreview_OpensForm2OnPrintDocument1()
        Preview()
        messages.Clear()

        ' Form2 is excluded from the timer's answer branch, so no other modal window is expected
        ' here; message:=True waits for the message box.
        Use(form.CustomizarAVisualizaçãoDaImpressãoToolStripMenuItem, Nothing, message:=True)

        ' Single fails if Form2 is not open or is open twice; Dispose closes every Form2 so a
        ' later test starts with none.
        Dim shown = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.Same(form.PrintDocument1, shown.PrintPreviewControl1.Document)
        Assert.Equal({Color.Red.ToArgb(), Color.Blue.ToArgb()}, Colours(shown.PrintPreviewControl1))
    End Sub

    <Fact>
    Public Sub Imprimir_AfterAPreview_OkPrintsTwoPagesToThePdfPrinter_CancelPrintsNothing()
        Preview()
        messages.Clear()
        ' One second is taken off so that a PDF whose write time falls in the same second as the
        ' click still counts as new.
        Dim started = Date.Now.AddSeconds(-1)

        ' Cancel starts no job, so no message box appears, and Use returns after a single DoEvents
        ' because message is False.
        Use(form.ImprimirToolStripMenuItem, Sub(dialog) Press(dialog, ok:=False))
        Assert.Empty(messages)

        Use(form.ImprimirToolStripMenuItem, Sub(dialog) Press(dialog, ok:=True), message:=True)
        Assert.Equal({"Impressão finalizada."}, messages)
        ' PrintedPages returns 0 when no readable PDF shows up within 30 seconds, so a missing
        ' file also fails this check.
        Assert.Equal(2, PrintedPages(started))
    End Sub

    <Fact>
    Public Sub ConfigurarPagina_OkKeepsTheChosenSettings_CancelLeavesThem()
        Use(form.ConfigurarPáginaToolStripMenuItem, Sub(dialog) Choose(dialog, "radio_landscape", ok:=True))
        Assert.True(form.PrintDocument1.DefaultPageSettings.Landscape)

        Use(form.ConfigurarPáginaToolStripMenuItem, Sub(dialog) Choose(dialog, "radio_portrait", ok:=False))
        ' Landscape stays True, so choosing portrait and then pressing Cancel changed nothing.
        Assert.True(form.PrintDocument1.DefaultPageSettings.Landscape)
    End Sub

    Private Sub Preview()
        Use(form.VisualizarImpressãoToolStripMenuItem, Sub(dialog) If messages.Count > 0 Then dialog.Close())
    End Sub

    ' Clicks the item and, where message is set, waits for the message that follows the job.
    ' Meanwhile each message box is noted and closed, and any other window but Form1 and Form2 is
    ' handed to answer.
    Private Sub Use(item As ToolStripMenuItem, answer As Action(Of Form), Optional message As Boolean = False)
        ' The timer can tick again before a clicked box has closed, and without this set the same
        ' box would be recorded twice.
        Dim noted As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The list is a copy because clicking buttons closes forms,
                                       ' which changes OpenForms during the loop.
                                       For Each open In Application.OpenForms.Cast(Of Form)().ToList()
                                           If open.GetType().Name = "MessageBoxForm" Then
                                               If Not noted.Add(open) Then Continue For
                                               messages.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                                               open.Controls.OfType(Of Button)().Single().PerformClick()
                                           ElseIf open IsNot form AndAlso TypeOf open IsNot Form2 AndAlso open.Modal Then
                                               ' Only modal windows are answered, so non-modal ones
                                               ' are left alone.
                                               answer(open)
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            Dim before = messages.Count
            Dim until = Date.Now.AddSeconds(20)
            item.PerformClick()
            ' Pumps pending messages once after the click returns, so windows queued by it are
            ' still handled while the timer is alive.
            Application.DoEvents()
            ' The wait ends on the first new message or after 20 seconds; a timeout raises
            ' nothing, and the test's asserts then fail.
            Do While message AndAlso messages.Count = before AndAlso Date.Now < until
                Application.DoEvents()
            Loop
        End Using
    End Sub

    Private Shared Sub Press(dialog As Form, ok As Boolean)
        ' Single throws if no button, or more than one, has the wanted text.
        dialog.Controls.OfType(Of Button)().Single(Function(button) button.Text = If(ok, "OK", "Cancel")).PerformClick()
    End Sub

    Private Shared Sub Choose(dialog As Form, radio As String, ok As Boolean)
        ' searchAll is True, so radio buttons nested inside group boxes are found too.
        CType(dialog.Controls.Find(radio, True).Single(), RadioButton).Checked = True
        Press(dialog, ok)
    End Sub

    ' The colour at the middle of each page that the preview made; Mono keeps them in page_infos.
    Private Shared Function Colours(preview As PrintPreviewControl) As Integer()
        Dim pages = CType(GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(preview), PreviewPageInfo())
        ' Integer division picks the centre pixel: an 850 by 1100 page is sampled at (425, 550).
        Return pages.Select(Function(page) CType(page.Image, Bitmap).GetPixel(page.Image.Width \ 2, page.Image.Height \ 2).ToArgb()).ToArray()
    End Function

    ' The page count of the newest PDF that the PDF printer wrote in $HOME/PDF since started.
    Private Shared Function PrintedPages(started As Date) As Integer
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim until = Date.Now.AddSeconds(30)
        Do While Date.Now < until
            ' Nothing when the folder is missing or no PDF was written since started.
            Dim newest = If(Directory.Exists(folder), New DirectoryInfo(folder).GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= started).OrderBy(Function(f) f.LastWriteTime).LastOrDefault(), Nothing)
            If newest IsNot Nothing Then
                Using info = Process.Start(New ProcessStartInfo("pdfinfo", """" & newest.FullName & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Dim pages = info.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.None).FirstOrDefault(Function(line) line.StartsWith("Pages:"))
                    ' "Pages:" has six characters, so a line such as "Pages:    2" gives 2; if
                    ' pdfinfo prints no such line, the search is retried.
                    If pages IsNot Nothing Then Return CInt(pages.Substring(6).Trim())
                End Using
            End If
            ' The folder is polled every half second until the 30-second deadline.
            Threading.Thread.Sleep(500)
        Loop
        Return 0
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied because Close removes each form from OpenForms.
        For Each shown In Application.OpenForms.OfType(Of Form2)().ToList()
            shown.Close()
        Next
        form.Close()
    End Sub
End Class
