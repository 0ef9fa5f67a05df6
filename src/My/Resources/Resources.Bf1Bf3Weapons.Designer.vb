Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_m95i() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_m95i", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_m95m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_m95m", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_m97b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_m97b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_m97h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_m97h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_m97s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_m97s", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_madsenl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_madsenl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_madsens() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_madsens", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_madsent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_madsent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mars() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mars", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_martinii() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_martinii", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mauserc96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mauserc96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mg0815() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mg0815", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mg15l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mg15l", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mg15s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mg15s", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mg15st() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mg15st", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mlem1903() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mlem1903", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_model10af() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_model10af", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_model10ah() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_model10ah", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_model10as() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_model10as", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mondragonoptical() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mondragonoptical", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mondragonsniper() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mondragonsniper", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mondragonstorm() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mondragonstorm", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mosin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mosin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mp18e() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mp18e", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mp18o() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mp18o", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_mp18t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_mp18t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_nagantrev() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_nagantrev", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_nro3revolver() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_nro3revolver", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_Obrez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_Obrez", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_p08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_p08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_p08pistol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_p08pistol", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_parabellum() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_parabellum", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_pieperm1983() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_pieperm1983", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_raider() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_raider", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_repetierpistolem1912() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_repetierpistolem1912", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_ribeyrolles() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_ribeyrolles", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_rsc1917() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_rsc1917", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_rsc1917f() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_rsc1917f", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_russiani() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_russiani", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_russians() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_russians", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_russiant() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_russiant", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_sawedoff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_sawedoff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_selbstlader1906f() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_selbstlader1906f", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_Sjogren_Inertial() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_Sjogren_Inertial", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_smg0818() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_smg0818", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_smlec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_smlec", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_smlei() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_smlei", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_smlem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_smlem", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_tankhunter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_tankhunter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_vetterli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_vetterli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_villarperosa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_villarperosa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf1_weapon_wex() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf1_weapon_wex", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_assault_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_assault_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_assault_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_assault_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_assault_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_assault_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_assault_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_assault_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_engineer_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_engineer_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_sniper_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_sniper_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_sniper_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_sniper_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_sniper_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_sniper_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_sniper_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_sniper_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_support_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_support_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_support_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_support_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_support_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_support_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_gadget1_support_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_gadget1_support_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_grenades_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_grenades_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_knife_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_knife_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_a91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_a91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_aek971() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_aek971", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_ak74m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_ak74m", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_aks74u() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_aks74u", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_an94() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_an94", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_asval() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_asval", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_dao12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_dao12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_f2000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_f2000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_g3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_g3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_g36c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_g36c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_glock17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_glock17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_glock17_silenced() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_glock17_silenced", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_glock18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_glock18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_glock18_silenced() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_glock18_silenced", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_kh2002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_kh2002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m1014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m1014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m16a4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m16a4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m1911() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m1911", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m1911flashlight_fancy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m1911flashlight_fancy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m1911silenced_fancy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m1911silenced_fancy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m1911tactical_fancy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m1911tactical_fancy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m240() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m240", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m249() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m249", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m40a5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m40a5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m416() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m416", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Egy Bitmap típusú lokalizált erőforrást keres.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m4a1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m4a1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
