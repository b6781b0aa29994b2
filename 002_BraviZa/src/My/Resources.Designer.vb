Namespace My.Resources

    ' The project's pictures and icons, read from the embedded Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("BraviZa.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Back_copy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Back_copy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GreenBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GreenBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GreenTop() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GreenTop"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
