Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class dil_en
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("olaay.dil-en", GetType(dil_en).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ayarlar() As String
            Get
                Return ResourceManager.GetString("ayarlar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cik() As String
            Get
                Return ResourceManager.GetString("cik", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property digerinikilitle() As String
            Get
                Return ResourceManager.GetString("digerinikilitle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dosyaac() As String
            Get
                Return ResourceManager.GetString("dosyaac", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dur() As String
            Get
                Return ResourceManager.GetString("dur", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fare() As String
            Get
                Return ResourceManager.GetString("fare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gizle() As String
            Get
                Return ResourceManager.GetString("gizle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property goster() As String
            Get
                Return ResourceManager.GetString("goster", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gparametre() As String
            Get
                Return ResourceManager.GetString("gparametre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property hatagiderme() As String
            Get
                Return ResourceManager.GetString("hatagiderme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ikisi() As String
            Get
                Return ResourceManager.GetString("ikisi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property iptal() As String
            Get
                Return ResourceManager.GetString("iptal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property islembekle() As String
            Get
                Return ResourceManager.GetString("islembekle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kaydediyor() As String
            Get
                Return ResourceManager.GetString("kaydediyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitarasi() As String
            Get
                Return ResourceManager.GetString("kayitarasi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitbasla() As String
            Get
                Return ResourceManager.GetString("kayitbasla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitcihazi() As String
            Get
                Return ResourceManager.GetString("kayitcihazi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitismi() As String
            Get
                Return ResourceManager.GetString("kayitismi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kbasliyor() As String
            Get
                Return ResourceManager.GetString("kbasliyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kbitti() As String
            Get
                Return ResourceManager.GetString("kbitti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kkopyala() As String
            Get
                Return ResourceManager.GetString("kkopyala", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property klavye() As String
            Get
                Return ResourceManager.GetString("klavye", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kopyalayapistir() As String
            Get
                Return ResourceManager.GetString("kopyalayapistir", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lparametre() As String
            Get
                Return ResourceManager.GetString("lparametre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lparametreaktif() As String
            Get
                Return ResourceManager.GetString("lparametreaktif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property obasliyor() As String
            Get
                Return ResourceManager.GetString("obasliyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property obitti() As String
            Get
                Return ResourceManager.GetString("obitti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property oynat() As String
            Get
                Return ResourceManager.GetString("oynat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property oynuyor() As String
            Get
                Return ResourceManager.GetString("oynuyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property pdosyasi() As String
            Get
                Return ResourceManager.GetString("pdosyasi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property pencereboyutla() As String
            Get
                Return ResourceManager.GetString("pencereboyutla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property pk_sekli() As String
            Get
                Return ResourceManager.GetString("pk_sekli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sifre() As String
            Get
                Return ResourceManager.GetString("sifre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sifre2() As String
            Get
                Return ResourceManager.GetString("sifre2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sil() As String
            Get
                Return ResourceManager.GetString("sil", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property silinsinmi() As String
            Get
                Return ResourceManager.GetString("silinsinmi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property skoruma() As String
            Get
                Return ResourceManager.GetString("skoruma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property soynat() As String
            Get
                Return ResourceManager.GetString("soynat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tamam() As String
            Get
                Return ResourceManager.GetString("tamam", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tanim() As String
            Get
                Return ResourceManager.GetString("tanim", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tekrar() As String
            Get
                Return ResourceManager.GetString("tekrar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tusgonder() As String
            Get
                Return ResourceManager.GetString("tusgonder", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property zamanasimi() As String
            Get
                Return ResourceManager.GetString("zamanasimi", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class dil_tr
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("olaay.dil-tr", GetType(dil_tr).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ayarlar() As String
            Get
                Return ResourceManager.GetString("ayarlar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property cik() As String
            Get
                Return ResourceManager.GetString("cik", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property digerinikilitle() As String
            Get
                Return ResourceManager.GetString("digerinikilitle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dosyaac() As String
            Get
                Return ResourceManager.GetString("dosyaac", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property dur() As String
            Get
                Return ResourceManager.GetString("dur", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property fare() As String
            Get
                Return ResourceManager.GetString("fare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gizle() As String
            Get
                Return ResourceManager.GetString("gizle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property goster() As String
            Get
                Return ResourceManager.GetString("goster", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gparametre() As String
            Get
                Return ResourceManager.GetString("gparametre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property hatagiderme() As String
            Get
                Return ResourceManager.GetString("hatagiderme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ikisi() As String
            Get
                Return ResourceManager.GetString("ikisi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property iptal() As String
            Get
                Return ResourceManager.GetString("iptal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property islembekle() As String
            Get
                Return ResourceManager.GetString("islembekle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kaydediyor() As String
            Get
                Return ResourceManager.GetString("kaydediyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitarasi() As String
            Get
                Return ResourceManager.GetString("kayitarasi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitbasla() As String
            Get
                Return ResourceManager.GetString("kayitbasla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitcihazi() As String
            Get
                Return ResourceManager.GetString("kayitcihazi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kayitismi() As String
            Get
                Return ResourceManager.GetString("kayitismi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kbasliyor() As String
            Get
                Return ResourceManager.GetString("kbasliyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kbitti() As String
            Get
                Return ResourceManager.GetString("kbitti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kkopyala() As String
            Get
                Return ResourceManager.GetString("kkopyala", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property klavye() As String
            Get
                Return ResourceManager.GetString("klavye", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property kopyalayapistir() As String
            Get
                Return ResourceManager.GetString("kopyalayapistir", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lparametre() As String
            Get
                Return ResourceManager.GetString("lparametre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property lparametreaktif() As String
            Get
                Return ResourceManager.GetString("lparametreaktif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property obasliyor() As String
            Get
                Return ResourceManager.GetString("obasliyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property obitti() As String
            Get
                Return ResourceManager.GetString("obitti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property oynat() As String
            Get
                Return ResourceManager.GetString("oynat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property oynuyor() As String
            Get
                Return ResourceManager.GetString("oynuyor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property pdosyasi() As String
            Get
                Return ResourceManager.GetString("pdosyasi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property pencereboyutla() As String
            Get
                Return ResourceManager.GetString("pencereboyutla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property pk_sekli() As String
            Get
                Return ResourceManager.GetString("pk_sekli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sifre() As String
            Get
                Return ResourceManager.GetString("sifre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sifre2() As String
            Get
                Return ResourceManager.GetString("sifre2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sil() As String
            Get
                Return ResourceManager.GetString("sil", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property silinsinmi() As String
            Get
                Return ResourceManager.GetString("silinsinmi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property skoruma() As String
            Get
                Return ResourceManager.GetString("skoruma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property soynat() As String
            Get
                Return ResourceManager.GetString("soynat", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tamam() As String
            Get
                Return ResourceManager.GetString("tamam", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tanim() As String
            Get
                Return ResourceManager.GetString("tanim", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tekrar() As String
            Get
                Return ResourceManager.GetString("tekrar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tusgonder() As String
            Get
                Return ResourceManager.GetString("tusgonder", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property zamanasimi() As String
            Get
                Return ResourceManager.GetString("zamanasimi", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("olaay.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        Friend ReadOnly Property ac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ac", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property params() As String
            Get
                Return ResourceManager.GetString("params", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
