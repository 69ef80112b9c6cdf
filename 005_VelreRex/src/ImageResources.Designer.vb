<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module ImageResources

    Private resourceMan As Global.System.Resources.ResourceManager

    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VelreRex.Resources", GetType(ImageResources).Assembly)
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

    Friend ReadOnly Property Resource01() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource01", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource02() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource02", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource03() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource03", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource04() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource04", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource05() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource05", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource06() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource06", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource07() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource07", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource08() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource08", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource09() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource09", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource10() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource10", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource11", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource12() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource12", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource13() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource13", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource14() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource14", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource15() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource15", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource16", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource17() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource17", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource18() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource18", resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Resource19() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource19", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource20", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource21", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource22", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource23() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource23", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource24", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource25", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource26() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource26", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource27() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource27", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource28() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource28", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource29() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource29", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource30", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource31() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource31", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource32", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource33() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource33", resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    Friend ReadOnly Property Resource34() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource34", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource35() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource35", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource36() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource36", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource37() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource37", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource38() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource38", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource39() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource39", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource40() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource40", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property Resource41() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource41", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource42() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource42", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property Resource43() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource43", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource44() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource44", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property Resource45() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource45", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    Friend ReadOnly Property Resource46() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource46", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource47() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource47", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource48() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource48", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource49() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource49", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource50() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource50", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource51() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource51", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource52() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource52", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource53() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource53", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource54() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource54", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    Friend ReadOnly Property Resource55() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Resource55", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

End Module
