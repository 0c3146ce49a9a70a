Option Strict On
Option Explicit On


Namespace My.Resources

    'Strongly typed access to the pictures of My/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("NightScr.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _59ef0468_223e_4787_817b_555b1ef29a5a() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("59ef0468-223e-4787-817b-555b1ef29a5a"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rtee() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rtee"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stars() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("stars"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
