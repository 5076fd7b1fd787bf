Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' My.Resources: the images of My/Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("MetadataEditor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property image0023() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("image0023"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NG3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NG3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OK3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OK3"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
