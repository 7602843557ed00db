Namespace My.Resources
    ''' <summary>
    ''' The project's resources (Resources.resx).
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _7za() As Byte()
            Get
                Return CType(ResourceManager.GetObject("_7za"), Byte())
            End Get
        End Property

        Friend ReadOnly Property zipalign() As Byte()
            Get
                Return CType(ResourceManager.GetObject("zipalign"), Byte())
            End Get
        End Property

        Friend ReadOnly Property signapk() As Byte()
            Get
                Return CType(ResourceManager.GetObject("signapk"), Byte())
            End Get
        End Property

        Friend ReadOnly Property testkey() As Byte()
            Get
                Return CType(ResourceManager.GetObject("testkey"), Byte())
            End Get
        End Property

        Friend ReadOnly Property testkey_x509() As Byte()
            Get
                Return CType(ResourceManager.GetObject("testkey_x509"), Byte())
            End Get
        End Property

        Friend ReadOnly Property releasekey() As Byte()
            Get
                Return CType(ResourceManager.GetObject("releasekey"), Byte())
            End Get
        End Property

        Friend ReadOnly Property releasekey_x509() As Byte()
            Get
                Return CType(ResourceManager.GetObject("releasekey_x509"), Byte())
            End Get
        End Property

        Friend ReadOnly Property back() As Byte()
            Get
                Return CType(ResourceManager.GetObject("back"), Byte())
            End Get
        End Property

        Friend ReadOnly Property white() As Byte()
            Get
                Return CType(ResourceManager.GetObject("white"), Byte())
            End Get
        End Property

        Friend ReadOnly Property pro() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pro"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("reg"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pro2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pro2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property btn_check_buttonless_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("btn_check_buttonless_on"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property splash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("splash"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wheel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wheel"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wheel2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wheel2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wheel4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wheel4"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wheel5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wheel5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wheel6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wheel6"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wheel7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wheel7"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wheel8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wheel8"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _404r() As String
            Get
                Return ResourceManager.GetString("_404r")
            End Get
        End Property

        Friend ReadOnly Property indexhtm() As String
            Get
                Return ResourceManager.GetString("indexhtm")
            End Get
        End Property
    End Module
End Namespace
