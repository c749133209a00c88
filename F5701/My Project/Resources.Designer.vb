Option Strict On
Option Explicit On

Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the images in My Project/Resources.resx.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("F5701.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property F5701_Block_Diagram() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("F5701_Block_Diagram"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IMG_3803() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IMG_3803"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IMG_3804() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IMG_3804"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
