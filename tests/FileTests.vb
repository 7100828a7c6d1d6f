''' <summary>
''' New, Open, Save, Save As, Test and Test and Save, through Form1's File and Test
''' menus, with their dialogs and message boxes answered as a user answers them.
''' </summary>
Public Class FileTests

    <Fact>
    Public Sub NewFillsAnEmptyBoxAndAsksBeforeReplacingText()
        Ui.Run(Sub()
                   Dim page As String = Path.Combine(Ui.NewFolder(), "page.html")
                   File.WriteAllText(page, "<p>old</p>")
                   Dim editor As Form1 = Ui.OpenEditor()
                   ' The timer types the path into the open dialog's file name box and clicks
                   ' Open, loading the page so the location label holds its path.
                   Ui.Answer("Open", page)
                   editor.file_open.PerformClick()

                   editor.Documentbox.Text = ""
                   ' With an empty box New must not ask, so this No timer must still be running
                   ' afterwards; it is then stopped so it cannot answer a later box.
                   Dim unasked As Windows.Forms.Timer = Ui.Answer("No")
                   editor.file_new.PerformClick()
                   Assert.True(unasked.Enabled)
                   unasked.Stop()
                   Assert.Equal(Program.Resources.HTML_Start, editor.Documentbox.Text)
                   ' The location stays the opened page's path, so New on an empty box only
                   ' refills the text.
                   Assert.Equal(page, editor.loclab.Text)

                   editor.Documentbox.Text = "<p>draft</p>"
                   ' With text in the box New asks first; the timer stopping shows the question
                   ' appeared, and No discards the draft and sets the location to "Untitle".
                   Dim asked As Windows.Forms.Timer = Ui.Answer("No")
                   editor.file_new.PerformClick()
                   Assert.False(asked.Enabled)
                   Assert.Equal(Program.Resources.HTML_Start, editor.Documentbox.Text)
                   Assert.Equal("Untitle", editor.loclab.Text)

                   editor.Documentbox.Text = "<p>draft</p>"
                   ' Both timers run at once and each clicks only a button of its own text; Yes
                   ' asks to save first, and cancelling the step that follows must leave the draft
                   ' in place.
                   Ui.Answer("Yes")
                   Ui.Answer("Cancel")
                   editor.file_new.PerformClick()
                   Assert.Equal("<p>draft</p>", editor.Documentbox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenShowsTheFileAndLaterSavesGoBackToIt()
        Ui.Run(Sub()
                   Dim page As String = Path.Combine(Ui.NewFolder(), "page.html")
                   File.WriteAllText(page, "<p>old</p>")
                   Dim editor As Form1 = Ui.OpenEditor()
                   Ui.Answer("Open", page)
                   editor.file_open.PerformClick()

                   Assert.Equal("<p>old</p>", editor.Documentbox.Text)
                   Assert.Equal(page, editor.loclab.Text)

                   editor.Documentbox.Text = "<p>new</p>"
                   ' Save on an opened page writes straight back to it with no dialog to answer;
                   ' OK only answers the message shown after saving.
                   Ui.Answer("OK")
                   editor.file_save.PerformClick()
                   Assert.Equal("<p>new</p>", File.ReadAllText(page))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveSendsAnUntitledPageToSaveAsThenRewritesItsFile()
        Ui.Run(Sub()
                   Dim page As String = Path.Combine(Ui.NewFolder(), "page.html")
                   Dim editor As Form1 = Ui.OpenEditor()
                   editor.Documentbox.Text = "<p>a longer first text</p>"
                   ' An untitled page has no file yet, so Save goes through the save dialog;
                   ' cancelling it writes nothing, and the next Save asks again.
                   Ui.Answer("Cancel")
                   editor.file_save.PerformClick()
                   Ui.Answer("Save", page)
                   Dim completed As Windows.Forms.Timer = Ui.Answer("OK")
                   editor.file_save.PerformClick()
                   ' The OK timer having stopped shows the save was followed by a message box.
                   Assert.False(completed.Enabled)
                   Assert.Equal("<p>a longer first text</p>", File.ReadAllText(page))
                   Assert.Equal(page, editor.loclab.Text)

                   ' The shorter second text checks that the file is replaced whole: if old bytes
                   ' were kept past the new end, the longer first text would show through.
                   editor.Documentbox.Text = "<p>short</p>"
                   Ui.Answer("OK")
                   editor.file_save.PerformClick()
                   Assert.Equal("<p>short</p>", File.ReadAllText(page))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheChosenFileAndCancelWritesNothing()
        Ui.Run(Sub()
                   Dim folder As String = Ui.NewFolder()
                   Dim page As String = Path.Combine(folder, "page.html")
                   Dim editor As Form1 = Ui.OpenEditor()
                   editor.Documentbox.Text = "<p>saved</p>"
                   Ui.Answer("Save", page)
                   Ui.Answer("OK")
                   editor.file_saveas.PerformClick()
                   Assert.Equal("<p>saved</p>", File.ReadAllText(page))
                   Assert.Equal(page, editor.loclab.Text)
                   Assert.EndsWith(page, editor.Text)

                   ' Cancel in Save As must change neither the file nor the caption, and the
                   ' folder must still hold only page.html.
                   Dim caption As String = editor.Text
                   editor.Documentbox.Text = "<p>not saved</p>"
                   Ui.Answer("Cancel")
                   editor.file_saveas.PerformClick()
                   Assert.Equal("<p>saved</p>", File.ReadAllText(page))
                   Assert.Equal(caption, editor.Text)
                   Assert.Single(Directory.GetFiles(folder))
               End Sub)
    End Sub

    <Fact>
    Public Sub TestWritesAPreviewCopyBesideThePage()
        Ui.Run(Sub()
                   Dim folder As String = Ui.NewFolder()
                   ' Test writes an untitled page to test.html in the current directory, so the
                   ' directory is pointed at this test's folder and restored in Finally.
                   Dim before As String = Environment.CurrentDirectory
                   Environment.CurrentDirectory = folder
                   Try
                       Dim editor As Form1 = Ui.OpenEditor()
                       editor.Documentbox.Text = "<p>untitled</p>"
                       editor.test_test.PerformClick()
                       Assert.Equal("<p>untitled</p>", File.ReadAllText(Path.Combine(folder, "test.html")))

                       Dim page As String = Path.Combine(folder, "page.html")
                       Ui.Answer("Save", page)
                       Ui.Answer("OK")
                       editor.file_saveas.PerformClick()
                       editor.Documentbox.Text = "<p>titled</p>"
                       editor.test_test.PerformClick()
                       ' A titled page's preview goes to the page path plus ".html", here
                       ' page.html.html, and the page itself keeps the text saved earlier.
                       Assert.Equal("<p>titled</p>", File.ReadAllText(page & ".html"))
                       Assert.Equal("<p>untitled</p>", File.ReadAllText(page))
                   Finally
                       Environment.CurrentDirectory = before
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' The keys come from the display as a user's do, so a shortcut that the form leaves unhandled
    ''' goes on to type its letter.
    ''' </summary>
    <Fact>
    Public Sub SaveKeySavesWithoutTypingItsLetter()
        ' Setup runs in one Run and the asserts in another, because Press must run on the test's
        ' thread while the forms' loop is free to take xdotool's keys.
        Dim page As String = Path.Combine(Ui.NewFolder(), "page.html")
        Dim editor As Form1 = Nothing
        Dim completed As Windows.Forms.Timer = Nothing
        Ui.Run(Sub()
                   editor = Ui.OpenEditor()
                   Ui.Answer("Save", page)
                   completed = Ui.Answer("OK")
               End Sub)
        ' The keys come after a click at the box's centre; the wait ends once the OK timer has
        ' answered the message shown after saving to the chosen path.
        Ui.Press(editor.Documentbox, "a b c ctrl+s", Function() Not completed.Enabled)
        Ui.Run(Sub()
                   Assert.Equal("abc", File.ReadAllText(page))
                   ' "abc" in both the file and the box shows that Ctrl+S saved without an s
                   ' reaching the text.
                   Assert.Equal("abc", editor.Documentbox.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Mono 6.8 cannot hand a file to the desktop's opener, so the hand-off after the save throws.
    ''' </summary>
    <Fact>
    Public Sub TestAndSaveSavesThePageThenHandsItOn()
        Ui.Run(Sub()
                   Dim page As String = Path.Combine(Ui.NewFolder(), "page.html")
                   Dim editor As Form1 = Ui.OpenEditor()
                   editor.Documentbox.Text = "<p>tested</p>"
                   ' Cancelling the save dialog must end the command before the hand-off, since
                   ' this click is expected not to throw.
                   Ui.Answer("Cancel")
                   editor.test_testandsave.PerformClick()
                   Ui.Answer("Save", page)
                   Ui.Answer("OK")
                   Assert.Throws(Of ComponentModel.Win32Exception)(Sub() editor.test_testandsave.PerformClick())
                   ' The file is checked after the throw, showing the save completed before the
                   ' hand-off failed.
                   Assert.Equal("<p>tested</p>", File.ReadAllText(page))
               End Sub)
    End Sub
End Class
