Namespace My.Resources

    ' The project's pictures and icons, read from the embedded Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TaldaTro.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property add() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("add"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property back() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("back"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Back_copy() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Back_copy"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CD_DVD() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CD_DVD"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Comicon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Comicon"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property copy() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("copy"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property cut() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("cut"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property delete() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("delete"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property deletePerm() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("deletePerm"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DocIcon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("DocIcon"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property DVD_Icon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("DVD_Icon"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Edit() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Edit"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Floppy_525_DiskDrive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Floppy_525_DiskDrive"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Floppy_Disk_Drive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Floppy_Disk_Drive"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Folder"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Folder2"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Folder_stuffed() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Folder_stuffed"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property forward() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("forward"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property go() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("go"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property GreenBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GreenBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hard_Drive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hard_Drive"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HardIcon() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("HardIcon"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Help() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Help"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property HelpBook2() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("HelpBook2"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property leftArrow() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("leftArrow"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MySample() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MySample"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OK() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("OK"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property paste() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("paste"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property pasteAfter() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("pasteAfter"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property PenDrive() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PenDrive"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RedBack() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RedBack"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("refresh"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property remove() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("remove"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Save() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Save"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property Search() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("Search"), Global.System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property UpFolder() As Global.System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("UpFolder"), Global.System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
