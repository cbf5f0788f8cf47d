Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property bajtici_ucitel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bajtici_ucitel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property červený() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("červený", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cm2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cm2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jehlan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jehlan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jehlan_4bok_300() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jehlan_4bok_300", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Jehlan_obr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Jehlan_obr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Jehlan_obr2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Jehlan_obr2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Jehlan_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Jehlan_S", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Jehlan_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Jehlan_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jehlan2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jehlan2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kočka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kočka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property komín() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("komín", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property konec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("konec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property koule() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("koule", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Koule_obr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Koule_obr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Koule_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Koule_S", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Koule_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Koule_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property koule1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("koule1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property koule2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("koule2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property krychle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("krychle", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property krychle__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("krychle__1_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Krychle_obr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Krychle_obr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Krychle_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Krychle_S", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Krychle_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Krychle_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property krychle1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("krychle1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property krychle2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("krychle2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kuzel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kuzel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kužel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kužel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kuzel_obr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kuzel_obr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kuzel_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kuzel_S", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kuzel_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kuzel_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kvadr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kvadr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kvádr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kvádr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kvádr_obr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kvádr_obr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kvadr_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kvadr_S", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Kvadr_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kvadr_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property květináč() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("květináč", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kytka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kytka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property míč() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("míč", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property modrý() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modrý", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oko() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oko", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property orange() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("orange", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property peřina() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("peřina", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rubikova_kostka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rubikova_kostka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slunce() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slunce", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spací_pytel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spací_pytel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property struhadlo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("struhadlo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property svíčka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("svíčka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property svíčka_válec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("svíčka_válec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property svíčka_válec1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("svíčka_válec1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property svíčka1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("svíčka1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trubka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trubka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property úvod() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("úvod", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property úvod1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("úvod1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property valec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("valec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property válec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("válec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Válec_obr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Válec_obr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Valec_S() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Valec_S", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Valec_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Valec_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property válec1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("válec1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property válec2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("válec2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vzorec_jehlan_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vzorec_jehlan_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vzorec_jehlan_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vzorec_jehlan_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vzorec_jehlan_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vzorec_jehlan_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zásuvka() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zásuvka", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zásuvka1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zásuvka1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zeměkoule() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zeměkoule", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zeměkoule1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zeměkoule1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property žluty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("žluty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
