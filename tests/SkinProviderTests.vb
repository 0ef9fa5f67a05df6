''' <summary>
''' Every image resource is the same 38x38 placeholder in one colour, so a piece is recognised by
''' its size and colour.
''' </summary>
Public Class SkinProviderTests

    ''' <summary>
    ''' The placeholder colour; 200, 120 and 60 are also the template channels that the custom
    ''' blends mix in.
    ''' </summary>
    Private Shared ReadOnly Placeholder As Color = Color.FromArgb(255, 200, 120, 60)
    Private Shared ReadOnly Skins() As renvobex_Skin_Subscription = CType([Enum].GetValues(GetType(renvobex_Skin_Subscription)), renvobex_Skin_Subscription())
    Private Shared ReadOnly Orientations() As renvobex_Orientation = CType([Enum].GetValues(GetType(renvobex_Orientation)), renvobex_Orientation())
    Private Shared ReadOnly Corners() As renvobex_CornerOrientation = CType([Enum].GetValues(GetType(renvobex_CornerOrientation)), renvobex_CornerOrientation())

    ''' <summary>
    ''' Checks only the size and the centre pixel (19, 19), which is enough to tell a resource from
    ''' a scaled, tinted or grey copy.
    ''' </summary>
    Private Shared Sub AssertPlaceholder(image As Bitmap)
        Assert.Equal(New Size(38, 38), image.Size)
        Assert.Equal(Placeholder, image.GetPixel(19, 19))
    End Sub

    <Fact>
    Public Sub SubscriptionSkins_GiveBackgroundTitleAndShadowsForEverySkin()
        Dim provider As New renvobex_SkinProvider()
        For Each skin In Skins
            AssertPlaceholder(provider.GetSkinImage(skin))
            AssertPlaceholder(provider.GetSkinImageShadow(skin))
            AssertPlaceholder(provider.GetSkinTitle(skin))
            AssertPlaceholder(provider.GetSkinTitleShadow(skin))
        Next
    End Sub

    <Fact>
    Public Sub SubscriptionSkins_GiveCornersMetalAndArrowsForEveryOrientation()
        ' Custom is left out because its pieces come from the sheet tile, which CustomSkinTests
        ' covers.
        For Each skin In Skins.Where(Function(s) s <> renvobex_Skin_Subscription.Custom)
            Dim provider As New renvobex_SkinProvider(skin)
            For Each corner In Corners
                AssertPlaceholder(provider.GetSkinCorner(corner))
            Next
            For Each orientation In Orientations
                AssertPlaceholder(provider.GetSkinMetal(orientation))
                AssertPlaceholder(provider.GetSkinArrow(orientation))
            Next
        Next
    End Sub

    <Fact>
    Public Sub SubscriptionSkins_ValueWithoutCaseGivesNothing()
        ' 9 is a value no case handles, so the lookups by skin give Nothing instead of throwing.
        Dim unknown As renvobex_Skin_Subscription = CType(9, renvobex_Skin_Subscription)
        ' Built from the Custom subscription without a tile position, the provider gives Nothing
        ' for corner, metal and arrow.
        Dim provider As New renvobex_SkinProvider(renvobex_Skin_Subscription.Custom)
        Assert.Null(provider.GetSkinImage(unknown))
        Assert.Null(provider.GetSkinTitleShadow(unknown))
        Assert.Null(provider.GetSkinCorner(renvobex_CornerOrientation.TopLeft))
        Assert.Null(provider.GetSkinMetal(renvobex_Orientation.Top))
        Assert.Null(provider.GetSkinArrow(renvobex_Orientation.Top))
    End Sub

    <Fact>
    Public Sub HueTint_TurnsHueAndKeepsAlpha()
        Dim provider As New renvobex_SkinProvider(renvobex_Skin_Subscription.Wood)
        Dim image As New Bitmap(2, 1)
        image.SetPixel(0, 0, Color.FromArgb(128, 200, 120, 60))
        Dim tinted As Bitmap = provider.GetColorizedImage(image, 120)
        ' A turn of +120 degrees rotates the channels, so (200, 120, 60) becomes (60, 200, 120),
        ' and alpha 128 is kept.
        Assert.Equal(Color.FromArgb(128, 60, 200, 120), tinted.GetPixel(0, 0))
        ' The second pixel was never set, so it starts transparent and stays transparent after
        ' tinting.
        Assert.Equal(0, tinted.GetPixel(1, 0).A)
        ' Turning by −120 degrees rotates the other way, giving (120, 60, 200).
        Dim shadow As Bitmap = provider.GetSkinImageShadowColor(renvobex_Skin_Subscription.Wood, -120)
        Assert.Equal(Color.FromArgb(255, 120, 60, 200), shadow.GetPixel(5, 5))
    End Sub

    <Fact>
    Public Sub HueTint_ZeroHandsBackTheImageUntouched()
        Dim provider As New renvobex_SkinProvider(renvobex_Skin_Subscription.Wood)
        Dim image As New Bitmap(1, 1)
        ' A hue of 0 returns the very same instance, not a copy, so callers must not dispose the
        ' result separately.
        Assert.Same(image, provider.GetColorizedImage(image, 0))
        ' Without a hue argument, the shadow comes back untouched.
        AssertPlaceholder(provider.GetSkinImageShadowColor(renvobex_Skin_Subscription.Wood))
    End Sub

    <Fact>
    Public Sub Resize_GivesThatSizeAndZeroKeepsTheResourceSize()
        Dim provider As New renvobex_SkinProvider(renvobex_Skin_Subscription.Metal)
        ' GetHighLight and GetClassImage scale to any requested size.
        Assert.Equal(New Size(80, 20), provider.GetHighLight(renvobex_Orientation.Left, 0, New Size(80, 20)).Size)
        Assert.Equal(New Size(7, 9), provider.GetClassImage("renvobex_bf1_weapon_m95i", New Size(7, 9)).Size)
        ' A size of 0x0 means no scaling, so the 38x38 resource is returned as it is.
        AssertPlaceholder(provider.GetHighLight(renvobex_Orientation.Left, 0, New Size(0, 0)))
    End Sub

    <Fact>
    Public Sub GetGameCover_GreyWhenDisabledAsStoredWhenEnabledNothingWhenUnknown()
        Dim provider As New renvobex_SkinProvider()
        Dim grey As Bitmap = provider.GetGameCover("renvobex_skin_cover_BFH", False)
        ' The disabled cover is the luminance grey: 0.3 × 200 + 0.59 × 120 + 0.11 × 60 = 137.4,
        ' which becomes 137 on all three channels.
        Assert.Equal(Color.FromArgb(255, 137, 137, 137), grey.GetPixel(0, 0))
        AssertPlaceholder(provider.GetGameCover("renvobex_skin_cover_BFH", True))
        ' An unknown cover name gives Nothing whether it is enabled or disabled.
        Assert.Null(provider.GetGameCover("no_such_cover", True))
        Assert.Null(provider.GetGameCover("no_such_cover", False))
    End Sub

    <Fact>
    Public Sub GetKeyboardControl_ManufacturerInAnyCaseLayoutInUpperCaseOnly()
        Dim provider As New renvobex_SkinProvider()
        AssertPlaceholder(provider.GetKeyboardControl("UK", "LogiTech"))
        AssertPlaceholder(provider.GetKeyboardControl("JP", "GENERIC"))
        ' A lower-case layout fails even though the manufacturer matches in any case.
        Assert.Null(provider.GetKeyboardControl("uk", "razer"))
        Assert.Null(provider.GetKeyboardControl("JP", "logitech"))
        ' A missing manufacturer gives Nothing rather than an exception.
        Assert.Null(provider.GetKeyboardControl("US", Nothing))
    End Sub

    <Fact>
    Public Sub Monitors_OneToThreeHaveAnImageAndOthersNothing()
        Dim provider As New renvobex_SkinProvider()
        ' Monitors 1 to 3 have images; 0 and 4 fall outside that range and give Nothing.
        For monitor = 1 To 3
            AssertPlaceholder(provider.GetMultimonitorRENVOBEX(monitor))
            AssertPlaceholder(provider.GetMultimonitorLive(monitor))
        Next
        Assert.Null(provider.GetMultimonitorRENVOBEX(4))
        Assert.Null(provider.GetMultimonitorLive(0))
    End Sub

    <Fact>
    Public Sub GetLogo_LoginLogoForAnySkinAndSkinLogoForSubscriptionSkins()
        Dim custom As New renvobex_SkinProvider(New Point(1, 1))
        AssertPlaceholder(custom.GetLogo(renvobex_Logo.LoginRENVOBEX))
        ' A custom skin still has the login logo but no main logo.
        Assert.Null(custom.GetLogo(renvobex_Logo.MainRENVOBEX))
        AssertPlaceholder(New renvobex_SkinProvider(renvobex_Skin_Subscription.Gold).GetLogo(renvobex_Logo.Golive))
    End Sub

    <Fact>
    Public Sub GetBackGroundAndSkinSelector()
        Dim provider As New renvobex_SkinProvider()
        AssertPlaceholder(provider.GetBackGround(renvobex_BackGround.anchortuning_options_background))
        Assert.Null(provider.GetBackGround(CType(99, renvobex_BackGround)))
        Assert.Equal(New Size(600, 151), provider.GetSkinSelector().Size)
        ' The selector shadow is 8 pixels larger than the selector in each dimension.
        Assert.Equal(New Size(608, 159), provider.GetSkinSelectorShadow().Size)
    End Sub

    <Fact>
    Public Sub ColorFromHSV_WorkedExample()
        ' At 90 degrees with full saturation and value, green is full, blue is zero and red is
        ' half of 255, expected as 128.
        Assert.Equal(Color.FromArgb(255, 128, 255, 0), New renvobex_SkinProvider().ColorFromHSV(90, 1, 1))
    End Sub

End Class
