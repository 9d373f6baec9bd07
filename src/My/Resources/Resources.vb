Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Class jAnglicky

        ''' <summary>
        ''' Built on first use and then reused. Each class has its own manager, so jAnglicky and
        ''' jCesky never share a cache.
        ''' </summary>
        Private Shared resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Nothing by default, which makes lookups follow the thread's CurrentUICulture. Setting it
        ''' affects only this class, not jCesky.
        ''' </summary>
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        ''' <summary>
        ''' All members are Shared, so an instance of this class holds no state of its own.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' Built once and reused, so later lookups share the manager's cached resource
                ' sets.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name must match the embedded resource name exactly. After a
                    ' namespace or file rename, every GetString here throws
                    ' MissingManifestResourceException.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.jAnglicky", GetType(jAnglicky).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                ' Returns Nothing until set, and Nothing lets the UI culture choose the satellite.
                ' For example, with cs-CZ the manager tries cs-CZ, then cs, then the neutral
                ' resources in the main assembly.
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' Takes effect on the next property read. Strings already handed out are not
                ' refreshed.
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Celkové zisky k dnešnímu dni.
        '''</summary>
        Friend Shared ReadOnly Property CelkovyZisk() As String
            Get
                ' Keys are case-sensitive and must match the .resx entry. A missing key returns
                ' Nothing instead of throwing.
                Return ResourceManager.GetString("CelkovyZisk", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Černá.
        '''</summary>
        Friend Shared ReadOnly Property Cerna() As String
            Get
                Return ResourceManager.GetString("Cerna", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Červená.
        '''</summary>
        Friend Shared ReadOnly Property Cervena() As String
            Get
                Return ResourceManager.GetString("Cervena", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Česká ruleta.
        '''</summary>
        Friend Shared ReadOnly Property HranaSerie() As String
            Get
                Return ResourceManager.GetString("HranaSerie", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Import čísel.
        '''</summary>
        Friend Shared ReadOnly Property ImportCisel() As String
            Get
                Return ResourceManager.GetString("ImportCisel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Jazyk.
        '''</summary>
        Friend Shared ReadOnly Property Jazyk() As String
            Get
                Return ResourceManager.GetString("Jazyk", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Kolik sérií číst.
        '''</summary>
        Friend Shared ReadOnly Property KolikSerii() As String
            Get
                Return ResourceManager.GetString("KolikSerii", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Konec.
        '''</summary>
        Friend Shared ReadOnly Property Konec() As String
            Get
                Return ResourceManager.GetString("Konec", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Licha.
        '''</summary>
        Friend Shared ReadOnly Property Licha() As String
            Get
                Return ResourceManager.GetString("Licha", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Načtení čísel.
        '''</summary>
        Friend Shared ReadOnly Property NactiCisla() As String
            Get
                Return ResourceManager.GetString("NactiCisla", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nápověda.
        '''</summary>
        Friend Shared ReadOnly Property Nápověda() As String
            Get
                ' The key contains non-ASCII letters. The .resx entry must use the same Unicode
                ' form, or the lookup finds nothing.
                Return ResourceManager.GetString("Nápověda", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1. sázka je:.
        '''</summary>
        Friend Shared ReadOnly Property ProfitVSerii() As String
            Get
                Return ResourceManager.GetString("ProfitVSerii", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to I série sázek nám přináší.
        '''</summary>
        Friend Shared ReadOnly Property PrvniSazka() As String
            Get
                Return ResourceManager.GetString("PrvniSazka", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ruleta.
        '''</summary>
        Friend Shared ReadOnly Property Ruleta() As String
            Get
                Return ResourceManager.GetString("Ruleta", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sudá.
        '''</summary>
        Friend Shared ReadOnly Property Suda() As String
            Get
                Return ResourceManager.GetString("Suda", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Systémy.
        '''</summary>
        Friend Shared ReadOnly Property Systemy() As String
            Get
                Return ResourceManager.GetString("Systemy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ulož čísla.
        '''</summary>
        Friend Shared ReadOnly Property UlozCisla() As String
            Get
                Return ResourceManager.GetString("UlozCisla", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Verze.
        '''</summary>
        Friend Shared ReadOnly Property Verze() As String
            Get
                Return ResourceManager.GetString("Verze", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Vymaž.
        '''</summary>
        Friend Shared ReadOnly Property Vymaž() As String
            Get
                ' Same rule as Nápověda: an accented key needs the exact same code points to
                ' match.
                Return ResourceManager.GetString("Vymaž", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Vzkazy.
        '''</summary>
        Friend Shared ReadOnly Property Vzkazy() As String
            Get
                ' jCesky has the same keys, so a new string needs an entry and a property in both
                ' classes.
                Return ResourceManager.GetString("Vzkazy", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Class jCesky

        ''' <summary>
        ''' This cache is separate from jAnglicky's. The two classes list identical keys and must be
        ''' edited together.
        ''' </summary>
        Private Shared resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Independent of jAnglicky.Culture. Setting one leaves the other on the thread's UI
        ''' culture.
        ''' </summary>
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        ''' <summary>
        ''' This class has only Shared members, so no member needs an instance.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' First access builds the manager, and later accesses reuse it and its loaded
                ' resource sets.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name differs from jAnglicky only in the class part. It must track
                    ' the embedded .resources name, or every lookup below throws.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WindowsApplication1.jCesky", GetType(jCesky).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                ' Nothing unless a caller sets it.
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' Affects every property of jCesky from the next read on.
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Celkové zisky k dnešnímu dni.
        '''</summary>
        Friend Shared ReadOnly Property CelkovyZisk() As String
            Get
                ' Returns Nothing when the key is absent from every resource set checked.
                Return ResourceManager.GetString("CelkovyZisk", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Černá.
        '''</summary>
        Friend Shared ReadOnly Property Cerna() As String
            Get
                Return ResourceManager.GetString("Cerna", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Červená.
        '''</summary>
        Friend Shared ReadOnly Property Cervena() As String
            Get
                Return ResourceManager.GetString("Cervena", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Česká ruleta.
        '''</summary>
        Friend Shared ReadOnly Property HranaSerie() As String
            Get
                Return ResourceManager.GetString("HranaSerie", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Import čísel.
        '''</summary>
        Friend Shared ReadOnly Property ImportCisel() As String
            Get
                Return ResourceManager.GetString("ImportCisel", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Jazyk.
        '''</summary>
        Friend Shared ReadOnly Property Jazyk() As String
            Get
                Return ResourceManager.GetString("Jazyk", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Kolik sérií číst.
        '''</summary>
        Friend Shared ReadOnly Property KolikSerii() As String
            Get
                Return ResourceManager.GetString("KolikSerii", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Konec.
        '''</summary>
        Friend Shared ReadOnly Property Konec() As String
            Get
                Return ResourceManager.GetString("Konec", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Licha.
        '''</summary>
        Friend Shared ReadOnly Property Licha() As String
            Get
                Return ResourceManager.GetString("Licha", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Načtení čísel.
        '''</summary>
        Friend Shared ReadOnly Property NactiCisla() As String
            Get
                Return ResourceManager.GetString("NactiCisla", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Nápověda.
        '''</summary>
        Friend Shared ReadOnly Property Nápověda() As String
            Get
                ' Accented key. It must equal the .resx name in the same Unicode form, character
                ' for character.
                Return ResourceManager.GetString("Nápověda", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to 1. sázka je:.
        '''</summary>
        Friend Shared ReadOnly Property ProfitVSerii() As String
            Get
                Return ResourceManager.GetString("ProfitVSerii", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to I série sázek nám přináší.
        '''</summary>
        Friend Shared ReadOnly Property PrvniSazka() As String
            Get
                Return ResourceManager.GetString("PrvniSazka", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ruleta.
        '''</summary>
        Friend Shared ReadOnly Property Ruleta() As String
            Get
                Return ResourceManager.GetString("Ruleta", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Sudá.
        '''</summary>
        Friend Shared ReadOnly Property Suda() As String
            Get
                Return ResourceManager.GetString("Suda", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Systémy.
        '''</summary>
        Friend Shared ReadOnly Property Systemy() As String
            Get
                Return ResourceManager.GetString("Systemy", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Ulož čísla.
        '''</summary>
        Friend Shared ReadOnly Property UlozCisla() As String
            Get
                Return ResourceManager.GetString("UlozCisla", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Verze.
        '''</summary>
        Friend Shared ReadOnly Property Verze() As String
            Get
                Return ResourceManager.GetString("Verze", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Vymaž.
        '''</summary>
        Friend Shared ReadOnly Property Vymaž() As String
            Get
                ' Accented key, matched exactly like Nápověda above.
                Return ResourceManager.GetString("Vymaž", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized string similar to Vzkazy.
        '''</summary>
        Friend Shared ReadOnly Property Vzkazy() As String
            Get
                ' Keep this list in step with jAnglicky. A key present in only one class leaves
                ' the other language without that text.
                Return ResourceManager.GetString("Vzkazy", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
