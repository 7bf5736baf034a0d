Namespace My.Resources

    ''' <summary>
    ''' Typed access to My Project\Resources.resx, in the form Visual Basic generates for it. The art is
    ''' missing, so the image properties give Nothing.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("KeyWords.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _erase() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("erase"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tags() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tags"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paste() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("paste"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("save"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("open"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property undo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("undo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("copy"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property font() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("font"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete_double() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_double"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sortalphabeticdown_119940() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sortalphabeticdown_119940"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pluscircle_120226() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pluscircle_120226"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrow_arrows_back_direction_left_navigation_right_icon_123236() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_arrows_back_direction_left_navigation_right_icon_123236"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property arrow_arrows_back_direction_left_navigation_right_icon_123237() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_arrows_back_direction_left_navigation_right_icon_123237"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
