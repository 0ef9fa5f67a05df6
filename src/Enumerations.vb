' Defines the named integer constants used across the program: identifiers for ini sections and
' keys, logo and LCD logo variants, skin kinds and subscription skins, corner and side
' orientations, fire modes, and background identifiers. Every member has an explicit value, so
' integers that are stored or compared keep their meaning even if members are reordered.
Imports System.Drawing

''' <summary>
''' Values start at 1, so an uninitialized variable of this enum holds 0, which matches no member.
''' </summary>
Public Enum renvobex_iniSections
    Login_RememberMe = 1
    Login_Skin = 2
End Enum
Public Enum renvobex_iniKeys
    eMail = 0
    UserName = 1
    Password = 2
    skin_type = 3
    skin_subscription = 4
    skin_custom = 5
    skin_lightintensity = 6
    skin_color = 7
    skin_random_color = 8
    skin_random_skin = 9
End Enum
Public Enum renvobex_Logo
    LoginRENVOBEX = 0
    Login40 = 1
    MainRENVOBEX = 2
    Main40 = 3
    Golive = 4
End Enum
Public Enum renvobex_Logo_LCD
    Color = 0
    Mono = 1
End Enum
Public Enum renvobex_Type_Skin As Integer
    subscription = 0
    custom = 1
End Enum
Public Enum renvobex_Skin_Subscription
    Wood = 0
    Metal = 1
    Silver = 2
    Gold = 3
    GoldOld = 4
    Custom = 5
End Enum
Public Enum renvobex_CornerOrientation
    TopLeft = 0
    TopRight = 1
    BottomLeft = 2
    BottomRight = 3
End Enum
Public Enum renvobex_Orientation
    Top = 0
    Bottom = 1
    Left = 2
    Right = 3
End Enum

Public Enum renvobex_firemode
    _single = 0
    _burst = 1
    _auto = 2
End Enum

Public Enum renvobex_BackGround As Integer
    login = 0
    main = 1
    bodycontent = 2
    commongrid = 3
    ''' <summary>
    ''' commongrid_shadow shares the value 3 with commongrid, so the two compare equal and cannot be
    ''' told apart once reduced to an integer; converting 3 back yields a single name.
    ''' </summary>
    commongrid_shadow = 3
    loadoutgrid_weapon = 4
    loadoutgrid_classes = 5
    loadoutgrid_selectedloadout = 6
    loadoutgrid_selectedclass = 7
    loadoutgrid_skinAction = 8
    loadoutgrid_skinwasd = 9
    loadoutgrid_skindebug = 10
    loadoutgrid_keyboard_control = 11
    loadoutgrid_skinski = 12
    loadoutgrid_skinsubmacros = 13
    loadoutgrid_skinextra = 14
    loadoutgrid_skinextra2 = 15
    loadoutgrid_wselector = 16
    loadoutgrid_normalmacro = 17
    loadoutgrid_aimmode = 18
    loadoutgrid_weaponinfo = 19
    grid_graphrecoil = 20
    live_background = 21
    anchortuning_background = 22
    anchortuning_options_background = 23
End Enum
