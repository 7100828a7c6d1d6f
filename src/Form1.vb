' Runs a borderless HTML editor window. Whatever is typed into Documentbox is rendered at once in
' the WebBrowser control, and menus and shortcut keys open, save, preview and format that text.
' The current document path is kept in the FileName of both the save and open dialogs. The string
' "Untitle" marks a document that has no file yet, and save, savefile, openfile and Newfile all
' read or reset that state. Moving and resizing are done by hand: a mouse-down on the title parts
' or the resize grip starts a timer that repositions or resizes the form from the cursor on every
' tick until mouse-up. On load the document box takes its colors and font from user settings, and
' the Ads form is shown modally before editing starts.
Option Explicit On
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' loc and cur are the form location and cursor position saved by refpositions; mover_Tick
    ''' moves the form by how far the cursor has travelled since then.
    ''' </summary>
    Private loc, cur As Point
    Dim rd As StreamReader
    ''' <summary>
    ''' op and sv live for the whole form, so their FileName values carry the current document path
    ''' between calls. Both are set to "Untitle" in Form1_Load.
    ''' </summary>
    Dim op As New OpenFileDialog
    Dim wt As StreamWriter
    ''' <summary>
    ''' testwt is used only by testnonsave for the preview copy, and wt only by writethat for real
    ''' saves.
    ''' </summary>
    Dim testwt As StreamWriter
    Dim sv As New SaveFileDialog
    ''' <summary>
    ''' Command id passed to ExecWB by the zoom handlers; this enum has no other member.
    ''' </summary>
    Private Enum Exec
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum
    ''' <summary>
    ''' Of these options only OLECMDEXECOPT_PROMPTUSER is passed, by every zoom handler.
    ''' </summary>
    Private Enum ExecOpt
        OLECMDEXECOPT_DODEFAULT = 0
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
        OLECMDEXECOPT_SHOWHELP = 3
    End Enum
    ''' <summary>
    ''' CurPos and AppSize are a fixed baseline taken by Sync when a resize drag starts.
    ''' Resize_time_Tick measures every tick from this baseline, not from the previous tick.
    ''' </summary>
    Private CurPos As Point
    '-----
    Private AppSize As Point
    ''' <summary>
    ''' Called on mouse-down and mouse-up of the resize grip, so each drag starts from the size and
    ''' cursor position at that moment.
    ''' </summary>
    Sub Sync()
        CurPos = Cursor.Position
        AppSize = Me.Size
    End Sub
    '-----
    ''' <summary>
    ''' Holds "normal" or "maxim". Only "normal" allows drag-resizing, and maxim_Click switches
    ''' between the two.
    ''' </summary>
    Dim maxy As String


    ''' <summary>
    ''' The shortcut keys below return True, so they are marked as handled and their letter does not
    ''' go on to the text box. Every other key goes to the form's own handling, such as Tab between
    ''' controls.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' keyData is compared as one whole value, so Ctrl+Alt+S matches only its own case and
        ' never the Ctrl+S case. Alt+T and Ctrl+Alt+T are kept apart in the same way.
        Select Case keyData
            Case Keys.Control Or Keys.S
                save()
            Case Keys.Control Or Keys.O
                openfile()
            Case Keys.Alt Or Keys.Control Or Keys.S
                savefile()
            Case Keys.Shift Or Keys.Control Or Keys.A
                Documentbox.SelectAll()
            Case Keys.Alt Or Keys.T
                testnonsave()
            Case Keys.Alt Or Keys.Control Or Keys.T
                testandsave()
            Case Keys.Control Or Keys.N
                Newfile()
            Case Else
                Return MyBase.ProcessDialogKey(keyData)
        End Select
        Return True
    End Function

    Private Sub Documentbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Documentbox.TextChanged
        ' The whole text is sent to the browser on every change, so each keystroke reloads the
        ' preview. WebBrowser_DocumentCompleted then refreshes the title label from it.
        Me.WebBrowser.DocumentText = Me.Documentbox.Text
    End Sub


    ''' <summary>
    ''' One handler serves both the close button and the File menu's exit item.
    ''' </summary>
    Private Sub exitbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbutt.Click, file_exit.Click
        Me.Close()
    End Sub

    Private Sub exitbutt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbutt.MouseHover
        ' Hover shows the pressed image, and MouseLeave below puts back the normal one.
        exitbutt.Image = My.Resources.close1_click2
    End Sub

    Private Sub exitbutt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbutt.MouseLeave
        exitbutt.Image = My.Resources.close1
    End Sub

    ''' <summary>
    ''' Saves the baseline for the next mover tick. Calling it after each move keeps every tick to
    ''' the cursor's movement since the last one.
    ''' </summary>
    Private Sub refpositions()
        loc = Me.Location
        cur = Cursor.Position
    End Sub

    Private Sub mover_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mover.Tick
        ' Example: loc (100,100), cur (150,110), cursor now at (160,115) gives a new location of
        ' (110,105). The form keeps the same offset from the cursor as when the drag began.
        Me.Location = (loc - cur) + Cursor.Position
        refpositions()
    End Sub

    ''' <summary>
    ''' The border, the name label and the icon all act as the title bar. The timer cannot tick
    ''' before this handler returns, so the baseline is set before the first move.
    ''' </summary>
    Private Sub border_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles border.MouseDown, namelab.MouseDown, icon_pic.MouseDown
        mover.Start()
        refpositions()
    End Sub

    Private Sub border_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles border.MouseUp, namelab.MouseUp, icon_pic.MouseUp
        ' Stopping first means no tick can move the form after the button is released.
        mover.Stop()
        refpositions()
    End Sub

    Private Sub Resize_time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Resize_time.Tick
        ' Example: AppSize (680,440), CurPos (800,500), cursor at (820,510) gives a size of
        ' (700,450). refpositions here updates only the move baseline, so each resize tick still
        ' measures from the Sync snapshot.
        Size = (AppSize - CurPos) + Cursor.Position
        refpositions()
    End Sub

    Private Sub resize_pic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Resize_pic.MouseDown
        ' When maximized, the size is kept and a drag on the grip does nothing.
        If maxy = "normal" Then
            Resize_time.Start()
            Sync()
        End If
    End Sub

    Private Sub resize_pic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Resize_pic.MouseUp
        If maxy = "normal" Then
            Resize_time.Stop()
            Sync()
        End If
    End Sub

    ''' <summary>
    ''' File.AppendText adds to any existing content. Both callers delete an existing file first, so
    ''' the file ends up holding only the current text. A failure is shown in place of "Completed!".
    ''' </summary>
    Sub writethat()
        Try
            ' wt is a form field and is reopened on each save. Because the delete comes first, the
            ' append starts from an empty file.
            wt = File.AppendText(sv.FileName)
            wt.Write(Me.Documentbox.Text)
            wt.Flush()
            wt.Close()
            ' Reached only after a successful write, so the location label and the open dialog's
            ' default follow the saved path only when the file was written.
            Me.loclab.Text = sv.FileName
            op.FileName = sv.FileName
            MsgBox("Completed!")


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Sub save()
        Try
            ' A new document has no path to write to, so Save turns into Save As.
            If sv.FileName = "Untitle" Then
                savefile()
            Else
                ' The file is deleted before writing because writethat appends. An exception from
                ' the delete is caught below with no message, while errors in the write itself are
                ' reported by writethat.
                If My.Computer.FileSystem.FileExists(sv.FileName) Then
                    Kill(sv.FileName)
                    writethat()
                Else
                    writethat()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Sub openfile()
        Try
            ' The same filter list is used by savefile, so both dialogs offer the same file types.
            op.Filter = "HTML File(*.html)|*.html|HTM File(*.htm)|*.htm|XHTML File(*.xhtml)|*.xhtml|PHP File(*.php)|*.php|XML File(*.xml)|*.xml|All Files(*.*)|*.*"
            op.CheckFileExists = True
            op.Title = "Open File..."
            If op.ShowDialog() = DialogResult.OK Then
                ' If the chosen file cannot be opened, this throws before the text box is touched,
                ' and the catch leaves the current text as it was.
                op.OpenFile().Close()
                rd = File.OpenText(op.FileName)
                ' Setting the text raises Documentbox_TextChanged, so the preview shows the opened
                ' file at once.
                Me.Documentbox.Text = rd.ReadToEnd()
                rd.Close()
                Me.loclab.Text = op.FileName
                ' Copying the path into sv makes a later Save write back to this file without a
                ' dialog.
                sv.FileName = op.FileName
            End If
        Catch ex As Exception
        End Try
    End Sub

    Sub savefile()
        Try
            ' The "Untitle" marker gets a "_" prefix while the dialog is open. A cancel puts the
            ' marker back, so the document stays new.
            If sv.FileName = "Untitle" Then
                sv.FileName = "_" + sv.FileName
            End If
            sv.Filter = "HTML File(*.html)|*.html|HTM File(*.htm)|*.htm|XHTML File(*.xhtml)|*.xhtml|PHP File(*.php)|*.php|XML File(*.xml)|*.xml|All Files(*.*)|*.*"
            ' The dialog refuses a folder that does not exist, so writethat receives a path whose
            ' directory is there.
            sv.CheckPathExists = True
            sv.Title = "Save File..."
            If sv.ShowDialog() = DialogResult.OK Then
                ' The delete comes before writing for the same reason as in save: writethat
                ' appends to an existing file.
                If My.Computer.FileSystem.FileExists(sv.FileName) Then
                    Kill(sv.FileName)
                    writethat()
                Else
                    writethat()
                End If
                ' This runs even when writethat reported a failure, so the open dialog follows the
                ' chosen path either way.
                op.FileName = sv.FileName
                ' Only a confirmed Save As changes the window caption. A plain Save
                ' leaves the caption as it is.
                Me.Text = "EUPAL Maker : " + sv.FileName
            ElseIf sv.FileName = "_Untitle" Then
                sv.FileName = "Untitle"
            End If
        Catch ex As Exception
        End Try
    End Sub

    Sub Newfile()
        ' An empty box gets the starting template without a prompt. The file name state is left as
        ' it is, so a named document stays named.
        If Me.Documentbox.Text = "" Then
            Me.Documentbox.Text = My.Resources.HTML_Start
        Else
            If MsgBox("Would you like to save this?", MsgBoxStyle.YesNo, "Question") = MsgBoxResult.Yes Then
                ' This must run before the file name is reset, because save writes to sv.FileName.
                ' If the save is cancelled or fails, the text stays and nothing is reset.
                save()
                If Not My.Computer.FileSystem.FileExists(sv.FileName) OrElse My.Computer.FileSystem.ReadAllText(sv.FileName) <> Me.Documentbox.Text Then Exit Sub
                sv.FileName = "Untitle"
                op.FileName = "Untitle"
                Me.loclab.Text = "Untitle"
                Me.Documentbox.Text = My.Resources.HTML_Start
            Else
                ' Choosing No drops the current text without saving and marks the document as new
                ' in all three places.
                sv.FileName = "Untitle"
                op.FileName = "Untitle"
                Me.loclab.Text = "Untitle"
                Me.Documentbox.Text = My.Resources.HTML_Start
            End If
        End If
    End Sub

    Private Sub new_HTML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file_new.Click
        Newfile()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The colors and font come from user settings, which are presumably changed in Form3.
        Documentbox.BackColor = My.Settings.bgcolor
        Documentbox.ForeColor = My.Settings.textcolor
        Documentbox.Font = My.Settings.font
        Try
            sv.FileName = "Untitle"
            op.FileName = "Untitle"
            Me.loclab.Text = "Untitle"
        Catch ex As Exception
        End Try
        ' The window starts in the normal state, which is what enables the resize grip.
        maxy = "normal"
        Form3.Hide()
        ' This is shown modally, so Load does not finish until it is closed or hidden. Mono leaves
        ' this form disabled when the ad ends by hiding, and ignores the ad's Close of a disabled
        ' form, so both are done here. The ad's killer runs only once its prompt was clicked.
        Ads.ShowDialog()
        Me.Enabled = True
        If Not Ads.killer.Enabled Then Me.Close()
    End Sub
    Private Sub WebBrowser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser.DocumentCompleted
        Try
            ' The label shows the title of the page being previewed. Any failure to read it is
            ' ignored, and the previous title stays.
            Me.titlelab.Text = WebBrowser.DocumentTitle
        Catch ex As Exception
        End Try
    End Sub

    Private Sub maxim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxim.Click
        ' Maximizing is done by hand rather than through WindowState. The form is placed at the
        ' screen origin and sized to the working area, so the taskbar area is left uncovered.
        If maxy = "normal" Then
            Me.Location = Point.Empty
            Me.Width = My.Computer.Screen.WorkingArea.Width
            Me.Height = My.Computer.Screen.WorkingArea.Height
            maxy = "maxim"
        ElseIf maxy = "maxim" Then
            ' Restoring always returns to 680 by 440 and leaves the form at the origin; the size
            ' and location from before maximizing are not kept.
            Me.Width = 680
            Me.Height = 440
            maxy = "normal"
        End If
    End Sub
    Private Sub maxim_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles maxim.MouseHover
        maxim.Image = My.Resources.maxim_click
    End Sub
    Private Sub maxim_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles maxim.MouseLeave
        maxim.Image = My.Resources.maxim
    End Sub
    Private Sub minim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minim.Click
        ' Minimizing uses the normal window state, unlike maximizing.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub minim_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles minim.MouseHover
        minim.Image = My.Resources.minim_click
    End Sub
    Private Sub minim_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles minim.MouseLeave
        minim.Image = My.Resources.minim
    End Sub

    Private Sub updatelink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://blog.example/2014/04/mini-fast-web-editor.html")
    End Sub

    ''' <summary>
    ''' Process.Start with a web address passes it to the system's default browser.
    ''' </summary>
    Private Sub morelink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles morelink.LinkClicked
        System.Diagnostics.Process.Start("http://blog.example/2014/03/products.html")
    End Sub

    Private Sub settinglink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles settinglink.LinkClicked
        ' The page index picks the tab Form3 opens on: 0 here and in customize_setting, 1 for the
        ' living-room links, 2 for the credit links.
        Form3.control.SelectedIndex = 0
        Form3.Show()
    End Sub

    Private Sub livingroomlink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles livingroomlink.LinkClicked
        Form3.control.SelectedIndex = 1
        Form3.Show()
    End Sub
    ''' <summary>
    ''' These two images are shared by all five menu buttons for their pressed and normal looks.
    ''' </summary>
    Dim pressedbar As Image = My.Resources.bar_small_2
    Dim normalbar As Image = My.Resources.bar_small
    Private Sub filelab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles filelab.Click, filebutt.Click
        ' The drop-down opens right under the button, offset by the button's height.
        filemenu.Show(filebutt, New Point(0, filebutt.Height))
        filebutt.BackgroundImage = pressedbar
        filelab.ForeColor = Color.White
    End Sub

    Private Sub filemenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles filemenu.VisibleChanged
        ' A white label means the button is drawn as pressed. Each change in the menu's visibility
        ' flips the button and label between the pressed and normal looks.
        If filelab.ForeColor = Color.White Then
            filebutt.BackgroundImage = normalbar
            filelab.ForeColor = Color.Black
        Else
            filebutt.BackgroundImage = pressedbar
            filelab.ForeColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as the File menu button, together with editmenu_VisibleChanged.
    ''' </summary>
    Private Sub editlab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles editlab.Click, editbutt.Click
        editmenu.Show(editbutt, New Point(0, editbutt.Height))
        editbutt.BackgroundImage = pressedbar
        editlab.ForeColor = Color.White
    End Sub

    Private Sub editmenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editmenu.VisibleChanged
        If editlab.ForeColor = Color.White Then
            editbutt.BackgroundImage = normalbar
            editlab.ForeColor = Color.Black
        Else
            editbutt.BackgroundImage = pressedbar
            editlab.ForeColor = Color.White
        End If
    End Sub

    Private Sub viewlabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewlab.Click, viewbutt.Click
        viewmenu.Show(viewbutt, New Point(0, viewbutt.Height))
        viewbutt.BackgroundImage = pressedbar
        viewlab.ForeColor = Color.White
    End Sub

    Private Sub viewmenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles viewmenu.VisibleChanged
        If viewlab.ForeColor = Color.White Then
            viewbutt.BackgroundImage = normalbar
            viewlab.ForeColor = Color.Black
        Else
            viewbutt.BackgroundImage = pressedbar
            viewlab.ForeColor = Color.White
        End If
    End Sub

    Private Sub testlab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles testlab.Click, testbutt.Click
        testmenu.Show(testbutt, New Point(0, testbutt.Height))
        testbutt.BackgroundImage = pressedbar
        testlab.ForeColor = Color.White
    End Sub

    Private Sub testmenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles testmenu.VisibleChanged
        If testlab.ForeColor = Color.White Then
            testbutt.BackgroundImage = normalbar
            testlab.ForeColor = Color.Black
        Else
            testbutt.BackgroundImage = pressedbar
            testlab.ForeColor = Color.White
        End If
    End Sub

    Private Sub customizelab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles customizelab.Click, customizebutt.Click
        customizemenu.Show(customizebutt, New Point(0, customizebutt.Height))
        customizebutt.BackgroundImage = pressedbar
        customizelab.ForeColor = Color.White
    End Sub

    Private Sub customizemenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles customizemenu.VisibleChanged
        If customizelab.ForeColor = Color.White Then
            customizebutt.BackgroundImage = normalbar
            customizelab.ForeColor = Color.Black
        Else
            customizebutt.BackgroundImage = pressedbar
            customizelab.ForeColor = Color.White
        End If
    End Sub

    Private Sub creditlink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles creditlink.LinkClicked
        Form3.control.SelectedIndex = 2
        Form3.Show()
    End Sub

    Private Sub file_saveas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file_saveas.Click
        savefile()
    End Sub

    Private Sub file_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file_save.Click
        save()
    End Sub

    Private Sub file_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles file_open.Click
        openfile()
    End Sub

    Private Sub edit_undo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_undo.Click
        Documentbox.Undo()
    End Sub

    ''' <summary>
    ''' Delete is handled by Cut, so deleted text also goes to the clipboard.
    ''' </summary>
    Private Sub edit_cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_cut.Click, edit_delete.Click
        Documentbox.Cut()
    End Sub

    Private Sub edit_copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_copy.Click
        Documentbox.Copy()
    End Sub

    Private Sub edit_paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_paste.Click
        Documentbox.Paste()
    End Sub

    Private Sub edit_selectall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_selectall.Click
        Documentbox.SelectAll()
    End Sub

    Private Sub view_webscroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_webscroll.Click
        ' The browser's scroll bars follow the menu item's checked state.
        If view_webscroll.Checked = True Then
            WebBrowser.ScrollBarsEnabled = True
        Else
            WebBrowser.ScrollBarsEnabled = False
        End If
    End Sub

    Private Sub view_textboxscroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_textboxscroll.Click
        ' Both scroll bars are shown or hidden together; there is no setting for only one.
        If view_textboxscroll.Checked = True Then
            Documentbox.ScrollBars = ScrollBars.Both
        Else
            Documentbox.ScrollBars = ScrollBars.None
        End If
    End Sub


    Private Sub view_titlespot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_titlespot.Click
        ' The title caption and its value label are shown or hidden as a pair.
        If view_titlespot.Checked = True Then
            titletext.Visible = True
            titlelab.Visible = True
        Else
            titletext.Visible = False
            titlelab.Visible = False
        End If
    End Sub

    Private Sub view_locationspot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_locationspot.Click
        ' The same is done for the location caption and the path label.
        If view_locationspot.Checked = True Then
            locationtext.Visible = True
            loclab.Visible = True
        Else
            locationtext.Visible = False
            loclab.Visible = False
        End If
    End Sub

    Private Sub view_50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_50.Click
        Try
            ' The zoom percent is passed as the command's input value. The check marks are updated
            ' only after the call returns, so a failed zoom leaves the old choice checked.
            Me.WebBrowser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 50, IntPtr.Zero)
            ' The seven zoom items work as one choice kept by hand: each handler checks its own
            ' item and clears the other six.
            Me.view_50.Checked = True
            Me.view_75.Checked = False
            Me.view_100.Checked = False
            Me.view_125.Checked = False
            Me.view_150.Checked = False
            Me.view_175.Checked = False
            Me.view_200.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub view_75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_75.Click
        Try
            Me.WebBrowser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 75, IntPtr.Zero)
            Me.view_50.Checked = False
            Me.view_75.Checked = True
            Me.view_100.Checked = False
            Me.view_125.Checked = False
            Me.view_150.Checked = False
            Me.view_175.Checked = False
            Me.view_200.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub view_100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_100.Click
        Try
            Me.WebBrowser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 100, IntPtr.Zero)
            Me.view_50.Checked = False
            Me.view_75.Checked = False
            Me.view_100.Checked = True
            Me.view_125.Checked = False
            Me.view_150.Checked = False
            Me.view_175.Checked = False
            Me.view_200.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub view_125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_125.Click
        Try
            Me.WebBrowser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 125, IntPtr.Zero)
            Me.view_50.Checked = False
            Me.view_75.Checked = False
            Me.view_100.Checked = False
            Me.view_125.Checked = True
            Me.view_150.Checked = False
            Me.view_175.Checked = False
            Me.view_200.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub view_150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_150.Click
        Try
            Me.WebBrowser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 150, IntPtr.Zero)
            Me.view_50.Checked = False
            Me.view_75.Checked = False
            Me.view_100.Checked = False
            Me.view_125.Checked = False
            Me.view_150.Checked = True
            Me.view_175.Checked = False
            Me.view_200.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub view_200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_200.Click
        Try
            Me.WebBrowser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 200, IntPtr.Zero)
            Me.view_50.Checked = False
            Me.view_75.Checked = False
            Me.view_100.Checked = False
            Me.view_125.Checked = False
            Me.view_150.Checked = False
            Me.view_175.Checked = False
            Me.view_200.Checked = True
        Catch ex As Exception

        End Try
    End Sub
   
    Private Sub view_script_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_script.Click
        If view_script.Checked = True Then
            ' When checked, script errors in the previewed page are not shown as dialogs.
            Me.WebBrowser.ScriptErrorsSuppressed = True
        Else
            Me.WebBrowser.ScriptErrorsSuppressed = False
        End If
    End Sub

    Private Sub view_contextmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_contextmenu.Click
        If view_contextmenu.Checked = True Then
            ' Turns the browser's own right-click menu on or off in the preview.
            Me.WebBrowser.IsWebBrowserContextMenuEnabled = True
        Else
            Me.WebBrowser.IsWebBrowserContextMenuEnabled = False
        End If
    End Sub

    Private Sub view_RtoL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_RtoL.Click
        ' The two direction items are kept opposite: unchecking one checks the other, so one of
        ' them is always checked after either handler runs.
        If view_RtoL.Checked = True Then
            view_LtoR.Checked = False
            Me.Documentbox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Else
            view_LtoR.Checked = True
            Me.Documentbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        End If
    End Sub

    Private Sub view_LtoR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_LtoR.Click
        If view_LtoR.Checked = True Then
            view_RtoL.Checked = False
            Me.Documentbox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Else
            view_RtoL.Checked = True
            Me.Documentbox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        End If
    End Sub

    Private Sub view_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_L.Click
        ' Alignment uses the same opposite-pair rule, between left and right.
        If view_L.Checked = True Then
            view_R.Checked = False
            Me.Documentbox.TextAlign = Windows.Forms.HorizontalAlignment.Left
        Else
            view_R.Checked = True
            Me.Documentbox.TextAlign = Windows.Forms.HorizontalAlignment.Right
        End If
    End Sub

    Private Sub view_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_R.Click
        If view_R.Checked = True Then
            view_L.Checked = False
            Me.Documentbox.TextAlign = Windows.Forms.HorizontalAlignment.Right
        Else
            view_L.Checked = True
            Me.Documentbox.TextAlign = Windows.Forms.HorizontalAlignment.Left
        End If
    End Sub

    Private Sub customize_more_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_more.Click
        ' These customize items repeat the link labels above: the same pages open and the same
        ' Form3 tabs are shown.
        System.Diagnostics.Process.Start("http://blog.example/2014/03/products.html")
    End Sub

    Private Sub customize_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_update.Click
        System.Diagnostics.Process.Start("http://blog.example/2014/04/mini-fast-web-editor.html")
    End Sub

    Private Sub customize_lr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_lr.Click
        Form3.control.SelectedIndex = 1
        Form3.Show()
    End Sub
    Private Sub customize_credit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_credit.Click
        Form3.control.SelectedIndex = 2
        Form3.Show()
    End Sub

    Private Sub customize_setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize_setting.Click
        Form3.control.SelectedIndex = 0
        Form3.Show()
    End Sub

   

    Private Sub view_175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view_175.Click
        Try
            ' Same as the other zoom handlers, at 175 percent.
            Me.WebBrowser.ActiveXInstance.ExecWB(Exec.OLECMDID_OPTICAL_ZOOM, ExecOpt.OLECMDEXECOPT_PROMPTUSER, 175, IntPtr.Zero)
            Me.view_50.Checked = False
            Me.view_75.Checked = False
            Me.view_100.Checked = False
            Me.view_125.Checked = False
            Me.view_150.Checked = False
            Me.view_175.Checked = True
            Me.view_200.Checked = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes the current text to a separate preview file and opens it, leaving the saved document
    ''' and the dialog state unchanged.
    ''' </summary>
    Sub testnonsave()
        Try
            If sv.FileName = "Untitle" Then
                ' A new document is previewed as test.html, which is resolved against the
                ' process's current directory.
                If My.Computer.FileSystem.FileExists("test.html") = True Then
                    Kill("test.html")
                End If
                testwt = File.AppendText("test.html")
                testwt.Write(Documentbox.Text)
                testwt.Close()
                ' Process.Start on a file path opens it with the program linked to its extension.
                System.Diagnostics.Process.Start("test.html")
            Else
                ' A named document gets ".html" added to its full path. For example, index.php is
                ' previewed as index.php.html next to it, so the real file is never overwritten.
                If My.Computer.FileSystem.FileExists(sv.FileName + ".html") = True Then
                    Kill(sv.FileName + ".html")
                End If
                testwt = File.AppendText(sv.FileName + ".html")
                testwt.Write(Documentbox.Text)
                testwt.Close()
                System.Diagnostics.Process.Start(sv.FileName + ".html")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub test_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles test_test.Click
        testnonsave()
    End Sub

    Sub testandsave()
        ' For a new document this opens the Save As dialog first, through save.
        save()
        ' Opens the saved file with the program associated with its extension. Nothing is opened
        ' when the save was cancelled and there is no file.
        If My.Computer.FileSystem.FileExists(sv.FileName) Then System.Diagnostics.Process.Start(sv.FileName)
    End Sub

    Private Sub test_testandsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles test_testandsave.Click
        testandsave()
    End Sub

    Private Sub fbbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fbbutt.Click
        ' These three buttons each open a fixed web page in the default browser.
        System.Diagnostics.Process.Start("https://social.example/pages/developer")
    End Sub

    Private Sub bloggerbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bloggerbutt.Click
        System.Diagnostics.Process.Start("http://blog.example/2014/03/main.html")
    End Sub

    Private Sub Gplusbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gplusbutt.Click
        System.Diagnostics.Process.Start("https://plus.example/profile")
    End Sub
End Class
