''' <summary>
''' The Customize window, its settings and the links and menu items that open it.
''' </summary>
Public Class CustomizeTests

    ''' <summary>
    ''' Reads the form from Program.MyProject.Forms.Form3 on each call rather than keeping it,
    ''' because OpenEditor sets that slot to Nothing before every editor, so each test sees the
    ''' Customize window of its own editor.
    ''' </summary>
    Private Shared Function Customize() As Form3
        Return Program.MyProject.Forms.Form3
    End Function

    <Fact>
    Public Sub ChosenColoursAndFontGoOnTheEditorAndAreSaved()
        Ui.Run(Sub()
                   Try
                       Dim editor As Form1 = Ui.OpenEditor()
                       Ui.Click(editor.settinglink)
                       Dim custom As Form3 = Customize()
                       custom.textbackcol.Color = Color.Navy
                       ' The answer timer must start before the click, since PerformClick shows
                       ' the modal colour dialog and returns only after the timer, ticking on the
                       ' dialog's message loop, has clicked OK; OK keeps the colour set just
                       ' before.
                       Ui.Answer("OK")
                       custom.textbackbutt.PerformClick()
                       custom.textcol.Color = Color.Yellow
                       Ui.Answer("OK")
                       custom.textcolorbutt.PerformClick()
                       custom.fontbox.Font = New Font(FontFamily.GenericMonospace, 14)
                       Ui.Answer("OK")
                       custom.fontbutt.PerformClick()

                       ' Red is set and then cancelled, so the asserts below also show that Cancel
                       ' changes neither the editor nor the saved settings.
                       custom.textbackcol.Color = Color.Red
                       Ui.Answer("Cancel")
                       custom.textbackbutt.PerformClick()

                       Assert.Equal(Color.Navy.ToArgb(), editor.Documentbox.BackColor.ToArgb())
                       Assert.Equal(Color.Yellow.ToArgb(), editor.Documentbox.ForeColor.ToArgb())
                       Assert.Equal(14.0F, editor.Documentbox.Font.Size)
                       ' Reload rereads the stored settings, so these asserts check what was saved
                       ' rather than values only held in memory.
                       Program.MySettings.Default.Reload()
                       Assert.Equal(Color.Navy.ToArgb(), Program.MySettings.Default.bgcolor.ToArgb())
                       Assert.Equal(Color.Yellow.ToArgb(), Program.MySettings.Default.textcolor.ToArgb())
                       Assert.Equal(14.0F, Program.MySettings.Default.font.Size)
                   Finally
                       ' Closing and resetting in Finally keeps a failed assert from leaving the
                       ' window open, or Navy and the larger font in place, for later tests.
                       Customize().Close()
                       Program.MySettings.Default.Reset()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub DefaultRestoresBlackWhiteAndTheDefaultFont()
        Ui.Run(Sub()
                   Try
                       ' Non-default values are set before the editor opens, so Default has
                       ' something to undo.
                       Program.MySettings.Default.bgcolor = Color.Navy
                       Program.MySettings.Default.font = New Font(FontFamily.GenericMonospace, 14)
                       Dim editor As Form1 = Ui.OpenEditor()
                       editor.customize_setting.PerformClick()
                       ' The OK timer is kept so the test can check below that a message box with
                       ' an OK button appeared after Default was pressed.
                       Dim message As Windows.Forms.Timer = Ui.Answer("OK")
                       Customize().defaultbutt.PerformClick()

                       Assert.False(message.Enabled)
                       Assert.Equal(Color.Black.ToArgb(), editor.Documentbox.BackColor.ToArgb())
                       Assert.Equal(Color.White.ToArgb(), editor.Documentbox.ForeColor.ToArgb())
                       ' The test treats defont as the default font; the box and the saved font
                       ' must both equal it.
                       Assert.Equal(Program.MySettings.Default.defont, editor.Documentbox.Font)
                       Program.MySettings.Default.Reload()
                       Assert.Equal(Color.Black.ToArgb(), Program.MySettings.Default.bgcolor.ToArgb())
                       Assert.Equal(Program.MySettings.Default.defont, Program.MySettings.Default.font)
                   Finally
                       Customize().Close()
                       Program.MySettings.Default.Reset()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub LinksAndMenuItemsOpenTheirTabAndClosingOnlyHides()
        Ui.Run(Sub()
                   Dim editor As Form1 = Ui.OpenEditor()
                   ' Each pair holds an opener and the tab index it must select: 0 for settings, 1
                   ' for the living room, 2 for credits, once by link and once by menu item.
                   Dim openers As New List(Of Tuple(Of Action, Integer)) From {
                       Tuple.Create(Of Action, Integer)(Sub() Ui.Click(editor.settinglink), 0),
                       Tuple.Create(Of Action, Integer)(Sub() Ui.Click(editor.livingroomlink), 1),
                       Tuple.Create(Of Action, Integer)(Sub() Ui.Click(editor.creditlink), 2),
                       Tuple.Create(Of Action, Integer)(Sub() editor.customize_setting.PerformClick(), 0),
                       Tuple.Create(Of Action, Integer)(Sub() editor.customize_lr.PerformClick(), 1),
                       Tuple.Create(Of Action, Integer)(Sub() editor.customize_credit.PerformClick(), 2)}
                   Dim custom As Form3 = Customize()
                   For Each opener In openers
                       opener.Item1.Invoke()
                       Assert.True(custom.Visible)
                       Assert.Equal(opener.Item2, custom.control.SelectedIndex)
                       ' A user's Close only hides the window, so it stays undisposed and the same
                       ' instance comes back for the next opener.
                       custom.Close()
                       Assert.False(custom.Visible)
                       Assert.False(custom.IsDisposed)
                       Assert.Same(custom, Customize())
                   Next
                   ' OnFormClosing is protected, so Ui.Invoke calls it by reflection; with a
                   ' Windows shutdown as the reason, the form must leave Cancel false and let the
                   ' close go through.
                   Dim shutdown As New FormClosingEventArgs(CloseReason.WindowsShutDown, False)
                   Ui.Invoke(custom, "OnFormClosing", shutdown)
                   Assert.False(shutdown.Cancel)
               End Sub)
    End Sub
End Class
