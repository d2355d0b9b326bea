Option Strict On
Option Explicit On


Namespace My.Resources

    'Strongly-typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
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

        Friend ReadOnly Property bg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bg"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scr1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scr1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scr2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scr2"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
