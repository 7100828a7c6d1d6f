<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser = New System.Windows.Forms.WebBrowser()
        Me.Documentbox = New System.Windows.Forms.TextBox()
        Me.border = New System.Windows.Forms.Panel()
        Me.testbutt = New System.Windows.Forms.Panel()
        Me.testlab = New System.Windows.Forms.Label()
        Me.viewbutt = New System.Windows.Forms.Panel()
        Me.viewlab = New System.Windows.Forms.Label()
        Me.editbutt = New System.Windows.Forms.Panel()
        Me.editlab = New System.Windows.Forms.Label()
        Me.customizebutt = New System.Windows.Forms.Panel()
        Me.customizelab = New System.Windows.Forms.Label()
        Me.filebutt = New System.Windows.Forms.Panel()
        Me.filelab = New System.Windows.Forms.Label()
        Me.icon_pic = New System.Windows.Forms.PictureBox()
        Me.minim = New System.Windows.Forms.PictureBox()
        Me.maxim = New System.Windows.Forms.PictureBox()
        Me.exitbutt = New System.Windows.Forms.PictureBox()
        Me.inputer = New System.Windows.Forms.Label()
        Me.namelab = New System.Windows.Forms.Label()
        Me.Gplusbutt = New System.Windows.Forms.PictureBox()
        Me.bloggerbutt = New System.Windows.Forms.PictureBox()
        Me.fbbutt = New System.Windows.Forms.PictureBox()
        Me.titletext = New System.Windows.Forms.Label()
        Me.titlelab = New System.Windows.Forms.Label()
        Me.locationtext = New System.Windows.Forms.Label()
        Me.loclab = New System.Windows.Forms.Label()
        Me.Resize_pic = New System.Windows.Forms.PictureBox()
        Me.mover = New System.Windows.Forms.Timer(Me.components)
        Me.Resize_time = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.creditlink = New System.Windows.Forms.LinkLabel()
        Me.livingroomlink = New System.Windows.Forms.LinkLabel()
        Me.settinglink = New System.Windows.Forms.LinkLabel()
        Me.morelink = New System.Windows.Forms.LinkLabel()
        Me.runner = New System.Windows.Forms.Timer(Me.components)
        Me.filemenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.file_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.file_open = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.file_save = New System.Windows.Forms.ToolStripMenuItem()
        Me.file_saveas = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.file_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.editmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.edit_undo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.edit_cut = New System.Windows.Forms.ToolStripMenuItem()
        Me.edit_copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.edit_paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.edit_delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.edit_selectall = New System.Windows.Forms.ToolStripMenuItem()
        Me.viewmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TextboxAlignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_L = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_R = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxReadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_RtoL = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_LtoR = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebpageZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_125 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_175 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_locationspot = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_titlespot = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_textboxscroll = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_webscroll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_script = New System.Windows.Forms.ToolStripMenuItem()
        Me.view_contextmenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.testmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.test_test = New System.Windows.Forms.ToolStripMenuItem()
        Me.test_testandsave = New System.Windows.Forms.ToolStripMenuItem()
        Me.customizemenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.customize_setting = New System.Windows.Forms.ToolStripMenuItem()
        Me.customize_credit = New System.Windows.Forms.ToolStripMenuItem()
        Me.customize_lr = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.customize_update = New System.Windows.Forms.ToolStripMenuItem()
        Me.customize_more = New System.Windows.Forms.ToolStripMenuItem()
        Me.border.SuspendLayout()
        Me.testbutt.SuspendLayout()
        Me.viewbutt.SuspendLayout()
        Me.editbutt.SuspendLayout()
        Me.customizebutt.SuspendLayout()
        Me.filebutt.SuspendLayout()
        CType(Me.icon_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.exitbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gplusbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bloggerbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fbbutt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Resize_pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.filemenu.SuspendLayout()
        Me.editmenu.SuspendLayout()
        Me.viewmenu.SuspendLayout()
        Me.testmenu.SuspendLayout()
        Me.customizemenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser
        '
        Me.WebBrowser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser.Location = New System.Drawing.Point(2, 21)
        Me.WebBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser.Name = "WebBrowser"
        Me.WebBrowser.ScriptErrorsSuppressed = True
        Me.WebBrowser.Size = New System.Drawing.Size(309, 360)
        Me.WebBrowser.TabIndex = 2
        '
        'Documentbox
        '
        Me.Documentbox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Documentbox.BackColor = System.Drawing.Color.Black
        Me.Documentbox.ForeColor = System.Drawing.Color.White
        Me.Documentbox.Location = New System.Drawing.Point(0, 21)
        Me.Documentbox.MaxLength = 0
        Me.Documentbox.Multiline = True
        Me.Documentbox.Name = "Documentbox"
        Me.Documentbox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Documentbox.Size = New System.Drawing.Size(353, 332)
        Me.Documentbox.TabIndex = 3
        '
        'border
        '
        Me.border.BackColor = System.Drawing.Color.LightGray
        Me.border.BackgroundImage = My.Resources.Resources.bar_small
        Me.border.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.border.Controls.Add(Me.testbutt)
        Me.border.Controls.Add(Me.viewbutt)
        Me.border.Controls.Add(Me.editbutt)
        Me.border.Controls.Add(Me.customizebutt)
        Me.border.Controls.Add(Me.filebutt)
        Me.border.Controls.Add(Me.icon_pic)
        Me.border.Controls.Add(Me.minim)
        Me.border.Controls.Add(Me.maxim)
        Me.border.Controls.Add(Me.exitbutt)
        Me.border.Controls.Add(Me.inputer)
        Me.border.Controls.Add(Me.namelab)
        Me.border.Dock = System.Windows.Forms.DockStyle.Top
        Me.border.Location = New System.Drawing.Point(0, 0)
        Me.border.Name = "border"
        Me.border.Size = New System.Drawing.Size(680, 49)
        Me.border.TabIndex = 4
        '
        'testbutt
        '
        Me.testbutt.BackColor = System.Drawing.Color.Transparent
        Me.testbutt.BackgroundImage = My.Resources.Resources.bar_small
        Me.testbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.testbutt.Controls.Add(Me.testlab)
        Me.testbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.testbutt.Location = New System.Drawing.Point(159, 30)
        Me.testbutt.Name = "testbutt"
        Me.testbutt.Size = New System.Drawing.Size(48, 19)
        Me.testbutt.TabIndex = 21
        '
        'testlab
        '
        Me.testlab.AutoSize = True
        Me.testlab.ForeColor = System.Drawing.Color.Black
        Me.testlab.Location = New System.Drawing.Point(10, 3)
        Me.testlab.Name = "testlab"
        Me.testlab.Size = New System.Drawing.Size(28, 13)
        Me.testlab.TabIndex = 18
        Me.testlab.Text = "Test"
        '
        'viewbutt
        '
        Me.viewbutt.BackColor = System.Drawing.Color.Transparent
        Me.viewbutt.BackgroundImage = My.Resources.Resources.bar_small
        Me.viewbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.viewbutt.Controls.Add(Me.viewlab)
        Me.viewbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viewbutt.Location = New System.Drawing.Point(105, 30)
        Me.viewbutt.Name = "viewbutt"
        Me.viewbutt.Size = New System.Drawing.Size(48, 19)
        Me.viewbutt.TabIndex = 20
        '
        'viewlab
        '
        Me.viewlab.AutoSize = True
        Me.viewlab.ForeColor = System.Drawing.Color.Black
        Me.viewlab.Location = New System.Drawing.Point(10, 3)
        Me.viewlab.Name = "viewlab"
        Me.viewlab.Size = New System.Drawing.Size(30, 13)
        Me.viewlab.TabIndex = 18
        Me.viewlab.Text = "View"
        '
        'editbutt
        '
        Me.editbutt.BackColor = System.Drawing.Color.Transparent
        Me.editbutt.BackgroundImage = My.Resources.Resources.bar_small
        Me.editbutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.editbutt.Controls.Add(Me.editlab)
        Me.editbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.editbutt.Location = New System.Drawing.Point(53, 30)
        Me.editbutt.Name = "editbutt"
        Me.editbutt.Size = New System.Drawing.Size(46, 19)
        Me.editbutt.TabIndex = 19
        '
        'editlab
        '
        Me.editlab.AutoSize = True
        Me.editlab.ForeColor = System.Drawing.Color.Black
        Me.editlab.Location = New System.Drawing.Point(11, 3)
        Me.editlab.Name = "editlab"
        Me.editlab.Size = New System.Drawing.Size(25, 13)
        Me.editlab.TabIndex = 18
        Me.editlab.Text = "Edit"
        '
        'customizebutt
        '
        Me.customizebutt.BackColor = System.Drawing.Color.Transparent
        Me.customizebutt.BackgroundImage = My.Resources.Resources.bar_small
        Me.customizebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.customizebutt.Controls.Add(Me.customizelab)
        Me.customizebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.customizebutt.Location = New System.Drawing.Point(213, 30)
        Me.customizebutt.Name = "customizebutt"
        Me.customizebutt.Size = New System.Drawing.Size(70, 19)
        Me.customizebutt.TabIndex = 19
        '
        'customizelab
        '
        Me.customizelab.AutoSize = True
        Me.customizelab.ForeColor = System.Drawing.Color.Black
        Me.customizelab.Location = New System.Drawing.Point(8, 3)
        Me.customizelab.Name = "customizelab"
        Me.customizelab.Size = New System.Drawing.Size(55, 13)
        Me.customizelab.TabIndex = 18
        Me.customizelab.Text = "Customize"
        '
        'filebutt
        '
        Me.filebutt.BackColor = System.Drawing.Color.Transparent
        Me.filebutt.BackgroundImage = My.Resources.Resources.bar_small
        Me.filebutt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.filebutt.Controls.Add(Me.filelab)
        Me.filebutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.filebutt.Location = New System.Drawing.Point(3, 30)
        Me.filebutt.Name = "filebutt"
        Me.filebutt.Size = New System.Drawing.Size(44, 19)
        Me.filebutt.TabIndex = 17
        '
        'filelab
        '
        Me.filelab.AutoSize = True
        Me.filelab.ForeColor = System.Drawing.Color.Black
        Me.filelab.Location = New System.Drawing.Point(11, 3)
        Me.filelab.Name = "filelab"
        Me.filelab.Size = New System.Drawing.Size(23, 13)
        Me.filelab.TabIndex = 18
        Me.filelab.Text = "File"
        '
        'icon_pic
        '
        Me.icon_pic.BackColor = System.Drawing.Color.Transparent
        Me.icon_pic.Image = My.Resources.Resources.mf_web_editor24
        Me.icon_pic.Location = New System.Drawing.Point(1, 1)
        Me.icon_pic.Name = "icon_pic"
        Me.icon_pic.Size = New System.Drawing.Size(24, 24)
        Me.icon_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.icon_pic.TabIndex = 16
        Me.icon_pic.TabStop = False
        '
        'minim
        '
        Me.minim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.minim.BackColor = System.Drawing.Color.Transparent
        Me.minim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minim.Image = My.Resources.Resources.minim
        Me.minim.Location = New System.Drawing.Point(604, 0)
        Me.minim.Name = "minim"
        Me.minim.Size = New System.Drawing.Size(24, 24)
        Me.minim.TabIndex = 15
        Me.minim.TabStop = False
        '
        'maxim
        '
        Me.maxim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxim.BackColor = System.Drawing.Color.Transparent
        Me.maxim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maxim.Image = My.Resources.Resources.maxim
        Me.maxim.Location = New System.Drawing.Point(630, 0)
        Me.maxim.Name = "maxim"
        Me.maxim.Size = New System.Drawing.Size(24, 24)
        Me.maxim.TabIndex = 14
        Me.maxim.TabStop = False
        '
        'exitbutt
        '
        Me.exitbutt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.exitbutt.BackColor = System.Drawing.Color.Transparent
        Me.exitbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.exitbutt.Image = My.Resources.Resources.close1
        Me.exitbutt.Location = New System.Drawing.Point(656, 0)
        Me.exitbutt.Name = "exitbutt"
        Me.exitbutt.Size = New System.Drawing.Size(24, 24)
        Me.exitbutt.TabIndex = 7
        Me.exitbutt.TabStop = False
        '
        'inputer
        '
        Me.inputer.AutoSize = True
        Me.inputer.BackColor = System.Drawing.Color.Transparent
        Me.inputer.Location = New System.Drawing.Point(157, 9)
        Me.inputer.Name = "inputer"
        Me.inputer.Size = New System.Drawing.Size(10, 13)
        Me.inputer.TabIndex = 13
        Me.inputer.Text = "-"
        Me.inputer.Visible = False
        '
        'namelab
        '
        Me.namelab.AutoSize = True
        Me.namelab.BackColor = System.Drawing.Color.Transparent
        Me.namelab.Location = New System.Drawing.Point(27, 9)
        Me.namelab.Name = "namelab"
        Me.namelab.Size = New System.Drawing.Size(123, 13)
        Me.namelab.TabIndex = 6
        Me.namelab.Text = "Mini Fast Web Editor 2.6"
        '
        'Gplusbutt
        '
        Me.Gplusbutt.BackColor = System.Drawing.Color.Transparent
        Me.Gplusbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Gplusbutt.Image = My.Resources.Resources.Gplus24
        Me.Gplusbutt.Location = New System.Drawing.Point(58, 3)
        Me.Gplusbutt.Name = "Gplusbutt"
        Me.Gplusbutt.Size = New System.Drawing.Size(20, 20)
        Me.Gplusbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Gplusbutt.TabIndex = 24
        Me.Gplusbutt.TabStop = False
        '
        'bloggerbutt
        '
        Me.bloggerbutt.BackColor = System.Drawing.Color.Transparent
        Me.bloggerbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bloggerbutt.Image = My.Resources.Resources.blogger24
        Me.bloggerbutt.Location = New System.Drawing.Point(32, 3)
        Me.bloggerbutt.Name = "bloggerbutt"
        Me.bloggerbutt.Size = New System.Drawing.Size(20, 20)
        Me.bloggerbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.bloggerbutt.TabIndex = 23
        Me.bloggerbutt.TabStop = False
        '
        'fbbutt
        '
        Me.fbbutt.BackColor = System.Drawing.Color.Transparent
        Me.fbbutt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fbbutt.Image = My.Resources.Resources.fb24
        Me.fbbutt.Location = New System.Drawing.Point(6, 3)
        Me.fbbutt.Name = "fbbutt"
        Me.fbbutt.Size = New System.Drawing.Size(20, 20)
        Me.fbbutt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fbbutt.TabIndex = 22
        Me.fbbutt.TabStop = False
        '
        'titletext
        '
        Me.titletext.AutoSize = True
        Me.titletext.BackColor = System.Drawing.Color.Transparent
        Me.titletext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.titletext.ForeColor = System.Drawing.Color.Black
        Me.titletext.Location = New System.Drawing.Point(3, 4)
        Me.titletext.Name = "titletext"
        Me.titletext.Size = New System.Drawing.Size(40, 16)
        Me.titletext.TabIndex = 9
        Me.titletext.Text = "Title :"
        '
        'titlelab
        '
        Me.titlelab.AutoSize = True
        Me.titlelab.BackColor = System.Drawing.Color.Transparent
        Me.titlelab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.titlelab.ForeColor = System.Drawing.Color.Black
        Me.titlelab.Location = New System.Drawing.Point(40, 5)
        Me.titlelab.Name = "titlelab"
        Me.titlelab.Size = New System.Drawing.Size(12, 16)
        Me.titlelab.TabIndex = 10
        Me.titlelab.Text = "-"
        '
        'locationtext
        '
        Me.locationtext.AutoSize = True
        Me.locationtext.BackColor = System.Drawing.Color.Transparent
        Me.locationtext.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.locationtext.ForeColor = System.Drawing.Color.Black
        Me.locationtext.Location = New System.Drawing.Point(3, 2)
        Me.locationtext.Name = "locationtext"
        Me.locationtext.Size = New System.Drawing.Size(65, 16)
        Me.locationtext.TabIndex = 11
        Me.locationtext.Text = "Location :"
        '
        'loclab
        '
        Me.loclab.AutoSize = True
        Me.loclab.BackColor = System.Drawing.Color.Transparent
        Me.loclab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.loclab.ForeColor = System.Drawing.Color.Black
        Me.loclab.Location = New System.Drawing.Point(65, 2)
        Me.loclab.Name = "loclab"
        Me.loclab.Size = New System.Drawing.Size(12, 16)
        Me.loclab.TabIndex = 12
        Me.loclab.Text = "-"
        '
        'Resize_pic
        '
        Me.Resize_pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Resize_pic.BackColor = System.Drawing.Color.Transparent
        Me.Resize_pic.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Resize_pic.Image = My.Resources.Resources.resize
        Me.Resize_pic.Location = New System.Drawing.Point(656, 417)
        Me.Resize_pic.Name = "Resize_pic"
        Me.Resize_pic.Size = New System.Drawing.Size(24, 24)
        Me.Resize_pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Resize_pic.TabIndex = 12
        Me.Resize_pic.TabStop = False
        '
        'mover
        '
        Me.mover.Interval = 5
        '
        'Resize_time
        '
        Me.Resize_time.Interval = 5
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.titletext)
        Me.Panel3.Controls.Add(Me.titlelab)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(313, 22)
        Me.Panel3.TabIndex = 11
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Location = New System.Drawing.Point(7, 52)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Documentbox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.locationtext)
        Me.SplitContainer1.Panel1.Controls.Add(Me.loclab)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel3)
        Me.SplitContainer1.Size = New System.Drawing.Size(670, 381)
        Me.SplitContainer1.SplitterDistance = 353
        Me.SplitContainer1.TabIndex = 14
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.bar_small
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Gplusbutt)
        Me.Panel1.Controls.Add(Me.bloggerbutt)
        Me.Panel1.Controls.Add(Me.creditlink)
        Me.Panel1.Controls.Add(Me.livingroomlink)
        Me.Panel1.Controls.Add(Me.fbbutt)
        Me.Panel1.Controls.Add(Me.settinglink)
        Me.Panel1.Controls.Add(Me.morelink)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 355)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(353, 26)
        Me.Panel1.TabIndex = 13
        '
        'creditlink
        '
        Me.creditlink.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.creditlink.AutoSize = True
        Me.creditlink.Location = New System.Drawing.Point(135, 7)
        Me.creditlink.Name = "creditlink"
        Me.creditlink.Size = New System.Drawing.Size(34, 13)
        Me.creditlink.TabIndex = 4
        Me.creditlink.TabStop = True
        Me.creditlink.Text = "Credit"
        '
        'livingroomlink
        '
        Me.livingroomlink.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.livingroomlink.AutoSize = True
        Me.livingroomlink.Location = New System.Drawing.Point(175, 7)
        Me.livingroomlink.Name = "livingroomlink"
        Me.livingroomlink.Size = New System.Drawing.Size(66, 13)
        Me.livingroomlink.TabIndex = 3
        Me.livingroomlink.TabStop = True
        Me.livingroomlink.Text = "Living Room"
        '
        'settinglink
        '
        Me.settinglink.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.settinglink.AutoSize = True
        Me.settinglink.Location = New System.Drawing.Point(89, 7)
        Me.settinglink.Name = "settinglink"
        Me.settinglink.Size = New System.Drawing.Size(40, 13)
        Me.settinglink.TabIndex = 2
        Me.settinglink.TabStop = True
        Me.settinglink.Text = "Setting"
        '
        'morelink
        '
        Me.morelink.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.morelink.AutoSize = True
        Me.morelink.Location = New System.Drawing.Point(247, 7)
        Me.morelink.Name = "morelink"
        Me.morelink.Size = New System.Drawing.Size(97, 13)
        Me.morelink.TabIndex = 0
        Me.morelink.TabStop = True
        Me.morelink.Text = "More Products >>>"
        '
        'runner
        '
        Me.runner.Interval = 50
        '
        'filemenu
        '
        Me.filemenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.file_new, Me.file_open, Me.ToolStripMenuItem1, Me.file_save, Me.file_saveas, Me.ToolStripMenuItem4, Me.file_exit})
        Me.filemenu.Name = "filemenu"
        Me.filemenu.Size = New System.Drawing.Size(178, 158)
        '
        'file_new
        '
        Me.file_new.BackgroundImage = CType(resources.GetObject("file_new.BackgroundImage"), System.Drawing.Image)
        Me.file_new.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.file_new.Name = "file_new"
        Me.file_new.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.file_new.Size = New System.Drawing.Size(177, 22)
        Me.file_new.Text = "New"
        '
        'file_open
        '
        Me.file_open.BackgroundImage = CType(resources.GetObject("file_open.BackgroundImage"), System.Drawing.Image)
        Me.file_open.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.file_open.Name = "file_open"
        Me.file_open.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.file_open.Size = New System.Drawing.Size(177, 22)
        Me.file_open.Text = "Open"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackgroundImage = My.Resources.Resources.bar_small
        Me.ToolStripMenuItem1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        '
        'file_save
        '
        Me.file_save.BackgroundImage = CType(resources.GetObject("file_save.BackgroundImage"), System.Drawing.Image)
        Me.file_save.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.file_save.Name = "file_save"
        Me.file_save.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.file_save.Size = New System.Drawing.Size(177, 22)
        Me.file_save.Text = "Save.."
        '
        'file_saveas
        '
        Me.file_saveas.BackgroundImage = CType(resources.GetObject("file_saveas.BackgroundImage"), System.Drawing.Image)
        Me.file_saveas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.file_saveas.Name = "file_saveas"
        Me.file_saveas.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S) _
                    Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.file_saveas.Size = New System.Drawing.Size(177, 22)
        Me.file_saveas.Text = "Save As"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackgroundImage = My.Resources.Resources.bar_small
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(177, 22)
        '
        'file_exit
        '
        Me.file_exit.BackgroundImage = CType(resources.GetObject("file_exit.BackgroundImage"), System.Drawing.Image)
        Me.file_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.file_exit.Name = "file_exit"
        Me.file_exit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.file_exit.Size = New System.Drawing.Size(177, 22)
        Me.file_exit.Text = "Exit"
        '
        'editmenu
        '
        Me.editmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.edit_undo, Me.ToolStripMenuItem2, Me.edit_cut, Me.edit_copy, Me.edit_paste, Me.edit_delete, Me.ToolStripMenuItem3, Me.edit_selectall})
        Me.editmenu.Name = "editmenu"
        Me.editmenu.Size = New System.Drawing.Size(197, 180)
        '
        'edit_undo
        '
        Me.edit_undo.BackgroundImage = CType(resources.GetObject("edit_undo.BackgroundImage"), System.Drawing.Image)
        Me.edit_undo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.edit_undo.Name = "edit_undo"
        Me.edit_undo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.edit_undo.Size = New System.Drawing.Size(196, 22)
        Me.edit_undo.Text = "Undo"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackgroundImage = My.Resources.Resources.bar_small
        Me.ToolStripMenuItem2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(196, 22)
        '
        'edit_cut
        '
        Me.edit_cut.BackgroundImage = CType(resources.GetObject("edit_cut.BackgroundImage"), System.Drawing.Image)
        Me.edit_cut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.edit_cut.Name = "edit_cut"
        Me.edit_cut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.edit_cut.Size = New System.Drawing.Size(196, 22)
        Me.edit_cut.Text = "Cut"
        '
        'edit_copy
        '
        Me.edit_copy.BackgroundImage = CType(resources.GetObject("edit_copy.BackgroundImage"), System.Drawing.Image)
        Me.edit_copy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.edit_copy.Name = "edit_copy"
        Me.edit_copy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.edit_copy.Size = New System.Drawing.Size(196, 22)
        Me.edit_copy.Text = "Copy"
        '
        'edit_paste
        '
        Me.edit_paste.BackgroundImage = CType(resources.GetObject("edit_paste.BackgroundImage"), System.Drawing.Image)
        Me.edit_paste.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.edit_paste.Name = "edit_paste"
        Me.edit_paste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.edit_paste.Size = New System.Drawing.Size(196, 22)
        Me.edit_paste.Text = "Paste"
        '
        'edit_delete
        '
        Me.edit_delete.BackgroundImage = CType(resources.GetObject("edit_delete.BackgroundImage"), System.Drawing.Image)
        Me.edit_delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.edit_delete.Name = "edit_delete"
        Me.edit_delete.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.edit_delete.Size = New System.Drawing.Size(196, 22)
        Me.edit_delete.Text = "Delete"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackgroundImage = My.Resources.Resources.bar_small
        Me.ToolStripMenuItem3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(196, 22)
        '
        'edit_selectall
        '
        Me.edit_selectall.BackgroundImage = CType(resources.GetObject("edit_selectall.BackgroundImage"), System.Drawing.Image)
        Me.edit_selectall.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.edit_selectall.Name = "edit_selectall"
        Me.edit_selectall.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.edit_selectall.Size = New System.Drawing.Size(196, 22)
        Me.edit_selectall.Text = "Select All"
        '
        'viewmenu
        '
        Me.viewmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextboxAlignToolStripMenuItem, Me.TextBoxReadToolStripMenuItem, Me.WebpageZoomToolStripMenuItem, Me.ToolStripMenuItem5, Me.view_locationspot, Me.view_titlespot, Me.view_textboxscroll, Me.view_webscroll, Me.ToolStripMenuItem6, Me.view_script, Me.view_contextmenu})
        Me.viewmenu.Name = "viewmenu"
        Me.viewmenu.Size = New System.Drawing.Size(196, 246)
        '
        'TextboxAlignToolStripMenuItem
        '
        Me.TextboxAlignToolStripMenuItem.BackgroundImage = My.Resources.Resources.bar_small
        Me.TextboxAlignToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TextboxAlignToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.view_L, Me.view_R})
        Me.TextboxAlignToolStripMenuItem.Name = "TextboxAlignToolStripMenuItem"
        Me.TextboxAlignToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TextboxAlignToolStripMenuItem.Text = "Text Box Align"
        '
        'view_L
        '
        Me.view_L.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_L.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_L.Checked = True
        Me.view_L.CheckOnClick = True
        Me.view_L.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_L.Name = "view_L"
        Me.view_L.Size = New System.Drawing.Size(102, 22)
        Me.view_L.Text = "Left"
        '
        'view_R
        '
        Me.view_R.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_R.CheckOnClick = True
        Me.view_R.Name = "view_R"
        Me.view_R.Size = New System.Drawing.Size(102, 22)
        Me.view_R.Text = "Right"
        '
        'TextBoxReadToolStripMenuItem
        '
        Me.TextBoxReadToolStripMenuItem.BackgroundImage = My.Resources.Resources.bar_small
        Me.TextBoxReadToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TextBoxReadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.view_RtoL, Me.view_LtoR})
        Me.TextBoxReadToolStripMenuItem.Name = "TextBoxReadToolStripMenuItem"
        Me.TextBoxReadToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.TextBoxReadToolStripMenuItem.Text = "Text Box Read"
        '
        'view_RtoL
        '
        Me.view_RtoL.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_RtoL.CheckOnClick = True
        Me.view_RtoL.Name = "view_RtoL"
        Me.view_RtoL.Size = New System.Drawing.Size(139, 22)
        Me.view_RtoL.Text = "Right to Left"
        '
        'view_LtoR
        '
        Me.view_LtoR.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_LtoR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_LtoR.Checked = True
        Me.view_LtoR.CheckOnClick = True
        Me.view_LtoR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_LtoR.Name = "view_LtoR"
        Me.view_LtoR.Size = New System.Drawing.Size(139, 22)
        Me.view_LtoR.Text = "Left to Right"
        '
        'WebpageZoomToolStripMenuItem
        '
        Me.WebpageZoomToolStripMenuItem.BackgroundImage = My.Resources.Resources.bar_small
        Me.WebpageZoomToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WebpageZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.view_50, Me.view_75, Me.view_100, Me.view_125, Me.view_150, Me.view_175, Me.view_200})
        Me.WebpageZoomToolStripMenuItem.Name = "WebpageZoomToolStripMenuItem"
        Me.WebpageZoomToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.WebpageZoomToolStripMenuItem.Text = "Webpage Zoom"
        '
        'view_50
        '
        Me.view_50.BackgroundImage = CType(resources.GetObject("view_50.BackgroundImage"), System.Drawing.Image)
        Me.view_50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_50.CheckOnClick = True
        Me.view_50.Name = "view_50"
        Me.view_50.Size = New System.Drawing.Size(102, 22)
        Me.view_50.Text = "50%"
        '
        'view_75
        '
        Me.view_75.BackgroundImage = CType(resources.GetObject("view_75.BackgroundImage"), System.Drawing.Image)
        Me.view_75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_75.CheckOnClick = True
        Me.view_75.Name = "view_75"
        Me.view_75.Size = New System.Drawing.Size(102, 22)
        Me.view_75.Text = "75%"
        '
        'view_100
        '
        Me.view_100.BackgroundImage = CType(resources.GetObject("view_100.BackgroundImage"), System.Drawing.Image)
        Me.view_100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_100.Checked = True
        Me.view_100.CheckOnClick = True
        Me.view_100.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_100.Name = "view_100"
        Me.view_100.Size = New System.Drawing.Size(102, 22)
        Me.view_100.Text = "100%"
        '
        'view_125
        '
        Me.view_125.BackgroundImage = CType(resources.GetObject("view_125.BackgroundImage"), System.Drawing.Image)
        Me.view_125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_125.CheckOnClick = True
        Me.view_125.Name = "view_125"
        Me.view_125.Size = New System.Drawing.Size(102, 22)
        Me.view_125.Text = "125%"
        '
        'view_150
        '
        Me.view_150.BackgroundImage = CType(resources.GetObject("view_150.BackgroundImage"), System.Drawing.Image)
        Me.view_150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_150.CheckOnClick = True
        Me.view_150.Name = "view_150"
        Me.view_150.Size = New System.Drawing.Size(102, 22)
        Me.view_150.Text = "150%"
        '
        'view_175
        '
        Me.view_175.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_175.CheckOnClick = True
        Me.view_175.Name = "view_175"
        Me.view_175.Size = New System.Drawing.Size(102, 22)
        Me.view_175.Text = "175%"
        '
        'view_200
        '
        Me.view_200.BackgroundImage = CType(resources.GetObject("view_200.BackgroundImage"), System.Drawing.Image)
        Me.view_200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_200.CheckOnClick = True
        Me.view_200.Name = "view_200"
        Me.view_200.Size = New System.Drawing.Size(102, 22)
        Me.view_200.Text = "200%"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackgroundImage = My.Resources.Resources.bar_small
        Me.ToolStripMenuItem5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(195, 22)
        '
        'view_locationspot
        '
        Me.view_locationspot.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_locationspot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_locationspot.Checked = True
        Me.view_locationspot.CheckOnClick = True
        Me.view_locationspot.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_locationspot.Name = "view_locationspot"
        Me.view_locationspot.Size = New System.Drawing.Size(195, 22)
        Me.view_locationspot.Text = "Location Spot"
        '
        'view_titlespot
        '
        Me.view_titlespot.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_titlespot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_titlespot.Checked = True
        Me.view_titlespot.CheckOnClick = True
        Me.view_titlespot.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_titlespot.Name = "view_titlespot"
        Me.view_titlespot.Size = New System.Drawing.Size(195, 22)
        Me.view_titlespot.Text = "Title Spot"
        '
        'view_textboxscroll
        '
        Me.view_textboxscroll.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_textboxscroll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.view_textboxscroll.Checked = True
        Me.view_textboxscroll.CheckOnClick = True
        Me.view_textboxscroll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_textboxscroll.Name = "view_textboxscroll"
        Me.view_textboxscroll.Size = New System.Drawing.Size(195, 22)
        Me.view_textboxscroll.Text = "Text Box Scroll Bar"
        '
        'view_webscroll
        '
        Me.view_webscroll.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_webscroll.Checked = True
        Me.view_webscroll.CheckOnClick = True
        Me.view_webscroll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_webscroll.Name = "view_webscroll"
        Me.view_webscroll.Size = New System.Drawing.Size(195, 22)
        Me.view_webscroll.Text = "Webpage Scroll Bar"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackgroundImage = My.Resources.Resources.bar_small
        Me.ToolStripMenuItem6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(195, 22)
        '
        'view_script
        '
        Me.view_script.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_script.Checked = True
        Me.view_script.CheckOnClick = True
        Me.view_script.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_script.Name = "view_script"
        Me.view_script.Size = New System.Drawing.Size(195, 22)
        Me.view_script.Text = "Script Error Suppressed"
        '
        'view_contextmenu
        '
        Me.view_contextmenu.BackgroundImage = My.Resources.Resources.bar_small
        Me.view_contextmenu.Checked = True
        Me.view_contextmenu.CheckOnClick = True
        Me.view_contextmenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.view_contextmenu.Name = "view_contextmenu"
        Me.view_contextmenu.Size = New System.Drawing.Size(195, 22)
        Me.view_contextmenu.Text = "Context Menu"
        '
        'testmenu
        '
        Me.testmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.test_test, Me.test_testandsave})
        Me.testmenu.Name = "testmenu"
        Me.testmenu.Size = New System.Drawing.Size(211, 48)
        '
        'test_test
        '
        Me.test_test.BackgroundImage = My.Resources.Resources.bar_small
        Me.test_test.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.test_test.Name = "test_test"
        Me.test_test.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.test_test.Size = New System.Drawing.Size(210, 22)
        Me.test_test.Text = "Test"
        '
        'test_testandsave
        '
        Me.test_testandsave.BackgroundImage = My.Resources.Resources.bar_small
        Me.test_testandsave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.test_testandsave.Name = "test_testandsave"
        Me.test_testandsave.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.test_testandsave.Size = New System.Drawing.Size(210, 22)
        Me.test_testandsave.Text = "Test and Save"
        '
        'customizemenu
        '
        Me.customizemenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.customize_setting, Me.customize_credit, Me.customize_lr, Me.ToolStripMenuItem12, Me.customize_update, Me.customize_more})
        Me.customizemenu.Name = "customizemenu"
        Me.customizemenu.Size = New System.Drawing.Size(153, 136)
        '
        'customize_setting
        '
        Me.customize_setting.BackgroundImage = CType(resources.GetObject("customize_setting.BackgroundImage"), System.Drawing.Image)
        Me.customize_setting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.customize_setting.Name = "customize_setting"
        Me.customize_setting.Size = New System.Drawing.Size(152, 22)
        Me.customize_setting.Text = "Setting"
        '
        'customize_credit
        '
        Me.customize_credit.BackgroundImage = CType(resources.GetObject("customize_credit.BackgroundImage"), System.Drawing.Image)
        Me.customize_credit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.customize_credit.Name = "customize_credit"
        Me.customize_credit.Size = New System.Drawing.Size(152, 22)
        Me.customize_credit.Text = "Credit"
        '
        'customize_lr
        '
        Me.customize_lr.BackgroundImage = CType(resources.GetObject("customize_lr.BackgroundImage"), System.Drawing.Image)
        Me.customize_lr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.customize_lr.Name = "customize_lr"
        Me.customize_lr.Size = New System.Drawing.Size(152, 22)
        Me.customize_lr.Text = "Living Room"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackgroundImage = My.Resources.Resources.bar_small
        Me.ToolStripMenuItem12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(152, 22)
        '
        'customize_update
        '
        Me.customize_update.BackgroundImage = CType(resources.GetObject("customize_update.BackgroundImage"), System.Drawing.Image)
        Me.customize_update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.customize_update.Name = "customize_update"
        Me.customize_update.Size = New System.Drawing.Size(152, 22)
        Me.customize_update.Text = "Update"
        '
        'customize_more
        '
        Me.customize_more.BackgroundImage = My.Resources.Resources.bar_small
        Me.customize_more.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.customize_more.Name = "customize_more"
        Me.customize_more.Size = New System.Drawing.Size(152, 22)
        Me.customize_more.Text = "More Products"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bar_small
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(680, 441)
        Me.Controls.Add(Me.Resize_pic)
        Me.Controls.Add(Me.border)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mini Fast Web Editor 2.0"
        Me.border.ResumeLayout(False)
        Me.border.PerformLayout()
        Me.testbutt.ResumeLayout(False)
        Me.testbutt.PerformLayout()
        Me.viewbutt.ResumeLayout(False)
        Me.viewbutt.PerformLayout()
        Me.editbutt.ResumeLayout(False)
        Me.editbutt.PerformLayout()
        Me.customizebutt.ResumeLayout(False)
        Me.customizebutt.PerformLayout()
        Me.filebutt.ResumeLayout(False)
        Me.filebutt.PerformLayout()
        CType(Me.icon_pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.exitbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gplusbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bloggerbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fbbutt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Resize_pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.filemenu.ResumeLayout(False)
        Me.editmenu.ResumeLayout(False)
        Me.viewmenu.ResumeLayout(False)
        Me.testmenu.ResumeLayout(False)
        Me.customizemenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents Documentbox As System.Windows.Forms.TextBox
    Friend WithEvents border As System.Windows.Forms.Panel
    Friend WithEvents namelab As System.Windows.Forms.Label
    Friend WithEvents exitbutt As System.Windows.Forms.PictureBox
    Friend WithEvents titletext As System.Windows.Forms.Label
    Friend WithEvents titlelab As System.Windows.Forms.Label
    Friend WithEvents locationtext As System.Windows.Forms.Label
    Friend WithEvents loclab As System.Windows.Forms.Label
    Friend WithEvents Resize_pic As System.Windows.Forms.PictureBox
    Friend WithEvents mover As System.Windows.Forms.Timer
    Friend WithEvents Resize_time As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents inputer As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents minim As System.Windows.Forms.PictureBox
    Friend WithEvents maxim As System.Windows.Forms.PictureBox
    Friend WithEvents runner As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents morelink As System.Windows.Forms.LinkLabel
    Friend WithEvents livingroomlink As System.Windows.Forms.LinkLabel
    Friend WithEvents icon_pic As System.Windows.Forms.PictureBox
    Friend WithEvents filebutt As System.Windows.Forms.Panel
    Friend WithEvents filelab As System.Windows.Forms.Label
    Friend WithEvents customizebutt As System.Windows.Forms.Panel
    Friend WithEvents customizelab As System.Windows.Forms.Label
    Friend WithEvents editbutt As System.Windows.Forms.Panel
    Friend WithEvents editlab As System.Windows.Forms.Label
    Friend WithEvents viewbutt As System.Windows.Forms.Panel
    Friend WithEvents viewlab As System.Windows.Forms.Label
    Friend WithEvents testbutt As System.Windows.Forms.Panel
    Friend WithEvents testlab As System.Windows.Forms.Label
    Friend WithEvents filemenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents file_new As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents file_open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents file_save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents file_saveas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents file_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents editmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents edit_undo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents edit_cut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents edit_copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents edit_paste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents edit_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents edit_selectall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents viewmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TextboxAlignToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_L As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_R As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebpageZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_125 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_150 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_webscroll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_textboxscroll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents testmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents test_test As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents test_testandsave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents customizemenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents customize_setting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents customize_credit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents customize_update As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents customize_lr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents creditlink As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents customize_more As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxReadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_RtoL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_LtoR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_locationspot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_titlespot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_script As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_contextmenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents view_175 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gplusbutt As System.Windows.Forms.PictureBox
    Friend WithEvents bloggerbutt As System.Windows.Forms.PictureBox
    Friend WithEvents fbbutt As System.Windows.Forms.PictureBox
    Friend WithEvents settinglink As System.Windows.Forms.LinkLabel

End Class
