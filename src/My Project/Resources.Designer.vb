'------------------------------------------------------------------------------
' Strongly typed access to the images in Resources.resx.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PrideNex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property battery() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("battery"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property battery_charging() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("battery_charging"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property connect() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("connect"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ledon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ledon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pbox() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pbox"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property warning() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("warning"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
