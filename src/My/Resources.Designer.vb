Option Strict On
Option Explicit On


Namespace My.Resources

    'The program's own pictures, read from Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PCComm.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property thumb_classic() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thumb_classic"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thumb_envi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thumb_envi"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
