' Exposes bitmaps, one icon and two byte arrays stored in the assembly's resources, each through a
' read-only property that looks up its key in one shared ResourceManager. The manager is created
' lazily for the base name "My.Resources.Resources" and then reused, and every lookup passes the
' Culture value, so setting Culture once changes which localized copy all later reads return. The
' property names carry only a number, so the key string inside each getter is the only link to the
' stored resource.
Option Strict On
Option Explicit On

'''<summary>
'''  一个强类型的资源类，用于查找本地化的字符串等。
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Public Module ImageResources

    ''' <summary>
    ''' Stays Nothing until the ResourceManager getter first runs, then holds the single manager
    ''' that every property reads through.
    ''' </summary>
    Private resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' Holds whatever Culture last stored, with no checks; it is Nothing until then.
    ''' </summary>
    Private resourceCulture As Global.System.Globalization.CultureInfo

    '''<summary>
    '''  返回此类使用的缓存 ResourceManager 实例。
    '''</summary>
    Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' The manager is built only while the cached field is still Nothing, so later reads
            ' cost a single reference check.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name together with this module's assembly tells the manager where the
                ' resource set lives; a key absent from it makes GetObject return Nothing.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("My.Resources.Resources", GetType(ImageResources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  使用此强类型资源类，为所有资源查找
    '''  重写当前线程的 CurrentUICulture 属性。
    '''</summary>
    Public Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap1() As System.Drawing.Bitmap
        Get
            ' Looking up "AddCompany" yields whatever object is stored under that key; CType
            ' passes Nothing through unchanged and throws InvalidCastException if the object is
            ' not a Bitmap.
            Dim obj As Object = ResourceManager.GetObject("AddCompany", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap2() As System.Drawing.Bitmap
        Get
            ' Every Bitmap getter follows these same two steps and differs only in the key string,
            ' so renaming a resource means editing just that string.
            Dim obj As Object = ResourceManager.GetObject("appbar_add", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap3() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Bank", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap4() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("calendar_day", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap5() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("chart_column", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap6() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("chart_pie", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap7() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Company", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap8() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Edit", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap9() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("forward_step", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Icon 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetIcon() As System.Drawing.Icon
        Get
            ' This is the one getter that casts to Icon, so the "Icon1" entry must hold an Icon
            ' rather than a Bitmap for the cast to succeed.
            Dim obj As Object = ResourceManager.GetObject("Icon1", resourceCulture)
            Return CType(obj, System.Drawing.Icon)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap10() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Industry", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property

    '''<summary>
    '''  查找 System.Byte[] 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBytes1() As Byte()
        Get
            ' The two byte-array getters return the stored bytes as Byte() without interpreting
            ' them, so callers decide what the contents mean.
            Dim obj As Object = ResourceManager.GetObject("ToolbarStandard", resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  查找 System.Byte[] 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBytes2() As Byte()
        Get
            Dim obj As Object = ResourceManager.GetObject("ToolButtonStandard", resourceCulture)
            Return CType(obj, Byte())
        End Get
    End Property

    '''<summary>
    '''  查找 System.Drawing.Bitmap 类型的本地化资源。
    '''</summary>
    Public ReadOnly Property GetBitmap11() As System.Drawing.Bitmap
        Get
            ' Like every other getter, this makes a new GetObject call on each read, so callers
            ' that use the image repeatedly may keep the returned object.
            Dim obj As Object = ResourceManager.GetObject("TrafficLightsAduGrey", resourceCulture)
            Return CType(obj, System.Drawing.Bitmap)
        End Get
    End Property
End Module
