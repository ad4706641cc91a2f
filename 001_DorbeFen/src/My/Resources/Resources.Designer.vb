Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DorbeFen.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property AnelloDiffusore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnelloDiffusore", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AnelloDiffusore_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnelloDiffusore_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CalottaDiProtezione() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CalottaDiProtezione", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CalottaGasVorticoso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CalottaGasVorticoso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CalottaUgello() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CalottaUgello", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CappuccioSchermato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CappuccioSchermato", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CappuccioSchermato_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CappuccioSchermato_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CappuccioTenutaUgello() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CappuccioTenutaUgello", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CappuccioTenutaUgello_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CappuccioTenutaUgello_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Catodo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Catodo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Elettrodo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Elettrodo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Elettrodo_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Elettrodo_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GuidaPerGas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GuidaPerGas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoNew() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoNew", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoNew1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoNew1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoNew2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoNew2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Schermo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Schermo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Schermo_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Schermo_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Torcia_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Torcia_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TuboAcqua() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TuboAcqua", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TuboAcqua_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TuboAcqua_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TuboRaffreddamento() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TuboRaffreddamento", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ugello() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ugello", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ugello_XPR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ugello_XPR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ugello1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ugello1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
