<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test opens the desktop as the program does and works it through a user's clicks.
''' </summary>
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a freshly constructed
    ''' desktop. Application.OpenForms, which DialogOf searches, is shared by the whole process, and
    ''' the assembly attribute above keeps tests from running side by side.
    ''' </summary>
    Private ReadOnly desktop As New Form2()

    Public Sub New()
        ' WinForms reports a control's Visible as False while its parent form is not shown, so
        ' without Show every visibility assertion would see False.
        desktop.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        desktop.Close()
    End Sub

    ' A file button shows its view; its back (or OK) button hides the same controls again.
    Private Sub OpenAndGoBack(file As Button, back As Button, ParamArray view As Control())
        file.PerformClick()
        ' Append yields a new sequence with the back button at the end, so the back button's own
        ' visibility is checked along with the view.
        For Each part In view.Append(back)
            Assert.True(part.Visible, part.Name & " shows")
        Next
        back.PerformClick()
        For Each part In view.Append(back)
            Assert.False(part.Visible, part.Name & " hides")
        Next
    End Sub

    ' A modal dialog blocks the click that opens it: a timer started first finds it inside its
    ' loop and closes it.
    Private Function DialogOf(click As Action) As Form
        Dim dialog As Form = Nothing
        ' A Forms timer ticks through the message loop, and the modal dialog pumps its own loop
        ' while click is blocked. The tick therefore fires during the click, and the search
        ' repeats every 100 ms until a dialog appears.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The desktop was opened with Show rather than ShowDialog, so its Modal is False
                ' and only the dialog can match.
                dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If dialog IsNot Nothing Then
                    timer.Stop()
                    dialog.Close()
                End If
            End Sub
        timer.Start()
        click()
        ' If click opens no modal dialog, it returns without pumping messages, so the timer is
        ' disposed before any tick and Nothing is returned.
        timer.Dispose()
        Return dialog
    End Function

    ' Types a command into the codemaker box and clicks create; returns what the box then holds.
    Private Function Create(command As String) As String
        ' The codemaker view is opened again on every call and never closed between calls. The
        ' text is assigned directly, so no key events reach the box.
        desktop.Button17.PerformClick()
        desktop.RichTextBox3.Text = command
        desktop.Button20.PerformClick()
        Return desktop.RichTextBox3.Text
    End Function

    ' Prints through PRINT FILE and returns where the ink on its only page starts, or Nothing.
    Private Function PrintedInk() As Point?
        ' The preview controller renders pages to images instead of a printer, so it must be set
        ' before the click for the output to be captured.
        desktop.PrintDocument1.PrintController = New PreviewPrintController()
        desktop.Button21.PerformClick()
        Dim pages = CType(desktop.PrintDocument1.PrintController, PreviewPrintController).GetPreviewPageInfo()
        ' Assert.Single fails unless the print produced exactly one page.
        Dim page As Bitmap = Assert.Single(pages).Image
        ' The scan runs row by row, so the point is the leftmost dark pixel on the topmost inked
        ' row, not the leftmost ink overall. A red channel below 128 counts as ink, so white (255)
        ' is skipped.
        For y = 0 To page.Height - 1
            For x = 0 To page.Width - 1
                If page.GetPixel(x, y).R < 128 Then Return New Point(x, y)
            Next
        Next
        Return Nothing
    End Function

    <Fact>
    Sub StartShowsTheDesktopWithEveryViewHidden()
        Assert.Equal("Computer\trolix\res\desktop\", desktop.Label1.Text & desktop.Label2.Text & desktop.Label3.Text & desktop.Label4.Text)
        Dim files = desktop.Controls.OfType(Of Button)()
        ' Controls lists only the form's direct children, so the back buttons inside Panel1 are
        ' excluded, and the order must match exactly.
        Assert.Equal({"codemaker.bat", "about.exe", "gmail.wb", "calendar.htpe", "google.wb", "trolix.exe", "scratch.exe", "htryo.ttf", "test.txt"}, files.Select(Function(b) b.Text))
        Assert.All(files, Sub(b) Assert.True(b.Visible, b.Text))
        Assert.All(desktop.Panel1.Controls.OfType(Of Button)(), Sub(back) Assert.False(back.Visible, back.Name))
        Assert.All(desktop.Panel2.Controls.Cast(Of Control)(), Sub(view) Assert.False(view.Visible, view.Name))
    End Sub

    <Fact>
    Sub TestTxtOpensTheNote()
        OpenAndGoBack(desktop.Button1, desktop.Button2, desktop.RichTextBox1, desktop.Button21, desktop.Button23)
        Assert.Equal("This Is The TextFile In TROLIX By Northwind Labs", desktop.RichTextBox1.Text)
    End Sub

    <Fact>
    Sub PrintFilePrintsTheNoteFromTheTopLeft()
        desktop.Button1.PerformClick()
        ' Value throws if nothing was printed, so a blank page fails here.
        Dim ink = PrintedInk().Value
        Assert.InRange(ink.X, 100, 110)
        Assert.InRange(ink.Y, 100, 110)
        desktop.RichTextBox1.Text = ""
        ' An empty note still prints exactly one page, but a blank one.
        Assert.Null(PrintedInk())
    End Sub

    <Fact>
    Sub PrintPreviewShowsTheNotesDocument()
        desktop.Button1.PerformClick()
        Assert.Same(desktop.PrintPreviewDialog1, DialogOf(AddressOf desktop.Button23.PerformClick))
        Assert.Same(desktop.PrintDocument1, desktop.PrintPreviewDialog1.Document)
    End Sub

    <Fact>
    Sub HtryoTtfCannotBeOpened()
        OpenAndGoBack(desktop.Button4, desktop.Button3, desktop.Label5)
        Assert.Equal("Cannot open htryo.ttf", desktop.Label5.Text)
    End Sub

    <Fact>
    Sub ScratchExeOpensABrowser()
        OpenAndGoBack(desktop.Button5, desktop.Button6, desktop.WebBrowser1)
    End Sub

    <Fact>
    Sub GoogleWbOpensABrowser()
        OpenAndGoBack(desktop.Button8, desktop.Button9, desktop.WebBrowser2)
    End Sub

    <Fact>
    Sub CalendarHtpeOpensTheToDoBox()
        OpenAndGoBack(desktop.Button10, desktop.Button12, desktop.RichTextBox2, desktop.Button11)
        Assert.Equal("What   Do   You   Need   To   Do   Today?", desktop.RichTextBox2.Text)
    End Sub

    <Fact>
    Sub GmailWbOpensABrowser()
        OpenAndGoBack(desktop.Button13, desktop.Button14, desktop.WebBrowser3)
    End Sub

    <Fact>
    Sub AboutExeShowsWhoMadeTroLix()
        OpenAndGoBack(desktop.Button15, desktop.Button16, desktop.Label6, desktop.Label7, desktop.Label8, desktop.Label9)
        Assert.Equal("ABOUT TROLIX", desktop.Label6.Text)
    End Sub

    <Fact>
    Sub CodemakerBatOpensTheCommandBox()
        OpenAndGoBack(desktop.Button17, desktop.Button19, desktop.RichTextBox3, desktop.Button20, desktop.Button18)
    End Sub

    <Fact>
    Sub CreateAnswersEachCommand()
        ' Each pair holds a command and the text the box should hold after Create. For example,
        ' "(calc 110+19" must become "129", while CreateLeavesAnyOtherTextAsItIs shows that "(calc
        ' 2+2" is not answered.
        Dim replies = {
            ("(trval = chat = hi", "Hello!"), ("(trval = chat = who are you", "i am Your Computer"),
            ("(trval = start = mp3", ".mp3 is not an supported file, sorry."),
            ("(calc 1+1", "2"), ("(calc 110+19", "129"), ("(calc 5+1", "6"), ("(calc 300+300", "600"),
            ("(calc 9+9", "18"), ("(calc 99+99", "198"), ("(trval = MD.txt", "2"),
            ("crazycode.xml start", "this is too harmfull to play.")}
        For Each reply In replies
            Assert.Equal(reply.Item2, Create(reply.Item1))
        Next
    End Sub

    <Fact>
    Sub CreateDelHidesTheNamedDesktopButton()
        For Each file In {desktop.Button1, desktop.Button5, desktop.Button17, desktop.Button8}
            Assert.True(file.Visible, file.Text)
            ' The command names the button's own Text, and Button4 is never named, so it must stay
            ' visible.
            Create("(trval = del = " & file.Text)
            Assert.False(file.Visible, file.Text)
        Next
        Assert.True(desktop.Button4.Visible)
    End Sub

    <Fact>
    Sub CreateLeavesAnyOtherTextAsItIs()
        ' A trailing space, as in "(calc 1+1 ", is enough to leave the text untouched.
        For Each typed In {"", "(calc 2+2", "(calc 1+1 ", "(trval = del = trolix.exe"}
            Assert.Equal(typed, Create(typed))
        Next
        Assert.True(desktop.Button7.Visible)
    End Sub

    <Fact>
    Sub PathBarFoldersDoNotOpen()
        ' Labels have no PerformClick, so the protected OnClick is called through reflection to
        ' raise their Click handlers.
        Dim click = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each folder In {(desktop.Label1, "This is a systemfile so you cannot open this folder"),
                            (desktop.Label2, "This is a systemfile so you cannot open this folder"),
                            (desktop.Label3, "This is a systemfile so you cannot open this folder"),
                            (desktop.Label4, "Already opened")}
            Dim box = DialogOf(Sub() click.Invoke(folder.Item1, {EventArgs.Empty}))
            ' Each folder click must open a modal box captioned Information.
            Assert.Equal("Information", box.Text)
            ' Mono's message box keeps its text and icon in fields of its own.
            Assert.Equal(folder.Item2, box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
            Assert.Equal("Error", box.GetType().GetField("alert_type", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box).ToString())
        Next
    End Sub
End Class
