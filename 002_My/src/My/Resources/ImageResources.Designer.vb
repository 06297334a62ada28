Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module ImageResources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceStore() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Impeller_Stress.Resources", GetType(ImageResources).Assembly)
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
        Friend ReadOnly Property GetBitmap1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_24x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_48x48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_72x72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_96x96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_100Percent_16x16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_100Percent_24x24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_100Percent_32x32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_100Percent_48x48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_100Percent_72x72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject("Expand_100Percent_96x96", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject(Global.TextResources.StringTable.GetText12(), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject(Global.TextResources.StringTable.GetText13(), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject(Global.TextResources.StringTable.GetText14(), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject(Global.TextResources.StringTable.GetText15(), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject(Global.TextResources.StringTable.GetText16(), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject(Global.TextResources.StringTable.GetText17(), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        Friend ReadOnly Property GetBitmap19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceStore.GetObject(Global.TextResources.StringTable.GetText18(), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
