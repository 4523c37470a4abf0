Namespace My.Resources

    ''' <summary>
    ''' The images of the menus, buttons and pictures, read from My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property actualizar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("actualizar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property audio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("audio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property autor() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("autor"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ayuda1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ayuda1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flag1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flag1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flecha_roja() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flecha_roja"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flecha_verde() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flecha_verde"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property google_play() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("google_play"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property h_destacadas() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("h_destacadas"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property herramientas() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("herramientas"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property herramientas1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("herramientas1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icon_paypal() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_paypal"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property icono_inicio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icono_inicio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info_icon1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info_icon1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property information_balloon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("information_balloon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L_tpalentino() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L_tpalentino"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property libro() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("libro"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property load() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("load"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loading() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loading"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property next_green() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("next_green"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nuevo_sitio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nuevo_sitio"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nuevo_sitio1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nuevo_sitio1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pequeno() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pequeno"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property publish() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("publish"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property renneza() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("renneza"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property salida_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("salida_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property speed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("speed"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Windows_8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Windows_8"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
