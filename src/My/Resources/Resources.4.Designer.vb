Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property H_L9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H&L9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HL9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HL9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_b() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_b", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_c() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_c", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_d() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_d", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_e() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_e", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_f() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_f", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_g() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_g", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_h() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_h", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_i() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_i", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_ii() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_ii", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_J() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_J", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_K() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_K", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_l", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_m", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_n() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_n", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_p", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_q() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_q", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_r", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_s() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_s", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_t() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_t", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_u() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_u", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_v() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_v", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp_w() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp_w", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Hlp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Hlp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
