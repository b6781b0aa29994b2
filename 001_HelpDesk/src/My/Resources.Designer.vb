Namespace My.Resources

    ' The project's pictures and icons, read from the embedded Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Help_Desk.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property back() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("back"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Backcopy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Backcopy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forward() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("forward"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property refresh() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("refresh"), Global.System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
