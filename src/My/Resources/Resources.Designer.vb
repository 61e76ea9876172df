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

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property climate_cold_weather() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("climate_cold_weather", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property climate_earthquake() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("climate_earthquake", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property climate_floods() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("climate_floods", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property climate_hot_weather() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("climate_hot_weather", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property climate_storms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("climate_storms", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property climate_storms1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("climate_storms1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property currency_australia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("currency_australia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property currency_nz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("currency_nz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property currency_uk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("currency_uk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property currency_us() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("currency_us", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_coal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_coal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_electricity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_electricity", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_fuel_dispute() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_fuel_dispute", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_gas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_gas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_nuclear() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_nuclear", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_oil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_oil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_pipeline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_pipeline", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property energy_renewable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("energy_renewable", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property events_olympics() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("events_olympics", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property events_worldcup() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("events_worldcup", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property finance_inflation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finance_inflation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property finance_investments() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finance_investments", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property finance_report() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finance_report", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property finance_shares() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finance_shares", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property finance_trade_deal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("finance_trade_deal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_australia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_australia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_canada() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_canada", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_china() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_china", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_france() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_france", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_germany() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_germany", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_holland() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_holland", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_india() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_india", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_iraq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_iraq", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_ireland() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_ireland", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_japan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_japan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_lebanon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_lebanon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_mexico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_mexico", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_nz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_nz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_qatar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_qatar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_singapore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_singapore", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_south_africa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_south_africa", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_syria() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_syria", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_uae() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_uae", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_uk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_uk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property flag_usa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flag_usa", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property future_outlook_australia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("future_outlook_australia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property future_outlook_china() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("future_outlook_china", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property future_outlook_general() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("future_outlook_general", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property future_outlook_globally() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("future_outlook_globally", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property future_outlook_hong_kong() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("future_outlook_hong_kong", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property future_outlook_india() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("future_outlook_india", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property future_outlook_united_states() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("future_outlook_united_states", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jobs_available() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jobs_available", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jobs_bidding() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jobs_bidding", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jobs_bim() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jobs_bim", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jobs_delay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jobs_delay", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jobs_risk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jobs_risk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property labour_on_site() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("labour_on_site", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property labour_visa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("labour_visa", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property labour_wages() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("labour_wages", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property materials_steel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("materials_steel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_3dprinters() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_3dprinters", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_ai() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_ai", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_drones() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_drones", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_material() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_material", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_mining() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_mining", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_missiles() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_missiles", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_plant_hire() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_plant_hire", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_robots() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_robots", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_sustainability() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_sustainability", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_terrorism() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_terrorism", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_virus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_virus", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property misc_war() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("misc_war", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_boe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_boe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_cbi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_cbi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_eu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_eu", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_g7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_g7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_hangseng() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_hangseng", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_icc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_icc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_imf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_imf", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_lse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_lse", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_nyse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_nyse", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_oecd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_oecd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_opec() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_opec", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property organisations_un() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("organisations_un", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_andrew_bailey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_andrew_bailey", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_angela_merkel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_angela_merkel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_boris_johnson() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_boris_johnson", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_donald_trump() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_donald_trump", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_hilary_clinton() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_hilary_clinton", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_joe_biden() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_joe_biden", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_liz_truss() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_liz_truss", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_mark_carney() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_mark_carney", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_mugabe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_mugabe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_project_managers() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_project_managers", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_rishi_sunak() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_rishi_sunak", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property people_theresa_may() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("people_theresa_may", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property politics_brexit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("politics_brexit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property politics_channel_tunnel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("politics_channel_tunnel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property politics_election() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("politics_election", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property politics_general() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("politics_general", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property politics_iraq() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("politics_iraq", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property politics_israel_palestine() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("politics_israel_palestine", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property politics_syria() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("politics_syria", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
