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

        Friend ReadOnly Property _22() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_22"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _24() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_24"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _55() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_55"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property a_pelvano_hq_software() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("a_pelvano_hq_software"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property e3093a414ca003e28d3da3f1429096e5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("e3093a414ca003e28d3da3f1429096e5"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
