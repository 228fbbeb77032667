Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GAMESPC.Resources", GetType(Resources).Assembly)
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
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Age_of_Conan_2009_Hyborian_Adventures() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Age of Conan 2009 Hyborian Adventures", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Assassin_s_creed_II() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Assassin's creed II", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property assassin_s_creed_iv_black_flag() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("assassin's creed iv black flag", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property assassins_creed_brotherhood() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("assassins creed brotherhood", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property batman_arkham_city() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("batman arkham city", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property batman_arkham_city1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("batman arkham city1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Beach_Life() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Beach Life", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property call_of_duty_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("call of duty 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_4_Modern_Warfare() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty 4 Modern Warfare", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dragon_Age_Początek() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dragon Age Początek", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dying_Light() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dying Light", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F1_2014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F1 2014", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry 3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry 31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FIFA_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FIFA 15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FIFA_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FIFA 16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FIFA_17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FIFA 17", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Grand_Theft_Auto_IV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Grand Theft Auto IV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Grand_Theft_Auto_IV1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Grand Theft Auto IV1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Grand_theft_auto_SA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Grand theft auto SA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Grand_theft_Auto_vice_city() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Grand theft Auto vice city", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gta_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gta V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property heroes_of_might_and_magic_III() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("heroes of might and magic III", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_78032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_78032", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_maly_language() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_maly_language", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_professional_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield-professional-3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading70", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property masseffect2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("masseffect2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property normal_folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("normal_folder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Project_Cars_GOTY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Project Cars GOTY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Steep() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Steep", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_Crew_Wild_Run() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The Crew Wild Run", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property The_las_of_us() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("The las of us", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tomb_raider() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tomb raider", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Uncharted_4_kres_zlodzieja() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Uncharted 4 kres zlodzieja", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property uncharted_fortuna_drake_a() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uncharted fortuna drake'a", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Valentino_Rossi_The_Game() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Valentino Rossi The Game", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Watch_Dogs_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Watch Dogs 2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wiedzmin() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wiedzmin", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wiedzmin_III_dziki_gon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wiedzmin III dziki gon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Wiedzmin_III_serce_z_kamienia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Wiedzmin III serce z kamienia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property WRC_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WRC 6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
