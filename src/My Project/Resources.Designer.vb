Namespace My.Resources

    'The project's own images, each a blank placeholder in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("FensaRo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property mouse_and_input_w() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mouse_and_input_w", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property valider() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("valider", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sortir() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sortir", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property imprimer_ticket() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("imprimer_ticket", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property clavier() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("clavier", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
End Module
End Namespace
