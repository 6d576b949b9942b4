Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property G12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G12", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G120", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G121", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G122() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G122", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G123() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G123", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G124() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G124", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G125() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G125", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G126() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G126", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G127() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G127", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G129() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G129", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G130() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G130", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G131() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G131", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G132() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G132", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G133() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G133", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G134() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G134", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G135() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G135", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G136() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G136", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G137() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G137", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G138() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G138", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G139() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G139", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G14", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G140() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G140", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G141() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G141", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G142", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G143() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G143", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G144() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G144", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G145", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G146() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G146", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G147() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G147", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G148() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G148", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G149", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G15", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G151() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G151", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G152() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G152", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G153() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G153", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G154() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G154", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G155() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G155", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G156() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G156", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G157() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G157", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G158() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G158", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G159() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G159", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G160() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G160", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G161() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G161", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G162() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G162", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G163() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G163", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G164() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G164", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G165() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G165", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G166() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G166", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G167() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G167", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G168() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G168", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G169() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G169", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G17", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G170() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G170", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G171() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G171", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G172() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G172", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G173() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G173", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G174() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G174", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G175() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G175", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G176() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G176", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G177() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G177", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G178() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G178", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G179() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G179", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G18", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G180() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G180", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G181() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G181", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G182() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G182", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G183() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G183", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G184() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G184", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G185() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G185", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G186() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G186", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G187() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G187", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G188() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G188", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G189() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G189", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G19", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G190() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G190", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G191() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G191", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G192() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G192", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G193() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G193", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G194() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G194", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G195", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G196() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G196", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G197() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G197", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G198() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G198", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G199", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G20", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G200() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G200", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G201() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G201", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G202() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G202", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G203() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G203", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G204", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G205", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G206", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G207() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G207", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G208() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G208", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G209", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G21", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G210() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G210", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G211", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G212() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G212", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G213", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G214() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G214", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G214N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G214N", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G215() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G215", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G216() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G216", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G217() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G217", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G218() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G218", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G219() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G219", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G22", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G220() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G220", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G221() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G221", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G222() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G222", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G223() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G223", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G224() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G224", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G225() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G225", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G226() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G226", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
