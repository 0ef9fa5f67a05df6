Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m60", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m9_flashlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m9_flashlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m9_silenced() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m9_silenced", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m93r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m93r", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_m98b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_m98b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_magpul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_magpul", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_mk11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_mk11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_mp412rex() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_mp412rex", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_mp443_flashlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_mp443_flashlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_mp443_grach() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_mp443_grach", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_mp443_silenced() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_mp443_silenced", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_mp7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_mp7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_p90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_p90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_pecheneg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_pecheneg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_pp2000() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_pp2000", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_remington870() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_remington870", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_rpk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_rpk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_saiga12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_saiga12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_scarh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_scarh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_sg553lb() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_sg553lb", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_sks() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_sks", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_sv98() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_sv98", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_svd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_svd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_taurus_scope() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_taurus_scope", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_taurus44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_taurus44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_type88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_type88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_ump() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_ump", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_usas12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_usas12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_famas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_famas", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_hk53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_hk53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_jackhammer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_jackhammer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_l85a2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_l85a2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_l96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_l96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_mg36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_mg36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_pp19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_pp19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_qbb95() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_qbb95", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_qbu88() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_qbu88", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp1_qbz95b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp1_qbz95b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_acr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_acr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_hk417() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_hk417", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_jng90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_jng90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_l86() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_l86", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_lsat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_lsat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_mp5k() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_mp5k", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_mtar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_mtar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_scarl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_scarl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_spas12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_spas12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp2_steyraug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp2_steyraug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp4_crossbowkobra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp4_crossbowkobra", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf3_weapon_xp4_crossbowriflescope() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf3_weapon_xp4_crossbowriflescope", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_assault_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_assault_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_assault_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_assault_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_assault_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_assault_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_assault_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_assault_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_assault_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_assault_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_assault_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_assault_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_engineer_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_engineer_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_sniper_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_sniper_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_gadget1_support_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_gadget1_support_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_a91() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_a91", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_acwr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_acwr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_aek971() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_aek971", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_ak12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_ak12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_ak5c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_ak5c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_aku12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_aku12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_amr_far() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_amr_far", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_an94() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_an94", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_ar160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_ar160", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_asval() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_asval", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property renvobex_bf4_weapon_aws() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("renvobex_bf4_weapon_aws", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
