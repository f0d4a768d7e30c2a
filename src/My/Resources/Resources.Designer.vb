Namespace My.Resources
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module Resources
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '<summary>
    '  Returns the cached ResourceManager instance used by this class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("zil.Resources", GetType(Resources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '<summary>
    '  Geçersiz kılınan geçerli iş parçacığının CurrentUICulture özelliğini, tüm
    '  kaynak aramaları için kullanmak üzere geçersiz kılar.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property _10yil() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("10yil", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property anafon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("anafon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property ara_sayfa_fon() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ara_sayfa_fon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property ara_sayfa_fon_1120_sn() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ara_sayfa_fon_1120_sn", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property backward64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("backward64", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property bar_ust1() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bar_ust1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property buton01() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("buton01", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property delete() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("delete", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property dosya() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("dosya", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property forward64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("forward64", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property ikn_sec_kaldir16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ikn_sec_kaldir16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property ikn_sec16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("ikn_sec16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property kapat() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kapat", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property kayit() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kayit", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property kayit32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("kayit32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property logo_kirmizi() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("logo_kirmizi", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property orta() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("orta", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property Pause64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Pause64", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property Play32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Play32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property Play64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Play64", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property sil() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("sil", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property simge_durumu() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("simge_durumu", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property Stop32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Stop32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property Stop64() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Stop64", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property Trumpet() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Trumpet", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '<summary>
    '  İlişkili kültüre yerelleştirilmiş bir System.Drawing.Bitmap türü arar.
    '</summary>
    Friend ReadOnly Property Turkey() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Turkey", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Module
End Namespace
