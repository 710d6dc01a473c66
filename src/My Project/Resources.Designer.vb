Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Auto_Shop_Invoicer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _1001_cancel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1001_cancel", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1005_exit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1005_exit", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background5() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background5", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property background_small2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("background_small2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property document2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("document2", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property email() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("email", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property find() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("find", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ok", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property process() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("process", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
