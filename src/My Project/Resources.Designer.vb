Namespace My.Resources

    'Strongly typed access to the images of Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Francais_lecteur_de_radio_Accueil.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property FRPHBackround() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHBackround"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton05() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton05"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton07() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton07"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton08() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton08"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButton10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButton10"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButtonINZ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButtonINZ"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButtonLeft() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButtonLeft"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButtonMIN() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButtonMIN"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPHButtonRight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPHButtonRight"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FRPINZ() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FRPINZ"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
