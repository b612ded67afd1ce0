Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RenbeRio.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property UpperBanner() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("UpperBanner"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LowerBanner() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LowerBanner"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SplashBackground() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SplashBackground"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_pelvano_hq_software() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("a_pelvano_hq_software"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SplashHeader() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SplashHeader"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
