''' <summary>
''' Custom skins blend one tile of the placeholder sheet over the 38x38 placeholder template
''' (200, 120, 60). Every template pixel passes the dark test, so the piece shows 190/255 of the
''' tile colour over the template.
''' </summary>
Public Class CustomSkinTests

    ' Flat colours of two tiles of src/My/Resources/renvobex_skin_bf4.png.
    Private Shared ReadOnly Tile10 As Color = Color.FromArgb(255, 103, 217, 87)
    ''' <summary>
    ''' Asked for as New Point(2, 1), just as Tile10 is asked for as New Point(1, 0).
    ''' </summary>
    Private Shared ReadOnly Tile21 As Color = Color.FromArgb(255, 217, 87, 184)
    ''' <summary>
    ''' Every declared value is looped over, so a value added to the enum gets tested too.
    ''' </summary>
    Private Shared ReadOnly Orientations() As renvobex_Orientation = CType([Enum].GetValues(GetType(renvobex_Orientation)), renvobex_Orientation())
    Private Shared ReadOnly Corners() As renvobex_CornerOrientation = CType([Enum].GetValues(GetType(renvobex_CornerOrientation)), renvobex_CornerOrientation())

    ''' <summary>
    ''' Checks only the centre pixel. It must be opaque, and each channel must be within 2 of (tile
    ''' × 190 + template × 65) \ 255, where 65 = 255 − 190. For Tile21 that gives (212, 95, 152);
    ''' for red, (217 × 190 + 200 × 65) \ 255 = 54230 \ 255 = 212.
    ''' </summary>
    Private Shared Sub AssertBlend(tile As Color, piece As Bitmap)
        Dim c As Color = piece.GetPixel(piece.Width \ 2, piece.Height \ 2)
        Assert.Equal(255, c.A)
        Assert.InRange(c.R, (tile.R * 190 + 200 * 65) \ 255 - 2, (tile.R * 190 + 200 * 65) \ 255 + 2)
        Assert.InRange(c.G, (tile.G * 190 + 120 * 65) \ 255 - 2, (tile.G * 190 + 120 * 65) \ 255 + 2)
        Assert.InRange(c.B, (tile.B * 190 + 60 * 65) \ 255 - 2, (tile.B * 190 + 60 * 65) \ 255 + 2)
    End Sub

    <Fact>
    Public Sub GetSkinCustom_CopiesTheTileWithTrimmedEdges()
        Dim provider As New renvobex_SkinProvider(New Point(1, 0))
        Dim tile As Bitmap = provider.GetSkinCustom(New Point(1, 0))
        ' A tile is 168x42. Its last column and its first and last rows are transparent, while (0,
        ' 1) and (166, 40), just inside, carry the flat tile colour.
        Assert.Equal(New Size(168, 42), tile.Size)
        Assert.Equal(Tile10, tile.GetPixel(0, 1))
        Assert.Equal(Tile10, tile.GetPixel(166, 40))
        Assert.Equal(0, tile.GetPixel(167, 20).A)
        Assert.Equal(0, tile.GetPixel(80, 0).A)
        Assert.Equal(0, tile.GetPixel(80, 41).A)
        ' (84, 21) is the middle of the tile at (2, 1).
        Assert.Equal(Tile21, CType(provider.GetSkinCustom(New Point(2, 1)), Bitmap).GetPixel(84, 21))
    End Sub

    <Fact>
    Public Sub GetSkinCustom_PastTheSheetGivesNothingAndResizeGivesThatSize()
        Dim provider As New renvobex_SkinProvider(New Point(1, 0))
        ' Column 4 or row 4 is past the sheet and gives Nothing, while (3, 3) still gives an
        ' image.
        Assert.Null(provider.GetSkinCustom(New Point(4, 0)))
        Assert.Null(provider.GetSkinCustom(New Point(0, 4)))
        ' With a size the tile is scaled to it; 84x21 is half of 168x42.
        Assert.Equal(New Size(84, 21), provider.GetSkinCustom(New Point(3, 3), New Size(84, 21)).Size)
    End Sub

    <Fact>
    Public Sub CustomPieces_CarryTheTileColourForEveryOrientation()
        Dim provider As New renvobex_SkinProvider(New Point(2, 1))
        For Each corner In Corners
            AssertBlend(Tile21, provider.GetSkinCorner(corner))
        Next
        For Each orientation In Orientations
            AssertBlend(Tile21, provider.GetSkinMetal(orientation))
            AssertBlend(Tile21, provider.GetSkinArrow(orientation))
        Next
        ' MainLive metal is checked for three sides only, because Bottom has no piece and gives
        ' Nothing.
        For Each orientation In {renvobex_Orientation.Top, renvobex_Orientation.Right, renvobex_Orientation.Left}
            AssertBlend(Tile21, provider.GetSkin_MainLive_Metal(orientation))
        Next
        Assert.Null(provider.GetSkin_MainLive_Metal(renvobex_Orientation.Bottom))
    End Sub

    <Fact>
    Public Sub CustomPieces_ComeBackAtTheRequestedSize()
        Dim provider As New renvobex_SkinProvider(New Point(2, 1))
        Dim size As New Size(80, 20)
        ' Nothing as the position keeps the provider's tile, and every piece comes back at the
        ' size asked for.
        Assert.Equal(size, provider.GetSkinCorner(renvobex_CornerOrientation.TopRight, Nothing, size).Size)
        For Each orientation In Orientations
            Assert.Equal(size, provider.GetSkinMetal(orientation, Nothing, size).Size)
            Assert.Equal(size, provider.GetSkinArrow(orientation, Nothing, size).Size)
        Next
        For Each orientation In {renvobex_Orientation.Top, renvobex_Orientation.Right, renvobex_Orientation.Left}
            Dim live As Bitmap = provider.GetSkin_MainLive_Metal(orientation, Nothing, size)
            Assert.Equal(size, live.Size)
            ' Even after scaling to 80x20, the centre pixel keeps the blended colour.
            AssertBlend(Tile21, live)
        Next
    End Sub

    <Fact>
    Public Sub CustomPieces_PositionAndCornerSizeCarryOverToLaterCalls()
        Dim provider As New renvobex_SkinProvider(New Point(1, 0))
        ' A position passed to one call replaces the stored tile. The provider was built with (1,
        ' 0), yet the arrow asked for next without a position shows Tile21.
        AssertBlend(Tile21, provider.GetSkinMetal(renvobex_Orientation.Top, New Point(2, 1)))
        AssertBlend(Tile21, provider.GetSkinArrow(renvobex_Orientation.Left))
        provider.GetSkinCorner(renvobex_CornerOrientation.TopLeft, Nothing, New Size(50, 40))
        ' A corner size given once is kept, so a later corner asked for without a size still comes
        ' back 50x40.
        Assert.Equal(New Size(50, 40), provider.GetSkinCorner(renvobex_CornerOrientation.BottomRight).Size)
        ' A position past the sheet gives Nothing, even while a corner size is stored.
        Assert.Null(provider.GetSkinCorner(renvobex_CornerOrientation.BottomRight, New Point(0, 4)))
    End Sub

End Class
