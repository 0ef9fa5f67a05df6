''' <summary>
''' Hands out the interface's skin images. The mode is fixed by the constructor. Subscription mode
''' picks a prebuilt resource for each renvobex_Skin_Subscription value. Custom mode (the Point
''' constructor) builds corners, metal strips, arrows and live frames by blending one tile of the
''' renvobex_skin_bf4 sheet over a template image. Nearly every method catches all exceptions and returns
''' Nothing, so callers must check the result. An optional Integer hue of 0, and an optional Size or
''' Point left at (0,0), compare equal to Nothing. So hue 0 means "no tint" and a zero size or
''' position means "not given".
''' </summary>
Public Class renvobex_SkinProvider
    Implements IDisposable

#Region "DEFINE"

#Region "Variables"
    ''' <summary>
    ''' Holds either a renvobex_Skin_Subscription value or, after the Point constructor, the same Point
    ''' that goes into skinPosition. It is an Object, so Select Case on it is decided at run time,
    ''' and a Point never selects any of the subscription cases.
    ''' </summary>
    Private selected_skin As Object
    ''' <summary>
    ''' Decides which branch GetSkinCorner, GetSkinMetal, GetSkinArrow and GetSkin_MainLive_Metal
    ''' take. It starts as subscription, so the parameterless constructor also gives subscription
    ''' behaviour while selected_skin is still Nothing. The Point constructor is the one place that
    ''' sets it to custom, and no method in this class changes it afterwards.
    ''' </summary>
    Private type_skin As renvobex_Type_Skin = renvobex_Type_Skin.subscription
    ''' <summary>
    ''' Tile position shared by the four custom-mode builders named above. Each of them replaces it
    ''' when given a position other than (0,0) and then reads from it, so a position given to one
    ''' call carries over to later calls of the others. For example, GetSkinMetal(Top, New Point(3,
    ''' 1)) followed by GetSkinArrow(Left) with no position builds the arrow from tile (3, 1) too.
    ''' GetSkinCustom neither reads nor writes it.
    ''' </summary>
    Private skinPosition As Point = New Point(0, 0)
    ''' <summary>
    ''' Size each 168x42 tile is stretched to before blending, through the New Bitmap(image, width,
    ''' height) constructor. The width stays 168 but the height grows from 42 to 62, so the tile is
    ''' drawn taller. After a quarter turn it becomes 62 wide and 168 tall, and the offset
    ''' arithmetic in the corner, metal and arrow builders works against these sizes.
    ''' </summary>
    Private renvobex_skin_size_merge As Size = New Size(168, 62)
    ''' <summary>
    ''' Size of one tile in renvobex_skin_bf4. Tile (X, Y) starts at pixel (X * 168, Y * 42).
    ''' </summary>
    Private renvobex_skin_size As Size = New Size(168, 42)
    ''' <summary>
    ''' Output size of every corner from GetSkinCorner. It is a field, not a constant: GetSkinCorner
    ''' replaces it whenever it gets a non-empty _resize. So one call with (50, 50) makes every
    ''' later corner from this instance 50x50, even when no size is passed.
    ''' </summary>
    Private renvobex_corner_size As Size = New Size(38, 38)
    Private renvobex_metal_size As Size = New Size(141, 37)
    Private renvobex_highlight_size As Size = New Size(137, 42)

    ' Tolerance setting (make sure to set them as greater/lesser equal inside the comparison algorithm)
    Private BlackTollerance As Object = 35
    ''' <summary>
    ''' Both tolerances are declared As Object, so the channel comparisons that use them bind late
    ''' at run time. A channel must reach WhiteTollerance, or be strictly greater than
    ''' BlackTollerance, to pass; a channel equal to 35 counts as dark.
    ''' </summary>
    Private WhiteTollerance As Object = 255

    Private renvobex_arrow_size As Size = New Size(43, 43)

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Leaves type_skin at subscription and selected_skin at Nothing. Methods that take their skin
    ''' or image from parameters, such as GetSkinImage(renvobex_Skin_Subscription), GetBackGround or
    ''' the login logos, behave the same as with the other constructors. The methods that switch on
    ''' selected_skin have no skin set to match against.
    ''' </summary>
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Boxes the enum value into selected_skin, with no range check. The metal, arrow, logo and
    ''' live lookups that switch on selected_skin list only Wood, Metal, Silver, Gold and GoldOld.
    ''' So choosing Custom through this constructor makes GetSkinMetal, GetSkinArrow, GetLogo's skin
    ''' logos and GetSkin_MainLive_Metal return Nothing. The background, title and shadow getters
    ''' take their own parameter and do have a Custom resource.
    ''' </summary>
    Public Sub New(_renvobex_skin As renvobex_Skin_Subscription)
        Try
            selected_skin = _renvobex_skin
            type_skin = renvobex_Type_Skin.subscription
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Custom mode: the point is the tile's column and row in renvobex_skin_bf4, stored both as
    ''' selected_skin and as the starting skinPosition.
    ''' </summary>
    Public Sub New(_renvobex_skin As Point)
        Try
            selected_skin = _renvobex_skin
            type_skin = renvobex_Type_Skin.custom
            ' skinPosition begins at the constructor's point, so a builder called without a
            ' position uses this tile. This is also how tile (0,0) can be in effect: it is the
            ' starting value here or by default. A later builder call that passes (0,0) keeps
            ' whatever position is already stored.
            skinPosition = _renvobex_skin
        Catch ex As Exception
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Copies one 168x42 tile out of the renvobex_skin_bf4 sheet. The position is in tile units, not
    ''' pixels: position (2, 1) reads from pixel (336, 42). A position past the sheet edge makes
    ''' GetPixel throw and this returns Nothing. The callers then pass Nothing into New Bitmap,
    ''' which fails as well, so they also return Nothing.
    ''' </summary>
    Private Function GetSkinImage(_skinPosition As Point) As Image
        Try
            ' Reads the whole tile sheet; one tile-sized region of it is copied out below.
            Dim baseImage As Bitmap = My.Resources.renvobex_skin_bf4
            ' A new 168x42 ARGB bitmap starts fully transparent, so every pixel the loops do not
            ' write stays transparent in the returned tile.
            Dim baseImage_Copy As New Bitmap(renvobex_skin_size.Width, renvobex_skin_size.Height)

            ' Pixel origin of the tile: column times 168 and row times 42. Position (1, 3) gives
            ' origin (168, 126). A negative column or row gives a negative origin, so the first
            ' GetPixel call throws and Nothing is returned.
            Dim x_ As Integer = (_skinPosition.X * renvobex_skin_size.Width)
            Dim y_ As Integer = (_skinPosition.Y * renvobex_skin_size.Height)


            ' x runs from 0 to 166 and y from 1 to 40. Column 167 and rows 0 and 41 of the copy
            ' are never written and stay transparent, so the returned tile has a one-pixel
            ' transparent edge on its right, top and bottom sides.
            For x As Integer = 0 To baseImage_Copy.Width - 2
                For y As Integer = 1 To baseImage_Copy.Height - 2
                    Dim c As New Color()
                    c = baseImage.GetPixel(x + x_, y + y_)

                    ' Only pixels with some opacity are copied, and they keep their own alpha. A
                    ' fully transparent source pixel is skipped, which leaves the same transparent
                    ' value the copy already holds.
                    If c.A > 0 Then
                        baseImage_Copy.SetPixel(x, y, Color.FromArgb(c.A, c.R, c.G, c.B))
                    End If

                Next
            Next

            baseImage.Dispose()
            Return baseImage_Copy
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Public counterpart of the private tile copy, with an optional scale step. It reads the sheet
    ''' with the same arithmetic and leaves the same one-pixel transparent edge. It takes the
    ''' position as given and leaves skinPosition untouched, so showing a tile here does not change
    ''' which tile the custom builders use. An out-of-range position makes it return Nothing.
    ''' </summary>
    Public Function GetSkinCustom(_skinPosition As Point, Optional _resize As Size = Nothing) As Image
        Try
            Dim baseImage As Bitmap = My.Resources.renvobex_skin_bf4
            Dim baseImage_Copy As New Bitmap(renvobex_skin_size.Width, renvobex_skin_size.Height)

            Dim x_ As Integer = (_skinPosition.X * renvobex_skin_size.Width)
            Dim y_ As Integer = (_skinPosition.Y * renvobex_skin_size.Height)


            For x As Integer = 0 To baseImage_Copy.Width - 2
                For y As Integer = 1 To baseImage_Copy.Height - 2
                    Dim c As New Color()
                    c = baseImage.GetPixel(x + x_, y + y_)

                    If c.A > 0 Then
                        baseImage_Copy.SetPixel(x, y, Color.FromArgb(c.A, c.R, c.G, c.B))
                    End If

                Next
            Next

            ' The scale step runs on the 168x42 crop; for example, _resize (84, 21) asks the
            ' filter for a half-size tile. A size with just one zero side, such as (0, 21), does
            ' not equal (0,0) and so still reaches the filter.
            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                baseImage_Copy = filter.ExecuteFilter(baseImage_Copy)
                filter.Dispose()
            End If

            baseImage.Dispose()
            Return baseImage_Copy
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#Region "Background (Shadow & ShadowColor)"
    ''' <summary>
    ''' Subscription background, chosen by the parameter rather than by selected_skin or type_skin,
    ''' so it works on an instance built with any constructor. Unlike the corner, metal, arrow and
    ''' logo lookups, this mapping has a Custom entry. A value outside the six listed falls to Case
    ''' Else and gives Nothing.
    ''' </summary>
    Public Function GetSkinImage(_renvobex_skin As renvobex_Skin_Subscription) As Image
        Try
            Select Case _renvobex_skin

                Case renvobex_Skin_Subscription.Wood
                    Return My.Resources.renvobex_skin_wood
                Case renvobex_Skin_Subscription.Metal
                    Return My.Resources.renvobex_skin_metal
                Case renvobex_Skin_Subscription.Silver
                    Return My.Resources.renvobex_skin_silver
                Case renvobex_Skin_Subscription.Gold
                    Return My.Resources.renvobex_skin_gold
                Case renvobex_Skin_Subscription.GoldOld
                    Return My.Resources.renvobex_skin_oldgold
                Case renvobex_Skin_Subscription.Custom
                    Return My.Resources.renvobex_skin_custom
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same six-way mapping as GetSkinImage, returning the shadow variant; it also ignores the
    ''' instance's own skin and mode.
    ''' </summary>
    Public Function GetSkinImageShadow(_renvobex_skin As renvobex_Skin_Subscription) As Image
        Try
            Select Case _renvobex_skin

                Case renvobex_Skin_Subscription.Wood
                    Return My.Resources.renvobex_skin_wood_shadow
                Case renvobex_Skin_Subscription.Metal
                    Return My.Resources.renvobex_skin_metal_shadow
                Case renvobex_Skin_Subscription.Silver
                    Return My.Resources.renvobex_skin_silver_shadow
                Case renvobex_Skin_Subscription.Gold
                    Return My.Resources.renvobex_skin_gold_shadow
                Case renvobex_Skin_Subscription.GoldOld
                    Return My.Resources.renvobex_skin_oldgold_shadow
                Case renvobex_Skin_Subscription.Custom
                    Return My.Resources.renvobex_skin_custom_shadow
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Coloured background shadow: the resource is picked from the parameter, then tinted. There is
    ''' no Case Else, so an unlisted value leaves returnimage as Nothing. With hue 0 that Nothing is
    ''' returned straight away; with any other hue it is handed to HSLFilter.
    ''' </summary>
    Public Function GetSkinImageShadowColor(_renvobex_skin As renvobex_Skin_Subscription, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _renvobex_skin

                Case renvobex_Skin_Subscription.Wood
                    returnimage = My.Resources.renvobex_skin_wood_shadowcolor
                Case renvobex_Skin_Subscription.Metal
                    returnimage = My.Resources.renvobex_skin_metal_shadowcolor
                Case renvobex_Skin_Subscription.Silver
                    returnimage = My.Resources.renvobex_skin_silver_shadowcolor
                Case renvobex_Skin_Subscription.Gold
                    returnimage = My.Resources.renvobex_skin_gold_shadowcolor
                Case renvobex_Skin_Subscription.GoldOld
                    returnimage = My.Resources.renvobex_skin_oldgold_shadowcolor
                Case renvobex_Skin_Subscription.Custom
                    returnimage = My.Resources.renvobex_skin_custom_shadowcolor
            End Select

            ' Any hue other than 0 is passed to the filter as given, negative values included: -30
            ' is filtered just as 30 is. No range is enforced here.
            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region


#Region "Title (Shadow & ShadowColor)"

    ''' <summary>
    ''' Title strip for the given skin. It uses the same six values and Case Else as the background
    ''' getter and does not depend on the instance's mode.
    ''' </summary>
    Public Function GetSkinTitle(_renvobex_skin As renvobex_Skin_Subscription) As Image
        Try
            Select Case _renvobex_skin

                Case renvobex_Skin_Subscription.Wood
                    Return My.Resources.renvobex_skin_title_wood
                Case renvobex_Skin_Subscription.Metal
                    Return My.Resources.renvobex_skin_title_metal
                Case renvobex_Skin_Subscription.Silver
                    Return My.Resources.renvobex_skin_title_silver
                Case renvobex_Skin_Subscription.Gold
                    Return My.Resources.renvobex_skin_title_gold
                Case renvobex_Skin_Subscription.GoldOld
                    Return My.Resources.renvobex_skin_title_oldgold
                Case renvobex_Skin_Subscription.Custom
                    Return My.Resources.renvobex_skin_title_custom
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Title shadow, with the same mapping as GetSkinTitle.
    ''' </summary>
    Public Function GetSkinTitleShadow(_renvobex_skin As renvobex_Skin_Subscription) As Image
        Try
            Select Case _renvobex_skin

                Case renvobex_Skin_Subscription.Wood
                    Return My.Resources.renvobex_skin_title_wood_shadow
                Case renvobex_Skin_Subscription.Metal
                    Return My.Resources.renvobex_skin_title_metal_shadow
                Case renvobex_Skin_Subscription.Silver
                    Return My.Resources.renvobex_skin_title_silver_shadow
                Case renvobex_Skin_Subscription.Gold
                    Return My.Resources.renvobex_skin_title_gold_shadow
                Case renvobex_Skin_Subscription.GoldOld
                    Return My.Resources.renvobex_skin_title_oldgold_shadow
                Case renvobex_Skin_Subscription.Custom
                    Return My.Resources.renvobex_skin_title_custom_shadow
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Tinted title shadow. As in GetSkinImageShadowColor, an unlisted skin leaves the image as
    ''' Nothing before the optional filter step.
    ''' </summary>
    Public Function GetSkinTitleShadowColor(_renvobex_skin As renvobex_Skin_Subscription, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _renvobex_skin

                Case renvobex_Skin_Subscription.Wood
                    returnimage = My.Resources.renvobex_skin_title_wood_shadowcolor
                Case renvobex_Skin_Subscription.Metal
                    returnimage = My.Resources.renvobex_skin_title_metal_shadowcolor
                Case renvobex_Skin_Subscription.Silver
                    returnimage = My.Resources.renvobex_skin_title_silver_shadowcolor
                Case renvobex_Skin_Subscription.Gold
                    returnimage = My.Resources.renvobex_skin_title_gold_shadowcolor
                Case renvobex_Skin_Subscription.GoldOld
                    returnimage = My.Resources.renvobex_skin_title_oldgold_shadowcolor
                Case renvobex_Skin_Subscription.Custom
                    returnimage = My.Resources.renvobex_skin_title_custom_shadowcolor
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region


#Region "Corner ShadowColor & Corner"

    ''' <summary>
    ''' One shared corner shadow for every skin, turned to the requested side and then optionally
    ''' tinted and scaled. Top mirrors it vertically, Bottom turns it 180 degrees and Right mirrors
    ''' it horizontally; Left, or any value not listed, returns it as stored. The tint runs before
    ''' the scale, so the filter sees the unscaled pixels.
    ''' </summary>
    Public Function GetCornerShadow(_orientation As renvobex_Orientation, Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_corner_shadow
            Select Case _orientation
                Case renvobex_Orientation.Top
                    ' RotateFlip changes the Image object in place and returns nothing, so the
                    ' orientation is applied to returnimage first. The filter results are then
                    ' assigned back to returnimage.
                    returnimage.RotateFlip(RotateFlipType.RotateNoneFlipY)
                Case renvobex_Orientation.Bottom
                    returnimage.RotateFlip(RotateFlipType.Rotate180FlipNone)
                Case renvobex_Orientation.Right
                    returnimage.RotateFlip(RotateFlipType.RotateNoneFlipX)
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            ' The scale comes last and is skipped for (0,0). Unlike GetSkinCorner, this method
            ' remembers no size between calls.
            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Corner piece. Subscription mode takes the skin's own corner resource and mirrors it. Custom
    ''' mode tints the metal corner template with a region of the selected tile. Both paths end in
    ''' the same resize to renvobex_corner_size, which is 38x38 unless an earlier call changed it.
    ''' </summary>
    Public Function GetSkinCorner(_orientation As renvobex_CornerOrientation, Optional _skinPosition As Point = Nothing, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = Nothing
            ' In subscription mode the corner is a prebuilt resource for the stored skin, listed
            ' for five skins. Custom has no corner entry here.
            Select Case type_skin
                Case renvobex_Type_Skin.subscription
                    Select Case selected_skin
                        Case renvobex_Skin_Subscription.Wood
                            returnimage = My.Resources.renvobex_skin_common_corner_wood
                        Case renvobex_Skin_Subscription.Metal
                            returnimage = My.Resources.renvobex_skin_common_corner_metal
                        Case renvobex_Skin_Subscription.Silver
                            returnimage = My.Resources.renvobex_skin_common_corner_silver
                        Case renvobex_Skin_Subscription.Gold
                            returnimage = My.Resources.renvobex_skin_common_corner_gold
                        Case renvobex_Skin_Subscription.GoldOld
                            returnimage = My.Resources.renvobex_skin_common_corner_goldold
                    End Select

                    ' TopLeft mirrors the resource vertically, TopRight turns it 180 degrees and
                    ' BottomRight mirrors it horizontally; BottomLeft uses it as stored. If no
                    ' skin matched above, returnimage is Nothing and RotateFlip throws for the
                    ' three transformed corners, so the method returns Nothing.
                    Select Case _orientation
                        Case renvobex_CornerOrientation.TopLeft
                            returnimage.RotateFlip(RotateFlipType.RotateNoneFlipY)
                        Case renvobex_CornerOrientation.TopRight
                            returnimage.RotateFlip(RotateFlipType.Rotate180FlipNone)
                        Case renvobex_CornerOrientation.BottomRight
                            returnimage.RotateFlip(RotateFlipType.RotateNoneFlipX)
                    End Select

                Case renvobex_Type_Skin.custom
                    ' A (0,0) argument keeps the stored position; any other point replaces it for
                    ' this call and for later custom calls.
                    If _skinPosition <> Nothing Then
                        skinPosition = _skinPosition
                    End If
                    ' This Bitmap constructor stretches the 168x42 tile to 168x62 before anything
                    ' is read from it, so all offsets below are in the stretched tile's pixels.
                    Dim skin_custom As Bitmap = New Bitmap(GetSkinImage(skinPosition), renvobex_skin_size_merge.Width, renvobex_skin_size_merge.Height)
                    ' The metal skin's corner art is the template for every custom tile. Its light
                    ' and dark pixels decide how strongly the tile colour shows through.
                    Dim corner_image As Bitmap = My.Resources.renvobex_skin_common_corner_metal
                    Dim offset_x As Integer = 0
                    Dim offset_y As Integer = 0

                    Select Case _orientation
                        ' TopLeft: the tile is given a quarter turn to 62 wide by 168 tall, and
                        ' the template is mirrored vertically. The template is centred across the
                        ' tile and starts half its own height down. For a 38x38 template that
                        ' gives offset_x = (62 - 38) \ 2 = 12 and offset_y = 38 \ 2 = 19.
                        Case renvobex_CornerOrientation.TopLeft
                            skin_custom.RotateFlip(RotateFlipType.Rotate90FlipNone)
                            corner_image.RotateFlip(RotateFlipType.RotateNoneFlipY)
                            offset_x = (skin_custom.Width - corner_image.Width) \ 2
                            offset_y = corner_image.Height \ 2
                        ' TopRight: the tile gets the same quarter turn and the template is turned
                        ' 180 degrees. The template is read from the tile's left edge and centred
                        ' along its 168-pixel height, so a 38-pixel template would start at y =
                        ' (168 - 38) \ 2 = 65.
                        Case renvobex_CornerOrientation.TopRight
                            skin_custom.RotateFlip(RotateFlipType.Rotate90FlipNone)
                            corner_image.RotateFlip(RotateFlipType.Rotate180FlipNone)
                            offset_x = 0
                            offset_y = (skin_custom.Height - corner_image.Height) \ 2
                        ' BottomLeft keeps both images as they are. The 168x62 tile is read from
                        ' its top row, centred across the width, which for a 38-pixel template is
                        ' x = (168 - 38) \ 2 = 65.
                        Case renvobex_CornerOrientation.BottomLeft
                            offset_x = (skin_custom.Width - corner_image.Width) \ 2
                            offset_y = 0
                        ' BottomRight mirrors the template horizontally and reads from the right
                        ' half of the unturned tile. It starts at x = 168 \ 2 = 84 and sits flush
                        ' with the bottom, at y = 62 minus the template height. For any template
                        ' size, x + offset_x and y + offset_y must stay inside the tile, or
                        ' GetPixel throws and the corner comes back as Nothing.
                        Case renvobex_CornerOrientation.BottomRight
                            corner_image.RotateFlip(RotateFlipType.RotateNoneFlipX)
                            offset_x = skin_custom.Width \ 2
                            offset_y = skin_custom.Height - corner_image.Height
                    End Select

                    ' outputCover has the tile's size, but the loop writes only inside the
                    ' template's area. Drawing it at (0,0) onto the template-sized outputColor
                    ' clips the unused part. The other two bitmaps match the template's size.
                    Dim outputCover As New Bitmap(skin_custom.Width, skin_custom.Height)
                    Dim outputCoverDark As New Bitmap(corner_image.Width, corner_image.Height)
                    Dim outputColor As New Bitmap(corner_image.Width, corner_image.Height)
                    Dim g As Graphics = Graphics.FromImage(outputColor)

                    g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                    g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

                    ' Three-tone blend, the heart of every custom piece. Each visible template
                    ' pixel is copied opaque into outputCoverDark. The tile colour at the matching
                    ' spot goes into outputCover with an alpha set by how bright the template
                    ' pixel is: 140 when all three channels are at WhiteTollerance (255), 190 when
                    ' all three are above BlackTollerance (35), and 60 otherwise. For example, a
                    ' template pixel (200, 180, 40) passes the 35 test on every channel and takes
                    ' 190/255, about 75%, of the tile colour. A pixel (30, 200, 200) fails on R
                    ' and takes only 60/255, about 24%. Template pixels with alpha 0 stay
                    ' transparent in both layers and so in the result.
                    For x As Integer = 0 To corner_image.Width - 1
                        For y As Integer = 0 To corner_image.Height - 1
                            Dim c_template As New Color
                            Dim c_tile As New Color

                            c_template = corner_image.GetPixel(x, y)
                            c_tile = skin_custom.GetPixel(x + offset_x, y + offset_y)

                            If c_template.A > 0 Then
                                ' The checks run from brightest to darkest. A pixel at 255 on all
                                ' channels would also pass the greater-than-35 test, so the order
                                ' is what gives it 140 rather than 190. The code uses And, not
                                ' AndAlso, so all three channel comparisons are evaluated each
                                ' time.
                                If (c_template.R >= WhiteTollerance) And (c_template.G >= WhiteTollerance) And (c_template.B >= WhiteTollerance) Then
                                    outputCover.SetPixel(x, y, Color.FromArgb(140, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                ElseIf (c_template.R > BlackTollerance) And (c_template.G > BlackTollerance) And (c_template.B > BlackTollerance) Then
                                    outputCover.SetPixel(x, y, Color.FromArgb(190, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                Else
                                    outputCover.SetPixel(x, y, Color.FromArgb(60, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                End If
                            End If
                        Next
                    Next
                    ' The opaque template copy goes down first and the part-transparent tile
                    ' colour over it, so the tile tints the metal shading. Drawn the other way
                    ' round, the opaque layer would cover the tint completely.
                    g.DrawImage(outputCoverDark, 0, 0)
                    g.DrawImage(outputCover, 0, 0)

                    ' returnimage now refers to outputColor, which stays alive for the resize
                    ' below. g and the three helper bitmaps are disposed; the result is not.
                    returnimage = outputColor

                    g.Dispose()
                    g = Nothing
                    skin_custom.Dispose()
                    outputCover.Dispose()
                    outputCoverDark.Dispose()
            End Select

            ' Both modes pass through here, so a _resize given in subscription mode also changes
            ' the size that later custom corners are scaled to.
            If _resize <> Nothing Then
                renvobex_corner_size = _resize
            End If

            ' The resize always runs, so even without _resize the corner comes back at
            ' renvobex_corner_size.
            Dim filter As New ResizeFilter With {.Width = renvobex_corner_size.Width, .Height = renvobex_corner_size.Height}
            returnimage = filter.ExecuteFilter(returnimage)
            filter.Dispose()

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region


#Region "Metal ShadowColor & Metal"
    Public Function GetSkinMetal(_orientation As renvobex_Orientation, Optional _skinPosition As Point = Nothing, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case type_skin
                ' Subscription mode takes the light metal strip for the stored skin, listed for
                ' five skins. This branch never reads _skinPosition or _resize.
                Case renvobex_Type_Skin.subscription

                    Select Case selected_skin
                        Case renvobex_Skin_Subscription.Wood
                            returnimage = My.Resources.renvobex_skin_common_wood_light
                        Case renvobex_Skin_Subscription.Metal
                            returnimage = My.Resources.renvobex_skin_common_metal_light
                        Case renvobex_Skin_Subscription.Silver
                            returnimage = My.Resources.renvobex_skin_common_silver_light
                        Case renvobex_Skin_Subscription.Gold
                            returnimage = My.Resources.renvobex_skin_common_gold_light
                        Case renvobex_Skin_Subscription.GoldOld
                            returnimage = My.Resources.renvobex_skin_common_goldold_light
                    End Select

                    ' Top keeps the resource as stored. Bottom uses Rotate180FlipX, which has the
                    ' same effect as a vertical mirror. Left turns it 270 degrees clockwise and
                    ' Right 90 degrees clockwise. With no skin matched, the three RotateFlip calls
                    ' throw and Nothing is returned, while Top returns the Nothing directly.
                    Select Case _orientation
                        Case renvobex_Orientation.Top
                        Case renvobex_Orientation.Bottom
                            returnimage.RotateFlip(RotateFlipType.Rotate180FlipX)
                        Case renvobex_Orientation.Left
                            returnimage.RotateFlip(RotateFlipType.Rotate270FlipNone)
                        Case renvobex_Orientation.Right
                            returnimage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                    End Select
                Case renvobex_Type_Skin.custom
                    If _skinPosition <> Nothing Then
                        skinPosition = _skinPosition
                    End If

                    ' The tile is stretched to 168x62. The template is the metal skin's light
                    ' strip for every tile.
                    Dim skin_custom As Bitmap = New Bitmap(GetSkinImage(skinPosition), renvobex_skin_size_merge.Width, renvobex_skin_size_merge.Height)
                    Dim metal_image As Bitmap = My.Resources.renvobex_skin_common_metal_light

                    ' Tile and template are turned together so the strip's colouring follows its
                    ' direction. For Bottom the tile turns 180 degrees while the template is
                    ' mirrored vertically. For Left both turn 270 degrees. For Right the tile
                    ' turns 90 degrees and is mirrored horizontally, while the template only turns
                    ' 90. Left and Right leave the tile 62 wide and 168 tall.
                    Select Case _orientation
                        Case renvobex_Orientation.Top
                        Case renvobex_Orientation.Bottom
                            skin_custom.RotateFlip(RotateFlipType.Rotate180FlipNone)
                            metal_image.RotateFlip(RotateFlipType.Rotate180FlipX)
                        Case renvobex_Orientation.Left
                            skin_custom.RotateFlip(RotateFlipType.Rotate270FlipNone)
                            metal_image.RotateFlip(RotateFlipType.Rotate270FlipNone)
                        Case renvobex_Orientation.Right
                            skin_custom.RotateFlip(RotateFlipType.Rotate90FlipX)
                            metal_image.RotateFlip(RotateFlipType.Rotate90FlipNone)
                    End Select
                    ' There is only a horizontal offset: the template is centred across the tile
                    ' and read from the tile's top row. For a 141x37 strip, the size in
                    ' renvobex_metal_size, Top reads from x = (168 - 141) \ 2 = 13. Left or Right,
                    ' with a 37-wide turned strip on a 62-wide tile, read from x = (62 - 37) \ 2 =
                    ' 12.
                    Dim offset_x As Integer = (skin_custom.Width - metal_image.Width) \ 2

                    Dim outputCover As New Bitmap(skin_custom.Width, skin_custom.Height)
                    Dim outputCoverDark As New Bitmap(metal_image.Width, metal_image.Height)
                    Dim outputColor As New Bitmap(metal_image.Width, metal_image.Height)
                    Dim g As Graphics = Graphics.FromImage(outputColor)

                    g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                    g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

                    ' These loops stop one short on both axes, so the template's last column and
                    ' last row stay transparent in the strip. The corner and arrow loops cover the
                    ' full template.
                    For x As Integer = 0 To metal_image.Width - 2
                        For y As Integer = 0 To metal_image.Height - 2
                            Dim c_template As New Color
                            Dim c_tile As New Color

                            c_template = metal_image.GetPixel(x, y)
                            c_tile = skin_custom.GetPixel(x + offset_x, y)

                            If c_template.A > 0 Then
                                If (c_template.R >= WhiteTollerance) And (c_template.G >= WhiteTollerance) And (c_template.B >= WhiteTollerance) Then
                                    outputCover.SetPixel(x, y, Color.FromArgb(140, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                ElseIf (c_template.R > BlackTollerance) And (c_template.G > BlackTollerance) And (c_template.B > BlackTollerance) Then
                                    outputCover.SetPixel(x, y, Color.FromArgb(190, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                Else
                                    outputCover.SetPixel(x, y, Color.FromArgb(60, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                End If
                            End If
                        Next
                    Next
                    g.DrawImage(outputCoverDark, 0, 0)
                    g.DrawImage(outputCover, 0, 0)

                    ' Only the custom strip is scaled, and no stored size is used. Without _resize
                    ' the strip keeps the template's own size; in subscription mode _resize has no
                    ' effect at all.
                    If _resize <> Nothing Then
                        Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                        outputColor = filter.ExecuteFilter(outputColor)
                        filter.Dispose()
                    End If

                    returnimage = outputColor

                    g.Dispose()
                    g = Nothing
                    skin_custom.Dispose()
                    outputCover.Dispose()
                    outputCoverDark.Dispose()
            End Select
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Shared shadow for the metal strips, oriented like the highlight images: Bottom is a vertical
    ''' mirror, Left a 270-degree turn, Right a 90-degree turn and Top the stored image. Any tint
    ''' comes before the scale.
    ''' </summary>
    Public Function GetMetalShadow(_orientation As renvobex_Orientation, Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_metal_shadow
            Select Case _orientation
                Case renvobex_Orientation.Bottom
                    returnimage.RotateFlip(RotateFlipType.RotateNoneFlipY)
                Case renvobex_Orientation.Left
                    returnimage.RotateFlip(RotateFlipType.Rotate270FlipNone)
                Case renvobex_Orientation.Right
                    returnimage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case renvobex_Orientation.Top
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region


#Region "Arrow ShadowColor & Arrow"
    Public Function GetSkinArrow(_orientation As renvobex_Orientation, Optional _skinPosition As Point = Nothing, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case type_skin
                Case renvobex_Type_Skin.subscription
                    ' Subscription arrows come from five skin resources; _skinPosition and _resize
                    ' play no part in this branch.
                    Select Case selected_skin
                        Case renvobex_Skin_Subscription.Wood
                            returnimage = My.Resources.renvobex_skin_common_arrow_wood
                        Case renvobex_Skin_Subscription.Metal
                            returnimage = My.Resources.renvobex_skin_common_arrow_metal
                        Case renvobex_Skin_Subscription.Silver
                            returnimage = My.Resources.renvobex_skin_common_arrow_silver
                        Case renvobex_Skin_Subscription.Gold
                            returnimage = My.Resources.renvobex_skin_common_arrow_gold
                        Case renvobex_Skin_Subscription.GoldOld
                            returnimage = My.Resources.renvobex_skin_common_arrow_oldgold
                    End Select

                    ' Right uses the resource as stored, Top turns it 270 degrees, Bottom 90
                    ' degrees, and Left mirrors it horizontally. If no skin matched, Right returns
                    ' Nothing directly and the others throw and return Nothing.
                    Select Case _orientation
                        Case renvobex_Orientation.Top
                            returnimage.RotateFlip(RotateFlipType.Rotate270FlipNone)
                        Case renvobex_Orientation.Bottom
                            returnimage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                        Case renvobex_Orientation.Left
                            returnimage.RotateFlip(RotateFlipType.RotateNoneFlipX)
                        Case renvobex_Orientation.Right
                    End Select

                Case renvobex_Type_Skin.custom
                    If _skinPosition <> Nothing Then
                        skinPosition = _skinPosition
                    End If

                    Dim skin_custom As Bitmap = New Bitmap(GetSkinImage(skinPosition), renvobex_skin_size_merge.Width, renvobex_skin_size_merge.Height)
                    ' A single skinnable arrow template serves every custom tile.
                    Dim arrow_image As Bitmap = My.Resources.renvobex_skin_common_arrow_skinnable

                    ' The template is scaled to a square as tall as the stretched tile, 62x62. The
                    ' same filter object is reused for the optional final scale and is disposed
                    ' only after that step.
                    Dim filter As New ResizeFilter
                    filter.Width = skin_custom.Height
                    filter.Height = skin_custom.Height
                    arrow_image = filter.ExecuteFilter(arrow_image)


                    Dim offset_x As Integer = 0
                    Dim offset_y As Integer = 0

                    ' Top and Bottom turn the square template and leave the tile at 168x62. Left
                    ' and Right give the tile a quarter turn to 62x168, and Left also mirrors the
                    ' template.
                    Select Case _orientation
                        Case renvobex_Orientation.Top
                            arrow_image.RotateFlip(RotateFlipType.Rotate270FlipNone)
                            offset_x = (skin_custom.Width - arrow_image.Width) \ 2
                        Case renvobex_Orientation.Bottom
                            arrow_image.RotateFlip(RotateFlipType.Rotate90FlipNone)
                            offset_x = (skin_custom.Width - arrow_image.Width) \ 2
                        Case renvobex_Orientation.Left
                            skin_custom.RotateFlip(RotateFlipType.Rotate90FlipNone)
                            arrow_image.RotateFlip(RotateFlipType.RotateNoneFlipX)
                            offset_y = (skin_custom.Height - arrow_image.Height) \ 2
                        Case renvobex_Orientation.Right
                            skin_custom.RotateFlip(RotateFlipType.Rotate90FlipNone)
                            offset_y = (skin_custom.Height - arrow_image.Height) \ 2
                    End Select

                    Dim outputCover As New Bitmap(skin_custom.Width, skin_custom.Height)
                    Dim outputCoverDark As New Bitmap(arrow_image.Width, arrow_image.Height)
                    Dim outputColor As New Bitmap(arrow_image.Width, arrow_image.Height)
                    Dim g As Graphics = Graphics.FromImage(outputColor)

                    g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                    g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

                    For x As Integer = 0 To arrow_image.Width - 1
                        For y As Integer = 0 To arrow_image.Height - 1
                            Dim c_template As New Color
                            Dim c_tile As New Color

                            c_template = arrow_image.GetPixel(x, y)
                            ' The tile column is worked out here from the current widths. If the
                            ' filter returned the requested 62x62, Top and Bottom read from x =
                            ' (168 - 62) \ 2 = 53. Left and Right, on the turned 62-wide tile,
                            ' read from x = 0. Rows always start at the tile's top, so a side
                            ' arrow takes the upper 62 of the turned tile's 168 rows.
                            c_tile = skin_custom.GetPixel(x + (skin_custom.Width - arrow_image.Width) \ 2, y)

                            If c_template.A > 0 Then
                                If (c_template.R >= WhiteTollerance) And (c_template.G >= WhiteTollerance) And (c_template.B >= WhiteTollerance) Then
                                    outputCover.SetPixel(x, y, Color.FromArgb(140, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                ElseIf (c_template.R > BlackTollerance) And (c_template.G > BlackTollerance) And (c_template.B > BlackTollerance) Then
                                    outputCover.SetPixel(x, y, Color.FromArgb(190, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                Else
                                    outputCover.SetPixel(x, y, Color.FromArgb(60, c_tile.R, c_tile.G, c_tile.B))
                                    outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                End If
                            End If
                        Next
                    Next
                    g.DrawImage(outputCoverDark, 0, 0)
                    g.DrawImage(outputCover, 0, 0)

                    ' The filter from the first scale is given the new width and height and run on
                    ' the finished arrow.
                    If _resize <> Nothing Then
                        filter.Width = _resize.Width
                        filter.Height = _resize.Height
                        outputColor = filter.ExecuteFilter(outputColor)
                    End If
                    ' The filter is disposed here whether or not the final scale ran, because it
                    ' was created for the first scale either way.
                    filter.Dispose()
                    filter = Nothing

                    returnimage = outputColor

                    g.Dispose()
                    g = Nothing
                    skin_custom.Dispose()
                    outputCover.Dispose()
                    outputCoverDark.Dispose()
            End Select

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' One shared arrow shadow, oriented like the subscription arrows: Right as stored, Top 270
    ''' degrees, Bottom 90 degrees, Left mirrored. There is no tint or scale step.
    ''' </summary>
    Public Function GetShadowArrow(_orientation As renvobex_Orientation) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_common_arrow_shadow
            Select Case _orientation
                Case renvobex_Orientation.Top
                    returnimage.RotateFlip(RotateFlipType.Rotate270FlipNone)
                Case renvobex_Orientation.Bottom
                    returnimage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case renvobex_Orientation.Left
                    returnimage.RotateFlip(RotateFlipType.RotateNoneFlipX)
                Case renvobex_Orientation.Right
            End Select

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Arrow highlight with the same orientation rules as GetShadowArrow, then an optional tint.
    ''' </summary>
    Public Function GetLightArrow(_orientation As renvobex_Orientation, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_common_arrow_light
            Select Case _orientation
                Case renvobex_Orientation.Top
                    returnimage.RotateFlip(RotateFlipType.Rotate270FlipNone)
                Case renvobex_Orientation.Bottom
                    returnimage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case renvobex_Orientation.Left
                    returnimage.RotateFlip(RotateFlipType.RotateNoneFlipX)
                Case renvobex_Orientation.Right
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region


#Region "Background"
    ''' <summary>
    ''' Fixed background for each screen or grid; none of these depend on the stored skin or mode.
    ''' There is no Case Else, so an unlisted value returns Nothing.
    ''' </summary>
    Public Function GetBackGround(_what As renvobex_BackGround) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _what
                Case renvobex_BackGround.login
                    returnimage = My.Resources.renvobex_skin_common_Login_BackGroundGrid
                Case renvobex_BackGround.commongrid
                    returnimage = My.Resources.renvobex_skin_common_grid
                Case renvobex_BackGround.main
                    returnimage = My.Resources.renvobex_skin_common_main_backgroud
                Case renvobex_BackGround.loadoutgrid_weapon
                    returnimage = My.Resources.renvobex_skin_weapon_loadout_backgroud
                Case renvobex_BackGround.loadoutgrid_classes
                    returnimage = My.Resources.renvobex_skin_classes_backgroud
                Case renvobex_BackGround.loadoutgrid_selectedloadout
                    returnimage = My.Resources.renvobex_skin_selectedloadout_background
                Case renvobex_BackGround.loadoutgrid_selectedclass
                    returnimage = My.Resources.renvobex_skin_selectedclass_background
                Case renvobex_BackGround.loadoutgrid_skinAction
                    returnimage = My.Resources.renvobex_skin_action_background
                Case renvobex_BackGround.loadoutgrid_skinwasd
                    returnimage = My.Resources.renvobex_skin_wasd_background
                Case renvobex_BackGround.loadoutgrid_skindebug
                    returnimage = My.Resources.renvobex_skin_debug_background
                Case renvobex_BackGround.loadoutgrid_keyboard_control
                    returnimage = My.Resources.renvobex_skin_control_keyboard_backgroud
                Case renvobex_BackGround.loadoutgrid_skinsubmacros
                    returnimage = My.Resources.renvobex_skin_submacros_backgroud
                Case renvobex_BackGround.loadoutgrid_skinski
                    returnimage = My.Resources.renvobex_skin_ski_backgroud
                Case renvobex_BackGround.loadoutgrid_skinextra
                    returnimage = My.Resources.renvobex_skin_extra_backgroud
                Case renvobex_BackGround.loadoutgrid_skinextra2
                    returnimage = My.Resources.renvobex_skin_extra2_backgroud
                Case renvobex_BackGround.loadoutgrid_wselector
                    returnimage = My.Resources.renvobex_skin_wselector_background
                Case renvobex_BackGround.loadoutgrid_normalmacro
                    returnimage = My.Resources.renvobex_skin_normal_background
                Case renvobex_BackGround.loadoutgrid_aimmode
                    returnimage = My.Resources.renvobex_skin_aimmode_background
                Case renvobex_BackGround.loadoutgrid_weaponinfo
                    returnimage = My.Resources.renvobex_skin_weaponInfo_background
                Case renvobex_BackGround.grid_graphrecoil
                    returnimage = My.Resources.renvobex_control_grid
                Case renvobex_BackGround.live_background
                    returnimage = My.Resources.renvobex_skin_live_background
                Case renvobex_BackGround.anchortuning_background
                    returnimage = My.Resources.renvobex_skin_anchortuning_BackGround
                Case renvobex_BackGround.anchortuning_options_background
                    returnimage = My.Resources.renvobex_skin_anchortuning_Options_BackGround
            End Select
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "Colore via function"

    ''' <summary>
    ''' Tints an image the caller already has. Unlike the other getters, on an exception it hands
    ''' back the input image instead of Nothing, so the caller keeps an untinted image. With hue 0
    ''' the very object passed in is returned.
    ''' </summary>
    Public Function GetColorizedImage(_image As Image, _hue As Integer) As Image
        Try
            Dim returnimage As Image = _image
            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return _image
        End Try
    End Function

#End Region


#Region "Logo"

    ''' <summary>
    ''' The two login logos are the same for every skin. MainRENVOBEX, Main40 and Golive depend on
    ''' selected_skin. With a custom skin, or with the Custom subscription value, no case matches
    ''' and Nothing is returned.
    ''' </summary>
    Public Function GetLogo(_what As renvobex_Logo) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _what
                ' The two login logos ignore the stored skin and so work in both modes.
                Case renvobex_Logo.LoginRENVOBEX
                    returnimage = My.Resources.renvobex_skin_Logo_LoginRENVOBEX
                Case renvobex_Logo.Login40
                    returnimage = My.Resources.renvobex_skin_Logo_Login40
                Case renvobex_Logo.MainRENVOBEX
                    Select Case selected_skin
                        Case renvobex_Skin_Subscription.Wood
                            returnimage = My.Resources.renvobex_skin_logo_wood
                        Case renvobex_Skin_Subscription.Metal
                            returnimage = My.Resources.renvobex_skin_logo_metal
                        Case renvobex_Skin_Subscription.Silver
                            returnimage = My.Resources.renvobex_skin_logo_silver
                        Case renvobex_Skin_Subscription.Gold
                            returnimage = My.Resources.renvobex_skin_logo_gold
                        Case renvobex_Skin_Subscription.GoldOld
                            returnimage = My.Resources.renvobex_skin_logo_oldgold
                    End Select
                Case renvobex_Logo.Main40
                    Select Case selected_skin
                        Case renvobex_Skin_Subscription.Wood
                            returnimage = My.Resources.renvobex_skin_logo40_wood
                        Case renvobex_Skin_Subscription.Metal
                            returnimage = My.Resources.renvobex_skin_logo40_metal
                        Case renvobex_Skin_Subscription.Silver
                            returnimage = My.Resources.renvobex_skin_logo40_Silver
                        Case renvobex_Skin_Subscription.Gold
                            returnimage = My.Resources.renvobex_skin_logo40_gold
                        Case renvobex_Skin_Subscription.GoldOld
                            returnimage = My.Resources.renvobex_skin_logo40_oldgold
                    End Select
                Case renvobex_Logo.Golive
                    Select Case selected_skin
                        Case renvobex_Skin_Subscription.Wood
                            returnimage = My.Resources.renvobex_skin_control_golive_wood
                        Case renvobex_Skin_Subscription.Metal
                            returnimage = My.Resources.renvobex_skin_control_golive_metal
                        Case renvobex_Skin_Subscription.Silver
                            returnimage = My.Resources.renvobex_skin_control_golive_silver
                        Case renvobex_Skin_Subscription.Gold
                            returnimage = My.Resources.renvobex_skin_control_golive_gold
                        Case renvobex_Skin_Subscription.GoldOld
                            returnimage = My.Resources.renvobex_skin_control_golive_oldgold
                    End Select
            End Select
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Any value other than color, including one outside the enum, falls to Case Else and gets
    ''' MSELCDLOGO.
    ''' </summary>
    Public Function GetLogoLCD(_what As renvobex_Logo_LCD) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _what
                Case renvobex_Logo_LCD.color
                    returnimage = My.Resources.LCDCOLORLOGO
                Case Else
                    returnimage = My.Resources.MSELCDLOGO
            End Select
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "HighLights"

    ''' <summary>
    ''' Shared highlight template turned to the requested side: Bottom mirrored vertically, Left 270
    ''' degrees, Right 90 degrees, Top as stored. The tint comes before the scale, and each is
    ''' skipped for its empty value.
    ''' </summary>
    Public Function GetHighLight(_orientation As renvobex_Orientation, Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_light
            Select Case _orientation
                Case renvobex_Orientation.Bottom
                    returnimage.RotateFlip(RotateFlipType.RotateNoneFlipY)
                Case renvobex_Orientation.Left
                    returnimage.RotateFlip(RotateFlipType.Rotate270FlipNone)
                Case renvobex_Orientation.Right
                    returnimage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case renvobex_Orientation.Top
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same steps as GetHighLight, on the menu highlight resource.
    ''' </summary>
    Public Function GetHighLightmenu(_orientation As renvobex_Orientation, Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_menu_light
            Select Case _orientation
                Case renvobex_Orientation.Bottom
                    returnimage.RotateFlip(RotateFlipType.RotateNoneFlipY)
                Case renvobex_Orientation.Left
                    returnimage.RotateFlip(RotateFlipType.Rotate270FlipNone)
                Case renvobex_Orientation.Right
                    returnimage.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case renvobex_Orientation.Top
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region


#Region "Button Image"
    ''' <summary>
    ''' True picks the sound-on button and False the off one. Only scaling is offered, no tint.
    ''' </summary>
    Public Function GetSoundButtonImage(_status As Boolean, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = Nothing
            If _status = True Then
                returnimage = My.Resources.renvobex_skin_common_SoundButton
            Else
                returnimage = My.Resources.renvobex_skin_common_SoundButtonOFF
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The state defaults to True, so a call with no arguments gives the sound-on shadow. Shadows
    ''' can be tinted and scaled, tint first.
    ''' </summary>
    Public Function GetSoundButtonImageShadow(Optional _stato As Boolean = True, Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = Nothing
            If _stato = True Then
                returnimage = My.Resources.renvobex_skin_common_SoundButtonShadow
            Else
                returnimage = My.Resources.renvobex_skin_common_SoundButtonOFFShadow
            End If

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Close button image with optional scaling. Like the sound, minimize and multi-screen buttons,
    ''' it has no tint parameter.
    ''' </summary>
    Public Function GetCloseButtonImage(Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_CloseButton

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The shadow variant is the one that takes a hue; tinting happens before scaling.
    ''' </summary>
    Public Function GetCloseButtonShadowImage(Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_CloseButtonShadow

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Minimize button, with optional scaling only.
    ''' </summary>
    Public Function GetMinimizeImage(Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_MinimizeButton

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Minimize shadow: tint first, then scale.
    ''' </summary>
    Public Function GetMinimizeShadowImage(Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_MinimizeButtonShadow

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Multi-screen button, with optional scaling only.
    ''' </summary>
    Public Function GetMultiScreenImage(Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_MultiScreenButton

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Multi-screen shadow: tint first, then scale.
    ''' </summary>
    Public Function GetMultiScreenShadowImage(Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_common_MultiScreenButtonShadow

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region

#Region "GameCover & Device Icon"

    ''' <summary>
    ''' Looks the cover up by resource name at run time. An unknown name makes
    ''' ResourceManager.GetObject return Nothing. A Nothing name makes it throw, and a resource that
    ''' is not an Image makes CType throw; both are caught and give Nothing. A disabled cover is
    ''' turned to grayscale through BlackWhiteFilter.
    ''' </summary>
    Public Function GetGameCover(_imagename As String, _enabled As Boolean) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = CType(My.Resources.ResourceManager.GetObject(_imagename), Image)

            If _enabled = False Then
                Dim filter As New BlackWhiteFilter
                returnimage = filter.MakeGrayscale(returnimage)
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The parameterless overload returns the black shadow. Calling the other overload with hue 0
    ''' does not fall back to it: that gives the colour shadow untinted.
    ''' </summary>
    Public Function GetGameCoverShadow() As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_skin_cover_shadowblack

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Colour cover shadow; a non-zero hue tints it.
    ''' </summary>
    Public Function GetGameCoverShadow(_hue As Integer) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_cover_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Device image by resource name, with the same lookup rules as GetGameCover but no filter.
    ''' </summary>
    Public Function GetDevice(_imagename As String) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = CType(My.Resources.ResourceManager.GetObject(_imagename), Image)
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "Multimonitor/Single Narrator"

    ''' <summary>
    ''' Fixed multi-monitor backdrop, returned as stored.
    ''' </summary>
    Public Function GetMultimonitorBackground() As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_device_multimonitor
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Fixed single-monitor backdrop, returned as stored.
    ''' </summary>
    Public Function GetSinglemonitorBackground() As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_device_singlemonitor
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Monitor 1 maps to the centre image, 2 to the right and 3 to the left. Any other number, 0
    ''' included, returns Nothing.
    ''' </summary>
    Public Function GetMultimonitorRENVOBEX(_monitor As Integer) As Image
        Try
            Dim returnimage As Image = Nothing

            Select Case _monitor
                Case 1
                    returnimage = My.Resources.renvobex_device_multimonitor_renvobex_center
                Case 2
                    returnimage = My.Resources.renvobex_device_multimonitor_renvobex_right
                Case 3
                    returnimage = My.Resources.renvobex_device_multimonitor_renvobex_left
            End Select

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same monitor numbering as GetMultimonitorRENVOBEX.
    ''' </summary>
    Public Function GetMultimonitorLive(_monitor As Integer) As Image
        Try
            Dim returnimage As Image = Nothing

            Select Case _monitor
                Case 1
                    returnimage = My.Resources.renvobex_device_multimonitor_live_center
                Case 2
                    returnimage = My.Resources.renvobex_device_multimonitor_live_right
                Case 3
                    returnimage = My.Resources.renvobex_device_multimonitor_live_left
            End Select

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The single-monitor notify message reuses the multi-monitor centre resource.
    ''' </summary>
    Public Function GetSinglemonitorNotifyMessage() As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_device_multimonitor_notifymessage_center
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The single-monitor notify icon likewise reuses the multi-monitor centre resource.
    ''' </summary>
    Public Function GetSinglemonitorNotifyIcon() As Image
        Try
            Dim returnimage As Image = My.Resources.renvobex_device_multimonitor_notifyicon_center
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "Skin Selector"

    ''' <summary>
    ''' The whole tile sheet scaled to a fixed 600x151 for display. Only the scaled result is
    ''' returned; GetSkinImage and GetSkinCustom still read the unscaled sheet.
    ''' </summary>
    Public Function GetSkinSelector() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_bf4
            Dim filter As New ResizeFilter With {.Width = 600, .Height = 151}
            returnimage = filter.ExecuteFilter(returnimage)
            filter.Dispose()
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Shadow for the sheet preview, scaled to 608x159. That is 8 pixels wider and taller than the
    ''' preview from GetSkinSelector.
    ''' </summary>
    Public Function GetSkinSelectorShadow() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_bf4_shadow
            Dim filter As New ResizeFilter With {.Width = 608, .Height = 159}
            returnimage = filter.ExecuteFilter(returnimage)
            filter.Dispose()
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Coloured selector shadow, tinted unless hue is 0. Unlike the plain selector shadow, it has
    ''' no scale step.
    ''' </summary>
    Public Function GetSkinSelectorShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skinselector_shadowcolor
            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Glow for the selected tile, optionally tinted.
    ''' </summary>
    Public Function GetSkinSelectGlowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_select_glow
            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "ControlPad Keyboard Layout"

    ''' <summary>
    ''' Keyboard picture for a manufacturer and layout. Only the manufacturer is lowercased, so its
    ''' case does not matter; the layout is compared as passed against the uppercase two-letter
    ''' codes. The first manufacturer case offers just UK and US; the second, shared with "generic",
    ''' offers fourteen codes. Anything unmatched returns Nothing, and a Nothing manufacturer makes
    ''' ToLower throw, which also gives Nothing.
    ''' </summary>
    Public Function GetKeyboardControl(_layout As String, _manufacturer As String) As Image
        Try
            Dim layout As Image = Nothing
            Select Case _manufacturer.ToLower
                Case "logitech"
                    Select Case _layout
                        Case "UK"
                            layout = My.Resources.renvobex_Layout_Logitech_UK
                        Case "US"
                            layout = My.Resources.renvobex_Layout_Logitech_US
                    End Select
                Case "razer", "generic"
                    Select Case _layout
                        Case "UK"
                            layout = My.Resources.renvobex_Layout_Razer_UK
                        Case "US"
                            layout = My.Resources.renvobex_Layout_Razer_US
                        Case "CH"
                            layout = My.Resources.renvobex_Layout_Razer_CH
                        Case "DE"
                            layout = My.Resources.renvobex_Layout_Razer_DE
                        Case "FR"
                            layout = My.Resources.renvobex_Layout_Razer_FR
                        Case "GK"
                            layout = My.Resources.renvobex_Layout_Razer_GK
                        Case "IT"
                            layout = My.Resources.renvobex_Layout_Razer_IT
                        Case "JP"
                            layout = My.Resources.renvobex_Layout_Razer_JP
                        Case "NR"
                            layout = My.Resources.renvobex_Layout_Razer_NR
                        Case "RU"
                            layout = My.Resources.renvobex_Layout_Razer_RU
                        Case "SP"
                            layout = My.Resources.renvobex_Layout_Razer_SP
                        Case "SW"
                            layout = My.Resources.renvobex_Layout_Razer_SW
                        Case "TH"
                            layout = My.Resources.renvobex_Layout_Razer_TH
                        Case "TK"
                            layout = My.Resources.renvobex_Layout_Razer_TK
                    End Select
            End Select

            Return layout
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Shadow counterpart of GetKeyboardControl, with the same matching rules. The first
    ''' manufacturer case gives Nothing for both its codes. In the second case every listed layout
    ''' code returns the same UK shadow resource.
    ''' </summary>
    Public Function GetKeyboardControlShadow(_layout As String, _manufacturer As String) As Image
        Try
            Dim layout As Image = Nothing
            Select Case _manufacturer.ToLower
                Case "logitech"
                    Select Case _layout
                        Case "UK"
                            layout = Nothing
                        Case "US"
                            layout = Nothing
                    End Select
                Case "razer", "generic"
                    Select Case _layout
                        Case "UK"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "US"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "CH"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "DE"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "FR"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "GK"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "IT"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "JP"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "NR"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "RU"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "SP"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "SW"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "TH"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                        Case "TK"
                            layout = My.Resources.renvobex_Layout_Razer_UK_shadow
                    End Select
            End Select

            Return layout
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Key glow for Left or Right only; Top or Bottom leave the image as Nothing before the
    ''' optional tint.
    ''' </summary>
    Public Function GetKeyGlow(_direction As renvobex_Orientation, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _direction
                Case renvobex_Orientation.Left
                    returnimage = My.Resources.renvobex_Glow_left
                Case renvobex_Orientation.Right
                    returnimage = My.Resources.renvobex_Glow_right
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Long key glow, for the same two directions as GetKeyGlow.
    ''' </summary>
    Public Function GetKeyGlowLong(_direction As renvobex_Orientation, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _direction
                Case renvobex_Orientation.Left
                    returnimage = My.Resources.renvobex_GlowLong_left
                Case renvobex_Orientation.Right
                    returnimage = My.Resources.renvobex_GlowLong_right
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Single glow image for the Enter key, optionally tinted.
    ''' </summary>
    Public Function GetKeyGlowEnter(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_Glow_EnterUK

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The colour-picker image, tinted unless hue is 0.
    ''' </summary>
    Public Function GetGlowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.colorpicker

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Converts a hue in degrees, with saturation and value from 0 to 1, into an opaque Color.
    ''' There is no Try here, so bad input throws to the caller. A value above 1 pushes a channel
    ''' past 255, and Color.FromArgb raises ArgumentException.
    ''' </summary>
    Public Function ColorFromHSV(hue As Double, saturation As Double, value As Double) As Color
        ' hi is the 60-degree sector, 0 to 5. Hue 360 gives Floor(6) Mod 6 = 0, so it wraps to
        ' red. A negative hue gives a negative sector, because VB Mod keeps the dividend's sign:
        ' -30 gives -1, which matches no branch below and ends in the final Else.
        Dim hi As Integer = Convert.ToInt32(Math.Floor(hue / 60)) Mod 6
        ' f is the position inside the sector, from 0 up to just under 1; hue 90 gives 90/60 - 1 =
        ' 0.5.
        Dim f As Double = hue / 60 - Math.Floor(hue / 60)

        ' value is scaled to 0-255 before rounding. Convert.ToInt32 rounds halves to the even
        ' integer, so value 0.5 becomes 127.5 and then 128.
        value = value * 255
        Dim v As Integer = Convert.ToInt32(value)
        ' p is the channel floor, q falls and t rises across the sector. Worked example: hue 30,
        ' saturation 1 and value 0.5 give hi 0, f 0.5, v 128 and p 0. Then t =
        ' Convert.ToInt32(63.75) = 64, so the result is (128, 64, 0).
        Dim p As Integer = Convert.ToInt32(value * (1 - saturation))
        Dim q As Integer = Convert.ToInt32(value * (1 - f * saturation))
        Dim t As Integer = Convert.ToInt32(value * (1 - (1 - f) * saturation))

        ' Each sector places v, p and the rising or falling channel into R, G and B. Hue 120 at
        ' full saturation and value gives hi 2, f 0, v 255, p 0 and t 0, so the result is (0, 255,
        ' 0).
        If hi = 0 Then
            Return Color.FromArgb(255, v, t, p)
        ElseIf hi = 1 Then
            Return Color.FromArgb(255, q, v, p)
        ElseIf hi = 2 Then
            Return Color.FromArgb(255, p, v, t)
        ElseIf hi = 3 Then
            Return Color.FromArgb(255, p, q, v)
        ElseIf hi = 4 Then
            Return Color.FromArgb(255, t, p, v)
        Else
            Return Color.FromArgb(255, v, p, q)
        End If
    End Function

#End Region

#Region "ControlPad Backgrounds"

    ''' <summary>
    ''' Black shadow for the weapon loadout panel, returned as stored; its colour twin is the next
    ''' method.
    ''' </summary>
    Public Function GetSkinWeaponLoadoutShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_weapon_loadout_shadow_black

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Colour twin of the loadout shadow, tinted unless hue is 0.
    ''' </summary>
    Public Function GetSkinWeaponLoadoutShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_weapon_loadout_shadow_color

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Class image by resource name, with the lookup rules of GetGameCover, then optional scaling.
    ''' </summary>
    Public Function GetClassImage(name As String, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = CType(My.Resources.ResourceManager.GetObject(name), Image)
            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up the shadow by appending "_shadow" to the name, so a class image stored as "x" needs
    ''' its shadow stored as "x_shadow". Tint comes first, then scale.
    ''' </summary>
    Public Function GetClassImageShadow(name As String, Optional _hue As Integer = 0, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = CType(My.Resources.ResourceManager.GetObject(name + "_shadow"), Image)

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Loadout image by resource name, with the same lookup and optional scale as GetClassImage.
    ''' </summary>
    Public Function GetLoadoutImage(name As String, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = CType(My.Resources.ResourceManager.GetObject(name), Image)
            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Black shadow for the selected-class panel; its tinted twin follows.
    ''' </summary>
    Public Function GetSkinSelectedClassShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_selectedclass_background_shadowblack
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Selected-class shadow in colour, tinted unless hue is 0.
    ''' </summary>
    Public Function GetSkinSelectedClassShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_selectedclass_background_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Black shadow for the selected-loadout panel; its tinted twin follows.
    ''' </summary>
    Public Function GetSkinSelectedLoadoutShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_selectedloadout_background_shadowblack
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinSelectedLoadoutShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_selectedloadout_background_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Action panel shadow pair: the black one is returned as stored here, and the colour one below
    ''' has an optional tint.
    ''' </summary>
    Public Function GetSkinActionShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_action_backgroud_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinActionShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_action_backgroud_shadow_color

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Movement-key panel shadow pair, following the same black-then-colour pattern.
    ''' </summary>
    Public Function GetSkinWasdShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_wasd_backgroud_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinWasdShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_wasd_backgroud_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Debug panel shadow pair, following the same pattern.
    ''' </summary>
    Public Function GetSkinDebugShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_debug_backgroud_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinDebugShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_debug_backgroud_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function GetSkinskiShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_ski_backgroud_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinskiShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_ski_backgroud_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function GetSkinsubmacrosShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_submacros_backgroud_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinsubmacrosShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_submacros_backgroud_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinextraShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_extra_backgroud_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinextraShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_extra_backgroud_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinextra2ShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_extra2_backgroud_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinextra2ShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_extra2_backgroud_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the same wselector shadow resource as GetSkinwSelectorShadowBlack, while
    ''' GetBackGround gives the normalmacro background its own resource.
    ''' </summary>
    Public Function GetSkinNormalMacroShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_wselector_background_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The colour twin also reads the same resource as GetSkinwSelectorShadowColor.
    ''' </summary>
    Public Function GetSkinNormalMacroShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_wselector_background_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinAimModeShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_aimmode_background_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinWeaponInfoShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_weaponInfo_background_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinWeaponInfoShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_weaponInfo_background_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinwSelectorShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_wselector_background_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinwSelectorShadowBlack() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_wselector_background_shadow

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkinAimModeShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_aimmode_background_shadowcolor

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fire-mode icon for single, burst or auto; an unlisted mode leaves Nothing before the
    ''' optional scale.
    ''' </summary>
    Public Function GetSkinFireMode(_mode As renvobex_firemode, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _mode
                Case renvobex_firemode._single
                    returnimage = My.Resources.renvobex_skin_firemode_single
                Case renvobex_firemode._burst
                    returnimage = My.Resources.renvobex_skin_firemode_burst
                Case renvobex_firemode._auto
                    returnimage = My.Resources.renvobex_skin_firemode_auto
            End Select

            If _resize <> Nothing Then
                Dim filter As New ResizeFilter With {.Width = _resize.Width, .Height = _resize.Height}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region


#Region "Anchortunig"
    ''' <summary>
    ''' Bullet marker for the recoil grid, tinted unless hue is 0.
    ''' </summary>
    Public Function GetGridBulletColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_control_grid_bullet
            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region

#Region "MainLive_Background"
    ''' <summary>
    ''' Light layer for the main live view, optionally tinted.
    ''' </summary>
    Public Function GetSkin_MainLive_Light(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_main_light

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Cover layer for the main live view, returned untinted.
    ''' </summary>
    Public Function GetSkin_MainLive_Cover() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_main_cover

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Live shadow for Top, Right or Left; Bottom or any other value returns Nothing. Top reads the
    ''' same _top_r resource that GetSkin_MainLive_Metal_Shadow uses, while Right and Left read
    ''' resources without the _r suffix.
    ''' </summary>
    Public Function GetSkin_Live_Shadow(_orientation As renvobex_Orientation) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _orientation
                Case renvobex_Orientation.Top
                    returnimage = My.Resources.renvobex_skin_live_shadow_top_r
                Case renvobex_Orientation.Right
                    returnimage = My.Resources.renvobex_skin_live_shadow_right
                Case renvobex_Orientation.Left
                    returnimage = My.Resources.renvobex_skin_live_shadow_left
            End Select
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Live light for Top, Right or Left, tinted unless hue is 0; other sides give Nothing before
    ''' the tint step.
    ''' </summary>
    Public Function GetSkin_Live_Light(_orientation As renvobex_Orientation, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _orientation
                Case renvobex_Orientation.Top
                    returnimage = My.Resources.renvobex_skin_live_light_top
                Case renvobex_Orientation.Right
                    returnimage = My.Resources.renvobex_skin_live_light_right
                Case renvobex_Orientation.Left
                    returnimage = My.Resources.renvobex_skin_live_light_left
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Frame piece for the live view, for Top, Right or Left; Bottom returns Nothing. Subscription
    ''' mode picks a prebuilt piece for the stored skin. Custom mode scales the whole stretched tile
    ''' to the metal frame template and blends it over the template with the same three-tone rule as
    ''' the corner builder.
    ''' </summary>
    Public Function GetSkin_MainLive_Metal(_orientation As renvobex_Orientation, Optional _skinPosition As Point = Nothing, Optional _resize As Size = Nothing) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _orientation
                Case renvobex_Orientation.Top
                    Select Case type_skin
                        Case renvobex_Type_Skin.subscription
                            Select Case selected_skin
                                Case renvobex_Skin_Subscription.Wood
                                    returnimage = My.Resources.renvobex_skin_live_wood_top_r
                                Case renvobex_Skin_Subscription.Metal
                                    returnimage = My.Resources.renvobex_skin_live_metal_top_r
                                Case renvobex_Skin_Subscription.Silver
                                    returnimage = My.Resources.renvobex_skin_live_silver_top_r
                                Case renvobex_Skin_Subscription.Gold
                                    returnimage = My.Resources.renvobex_skin_live_gold_top_r
                                Case renvobex_Skin_Subscription.GoldOld
                                    returnimage = My.Resources.renvobex_skin_live_oldgold_top_r
                            End Select

                        Case renvobex_Type_Skin.custom
                            If _skinPosition <> Nothing Then
                                skinPosition = _skinPosition
                            End If
                            Dim skin_custom As Bitmap = New Bitmap(GetSkinImage(skinPosition), renvobex_skin_size_merge.Width, renvobex_skin_size_merge.Height)
                            ' The metal frame piece is the template for every custom tile, and its
                            ' size sets the size of the blended result.
                            Dim live_image As Bitmap = My.Resources.renvobex_skin_live_metal_top_r

                            ' Here the tile is scaled to the template's full size, not read
                            ' through a window as in the corner and metal builders, so the whole
                            ' tile maps onto the frame piece.
                            Dim filter As New ResizeFilter
                            filter.Width = live_image.Width
                            filter.Height = live_image.Height
                            skin_custom = filter.ExecuteFilter(skin_custom)

                            Dim outputCover As New Bitmap(skin_custom.Width, skin_custom.Height)
                            Dim outputCoverDark As New Bitmap(live_image.Width, live_image.Height)
                            Dim outputColor As New Bitmap(live_image.Width, live_image.Height)
                            Dim g As Graphics = Graphics.FromImage(outputColor)

                            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                            g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

                            For x As Integer = 0 To live_image.Width - 1
                                For y As Integer = 0 To live_image.Height - 1
                                    Dim c_template As New Color
                                    Dim c_tile As New Color

                                    c_template = live_image.GetPixel(x, y)
                                    ' If the filter returned the requested size, both widths match
                                    ' and the column offset is (w - w) \ 2 = 0. Tile and template
                                    ' pixels then line up one to one.
                                    c_tile = skin_custom.GetPixel(x + (skin_custom.Width - live_image.Width) \ 2, y)

                                    If c_template.A > 0 Then
                                        If (c_template.R >= WhiteTollerance) And (c_template.G >= WhiteTollerance) And (c_template.B >= WhiteTollerance) Then
                                            outputCover.SetPixel(x, y, Color.FromArgb(140, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        ElseIf (c_template.R > BlackTollerance) And (c_template.G > BlackTollerance) And (c_template.B > BlackTollerance) Then
                                            outputCover.SetPixel(x, y, Color.FromArgb(190, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        Else
                                            outputCover.SetPixel(x, y, Color.FromArgb(60, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        End If
                                    End If
                                Next
                            Next
                            g.DrawImage(outputCoverDark, 0, 0)
                            g.DrawImage(outputCover, 0, 0)

                            ' The filter that fitted the tile is reused for the optional final
                            ' scale and disposed after it either way.
                            If _resize <> Nothing Then
                                filter.Width = _resize.Width
                                filter.Height = _resize.Height
                                outputColor = filter.ExecuteFilter(outputColor)
                            End If
                            filter.Dispose()
                            filter = Nothing

                            returnimage = outputColor

                            g.Dispose()
                            g = Nothing
                            skin_custom.Dispose()
                            outputCover.Dispose()
                            outputCoverDark.Dispose()

                    End Select
                Case renvobex_Orientation.Right
                    Select Case type_skin
                        Case renvobex_Type_Skin.subscription
                            Select Case selected_skin
                                Case renvobex_Skin_Subscription.Wood
                                    returnimage = My.Resources.renvobex_skin_live_wood_right_r
                                Case renvobex_Skin_Subscription.Metal
                                    returnimage = My.Resources.renvobex_skin_live_metal_right_r
                                Case renvobex_Skin_Subscription.Silver
                                    returnimage = My.Resources.renvobex_skin_live_silver_right_r
                                Case renvobex_Skin_Subscription.Gold
                                    returnimage = My.Resources.renvobex_skin_live_gold_right_r
                                Case renvobex_Skin_Subscription.GoldOld
                                    returnimage = My.Resources.renvobex_skin_live_oldgold_right_r
                            End Select

                        Case renvobex_Type_Skin.custom
                            If _skinPosition <> Nothing Then
                                skinPosition = _skinPosition
                            End If
                            Dim skin_custom As Bitmap = New Bitmap(GetSkinImage(skinPosition), renvobex_skin_size_merge.Width, renvobex_skin_size_merge.Height)
                            Dim live_image As Bitmap = My.Resources.renvobex_skin_live_metal_right_r
                            ' For the vertical Right frame the tile is given a quarter turn first,
                            ' so its long side runs down before it is scaled to the template.
                            skin_custom.RotateFlip(RotateFlipType.Rotate90FlipNone)

                            Dim filter As New ResizeFilter
                            filter.Width = live_image.Width
                            filter.Height = live_image.Height
                            skin_custom = filter.ExecuteFilter(skin_custom)

                            Dim outputCover As New Bitmap(skin_custom.Width, skin_custom.Height)
                            Dim outputCoverDark As New Bitmap(live_image.Width, live_image.Height)
                            Dim outputColor As New Bitmap(live_image.Width, live_image.Height)
                            Dim g As Graphics = Graphics.FromImage(outputColor)

                            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                            g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

                            For x As Integer = 0 To live_image.Width - 1
                                For y As Integer = 0 To live_image.Height - 1
                                    Dim c_template As New Color
                                    Dim c_tile As New Color

                                    c_template = live_image.GetPixel(x, y)
                                    c_tile = skin_custom.GetPixel(x + (skin_custom.Width - live_image.Width) \ 2, y)

                                    If c_template.A > 0 Then
                                        If (c_template.R >= WhiteTollerance) And (c_template.G >= WhiteTollerance) And (c_template.B >= WhiteTollerance) Then
                                            outputCover.SetPixel(x, y, Color.FromArgb(140, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        ElseIf (c_template.R > BlackTollerance) And (c_template.G > BlackTollerance) And (c_template.B > BlackTollerance) Then
                                            outputCover.SetPixel(x, y, Color.FromArgb(190, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        Else
                                            outputCover.SetPixel(x, y, Color.FromArgb(60, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        End If
                                    End If
                                Next
                            Next
                            g.DrawImage(outputCoverDark, 0, 0)
                            g.DrawImage(outputCover, 0, 0)

                            If _resize <> Nothing Then
                                filter.Width = _resize.Width
                                filter.Height = _resize.Height
                                outputColor = filter.ExecuteFilter(outputColor)
                            End If
                            filter.Dispose()
                            filter = Nothing

                            returnimage = outputColor

                            g.Dispose()
                            g = Nothing
                            skin_custom.Dispose()
                            outputCover.Dispose()
                            outputCoverDark.Dispose()

                    End Select
                Case renvobex_Orientation.Left
                    Select Case type_skin
                        Case renvobex_Type_Skin.subscription
                            Select Case selected_skin
                                Case renvobex_Skin_Subscription.Wood
                                    returnimage = My.Resources.renvobex_skin_live_wood_left_r
                                Case renvobex_Skin_Subscription.Metal
                                    returnimage = My.Resources.renvobex_skin_live_metal_left_r
                                Case renvobex_Skin_Subscription.Silver
                                    returnimage = My.Resources.renvobex_skin_live_silver_left_r
                                Case renvobex_Skin_Subscription.Gold
                                    returnimage = My.Resources.renvobex_skin_live_gold_left_r
                                Case renvobex_Skin_Subscription.GoldOld
                                    returnimage = My.Resources.renvobex_skin_live_oldgold_left_r
                            End Select

                        Case renvobex_Type_Skin.custom
                            If _skinPosition <> Nothing Then
                                skinPosition = _skinPosition
                            End If
                            Dim skin_custom As Bitmap = New Bitmap(GetSkinImage(skinPosition), renvobex_skin_size_merge.Width, renvobex_skin_size_merge.Height)
                            Dim live_image As Bitmap = My.Resources.renvobex_skin_live_metal_left_r
                            ' Left turns the tile the same 90 degrees clockwise as Right, so both
                            ' side frames take the tile in the same direction.
                            skin_custom.RotateFlip(RotateFlipType.Rotate90FlipNone)

                            Dim filter As New ResizeFilter
                            filter.Width = live_image.Width
                            filter.Height = live_image.Height
                            skin_custom = filter.ExecuteFilter(skin_custom)

                            Dim outputCover As New Bitmap(skin_custom.Width, skin_custom.Height)
                            Dim outputCoverDark As New Bitmap(live_image.Width, live_image.Height)
                            Dim outputColor As New Bitmap(live_image.Width, live_image.Height)
                            Dim g As Graphics = Graphics.FromImage(outputColor)

                            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                            g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

                            For x As Integer = 0 To live_image.Width - 1
                                For y As Integer = 0 To live_image.Height - 1
                                    Dim c_template As New Color
                                    Dim c_tile As New Color

                                    c_template = live_image.GetPixel(x, y)
                                    c_tile = skin_custom.GetPixel(x + (skin_custom.Width - live_image.Width) \ 2, y)

                                    If c_template.A > 0 Then
                                        If (c_template.R >= WhiteTollerance) And (c_template.G >= WhiteTollerance) And (c_template.B >= WhiteTollerance) Then
                                            outputCover.SetPixel(x, y, Color.FromArgb(140, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        ElseIf (c_template.R > BlackTollerance) And (c_template.G > BlackTollerance) And (c_template.B > BlackTollerance) Then
                                            outputCover.SetPixel(x, y, Color.FromArgb(190, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        Else
                                            outputCover.SetPixel(x, y, Color.FromArgb(60, c_tile.R, c_tile.G, c_tile.B))
                                            outputCoverDark.SetPixel(x, y, Color.FromArgb(255, c_template.R, c_template.G, c_template.B))
                                        End If
                                    End If
                                Next
                            Next
                            g.DrawImage(outputCoverDark, 0, 0)
                            g.DrawImage(outputCover, 0, 0)

                            If _resize <> Nothing Then
                                filter.Width = _resize.Width
                                filter.Height = _resize.Height
                                outputColor = filter.ExecuteFilter(outputColor)
                            End If
                            filter.Dispose()
                            filter = Nothing

                            returnimage = outputColor

                            g.Dispose()
                            g = Nothing
                            skin_custom.Dispose()
                            outputCover.Dispose()
                            outputCoverDark.Dispose()

                    End Select
            End Select
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Shadow pieces for the live frame: Top, Left and Right use the _r resources, and Bottom
    ''' returns Nothing.
    ''' </summary>
    Public Function GetSkin_MainLive_Metal_Shadow(_orientation As renvobex_Orientation) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _orientation
                Case renvobex_Orientation.Top
                    returnimage = My.Resources.renvobex_skin_live_shadow_top_r
                Case renvobex_Orientation.Left
                    returnimage = My.Resources.renvobex_skin_live_shadow_left_r
                Case renvobex_Orientation.Right
                    returnimage = My.Resources.renvobex_skin_live_shadow_right_r
            End Select

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Light pieces for the live frame, tinted unless hue is 0.
    ''' </summary>
    Public Function GetSkin_MainLive_Metal_Light(_orientation As renvobex_Orientation, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _orientation
                Case renvobex_Orientation.Top
                    returnimage = My.Resources.renvobex_skin_live_light_top_r
                Case renvobex_Orientation.Left
                    returnimage = My.Resources.renvobex_skin_live_light_left_r
                Case renvobex_Orientation.Right
                    returnimage = My.Resources.renvobex_skin_live_light_right_r
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Neon pieces for the live frame, with the same three sides and tint rule.
    ''' </summary>
    Public Function GetSkin_MainLive_Neon(_orientation As renvobex_Orientation, Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            Select Case _orientation
                Case renvobex_Orientation.Top
                    returnimage = My.Resources.renvobex_skin_live_neon_top_r
                Case renvobex_Orientation.Left
                    returnimage = My.Resources.renvobex_skin_live_neon_left_r
                Case renvobex_Orientation.Right
                    returnimage = My.Resources.renvobex_skin_live_neon_right_r
            End Select

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If

            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Fixed debug image for the live view; this and the tuning, keyboard, mouse and pad images
    ''' below are returned as stored.
    ''' </summary>
    Public Function GetSkin_MainLive_Debug() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_debug
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkin_MainLive_Tuning() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_tuning
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkin_MainLive_Keyboard() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_Keyboard
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkin_MainLive_Mouse() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_mouse
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkin_MainLive_Pad() As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_pad
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The tinted shadow colour comes from the keyboard's active image; the mouse and pad versions
    ''' below follow the same pattern.
    ''' </summary>
    Public Function GetSkin_MainLive_Keyboard_ShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_Keyboard_active

            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkin_MainLive_Mouse_ShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_mouse_active
            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function GetSkin_MainLive_Pad_ShadowColor(Optional _hue As Integer = 0) As Image
        Try
            Dim returnimage As Image = Nothing
            returnimage = My.Resources.renvobex_skin_live_pad_active
            If _hue <> Nothing Then
                Dim filter As New HSLFilter With {.Hue = _hue}
                returnimage = filter.ExecuteFilter(returnimage)
                filter.Dispose()
            End If
            Return returnimage
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Per rilevare chiamate ridondanti

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' Dispose(True) sets disposedValue; no getter in this class reads that flag.
    ''' </summary>
    Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub
#End Region

#End Region

End Class
