Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        Friend ReadOnly Property S21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property S9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("S9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SearchPDFWinGray() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SearchPDFWinGray", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl23", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl25", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl26", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl27", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl28", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl29", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl30", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl34", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl37", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl38", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl45() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl45", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl46", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl47", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property spl9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spl9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T18", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T19", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TABLE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TABLE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Typ9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Typ9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property V1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property V3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property V4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property V5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property V6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property V7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("V7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Z8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Z8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
