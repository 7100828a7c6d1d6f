''' <summary>
''' The start, the ad gate, and the saved colours and font that Form1_Load applies.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub AdCountsDownThenItsPromptLeavesAUsableEditor()
        Ui.Run(Sub()
                   ' Clearing both slots makes new forms, and unlike OpenEditor the ad's Waiter
                   ' keeps its own interval, so the countdown runs at its real pace.
                   Program.MyProject.Forms.Form1 = Nothing
                   Program.MyProject.Forms.Ads = Nothing
                   Dim ad As Ads = Program.MyProject.Forms.Ads
                   Dim seen As New List(Of String)
                   ' Every change of the ad label's text is recorded, and the Enabled handler
                   ' notes whether the label takes clicks while it shows the skip prompt.
                   AddHandler ad.adlab.TextChanged, Sub() seen.Add(ad.adlab.Text)
                   Dim promptTakesClicks As Boolean
                   AddHandler ad.adlab.EnabledChanged, Sub() promptTakesClicks = ad.adlab.Enabled AndAlso ad.adlab.Text.StartsWith("Skip Ad Here")
                   Ui.SkipAd()
                   Dim editor As Form1 = Program.MyProject.Forms.Form1
                   editor.Show()

                   ' The first six texts are the countdown from 4 to 0 and then the prompt;
                   ' Take(6) ignores any later change.
                   Assert.Equal({"Skip Ad in (4)", "Skip Ad in (3)", "Skip Ad in (2)", "Skip Ad in (1)", "Skip Ad in (0)", "Skip Ad Here >>>"}, seen.Take(6))
                   Assert.True(promptTakesClicks)
                   Assert.False(ad.Visible)
                   Assert.True(editor.Visible)
                   Assert.True(editor.Enabled)
                   Assert.Equal("Untitle", editor.loclab.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheAdBeforeItsPromptClosesTheEditor()
        Ui.Run(Sub()
                   Program.MyProject.Forms.Form1 = Nothing
                   Program.MyProject.Forms.Ads = Nothing
                   Dim ad As Ads = Program.MyProject.Forms.Ads
                   ' The ad closes itself as soon as it is shown, before its prompt; the editor
                   ' must then be disposed within five seconds, with the label never enabled.
                   AddHandler ad.Shown, Sub() ad.Close()
                   Dim editor As Form1 = Program.MyProject.Forms.Form1
                   editor.Show()

                   Assert.True(Ui.WaitFor(Function() editor.IsDisposed, 5))
                   Assert.False(ad.adlab.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' The test command starts the tests with no saved settings, so the text colour that is not
    ''' changed here is saved from its default.
    ''' </summary>
    <Fact>
    Public Sub SavedColoursAndFontAreOnTheEditorAtTheNextStart()
        Ui.Run(Sub()
                   Try
                       Program.MySettings.Default.bgcolor = Color.Navy
                       Program.MySettings.Default.font = New Font(FontFamily.GenericMonospace, 12)
                       ' Save and then Reload make Form1_Load read the values back from storage
                       ' rather than from memory.
                       Program.MySettings.Default.Save()
                       Program.MySettings.Default.Reload()

                       Dim editor As Form1 = Ui.OpenEditor()

                       Assert.Equal(Color.Navy.ToArgb(), editor.Documentbox.BackColor.ToArgb())
                       ' The text colour was not changed here, so white is its default.
                       Assert.Equal(Color.White.ToArgb(), editor.Documentbox.ForeColor.ToArgb())
                       Assert.Equal(12.0F, editor.Documentbox.Font.Size)
                   Finally
                       Program.MySettings.Default.Reset()
                   End Try
               End Sub)
    End Sub
End Class
