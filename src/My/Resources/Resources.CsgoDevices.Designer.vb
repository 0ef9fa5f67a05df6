Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_scarhsv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_scarhsv", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_scorpion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_scorpion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_scoutelite() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_scoutelite", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sg553lb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sg553lb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_shank() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_shank", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_shorty12g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_shorty12g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sks() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sks", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_spas12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_spas12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sr2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sr2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sr338() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sr338", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_srs_338recon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_srs_338recon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_steyraug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_steyraug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sv98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sv98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_svd12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_svd12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_sw40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_sw40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_taurus44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_taurus44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_type88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_type88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_type95b1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_type95b1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_ultimax() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_ultimax", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_ump() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_ump", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_ump9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_ump9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_unica6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_unica6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_usas12_bp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_usas12_bp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_utas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_utas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_v40_mini() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_v40_mini", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_control_grid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_control_grid", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_control_grid_bullet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_control_grid_bullet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_grenades_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_grenades_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_grenades_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_grenades_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_grenades_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_grenades_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_grenades_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_grenades_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_grenades_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_grenades_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_grenades_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_grenades_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_CSGO_knife_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_CSGO_knife_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_57go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_57go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Ak47go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Ak47go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Auggo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Auggo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Awpgo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Awpgo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Csgousp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Csgousp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_CZ75go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_CZ75go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_deagle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_deagle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Elitego() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Elitego", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Famasgo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Famasgo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_G3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_G3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Galilar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Galilar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Galilhud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Galilhud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Glockgo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Glockgo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_M1014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_M1014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_M2_Browning_brush() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_M2_Browning_brush", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_M249go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_M249go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_M3hud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_M3hud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_M4a1_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_M4a1_s", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_M4a1hud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_M4a1hud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_M4a4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_M4a4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Mac10go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Mac10go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Mag7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Mag7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Mp5hud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Mp5hud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Mp7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Mp7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Mp9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Mp9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Negev() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Negev", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Nova() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Nova", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_P2000go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_P2000go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_P228hud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_P228hud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_P250go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_P250go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_P90go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_P90go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Pp19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Pp19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_revolver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_revolver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Sawedoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Sawedoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Scar20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Scar20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Scouthud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Scouthud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Sg550hud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Sg550hud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Sg552hud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Sg552hud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Sg556() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Sg556", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Ssg08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Ssg08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Tec9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Tec9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Tmphud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Tmphud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Ump45go() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Ump45go", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Usphud_cz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Usphud_cz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_csgo_weapon_Usphud_cz_r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_csgo_weapon_Usphud_cz_r", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_controller_xbox360() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_controller_xbox360", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_controller_xboxone() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_controller_xboxone", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_blackwidow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_blackwidow", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_blackwidowte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_blackwidowte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_blackwidowx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_blackwidowx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_blackwidowxte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_blackwidowxte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_deathstalker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_deathstalker", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_g13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_g13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_g19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_g19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_g213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_g213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_g410() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_g410", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_g510() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_g510", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_device_keyboard_g610() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_device_keyboard_g610", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
