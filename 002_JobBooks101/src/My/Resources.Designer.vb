' The project's resource module (My.Resources): the images in My/Resources.resx, placeholders for missing art.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("JobBooks101.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _23_6_16x16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_23_6_16x16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("print"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
