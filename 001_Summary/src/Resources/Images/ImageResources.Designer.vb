Namespace Resources.Images

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module ImageResources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceLookup() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(ResourceStrings.v6szccuWvx(0), GetType(ImageResources).Assembly)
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
        Friend ReadOnly Property ImageAsset001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(38), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AssetsLiability() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(66), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(100), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset003() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(128), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset004() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(140), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset005() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(164), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset006() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(192), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(222), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(234), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset008() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(256), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delcol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(276), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset009() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(292), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset010() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(314), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(326), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset012() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(336), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset013() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(358), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset014() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(370), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset015() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(384), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(398), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset017() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(412), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(434), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ExportTxt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(466), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(488), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset020() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(510), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset021() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(538), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset022() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(570), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset023() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(578), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset024() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(586), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset025() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(594), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset026() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(602), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset027() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(614), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset028() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(628), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset029() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(642), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(662), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset031() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(676), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset032() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(690), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset033() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(722), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset034() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(744), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset035() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(752), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset036() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(760), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset037() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(768), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset038() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(776), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset039() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(788), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset040() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(806), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset041() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(818), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset042() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(830), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset043() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(842), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset044() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(854), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset045() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(866), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset046() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(876), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset047() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(884), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset048() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(892), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset049() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(900), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(908), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset051() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(916), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset052() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(924), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset053() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(932), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset054() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(940), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset055() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(952), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset056() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(978), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset057() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(998), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SameDel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1006), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset058() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1024), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset059() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1052), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset060() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1082), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset061() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1106), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset062() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1132), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset063() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1158), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset064() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1176), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset065() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1206), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset066() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1226), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset067() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1246), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset068() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1266), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset069() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1296), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset070() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1320), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset071() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1346), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset072() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1376), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset073() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1394), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset074() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1414), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset075() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1436), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset076() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1446), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset077() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1460), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset078() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1476), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset079() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1520), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset080() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1542), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset081() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1558), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset082() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1566), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset083() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1590), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset084() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1616), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset085() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1638), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset086() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1660), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset087() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1686), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset088() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1712), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset089() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1740), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset090() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1748), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset091() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1756), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset092() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1764), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset093() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1772), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset094() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1786), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset095() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1800), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset096() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1812), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset097() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1824), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset098() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1836), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset099() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1848), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1862), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset101() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1874), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset102() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1886), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset103() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1898), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ImageAsset104() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceLookup.GetObject(ResourceStrings.v6szccuWvx(1910), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
