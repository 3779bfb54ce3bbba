''' <summary>Showing, fitting and turning the bitmaps of the panorama samples.</summary>
Public Module ImageModule
    ''' <summary>Shows bmp whole in the picture box, scaled to fit; Nothing clears it.</summary>
    Public Sub ImgShowPicture(ByVal picture As PictureBox, ByVal bmp As Bitmap)
        picture.SizeMode = PictureBoxSizeMode.Zoom
        picture.Image = bmp
        picture.Refresh()
    End Sub

    ''' <summary>Draws src over all of dst, scaled to cover it and centred, so any overhang is cut evenly.</summary>
    Public Sub ImgAdjustSize(ByVal dst As Bitmap, ByVal src As Bitmap)
        Dim scale As Single = Math.Max(CSng(dst.Width / src.Width), CSng(dst.Height / src.Height))
        Dim w As Single = src.Width * scale, h As Single = src.Height * scale
        Using g As Graphics = Graphics.FromImage(dst)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(src, (dst.Width - w) / 2, (dst.Height - h) / 2, w, h)
        End Using
    End Sub

    Public Sub ImgRotete180deg(ByVal bmp As Bitmap)
        bmp.RotateFlip(RotateFlipType.Rotate180FlipNone)
    End Sub
End Module
