''' <summary>
''' Greyscale copies of images, used for disabled game covers.
''' </summary>
Public Class BlackWhiteFilter

    ''' <summary>
    ''' Returns a grey copy of the image: each pixel takes its luminance (0.3 R + 0.59 G + 0.11 B)
    ''' on all three channels and keeps its alpha. The input is left unchanged.
    ''' </summary>
    Public Function MakeGrayscale(ByVal original As Image) As Image
        ' As in HSLFilter, a Bitmap is read directly so that semi-transparent colours are not rounded.
        Dim source As Bitmap = If(TryCast(original, Bitmap), New Bitmap(original))
        Dim outputImage As New Bitmap(source.Width, source.Height)
        For x As Integer = 0 To source.Width - 1
            For y As Integer = 0 To source.Height - 1
                Dim c As Color = source.GetPixel(x, y)
                Dim grey As Integer = CInt(c.R * 0.3 + c.G * 0.59 + c.B * 0.11)
                outputImage.SetPixel(x, y, Color.FromArgb(c.A, grey, grey, grey))
            Next
        Next
        Return outputImage
    End Function
End Class
