Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Jallaren.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _13ratten() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("13ratten", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _14093974_abstract_football_banners__sport_backgrounds() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("14093974-abstract-football-banners--sport-backgrounds", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1ring1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1ring1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1ring2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1ring2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1ring3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1ring3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1ring31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1ring31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1ring4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1ring4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1ring5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1ring5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property arbete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arbete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property button1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("button1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_512() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-512", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_5121() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-5121", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property delete_51211() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete-51211", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DEMO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DEMO", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DEMO1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DEMO1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property down1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("down1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property europatipset_logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("europatipset-logo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property europatipset_logo_topptipset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("europatipset-logo_topptipset", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property grafredu1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grafredu1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property grafredu11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grafredu11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property grafredu12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("grafredu12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kombinationer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kombinationer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property KRYSS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KRYSS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property left() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property left1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property left11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property oddset_powerplay1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oddset-powerplay1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property oddset_powerplay11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oddset-powerplay11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property right1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ring() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ring", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property sft_graf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sft_graf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SOPBIL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOPBIL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Stryktipset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stryktipset", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Stryktipsettopptipset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stryktipsettopptipset", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Stryktipsettopptipset1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stryktipsettopptipset1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property th__1_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("th (1)", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property topptipset_svenska_spel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("topptipset_svenska-spel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Trash_Recyclebin_Empty_Closed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Trash-Recyclebin-Empty-Closed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property trashicon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trashicon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property upp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("upp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property upp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("upp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property upp2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("upp2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
