Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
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
        Friend ReadOnly Property Divinity_Original_Sin_II__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Divinity Original Sin II (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Doom__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Doom (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dragon_Ball_FighterZ__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dragon Ball FighterZ (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dragon_Quest_X_Echoes_of_an_Elusive_Age__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dragon Quest X Echoes of an Elusive Age (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dying_Light__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dying Light (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Dying_Light_The_Following__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dying Light The Following (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Empire_Total_War__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Empire Total War (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Endless_Space_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Endless Space 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Escape_from_Tarkov__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Escape from Tarkov (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Euro_Truck_Simulator_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Euro Truck Simulator 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Europa_Universalis_IV__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Europa Universalis IV (Copy)", resourceCulture)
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
        Friend ReadOnly Property F1_2018__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F1 2018 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property F1_2019__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("F1 2019 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fade_To_Silence__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fade To Silence (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_3__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry 3 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry 4 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_5__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry 5 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_New_Dawn__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry New Dawn (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Far_Cry_Primal__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Far Cry Primal (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FAR_Lone_Sails__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FAR Lone Sails (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Farmer_s_Dynasty__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Farmer's Dynasty (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Farming_simulator_17__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Farming simulator 17 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Farming_simulator_18__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Farming simulator 18 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Farming_simulator_19__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Farming simulator 19 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Field_of_Glory_Empires__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Field of Glory Empires (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fifa_17__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fifa 17 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fifa_18__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fifa 18 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fifa_19__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fifa 19 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FIFA_Manager_14__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FIFA Manager 14 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fifa_Street_2__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fifa Street 2 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Fighting_EX_Layer__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Fighting EX Layer (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property FIM_Speedway_Grand_Prix_4__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FIM Speedway Grand Prix 4 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Football_manager_2016__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Football manager 2016 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Football_manager_2017__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Football manager 2017 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Football_manager_2018__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Football manager 2018 (Copy)", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Football_manager_2019__Copy_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Football manager 2019 (Copy)", resourceCulture)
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
