''' <summary>
''' Turns the hue of every pixel by Hue degrees and keeps its saturation, lightness and alpha, so a
''' Hue of 0 gives back the same colours. The input is left unchanged; a new image is returned.
''' </summary>
Public Class HSLFilter
    Implements IFilter, IDisposable

    Public Property Hue As Integer

    Public Function ExecuteFilter(ByVal inputImage As Image) As Image Implements IFilter.ExecuteFilter
        ' Pixels are read from the input itself where it is a Bitmap: drawing it into a copy first
        ' would round the colours of semi-transparent pixels.
        Dim source As Bitmap = If(TryCast(inputImage, Bitmap), New Bitmap(inputImage))
        Dim outputImage As New Bitmap(source.Width, source.Height)
        For x As Integer = 0 To source.Width - 1
            For y As Integer = 0 To source.Height - 1
                Dim c As Color = source.GetPixel(x, y)
                outputImage.SetPixel(x, y, FromHSL(c.A, c.GetHue() + Hue, c.GetSaturation(), c.GetBrightness()))
            Next
        Next
        Return outputImage
    End Function

    ''' <summary>
    ''' HSL to RGB: hue in degrees (any value, taken modulo 360), saturation and lightness from 0 to 1.
    ''' </summary>
    Private Shared Function FromHSL(alpha As Integer, hue As Double, saturation As Double, lightness As Double) As Color
        hue = ((hue Mod 360) + 360) Mod 360
        Dim chroma As Double = (1 - Math.Abs(2 * lightness - 1)) * saturation
        Dim second As Double = chroma * (1 - Math.Abs((hue / 60) Mod 2 - 1))
        Dim r, g, b As Double
        Select Case Math.Floor(hue / 60)
            Case 0 : r = chroma : g = second
            Case 1 : r = second : g = chroma
            Case 2 : g = chroma : b = second
            Case 3 : g = second : b = chroma
            Case 4 : r = second : b = chroma
            Case Else : r = chroma : b = second
        End Select
        Dim m As Double = lightness - chroma / 2
        Return Color.FromArgb(alpha, CInt((r + m) * 255), CInt((g + m) * 255), CInt((b + m) * 255))
    End Function

    ''' <summary>
    ''' The filter holds nothing between calls, so there is nothing to release.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
