''' <summary>
''' Scales an image to Width x Height. The input is left unchanged; a new image is returned.
''' </summary>
Public Class ResizeFilter
    Implements IFilter, IDisposable

    Public Property Width As Integer
    Public Property Height As Integer

    Public Function ExecuteFilter(ByVal inputImage As Image) As Image Implements IFilter.ExecuteFilter
        Dim outputImage As New Bitmap(Width, Height)
        Using g As Graphics = Graphics.FromImage(outputImage)
            g.DrawImage(inputImage, 0, 0, Width, Height)
        End Using
        Return outputImage
    End Function

    ''' <summary>
    ''' The filter holds nothing between calls, so there is nothing to release.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
