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
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR49", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR55", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR56", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HR9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HR9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property HsL9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HsL9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property I9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("I9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property J9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("J9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property K9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("K9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LL41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LL41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
