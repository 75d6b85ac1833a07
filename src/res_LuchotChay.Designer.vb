Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class res_LuchotChay

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Zmanim_Info_2016.res_LuchotChay", GetType(res_LuchotChay).Assembly)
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
                Return resourceCulture
            End Get
            Set(value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property Netivot_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Netivot_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property Tel_Aviv_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Tel_Aviv_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אבני_חפץ_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אבני_חפץ_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אומן_Europe_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אומן_Europe_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אומן_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אומן_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אומן_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אומן_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אומן_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אומן_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5769_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5769_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5770_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5770_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5775_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5775_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5776_() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5776_", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אופקים_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אופקים_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אור_יהודה_רמת_פינקס_נווה_אפרים_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אור_יהודה_רמת_פינקס_נווה_אפרים_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אורה_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אורה_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אחוזם_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אחוזם_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אחיסמך_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אחיסמך_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אילת_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אילת_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אילת_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אילת_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אילת_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אילת_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5780_Sunrise1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5780_Sunrise1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5781_Sunrise1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5781_Sunrise1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5782_Sunrise1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5782_Sunrise1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5783_Sunrise1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5783_Sunrise1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אלעד_מזור_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אלעד_מזור_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5787_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5787_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשדוד_Israel_5788_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשדוד_Israel_5788_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשקלון_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשקלון_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשקלון_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשקלון_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשקלון_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשקלון_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשקלון_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשקלון_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשקלון_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשקלון_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property אשקלון_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("אשקלון_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property באר_שבע_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("באר_שבע_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_ניכוי_הרים_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_ניכוי_הרים_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_ניכוי_הרים_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_ניכוי_הרים_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בית_שמש_ניכוי_הרים_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בית_שמש_ניכוי_הרים_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עילית_בניכוי_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עילית_בניכוי_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עילית_בניכוי_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עילית_בניכוי_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עילית_בניכוי_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עילית_בניכוי_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עילית_בניכוי_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עילית_בניכוי_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עילית_בניכוי_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עילית_בניכוי_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עילית_בניכוי_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עילית_בניכוי_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עילית_בניכוי_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עילית_בניכוי_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ביתר_עלית_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ביתר_עלית_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בני_ברק_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בני_ברק_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בנימינה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בנימינה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property בנימינה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("בנימינה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property גן_יבנה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("גן_יבנה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property גן_יבנה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("גן_יבנה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property גן_יבנה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("גן_יבנה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property גן_יבנה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("גן_יבנה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property גן_יבנה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("גן_יבנה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property דימונה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("דימונה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property דימונה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("דימונה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property דימונה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("דימונה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property דימונה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("דימונה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property דימונה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("דימונה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property הרצליה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("הרצליה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property הרצליה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("הרצליה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property הרצליה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("הרצליה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property הרצליה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("הרצליה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property הרצליה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("הרצליה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חברון_קרית_ארבע_Israel_5787_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חברון_קרית_ארבע_Israel_5787_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5774_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5774_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5775_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5775_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חדרה_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חדרה_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה___אוניברסיטה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה___אוניברסיטה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה___אוניברסיטה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה___אוניברסיטה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה___אוניברסיטה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה___אוניברסיטה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה___אוניברסיטה_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה___אוניברסיטה_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה___אוניברסיטה_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה___אוניברסיטה_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה___אוניברסיטה_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה___אוניברסיטה_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חיפה_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חיפה_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5787_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5787_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חפץ_חיים_Israel_5788_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חפץ_חיים_Israel_5788_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5779_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5779_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חריש_Israel_5784_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חריש_Israel_5784_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5777_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5777_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5778_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5778_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5779_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5779_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property חשמונאים_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("חשמונאים_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טבריה_טבריה_עילית_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טבריה_טבריה_עילית_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5779_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5779_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טירת_צבי_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טירת_צבי_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טלז_סטון_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טלז_סטון_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טלז_סטון_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טלז_סטון_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טלז_סטון_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טלז_סטון_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טלז_סטון_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טלז_סטון_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טלז_סטון_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טלז_סטון_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property טלז_סטון_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("טלז_סטון_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property יסודות_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("יסודות_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property יסודות_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("יסודות_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property יסודות_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("יסודות_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property יסודות_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("יסודות_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property יסודות_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("יסודות_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property יסודות_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("יסודות_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property ירושלים_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ירושלים_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_חסידים_רכסים_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_חסידים_רכסים_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_חסידים_רכסים_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_חסידים_רכסים_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_חסידים_רכסים_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_חסידים_רכסים_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_חסידים_רכסים_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_חסידים_רכסים_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_חסידים_רכסים_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_חסידים_רכסים_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_תפוח_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_תפוח_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_תפוח_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_תפוח_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_תפוח_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_תפוח_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כפר_תפוח_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כפר_תפוח_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כרמיאל_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כרמיאל_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כרמיאל_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כרמיאל_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כרמיאל_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כרמיאל_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כרמיאל_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כרמיאל_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כרמיאל_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כרמיאל_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property כרמיאל_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("כרמיאל_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לוד_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לוד_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לוד_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לוד_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לוד_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לוד_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לוד_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לוד_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5779_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5779_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property לייקווד_US_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("לייקווד_US_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מודיעין_עילית_בניכוי_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מודיעין_עילית_בניכוי_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מונסי_US_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מונסי_US_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מונסי_US_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מונסי_US_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מונסי_US_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מונסי_US_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מונסי_US_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מונסי_US_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מירון_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מירון_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מירון_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מירון_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מירון_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מירון_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעון_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעון_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעלות_תרשיחה_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעלות_תרשיחה_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעלות_תרשיחה_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעלות_תרשיחה_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעלות_תרשיחה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעלות_תרשיחה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מעלות_תרשיחה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מעלות_תרשיחה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מקסיקו_סיטי_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מקסיקו_סיטי_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מקסיקו_סיטי_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מקסיקו_סיטי_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מקסיקו_סיטי_Mexico_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מקסיקו_סיטי_Mexico_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מקסיקו_סיטי_Mexico_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מקסיקו_סיטי_Mexico_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מקסיקו_סיטי_Mexico_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מקסיקו_סיטי_Mexico_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property מקסיקו_סיטי_Mexico_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("מקסיקו_סיטי_Mexico_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נס_הרים_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נס_הרים_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נס_הרים_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נס_הרים_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נס_הרים_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נס_הרים_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נס_הרים_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נס_הרים_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נצרת_עילית_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נצרת_עילית_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נצרת_עילית_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נצרת_עילית_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נצרת_עילית_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נצרת_עילית_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתיבות_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתיבות_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property נתניה_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("נתניה_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property סאן_פאולו_Brazil_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("סאן_פאולו_Brazil_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property סאן_פאולו_Brazil_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("סאן_פאולו_Brazil_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property סאן_פאולו_Brazil_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("סאן_פאולו_Brazil_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5779_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5779_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5784_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5784_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5785_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5785_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5786_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5786_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5787_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5787_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5787_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5787_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5788_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5788_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property עפולה_Israel_5788_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("עפולה_Israel_5788_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5779_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5779_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פסגות_Israel_5784_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פסגות_Israel_5784_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פתח_תקווה_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פתח_תקווה_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פתח_תקווה_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פתח_תקווה_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פתח_תקווה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פתח_תקווה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פתח_תקווה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פתח_תקווה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פתח_תקווה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פתח_תקווה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פתח_תקווה_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פתח_תקווה_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property פתח_תקווה_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("פתח_תקווה_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5786_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5786_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צור_הדסה_Israel_5787_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צור_הדסה_Israel_5787_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צפת_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צפת_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צפת_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צפת_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צפת_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צפת_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צפת_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צפת_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property צפת_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("צפת_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_אתא_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_אתא_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_אתא_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_אתא_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_אתא_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_אתא_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_אתא_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_אתא_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_גת_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_גת_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ים_מוצקין_ביאליק_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ים_מוצקין_ביאליק_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ים_מוצקין_ביאליק_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ים_מוצקין_ביאליק_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ים_מוצקין_ביאליק_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ים_מוצקין_ביאליק_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ים_מוצקין_ביאליק_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ים_מוצקין_ביאליק_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ים_מוצקין_ביאליק_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ים_מוצקין_ביאליק_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_מלאכי_Israel_5774_Sunrise1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_מלאכי_Israel_5774_Sunrise1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_מלאכי_Israel_5775_Sunrise1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_מלאכי_Israel_5775_Sunrise1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_מלאכי_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_מלאכי_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_מלאכי_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_מלאכי_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_מלאכי_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_מלאכי_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_מלאכי_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_מלאכי_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_מלאכי_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_מלאכי_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property קרית_ספר_Israel_5785_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("קרית_ספר_Israel_5785_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רחובות_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רחובות_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמות_שש_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמות_שש_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמות_שש_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמות_שש_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמות_שש_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמות_שש_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמות_שש_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמות_שש_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמות_שש_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמות_שש_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמות_שש_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמות_שש_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_בניכוי_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_בניכוי_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_בניכוי_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_בניכוי_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_בניכוי_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_בניכוי_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_ג__Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_ג__Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_ג__Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_ג__Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_ג__Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_ג__Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_ג__Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_ג__Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_ג__Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_ג__Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רמת_בית_שמש_ג__Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רמת_בית_שמש_ג__Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רעננה_כפר_סבא_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רעננה_כפר_סבא_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רעננה_כפר_סבא_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רעננה_כפר_סבא_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רעננה_כפר_סבא_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רעננה_כפר_סבא_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רעננה_כפר_סבא_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רעננה_כפר_סבא_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רעננה_כפר_סבא_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רעננה_כפר_סבא_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רעננה_כפר_סבא_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רעננה_כפר_סבא_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property רעננה_כפר_סבא_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("רעננה_כפר_סבא_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property שדרות_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("שדרות_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property שדרות_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("שדרות_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property שדרות_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("שדרות_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property שדרות_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("שדרות_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property שדרות_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("שדרות_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5774_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5774_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5775_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5775_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5776_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5776_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5777_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5777_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5778_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5778_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5780_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5780_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5781_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5781_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5782_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5782_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5783_Sunset() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5783_Sunset", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_אביב_בת_ים_חולון_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_אביב_בת_ים_חולון_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_ציון_כוכב_יעקב_Israel_5779_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_ציון_כוכב_יעקב_Israel_5779_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_ציון_כוכב_יעקב_Israel_5780_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_ציון_כוכב_יעקב_Israel_5780_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_ציון_כוכב_יעקב_Israel_5781_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_ציון_כוכב_יעקב_Israel_5781_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_ציון_כוכב_יעקב_Israel_5782_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_ציון_כוכב_יעקב_Israel_5782_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_ציון_כוכב_יעקב_Israel_5783_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_ציון_כוכב_יעקב_Israel_5783_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תל_ציון_כוכב_יעקב_Israel_5784_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תל_ציון_כוכב_יעקב_Israel_5784_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Byte[].
        '''</summary>
        Friend Shared ReadOnly Property תפרח_Israel_5770_Sunrise() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("תפרח_Israel_5770_Sunrise", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
    End Class
End Namespace
