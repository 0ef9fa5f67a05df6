Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_bulldog() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_bulldog", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_c100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_c100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_cbjms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_cbjms", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_cs5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_cs5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_cslr4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_cslr4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_cz75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_cz75", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_cz805() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_cz805", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_dao12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_dao12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_dbv12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_dbv12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_deagle44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_deagle44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_f2000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_f2000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_famas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_famas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_fn57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_fn57", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_fyjs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_fyjs", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_g36c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_g36c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_galil_ace21cqb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_galil_ace21cqb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_galil_ace23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_galil_ace23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_galil_ace52cqb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_galil_ace52cqb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_galil_ace53sv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_galil_ace53sv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_glock18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_glock18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_gol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_gol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_groza1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_groza1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_groza4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_groza4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_handflare() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_handflare", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_hawk12g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_hawk12g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_hk45c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_hk45c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_hvm_starstreak() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_hvm_starstreak", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_jng90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_jng90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_js2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_js2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_2142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_2142", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_bootknife() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_bootknife", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_bowie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_bowie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_carbon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_carbon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_combat_acb90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_combat_acb90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_diver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_diver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_improvised() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_improvised", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_neck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_neck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_precision() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_precision", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_scout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_scout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_sealknife() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_sealknife", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_survival() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_survival", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_tactical2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_tactical2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_tanto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_tanto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_trench() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_trench", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_knife_weaver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_knife_weaver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_l85a2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_l85a2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_l86a1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_l86a1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_l96a1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_l96a1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_lsat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_lsat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m1014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m1014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m16a4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m16a4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m18_smoke() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m18_smoke", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m1911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m1911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m200_srr61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m200_srr61", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m249", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m26mass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m26mass", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m34_incendiary() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m34_incendiary", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m40a5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m40a5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m416", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m4a1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m4a1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m60e4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m60e4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m67_grenade() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m67_grenade", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m82a3_far() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m82a3_far", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m84_flashbang() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m84_flashbang", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m93r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m93r", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_m98b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_m98b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_machete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_machete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_magpulpdr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_magpulpdr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_maresleg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_maresleg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mg4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mg4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mk11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mk11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mk153_smaw() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mk153_smaw", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mp412rex() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mp412rex", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mp443_grach() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mp443_grach", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mp7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mp7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mpx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mpx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mtar21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mtar21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_mx4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_mx4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_p226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_p226", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_p90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_p90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_pecheneg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_pecheneg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_pp2000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_pp2000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_qbb95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_qbb95", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_qbs09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_qbs09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_qbu88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_qbu88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_qbz951() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_qbz951", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_qsz_92() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_qsz_92", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_railgun() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_railgun", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_remington870() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_remington870", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_rfb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_rfb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_rgo_impact() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_rgo_impact", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_rpg7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_rpg7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_rpk12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_rpk12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_rpk74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_rpk74", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sa18_igla() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sa18_igla", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_saiga12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_saiga12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sar21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sar21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_scarh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_scarh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
