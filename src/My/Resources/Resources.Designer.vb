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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SETUP.Resources", GetType(Resources).Assembly)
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

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_World_at_War__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty World at War (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Call_of_Duty_WWII__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Call of Duty WWII (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Car_Mechanic_simulator_2018__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Car Mechanic simulator 2018 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Celeste__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Celeste (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Championship_manager_2010__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Championship manager 2010 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Championship_manager_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Championship manager 4 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Chasm__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chasm (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Chernobylite__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chernobylite (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cities_Skylines___Campus__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cities Skylines - Campus (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cities_Skylines__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cities Skylines (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Civilization_VI__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Civilization VI (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Civilization_VI_Rise_and_Fall__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Civilization VI Rise and Fall (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Command___Conquer_3_Wojny_o_Tyberium__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Command & Conquer 3 Wojny o Tyberium (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Command___Conquer_Red_Alert__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Command & Conquer Red Alert (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Command___Conquer_Red_Alert_2___Yuri_s_Revange__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Command & Conquer Red Alert 2 - Yuri's Revange (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Command___Conquer_Red_Alert_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Command & Conquer Red Alert 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Command___Conquer_Red_Alert_3__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Command & Conquer Red Alert 3 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Company_of_Heroes_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Company of Heroes 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Conan_Exiles__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conan Exiles (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Conan_Unconquered__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conan Unconquered (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Crash_Bandicoot_N_Sane_Trilogy__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Crash Bandicoot N'Sane Trilogy (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Creed_Rise_to_Glory__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Creed Rise to Glory (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Crusader_Kings_II_Mroczne_Wieki__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Crusader Kings II Mroczne Wieki (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Crysis__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Crysis (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Crysis_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Crysis 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cuphead__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cuphead (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dark_Souls_III__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dark Souls III (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Darksiders_III__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Darksiders III (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Darkwood__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Darkwood (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Darkwood__Copy_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Darkwood (Copy)1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property David_Douillet_Judo__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("David Douillet Judo (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dawn_of_Man__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dawn of Man (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Days_Gone__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Days Gone (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dead_Cells__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dead Cells (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dead_Island__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dead Island (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Deluxe_ski_jump_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Deluxe ski jump 4 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F1_2014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F1_2014", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property gif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gif", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GTA_v() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GTA_v", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_78032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_78032", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_maly_language() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield_maly_language", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property installshield_professional_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("installshield-professional-3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loading70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loading70", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property normal_folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("normal_folder", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property okl_coh2_dlc_cover() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("okl_coh2_dlc_cover", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
