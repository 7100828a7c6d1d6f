<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.control = New System.Windows.Forms.TabControl
        Me.setting = New System.Windows.Forms.TabPage
        Me.defaultbutt = New System.Windows.Forms.Button
        Me.fontlab = New System.Windows.Forms.Label
        Me.fontbutt = New System.Windows.Forms.Button
        Me.textcolor = New System.Windows.Forms.PictureBox
        Me.textcolorbutt = New System.Windows.Forms.Button
        Me.textback = New System.Windows.Forms.PictureBox
        Me.textbackbutt = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.livingroom = New System.Windows.Forms.TabPage
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.credit = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.morebutt = New System.Windows.Forms.Button
        Me.fbbutt = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.visitbutt = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.textbackcol = New System.Windows.Forms.ColorDialog
        Me.textcol = New System.Windows.Forms.ColorDialog
        Me.fontbox = New System.Windows.Forms.FontDialog
        Me.control.SuspendLayout()
        Me.setting.SuspendLayout()
        CType(Me.textcolor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textback, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.livingroom.SuspendLayout()
        Me.credit.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'control
        '
        Me.control.Controls.Add(Me.setting)
        Me.control.Controls.Add(Me.livingroom)
        Me.control.Controls.Add(Me.credit)
        Me.control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.control.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.control.Location = New System.Drawing.Point(0, 0)
        Me.control.Name = "control"
        Me.control.SelectedIndex = 0
        Me.control.Size = New System.Drawing.Size(408, 326)
        Me.control.TabIndex = 35
        '
        'setting
        '
        Me.setting.BackgroundImage = My.Resources.Resources.bar_small
        Me.setting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.setting.Controls.Add(Me.defaultbutt)
        Me.setting.Controls.Add(Me.fontlab)
        Me.setting.Controls.Add(Me.fontbutt)
        Me.setting.Controls.Add(Me.textcolor)
        Me.setting.Controls.Add(Me.textcolorbutt)
        Me.setting.Controls.Add(Me.textback)
        Me.setting.Controls.Add(Me.textbackbutt)
        Me.setting.Controls.Add(Me.Label12)
        Me.setting.Controls.Add(Me.Label10)
        Me.setting.Controls.Add(Me.Label9)
        Me.setting.Location = New System.Drawing.Point(4, 25)
        Me.setting.Name = "setting"
        Me.setting.Size = New System.Drawing.Size(400, 297)
        Me.setting.TabIndex = 2
        Me.setting.Text = "Setting"
        Me.setting.UseVisualStyleBackColor = True
        '
        'defaultbutt
        '
        Me.defaultbutt.Location = New System.Drawing.Point(8, 259)
        Me.defaultbutt.Name = "defaultbutt"
        Me.defaultbutt.Size = New System.Drawing.Size(384, 30)
        Me.defaultbutt.TabIndex = 10
        Me.defaultbutt.Text = "Default"
        Me.defaultbutt.UseVisualStyleBackColor = True
        '
        'fontlab
        '
        Me.fontlab.AutoSize = True
        Me.fontlab.Location = New System.Drawing.Point(49, 213)
        Me.fontlab.Name = "fontlab"
        Me.fontlab.Size = New System.Drawing.Size(12, 16)
        Me.fontlab.TabIndex = 9
        Me.fontlab.Text = "-"
        '
        'fontbutt
        '
        Me.fontbutt.Location = New System.Drawing.Point(270, 199)
        Me.fontbutt.Name = "fontbutt"
        Me.fontbutt.Size = New System.Drawing.Size(122, 30)
        Me.fontbutt.TabIndex = 8
        Me.fontbutt.Text = "Change"
        Me.fontbutt.UseVisualStyleBackColor = True
        '
        'textcolor
        '
        Me.textcolor.Location = New System.Drawing.Point(89, 134)
        Me.textcolor.Name = "textcolor"
        Me.textcolor.Size = New System.Drawing.Size(175, 14)
        Me.textcolor.TabIndex = 7
        Me.textcolor.TabStop = False
        '
        'textcolorbutt
        '
        Me.textcolorbutt.Location = New System.Drawing.Point(270, 120)
        Me.textcolorbutt.Name = "textcolorbutt"
        Me.textcolorbutt.Size = New System.Drawing.Size(122, 30)
        Me.textcolorbutt.TabIndex = 6
        Me.textcolorbutt.Text = "Change"
        Me.textcolorbutt.UseVisualStyleBackColor = True
        '
        'textback
        '
        Me.textback.Location = New System.Drawing.Point(165, 47)
        Me.textback.Name = "textback"
        Me.textback.Size = New System.Drawing.Size(99, 14)
        Me.textback.TabIndex = 5
        Me.textback.TabStop = False
        '
        'textbackbutt
        '
        Me.textbackbutt.Location = New System.Drawing.Point(270, 33)
        Me.textbackbutt.Name = "textbackbutt"
        Me.textbackbutt.Size = New System.Drawing.Size(122, 30)
        Me.textbackbutt.TabIndex = 4
        Me.textbackbutt.Text = "Change"
        Me.textbackbutt.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 16)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Font :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 134)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Text Color :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Text Background Color :"
        '
        'livingroom
        '
        Me.livingroom.Controls.Add(Me.WebBrowser1)
        Me.livingroom.Location = New System.Drawing.Point(4, 25)
        Me.livingroom.Name = "livingroom"
        Me.livingroom.Padding = New System.Windows.Forms.Padding(3)
        Me.livingroom.Size = New System.Drawing.Size(400, 297)
        Me.livingroom.TabIndex = 1
        Me.livingroom.Text = "Living Room"
        Me.livingroom.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(-221, -170)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(659, 493)
        Me.WebBrowser1.TabIndex = 2
        Me.WebBrowser1.Url = New System.Uri("https://devstudio.example/community", System.UriKind.Absolute)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'credit
        '
        Me.credit.BackgroundImage = My.Resources.Resources.bar_small
        Me.credit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.credit.Controls.Add(Me.Label11)
        Me.credit.Controls.Add(Me.PictureBox3)
        Me.credit.Controls.Add(Me.PictureBox2)
        Me.credit.Controls.Add(Me.Label5)
        Me.credit.Controls.Add(Me.Label7)
        Me.credit.Controls.Add(Me.morebutt)
        Me.credit.Controls.Add(Me.fbbutt)
        Me.credit.Controls.Add(Me.Label4)
        Me.credit.Controls.Add(Me.Label3)
        Me.credit.Controls.Add(Me.Label2)
        Me.credit.Controls.Add(Me.Label6)
        Me.credit.Controls.Add(Me.visitbutt)
        Me.credit.Controls.Add(Me.Label8)
        Me.credit.Controls.Add(Me.PictureBox1)
        Me.credit.Controls.Add(Me.Label1)
        Me.credit.Location = New System.Drawing.Point(4, 25)
        Me.credit.Name = "credit"
        Me.credit.Padding = New System.Windows.Forms.Padding(3)
        Me.credit.Size = New System.Drawing.Size(400, 297)
        Me.credit.TabIndex = 0
        Me.credit.Text = "Credit"
        Me.credit.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(29, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 16)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Made in Thailand"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Image = My.Resources.Resources.thaiflag2
        Me.PictureBox3.Location = New System.Drawing.Point(8, 145)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(18, 12)
        Me.PictureBox3.TabIndex = 60
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.TAD
        Me.PictureBox2.Location = New System.Drawing.Point(302, 199)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(90, 90)
        Me.PictureBox2.TabIndex = 59
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(41, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 16)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Language"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(48, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 16)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "English"
        '
        'morebutt
        '
        Me.morebutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.morebutt.Location = New System.Drawing.Point(8, 255)
        Me.morebutt.Name = "morebutt"
        Me.morebutt.Size = New System.Drawing.Size(288, 29)
        Me.morebutt.TabIndex = 56
        Me.morebutt.Text = "More Product"
        Me.morebutt.UseVisualStyleBackColor = True
        '
        'fbbutt
        '
        Me.fbbutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.fbbutt.Location = New System.Drawing.Point(155, 220)
        Me.fbbutt.Name = "fbbutt"
        Me.fbbutt.Size = New System.Drawing.Size(141, 29)
        Me.fbbutt.TabIndex = 55
        Me.fbbutt.Text = "Facebook"
        Me.fbbutt.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(247, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Version"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(203, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 16)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Melrolin Development"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(244, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Producer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(247, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 16)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Product"
        '
        'visitbutt
        '
        Me.visitbutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.visitbutt.Location = New System.Drawing.Point(8, 220)
        Me.visitbutt.Name = "visitbutt"
        Me.visitbutt.Size = New System.Drawing.Size(141, 29)
        Me.visitbutt.TabIndex = 50
        Me.visitbutt.Text = "Homesite"
        Me.visitbutt.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(252, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "2.6.0.0"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.mf_web_editor
        Me.PictureBox1.Location = New System.Drawing.Point(8, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(215, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 16)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Mini Fast Web Editor"
        '
        'textbackcol
        '
        Me.textbackcol.FullOpen = True
        '
        'textcol
        '
        Me.textcol.FullOpen = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bar_small
        Me.ClientSize = New System.Drawing.Size(408, 326)
        Me.Controls.Add(Me.control)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customize"
        Me.control.ResumeLayout(False)
        Me.setting.ResumeLayout(False)
        Me.setting.PerformLayout()
        CType(Me.textcolor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textback, System.ComponentModel.ISupportInitialize).EndInit()
        Me.livingroom.ResumeLayout(False)
        Me.credit.ResumeLayout(False)
        Me.credit.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents control As System.Windows.Forms.TabControl
    Friend WithEvents credit As System.Windows.Forms.TabPage
    Friend WithEvents livingroom As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents morebutt As System.Windows.Forms.Button
    Friend WithEvents fbbutt As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents visitbutt As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents setting As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents textbackbutt As System.Windows.Forms.Button
    Friend WithEvents textback As System.Windows.Forms.PictureBox
    Friend WithEvents fontlab As System.Windows.Forms.Label
    Friend WithEvents fontbutt As System.Windows.Forms.Button
    Friend WithEvents textcolor As System.Windows.Forms.PictureBox
    Friend WithEvents textcolorbutt As System.Windows.Forms.Button
    Friend WithEvents textbackcol As System.Windows.Forms.ColorDialog
    Friend WithEvents textcol As System.Windows.Forms.ColorDialog
    Friend WithEvents fontbox As System.Windows.Forms.FontDialog
    Friend WithEvents defaultbutt As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
