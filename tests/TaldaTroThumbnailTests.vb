Imports Xunit

''' <summary>
''' Picture thumbnails on TaldaTro's real main window, in a process of its own (see
''' TaldaTroAppearanceTests).
''' </summary>
Public Class TaldaTroThumbnailTests
    Inherits TaldaTroWindow

    ''' <summary>
    ''' The constructor's prepare action writes a 100 by 50 PNG into the test folder after "a.txt"
    ''' is made but before the window starts, so the picture is already there when the first listing
    ''' is built.
    ''' </summary>
    Public Sub New()
        MyBase.New(Sub(folder)
                       Using bitmap As New Bitmap(100, 50)
                           bitmap.Save(IO.Path.Combine(folder, "wide.png"), Imaging.ImageFormat.Png)
                       End Using
                   End Sub, "a.txt")
    End Sub

    <Fact>
    Public Sub LoadThumbnailsShowsPicturesScaledIntoTheThumbnailSize()
        Program.OnUI(window, Sub() window.chkThumb.Checked = True)
        Dim size = TaldaTro.My.Settings.ThumbSize
        Dim picture As Button = Nothing
        ' Polls up to 50 times, 100 ms apart, until the tile image reaches the expected width. The
        ' asserts after the loop run either way.
        For i As Integer = 1 To 50
            Threading.Thread.Sleep(100)
            Program.OnUI(window, Sub() picture = window.PanelFolder.Controls.Cast(Of Button).First(Function(b) b.Text = "wide.png"))
            If picture.Image.Width = size.Width - 10 Then Exit For
        Next
        Assert.Equal(size, picture.Size)
        ' Example: a ThumbSize width of 120 gives an image 110 wide and 50 * 100 \ 100 = 50 high.
        Assert.Equal(New Size(size.Width - 10, 50 * (size.Width - 20) \ 100), picture.Image.Size)
    End Sub
End Class
