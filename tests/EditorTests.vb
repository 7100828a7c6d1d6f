''' <summary>
''' Form1's menu bar, its Edit and View menus and its window buttons.
''' </summary>
Public Class EditorTests

    ''' <summary>
    ''' Takes the top-left pixel's ARGB as a cheap signature of an image, enough to tell the pressed
    ''' bar image from the normal one; the image must be a Bitmap or the DirectCast throws.
    ''' </summary>
    Private Shared Function Shade(ByVal image As Image) As Integer
        Return DirectCast(image, Bitmap).GetPixel(0, 0).ToArgb()
    End Function

    <Fact>
    Public Sub MenuLabelsOpenTheirMenusOnThePressedBar()
        Ui.Run(Sub()
                   Dim editor As Form1 = Ui.OpenEditor()
                   ' The two reference shades come from the same resources the bar uses, so the
                   ' asserts below need no fixed colour value.
                   Dim pressed As Integer = Shade(Program.Resources.bar_small_2)
                   Dim normal As Integer = Shade(Program.Resources.bar_small)
                   ' Each tuple holds a menu's label, the panel behind it whose background shows
                   ' the pressed state, and the context menu the label opens.
                   Dim bar As New List(Of Tuple(Of Label, Panel, ContextMenuStrip)) From {
                       Tuple.Create(editor.filelab, editor.filebutt, editor.filemenu),
                       Tuple.Create(editor.editlab, editor.editbutt, editor.editmenu),
                       Tuple.Create(editor.viewlab, editor.viewbutt, editor.viewmenu),
                       Tuple.Create(editor.testlab, editor.testbutt, editor.testmenu),
                       Tuple.Create(editor.customizelab, editor.customizebutt, editor.customizemenu)}
                   For Each item In bar
                       Ui.Click(item.Item1)
                       Assert.True(item.Item3.Visible)
                       Assert.Equal(Color.White, item.Item1.ForeColor)
                       Assert.Equal(pressed, Shade(item.Item2.BackgroundImage))

                       item.Item3.Close()
                       ' The menu's close goes through the message loop, so WaitFor pumps it until
                       ' the menu is hidden, failing after its 20 seconds, before the label and
                       ' bar are checked for their normal look.
                       Assert.True(Ui.WaitFor(Function() Not item.Item3.Visible))
                       Assert.Equal(Color.Black, item.Item1.ForeColor)
                       Assert.Equal(normal, Shade(item.Item2.BackgroundImage))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub EditItemsActOnTheDocument()
        Ui.Run(Sub()
                   Dim editor As Form1 = Ui.OpenEditor()
                   Dim box As TextBox = editor.Documentbox
                   box.Text = "<b>bold</b>"
                   ' Select(3, 4) covers "bold", characters 3 to 6, so Cut leaves "<b></b>" with
                   ' the caret at 3, and Paste puts the word back there.
                   box.Select(3, 4)
                   editor.edit_cut.PerformClick()
                   Assert.Equal("<b></b>", box.Text)
                   editor.edit_paste.PerformClick()
                   Assert.Equal("<b>bold</b>", box.Text)

                   box.Select(0, 3)
                   editor.edit_copy.PerformClick()
                   ' The caret goes to the end, index 11, so pasting the copied "<b>" appends it;
                   ' Undo then takes back only that paste.
                   box.Select(box.TextLength, 0)
                   editor.edit_paste.PerformClick()
                   Assert.Equal("<b>bold</b><b>", box.Text)
                   editor.edit_undo.PerformClick()
                   Assert.Equal("<b>bold</b>", box.Text)

                   box.Select(0, 3)
                   editor.edit_delete.PerformClick()
                   Assert.Equal("bold</b>", box.Text)

                   box.Select(0, 0)
                   editor.edit_selectall.PerformClick()
                   Assert.Equal(box.TextLength, box.SelectionLength)
                   box.Select(0, 0)
                   ' Ctrl+Shift+A is handed to the protected ProcessDialogKey by reflection, as
                   ' the form gets it from a keypress, and must select all just as the menu item
                   ' does.
                   Ui.Invoke(editor, "ProcessDialogKey", Keys.Control Or Keys.Shift Or Keys.A)
                   Assert.Equal(box.TextLength, box.SelectionLength)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewPairsSwitchAndTogglesShowAndHide()
        Ui.Run(Sub()
                   Dim editor As Form1 = Ui.OpenEditor()
                   ' Each pair acts as one switch: a click on either item flips both checks and
                   ' the setting, so clicking view_L twice goes from left to right and back.
                   editor.view_L.PerformClick()
                   Assert.True(editor.view_R.Checked)
                   Assert.False(editor.view_L.Checked)
                   Assert.Equal(HorizontalAlignment.Right, editor.Documentbox.TextAlign)
                   editor.view_L.PerformClick()
                   Assert.False(editor.view_R.Checked)
                   Assert.Equal(HorizontalAlignment.Left, editor.Documentbox.TextAlign)

                   ' The direction pair works the same way: a click on view_LtoR turns
                   ' right-to-left on, and a click on view_RtoL turns it off again.
                   editor.view_LtoR.PerformClick()
                   Assert.True(editor.view_RtoL.Checked)
                   Assert.Equal(RightToLeft.Yes, editor.Documentbox.RightToLeft)
                   editor.view_RtoL.PerformClick()
                   Assert.True(editor.view_LtoR.Checked)
                   Assert.False(editor.view_RtoL.Checked)
                   Assert.Equal(RightToLeft.No, editor.Documentbox.RightToLeft)

                   ' Each of these four items toggles; one click hides the title row, the location
                   ' row and both kinds of scroll bars, and the same clicks below bring them back.
                   editor.view_titlespot.PerformClick()
                   editor.view_locationspot.PerformClick()
                   editor.view_textboxscroll.PerformClick()
                   editor.view_webscroll.PerformClick()
                   Assert.False(editor.titlelab.Visible OrElse editor.titletext.Visible)
                   Assert.False(editor.loclab.Visible OrElse editor.locationtext.Visible)
                   Assert.Equal(ScrollBars.None, editor.Documentbox.ScrollBars)
                   Assert.False(editor.WebBrowser.ScrollBarsEnabled)

                   editor.view_titlespot.PerformClick()
                   editor.view_locationspot.PerformClick()
                   editor.view_textboxscroll.PerformClick()
                   editor.view_webscroll.PerformClick()
                   Assert.True(editor.titlelab.Visible AndAlso editor.titletext.Visible)
                   Assert.True(editor.loclab.Visible AndAlso editor.locationtext.Visible)
                   Assert.Equal(ScrollBars.Both, editor.Documentbox.ScrollBars)
                   Assert.True(editor.WebBrowser.ScrollBarsEnabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Minimizing needs a window manager, which the tests' virtual display lacks.
    ''' </summary>
    <Fact>
    Public Sub MaximizeFillsTheWorkingAreaThenRestoresTheFirstSize()
        Ui.Run(Sub()
                   Dim editor As Form1 = Ui.OpenEditor()
                   ' maxim toggles between the screen's working area and the size the editor had
                   ' before, expected here as 680 by 440 for a new editor.
                   Ui.Click(editor.maxim)
                   Assert.Equal(Screen.PrimaryScreen.WorkingArea.Size, editor.Size)
                   Ui.Click(editor.maxim)
                   Assert.Equal(New Size(680, 440), editor.Size)
               End Sub)
    End Sub
End Class
