Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' The images and the new-page template of Resources.resx. The images are blank placeholders.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MF_Web_Editor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property bar_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bar_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bar_small_2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bar_small_2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property blogger24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blogger24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close1_click2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close1_click2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fb24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fb24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gplus24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Gplus24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property maxim() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("maxim"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property maxim_click() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("maxim_click"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mf_web_editor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mf_web_editor"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mf_web_editor24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mf_web_editor24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minim() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minim"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minim_click() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minim_click"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resize() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("resize"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TAD() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TAD"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thaiflag2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thaiflag2"), System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>
        ''' The page that New puts into an empty or new document.
        ''' </summary>
        Friend ReadOnly Property HTML_Start() As String
            Get
                Return ResourceManager.GetString("HTML_Start")
            End Get
        End Property
    End Module
End Namespace
