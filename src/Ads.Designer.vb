<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ads
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ads))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.adbar = New System.Windows.Forms.Panel()
        Me.adlab = New System.Windows.Forms.Label()
        Me.Waiter = New System.Windows.Forms.Timer(Me.components)
        Me.blink = New System.Windows.Forms.Timer(Me.components)
        Me.killer = New System.Windows.Forms.Timer(Me.components)
        Me.adbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(594, 385)
        Me.WebBrowser1.TabIndex = 12
        Me.WebBrowser1.Url = New System.Uri("http://adf.ly/ADFLY_LINK_ID", System.UriKind.Absolute)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'adbar
        '
        Me.adbar.BackColor = System.Drawing.Color.White
        Me.adbar.BackgroundImage = Global.MF_Web_Editor.My.Resources.Resources.bar_small
        Me.adbar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.adbar.Controls.Add(Me.adlab)
        Me.adbar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.adbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.adbar.Location = New System.Drawing.Point(0, 385)
        Me.adbar.Name = "adbar"
        Me.adbar.Size = New System.Drawing.Size(594, 38)
        Me.adbar.TabIndex = 11
        '
        'adlab
        '
        Me.adlab.AutoSize = True
        Me.adlab.BackColor = System.Drawing.Color.Transparent
        Me.adlab.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.adlab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.adlab.Location = New System.Drawing.Point(221, 7)
        Me.adlab.Name = "adlab"
        Me.adlab.Size = New System.Drawing.Size(141, 25)
        Me.adlab.TabIndex = 0
        Me.adlab.Text = "Skip Ad in (5)"
        '
        'Waiter
        '
        Me.Waiter.Interval = 1000
        '
        'blink
        '
        Me.blink.Interval = 500
        '
        'killer
        '
        Me.killer.Interval = 4000
        '
        'Ads
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 423)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.adbar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Ads"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Melrolin : Mini Fast Web Editor"
        Me.adbar.ResumeLayout(False)
        Me.adbar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents adbar As System.Windows.Forms.Panel
    Friend WithEvents adlab As System.Windows.Forms.Label
    Friend WithEvents Waiter As System.Windows.Forms.Timer
    Friend WithEvents blink As System.Windows.Forms.Timer
    Friend WithEvents killer As System.Windows.Forms.Timer
End Class
