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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SlipChecks.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property about32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("about32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property about64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("about64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property about96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("about96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Activation128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Activation128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Activation32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Activation32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property admin32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("admin32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property admin96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("admin96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property agency96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("agency96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property animatedcat_updates() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("animatedcat_updates", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bank32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bank32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bank96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bank96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property betaactivation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("betaactivation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cancel32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property changepass32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("changepass32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property check96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("check96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property checkboxfalse32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkboxfalse32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property checkboxtrue32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("checkboxtrue32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property company96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("company96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property copy32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property date32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("date32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property defaultbank32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("defaultbank32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property disconnected() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("disconnected", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dislike128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dislike128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property edit32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("edit32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property exit96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exit96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property filter32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("filter32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property first32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("first32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("info32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property last32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("last32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property like128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("like128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo_Priteno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_Priteno", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mail32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mail32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mandatoryfield16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mandatoryfield16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miseajour32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miseajour32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miseajourlight32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miseajourlight32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property next32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("next32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok_img() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok_img", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PritenoSlipChecks() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PritenoSlipChecks", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pause32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pause32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pdf32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdf32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property preview32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("preview32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property print32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property productkey64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("productkey64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property refresh32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refresh32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property remove32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resume32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resume32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property settings32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property settings96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settings96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property slip96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("slip96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SlipChecks() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("SlipChecks", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property users32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("users32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property users96() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("users96", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property validate32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("validate32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property valider16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("valider16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property valider64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("valider64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vbeta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vbeta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
